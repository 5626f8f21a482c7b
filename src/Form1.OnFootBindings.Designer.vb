Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeOnFootBindings()

        '
        'tb_mEnterExitVehicle
        '
        Me.tb_mEnterExitVehicle.ReadOnly = True
        Me.tb_mEnterExitVehicle.Size = New System.Drawing.Size(100, 20)
        Me.tb_mEnterExitVehicle.TabIndex = 59
        '
        'tb_mInteract
        '
        Me.tb_mInteract.Enabled = False
        Me.tb_mInteract.Location = New System.Drawing.Point(307, 976)
        Me.tb_mInteract.Name = "tb_mInteract"
        Me.tb_mInteract.ReadOnly = True
        Me.tb_mInteract.Size = New System.Drawing.Size(100, 20)
        Me.tb_mInteract.TabIndex = 56
        '
        'tb_mToggleGadget2
        '
        Me.tb_mToggleGadget2.Enabled = False
        Me.tb_mToggleGadget2.Location = New System.Drawing.Point(307, 950)
        Me.tb_mToggleGadget2.Name = "tb_mToggleGadget2"
        Me.tb_mToggleGadget2.ReadOnly = True
        Me.tb_mToggleGadget2.Size = New System.Drawing.Size(100, 20)
        Me.tb_mToggleGadget2.TabIndex = 53
        '
        'tb_mToggleGadget1
        '
        Me.tb_mToggleGadget1.Enabled = False
        Me.tb_mToggleGadget1.Location = New System.Drawing.Point(307, 924)
        Me.tb_mToggleGadget1.Name = "tb_mToggleGadget1"
        Me.tb_mToggleGadget1.ReadOnly = True
        Me.tb_mToggleGadget1.Size = New System.Drawing.Size(100, 20)
        Me.tb_mToggleGadget1.TabIndex = 54
        '
        'tb_mToggleUnderslungWeapon
        '
        Me.tb_mToggleUnderslungWeapon.Enabled = False
        Me.tb_mToggleUnderslungWeapon.Location = New System.Drawing.Point(307, 898)
        Me.tb_mToggleUnderslungWeapon.Name = "tb_mToggleUnderslungWeapon"
        Me.tb_mToggleUnderslungWeapon.ReadOnly = True
        Me.tb_mToggleUnderslungWeapon.Size = New System.Drawing.Size(100, 20)
        Me.tb_mToggleUnderslungWeapon.TabIndex = 55
        '
        'tb_mTogglePrimaryWeapon
        '
        Me.tb_mTogglePrimaryWeapon.Enabled = False
        Me.tb_mTogglePrimaryWeapon.Location = New System.Drawing.Point(307, 872)
        Me.tb_mTogglePrimaryWeapon.Name = "tb_mTogglePrimaryWeapon"
        Me.tb_mTogglePrimaryWeapon.ReadOnly = True
        Me.tb_mTogglePrimaryWeapon.Size = New System.Drawing.Size(100, 20)
        Me.tb_mTogglePrimaryWeapon.TabIndex = 60
        '
        'tb_mToggleWeaponLight
        '
        Me.tb_mToggleWeaponLight.Enabled = False
        Me.tb_mToggleWeaponLight.Location = New System.Drawing.Point(307, 846)
        Me.tb_mToggleWeaponLight.Name = "tb_mToggleWeaponLight"
        Me.tb_mToggleWeaponLight.ReadOnly = True
        Me.tb_mToggleWeaponLight.Size = New System.Drawing.Size(100, 20)
        Me.tb_mToggleWeaponLight.TabIndex = 65
        '
        'tb_mCycleFiremode
        '
        Me.tb_mCycleFiremode.Enabled = False
        Me.tb_mCycleFiremode.Location = New System.Drawing.Point(307, 820)
        Me.tb_mCycleFiremode.Name = "tb_mCycleFiremode"
        Me.tb_mCycleFiremode.ReadOnly = True
        Me.tb_mCycleFiremode.Size = New System.Drawing.Size(100, 20)
        Me.tb_mCycleFiremode.TabIndex = 66
        '
        'tb_mThrowGrenade
        '
        Me.tb_mThrowGrenade.Enabled = False
        Me.tb_mThrowGrenade.Location = New System.Drawing.Point(307, 794)
        Me.tb_mThrowGrenade.Name = "tb_mThrowGrenade"
        Me.tb_mThrowGrenade.ReadOnly = True
        Me.tb_mThrowGrenade.Size = New System.Drawing.Size(100, 20)
        Me.tb_mThrowGrenade.TabIndex = 67
        '
        'tb_mMeleeAttack
        '
        Me.tb_mMeleeAttack.Enabled = False
        Me.tb_mMeleeAttack.Location = New System.Drawing.Point(307, 768)
        Me.tb_mMeleeAttack.Name = "tb_mMeleeAttack"
        Me.tb_mMeleeAttack.ReadOnly = True
        Me.tb_mMeleeAttack.Size = New System.Drawing.Size(100, 20)
        Me.tb_mMeleeAttack.TabIndex = 64
        '
        'tb_mSelectKnife
        '
        Me.tb_mSelectKnife.Enabled = False
        Me.tb_mSelectKnife.Location = New System.Drawing.Point(307, 742)
        Me.tb_mSelectKnife.Name = "tb_mSelectKnife"
        Me.tb_mSelectKnife.ReadOnly = True
        Me.tb_mSelectKnife.Size = New System.Drawing.Size(100, 20)
        Me.tb_mSelectKnife.TabIndex = 61
        '
        'tb_mSelectGrenade
        '
        Me.tb_mSelectGrenade.Enabled = False
        Me.tb_mSelectGrenade.Location = New System.Drawing.Point(307, 716)
        Me.tb_mSelectGrenade.Name = "tb_mSelectGrenade"
        Me.tb_mSelectGrenade.ReadOnly = True
        Me.tb_mSelectGrenade.Size = New System.Drawing.Size(100, 20)
        Me.tb_mSelectGrenade.TabIndex = 62
        '
        'tb_mSelectGadget2
        '
        Me.tb_mSelectGadget2.Enabled = False
        Me.tb_mSelectGadget2.Location = New System.Drawing.Point(307, 690)
        Me.tb_mSelectGadget2.Name = "tb_mSelectGadget2"
        Me.tb_mSelectGadget2.ReadOnly = True
        Me.tb_mSelectGadget2.Size = New System.Drawing.Size(100, 20)
        Me.tb_mSelectGadget2.TabIndex = 63
        '
        'tb_mSelectGadget1
        '
        Me.tb_mSelectGadget1.Enabled = False
        Me.tb_mSelectGadget1.Location = New System.Drawing.Point(307, 664)
        Me.tb_mSelectGadget1.Name = "tb_mSelectGadget1"
        Me.tb_mSelectGadget1.ReadOnly = True
        Me.tb_mSelectGadget1.Size = New System.Drawing.Size(100, 20)
        Me.tb_mSelectGadget1.TabIndex = 52
        '
        'tb_mSelectUnderslungWeapon
        '
        Me.tb_mSelectUnderslungWeapon.Enabled = False
        Me.tb_mSelectUnderslungWeapon.Location = New System.Drawing.Point(307, 638)
        Me.tb_mSelectUnderslungWeapon.Name = "tb_mSelectUnderslungWeapon"
        Me.tb_mSelectUnderslungWeapon.ReadOnly = True
        Me.tb_mSelectUnderslungWeapon.Size = New System.Drawing.Size(100, 20)
        Me.tb_mSelectUnderslungWeapon.TabIndex = 51
        '
        'tb_mSelectSecondaryWeapon
        '
        Me.tb_mSelectSecondaryWeapon.Enabled = False
        Me.tb_mSelectSecondaryWeapon.Location = New System.Drawing.Point(307, 612)
        Me.tb_mSelectSecondaryWeapon.Name = "tb_mSelectSecondaryWeapon"
        Me.tb_mSelectSecondaryWeapon.ReadOnly = True
        Me.tb_mSelectSecondaryWeapon.Size = New System.Drawing.Size(100, 20)
        Me.tb_mSelectSecondaryWeapon.TabIndex = 49
        '
        'tb_mSelectPrimaryWeapon
        '
        Me.tb_mSelectPrimaryWeapon.Enabled = False
        Me.tb_mSelectPrimaryWeapon.Location = New System.Drawing.Point(307, 586)
        Me.tb_mSelectPrimaryWeapon.Name = "tb_mSelectPrimaryWeapon"
        Me.tb_mSelectPrimaryWeapon.ReadOnly = True
        Me.tb_mSelectPrimaryWeapon.Size = New System.Drawing.Size(100, 20)
        Me.tb_mSelectPrimaryWeapon.TabIndex = 48
        '
        'tb_mReload
        '
        Me.tb_mReload.Enabled = False
        Me.tb_mReload.Location = New System.Drawing.Point(307, 508)
        Me.tb_mReload.Name = "tb_mReload"
        Me.tb_mReload.ReadOnly = True
        Me.tb_mReload.Size = New System.Drawing.Size(100, 20)
        Me.tb_mReload.TabIndex = 34
        '
        'tb_mZoom
        '
        Me.tb_mZoom.Enabled = False
        Me.tb_mZoom.Location = New System.Drawing.Point(307, 482)
        Me.tb_mZoom.Name = "tb_mZoom"
        Me.tb_mZoom.ReadOnly = True
        Me.tb_mZoom.Size = New System.Drawing.Size(100, 20)
        Me.tb_mZoom.TabIndex = 33
        '
        'tb_mFire
        '
        Me.tb_mFire.Enabled = False
        Me.tb_mFire.Location = New System.Drawing.Point(307, 456)
        Me.tb_mFire.Name = "tb_mFire"
        Me.tb_mFire.ReadOnly = True
        Me.tb_mFire.Size = New System.Drawing.Size(100, 20)
        Me.tb_mFire.TabIndex = 35
        '
        'tb_mCrouchPronehold
        '
        Me.tb_mCrouchPronehold.Enabled = False
        Me.tb_mCrouchPronehold.Location = New System.Drawing.Point(307, 430)
        Me.tb_mCrouchPronehold.Name = "tb_mCrouchPronehold"
        Me.tb_mCrouchPronehold.ReadOnly = True
        Me.tb_mCrouchPronehold.Size = New System.Drawing.Size(100, 20)
        Me.tb_mCrouchPronehold.TabIndex = 36
        '
        'tb_mProne
        '
        Me.tb_mProne.Enabled = False
        Me.tb_mProne.Location = New System.Drawing.Point(307, 404)
        Me.tb_mProne.Name = "tb_mProne"
        Me.tb_mProne.ReadOnly = True
        Me.tb_mProne.Size = New System.Drawing.Size(100, 20)
        Me.tb_mProne.TabIndex = 29
        '
        'tb_mCrouchToggle
        '
        Me.tb_mCrouchToggle.Enabled = False
        Me.tb_mCrouchToggle.Location = New System.Drawing.Point(307, 378)
        Me.tb_mCrouchToggle.Name = "tb_mCrouchToggle"
        Me.tb_mCrouchToggle.ReadOnly = True
        Me.tb_mCrouchToggle.Size = New System.Drawing.Size(100, 20)
        Me.tb_mCrouchToggle.TabIndex = 28
        '
        'tb_mCrouchHold
        '
        Me.tb_mCrouchHold.Enabled = False
        Me.tb_mCrouchHold.Location = New System.Drawing.Point(307, 352)
        Me.tb_mCrouchHold.Name = "tb_mCrouchHold"
        Me.tb_mCrouchHold.ReadOnly = True
        Me.tb_mCrouchHold.Size = New System.Drawing.Size(100, 20)
        Me.tb_mCrouchHold.TabIndex = 30
        '
        'tb_mSteadyScope
        '
        Me.tb_mSteadyScope.Enabled = False
        Me.tb_mSteadyScope.Location = New System.Drawing.Point(307, 326)
        Me.tb_mSteadyScope.Name = "tb_mSteadyScope"
        Me.tb_mSteadyScope.ReadOnly = True
        Me.tb_mSteadyScope.Size = New System.Drawing.Size(100, 20)
        Me.tb_mSteadyScope.TabIndex = 32
        '
        'tb_mSprintHold
        '
        Me.tb_mSprintHold.Enabled = False
        Me.tb_mSprintHold.Location = New System.Drawing.Point(307, 300)
        Me.tb_mSprintHold.Name = "tb_mSprintHold"
        Me.tb_mSprintHold.ReadOnly = True
        Me.tb_mSprintHold.Size = New System.Drawing.Size(100, 20)
        Me.tb_mSprintHold.TabIndex = 31
        '
        'tb_mParachute
        '
        Me.tb_mParachute.Enabled = False
        Me.tb_mParachute.Location = New System.Drawing.Point(307, 274)
        Me.tb_mParachute.Name = "tb_mParachute"
        Me.tb_mParachute.ReadOnly = True
        Me.tb_mParachute.Size = New System.Drawing.Size(100, 20)
        Me.tb_mParachute.TabIndex = 44
        '
        'tb_mJump
        '
        Me.tb_mJump.Enabled = False
        Me.tb_mJump.Location = New System.Drawing.Point(307, 248)
        Me.tb_mJump.Name = "tb_mJump"
        Me.tb_mJump.ReadOnly = True
        Me.tb_mJump.Size = New System.Drawing.Size(100, 20)
        Me.tb_mJump.TabIndex = 43
        '
        'tb_mLookRight
        '
        Me.tb_mLookRight.Enabled = False
        Me.tb_mLookRight.Location = New System.Drawing.Point(307, 196)
        Me.tb_mLookRight.Name = "tb_mLookRight"
        Me.tb_mLookRight.ReadOnly = True
        Me.tb_mLookRight.Size = New System.Drawing.Size(100, 20)
        Me.tb_mLookRight.TabIndex = 45
        '
        'tb_mLookLeft
        '
        Me.tb_mLookLeft.Enabled = False
        Me.tb_mLookLeft.Location = New System.Drawing.Point(307, 222)
        Me.tb_mLookLeft.Name = "tb_mLookLeft"
        Me.tb_mLookLeft.ReadOnly = True
        Me.tb_mLookLeft.Size = New System.Drawing.Size(100, 20)
        Me.tb_mLookLeft.TabIndex = 47
        '
        'tb_mLookdown
        '
        Me.tb_mLookdown.Enabled = False
        Me.tb_mLookdown.Location = New System.Drawing.Point(307, 170)
        Me.tb_mLookdown.Name = "tb_mLookdown"
        Me.tb_mLookdown.ReadOnly = True
        Me.tb_mLookdown.Size = New System.Drawing.Size(100, 20)
        Me.tb_mLookdown.TabIndex = 46
        '
        'tb_mLookup
        '
        Me.tb_mLookup.Enabled = False
        Me.tb_mLookup.Location = New System.Drawing.Point(307, 144)
        Me.tb_mLookup.Name = "tb_mLookup"
        Me.tb_mLookup.ReadOnly = True
        Me.tb_mLookup.Size = New System.Drawing.Size(100, 20)
        Me.tb_mLookup.TabIndex = 39
        '
        'tb_mLeft
        '
        Me.tb_mLeft.Enabled = False
        Me.tb_mLeft.Location = New System.Drawing.Point(307, 118)
        Me.tb_mLeft.Name = "tb_mLeft"
        Me.tb_mLeft.ReadOnly = True
        Me.tb_mLeft.Size = New System.Drawing.Size(100, 20)
        Me.tb_mLeft.TabIndex = 38
        '
        'tb_mRight
        '
        Me.tb_mRight.Enabled = False
        Me.tb_mRight.Location = New System.Drawing.Point(307, 92)
        Me.tb_mRight.Name = "tb_mRight"
        Me.tb_mRight.ReadOnly = True
        Me.tb_mRight.Size = New System.Drawing.Size(100, 20)
        Me.tb_mRight.TabIndex = 40
        '
        'tb_mBackward
        '
        Me.tb_mBackward.Enabled = False
        Me.tb_mBackward.Location = New System.Drawing.Point(307, 66)
        Me.tb_mBackward.Name = "tb_mBackward"
        Me.tb_mBackward.ReadOnly = True
        Me.tb_mBackward.Size = New System.Drawing.Size(100, 20)
        Me.tb_mBackward.TabIndex = 42
        '
        'tb_mForward
        '
        Me.tb_mForward.Enabled = False
        Me.tb_mForward.Location = New System.Drawing.Point(307, 40)
        Me.tb_mForward.Name = "tb_mForward"
        Me.tb_mForward.ReadOnly = True
        Me.tb_mForward.Size = New System.Drawing.Size(100, 20)
        Me.tb_mForward.TabIndex = 41
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.ForeColor = System.Drawing.Color.White
        Me.Label62.Location = New System.Drawing.Point(6, 1187)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(92, 13)
        Me.Label62.TabIndex = 26
        Me.Label62.Text = "VEHICLE SEAT 6"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.ForeColor = System.Drawing.Color.White
        Me.Label63.Location = New System.Drawing.Point(6, 1161)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(92, 13)
        Me.Label63.TabIndex = 25
        Me.Label63.Text = "VEHICLE SEAT 5"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.ForeColor = System.Drawing.Color.White
        Me.Label64.Location = New System.Drawing.Point(6, 1135)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(92, 13)
        Me.Label64.TabIndex = 24
        Me.Label64.Text = "VEHICLE SEAT 4"
        '
        'tb_kVehicleSeat6
        '
        Me.tb_kVehicleSeat6.Enabled = False
        Me.tb_kVehicleSeat6.Location = New System.Drawing.Point(201, 1184)
        Me.tb_kVehicleSeat6.Name = "tb_kVehicleSeat6"
        Me.tb_kVehicleSeat6.ReadOnly = True
        Me.tb_kVehicleSeat6.Size = New System.Drawing.Size(100, 20)
        Me.tb_kVehicleSeat6.TabIndex = 15
        '
        'tb_kVehicleSeat5
        '
        Me.tb_kVehicleSeat5.Enabled = False
        Me.tb_kVehicleSeat5.Location = New System.Drawing.Point(201, 1158)
        Me.tb_kVehicleSeat5.Name = "tb_kVehicleSeat5"
        Me.tb_kVehicleSeat5.ReadOnly = True
        Me.tb_kVehicleSeat5.Size = New System.Drawing.Size(100, 20)
        Me.tb_kVehicleSeat5.TabIndex = 18
        '
        'tb_kVehicleSeat4
        '
        Me.tb_kVehicleSeat4.Enabled = False
        Me.tb_kVehicleSeat4.Location = New System.Drawing.Point(201, 1132)
        Me.tb_kVehicleSeat4.Name = "tb_kVehicleSeat4"
        Me.tb_kVehicleSeat4.ReadOnly = True
        Me.tb_kVehicleSeat4.Size = New System.Drawing.Size(100, 20)
        Me.tb_kVehicleSeat4.TabIndex = 17
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.ForeColor = System.Drawing.Color.White
        Me.Label65.Location = New System.Drawing.Point(6, 1109)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(92, 13)
        Me.Label65.TabIndex = 14
        Me.Label65.Text = "VEHICLE SEAT 3"
        '
        'tb_kVehicleSeat3
        '
        Me.tb_kVehicleSeat3.Enabled = False
        Me.tb_kVehicleSeat3.Location = New System.Drawing.Point(201, 1106)
        Me.tb_kVehicleSeat3.Name = "tb_kVehicleSeat3"
        Me.tb_kVehicleSeat3.ReadOnly = True
        Me.tb_kVehicleSeat3.Size = New System.Drawing.Size(100, 20)
        Me.tb_kVehicleSeat3.TabIndex = 13
        '
        'tb_kVehicleSeat2
        '
        Me.tb_kVehicleSeat2.Enabled = False
        Me.tb_kVehicleSeat2.Location = New System.Drawing.Point(201, 1080)
        Me.tb_kVehicleSeat2.Name = "tb_kVehicleSeat2"
        Me.tb_kVehicleSeat2.ReadOnly = True
        Me.tb_kVehicleSeat2.Size = New System.Drawing.Size(100, 20)
        Me.tb_kVehicleSeat2.TabIndex = 12
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.ForeColor = System.Drawing.Color.White
        Me.Label66.Location = New System.Drawing.Point(6, 1083)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(92, 13)
        Me.Label66.TabIndex = 11
        Me.Label66.Text = "VEHICLE SEAT 2"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.ForeColor = System.Drawing.Color.White
        Me.Label58.Location = New System.Drawing.Point(6, 1057)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(92, 13)
        Me.Label58.TabIndex = 10
        Me.Label58.Text = "VEHICLE SEAT 1"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.ForeColor = System.Drawing.Color.White
        Me.Label57.Location = New System.Drawing.Point(6, 1031)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(131, 13)
        Me.Label57.TabIndex = 10
        Me.Label57.Text = "CHANGE VEHICLE SEAT"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Location = New System.Drawing.Point(6, 1005)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(121, 13)
        Me.Label56.TabIndex = 10
        Me.Label56.Text = "ENTER/EXIT VEHICLE"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.ForeColor = System.Drawing.Color.White
        Me.Label55.Location = New System.Drawing.Point(6, 979)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(61, 13)
        Me.Label55.TabIndex = 10
        Me.Label55.Text = "INTERACT"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.ForeColor = System.Drawing.Color.White
        Me.Label54.Location = New System.Drawing.Point(6, 953)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(108, 13)
        Me.Label54.TabIndex = 10
        Me.Label54.Text = "TOGGLE GADGET 2"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.Location = New System.Drawing.Point(6, 927)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(108, 13)
        Me.Label53.TabIndex = 10
        Me.Label53.Text = "TOGGLE GADGET 1"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.ForeColor = System.Drawing.Color.White
        Me.Label52.Location = New System.Drawing.Point(6, 901)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(181, 13)
        Me.Label52.TabIndex = 10
        Me.Label52.Text = "TOGGLE UNDERSLUNG WEAPON"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.ForeColor = System.Drawing.Color.White
        Me.Label51.Location = New System.Drawing.Point(6, 875)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(154, 13)
        Me.Label51.TabIndex = 10
        Me.Label51.Text = "TOGGLE PRIMARY WEAPON"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.Location = New System.Drawing.Point(6, 849)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(137, 13)
        Me.Label50.TabIndex = 10
        Me.Label50.Text = "TOGGLE WEAPON LIGHT"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(6, 823)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(103, 13)
        Me.Label49.TabIndex = 10
        Me.Label49.Text = "CYCLE FIRE MODE"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Location = New System.Drawing.Point(6, 797)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(105, 13)
        Me.Label48.TabIndex = 10
        Me.Label48.Text = "THROW GRENADE"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Location = New System.Drawing.Point(6, 771)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(88, 13)
        Me.Label47.TabIndex = 10
        Me.Label47.Text = "MELEE ATTACK"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Location = New System.Drawing.Point(6, 745)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(82, 13)
        Me.Label46.TabIndex = 10
        Me.Label46.Text = "SELECT KNIFE"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.ForeColor = System.Drawing.Color.White
        Me.Label45.Location = New System.Drawing.Point(6, 719)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(104, 13)
        Me.Label45.TabIndex = 10
        Me.Label45.Text = "SELECT GRENADE"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(6, 693)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(105, 13)
        Me.Label44.TabIndex = 10
        Me.Label44.Text = "SELECT GADGET 2"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(6, 667)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(105, 13)
        Me.Label43.TabIndex = 10
        Me.Label43.Text = "SELECT GADGET 1"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Enabled = False
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(6, 641)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(178, 13)
        Me.Label41.TabIndex = 10
        Me.Label41.Text = "SELECT UNDERSLUNG WEAPON"
        '
        'tb_kVehicleSeat1
        '
        Me.tb_kVehicleSeat1.Enabled = False
        Me.tb_kVehicleSeat1.Location = New System.Drawing.Point(201, 1054)
        Me.tb_kVehicleSeat1.Name = "tb_kVehicleSeat1"
        Me.tb_kVehicleSeat1.ReadOnly = True
        Me.tb_kVehicleSeat1.Size = New System.Drawing.Size(100, 20)
        Me.tb_kVehicleSeat1.TabIndex = 9
        '
        'tb_kChangeVehicleSeat
        '
        Me.tb_kChangeVehicleSeat.Enabled = False
        Me.tb_kChangeVehicleSeat.Location = New System.Drawing.Point(201, 1028)
        Me.tb_kChangeVehicleSeat.Name = "tb_kChangeVehicleSeat"
        Me.tb_kChangeVehicleSeat.ReadOnly = True
        Me.tb_kChangeVehicleSeat.Size = New System.Drawing.Size(100, 20)
        Me.tb_kChangeVehicleSeat.TabIndex = 9
        '
        'tb_kEnterExitVehicle
        '
        Me.tb_kEnterExitVehicle.Enabled = False
        Me.tb_kEnterExitVehicle.Location = New System.Drawing.Point(201, 1002)
        Me.tb_kEnterExitVehicle.Name = "tb_kEnterExitVehicle"
        Me.tb_kEnterExitVehicle.ReadOnly = True
        Me.tb_kEnterExitVehicle.Size = New System.Drawing.Size(100, 20)
        Me.tb_kEnterExitVehicle.TabIndex = 9
        '
        'tb_kInteract
        '
        Me.tb_kInteract.Enabled = False
        Me.tb_kInteract.Location = New System.Drawing.Point(201, 976)
        Me.tb_kInteract.Name = "tb_kInteract"
        Me.tb_kInteract.ReadOnly = True
        Me.tb_kInteract.Size = New System.Drawing.Size(100, 20)
        Me.tb_kInteract.TabIndex = 9
        '
        'tb_kToggleGadget2
        '
        Me.tb_kToggleGadget2.Enabled = False
        Me.tb_kToggleGadget2.Location = New System.Drawing.Point(201, 950)
        Me.tb_kToggleGadget2.Name = "tb_kToggleGadget2"
        Me.tb_kToggleGadget2.ReadOnly = True
        Me.tb_kToggleGadget2.Size = New System.Drawing.Size(100, 20)
        Me.tb_kToggleGadget2.TabIndex = 9
        '
        'tb_kToggleGadget1
        '
        Me.tb_kToggleGadget1.Enabled = False
        Me.tb_kToggleGadget1.Location = New System.Drawing.Point(201, 924)
        Me.tb_kToggleGadget1.Name = "tb_kToggleGadget1"
        Me.tb_kToggleGadget1.ReadOnly = True
        Me.tb_kToggleGadget1.Size = New System.Drawing.Size(100, 20)
        Me.tb_kToggleGadget1.TabIndex = 9
        '
        'tb_kToggleUnderslungWeapon
        '
        Me.tb_kToggleUnderslungWeapon.Enabled = False
        Me.tb_kToggleUnderslungWeapon.Location = New System.Drawing.Point(201, 898)
        Me.tb_kToggleUnderslungWeapon.Name = "tb_kToggleUnderslungWeapon"
        Me.tb_kToggleUnderslungWeapon.ReadOnly = True
        Me.tb_kToggleUnderslungWeapon.Size = New System.Drawing.Size(100, 20)
        Me.tb_kToggleUnderslungWeapon.TabIndex = 9
        '
        'tb_kTogglePrimaryWeapon
        '
        Me.tb_kTogglePrimaryWeapon.Enabled = False
        Me.tb_kTogglePrimaryWeapon.Location = New System.Drawing.Point(201, 872)
        Me.tb_kTogglePrimaryWeapon.Name = "tb_kTogglePrimaryWeapon"
        Me.tb_kTogglePrimaryWeapon.ReadOnly = True
        Me.tb_kTogglePrimaryWeapon.Size = New System.Drawing.Size(100, 20)
        Me.tb_kTogglePrimaryWeapon.TabIndex = 9
        '
        'tb_kToggleWeaponLight
        '
        Me.tb_kToggleWeaponLight.Enabled = False
        Me.tb_kToggleWeaponLight.Location = New System.Drawing.Point(201, 846)
        Me.tb_kToggleWeaponLight.Name = "tb_kToggleWeaponLight"
        Me.tb_kToggleWeaponLight.ReadOnly = True
        Me.tb_kToggleWeaponLight.Size = New System.Drawing.Size(100, 20)
        Me.tb_kToggleWeaponLight.TabIndex = 9
        '
        'tb_kCycleFiremode
        '
        Me.tb_kCycleFiremode.Enabled = False
        Me.tb_kCycleFiremode.Location = New System.Drawing.Point(201, 820)
        Me.tb_kCycleFiremode.Name = "tb_kCycleFiremode"
        Me.tb_kCycleFiremode.ReadOnly = True
        Me.tb_kCycleFiremode.Size = New System.Drawing.Size(100, 20)
        Me.tb_kCycleFiremode.TabIndex = 9
        '
        'tb_kThrowGrenade
        '
        Me.tb_kThrowGrenade.Enabled = False
        Me.tb_kThrowGrenade.Location = New System.Drawing.Point(201, 794)
        Me.tb_kThrowGrenade.Name = "tb_kThrowGrenade"
        Me.tb_kThrowGrenade.ReadOnly = True
        Me.tb_kThrowGrenade.Size = New System.Drawing.Size(100, 20)
        Me.tb_kThrowGrenade.TabIndex = 9
        '
        'tb_kMeleeAttack
        '
        Me.tb_kMeleeAttack.Enabled = False
        Me.tb_kMeleeAttack.Location = New System.Drawing.Point(201, 768)
        Me.tb_kMeleeAttack.Name = "tb_kMeleeAttack"
        Me.tb_kMeleeAttack.ReadOnly = True
        Me.tb_kMeleeAttack.Size = New System.Drawing.Size(100, 20)
        Me.tb_kMeleeAttack.TabIndex = 9
        '
        'tb_kSelectKnife
        '
        Me.tb_kSelectKnife.Enabled = False
        Me.tb_kSelectKnife.Location = New System.Drawing.Point(201, 742)
        Me.tb_kSelectKnife.Name = "tb_kSelectKnife"
        Me.tb_kSelectKnife.ReadOnly = True
        Me.tb_kSelectKnife.Size = New System.Drawing.Size(100, 20)
        Me.tb_kSelectKnife.TabIndex = 9
        '
        'tb_kSelectGrenade
        '
        Me.tb_kSelectGrenade.Enabled = False
        Me.tb_kSelectGrenade.Location = New System.Drawing.Point(201, 716)
        Me.tb_kSelectGrenade.Name = "tb_kSelectGrenade"
        Me.tb_kSelectGrenade.ReadOnly = True
        Me.tb_kSelectGrenade.Size = New System.Drawing.Size(100, 20)
        Me.tb_kSelectGrenade.TabIndex = 9
        '
        'tb_kSelectGadget2
        '
        Me.tb_kSelectGadget2.Enabled = False
        Me.tb_kSelectGadget2.Location = New System.Drawing.Point(201, 690)
        Me.tb_kSelectGadget2.Name = "tb_kSelectGadget2"
        Me.tb_kSelectGadget2.ReadOnly = True
        Me.tb_kSelectGadget2.Size = New System.Drawing.Size(100, 20)
        Me.tb_kSelectGadget2.TabIndex = 9
        '
        'tb_kSelectGadget1
        '
        Me.tb_kSelectGadget1.Enabled = False
        Me.tb_kSelectGadget1.Location = New System.Drawing.Point(201, 664)
        Me.tb_kSelectGadget1.Name = "tb_kSelectGadget1"
        Me.tb_kSelectGadget1.ReadOnly = True
        Me.tb_kSelectGadget1.Size = New System.Drawing.Size(100, 20)
        Me.tb_kSelectGadget1.TabIndex = 9
        '
        'tb_kSelectUnderslungWeapon
        '
        Me.tb_kSelectUnderslungWeapon.Enabled = False
        Me.tb_kSelectUnderslungWeapon.Location = New System.Drawing.Point(201, 638)
        Me.tb_kSelectUnderslungWeapon.Name = "tb_kSelectUnderslungWeapon"
        Me.tb_kSelectUnderslungWeapon.ReadOnly = True
        Me.tb_kSelectUnderslungWeapon.Size = New System.Drawing.Size(100, 20)
        Me.tb_kSelectUnderslungWeapon.TabIndex = 9
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.ForeColor = System.Drawing.Color.White
        Me.Label40.Location = New System.Drawing.Point(6, 615)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(169, 13)
        Me.Label40.TabIndex = 8
        Me.Label40.Text = "SELECT SECONDARY WEAPON"
        '
        'tb_kSelectSecondaryWeapon
        '
        Me.tb_kSelectSecondaryWeapon.Enabled = False
        Me.tb_kSelectSecondaryWeapon.Location = New System.Drawing.Point(201, 612)
        Me.tb_kSelectSecondaryWeapon.Name = "tb_kSelectSecondaryWeapon"
        Me.tb_kSelectSecondaryWeapon.ReadOnly = True
        Me.tb_kSelectSecondaryWeapon.Size = New System.Drawing.Size(100, 20)
        Me.tb_kSelectSecondaryWeapon.TabIndex = 7
        '
        'tb_kSelectPrimaryWeapon
        '
        Me.tb_kSelectPrimaryWeapon.Enabled = False
        Me.tb_kSelectPrimaryWeapon.Location = New System.Drawing.Point(201, 586)
        Me.tb_kSelectPrimaryWeapon.Name = "tb_kSelectPrimaryWeapon"
        Me.tb_kSelectPrimaryWeapon.ReadOnly = True
        Me.tb_kSelectPrimaryWeapon.Size = New System.Drawing.Size(100, 20)
        Me.tb_kSelectPrimaryWeapon.TabIndex = 6
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(6, 589)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(151, 13)
        Me.Label39.TabIndex = 5
        Me.Label39.Text = "SELECT PRIMARY WEAPON"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(6, 511)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(51, 13)
        Me.Label38.TabIndex = 4
        Me.Label38.Text = "RELOAD"
        '
        'tb_kReload
        '
        Me.tb_kReload.Enabled = False
        Me.tb_kReload.Location = New System.Drawing.Point(201, 508)
        Me.tb_kReload.Name = "tb_kReload"
        Me.tb_kReload.ReadOnly = True
        Me.tb_kReload.Size = New System.Drawing.Size(100, 20)
        Me.tb_kReload.TabIndex = 3
        '
        'tb_kZoom
        '
        Me.tb_kZoom.Enabled = False
        Me.tb_kZoom.Location = New System.Drawing.Point(201, 482)
        Me.tb_kZoom.Name = "tb_kZoom"
        Me.tb_kZoom.ReadOnly = True
        Me.tb_kZoom.Size = New System.Drawing.Size(100, 20)
        Me.tb_kZoom.TabIndex = 3
        '
        'tb_kFire
        '
        Me.tb_kFire.Enabled = False
        Me.tb_kFire.Location = New System.Drawing.Point(201, 456)
        Me.tb_kFire.Name = "tb_kFire"
        Me.tb_kFire.ReadOnly = True
        Me.tb_kFire.Size = New System.Drawing.Size(100, 20)
        Me.tb_kFire.TabIndex = 3
        '
        'tb_kCrouchPronehold
        '
        Me.tb_kCrouchPronehold.Enabled = False
        Me.tb_kCrouchPronehold.Location = New System.Drawing.Point(201, 430)
        Me.tb_kCrouchPronehold.Name = "tb_kCrouchPronehold"
        Me.tb_kCrouchPronehold.ReadOnly = True
        Me.tb_kCrouchPronehold.Size = New System.Drawing.Size(100, 20)
        Me.tb_kCrouchPronehold.TabIndex = 3
        '
        'tb_kProne
        '
        Me.tb_kProne.Enabled = False
        Me.tb_kProne.Location = New System.Drawing.Point(201, 404)
        Me.tb_kProne.Name = "tb_kProne"
        Me.tb_kProne.ReadOnly = True
        Me.tb_kProne.Size = New System.Drawing.Size(100, 20)
        Me.tb_kProne.TabIndex = 3
        '
        'tb_kCrouchToggle
        '
        Me.tb_kCrouchToggle.Enabled = False
        Me.tb_kCrouchToggle.Location = New System.Drawing.Point(201, 378)
        Me.tb_kCrouchToggle.Name = "tb_kCrouchToggle"
        Me.tb_kCrouchToggle.ReadOnly = True
        Me.tb_kCrouchToggle.Size = New System.Drawing.Size(100, 20)
        Me.tb_kCrouchToggle.TabIndex = 3
        '
        'tb_kCrouchHold
        '
        Me.tb_kCrouchHold.Enabled = False
        Me.tb_kCrouchHold.Location = New System.Drawing.Point(201, 352)
        Me.tb_kCrouchHold.Name = "tb_kCrouchHold"
        Me.tb_kCrouchHold.ReadOnly = True
        Me.tb_kCrouchHold.Size = New System.Drawing.Size(100, 20)
        Me.tb_kCrouchHold.TabIndex = 3
        '
        'tb_kSteadyScope
        '
        Me.tb_kSteadyScope.Enabled = False
        Me.tb_kSteadyScope.Location = New System.Drawing.Point(201, 326)
        Me.tb_kSteadyScope.Name = "tb_kSteadyScope"
        Me.tb_kSteadyScope.ReadOnly = True
        Me.tb_kSteadyScope.Size = New System.Drawing.Size(100, 20)
        Me.tb_kSteadyScope.TabIndex = 3
        '
        'tb_kSprintHold
        '
        Me.tb_kSprintHold.Enabled = False
        Me.tb_kSprintHold.Location = New System.Drawing.Point(201, 300)
        Me.tb_kSprintHold.Name = "tb_kSprintHold"
        Me.tb_kSprintHold.ReadOnly = True
        Me.tb_kSprintHold.Size = New System.Drawing.Size(100, 20)
        Me.tb_kSprintHold.TabIndex = 3
        '
        'tb_kParachute
        '
        Me.tb_kParachute.Enabled = False
        Me.tb_kParachute.Location = New System.Drawing.Point(201, 274)
        Me.tb_kParachute.Name = "tb_kParachute"
        Me.tb_kParachute.ReadOnly = True
        Me.tb_kParachute.Size = New System.Drawing.Size(100, 20)
        Me.tb_kParachute.TabIndex = 3
        '
        'tb_kJump
        '
        Me.tb_kJump.Enabled = False
        Me.tb_kJump.Location = New System.Drawing.Point(201, 248)
        Me.tb_kJump.Name = "tb_kJump"
        Me.tb_kJump.ReadOnly = True
        Me.tb_kJump.Size = New System.Drawing.Size(100, 20)
        Me.tb_kJump.TabIndex = 3
        '
        'tb_kLookRight
        '
        Me.tb_kLookRight.Enabled = False
        Me.tb_kLookRight.Location = New System.Drawing.Point(201, 196)
        Me.tb_kLookRight.Name = "tb_kLookRight"
        Me.tb_kLookRight.ReadOnly = True
        Me.tb_kLookRight.Size = New System.Drawing.Size(100, 20)
        Me.tb_kLookRight.TabIndex = 3
        '
        'tb_kLookLeft
        '
        Me.tb_kLookLeft.Enabled = False
        Me.tb_kLookLeft.Location = New System.Drawing.Point(201, 222)
        Me.tb_kLookLeft.Name = "tb_kLookLeft"
        Me.tb_kLookLeft.ReadOnly = True
        Me.tb_kLookLeft.Size = New System.Drawing.Size(100, 20)
        Me.tb_kLookLeft.TabIndex = 3
        '
        'tb_kLookdown
        '
        Me.tb_kLookdown.Enabled = False
        Me.tb_kLookdown.Location = New System.Drawing.Point(201, 170)
        Me.tb_kLookdown.Name = "tb_kLookdown"
        Me.tb_kLookdown.ReadOnly = True
        Me.tb_kLookdown.Size = New System.Drawing.Size(100, 20)
        Me.tb_kLookdown.TabIndex = 3
        '
        'tb_kLookup
        '
        Me.tb_kLookup.Enabled = False
        Me.tb_kLookup.Location = New System.Drawing.Point(201, 144)
        Me.tb_kLookup.Name = "tb_kLookup"
        Me.tb_kLookup.ReadOnly = True
        Me.tb_kLookup.Size = New System.Drawing.Size(100, 20)
        Me.tb_kLookup.TabIndex = 3
        '
        'tb_kLeft
        '
        Me.tb_kLeft.Enabled = False
        Me.tb_kLeft.Location = New System.Drawing.Point(201, 118)
        Me.tb_kLeft.Name = "tb_kLeft"
        Me.tb_kLeft.ReadOnly = True
        Me.tb_kLeft.Size = New System.Drawing.Size(100, 20)
        Me.tb_kLeft.TabIndex = 3
        '
        'tb_kRight
        '
        Me.tb_kRight.Enabled = False
        Me.tb_kRight.Location = New System.Drawing.Point(201, 92)
        Me.tb_kRight.Name = "tb_kRight"
        Me.tb_kRight.ReadOnly = True
        Me.tb_kRight.Size = New System.Drawing.Size(100, 20)
        Me.tb_kRight.TabIndex = 3
        '
        'tb_kBackward
        '
        Me.tb_kBackward.Enabled = False
        Me.tb_kBackward.Location = New System.Drawing.Point(201, 66)
        Me.tb_kBackward.Name = "tb_kBackward"
        Me.tb_kBackward.ReadOnly = True
        Me.tb_kBackward.Size = New System.Drawing.Size(100, 20)
        Me.tb_kBackward.TabIndex = 3
        '
        'tb_KForward
        '
        Me.tb_KForward.Enabled = False
        Me.tb_KForward.Location = New System.Drawing.Point(201, 40)
        Me.tb_KForward.Name = "tb_KForward"
        Me.tb_KForward.ReadOnly = True
        Me.tb_KForward.Size = New System.Drawing.Size(100, 20)
        Me.tb_KForward.TabIndex = 3
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(6, 43)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(97, 13)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "WALK FORWARD"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(6, 173)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(74, 13)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "LOOK DOWN"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(6, 381)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(106, 13)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "CROUCH (TOGGLE)"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(6, 485)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(39, 13)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "ZOOM"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(6, 459)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(31, 13)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "FIRE"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(6, 355)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(92, 13)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "CROUCH (HOLD)"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(6, 69)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(103, 13)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "WALK BACKWARD"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(6, 147)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(54, 13)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "LOOK UP"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(6, 277)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(73, 13)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "PARACHUTE"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(6, 225)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(65, 13)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "LOOK LEFT"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(6, 407)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(45, 13)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "PRONE"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(6, 251)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(36, 13)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "JUMP"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(6, 329)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(89, 13)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "STEADY SCOPE"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(6, 95)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(86, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "STRAFE RIGHT"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(6, 121)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(78, 13)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "STRAFE LEFT"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(6, 303)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(86, 13)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "SPRINT (HOLD)"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(6, 199)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(73, 13)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "LOOK RIGHT"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(6, 433)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(135, 13)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "CROUCH/PRONE (HOLD)"
        '
        'TabPage8
        '
        Me.TabPage8.AutoScroll = True
        Me.TabPage8.BackColor = System.Drawing.Color.Black
        Me.TabPage8.Controls.Add(Me.Panel2)
        Me.TabPage8.ForeColor = System.Drawing.Color.White
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(612, 414)
        Me.TabPage8.TabIndex = 2
        Me.TabPage8.Text = "IN VEHICLE"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label197)
        Me.Panel2.Controls.Add(Me.tb_JVToggleChaseCamera)
        Me.Panel2.Controls.Add(Me.tb_mVToggleChaseCamera)
        Me.Panel2.Controls.Add(Me.tb_kVToggleChaseCamera)
        Me.Panel2.Controls.Add(Me.Label194)
        Me.Panel2.Controls.Add(Me.tb_jVVehicleSeat6)
        Me.Panel2.Controls.Add(Me.tb_mVVehicleSeat6)
        Me.Panel2.Controls.Add(Me.tb_kVVehicleSeat6)
        Me.Panel2.Controls.Add(Me.Label100)
        Me.Panel2.Controls.Add(Me.tb_jVVehicleSeat5)
        Me.Panel2.Controls.Add(Me.tb_mVVehicleSeat5)
        Me.Panel2.Controls.Add(Me.tb_kVVehicleSeat5)
        Me.Panel2.Controls.Add(Me.Label101)
        Me.Panel2.Controls.Add(Me.tb_jVVehicleSeat4)
        Me.Panel2.Controls.Add(Me.tb_mVVehicleSeat4)
        Me.Panel2.Controls.Add(Me.tb_kVVehicleSeat4)
        Me.Panel2.Controls.Add(Me.Label102)
        Me.Panel2.Controls.Add(Me.tb_jVVehicleSeat3)
        Me.Panel2.Controls.Add(Me.tb_mVVehicleSeat3)
        Me.Panel2.Controls.Add(Me.tb_kVVehicleSeat3)
        Me.Panel2.Controls.Add(Me.Label86)
        Me.Panel2.Controls.Add(Me.tb_jVVehicleSeat2)
        Me.Panel2.Controls.Add(Me.tb_mVVehicleSeat2)
        Me.Panel2.Controls.Add(Me.tb_kVVehicleSeat2)
        Me.Panel2.Controls.Add(Me.Label87)
        Me.Panel2.Controls.Add(Me.tb_jVVehicleSeat1)
        Me.Panel2.Controls.Add(Me.tb_mVVehicleSeat1)
        Me.Panel2.Controls.Add(Me.tb_kVVehicleSeat1)
        Me.Panel2.Controls.Add(Me.Label88)
        Me.Panel2.Controls.Add(Me.tb_jVSwitchSeat)
        Me.Panel2.Controls.Add(Me.tb_mVSwitchSeat)
        Me.Panel2.Controls.Add(Me.tb_kVSwitchSeat)
        Me.Panel2.Controls.Add(Me.Label89)
        Me.Panel2.Controls.Add(Me.tb_jVEnterExitVehicle)
        Me.Panel2.Controls.Add(Me.tb_mVEnterExitVehicle)
        Me.Panel2.Controls.Add(Me.tb_kVEnterExitVehicle)
        Me.Panel2.Controls.Add(Me.Label90)
        Me.Panel2.Controls.Add(Me.tb_jVInteract)
        Me.Panel2.Controls.Add(Me.tb_mVInteract)
        Me.Panel2.Controls.Add(Me.tb_kVInteract)
        Me.Panel2.Controls.Add(Me.Label91)
        Me.Panel2.Controls.Add(Me.tb_jVFireCounterMeasures)
        Me.Panel2.Controls.Add(Me.tb_mVFireCounterMeasures)
        Me.Panel2.Controls.Add(Me.tb_kVFireCounterMeasures)
        Me.Panel2.Controls.Add(Me.Label92)
        Me.Panel2.Controls.Add(Me.tb_jVSelectTertaryWeapon)
        Me.Panel2.Controls.Add(Me.tb_mVSelectTertaryWeapon)
        Me.Panel2.Controls.Add(Me.tb_kVSelectTertaryWeapon)
        Me.Panel2.Controls.Add(Me.Label93)
        Me.Panel2.Controls.Add(Me.tb_jVSelectSecondaryWeapon)
        Me.Panel2.Controls.Add(Me.tb_mVSelectSecondaryWeapon)
        Me.Panel2.Controls.Add(Me.tb_kVSelectSecondaryWeapon)
        Me.Panel2.Controls.Add(Me.Label94)
        Me.Panel2.Controls.Add(Me.tb_jVSelectPrimaryWeapon)
        Me.Panel2.Controls.Add(Me.tb_mVSelectPrimaryWeapon)
        Me.Panel2.Controls.Add(Me.tb_kVSelectPrimaryWeapon)
        Me.Panel2.Controls.Add(Me.Label95)
        Me.Panel2.Controls.Add(Me.tb_jVSwitchWeapon)
        Me.Panel2.Controls.Add(Me.tb_mVSwitchWeapon)
        Me.Panel2.Controls.Add(Me.tb_KVSwitchWeapon)
        Me.Panel2.Controls.Add(Me.Label96)
        Me.Panel2.Controls.Add(Me.tb_jVReload)
        Me.Panel2.Controls.Add(Me.tb_mVReload)
        Me.Panel2.Controls.Add(Me.tb_kVReload)
        Me.Panel2.Controls.Add(Me.Label97)
        Me.Panel2.Controls.Add(Me.tb_jVZoom)
    End Sub

#End Region

End Class
