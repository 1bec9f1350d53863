' Loads the application's saved settings into aps when the form loads. An encrypted settings file
' in the user's local application data folder is decrypted into a temporary folder, using a key
' built from PrimaryCode and SecondaryCode, and then deserialized. If the decryption step leaves
' CopyErrorFlag raised, default settings are serialized, encrypted and written back to storage
' instead. On both branches the temporary folder is deleted afterwards, and LiteVersionSetting
' runs last, once aps is filled. The fields declared here are the group boxes, labels and combo
' boxes of the MC2 and MC3 event sections, plus one option label.
Imports System.Xml.Serialization
Imports System.IO
Imports System.Security.Cryptography

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so that handlers elsewhere in the partial class can bind to these
    ''' controls with Handles clauses.
    ''' </summary>
    Friend WithEvents MC2_EventField As System.Windows.Forms.GroupBox
    Friend WithEvents MC2_LoseEventField As System.Windows.Forms.GroupBox
    Friend WithEvents MC2_Event6Label1 As System.Windows.Forms.Label
    Friend WithEvents MC2_Event10Label2 As System.Windows.Forms.Label
    Friend WithEvents MC2_Event7Label1 As System.Windows.Forms.Label
    Friend WithEvents MC2_Event10Cmb As System.Windows.Forms.ComboBox
    Friend WithEvents MC2_Event8Label1 As System.Windows.Forms.Label
    Friend WithEvents MC2_Event9Label2 As System.Windows.Forms.Label
    Friend WithEvents MC2_Event9Label1 As System.Windows.Forms.Label
    Friend WithEvents MC2_Event9Cmb As System.Windows.Forms.ComboBox
    Friend WithEvents MC2_Event10Label1 As System.Windows.Forms.Label
    Friend WithEvents MC2_Event8Label2 As System.Windows.Forms.Label
    Friend WithEvents MC2_Event6Cmb As System.Windows.Forms.ComboBox
    Friend WithEvents MC2_Event8Cmb As System.Windows.Forms.ComboBox
    Friend WithEvents MC2_Event6Label2 As System.Windows.Forms.Label
    Friend WithEvents MC2_Event7Label2 As System.Windows.Forms.Label
    Friend WithEvents MC2_Event7Cmb As System.Windows.Forms.ComboBox
    Friend WithEvents MC2_WinEventField As System.Windows.Forms.GroupBox
    Friend WithEvents MC2_Event1Label1 As System.Windows.Forms.Label
    Friend WithEvents MC2_Event5Label2 As System.Windows.Forms.Label
    Friend WithEvents MC2_Event2Label1 As System.Windows.Forms.Label
    Friend WithEvents MC2_Event5Cmb As System.Windows.Forms.ComboBox
    Friend WithEvents MC2_Event3Label1 As System.Windows.Forms.Label
    Friend WithEvents MC2_Event4Label2 As System.Windows.Forms.Label
    Friend WithEvents MC2_Event4Label1 As System.Windows.Forms.Label
    Friend WithEvents MC2_Event4Cmb As System.Windows.Forms.ComboBox
    Friend WithEvents MC2_Event5Label1 As System.Windows.Forms.Label
    Friend WithEvents MC2_Event3Label2 As System.Windows.Forms.Label
    Friend WithEvents MC2_Event1Cmb As System.Windows.Forms.ComboBox
    Friend WithEvents MC2_Event3Cmb As System.Windows.Forms.ComboBox
    Friend WithEvents MC2_Event1Label2 As System.Windows.Forms.Label
    Friend WithEvents MC2_Event2Label2 As System.Windows.Forms.Label
    Friend WithEvents MC2_Event2Cmb As System.Windows.Forms.ComboBox
    Friend WithEvents MC3_EventField As System.Windows.Forms.GroupBox
    Friend WithEvents MC3_LoseEventField As System.Windows.Forms.GroupBox
    Friend WithEvents MC3_Event6Label1 As System.Windows.Forms.Label
    Friend WithEvents MC3_Event10Label2 As System.Windows.Forms.Label
    Friend WithEvents MC3_Event7Label1 As System.Windows.Forms.Label
    Friend WithEvents MC3_Event10Cmb As System.Windows.Forms.ComboBox
    Friend WithEvents MC3_Event8Label1 As System.Windows.Forms.Label
    Friend WithEvents MC3_Event9Label2 As System.Windows.Forms.Label
    Friend WithEvents MC3_Event9Label1 As System.Windows.Forms.Label
    Friend WithEvents MC3_Event9Cmb As System.Windows.Forms.ComboBox
    Friend WithEvents MC3_Event10Label1 As System.Windows.Forms.Label
    Friend WithEvents MC3_Event8Label2 As System.Windows.Forms.Label
    Friend WithEvents MC3_Event6Cmb As System.Windows.Forms.ComboBox
    Friend WithEvents MC3_Event8Cmb As System.Windows.Forms.ComboBox
    Friend WithEvents MC3_Event6Label2 As System.Windows.Forms.Label
    Friend WithEvents MC3_Event7Label2 As System.Windows.Forms.Label
    Friend WithEvents MC3_Event7Cmb As System.Windows.Forms.ComboBox
    Friend WithEvents MC3_WinEventField As System.Windows.Forms.GroupBox
    Friend WithEvents MC3_Event1Label1 As System.Windows.Forms.Label
    Friend WithEvents MC3_Event5Label2 As System.Windows.Forms.Label
    Friend WithEvents MC3_Event2Label1 As System.Windows.Forms.Label
    Friend WithEvents MC3_Event5Cmb As System.Windows.Forms.ComboBox
    Friend WithEvents MC3_Event3Label1 As System.Windows.Forms.Label
    Friend WithEvents MC3_Event4Label2 As System.Windows.Forms.Label
    Friend WithEvents MC3_Event4Label1 As System.Windows.Forms.Label
    Friend WithEvents MC3_Event4Cmb As System.Windows.Forms.ComboBox
    Friend WithEvents MC3_Event5Label1 As System.Windows.Forms.Label
    Friend WithEvents MC3_Event3Label2 As System.Windows.Forms.Label
    Friend WithEvents MC3_Event1Cmb As System.Windows.Forms.ComboBox
    Friend WithEvents MC3_Event3Cmb As System.Windows.Forms.ComboBox
    Friend WithEvents MC3_Event1Label2 As System.Windows.Forms.Label
    Friend WithEvents MC3_Event2Label2 As System.Windows.Forms.Label
    Friend WithEvents MC3_Event2Cmb As System.Windows.Forms.ComboBox
    Friend WithEvents MC_OptLabel As System.Windows.Forms.Label

