Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeMainTabs()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ToolTip1.SetToolTip(Me.cmb_hFOV, "This field is needed to use the ""Calculate Vertical FOV"" Button." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " --Most gamers use 110" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.cmb_YourSoundSystem.FormattingEnabled = True
        Me.cmb_YourSoundSystem.Location = New System.Drawing.Point(12, 37)
        Me.cmb_YourSoundSystem.Name = "cmb_YourSoundSystem"
        Me.cmb_YourSoundSystem.Size = New System.Drawing.Size(157, 21)
        Me.cmb_YourSoundSystem.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.cmb_YourSoundSystem, "Only set this to high if you have a highend machine." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " -- Default: TV" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " -- Best Performance: War Tapes")
        '
        'cb_StereoMode
        '
        Me.cb_StereoMode.AutoSize = True
        Me.cb_StereoMode.ForeColor = System.Drawing.Color.White
        Me.cb_StereoMode.Location = New System.Drawing.Point(12, 66)
        Me.cb_StereoMode.Name = "cb_StereoMode"
        Me.cb_StereoMode.Size = New System.Drawing.Size(139, 17)
        Me.cb_StereoMode.TabIndex = 7
        Me.cb_StereoMode.Text = "Enhanced Stereo Mode"
        Me.ToolTip1.SetToolTip(Me.cb_StereoMode, "--Enable this for better stereo quality" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "--Disable this for better performance")
        Me.cb_StereoMode.UseVisualStyleBackColor = True
        '
        'cb_FivePointOne
        '
        Me.cb_FivePointOne.AutoSize = True
        Me.cb_FivePointOne.ForeColor = System.Drawing.Color.White
        Me.cb_FivePointOne.Location = New System.Drawing.Point(12, 89)
        Me.cb_FivePointOne.Name = "cb_FivePointOne"
        Me.cb_FivePointOne.Size = New System.Drawing.Size(147, 17)
        Me.cb_FivePointOne.TabIndex = 8
        Me.cb_FivePointOne.Text = "5.1 / 7.1 Surround Sound"
        Me.ToolTip1.SetToolTip(Me.cb_FivePointOne, "5.1/7.1 Surround sound" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "--Enabling this will disable Enhanced Stereo Mode. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "--Reason: Dis" & _
                "abling Enhanced Stereo is needed to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 correctly out put 5.1 to all speakers.")
        Me.cb_FivePointOne.UseVisualStyleBackColor = True
        '
        'cb_TransparentShadows
        '
        Me.cb_TransparentShadows.AutoSize = True
        Me.cb_TransparentShadows.ForeColor = System.Drawing.Color.White
        Me.cb_TransparentShadows.Location = New System.Drawing.Point(45, 376)
        Me.cb_TransparentShadows.Name = "cb_TransparentShadows"
        Me.cb_TransparentShadows.Size = New System.Drawing.Size(130, 17)
        Me.cb_TransparentShadows.TabIndex = 64
        Me.cb_TransparentShadows.Text = "Transparent Shadows"
        Me.ToolTip1.SetToolTip(Me.cb_TransparentShadows, "Enable shadow transparency")
        Me.cb_TransparentShadows.UseVisualStyleBackColor = True
        '
        'cb_Enlighten
        '
        Me.cb_Enlighten.AutoSize = True
        Me.cb_Enlighten.ForeColor = System.Drawing.Color.White
        Me.cb_Enlighten.Location = New System.Drawing.Point(45, 353)
        Me.cb_Enlighten.Name = "cb_Enlighten"
        Me.cb_Enlighten.Size = New System.Drawing.Size(70, 17)
        Me.cb_Enlighten.TabIndex = 63
        Me.cb_Enlighten.Text = "Enlighten"
        Me.ToolTip1.SetToolTip(Me.cb_Enlighten, "Enable - Brighter sun flares/spotlights")
        Me.cb_Enlighten.UseVisualStyleBackColor = True
        '
        'cb_MotionBlur
        '
        Me.cb_MotionBlur.AutoSize = True
        Me.cb_MotionBlur.ForeColor = System.Drawing.Color.White
        Me.cb_MotionBlur.Location = New System.Drawing.Point(45, 330)
        Me.cb_MotionBlur.Name = "cb_MotionBlur"
        Me.cb_MotionBlur.Size = New System.Drawing.Size(79, 17)
        Me.cb_MotionBlur.TabIndex = 62
        Me.cb_MotionBlur.Text = "Motion Blur"
        Me.ToolTip1.SetToolTip(Me.cb_MotionBlur, "Checked = Enable" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked = Disable" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " -- Best Performance: Disable" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " -- Best Quality: Enable")
        Me.cb_MotionBlur.UseVisualStyleBackColor = True
        '
        'cb_PerfOverlayEnable
        '
        Me.cb_PerfOverlayEnable.AutoSize = True
        Me.cb_PerfOverlayEnable.ForeColor = System.Drawing.Color.White
        Me.cb_PerfOverlayEnable.Location = New System.Drawing.Point(19, 144)
        Me.cb_PerfOverlayEnable.Name = "cb_PerfOverlayEnable"
        Me.cb_PerfOverlayEnable.Size = New System.Drawing.Size(121, 17)
        Me.cb_PerfOverlayEnable.TabIndex = 12
        Me.cb_PerfOverlayEnable.Text = "Enable PerfOverLay"
        Me.ToolTip1.SetToolTip(Me.cb_PerfOverlayEnable, "Disable this for better performance")
        Me.cb_PerfOverlayEnable.UseVisualStyleBackColor = True
        '
        'cb_DynamicAO
        '
        Me.cb_DynamicAO.AutoSize = True
        Me.cb_DynamicAO.ForeColor = System.Drawing.Color.White
        Me.cb_DynamicAO.Location = New System.Drawing.Point(19, 121)
        Me.cb_DynamicAO.Name = "cb_DynamicAO"
        Me.cb_DynamicAO.Size = New System.Drawing.Size(121, 17)
        Me.cb_DynamicAO.TabIndex = 11
        Me.cb_DynamicAO.Text = "Enable Dynamic AO"
        Me.ToolTip1.SetToolTip(Me.cb_DynamicAO, "Disable this for better performance")
        Me.cb_DynamicAO.UseVisualStyleBackColor = True
        '
        'cb_FXAA
        '
        Me.cb_FXAA.AutoSize = True
        Me.cb_FXAA.ForeColor = System.Drawing.Color.White
        Me.cb_FXAA.Location = New System.Drawing.Point(19, 98)
        Me.cb_FXAA.Name = "cb_FXAA"
        Me.cb_FXAA.Size = New System.Drawing.Size(92, 17)
        Me.cb_FXAA.TabIndex = 10
        Me.cb_FXAA.Text = "Enable FX AA"
        Me.ToolTip1.SetToolTip(Me.cb_FXAA, "Disable this for better performance")
        Me.cb_FXAA.UseVisualStyleBackColor = True
        '
        'cb_DrawFPS
        '
        Me.cb_DrawFPS.AutoSize = True
        Me.cb_DrawFPS.ForeColor = System.Drawing.Color.White
        Me.cb_DrawFPS.Location = New System.Drawing.Point(19, 29)
        Me.cb_DrawFPS.Name = "cb_DrawFPS"
        Me.cb_DrawFPS.Size = New System.Drawing.Size(76, 17)
        Me.cb_DrawFPS.TabIndex = 7
        Me.cb_DrawFPS.Text = "Show FPS"
        Me.ToolTip1.SetToolTip(Me.cb_DrawFPS, "Enable this to show Frames per second")
        Me.cb_DrawFPS.UseVisualStyleBackColor = True
        '
        'cb_DX11
        '
        Me.cb_DX11.AutoSize = True
        Me.cb_DX11.ForeColor = System.Drawing.Color.White
        Me.cb_DX11.Location = New System.Drawing.Point(19, 75)
        Me.cb_DX11.Name = "cb_DX11"
        Me.cb_DX11.Size = New System.Drawing.Size(89, 17)
        Me.cb_DX11.TabIndex = 9
        Me.cb_DX11.Text = "Enable DX11"
        Me.ToolTip1.SetToolTip(Me.cb_DX11, "Disable this for DX10")
        Me.cb_DX11.UseVisualStyleBackColor = True
        '
        'cb_TrippleBufferingEnable
        '
        Me.cb_TrippleBufferingEnable.AutoSize = True
        Me.cb_TrippleBufferingEnable.ForeColor = System.Drawing.Color.White
        Me.cb_TrippleBufferingEnable.Location = New System.Drawing.Point(19, 52)
        Me.cb_TrippleBufferingEnable.Name = "cb_TrippleBufferingEnable"
        Me.cb_TrippleBufferingEnable.Size = New System.Drawing.Size(139, 17)
        Me.cb_TrippleBufferingEnable.TabIndex = 8
        Me.cb_TrippleBufferingEnable.Text = "Enable Tripple Buffering"
        Me.ToolTip1.SetToolTip(Me.cb_TrippleBufferingEnable, "disable this for better performance")
        Me.cb_TrippleBufferingEnable.UseVisualStyleBackColor = True
        '
        'tb_kUserCfg
        '
        Me.tb_kUserCfg.Location = New System.Drawing.Point(6, 13)
        Me.tb_kUserCfg.Multiline = True
        Me.tb_kUserCfg.Name = "tb_kUserCfg"
        Me.tb_kUserCfg.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.tb_kUserCfg.Size = New System.Drawing.Size(276, 414)
        Me.tb_kUserCfg.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.tb_kUserCfg, "Add Console commands here for them to apply at start up.")
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.cb_MotionBlurEnable)
        Me.GroupBox13.Controls.Add(Me.cb_DeviceVSyncEnable)
        Me.GroupBox13.Controls.Add(Me.cb_PerfOverlayEnable)
        Me.GroupBox13.Controls.Add(Me.cb_DynamicAO)
        Me.GroupBox13.Controls.Add(Me.cb_FXAA)
        Me.GroupBox13.Controls.Add(Me.cb_DrawFPS)
        Me.GroupBox13.Controls.Add(Me.cb_DX11)
        Me.GroupBox13.Controls.Add(Me.cb_TrippleBufferingEnable)
        Me.GroupBox13.ForeColor = System.Drawing.Color.White
        Me.GroupBox13.Location = New System.Drawing.Point(6, 13)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(246, 433)
        Me.GroupBox13.TabIndex = 11
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Console Commands"
        Me.ToolTip1.SetToolTip(Me.GroupBox13, "These settings need to be save from the main saved button.")
        '
        'cb_MotionBlurEnable
        '
        Me.cb_MotionBlurEnable.AutoSize = True
        Me.cb_MotionBlurEnable.ForeColor = System.Drawing.Color.White
        Me.cb_MotionBlurEnable.Location = New System.Drawing.Point(19, 190)
        Me.cb_MotionBlurEnable.Name = "cb_MotionBlurEnable"
        Me.cb_MotionBlurEnable.Size = New System.Drawing.Size(145, 17)
        Me.cb_MotionBlurEnable.TabIndex = 14
        Me.cb_MotionBlurEnable.Text = "Enable MotionBlurEnable"
        Me.ToolTip1.SetToolTip(Me.cb_MotionBlurEnable, "Disable this for better performance")
        Me.cb_MotionBlurEnable.UseVisualStyleBackColor = True
        '
        'cb_DeviceVSyncEnable
        '
        Me.cb_DeviceVSyncEnable.AutoSize = True
        Me.cb_DeviceVSyncEnable.ForeColor = System.Drawing.Color.White
        Me.cb_DeviceVSyncEnable.Location = New System.Drawing.Point(19, 167)
        Me.cb_DeviceVSyncEnable.Name = "cb_DeviceVSyncEnable"
        Me.cb_DeviceVSyncEnable.Size = New System.Drawing.Size(160, 17)
        Me.cb_DeviceVSyncEnable.TabIndex = 13
        Me.cb_DeviceVSyncEnable.Text = "Enable DeviceVSyncEnable"
        Me.ToolTip1.SetToolTip(Me.cb_DeviceVSyncEnable, "Disable this for better performance")
        Me.cb_DeviceVSyncEnable.UseVisualStyleBackColor = True
        '
        'cb_VSync
        '
        Me.cb_VSync.AutoSize = True
        Me.cb_VSync.ForeColor = System.Drawing.Color.White
        Me.cb_VSync.Location = New System.Drawing.Point(45, 422)
        Me.cb_VSync.Name = "cb_VSync"
        Me.cb_VSync.Size = New System.Drawing.Size(57, 17)
        Me.cb_VSync.TabIndex = 66
        Me.cb_VSync.Text = "VSync"
        Me.ToolTip1.SetToolTip(Me.cb_VSync, "When VSync is turned on it caps your Frames Per Second" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or FPS at the same rate as your Refresh Rate. This is to stop" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "graphic tears on screen. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.cb_VSync.UseVisualStyleBackColor = True
        '
        'cb_FullScreen
        '
        Me.cb_FullScreen.AutoSize = True
        Me.cb_FullScreen.ForeColor = System.Drawing.Color.White
        Me.cb_FullScreen.Location = New System.Drawing.Point(45, 399)
        Me.cb_FullScreen.Name = "cb_FullScreen"
        Me.cb_FullScreen.Size = New System.Drawing.Size(74, 17)
        Me.cb_FullScreen.TabIndex = 65
        Me.cb_FullScreen.Text = "Fullscreen"
        Me.ToolTip1.SetToolTip(Me.cb_FullScreen, "This allows window mode or fullscreen mode.")
        Me.cb_FullScreen.UseVisualStyleBackColor = True
        '
        'bt_StartGame
        '
        Me.bt_StartGame.Image = CType(resources.GetObject("bt_StartGame.Image"), System.Drawing.Image)
        Me.bt_StartGame.Location = New System.Drawing.Point(404, 509)
        Me.bt_StartGame.Name = "bt_StartGame"
        Me.bt_StartGame.Size = New System.Drawing.Size(121, 57)
        Me.bt_StartGame.TabIndex = 55
        Me.ToolTip1.SetToolTip(Me.bt_StartGame, "When you are online in Origins, this launches Battlelog." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Only when you are Offline in Origins, will it lunch the game.")
        Me.bt_StartGame.UseVisualStyleBackColor = True
        '
        'bt_Donate
        '
        Me.bt_Donate.Image = My.Resources.Resources.btn_donate_SM
        Me.bt_Donate.Location = New System.Drawing.Point(12, 509)
        Me.bt_Donate.Name = "bt_Donate"
        Me.bt_Donate.Size = New System.Drawing.Size(75, 23)
        Me.bt_Donate.TabIndex = 38
        Me.ToolTip1.SetToolTip(Me.bt_Donate, "You do not have to Donate to use this program! But" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "if you do... THANK YOU!")
        Me.bt_Donate.UseVisualStyleBackColor = True
        '
        'bt_FOV
        '
        Me.bt_FOV.Image = CType(resources.GetObject("bt_FOV.Image"), System.Drawing.Image)
        Me.bt_FOV.Location = New System.Drawing.Point(6, 132)
        Me.bt_FOV.Name = "bt_FOV"
        Me.bt_FOV.Size = New System.Drawing.Size(175, 30)
        Me.bt_FOV.TabIndex = 29
        Me.ToolTip1.SetToolTip(Me.bt_FOV, "Click this button to calculate FOV (field of View)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.bt_FOV.UseVisualStyleBackColor = True
        '
        'cb_Vibration
        '
        Me.cb_Vibration.AutoSize = True
        Me.cb_Vibration.ForeColor = System.Drawing.Color.White
        Me.cb_Vibration.Location = New System.Drawing.Point(23, 52)
        Me.cb_Vibration.Name = "cb_Vibration"
        Me.cb_Vibration.Size = New System.Drawing.Size(114, 17)
        Me.cb_Vibration.TabIndex = 7
        Me.cb_Vibration.Text = "Controller Vibration"
        Me.ToolTip1.SetToolTip(Me.cb_Vibration, "--Controller Vibration")
        Me.cb_Vibration.UseVisualStyleBackColor = True
        '
        'bt_UserCfgSave
        '
        Me.bt_UserCfgSave.Image = My.Resources.Resources.bt_SaveConfig
        Me.bt_UserCfgSave.Location = New System.Drawing.Point(288, 19)
        Me.bt_UserCfgSave.Name = "bt_UserCfgSave"
        Me.bt_UserCfgSave.Size = New System.Drawing.Size(75, 23)
        Me.bt_UserCfgSave.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.bt_UserCfgSave, "Save changes made directly to the User.cfg File ")
        Me.bt_UserCfgSave.UseVisualStyleBackColor = True
        '
        'bt_UserCfgUndo
        '
        Me.bt_UserCfgUndo.Image = My.Resources.Resources.bt_SaveUndo
        Me.bt_UserCfgUndo.Location = New System.Drawing.Point(288, 48)
        Me.bt_UserCfgUndo.Name = "bt_UserCfgUndo"
        Me.bt_UserCfgUndo.Size = New System.Drawing.Size(75, 23)
        Me.bt_UserCfgUndo.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.bt_UserCfgUndo, "Undo User.cfg changes")
        Me.bt_UserCfgUndo.UseVisualStyleBackColor = True
        '
        'bt_ProfileLoad
        '
        Me.bt_ProfileLoad.BackColor = System.Drawing.Color.Black
        Me.bt_ProfileLoad.Image = My.Resources.Resources.LoadProflile
        Me.bt_ProfileLoad.Location = New System.Drawing.Point(28, 272)
        Me.bt_ProfileLoad.Name = "bt_ProfileLoad"
        Me.bt_ProfileLoad.Size = New System.Drawing.Size(106, 31)
        Me.bt_ProfileLoad.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.bt_ProfileLoad, "Select profile from the list above.")
        Me.bt_ProfileLoad.UseVisualStyleBackColor = False
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.Black
        Me.TabPage6.Controls.Add(Me.bt_ConfigUndo)
        Me.TabPage6.Controls.Add(Me.Bt_ConfigSave)
        Me.TabPage6.Controls.Add(Me.tb_Settings)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(632, 452)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Config File"
        '
        'bt_ConfigUndo
        '
        Me.bt_ConfigUndo.Image = My.Resources.Resources.bt_SaveUndo
        Me.bt_ConfigUndo.Location = New System.Drawing.Point(539, 43)
        Me.bt_ConfigUndo.Name = "bt_ConfigUndo"
        Me.bt_ConfigUndo.Size = New System.Drawing.Size(75, 23)
        Me.bt_ConfigUndo.TabIndex = 10
        Me.bt_ConfigUndo.UseVisualStyleBackColor = True
        '
        'Bt_ConfigSave
        '
        Me.Bt_ConfigSave.Image = My.Resources.Resources.bt_SaveConfig
        Me.Bt_ConfigSave.Location = New System.Drawing.Point(539, 14)
        Me.Bt_ConfigSave.Name = "Bt_ConfigSave"
        Me.Bt_ConfigSave.Size = New System.Drawing.Size(75, 23)
        Me.Bt_ConfigSave.TabIndex = 9
        Me.Bt_ConfigSave.UseVisualStyleBackColor = True
        '
        'tb_Settings
        '
        Me.tb_Settings.Location = New System.Drawing.Point(6, 6)
        Me.tb_Settings.Name = "tb_Settings"
        Me.tb_Settings.Size = New System.Drawing.Size(511, 440)
        Me.tb_Settings.TabIndex = 8
        Me.tb_Settings.Text = ""
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.Black
        Me.TabPage5.Controls.Add(Me.tb_ProfileTextSettings)
        Me.TabPage5.Controls.Add(Me.GroupBox8)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(632, 452)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Profiles"
        '
        'tb_ProfileTextSettings
        '
        Me.tb_ProfileTextSettings.Location = New System.Drawing.Point(181, 22)
        Me.tb_ProfileTextSettings.Name = "tb_ProfileTextSettings"
        Me.tb_ProfileTextSettings.Size = New System.Drawing.Size(445, 424)
        Me.tb_ProfileTextSettings.TabIndex = 9
        Me.tb_ProfileTextSettings.Text = ""
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.lbl_Profile)
        Me.GroupBox8.Controls.Add(Me.bt_DeleteProfile)
        Me.GroupBox8.Controls.Add(Me.lb_Profile)
        Me.GroupBox8.Controls.Add(Me.bt_ProfileLoad)
        Me.GroupBox8.Controls.Add(Me.bt_ProfileSave)
        Me.GroupBox8.Controls.Add(Me.ListBoxProfile)
        Me.GroupBox8.Controls.Add(Me.tb_Profile)
        Me.GroupBox8.ForeColor = System.Drawing.Color.White
        Me.GroupBox8.Location = New System.Drawing.Point(17, 32)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(158, 321)
        Me.GroupBox8.TabIndex = 4
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Profiles"
        '
        'lbl_Profile
        '
        Me.lbl_Profile.AutoSize = True
        Me.lbl_Profile.Location = New System.Drawing.Point(6, 98)
        Me.lbl_Profile.Name = "lbl_Profile"
        Me.lbl_Profile.Size = New System.Drawing.Size(0, 13)
        Me.lbl_Profile.TabIndex = 8
        '
        'bt_DeleteProfile
        '
        Me.bt_DeleteProfile.BackColor = System.Drawing.Color.Black
        Me.bt_DeleteProfile.Image = My.Resources.Resources.DeleteProfile
        Me.bt_DeleteProfile.Location = New System.Drawing.Point(28, 241)
        Me.bt_DeleteProfile.Name = "bt_DeleteProfile"
        Me.bt_DeleteProfile.Size = New System.Drawing.Size(106, 25)
        Me.bt_DeleteProfile.TabIndex = 7
        Me.bt_DeleteProfile.UseVisualStyleBackColor = False
        '
        'lb_Profile
        '
        Me.lb_Profile.AutoSize = True
        Me.lb_Profile.ForeColor = System.Drawing.Color.White
        Me.lb_Profile.Location = New System.Drawing.Point(9, 101)
        Me.lb_Profile.Name = "lb_Profile"
        Me.lb_Profile.Size = New System.Drawing.Size(0, 13)
        Me.lb_Profile.TabIndex = 5
        '
        'bt_ProfileSave
        '
        Me.bt_ProfileSave.BackColor = System.Drawing.Color.Black
        Me.bt_ProfileSave.Image = My.Resources.Resources.bt_SaveProfile
        Me.bt_ProfileSave.Location = New System.Drawing.Point(28, 50)
        Me.bt_ProfileSave.Name = "bt_ProfileSave"
        Me.bt_ProfileSave.Size = New System.Drawing.Size(106, 31)
        Me.bt_ProfileSave.TabIndex = 5
        Me.bt_ProfileSave.UseVisualStyleBackColor = False
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Black
        Me.TabPage4.Controls.Add(Me.GroupBox12)
        Me.TabPage4.Controls.Add(Me.GroupBox7)
        Me.TabPage4.Controls.Add(Me.GroupBox4)
        Me.TabPage4.Controls.Add(Me.GroupBox3)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(632, 452)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Websites"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.bt_BF3ConfigUtilityWeb)
        Me.GroupBox12.ForeColor = System.Drawing.Color.White
        Me.GroupBox12.Location = New System.Drawing.Point(16, 20)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(275, 79)
        Me.GroupBox12.TabIndex = 4
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Check for Update"
        '
        'bt_BF3ConfigUtilityWeb
        '
        Me.bt_BF3ConfigUtilityWeb.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.bt_BF3ConfigUtilityWeb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_BF3ConfigUtilityWeb.Image = My.Resources.Resources.WebButtons
        Me.bt_BF3ConfigUtilityWeb.Location = New System.Drawing.Point(43, 30)
        Me.bt_BF3ConfigUtilityWeb.Name = "bt_BF3ConfigUtilityWeb"
        Me.bt_BF3ConfigUtilityWeb.Size = New System.Drawing.Size(177, 23)
        Me.bt_BF3ConfigUtilityWeb.TabIndex = 1
        Me.bt_BF3ConfigUtilityWeb.Text = "BF3 Config Utility"
        Me.bt_BF3ConfigUtilityWeb.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.bt_WebPunkBuster)
        Me.GroupBox7.ForeColor = System.Drawing.Color.White
        Me.GroupBox7.Location = New System.Drawing.Point(16, 110)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(275, 66)
        Me.GroupBox7.TabIndex = 3
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Anit-Cheat System"
        '
        'bt_WebPunkBuster
        '
        Me.bt_WebPunkBuster.BackgroundImage = My.Resources.Resources.WebButtons
        Me.bt_WebPunkBuster.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.bt_WebPunkBuster.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_WebPunkBuster.Location = New System.Drawing.Point(43, 24)
        Me.bt_WebPunkBuster.Name = "bt_WebPunkBuster"
        Me.bt_WebPunkBuster.Size = New System.Drawing.Size(177, 23)
        Me.bt_WebPunkBuster.TabIndex = 0
        Me.bt_WebPunkBuster.Text = "PunkBuster"
        Me.bt_WebPunkBuster.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.GroupBox6)
        Me.GroupBox4.Controls.Add(Me.GroupBox5)
        Me.GroupBox4.ForeColor = System.Drawing.Color.White
        Me.GroupBox4.Location = New System.Drawing.Point(16, 194)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(275, 231)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Graphics Drivers"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.bt_NvidiaDrivers)
        Me.GroupBox6.ForeColor = System.Drawing.Color.Green
        Me.GroupBox6.Location = New System.Drawing.Point(23, 120)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(225, 77)
        Me.GroupBox6.TabIndex = 1
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Nvidia"
        '
        'bt_NvidiaDrivers
        '
        Me.bt_NvidiaDrivers.BackgroundImage = My.Resources.Resources.WebButtons
        Me.bt_NvidiaDrivers.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.bt_NvidiaDrivers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_NvidiaDrivers.ForeColor = System.Drawing.Color.White
        Me.bt_NvidiaDrivers.Location = New System.Drawing.Point(20, 31)
        Me.bt_NvidiaDrivers.Name = "bt_NvidiaDrivers"
        Me.bt_NvidiaDrivers.Size = New System.Drawing.Size(177, 23)
        Me.bt_NvidiaDrivers.TabIndex = 3
        Me.bt_NvidiaDrivers.Text = "Nvidia Drivers"
        Me.bt_NvidiaDrivers.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.bt_WebAMDCFX)
        Me.GroupBox5.Controls.Add(Me.bt_WebAMDDrivers)
        Me.GroupBox5.ForeColor = System.Drawing.Color.Red
        Me.GroupBox5.Location = New System.Drawing.Point(23, 29)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(225, 85)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "AMD"
        '
        'bt_WebAMDCFX
        '
        Me.bt_WebAMDCFX.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.bt_WebAMDCFX.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_WebAMDCFX.ForeColor = System.Drawing.Color.White
        Me.bt_WebAMDCFX.Image = My.Resources.Resources.WebButtons
        Me.bt_WebAMDCFX.Location = New System.Drawing.Point(20, 48)
        Me.bt_WebAMDCFX.Name = "bt_WebAMDCFX"
        Me.bt_WebAMDCFX.Size = New System.Drawing.Size(177, 23)
        Me.bt_WebAMDCFX.TabIndex = 4
        Me.bt_WebAMDCFX.Text = "CFX Profiles"
        Me.bt_WebAMDCFX.UseVisualStyleBackColor = True
        '
        'bt_WebAMDDrivers
        '
        Me.bt_WebAMDDrivers.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.bt_WebAMDDrivers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_WebAMDDrivers.ForeColor = System.Drawing.Color.White
        Me.bt_WebAMDDrivers.Image = My.Resources.Resources.WebButtons
        Me.bt_WebAMDDrivers.Location = New System.Drawing.Point(20, 19)
        Me.bt_WebAMDDrivers.Name = "bt_WebAMDDrivers"
        Me.bt_WebAMDDrivers.Size = New System.Drawing.Size(177, 23)
        Me.bt_WebAMDDrivers.TabIndex = 2
        Me.bt_WebAMDDrivers.Text = "AMD Drivers"
        Me.bt_WebAMDDrivers.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.bt_WebTPUClub)
        Me.GroupBox3.ForeColor = System.Drawing.Color.White
        Me.GroupBox3.Location = New System.Drawing.Point(322, 20)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(275, 79)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Club house"
        '
        'bt_WebTPUClub
        '
        Me.bt_WebTPUClub.BackgroundImage = My.Resources.Resources.WebButtons
        Me.bt_WebTPUClub.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.bt_WebTPUClub.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_WebTPUClub.Location = New System.Drawing.Point(43, 30)
        Me.bt_WebTPUClub.Name = "bt_WebTPUClub"
        Me.bt_WebTPUClub.Size = New System.Drawing.Size(177, 23)
        Me.bt_WebTPUClub.TabIndex = 1
        Me.bt_WebTPUClub.Text = "TPU BF3 Club House"
        Me.bt_WebTPUClub.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Black
        Me.TabPage2.Controls.Add(Me.cb_VSync)
        Me.TabPage2.Controls.Add(Me.cb_FullScreen)
        Me.TabPage2.Controls.Add(Me.cb_TransparentShadows)
        Me.TabPage2.Controls.Add(Me.cb_Enlighten)
        Me.TabPage2.Controls.Add(Me.cb_MotionBlur)
        Me.TabPage2.Controls.Add(Me.cmb_OverallGraphicsQuality)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.cmb_AmbientOcclusion)
        Me.TabPage2.Controls.Add(Me.cmb_AnisotropicFilter)
        Me.TabPage2.Controls.Add(Me.cmb_AntiAliasingPost)
        Me.TabPage2.Controls.Add(Me.cmb_AntiAliasingDeferred)
        Me.TabPage2.Controls.Add(Me.cmb_Undergrowth)
        Me.TabPage2.Controls.Add(Me.cmb_Terrain)
        Me.TabPage2.Controls.Add(Me.cmb_Mesh)
        Me.TabPage2.Controls.Add(Me.cmb_Effects)
        Me.TabPage2.Controls.Add(Me.cmb_Shadow)
        Me.TabPage2.Controls.Add(Me.cmb_Texture)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.PictureBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(632, 452)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Graphic"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(17, 22)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(107, 16)
        Me.Label10.TabIndex = 57
        Me.Label10.Text = "Over all Graphic:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(26, 301)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(98, 13)
        Me.Label9.TabIndex = 52
        Me.Label9.Text = "Ambient Occlusion:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(37, 274)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(87, 13)
        Me.Label19.TabIndex = 50
        Me.Label19.Text = "Anisotropic Filter:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(34, 246)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 13)
        Me.Label8.TabIndex = 47
        Me.Label8.Text = "Anti-aliasing Post:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(14, 219)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(110, 13)
        Me.Label15.TabIndex = 45
        Me.Label15.Text = "Anti-aliasing Deferred:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(26, 192)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(98, 13)
        Me.Label5.TabIndex = 43
        Me.Label5.Text = "Terrain Decoration:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(81, 165)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(43, 13)
        Me.Label13.TabIndex = 41
        Me.Label13.Text = "Terrain:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(88, 138)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 13)
        Me.Label3.TabIndex = 38
        Me.Label3.Text = "Mesh:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(81, 111)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 13)
        Me.Label7.TabIndex = 36
        Me.Label7.Text = "Effects:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(70, 84)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(54, 13)
        Me.Label14.TabIndex = 35
        Me.Label14.Text = "Shadows:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(78, 57)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(46, 13)
        Me.Label18.TabIndex = 33
        Me.Label18.Text = "Texture:"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.GraphicsTab
        Me.PictureBox1.Location = New System.Drawing.Point(160, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(466, 440)
        Me.PictureBox1.TabIndex = 55
        Me.PictureBox1.TabStop = False
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Black
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.PictureBox2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(632, 452)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "General"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Black
        Me.GroupBox2.Controls.Add(Me.GroupBox15)
        Me.GroupBox2.Controls.Add(Me.cb_FivePointOne)
        Me.GroupBox2.Controls.Add(Me.cb_StereoMode)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.cmb_YourSoundSystem)
        Me.GroupBox2.ForeColor = System.Drawing.Color.White
        Me.GroupBox2.Location = New System.Drawing.Point(12, 185)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(187, 258)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Sound"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Label193)
        Me.GroupBox15.Controls.Add(Me.Label192)
        Me.GroupBox15.Controls.Add(Me.Label174)
        Me.GroupBox15.Controls.Add(Me.Label175)
        Me.GroupBox15.Controls.Add(Me.Label173)
        Me.GroupBox15.Controls.Add(Me.Label172)
        Me.GroupBox15.Controls.Add(Me.tbar_MusicVolume)
        Me.GroupBox15.Controls.Add(Me.tbar_DialogueVolume)
        Me.GroupBox15.Controls.Add(Me.Label171)
        Me.GroupBox15.Controls.Add(Me.Label170)
        Me.GroupBox15.ForeColor = System.Drawing.Color.White
        Me.GroupBox15.Location = New System.Drawing.Point(6, 110)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(167, 139)
        Me.GroupBox15.TabIndex = 9
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Volume"
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Location = New System.Drawing.Point(75, 118)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(19, 13)
        Me.Label193.TabIndex = 58
        Me.Label193.Text = "50"
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Location = New System.Drawing.Point(75, 61)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(19, 13)
        Me.Label192.TabIndex = 57
        Me.Label192.Text = "50"
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Location = New System.Drawing.Point(132, 118)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(25, 13)
        Me.Label174.TabIndex = 14
        Me.Label174.Text = "100"
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Location = New System.Drawing.Point(18, 118)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(13, 13)
        Me.Label175.TabIndex = 13
        Me.Label175.Text = "0"
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Location = New System.Drawing.Point(132, 61)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(25, 13)
        Me.Label173.TabIndex = 12
        Me.Label173.Text = "100"
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Location = New System.Drawing.Point(18, 61)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(13, 13)
        Me.Label172.TabIndex = 11
        Me.Label172.Text = "0"
        '
        'tbar_MusicVolume
        '
        Me.tbar_MusicVolume.Location = New System.Drawing.Point(11, 91)
        Me.tbar_MusicVolume.Maximum = 1000000
        Me.tbar_MusicVolume.Name = "tbar_MusicVolume"
        Me.tbar_MusicVolume.Size = New System.Drawing.Size(146, 45)
        Me.tbar_MusicVolume.TabIndex = 10
        Me.tbar_MusicVolume.TickFrequency = 100000
        '
        'tbar_DialogueVolume
        '
        Me.tbar_DialogueVolume.Location = New System.Drawing.Point(11, 33)
        Me.tbar_DialogueVolume.Maximum = 1000000
        Me.tbar_DialogueVolume.Name = "tbar_DialogueVolume"
        Me.tbar_DialogueVolume.Size = New System.Drawing.Size(146, 45)
        Me.tbar_DialogueVolume.TabIndex = 9
        Me.tbar_DialogueVolume.TickFrequency = 100000
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Location = New System.Drawing.Point(24, 76)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(35, 13)
        Me.Label171.TabIndex = 8
        Me.Label171.Text = "Music"
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Location = New System.Drawing.Point(24, 19)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(49, 13)
        Me.Label170.TabIndex = 7
        Me.Label170.Text = "Dialogue"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(9, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Your Sound System"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmb_hFOV)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.tb_FOV)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.bt_FOV)
        Me.GroupBox1.Controls.Add(Me.tb_Height)
        Me.GroupBox1.Controls.Add(Me.tb_Width)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(12, 11)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(187, 168)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Resolution and FOV (default 55-96)"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(4, 77)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(118, 13)
        Me.Label24.TabIndex = 32
        Me.Label24.Text = "Desired horizontal FOV:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(32, 109)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(31, 13)
        Me.Label22.TabIndex = 30
        Me.Label22.Text = "FOV:"
        '
        'tb_Height
        '
        Me.tb_Height.Location = New System.Drawing.Point(69, 46)
        Me.tb_Height.Name = "tb_Height"
        Me.tb_Height.Size = New System.Drawing.Size(106, 20)
        Me.tb_Height.TabIndex = 2
        '
        'tb_Width
        '
        Me.tb_Width.Location = New System.Drawing.Point(69, 22)
        Me.tb_Width.Name = "tb_Width"
        Me.tb_Width.Size = New System.Drawing.Size(106, 20)
        Me.tb_Width.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(25, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Height:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(25, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Width:"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.GeneralTab
        Me.PictureBox2.Location = New System.Drawing.Point(160, 6)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(466, 440)
        Me.PictureBox2.TabIndex = 54
        Me.PictureBox2.TabStop = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage13)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Location = New System.Drawing.Point(9, 29)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(640, 478)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Black
        Me.TabPage3.BackgroundImage = My.Resources.Resources.battlefield3
        Me.TabPage3.Controls.Add(Me.GroupBox21)
        Me.TabPage3.Controls.Add(Me.GroupBox20)
        Me.TabPage3.Controls.Add(Me.GroupBox19)
        Me.TabPage3.Controls.Add(Me.GroupBox18)
        Me.TabPage3.Controls.Add(Me.GroupBox16)
        Me.TabPage3.Controls.Add(Me.GroupBox10)
        Me.TabPage3.Controls.Add(Me.GroupBox9)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(632, 452)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Advanced"
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.bt_Browser)
        Me.GroupBox21.ForeColor = System.Drawing.Color.White
        Me.GroupBox21.Location = New System.Drawing.Point(459, 155)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(167, 60)
        Me.GroupBox21.TabIndex = 65
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Battlelog Browser"
        '
        'bt_Browser
        '
        Me.bt_Browser.BackgroundImage = My.Resources.Resources.WebButtons
        Me.bt_Browser.Location = New System.Drawing.Point(15, 21)
        Me.bt_Browser.Name = "bt_Browser"
        Me.bt_Browser.Size = New System.Drawing.Size(144, 23)
        Me.bt_Browser.TabIndex = 0
        Me.bt_Browser.Text = "Launch Battlelog Browser"
        Me.ToolTip1.SetToolTip(Me.bt_Browser, "Launches Battlelog Browser.")
        Me.bt_Browser.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Label201)
        Me.GroupBox20.Controls.Add(Me.Label202)
        Me.GroupBox20.Controls.Add(Me.Label203)
        Me.GroupBox20.Controls.Add(Me.tbar_DeadZone)
        Me.GroupBox20.ForeColor = System.Drawing.Color.White
        Me.GroupBox20.Location = New System.Drawing.Point(243, 7)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(167, 68)
        Me.GroupBox20.TabIndex = 64
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "DeadZone"
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.Location = New System.Drawing.Point(74, 45)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(19, 13)
        Me.Label201.TabIndex = 57
        Me.Label201.Text = "50"
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.Location = New System.Drawing.Point(136, 46)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(25, 13)
        Me.Label202.TabIndex = 14
        Me.Label202.Text = "100"
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Location = New System.Drawing.Point(10, 46)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(13, 13)
        Me.Label203.TabIndex = 13
        Me.Label203.Text = "0"
        '
        'tbar_DeadZone
        '
        Me.tbar_DeadZone.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbar_DeadZone.Location = New System.Drawing.Point(3, 16)
        Me.tbar_DeadZone.Maximum = 1000000
        Me.tbar_DeadZone.Name = "tbar_DeadZone"
        Me.tbar_DeadZone.Size = New System.Drawing.Size(161, 45)
        Me.tbar_DeadZone.TabIndex = 6
        Me.tbar_DeadZone.TickFrequency = 100000
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Label191)
        Me.GroupBox19.Controls.Add(Me.Label180)
        Me.GroupBox19.Controls.Add(Me.Label181)
        Me.GroupBox19.Controls.Add(Me.tbar_Brightness)
        Me.GroupBox19.ForeColor = System.Drawing.Color.White
        Me.GroupBox19.Location = New System.Drawing.Point(459, 81)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(167, 68)
        Me.GroupBox19.TabIndex = 63
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Brightness"
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Location = New System.Drawing.Point(74, 45)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(19, 13)
        Me.Label191.TabIndex = 57
        Me.Label191.Text = "50"
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Location = New System.Drawing.Point(136, 46)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(25, 13)
        Me.Label180.TabIndex = 14
        Me.Label180.Text = "100"
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Location = New System.Drawing.Point(10, 46)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(13, 13)
    End Sub
End Class
