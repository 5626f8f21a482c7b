Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Puts the last saved settings text back into ConfigFile, then reads the file again and
    ''' refills every control from it. It also warns about a backup and sets the Backup and Reset
    ''' buttons to match whether a backup exists.
    ''' </summary>
    Private Sub bt_ConfigUndo_Click_1(sender As System.Object, e As System.EventArgs) Handles bt_ConfigUndo.Click
        ' A failure while restoring is ignored. The handler still goes on to reload whatever
        ' ConfigFile holds at that point. If LastSetting is empty, the file is left empty, and
        ' every binding below that has a default shows that default.
        Try
            ' Opening the writer on a path creates the file or cuts it to zero length straight
            ' away, before LastSetting is written.
            Dim InfoFromWriter As New IO.StreamWriter(ConfigFile)
            Dim SettingString As String
            ' Must come before the write, because the text written is taken back out of the box.
            tb_Settings.Text = My.Settings.LastSetting
            SettingString = tb_Settings.Text
            InfoFromWriter.Write(SettingString)
            ' Close flushes the written text to disk and releases the file. The full read further
            ' down depends on that.
            InfoFromWriter.Close()
            ' This text lasts only until the box is refilled from the file below. It stays only if
            ' that read throws.
            tb_Settings.Text = My.Settings.LastSetting
        Catch ex As Exception

        End Try

        ' The list is cleared first so repeated clicks do not stack duplicate entries. With 5.1
        ' on, stereo mode is unchecked and disabled, and "TV" and "Head Phones" are not offered.
        If cb_FivePointOne.CheckState = CheckState.Checked Then
            cb_StereoMode.Enabled = False
            cb_StereoMode.CheckState = CheckState.Unchecked
            cmb_YourSoundSystem.Items.Clear()
            ' The sound system text set here is replaced by the value read from the file further
            ' down. It stays only if the reads before it throw.
            cmb_YourSoundSystem.Text = "HIFI"
            cmb_YourSoundSystem.Items.Add("HIFI")
            cmb_YourSoundSystem.Items.Add("Home Cinema")
            cmb_YourSoundSystem.Items.Add("War Tapes")
        Else
            ' Stereo mode is only re-enabled here. Its check state is left as it is until the file
            ' read sets it.
            cb_StereoMode.Enabled = True
            cmb_YourSoundSystem.Items.Clear()
            cmb_YourSoundSystem.Text = "TV"
            cmb_YourSoundSystem.Items.Add("TV")
            cmb_YourSoundSystem.Items.Add("HIFI")
            cmb_YourSoundSystem.Items.Add("Home Cinema")
            cmb_YourSoundSystem.Items.Add("Head Phones")
            cmb_YourSoundSystem.Items.Add("War Tapes")
        End If


        'All Buttons
        Try
            ' With a backup present, the Backup button is hidden and disabled. Without one, the
            ' reminder is shown before any settings are reloaded.
            If IO.File.Exists(ConfigFileBackup) Then
                bt_Backup.Visible = False
                bt_Backup.Enabled = False
            Else
                MessageBox.Show("Click the Backup Button at the bottom before making any changes!", "Backup Reminder")
            End If

            ' Reset is shown only when a backup exists. In that branch only Visible is set, so
            ' Enabled keeps whatever value it already had.
            If IO.File.Exists(ConfigFileBackup) Then
                bt_Reset.Visible = True
            Else
                bt_Reset.Visible = False
                bt_Reset.Enabled = False
            End If

            Dim DataFromWriter As String
            Dim sConfigFile As String = ConfigFile
            ' If ConfigFile is missing or unreadable, this throws and control jumps to the outer
            ' catch. None of the groups below are loaded, and the load error message is shown
            ' instead of the reset message.
            Dim InfoFromWriter As New IO.StreamReader(sConfigFile)
            DataFromWriter = InfoFromWriter.ReadToEnd
            InfoFromWriter.Close()
            Dim ConfigDocument As String = DataFromWriter
            ' The settings box now shows the file as read back, replacing the LastSetting text
            ' placed there above.
            tb_Settings.Text = DataFromWriter.ToString

            'Video Settings
            Try
                ' Each reader leaves its result in shared fields: rKeyOut for text and numbers,
                ' rcbOut for check states and isThere for the found flag. So every assignment must
                ' follow its own read before the next read overwrites them. Each group has its own
                ' Try: a throw skips only the rest of that group, leaving those controls with
                ' their earlier values, and the next group still loads.
                ReaderInfo(dWidth)
                tb_Width.Text = rKeyOut
                ReaderInfo(dHeight)
                tb_Height.Text = rKeyOut
                ReaderInfo(dFOV)
                tb_FOV.Text = rKeyOut
                ReadCBInfo(dFullscreen)
                cb_FullScreen.CheckState = rcbOut
                ReadCBInfo(dVSync)
                cb_VSync.CheckState = rcbOut
                ReaderSSInfo(dYourSurroundSound)
                cmb_YourSoundSystem.Text = rKeyOut
                ' The check state is loaded from the file even when the 5.1 branch has disabled
                ' this box.
                ReadCBInfo(dStereoMode)
                cb_StereoMode.CheckState = rcbOut
                ReadTBarInfo(dDialogueVolume)
                ' Setting a TrackBar Value outside its Minimum to Maximum range throws. That ends
                ' this group, so Music Volume would be skipped as well.
                tbar_DialogueVolume.Value = rKeyOut
                ReadTBarInfo(dMusicVolume)
                tbar_MusicVolume.Value = rKeyOut
            Catch ex As Exception

            End Try

            Try
                ' The graphics reads use several different readers, but all return through rKeyOut
                ' or rcbOut. A throw here leaves every later graphics control unchanged.
                ReadCMBInfo(dTextureQuality)
                cmb_Texture.Text = rKeyOut
                ReadCMBInfo(dShadowQuality)
                cmb_Shadow.Text = rKeyOut
                ReadCMBInfo(dEffectsQuality)
                cmb_Effects.Text = rKeyOut
                ReadCMBInfo(dMeshQuality)
                cmb_Mesh.Text = rKeyOut
                ReadCMBInfo(dTerrainQuality)
                cmb_Terrain.Text = rKeyOut
                ReadCMBInfo(dUndergrowthQuality)
                cmb_Undergrowth.Text = rKeyOut
                ReadAADInfo(dAntiAliasingDeferred)
                cmb_AntiAliasingDeferred.Text = rKeyOut
                ReaderAAPInfo(dAntiAliasingPost)
                cmb_AntiAliasingPost.Text = rKeyOut
                ReadCBInfo(dMotionBlurEnabled)
                cb_MotionBlur.CheckState = rcbOut
                ReaderAFInfo(dAnisotropicFilter)
                cmb_AnisotropicFilter.Text = rKeyOut
                ReaderOCInfo(dAmbientOcclusion)
                cmb_AmbientOcclusion.Text = rKeyOut
                ReadCBInfo(dTransparentShadows)
                cb_TransparentShadows.CheckState = rcbOut
                ReadCBInfo(dEnlighten)
                cb_Enlighten.CheckState = rcbOut
                ReaderOGQInfo(dOverallGraphicsQuality)
                cmb_OverallGraphicsQuality.Text = rKeyOut
            Catch ex As Exception

            End Try

            Try
                ReadCBInfo(dMouseRawInput)
                cb_MouseRawInput.CheckState = rcbOut
                ReadCBInfo(dHoldButtonToZoom)
                cb_HoldButtonToZoom.CheckState = rcbOut
                ReadCBInfo(dVibration)
                cb_Vibration.CheckState = rcbOut
                ReadTBar2Info(dJoyStickSensitivity)
                ' A throw on this track bar skips Brightness, Contrast and Dead Zone, which follow
                ' in the same group.
                tbar_JoystickSensitivity.Value = rKeyOut
                ReadTBarInfo(dBrightness)
                tbar_Brightness.Value = rKeyOut
                ReadTBarInfo(dContrast)
                tbar_Contrast.Value = rKeyOut
                ReadTBarInfo(dDeadZone)
                tbar_DeadZone.Value = rKeyOut
            Catch ex As Exception

            End Try

            Try
                ReadTBarInfo(dMouseSensitivity)
                ' If Mouse Sensitivity throws, the vertical look settings and vehicle sensitivity
                ' below are skipped too.
                tbar_MouseSensitivity.Value = rKeyOut
                ReadCBInfo(dVerticalLook)
                cb_VerticalLook.CheckState = rcbOut
                ReadCBInfo(dVerticalFlight)
                cb_VerticalFlight.CheckState = rcbOut
                ReadTBarInfo(dMouseSensitivityVehicle)
                tbar_MouseSensitivityVehicle.Value = rKeyOut
            Catch ex As Exception

            End Try

            Try
                ' Controls Keyboard.
                ReadKBInfo(kForward)
                ' Each default below applies only when isThere is False right after the read, and
                ' it overrides whatever rKeyOut held. The default is placed in the box only; this
                ' handler never writes it to the file.
                tb_KForward.Text = rKeyOut
                If isThere = False Then
                    tb_KForward.Text = "W"
                Else
                End If
                ReadKBInfo(kBackward)
                tb_kBackward.Text = rKeyOut
                If isThere = False Then
                    tb_kBackward.Text = "S"
                Else
                End If
                ReadKBInfo(kRight)
                tb_kRight.Text = rKeyOut
                If isThere = False Then
                    tb_kRight.Text = "D"
                Else
                End If
                ReadKBInfo(kLeft)
                tb_kLeft.Text = rKeyOut
                If isThere = False Then
                    tb_kLeft.Text = "A"
                Else
                End If
                ReadKBInfo(kLookUp)
                ' The look keys have no default, so the box takes rKeyOut exactly as the reader
                ' left it.
                tb_kLookup.Text = rKeyOut
                ReadKBInfo(kLookDown)
                tb_kLookdown.Text = rKeyOut
                ReadKBInfo(kLookRight)
                tb_kLookRight.Text = rKeyOut
                ReadKBInfo(kLookLeft)
                tb_kLookLeft.Text = rKeyOut

                'Jump
                ReadKBInfo(kJump)
                tb_kJump.Text = rKeyOut
                If isThere = False Then
                    tb_kJump.Text = "SPACE"
                Else
                End If

                'Parachute
                ReadKBInfo(kParachute)
                tb_kParachute.Text = rKeyOut
                If isThere = False Then
                    tb_kParachute.Text = "SPACE"
                Else
                End If

                'SprintHold
                ReadKBInfo(kSprintHold)
                tb_kSprintHold.Text = rKeyOut
                If isThere = False Then
                    tb_kSprintHold.Text = "LSHIFT"
                Else
                End If

                'SteadyScope
                ReadKBInfo(kSteadyScope)
                tb_kSteadyScope.Text = rKeyOut
                If isThere = False Then
                    tb_kSteadyScope.Text = "LSHIFT"
                Else
                End If

                'Crouch Hold
                ReadKBInfo(kCrouchHold)
                tb_kCrouchHold.Text = rKeyOut
                If isThere = False Then
                    tb_kCrouchHold.Text = "LCTRL"
                Else
                End If

                'Crouch Toggle
                ReadKBInfo(kCrouchToggle)
                tb_kCrouchToggle.Text = rKeyOut
                If isThere = False Then
                    tb_kCrouchToggle.Text = "X"
                Else
                End If

                'Prone
                ReadKBInfo(kProne)
                tb_kProne.Text = rKeyOut
                If isThere = False Then
                    tb_kProne.Text = "Z"
                Else
                End If

                'CrouchProneHold
                ReadKBInfo(kCrouchProneHold)
                ' Crouch/Prone Hold, Fire and Zoom have no keyboard default. Fire and Zoom get
                ' mouse defaults in the next group instead.
                tb_kCrouchPronehold.Text = rKeyOut

                ReadKBInfo(kFire)
                tb_kFire.Text = rKeyOut

                ReadKBInfo(kZoom)
                tb_kZoom.Text = rKeyOut

                'Reload
                ReadKBInfo(kReload)
                tb_kReload.Text = rKeyOut
                If isThere = False Then
                    tb_kReload.Text = "R"
                Else
                End If

                ReadKBInfo(kSwitchInventoryUp)
                tb_kSwitchInventoryUp.Text = rKeyOut
                ReadKBInfo(kSwitchInventoryDown)
                tb_kSwitchInventoryDown.Text = rKeyOut

                'Select Primary Weapon
                ReadKBInfo(kSelectPrimaryWeapon)
                tb_kSelectPrimaryWeapon.Text = rKeyOut
                If isThere = False Then
                    tb_kSelectPrimaryWeapon.Text = "1"
                Else
                End If

                'Select Secondary Weapon
                ReadKBInfo(kSelectSecondaryWeapon)
                tb_kSelectSecondaryWeapon.Text = rKeyOut
                If isThere = False Then
                    tb_kSelectSecondaryWeapon.Text = "2"
                Else
                End If

                'Select Underslung Weapon
                ReadKBInfo(kSelectUnderslungWeapon)
                tb_kSelectUnderslungWeapon.Text = rKeyOut
                If isThere = False Then
                    tb_kSelectUnderslungWeapon.Text = "3"
                Else
                End If

                'Select Gadget 1
                ReadKBInfo(kSelectGadget1)
                tb_kSelectGadget1.Text = rKeyOut
                If isThere = False Then
                    ' Gadget 1 falls back to "3" here.
                    tb_kSelectGadget1.Text = "3"
                Else
                End If

                'Select Gadget 2
                ReadKBInfo(kSelectGadget2)
                tb_kSelectGadget2.Text = rKeyOut
                If isThere = False Then
                    tb_kSelectGadget2.Text = "4"
                Else
                End If

                'Select Grenade
                ReadKBInfo(kSelectGrenade)
                tb_kSelectGrenade.Text = rKeyOut
                If isThere = False Then
                    tb_kSelectGrenade.Text = "5"
                Else
                End If

                'Select Knife
                ReadKBInfo(kSelectKnife)
                tb_kSelectKnife.Text = rKeyOut
                If isThere = False Then
                    tb_kSelectKnife.Text = "6"
                Else
                End If

                'Melee Attack
                ReadKBInfo(kMeleeAttack)
                tb_kMeleeAttack.Text = rKeyOut
                If isThere = False Then
                    tb_kMeleeAttack.Text = "F"
                Else
                End If

                'Throw Grenade
                ReadKBInfo(kThrowGrenade)
                tb_kThrowGrenade.Text = rKeyOut
                If isThere = False Then
                    tb_kThrowGrenade.Text = "G"
                Else
                End If

                'Cycle Fire Mode
                ReadKBInfo(kCycleFireMode)
                tb_kCycleFiremode.Text = rKeyOut
                If isThere = False Then
                    tb_kCycleFiremode.Text = "V"
                Else
                End If

                'Toggle Weapon Light
                ReadKBInfo(kToggleWeaponLight)
                tb_kToggleWeaponLight.Text = rKeyOut
                If isThere = False Then
                    tb_kToggleWeaponLight.Text = "T"
                Else
                End If

                'Toggle Primary Weapon
                ReadKBInfo(kTogglePrimaryWeapon)
                ' The toggle bindings have no default and show rKeyOut as read.
                tb_kTogglePrimaryWeapon.Text = rKeyOut

                'Toggle Underslung Weapon
                ReadKBInfo(kToggleUnderslungWeapon)
                tb_kToggleUnderslungWeapon.Text = rKeyOut

                'Toggle gadget 1
                ReadKBInfo(kToggleGadget1)
                tb_kToggleGadget1.Text = rKeyOut

                'Toggle gadget 2
                ReadKBInfo(kToggleGadget2)
                tb_kToggleGadget2.Text = rKeyOut

                'Interact
                ReadKBInfo(kInteract)
                tb_kInteract.Text = rKeyOut
                If isThere = False Then
                    tb_kInteract.Text = "E"
                Else
                End If

                'Enter Exit Vehicle
                ReadKBInfo(kEnterExitVehicle)
                tb_kEnterExitVehicle.Text = rKeyOut
                If isThere = False Then
                    tb_kEnterExitVehicle.Text = "E"
                Else
                End If

                'Change Vehicle Seat
                ReadKBInfo(kChangeVehicleSeat)
                tb_kChangeVehicleSeat.Text = rKeyOut

                'Vehicle Seat 1
                ReadKBInfo(kVehicleSeat1)
                tb_kVehicleSeat1.Text = rKeyOut
                If isThere = False Then
                    tb_kVehicleSeat1.Text = "F1"
                Else
                End If

                'Vehicle Seat 2
                ReadKBInfo(kVehicleSeat2)
                tb_kVehicleSeat2.Text = rKeyOut
                If isThere = False Then
                    tb_kVehicleSeat2.Text = "F2"
                Else
                End If

                'Vehicle Seat 3
                ReadKBInfo(kVehicleSeat3)
                tb_kVehicleSeat3.Text = rKeyOut
                If isThere = False Then
                    tb_kVehicleSeat3.Text = "F3"
                Else
                End If

                'Vehicle Seat 4
                ReadKBInfo(kVehicleSeat4)
                tb_kVehicleSeat4.Text = rKeyOut
                If isThere = False Then
                    tb_kVehicleSeat4.Text = "F4"
                Else
                End If

                'Vehicle Seat 5
                ReadKBInfo(kVehicleSeat5)
                tb_kVehicleSeat5.Text = rKeyOut
                If isThere = False Then
                    tb_kVehicleSeat5.Text = "F5"
                Else
                End If

                'Vehicle Seat 6
                ReadKBInfo(kVehicleSeat6)
                tb_kVehicleSeat6.Text = rKeyOut
                If isThere = False Then
                    tb_kVehicleSeat6.Text = "F6"
                Else
                End If
            Catch ex As Exception

            End Try

            Try
                ' Controls Mouse.

                'Forward
                ReadMBInfo(mForward)
                ' Most mouse bindings have no default. Only Fire and Zoom in this group fall back
                ' to LMB and RMB.
                tb_mForward.Text = rKeyOut


                'Backward
                ReadMBInfo(mBackward)
                tb_mBackward.Text = rKeyOut

                'Right
                ReadMBInfo(mRight)
                tb_mRight.Text = rKeyOut

                'Left
                ReadMBInfo(mLeft)
                tb_mLeft.Text = rKeyOut

                'Look Up
                ReadMBInfo(mLookUp)
                tb_mLookup.Text = rKeyOut

                'Look Down
                ReadMBInfo(mLookDown)
                tb_mLookdown.Text = rKeyOut

                'Look Right
                ReadMBInfo(mLookRight)
                tb_mLookRight.Text = rKeyOut

                'Look Left
                ReadMBInfo(mLookLeft)
                tb_mLookLeft.Text = rKeyOut

                'Jump
                ReadMBInfo(mJump)
                tb_mJump.Text = rKeyOut

                'Parachute
                ReadMBInfo(mParachute)
                tb_mParachute.Text = rKeyOut

                'SprintHold
                ReadMBInfo(mSprintHold)
                tb_mSprintHold.Text = rKeyOut

                'SteadyScope
                ReadMBInfo(mSteadyScope)
                tb_mSteadyScope.Text = rKeyOut

                'Crouch Hold
                ReadMBInfo(mCrouchHold)
                tb_mCrouchHold.Text = rKeyOut

                'Crouch Toggle
                ReadMBInfo(mCrouchToggle)
                tb_mCrouchToggle.Text = rKeyOut

                'Prone
                ReadMBInfo(mProne)
                tb_mProne.Text = rKeyOut

                'CrouchPronehold
                ReadMBInfo(mCrouchProneHold)
                tb_mCrouchPronehold.Text = rKeyOut

                'Fire
                ReadMBInfo(mFire)
                tb_mFire.Text = rKeyOut
                ' The LMB and RMB defaults only fill the boxes. The file is not changed here.
                If isThere = False Then
                    tb_mFire.Text = "LMB"
                Else
                End If

                'Zoom
                ReadMBInfo(mZoom)
                tb_mZoom.Text = rKeyOut
                If isThere = False Then
                    tb_mZoom.Text = "RMB"
                Else
                End If

                'Reload
                ReadMBInfo(mReload)
                tb_mReload.Text = rKeyOut

                'Inventory Up
                ReadMBInfo(mSwitchInventoryUp)
                tb_mSwitchInventoryUp.Text = rKeyOut

                'Inventory Down
                ReadMBInfo(mSwitchInventoryDown)
                tb_mSwitchInventoryDown.Text = rKeyOut

                'select Primary Weapon
                ReadMBInfo(mSelectPrimaryWeapon)
                tb_mSelectPrimaryWeapon.Text = rKeyOut

                'select Secondary Weapon
                ReadMBInfo(mSelectSecondaryWeapon)
                tb_mSelectSecondaryWeapon.Text = rKeyOut

                'select Underslung Weapon
                ReadMBInfo(mSelectUnderslungWeapon)
                tb_mSelectUnderslungWeapon.Text = rKeyOut

                'select Gadget 1
                ReadMBInfo(mSelectGadget1)
                tb_mSelectGadget1.Text = rKeyOut

                'select Gadget 2
                ReadMBInfo(mSelectGadget2)
                tb_mSelectGadget2.Text = rKeyOut

                'select Grenade
                ReadMBInfo(mSelectGrenade)
                tb_mSelectGrenade.Text = rKeyOut

                'select Knife
                ReadMBInfo(mSelectKnife)
                tb_mSelectKnife.Text = rKeyOut

                'Melee Attack
                ReadMBInfo(mMeleeAttack)
                tb_mMeleeAttack.Text = rKeyOut

                'Throw Grenade
                ReadMBInfo(mThrowGrenade)
                tb_mThrowGrenade.Text = rKeyOut

                'Cycle Firemode
                ReadMBInfo(mCycleFireMode)
                tb_mCycleFiremode.Text = rKeyOut

                'Toggle Weapon Light
                ReadMBInfo(mToggleWeaponLight)
                tb_mToggleWeaponLight.Text = rKeyOut

                'Toggle Primary Weapon
                ReadMBInfo(mTogglePrimaryWeapon)
                tb_mTogglePrimaryWeapon.Text = rKeyOut

                'Toggle Underslung Weapon
                ReadMBInfo(mToggleUnderslungWeapon)
                tb_mToggleUnderslungWeapon.Text = rKeyOut

                'Toggle gadget 1
                ReadMBInfo(mToggleGadget1)
                tb_mToggleGadget1.Text = rKeyOut

                'Toggle gadget 2
                ReadMBInfo(mToggleGadget2)
                tb_mToggleGadget2.Text = rKeyOut

                'Interact
                ReadMBInfo(mInteract)
                tb_mInteract.Text = rKeyOut

                'Enter Exit Vehicle
                ReadMBInfo(mEnterExitVehicle)
                tb_mEnterExitVehicle.Text = rKeyOut

                'Change Vehicle Seat
                ReadMBInfo(mChangeVehicleSeat)
                tb_mChangeVehicleSeat.Text = rKeyOut

                'Vehicle Seat 1
                ReadMBInfo(mVehicleSeat1)
                tb_mVehicleSeat1.Text = rKeyOut

                'Vehicle Seat 2
                ReadMBInfo(mVehicleSeat2)
                tb_mVehicleSeat2.Text = rKeyOut

                'Vehicle Seat 3
                ReadMBInfo(mVehicleSeat3)
                tb_mVehicleSeat3.Text = rKeyOut

                'Vehicle Seat 4
                ReadMBInfo(mVehicleSeat4)
                tb_mVehicleSeat4.Text = rKeyOut

                'Vehicle Seat 5
                ReadMBInfo(mVehicleSeat5)
                tb_mVehicleSeat5.Text = rKeyOut

                'Vehicle Seat 6
                ReadMBInfo(mVehicleSeat6)
                tb_mVehicleSeat6.Text = rKeyOut
            Catch ex As Exception

            End Try

            ' Ground vehicle keyboard bindings get the same style of fallback as on foot, and
            ' vehicle seats fall back to F1 to F6.
            Try
                'Controls Vehicle Ground Keyboard
                ReadKBInfo(kVAccelerate)
                tb_kVAccelerate.Text = rKeyOut
                If isThere = False Then
                    tb_kVAccelerate.Text = "W"
                Else
                End If
                ReadKBInfo(kVBrakeReverse)
                tb_kVBrakeReverse.Text = rKeyOut
                If isThere = False Then
                    tb_kVBrakeReverse.Text = "S"
                Else
                End If
                ReadKBInfo(kVSteerRight)
                tb_kVSteerRight.Text = rKeyOut
                If isThere = False Then
                    tb_kVSteerRight.Text = "D"
                Else
                End If
                ReadKBInfo(kVSteerLeft)
                tb_kVSteerLeft.Text = rKeyOut
                If isThere = False Then
                    tb_kVSteerLeft.Text = "A"
                Else
                End If
                ReadKBInfo(kVAimUp)
                tb_kvAimUp.Text = rKeyOut
                ReadKBInfo(kVAimDown)
                tb_kvAimDown.Text = rKeyOut
                ReadKBInfo(kVAimRight)
                tb_kvAimRight.Text = rKeyOut
                ReadKBInfo(kVAimLeft)
                tb_kvAimLeft.Text = rKeyOut

                'Boost Hold
                ReadKBInfo(kVBoostHold)
                tb_kvBoostHold.Text = rKeyOut
                If isThere = False Then
                    tb_kvBoostHold.Text = "LSHIFT"
                Else
                End If

                'Crawlspeed Hold
                ReadKBInfo(kVCrawlspeedHold)
                tb_kvCrawlspeedHold.Text = rKeyOut
                If isThere = False Then
                    tb_kvCrawlspeedHold.Text = "LCTRL"
                Else
                End If

                'Toggle Chase Camera
                ReadKBInfo(kVToggleChaseCamera)
                tb_kVToggleChaseCamera.Text = rKeyOut
                If isThere = False Then
                    tb_kVToggleChaseCamera.Text = "C"
                Else
                End If

                'Freelook Up
                ReadKBInfo(kVFreeLookUp)
                tb_kvFreelookUp.Text = rKeyOut

                'Freelook Down
                ReadKBInfo(kVFreeLookDown)
                tb_kvFreelookDown.Text = rKeyOut

                'Freelook Right
                ReadKBInfo(kVFreeLookRight)
                tb_kvFreelookRight.Text = rKeyOut

                'Freelook Left
                ReadKBInfo(kVFreeLookLeft)
                tb_kVFreelookLeft.Text = rKeyOut

                'Fire
                ReadKBInfo(kVFire)
                tb_kVFire.Text = rKeyOut

                'Zoom
                ReadKBInfo(kVZoom)
                tb_kVZoom.Text = rKeyOut

                'Reload
                ReadKBInfo(kVReload)
                tb_kVReload.Text = rKeyOut
                If isThere = False Then
                    tb_kVReload.Text = "R"
                Else
                End If

                'Switch weapon
                ReadKBInfo(kVSwitchWeapon)
                tb_KVSwitchWeapon.Text = rKeyOut
                If isThere = False Then
                    tb_KVSwitchWeapon.Text = "I"
                Else
                End If

                'Select Primary Weapon
                ReadKBInfo(kVSelectPrimaryWeapon)
                tb_kVSelectPrimaryWeapon.Text = rKeyOut
                If isThere = False Then
                    tb_kVSelectPrimaryWeapon.Text = "1"
                Else
                End If

                'Select Secondary Weapon
                ReadKBInfo(kVSelectSecondaryWeapon)
                tb_kVSelectSecondaryWeapon.Text = rKeyOut
                If isThere = False Then
                    tb_kVSelectSecondaryWeapon.Text = "2"
                Else
                End If

                'Select Tertary Weapon
                ReadKBInfo(kVSelectTertaryWeapon)
                tb_kVSelectTertaryWeapon.Text = rKeyOut
                If isThere = False Then
                    tb_kVSelectTertaryWeapon.Text = "3"
                Else
                End If

                'Fire Counter Measures
                ReadKBInfo(kVFireCounterMeasures)
                tb_kVFireCounterMeasures.Text = rKeyOut
                If isThere = False Then
                    tb_kVFireCounterMeasures.Text = "X"
                Else
                End If

                'Interact
                ReadKBInfo(kVInteract)
                tb_kVInteract.Text = rKeyOut

                'Enter Exit Vehicle
                ReadKBInfo(kVEnterExitVehicle)
                tb_kVEnterExitVehicle.Text = rKeyOut
                If isThere = False Then
                    tb_kVEnterExitVehicle.Text = "E"
                Else
                End If

                'Switch Seat
                ReadKBInfo(kVSwitchSeat)
                tb_kVSwitchSeat.Text = rKeyOut

                'Vehicle Seat 1
                ReadKBInfo(kVVehicleSeat1)
                tb_kVVehicleSeat1.Text = rKeyOut
                If isThere = False Then
                    tb_kVVehicleSeat1.Text = "F1"
                Else
                End If

                'Vehicle Seat 2
                ReadKBInfo(kVVehicleSeat2)
                tb_kVVehicleSeat2.Text = rKeyOut
                If isThere = False Then
                    tb_kVVehicleSeat2.Text = "F2"
                Else
                End If

                'Vehicle Seat 3
                ReadKBInfo(kVVehicleSeat3)
                tb_kVVehicleSeat3.Text = rKeyOut
                If isThere = False Then
                    tb_kVVehicleSeat3.Text = "F3"
                Else
                End If

                'Vehicle Seat 4
                ReadKBInfo(kVVehicleSeat4)
                tb_kVVehicleSeat4.Text = rKeyOut
                If isThere = False Then
                    tb_kVVehicleSeat4.Text = "F4"
                Else
                End If

                'Vehicle Seat 5
                ReadKBInfo(kVVehicleSeat5)
                tb_kVVehicleSeat5.Text = rKeyOut
                If isThere = False Then
                    tb_kVVehicleSeat5.Text = "F5"
                Else
                End If

                'Vehicle Seat 6
                ReadKBInfo(kVVehicleSeat6)
                tb_kVVehicleSeat6.Text = rKeyOut
                If isThere = False Then
                    tb_kVVehicleSeat6.Text = "F6"
                Else
                End If

            Catch ex As Exception

            End Try

            Try
                'Controls Vehicle Ground Mouse
                'accelerate

                ReadMBInfo(mVAccelerate)
                tb_mVAccelerate.Text = rKeyOut

                ' One mouse axis drives both directions, so an axis on Accelerate is copied into
                ' Brake/Reverse. The Brake/Reverse read just below replaces this copy, so the copy
                ' only stays if that read throws.
                If rKeyOut = "AXIS 0 Y" Then
                    tb_mVBrakeReverse.Text = "AXIS 0 Y"
                Else
                End If
                'Brake/Reverse
                ReadMBInfo(mVBrakeReverse)
                tb_mVBrakeReverse.Text = rKeyOut

                ' This check runs after both Accelerate and Brake/Reverse have been read. So when
                ' Brake/Reverse is on "AXIS 0 Y", both boxes end up showing that axis, whatever
                ' Accelerate held.
                If rKeyOut = "AXIS 0 Y" Then
                    tb_mVAccelerate.Text = "AXIS 0 Y"
                Else
                End If
                'Steer Right
                ReadMBInfo(mVSteerRight)
                tb_mVSteerRight.Text = rKeyOut

                ' An axis on Steer Right is copied into Steer Left. The Steer Left read below
                ' replaces it unless that read throws.
                If rKeyOut = "AXIS 0 X" Then
                    tb_mVSteerLeft.Text = "AXIS 0 X"
                Else
                End If
                'Steer Left
                ReadMBInfo(mVSteerLeft)
                tb_mVSteerLeft.Text = rKeyOut

                ' Runs after both steer reads, so when Steer Left is on "AXIS 0 X" both steer
                ' boxes show the axis.
                If rKeyOut = "AXIS 0 X" Then
                    tb_mVSteerRight.Text = "AXIS 0 X"
                Else
                End If
                'Aim Up
                ReadMBInfo(mVAimUp)
                ' Ground vehicle aim and freelook get axis defaults when missing, but unlike
                ' accelerate and steer they are never mirrored into the opposite box.
                tb_mVAimUp.Text = rKeyOut
                If isThere = False Then
                    tb_mVAimUp.Text = "AXIS 0 Y"
                Else
                End If

                ReadMBInfo(mVAimDown)
                tb_mVAimDown.Text = rKeyOut
                If isThere = False Then
                    tb_mVAimDown.Text = "AXIS 0 Y"
                Else
                End If

                ReadMBInfo(mVAimRight)
                tb_mVAimRight.Text = rKeyOut
                If isThere = False Then
                    tb_mVAimRight.Text = "AXIS 0 X"
                Else
                End If

                ReadMBInfo(mVAimLeft)
                tb_mVAimLeft.Text = rKeyOut
                If isThere = False Then
                    tb_mVAimLeft.Text = "AXIS 0 X"
                Else
                End If

                'Boost Hold
                ReadMBInfo(mVBoostHold)
                tb_mVBoostHold.Text = rKeyOut

                'CrawlSpeed Hold
                ReadMBInfo(mVCrawlspeedHold)
                tb_mVCrawlspeedHold.Text = rKeyOut

                'Toggle Chase Camera
                ReadMBInfo(mVToggleChaseCamera)
                tb_mVToggleChaseCamera.Text = rKeyOut


                'free look up
                ReadMBInfo(mVFreeLookUp)
                tb_mVFreelookUp.Text = rKeyOut
                If isThere = False Then
                    tb_mVFreelookUp.Text = "AXIS 0 Y"
                Else
                End If

                'Free look Down
                ReadMBInfo(mVFreeLookDown)
                tb_mVFreelookDown.Text = rKeyOut
                If isThere = False Then
                    tb_mVFreelookDown.Text = "AXIS 0 Y"
                Else
                End If

                'FreeLook Right
                ReadMBInfo(mVFreeLookRight)
                tb_mVFreelookRight.Text = rKeyOut
                If isThere = False Then
                    tb_mVFreelookRight.Text = "AXIS 0 X"
                Else
                End If

                ReadMBInfo(mVFreeLookLeft)
                tb_mVFreelookLeft.Text = rKeyOut
                If isThere = False Then
                    tb_mVFreelookLeft.Text = "AXIS 0 X"
                Else
                End If

                'Fire
                ReadMBInfo(mVFire)
                tb_mVFire.Text = rKeyOut
                If isThere = False Then
                    tb_mVFire.Text = "LMB"
                Else
                End If

                'Zoom
                ReadMBInfo(mVZoom)
                tb_mVZoom.Text = rKeyOut
                If isThere = False Then
                    tb_mVZoom.Text = "RMB"
                Else
                End If

                'Reload
                ReadMBInfo(mVReload)
                tb_mVReload.Text = rKeyOut

                'Switch Weapons
                ReadMBInfo(mVSwitchWeapon)
                tb_mVSwitchWeapon.Text = rKeyOut

                'Select Primary
                ReadMBInfo(mVSelectPrimaryWeapon)
                tb_mVSelectPrimaryWeapon.Text = rKeyOut

                'Select Secondary
                ReadMBInfo(mVSelectSecondaryWeapon)
                tb_mVSelectSecondaryWeapon.Text = rKeyOut

                'select tertary
                ReadMBInfo(mVSelectTertaryWeapon)
                tb_mVSelectTertaryWeapon.Text = rKeyOut

                'Fire Counter Measures
                ReadMBInfo(mVFireCounterMeasures)
                tb_mVFireCounterMeasures.Text = rKeyOut

                'Interact
                ReadMBInfo(mVInteract)
                tb_mVInteract.Text = rKeyOut
                If isThere = False Then
                    tb_mVInteract.Text = "LMB"
                Else
                End If
                'Enter Exit Vehicle
                ReadMBInfo(mVEnterExitVehicle)
                tb_mVEnterExitVehicle.Text = rKeyOut

                'Switch Seat
                ReadMBInfo(mVSwitchSeat)
                tb_mVSwitchSeat.Text = rKeyOut

                'Seat 1
                ReadMBInfo(mVVehicleSeat1)
                tb_mVVehicleSeat1.Text = rKeyOut

                'Seat 2 
                ReadMBInfo(mVVehicleSeat2)
                tb_mVVehicleSeat2.Text = rKeyOut

                'Seat 3
                ReadMBInfo(mVVehicleSeat3)
                tb_mVVehicleSeat3.Text = rKeyOut

                'seat 4
                ReadMBInfo(mVVehicleSeat4)
                tb_mVVehicleSeat4.Text = rKeyOut

                'Seat 5
                ReadMBInfo(mVVehicleSeat5)
                tb_mVVehicleSeat5.Text = rKeyOut

                'Seat 6
                ReadMBInfo(mVVehicleSeat6)
                tb_mVVehicleSeat6.Text = rKeyOut

            Catch ex As Exception

            End Try

            ' Jet keyboard and jet mouse share this one Try. A throw anywhere in the keyboard part
            ' also skips every jet mouse binding.
            Try
                'Controls Vehicle Jet Keyboard
                'Throttle Up
                ReadKBInfo(kJThrottleUp)
                tb_kJThrottleUp.Text = rKeyOut
                If isThere = False Then
                    tb_kJThrottleUp.Text = "W"
                Else
                End If

                'Throttle Down
                ReadKBInfo(kJThrottleDown)
                tb_kJThrottleDown.Text = rKeyOut
                If isThere = False Then
                    tb_kJThrottleDown.Text = "S"
                Else
                End If

                'yaw right
                ReadKBInfo(kJYawRight)
                tb_kJYawRight.Text = rKeyOut
                If isThere = False Then
                    tb_kJYawRight.Text = "D"
                Else
                End If

                'yaw left
                ReadKBInfo(kJYawLeft)
                tb_kJYawLeft.Text = rKeyOut
                If isThere = False Then
                    tb_kJYawLeft.Text = "A"
                Else
                End If
                ' This is the only place in this handler that resets kbInfo.rKeyIn, and it happens
                ' just before the jet pitch and roll reads.
                kbInfo.rKeyIn = ""
                'pitch down
                ReadKBInfo(kJPitchDown)
                ' Pitch Down falls back to UP and Pitch Up to DOWN. The helicopter block uses the
                ' same pairing.
                tb_kJPitchDown.Text = rKeyOut
                If isThere = False Then
                    tb_kJPitchDown.Text = "UP"
                Else
                End If

                'pitch up
                ReadKBInfo(kJPitchUp)
                tb_kJPitchUp.Text = rKeyOut
                If isThere = False Then
                    tb_kJPitchUp.Text = "DOWN"
                Else
                End If

                'roll right
                ReadKBInfo(kJRollRight)
                tb_kJRollRight.Text = rKeyOut
                If isThere = False Then
                    tb_kJRollRight.Text = "RIGHT"
                Else
                End If

                'roll left
                ReadKBInfo(kJRollLeft)
                tb_kJRollLeft.Text = rKeyOut
                If isThere = False Then
                    tb_kJRollLeft.Text = "LEFT"
                Else
                End If

                'afterburner hold
                ReadKBInfo(kJAfterBurnerHold)
                tb_kJAfterburnerHold.Text = rKeyOut
                If isThere = False Then
                    tb_kJAfterburnerHold.Text = "LSHIFT"
                Else
                End If

                'Toggle Chase Camera
                ReadKBInfo(kJToggleChaseCamera)
                tb_kJToggleChaseCamera.Text = rKeyOut
                If isThere = False Then
                    tb_kJToggleChaseCamera.Text = "C"
                Else
                End If

                'Freelook Hold
                ReadKBInfo(kJFreeLookHold)
                tb_kJFreelookHold.Text = rKeyOut

                'freelook up
                ReadKBInfo(kJFreeLookUp)
                tb_kJFreelookUp.Text = rKeyOut

                'Freelook down
                ReadKBInfo(kJFreeLookDown)
                tb_kJFreelookDown.Text = rKeyOut

                'freelook right
                ReadKBInfo(kJFreeLookRight)
                tb_kJFreelookRight.Text = rKeyOut

                'freelook left
                ReadKBInfo(kJFreeLookLeft)
                tb_kJFreelookLeft.Text = rKeyOut

                'Fire
                ReadKBInfo(kJFire)
                tb_kJFire.Text = rKeyOut
                If isThere = False Then
                    tb_kJFire.Text = "SPACE"
                Else
                End If

                'Reload
                ReadKBInfo(kJReload)
                tb_kJReload.Text = rKeyOut
                If isThere = False Then
                    tb_kJReload.Text = "R"
                Else
                End If

                'Switch Weapons
                ReadKBInfo(kJSwitchWeapon)
                tb_kJSwitchWeapon.Text = rKeyOut

                If isThere = False Then
                    tb_kJSwitchWeapon.Text = "F"
                Else
                End If

                'Select Primary Weapon
                ReadKBInfo(kJSelectPrimaryWeapon)
                tb_kJSelectPrimaryWeapon.Text = rKeyOut
                If isThere = False Then
                    tb_kJSelectPrimaryWeapon.Text = "1"
                Else
                End If

                'Select secondary Weapon
                ReadKBInfo(kJSelectSecondaryWeapon)
                tb_kJSelectSecondaryWeapon.Text = rKeyOut
                If isThere = False Then
                    tb_kJSelectSecondaryWeapon.Text = "2"
                Else
                End If

                'Fire Counter Measures
                ReadKBInfo(kJFireCounterMeasures)
                tb_kJFireCounterMeasures.Text = rKeyOut
                If isThere = False Then
                    tb_kJFireCounterMeasures.Text = "X"
                Else
                End If

                'Enter Exit Vehicle
                ReadKBInfo(kJEnterExitVehicle)
                tb_kJEnterExitVehicle.Text = rKeyOut
                If isThere = False Then
                    tb_kJEnterExitVehicle.Text = "E"
                Else
                End If

                'Controls Vehicle Jet Mouse
                'Throttle up

                ReadMBInfo(mJThrottleUp)
                tb_mJThrottleUp.Text = rKeyOut

                ' The Throttle Down read below replaces this copy; the later check on Throttle
                ' Down decides what both boxes finally show.
                If rKeyOut = "AXIS 0 Y" Then
                    tb_mJThrottleDown.Text = "AXIS 0 Y"
                Else
                End If
                'Throttle Down
                ReadMBInfo(mJThrottleDown)
                tb_mJThrottleDown.Text = rKeyOut

                ' Runs after both throttle reads, so an axis on Throttle Down ends up in both
                ' boxes.
                If rKeyOut = "AXIS 0 Y" Then
                    tb_mJThrottleUp.Text = "AXIS 0 Y"
                Else
                End If

                'YawRight
                ReadMBInfo(mJYawRight)
                tb_mJYawRight.Text = rKeyOut

                ' The Yaw Left read below replaces this copy unless that read throws.
                If rKeyOut = "AXIS 0 X" Then
                    tb_mJYawLeft.Text = "AXIS 0 X"
                Else
                End If

                'Yaw Left
                ReadMBInfo(mJYawLeft)
                tb_mJYawLeft.Text = rKeyOut

                ' Runs after both yaw reads, so an axis on Yaw Left ends up in both yaw boxes.
                If rKeyOut = "AXIS 0 X" Then
                    tb_mJYawRight.Text = "AXIS 0 X"
                Else
                End If

                'Pitch Down
                ReadMBInfo(mJPitchDown)
                tb_mJPitchDown.Text = rKeyOut
                ' The default goes into the box only. The mirror check below tests rKeyOut, not
                ' the box, so a defaulted Pitch Down is not copied to Pitch Up.
                If isThere = False Then
                    tb_mJPitchDown.Text = "AXIS 0 Y"
                Else
                End If
                ' Pitch Up is overwritten by its own read just below. Its check can then overwrite
                ' Pitch Down in turn, so Pitch Up's value decides the pair.
                If rKeyOut = "AXIS 0 Y" Then
                    tb_mJPitchUp.Text = "AXIS 0 Y"
                Else
                End If

                'Pitch Up
                ReadMBInfo(mJPitchUp)
                tb_mJPitchUp.Text = rKeyOut
                If isThere = False Then
                    tb_mJPitchUp.Text = "AXIS 0 Y"
                Else
                End If
                ' Last word on the pitch pair: if Pitch Up is on "AXIS 0 Y", Pitch Down shows it
                ' as well, even if Pitch Down was read as something else.
                If rKeyOut = "AXIS 0 Y" Then
                    tb_mJPitchDown.Text = "AXIS 0 Y"
                Else
                End If

                'Roll Right
                ReadMBInfo(mJRollRight)
                tb_mJRollRight.Text = rKeyOut
                ' As with pitch, a defaulted Roll Right does not trigger the copy below, because
                ' the check tests rKeyOut.
                If isThere = False Then
                    tb_mJRollRight.Text = "AXIS 0 X"
                Else
                End If
                If rKeyOut = "AXIS 0 X" Then
                    tb_mJRollLeft.Text = "AXIS 0 X"
                Else
                End If

                'Roll Left
                ReadMBInfo(mJRollLeft)
                tb_mJRollLeft.Text = rKeyOut
                If isThere = False Then
                    tb_mJRollLeft.Text = "AXIS 0 X"
                Else
                End If
                ' Runs after both roll reads, so an axis on Roll Left ends up in both roll boxes.
                If rKeyOut = "AXIS 0 X" Then
                    tb_mJRollRight.Text = "AXIS 0 X"
                Else
                End If

                'AfterBurner Hold
                ReadMBInfo(mJAfterBurnerHold)
                tb_mJAfterburnerHold.Text = rKeyOut

                'Toggle Chase Camera
                ReadMBInfo(mJToggleChaseCamera)
                tb_mJToggleChaseCamera.Text = rKeyOut

                'FreeLook Hold
                ReadMBInfo(mJFreeLookHold)
                ' Freelook Hold is the only jet mouse button with a default; fire and weapon
                ' buttons show rKeyOut as read.
                tb_mJFreelookHold.Text = rKeyOut
                If isThere = False Then
                    tb_mJFreelookHold.Text = "RMB"
                Else
                End If

                'FreeLook Up
                ReadMBInfo(mJFreeLookUp)
                tb_mJFreelookUp.Text = rKeyOut
                If isThere = False Then
                    tb_mJFreelookUp.Text = "AXIS 0 Y"
                Else
                End If
                ' The Freelook Down read below overwrites this copy. Its own check then decides
                ' the pair.
                If rKeyOut = "AXIS 0 Y" Then
                    tb_mJFreelookDown.Text = "AXIS 0 Y"
                Else
                End If

                'FreeLook Down
                ReadMBInfo(mJFreeLookDown)
                tb_mJFreelookDown.Text = rKeyOut
                If isThere = False Then
                    tb_mJFreelookDown.Text = "AXIS 0 Y"
                Else
                End If
                ' Runs after both freelook vertical reads, so an axis on Freelook Down shows in
                ' both boxes.
                If rKeyOut = "AXIS 0 Y" Then
                    tb_mJFreelookUp.Text = "AXIS 0 Y"
                Else
                End If

                'FreeLook Right
                ReadMBInfo(mJFreeLookRight)
                tb_mJFreelookRight.Text = rKeyOut
                If isThere = False Then
                    tb_mJFreelookRight.Text = "AXIS 0 X"
                Else
                End If
                ' The Freelook Left read below overwrites this copy. Its own check then decides
                ' the pair.
                If rKeyOut = "AXIS 0 X" Then
                    tb_mJFreelookLeft.Text = "AXIS 0 X"
                Else
                End If

                'FreeLook Left
                ReadMBInfo(mJFreeLookLeft)
                tb_mJFreelookLeft.Text = rKeyOut
                If isThere = False Then
                    tb_mJFreelookLeft.Text = "AXIS 0 X"
                Else
                End If
                ' Runs after both freelook horizontal reads, so an axis on Freelook Left shows in
                ' both boxes.
                If rKeyOut = "AXIS 0 X" Then
                    tb_mJFreelookRight.Text = "AXIS 0 X"
                Else
                End If

                'Fire
                ReadMBInfo(mJFire)
                tb_mJFire.Text = rKeyOut

                'Reload
                ReadMBInfo(mJReload)
                tb_mJReload.Text = rKeyOut

                'SwitchWeapon
                ReadMBInfo(mJSwitchWeapon)
                tb_mJSwitchWeapon.Text = rKeyOut


                'Select Primary Weapon
                ReadMBInfo(mJSelectPrimaryWeapon)
                tb_mJSelectPrimaryWeapon.Text = rKeyOut

                'Select Secondary Weapon
                ReadMBInfo(mJSelectSecondaryWeapon)
                tb_mJSelectSecondaryWeapon.Text = rKeyOut

                'Fire Counter Measures
                ReadMBInfo(mJFireCounterMeasures)
                tb_mJFireCounterMeasures.Text = rKeyOut

                'Enter Exit Vehicle
                ReadMBInfo(mJEnterExitVehicle)
                tb_mJEnterExitVehicle.Text = rKeyOut
            Catch ex As Exception

            End Try

            ' Helicopter keyboard and mouse share this one Try, so a throw in the keyboard part
            ' skips all helicopter mouse bindings.
            Try
                'Controls Vehicle Heli Keyboard
                'Throttle Up
                ReadKBInfo(kHThrottleUp)
                tb_kHThrottleUp.Text = rKeyOut
                If isThere = False Then
                    tb_kHThrottleUp.Text = "W"
                Else
                End If

                'Throttle Down
                ReadKBInfo(kHThrottleDown)
                tb_kHThrottleDown.Text = rKeyOut
                If isThere = False Then
                    tb_kHThrottleDown.Text = "S"
                Else
                End If

                'yaw right
                ReadKBInfo(kHYawRight)
                tb_kHYawRight.Text = rKeyOut
                If isThere = False Then
                    tb_kHYawRight.Text = "D"
                Else
                End If

                'yaw left
                ReadKBInfo(kHYawLeft)
                tb_kHYawLeft.Text = rKeyOut
                If isThere = False Then
                    tb_kHYawLeft.Text = "A"
                Else
                End If

                'pitch down
                ReadKBInfo(kHPitchDown)
                tb_kHPitchDown.Text = rKeyOut
                If isThere = False Then
                    tb_kHPitchDown.Text = "UP"
                Else
                End If

                'pitch up
                ReadKBInfo(kHPitchUp)
                tb_kHPitchUp.Text = rKeyOut
                If isThere = False Then
                    tb_kHPitchUp.Text = "DOWN"
                Else
                End If

                'roll right
                ReadKBInfo(kHRollRight)
                tb_kHRollRight.Text = rKeyOut
                If isThere = False Then
                    tb_kHRollRight.Text = "RIGHT"
                Else
                End If

                'roll left
                ReadKBInfo(kHRollLeft)
                tb_kHRollLeft.Text = rKeyOut
                If isThere = False Then
                    tb_kHRollLeft.Text = "LEFT"
                Else
                End If

                'Toggle Chase Camera
                ReadKBInfo(kHToggleChaseCamera)
                tb_kHToggleChaseCamera.Text = rKeyOut
                If isThere = False Then
                    tb_kHToggleChaseCamera.Text = "C"
                Else
                End If

                'Freelook Hold
                ReadKBInfo(kHFreeLookHold)
                tb_kHFreelookHold.Text = rKeyOut

                'freelook up
                ReadKBInfo(kHFreeLookUp)
                tb_kHFreelookUp.Text = rKeyOut

                'Freelook down
                ReadKBInfo(kHFreeLookDown)
                tb_kHFreelookDown.Text = rKeyOut

                'freelook right
                ReadKBInfo(kHFreeLookRight)
                tb_kHFreelookRight.Text = rKeyOut

                'freelook left
                ReadKBInfo(kHFreeLookLeft)
                tb_kHFreelookLeft.Text = rKeyOut

                'Fire
                ReadKBInfo(kHFire)
                tb_kHFire.Text = rKeyOut
                If isThere = False Then
                    tb_kHFire.Text = "SPACE"
                Else
                End If

                'Reload
                ReadKBInfo(kHReload)
                tb_kHReload.Text = rKeyOut
                If isThere = False Then
                    tb_kHReload.Text = "R"
                Else
                End If

                'Switch Weapons
                ReadKBInfo(kHSwitchWeapon)
                tb_kHSwitchWeapon.Text = rKeyOut

                If isThere = False Then
                    tb_kHSwitchWeapon.Text = "F"
                Else
                End If

                'Select Primary Weapon
                ReadKBInfo(kHSelectPrimaryWeapon)
                tb_kHSelectPrimaryWeapon.Text = rKeyOut
                If isThere = False Then
                    tb_kHSelectPrimaryWeapon.Text = "1"
                Else
                End If

                'Select secondary Weapon
                ReadKBInfo(kHSelectSecondaryWeapon)
                tb_kHSelectSecondaryWeapon.Text = rKeyOut
                If isThere = False Then
                    tb_kHSelectSecondaryWeapon.Text = "2"
                Else
                End If

                'Fire Counter Measures
                ReadKBInfo(kHFireCounterMeasures)
                tb_kHFireCounterMeasures.Text = rKeyOut
                If isThere = False Then
                    tb_kHFireCounterMeasures.Text = "X"
                Else
                End If

                'Enter Exit Vehicle
                ReadKBInfo(kHEnterExitVehicle)
                tb_kHEnterExitVehicle.Text = rKeyOut
                If isThere = False Then
                    tb_kHEnterExitVehicle.Text = "E"
                Else
                End If

                'Switch Seat
                ReadKBInfo(kHSwitchSeat)
                tb_kHSwitchSeat.Text = rKeyOut

                'Vehicle Seat 1
                ReadKBInfo(kHVehicleSeat1)
                tb_kHVehicleSeat1.Text = rKeyOut
                If isThere = False Then
                    tb_kHVehicleSeat1.Text = "F1"
                Else
                End If

                'Vehicle Seat 2
                ReadKBInfo(kHVehicleSeat2)
                tb_kHVehicleSeat2.Text = rKeyOut
                If isThere = False Then
                    tb_kHVehicleSeat2.Text = "F2"
                Else
                End If

                'Vehicle Seat 3
                ReadKBInfo(kHVehicleSeat3)
                tb_kHVehicleSeat3.Text = rKeyOut
                If isThere = False Then
                    tb_kHVehicleSeat3.Text = "F3"
                Else
                End If

                'Vehicle Seat 4
                ReadKBInfo(kHVehicleSeat4)
                tb_kHVehicleSeat4.Text = rKeyOut
                If isThere = False Then
                    tb_kHVehicleSeat4.Text = "F4"
                Else
                End If

                'Vehicle Seat 5
                ReadKBInfo(kHVehicleSeat5)
                tb_kHVehicleSeat5.Text = rKeyOut
                If isThere = False Then
                    tb_kHVehicleSeat5.Text = "F5"
                Else
                End If

                'Vehicle Seat 6
                ReadKBInfo(kHVehicleSeat6)
                tb_kHVehicleSeat6.Text = rKeyOut
                If isThere = False Then
                    tb_kHVehicleSeat6.Text = "F6"
                Else
                End If

                'Controls Vehicle Heli Mouse
                'Throttle up

                ReadMBInfo(mHThrottleUp)
                tb_mHThrottleUp.Text = rKeyOut

                ' The Throttle Down read below replaces this copy unless it throws.
                If rKeyOut = "AXIS 0 Y" Then
                    tb_mHThrottleDown.Text = "AXIS 0 Y"
                Else
                End If
                'Throttle Down
                ReadMBInfo(mHThrottleDown)
                tb_mHThrottleDown.Text = rKeyOut

                ' Runs after both helicopter throttle reads, so an axis on Throttle Down shows in
                ' both boxes.
                If rKeyOut = "AXIS 0 Y" Then
                    tb_mHThrottleUp.Text = "AXIS 0 Y"
                Else
                End If

                'YawRight
                ReadMBInfo(mHYawRight)
                tb_mHYawRight.Text = rKeyOut

                ' The Yaw Left read below replaces this copy unless it throws.
                If rKeyOut = "AXIS 0 X" Then
                    tb_mHYawLeft.Text = "AXIS 0 X"
                Else
                End If

                'Yaw Left
                ReadMBInfo(mHYawLeft)
                tb_mHYawLeft.Text = rKeyOut

                ' Runs after both helicopter yaw reads, so an axis on Yaw Left shows in both
                ' boxes.
                If rKeyOut = "AXIS 0 X" Then
                    tb_mHYawRight.Text = "AXIS 0 X"
                Else
                End If

                'Pitch Down
                ReadMBInfo(mHPitchDown)
                tb_mHPitchDown.Text = rKeyOut
                ' The default only fills the box; the copy below tests rKeyOut, so a defaulted
                ' Pitch Down is not mirrored.
                If isThere = False Then
                    tb_mHPitchDown.Text = "AXIS 0 Y"
                Else
                End If
                If rKeyOut = "AXIS 0 Y" Then
                    tb_mHPitchUp.Text = "AXIS 0 Y"
                Else
                End If

                'Pitch Up
                ReadMBInfo(mHPitchUp)
                tb_mHPitchUp.Text = rKeyOut
                If isThere = False Then
                    tb_mHPitchUp.Text = "AXIS 0 Y"
                Else
                End If
                ' Runs after both helicopter pitch reads, so Pitch Up's value decides the pair.
                If rKeyOut = "AXIS 0 Y" Then
                    tb_mHPitchDown.Text = "AXIS 0 Y"
                Else
                End If

                'Roll Right
                ReadMBInfo(mHRollRight)
                tb_mHRollRight.Text = rKeyOut
                If isThere = False Then
                    tb_mHRollRight.Text = "AXIS 0 X"
                Else
                End If
                If rKeyOut = "AXIS 0 X" Then
                    tb_mHRollLeft.Text = "AXIS 0 X"
                Else
                End If

                'Roll Left
                ReadMBInfo(mHRollLeft)
                tb_mHRollLeft.Text = rKeyOut
                If isThere = False Then
                    tb_mHRollLeft.Text = "AXIS 0 X"
                Else
                End If
                ' Runs after both helicopter roll reads, so Roll Left's value decides the pair.
                If rKeyOut = "AXIS 0 X" Then
                    tb_mHRollRight.Text = "AXIS 0 X"
                Else
                End If

                'Toggle Chase Camera
                ReadMBInfo(mHToggleChaseCamera)
                tb_mHToggleChaseCamera.Text = rKeyOut

                'FreeLook Hold
                ReadMBInfo(mHFreeLookHold)
                tb_mHFreelookHold.Text = rKeyOut
                If isThere = False Then
                    tb_mHFreelookHold.Text = "RMB"
                Else
                End If

                'FreeLook Up
                ReadMBInfo(mHFreeLookUp)
                ' Unlike the jet freelook, helicopter freelook axes are never copied into the
                ' opposite direction. Each box shows only its own read or its default.
                tb_mHFreelookUp.Text = rKeyOut
                If isThere = False Then
                    tb_mHFreelookUp.Text = "AXIS 0 Y"
                Else
                End If

                'FreeLook Down
                ReadMBInfo(mHFreeLookDown)
                tb_mHFreelookDown.Text = rKeyOut
                If isThere = False Then
                    tb_mHFreelookDown.Text = "AXIS 0 Y"
                Else
                End If

                'FreeLook Right
                ReadMBInfo(mHFreeLookRight)
                tb_mHFreelookRight.Text = rKeyOut
                If isThere = False Then
                    tb_mHFreelookRight.Text = "AXIS 0 X"
                Else
                End If

                'FreeLook Left
                ReadMBInfo(mHFreeLookLeft)
                tb_mHFreelookLeft.Text = rKeyOut
                If isThere = False Then
                    tb_mHFreelookLeft.Text = "AXIS 0 X"
                Else
                End If

                'Fire
                ReadMBInfo(mHFire)
                tb_mHFire.Text = rKeyOut
                If isThere = False Then
                    tb_mHFire.Text = "LMB"
                Else
                End If

                'Reload
                ReadMBInfo(mHReload)
                tb_mHReload.Text = rKeyOut

                'SwitchWeapon
                ReadMBInfo(mHSwitchWeapon)
                tb_mHSwitchWeapon.Text = rKeyOut


                'Select Primary Weapon
                ReadMBInfo(mHSelectPrimaryWeapon)
                tb_mHSelectPrimaryWeapon.Text = rKeyOut

                'Select Secondary Weapon
                ReadMBInfo(mHSelectSecondaryWeapon)
                tb_mHSelectSecondaryWeapon.Text = rKeyOut

                'Fire Counter Measures
                ReadMBInfo(mHFireCounterMeasures)
                tb_mHFireCounterMeasures.Text = rKeyOut

                'Enter Exit Vehicle
                ReadMBInfo(mHEnterExitVehicle)
                tb_mHEnterExitVehicle.Text = rKeyOut

                'Switch Seat
                ReadMBInfo(mHSwitchSeat)
                tb_mHSwitchSeat.Text = rKeyOut

                'Vehicle Seat 1
                ReadMBInfo(mHVehicleSeat1)
                tb_mHVehicleSeat1.Text = rKeyOut

                'Vehicle Seat 2
                ReadMBInfo(mHVehicleSeat2)
                tb_mHVehicleSeat2.Text = rKeyOut

                'Vehicle Seat 3
                ReadMBInfo(mHVehicleSeat3)
                tb_mHVehicleSeat3.Text = rKeyOut

                'Vehicle Seat 4
                ReadMBInfo(mHVehicleSeat4)
                tb_mHVehicleSeat4.Text = rKeyOut

                'Vehicle Seat 5
                ReadMBInfo(mHVehicleSeat5)
                tb_mHVehicleSeat5.Text = rKeyOut

                'Vehicle Seat 6
                ReadMBInfo(mHVehicleSeat6)
                tb_mHVehicleSeat6.Text = rKeyOut
            Catch ex As Exception

            End Try

            ' Chat and map keys fall back to fixed letters when missing. The comm menu has no
            ' default.
            Try
                'Communications
                ReadKBInfo(kCScoreBoard)
                tb_kCScoreBoard.Text = rKeyOut
                If isThere = False Then
                    tb_kCScoreBoard.Text = "TAB"
                Else
                End If

                ReadKBInfo(kCChatall)
                tb_kCChatAll.Text = rKeyOut
                If isThere = False Then
                    tb_kCChatAll.Text = "J"
                Else
                End If

                ReadKBInfo(kCChatTeam)
                tb_kCChatTeam.Text = rKeyOut
                If isThere = False Then
                    tb_kCChatTeam.Text = "K"
                Else
                End If

                ReadKBInfo(kCChatSquad)
                tb_kCChatSquad.Text = rKeyOut
                If isThere = False Then
                    tb_kCChatSquad.Text = "L"
                Else
                End If


                ReadKBInfo(kCSpotCommunications)
                tb_kCSpotCommunications.Text = rKeyOut
                If isThere = False Then
                    tb_kCSpotCommunications.Text = "Q"
                Else
                End If

                'Communications

                ReadKBInfo(kCMenu)
                tb_kCMenu.Text = rKeyOut

                ReadKBInfo(kCFullMap)
                tb_kCFullMap.Text = rKeyOut
                If isThere = False Then
                    tb_kCFullMap.Text = "M"
                Else
                End If

                ReadKBInfo(kCZoomMiniMap)
                tb_kCZoomMinimap.Text = rKeyOut
                If isThere = False Then
                    tb_kCZoomMinimap.Text = "N"
                Else
                End If

                ReadKBInfo(kCToggleChat)
                tb_kCToggleChat.Text = rKeyOut
                If isThere = False Then
                    tb_kCToggleChat.Text = "H"
                Else
                End If
            Catch ex As Exception

            End Try

            Try
                'Advanced Graphics
                ReadUserCBInfo(aDrawFPS)
                ' The advanced graphics flags go through ReadUserCBInfo, but the result is still
                ' taken from rcbOut like the other check boxes.
                cb_DrawFPS.CheckState = rcbOut
                ReadUserCBInfo(aTrippleBufferingEnable)
                cb_TrippleBufferingEnable.CheckState = rcbOut
                ReadUserCBInfo(aFxaaEnable)
                cb_FXAA.CheckState = rcbOut
                ReadUserCBInfo(aDx11Enable)
                cb_DX11.CheckState = rcbOut
                ReadUserCBInfo(aPerfOverLayEnable)
                cb_PerfOverlayEnable.CheckState = rcbOut
                ReadUserCBInfo(aDynamicAOEnable)
                cb_DynamicAO.CheckState = rcbOut
                ReadUserCBInfo(aDeviceVSyncEnable)
                cb_DeviceVSyncEnable.CheckState = rcbOut
                ReadUserCBInfo(aMotionBlurEnable)
                cb_MotionBlurEnable.CheckState = rcbOut
            Catch ex As Exception

            End Try

            ' Shown whenever the file itself was read, even if some groups above threw and were
            ' skipped without notice.
            MessageBox.Show("Config file has been reset.", "Reset")
            'config end
        Catch ex As Exception
            ' Reached only by a throw outside the per-group Try blocks, such as in the backup
            ' checks or while reading ConfigFile.
            MessageBox.Show("Error Config file not loading correctly. If you made a backup click reset button at the buttom.", "Error - Config Read Error")
        End Try

    End Sub

End Class
