Option Strict On
Imports System
Imports Microsoft
Imports System.Drawing

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ' User Defined Components

    ' Reading and Writing the config file.

    'User.cfg additional settings.

    'User.cfg additional Setting's Correct Tag

    Public Sub bt_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_Exit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves every control's value through WInfo, shows the settings file before and after, copies
    ''' user.cfg into My.Settings, then stores the FOV limit.
    ''' </summary>
    Private Sub bt_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_Save.Click
        Dim RBB As New Keyboardinfo
        Dim RBBa As New MouseInfo

        Try 'Read Config File for Backup

            ' This first read shows the settings file as it was before any of the writes below.
            Dim cf As String = ConfigFile ' Start Reading Config File.
            Dim sr As New System.IO.StreamReader(cf)
            Dim cfcontent As String = sr.ReadToEnd()
            tb_Settings.Text = cfcontent.ToString()
            sr.Close()
            Dim ConfigFileContent As String = cfcontent 'Stop Reading.

            'User.cfg Settings.
            Call WInfo.WriterInfo(dWidth, tb_Width.Text)
            Call WInfo.WriterInfo(dHeight, tb_Height.Text)
            Call WInfo.WriterInfo(dFOV, tb_FOV.Text)
            ' CStr on a CheckState gives its number as text: "0" for unchecked, "1" for checked,
            ' "2" for indeterminate.
            Call WInfo.WriterCBInfo(dFullscreen, CStr(cb_FullScreen.CheckState))
            Call WInfo.WriterCBInfo(dVSync, CStr(cb_VSync.CheckState))
            Call WInfo.WriterSSInfo(dYourSurroundSound, cmb_YourSoundSystem.Text)
            Call WInfo.WriterCBInfo(dStereoMode, CStr(cb_StereoMode.CheckState))
            ' The TrackBar value is written as whole-number text, so a slider at 75 is written as
            ' "75".
            Call WInfo.WriterTBarInfo(dDialogueVolume, CStr(tbar_DialogueVolume.Value))
            Call WInfo.WriterTBarInfo(dMusicVolume, CStr(tbar_MusicVolume.Value))
            ' Four steps of 10 take the bar to 40 across the writes. It is then set to 100 once
            ' everything is done.
            P1.Value = P1.Value + 10
            Call WInfo.WriterCMBInfo(dTextureQuality, cmb_Texture.Text)
            Call WInfo.WriterCMBInfo(dShadowQuality, cmb_Shadow.Text)
            Call WInfo.WriterCMBInfo(dEffectsQuality, cmb_Effects.Text)
            Call WInfo.WriterCMBInfo(dMeshQuality, cmb_Mesh.Text)
            Call WInfo.WriterCMBInfo(dTerrainQuality, cmb_Terrain.Text)
            Call WInfo.WriterCMBInfo(dUndergrowthQuality, cmb_Undergrowth.Text)
            Call WInfo.WriterAADInfo(dAntiAliasingDeferred, cmb_AntiAliasingDeferred.Text)
            Call WInfo.WriterAAPInfo(dAntiAliasingPost, cmb_AntiAliasingPost.Text)
            Call WInfo.WriterCBInfo(dMotionBlurEnabled, CStr(cb_MotionBlur.CheckState))
            Call WInfo.WriterAFInfo(dAnisotropicFilter, cmb_AnisotropicFilter.Text)
            Call WInfo.WriterAOInfo(dAmbientOcclusion, cmb_AmbientOcclusion.Text)
            Call WInfo.WriterCBInfo(dTransparentShadows, CStr(cb_TransparentShadows.CheckState))
            Call WInfo.WriterCBInfo(dEnlighten, CStr(cb_Enlighten.CheckState))
            Call WInfo.WriterOGQInfo(dOverallGraphicsQuality, cmb_OverallGraphicsQuality.Text)
            P1.Value = P1.Value + 10
            Call WInfo.WriterCBInfo(dMouseRawInput, CStr(cb_MouseRawInput.CheckState))
            Call WInfo.WriterCBInfo(dHoldButtonToZoom, CStr(cb_HoldButtonToZoom.CheckState))
            Call WInfo.WriterCBInfo(dVibration, CStr(cb_Vibration.CheckState))
            Call WInfo.WriterTBar2Info(dJoyStickSensitivity, CStr(tbar_JoystickSensitivity.Value))
            Call WInfo.WriterTBarInfo(dContrast, CStr(tbar_Contrast.Value))
            Call WInfo.WriterTBarInfo(dBrightness, CStr(tbar_Brightness.Value))
            Call WInfo.WriterTBarInfo(dDeadZone, CStr(tbar_DeadZone.Value))
            P1.Value = P1.Value + 10
            Call WInfo.WriterTBarInfo(dMouseSensitivity, CStr(tbar_MouseSensitivity.Value))
            Call WInfo.WriterTBarInfo(dMouseSensitivityVehicle, CStr(tbar_MouseSensitivityVehicle.Value))
            Call WInfo.WriterCBInfo(dVerticalLook, CStr(cb_VerticalLook.CheckState))
            Call WInfo.WriterCBInfo(dVerticalFlight, CStr(cb_VerticalFlight.CheckState))
            P1.Value = P1.Value + 10

            'User.cfg additional Setting's.
            Try
                ' A failure in this inner block only shows the administrator message. The main
                ' settings already written stay written, the outer retry is not triggered, and the
                ' save goes on to the display steps.
                If caDrawFPS = "1" Then
                    Call WInfo.WriterAInfo(aDrawFPS, CStr(cb_DrawFPS.CheckState))
                    ' The flag is cleared after one write, so a later save skips this setting
                    ' until its ca flag is set to "1" again.
                    caDrawFPS = ""
                End If
                If caTrippleBufferingEnable = "1" Then
                    Call WInfo.WriterAInfo(aTrippleBufferingEnable, CStr(cb_TrippleBufferingEnable.CheckState))
                    caTrippleBufferingEnable = ""
                End If
                If caDx11Enable = "1" Then
                    Call WInfo.WriterAInfo(aDx11Enable, CStr(cb_DX11.CheckState))
                    caDx11Enable = ""
                End If
                If caFxaaEnable = "1" Then
                    Call WInfo.WriterAInfo(aFxaaEnable, CStr(cb_FXAA.CheckState))
                    caFxaaEnable = ""
                End If
                If caDynamicAOEnable = "1" Then
                    Call WInfo.WriterAInfo(aDynamicAOEnable, CStr(cb_DynamicAO.CheckState))
                    caDynamicAOEnable = ""
                End If
                If caPerfOverLayEnable = "1" Then
                    Call WInfo.WriterAInfo(aPerfOverLayEnable, CStr(cb_PerfOverlayEnable.CheckState))
                    caPerfOverLayEnable = ""
                End If
                If caDeviceVSyncEnable = "1" Then
                    Call WInfo.WriterAInfo(aDeviceVSyncEnable, CStr(cb_DeviceVSyncEnable.CheckState))
                    caDeviceVSyncEnable = ""
                End If
                If caMotionBlurEnable = "1" Then
                    Call WInfo.WriterAInfo(aMotionBlurEnable, CStr(cb_MotionBlurEnable.CheckState))
                    caMotionBlurEnable = ""
                End If

            Catch ex As Exception
                MessageBox.Show("user.cfg settings not saving. You need to right click the BF3 Config Utility Icon and Run as administrator.")
            End Try

            'Read Config File for Display
            Dim b_cf As String = ConfigFile ' Start Reading Config File.
            ' This second read runs after the writes, so the box shows the file as it was left by
            ' them.
            Dim b_sr As New System.IO.StreamReader(b_cf)
            Dim b_cfcontent As String = b_sr.ReadToEnd()
            tb_Settings.Text = b_cfcontent.ToString()
            b_sr.Close() ' Stop Reading.

            'Store Config for Backup.
            If IO.File.Exists(UserConfig) Then
                ' When user.cfg is absent, this block is skipped and the box below shows whatever
                ' copy an earlier save stored in My.Settings.
                Dim ucfg As String
                Dim userconfigc = UserConfig
                Dim uc_sr As New System.IO.StreamReader(userconfigc)
                Dim uc_Content As String = uc_sr.ReadToEnd()
                uc_sr.Close()
                ucfg = uc_Content
                tb_kUserCfg.Text = uc_Content.ToString()
                ' Keeping the text in My.Settings lets it be shown again on a later run, even
                ' after the file is gone.
                My.Settings.UserConfig = ucfg.ToString
                My.Settings.Save()
            End If

            'Diplay User.Cfg Content from My.Settings
            tb_kUserCfg.Text = My.Settings.UserConfig.ToString

            ' The bar is reset to 0 after the message box closes, so the next save starts counting
            ' from 0.
            P1.Value = 100
            MessageBox.Show("New Settings Saved!", "Saved!")
            P1.Value = 0

        Catch

            ' Any failure in the outer block runs this whole handler again from the start,
            ' re-reading and re-writing every setting.
            bt_Save.PerformClick()

        End Try
        'Save FOV Limit
        My.Settings.hFOV = CInt(cmb_hFOV.Text)
        ' The FOV limit is stored after the Try block, so it is saved whether the writes above
        ' succeeded or went through the retry.
        My.Settings.Save()
    End Sub

    Private Sub bt_Backup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_Backup.Click
        'Read and Write Config File for Backup.
        Dim cf As String = ConfigFile ' Start Reading Config File.
        ' The read happens before the Try, so only the write of the copy is covered by the error
        ' message below.
        Dim sr As New System.IO.StreamReader(cf)
        Dim cfcontent As String = sr.ReadToEnd()
        sr.Close()
        Dim ConfigFileContent As String = cfcontent 'Stop Reading.

        Try 'Write Config File.
            ' The StreamWriter path constructor replaces any existing backup file with the current
            ' settings.
            Dim oWrite As New System.IO.StreamWriter(ConfigFileBackup)
            oWrite.Write(cfcontent)
            oWrite.Close()
            ' After a successful copy, the Backup button is hidden and Reset is shown in its
            ' place.
            bt_Backup.Enabled = False
            bt_Backup.Visible = False
            bt_Reset.Enabled = True
            bt_Reset.Visible = True
            MessageBox.Show("Backup Successful!", "Backup")
        Catch ex As Exception
            MessageBox.Show("Error! Backup not complete! Please check directory read, write permission.", "Error")
        End Try
    End Sub

End Class
