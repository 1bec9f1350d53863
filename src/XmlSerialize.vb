Imports System.IO
Imports System.Xml
Imports System.Xml.Serialization

''' <summary>
''' Reads and writes the editor's settings (A_), the built game's user settings (U_) and the
''' project file (P_) as XML through XmlSerializer.
''' </summary>
Public Class XmlSerialize

    Public Shared Sub A_Serialize(ByVal FilePath As String, ByVal aps As AppSetting)
        Serialize(FilePath, aps, GetType(AppSetting))
    End Sub

    Public Shared Sub A_DeSerialize(ByVal FilePath As String, ByRef aps As AppSetting)
        aps = CType(DeSerialize(FilePath, GetType(AppSetting)), AppSetting)
    End Sub

    Public Shared Sub U_Serialize(ByVal FilePath As String, ByVal us As UserSetting)
        Serialize(FilePath, us, GetType(UserSetting))
    End Sub

    Public Shared Sub P_Serialize(ByVal FilePath As String, ByVal ps As ProjectSetting)
        Serialize(FilePath, ps, GetType(ProjectSetting))
    End Sub

    Public Shared Sub P_DeSerialize(ByVal FilePath As String, ByRef ps As ProjectSetting)
        ps = CType(DeSerialize(FilePath, GetType(ProjectSetting)), ProjectSetting)
    End Sub

    Private Shared Sub Serialize(ByVal FilePath As String, ByVal Obj As Object, ByVal t As Type)
        Using sw As New StreamWriter(FilePath, False, New System.Text.UTF8Encoding(False))
            'CRは文字参照で書く(そのままでは読むときにLFだけになる)
            Using xw As XmlWriter = XmlWriter.Create(sw, New XmlWriterSettings With {.Indent = True, .NewLineHandling = NewLineHandling.Entitize})
                Dim xs As New XmlSerializer(t)
                xs.Serialize(xw, Obj)
            End Using
        End Using
    End Sub

    Private Shared Function DeSerialize(ByVal FilePath As String, ByVal t As Type) As Object
        Using sr As New StreamReader(FilePath, New System.Text.UTF8Encoding(False))
            Dim xs As New XmlSerializer(t)
            Return xs.Deserialize(sr)
        End Using
    End Function

End Class
