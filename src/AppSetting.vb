''' <summary>
''' The editor's own settings, kept encrypted in LocalApplicationData\Mjlite_dt\AppSetting.dat.
''' </summary>
Public Class AppSetting
    Public CurrentPrjFilePath As String         '作業中のプロジェクトファイル
    Public CurrentRefFolderPath As String       '最後に参照したフォルダ
    Public ImgFilterIndex As Integer            '画像を開く時のフィルタ
    Public SoundFilterIndex As Integer          'サウンドを開く時のフィルタ
    Public UserInfo As String                   'ユーザー情報
End Class
