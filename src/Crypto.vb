Imports System.IO
Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Encrypts and decrypts the settings, the built data files and the built resources with AES. The
''' key is derived from CryptoKey with SHA-256, and each file begins with its own random IV. A
''' failure sets MainForm.CopyErrorFlag instead of throwing.
''' </summary>
Public Class Crypto

    ''' <summary>
    ''' Encrypts SrcPath into DestFolder\DestFileName. With ResourceFlag True the source is a
    ''' resource named by the project: "Nothing" is not copied, and a file already encrypted under
    ''' that name by the same build is kept.
    ''' </summary>
    Public Shared Sub Encryption(ByVal SrcPath As String, ByVal DestFolder As String, ByVal DestFileName As String, ByVal Key As String, ByVal ResourceFlag As Boolean)
        If SrcPath = "Nothing" Then Exit Sub
        Dim DestPath As String = Path.Combine(DestFolder, DestFileName)
        If ResourceFlag And File.Exists(DestPath) Then Exit Sub
        Try
            Dim Data As Byte() = File.ReadAllBytes(SrcPath)
            Using a As Aes = CreateAes(Key)
                a.GenerateIV()
                Using fs As New FileStream(DestPath, FileMode.Create)
                    fs.Write(a.IV, 0, a.IV.Length)
                    Using cs As New CryptoStream(fs, a.CreateEncryptor(), CryptoStreamMode.Write)
                        cs.Write(Data, 0, Data.Length)
                    End Using
                End Using
            End Using
        Catch ex As Exception
            MainForm.CopyErrorFlag = True
        End Try
    End Sub

    ''' <summary>
    ''' Decrypts SrcPath into DestFolder\DestFileName. A missing file, a wrong key or a damaged file
    ''' sets CopyErrorFlag and leaves no output.
    ''' </summary>
    Public Shared Sub Decryption(ByVal SrcPath As String, ByVal DestFolder As String, ByVal DestFileName As String, ByVal Key As String)
        Try
            Dim Data As Byte() = File.ReadAllBytes(SrcPath)
            Using a As Aes = CreateAes(Key)
                Dim IV(15) As Byte
                Array.Copy(Data, IV, 16)
                a.IV = IV
                Using ms As New MemoryStream()
                    Using cs As New CryptoStream(ms, a.CreateDecryptor(), CryptoStreamMode.Write)
                        cs.Write(Data, 16, Data.Length - 16)
                    End Using
                    File.WriteAllBytes(Path.Combine(DestFolder, DestFileName), ms.ToArray())
                End Using
            End Using
        Catch ex As Exception
            MainForm.CopyErrorFlag = True
        End Try
    End Sub

    Private Shared Function CreateAes(ByVal Key As String) As Aes
        Dim a As Aes = Aes.Create()
        Using sha As SHA256 = SHA256.Create()
            a.Key = sha.ComputeHash(Encoding.UTF8.GetBytes(Key))
        End Using
        Return a
    End Function

End Class
