Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeInHelicopterBindings()
        Panel4.Controls.Add(Me.tb_kHSelectSecondaryWeapon)
        Panel4.Controls.Add(Me.Label143)
        Panel4.Controls.Add(Me.tb_jHSelectPrimaryWeapon)
        Panel4.Controls.Add(Me.tb_mHSelectPrimaryWeapon)
        Panel4.Controls.Add(Me.tb_kHSelectPrimaryWeapon)
        Panel4.Controls.Add(Me.Label144)
        Panel4.Controls.Add(Me.tb_jHSwitchWeapon)
        Panel4.Controls.Add(Me.tb_mHSwitchWeapon)
        Panel4.Controls.Add(Me.tb_kHSwitchWeapon)
        Panel4.Controls.Add(Me.Label145)
        Panel4.Controls.Add(Me.tb_jHReload)
        Panel4.Controls.Add(Me.tb_mHReload)
        Panel4.Controls.Add(Me.tb_kHReload)
        Panel4.Controls.Add(Me.Label146)
        Panel4.Controls.Add(Me.tb_jHFire)
        Panel4.Controls.Add(Me.tb_mHFire)
        Panel4.Controls.Add(Me.tb_kHFire)
        Panel4.Controls.Add(Me.tb_jHFreelookHold)
        Panel4.Controls.Add(Me.tb_mHFreelookHold)
        Panel4.Controls.Add(Me.tb_kHFreelookHold)
        Panel4.Controls.Add(Me.Label147)
        Panel4.Controls.Add(Me.tb_jHFreelookLeft)
        Panel4.Controls.Add(Me.tb_mHFreelookLeft)
        Panel4.Controls.Add(Me.tb_kHFreelookLeft)
        Panel4.Controls.Add(Me.Label148)
        Panel4.Controls.Add(Me.tb_jHFreelookRight)
        Panel4.Controls.Add(Me.tb_mHFreelookRight)
        Panel4.Controls.Add(Me.tb_kHFreelookRight)
        Panel4.Controls.Add(Me.Label149)
        Panel4.Controls.Add(Me.tb_jHFreelookDown)
        Panel4.Controls.Add(Me.tb_mHFreelookDown)
        Panel4.Controls.Add(Me.tb_kHFreelookDown)
        Panel4.Controls.Add(Me.Label150)
        Panel4.Controls.Add(Me.tb_jHFreelookUp)
        Panel4.Controls.Add(Me.tb_mHFreelookUp)
        Panel4.Controls.Add(Me.tb_kHFreelookUp)
        Panel4.Controls.Add(Me.Label151)
        Panel4.Controls.Add(Me.tb_jHToggleChaseCamera)
        Panel4.Controls.Add(Me.tb_mHToggleChaseCamera)
        Panel4.Controls.Add(Me.tb_kHToggleChaseCamera)
        Panel4.Controls.Add(Me.Label152)
        Panel4.Controls.Add(Me.tb_jHRollLeft)
        Panel4.Controls.Add(Me.tb_mHRollLeft)
        Panel4.Controls.Add(Me.tb_kHRollLeft)
        Panel4.Controls.Add(Me.Label123)
        Panel4.Controls.Add(Me.tb_jHRollRight)
        Panel4.Controls.Add(Me.tb_mHRollRight)
        Panel4.Controls.Add(Me.tb_kHRollRight)
        Panel4.Controls.Add(Me.Label125)
        Panel4.Controls.Add(Me.tb_jHPitchUp)
        Panel4.Controls.Add(Me.tb_mHPitchUp)
        Panel4.Controls.Add(Me.tb_kHPitchUp)
        Panel4.Controls.Add(Me.Label130)
        Panel4.Controls.Add(Me.tb_jHPitchDown)
        Panel4.Controls.Add(Me.tb_mHPitchDown)
        Panel4.Controls.Add(Me.tb_kHPitchDown)
        Panel4.Controls.Add(Me.Label132)
        Panel4.Controls.Add(Me.tb_jHYawLeft)
        Panel4.Controls.Add(Me.tb_mHYawLeft)
        Panel4.Controls.Add(Me.tb_kHYawLeft)
        Panel4.Controls.Add(Me.Label133)
        Panel4.Controls.Add(Me.tb_jHYawRight)
        Panel4.Controls.Add(Me.tb_mHYawRight)
        Panel4.Controls.Add(Me.tb_kHYawRight)
        Panel4.Controls.Add(Me.Label134)
        Panel4.Controls.Add(Me.tb_jHThrottleDown)
        Panel4.Controls.Add(Me.tb_mHThrottleDown)
        Panel4.Controls.Add(Me.tb_kHThrottleDown)
        Panel4.Controls.Add(Me.Label135)
        Panel4.Controls.Add(Me.Label136)
        Panel4.Controls.Add(Me.Label137)
        Panel4.Controls.Add(Me.Label138)
        Panel4.Controls.Add(Me.Label139)
        Panel4.Controls.Add(Me.tb_jHTrottleUp)
        Panel4.Controls.Add(Me.tb_mHThrottleUp)
        Panel4.Controls.Add(Me.tb_kHThrottleUp)
        Panel4.Controls.Add(Me.Label140)
        Panel4.Location = New System.Drawing.Point(0, 0)
        Panel4.Name = "Panel4"
        Panel4.Size = New System.Drawing.Size(589, 768)
        Panel4.TabIndex = 0
        '
        'Label199
        '
        Label199.AutoSize = True
        Label199.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label199.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label199.ForeColor = System.Drawing.Color.White
        Label199.Location = New System.Drawing.Point(258, 190)
        Label199.Name = "Label199"
        Label199.Size = New System.Drawing.Size(166, 29)
        Label199.TabIndex = 434
        Label199.Text = "Coming Soon!"
        '
        'Label160
        '
        Label160.AutoSize = True
        Label160.ForeColor = System.Drawing.Color.White
        Label160.Location = New System.Drawing.Point(6, 407)
        Label160.Name = "Label160"
        Label160.Size = New System.Drawing.Size(31, 13)
        Label160.TabIndex = 433
        Label160.Text = "FIRE"
        '
        'tb_jHVehicleSeat6
        '
        Me.tb_jHVehicleSeat6.Location = New System.Drawing.Point(413, 742)
        Me.tb_jHVehicleSeat6.Name = "tb_jHVehicleSeat6"
        Me.tb_jHVehicleSeat6.ReadOnly = true
        Me.tb_jHVehicleSeat6.Size = New System.Drawing.Size(100, 20)
        Me.tb_jHVehicleSeat6.TabIndex = 432
        '
        'tb_mHVehicleSeat6
        '
        Me.tb_mHVehicleSeat6.Enabled = false
        Me.tb_mHVehicleSeat6.Location = New System.Drawing.Point(307, 742)
        Me.tb_mHVehicleSeat6.Name = "tb_mHVehicleSeat6"
        Me.tb_mHVehicleSeat6.ReadOnly = true
        Me.tb_mHVehicleSeat6.Size = New System.Drawing.Size(100, 20)
        Me.tb_mHVehicleSeat6.TabIndex = 431
        '
        'tb_kHVehicleSeat6
        '
        Me.tb_kHVehicleSeat6.Enabled = false
        Me.tb_kHVehicleSeat6.Location = New System.Drawing.Point(201, 742)
        Me.tb_kHVehicleSeat6.Name = "tb_kHVehicleSeat6"
        Me.tb_kHVehicleSeat6.ReadOnly = true
        Me.tb_kHVehicleSeat6.Size = New System.Drawing.Size(100, 20)
        Me.tb_kHVehicleSeat6.TabIndex = 430
        '
        'Label153
        '
        Me.Label153.AutoSize = true
        Me.Label153.ForeColor = System.Drawing.Color.White
        Me.Label153.Location = New System.Drawing.Point(6, 745)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(92, 13)
        Me.Label153.TabIndex = 429
        Me.Label153.Text = "VEHICLE SEAT 6"
        '
        'tb_jHVehicleSeat5
        '
        Me.tb_jHVehicleSeat5.Location = New System.Drawing.Point(413, 716)
        Me.tb_jHVehicleSeat5.Name = "tb_jHVehicleSeat5"
        Me.tb_jHVehicleSeat5.ReadOnly = true
        Me.tb_jHVehicleSeat5.Size = New System.Drawing.Size(100, 20)
        Me.tb_jHVehicleSeat5.TabIndex = 428
        '
        'tb_mHVehicleSeat5
        '
        Me.tb_mHVehicleSeat5.Enabled = false
        Me.tb_mHVehicleSeat5.Location = New System.Drawing.Point(307, 716)
        Me.tb_mHVehicleSeat5.Name = "tb_mHVehicleSeat5"
        Me.tb_mHVehicleSeat5.ReadOnly = true
        Me.tb_mHVehicleSeat5.Size = New System.Drawing.Size(100, 20)
        Me.tb_mHVehicleSeat5.TabIndex = 427
        '
        'tb_kHVehicleSeat5
        '
        Me.tb_kHVehicleSeat5.Enabled = false
        Me.tb_kHVehicleSeat5.Location = New System.Drawing.Point(201, 716)
        Me.tb_kHVehicleSeat5.Name = "tb_kHVehicleSeat5"
        Me.tb_kHVehicleSeat5.ReadOnly = true
        Me.tb_kHVehicleSeat5.Size = New System.Drawing.Size(100, 20)
        Me.tb_kHVehicleSeat5.TabIndex = 426
        '
        'Label154
        '
        Me.Label154.AutoSize = true
        Me.Label154.ForeColor = System.Drawing.Color.White
        Me.Label154.Location = New System.Drawing.Point(6, 719)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(92, 13)
        Me.Label154.TabIndex = 425
        Me.Label154.Text = "VEHICLE SEAT 5"
        '
        'tb_jHVehicleSeat4
        '
        Me.tb_jHVehicleSeat4.Location = New System.Drawing.Point(413, 690)
        Me.tb_jHVehicleSeat4.Name = "tb_jHVehicleSeat4"
        Me.tb_jHVehicleSeat4.ReadOnly = true
        Me.tb_jHVehicleSeat4.Size = New System.Drawing.Size(100, 20)
        Me.tb_jHVehicleSeat4.TabIndex = 424
        '
        'tb_mHVehicleSeat4
        '
        Me.tb_mHVehicleSeat4.Enabled = false
        Me.tb_mHVehicleSeat4.Location = New System.Drawing.Point(307, 690)
        Me.tb_mHVehicleSeat4.Name = "tb_mHVehicleSeat4"
        Me.tb_mHVehicleSeat4.ReadOnly = true
        Me.tb_mHVehicleSeat4.Size = New System.Drawing.Size(100, 20)
        Me.tb_mHVehicleSeat4.TabIndex = 423
        '
        'tb_kHVehicleSeat4
        '
        Me.tb_kHVehicleSeat4.Enabled = false
        Me.tb_kHVehicleSeat4.Location = New System.Drawing.Point(201, 690)
        Me.tb_kHVehicleSeat4.Name = "tb_kHVehicleSeat4"
        Me.tb_kHVehicleSeat4.ReadOnly = true
        Me.tb_kHVehicleSeat4.Size = New System.Drawing.Size(100, 20)
        Me.tb_kHVehicleSeat4.TabIndex = 422
        '
        'Label155
        '
        Me.Label155.AutoSize = true
        Me.Label155.ForeColor = System.Drawing.Color.White
        Me.Label155.Location = New System.Drawing.Point(6, 693)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(92, 13)
        Me.Label155.TabIndex = 421
        Me.Label155.Text = "VEHICLE SEAT 4"
        '
        'tb_jHVehicleSeat3
        '
        Me.tb_jHVehicleSeat3.Location = New System.Drawing.Point(413, 664)
        Me.tb_jHVehicleSeat3.Name = "tb_jHVehicleSeat3"
        Me.tb_jHVehicleSeat3.ReadOnly = true
        Me.tb_jHVehicleSeat3.Size = New System.Drawing.Size(100, 20)
        Me.tb_jHVehicleSeat3.TabIndex = 420
        '
        'tb_mHVehicleSeat3
        '
        Me.tb_mHVehicleSeat3.Enabled = false
        Me.tb_mHVehicleSeat3.Location = New System.Drawing.Point(307, 664)
        Me.tb_mHVehicleSeat3.Name = "tb_mHVehicleSeat3"
        Me.tb_mHVehicleSeat3.ReadOnly = true
        Me.tb_mHVehicleSeat3.Size = New System.Drawing.Size(100, 20)
        Me.tb_mHVehicleSeat3.TabIndex = 419
        '
        'tb_kHVehicleSeat3
        '
        Me.tb_kHVehicleSeat3.Enabled = false
        Me.tb_kHVehicleSeat3.Location = New System.Drawing.Point(201, 664)
        Me.tb_kHVehicleSeat3.Name = "tb_kHVehicleSeat3"
        Me.tb_kHVehicleSeat3.ReadOnly = true
        Me.tb_kHVehicleSeat3.Size = New System.Drawing.Size(100, 20)
        Me.tb_kHVehicleSeat3.TabIndex = 418
        '
        'Label156
        '
        Me.Label156.AutoSize = true
        Me.Label156.ForeColor = System.Drawing.Color.White
        Me.Label156.Location = New System.Drawing.Point(6, 667)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(92, 13)
        Me.Label156.TabIndex = 417
        Me.Label156.Text = "VEHICLE SEAT 3"
        '
        'tb_jHVehicleSeat2
        '
        Me.tb_jHVehicleSeat2.Location = New System.Drawing.Point(413, 638)
        Me.tb_jHVehicleSeat2.Name = "tb_jHVehicleSeat2"
        Me.tb_jHVehicleSeat2.ReadOnly = true
        Me.tb_jHVehicleSeat2.Size = New System.Drawing.Size(100, 20)
        Me.tb_jHVehicleSeat2.TabIndex = 416
        '
        'tb_mHVehicleSeat2
        '
        Me.tb_mHVehicleSeat2.Enabled = false
        Me.tb_mHVehicleSeat2.Location = New System.Drawing.Point(307, 638)
        Me.tb_mHVehicleSeat2.Name = "tb_mHVehicleSeat2"
        Me.tb_mHVehicleSeat2.ReadOnly = true
        Me.tb_mHVehicleSeat2.Size = New System.Drawing.Size(100, 20)
        Me.tb_mHVehicleSeat2.TabIndex = 415
        '
        'tb_kHVehicleSeat2
        '
        Me.tb_kHVehicleSeat2.Enabled = false
        Me.tb_kHVehicleSeat2.Location = New System.Drawing.Point(201, 638)
        Me.tb_kHVehicleSeat2.Name = "tb_kHVehicleSeat2"
        Me.tb_kHVehicleSeat2.ReadOnly = true
        Me.tb_kHVehicleSeat2.Size = New System.Drawing.Size(100, 20)
        Me.tb_kHVehicleSeat2.TabIndex = 414
        '
        'Label157
        '
        Me.Label157.AutoSize = true
        Me.Label157.ForeColor = System.Drawing.Color.White
        Me.Label157.Location = New System.Drawing.Point(6, 641)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(92, 13)
        Me.Label157.TabIndex = 413
        Me.Label157.Text = "VEHICLE SEAT 2"
        '
        'tb_jHVehicleSeat1
        '
        Me.tb_jHVehicleSeat1.Location = New System.Drawing.Point(413, 612)
        Me.tb_jHVehicleSeat1.Name = "tb_jHVehicleSeat1"
        Me.tb_jHVehicleSeat1.ReadOnly = true
        Me.tb_jHVehicleSeat1.Size = New System.Drawing.Size(100, 20)
        Me.tb_jHVehicleSeat1.TabIndex = 412
        '
        'tb_mHVehicleSeat1
        '
        Me.tb_mHVehicleSeat1.Enabled = false
        Me.tb_mHVehicleSeat1.Location = New System.Drawing.Point(307, 612)
        Me.tb_mHVehicleSeat1.Name = "tb_mHVehicleSeat1"
        Me.tb_mHVehicleSeat1.ReadOnly = true
        Me.tb_mHVehicleSeat1.Size = New System.Drawing.Size(100, 20)
        Me.tb_mHVehicleSeat1.TabIndex = 411
        '
        'tb_kHVehicleSeat1
        '
        Me.tb_kHVehicleSeat1.Enabled = false
        Me.tb_kHVehicleSeat1.Location = New System.Drawing.Point(201, 612)
        Me.tb_kHVehicleSeat1.Name = "tb_kHVehicleSeat1"
        Me.tb_kHVehicleSeat1.ReadOnly = true
        Me.tb_kHVehicleSeat1.Size = New System.Drawing.Size(100, 20)
        Me.tb_kHVehicleSeat1.TabIndex = 410
        '
        'Label158
        '
        Me.Label158.AutoSize = true
        Me.Label158.ForeColor = System.Drawing.Color.White
        Me.Label158.Location = New System.Drawing.Point(6, 615)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(92, 13)
        Me.Label158.TabIndex = 409
        Me.Label158.Text = "VEHICLE SEAT 1"
        '
        'tb_jHSwitchSeat
        '
        Me.tb_jHSwitchSeat.Location = New System.Drawing.Point(413, 586)
        Me.tb_jHSwitchSeat.Name = "tb_jHSwitchSeat"
        Me.tb_jHSwitchSeat.ReadOnly = true
        Me.tb_jHSwitchSeat.Size = New System.Drawing.Size(100, 20)
        Me.tb_jHSwitchSeat.TabIndex = 408
        '
        'tb_mHSwitchSeat
        '
        Me.tb_mHSwitchSeat.Enabled = false
        Me.tb_mHSwitchSeat.Location = New System.Drawing.Point(307, 586)
        Me.tb_mHSwitchSeat.Name = "tb_mHSwitchSeat"
        Me.tb_mHSwitchSeat.ReadOnly = true
        Me.tb_mHSwitchSeat.Size = New System.Drawing.Size(100, 20)
        Me.tb_mHSwitchSeat.TabIndex = 407
        '
        'tb_kHSwitchSeat
        '
        Me.tb_kHSwitchSeat.Enabled = false
        Me.tb_kHSwitchSeat.Location = New System.Drawing.Point(201, 586)
        Me.tb_kHSwitchSeat.Name = "tb_kHSwitchSeat"
        Me.tb_kHSwitchSeat.ReadOnly = true
        Me.tb_kHSwitchSeat.Size = New System.Drawing.Size(100, 20)
        Me.tb_kHSwitchSeat.TabIndex = 406
        '
        'Label159
        '
        Me.Label159.AutoSize = true
        Me.Label159.ForeColor = System.Drawing.Color.White
        Me.Label159.Location = New System.Drawing.Point(6, 589)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(81, 13)
        Me.Label159.TabIndex = 405
        Me.Label159.Text = "SWITCH SEAT"
        '
        'tb_jHEnterExitVehicle
        '
        Me.tb_jHEnterExitVehicle.Location = New System.Drawing.Point(413, 560)
        Me.tb_jHEnterExitVehicle.Name = "tb_jHEnterExitVehicle"
        Me.tb_jHEnterExitVehicle.ReadOnly = true
        Me.tb_jHEnterExitVehicle.Size = New System.Drawing.Size(100, 20)
        Me.tb_jHEnterExitVehicle.TabIndex = 404
        '
        'tb_mHEnterExitVehicle
        '
        Me.tb_mHEnterExitVehicle.Enabled = false
        Me.tb_mHEnterExitVehicle.Location = New System.Drawing.Point(307, 560)
        Me.tb_mHEnterExitVehicle.Name = "tb_mHEnterExitVehicle"
        Me.tb_mHEnterExitVehicle.ReadOnly = true
        Me.tb_mHEnterExitVehicle.Size = New System.Drawing.Size(100, 20)
        Me.tb_mHEnterExitVehicle.TabIndex = 403
        '
        'tb_kHEnterExitVehicle
        '
        Me.tb_kHEnterExitVehicle.Enabled = false
        Me.tb_kHEnterExitVehicle.Location = New System.Drawing.Point(201, 560)
        Me.tb_kHEnterExitVehicle.Name = "tb_kHEnterExitVehicle"
        Me.tb_kHEnterExitVehicle.ReadOnly = true
        Me.tb_kHEnterExitVehicle.Size = New System.Drawing.Size(100, 20)
        Me.tb_kHEnterExitVehicle.TabIndex = 402
        '
        'Label141
        '
        Me.Label141.AutoSize = true
        Me.Label141.ForeColor = System.Drawing.Color.White
        Me.Label141.Location = New System.Drawing.Point(6, 563)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(121, 13)
        Me.Label141.TabIndex = 401
        Me.Label141.Text = "ENTER/EXIT VEHICLE"
        '
        'tb_jHFireCounterMeasures
        '
        Me.tb_jHFireCounterMeasures.Location = New System.Drawing.Point(413, 534)
        Me.tb_jHFireCounterMeasures.Name = "tb_jHFireCounterMeasures"
        Me.tb_jHFireCounterMeasures.ReadOnly = true
        Me.tb_jHFireCounterMeasures.Size = New System.Drawing.Size(100, 20)
        Me.tb_jHFireCounterMeasures.TabIndex = 400
        '
        'tb_mHFireCounterMeasures
        '
        Me.tb_mHFireCounterMeasures.Enabled = false
        Me.tb_mHFireCounterMeasures.Location = New System.Drawing.Point(307, 534)
        Me.tb_mHFireCounterMeasures.Name = "tb_mHFireCounterMeasures"
        Me.tb_mHFireCounterMeasures.ReadOnly = true
        Me.tb_mHFireCounterMeasures.Size = New System.Drawing.Size(100, 20)
        Me.tb_mHFireCounterMeasures.TabIndex = 399
        '
        'tb_kHFireCounterMeasures
        '
        Me.tb_kHFireCounterMeasures.Enabled = false
        Me.tb_kHFireCounterMeasures.Location = New System.Drawing.Point(201, 534)
        Me.tb_kHFireCounterMeasures.Name = "tb_kHFireCounterMeasures"
        Me.tb_kHFireCounterMeasures.ReadOnly = true
        Me.tb_kHFireCounterMeasures.Size = New System.Drawing.Size(100, 20)
        Me.tb_kHFireCounterMeasures.TabIndex = 398
        '
        'Label142
        '
        Me.Label142.AutoSize = true
        Me.Label142.ForeColor = System.Drawing.Color.White
        Me.Label142.Location = New System.Drawing.Point(6, 537)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(147, 13)
        Me.Label142.TabIndex = 397
        Me.Label142.Text = "FIRE COUNTERMEASURES"
        '
        'tb_jHSelectSecondaryWeapon
        '
        Me.tb_jHSelectSecondaryWeapon.Location = New System.Drawing.Point(413, 508)
        Me.tb_jHSelectSecondaryWeapon.Name = "tb_jHSelectSecondaryWeapon"
        Me.tb_jHSelectSecondaryWeapon.ReadOnly = true
        Me.tb_jHSelectSecondaryWeapon.Size = New System.Drawing.Size(100, 20)
        Me.tb_jHSelectSecondaryWeapon.TabIndex = 396
        '
        'tb_mHSelectSecondaryWeapon
        '
        Me.tb_mHSelectSecondaryWeapon.Enabled = false
        Me.tb_mHSelectSecondaryWeapon.Location = New System.Drawing.Point(307, 508)
        Me.tb_mHSelectSecondaryWeapon.Name = "tb_mHSelectSecondaryWeapon"
        Me.tb_mHSelectSecondaryWeapon.ReadOnly = true
        Me.tb_mHSelectSecondaryWeapon.Size = New System.Drawing.Size(100, 20)
        Me.tb_mHSelectSecondaryWeapon.TabIndex = 395
        '
        'tb_kHSelectSecondaryWeapon
        '
        Me.tb_kHSelectSecondaryWeapon.Enabled = false
        Me.tb_kHSelectSecondaryWeapon.Location = New System.Drawing.Point(201, 508)
        Me.tb_kHSelectSecondaryWeapon.Name = "tb_kHSelectSecondaryWeapon"
        Me.tb_kHSelectSecondaryWeapon.ReadOnly = true
        Me.tb_kHSelectSecondaryWeapon.Size = New System.Drawing.Size(100, 20)
        Me.tb_kHSelectSecondaryWeapon.TabIndex = 394
        '
        'Label143
        '
        Me.Label143.AutoSize = true
        Me.Label143.ForeColor = System.Drawing.Color.White
        Me.Label143.Location = New System.Drawing.Point(6, 511)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(169, 13)
        Me.Label143.TabIndex = 393
        Me.Label143.Text = "SELECT SECONDARY WEAPON"
        '
        'tb_jHSelectPrimaryWeapon
        '
        Me.tb_jHSelectPrimaryWeapon.Location = New System.Drawing.Point(413, 482)
        Me.tb_jHSelectPrimaryWeapon.Name = "tb_jHSelectPrimaryWeapon"
        Me.tb_jHSelectPrimaryWeapon.ReadOnly = true
        Me.tb_jHSelectPrimaryWeapon.Size = New System.Drawing.Size(100, 20)
        Me.tb_jHSelectPrimaryWeapon.TabIndex = 392
        '
        'tb_mHSelectPrimaryWeapon
        '
        Me.tb_mHSelectPrimaryWeapon.Enabled = false
        Me.tb_mHSelectPrimaryWeapon.Location = New System.Drawing.Point(307, 482)
        Me.tb_mHSelectPrimaryWeapon.Name = "tb_mHSelectPrimaryWeapon"
        Me.tb_mHSelectPrimaryWeapon.ReadOnly = true
        Me.tb_mHSelectPrimaryWeapon.Size = New System.Drawing.Size(100, 20)
        Me.tb_mHSelectPrimaryWeapon.TabIndex = 391
        '
        'tb_kHSelectPrimaryWeapon
        '
        Me.tb_kHSelectPrimaryWeapon.Enabled = false
        Me.tb_kHSelectPrimaryWeapon.Location = New System.Drawing.Point(201, 482)
        Me.tb_kHSelectPrimaryWeapon.Name = "tb_kHSelectPrimaryWeapon"
        Me.tb_kHSelectPrimaryWeapon.ReadOnly = true
        Me.tb_kHSelectPrimaryWeapon.Size = New System.Drawing.Size(100, 20)
        Me.tb_kHSelectPrimaryWeapon.TabIndex = 390
        '
        'Label144
        '
        Me.Label144.AutoSize = true
        Me.Label144.ForeColor = System.Drawing.Color.White
        Me.Label144.Location = New System.Drawing.Point(6, 485)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(151, 13)
        Me.Label144.TabIndex = 389
        Me.Label144.Text = "SELECT PRIMARY WEAPON"
        '
        'tb_jHSwitchWeapon
        '
        Me.tb_jHSwitchWeapon.Location = New System.Drawing.Point(413, 456)
        Me.tb_jHSwitchWeapon.Name = "tb_jHSwitchWeapon"
        Me.tb_jHSwitchWeapon.ReadOnly = true
        Me.tb_jHSwitchWeapon.Size = New System.Drawing.Size(100, 20)
        Me.tb_jHSwitchWeapon.TabIndex = 388
        '
        'tb_mHSwitchWeapon
        '
        Me.tb_mHSwitchWeapon.Enabled = false
        Me.tb_mHSwitchWeapon.Location = New System.Drawing.Point(307, 456)
        Me.tb_mHSwitchWeapon.Name = "tb_mHSwitchWeapon"
        Me.tb_mHSwitchWeapon.ReadOnly = true
        Me.tb_mHSwitchWeapon.Size = New System.Drawing.Size(100, 20)
        Me.tb_mHSwitchWeapon.TabIndex = 387
        '
        'tb_kHSwitchWeapon
        '
        Me.tb_kHSwitchWeapon.Enabled = false
        Me.tb_kHSwitchWeapon.Location = New System.Drawing.Point(201, 456)
        Me.tb_kHSwitchWeapon.Name = "tb_kHSwitchWeapon"
        Me.tb_kHSwitchWeapon.ReadOnly = true
        Me.tb_kHSwitchWeapon.Size = New System.Drawing.Size(100, 20)
        Me.tb_kHSwitchWeapon.TabIndex = 386
        '
        'Label145
        '
        Me.Label145.AutoSize = true
        Me.Label145.ForeColor = System.Drawing.Color.White
        Me.Label145.Location = New System.Drawing.Point(6, 459)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(101, 13)
        Me.Label145.TabIndex = 385
        Me.Label145.Text = "SWITCH WEAPON"
        '
        'tb_jHReload
        '
        Me.tb_jHReload.Location = New System.Drawing.Point(413, 430)
        Me.tb_jHReload.Name = "tb_jHReload"
        Me.tb_jHReload.ReadOnly = true
        Me.tb_jHReload.Size = New System.Drawing.Size(100, 20)
        Me.tb_jHReload.TabIndex = 384
        '
        'tb_mHReload
        '
        Me.tb_mHReload.Enabled = false
        Me.tb_mHReload.Location = New System.Drawing.Point(307, 430)
        Me.tb_mHReload.Name = "tb_mHReload"
        Me.tb_mHReload.ReadOnly = true
        Me.tb_mHReload.Size = New System.Drawing.Size(100, 20)
        Me.tb_mHReload.TabIndex = 383
        '
        'tb_kHReload
        '
        Me.tb_kHReload.Enabled = false
        Me.tb_kHReload.Location = New System.Drawing.Point(201, 430)
        Me.tb_kHReload.Name = "tb_kHReload"
        Me.tb_kHReload.ReadOnly = true
        Me.tb_kHReload.Size = New System.Drawing.Size(100, 20)
        Me.tb_kHReload.TabIndex = 382
        '
        'Label146
        '
        Me.Label146.AutoSize = true
        Me.Label146.ForeColor = System.Drawing.Color.White
        Me.Label146.Location = New System.Drawing.Point(6, 433)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(51, 13)
        Me.Label146.TabIndex = 381
        Me.Label146.Text = "RELOAD"
        '
        'tb_jHFire
        '
        Me.tb_jHFire.Location = New System.Drawing.Point(413, 404)
        Me.tb_jHFire.Name = "tb_jHFire"
        Me.tb_jHFire.ReadOnly = true
        Me.tb_jHFire.Size = New System.Drawing.Size(100, 20)
        Me.tb_jHFire.TabIndex = 380
        '
        'tb_mHFire
        '
        Me.tb_mHFire.Enabled = false
        Me.tb_mHFire.Location = New System.Drawing.Point(307, 404)
        Me.tb_mHFire.Name = "tb_mHFire"
        Me.tb_mHFire.ReadOnly = true
        Me.tb_mHFire.Size = New System.Drawing.Size(100, 20)
        Me.tb_mHFire.TabIndex = 379
        '
        'tb_kHFire
        '
        Me.tb_kHFire.Enabled = false
        Me.tb_kHFire.Location = New System.Drawing.Point(201, 404)
        Me.tb_kHFire.Name = "tb_kHFire"
        Me.tb_kHFire.ReadOnly = true
        Me.tb_kHFire.Size = New System.Drawing.Size(100, 20)
        Me.tb_kHFire.TabIndex = 378
        '
        'tb_jHFreelookHold
        '
        Me.tb_jHFreelookHold.Location = New System.Drawing.Point(413, 274)
        Me.tb_jHFreelookHold.Name = "tb_jHFreelookHold"
        Me.tb_jHFreelookHold.ReadOnly = true
        Me.tb_jHFreelookHold.Size = New System.Drawing.Size(100, 20)
        Me.tb_jHFreelookHold.TabIndex = 377
        '
        'tb_mHFreelookHold
        '
        Me.tb_mHFreelookHold.Enabled = false
        Me.tb_mHFreelookHold.Location = New System.Drawing.Point(307, 274)
        Me.tb_mHFreelookHold.Name = "tb_mHFreelookHold"
        Me.tb_mHFreelookHold.ReadOnly = true
        Me.tb_mHFreelookHold.Size = New System.Drawing.Size(100, 20)
        Me.tb_mHFreelookHold.TabIndex = 376
        '
        'tb_kHFreelookHold
        '
        Me.tb_kHFreelookHold.Enabled = false
        Me.tb_kHFreelookHold.Location = New System.Drawing.Point(201, 274)
        Me.tb_kHFreelookHold.Name = "tb_kHFreelookHold"
        Me.tb_kHFreelookHold.ReadOnly = true
        Me.tb_kHFreelookHold.Size = New System.Drawing.Size(100, 20)
        Me.tb_kHFreelookHold.TabIndex = 375
        '
        'Label147
        '
        Me.Label147.AutoSize = true
        Me.Label147.ForeColor = System.Drawing.Color.White
        Me.Label147.Location = New System.Drawing.Point(6, 277)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(103, 13)
        Me.Label147.TabIndex = 374
        Me.Label147.Text = "FREELOOK (HOLD)"
        '
        'tb_jHFreelookLeft
        '
        Me.tb_jHFreelookLeft.Location = New System.Drawing.Point(413, 378)
        Me.tb_jHFreelookLeft.Name = "tb_jHFreelookLeft"
        Me.tb_jHFreelookLeft.ReadOnly = true
        Me.tb_jHFreelookLeft.Size = New System.Drawing.Size(100, 20)
        Me.tb_jHFreelookLeft.TabIndex = 373
        '
        'tb_mHFreelookLeft
        '
        Me.tb_mHFreelookLeft.Enabled = false
        Me.tb_mHFreelookLeft.Location = New System.Drawing.Point(307, 378)
        Me.tb_mHFreelookLeft.Name = "tb_mHFreelookLeft"
        Me.tb_mHFreelookLeft.ReadOnly = true
        Me.tb_mHFreelookLeft.Size = New System.Drawing.Size(100, 20)
        Me.tb_mHFreelookLeft.TabIndex = 372
        '
        'tb_kHFreelookLeft
        '
        Me.tb_kHFreelookLeft.Enabled = false
        Me.tb_kHFreelookLeft.Location = New System.Drawing.Point(201, 378)
        Me.tb_kHFreelookLeft.Name = "tb_kHFreelookLeft"
        Me.tb_kHFreelookLeft.ReadOnly = true
        Me.tb_kHFreelookLeft.Size = New System.Drawing.Size(100, 20)
        Me.tb_kHFreelookLeft.TabIndex = 371
        '
        'Label148
        '
        Me.Label148.AutoSize = true
        Me.Label148.ForeColor = System.Drawing.Color.White
        Me.Label148.Location = New System.Drawing.Point(6, 381)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(93, 13)
        Me.Label148.TabIndex = 370
        Me.Label148.Text = "FREELOOK LEFT"
        '
        'tb_jHFreelookRight
        '
        Me.tb_jHFreelookRight.Location = New System.Drawing.Point(413, 352)
        Me.tb_jHFreelookRight.Name = "tb_jHFreelookRight"
        Me.tb_jHFreelookRight.ReadOnly = true
        Me.tb_jHFreelookRight.Size = New System.Drawing.Size(100, 20)
        Me.tb_jHFreelookRight.TabIndex = 369
        '
        'tb_mHFreelookRight
        '
        Me.tb_mHFreelookRight.Enabled = false
        Me.tb_mHFreelookRight.Location = New System.Drawing.Point(307, 352)
        Me.tb_mHFreelookRight.Name = "tb_mHFreelookRight"
        Me.tb_mHFreelookRight.ReadOnly = true
        Me.tb_mHFreelookRight.Size = New System.Drawing.Size(100, 20)
        Me.tb_mHFreelookRight.TabIndex = 368
        '
        'tb_kHFreelookRight
        '
        Me.tb_kHFreelookRight.Enabled = false
        Me.tb_kHFreelookRight.Location = New System.Drawing.Point(201, 352)
        Me.tb_kHFreelookRight.Name = "tb_kHFreelookRight"
        Me.tb_kHFreelookRight.ReadOnly = true
        Me.tb_kHFreelookRight.Size = New System.Drawing.Size(100, 20)
        Me.tb_kHFreelookRight.TabIndex = 367
        '
        'Label149
        '
        Me.Label149.AutoSize = true
        Me.Label149.ForeColor = System.Drawing.Color.White
        Me.Label149.Location = New System.Drawing.Point(6, 355)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(108, 13)
        Me.Label149.TabIndex = 366
        Me.Label149.Text = "FREEELOOK RIGHT"
        '
        'tb_jHFreelookDown
        '
        Me.tb_jHFreelookDown.Location = New System.Drawing.Point(413, 326)
        Me.tb_jHFreelookDown.Name = "tb_jHFreelookDown"
        Me.tb_jHFreelookDown.ReadOnly = true
        Me.tb_jHFreelookDown.Size = New System.Drawing.Size(100, 20)
        Me.tb_jHFreelookDown.TabIndex = 365
        '
        'tb_mHFreelookDown
        '
        Me.tb_mHFreelookDown.Enabled = false
        Me.tb_mHFreelookDown.Location = New System.Drawing.Point(307, 326)
        Me.tb_mHFreelookDown.Name = "tb_mHFreelookDown"
        Me.tb_mHFreelookDown.ReadOnly = true
        Me.tb_mHFreelookDown.Size = New System.Drawing.Size(100, 20)
        Me.tb_mHFreelookDown.TabIndex = 364
        '
        'tb_kHFreelookDown
        '
        Me.tb_kHFreelookDown.Enabled = false
        Me.tb_kHFreelookDown.Location = New System.Drawing.Point(201, 326)
        Me.tb_kHFreelookDown.Name = "tb_kHFreelookDown"
        Me.tb_kHFreelookDown.ReadOnly = true
        Me.tb_kHFreelookDown.Size = New System.Drawing.Size(100, 20)
        Me.tb_kHFreelookDown.TabIndex = 363
        '
        'Label150
        '
        Me.Label150.AutoSize = true
        Me.Label150.ForeColor = System.Drawing.Color.White
        Me.Label150.Location = New System.Drawing.Point(6, 329)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(102, 13)
        Me.Label150.TabIndex = 362
        Me.Label150.Text = "FREELOOK DOWN"
        '
        'tb_jHFreelookUp
        '
        Me.tb_jHFreelookUp.Location = New System.Drawing.Point(413, 300)
        Me.tb_jHFreelookUp.Name = "tb_jHFreelookUp"
        Me.tb_jHFreelookUp.ReadOnly = true
        Me.tb_jHFreelookUp.Size = New System.Drawing.Size(100, 20)
        Me.tb_jHFreelookUp.TabIndex = 361
        '
        'tb_mHFreelookUp
        '
        Me.tb_mHFreelookUp.Enabled = false
        Me.tb_mHFreelookUp.Location = New System.Drawing.Point(307, 300)
        Me.tb_mHFreelookUp.Name = "tb_mHFreelookUp"
        Me.tb_mHFreelookUp.ReadOnly = true
        Me.tb_mHFreelookUp.Size = New System.Drawing.Size(100, 20)
        Me.tb_mHFreelookUp.TabIndex = 360
        '
        'tb_kHFreelookUp
        '
        Me.tb_kHFreelookUp.Enabled = false
        Me.tb_kHFreelookUp.Location = New System.Drawing.Point(201, 300)
        Me.tb_kHFreelookUp.Name = "tb_kHFreelookUp"
        Me.tb_kHFreelookUp.ReadOnly = true
        Me.tb_kHFreelookUp.Size = New System.Drawing.Size(100, 20)
        Me.tb_kHFreelookUp.TabIndex = 359
        '
        'Label151
        '
        Me.Label151.AutoSize = true
        Me.Label151.ForeColor = System.Drawing.Color.White
        Me.Label151.Location = New System.Drawing.Point(6, 303)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(82, 13)
        Me.Label151.TabIndex = 358
        Me.Label151.Text = "FREELOOK UP"
        '
        'tb_jHToggleChaseCamera
        '
        Me.tb_jHToggleChaseCamera.Location = New System.Drawing.Point(413, 248)
        Me.tb_jHToggleChaseCamera.Name = "tb_jHToggleChaseCamera"
        Me.tb_jHToggleChaseCamera.ReadOnly = true
        Me.tb_jHToggleChaseCamera.Size = New System.Drawing.Size(100, 20)
        Me.tb_jHToggleChaseCamera.TabIndex = 357
        '
        'tb_mHToggleChaseCamera
        '
        Me.tb_mHToggleChaseCamera.Enabled = false
        Me.tb_mHToggleChaseCamera.Location = New System.Drawing.Point(307, 248)
        Me.tb_mHToggleChaseCamera.Name = "tb_mHToggleChaseCamera"
        Me.tb_mHToggleChaseCamera.ReadOnly = true
        Me.tb_mHToggleChaseCamera.Size = New System.Drawing.Size(100, 20)
        Me.tb_mHToggleChaseCamera.TabIndex = 356
        '
        'tb_kHToggleChaseCamera
        '
        Me.tb_kHToggleChaseCamera.Enabled = false
        Me.tb_kHToggleChaseCamera.Location = New System.Drawing.Point(201, 248)
        Me.tb_kHToggleChaseCamera.Name = "tb_kHToggleChaseCamera"
        Me.tb_kHToggleChaseCamera.ReadOnly = true
        Me.tb_kHToggleChaseCamera.Size = New System.Drawing.Size(100, 20)
        Me.tb_kHToggleChaseCamera.TabIndex = 355
        '
        'Label152
        '
        Me.Label152.AutoSize = true
        Me.Label152.ForeColor = System.Drawing.Color.White
        Me.Label152.Location = New System.Drawing.Point(6, 251)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(138, 13)
        Me.Label152.TabIndex = 354
        Me.Label152.Text = "TOGGLE CHASE CAMERA"
        '
        'tb_jHRollLeft
        '
        Me.tb_jHRollLeft.Location = New System.Drawing.Point(413, 222)
        Me.tb_jHRollLeft.Name = "tb_jHRollLeft"
        Me.tb_jHRollLeft.ReadOnly = true
        Me.tb_jHRollLeft.Size = New System.Drawing.Size(100, 20)
        Me.tb_jHRollLeft.TabIndex = 321
        '
        'tb_mHRollLeft
        '
        Me.tb_mHRollLeft.Enabled = false
        Me.tb_mHRollLeft.Location = New System.Drawing.Point(307, 222)
        Me.tb_mHRollLeft.Name = "tb_mHRollLeft"
        Me.tb_mHRollLeft.ReadOnly = true
        Me.tb_mHRollLeft.Size = New System.Drawing.Size(100, 20)
        Me.tb_mHRollLeft.TabIndex = 320
        '
        'tb_kHRollLeft
        '
        Me.tb_kHRollLeft.Enabled = false
        Me.tb_kHRollLeft.Location = New System.Drawing.Point(201, 222)
        Me.tb_kHRollLeft.Name = "tb_kHRollLeft"
        Me.tb_kHRollLeft.ReadOnly = true
        Me.tb_kHRollLeft.Size = New System.Drawing.Size(100, 20)
        Me.tb_kHRollLeft.TabIndex = 319
        '
        'Label123
        '
        Me.Label123.AutoSize = true
        Me.Label123.ForeColor = System.Drawing.Color.White
        Me.Label123.Location = New System.Drawing.Point(6, 225)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(64, 13)
        Me.Label123.TabIndex = 318
        Me.Label123.Text = "ROLL LEFT"
        '
        'tb_jHRollRight
        '
        Me.tb_jHRollRight.Location = New System.Drawing.Point(413, 196)
        Me.tb_jHRollRight.Name = "tb_jHRollRight"
        Me.tb_jHRollRight.ReadOnly = true
        Me.tb_jHRollRight.Size = New System.Drawing.Size(100, 20)
        Me.tb_jHRollRight.TabIndex = 317
        '
        'tb_mHRollRight
        '
        Me.tb_mHRollRight.Enabled = false
        Me.tb_mHRollRight.Location = New System.Drawing.Point(307, 196)
        Me.tb_mHRollRight.Name = "tb_mHRollRight"
        Me.tb_mHRollRight.ReadOnly = true
        Me.tb_mHRollRight.Size = New System.Drawing.Size(100, 20)
        Me.tb_mHRollRight.TabIndex = 316
        '
        'tb_kHRollRight
        '
        Me.tb_kHRollRight.Enabled = false
        Me.tb_kHRollRight.Location = New System.Drawing.Point(201, 196)
        Me.tb_kHRollRight.Name = "tb_kHRollRight"
        Me.tb_kHRollRight.ReadOnly = true
        Me.tb_kHRollRight.Size = New System.Drawing.Size(100, 20)
        Me.tb_kHRollRight.TabIndex = 315
        '
        'Label125
        '
        Me.Label125.AutoSize = true
        Me.Label125.ForeColor = System.Drawing.Color.White
        Me.Label125.Location = New System.Drawing.Point(6, 199)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(72, 13)
        Me.Label125.TabIndex = 314
        Me.Label125.Text = "ROLL RIGHT"
        '
        'tb_jHPitchUp
        '
        Me.tb_jHPitchUp.Location = New System.Drawing.Point(413, 170)
        Me.tb_jHPitchUp.Name = "tb_jHPitchUp"
        Me.tb_jHPitchUp.ReadOnly = true
        Me.tb_jHPitchUp.Size = New System.Drawing.Size(100, 20)
        Me.tb_jHPitchUp.TabIndex = 313
        '
        'tb_mHPitchUp
        '
        Me.tb_mHPitchUp.Enabled = false
        Me.tb_mHPitchUp.Location = New System.Drawing.Point(307, 170)
        Me.tb_mHPitchUp.Name = "tb_mHPitchUp"
        Me.tb_mHPitchUp.ReadOnly = true
        Me.tb_mHPitchUp.Size = New System.Drawing.Size(100, 20)
        Me.tb_mHPitchUp.TabIndex = 312
        '
        'tb_kHPitchUp
        '
        Me.tb_kHPitchUp.Enabled = false
        Me.tb_kHPitchUp.Location = New System.Drawing.Point(201, 170)
        Me.tb_kHPitchUp.Name = "tb_kHPitchUp"
        Me.tb_kHPitchUp.ReadOnly = true
        Me.tb_kHPitchUp.Size = New System.Drawing.Size(100, 20)
        Me.tb_kHPitchUp.TabIndex = 311
        '
        'Label130
        '
        Me.Label130.AutoSize = true
        Me.Label130.ForeColor = System.Drawing.Color.White
        Me.Label130.Location = New System.Drawing.Point(6, 173)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(57, 13)
        Me.Label130.TabIndex = 310
        Me.Label130.Text = "PITCH UP"
        '
        'tb_jHPitchDown
        '
        Me.tb_jHPitchDown.Location = New System.Drawing.Point(413, 144)
        Me.tb_jHPitchDown.Name = "tb_jHPitchDown"
        Me.tb_jHPitchDown.ReadOnly = true
        Me.tb_jHPitchDown.Size = New System.Drawing.Size(100, 20)
        Me.tb_jHPitchDown.TabIndex = 309
        '
        'tb_mHPitchDown
        '
        Me.tb_mHPitchDown.Enabled = false
        Me.tb_mHPitchDown.Location = New System.Drawing.Point(307, 144)
        Me.tb_mHPitchDown.Name = "tb_mHPitchDown"
        Me.tb_mHPitchDown.ReadOnly = true
        Me.tb_mHPitchDown.Size = New System.Drawing.Size(100, 20)
        Me.tb_mHPitchDown.TabIndex = 308
        '
        'tb_kHPitchDown
        '
        Me.tb_kHPitchDown.Enabled = false
        Me.tb_kHPitchDown.Location = New System.Drawing.Point(201, 144)
        Me.tb_kHPitchDown.Name = "tb_kHPitchDown"
        Me.tb_kHPitchDown.ReadOnly = true
        Me.tb_kHPitchDown.Size = New System.Drawing.Size(100, 20)
        Me.tb_kHPitchDown.TabIndex = 307
        '
        'Label132
        '
        Me.Label132.AutoSize = true
        Me.Label132.ForeColor = System.Drawing.Color.White
        Me.Label132.Location = New System.Drawing.Point(6, 147)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(77, 13)
        Me.Label132.TabIndex = 306
        Me.Label132.Text = "PITCH DOWN"
        '
        'tb_jHYawLeft
        '
        Me.tb_jHYawLeft.Location = New System.Drawing.Point(413, 118)
        Me.tb_jHYawLeft.Name = "tb_jHYawLeft"
        Me.tb_jHYawLeft.ReadOnly = true
        Me.tb_jHYawLeft.Size = New System.Drawing.Size(100, 20)
        Me.tb_jHYawLeft.TabIndex = 305
        '
        'tb_mHYawLeft
        '
        Me.tb_mHYawLeft.Enabled = false
        Me.tb_mHYawLeft.Location = New System.Drawing.Point(307, 118)
        Me.tb_mHYawLeft.Name = "tb_mHYawLeft"
        Me.tb_mHYawLeft.ReadOnly = true
        Me.tb_mHYawLeft.Size = New System.Drawing.Size(100, 20)
        Me.tb_mHYawLeft.TabIndex = 304
        '
        'tb_kHYawLeft
        '
        Me.tb_kHYawLeft.Enabled = false
        Me.tb_kHYawLeft.Location = New System.Drawing.Point(201, 118)
        Me.tb_kHYawLeft.Name = "tb_kHYawLeft"
        Me.tb_kHYawLeft.ReadOnly = true
        Me.tb_kHYawLeft.Size = New System.Drawing.Size(100, 20)
        Me.tb_kHYawLeft.TabIndex = 303
        '
        'Label133
        '
        Me.Label133.AutoSize = true
        Me.Label133.ForeColor = System.Drawing.Color.White
        Me.Label133.Location = New System.Drawing.Point(6, 121)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(61, 13)
        Me.Label133.TabIndex = 302
        Me.Label133.Text = "YAW LEFT"
        '
        'tb_jHYawRight
        '
        Me.tb_jHYawRight.Location = New System.Drawing.Point(413, 92)
        Me.tb_jHYawRight.Name = "tb_jHYawRight"
        Me.tb_jHYawRight.ReadOnly = true
        Me.tb_jHYawRight.Size = New System.Drawing.Size(100, 20)
        Me.tb_jHYawRight.TabIndex = 301
        '
        'tb_mHYawRight
        '
        Me.tb_mHYawRight.Enabled = false
        Me.tb_mHYawRight.Location = New System.Drawing.Point(307, 92)
        Me.tb_mHYawRight.Name = "tb_mHYawRight"
        Me.tb_mHYawRight.ReadOnly = true
        Me.tb_mHYawRight.Size = New System.Drawing.Size(100, 20)
        Me.tb_mHYawRight.TabIndex = 300
        '
        'tb_kHYawRight
        '
        Me.tb_kHYawRight.Enabled = false
        Me.tb_kHYawRight.Location = New System.Drawing.Point(201, 92)
        Me.tb_kHYawRight.Name = "tb_kHYawRight"
        Me.tb_kHYawRight.ReadOnly = true
        Me.tb_kHYawRight.Size = New System.Drawing.Size(100, 20)
        Me.tb_kHYawRight.TabIndex = 299
        '
        'Label134
        '
        Me.Label134.AutoSize = true
        Me.Label134.ForeColor = System.Drawing.Color.White
        Me.Label134.Location = New System.Drawing.Point(6, 95)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(69, 13)
        Me.Label134.TabIndex = 298
        Me.Label134.Text = "YAW RIGHT"
        '
        'tb_jHThrottleDown
        '
        Me.tb_jHThrottleDown.Location = New System.Drawing.Point(413, 66)
        Me.tb_jHThrottleDown.Name = "tb_jHThrottleDown"
        Me.tb_jHThrottleDown.ReadOnly = true
        Me.tb_jHThrottleDown.Size = New System.Drawing.Size(100, 20)
        Me.tb_jHThrottleDown.TabIndex = 297
        '
        'tb_mHThrottleDown
        '
        Me.tb_mHThrottleDown.Enabled = false
        Me.tb_mHThrottleDown.Location = New System.Drawing.Point(307, 66)
        Me.tb_mHThrottleDown.Name = "tb_mHThrottleDown"
        Me.tb_mHThrottleDown.ReadOnly = true
        Me.tb_mHThrottleDown.Size = New System.Drawing.Size(100, 20)
        Me.tb_mHThrottleDown.TabIndex = 296
        '
        'tb_kHThrottleDown
        '
        Me.tb_kHThrottleDown.Enabled = false
        Me.tb_kHThrottleDown.Location = New System.Drawing.Point(201, 66)
        Me.tb_kHThrottleDown.Name = "tb_kHThrottleDown"
        Me.tb_kHThrottleDown.ReadOnly = true
        Me.tb_kHThrottleDown.Size = New System.Drawing.Size(100, 20)
        Me.tb_kHThrottleDown.TabIndex = 295
        '
        'Label135
        '
        Me.Label135.AutoSize = true
        Me.Label135.ForeColor = System.Drawing.Color.White
        Me.Label135.Location = New System.Drawing.Point(6, 69)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(103, 13)
        Me.Label135.TabIndex = 294
        Me.Label135.Text = "THROTTLE DOWN"
        '
        'Label136
        '
        Me.Label136.AutoSize = true
        Me.Label136.BackColor = System.Drawing.Color.LightSlateGray
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.ForeColor = System.Drawing.Color.White
        Me.Label136.Location = New System.Drawing.Point(414, 17)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(72, 16)
        Me.Label136.TabIndex = 293
        Me.Label136.Text = "JOYSTICK"
        '
        'Label137
        '
        Me.Label137.AutoSize = true
        Me.Label137.BackColor = System.Drawing.Color.LightSlateGray
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.ForeColor = System.Drawing.Color.White
        Me.Label137.Location = New System.Drawing.Point(309, 17)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(57, 16)
        Me.Label137.TabIndex = 292
        Me.Label137.Text = "MOUSE"
        '
        'Label138
        '
        Me.Label138.AutoSize = true
        Me.Label138.BackColor = System.Drawing.Color.LightSlateGray
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.ForeColor = System.Drawing.Color.White
        Me.Label138.Location = New System.Drawing.Point(202, 17)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(82, 16)
        Me.Label138.TabIndex = 291
        Me.Label138.Text = "KEYBOARD"
        '
        'Label139
        '
        Me.Label139.AutoSize = true
        Me.Label139.BackColor = System.Drawing.Color.LightSlateGray
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.ForeColor = System.Drawing.Color.White
        Me.Label139.Location = New System.Drawing.Point(6, 17)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(47, 16)
        Me.Label139.TabIndex = 290
        Me.Label139.Text = "NAME"
        '
        'tb_jHTrottleUp
        '
        Me.tb_jHTrottleUp.Location = New System.Drawing.Point(413, 40)
        Me.tb_jHTrottleUp.Name = "tb_jHTrottleUp"
        Me.tb_jHTrottleUp.ReadOnly = true
        Me.tb_jHTrottleUp.Size = New System.Drawing.Size(100, 20)
        Me.tb_jHTrottleUp.TabIndex = 289
        '
        'tb_mHThrottleUp
        '
        Me.tb_mHThrottleUp.Enabled = false
        Me.tb_mHThrottleUp.Location = New System.Drawing.Point(307, 40)
        Me.tb_mHThrottleUp.Name = "tb_mHThrottleUp"
        Me.tb_mHThrottleUp.ReadOnly = true
        Me.tb_mHThrottleUp.Size = New System.Drawing.Size(100, 20)
        Me.tb_mHThrottleUp.TabIndex = 288
        '
        'tb_kHThrottleUp
        '
        Me.tb_kHThrottleUp.Enabled = false
        Me.tb_kHThrottleUp.Location = New System.Drawing.Point(201, 40)
        Me.tb_kHThrottleUp.Name = "tb_kHThrottleUp"
        Me.tb_kHThrottleUp.ReadOnly = true
        Me.tb_kHThrottleUp.Size = New System.Drawing.Size(100, 20)
        Me.tb_kHThrottleUp.TabIndex = 287
        '
        'Label140
        '
        Me.Label140.AutoSize = true
        Me.Label140.ForeColor = System.Drawing.Color.White
        Me.Label140.Location = New System.Drawing.Point(6, 43)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(83, 13)
        Me.Label140.TabIndex = 286
        Me.Label140.Text = "THROTTLE UP"
        '
        'TabPage12
        '
        Me.TabPage12.AutoScroll = true
        Me.TabPage12.BackColor = System.Drawing.Color.Black
        Me.TabPage12.Controls.Add(Me.Panel5)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
    End Sub

End Class
