''' <summary>
''' The main window's jobs, through Form1 as the program creates it, on the sample files.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' LayOut keeps its default backup, so Load has nothing to warn about. The expected values are
    ''' the ones the stub profile and user.cfg hold, and they span text, combo, slider, check and
    ''' key-binding controls on every tab.
    ''' </summary>
    <Fact>
    Public Sub LoadFillsEveryTabFromTheProfileAndUserCfg()
        LayOut()
        Run(Sub()
                Dim main = StartForm1()
                Assert.Equal("1680", main.tb_Width.Text)
                Assert.Equal("HIFI", main.cmb_YourSoundSystem.Text)
                ' A slider holds the file's fraction times 1,000,000. The save test below shows
                ' the scale: 750000 is written as 0.750000, so 800000 here stands for 0.8 in the
                ' profile.
                Assert.Equal(800000, main.tbar_DialogueVolume.Value)
                Assert.Equal("medium", main.cmb_Shadow.Text)
                Assert.Equal("4x MSAA", main.cmb_AntiAliasingDeferred.Text)
                Assert.Equal("Custom", main.cmb_OverallGraphicsQuality.Text)
                Assert.Equal(1500000, main.tbar_JoystickSensitivity.Value)
                ' A check box shows the file's 1 or 0 as Checked or Unchecked. The two user.cfg
                ' options at the end of this block come from the game folder's user.cfg, not the
                ' profile.
                Assert.Equal(CheckState.Checked, main.cb_VerticalFlight.CheckState)
                Assert.Equal("T", main.tb_kReload.Text)
                Assert.Equal("MOUSE2", main.tb_mJump.Text)
                Assert.Equal("V", main.tb_kVToggleChaseCamera.Text)
                Assert.Equal("ENTER", main.tb_kJFire.Text)
                Assert.Equal("B", main.tb_kHFire.Text)
                Assert.Equal("P", main.tb_kCScoreBoard.Text)
                Assert.Equal(CheckState.Checked, main.cb_DrawFPS.CheckState)
                Assert.Equal(CheckState.Unchecked, main.cb_TrippleBufferingEnable.CheckState)
                ' The list box holds the names from the stub Profiles file, in file order.
                Assert.Equal({"Infantry", "Pilot"}, main.ListBoxProfile.Items.Cast(Of String)())
                ' Messages stays empty only if Load showed no message box. That relies on LayOut
                ' having made the backup; the withBackup:=False tests below get a warning instead.
                Assert.Empty(Messages)
            End Sub)
    End Sub

    ''' <summary>
    ''' Each kind of control is written in its own file form. Text is written as typed, an unchecked
    ''' box as 0, a combo name as its index (Ultra gives 3), and a slider divided by 1,000,000 to
    ''' six decimals (750000 gives 0.750000).
    ''' </summary>
    <Fact>
    Public Sub SaveWritesTheChangedControlsToTheProfile()
        LayOut()
        Run(Sub()
                Dim main = StartForm1()
                main.tb_Width.Text = "1920"
                main.cb_FullScreen.CheckState = CheckState.Unchecked
                main.cmb_Texture.Text = "Ultra"
                main.tbar_MusicVolume.Value = 750000
                ' Click raises OnClick by reflection, so the handler runs to the end on this UI
                ' thread. The file is therefore written before ValueIn reads it.
                Click(main.bt_Save)
                Assert.Equal("1920", ValueIn(ProfileFile, "GstRender.ResolutionWidth"))
                Assert.Equal("0", ValueIn(ProfileFile, "GstRender.FullscreenEnabled"))
                Assert.Equal("3", ValueIn(ProfileFile, "GstRender.TextureQuality"))
                Assert.Equal("0.750000", ValueIn(ProfileFile, "GstAudio.MusicVolume"))
                Assert.Equal({"New Settings Saved!"}, Messages)
            End Sub)
    End Sub

    ''' <summary>
    ''' Without a backup, Load warns once and hides Reset. Backup must copy the profile byte for
    ''' byte and show Reset. Reset must then copy the backup over a later save and reload the
    ''' controls from it.
    ''' </summary>
    <Fact>
    Public Sub BackupThenResetPutsTheBackedUpProfileBack()
        LayOut(withBackup:=False)
        Run(Sub()
                Dim main = StartForm1()
                Assert.Equal({"Click the Backup Button at the bottom before making any changes!"}, Messages)
                Assert.False(main.bt_Reset.Visible)
                Dim original = File.ReadAllText(ProfileFile)
                Click(main.bt_Backup)
                Assert.Equal(original, File.ReadAllText(BackupFile))
                Assert.True(main.bt_Reset.Visible)
                main.tb_Width.Text = "800"
                Click(main.bt_Save)
                Assert.Equal("800", ValueIn(ProfileFile, "GstRender.ResolutionWidth"))
                ' Reset restores the whole file, not only the changed key, so the full text is
                ' compared. The width box must also read 1680 again, which shows the form
                ' reloaded.
                Click(main.bt_Reset)
                Assert.Equal(original, File.ReadAllText(ProfileFile))
                Assert.Equal("1680", main.tb_Width.Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' Three failure paths run in this order: a non-numeric hFOV, a text save while the profile is
    ''' held open, and Save and Backup after the profile is deleted. The final Messages list fixes
    ''' both the texts and their order.
    ''' </summary>
    <Fact>
    Public Sub SaveTextSaveAndBackupSayWhenTheProfileCannotBeWritten()
        LayOut(withBackup:=False)
        Run(Sub()
                Dim main = StartForm1()
                main.cmb_hFOV.Text = "wide"
                Click(main.bt_Save)
                ' Save with a non-numeric hFOV still succeeds, giving the first "New Settings
                ' Saved!" in the list. The stored hFOV setting stays at 90, the value it has after
                ' LayOut's Reset.
                Assert.Equal(90, Global.BF3_Config_Utility.My.MySettings.Default.hFOV)
                main.tb_Settings.Text = "GstRender.ResolutionWidth 1600"
                ' FileShare.Read lets others read the file but not write it. While this handle is
                ' open, the text save cannot write the profile and shows the not-saved error.
                Using locked As New FileStream(ProfileFile, FileMode.Open, FileAccess.Read, FileShare.Read)
                    Click(main.Bt_ConfigSave)
                End Using
                ' With the profile file gone, the next Save and the Backup each show their own
                ' error message.
                File.Delete(ProfileFile)
                Click(main.bt_Save)
                Click(main.bt_Backup)
                Dim notSaved = "Error! Settings not saved! Please check directory read, write permission."
                Assert.Equal({"Click the Backup Button at the bottom before making any changes!", "New Settings Saved!", notSaved, notSaved,
                              "Error! Backup not complete! Please check directory read, write permission."}, Messages)
            End Sub)
    End Sub

    ''' <summary>
    ''' Bt_ConfigSave writes the raw settings text to the profile and reloads the controls, so the
    ''' width box shows 1600. Undo then puts back the file from before that save and reloads again.
    ''' </summary>
    <Fact>
    Public Sub TextSaveWritesTheProfileAndUndoPutsTheLastOneBack()
        LayOut()
        Run(Sub()
                Dim main = StartForm1()
                Dim original = File.ReadAllText(ProfileFile)
                ' Replace changes only this one line and keeps every other loaded line as it was.
                ' If the loaded text held no exact "GstRender.ResolutionWidth 1680", nothing would
                ' change and the 1600 asserts would fail.
                main.tb_Settings.Text = main.tb_Settings.Text.Replace("GstRender.ResolutionWidth 1680", "GstRender.ResolutionWidth 1600")
                Click(main.Bt_ConfigSave)
                Assert.Equal("1600", ValueIn(ProfileFile, "GstRender.ResolutionWidth"))
                Assert.Equal("1600", main.tb_Width.Text)
                Click(main.bt_ConfigUndo)
                Assert.Equal(original, File.ReadAllText(ProfileFile))
                Assert.Equal("1680", main.tb_Width.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub StartGameStartsTheGame()
        LayOut()
        ' The stub bf3.exe is expected to write this log in My Documents when it runs. The log is
        ' deleted first so only this launch can create it.
        Dim log = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "bf3-started.log")
        File.Delete(log)
        ' Run returns as soon as the click handler does, but the game process runs on its own. The
        ' loop below polls for its log every 100 ms, for up to 20 seconds.
        Run(Sub() Click(StartForm1().bt_StartGame))
        Dim waited = Diagnostics.Stopwatch.StartNew()
        While Not File.Exists(log) AndAlso waited.Elapsed.TotalSeconds < 20
            Threading.Thread.Sleep(100)
        End While
        Assert.True(File.Exists(log))
        Assert.Empty(Messages)
        ' With the executable deleted, the same button must show the not-found message instead of
        ' launching.
        File.Delete(Path.Combine(GameDir, "bf3.exe"))
        Run(Sub() Click(StartForm1().bt_StartGame))
        Assert.Equal({"Game excutibule not found!"}, Messages)
    End Sub

    ''' <summary>
    ''' Checking 5.1 must disable and clear Stereo, cut the sound systems to three, and store 1 in
    ''' the FivePointone setting. Unchecking must bring back Stereo and all five entries.
    ''' </summary>
    <Fact>
    Public Sub FivePointOneLocksStereoAndNarrowsTheSoundSystems()
        LayOut()
        Run(Sub()
                Dim main = StartForm1()
                ' Stereo and TV are chosen first so the asserts can see 5.1 override both. TV is
                ' not among the three remaining entries, and HIFI is expected in its place.
                main.cb_StereoMode.CheckState = CheckState.Checked
                main.cmb_YourSoundSystem.Text = "TV"
                main.cb_FivePointOne.CheckState = CheckState.Checked
                Assert.False(main.cb_StereoMode.Enabled)
                Assert.Equal(CheckState.Unchecked, main.cb_StereoMode.CheckState)
                Assert.Equal("HIFI", main.cmb_YourSoundSystem.Text)
                Assert.Equal({"HIFI", "Home Cinema", "War Tapes"}, main.cmb_YourSoundSystem.Items.Cast(Of String)())
                Assert.Equal(1, Global.BF3_Config_Utility.My.MySettings.Default.FivePointone)
                main.cb_FivePointOne.CheckState = CheckState.Unchecked
                Assert.True(main.cb_StereoMode.Enabled)
                Assert.Equal(5, main.cmb_YourSoundSystem.Items.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub SelectingAProfileShowsItsText()
        LayOut()
        Run(Sub()
                Dim main = StartForm1()
                ' Index 1 is Pilot, the second name in the stub Profiles list. Selecting it must
                ' show that profile file's raw text and put its name in the label.
                main.ListBoxProfile.SelectedIndex = 1
                Assert.Equal(File.ReadAllText(Path.Combine(SettingsDir, "Pilot_Profiles")), main.tb_ProfileTextSettings.Text)
                Assert.Equal("Profile Pilot", main.lbl_Profile.Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' Both the Exit button and the File menu's Exit item must dispose Form1. The second StartForm1
    ''' gets a new form because My.Forms creates a new default instance once the old one is
    ''' disposed.
    ''' </summary>
    <Fact>
    Public Sub ExitClosesTheMainWindow()
        LayOut()
        Run(Sub()
                Dim main = StartForm1()
                Click(main.bt_Exit)
                Assert.True(main.IsDisposed)
                main = StartForm1()
                main.ExitToolStripMenuItem.PerformClick()
                Assert.True(main.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub TheProgramStartsAndKeepsItsSettingsForTheNextStart()
        ' The program itself, started under Mono with a home of its own: its main form loads and
        ' saves the settings, which must hold their values (not blanks) for the next start.
        LayOut()
        ' A private HOME keeps this run's user.config apart from the test host's, and lets the
        ' loop below find the file by searching. The sample settings are copied under it so Load
        ' finds a profile.
        Dim home = Path.Combine(Path.GetTempPath(), "bf3-config-utility-start")
        If Directory.Exists(home) Then Directory.Delete(home, True)
        Directory.CreateDirectory(Path.Combine(home, "Battlefield 3", "settings"))
        For Each file In Directory.GetFiles(SettingsDir)
            IO.File.Copy(file, Path.Combine(home, "Battlefield 3", "settings", Path.GetFileName(file)))
        Next
        Dim program As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "BF3ConfigUtility.exe")
        ' UseShellExecute must be False for EnvironmentVariables to reach the child process.
        Dim start As New Diagnostics.ProcessStartInfo("mono", """" & program & """") With {.UseShellExecute = False}
        start.EnvironmentVariables("HOME") = home
        Dim config As String = Nothing
        Using running = Diagnostics.Process.Start(start)
            Dim waited = Diagnostics.Stopwatch.StartNew()
            ' The loop polls every 200 ms, for up to 60 seconds, until a user.config appears
            ' anywhere under HOME. It also stops if the program exits early, which leaves config
            ' Nothing.
            While config Is Nothing AndAlso Not running.HasExited AndAlso waited.Elapsed.TotalSeconds < 60
                Threading.Thread.Sleep(200)
                config = Directory.GetFiles(home, "user.config", SearchOption.AllDirectories).FirstOrDefault()
            End While
            ' The half-second pause lets the settings write finish. The program must still be
            ' running, so a crash at start fails at this assert.
            Threading.Thread.Sleep(500)
            Assert.False(running.HasExited)
            running.Kill()
        End Using
        Dim saved = File.ReadAllText(config)
        ' The saved file must hold the defaults, namely the update address and an hFOV of 90,
        ' rather than blank values.
        Assert.Contains("<value>http://localhost:8000/version.txt</value>", saved)
        Assert.Contains("<value>90</value>", saved)
    End Sub

End Class
