Option Strict On

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ' User Defined Components

    ' Reading and Writing the config file.

    'User.cfg additional settings.

    'User.cfg additional Setting's Correct Tag

    Public Sub bt_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_Exit.Click, ExitToolStripMenuItem.Click
        ' Both the Exit button and the Exit menu item end up here. Nothing is saved on this path,
        ' so values changed on the form since the last Save click are not written by this handler
        ' and are closed with the form.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves every control's value through WInfo, shows the settings file before and after, copies
    ''' user.cfg into My.Settings, then stores the FOV limit.
    ''' </summary>
    Private Sub bt_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_Save.Click, SaveToolStripMenuItem.Click
        ' Every step from the first read to the success message sits in this one outer Try. The
        ' first exception anywhere in it skips all later writes, the second read, the copy into
        ' My.Settings and the success message. Writes made before the failure are not undone. Only
        ' the inner Try around the ca flags catches its own errors.
        Try 'Read Config File for Backup

            ' This first read shows the settings file as it was before any of the writes below.
            Dim sr As New System.IO.StreamReader(ConfigFile) ' Start Reading Config File.
            ' ReadToEnd loads the whole file as one string. If ConfigFile does not exist or cannot
            ' be opened, the StreamReader constructor above throws and the outer Catch shows its
            ' error. No setting is written at all in that case, since this read comes before every
            ' write.
            Dim cfcontent As String = sr.ReadToEnd()
            ' If a later write fails, this box keeps showing the pre-save text, because the
            ' refresh after the writes is skipped along with them.
            tb_Settings.Text = cfcontent
            ' The reader is closed before the first writer call, so this method holds no open
            ' handle on ConfigFile while the writes run.
            sr.Close() ' Stop Reading.

            'User.cfg Settings.
            Call WInfo.WriterInfo(dWidth, tb_Width.Text)
            Call WInfo.WriterInfo(dHeight, tb_Height.Text)
            ' This FOV comes from tb_FOV and goes through the writer with the other display
            ' settings. It is separate from the FOV limit taken from cmb_hFOV, which is stored
            ' only in My.Settings after the Try block.
            Call WInfo.WriterInfo(dFOV, tb_FOV.Text)
            ' CStr on a CheckState gives its number as text: "0" for unchecked, "1" for checked,
            ' "2" for indeterminate.
            Call WInfo.WriterCBInfo(dFullscreen, CStr(cb_FullScreen.CheckState))
            Call WInfo.WriterCBInfo(dVSync, CStr(cb_VSync.CheckState))
            ' The sound system is passed as the text shown in the combo box, not its index, and it
            ' has its own writer call, WriterSSInfo.
            Call WInfo.WriterSSInfo(dYourSurroundSound, cmb_YourSoundSystem.Text)
            Call WInfo.WriterCBInfo(dStereoMode, CStr(cb_StereoMode.CheckState))
            ' The TrackBar value is written as whole-number text, so a slider at 75 is written as
            ' "75".
            Call WInfo.WriterTBarInfo(dDialogueVolume, CStr(tbar_DialogueVolume.Value))
            ' Sliders hand over Value, which a TrackBar keeps between its Minimum and Maximum, so
            ' these writes always get whole numbers in that range.
            Call WInfo.WriterTBarInfo(dMusicVolume, CStr(tbar_MusicVolume.Value))
            ' Nine steps of 10 take the bar to 90 across the writes. It is then set to 100 once
            ' everything is done.
            pb_Save.Value = pb_Save.Value + 10
            ' The writer call is chosen by kind of control. Quality combo boxes use WriterCMBInfo
            ' with their Text, check boxes use WriterCBInfo with CheckState text, and sliders use
            ' a TBar writer with Value text.
            Call WInfo.WriterCMBInfo(dTextureQuality, cmb_Texture.Text)
            Call WInfo.WriterCMBInfo(dShadowQuality, cmb_Shadow.Text)
            Call WInfo.WriterCMBInfo(dEffectsQuality, cmb_Effects.Text)
            Call WInfo.WriterCMBInfo(dMeshQuality, cmb_Mesh.Text)
            Call WInfo.WriterCMBInfo(dTerrainQuality, cmb_Terrain.Text)
            Call WInfo.WriterCMBInfo(dUndergrowthQuality, cmb_Undergrowth.Text)
            ' The two anti-aliasing settings, anisotropic filtering, ambient occlusion and overall
            ' quality each have their own writer call instead of WriterCMBInfo, though all of them
            ' pass the combo box's Text.
            Call WInfo.WriterAADInfo(dAntiAliasingDeferred, cmb_AntiAliasingDeferred.Text)
            Call WInfo.WriterAAPInfo(dAntiAliasingPost, cmb_AntiAliasingPost.Text)
            ' Motion blur here comes from cb_MotionBlur. A different box, cb_MotionBlurEnable, is
            ' written near the end, and only when its ca flag is set.
            Call WInfo.WriterCBInfo(dMotionBlurEnabled, CStr(cb_MotionBlur.CheckState))
            Call WInfo.WriterAFInfo(dAnisotropicFilter, cmb_AnisotropicFilter.Text)
            Call WInfo.WriterAOInfo(dAmbientOcclusion, cmb_AmbientOcclusion.Text)
            Call WInfo.WriterCBInfo(dTransparentShadows, CStr(cb_TransparentShadows.CheckState))
            Call WInfo.WriterCBInfo(dEnlighten, CStr(cb_Enlighten.CheckState))
            Call WInfo.WriterOGQInfo(dOverallGraphicsQuality, cmb_OverallGraphicsQuality.Text)
            ' Second step: the bar reads 20 once the graphics settings are written.
            pb_Save.Value = pb_Save.Value + 10
            Call WInfo.WriterCBInfo(dMouseRawInput, CStr(cb_MouseRawInput.CheckState))
            Call WInfo.WriterCBInfo(dHoldButtonToZoom, CStr(cb_HoldButtonToZoom.CheckState))
            Call WInfo.WriterCBInfo(dVibration, CStr(cb_Vibration.CheckState))
            ' Joystick sensitivity is the only slider in this method sent through WriterTBar2Info;
            ' the other sliders use WriterTBarInfo. Its value is still the slider's Value as
            ' whole-number text.
            Call WInfo.WriterTBar2Info(dJoyStickSensitivity, CStr(tbar_JoystickSensitivity.Value))
            Call WInfo.WriterTBarInfo(dContrast, CStr(tbar_Contrast.Value))
            Call WInfo.WriterTBarInfo(dBrightness, CStr(tbar_Brightness.Value))
            Call WInfo.WriterTBarInfo(dDeadZone, CStr(tbar_DeadZone.Value))
            ' Third step, 30, after the controller and screen sliders.
            pb_Save.Value = pb_Save.Value + 10
            Call WInfo.WriterTBarInfo(dMouseSensitivity, CStr(tbar_MouseSensitivity.Value))
            Call WInfo.WriterTBarInfo(dMouseSensitivityVehicle, CStr(tbar_MouseSensitivityVehicle.Value))
            Call WInfo.WriterCBInfo(dVerticalLook, CStr(cb_VerticalLook.CheckState))
            Call WInfo.WriterCBInfo(dVerticalFlight, CStr(cb_VerticalFlight.CheckState))
            ' Fourth step, 40, before the binding lists begin.
            pb_Save.Value = pb_Save.Value + 10

            'Key and mouse bindings, one tab at a time.
            'Foot
            Call WInfo.WriterKBInfo(kForward, tb_KForward.Text, "", "", "")
            ' Visual Basic ignores case in identifiers, so mixed spellings such as tb_KForward and
            ' tb_kBackward still name the controls as declared. What matters is that each key
            ' constant is paired with the box for the same action.
            Call WInfo.WriterKBInfo(kBackward, tb_kBackward.Text, "", "", "")
            Call WInfo.WriterKBInfo(kRight, tb_kRight.Text, "", "", "")
            Call WInfo.WriterKBInfo(kLeft, tb_kLeft.Text, "", "", "")
            Call WInfo.WriterKBInfo(kLookUp, tb_kLookup.Text, "", "", "")
            Call WInfo.WriterKBInfo(kLookDown, tb_kLookdown.Text, "", "", "")
            Call WInfo.WriterKBInfo(kLookRight, tb_kLookRight.Text, "", "", "")
            Call WInfo.WriterKBInfo(kLookLeft, tb_kLookLeft.Text, "", "", "")
            Call WInfo.WriterKBInfo(kJump, tb_kJump.Text, "", "", "")
            Call WInfo.WriterKBInfo(kParachute, tb_kParachute.Text, "", "", "")
            Call WInfo.WriterKBInfo(kSprintHold, tb_kSprintHold.Text, "", "", "")
            Call WInfo.WriterKBInfo(kSteadyScope, tb_kSteadyScope.Text, "", "", "")
            Call WInfo.WriterKBInfo(kCrouchHold, tb_kCrouchHold.Text, "", "", "")
            Call WInfo.WriterKBInfo(kCrouchToggle, tb_kCrouchToggle.Text, "", "", "")
            Call WInfo.WriterKBInfo(kProne, tb_kProne.Text, "", "", "")
            Call WInfo.WriterKBInfo(kCrouchProneHold, tb_kCrouchPronehold.Text, "", "", "")
            Call WInfo.WriterKBInfo(kFire, tb_kFire.Text, "", "", "")
            Call WInfo.WriterKBInfo(kZoom, tb_kZoom.Text, "", "", "")
            Call WInfo.WriterKBInfo(kReload, tb_kReload.Text, "", "", "")
            Call WInfo.WriterKBInfo(kSwitchInventoryUp, tb_kSwitchInventoryUp.Text, "", "", "")
            Call WInfo.WriterKBInfo(kSwitchInventoryDown, tb_kSwitchInventoryDown.Text, "", "", "")
            Call WInfo.WriterKBInfo(kSelectPrimaryWeapon, tb_kSelectPrimaryWeapon.Text, "", "", "")
            Call WInfo.WriterKBInfo(kSelectSecondaryWeapon, tb_kSelectSecondaryWeapon.Text, "", "", "")
            Call WInfo.WriterKBInfo(kSelectUnderslungWeapon, tb_kSelectUnderslungWeapon.Text, "", "", "")
            Call WInfo.WriterKBInfo(kSelectGadget1, tb_kSelectGadget1.Text, "", "", "")
            Call WInfo.WriterKBInfo(kSelectGadget2, tb_kSelectGadget2.Text, "", "", "")
            Call WInfo.WriterKBInfo(kSelectGrenade, tb_kSelectGrenade.Text, "", "", "")
            Call WInfo.WriterKBInfo(kSelectKnife, tb_kSelectKnife.Text, "", "", "")
            Call WInfo.WriterKBInfo(kMeleeAttack, tb_kMeleeAttack.Text, "", "", "")
            Call WInfo.WriterKBInfo(kThrowGrenade, tb_kThrowGrenade.Text, "", "", "")
            Call WInfo.WriterKBInfo(kCycleFireMode, tb_kCycleFiremode.Text, "", "", "")
            Call WInfo.WriterKBInfo(kToggleWeaponLight, tb_kToggleWeaponLight.Text, "", "", "")
            Call WInfo.WriterKBInfo(kTogglePrimaryWeapon, tb_kTogglePrimaryWeapon.Text, "", "", "")
            Call WInfo.WriterKBInfo(kToggleUnderslungWeapon, tb_kToggleUnderslungWeapon.Text, "", "", "")
            Call WInfo.WriterKBInfo(kToggleGadget1, tb_kToggleGadget1.Text, "", "", "")
            Call WInfo.WriterKBInfo(kToggleGadget2, tb_kToggleGadget2.Text, "", "", "")
            Call WInfo.WriterKBInfo(kInteract, tb_kInteract.Text, "", "", "")
            Call WInfo.WriterKBInfo(kEnterExitVehicle, tb_kEnterExitVehicle.Text, "", "", "")
            Call WInfo.WriterKBInfo(kChangeVehicleSeat, tb_kChangeVehicleSeat.Text, "", "", "")
            Call WInfo.WriterKBInfo(kVehicleSeat1, tb_kVehicleSeat1.Text, "", "", "")
            Call WInfo.WriterKBInfo(kVehicleSeat2, tb_kVehicleSeat2.Text, "", "", "")
            Call WInfo.WriterKBInfo(kVehicleSeat3, tb_kVehicleSeat3.Text, "", "", "")
            Call WInfo.WriterKBInfo(kVehicleSeat4, tb_kVehicleSeat4.Text, "", "", "")
            Call WInfo.WriterKBInfo(kVehicleSeat5, tb_kVehicleSeat5.Text, "", "", "")
            ' The Foot k list ends with the six seat keys. Its 45 calls are matched by 45 m calls
            ' below in the same order, which makes a missing or misplaced pair easy to spot.
            Call WInfo.WriterKBInfo(kVehicleSeat6, tb_kVehicleSeat6.Text, "", "", "")
            Call WInfo.WriterMBInfo(mForward, tb_mForward.Text, "", "", "")
            Call WInfo.WriterMBInfo(mBackward, tb_mBackward.Text, "", "", "")
            Call WInfo.WriterMBInfo(mRight, tb_mRight.Text, "", "", "")
            Call WInfo.WriterMBInfo(mLeft, tb_mLeft.Text, "", "", "")
            Call WInfo.WriterMBInfo(mLookUp, tb_mLookup.Text, "", "", "")
            Call WInfo.WriterMBInfo(mLookDown, tb_mLookdown.Text, "", "", "")
            Call WInfo.WriterMBInfo(mLookRight, tb_mLookRight.Text, "", "", "")
            Call WInfo.WriterMBInfo(mLookLeft, tb_mLookLeft.Text, "", "", "")
            Call WInfo.WriterMBInfo(mJump, tb_mJump.Text, "", "", "")
            Call WInfo.WriterMBInfo(mParachute, tb_mParachute.Text, "", "", "")
            Call WInfo.WriterMBInfo(mSprintHold, tb_mSprintHold.Text, "", "", "")
            Call WInfo.WriterMBInfo(mSteadyScope, tb_mSteadyScope.Text, "", "", "")
            Call WInfo.WriterMBInfo(mCrouchHold, tb_mCrouchHold.Text, "", "", "")
            Call WInfo.WriterMBInfo(mCrouchToggle, tb_mCrouchToggle.Text, "", "", "")
            Call WInfo.WriterMBInfo(mProne, tb_mProne.Text, "", "", "")
            Call WInfo.WriterMBInfo(mCrouchProneHold, tb_mCrouchPronehold.Text, "", "", "")
            Call WInfo.WriterMBInfo(mFire, tb_mFire.Text, "", "", "")
            Call WInfo.WriterMBInfo(mZoom, tb_mZoom.Text, "", "", "")
            Call WInfo.WriterMBInfo(mReload, tb_mReload.Text, "", "", "")
            Call WInfo.WriterMBInfo(mSwitchInventoryUp, tb_mSwitchInventoryUp.Text, "", "", "")
            Call WInfo.WriterMBInfo(mSwitchInventoryDown, tb_mSwitchInventoryDown.Text, "", "", "")
            Call WInfo.WriterMBInfo(mSelectPrimaryWeapon, tb_mSelectPrimaryWeapon.Text, "", "", "")
            Call WInfo.WriterMBInfo(mSelectSecondaryWeapon, tb_mSelectSecondaryWeapon.Text, "", "", "")
            Call WInfo.WriterMBInfo(mSelectUnderslungWeapon, tb_mSelectUnderslungWeapon.Text, "", "", "")
            Call WInfo.WriterMBInfo(mSelectGadget1, tb_mSelectGadget1.Text, "", "", "")
            Call WInfo.WriterMBInfo(mSelectGadget2, tb_mSelectGadget2.Text, "", "", "")
            Call WInfo.WriterMBInfo(mSelectGrenade, tb_mSelectGrenade.Text, "", "", "")
            Call WInfo.WriterMBInfo(mSelectKnife, tb_mSelectKnife.Text, "", "", "")
            Call WInfo.WriterMBInfo(mMeleeAttack, tb_mMeleeAttack.Text, "", "", "")
            Call WInfo.WriterMBInfo(mThrowGrenade, tb_mThrowGrenade.Text, "", "", "")
            Call WInfo.WriterMBInfo(mCycleFireMode, tb_mCycleFiremode.Text, "", "", "")
            Call WInfo.WriterMBInfo(mToggleWeaponLight, tb_mToggleWeaponLight.Text, "", "", "")
            Call WInfo.WriterMBInfo(mTogglePrimaryWeapon, tb_mTogglePrimaryWeapon.Text, "", "", "")
            Call WInfo.WriterMBInfo(mToggleUnderslungWeapon, tb_mToggleUnderslungWeapon.Text, "", "", "")
            Call WInfo.WriterMBInfo(mToggleGadget1, tb_mToggleGadget1.Text, "", "", "")
            Call WInfo.WriterMBInfo(mToggleGadget2, tb_mToggleGadget2.Text, "", "", "")
            Call WInfo.WriterMBInfo(mInteract, tb_mInteract.Text, "", "", "")
            Call WInfo.WriterMBInfo(mEnterExitVehicle, tb_mEnterExitVehicle.Text, "", "", "")
            Call WInfo.WriterMBInfo(mChangeVehicleSeat, tb_mChangeVehicleSeat.Text, "", "", "")
            Call WInfo.WriterMBInfo(mVehicleSeat1, tb_mVehicleSeat1.Text, "", "", "")
            Call WInfo.WriterMBInfo(mVehicleSeat2, tb_mVehicleSeat2.Text, "", "", "")
            Call WInfo.WriterMBInfo(mVehicleSeat3, tb_mVehicleSeat3.Text, "", "", "")
            Call WInfo.WriterMBInfo(mVehicleSeat4, tb_mVehicleSeat4.Text, "", "", "")
            Call WInfo.WriterMBInfo(mVehicleSeat5, tb_mVehicleSeat5.Text, "", "", "")
            Call WInfo.WriterMBInfo(mVehicleSeat6, tb_mVehicleSeat6.Text, "", "", "")
            ' Fifth step, 50, once the Foot bindings of both lists are written.
            pb_Save.Value = pb_Save.Value + 10
            'Vehicle
            Call WInfo.WriterKBInfo(kVAccelerate, tb_kVAccelerate.Text, "", "", "")
            Call WInfo.WriterKBInfo(kVBrakeReverse, tb_kVBrakeReverse.Text, "", "", "")
            Call WInfo.WriterKBInfo(kVSteerRight, tb_kVSteerRight.Text, "", "", "")
            Call WInfo.WriterKBInfo(kVSteerLeft, tb_kVSteerLeft.Text, "", "", "")
            Call WInfo.WriterKBInfo(kVAimUp, tb_kvAimUp.Text, "", "", "")
            Call WInfo.WriterKBInfo(kVAimDown, tb_kvAimDown.Text, "", "", "")
            Call WInfo.WriterKBInfo(kVAimRight, tb_kvAimRight.Text, "", "", "")
            Call WInfo.WriterKBInfo(kVAimLeft, tb_kvAimLeft.Text, "", "", "")
            Call WInfo.WriterKBInfo(kVBoostHold, tb_kvBoostHold.Text, "", "", "")
            Call WInfo.WriterKBInfo(kVCrawlspeedHold, tb_kvCrawlspeedHold.Text, "", "", "")
            Call WInfo.WriterKBInfo(kVToggleChaseCamera, tb_kVToggleChaseCamera.Text, "", "", "")
            Call WInfo.WriterKBInfo(kVFreeLookUp, tb_kvFreelookUp.Text, "", "", "")
            Call WInfo.WriterKBInfo(kVFreeLookDown, tb_kvFreelookDown.Text, "", "", "")
            Call WInfo.WriterKBInfo(kVFreeLookRight, tb_kvFreelookRight.Text, "", "", "")
            Call WInfo.WriterKBInfo(kVFreeLookLeft, tb_kVFreelookLeft.Text, "", "", "")
            Call WInfo.WriterKBInfo(kVFire, tb_kVFire.Text, "", "", "")
            Call WInfo.WriterKBInfo(kVZoom, tb_kVZoom.Text, "", "", "")
            Call WInfo.WriterKBInfo(kVReload, tb_kVReload.Text, "", "", "")
            Call WInfo.WriterKBInfo(kVSwitchWeapon, tb_KVSwitchWeapon.Text, "", "", "")
            Call WInfo.WriterKBInfo(kVSelectPrimaryWeapon, tb_kVSelectPrimaryWeapon.Text, "", "", "")
            Call WInfo.WriterKBInfo(kVSelectSecondaryWeapon, tb_kVSelectSecondaryWeapon.Text, "", "", "")
            Call WInfo.WriterKBInfo(kVSelectTertaryWeapon, tb_kVSelectTertaryWeapon.Text, "", "", "")
            Call WInfo.WriterKBInfo(kVFireCounterMeasures, tb_kVFireCounterMeasures.Text, "", "", "")
            Call WInfo.WriterKBInfo(kVInteract, tb_kVInteract.Text, "", "", "")
            Call WInfo.WriterKBInfo(kVEnterExitVehicle, tb_kVEnterExitVehicle.Text, "", "", "")
            Call WInfo.WriterKBInfo(kVSwitchSeat, tb_kVSwitchSeat.Text, "", "", "")
            Call WInfo.WriterKBInfo(kVVehicleSeat1, tb_kVVehicleSeat1.Text, "", "", "")
            Call WInfo.WriterKBInfo(kVVehicleSeat2, tb_kVVehicleSeat2.Text, "", "", "")
            Call WInfo.WriterKBInfo(kVVehicleSeat3, tb_kVVehicleSeat3.Text, "", "", "")
            Call WInfo.WriterKBInfo(kVVehicleSeat4, tb_kVVehicleSeat4.Text, "", "", "")
            Call WInfo.WriterKBInfo(kVVehicleSeat5, tb_kVVehicleSeat5.Text, "", "", "")
            Call WInfo.WriterKBInfo(kVVehicleSeat6, tb_kVVehicleSeat6.Text, "", "", "")
            Call WInfo.WriterMBInfo(mVAccelerate, tb_mVAccelerate.Text, "", "", "")
            Call WInfo.WriterMBInfo(mVBrakeReverse, tb_mVBrakeReverse.Text, "", "", "")
            Call WInfo.WriterMBInfo(mVSteerRight, tb_mVSteerRight.Text, "", "", "")
            Call WInfo.WriterMBInfo(mVSteerLeft, tb_mVSteerLeft.Text, "", "", "")
            Call WInfo.WriterMBInfo(mVAimUp, tb_mVAimUp.Text, "", "", "")
            Call WInfo.WriterMBInfo(mVAimDown, tb_mVAimDown.Text, "", "", "")
            Call WInfo.WriterMBInfo(mVAimRight, tb_mVAimRight.Text, "", "", "")
            Call WInfo.WriterMBInfo(mVAimLeft, tb_mVAimLeft.Text, "", "", "")
            Call WInfo.WriterMBInfo(mVBoostHold, tb_mVBoostHold.Text, "", "", "")
            Call WInfo.WriterMBInfo(mVCrawlspeedHold, tb_mVCrawlspeedHold.Text, "", "", "")
            Call WInfo.WriterMBInfo(mVToggleChaseCamera, tb_mVToggleChaseCamera.Text, "", "", "")
            Call WInfo.WriterMBInfo(mVFreeLookUp, tb_mVFreelookUp.Text, "", "", "")
            Call WInfo.WriterMBInfo(mVFreeLookDown, tb_mVFreelookDown.Text, "", "", "")
            Call WInfo.WriterMBInfo(mVFreeLookRight, tb_mVFreelookRight.Text, "", "", "")
            Call WInfo.WriterMBInfo(mVFreeLookLeft, tb_mVFreelookLeft.Text, "", "", "")
            Call WInfo.WriterMBInfo(mVFire, tb_mVFire.Text, "", "", "")
            Call WInfo.WriterMBInfo(mVZoom, tb_mVZoom.Text, "", "", "")
            Call WInfo.WriterMBInfo(mVReload, tb_mVReload.Text, "", "", "")
            Call WInfo.WriterMBInfo(mVSwitchWeapon, tb_mVSwitchWeapon.Text, "", "", "")
            Call WInfo.WriterMBInfo(mVSelectPrimaryWeapon, tb_mVSelectPrimaryWeapon.Text, "", "", "")
            Call WInfo.WriterMBInfo(mVSelectSecondaryWeapon, tb_mVSelectSecondaryWeapon.Text, "", "", "")
            Call WInfo.WriterMBInfo(mVSelectTertaryWeapon, tb_mVSelectTertaryWeapon.Text, "", "", "")
            Call WInfo.WriterMBInfo(mVFireCounterMeasures, tb_mVFireCounterMeasures.Text, "", "", "")
            Call WInfo.WriterMBInfo(mVInteract, tb_mVInteract.Text, "", "", "")
            Call WInfo.WriterMBInfo(mVEnterExitVehicle, tb_mVEnterExitVehicle.Text, "", "", "")
            Call WInfo.WriterMBInfo(mVSwitchSeat, tb_mVSwitchSeat.Text, "", "", "")
            Call WInfo.WriterMBInfo(mVVehicleSeat1, tb_mVVehicleSeat1.Text, "", "", "")
            Call WInfo.WriterMBInfo(mVVehicleSeat2, tb_mVVehicleSeat2.Text, "", "", "")
            Call WInfo.WriterMBInfo(mVVehicleSeat3, tb_mVVehicleSeat3.Text, "", "", "")
            Call WInfo.WriterMBInfo(mVVehicleSeat4, tb_mVVehicleSeat4.Text, "", "", "")
            Call WInfo.WriterMBInfo(mVVehicleSeat5, tb_mVVehicleSeat5.Text, "", "", "")
            Call WInfo.WriterMBInfo(mVVehicleSeat6, tb_mVVehicleSeat6.Text, "", "", "")
            ' Sixth step, 60.
            pb_Save.Value = pb_Save.Value + 10
            'Jet
            Call WInfo.WriterKBInfo(kJThrottleUp, tb_kJThrottleUp.Text, "", "", "")
            Call WInfo.WriterKBInfo(kJThrottleDown, tb_kJThrottleDown.Text, "", "", "")
            Call WInfo.WriterKBInfo(kJYawRight, tb_kJYawRight.Text, "", "", "")
            Call WInfo.WriterKBInfo(kJYawLeft, tb_kJYawLeft.Text, "", "", "")
            Call WInfo.WriterKBInfo(kJPitchDown, tb_kJPitchDown.Text, "", "", "")
            Call WInfo.WriterKBInfo(kJPitchUp, tb_kJPitchUp.Text, "", "", "")
            Call WInfo.WriterKBInfo(kJRollRight, tb_kJRollRight.Text, "", "", "")
            Call WInfo.WriterKBInfo(kJRollLeft, tb_kJRollLeft.Text, "", "", "")
            Call WInfo.WriterKBInfo(kJAfterBurnerHold, tb_kJAfterburnerHold.Text, "", "", "")
            Call WInfo.WriterKBInfo(kJToggleChaseCamera, tb_kJToggleChaseCamera.Text, "", "", "")
            Call WInfo.WriterKBInfo(kJFreeLookHold, tb_kJFreelookHold.Text, "", "", "")
            Call WInfo.WriterKBInfo(kJFreeLookUp, tb_kJFreelookUp.Text, "", "", "")
            Call WInfo.WriterKBInfo(kJFreeLookDown, tb_kJFreelookDown.Text, "", "", "")
            Call WInfo.WriterKBInfo(kJFreeLookRight, tb_kJFreelookRight.Text, "", "", "")
            Call WInfo.WriterKBInfo(kJFreeLookLeft, tb_kJFreelookLeft.Text, "", "", "")
            Call WInfo.WriterKBInfo(kJFire, tb_kJFire.Text, "", "", "")
            Call WInfo.WriterKBInfo(kJReload, tb_kJReload.Text, "", "", "")
            Call WInfo.WriterKBInfo(kJSwitchWeapon, tb_kJSwitchWeapon.Text, "", "", "")
            Call WInfo.WriterKBInfo(kJSelectPrimaryWeapon, tb_kJSelectPrimaryWeapon.Text, "", "", "")
            Call WInfo.WriterKBInfo(kJSelectSecondaryWeapon, tb_kJSelectSecondaryWeapon.Text, "", "", "")
            Call WInfo.WriterKBInfo(kJFireCounterMeasures, tb_kJFireCounterMeasures.Text, "", "", "")
            Call WInfo.WriterKBInfo(kJEnterExitVehicle, tb_kJEnterExitVehicle.Text, "", "", "")
            Call WInfo.WriterMBInfo(mJThrottleUp, tb_mJThrottleUp.Text, "", "", "")
            Call WInfo.WriterMBInfo(mJThrottleDown, tb_mJThrottleDown.Text, "", "", "")
            Call WInfo.WriterMBInfo(mJYawRight, tb_mJYawRight.Text, "", "", "")
            Call WInfo.WriterMBInfo(mJYawLeft, tb_mJYawLeft.Text, "", "", "")
            Call WInfo.WriterMBInfo(mJPitchDown, tb_mJPitchDown.Text, "", "", "")
            Call WInfo.WriterMBInfo(mJPitchUp, tb_mJPitchUp.Text, "", "", "")
            Call WInfo.WriterMBInfo(mJRollRight, tb_mJRollRight.Text, "", "", "")
            Call WInfo.WriterMBInfo(mJRollLeft, tb_mJRollLeft.Text, "", "", "")
            Call WInfo.WriterMBInfo(mJAfterBurnerHold, tb_mJAfterburnerHold.Text, "", "", "")
            Call WInfo.WriterMBInfo(mJToggleChaseCamera, tb_mJToggleChaseCamera.Text, "", "", "")
            Call WInfo.WriterMBInfo(mJFreeLookHold, tb_mJFreelookHold.Text, "", "", "")
            Call WInfo.WriterMBInfo(mJFreeLookUp, tb_mJFreelookUp.Text, "", "", "")
            Call WInfo.WriterMBInfo(mJFreeLookDown, tb_mJFreelookDown.Text, "", "", "")
            Call WInfo.WriterMBInfo(mJFreeLookRight, tb_mJFreelookRight.Text, "", "", "")
            Call WInfo.WriterMBInfo(mJFreeLookLeft, tb_mJFreelookLeft.Text, "", "", "")
            Call WInfo.WriterMBInfo(mJFire, tb_mJFire.Text, "", "", "")
            Call WInfo.WriterMBInfo(mJReload, tb_mJReload.Text, "", "", "")
            Call WInfo.WriterMBInfo(mJSwitchWeapon, tb_mJSwitchWeapon.Text, "", "", "")
            Call WInfo.WriterMBInfo(mJSelectPrimaryWeapon, tb_mJSelectPrimaryWeapon.Text, "", "", "")
            Call WInfo.WriterMBInfo(mJSelectSecondaryWeapon, tb_mJSelectSecondaryWeapon.Text, "", "", "")
            Call WInfo.WriterMBInfo(mJFireCounterMeasures, tb_mJFireCounterMeasures.Text, "", "", "")
            Call WInfo.WriterMBInfo(mJEnterExitVehicle, tb_mJEnterExitVehicle.Text, "", "", "")
            ' Seventh step, 70.
            pb_Save.Value = pb_Save.Value + 10
            'Helicopter
            Call WInfo.WriterKBInfo(kHThrottleUp, tb_kHThrottleUp.Text, "", "", "")
            Call WInfo.WriterKBInfo(kHThrottleDown, tb_kHThrottleDown.Text, "", "", "")
            Call WInfo.WriterKBInfo(kHYawRight, tb_kHYawRight.Text, "", "", "")
            Call WInfo.WriterKBInfo(kHYawLeft, tb_kHYawLeft.Text, "", "", "")
            Call WInfo.WriterKBInfo(kHPitchDown, tb_kHPitchDown.Text, "", "", "")
            Call WInfo.WriterKBInfo(kHPitchUp, tb_kHPitchUp.Text, "", "", "")
            Call WInfo.WriterKBInfo(kHRollRight, tb_kHRollRight.Text, "", "", "")
            Call WInfo.WriterKBInfo(kHRollLeft, tb_kHRollLeft.Text, "", "", "")
            Call WInfo.WriterKBInfo(kHToggleChaseCamera, tb_kHToggleChaseCamera.Text, "", "", "")
            Call WInfo.WriterKBInfo(kHFreeLookHold, tb_kHFreelookHold.Text, "", "", "")
            Call WInfo.WriterKBInfo(kHFreeLookUp, tb_kHFreelookUp.Text, "", "", "")
            Call WInfo.WriterKBInfo(kHFreeLookDown, tb_kHFreelookDown.Text, "", "", "")
            Call WInfo.WriterKBInfo(kHFreeLookRight, tb_kHFreelookRight.Text, "", "", "")
            Call WInfo.WriterKBInfo(kHFreeLookLeft, tb_kHFreelookLeft.Text, "", "", "")
            Call WInfo.WriterKBInfo(kHFire, tb_kHFire.Text, "", "", "")
            Call WInfo.WriterKBInfo(kHReload, tb_kHReload.Text, "", "", "")
            Call WInfo.WriterKBInfo(kHSwitchWeapon, tb_kHSwitchWeapon.Text, "", "", "")
            Call WInfo.WriterKBInfo(kHSelectPrimaryWeapon, tb_kHSelectPrimaryWeapon.Text, "", "", "")
            Call WInfo.WriterKBInfo(kHSelectSecondaryWeapon, tb_kHSelectSecondaryWeapon.Text, "", "", "")
            Call WInfo.WriterKBInfo(kHFireCounterMeasures, tb_kHFireCounterMeasures.Text, "", "", "")
            Call WInfo.WriterKBInfo(kHEnterExitVehicle, tb_kHEnterExitVehicle.Text, "", "", "")
            Call WInfo.WriterKBInfo(kHSwitchSeat, tb_kHSwitchSeat.Text, "", "", "")
            Call WInfo.WriterKBInfo(kHVehicleSeat1, tb_kHVehicleSeat1.Text, "", "", "")
            Call WInfo.WriterKBInfo(kHVehicleSeat2, tb_kHVehicleSeat2.Text, "", "", "")
            Call WInfo.WriterKBInfo(kHVehicleSeat3, tb_kHVehicleSeat3.Text, "", "", "")
            Call WInfo.WriterKBInfo(kHVehicleSeat4, tb_kHVehicleSeat4.Text, "", "", "")
            Call WInfo.WriterKBInfo(kHVehicleSeat5, tb_kHVehicleSeat5.Text, "", "", "")
            Call WInfo.WriterKBInfo(kHVehicleSeat6, tb_kHVehicleSeat6.Text, "", "", "")
            Call WInfo.WriterMBInfo(mHThrottleUp, tb_mHThrottleUp.Text, "", "", "")
            Call WInfo.WriterMBInfo(mHThrottleDown, tb_mHThrottleDown.Text, "", "", "")
            Call WInfo.WriterMBInfo(mHYawRight, tb_mHYawRight.Text, "", "", "")
            Call WInfo.WriterMBInfo(mHYawLeft, tb_mHYawLeft.Text, "", "", "")
            Call WInfo.WriterMBInfo(mHPitchDown, tb_mHPitchDown.Text, "", "", "")
            Call WInfo.WriterMBInfo(mHPitchUp, tb_mHPitchUp.Text, "", "", "")
            Call WInfo.WriterMBInfo(mHRollRight, tb_mHRollRight.Text, "", "", "")
            Call WInfo.WriterMBInfo(mHRollLeft, tb_mHRollLeft.Text, "", "", "")
            Call WInfo.WriterMBInfo(mHToggleChaseCamera, tb_mHToggleChaseCamera.Text, "", "", "")
            Call WInfo.WriterMBInfo(mHFreeLookHold, tb_mHFreelookHold.Text, "", "", "")
            Call WInfo.WriterMBInfo(mHFreeLookUp, tb_mHFreelookUp.Text, "", "", "")
            Call WInfo.WriterMBInfo(mHFreeLookDown, tb_mHFreelookDown.Text, "", "", "")
            Call WInfo.WriterMBInfo(mHFreeLookRight, tb_mHFreelookRight.Text, "", "", "")
            Call WInfo.WriterMBInfo(mHFreeLookLeft, tb_mHFreelookLeft.Text, "", "", "")
            Call WInfo.WriterMBInfo(mHFire, tb_mHFire.Text, "", "", "")
            Call WInfo.WriterMBInfo(mHReload, tb_mHReload.Text, "", "", "")
            Call WInfo.WriterMBInfo(mHSwitchWeapon, tb_mHSwitchWeapon.Text, "", "", "")
            Call WInfo.WriterMBInfo(mHSelectPrimaryWeapon, tb_mHSelectPrimaryWeapon.Text, "", "", "")
            Call WInfo.WriterMBInfo(mHSelectSecondaryWeapon, tb_mHSelectSecondaryWeapon.Text, "", "", "")
            Call WInfo.WriterMBInfo(mHFireCounterMeasures, tb_mHFireCounterMeasures.Text, "", "", "")
            Call WInfo.WriterMBInfo(mHEnterExitVehicle, tb_mHEnterExitVehicle.Text, "", "", "")
            Call WInfo.WriterMBInfo(mHSwitchSeat, tb_mHSwitchSeat.Text, "", "", "")
            Call WInfo.WriterMBInfo(mHVehicleSeat1, tb_mHVehicleSeat1.Text, "", "", "")
            Call WInfo.WriterMBInfo(mHVehicleSeat2, tb_mHVehicleSeat2.Text, "", "", "")
            Call WInfo.WriterMBInfo(mHVehicleSeat3, tb_mHVehicleSeat3.Text, "", "", "")
            Call WInfo.WriterMBInfo(mHVehicleSeat4, tb_mHVehicleSeat4.Text, "", "", "")
            Call WInfo.WriterMBInfo(mHVehicleSeat5, tb_mHVehicleSeat5.Text, "", "", "")
            Call WInfo.WriterMBInfo(mHVehicleSeat6, tb_mHVehicleSeat6.Text, "", "", "")
            ' Eighth step, 80.
            pb_Save.Value = pb_Save.Value + 10
            'Communications
            Call WInfo.WriterKBInfo(kCScoreBoard, tb_kCScoreBoard.Text, "", "", "")
            Call WInfo.WriterKBInfo(kCChatall, tb_kCChatAll.Text, "", "", "")
            Call WInfo.WriterKBInfo(kCChatTeam, tb_kCChatTeam.Text, "", "", "")
            Call WInfo.WriterKBInfo(kCChatSquad, tb_kCChatSquad.Text, "", "", "")
            Call WInfo.WriterKBInfo(kCSpotCommunications, tb_kCSpotCommunications.Text, "", "", "")
            Call WInfo.WriterKBInfo(kCMenu, tb_kCMenu.Text, "", "", "")
            Call WInfo.WriterKBInfo(kCFullMap, tb_kCFullMap.Text, "", "", "")
            Call WInfo.WriterKBInfo(kCZoomMiniMap, tb_kCZoomMinimap.Text, "", "", "")
            Call WInfo.WriterKBInfo(kCToggleChat, tb_kCToggleChat.Text, "", "", "")
            ' Ninth and last step, 90. The jump to 100 waits until the file has been read back and
            ' the user.cfg copy stored.
            pb_Save.Value = pb_Save.Value + 10

            'User.cfg additional Setting's.
            Try
                ' A failure in this inner block only shows the administrator message. The main
                ' settings already written stay written, the outer error is not shown, and the
                ' save goes on to the display steps.
                If caDrawFPS = "1" Then
                    ' If this write throws, the flag clearing below is never reached, so caDrawFPS
                    ' stays "1" and the next save tries it again. The throw also skips every later
                    ' If in this block for this save, while their flags stay set.
                    Call WInfo.WriterAInfo(aDrawFPS, CStr(cb_DrawFPS.CheckState))
                    ' The flag is cleared after one write, so a later save skips this setting
                    ' until its ca flag is set to "1" again.
                    caDrawFPS = ""
                End If
                If caTrippleBufferingEnable = "1" Then
                    ' Same write-then-clear order as above, so the flag survives a failed write.
                    Call WInfo.WriterAInfo(aTrippleBufferingEnable, CStr(cb_TrippleBufferingEnable.CheckState))
                    caTrippleBufferingEnable = ""
                End If
                If caDx11Enable = "1" Then
                    ' The blocks run in a fixed order. If, for example, the DX11 write fails, then
                    ' FXAA, dynamic AO, overlay, device VSync and motion blur are all skipped in
                    ' this save, but they keep their flags for the next one.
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
                    ' cb_DeviceVSyncEnable is its own box, separate from cb_VSync, which is
                    ' written near the start through WriterCBInfo under dVSync.
                    Call WInfo.WriterAInfo(aDeviceVSyncEnable, CStr(cb_DeviceVSyncEnable.CheckState))
                    caDeviceVSyncEnable = ""
                End If
                If caMotionBlurEnable = "1" Then
                    ' This is a different box and a different key from the cb_MotionBlur value
                    ' written earlier, and it goes through WriterAInfo instead of WriterCBInfo.
                    Call WInfo.WriterAInfo(aMotionBlurEnable, CStr(cb_MotionBlurEnable.CheckState))
                    caMotionBlurEnable = ""
                End If

            Catch ex As Exception
                ' After this message, execution carries on past the inner End Try to the second
                ' read. On this path the user sees this warning and then, if the rest succeeds,
                ' the success message too.
                MessageBox.Show("user.cfg settings not saving. You need to right click the BF3 Config Utility Icon and Run as administrator.")
            End Try

            'Read Config File for Display
            ' This second read runs after the writes, so the box shows the file as it was left by
            ' them.
            Dim b_sr As New System.IO.StreamReader(ConfigFile) ' Start Reading Config File.
            ' A failure in this second read goes to the outer Catch after every write has already
            ' run. The box then keeps the pre-save text, and the success message is not shown.
            Dim b_cfcontent As String = b_sr.ReadToEnd()
            tb_Settings.Text = b_cfcontent
            b_sr.Close() ' Stop Reading.

            'Store Config for Backup.
            If IO.File.Exists(UserConfig) Then
                ' When user.cfg is absent, this block is skipped and the box below shows whatever
                ' copy an earlier save stored in My.Settings.
                Dim uc_sr As New System.IO.StreamReader(UserConfig)
                ' The whole file is read into memory before anything is stored, and the reader is
                ' closed right after, so the file is not held open while My.Settings saves.
                Dim uc_Content As String = uc_sr.ReadToEnd()
                uc_sr.Close()
                tb_kUserCfg.Text = uc_Content
                ' Keeping the text in My.Settings lets it be shown again on a later run, even
                ' after the file is gone.
                My.Settings.UserConfig = uc_Content
                ' My.Settings.Save writes the user-scoped settings to disk here, so the copied
                ' text is kept even if the program ends before the FOV save at the end of this
                ' method.
                My.Settings.Save()
            End If

            'Diplay User.Cfg Content from My.Settings
            tb_kUserCfg.Text = My.Settings.UserConfig

            ' The bar is reset to 0 after the message box closes, so the next save starts counting
            ' from 0.
            pb_Save.Value = 100
            ' MessageBox.Show blocks until the user closes it, so the bar stays at 100 for as long
            ' as the message is open.
            MessageBox.Show("New Settings Saved!", "Saved!")
            ' An error caught by the outer Catch skips this line. After a failed save the bar
            ' keeps the value it had reached, and the next save starts adding from there.
            pb_Save.Value = 0

        Catch

            ' Any failure in the outer block, such as a missing or locked settings file, is
            ' reported and the save stops there.
            MessageBox.Show("Error! Settings not saved! Please check directory read, write permission.", "Error")

        End Try
        'Save FOV Limit
        If IsNumeric(cmb_hFOV.Text) Then My.Settings.hFOV = CInt(cmb_hFOV.Text)
        ' The FOV limit is stored after the Try block, so it is saved whether the writes above
        ' succeeded or failed. Text that is not a number leaves the stored limit as it was.
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Copies the current text of ConfigFile into ConfigFileBackup with a full read followed by a
    ''' full write. On success it swaps the Backup button for the Reset button. The read is finished
    ''' and closed before the writer is created, so the two files never have streams open at the
    ''' same time.
    ''' </summary>
    Private Sub bt_Backup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_Backup.Click
        'Read and Write Config File for Backup.
        Try 'Write Config File.
            ' The read is inside the Try, so a missing or unreadable settings file gets the error
            ' message below, like a failed write of the copy.
            Dim sr As New System.IO.StreamReader(ConfigFile) ' Start Reading Config File.
            ' ReadToEnd gives the full text, so the backup is a text copy of the whole file. An
            ' empty settings file gives an empty backup.
            Dim cfcontent As String = sr.ReadToEnd()
            sr.Close() ' Stop Reading.

            ' The StreamWriter path constructor replaces any existing backup file with the current
            ' settings.
            Dim oWrite As New System.IO.StreamWriter(ConfigFileBackup)
            ' Write adds no line ending of its own, so the backup holds the same characters that
            ' were read.
            oWrite.Write(cfcontent)
            ' Close flushes the writer's buffer to disk. If an exception comes before this, the
            ' backup file, already opened for writing, may be left empty or partial.
            oWrite.Close()
            ' After a successful copy, the Backup button is hidden and Reset is shown in its
            ' place.
            bt_Backup.Enabled = False
            ' The buttons change only after the copy has been closed without error. On any
            ' failure, Backup stays visible for another try and Reset stays as it was.
            bt_Backup.Visible = False
            bt_Reset.Enabled = True
            bt_Reset.Visible = True
            ' The success message comes last, after the buttons are swapped, so the form already
            ' shows Reset while the message is open.
            MessageBox.Show("Backup Successful!", "Backup")
        Catch ex As Exception
            ' A failed read and a failed write both land here. The message text is the same either
            ' way, and the exception itself is not shown.
            MessageBox.Show("Error! Backup not complete! Please check directory read, write permission.", "Error")
        End Try
    End Sub

End Class
