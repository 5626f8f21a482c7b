Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeInJetBindings()
        '
        'tb_mVBrakeReverse
        '
        Me.tb_mVBrakeReverse.Size = New System.Drawing.Size(100, 20)
        Me.tb_mVBrakeReverse.TabIndex = 200
        '
        'tb_kVBrakeReverse
        '
        Me.tb_kVBrakeReverse.Enabled = False
        Me.tb_kVBrakeReverse.Location = New System.Drawing.Point(198, 63)
        Me.tb_kVBrakeReverse.Name = "tb_kVBrakeReverse"
        Me.tb_kVBrakeReverse.ReadOnly = True
        Me.tb_kVBrakeReverse.Size = New System.Drawing.Size(100, 20)
        Me.tb_kVBrakeReverse.TabIndex = 199
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.ForeColor = System.Drawing.Color.White
        Me.Label73.Location = New System.Drawing.Point(3, 66)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(105, 13)
        Me.Label73.TabIndex = 198
        Me.Label73.Text = "BRAKE / REVERSE"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.LightSlateGray
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.White
        Me.Label59.Location = New System.Drawing.Point(411, 14)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(72, 16)
        Me.Label59.TabIndex = 197
        Me.Label59.Text = "JOYSTICK"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.LightSlateGray
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.White
        Me.Label60.Location = New System.Drawing.Point(306, 14)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(57, 16)
        Me.Label60.TabIndex = 196
        Me.Label60.Text = "MOUSE"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.LightSlateGray
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.White
        Me.Label61.Location = New System.Drawing.Point(199, 14)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(82, 16)
        Me.Label61.TabIndex = 195
        Me.Label61.Text = "KEYBOARD"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.Color.LightSlateGray
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.White
        Me.Label67.Location = New System.Drawing.Point(3, 14)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(47, 16)
        Me.Label67.TabIndex = 194
        Me.Label67.Text = "NAME"
        '
        'tb_jVAccelerate
        '
        Me.tb_jVAccelerate.Location = New System.Drawing.Point(410, 37)
        Me.tb_jVAccelerate.Name = "tb_jVAccelerate"
        Me.tb_jVAccelerate.ReadOnly = True
        Me.tb_jVAccelerate.Size = New System.Drawing.Size(100, 20)
        Me.tb_jVAccelerate.TabIndex = 193
        '
        'tb_mVAccelerate
        '
        Me.tb_mVAccelerate.Enabled = False
        Me.tb_mVAccelerate.Location = New System.Drawing.Point(304, 37)
        Me.tb_mVAccelerate.Name = "tb_mVAccelerate"
        Me.tb_mVAccelerate.ReadOnly = True
        Me.tb_mVAccelerate.Size = New System.Drawing.Size(100, 20)
        Me.tb_mVAccelerate.TabIndex = 192
        '
        'tb_kVAccelerate
        '
        Me.tb_kVAccelerate.Enabled = False
        Me.tb_kVAccelerate.Location = New System.Drawing.Point(198, 37)
        Me.tb_kVAccelerate.Name = "tb_kVAccelerate"
        Me.tb_kVAccelerate.ReadOnly = True
        Me.tb_kVAccelerate.Size = New System.Drawing.Size(100, 20)
        Me.tb_kVAccelerate.TabIndex = 191
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.ForeColor = System.Drawing.Color.White
        Me.Label72.Location = New System.Drawing.Point(3, 40)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(77, 13)
        Me.Label72.TabIndex = 190
        Me.Label72.Text = "ACCELERATE"
        '
        'TabPage10
        '
        Me.TabPage10.AutoScroll = True
        Me.TabPage10.BackColor = System.Drawing.Color.Black
        Me.TabPage10.Controls.Add(Me.Panel3)
        Me.TabPage10.ForeColor = System.Drawing.Color.White
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(612, 414)
        Me.TabPage10.TabIndex = 3
        Me.TabPage10.Text = "IN JET"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label198)
        Me.Panel3.Controls.Add(Me.tb_jJEnterExitVehicle)
        Me.Panel3.Controls.Add(Me.tb_mJEnterExitVehicle)
        Me.Panel3.Controls.Add(Me.tb_kJEnterExitVehicle)
        Me.Panel3.Controls.Add(Me.Label122)
        Me.Panel3.Controls.Add(Me.tb_jJFireCounterMeasures)
        Me.Panel3.Controls.Add(Me.tb_mJFireCounterMeasures)
        Me.Panel3.Controls.Add(Me.tb_kJFireCounterMeasures)
        Me.Panel3.Controls.Add(Me.Label124)
        Me.Panel3.Controls.Add(Me.tb_jJSelectSecondaryWeapon)
        Me.Panel3.Controls.Add(Me.tb_mJSelectSecondaryWeapon)
        Me.Panel3.Controls.Add(Me.tb_kJSelectSecondaryWeapon)
        Me.Panel3.Controls.Add(Me.Label126)
        Me.Panel3.Controls.Add(Me.tb_jJSelectPrimaryWeapon)
        Me.Panel3.Controls.Add(Me.tb_mJSelectPrimaryWeapon)
        Me.Panel3.Controls.Add(Me.tb_kJSelectPrimaryWeapon)
        Me.Panel3.Controls.Add(Me.Label127)
        Me.Panel3.Controls.Add(Me.tb_jJSwitchWeapon)
        Me.Panel3.Controls.Add(Me.tb_mJSwitchWeapon)
        Me.Panel3.Controls.Add(Me.tb_kJSwitchWeapon)
        Me.Panel3.Controls.Add(Me.Label128)
        Me.Panel3.Controls.Add(Me.tb_jJReload)
        Me.Panel3.Controls.Add(Me.tb_mJReload)
        Me.Panel3.Controls.Add(Me.tb_kJReload)
        Me.Panel3.Controls.Add(Me.Label129)
        Me.Panel3.Controls.Add(Me.tb_jJFire)
        Me.Panel3.Controls.Add(Me.tb_mJFire)
        Me.Panel3.Controls.Add(Me.tb_kJFire)
        Me.Panel3.Controls.Add(Me.Label131)
        Me.Panel3.Controls.Add(Me.tb_jJFreelookHold)
        Me.Panel3.Controls.Add(Me.tb_mJFreelookHold)
        Me.Panel3.Controls.Add(Me.tb_kJFreelookHold)
        Me.Panel3.Controls.Add(Me.Label121)
        Me.Panel3.Controls.Add(Me.tb_jJFreelookLeft)
        Me.Panel3.Controls.Add(Me.tb_mJFreelookLeft)
        Me.Panel3.Controls.Add(Me.tb_kJFreelookLeft)
        Me.Panel3.Controls.Add(Me.Label103)
        Me.Panel3.Controls.Add(Me.tb_jJFreelookRight)
        Me.Panel3.Controls.Add(Me.tb_mJFreelookRight)
        Me.Panel3.Controls.Add(Me.tb_kJFreelookRight)
        Me.Panel3.Controls.Add(Me.Label104)
        Me.Panel3.Controls.Add(Me.tb_jJFreelookDown)
        Me.Panel3.Controls.Add(Me.tb_mJFreelookDown)
        Me.Panel3.Controls.Add(Me.tb_kJFreelookDown)
        Me.Panel3.Controls.Add(Me.Label105)
        Me.Panel3.Controls.Add(Me.tb_jJFreelookUp)
        Me.Panel3.Controls.Add(Me.tb_mJFreelookUp)
        Me.Panel3.Controls.Add(Me.tb_kJFreelookUp)
        Me.Panel3.Controls.Add(Me.Label106)
        Me.Panel3.Controls.Add(Me.tb_jJToggleChaseCamera)
        Me.Panel3.Controls.Add(Me.tb_mJToggleChaseCamera)
        Me.Panel3.Controls.Add(Me.tb_kJToggleChaseCamera)
        Me.Panel3.Controls.Add(Me.Label107)
        Me.Panel3.Controls.Add(Me.tb_jJAfterburnerHold)
        Me.Panel3.Controls.Add(Me.tb_mJAfterburnerHold)
        Me.Panel3.Controls.Add(Me.tb_kJAfterburnerHold)
        Me.Panel3.Controls.Add(Me.Label108)
        Me.Panel3.Controls.Add(Me.tb_jJRollLeft)
        Me.Panel3.Controls.Add(Me.tb_mJRollLeft)
        Me.Panel3.Controls.Add(Me.tb_kJRollLeft)
        Me.Panel3.Controls.Add(Me.Label109)
        Me.Panel3.Controls.Add(Me.tb_jJRollRight)
        Me.Panel3.Controls.Add(Me.tb_mJRollRight)
        Me.Panel3.Controls.Add(Me.tb_kJRollRight)
        Me.Panel3.Controls.Add(Me.Label110)
        Me.Panel3.Controls.Add(Me.tb_jJPitchUp)
        Me.Panel3.Controls.Add(Me.tb_mJPitchUp)
        Me.Panel3.Controls.Add(Me.tb_kJPitchUp)
        Me.Panel3.Controls.Add(Me.Label111)
        Me.Panel3.Controls.Add(Me.tb_jJPitchDown)
        Me.Panel3.Controls.Add(Me.tb_mJPitchDown)
        Me.Panel3.Controls.Add(Me.tb_kJPitchDown)
        Me.Panel3.Controls.Add(Me.Label112)
        Me.Panel3.Controls.Add(Me.tb_jJYawLeft)
        Me.Panel3.Controls.Add(Me.tb_mJYawLeft)
        Me.Panel3.Controls.Add(Me.tb_kJYawLeft)
        Me.Panel3.Controls.Add(Me.Label113)
        Me.Panel3.Controls.Add(Me.tb_jJYawRight)
        Me.Panel3.Controls.Add(Me.tb_mJYawRight)
        Me.Panel3.Controls.Add(Me.tb_kJYawRight)
        Me.Panel3.Controls.Add(Me.Label114)
        Me.Panel3.Controls.Add(Me.tb_jJThrottleDown)
        Me.Panel3.Controls.Add(Me.tb_mJThrottleDown)
        Me.Panel3.Controls.Add(Me.tb_kJThrottleDown)
        Me.Panel3.Controls.Add(Me.Label115)
        Me.Panel3.Controls.Add(Me.Label116)
        Me.Panel3.Controls.Add(Me.Label117)
        Me.Panel3.Controls.Add(Me.Label118)
        Me.Panel3.Controls.Add(Me.Label119)
        Me.Panel3.Controls.Add(Me.tb_jJThrottleUp)
        Me.Panel3.Controls.Add(Me.tb_mJThrottleUp)
        Me.Panel3.Controls.Add(Me.tb_kJThrottleUp)
        Me.Panel3.Controls.Add(Me.Label120)
        Me.Panel3.Location = New System.Drawing.Point(3, 6)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(575, 606)
        Me.Panel3.TabIndex = 0
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label198.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.ForeColor = System.Drawing.Color.White
        Me.Label198.Location = New System.Drawing.Point(255, 184)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(166, 29)
        Me.Label198.TabIndex = 354
        Me.Label198.Text = "Coming Soon!"
        '
        'tb_jJEnterExitVehicle
        '
        Me.tb_jJEnterExitVehicle.Location = New System.Drawing.Point(410, 580)
        Me.tb_jJEnterExitVehicle.Name = "tb_jJEnterExitVehicle"
        Me.tb_jJEnterExitVehicle.ReadOnly = True
        Me.tb_jJEnterExitVehicle.Size = New System.Drawing.Size(100, 20)
        Me.tb_jJEnterExitVehicle.TabIndex = 353
        '
        'tb_mJEnterExitVehicle
        '
        Me.tb_mJEnterExitVehicle.Enabled = False
        Me.tb_mJEnterExitVehicle.Location = New System.Drawing.Point(304, 580)
        Me.tb_mJEnterExitVehicle.Name = "tb_mJEnterExitVehicle"
        Me.tb_mJEnterExitVehicle.ReadOnly = True
        Me.tb_mJEnterExitVehicle.Size = New System.Drawing.Size(100, 20)
        Me.tb_mJEnterExitVehicle.TabIndex = 352
        '
        'tb_kJEnterExitVehicle
        '
        Me.tb_kJEnterExitVehicle.Enabled = False
        Me.tb_kJEnterExitVehicle.Location = New System.Drawing.Point(198, 580)
        Me.tb_kJEnterExitVehicle.Name = "tb_kJEnterExitVehicle"
        Me.tb_kJEnterExitVehicle.ReadOnly = True
        Me.tb_kJEnterExitVehicle.Size = New System.Drawing.Size(100, 20)
        Me.tb_kJEnterExitVehicle.TabIndex = 351
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.ForeColor = System.Drawing.Color.White
        Me.Label122.Location = New System.Drawing.Point(3, 583)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(121, 13)
        Me.Label122.TabIndex = 350
        Me.Label122.Text = "ENTER/EXIT VEHICLE"
        '
        'tb_jJFireCounterMeasures
        '
        Me.tb_jJFireCounterMeasures.Location = New System.Drawing.Point(410, 554)
        Me.tb_jJFireCounterMeasures.Name = "tb_jJFireCounterMeasures"
        Me.tb_jJFireCounterMeasures.ReadOnly = True
        Me.tb_jJFireCounterMeasures.Size = New System.Drawing.Size(100, 20)
        Me.tb_jJFireCounterMeasures.TabIndex = 345
        '
        'tb_mJFireCounterMeasures
        '
        Me.tb_mJFireCounterMeasures.Enabled = False
        Me.tb_mJFireCounterMeasures.Location = New System.Drawing.Point(304, 554)
        Me.tb_mJFireCounterMeasures.Name = "tb_mJFireCounterMeasures"
        Me.tb_mJFireCounterMeasures.ReadOnly = True
        Me.tb_mJFireCounterMeasures.Size = New System.Drawing.Size(100, 20)
        Me.tb_mJFireCounterMeasures.TabIndex = 344
        '
        'tb_kJFireCounterMeasures
        '
        Me.tb_kJFireCounterMeasures.Enabled = False
        Me.tb_kJFireCounterMeasures.Location = New System.Drawing.Point(198, 554)
        Me.tb_kJFireCounterMeasures.Name = "tb_kJFireCounterMeasures"
        Me.tb_kJFireCounterMeasures.ReadOnly = True
        Me.tb_kJFireCounterMeasures.Size = New System.Drawing.Size(100, 20)
        Me.tb_kJFireCounterMeasures.TabIndex = 343
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.ForeColor = System.Drawing.Color.White
        Me.Label124.Location = New System.Drawing.Point(3, 557)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(147, 13)
        Me.Label124.TabIndex = 342
        Me.Label124.Text = "FIRE COUNTERMEASURES"
        '
        'tb_jJSelectSecondaryWeapon
        '
        Me.tb_jJSelectSecondaryWeapon.Location = New System.Drawing.Point(410, 528)
        Me.tb_jJSelectSecondaryWeapon.Name = "tb_jJSelectSecondaryWeapon"
        Me.tb_jJSelectSecondaryWeapon.ReadOnly = True
        Me.tb_jJSelectSecondaryWeapon.Size = New System.Drawing.Size(100, 20)
        Me.tb_jJSelectSecondaryWeapon.TabIndex = 337
        '
        'tb_mJSelectSecondaryWeapon
        '
        Me.tb_mJSelectSecondaryWeapon.Enabled = False
        Me.tb_mJSelectSecondaryWeapon.Location = New System.Drawing.Point(304, 528)
        Me.tb_mJSelectSecondaryWeapon.Name = "tb_mJSelectSecondaryWeapon"
        Me.tb_mJSelectSecondaryWeapon.ReadOnly = True
        Me.tb_mJSelectSecondaryWeapon.Size = New System.Drawing.Size(100, 20)
        Me.tb_mJSelectSecondaryWeapon.TabIndex = 336
        '
        'tb_kJSelectSecondaryWeapon
        '
        Me.tb_kJSelectSecondaryWeapon.Enabled = False
        Me.tb_kJSelectSecondaryWeapon.Location = New System.Drawing.Point(198, 528)
        Me.tb_kJSelectSecondaryWeapon.Name = "tb_kJSelectSecondaryWeapon"
        Me.tb_kJSelectSecondaryWeapon.ReadOnly = True
        Me.tb_kJSelectSecondaryWeapon.Size = New System.Drawing.Size(100, 20)
        Me.tb_kJSelectSecondaryWeapon.TabIndex = 335
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.ForeColor = System.Drawing.Color.White
        Me.Label126.Location = New System.Drawing.Point(3, 531)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(169, 13)
        Me.Label126.TabIndex = 334
        Me.Label126.Text = "SELECT SECONDARY WEAPON"
        '
        'tb_jJSelectPrimaryWeapon
        '
        Me.tb_jJSelectPrimaryWeapon.Location = New System.Drawing.Point(410, 502)
        Me.tb_jJSelectPrimaryWeapon.Name = "tb_jJSelectPrimaryWeapon"
        Me.tb_jJSelectPrimaryWeapon.ReadOnly = True
        Me.tb_jJSelectPrimaryWeapon.Size = New System.Drawing.Size(100, 20)
        Me.tb_jJSelectPrimaryWeapon.TabIndex = 333
        '
        'tb_mJSelectPrimaryWeapon
        '
        Me.tb_mJSelectPrimaryWeapon.Enabled = False
        Me.tb_mJSelectPrimaryWeapon.Location = New System.Drawing.Point(304, 502)
        Me.tb_mJSelectPrimaryWeapon.Name = "tb_mJSelectPrimaryWeapon"
        Me.tb_mJSelectPrimaryWeapon.ReadOnly = True
        Me.tb_mJSelectPrimaryWeapon.Size = New System.Drawing.Size(100, 20)
        Me.tb_mJSelectPrimaryWeapon.TabIndex = 332
        '
        'tb_kJSelectPrimaryWeapon
        '
        Me.tb_kJSelectPrimaryWeapon.Enabled = False
        Me.tb_kJSelectPrimaryWeapon.Location = New System.Drawing.Point(198, 502)
        Me.tb_kJSelectPrimaryWeapon.Name = "tb_kJSelectPrimaryWeapon"
        Me.tb_kJSelectPrimaryWeapon.ReadOnly = True
        Me.tb_kJSelectPrimaryWeapon.Size = New System.Drawing.Size(100, 20)
        Me.tb_kJSelectPrimaryWeapon.TabIndex = 331
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.ForeColor = System.Drawing.Color.White
        Me.Label127.Location = New System.Drawing.Point(3, 505)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(151, 13)
        Me.Label127.TabIndex = 330
        Me.Label127.Text = "SELECT PRIMARY WEAPON"
        '
        'tb_jJSwitchWeapon
        '
        Me.tb_jJSwitchWeapon.Location = New System.Drawing.Point(410, 476)
        Me.tb_jJSwitchWeapon.Name = "tb_jJSwitchWeapon"
        Me.tb_jJSwitchWeapon.ReadOnly = True
        Me.tb_jJSwitchWeapon.Size = New System.Drawing.Size(100, 20)
        Me.tb_jJSwitchWeapon.TabIndex = 329
        '
        'tb_mJSwitchWeapon
        '
        Me.tb_mJSwitchWeapon.Enabled = False
        Me.tb_mJSwitchWeapon.Location = New System.Drawing.Point(304, 476)
        Me.tb_mJSwitchWeapon.Name = "tb_mJSwitchWeapon"
        Me.tb_mJSwitchWeapon.ReadOnly = True
        Me.tb_mJSwitchWeapon.Size = New System.Drawing.Size(100, 20)
        Me.tb_mJSwitchWeapon.TabIndex = 328
        '
        'tb_kJSwitchWeapon
        '
        Me.tb_kJSwitchWeapon.Enabled = False
        Me.tb_kJSwitchWeapon.Location = New System.Drawing.Point(198, 476)
        Me.tb_kJSwitchWeapon.Name = "tb_kJSwitchWeapon"
        Me.tb_kJSwitchWeapon.ReadOnly = True
        Me.tb_kJSwitchWeapon.Size = New System.Drawing.Size(100, 20)
        Me.tb_kJSwitchWeapon.TabIndex = 327
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.ForeColor = System.Drawing.Color.White
        Me.Label128.Location = New System.Drawing.Point(3, 479)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(101, 13)
        Me.Label128.TabIndex = 326
        Me.Label128.Text = "SWITCH WEAPON"
        '
        'tb_jJReload
        '
        Me.tb_jJReload.Location = New System.Drawing.Point(410, 450)
        Me.tb_jJReload.Name = "tb_jJReload"
        Me.tb_jJReload.ReadOnly = True
        Me.tb_jJReload.Size = New System.Drawing.Size(100, 20)
        Me.tb_jJReload.TabIndex = 325
        '
        'tb_mJReload
        '
        Me.tb_mJReload.Enabled = False
        Me.tb_mJReload.Location = New System.Drawing.Point(304, 450)
        Me.tb_mJReload.Name = "tb_mJReload"
        Me.tb_mJReload.ReadOnly = True
        Me.tb_mJReload.Size = New System.Drawing.Size(100, 20)
        Me.tb_mJReload.TabIndex = 324
        '
        'tb_kJReload
        '
        Me.tb_kJReload.Enabled = False
        Me.tb_kJReload.Location = New System.Drawing.Point(198, 450)
        Me.tb_kJReload.Name = "tb_kJReload"
        Me.tb_kJReload.ReadOnly = True
        Me.tb_kJReload.Size = New System.Drawing.Size(100, 20)
        Me.tb_kJReload.TabIndex = 323
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.ForeColor = System.Drawing.Color.White
        Me.Label129.Location = New System.Drawing.Point(3, 453)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(51, 13)
        Me.Label129.TabIndex = 322
        Me.Label129.Text = "RELOAD"
        '
        'tb_jJFire
        '
        Me.tb_jJFire.Location = New System.Drawing.Point(410, 424)
        Me.tb_jJFire.Name = "tb_jJFire"
        Me.tb_jJFire.ReadOnly = True
        Me.tb_jJFire.Size = New System.Drawing.Size(100, 20)
        Me.tb_jJFire.TabIndex = 317
        '
        'tb_mJFire
        '
        Me.tb_mJFire.Enabled = False
        Me.tb_mJFire.Location = New System.Drawing.Point(304, 424)
        Me.tb_mJFire.Name = "tb_mJFire"
        Me.tb_mJFire.ReadOnly = True
        Me.tb_mJFire.Size = New System.Drawing.Size(100, 20)
        Me.tb_mJFire.TabIndex = 316
        '
        'tb_kJFire
        '
        Me.tb_kJFire.Enabled = False
        Me.tb_kJFire.Location = New System.Drawing.Point(198, 424)
        Me.tb_kJFire.Name = "tb_kJFire"
        Me.tb_kJFire.ReadOnly = True
        Me.tb_kJFire.Size = New System.Drawing.Size(100, 20)
        Me.tb_kJFire.TabIndex = 315
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.ForeColor = System.Drawing.Color.White
        Me.Label131.Location = New System.Drawing.Point(3, 427)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(31, 13)
        Me.Label131.TabIndex = 314
        Me.Label131.Text = "FIRE"
        '
        'tb_jJFreelookHold
        '
        Me.tb_jJFreelookHold.Location = New System.Drawing.Point(410, 294)
        Me.tb_jJFreelookHold.Name = "tb_jJFreelookHold"
        Me.tb_jJFreelookHold.ReadOnly = True
        Me.tb_jJFreelookHold.Size = New System.Drawing.Size(100, 20)
        Me.tb_jJFreelookHold.TabIndex = 313
        '
        'tb_mJFreelookHold
        '
        Me.tb_mJFreelookHold.Enabled = False
        Me.tb_mJFreelookHold.Location = New System.Drawing.Point(304, 294)
        Me.tb_mJFreelookHold.Name = "tb_mJFreelookHold"
        Me.tb_mJFreelookHold.ReadOnly = True
        Me.tb_mJFreelookHold.Size = New System.Drawing.Size(100, 20)
        Me.tb_mJFreelookHold.TabIndex = 312
        '
        'tb_kJFreelookHold
        '
        Me.tb_kJFreelookHold.Enabled = False
        Me.tb_kJFreelookHold.Location = New System.Drawing.Point(198, 294)
        Me.tb_kJFreelookHold.Name = "tb_kJFreelookHold"
        Me.tb_kJFreelookHold.ReadOnly = True
        Me.tb_kJFreelookHold.Size = New System.Drawing.Size(100, 20)
        Me.tb_kJFreelookHold.TabIndex = 311
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.ForeColor = System.Drawing.Color.White
        Me.Label121.Location = New System.Drawing.Point(3, 297)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(103, 13)
        Me.Label121.TabIndex = 310
        Me.Label121.Text = "FREELOOK (HOLD)"
        '
        'tb_jJFreelookLeft
        '
        Me.tb_jJFreelookLeft.Location = New System.Drawing.Point(410, 398)
        Me.tb_jJFreelookLeft.Name = "tb_jJFreelookLeft"
        Me.tb_jJFreelookLeft.ReadOnly = True
        Me.tb_jJFreelookLeft.Size = New System.Drawing.Size(100, 20)
        Me.tb_jJFreelookLeft.TabIndex = 309
        '
        'tb_mJFreelookLeft
        '
        Me.tb_mJFreelookLeft.Enabled = False
        Me.tb_mJFreelookLeft.Location = New System.Drawing.Point(304, 398)
        Me.tb_mJFreelookLeft.Name = "tb_mJFreelookLeft"
        Me.tb_mJFreelookLeft.ReadOnly = True
        Me.tb_mJFreelookLeft.Size = New System.Drawing.Size(100, 20)
        Me.tb_mJFreelookLeft.TabIndex = 308
        '
        'tb_kJFreelookLeft
        '
        Me.tb_kJFreelookLeft.Location = New System.Drawing.Point(198, 398)
        Me.tb_kJFreelookLeft.Name = "tb_kJFreelookLeft"
        Me.tb_kJFreelookLeft.ReadOnly = True
        Me.tb_kJFreelookLeft.Size = New System.Drawing.Size(100, 20)
        Me.tb_kJFreelookLeft.TabIndex = 307
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.ForeColor = System.Drawing.Color.White
        Me.Label103.Location = New System.Drawing.Point(3, 401)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(93, 13)
        Me.Label103.TabIndex = 306
        Me.Label103.Text = "FREELOOK LEFT"
        '
        'tb_jJFreelookRight
        '
        Me.tb_jJFreelookRight.Location = New System.Drawing.Point(410, 372)
        Me.tb_jJFreelookRight.Name = "tb_jJFreelookRight"
        Me.tb_jJFreelookRight.ReadOnly = True
        Me.tb_jJFreelookRight.Size = New System.Drawing.Size(100, 20)
        Me.tb_jJFreelookRight.TabIndex = 305
        '
        'tb_mJFreelookRight
        '
        Me.tb_mJFreelookRight.Enabled = False
        Me.tb_mJFreelookRight.Location = New System.Drawing.Point(304, 372)
        Me.tb_mJFreelookRight.Name = "tb_mJFreelookRight"
        Me.tb_mJFreelookRight.ReadOnly = True
        Me.tb_mJFreelookRight.Size = New System.Drawing.Size(100, 20)
        Me.tb_mJFreelookRight.TabIndex = 304
        '
        'tb_kJFreelookRight
        '
        Me.tb_kJFreelookRight.Location = New System.Drawing.Point(198, 372)
        Me.tb_kJFreelookRight.Name = "tb_kJFreelookRight"
        Me.tb_kJFreelookRight.ReadOnly = True
        Me.tb_kJFreelookRight.Size = New System.Drawing.Size(100, 20)
        Me.tb_kJFreelookRight.TabIndex = 303
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.ForeColor = System.Drawing.Color.White
        Me.Label104.Location = New System.Drawing.Point(3, 375)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(108, 13)
        Me.Label104.TabIndex = 302
        Me.Label104.Text = "FREEELOOK RIGHT"
        '
        'tb_jJFreelookDown
        '
        Me.tb_jJFreelookDown.Location = New System.Drawing.Point(410, 346)
        Me.tb_jJFreelookDown.Name = "tb_jJFreelookDown"
        Me.tb_jJFreelookDown.ReadOnly = True
        Me.tb_jJFreelookDown.Size = New System.Drawing.Size(100, 20)
        Me.tb_jJFreelookDown.TabIndex = 301
        '
        'tb_mJFreelookDown
        '
        Me.tb_mJFreelookDown.Enabled = False
        Me.tb_mJFreelookDown.Location = New System.Drawing.Point(304, 346)
        Me.tb_mJFreelookDown.Name = "tb_mJFreelookDown"
        Me.tb_mJFreelookDown.ReadOnly = True
        Me.tb_mJFreelookDown.Size = New System.Drawing.Size(100, 20)
        Me.tb_mJFreelookDown.TabIndex = 300
        '
        'tb_kJFreelookDown
        '
        Me.tb_kJFreelookDown.Location = New System.Drawing.Point(198, 346)
        Me.tb_kJFreelookDown.Name = "tb_kJFreelookDown"
        Me.tb_kJFreelookDown.ReadOnly = True
        Me.tb_kJFreelookDown.Size = New System.Drawing.Size(100, 20)
        Me.tb_kJFreelookDown.TabIndex = 299
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.ForeColor = System.Drawing.Color.White
        Me.Label105.Location = New System.Drawing.Point(3, 349)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(102, 13)
        Me.Label105.TabIndex = 298
        Me.Label105.Text = "FREELOOK DOWN"
        '
        'tb_jJFreelookUp
        '
        Me.tb_jJFreelookUp.Location = New System.Drawing.Point(410, 320)
        Me.tb_jJFreelookUp.Name = "tb_jJFreelookUp"
        Me.tb_jJFreelookUp.ReadOnly = True
        Me.tb_jJFreelookUp.Size = New System.Drawing.Size(100, 20)
        Me.tb_jJFreelookUp.TabIndex = 297
        '
        'tb_mJFreelookUp
        '
        Me.tb_mJFreelookUp.Enabled = False
        Me.tb_mJFreelookUp.Location = New System.Drawing.Point(304, 320)
        Me.tb_mJFreelookUp.Name = "tb_mJFreelookUp"
        Me.tb_mJFreelookUp.ReadOnly = True
        Me.tb_mJFreelookUp.Size = New System.Drawing.Size(100, 20)
        Me.tb_mJFreelookUp.TabIndex = 296
        '
        'tb_kJFreelookUp
        '
        Me.tb_kJFreelookUp.Location = New System.Drawing.Point(198, 320)
        Me.tb_kJFreelookUp.Name = "tb_kJFreelookUp"
        Me.tb_kJFreelookUp.ReadOnly = True
        Me.tb_kJFreelookUp.Size = New System.Drawing.Size(100, 20)
        Me.tb_kJFreelookUp.TabIndex = 295
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.ForeColor = System.Drawing.Color.White
        Me.Label106.Location = New System.Drawing.Point(3, 323)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(82, 13)
        Me.Label106.TabIndex = 294
        Me.Label106.Text = "FREELOOK UP"
        '
        'tb_jJToggleChaseCamera
        '
        Me.tb_jJToggleChaseCamera.Location = New System.Drawing.Point(410, 268)
        Me.tb_jJToggleChaseCamera.Name = "tb_jJToggleChaseCamera"
        Me.tb_jJToggleChaseCamera.ReadOnly = True
        Me.tb_jJToggleChaseCamera.Size = New System.Drawing.Size(100, 20)
        Me.tb_jJToggleChaseCamera.TabIndex = 293
        '
        'tb_mJToggleChaseCamera
        '
        Me.tb_mJToggleChaseCamera.Enabled = False
        Me.tb_mJToggleChaseCamera.Location = New System.Drawing.Point(304, 268)
        Me.tb_mJToggleChaseCamera.Name = "tb_mJToggleChaseCamera"
        Me.tb_mJToggleChaseCamera.ReadOnly = True
        Me.tb_mJToggleChaseCamera.Size = New System.Drawing.Size(100, 20)
        Me.tb_mJToggleChaseCamera.TabIndex = 292
        '
        'tb_kJToggleChaseCamera
        '
        Me.tb_kJToggleChaseCamera.Enabled = False
        Me.tb_kJToggleChaseCamera.Location = New System.Drawing.Point(198, 268)
        Me.tb_kJToggleChaseCamera.Name = "tb_kJToggleChaseCamera"
        Me.tb_kJToggleChaseCamera.ReadOnly = True
        Me.tb_kJToggleChaseCamera.Size = New System.Drawing.Size(100, 20)
        Me.tb_kJToggleChaseCamera.TabIndex = 291
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.ForeColor = System.Drawing.Color.White
        Me.Label107.Location = New System.Drawing.Point(3, 271)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(138, 13)
        Me.Label107.TabIndex = 290
        Me.Label107.Text = "TOGGLE CHASE CAMERA"
        '
        'tb_jJAfterburnerHold
        '
        Me.tb_jJAfterburnerHold.Location = New System.Drawing.Point(410, 242)
        Me.tb_jJAfterburnerHold.Name = "tb_jJAfterburnerHold"
        Me.tb_jJAfterburnerHold.ReadOnly = True
        Me.tb_jJAfterburnerHold.Size = New System.Drawing.Size(100, 20)
        Me.tb_jJAfterburnerHold.TabIndex = 289
        '
        'tb_mJAfterburnerHold
        '
        Me.tb_mJAfterburnerHold.Enabled = False
        Me.tb_mJAfterburnerHold.Location = New System.Drawing.Point(304, 242)
        Me.tb_mJAfterburnerHold.Name = "tb_mJAfterburnerHold"
        Me.tb_mJAfterburnerHold.ReadOnly = True
        Me.tb_mJAfterburnerHold.Size = New System.Drawing.Size(100, 20)
        Me.tb_mJAfterburnerHold.TabIndex = 288
        '
        'tb_kJAfterburnerHold
        '
        Me.tb_kJAfterburnerHold.Enabled = False
        Me.tb_kJAfterburnerHold.Location = New System.Drawing.Point(198, 242)
        Me.tb_kJAfterburnerHold.Name = "tb_kJAfterburnerHold"
        Me.tb_kJAfterburnerHold.ReadOnly = True
        Me.tb_kJAfterburnerHold.Size = New System.Drawing.Size(100, 20)
        Me.tb_kJAfterburnerHold.TabIndex = 287
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.ForeColor = System.Drawing.Color.White
        Me.Label108.Location = New System.Drawing.Point(3, 245)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(127, 13)
        Me.Label108.TabIndex = 286
        Me.Label108.Text = "AFTERBURNER (HOLD)"
        '
        'tb_jJRollLeft
        '
        Me.tb_jJRollLeft.Location = New System.Drawing.Point(410, 216)
        Me.tb_jJRollLeft.Name = "tb_jJRollLeft"
        Me.tb_jJRollLeft.ReadOnly = True
        Me.tb_jJRollLeft.Size = New System.Drawing.Size(100, 20)
        Me.tb_jJRollLeft.TabIndex = 285
        '
        'tb_mJRollLeft
        '
        Me.tb_mJRollLeft.Enabled = False
        Me.tb_mJRollLeft.Location = New System.Drawing.Point(304, 216)
        Me.tb_mJRollLeft.Name = "tb_mJRollLeft"
        Me.tb_mJRollLeft.ReadOnly = True
        Me.tb_mJRollLeft.Size = New System.Drawing.Size(100, 20)
        Me.tb_mJRollLeft.TabIndex = 284
        '
        'tb_kJRollLeft
        '
        Me.tb_kJRollLeft.Enabled = False
        Me.tb_kJRollLeft.Location = New System.Drawing.Point(198, 216)
        Me.tb_kJRollLeft.Name = "tb_kJRollLeft"
        Me.tb_kJRollLeft.ReadOnly = True
        Me.tb_kJRollLeft.Size = New System.Drawing.Size(100, 20)
        Me.tb_kJRollLeft.TabIndex = 283
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.ForeColor = System.Drawing.Color.White
        Me.Label109.Location = New System.Drawing.Point(3, 219)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(64, 13)
        Me.Label109.TabIndex = 282
        Me.Label109.Text = "ROLL LEFT"
        '
        'tb_jJRollRight
        '
        Me.tb_jJRollRight.Location = New System.Drawing.Point(410, 190)
        Me.tb_jJRollRight.Name = "tb_jJRollRight"
        Me.tb_jJRollRight.ReadOnly = True
        Me.tb_jJRollRight.Size = New System.Drawing.Size(100, 20)
        Me.tb_jJRollRight.TabIndex = 281
        '
        'tb_mJRollRight
        '
        Me.tb_mJRollRight.Enabled = False
        Me.tb_mJRollRight.Location = New System.Drawing.Point(304, 190)
        Me.tb_mJRollRight.Name = "tb_mJRollRight"
        Me.tb_mJRollRight.ReadOnly = True
        Me.tb_mJRollRight.Size = New System.Drawing.Size(100, 20)
        Me.tb_mJRollRight.TabIndex = 280
        '
        'tb_kJRollRight
        '
        Me.tb_kJRollRight.Enabled = False
        Me.tb_kJRollRight.Location = New System.Drawing.Point(198, 190)
        Me.tb_kJRollRight.Name = "tb_kJRollRight"
        Me.tb_kJRollRight.ReadOnly = True
        Me.tb_kJRollRight.Size = New System.Drawing.Size(100, 20)
        Me.tb_kJRollRight.TabIndex = 279
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.ForeColor = System.Drawing.Color.White
        Me.Label110.Location = New System.Drawing.Point(3, 193)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(72, 13)
        Me.Label110.TabIndex = 278
        Me.Label110.Text = "ROLL RIGHT"
        '
        'tb_jJPitchUp
        '
        Me.tb_jJPitchUp.Location = New System.Drawing.Point(410, 164)
        Me.tb_jJPitchUp.Name = "tb_jJPitchUp"
        Me.tb_jJPitchUp.ReadOnly = True
        Me.tb_jJPitchUp.Size = New System.Drawing.Size(100, 20)
        Me.tb_jJPitchUp.TabIndex = 277
        '
        'tb_mJPitchUp
        '
        Me.tb_mJPitchUp.Enabled = False
        Me.tb_mJPitchUp.Location = New System.Drawing.Point(304, 164)
        Me.tb_mJPitchUp.Name = "tb_mJPitchUp"
        Me.tb_mJPitchUp.ReadOnly = True
        Me.tb_mJPitchUp.Size = New System.Drawing.Size(100, 20)
        Me.tb_mJPitchUp.TabIndex = 276
        '
        'tb_kJPitchUp
        '
        Me.tb_kJPitchUp.Enabled = False
        Me.tb_kJPitchUp.Location = New System.Drawing.Point(198, 164)
        Me.tb_kJPitchUp.Name = "tb_kJPitchUp"
        Me.tb_kJPitchUp.ReadOnly = True
        Me.tb_kJPitchUp.Size = New System.Drawing.Size(100, 20)
        Me.tb_kJPitchUp.TabIndex = 275
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.ForeColor = System.Drawing.Color.White
        Me.Label111.Location = New System.Drawing.Point(3, 167)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(57, 13)
        Me.Label111.TabIndex = 274
        Me.Label111.Text = "PITCH UP"
        '
        'tb_jJPitchDown
        '
        Me.tb_jJPitchDown.Location = New System.Drawing.Point(410, 138)
        Me.tb_jJPitchDown.Name = "tb_jJPitchDown"
        Me.tb_jJPitchDown.ReadOnly = True
        Me.tb_jJPitchDown.Size = New System.Drawing.Size(100, 20)
        Me.tb_jJPitchDown.TabIndex = 273
        '
        'tb_mJPitchDown
        '
        Me.tb_mJPitchDown.Enabled = False
        Me.tb_mJPitchDown.Location = New System.Drawing.Point(304, 138)
        Me.tb_mJPitchDown.Name = "tb_mJPitchDown"
        Me.tb_mJPitchDown.ReadOnly = True
        Me.tb_mJPitchDown.Size = New System.Drawing.Size(100, 20)
        Me.tb_mJPitchDown.TabIndex = 272
        '
        'tb_kJPitchDown
        '
        Me.tb_kJPitchDown.Enabled = False
        Me.tb_kJPitchDown.Location = New System.Drawing.Point(198, 138)
        Me.tb_kJPitchDown.Name = "tb_kJPitchDown"
        Me.tb_kJPitchDown.ReadOnly = True
        Me.tb_kJPitchDown.Size = New System.Drawing.Size(100, 20)
        Me.tb_kJPitchDown.TabIndex = 271
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.ForeColor = System.Drawing.Color.White
        Me.Label112.Location = New System.Drawing.Point(3, 141)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(77, 13)
        Me.Label112.TabIndex = 270
        Me.Label112.Text = "PITCH DOWN"
        '
        'tb_jJYawLeft
        '
        Me.tb_jJYawLeft.Location = New System.Drawing.Point(410, 112)
        Me.tb_jJYawLeft.Name = "tb_jJYawLeft"
        Me.tb_jJYawLeft.ReadOnly = True
        Me.tb_jJYawLeft.Size = New System.Drawing.Size(100, 20)
        Me.tb_jJYawLeft.TabIndex = 269
        '
        'tb_mJYawLeft
        '
        Me.tb_mJYawLeft.Enabled = False
        Me.tb_mJYawLeft.Location = New System.Drawing.Point(304, 112)
        Me.tb_mJYawLeft.Name = "tb_mJYawLeft"
        Me.tb_mJYawLeft.ReadOnly = True
        Me.tb_mJYawLeft.Size = New System.Drawing.Size(100, 20)
        Me.tb_mJYawLeft.TabIndex = 268
        '
        'tb_kJYawLeft
        '
        Me.tb_kJYawLeft.Enabled = False
        Me.tb_kJYawLeft.Location = New System.Drawing.Point(198, 112)
        Me.tb_kJYawLeft.Name = "tb_kJYawLeft"
        Me.tb_kJYawLeft.ReadOnly = True
        Me.tb_kJYawLeft.Size = New System.Drawing.Size(100, 20)
        Me.tb_kJYawLeft.TabIndex = 267
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.ForeColor = System.Drawing.Color.White
        Me.Label113.Location = New System.Drawing.Point(3, 115)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(61, 13)
        Me.Label113.TabIndex = 266
        Me.Label113.Text = "YAW LEFT"
        '
        'tb_jJYawRight
        '
        Me.tb_jJYawRight.Location = New System.Drawing.Point(410, 86)
        Me.tb_jJYawRight.Name = "tb_jJYawRight"
        Me.tb_jJYawRight.ReadOnly = True
        Me.tb_jJYawRight.Size = New System.Drawing.Size(100, 20)
        Me.tb_jJYawRight.TabIndex = 265
        '
        'tb_mJYawRight
        '
        Me.tb_mJYawRight.Enabled = False
        Me.tb_mJYawRight.Location = New System.Drawing.Point(304, 86)
        Me.tb_mJYawRight.Name = "tb_mJYawRight"
        Me.tb_mJYawRight.ReadOnly = True
        Me.tb_mJYawRight.Size = New System.Drawing.Size(100, 20)
        Me.tb_mJYawRight.TabIndex = 264
        '
        'tb_kJYawRight
        '
        Me.tb_kJYawRight.Enabled = False
        Me.tb_kJYawRight.Location = New System.Drawing.Point(198, 86)
        Me.tb_kJYawRight.Name = "tb_kJYawRight"
        Me.tb_kJYawRight.ReadOnly = True
        Me.tb_kJYawRight.Size = New System.Drawing.Size(100, 20)
        Me.tb_kJYawRight.TabIndex = 263
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.ForeColor = System.Drawing.Color.White
        Me.Label114.Location = New System.Drawing.Point(3, 89)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(69, 13)
        Me.Label114.TabIndex = 262
        Me.Label114.Text = "YAW RIGHT"
        '
        'tb_jJThrottleDown
        '
        Me.tb_jJThrottleDown.Location = New System.Drawing.Point(410, 60)
        Me.tb_jJThrottleDown.Name = "tb_jJThrottleDown"
        Me.tb_jJThrottleDown.ReadOnly = True
        Me.tb_jJThrottleDown.Size = New System.Drawing.Size(100, 20)
        Me.tb_jJThrottleDown.TabIndex = 261
        '
        'tb_mJThrottleDown
        '
        Me.tb_mJThrottleDown.Enabled = False
        Me.tb_mJThrottleDown.Location = New System.Drawing.Point(304, 60)
        Me.tb_mJThrottleDown.Name = "tb_mJThrottleDown"
        Me.tb_mJThrottleDown.ReadOnly = True
        Me.tb_mJThrottleDown.Size = New System.Drawing.Size(100, 20)
        Me.tb_mJThrottleDown.TabIndex = 260
        '
        'tb_kJThrottleDown
        '
        Me.tb_kJThrottleDown.Enabled = False
        Me.tb_kJThrottleDown.Location = New System.Drawing.Point(198, 60)
        Me.tb_kJThrottleDown.Name = "tb_kJThrottleDown"
        Me.tb_kJThrottleDown.ReadOnly = True
        Me.tb_kJThrottleDown.Size = New System.Drawing.Size(100, 20)
        Me.tb_kJThrottleDown.TabIndex = 259
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.ForeColor = System.Drawing.Color.White
        Me.Label115.Location = New System.Drawing.Point(3, 63)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(103, 13)
        Me.Label115.TabIndex = 258
        Me.Label115.Text = "THROTTLE DOWN"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.BackColor = System.Drawing.Color.LightSlateGray
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.White
        Me.Label116.Location = New System.Drawing.Point(411, 11)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(72, 16)
        Me.Label116.TabIndex = 257
        Me.Label116.Text = "JOYSTICK"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.BackColor = System.Drawing.Color.LightSlateGray
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.White
        Me.Label117.Location = New System.Drawing.Point(306, 11)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(57, 16)
        Me.Label117.TabIndex = 256
        Me.Label117.Text = "MOUSE"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.BackColor = System.Drawing.Color.LightSlateGray
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.White
        Me.Label118.Location = New System.Drawing.Point(199, 11)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(82, 16)
        Me.Label118.TabIndex = 255
        Me.Label118.Text = "KEYBOARD"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.BackColor = System.Drawing.Color.LightSlateGray
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.White
        Me.Label119.Location = New System.Drawing.Point(3, 11)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(47, 16)
        Me.Label119.TabIndex = 254
        Me.Label119.Text = "NAME"
        '
        'tb_jJThrottleUp
        '
        Me.tb_jJThrottleUp.Location = New System.Drawing.Point(410, 34)
        Me.tb_jJThrottleUp.Name = "tb_jJThrottleUp"
        Me.tb_jJThrottleUp.ReadOnly = True
        Me.tb_jJThrottleUp.Size = New System.Drawing.Size(100, 20)
        Me.tb_jJThrottleUp.TabIndex = 253
        '
        'tb_mJThrottleUp
        '
        Me.tb_mJThrottleUp.Enabled = False
        Me.tb_mJThrottleUp.Location = New System.Drawing.Point(304, 34)
        Me.tb_mJThrottleUp.Name = "tb_mJThrottleUp"
        Me.tb_mJThrottleUp.ReadOnly = True
        Me.tb_mJThrottleUp.Size = New System.Drawing.Size(100, 20)
        Me.tb_mJThrottleUp.TabIndex = 252
        '
        'tb_kJThrottleUp
        '
        Me.tb_kJThrottleUp.Enabled = False
        Me.tb_kJThrottleUp.Location = New System.Drawing.Point(198, 34)
        Me.tb_kJThrottleUp.Name = "tb_kJThrottleUp"
        Me.tb_kJThrottleUp.ReadOnly = True
        Me.tb_kJThrottleUp.Size = New System.Drawing.Size(100, 20)
        Me.tb_kJThrottleUp.TabIndex = 251
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.ForeColor = System.Drawing.Color.White
        Me.Label120.Location = New System.Drawing.Point(3, 37)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(83, 13)
        Me.Label120.TabIndex = 250
        Me.Label120.Text = "THROTTLE UP"
        '
        'TabPage11
        '
        Me.TabPage11.AutoScroll = True
        Me.TabPage11.BackColor = System.Drawing.Color.Black
        Me.TabPage11.Controls.Add(Me.Panel4)
        Me.TabPage11.ForeColor = System.Drawing.Color.White
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(612, 414)
        Me.TabPage11.TabIndex = 4
        Me.TabPage11.Text = "IN HELICOPTER"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label199)
        Me.Panel4.Controls.Add(Me.Label160)
        Me.Panel4.Controls.Add(Me.tb_jHVehicleSeat6)
        Me.Panel4.Controls.Add(Me.tb_mHVehicleSeat6)
        Me.Panel4.Controls.Add(Me.tb_kHVehicleSeat6)
        Me.Panel4.Controls.Add(Me.Label153)
        Me.Panel4.Controls.Add(Me.tb_jHVehicleSeat5)
        Me.Panel4.Controls.Add(Me.tb_mHVehicleSeat5)
        Me.Panel4.Controls.Add(Me.tb_kHVehicleSeat5)
        Me.Panel4.Controls.Add(Me.Label154)
        Me.Panel4.Controls.Add(Me.tb_jHVehicleSeat4)
        Me.Panel4.Controls.Add(Me.tb_mHVehicleSeat4)
        Me.Panel4.Controls.Add(Me.tb_kHVehicleSeat4)
        Me.Panel4.Controls.Add(Me.Label155)
        Me.Panel4.Controls.Add(Me.tb_jHVehicleSeat3)
        Me.Panel4.Controls.Add(Me.tb_mHVehicleSeat3)
        Me.Panel4.Controls.Add(Me.tb_kHVehicleSeat3)
        Me.Panel4.Controls.Add(Me.Label156)
        Me.Panel4.Controls.Add(Me.tb_jHVehicleSeat2)
        Me.Panel4.Controls.Add(Me.tb_mHVehicleSeat2)
        Me.Panel4.Controls.Add(Me.tb_kHVehicleSeat2)
        Me.Panel4.Controls.Add(Me.Label157)
        Me.Panel4.Controls.Add(Me.tb_jHVehicleSeat1)
        Me.Panel4.Controls.Add(Me.tb_mHVehicleSeat1)
        Me.Panel4.Controls.Add(Me.tb_kHVehicleSeat1)
        Me.Panel4.Controls.Add(Me.Label158)
        Me.Panel4.Controls.Add(Me.tb_jHSwitchSeat)
        Me.Panel4.Controls.Add(Me.tb_mHSwitchSeat)
        Me.Panel4.Controls.Add(Me.tb_kHSwitchSeat)
        Me.Panel4.Controls.Add(Me.Label159)
        Me.Panel4.Controls.Add(Me.tb_jHEnterExitVehicle)
        Me.Panel4.Controls.Add(Me.tb_mHEnterExitVehicle)
        Me.Panel4.Controls.Add(Me.tb_kHEnterExitVehicle)
        Me.Panel4.Controls.Add(Me.Label141)
        Me.Panel4.Controls.Add(Me.tb_jHFireCounterMeasures)
        Me.Panel4.Controls.Add(Me.tb_mHFireCounterMeasures)
        Me.Panel4.Controls.Add(Me.tb_kHFireCounterMeasures)
        Me.Panel4.Controls.Add(Me.Label142)
        Me.Panel4.Controls.Add(Me.tb_jHSelectSecondaryWeapon)
        Me.Panel4.Controls.Add(Me.tb_mHSelectSecondaryWeapon)
    End Sub

#End Region

End Class
