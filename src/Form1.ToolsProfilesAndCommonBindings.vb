Imports System.IO
Imports System.Net

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Browser"

    ''' <summary>
    ''' Opens the Battlelog browser; its Load hides this window and its exit shows it again.
    ''' </summary>
    Private Sub bt_Browser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_Browser.Click, LaunchBattlelogBrowserToolStripMenuItem.Click
        ' Show returns at once, unlike the ShowDialog calls in the binding handlers, so this
        ' handler ends while the other window stays open. The button and the menu item share this
        ' one handler.
        Browser.Show()
    End Sub

#End Region

#Region "About"

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        MessageBox.Show(My.Application.Info.ProductName & " " & My.Application.Info.Version.ToString & vbCrLf & My.Application.Info.Copyright, "About")
    End Sub

#End Region

#Region "Update Check"

    ''' <summary>
    ''' Reads the newest version's text from My.Settings.UpdateAddress into newestversion and the
    ''' program's own version into Currentversion. False when the address gives no answer or no
    ''' version number.
    ''' </summary>
    Private Function CheckForUpdate() As Boolean
        ' Currentversion is set before the Try, so it holds this program's four-part version even
        ' when the request fails.
        Currentversion = My.Application.Info.Version.ToString
        Try
            ' An address that is not http or https makes WebRequest.Create return a different
            ' request type, so the CType cast throws. A malformed address throws
            ' UriFormatException. Both end in the Catch and give False.
            request = CType(WebRequest.Create(My.Settings.UpdateAddress), HttpWebRequest)
            ' Timeout is in milliseconds, so GetResponse gives up after 10 seconds with a
            ' WebException. The call runs on the UI thread, so the window does not respond while
            ' it waits.
            request.Timeout = 10000
            ' GetResponse throws a WebException for error status codes such as 404 or 500, so only
            ' a successful reply gets past this line.
            response = CType(request.GetResponse(), HttpWebResponse)
            sr = New StreamReader(response.GetResponseStream())
            ' The whole body, trimmed of spaces and line breaks, must parse as a Version with two
            ' to four numeric parts. A body of "1.3.2" is stored as "1.3.2". Text such as "v1.3"
            ' or an HTML page throws FormatException, and the function returns False.
            newestversion = New Version(sr.ReadToEnd.Trim).ToString
            ' Closing the reader also closes the response stream, and closing the response
            ' releases the connection.
            sr.Close()
            response.Close()
            ' True therefore means newestversion holds text that New Version can parse again,
            ' which the caller does when it compares versions.
            Return True
        Catch ex As Exception
            ' Network errors, timeouts, bad status codes, cast failures and unparsable text all
            ' end in this one False, so the caller cannot tell them apart.
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The update menu item and the web button run the same check and show the same messages.
    ''' </summary>
    Private Sub CheckForUpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckForUpdateToolStripMenuItem.Click, bt_BF3ConfigUtilityWeb.Click
        ' A False result always shows the no-answer message, even when the server did answer, but
        ' with text that is not a version number.
        If CheckForUpdate() = False Then
            MessageBox.Show("The update server did not answer. Please try again later.", "Check for Update")
        ElseIf New Version(newestversion) <= New Version(Currentversion) Then
            MessageBox.Show("You have the newest version, " & Currentversion & ".", "Check for Update")
        Else
            ' GetUpdate opens modally, so this form waits until it closes.
            GetUpdate.ShowDialog()
        End If
    End Sub

    Private Sub cb_AutoUpdate_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_AutoUpdate.CheckStateChanged
        ' CheckStateChanged also fires for the Indeterminate state. Only Checked maps to True, so
        ' Indeterminate is stored as False. Save writes the choice to disk at once rather than
        ' when the program exits.
        My.Settings.AutoUpdate = (cb_AutoUpdate.CheckState = CheckState.Checked)
        My.Settings.Save()
    End Sub

#End Region

#Region "Web Links"

    ''' <summary>
    ''' Each button opens its site's public page in the default browser.
    ''' </summary>
    Private Sub OpenPage(ByVal page As String)
        Try
            ' Passing a single string lets the shell pick the program registered for the address,
            ' normally the default browser.
            Process.Start(page)
        Catch exp As Exception
            ' Any failure, for example no program registered for the address, shows this one
            ' message. OpenPage returns nothing, so callers never learn whether the page opened.
            MessageBox.Show("Web page could not be opened!", "Can not Open")
        End Try
    End Sub

    Private Sub bt_NvidiaDrivers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_NvidiaDrivers.Click
        ' Each link button passes a fixed address. OpenPage does all the error handling, so these
        ' handlers do not throw.
        OpenPage("https://www.nvidia.com/Download/index.aspx")
    End Sub

    Private Sub bt_WebAMDDrivers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_WebAMDDrivers.Click
        OpenPage("https://www.amd.com/en/support")
    End Sub

    Private Sub bt_WebAMDCFX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_WebAMDCFX.Click
        OpenPage("https://www.amd.com/en/technologies/crossfire")
    End Sub

    Private Sub bt_WebPunkBuster_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_WebPunkBuster.Click
        OpenPage("https://www.evenbalance.com/")
    End Sub

    Private Sub bt_WebTPUClub_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_WebTPUClub.Click
        OpenPage("https://www.techpowerup.com/forums/")
    End Sub

    Private Sub bt_Donate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_Donate.Click
        OpenPage("https://www.paypal.com/donate")
    End Sub

