Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts and closes the program's own default MainForm, and calls its handlers as a click would.
''' </summary>
Public Module TestSupport

    Public ReadOnly SettingFile As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\Mjlite_dt\AppSetting.dat"

    ''' <summary>The default MainForm, shown, so that its Load runs the start.</summary>
    Public Function StartMainForm() As MainForm
        Dim f As MainForm = Mjlite_dt.My.MyProject.Forms.MainForm
        If Not f.Visible Then f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>
    ''' Closes the default MainForm as the user would, and disposes of it. What earlier tests
    ''' changed counts as saved, so that the close doesn't stop at the unsaved-project question.
    ''' </summary>
    Public Sub CloseMainForm()
        Dim f As MainForm = Mjlite_dt.My.MyProject.Forms.MainForm
        If f.Visible Then f.GetType().GetField("DefaultData", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(f, CallPrivate(f, "GetProjectData"))
        f.Close()
        Application.DoEvents()
        Mjlite_dt.My.MyProject.Forms.MainForm = Nothing
    End Sub

    ''' <summary>A fresh start: the old window closed, then the program started again.</summary>
    Public Function RestartMainForm() As MainForm
        CloseMainForm()
        Return StartMainForm()
    End Function

    ''' <summary>
    ''' A new project shown in every control and counted as saved, as after 新規作成, with the real
    ''' dialogs back, so that later tests start alike and a close asks nothing.
    ''' </summary>
    Public Function NewProject() As MainForm
        Dim f As MainForm = StartMainForm()
        f.ShowDialogFunc = Function(d) d.ShowDialog()
        f.ShowFormFunc = Function(frm) frm.ShowDialog()
        f.InputBoxFunc = Function(p, d) InputBox(p, "", d)
        CallPrivate(f, "ProjectDataResetting")
        CallPrivate(f, "InterfaceSetting")
        f.GetType().GetField("DefaultData", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(f, CallPrivate(f, "GetProjectData"))
        Return f
    End Function

    ''' <summary>Calls a non-public member of the form (a handler or a helper) by name.</summary>
    Public Function CallPrivate(ByVal target As Object, ByVal name As String, ParamArray args() As Object) As Object
        Dim m As MethodInfo = target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance)
        Try
            Return m.Invoke(target, args)
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        End Try
    End Function

    ''' <summary>Reads a non-public field of the form.</summary>
    Public Function GetPrivate(ByVal target As Object, ByVal name As String) As Object
        Return target.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(target)
    End Function

    ''' <summary>Clicks a button's handler with the button as sender.</summary>
    Public Sub Click(ByVal f As Object, ByVal handler As String, Optional ByVal sender As Object = Nothing)
        CallPrivate(f, handler, sender, EventArgs.Empty)
    End Sub

    ''' <summary>Answers the next file dialogs with the given paths, in order, and OK.</summary>
    Public Sub AnswerFileDialogs(ByVal f As MainForm, ParamArray paths() As String)
        Dim q As New Queue(Of String)(paths)
        f.ShowDialogFunc = Function(d)
                               Dim fd As FileDialog = CType(d, FileDialog)
                               fd.FileName = q.Dequeue()
                               Return DialogResult.OK
                           End Function
    End Sub

    ''' <summary>Writes a small picture file of one colour and returns its path.</summary>
    Public Function MakePicture(ByVal dir As String, ByVal name As String, ByVal c As Color) As String
        Directory.CreateDirectory(dir)
        Dim p As String = Path.Combine(dir, name)
        Using bmp As New Bitmap(8, 8)
            Using g As Graphics = Graphics.FromImage(bmp)
                g.Clear(c)
            End Using
            bmp.Save(p, Imaging.ImageFormat.Png)
        End Using
        Return p
    End Function

    Public Function NewTempDir() As String
        Dim d As String = Path.Combine(Path.GetTempPath(), "mjlt_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(d)
        Return d
    End Function

End Module
