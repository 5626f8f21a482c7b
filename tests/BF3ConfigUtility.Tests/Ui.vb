Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Text.RegularExpressions
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Lays the game's files out from stubs/ as a player's machine holds them, runs a test on a
''' UI thread of its own (so the program's default form instances are new for each test), and
''' answers the message boxes and dialogs the program opens.
''' </summary>
Public Module Ui
    ' Under Mono, My Documents is HOME (set for the test host in test.runsettings) and Program
    ' Files is empty, so the game folder is /Origin Games/Battlefield 3.
    Public ReadOnly SettingsDir As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Battlefield 3", "settings")
    Public ReadOnly ProfileFile As String = Path.Combine(SettingsDir, "PROF_SAVE_profile")
    Public ReadOnly BackupFile As String = ProfileFile & "_Backup"
    Public ReadOnly GameDir As String = "/Origin Games/Battlefield 3"
    Public ReadOnly UserCfgFile As String = Path.Combine(GameDir, "user.cfg")
    Public ReadOnly Stubs As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "stubs")

    ''' <summary>The texts of the message boxes closed since the last LayOut.</summary>
    Public Messages As New List(Of String)
    ''' <summary>Called with each other dialog the program opens; it must close the dialog.</summary>
    Public OnDialog As Action(Of Form)

    ''' <summary>Fresh copies of the sample files, a backup unless told otherwise, default settings.</summary>
    Public Sub LayOut(Optional withBackup As Boolean = True)
        If Directory.Exists(SettingsDir) Then Directory.Delete(SettingsDir, True)
        Directory.CreateDirectory(SettingsDir)
        Directory.CreateDirectory(GameDir)
        For Each name In {"PROF_SAVE_profile", "Profiles", "Infantry_Profiles", "Pilot_Profiles"}
            File.Copy(Path.Combine(Stubs, name), Path.Combine(SettingsDir, name))
        Next
        If withBackup Then File.Copy(ProfileFile, BackupFile)
        For Each name In {"user.cfg", "bf3.exe"}
            File.Copy(Path.Combine(Stubs, name), Path.Combine(GameDir, name), True)
        Next
        Global.BF3_Config_Utility.My.MySettings.Default.Reset()
        Messages.Clear()
        OnDialog = Nothing
    End Sub

    ''' <summary>Runs body on a new UI thread; closes every form it left open.</summary>
    Public Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim finished As Boolean = False
        Dim thread As New Thread(
            Sub()
                Dim closer As New System.Windows.Forms.Timer With {.Interval = 50}
                AddHandler closer.Tick, AddressOf AnswerDialogs
                closer.Start()
                Try
                    body()
                    finished = True
                Catch ex As Exception
                    failure = ex
                Finally
                    closer.Stop()
                    For Each form In Application.OpenForms.Cast(Of Form).ToList()
                        form.Dispose()
                    Next
                End Try
            End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        If Not thread.Join(TimeSpan.FromMinutes(3)) Then Throw New TimeoutException("the UI thread did not finish")
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
        If Not finished Then Throw New Exception("the UI thread ended before the test did")
    End Sub

    Private Sub AnswerDialogs(sender As Object, e As EventArgs)
        For Each form In Application.OpenForms.Cast(Of Form).ToList()
            If Not form.Visible OrElse Not form.Modal Then Continue For
            If form.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(form.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)))
                form.Close()
            ElseIf OnDialog IsNot Nothing Then
                OnDialog(form)
            End If
        Next
    End Sub

    ''' <summary>Form1 as the program creates it (its default instance), shown, so Load has run.</summary>
    Public Function StartForm1() As Global.BF3_Config_Utility.Form1
        Dim main = Global.BF3_Config_Utility.My.MyProject.Forms.Form1
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>Raises a control's protected On... event method, as a user's click would.</summary>
    Public Sub Raise(ByVal target As Object, ByVal method As String, ByVal args As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {args.GetType()}, Nothing).Invoke(target, {args})
    End Sub

    Public Sub Click(ByVal target As Control)
        Raise(target, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>A key press reaching a dialog, as the message loop hands it on.</summary>
    Public Sub Press(ByVal dialog As Form, ByVal key As Keys)
        Dim processCmdKey = dialog.GetType().GetMethod("ProcessCmdKey", BindingFlags.NonPublic Or BindingFlags.Instance)
        processCmdKey.Invoke(dialog, {New Message(), key})
    End Sub

    Public Sub DoubleClick(ByVal target As Control)
        Raise(target, "OnDoubleClick", EventArgs.Empty)
    End Sub

    ''' <summary>The value after "key " in a file, or Nothing.</summary>
    Public Function ValueIn(ByVal file As String, ByVal key As String) As String
        Dim found = Regex.Match(IO.File.ReadAllText(file), "(?m)^" & Regex.Escape(key) & " (\S*)")
        Return If(found.Success, found.Groups(1).Value, Nothing)
    End Function
End Module