#End Region

#Region "FOV"

    ''' <summary>
    ''' The vertical FOV that gives the chosen horizontal FOV at this resolution:
    ''' vFOV = 2 * atan(tan(hFOV / 2) * height / width), in whole degrees.
    ''' </summary>
    Private Sub bt_FOV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_FOV.Click
        ' IsNumeric and CDbl both follow the current culture's number format. Zero and negative
        ' values also pass. A width of 0 makes the division give Infinity, Atan then gives pi/2,
        ' and the box shows 180.
        If Not IsNumeric(cmb_hFOV.Text) OrElse Not IsNumeric(tb_Width.Text) OrElse Not IsNumeric(tb_Height.Text) Then
            MessageBox.Show("Width, Height and the horizontal FOV must be numbers.", "FOV")
            Return
        End If
        ' Degrees to radians, so 90 becomes pi/2, about 1.5708.
        Dim hFOV As Double = CDbl(cmb_hFOV.Text) * Math.PI / 180
        ' For 90 degrees at 1920 by 1080: tan(45 degrees) is 1, times 1080 and divided by 1920
        ' gives 0.5625. Its arctangent is about 29.36 degrees, and doubled that is about 58.71
        ' degrees.
        Dim vFOV As Double = 2 * Math.Atan(Math.Tan(hFOV / 2) * CDbl(tb_Height.Text) / CDbl(tb_Width.Text))
        ' Math.Round sends halves to the nearest even number, so 58.71 shows 59, but an exact 58.5
        ' would show 58 and 59.5 would show 60.
        tb_FOV.Text = CStr(Math.Round(vFOV * 180 / Math.PI))
    End Sub

#End Region

