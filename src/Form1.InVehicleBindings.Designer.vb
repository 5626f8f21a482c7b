Partial Class Form1
	Inherits System.Windows.Forms.Form

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeInVehicleBindings()
		Me.Panel2.Controls.Add(Me.tb_mVZoom)
		Me.Panel2.Controls.Add(Me.tb_kVZoom)
		Me.Panel2.Controls.Add(Me.Label98)
		Me.Panel2.Controls.Add(Me.tb_jVFire)
		Me.Panel2.Controls.Add(Me.tb_mVFire)
		Me.Panel2.Controls.Add(Me.tb_kVFire)
		Me.Panel2.Controls.Add(Me.Label99)
		Me.Panel2.Controls.Add(Me.tb_jFreelookLeft)
		Me.Panel2.Controls.Add(Me.tb_mVFreelookLeft)
		Me.Panel2.Controls.Add(Me.tb_kVFreelookLeft)
		Me.Panel2.Controls.Add(Me.Label79)
		Me.Panel2.Controls.Add(Me.tb_jFreelookRight)
		Me.Panel2.Controls.Add(Me.tb_mVFreelookRight)
		Me.Panel2.Controls.Add(Me.tb_kvFreelookRight)
		Me.Panel2.Controls.Add(Me.Label80)
		Me.Panel2.Controls.Add(Me.tb_jFreelookDown)
		Me.Panel2.Controls.Add(Me.tb_mVFreelookDown)
		Me.Panel2.Controls.Add(Me.tb_kvFreelookDown)
		Me.Panel2.Controls.Add(Me.Label81)
		Me.Panel2.Controls.Add(Me.tb_jFreelookUp)
		Me.Panel2.Controls.Add(Me.tb_mVFreelookUp)
		Me.Panel2.Controls.Add(Me.tb_kvFreelookUp)
		Me.Panel2.Controls.Add(Me.Label82)
		Me.Panel2.Controls.Add(Me.tb_jCrawlspeedHold)
		Me.Panel2.Controls.Add(Me.tb_mVCrawlspeedHold)
		Me.Panel2.Controls.Add(Me.tb_kvCrawlspeedHold)
		Me.Panel2.Controls.Add(Me.Label83)
		Me.Panel2.Controls.Add(Me.tb_jBoostHold)
		Me.Panel2.Controls.Add(Me.tb_mVBoostHold)
		Me.Panel2.Controls.Add(Me.tb_kvBoostHold)
		Me.Panel2.Controls.Add(Me.Label84)
		Me.Panel2.Controls.Add(Me.tb_jAimLeft)
		Me.Panel2.Controls.Add(Me.tb_mVAimLeft)
		Me.Panel2.Controls.Add(Me.tb_kvAimLeft)
		Me.Panel2.Controls.Add(Me.Label85)
		Me.Panel2.Controls.Add(Me.tb_jAimRight)
		Me.Panel2.Controls.Add(Me.tb_mVAimRight)
		Me.Panel2.Controls.Add(Me.tb_kvAimRight)
		Me.Panel2.Controls.Add(Me.Label78)
		Me.Panel2.Controls.Add(Me.tb_jAimDown)
		Me.Panel2.Controls.Add(Me.tb_mVAimDown)
		Me.Panel2.Controls.Add(Me.tb_kvAimDown)
		Me.Panel2.Controls.Add(Me.Label77)
		Me.Panel2.Controls.Add(Me.tb_jAimUp)
		Me.Panel2.Controls.Add(Me.tb_mVAimUp)
		Me.Panel2.Controls.Add(Me.tb_kvAimUp)
		Me.Panel2.Controls.Add(Me.Label76)
		Me.Panel2.Controls.Add(Me.tb_jSteerLeft)
		Me.Panel2.Controls.Add(Me.tb_mVSteerLeft)
		Me.Panel2.Controls.Add(Me.tb_kVSteerLeft)
		Me.Panel2.Controls.Add(Me.Label75)
		Me.Panel2.Controls.Add(Me.tb_jSteerRight)
		Me.Panel2.Controls.Add(Me.tb_mVSteerRight)
		Me.Panel2.Controls.Add(Me.tb_kVSteerRight)
		Me.Panel2.Controls.Add(Me.Label74)
		Me.Panel2.Controls.Add(Me.tb_jVBrakeReverse)
		Me.Panel2.Controls.Add(Me.tb_mVBrakeReverse)
		Me.Panel2.Controls.Add(Me.tb_kVBrakeReverse)
		Me.Panel2.Controls.Add(Me.Label73)
		Me.Panel2.Controls.Add(Me.Label59)
		Me.Panel2.Controls.Add(Me.Label60)
		Me.Panel2.Controls.Add(Me.Label61)
		Me.Panel2.Controls.Add(Me.Label67)
		Me.Panel2.Controls.Add(Me.tb_jVAccelerate)
		Me.Panel2.Controls.Add(Me.tb_mVAccelerate)
		Me.Panel2.Controls.Add(Me.tb_kVAccelerate)
		Me.Panel2.Controls.Add(Me.Label72)
		Me.Panel2.Location = New System.Drawing.Point(3, 3)
		Me.Panel2.Name = "Panel2"
		Me.Panel2.Size = New System.Drawing.Size(586, 873)
		Me.Panel2.TabIndex = 214
		'
		'Label197
		'
		Me.Label197.AutoSize = True
		Me.Label197.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.Label197.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label197.ForeColor = System.Drawing.Color.White
		Me.Label197.Location = New System.Drawing.Point(255, 187)
		Me.Label197.Name = "Label197"
		Me.Label197.Size = New System.Drawing.Size(166, 29)
		Me.Label197.TabIndex = 322
		Me.Label197.Text = "Coming Soon!"
		'
		'tb_JVToggleChaseCamera
		'
		Me.tb_JVToggleChaseCamera.Location = New System.Drawing.Point(410, 297)
		Me.tb_JVToggleChaseCamera.Name = "tb_JVToggleChaseCamera"
		Me.tb_JVToggleChaseCamera.ReadOnly = True
		Me.tb_JVToggleChaseCamera.Size = New System.Drawing.Size(100, 20)
		Me.tb_JVToggleChaseCamera.TabIndex = 321
		'
		'tb_mVToggleChaseCamera
		'
		Me.tb_mVToggleChaseCamera.Enabled = False
		Me.tb_mVToggleChaseCamera.Location = New System.Drawing.Point(304, 297)
		Me.tb_mVToggleChaseCamera.Name = "tb_mVToggleChaseCamera"
		Me.tb_mVToggleChaseCamera.ReadOnly = True
		Me.tb_mVToggleChaseCamera.Size = New System.Drawing.Size(100, 20)
		Me.tb_mVToggleChaseCamera.TabIndex = 320
		'
		'tb_kVToggleChaseCamera
		'
		Me.tb_kVToggleChaseCamera.Enabled = False
		Me.tb_kVToggleChaseCamera.Location = New System.Drawing.Point(198, 297)
		Me.tb_kVToggleChaseCamera.Name = "tb_kVToggleChaseCamera"
		Me.tb_kVToggleChaseCamera.ReadOnly = True
		Me.tb_kVToggleChaseCamera.Size = New System.Drawing.Size(100, 20)
		Me.tb_kVToggleChaseCamera.TabIndex = 319
		'
		'Label194
		'
		Me.Label194.AutoSize = True
		Me.Label194.ForeColor = System.Drawing.Color.White
		Me.Label194.Location = New System.Drawing.Point(3, 300)
		Me.Label194.Name = "Label194"
		Me.Label194.Size = New System.Drawing.Size(138, 13)
		Me.Label194.TabIndex = 318
		Me.Label194.Text = "TOGGLE CHASE CAMERA"
		'
		'tb_jVVehicleSeat6
		'
		Me.tb_jVVehicleSeat6.Location = New System.Drawing.Point(410, 843)
		Me.tb_jVVehicleSeat6.Name = "tb_jVVehicleSeat6"
		Me.tb_jVVehicleSeat6.ReadOnly = True
		Me.tb_jVVehicleSeat6.Size = New System.Drawing.Size(100, 20)
		Me.tb_jVVehicleSeat6.TabIndex = 317
		'
		'tb_mVVehicleSeat6
		'
		Me.tb_mVVehicleSeat6.Enabled = False
		Me.tb_mVVehicleSeat6.Location = New System.Drawing.Point(304, 843)
		Me.tb_mVVehicleSeat6.Name = "tb_mVVehicleSeat6"
		Me.tb_mVVehicleSeat6.ReadOnly = True
		Me.tb_mVVehicleSeat6.Size = New System.Drawing.Size(100, 20)
		Me.tb_mVVehicleSeat6.TabIndex = 316
		'
		'tb_kVVehicleSeat6
		'
		Me.tb_kVVehicleSeat6.Enabled = False
		Me.tb_kVVehicleSeat6.Location = New System.Drawing.Point(198, 843)
		Me.tb_kVVehicleSeat6.Name = "tb_kVVehicleSeat6"
		Me.tb_kVVehicleSeat6.ReadOnly = True
		Me.tb_kVVehicleSeat6.Size = New System.Drawing.Size(100, 20)
		Me.tb_kVVehicleSeat6.TabIndex = 315
		'
		'Label100
		'
		Me.Label100.AutoSize = True
		Me.Label100.ForeColor = System.Drawing.Color.White
		Me.Label100.Location = New System.Drawing.Point(3, 846)
		Me.Label100.Name = "Label100"
		Me.Label100.Size = New System.Drawing.Size(92, 13)
		Me.Label100.TabIndex = 314
		Me.Label100.Text = "VEHICLE SEAT 6"
		'
		'tb_jVVehicleSeat5
		'
		Me.tb_jVVehicleSeat5.Location = New System.Drawing.Point(410, 817)
		Me.tb_jVVehicleSeat5.Name = "tb_jVVehicleSeat5"
		Me.tb_jVVehicleSeat5.ReadOnly = True
		Me.tb_jVVehicleSeat5.Size = New System.Drawing.Size(100, 20)
		Me.tb_jVVehicleSeat5.TabIndex = 313
		'
		'tb_mVVehicleSeat5
		'
		Me.tb_mVVehicleSeat5.Enabled = False
		Me.tb_mVVehicleSeat5.Location = New System.Drawing.Point(304, 817)
		Me.tb_mVVehicleSeat5.Name = "tb_mVVehicleSeat5"
		Me.tb_mVVehicleSeat5.ReadOnly = True
		Me.tb_mVVehicleSeat5.Size = New System.Drawing.Size(100, 20)
		Me.tb_mVVehicleSeat5.TabIndex = 312
		'
		'tb_kVVehicleSeat5
		'
		Me.tb_kVVehicleSeat5.Enabled = False
		Me.tb_kVVehicleSeat5.Location = New System.Drawing.Point(198, 817)
		Me.tb_kVVehicleSeat5.Name = "tb_kVVehicleSeat5"
		Me.tb_kVVehicleSeat5.ReadOnly = True
		Me.tb_kVVehicleSeat5.Size = New System.Drawing.Size(100, 20)
		Me.tb_kVVehicleSeat5.TabIndex = 311
		'
		'Label101
		'
		Me.Label101.AutoSize = True
		Me.Label101.ForeColor = System.Drawing.Color.White
		Me.Label101.Location = New System.Drawing.Point(3, 820)
		Me.Label101.Name = "Label101"
		Me.Label101.Size = New System.Drawing.Size(92, 13)
		Me.Label101.TabIndex = 310
		Me.Label101.Text = "VEHICLE SEAT 5"
		'
		'tb_jVVehicleSeat4
		'
		Me.tb_jVVehicleSeat4.Location = New System.Drawing.Point(410, 791)
		Me.tb_jVVehicleSeat4.Name = "tb_jVVehicleSeat4"
		Me.tb_jVVehicleSeat4.ReadOnly = True
		Me.tb_jVVehicleSeat4.Size = New System.Drawing.Size(100, 20)
		Me.tb_jVVehicleSeat4.TabIndex = 309
		'
		'tb_mVVehicleSeat4
		'
		Me.tb_mVVehicleSeat4.Enabled = False
		Me.tb_mVVehicleSeat4.Location = New System.Drawing.Point(304, 791)
		Me.tb_mVVehicleSeat4.Name = "tb_mVVehicleSeat4"
		Me.tb_mVVehicleSeat4.ReadOnly = True
		Me.tb_mVVehicleSeat4.Size = New System.Drawing.Size(100, 20)
		Me.tb_mVVehicleSeat4.TabIndex = 308
		'
		'tb_kVVehicleSeat4
		'
		Me.tb_kVVehicleSeat4.Enabled = False
		Me.tb_kVVehicleSeat4.Location = New System.Drawing.Point(198, 791)
		Me.tb_kVVehicleSeat4.Name = "tb_kVVehicleSeat4"
		Me.tb_kVVehicleSeat4.ReadOnly = True
		Me.tb_kVVehicleSeat4.Size = New System.Drawing.Size(100, 20)
		Me.tb_kVVehicleSeat4.TabIndex = 307
		'
		'Label102
		'
		Me.Label102.AutoSize = True
		Me.Label102.ForeColor = System.Drawing.Color.White
		Me.Label102.Location = New System.Drawing.Point(3, 794)
		Me.Label102.Name = "Label102"
		Me.Label102.Size = New System.Drawing.Size(92, 13)
		Me.Label102.TabIndex = 306
		Me.Label102.Text = "VEHICLE SEAT 4"
		'
		'tb_jVVehicleSeat3
		'
		Me.tb_jVVehicleSeat3.Location = New System.Drawing.Point(410, 765)
		Me.tb_jVVehicleSeat3.Name = "tb_jVVehicleSeat3"
		Me.tb_jVVehicleSeat3.ReadOnly = True
		Me.tb_jVVehicleSeat3.Size = New System.Drawing.Size(100, 20)
		Me.tb_jVVehicleSeat3.TabIndex = 305
		'
		'tb_mVVehicleSeat3
		'
		Me.tb_mVVehicleSeat3.Enabled = False
		Me.tb_mVVehicleSeat3.Location = New System.Drawing.Point(304, 765)
		Me.tb_mVVehicleSeat3.Name = "tb_mVVehicleSeat3"
		Me.tb_mVVehicleSeat3.ReadOnly = True
		Me.tb_mVVehicleSeat3.Size = New System.Drawing.Size(100, 20)
		Me.tb_mVVehicleSeat3.TabIndex = 304
		'
		'tb_kVVehicleSeat3
		'
		Me.tb_kVVehicleSeat3.Enabled = False
		Me.tb_kVVehicleSeat3.Location = New System.Drawing.Point(198, 765)
		Me.tb_kVVehicleSeat3.Name = "tb_kVVehicleSeat3"
		Me.tb_kVVehicleSeat3.ReadOnly = True
		Me.tb_kVVehicleSeat3.Size = New System.Drawing.Size(100, 20)
		Me.tb_kVVehicleSeat3.TabIndex = 303
		'
		'Label86
		'
		Me.Label86.AutoSize = True
		Me.Label86.ForeColor = System.Drawing.Color.White
		Me.Label86.Location = New System.Drawing.Point(3, 768)
		Me.Label86.Name = "Label86"
		Me.Label86.Size = New System.Drawing.Size(92, 13)
		Me.Label86.TabIndex = 302
		Me.Label86.Text = "VEHICLE SEAT 3"
		'
		'tb_jVVehicleSeat2
		'
		Me.tb_jVVehicleSeat2.Location = New System.Drawing.Point(410, 739)
		Me.tb_jVVehicleSeat2.Name = "tb_jVVehicleSeat2"
		Me.tb_jVVehicleSeat2.ReadOnly = True
		Me.tb_jVVehicleSeat2.Size = New System.Drawing.Size(100, 20)
		Me.tb_jVVehicleSeat2.TabIndex = 301
		'
		'tb_mVVehicleSeat2
		'
		Me.tb_mVVehicleSeat2.Enabled = False
		Me.tb_mVVehicleSeat2.Location = New System.Drawing.Point(304, 739)
		Me.tb_mVVehicleSeat2.Name = "tb_mVVehicleSeat2"
		Me.tb_mVVehicleSeat2.ReadOnly = True
		Me.tb_mVVehicleSeat2.Size = New System.Drawing.Size(100, 20)
		Me.tb_mVVehicleSeat2.TabIndex = 300
		'
		'tb_kVVehicleSeat2
		'
		Me.tb_kVVehicleSeat2.Enabled = False
		Me.tb_kVVehicleSeat2.Location = New System.Drawing.Point(198, 739)
		Me.tb_kVVehicleSeat2.Name = "tb_kVVehicleSeat2"
		Me.tb_kVVehicleSeat2.ReadOnly = True
		Me.tb_kVVehicleSeat2.Size = New System.Drawing.Size(100, 20)
		Me.tb_kVVehicleSeat2.TabIndex = 299
		'
		'Label87
		'
		Me.Label87.AutoSize = True
		Me.Label87.ForeColor = System.Drawing.Color.White
		Me.Label87.Location = New System.Drawing.Point(3, 742)
		Me.Label87.Name = "Label87"
		Me.Label87.Size = New System.Drawing.Size(92, 13)
		Me.Label87.TabIndex = 298
		Me.Label87.Text = "VEHICLE SEAT 2"
		'
		'tb_jVVehicleSeat1
		'
		Me.tb_jVVehicleSeat1.Location = New System.Drawing.Point(410, 713)
		Me.tb_jVVehicleSeat1.Name = "tb_jVVehicleSeat1"
		Me.tb_jVVehicleSeat1.ReadOnly = True
		Me.tb_jVVehicleSeat1.Size = New System.Drawing.Size(100, 20)
		Me.tb_jVVehicleSeat1.TabIndex = 297
		'
		'tb_mVVehicleSeat1
		'
		Me.tb_mVVehicleSeat1.Enabled = False
		Me.tb_mVVehicleSeat1.Location = New System.Drawing.Point(304, 713)
		Me.tb_mVVehicleSeat1.Name = "tb_mVVehicleSeat1"
		Me.tb_mVVehicleSeat1.ReadOnly = True
		Me.tb_mVVehicleSeat1.Size = New System.Drawing.Size(100, 20)
		Me.tb_mVVehicleSeat1.TabIndex = 296
		'
		'tb_kVVehicleSeat1
		'
		Me.tb_kVVehicleSeat1.Enabled = False
		Me.tb_kVVehicleSeat1.Location = New System.Drawing.Point(198, 713)
		Me.tb_kVVehicleSeat1.Name = "tb_kVVehicleSeat1"
		Me.tb_kVVehicleSeat1.ReadOnly = True
		Me.tb_kVVehicleSeat1.Size = New System.Drawing.Size(100, 20)
		Me.tb_kVVehicleSeat1.TabIndex = 295
		'
		'Label88
		'
		Me.Label88.AutoSize = True
		Me.Label88.ForeColor = System.Drawing.Color.White
		Me.Label88.Location = New System.Drawing.Point(3, 716)
		Me.Label88.Name = "Label88"
		Me.Label88.Size = New System.Drawing.Size(92, 13)
		Me.Label88.TabIndex = 294
		Me.Label88.Text = "VEHICLE SEAT 1"
		'
		'tb_jVSwitchSeat
		'
		Me.tb_jVSwitchSeat.Location = New System.Drawing.Point(410, 687)
		Me.tb_jVSwitchSeat.Name = "tb_jVSwitchSeat"
		Me.tb_jVSwitchSeat.ReadOnly = True
		Me.tb_jVSwitchSeat.Size = New System.Drawing.Size(100, 20)
		Me.tb_jVSwitchSeat.TabIndex = 293
		'
		'tb_mVSwitchSeat
		'
		Me.tb_mVSwitchSeat.Enabled = False
		Me.tb_mVSwitchSeat.Location = New System.Drawing.Point(304, 687)
		Me.tb_mVSwitchSeat.Name = "tb_mVSwitchSeat"
		Me.tb_mVSwitchSeat.ReadOnly = True
		Me.tb_mVSwitchSeat.Size = New System.Drawing.Size(100, 20)
		Me.tb_mVSwitchSeat.TabIndex = 292
		'
		'tb_kVSwitchSeat
		'
		Me.tb_kVSwitchSeat.Enabled = False
		Me.tb_kVSwitchSeat.Location = New System.Drawing.Point(198, 687)
		Me.tb_kVSwitchSeat.Name = "tb_kVSwitchSeat"
		Me.tb_kVSwitchSeat.ReadOnly = True
		Me.tb_kVSwitchSeat.Size = New System.Drawing.Size(100, 20)
		Me.tb_kVSwitchSeat.TabIndex = 291
		'
		'Label89
		'
		Me.Label89.AutoSize = True
		Me.Label89.ForeColor = System.Drawing.Color.White
		Me.Label89.Location = New System.Drawing.Point(3, 690)
		Me.Label89.Name = "Label89"
		Me.Label89.Size = New System.Drawing.Size(81, 13)
		Me.Label89.TabIndex = 290
		Me.Label89.Text = "SWITCH SEAT"
		'
		'tb_jVEnterExitVehicle
		'
		Me.tb_jVEnterExitVehicle.Location = New System.Drawing.Point(410, 661)
		Me.tb_jVEnterExitVehicle.Name = "tb_jVEnterExitVehicle"
		Me.tb_jVEnterExitVehicle.ReadOnly = True
		Me.tb_jVEnterExitVehicle.Size = New System.Drawing.Size(100, 20)
		Me.tb_jVEnterExitVehicle.TabIndex = 289
		'
		'tb_mVEnterExitVehicle
		'
		Me.tb_mVEnterExitVehicle.Enabled = False
		Me.tb_mVEnterExitVehicle.Location = New System.Drawing.Point(304, 661)
		Me.tb_mVEnterExitVehicle.Name = "tb_mVEnterExitVehicle"
		Me.tb_mVEnterExitVehicle.ReadOnly = True
		Me.tb_mVEnterExitVehicle.Size = New System.Drawing.Size(100, 20)
		Me.tb_mVEnterExitVehicle.TabIndex = 288
		'
		'tb_kVEnterExitVehicle
		'
		Me.tb_kVEnterExitVehicle.Enabled = False
		Me.tb_kVEnterExitVehicle.Location = New System.Drawing.Point(198, 661)
		Me.tb_kVEnterExitVehicle.Name = "tb_kVEnterExitVehicle"
		Me.tb_kVEnterExitVehicle.ReadOnly = True
		Me.tb_kVEnterExitVehicle.Size = New System.Drawing.Size(100, 20)
		Me.tb_kVEnterExitVehicle.TabIndex = 287
		'
		'Label90
		'
		Me.Label90.AutoSize = True
		Me.Label90.ForeColor = System.Drawing.Color.White
		Me.Label90.Location = New System.Drawing.Point(3, 664)
		Me.Label90.Name = "Label90"
		Me.Label90.Size = New System.Drawing.Size(121, 13)
		Me.Label90.TabIndex = 286
		Me.Label90.Text = "ENTER/EXIT VEHICLE"
		'
		'tb_jVInteract
		'
		Me.tb_jVInteract.Location = New System.Drawing.Point(410, 635)
		Me.tb_jVInteract.Name = "tb_jVInteract"
		Me.tb_jVInteract.ReadOnly = True
		Me.tb_jVInteract.Size = New System.Drawing.Size(100, 20)
		Me.tb_jVInteract.TabIndex = 285
		'
		'tb_mVInteract
		'
		Me.tb_mVInteract.Enabled = False
		Me.tb_mVInteract.Location = New System.Drawing.Point(304, 635)
		Me.tb_mVInteract.Name = "tb_mVInteract"
		Me.tb_mVInteract.ReadOnly = True
		Me.tb_mVInteract.Size = New System.Drawing.Size(100, 20)
		Me.tb_mVInteract.TabIndex = 284
		'
		'tb_kVInteract
		'
		Me.tb_kVInteract.Enabled = False
		Me.tb_kVInteract.Location = New System.Drawing.Point(198, 635)
		Me.tb_kVInteract.Name = "tb_kVInteract"
		Me.tb_kVInteract.ReadOnly = True
		Me.tb_kVInteract.Size = New System.Drawing.Size(100, 20)
		Me.tb_kVInteract.TabIndex = 283
		'
		'Label91
		'
		Me.Label91.AutoSize = True
		Me.Label91.ForeColor = System.Drawing.Color.White
		Me.Label91.Location = New System.Drawing.Point(3, 638)
		Me.Label91.Name = "Label91"
		Me.Label91.Size = New System.Drawing.Size(61, 13)
		Me.Label91.TabIndex = 282
		Me.Label91.Text = "INTERACT"
		'
		'tb_jVFireCounterMeasures
		'
		Me.tb_jVFireCounterMeasures.Location = New System.Drawing.Point(410, 609)
		Me.tb_jVFireCounterMeasures.Name = "tb_jVFireCounterMeasures"
		Me.tb_jVFireCounterMeasures.ReadOnly = True
		Me.tb_jVFireCounterMeasures.Size = New System.Drawing.Size(100, 20)
		Me.tb_jVFireCounterMeasures.TabIndex = 281
		'
		'tb_mVFireCounterMeasures
		'
		Me.tb_mVFireCounterMeasures.Enabled = False
		Me.tb_mVFireCounterMeasures.Location = New System.Drawing.Point(304, 609)
		Me.tb_mVFireCounterMeasures.Name = "tb_mVFireCounterMeasures"
		Me.tb_mVFireCounterMeasures.ReadOnly = True
		Me.tb_mVFireCounterMeasures.Size = New System.Drawing.Size(100, 20)
		Me.tb_mVFireCounterMeasures.TabIndex = 280
		'
		'tb_kVFireCounterMeasures
		'
		Me.tb_kVFireCounterMeasures.Enabled = False
		Me.tb_kVFireCounterMeasures.Location = New System.Drawing.Point(198, 609)
		Me.tb_kVFireCounterMeasures.Name = "tb_kVFireCounterMeasures"
		Me.tb_kVFireCounterMeasures.ReadOnly = True
		Me.tb_kVFireCounterMeasures.Size = New System.Drawing.Size(100, 20)
		Me.tb_kVFireCounterMeasures.TabIndex = 279
		'
		'Label92
		'
		Me.Label92.AutoSize = True
		Me.Label92.ForeColor = System.Drawing.Color.White
		Me.Label92.Location = New System.Drawing.Point(3, 612)
		Me.Label92.Name = "Label92"
		Me.Label92.Size = New System.Drawing.Size(147, 13)
		Me.Label92.TabIndex = 278
		Me.Label92.Text = "FIRE COUNTERMEASURES"
		'
		'tb_jVSelectTertaryWeapon
		'
		Me.tb_jVSelectTertaryWeapon.Location = New System.Drawing.Point(410, 583)
		Me.tb_jVSelectTertaryWeapon.Name = "tb_jVSelectTertaryWeapon"
		Me.tb_jVSelectTertaryWeapon.ReadOnly = True
		Me.tb_jVSelectTertaryWeapon.Size = New System.Drawing.Size(100, 20)
		Me.tb_jVSelectTertaryWeapon.TabIndex = 277
		'
		'tb_mVSelectTertaryWeapon
		'
		Me.tb_mVSelectTertaryWeapon.Enabled = False
		Me.tb_mVSelectTertaryWeapon.Location = New System.Drawing.Point(304, 583)
		Me.tb_mVSelectTertaryWeapon.Name = "tb_mVSelectTertaryWeapon"
		Me.tb_mVSelectTertaryWeapon.ReadOnly = True
		Me.tb_mVSelectTertaryWeapon.Size = New System.Drawing.Size(100, 20)
		Me.tb_mVSelectTertaryWeapon.TabIndex = 276
		'
		'tb_kVSelectTertaryWeapon
		'
		Me.tb_kVSelectTertaryWeapon.Enabled = False
		Me.tb_kVSelectTertaryWeapon.Location = New System.Drawing.Point(198, 583)
		Me.tb_kVSelectTertaryWeapon.Name = "tb_kVSelectTertaryWeapon"
		Me.tb_kVSelectTertaryWeapon.ReadOnly = True
		Me.tb_kVSelectTertaryWeapon.Size = New System.Drawing.Size(100, 20)
		Me.tb_kVSelectTertaryWeapon.TabIndex = 275
		'
		'Label93
		'
		Me.Label93.AutoSize = True
		Me.Label93.ForeColor = System.Drawing.Color.White
		Me.Label93.Location = New System.Drawing.Point(3, 586)
		Me.Label93.Name = "Label93"
		Me.Label93.Size = New System.Drawing.Size(153, 13)
		Me.Label93.TabIndex = 274
		Me.Label93.Text = "SELECT TERTARY WEAPON"
		'
		'tb_jVSelectSecondaryWeapon
		'
		Me.tb_jVSelectSecondaryWeapon.Location = New System.Drawing.Point(410, 557)
		Me.tb_jVSelectSecondaryWeapon.Name = "tb_jVSelectSecondaryWeapon"
		Me.tb_jVSelectSecondaryWeapon.ReadOnly = True
		Me.tb_jVSelectSecondaryWeapon.Size = New System.Drawing.Size(100, 20)
		Me.tb_jVSelectSecondaryWeapon.TabIndex = 273
		'
		'tb_mVSelectSecondaryWeapon
		'
		Me.tb_mVSelectSecondaryWeapon.Enabled = False
		Me.tb_mVSelectSecondaryWeapon.Location = New System.Drawing.Point(304, 557)
		Me.tb_mVSelectSecondaryWeapon.Name = "tb_mVSelectSecondaryWeapon"
		Me.tb_mVSelectSecondaryWeapon.ReadOnly = True
		Me.tb_mVSelectSecondaryWeapon.Size = New System.Drawing.Size(100, 20)
		Me.tb_mVSelectSecondaryWeapon.TabIndex = 272
		'
		'tb_kVSelectSecondaryWeapon
		'
		Me.tb_kVSelectSecondaryWeapon.Enabled = False
		Me.tb_kVSelectSecondaryWeapon.Location = New System.Drawing.Point(198, 557)
		Me.tb_kVSelectSecondaryWeapon.Name = "tb_kVSelectSecondaryWeapon"
		Me.tb_kVSelectSecondaryWeapon.ReadOnly = True
		Me.tb_kVSelectSecondaryWeapon.Size = New System.Drawing.Size(100, 20)
		Me.tb_kVSelectSecondaryWeapon.TabIndex = 271
		'
		'Label94
		'
		Me.Label94.AutoSize = True
		Me.Label94.ForeColor = System.Drawing.Color.White
		Me.Label94.Location = New System.Drawing.Point(3, 560)
		Me.Label94.Name = "Label94"
		Me.Label94.Size = New System.Drawing.Size(169, 13)
		Me.Label94.TabIndex = 270
		Me.Label94.Text = "SELECT SECONDARY WEAPON"
		'
		'tb_jVSelectPrimaryWeapon
		'
		Me.tb_jVSelectPrimaryWeapon.Location = New System.Drawing.Point(410, 531)
		Me.tb_jVSelectPrimaryWeapon.Name = "tb_jVSelectPrimaryWeapon"
		Me.tb_jVSelectPrimaryWeapon.ReadOnly = True
		Me.tb_jVSelectPrimaryWeapon.Size = New System.Drawing.Size(100, 20)
		Me.tb_jVSelectPrimaryWeapon.TabIndex = 269
		'
		'tb_mVSelectPrimaryWeapon
		'
		Me.tb_mVSelectPrimaryWeapon.Enabled = False
		Me.tb_mVSelectPrimaryWeapon.Location = New System.Drawing.Point(304, 531)
		Me.tb_mVSelectPrimaryWeapon.Name = "tb_mVSelectPrimaryWeapon"
		Me.tb_mVSelectPrimaryWeapon.ReadOnly = True
		Me.tb_mVSelectPrimaryWeapon.Size = New System.Drawing.Size(100, 20)
		Me.tb_mVSelectPrimaryWeapon.TabIndex = 268
		'
		'tb_kVSelectPrimaryWeapon
		'
		Me.tb_kVSelectPrimaryWeapon.Enabled = False
		Me.tb_kVSelectPrimaryWeapon.Location = New System.Drawing.Point(198, 531)
		Me.tb_kVSelectPrimaryWeapon.Name = "tb_kVSelectPrimaryWeapon"
		Me.tb_kVSelectPrimaryWeapon.ReadOnly = True
		Me.tb_kVSelectPrimaryWeapon.Size = New System.Drawing.Size(100, 20)
		Me.tb_kVSelectPrimaryWeapon.TabIndex = 267
		'
		'Label95
		'
		Me.Label95.AutoSize = True
		Me.Label95.ForeColor = System.Drawing.Color.White
		Me.Label95.Location = New System.Drawing.Point(3, 534)
		Me.Label95.Name = "Label95"
		Me.Label95.Size = New System.Drawing.Size(151, 13)
		Me.Label95.TabIndex = 266
		Me.Label95.Text = "SELECT PRIMARY WEAPON"
		'
		'tb_jVSwitchWeapon
		'
		Me.tb_jVSwitchWeapon.Location = New System.Drawing.Point(410, 505)
		Me.tb_jVSwitchWeapon.Name = "tb_jVSwitchWeapon"
		Me.tb_jVSwitchWeapon.ReadOnly = True
		Me.tb_jVSwitchWeapon.Size = New System.Drawing.Size(100, 20)
		Me.tb_jVSwitchWeapon.TabIndex = 265
		'
		'tb_mVSwitchWeapon
		'
		Me.tb_mVSwitchWeapon.Enabled = False
		Me.tb_mVSwitchWeapon.Location = New System.Drawing.Point(304, 505)
		Me.tb_mVSwitchWeapon.Name = "tb_mVSwitchWeapon"
		Me.tb_mVSwitchWeapon.ReadOnly = True
		Me.tb_mVSwitchWeapon.Size = New System.Drawing.Size(100, 20)
		Me.tb_mVSwitchWeapon.TabIndex = 264
		'
		'tb_KVSwitchWeapon
		'
		Me.tb_KVSwitchWeapon.Enabled = False
		Me.tb_KVSwitchWeapon.Location = New System.Drawing.Point(198, 505)
		Me.tb_KVSwitchWeapon.Name = "tb_KVSwitchWeapon"
		Me.tb_KVSwitchWeapon.ReadOnly = True
		Me.tb_KVSwitchWeapon.Size = New System.Drawing.Size(100, 20)
		Me.tb_KVSwitchWeapon.TabIndex = 263
		'
		'Label96
		'
		Me.Label96.AutoSize = True
		Me.Label96.ForeColor = System.Drawing.Color.White
		Me.Label96.Location = New System.Drawing.Point(3, 508)
		Me.Label96.Name = "Label96"
		Me.Label96.Size = New System.Drawing.Size(101, 13)
		Me.Label96.TabIndex = 262
		Me.Label96.Text = "SWITCH WEAPON"
		'
		'tb_jVReload
		'
		Me.tb_jVReload.Location = New System.Drawing.Point(410, 479)
		Me.tb_jVReload.Name = "tb_jVReload"
		Me.tb_jVReload.ReadOnly = True
		Me.tb_jVReload.Size = New System.Drawing.Size(100, 20)
		Me.tb_jVReload.TabIndex = 261
		'
		'tb_mVReload
		'
		Me.tb_mVReload.Enabled = False
		Me.tb_mVReload.Location = New System.Drawing.Point(304, 479)
		Me.tb_mVReload.Name = "tb_mVReload"
		Me.tb_mVReload.ReadOnly = True
		Me.tb_mVReload.Size = New System.Drawing.Size(100, 20)
		Me.tb_mVReload.TabIndex = 260
		'
		'tb_kVReload
		'
		Me.tb_kVReload.Enabled = False
		Me.tb_kVReload.Location = New System.Drawing.Point(198, 479)
		Me.tb_kVReload.Name = "tb_kVReload"
		Me.tb_kVReload.ReadOnly = True
		Me.tb_kVReload.Size = New System.Drawing.Size(100, 20)
		Me.tb_kVReload.TabIndex = 259
		'
		'Label97
		'
		Me.Label97.AutoSize = True
		Me.Label97.ForeColor = System.Drawing.Color.White
		Me.Label97.Location = New System.Drawing.Point(3, 482)
		Me.Label97.Name = "Label97"
		Me.Label97.Size = New System.Drawing.Size(51, 13)
		Me.Label97.TabIndex = 258
		Me.Label97.Text = "RELOAD"
		'
		'tb_jVZoom
		'
		Me.tb_jVZoom.Location = New System.Drawing.Point(410, 453)
		Me.tb_jVZoom.Name = "tb_jVZoom"
		Me.tb_jVZoom.ReadOnly = True
		Me.tb_jVZoom.Size = New System.Drawing.Size(100, 20)
		Me.tb_jVZoom.TabIndex = 257
		'
		'tb_mVZoom
		'
		Me.tb_mVZoom.Enabled = False
		Me.tb_mVZoom.Location = New System.Drawing.Point(304, 453)
		Me.tb_mVZoom.Name = "tb_mVZoom"
		Me.tb_mVZoom.ReadOnly = True
		Me.tb_mVZoom.Size = New System.Drawing.Size(100, 20)
		Me.tb_mVZoom.TabIndex = 256
		'
		'tb_kVZoom
		'
		Me.tb_kVZoom.Enabled = False
		Me.tb_kVZoom.Location = New System.Drawing.Point(198, 453)
		Me.tb_kVZoom.Name = "tb_kVZoom"
		Me.tb_kVZoom.ReadOnly = True
		Me.tb_kVZoom.Size = New System.Drawing.Size(100, 20)
		Me.tb_kVZoom.TabIndex = 255
		'
		'Label98
		'
		Me.Label98.AutoSize = True
		Me.Label98.ForeColor = System.Drawing.Color.White
		Me.Label98.Location = New System.Drawing.Point(3, 456)
		Me.Label98.Name = "Label98"
		Me.Label98.Size = New System.Drawing.Size(39, 13)
		Me.Label98.TabIndex = 254
		Me.Label98.Text = "ZOOM"
		'
		'tb_jVFire
		'
		Me.tb_jVFire.Location = New System.Drawing.Point(410, 427)
		Me.tb_jVFire.Name = "tb_jVFire"
		Me.tb_jVFire.ReadOnly = True
		Me.tb_jVFire.Size = New System.Drawing.Size(100, 20)
		Me.tb_jVFire.TabIndex = 253
		'
		'tb_mVFire
		'
		Me.tb_mVFire.Enabled = False
		Me.tb_mVFire.Location = New System.Drawing.Point(304, 427)
		Me.tb_mVFire.Name = "tb_mVFire"
		Me.tb_mVFire.ReadOnly = True
		Me.tb_mVFire.Size = New System.Drawing.Size(100, 20)
		Me.tb_mVFire.TabIndex = 252
		'
		'tb_kVFire
		'
		Me.tb_kVFire.Enabled = False
		Me.tb_kVFire.Location = New System.Drawing.Point(198, 427)
		Me.tb_kVFire.Name = "tb_kVFire"
		Me.tb_kVFire.ReadOnly = True
		Me.tb_kVFire.Size = New System.Drawing.Size(100, 20)
		Me.tb_kVFire.TabIndex = 251
		'
		'Label99
		'
		Me.Label99.AutoSize = True
		Me.Label99.ForeColor = System.Drawing.Color.White
		Me.Label99.Location = New System.Drawing.Point(3, 430)
		Me.Label99.Name = "Label99"
		Me.Label99.Size = New System.Drawing.Size(31, 13)
		Me.Label99.TabIndex = 250
		Me.Label99.Text = "FIRE"
		'
		'tb_jFreelookLeft
		'
		Me.tb_jFreelookLeft.Location = New System.Drawing.Point(410, 401)
		Me.tb_jFreelookLeft.Name = "tb_jFreelookLeft"
		Me.tb_jFreelookLeft.ReadOnly = True
		Me.tb_jFreelookLeft.Size = New System.Drawing.Size(100, 20)
		Me.tb_jFreelookLeft.TabIndex = 249
		'
		'tb_mVFreelookLeft
		'
		Me.tb_mVFreelookLeft.Enabled = False
		Me.tb_mVFreelookLeft.Location = New System.Drawing.Point(304, 401)
		Me.tb_mVFreelookLeft.Name = "tb_mVFreelookLeft"
		Me.tb_mVFreelookLeft.ReadOnly = True
		Me.tb_mVFreelookLeft.Size = New System.Drawing.Size(100, 20)
		Me.tb_mVFreelookLeft.TabIndex = 248
		'
		'tb_kVFreelookLeft
		'
		Me.tb_kVFreelookLeft.Enabled = False
		Me.tb_kVFreelookLeft.Location = New System.Drawing.Point(198, 401)
		Me.tb_kVFreelookLeft.Name = "tb_kVFreelookLeft"
		Me.tb_kVFreelookLeft.ReadOnly = True
		Me.tb_kVFreelookLeft.Size = New System.Drawing.Size(100, 20)
		Me.tb_kVFreelookLeft.TabIndex = 247
		'
		'Label79
		'
		Me.Label79.AutoSize = True
		Me.Label79.ForeColor = System.Drawing.Color.White
		Me.Label79.Location = New System.Drawing.Point(3, 404)
		Me.Label79.Name = "Label79"
		Me.Label79.Size = New System.Drawing.Size(93, 13)
		Me.Label79.TabIndex = 246
		Me.Label79.Text = "FREELOOK LEFT"
		'
		'tb_jFreelookRight
		'
		Me.tb_jFreelookRight.Location = New System.Drawing.Point(410, 375)
		Me.tb_jFreelookRight.Name = "tb_jFreelookRight"
		Me.tb_jFreelookRight.ReadOnly = True
		Me.tb_jFreelookRight.Size = New System.Drawing.Size(100, 20)
		Me.tb_jFreelookRight.TabIndex = 245
		'
		'tb_mVFreelookRight
		'
		Me.tb_mVFreelookRight.Enabled = False
		Me.tb_mVFreelookRight.Location = New System.Drawing.Point(304, 375)
		Me.tb_mVFreelookRight.Name = "tb_mVFreelookRight"
		Me.tb_mVFreelookRight.ReadOnly = True
		Me.tb_mVFreelookRight.Size = New System.Drawing.Size(100, 20)
		Me.tb_mVFreelookRight.TabIndex = 244
		'
		'tb_kvFreelookRight
		'
		Me.tb_kvFreelookRight.Enabled = False
		Me.tb_kvFreelookRight.Location = New System.Drawing.Point(198, 375)
		Me.tb_kvFreelookRight.Name = "tb_kvFreelookRight"
		Me.tb_kvFreelookRight.ReadOnly = True
		Me.tb_kvFreelookRight.Size = New System.Drawing.Size(100, 20)
		Me.tb_kvFreelookRight.TabIndex = 243
		'
		'Label80
		'
		Me.Label80.AutoSize = True
		Me.Label80.ForeColor = System.Drawing.Color.White
		Me.Label80.Location = New System.Drawing.Point(3, 378)
		Me.Label80.Name = "Label80"
		Me.Label80.Size = New System.Drawing.Size(108, 13)
		Me.Label80.TabIndex = 242
		Me.Label80.Text = "FREEELOOK RIGHT"
		'
		'tb_jFreelookDown
		'
		Me.tb_jFreelookDown.Location = New System.Drawing.Point(410, 349)
		Me.tb_jFreelookDown.Name = "tb_jFreelookDown"
		Me.tb_jFreelookDown.ReadOnly = True
		Me.tb_jFreelookDown.Size = New System.Drawing.Size(100, 20)
		Me.tb_jFreelookDown.TabIndex = 241
		'
		'tb_mVFreelookDown
		'
		Me.tb_mVFreelookDown.Enabled = False
		Me.tb_mVFreelookDown.Location = New System.Drawing.Point(304, 349)
		Me.tb_mVFreelookDown.Name = "tb_mVFreelookDown"
		Me.tb_mVFreelookDown.ReadOnly = True
		Me.tb_mVFreelookDown.Size = New System.Drawing.Size(100, 20)
		Me.tb_mVFreelookDown.TabIndex = 240
		'
		'tb_kvFreelookDown
		'
		Me.tb_kvFreelookDown.Enabled = False
		Me.tb_kvFreelookDown.Location = New System.Drawing.Point(198, 349)
		Me.tb_kvFreelookDown.Name = "tb_kvFreelookDown"
		Me.tb_kvFreelookDown.ReadOnly = True
		Me.tb_kvFreelookDown.Size = New System.Drawing.Size(100, 20)
		Me.tb_kvFreelookDown.TabIndex = 239
		'
		'Label81
		'
		Me.Label81.AutoSize = True
		Me.Label81.ForeColor = System.Drawing.Color.White
		Me.Label81.Location = New System.Drawing.Point(3, 352)
		Me.Label81.Name = "Label81"
		Me.Label81.Size = New System.Drawing.Size(102, 13)
		Me.Label81.TabIndex = 238
		Me.Label81.Text = "FREELOOK DOWN"
		'
		'tb_jFreelookUp
		'
		Me.tb_jFreelookUp.Location = New System.Drawing.Point(410, 323)
		Me.tb_jFreelookUp.Name = "tb_jFreelookUp"
		Me.tb_jFreelookUp.ReadOnly = True
		Me.tb_jFreelookUp.Size = New System.Drawing.Size(100, 20)
		Me.tb_jFreelookUp.TabIndex = 237
		'
		'tb_mVFreelookUp
		'
		Me.tb_mVFreelookUp.Enabled = False
		Me.tb_mVFreelookUp.Location = New System.Drawing.Point(304, 323)
		Me.tb_mVFreelookUp.Name = "tb_mVFreelookUp"
		Me.tb_mVFreelookUp.ReadOnly = True
		Me.tb_mVFreelookUp.Size = New System.Drawing.Size(100, 20)
		Me.tb_mVFreelookUp.TabIndex = 236
		'
		'tb_kvFreelookUp
		'
		Me.tb_kvFreelookUp.Enabled = False
		Me.tb_kvFreelookUp.Location = New System.Drawing.Point(198, 323)
		Me.tb_kvFreelookUp.Name = "tb_kvFreelookUp"
		Me.tb_kvFreelookUp.ReadOnly = True
		Me.tb_kvFreelookUp.Size = New System.Drawing.Size(100, 20)
		Me.tb_kvFreelookUp.TabIndex = 235
		'
		'Label82
		'
		Me.Label82.AutoSize = True
		Me.Label82.ForeColor = System.Drawing.Color.White
		Me.Label82.Location = New System.Drawing.Point(3, 326)
		Me.Label82.Name = "Label82"
		Me.Label82.Size = New System.Drawing.Size(82, 13)
		Me.Label82.TabIndex = 234
		Me.Label82.Text = "FREELOOK UP"
		'
		'tb_jCrawlspeedHold
		'
		Me.tb_jCrawlspeedHold.Location = New System.Drawing.Point(410, 271)
		Me.tb_jCrawlspeedHold.Name = "tb_jCrawlspeedHold"
		Me.tb_jCrawlspeedHold.ReadOnly = True
		Me.tb_jCrawlspeedHold.Size = New System.Drawing.Size(100, 20)
		Me.tb_jCrawlspeedHold.TabIndex = 233
		'
		'tb_mVCrawlspeedHold
		'
		Me.tb_mVCrawlspeedHold.Enabled = False
		Me.tb_mVCrawlspeedHold.Location = New System.Drawing.Point(304, 271)
		Me.tb_mVCrawlspeedHold.Name = "tb_mVCrawlspeedHold"
		Me.tb_mVCrawlspeedHold.ReadOnly = True
		Me.tb_mVCrawlspeedHold.Size = New System.Drawing.Size(100, 20)
		Me.tb_mVCrawlspeedHold.TabIndex = 232
		'
		'tb_kvCrawlspeedHold
		'
		Me.tb_kvCrawlspeedHold.Enabled = False
		Me.tb_kvCrawlspeedHold.Location = New System.Drawing.Point(198, 271)
		Me.tb_kvCrawlspeedHold.Name = "tb_kvCrawlspeedHold"
		Me.tb_kvCrawlspeedHold.ReadOnly = True
		Me.tb_kvCrawlspeedHold.Size = New System.Drawing.Size(100, 20)
		Me.tb_kvCrawlspeedHold.TabIndex = 231
		'
		'Label83
		'
		Me.Label83.AutoSize = True
		Me.Label83.ForeColor = System.Drawing.Color.White
		Me.Label83.Location = New System.Drawing.Point(3, 274)
		Me.Label83.Name = "Label83"
		Me.Label83.Size = New System.Drawing.Size(121, 13)
		Me.Label83.TabIndex = 230
		Me.Label83.Text = "CRAWLSPEED (HOLD)"
		'
		'tb_jBoostHold
		'
		Me.tb_jBoostHold.Location = New System.Drawing.Point(410, 245)
		Me.tb_jBoostHold.Name = "tb_jBoostHold"
		Me.tb_jBoostHold.ReadOnly = True
		Me.tb_jBoostHold.Size = New System.Drawing.Size(100, 20)
		Me.tb_jBoostHold.TabIndex = 229
		'
		'tb_mVBoostHold
		'
		Me.tb_mVBoostHold.Enabled = False
		Me.tb_mVBoostHold.Location = New System.Drawing.Point(304, 245)
		Me.tb_mVBoostHold.Name = "tb_mVBoostHold"
		Me.tb_mVBoostHold.ReadOnly = True
		Me.tb_mVBoostHold.Size = New System.Drawing.Size(100, 20)
		Me.tb_mVBoostHold.TabIndex = 228
		'
		'tb_kvBoostHold
		'
		Me.tb_kvBoostHold.Enabled = False
		Me.tb_kvBoostHold.Location = New System.Drawing.Point(198, 245)
		Me.tb_kvBoostHold.Name = "tb_kvBoostHold"
		Me.tb_kvBoostHold.ReadOnly = True
		Me.tb_kvBoostHold.Size = New System.Drawing.Size(100, 20)
		Me.tb_kvBoostHold.TabIndex = 227
		'
		'Label84
		'
		Me.Label84.AutoSize = True
		Me.Label84.ForeColor = System.Drawing.Color.White
		Me.Label84.Location = New System.Drawing.Point(3, 248)
		Me.Label84.Name = "Label84"
		Me.Label84.Size = New System.Drawing.Size(83, 13)
		Me.Label84.TabIndex = 226
		Me.Label84.Text = "BOOST (HOLD)"
		'
		'tb_jAimLeft
		'
		Me.tb_jAimLeft.Location = New System.Drawing.Point(410, 219)
		Me.tb_jAimLeft.Name = "tb_jAimLeft"
		Me.tb_jAimLeft.ReadOnly = True
		Me.tb_jAimLeft.Size = New System.Drawing.Size(100, 20)
		Me.tb_jAimLeft.TabIndex = 225
		'
		'tb_mVAimLeft
		'
		Me.tb_mVAimLeft.Enabled = False
		Me.tb_mVAimLeft.Location = New System.Drawing.Point(304, 219)
		Me.tb_mVAimLeft.Name = "tb_mVAimLeft"
		Me.tb_mVAimLeft.ReadOnly = True
		Me.tb_mVAimLeft.Size = New System.Drawing.Size(100, 20)
		Me.tb_mVAimLeft.TabIndex = 224
		'
		'tb_kvAimLeft
		'
		Me.tb_kvAimLeft.Enabled = False
		Me.tb_kvAimLeft.Location = New System.Drawing.Point(198, 219)
		Me.tb_kvAimLeft.Name = "tb_kvAimLeft"
		Me.tb_kvAimLeft.ReadOnly = True
		Me.tb_kvAimLeft.Size = New System.Drawing.Size(100, 20)
		Me.tb_kvAimLeft.TabIndex = 223
		'
		'Label85
		'
		Me.Label85.AutoSize = True
		Me.Label85.ForeColor = System.Drawing.Color.White
		Me.Label85.Location = New System.Drawing.Point(3, 222)
		Me.Label85.Name = "Label85"
		Me.Label85.Size = New System.Drawing.Size(55, 13)
		Me.Label85.TabIndex = 222
		Me.Label85.Text = "AIM LEFT"
		'
		'tb_jAimRight
		'
		Me.tb_jAimRight.Location = New System.Drawing.Point(410, 193)
		Me.tb_jAimRight.Name = "tb_jAimRight"
		Me.tb_jAimRight.ReadOnly = True
		Me.tb_jAimRight.Size = New System.Drawing.Size(100, 20)
		Me.tb_jAimRight.TabIndex = 221
		'
		'tb_mVAimRight
		'
		Me.tb_mVAimRight.Enabled = False
		Me.tb_mVAimRight.Location = New System.Drawing.Point(304, 193)
		Me.tb_mVAimRight.Name = "tb_mVAimRight"
		Me.tb_mVAimRight.ReadOnly = True
		Me.tb_mVAimRight.Size = New System.Drawing.Size(100, 20)
		Me.tb_mVAimRight.TabIndex = 220
		'
		'tb_kvAimRight
		'
		Me.tb_kvAimRight.Enabled = False
		Me.tb_kvAimRight.Location = New System.Drawing.Point(198, 193)
		Me.tb_kvAimRight.Name = "tb_kvAimRight"
		Me.tb_kvAimRight.ReadOnly = True
		Me.tb_kvAimRight.Size = New System.Drawing.Size(100, 20)
		Me.tb_kvAimRight.TabIndex = 219
		'
		'Label78
		'
		Me.Label78.AutoSize = True
		Me.Label78.ForeColor = System.Drawing.Color.White
		Me.Label78.Location = New System.Drawing.Point(3, 196)
		Me.Label78.Name = "Label78"
		Me.Label78.Size = New System.Drawing.Size(63, 13)
		Me.Label78.TabIndex = 218
		Me.Label78.Text = "AIM RIGHT"
		'
		'tb_jAimDown
		'
		Me.tb_jAimDown.Location = New System.Drawing.Point(410, 167)
		Me.tb_jAimDown.Name = "tb_jAimDown"
		Me.tb_jAimDown.ReadOnly = True
		Me.tb_jAimDown.Size = New System.Drawing.Size(100, 20)
		Me.tb_jAimDown.TabIndex = 217
		'
		'tb_mVAimDown
		'
		Me.tb_mVAimDown.Enabled = False
		Me.tb_mVAimDown.Location = New System.Drawing.Point(304, 167)
		Me.tb_mVAimDown.Name = "tb_mVAimDown"
		Me.tb_mVAimDown.ReadOnly = True
		Me.tb_mVAimDown.Size = New System.Drawing.Size(100, 20)
		Me.tb_mVAimDown.TabIndex = 216
		'
		'tb_kvAimDown
		'
		Me.tb_kvAimDown.Enabled = False
		Me.tb_kvAimDown.Location = New System.Drawing.Point(198, 167)
		Me.tb_kvAimDown.Name = "tb_kvAimDown"
		Me.tb_kvAimDown.ReadOnly = True
		Me.tb_kvAimDown.Size = New System.Drawing.Size(100, 20)
		Me.tb_kvAimDown.TabIndex = 215
		'
		'Label77
		'
		Me.Label77.AutoSize = True
		Me.Label77.ForeColor = System.Drawing.Color.White
		Me.Label77.Location = New System.Drawing.Point(3, 170)
		Me.Label77.Name = "Label77"
		Me.Label77.Size = New System.Drawing.Size(64, 13)
		Me.Label77.TabIndex = 214
		Me.Label77.Text = "AIM DOWN"
		'
		'tb_jAimUp
		'
		Me.tb_jAimUp.Location = New System.Drawing.Point(410, 141)
		Me.tb_jAimUp.Name = "tb_jAimUp"
		Me.tb_jAimUp.ReadOnly = True
		Me.tb_jAimUp.Size = New System.Drawing.Size(100, 20)
		Me.tb_jAimUp.TabIndex = 213
		'
		'tb_mVAimUp
		'
		Me.tb_mVAimUp.Enabled = False
		Me.tb_mVAimUp.Location = New System.Drawing.Point(304, 141)
		Me.tb_mVAimUp.Name = "tb_mVAimUp"
		Me.tb_mVAimUp.ReadOnly = True
		Me.tb_mVAimUp.Size = New System.Drawing.Size(100, 20)
		Me.tb_mVAimUp.TabIndex = 212
		'
		'tb_kvAimUp
		'
		Me.tb_kvAimUp.Enabled = False
		Me.tb_kvAimUp.Location = New System.Drawing.Point(198, 141)
		Me.tb_kvAimUp.Name = "tb_kvAimUp"
		Me.tb_kvAimUp.ReadOnly = True
		Me.tb_kvAimUp.Size = New System.Drawing.Size(100, 20)
		Me.tb_kvAimUp.TabIndex = 211
		'
		'Label76
		'
		Me.Label76.AutoSize = True
		Me.Label76.ForeColor = System.Drawing.Color.White
		Me.Label76.Location = New System.Drawing.Point(3, 144)
		Me.Label76.Name = "Label76"
		Me.Label76.Size = New System.Drawing.Size(44, 13)
		Me.Label76.TabIndex = 210
		Me.Label76.Text = "AIM UP"
		'
		'tb_jSteerLeft
		'
		Me.tb_jSteerLeft.Location = New System.Drawing.Point(410, 115)
		Me.tb_jSteerLeft.Name = "tb_jSteerLeft"
		Me.tb_jSteerLeft.ReadOnly = True
		Me.tb_jSteerLeft.Size = New System.Drawing.Size(100, 20)
		Me.tb_jSteerLeft.TabIndex = 209
		'
		'tb_mVSteerLeft
		'
		Me.tb_mVSteerLeft.Enabled = False
		Me.tb_mVSteerLeft.Location = New System.Drawing.Point(304, 115)
		Me.tb_mVSteerLeft.Name = "tb_mVSteerLeft"
		Me.tb_mVSteerLeft.ReadOnly = True
		Me.tb_mVSteerLeft.Size = New System.Drawing.Size(100, 20)
		Me.tb_mVSteerLeft.TabIndex = 208
		'
		'tb_kVSteerLeft
		'
		Me.tb_kVSteerLeft.Enabled = False
		Me.tb_kVSteerLeft.Location = New System.Drawing.Point(198, 115)
		Me.tb_kVSteerLeft.Name = "tb_kVSteerLeft"
		Me.tb_kVSteerLeft.ReadOnly = True
		Me.tb_kVSteerLeft.Size = New System.Drawing.Size(100, 20)
		Me.tb_kVSteerLeft.TabIndex = 207
		'
		'Label75
		'
		Me.Label75.AutoSize = True
		Me.Label75.ForeColor = System.Drawing.Color.White
		Me.Label75.Location = New System.Drawing.Point(3, 118)
		Me.Label75.Name = "Label75"
		Me.Label75.Size = New System.Drawing.Size(72, 13)
		Me.Label75.TabIndex = 206
		Me.Label75.Text = "STEER LEFT"
		'
		'tb_jSteerRight
		'
		Me.tb_jSteerRight.Location = New System.Drawing.Point(410, 89)
		Me.tb_jSteerRight.Name = "tb_jSteerRight"
		Me.tb_jSteerRight.ReadOnly = True
		Me.tb_jSteerRight.Size = New System.Drawing.Size(100, 20)
		Me.tb_jSteerRight.TabIndex = 205
		'
		'tb_mVSteerRight
		'
		Me.tb_mVSteerRight.Enabled = False
		Me.tb_mVSteerRight.Location = New System.Drawing.Point(304, 89)
		Me.tb_mVSteerRight.Name = "tb_mVSteerRight"
		Me.tb_mVSteerRight.ReadOnly = True
		Me.tb_mVSteerRight.Size = New System.Drawing.Size(100, 20)
		Me.tb_mVSteerRight.TabIndex = 204
		'
		'tb_kVSteerRight
		'
		Me.tb_kVSteerRight.Enabled = False
		Me.tb_kVSteerRight.Location = New System.Drawing.Point(198, 89)
		Me.tb_kVSteerRight.Name = "tb_kVSteerRight"
		Me.tb_kVSteerRight.ReadOnly = True
		Me.tb_kVSteerRight.Size = New System.Drawing.Size(100, 20)
		Me.tb_kVSteerRight.TabIndex = 203
		'
		'Label74
		'
		Me.Label74.AutoSize = True
		Me.Label74.ForeColor = System.Drawing.Color.White
		Me.Label74.Location = New System.Drawing.Point(3, 92)
		Me.Label74.Name = "Label74"
		Me.Label74.Size = New System.Drawing.Size(80, 13)
		Me.Label74.TabIndex = 202
		Me.Label74.Text = "STEER RIGHT"
		'
		'tb_jVBrakeReverse
		'
		Me.tb_jVBrakeReverse.Location = New System.Drawing.Point(410, 63)
		Me.tb_jVBrakeReverse.Name = "tb_jVBrakeReverse"
		Me.tb_jVBrakeReverse.ReadOnly = True
		Me.tb_jVBrakeReverse.Size = New System.Drawing.Size(100, 20)
		Me.tb_jVBrakeReverse.TabIndex = 201
		'
		'tb_mVBrakeReverse
		'
		Me.tb_mVBrakeReverse.Enabled = False
		Me.tb_mVBrakeReverse.Location = New System.Drawing.Point(304, 63)
		Me.tb_mVBrakeReverse.Name = "tb_mVBrakeReverse"
		Me.tb_mVBrakeReverse.ReadOnly = True
	End Sub

End Class
