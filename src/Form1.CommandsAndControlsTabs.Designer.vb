Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeCommandsAndControlsTabs()
        '
        'Label181
        '
        Me.Label181.TabIndex = 13
        Me.Label181.Text = "0"
        '
        'tbar_Brightness
        '
        Me.tbar_Brightness.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbar_Brightness.Location = New System.Drawing.Point(3, 16)
        Me.tbar_Brightness.Maximum = 1000000
        Me.tbar_Brightness.Name = "tbar_Brightness"
        Me.tbar_Brightness.Size = New System.Drawing.Size(161, 45)
        Me.tbar_Brightness.TabIndex = 6
        Me.tbar_Brightness.TickFrequency = 100000
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.Label190)
        Me.GroupBox18.Controls.Add(Me.Label182)
        Me.GroupBox18.Controls.Add(Me.Label183)
        Me.GroupBox18.Controls.Add(Me.tbar_Contrast)
        Me.GroupBox18.ForeColor = System.Drawing.Color.White
        Me.GroupBox18.Location = New System.Drawing.Point(459, 7)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(167, 68)
        Me.GroupBox18.TabIndex = 12
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Contrast"
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Location = New System.Drawing.Point(74, 46)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(19, 13)
        Me.Label190.TabIndex = 57
        Me.Label190.Text = "50"
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Location = New System.Drawing.Point(136, 46)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(25, 13)
        Me.Label182.TabIndex = 14
        Me.Label182.Text = "100"
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Location = New System.Drawing.Point(10, 46)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(13, 13)
        Me.Label183.TabIndex = 13
        Me.Label183.Text = "0"
        '
        'tbar_Contrast
        '
        Me.tbar_Contrast.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbar_Contrast.Location = New System.Drawing.Point(3, 16)
        Me.tbar_Contrast.Maximum = 1000000
        Me.tbar_Contrast.Name = "tbar_Contrast"
        Me.tbar_Contrast.Size = New System.Drawing.Size(161, 45)
        Me.tbar_Contrast.TabIndex = 6
        Me.tbar_Contrast.TickFrequency = 100000
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Label189)
        Me.GroupBox16.Controls.Add(Me.Label186)
        Me.GroupBox16.Controls.Add(Me.Label187)
        Me.GroupBox16.Controls.Add(Me.tbar_JoystickSensitivity)
        Me.GroupBox16.ForeColor = System.Drawing.Color.White
        Me.GroupBox16.Location = New System.Drawing.Point(6, 124)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(201, 68)
        Me.GroupBox16.TabIndex = 11
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Joystick Sensitivity"
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Location = New System.Drawing.Point(91, 45)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(19, 13)
        Me.Label189.TabIndex = 57
        Me.Label189.Text = "50"
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Location = New System.Drawing.Point(171, 45)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(25, 13)
        Me.Label186.TabIndex = 16
        Me.Label186.Text = "100"
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Location = New System.Drawing.Point(10, 45)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(13, 13)
        Me.Label187.TabIndex = 15
        Me.Label187.Text = "0"
        '
        'tbar_JoystickSensitivity
        '
        Me.tbar_JoystickSensitivity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbar_JoystickSensitivity.Location = New System.Drawing.Point(3, 16)
        Me.tbar_JoystickSensitivity.Maximum = 4000000
        Me.tbar_JoystickSensitivity.Name = "tbar_JoystickSensitivity"
        Me.tbar_JoystickSensitivity.Size = New System.Drawing.Size(195, 45)
        Me.tbar_JoystickSensitivity.TabIndex = 6
        Me.tbar_JoystickSensitivity.TickFrequency = 400000
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.GroupBox17)
        Me.GroupBox10.Controls.Add(Me.cb_VerticalLook)
        Me.GroupBox10.Controls.Add(Me.GroupBox11)
        Me.GroupBox10.Controls.Add(Me.cb_MouseRawInput)
        Me.GroupBox10.ForeColor = System.Drawing.Color.White
        Me.GroupBox10.Location = New System.Drawing.Point(6, 198)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(200, 229)
        Me.GroupBox10.TabIndex = 1
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Mouse"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Label188)
        Me.GroupBox17.Controls.Add(Me.Label178)
        Me.GroupBox17.Controls.Add(Me.Label179)
        Me.GroupBox17.Controls.Add(Me.tbar_MouseSensitivityVehicle)
        Me.GroupBox17.ForeColor = System.Drawing.Color.White
        Me.GroupBox17.Location = New System.Drawing.Point(17, 149)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(167, 68)
        Me.GroupBox17.TabIndex = 9
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Mouse Sensitivity Vehicle"
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Location = New System.Drawing.Point(74, 45)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(19, 13)
        Me.Label188.TabIndex = 57
        Me.Label188.Text = "50"
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Location = New System.Drawing.Point(136, 45)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(25, 13)
        Me.Label178.TabIndex = 14
        Me.Label178.Text = "100"
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Location = New System.Drawing.Point(9, 45)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(13, 13)
        Me.Label179.TabIndex = 13
        Me.Label179.Text = "0"
        '
        'tbar_MouseSensitivityVehicle
        '
        Me.tbar_MouseSensitivityVehicle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbar_MouseSensitivityVehicle.Location = New System.Drawing.Point(3, 16)
        Me.tbar_MouseSensitivityVehicle.Maximum = 1000000
        Me.tbar_MouseSensitivityVehicle.Name = "tbar_MouseSensitivityVehicle"
        Me.tbar_MouseSensitivityVehicle.Size = New System.Drawing.Size(161, 45)
        Me.tbar_MouseSensitivityVehicle.TabIndex = 6
        Me.tbar_MouseSensitivityVehicle.TickFrequency = 100000
        '
        'cb_VerticalLook
        '
        Me.cb_VerticalLook.AutoSize = True
        Me.cb_VerticalLook.ForeColor = System.Drawing.Color.White
        Me.cb_VerticalLook.Location = New System.Drawing.Point(22, 49)
        Me.cb_VerticalLook.Name = "cb_VerticalLook"
        Me.cb_VerticalLook.Size = New System.Drawing.Size(80, 17)
        Me.cb_VerticalLook.TabIndex = 8
        Me.cb_VerticalLook.Text = "Invert Look"
        Me.cb_VerticalLook.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.lb_MS)
        Me.GroupBox11.Controls.Add(Me.Label176)
        Me.GroupBox11.Controls.Add(Me.Label177)
        Me.GroupBox11.Controls.Add(Me.tbar_MouseSensitivity)
        Me.GroupBox11.ForeColor = System.Drawing.Color.White
        Me.GroupBox11.Location = New System.Drawing.Point(17, 75)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(167, 68)
        Me.GroupBox11.TabIndex = 7
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Mouse Sensitivity"
        '
        'lb_MS
        '
        Me.lb_MS.AutoSize = True
        Me.lb_MS.Location = New System.Drawing.Point(74, 45)
        Me.lb_MS.Name = "lb_MS"
        Me.lb_MS.Size = New System.Drawing.Size(19, 13)
        Me.lb_MS.TabIndex = 56
        Me.lb_MS.Text = "50"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Location = New System.Drawing.Point(136, 45)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(25, 13)
        Me.Label176.TabIndex = 14
        Me.Label176.Text = "100"
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Location = New System.Drawing.Point(9, 45)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(13, 13)
        Me.Label177.TabIndex = 13
        Me.Label177.Text = "0"
        '
        'tbar_MouseSensitivity
        '
        Me.tbar_MouseSensitivity.Location = New System.Drawing.Point(3, 14)
        Me.tbar_MouseSensitivity.Maximum = 1000000
        Me.tbar_MouseSensitivity.Name = "tbar_MouseSensitivity"
        Me.tbar_MouseSensitivity.Size = New System.Drawing.Size(161, 45)
        Me.tbar_MouseSensitivity.TabIndex = 6
        Me.tbar_MouseSensitivity.Tag = ""
        Me.tbar_MouseSensitivity.TickFrequency = 100000
        '
        'cb_MouseRawInput
        '
        Me.cb_MouseRawInput.AutoSize = True
        Me.cb_MouseRawInput.ForeColor = System.Drawing.Color.White
        Me.cb_MouseRawInput.Location = New System.Drawing.Point(22, 25)
        Me.cb_MouseRawInput.Name = "cb_MouseRawInput"
        Me.cb_MouseRawInput.Size = New System.Drawing.Size(146, 17)
        Me.cb_MouseRawInput.TabIndex = 5
        Me.cb_MouseRawInput.Text = "Enable Mouse Raw Input"
        Me.cb_MouseRawInput.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.cb_VerticalFlight)
        Me.GroupBox9.Controls.Add(Me.cb_Vibration)
        Me.GroupBox9.Controls.Add(Me.cb_HoldButtonToZoom)
        Me.GroupBox9.ForeColor = System.Drawing.Color.White
        Me.GroupBox9.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(201, 112)
        Me.GroupBox9.TabIndex = 0
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Controls"
        '
        'cb_VerticalFlight
        '
        Me.cb_VerticalFlight.AutoSize = True
        Me.cb_VerticalFlight.ForeColor = System.Drawing.Color.White
        Me.cb_VerticalFlight.Location = New System.Drawing.Point(23, 75)
        Me.cb_VerticalFlight.Name = "cb_VerticalFlight"
        Me.cb_VerticalFlight.Size = New System.Drawing.Size(81, 17)
        Me.cb_VerticalFlight.TabIndex = 9
        Me.cb_VerticalFlight.Text = "Invert Flight"
        Me.cb_VerticalFlight.UseVisualStyleBackColor = True
        '
        'cb_HoldButtonToZoom
        '
        Me.cb_HoldButtonToZoom.AutoSize = True
        Me.cb_HoldButtonToZoom.ForeColor = System.Drawing.Color.White
        Me.cb_HoldButtonToZoom.Location = New System.Drawing.Point(23, 29)
        Me.cb_HoldButtonToZoom.Name = "cb_HoldButtonToZoom"
        Me.cb_HoldButtonToZoom.Size = New System.Drawing.Size(128, 17)
        Me.cb_HoldButtonToZoom.TabIndex = 6
        Me.cb_HoldButtonToZoom.Text = "Hold Button To Zoom"
        Me.cb_HoldButtonToZoom.UseVisualStyleBackColor = True
        '
        'TabPage13
        '
        Me.TabPage13.BackColor = System.Drawing.Color.Black
        Me.TabPage13.Controls.Add(Me.GroupBox14)
        Me.TabPage13.Controls.Add(Me.GroupBox13)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(632, 452)
        Me.TabPage13.TabIndex = 7
        Me.TabPage13.Text = "Console Commands"
        '
        'GroupBox14
        '
        Me.GroupBox14.BackColor = System.Drawing.Color.Black
        Me.GroupBox14.Controls.Add(Me.tb_kUserCfg)
        Me.GroupBox14.Controls.Add(Me.bt_UserCfgSave)
        Me.GroupBox14.Controls.Add(Me.bt_UserCfgUndo)
        Me.GroupBox14.ForeColor = System.Drawing.Color.White
        Me.GroupBox14.Location = New System.Drawing.Point(257, 13)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(369, 433)
        Me.GroupBox14.TabIndex = 15
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "User.cfg File Direct input"
        '
        'TabPage7
        '
        Me.TabPage7.AutoScroll = True
        Me.TabPage7.BackColor = System.Drawing.Color.Black
        Me.TabPage7.Controls.Add(Me.TabControl2)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(632, 452)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Controls"
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage9)
        Me.TabControl2.Controls.Add(Me.TabPage8)
        Me.TabControl2.Controls.Add(Me.TabPage10)
        Me.TabControl2.Controls.Add(Me.TabPage11)
        Me.TabControl2.Controls.Add(Me.TabPage12)
        Me.TabControl2.Location = New System.Drawing.Point(6, 6)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(620, 440)
        Me.TabControl2.TabIndex = 3
        '
        'TabPage9
        '
        Me.TabPage9.AutoScroll = True
        Me.TabPage9.BackColor = System.Drawing.Color.Black
        Me.TabPage9.Controls.Add(Me.Panel1)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(612, 414)
        Me.TabPage9.TabIndex = 1
        Me.TabPage9.Text = "ON FOOT"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Controls.Add(Me.tb_jSwitchInventoryDown)
        Me.Panel1.Controls.Add(Me.tb_jSwitchInventoryUp)
        Me.Panel1.Controls.Add(Me.tb_mSwitchInventoryDown)
        Me.Panel1.Controls.Add(Me.tb_mSwitchInventoryUp)
        Me.Panel1.Controls.Add(Me.Label184)
        Me.Panel1.Controls.Add(Me.tb_kSwitchInventoryDown)
        Me.Panel1.Controls.Add(Me.tb_kSwitchInventoryUp)
        Me.Panel1.Controls.Add(Me.Label185)
        Me.Panel1.Controls.Add(Me.Label71)
        Me.Panel1.Controls.Add(Me.Label70)
        Me.Panel1.Controls.Add(Me.Label69)
        Me.Panel1.Controls.Add(Me.Label68)
        Me.Panel1.Controls.Add(Me.tb_jVehicleSeat6)
        Me.Panel1.Controls.Add(Me.tb_jVehicleSeat5)
        Me.Panel1.Controls.Add(Me.tb_jVehicleSeat4)
        Me.Panel1.Controls.Add(Me.tb_jVehicleSeat3)
        Me.Panel1.Controls.Add(Me.tb_jVehicleSeat2)
        Me.Panel1.Controls.Add(Me.tb_jVehicleSeat1)
        Me.Panel1.Controls.Add(Me.tb_jChangeVehicleSeat)
        Me.Panel1.Controls.Add(Me.tb_jEnterExitVehicle)
        Me.Panel1.Controls.Add(Me.tb_jInteract)
        Me.Panel1.Controls.Add(Me.tb_jToggleGadget2)
        Me.Panel1.Controls.Add(Me.tb_jToggleGadget1)
        Me.Panel1.Controls.Add(Me.tb_jToggleUnderslungWeapon)
        Me.Panel1.Controls.Add(Me.tb_jTogglePrimaryWeapon)
        Me.Panel1.Controls.Add(Me.tb_jToggleWeaponLight)
        Me.Panel1.Controls.Add(Me.tb_jCycleFiremode)
        Me.Panel1.Controls.Add(Me.tb_jThrowGrenade)
        Me.Panel1.Controls.Add(Me.tb_jMeleeAttack)
        Me.Panel1.Controls.Add(Me.tb_jSelectKnife)
        Me.Panel1.Controls.Add(Me.tb_jSelectGrenade)
        Me.Panel1.Controls.Add(Me.tb_jSelectGadget2)
        Me.Panel1.Controls.Add(Me.tb_jSelectGadget1)
        Me.Panel1.Controls.Add(Me.tb_jSelectUnderslungWeapon)
        Me.Panel1.Controls.Add(Me.tb_jSelectSecondaryWeapon)
        Me.Panel1.Controls.Add(Me.tb_jSelectPrimaryWeapon)
        Me.Panel1.Controls.Add(Me.tb_jReload)
        Me.Panel1.Controls.Add(Me.tb_jZoom)
        Me.Panel1.Controls.Add(Me.tb_jFire)
        Me.Panel1.Controls.Add(Me.tb_jCrouchPronehold)
        Me.Panel1.Controls.Add(Me.tb_jProne)
        Me.Panel1.Controls.Add(Me.tb_jCrouchToggle)
        Me.Panel1.Controls.Add(Me.tb_jCrouchHold)
        Me.Panel1.Controls.Add(Me.tb_jSteadyScope)
        Me.Panel1.Controls.Add(Me.tb_jSprintHold)
        Me.Panel1.Controls.Add(Me.tb_jParachute)
        Me.Panel1.Controls.Add(Me.tb_jJump)
        Me.Panel1.Controls.Add(Me.tb_jLookRight)
        Me.Panel1.Controls.Add(Me.tb_jLookLeft)
        Me.Panel1.Controls.Add(Me.tb_jLookdown)
        Me.Panel1.Controls.Add(Me.tb_jLookup)
        Me.Panel1.Controls.Add(Me.tb_jLeft)
        Me.Panel1.Controls.Add(Me.tb_jRight)
        Me.Panel1.Controls.Add(Me.tb_jBackward)
        Me.Panel1.Controls.Add(Me.tb_jForward)
        Me.Panel1.Controls.Add(Me.tb_mVehicleSeat6)
        Me.Panel1.Controls.Add(Me.tb_mVehicleSeat5)
        Me.Panel1.Controls.Add(Me.tb_mVehicleSeat4)
        Me.Panel1.Controls.Add(Me.tb_mVehicleSeat3)
        Me.Panel1.Controls.Add(Me.tb_mVehicleSeat2)
        Me.Panel1.Controls.Add(Me.tb_mVehicleSeat1)
        Me.Panel1.Controls.Add(Me.tb_mChangeVehicleSeat)
        Me.Panel1.Controls.Add(Me.tb_mEnterExitVehicle)
        Me.Panel1.Controls.Add(Me.tb_mInteract)
        Me.Panel1.Controls.Add(Me.tb_mToggleGadget2)
        Me.Panel1.Controls.Add(Me.tb_mToggleGadget1)
        Me.Panel1.Controls.Add(Me.tb_mToggleUnderslungWeapon)
        Me.Panel1.Controls.Add(Me.tb_mTogglePrimaryWeapon)
        Me.Panel1.Controls.Add(Me.tb_mToggleWeaponLight)
        Me.Panel1.Controls.Add(Me.tb_mCycleFiremode)
        Me.Panel1.Controls.Add(Me.tb_mThrowGrenade)
        Me.Panel1.Controls.Add(Me.tb_mMeleeAttack)
        Me.Panel1.Controls.Add(Me.tb_mSelectKnife)
        Me.Panel1.Controls.Add(Me.tb_mSelectGrenade)
        Me.Panel1.Controls.Add(Me.tb_mSelectGadget2)
        Me.Panel1.Controls.Add(Me.tb_mSelectGadget1)
        Me.Panel1.Controls.Add(Me.tb_mSelectUnderslungWeapon)
        Me.Panel1.Controls.Add(Me.tb_mSelectSecondaryWeapon)
        Me.Panel1.Controls.Add(Me.tb_mSelectPrimaryWeapon)
        Me.Panel1.Controls.Add(Me.tb_mReload)
        Me.Panel1.Controls.Add(Me.tb_mZoom)
        Me.Panel1.Controls.Add(Me.tb_mFire)
        Me.Panel1.Controls.Add(Me.tb_mCrouchPronehold)
        Me.Panel1.Controls.Add(Me.tb_mProne)
        Me.Panel1.Controls.Add(Me.tb_mCrouchToggle)
        Me.Panel1.Controls.Add(Me.tb_mCrouchHold)
        Me.Panel1.Controls.Add(Me.tb_mSteadyScope)
        Me.Panel1.Controls.Add(Me.tb_mSprintHold)
        Me.Panel1.Controls.Add(Me.tb_mParachute)
        Me.Panel1.Controls.Add(Me.tb_mJump)
        Me.Panel1.Controls.Add(Me.tb_mLookRight)
        Me.Panel1.Controls.Add(Me.tb_mLookLeft)
        Me.Panel1.Controls.Add(Me.tb_mLookdown)
        Me.Panel1.Controls.Add(Me.tb_mLookup)
        Me.Panel1.Controls.Add(Me.tb_mLeft)
        Me.Panel1.Controls.Add(Me.tb_mRight)
        Me.Panel1.Controls.Add(Me.tb_mBackward)
        Me.Panel1.Controls.Add(Me.tb_mForward)
        Me.Panel1.Controls.Add(Me.Label62)
        Me.Panel1.Controls.Add(Me.Label63)
        Me.Panel1.Controls.Add(Me.Label64)
        Me.Panel1.Controls.Add(Me.tb_kVehicleSeat6)
        Me.Panel1.Controls.Add(Me.tb_kVehicleSeat5)
        Me.Panel1.Controls.Add(Me.tb_kVehicleSeat4)
        Me.Panel1.Controls.Add(Me.Label65)
        Me.Panel1.Controls.Add(Me.tb_kVehicleSeat3)
        Me.Panel1.Controls.Add(Me.tb_kVehicleSeat2)
        Me.Panel1.Controls.Add(Me.Label66)
        Me.Panel1.Controls.Add(Me.Label58)
        Me.Panel1.Controls.Add(Me.Label57)
        Me.Panel1.Controls.Add(Me.Label56)
        Me.Panel1.Controls.Add(Me.Label55)
        Me.Panel1.Controls.Add(Me.Label54)
        Me.Panel1.Controls.Add(Me.Label53)
        Me.Panel1.Controls.Add(Me.Label52)
        Me.Panel1.Controls.Add(Me.Label51)
        Me.Panel1.Controls.Add(Me.Label50)
        Me.Panel1.Controls.Add(Me.Label49)
        Me.Panel1.Controls.Add(Me.Label48)
        Me.Panel1.Controls.Add(Me.Label47)
        Me.Panel1.Controls.Add(Me.Label46)
        Me.Panel1.Controls.Add(Me.Label45)
        Me.Panel1.Controls.Add(Me.Label44)
        Me.Panel1.Controls.Add(Me.Label43)
        Me.Panel1.Controls.Add(Me.Label41)
        Me.Panel1.Controls.Add(Me.tb_kVehicleSeat1)
        Me.Panel1.Controls.Add(Me.tb_kChangeVehicleSeat)
        Me.Panel1.Controls.Add(Me.tb_kEnterExitVehicle)
        Me.Panel1.Controls.Add(Me.tb_kInteract)
        Me.Panel1.Controls.Add(Me.tb_kToggleGadget2)
        Me.Panel1.Controls.Add(Me.tb_kToggleGadget1)
        Me.Panel1.Controls.Add(Me.tb_kToggleUnderslungWeapon)
        Me.Panel1.Controls.Add(Me.tb_kTogglePrimaryWeapon)
        Me.Panel1.Controls.Add(Me.tb_kToggleWeaponLight)
        Me.Panel1.Controls.Add(Me.tb_kCycleFiremode)
        Me.Panel1.Controls.Add(Me.tb_kThrowGrenade)
        Me.Panel1.Controls.Add(Me.tb_kMeleeAttack)
        Me.Panel1.Controls.Add(Me.tb_kSelectKnife)
        Me.Panel1.Controls.Add(Me.tb_kSelectGrenade)
        Me.Panel1.Controls.Add(Me.tb_kSelectGadget2)
        Me.Panel1.Controls.Add(Me.tb_kSelectGadget1)
        Me.Panel1.Controls.Add(Me.tb_kSelectUnderslungWeapon)
        Me.Panel1.Controls.Add(Me.Label40)
        Me.Panel1.Controls.Add(Me.tb_kSelectSecondaryWeapon)
        Me.Panel1.Controls.Add(Me.tb_kSelectPrimaryWeapon)
        Me.Panel1.Controls.Add(Me.Label39)
        Me.Panel1.Controls.Add(Me.Label38)
        Me.Panel1.Controls.Add(Me.tb_kReload)
        Me.Panel1.Controls.Add(Me.tb_kZoom)
        Me.Panel1.Controls.Add(Me.tb_kFire)
        Me.Panel1.Controls.Add(Me.tb_kCrouchPronehold)
        Me.Panel1.Controls.Add(Me.tb_kProne)
        Me.Panel1.Controls.Add(Me.tb_kCrouchToggle)
        Me.Panel1.Controls.Add(Me.tb_kCrouchHold)
        Me.Panel1.Controls.Add(Me.tb_kSteadyScope)
        Me.Panel1.Controls.Add(Me.tb_kSprintHold)
        Me.Panel1.Controls.Add(Me.tb_kParachute)
        Me.Panel1.Controls.Add(Me.tb_kJump)
        Me.Panel1.Controls.Add(Me.tb_kLookRight)
        Me.Panel1.Controls.Add(Me.tb_kLookLeft)
        Me.Panel1.Controls.Add(Me.tb_kLookdown)
        Me.Panel1.Controls.Add(Me.tb_kLookup)
        Me.Panel1.Controls.Add(Me.tb_kLeft)
        Me.Panel1.Controls.Add(Me.tb_kRight)
        Me.Panel1.Controls.Add(Me.tb_kBackward)
        Me.Panel1.Controls.Add(Me.tb_KForward)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.Label37)
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(592, 1215)
        Me.Panel1.TabIndex = 3
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(258, 190)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(166, 29)
        Me.Label36.TabIndex = 4
        Me.Label36.Text = "Coming Soon!"
        '
        'tb_jSwitchInventoryDown
        '
        Me.tb_jSwitchInventoryDown.Location = New System.Drawing.Point(413, 560)
        Me.tb_jSwitchInventoryDown.Name = "tb_jSwitchInventoryDown"
        Me.tb_jSwitchInventoryDown.ReadOnly = True
        Me.tb_jSwitchInventoryDown.Size = New System.Drawing.Size(100, 20)
        Me.tb_jSwitchInventoryDown.TabIndex = 137
        '
        'tb_jSwitchInventoryUp
        '
        Me.tb_jSwitchInventoryUp.Location = New System.Drawing.Point(413, 534)
        Me.tb_jSwitchInventoryUp.Name = "tb_jSwitchInventoryUp"
        Me.tb_jSwitchInventoryUp.ReadOnly = True
        Me.tb_jSwitchInventoryUp.Size = New System.Drawing.Size(100, 20)
        Me.tb_jSwitchInventoryUp.TabIndex = 136
        '
        'tb_mSwitchInventoryDown
        '
        Me.tb_mSwitchInventoryDown.Enabled = False
        Me.tb_mSwitchInventoryDown.Location = New System.Drawing.Point(307, 560)
        Me.tb_mSwitchInventoryDown.Name = "tb_mSwitchInventoryDown"
        Me.tb_mSwitchInventoryDown.ReadOnly = True
        Me.tb_mSwitchInventoryDown.Size = New System.Drawing.Size(100, 20)
        Me.tb_mSwitchInventoryDown.TabIndex = 135
        '
        'tb_mSwitchInventoryUp
        '
        Me.tb_mSwitchInventoryUp.Enabled = False
        Me.tb_mSwitchInventoryUp.Location = New System.Drawing.Point(307, 534)
        Me.tb_mSwitchInventoryUp.Name = "tb_mSwitchInventoryUp"
        Me.tb_mSwitchInventoryUp.ReadOnly = True
        Me.tb_mSwitchInventoryUp.Size = New System.Drawing.Size(100, 20)
        Me.tb_mSwitchInventoryUp.TabIndex = 134
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.ForeColor = System.Drawing.Color.White
        Me.Label184.Location = New System.Drawing.Point(6, 563)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(154, 13)
        Me.Label184.TabIndex = 133
        Me.Label184.Text = "SWITCH INVENTORY DOWN"
        '
        'tb_kSwitchInventoryDown
        '
        Me.tb_kSwitchInventoryDown.Enabled = False
        Me.tb_kSwitchInventoryDown.Location = New System.Drawing.Point(201, 560)
        Me.tb_kSwitchInventoryDown.Name = "tb_kSwitchInventoryDown"
        Me.tb_kSwitchInventoryDown.ReadOnly = True
        Me.tb_kSwitchInventoryDown.Size = New System.Drawing.Size(100, 20)
        Me.tb_kSwitchInventoryDown.TabIndex = 132
        '
        'tb_kSwitchInventoryUp
        '
        Me.tb_kSwitchInventoryUp.Enabled = False
        Me.tb_kSwitchInventoryUp.Location = New System.Drawing.Point(201, 534)
        Me.tb_kSwitchInventoryUp.Name = "tb_kSwitchInventoryUp"
        Me.tb_kSwitchInventoryUp.ReadOnly = True
        Me.tb_kSwitchInventoryUp.Size = New System.Drawing.Size(100, 20)
        Me.tb_kSwitchInventoryUp.TabIndex = 131
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.ForeColor = System.Drawing.Color.White
        Me.Label185.Location = New System.Drawing.Point(6, 537)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(134, 13)
        Me.Label185.TabIndex = 130
        Me.Label185.Text = "SWITCH INVENTORY UP"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.LightSlateGray
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Location = New System.Drawing.Point(414, 17)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(72, 16)
        Me.Label71.TabIndex = 129
        Me.Label71.Text = "JOYSTICK"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.LightSlateGray
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.White
        Me.Label70.Location = New System.Drawing.Point(309, 17)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(57, 16)
        Me.Label70.TabIndex = 128
        Me.Label70.Text = "MOUSE"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.LightSlateGray
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.White
        Me.Label69.Location = New System.Drawing.Point(202, 17)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(82, 16)
        Me.Label69.TabIndex = 127
        Me.Label69.Text = "KEYBOARD"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.LightSlateGray
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.White
        Me.Label68.Location = New System.Drawing.Point(6, 17)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(47, 16)
        Me.Label68.TabIndex = 126
        Me.Label68.Text = "NAME"
        '
        'tb_jVehicleSeat6
        '
        Me.tb_jVehicleSeat6.Location = New System.Drawing.Point(413, 1184)
        Me.tb_jVehicleSeat6.Name = "tb_jVehicleSeat6"
        Me.tb_jVehicleSeat6.ReadOnly = True
        Me.tb_jVehicleSeat6.Size = New System.Drawing.Size(100, 20)
        Me.tb_jVehicleSeat6.TabIndex = 119
        '
        'tb_jVehicleSeat5
        '
        Me.tb_jVehicleSeat5.Location = New System.Drawing.Point(413, 1158)
        Me.tb_jVehicleSeat5.Name = "tb_jVehicleSeat5"
        Me.tb_jVehicleSeat5.ReadOnly = True
        Me.tb_jVehicleSeat5.Size = New System.Drawing.Size(100, 20)
        Me.tb_jVehicleSeat5.TabIndex = 122
        '
        'tb_jVehicleSeat4
        '
        Me.tb_jVehicleSeat4.Location = New System.Drawing.Point(413, 1132)
        Me.tb_jVehicleSeat4.Name = "tb_jVehicleSeat4"
        Me.tb_jVehicleSeat4.ReadOnly = True
        Me.tb_jVehicleSeat4.Size = New System.Drawing.Size(100, 20)
        Me.tb_jVehicleSeat4.TabIndex = 121
        '
        'tb_jVehicleSeat3
        '
        Me.tb_jVehicleSeat3.Location = New System.Drawing.Point(413, 1106)
        Me.tb_jVehicleSeat3.Name = "tb_jVehicleSeat3"
        Me.tb_jVehicleSeat3.ReadOnly = True
        Me.tb_jVehicleSeat3.Size = New System.Drawing.Size(100, 20)
        Me.tb_jVehicleSeat3.TabIndex = 118
        '
        'tb_jVehicleSeat2
        '
        Me.tb_jVehicleSeat2.Location = New System.Drawing.Point(413, 1080)
        Me.tb_jVehicleSeat2.Name = "tb_jVehicleSeat2"
        Me.tb_jVehicleSeat2.ReadOnly = True
        Me.tb_jVehicleSeat2.Size = New System.Drawing.Size(100, 20)
        Me.tb_jVehicleSeat2.TabIndex = 117
        '
        'tb_jVehicleSeat1
        '
        Me.tb_jVehicleSeat1.Location = New System.Drawing.Point(413, 1054)
        Me.tb_jVehicleSeat1.Name = "tb_jVehicleSeat1"
        Me.tb_jVehicleSeat1.ReadOnly = True
        Me.tb_jVehicleSeat1.Size = New System.Drawing.Size(100, 20)
        Me.tb_jVehicleSeat1.TabIndex = 106
        '
        'tb_jChangeVehicleSeat
        '
        Me.tb_jChangeVehicleSeat.Location = New System.Drawing.Point(413, 1028)
        Me.tb_jChangeVehicleSeat.Name = "tb_jChangeVehicleSeat"
        Me.tb_jChangeVehicleSeat.ReadOnly = True
        Me.tb_jChangeVehicleSeat.Size = New System.Drawing.Size(100, 20)
        Me.tb_jChangeVehicleSeat.TabIndex = 107
        '
        'tb_jEnterExitVehicle
        '
        Me.tb_jEnterExitVehicle.Location = New System.Drawing.Point(413, 1002)
        Me.tb_jEnterExitVehicle.Name = "tb_jEnterExitVehicle"
        Me.tb_jEnterExitVehicle.ReadOnly = True
        Me.tb_jEnterExitVehicle.Size = New System.Drawing.Size(100, 20)
        Me.tb_jEnterExitVehicle.TabIndex = 108
        '
        'tb_jInteract
        '
        Me.tb_jInteract.Location = New System.Drawing.Point(413, 976)
        Me.tb_jInteract.Name = "tb_jInteract"
        Me.tb_jInteract.ReadOnly = True
        Me.tb_jInteract.Size = New System.Drawing.Size(100, 20)
        Me.tb_jInteract.TabIndex = 105
        '
        'tb_jToggleGadget2
        '
        Me.tb_jToggleGadget2.Location = New System.Drawing.Point(413, 950)
        Me.tb_jToggleGadget2.Name = "tb_jToggleGadget2"
        Me.tb_jToggleGadget2.ReadOnly = True
        Me.tb_jToggleGadget2.Size = New System.Drawing.Size(100, 20)
        Me.tb_jToggleGadget2.TabIndex = 102
        '
        'tb_jToggleGadget1
        '
        Me.tb_jToggleGadget1.Location = New System.Drawing.Point(413, 924)
        Me.tb_jToggleGadget1.Name = "tb_jToggleGadget1"
        Me.tb_jToggleGadget1.ReadOnly = True
        Me.tb_jToggleGadget1.Size = New System.Drawing.Size(100, 20)
        Me.tb_jToggleGadget1.TabIndex = 103
        '
        'tb_jToggleUnderslungWeapon
        '
        Me.tb_jToggleUnderslungWeapon.Location = New System.Drawing.Point(413, 898)
        Me.tb_jToggleUnderslungWeapon.Name = "tb_jToggleUnderslungWeapon"
        Me.tb_jToggleUnderslungWeapon.ReadOnly = True
        Me.tb_jToggleUnderslungWeapon.Size = New System.Drawing.Size(100, 20)
        Me.tb_jToggleUnderslungWeapon.TabIndex = 104
        '
        'tb_jTogglePrimaryWeapon
        '
        Me.tb_jTogglePrimaryWeapon.Location = New System.Drawing.Point(413, 872)
        Me.tb_jTogglePrimaryWeapon.Name = "tb_jTogglePrimaryWeapon"
        Me.tb_jTogglePrimaryWeapon.ReadOnly = True
        Me.tb_jTogglePrimaryWeapon.Size = New System.Drawing.Size(100, 20)
        Me.tb_jTogglePrimaryWeapon.TabIndex = 109
        '
        'tb_jToggleWeaponLight
        '
        Me.tb_jToggleWeaponLight.Location = New System.Drawing.Point(413, 846)
        Me.tb_jToggleWeaponLight.Name = "tb_jToggleWeaponLight"
        Me.tb_jToggleWeaponLight.ReadOnly = True
        Me.tb_jToggleWeaponLight.Size = New System.Drawing.Size(100, 20)
        Me.tb_jToggleWeaponLight.TabIndex = 114
        '
        'tb_jCycleFiremode
        '
        Me.tb_jCycleFiremode.Location = New System.Drawing.Point(413, 820)
        Me.tb_jCycleFiremode.Name = "tb_jCycleFiremode"
        Me.tb_jCycleFiremode.ReadOnly = True
        Me.tb_jCycleFiremode.Size = New System.Drawing.Size(100, 20)
        Me.tb_jCycleFiremode.TabIndex = 115
        '
        'tb_jThrowGrenade
        '
        Me.tb_jThrowGrenade.Location = New System.Drawing.Point(413, 794)
        Me.tb_jThrowGrenade.Name = "tb_jThrowGrenade"
        Me.tb_jThrowGrenade.ReadOnly = True
        Me.tb_jThrowGrenade.Size = New System.Drawing.Size(100, 20)
        Me.tb_jThrowGrenade.TabIndex = 116
        '
        'tb_jMeleeAttack
        '
        Me.tb_jMeleeAttack.Location = New System.Drawing.Point(413, 768)
        Me.tb_jMeleeAttack.Name = "tb_jMeleeAttack"
        Me.tb_jMeleeAttack.ReadOnly = True
        Me.tb_jMeleeAttack.Size = New System.Drawing.Size(100, 20)
        Me.tb_jMeleeAttack.TabIndex = 113
        '
        'tb_jSelectKnife
        '
        Me.tb_jSelectKnife.Location = New System.Drawing.Point(413, 742)
        Me.tb_jSelectKnife.Name = "tb_jSelectKnife"
        Me.tb_jSelectKnife.ReadOnly = True
        Me.tb_jSelectKnife.Size = New System.Drawing.Size(100, 20)
        Me.tb_jSelectKnife.TabIndex = 110
        '
        'tb_jSelectGrenade
        '
        Me.tb_jSelectGrenade.Location = New System.Drawing.Point(413, 716)
        Me.tb_jSelectGrenade.Name = "tb_jSelectGrenade"
        Me.tb_jSelectGrenade.ReadOnly = True
        Me.tb_jSelectGrenade.Size = New System.Drawing.Size(100, 20)
        Me.tb_jSelectGrenade.TabIndex = 111
        '
        'tb_jSelectGadget2
        '
        Me.tb_jSelectGadget2.Location = New System.Drawing.Point(413, 690)
        Me.tb_jSelectGadget2.Name = "tb_jSelectGadget2"
        Me.tb_jSelectGadget2.ReadOnly = True
        Me.tb_jSelectGadget2.Size = New System.Drawing.Size(100, 20)
        Me.tb_jSelectGadget2.TabIndex = 112
        '
        'tb_jSelectGadget1
        '
        Me.tb_jSelectGadget1.Location = New System.Drawing.Point(413, 664)
        Me.tb_jSelectGadget1.Name = "tb_jSelectGadget1"
        Me.tb_jSelectGadget1.ReadOnly = True
        Me.tb_jSelectGadget1.Size = New System.Drawing.Size(100, 20)
        Me.tb_jSelectGadget1.TabIndex = 101
        '
        'tb_jSelectUnderslungWeapon
        '
        Me.tb_jSelectUnderslungWeapon.Location = New System.Drawing.Point(413, 638)
        Me.tb_jSelectUnderslungWeapon.Name = "tb_jSelectUnderslungWeapon"
        Me.tb_jSelectUnderslungWeapon.ReadOnly = True
        Me.tb_jSelectUnderslungWeapon.Size = New System.Drawing.Size(100, 20)
        Me.tb_jSelectUnderslungWeapon.TabIndex = 100
        '
        'tb_jSelectSecondaryWeapon
        '
        Me.tb_jSelectSecondaryWeapon.Location = New System.Drawing.Point(413, 612)
        Me.tb_jSelectSecondaryWeapon.Name = "tb_jSelectSecondaryWeapon"
        Me.tb_jSelectSecondaryWeapon.ReadOnly = True
        Me.tb_jSelectSecondaryWeapon.Size = New System.Drawing.Size(100, 20)
        Me.tb_jSelectSecondaryWeapon.TabIndex = 98
        '
        'tb_jSelectPrimaryWeapon
        '
        Me.tb_jSelectPrimaryWeapon.Location = New System.Drawing.Point(413, 586)
        Me.tb_jSelectPrimaryWeapon.Name = "tb_jSelectPrimaryWeapon"
        Me.tb_jSelectPrimaryWeapon.ReadOnly = True
        Me.tb_jSelectPrimaryWeapon.Size = New System.Drawing.Size(100, 20)
        Me.tb_jSelectPrimaryWeapon.TabIndex = 97
        '
        'tb_jReload
        '
        Me.tb_jReload.Location = New System.Drawing.Point(413, 508)
        Me.tb_jReload.Name = "tb_jReload"
        Me.tb_jReload.ReadOnly = True
        Me.tb_jReload.Size = New System.Drawing.Size(100, 20)
        Me.tb_jReload.TabIndex = 83
        '
        'tb_jZoom
        '
        Me.tb_jZoom.Location = New System.Drawing.Point(413, 482)
        Me.tb_jZoom.Name = "tb_jZoom"
        Me.tb_jZoom.ReadOnly = True
        Me.tb_jZoom.Size = New System.Drawing.Size(100, 20)
        Me.tb_jZoom.TabIndex = 82
        '
        'tb_jFire
        '
        Me.tb_jFire.Location = New System.Drawing.Point(413, 456)
        Me.tb_jFire.Name = "tb_jFire"
        Me.tb_jFire.ReadOnly = True
        Me.tb_jFire.Size = New System.Drawing.Size(100, 20)
        Me.tb_jFire.TabIndex = 84
        '
        'tb_jCrouchPronehold
        '
        Me.tb_jCrouchPronehold.Location = New System.Drawing.Point(413, 430)
        Me.tb_jCrouchPronehold.Name = "tb_jCrouchPronehold"
        Me.tb_jCrouchPronehold.ReadOnly = True
        Me.tb_jCrouchPronehold.Size = New System.Drawing.Size(100, 20)
        Me.tb_jCrouchPronehold.TabIndex = 85
        '
        'tb_jProne
        '
        Me.tb_jProne.Location = New System.Drawing.Point(413, 404)
        Me.tb_jProne.Name = "tb_jProne"
        Me.tb_jProne.ReadOnly = True
        Me.tb_jProne.Size = New System.Drawing.Size(100, 20)
        Me.tb_jProne.TabIndex = 78
        '
        'tb_jCrouchToggle
        '
        Me.tb_jCrouchToggle.Location = New System.Drawing.Point(413, 378)
        Me.tb_jCrouchToggle.Name = "tb_jCrouchToggle"
        Me.tb_jCrouchToggle.ReadOnly = True
        Me.tb_jCrouchToggle.Size = New System.Drawing.Size(100, 20)
        Me.tb_jCrouchToggle.TabIndex = 77
        '
        'tb_jCrouchHold
        '
        Me.tb_jCrouchHold.Location = New System.Drawing.Point(413, 352)
        Me.tb_jCrouchHold.Name = "tb_jCrouchHold"
        Me.tb_jCrouchHold.ReadOnly = True
        Me.tb_jCrouchHold.Size = New System.Drawing.Size(100, 20)
        Me.tb_jCrouchHold.TabIndex = 79
        '
        'tb_jSteadyScope
        '
        Me.tb_jSteadyScope.Location = New System.Drawing.Point(413, 326)
        Me.tb_jSteadyScope.Name = "tb_jSteadyScope"
        Me.tb_jSteadyScope.ReadOnly = True
        Me.tb_jSteadyScope.Size = New System.Drawing.Size(100, 20)
        Me.tb_jSteadyScope.TabIndex = 81
        '
        'tb_jSprintHold
        '
        Me.tb_jSprintHold.Location = New System.Drawing.Point(413, 300)
        Me.tb_jSprintHold.Name = "tb_jSprintHold"
        Me.tb_jSprintHold.ReadOnly = True
        Me.tb_jSprintHold.Size = New System.Drawing.Size(100, 20)
        Me.tb_jSprintHold.TabIndex = 80
        '
        'tb_jParachute
        '
        Me.tb_jParachute.Location = New System.Drawing.Point(413, 274)
        Me.tb_jParachute.Name = "tb_jParachute"
        Me.tb_jParachute.ReadOnly = True
        Me.tb_jParachute.Size = New System.Drawing.Size(100, 20)
        Me.tb_jParachute.TabIndex = 93
        '
        'tb_jJump
        '
        Me.tb_jJump.Location = New System.Drawing.Point(413, 248)
        Me.tb_jJump.Name = "tb_jJump"
        Me.tb_jJump.ReadOnly = True
        Me.tb_jJump.Size = New System.Drawing.Size(100, 20)
        Me.tb_jJump.TabIndex = 92
        '
        'tb_jLookRight
        '
        Me.tb_jLookRight.Location = New System.Drawing.Point(413, 196)
        Me.tb_jLookRight.Name = "tb_jLookRight"
        Me.tb_jLookRight.ReadOnly = True
        Me.tb_jLookRight.Size = New System.Drawing.Size(100, 20)
        Me.tb_jLookRight.TabIndex = 94
        '
        'tb_jLookLeft
        '
        Me.tb_jLookLeft.Location = New System.Drawing.Point(413, 222)
        Me.tb_jLookLeft.Name = "tb_jLookLeft"
        Me.tb_jLookLeft.ReadOnly = True
        Me.tb_jLookLeft.Size = New System.Drawing.Size(100, 20)
        Me.tb_jLookLeft.TabIndex = 96
        '
        'tb_jLookdown
        '
        Me.tb_jLookdown.Location = New System.Drawing.Point(413, 170)
        Me.tb_jLookdown.Name = "tb_jLookdown"
        Me.tb_jLookdown.ReadOnly = True
        Me.tb_jLookdown.Size = New System.Drawing.Size(100, 20)
        Me.tb_jLookdown.TabIndex = 95
        '
        'tb_jLookup
        '
        Me.tb_jLookup.Location = New System.Drawing.Point(413, 144)
        Me.tb_jLookup.Name = "tb_jLookup"
        Me.tb_jLookup.ReadOnly = True
        Me.tb_jLookup.Size = New System.Drawing.Size(100, 20)
        Me.tb_jLookup.TabIndex = 88
        '
        'tb_jLeft
        '
        Me.tb_jLeft.Location = New System.Drawing.Point(413, 118)
        Me.tb_jLeft.Name = "tb_jLeft"
        Me.tb_jLeft.ReadOnly = True
        Me.tb_jLeft.Size = New System.Drawing.Size(100, 20)
        Me.tb_jLeft.TabIndex = 87
        '
        'tb_jRight
        '
        Me.tb_jRight.Location = New System.Drawing.Point(413, 92)
        Me.tb_jRight.Name = "tb_jRight"
        Me.tb_jRight.ReadOnly = True
        Me.tb_jRight.Size = New System.Drawing.Size(100, 20)
        Me.tb_jRight.TabIndex = 89
        '
        'tb_jBackward
        '
        Me.tb_jBackward.Location = New System.Drawing.Point(413, 66)
        Me.tb_jBackward.Name = "tb_jBackward"
        Me.tb_jBackward.ReadOnly = True
        Me.tb_jBackward.Size = New System.Drawing.Size(100, 20)
        Me.tb_jBackward.TabIndex = 91
        '
        'tb_jForward
        '
        Me.tb_jForward.Location = New System.Drawing.Point(413, 40)
        Me.tb_jForward.Name = "tb_jForward"
        Me.tb_jForward.ReadOnly = True
        Me.tb_jForward.Size = New System.Drawing.Size(100, 20)
        Me.tb_jForward.TabIndex = 90
        '
        'tb_mVehicleSeat6
        '
        Me.tb_mVehicleSeat6.Enabled = False
        Me.tb_mVehicleSeat6.Location = New System.Drawing.Point(307, 1184)
        Me.tb_mVehicleSeat6.Name = "tb_mVehicleSeat6"
        Me.tb_mVehicleSeat6.ReadOnly = True
        Me.tb_mVehicleSeat6.Size = New System.Drawing.Size(100, 20)
        Me.tb_mVehicleSeat6.TabIndex = 70
        '
        'tb_mVehicleSeat5
        '
        Me.tb_mVehicleSeat5.Enabled = False
        Me.tb_mVehicleSeat5.Location = New System.Drawing.Point(307, 1158)
        Me.tb_mVehicleSeat5.Name = "tb_mVehicleSeat5"
        Me.tb_mVehicleSeat5.ReadOnly = True
        Me.tb_mVehicleSeat5.Size = New System.Drawing.Size(100, 20)
        Me.tb_mVehicleSeat5.TabIndex = 73
        '
        'tb_mVehicleSeat4
        '
        Me.tb_mVehicleSeat4.Enabled = False
        Me.tb_mVehicleSeat4.Location = New System.Drawing.Point(307, 1132)
        Me.tb_mVehicleSeat4.Name = "tb_mVehicleSeat4"
        Me.tb_mVehicleSeat4.ReadOnly = True
        Me.tb_mVehicleSeat4.Size = New System.Drawing.Size(100, 20)
        Me.tb_mVehicleSeat4.TabIndex = 72
        '
        'tb_mVehicleSeat3
        '
        Me.tb_mVehicleSeat3.Enabled = False
        Me.tb_mVehicleSeat3.Location = New System.Drawing.Point(307, 1106)
        Me.tb_mVehicleSeat3.Name = "tb_mVehicleSeat3"
        Me.tb_mVehicleSeat3.ReadOnly = True
        Me.tb_mVehicleSeat3.Size = New System.Drawing.Size(100, 20)
        Me.tb_mVehicleSeat3.TabIndex = 69
        '
        'tb_mVehicleSeat2
        '
        Me.tb_mVehicleSeat2.Enabled = False
        Me.tb_mVehicleSeat2.Location = New System.Drawing.Point(307, 1080)
        Me.tb_mVehicleSeat2.Name = "tb_mVehicleSeat2"
        Me.tb_mVehicleSeat2.ReadOnly = True
        Me.tb_mVehicleSeat2.Size = New System.Drawing.Size(100, 20)
        Me.tb_mVehicleSeat2.TabIndex = 68
        '
        'tb_mVehicleSeat1
        '
        Me.tb_mVehicleSeat1.Enabled = False
        Me.tb_mVehicleSeat1.Location = New System.Drawing.Point(307, 1054)
        Me.tb_mVehicleSeat1.Name = "tb_mVehicleSeat1"
        Me.tb_mVehicleSeat1.ReadOnly = True
        Me.tb_mVehicleSeat1.Size = New System.Drawing.Size(100, 20)
        Me.tb_mVehicleSeat1.TabIndex = 57
        '
        'tb_mChangeVehicleSeat
        '
        Me.tb_mChangeVehicleSeat.Enabled = False
        Me.tb_mChangeVehicleSeat.Location = New System.Drawing.Point(307, 1028)
        Me.tb_mChangeVehicleSeat.Name = "tb_mChangeVehicleSeat"
        Me.tb_mChangeVehicleSeat.ReadOnly = True
        Me.tb_mChangeVehicleSeat.Size = New System.Drawing.Size(100, 20)
        Me.tb_mChangeVehicleSeat.TabIndex = 58
        '
        'tb_mEnterExitVehicle
        '
        Me.tb_mEnterExitVehicle.Enabled = False
        Me.tb_mEnterExitVehicle.Location = New System.Drawing.Point(307, 1002)
        Me.tb_mEnterExitVehicle.Name = "tb_mEnterExitVehicle"
    End Sub

End Class