#Region "Profiles"

    ''' <summary>
    ''' Profiles lists the names, one a line; each profile's text is in "name_Profiles", both
    ''' beside the profile file.
    ''' </summary>
    Dim ProfileDir As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\Battlefield 3\settings\"

    Private Sub bt_ProfileSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_ProfileSave.Click
        ' Trim drops surrounding spaces, so " Sniper " and "Sniper" name the same profile. The
        ' name goes straight into a file name, and characters not allowed in file names make the
        ' write below throw and end in the Catch.
        Dim name As String = tb_Profile.Text.Trim
        If name = "" Then
            MessageBox.Show("Type a name for the profile first.", "Profiles")
            Return
        End If
        Try
            ' The profile copies ConfigFile as it is on disk, not the values in the form's boxes,
            ' and it overwrites an existing profile of the same name. If ConfigFile or the folder
            ' is missing, ReadAllText or WriteAllText throws and nothing is written.
            File.WriteAllText(ProfileDir & name & "_Profiles", File.ReadAllText(ConfigFile))
            ' Contains compares the strings case-sensitively, so saving "sniper" after "Sniper"
            ' adds a second list entry and line, even though Windows treats both names as the same
            ' file.
            If Not ListBoxProfile.Items.Contains(name) Then
                ListBoxProfile.Items.Add(name)
                ' AppendAllText creates the list file if needed, so the file keeps names in the
                ' order they were first saved. Re-saving an existing name rewrites only its text
                ' file.
                File.AppendAllText(ProfileDir & "Profiles", name & vbCrLf)
            End If
            ' Reached only after every step above succeeded.
            MessageBox.Show("Profile " & name & " saved!", "Profiles")
        Catch ex As Exception
            MessageBox.Show("Error! Profile not saved! Please check directory read, write permission.", "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Puts the selected profile's text into the profile file through the text save, which
    ''' refills every tab.
    ''' </summary>
    Private Sub bt_ProfileLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_ProfileLoad.Click
        ' SelectedItem is Nothing when the list has no selection, and ToString below would then
        ' throw.
        If ListBoxProfile.SelectedItem Is Nothing Then
            MessageBox.Show("Select a profile first.", "Profiles")
            Return
        End If
        Try
            ' The file name is rebuilt from the list entry plus the "_Profiles" suffix, the same
            ' way bt_ProfileSave_Click wrote it.
            tb_Settings.Text = File.ReadAllText(ProfileDir & ListBoxProfile.SelectedItem.ToString & "_Profiles")
            ' tb_Settings is filled first because that box is what the save writes. If ReadAllText
            ' throws, the save is skipped and the current configuration stays untouched. An
            ' exception escaping the save handler is also reported here as a failed load.
            Bt_ConfigSave_Click(sender, e)
        Catch ex As Exception
            MessageBox.Show("Error! Profile not loaded!", "Error")
        End Try
    End Sub

    Private Sub bt_DeleteProfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_DeleteProfile.Click
        If ListBoxProfile.SelectedItem Is Nothing Then
            MessageBox.Show("Select a profile first.", "Profiles")
            Return
        End If
        Try
            ' The name is taken before Remove, because after removal SelectedItem no longer refers
            ' to it.
            Dim name As String = ListBoxProfile.SelectedItem.ToString
            ' File.Delete does not throw when the file is already gone, so an entry whose text
            ' file is missing is still removed from the list.
            File.Delete(ProfileDir & name & "_Profiles")
            ' Remove drops only the first item equal to the name.
            ListBoxProfile.Items.Remove(name)
            Dim names As New List(Of String)
            For Each item As Object In ListBoxProfile.Items
                names.Add(item.ToString)
            Next
            ' The list file is rewritten from the remaining items rather than edited line by line,
            ' so it mirrors the list box order. With no items left it becomes an empty file.
            File.WriteAllLines(ProfileDir & "Profiles", names)
            ' Runs only when the delete and the rewrite succeeded. If File.Delete throws, the list
            ' box and the list file are left as they were.
            tb_ProfileTextSettings.Text = ""
        Catch ex As Exception
            MessageBox.Show("Error! Profile not deleted!", "Error")
        End Try
    End Sub

#End Region

#Region "User.cfg"

    ''' <summary>
    ''' Writes the box to user.cfg; the text the file had is kept in My.Settings.UserConfig for undo.
    ''' </summary>
    Private Sub bt_UserCfgSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_UserCfgSave.Click
        Try
            ' When user.cfg does not exist yet, the backup is not touched, so
            ' My.Settings.UserConfig keeps whatever an earlier save stored.
            If File.Exists(UserConfig) Then
                ' The backup is taken before the write and saved to disk at once, so it survives a
                ' restart of the program.
                My.Settings.UserConfig = File.ReadAllText(UserConfig)
                My.Settings.Save()
            End If
            ' WriteAllText creates the file or replaces its whole content with the box text.
            File.WriteAllText(UserConfig, tb_kUserCfg.Text)
            MessageBox.Show("user.cfg Saved!", "Saved!")
        Catch ex As Exception
            ' Every exception, not only a denied write, produces this same message.
            MessageBox.Show("user.cfg settings not saving. You need to right click the BF3 Config Utility Icon and Run as administrator.")
        End Try
    End Sub

    Private Sub bt_UserCfgUndo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_UserCfgUndo.Click
        Try
            ' Undo reaches back one step only. The backup is the file text from before the last
            ' save, and undo does not change it, so pressing undo twice writes the same text both
            ' times.
            tb_kUserCfg.Text = My.Settings.UserConfig
            ' The box is filled first and then written, so the form and the file agree after an
            ' undo.
            File.WriteAllText(UserConfig, tb_kUserCfg.Text)
        Catch ex As Exception
            MessageBox.Show("user.cfg settings not saving. You need to right click the BF3 Config Utility Icon and Run as administrator.")
        End Try
    End Sub

    ''' <summary>
    ''' A changed box sets its flag, so the next Save writes that option to user.cfg.
    ''' </summary>
    Private Sub cb_DrawFPS_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_DrawFPS.CheckStateChanged
        ' The flag is set on any change, so checking and then unchecking a box still leaves "1".
        ' CheckStateChanged also fires when code sets CheckState, not only on a click, and nothing
        ' here sets a flag back.
        caDrawFPS = "1"
    End Sub

    Private Sub cb_TrippleBufferingEnable_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_TrippleBufferingEnable.CheckStateChanged
        ' As with cb_DrawFPS, "1" marks the option as changed; it does not record whether the box
        ' is checked.
        caTrippleBufferingEnable = "1"
    End Sub

    Private Sub cb_FXAA_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_FXAA.CheckStateChanged
        caFxaaEnable = "1"
    End Sub

    Private Sub cb_DX11_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_DX11.CheckStateChanged
        ' Each box has its own flag, so changing one box marks only that option.
        caDx11Enable = "1"
    End Sub

    Private Sub cb_PerfOverlayEnable_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_PerfOverlayEnable.CheckStateChanged
        caPerfOverLayEnable = "1"
    End Sub

    Private Sub cb_DynamicAO_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_DynamicAO.CheckStateChanged
        caDynamicAOEnable = "1"
    End Sub

    Private Sub cb_DeviceVSyncEnable_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_DeviceVSyncEnable.CheckStateChanged
        caDeviceVSyncEnable = "1"
    End Sub

    Private Sub cb_MotionBlurEnable_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_MotionBlurEnable.CheckStateChanged
        ' The last of the flag handlers; all of them only set a flag and do not write anything to
        ' disk.
        caMotionBlurEnable = "1"
    End Sub

#End Region

#Region "Communications Tab"

    Private Sub tb_kCChatAll_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kCChatAll.DoubleClick
        ' My.Settings.Save writes every user setting, not only Keybind, so any other setting
        ' changed but not yet saved is persisted by this double-click too.
        My.Settings.Keybind = tb_kCChatAll.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        ' ToUpper means a capture typed as "tab" is shown as "TAB". The field always ends up in
        ' capitals, whatever case TB_Key held.
        tb_kCChatAll.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kCChatSquad_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kCChatSquad.DoubleClick
        My.Settings.Keybind = tb_kCChatSquad.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kCChatSquad.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kCChatTeam_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kCChatTeam.DoubleClick
        My.Settings.Keybind = tb_kCChatTeam.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kCChatTeam.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kCFullMap_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kCFullMap.DoubleClick
        My.Settings.Keybind = tb_kCFullMap.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kCFullMap.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kCMenu_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kCMenu.DoubleClick
        My.Settings.Keybind = tb_kCMenu.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kCMenu.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kCScoreBoard_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kCScoreBoard.DoubleClick
        My.Settings.Keybind = tb_kCScoreBoard.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kCScoreBoard.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kCToggleChat_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kCToggleChat.DoubleClick
        My.Settings.Keybind = tb_kCToggleChat.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kCToggleChat.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kCZoomMinimap_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kCZoomMinimap.DoubleClick
        My.Settings.Keybind = tb_kCZoomMinimap.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kCZoomMinimap.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_mCChatAll_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mCChatAll.DoubleClick
        ' Mouse fields use mousebind, so opening a mouse dialog leaves the Keybind value from the
        ' last keyboard edit as it was.
        My.Settings.mousebind = tb_mCChatAll.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        ' mousebind keeps the field's text in its own case, while the field itself receives
        ' rKeyOut in capitals.
        tb_mCChatAll.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mCChatSquad_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mCChatSquad.DoubleClick
        My.Settings.mousebind = tb_mCChatSquad.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mCChatSquad.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mCChatTeam_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mCChatTeam.DoubleClick
        My.Settings.mousebind = tb_mCChatTeam.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mCChatTeam.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mCFullMap_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mCFullMap.DoubleClick
        My.Settings.mousebind = tb_mCFullMap.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mCFullMap.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mCMenu_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mCMenu.DoubleClick
        My.Settings.mousebind = tb_mCMenu.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mCMenu.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mCScoreBoard_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mCScoreBoard.DoubleClick
        My.Settings.mousebind = tb_mCScoreBoard.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mCScoreBoard.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mCSpotCommunications_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mCSpotCommunications.DoubleClick
        My.Settings.mousebind = tb_mCSpotCommunications.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        ' This mouse field has its own handler, separate from the keyboard spot field's handler,
        ' and the two never touch each other's box or setting.
        tb_mCSpotCommunications.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mCToggleChat_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mCToggleChat.DoubleClick
        My.Settings.mousebind = tb_mCToggleChat.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mCToggleChat.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mCZoomMinimap_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mCZoomMinimap.DoubleClick
        My.Settings.mousebind = tb_mCZoomMinimap.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mCZoomMinimap.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

#End Region

#Region "Jets and Helicopter Tabs"

    Private Sub tb_kJFreelookRight_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kJFreelookRight.DoubleClick
        ' The jet and helicopter freelook fields each have their own handler and text box, but
        ' both open the one ConfirmKey dialog and write the one Keybind setting.
        My.Settings.Keybind = tb_kJFreelookRight.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kJFreelookRight.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kHFreelookRight_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kHFreelookRight.DoubleClick
        My.Settings.Keybind = tb_kHFreelookRight.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kHFreelookRight.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_mHEnterExitVehicle_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mHEnterExitVehicle.DoubleClick
        ' The helicopter mouse fields below each write only their own box; mousebind ends up
        ' holding the prior text of whichever field was opened last.
        My.Settings.mousebind = tb_mHEnterExitVehicle.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mHEnterExitVehicle.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mHFire_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mHFire.DoubleClick
        My.Settings.mousebind = tb_mHFire.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mHFire.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mHFireCounterMeasures_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mHFireCounterMeasures.DoubleClick
        My.Settings.mousebind = tb_mHFireCounterMeasures.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mHFireCounterMeasures.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mHFreelookDown_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mHFreelookDown.DoubleClick
        My.Settings.mousebind = tb_mHFreelookDown.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mHFreelookDown.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mHFreelookHold_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mHFreelookHold.DoubleClick
        My.Settings.mousebind = tb_mHFreelookHold.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        ' Nothing here compares the new value with other fields, so a binding already used
        ' elsewhere is accepted as it is.
        tb_mHFreelookHold.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mHFreelookLeft_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mHFreelookLeft.DoubleClick
        My.Settings.mousebind = tb_mHFreelookLeft.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mHFreelookLeft.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mHFreelookRight_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mHFreelookRight.DoubleClick
        My.Settings.mousebind = tb_mHFreelookRight.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mHFreelookRight.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mHFreelookUp_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mHFreelookUp.DoubleClick
        My.Settings.mousebind = tb_mHFreelookUp.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mHFreelookUp.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mHPitchUp_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mHPitchUp.DoubleClick
        My.Settings.mousebind = tb_mHPitchUp.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mHPitchUp.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mHReload_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mHReload.DoubleClick
        My.Settings.mousebind = tb_mHReload.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mHReload.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mHRollLeft_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mHRollLeft.DoubleClick
        My.Settings.mousebind = tb_mHRollLeft.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mHRollLeft.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mHRollRight_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mHRollRight.DoubleClick
        My.Settings.mousebind = tb_mHRollRight.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        ' Roll left and roll right are separate fields; setting one never changes the other.
        tb_mHRollRight.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mHSelectPrimaryWeapon_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mHSelectPrimaryWeapon.DoubleClick
        My.Settings.mousebind = tb_mHSelectPrimaryWeapon.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mHSelectPrimaryWeapon.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mHSelectSecondaryWeapon_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mHSelectSecondaryWeapon.DoubleClick
        My.Settings.mousebind = tb_mHSelectSecondaryWeapon.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mHSelectSecondaryWeapon.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mHSwitchSeat_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mHSwitchSeat.DoubleClick
        My.Settings.mousebind = tb_mHSwitchSeat.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mHSwitchSeat.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mHSwitchWeapon_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mHSwitchWeapon.DoubleClick
        My.Settings.mousebind = tb_mHSwitchWeapon.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mHSwitchWeapon.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mHToggleChaseCamera_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mHToggleChaseCamera.DoubleClick
        My.Settings.mousebind = tb_mHToggleChaseCamera.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mHToggleChaseCamera.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mHVehicleSeat1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mHVehicleSeat1.DoubleClick
        My.Settings.mousebind = tb_mHVehicleSeat1.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        ' The six seat handlers differ only in the box they fill, so two seats can end up with the
        ' same text.
        tb_mHVehicleSeat1.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mHVehicleSeat2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mHVehicleSeat2.DoubleClick
        My.Settings.mousebind = tb_mHVehicleSeat2.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mHVehicleSeat2.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mHVehicleSeat3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mHVehicleSeat3.DoubleClick
        My.Settings.mousebind = tb_mHVehicleSeat3.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mHVehicleSeat3.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mHVehicleSeat4_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mHVehicleSeat4.DoubleClick
        My.Settings.mousebind = tb_mHVehicleSeat4.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mHVehicleSeat4.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mHVehicleSeat5_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mHVehicleSeat5.DoubleClick
        My.Settings.mousebind = tb_mHVehicleSeat5.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mHVehicleSeat5.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mHVehicleSeat6_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mHVehicleSeat6.DoubleClick
        My.Settings.mousebind = tb_mHVehicleSeat6.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        ' The last handler in this group follows the same store, save, dialog and capitals steps
        ' as every mouse field above.
        tb_mHVehicleSeat6.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub
#End Region

End Class
