Imports System.Net
Imports BF3_Config_Utility.My

''' <summary>
''' The menu items, buttons and boxes whose handlers were missing, through Form1.
''' </summary>
Public Class HandlerTests

    ''' <summary>Answers every request on 127.0.0.1 with Version, as the update address does.</summary>
    Private Class VersionServer
        Implements IDisposable
        ''' <summary>
        ''' One listener serves the whole object. Answer arms it again after each request, so every
        ''' request gets its own callback.
        ''' </summary>
        Private ReadOnly listener As New HttpListener
        ''' <summary>
        ''' Version is public and writable, so a test can change the answer between requests without
        ''' starting a new server.
        ''' </summary>
        Public Version As String
        ''' <summary>
        ''' The port comes from FreePort. The listener's prefix is this address with version.txt
        ''' removed, so any path on the port gets the same answer.
        ''' </summary>
        Public ReadOnly Address As String = "http://127.0.0.1:" & FreePort() & "/version.txt"

        Public Sub New(ByVal version As String)
            Me.Version = version
            listener.Prefixes.Add(Address.Replace("version.txt", ""))
            listener.Start()
            ' The first wait is armed here, so the server is already answering when New returns.
            listener.BeginGetContext(AddressOf Answer, Nothing)
        End Sub

        Private Sub Answer(ByVal result As IAsyncResult)
            ' Closing the listener completes the pending callback with one of the two caught
            ' exceptions. Both are swallowed so Dispose ends quietly.
            Try
                Dim context = listener.EndGetContext(result)
                ' The next wait is armed before this reply is written, so a request that arrives
                ' meanwhile is still taken.
                listener.BeginGetContext(AddressOf Answer, Nothing)
                ' The body is Version followed by a line feed, encoded as ASCII.
                Dim body = Text.Encoding.ASCII.GetBytes(Version & vbLf)
                context.Response.OutputStream.Write(body, 0, body.Length)
                context.Response.Close()
            Catch ex As ObjectDisposedException
            Catch ex As HttpListenerException
            End Try
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            listener.Close()
        End Sub
    End Class

    Private Shared Function FreePort() As Integer
        ' Binding to port 0 makes the system pick an unused loopback port. The port is read back
        ' and then released.
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        FreePort = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
    End Function

    ''' <summary>
    ''' This is the assembly version of the program under test, which About and the update check are
    ''' expected to show.
    ''' </summary>
    Private Shared ReadOnly ProgramVersion As String = GetType(Form1).Assembly.GetName().Version.ToString()

    ''' <summary>
    ''' Browser must take Form1's place on screen, open on the Battlelog address and add a tab. It
    ''' must also set its refresh timer through the AutoRefresh dialog and give the screen back to
    ''' Form1 on exit. The launch menu item must then show it again.
    ''' </summary>
    <Fact>
    Public Sub BrowserOpensInPlaceOfTheMainWindowAndGoesBack()
        LayOut()
        Run(Sub()
                Dim main = StartForm1()
                Click(main.bt_Browser)
                Dim browser = MyProject.Forms.Browser
                Assert.True(browser.Visible)
                Assert.False(main.Visible)
                Assert.Equal("http://battlelog.battlefield.com/bf3/", browser.tb_Address.Text)
                Click(browser.bt_AddTab)
                Assert.Equal(2, browser.TabControl1.TabCount)
                For Each button In {browser.bt_Go, browser.bt_Back, browser.bt_Forward, browser.bt_Home, browser.bt_Refresh}
                    Click(button)
                Next
                Dim refresh = MyProject.Forms.AutoRefresh
                ' AutoRefresh opens modally, so the Click below blocks until the Ui timer passes
                ' the dialog here. This callback fills in the dialog and presses OK, and the
                ' asserts after the Click see the result.
                OnDialog = Sub(dialog)
                               refresh.cb_AutoRefresh.CheckState = CheckState.Checked
                               refresh.Num_Minutes.Value = 5
                               Click(refresh.OK_Button)
                           End Sub
                Click(browser.bt_AutoRefresh)
                Assert.True(browser.AutoRefreshTimer.Enabled)
                Assert.Equal(5, MySettings.Default.Minutes)
                Click(browser.bt2_Exit)
                Assert.True(main.Visible)
                Assert.False(browser.Visible)
                main.LaunchBattlelogBrowserToolStripMenuItem.PerformClick()
                Assert.True(browser.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub FileSaveMenuWritesLikeTheSaveButton()
        LayOut()
        Run(Sub()
                Dim main = StartForm1()
                main.tb_Height.Text = "900"
                ' The menu item must save the same way as the Save button and show the same
                ' message.
                main.SaveToolStripMenuItem.PerformClick()
                Assert.Equal("900", ValueIn(ProfileFile, "GstRender.ResolutionHeight"))
                Assert.Equal({"New Settings Saved!"}, Messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub AboutNamesTheProgramAndItsVersion()
        LayOut()
        ' Messages is read after Run returns, when the UI thread has ended. Single requires
        ' exactly one message box.
        Run(Sub() StartForm1().AboutToolStripMenuItem.PerformClick())
        Assert.Contains("BF3 Config Utility " & ProgramVersion, Messages.Single())
    End Sub

    ''' <summary>
    ''' One server answers three checks. A higher version opens the GetUpdate dialog, an equal
    ''' version gives the newest-version message, and a port with no listener gives the no-answer
    ''' message.
    ''' </summary>
    <Fact>
    Public Sub UpdateCheckShowsANewerVersionOrSaysThereIsNone()
        LayOut()
        Using server As New VersionServer("9.0.0.0")
            ' The address is set before StartForm1, so the program's check goes to the local
            ' server.
            MySettings.Default.UpdateAddress = server.Address
            Run(Sub()
                    Dim main = StartForm1()
                    Dim told As String = Nothing
                    ' GetUpdate is modal, so its label is read inside the callback. The dialog is
                    ' closed there, which lets PerformClick return.
                    OnDialog = Sub(dialog)
                                   told = MyProject.Forms.GetUpdate.lbl_Update.Text
                                   dialog.Close()
                               End Sub
                    main.CheckForUpdateToolStripMenuItem.PerformClick()
                    Assert.Contains("9.0.0.0", told)
                    ' Only Version changes, so the same server now answers with the program's own
                    ' version.
                    server.Version = ProgramVersion
                    Click(main.bt_BF3ConfigUtilityWeb)
                    Assert.Equal({"You have the newest version, " & ProgramVersion & "."}, Messages)
                    ' A port just released by FreePort has no listener, so the request gets no
                    ' answer.
                    MySettings.Default.UpdateAddress = "http://127.0.0.1:" & FreePort() & "/version.txt"
                    Click(main.bt_BF3ConfigUtilityWeb)
                    ' Last is used because Messages still holds the newest-version message from
                    ' the step before.
                    Assert.Equal("The update server did not answer. Please try again later.", Messages.Last())
                End Sub)
        End Using
    End Sub

    ''' <summary>
    ''' With AutoUpdate on, Load itself must open GetUpdate. OnDialog is set before Run because the
    ''' dialog appears during StartForm1. Unchecking the box must then write False back to the
    ''' setting.
    ''' </summary>
    <Fact>
    Public Sub UpdateCheckRunsAtStartWhenAutoUpdateIsOn()
        LayOut()
        Using server As New VersionServer("9.0.0.0")
            MySettings.Default.UpdateAddress = server.Address
            MySettings.Default.AutoUpdate = True
            Dim shown As Boolean = False
            OnDialog = Sub(dialog)
                           ' The callback records whether the modal form is GetUpdate's default
                           ' instance, then closes it so Load can finish.
                           shown = dialog Is MyProject.Forms.GetUpdate
                           dialog.Close()
                       End Sub
            Run(Sub()
                    Dim main = StartForm1()
                    Assert.True(shown)
                    main.cb_AutoUpdate.CheckState = CheckState.Unchecked
                    Assert.False(MySettings.Default.AutoUpdate)
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub WebLinksAndDonateEachTryToOpenTheirPage()
        ' Mono here has no way to open a web page, so each click that reaches Process.Start ends
        ' in the handler's message.
        LayOut()
        Run(Sub()
                Dim main = StartForm1()
                For Each button In {main.bt_NvidiaDrivers, main.bt_WebAMDDrivers, main.bt_WebAMDCFX, main.bt_WebPunkBuster, main.bt_WebTPUClub, main.bt_Donate}
                    Click(button)
                Next
            End Sub)
        ' Repeat builds six copies of the handler's message, one for each button clicked.
        Assert.Equal(Enumerable.Repeat("Web page could not be opened!", 6), Messages)
    End Sub

    ''' <summary>
    ''' Take 1920 by 1080 with a horizontal FOV of 90: 2·atan(tan 45°·1080/1920) = 2·atan(0.5625) ≈
    ''' 58.7°, which rounds to the expected 59. A non-numeric width must leave 59 in place.
    ''' </summary>
    <Fact>
    Public Sub FovGivesTheVerticalFovAndRefusesNonNumbers()
        LayOut()
        Run(Sub()
                Dim main = StartForm1()
                main.tb_Width.Text = "1920"
                main.tb_Height.Text = "1080"
                main.cmb_hFOV.Text = "90"
                Click(main.bt_FOV)
                Assert.Equal("59", main.tb_FOV.Text)
                main.tb_Width.Text = "wide"
                Click(main.bt_FOV)
                Assert.Equal("59", main.tb_FOV.Text)
                ' The valid calculation shows no message and the refused width shows one, so there
                ' is exactly one.
                Assert.Single(Messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub ProfilesSaveLoadAndDelete()
        LayOut()
        Dim list = Path.Combine(SettingsDir, "Profiles")
        Run(Sub()
                Dim main = StartForm1()
                ' With no name typed, the save is refused with a prompt.
                Click(main.bt_ProfileSave)
                Assert.Equal("Type a name for the profile first.", Messages.Last())
                main.tb_Profile.Text = "Sniper"
                Click(main.bt_ProfileSave)
                ' Saving the same name a second time must still leave a single Sniper in the
                ' Profiles file and the list box.
                Click(main.bt_ProfileSave)
                ' A profile save copies the current profile file, as it stands, into the name
                ' followed by _Profiles.
                Assert.Equal(File.ReadAllText(ProfileFile), File.ReadAllText(Path.Combine(SettingsDir, "Sniper_Profiles")))
                Assert.Equal({"Infantry", "Pilot", "Sniper"}, File.ReadAllLines(list))
                Assert.Equal(3, main.ListBoxProfile.Items.Count)

                ' Nothing is selected yet, so Load is refused.
                Click(main.bt_ProfileLoad)
                Assert.Equal("Select a profile first.", Messages.Last())
                main.ListBoxProfile.SelectedItem = "Infantry"
                Click(main.bt_ProfileLoad)
                ' Loading copies Infantry_Profiles over the profile file and reloads the controls.
                ' The stub Infantry profile holds width 1920 and Ultra textures.
                Assert.Equal(File.ReadAllText(Path.Combine(SettingsDir, "Infantry_Profiles")), File.ReadAllText(ProfileFile))
                Assert.Equal("1920", main.tb_Width.Text)
                Assert.Equal("Ultra", main.cmb_Texture.Text)

                main.ListBoxProfile.SelectedItem = "Pilot"
                ' Deleting removes the profile file, its line in Profiles and its entry in the
                ' list box.
                Click(main.bt_DeleteProfile)
                Assert.False(File.Exists(Path.Combine(SettingsDir, "Pilot_Profiles")))
                Assert.Equal({"Infantry", "Sniper"}, File.ReadAllLines(list))
                Assert.Equal({"Infantry", "Sniper"}, main.ListBoxProfile.Items.Cast(Of String)())
            End Sub)
    End Sub

    <Fact>
    Public Sub UserCfgTextSaveAndUndo()
        LayOut()
        Dim original = File.ReadAllText(UserCfgFile)
        Run(Sub()
                Dim main = StartForm1()
                ' The user.cfg box is written as it stands, line feed included. Undo must put back
                ' the file as it was before the save and reload the box.
                main.tb_kUserCfg.Text = "PerfOverlay.DrawFps 0" & vbLf
                Click(main.bt_UserCfgSave)
                Assert.Equal("PerfOverlay.DrawFps 0" & vbLf, File.ReadAllText(UserCfgFile))
                Click(main.bt_UserCfgUndo)
                Assert.Equal(original, File.ReadAllText(UserCfgFile))
                Assert.Equal(original, main.tb_kUserCfg.Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' These two check boxes are saved to user.cfg in the game folder, not to the profile, as 1 and
    ''' 0.
    ''' </summary>
    <Fact>
    Public Sub AChangedAdvancedOptionReachesUserCfgOnSave()
        LayOut()
        Run(Sub()
                Dim main = StartForm1()
                main.cb_TrippleBufferingEnable.CheckState = CheckState.Checked
                main.cb_DrawFPS.CheckState = CheckState.Unchecked
                Click(main.bt_Save)
                Assert.Equal("1", ValueIn(UserCfgFile, "RenderDevice.TripleBufferingEnable"))
                Assert.Equal("0", ValueIn(UserCfgFile, "PerfOverlay.DrawFps"))
            End Sub)
    End Sub

End Class