#Region " Public Sub  MainForm_Load"
    Private Sub MainForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' The key has to be set before the Decryption and Encryption calls below, because both
        ' receive it as an argument.
        CryptoKey = HexBinConvert.HexToString(PrimaryCode & SecondaryCode)

        Dim AppSaveStoragePath As String
        Dim AppDataTempPath As String   ''Temporary AppStorageSettingFilesPath

        ' This folder holds the plaintext copy of the settings file. It is created before
        ' decrypting so that Decryption has a target directory to write into.
        AppDataTempPath = System.IO.Path.GetTempPath & "\Mjlite_dt_Temp"
        My.Computer.FileSystem.CreateDirectory(AppDataTempPath)
        ' Cleared before the decryption call, so the check that follows reflects only this
        ' attempt.
        CopyErrorFlag = False
        AppSaveStoragePath = System.Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData) & "\Mjlite_dt"

        Crypto.Decryption(AppSaveStoragePath & "\AppSetting.dat", AppDataTempPath, "AppSetting.dat", CryptoKey)
        ' A raised flag means no settings were recovered. Defaults are rebuilt in that case: empty
        ' project path, reference folder path and user info, and image and sound filter indexes of
        ' 1.
        If CopyErrorFlag Then
            aps.CurrentPrjFilePath = ""
            aps.CurrentRefFolderPath = ""
            aps.ImgFilterIndex = 1
            aps.SoundFilterIndex = 1
            aps.UserInfo = ""
            ' Reset before the defaults are written, so a stale error from decryption cannot carry
            ' into later code that reads the same flag.
            CopyErrorFlag = False
            ' The defaults are first written as plaintext into the temporary folder, because
            ' Encryption reads its source file from that location.
            XmlSerialize.A_Serialize(AppDataTempPath & "\AppSetting.dat", aps)
            ' The storage folder is created before Encryption writes the encrypted file into it.
            My.Computer.FileSystem.CreateDirectory(AppSaveStoragePath)
            Crypto.Encryption(AppDataTempPath & "\AppSetting.dat", AppSaveStoragePath, "AppSetting.dat", CryptoKey, False)
        Else
            ' Fills aps from the decrypted plaintext copy in the temporary folder.
            XmlSerialize.A_DeSerialize(AppDataTempPath & "\AppSetting.dat", aps)
        End If
        ' Runs on both branches, so the plaintext settings file and its temporary folder are
        ' removed and only the encrypted copy stays in storage.
        My.Computer.FileSystem.DeleteFile(AppDataTempPath & "\AppSetting.dat")
        My.Computer.FileSystem.DeleteDirectory(AppDataTempPath, FileIO.DeleteDirectoryOption.DeleteAllContents)

        ' Called after aps is populated, so it sees the loaded or default settings.
        LiteVersionSetting()

    End Sub
#End Region

End Class
