' Restores the game settings file from the text saved in My.Settings.LastSetting when the undo
' button is clicked, then refreshes the whole form from the restored file. Control runs one way:
' the saved text is written over ConfigFile, and the sound-system list is rebuilt. The Backup and
' Reset buttons are then set by whether ConfigFileBackup exists, and the file is read back into
' tb_Settings. Each setting is then fetched by a call on RInfo, and its result is picked up from
' the shared fields rKeyOut, rcbOut and isThere. Reads are split into groups that each swallow
' their own errors.
Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Two outcomes end with a dialog. A failed write shows the permission message and returns
    ''' before the sound list, buttons or bindings are touched. A completed run shows the reset
    ''' notice even when some groups below failed silently.
    ''' </summary>
    Private Sub bt_ConfigUndo_Click(sender As System.Object, e As System.EventArgs) Handles bt_ConfigUndo.Click
        ' A failure while restoring is reported and ends the handler. If LastSetting is empty,
        ' the file is left empty, and every binding below that has a default shows that default.
        Try
            ' Opening a StreamWriter on a path without an append flag creates the file or
            ' truncates the existing one, so the old contents are gone as soon as this line
            ' succeeds, before anything is written. A missing folder or denied access throws here,
            ' and that is what the permission message below reports.
            Dim InfoFromWriter As New IO.StreamWriter(ConfigFile)
            ' The saved text goes through tb_Settings on its way to the file, so the box already
            ' shows the restored settings even if the write that follows fails.
            tb_Settings.Text = My.Settings.LastSetting
            InfoFromWriter.Write(tb_Settings.Text)
            ' Close flushes the buffered text to disk and releases the file. The StreamReader
            ' further down opens the same path, so the writer has to be closed first.
            InfoFromWriter.Close()
            ' The box is set again to the stored text here; the file read further down replaces it
            ' a second time with what actually landed on disk.
            tb_Settings.Text = My.Settings.LastSetting
        Catch ex As Exception
            ' The handler stops here, so the form keeps all its current values and none of the
            ' backup, reset or binding refresh below runs.
            MessageBox.Show("Error! Settings not saved! Please check directory read, write permission.", "Error")
            Exit Sub
        End Try

        ' The 5.1 checkbox is not reloaded from the file in this handler, so the list offered here
        ' follows whatever state the box has when undo is clicked. Checked gives three entries and
        ' forces stereo mode off and disabled; unchecked gives five entries and re-enables stereo
        ' mode without changing its check.
        If cb_FivePointOne.CheckState = CheckState.Checked Then
            cb_StereoMode.Enabled = False
            cb_StereoMode.CheckState = CheckState.Unchecked
            cmb_YourSoundSystem.Items.Clear()
            ' Text is set before any item exists, so it acts as a placeholder; the sound-system
            ' read in the video group later replaces it with the file's value when that read
            ' succeeds.
            cmb_YourSoundSystem.Text = "HIFI"
            cmb_YourSoundSystem.Items.Add("HIFI")
            cmb_YourSoundSystem.Items.Add("Home Cinema")
            cmb_YourSoundSystem.Items.Add("War Tapes")
        Else
            cb_StereoMode.Enabled = True
            cmb_YourSoundSystem.Items.Clear()
            ' The unchecked layout starts on TV, one of the two entries, with Head Phones, that
            ' the 5.1 list leaves out.
            cmb_YourSoundSystem.Text = "TV"
            cmb_YourSoundSystem.Items.Add("TV")
            cmb_YourSoundSystem.Items.Add("HIFI")
            cmb_YourSoundSystem.Items.Add("Home Cinema")
            cmb_YourSoundSystem.Items.Add("Head Phones")
            cmb_YourSoundSystem.Items.Add("War Tapes")
        End If


        'All Buttons
        Try
            ' The two checks on ConfigFileBackup work as a pair. With a backup on disk, the Backup
            ' button is hidden and disabled and Reset is shown. Without one, the reminder dialog
            ' appears on every undo and Reset is hidden and disabled.
            If IO.File.Exists(ConfigFileBackup) Then
                bt_Backup.Visible = False
                bt_Backup.Enabled = False
            Else
                MessageBox.Show("Click the Backup Button at the bottom before making any changes!", "Backup Reminder")
            End If

            If IO.File.Exists(ConfigFileBackup) Then
                ' Only Visible is changed in this branch; Reset's Enabled state is left as it
                ' stood before the click.
                bt_Reset.Visible = True
            Else
                bt_Reset.Visible = False
                bt_Reset.Enabled = False
            End If

            Dim DataFromWriter As String
            ' The file just written is read back instead of reusing LastSetting, so tb_Settings
            ' shows the text as it now stands on disk. A failure to open or read here is not
            ' inside any inner group and falls to the outer catch with the config-read error.
            Dim InfoFromWriter As New IO.StreamReader(ConfigFile)
            DataFromWriter = InfoFromWriter.ReadToEnd
            InfoFromWriter.Close()
            ' From here on the box reflects the file, replacing the LastSetting text placed there
            ' before the write.
            tb_Settings.Text = DataFromWriter

            'Video Settings
            Try
                ' Every setting below follows one pattern: a reader call on RInfo with the
                ' setting's identifier, then a copy of RInfo.rKeyOut, or rcbOut for checkboxes,
                ' into the control. The result fields are shared by all calls, so each control
                ' takes its value right after its own call. Moving another RInfo call between a
                ' read and its copy would hand the box whatever that later call left behind.
                RInfo.ReaderInfo(dWidth)
                ' Width, height and FOV go into text boxes exactly as read, with no range or
                ' number check at this point.
                tb_Width.Text = RInfo.rKeyOut
                RInfo.ReaderInfo(dHeight)
                tb_Height.Text = RInfo.rKeyOut
                RInfo.ReaderInfo(dFOV)
                tb_FOV.Text = RInfo.rKeyOut
                ' Checkbox settings come back through rcbOut rather than rKeyOut and are assigned
                ' to CheckState directly. A new checkbox setting has to take rcbOut, not rKeyOut.
                RInfo.ReadCBInfo(dFullscreen)
                cb_FullScreen.CheckState = RInfo.rcbOut
                RInfo.ReadCBInfo(dVSync)
                cb_VSync.CheckState = RInfo.rcbOut
                ' This read runs after the sound list was rebuilt above, so a successful read
                ' replaces the TV or HIFI placeholder. The text need not match a list item,
                ' because a ComboBox's Text accepts any string unless its style is DropDownList.
                RInfo.ReaderSSInfo(dYourSurroundSound)
                cmb_YourSoundSystem.Text = RInfo.rKeyOut
                ' Stereo mode is read after the 5.1 branch unchecked and disabled it. In the 5.1
                ' case, the file's value can therefore check the box again while it stays
                ' disabled.
                RInfo.ReadCBInfo(dStereoMode)
                cb_StereoMode.CheckState = RInfo.rcbOut
                ' A trackbar's Value is an Integer, so rKeyOut is converted on assignment. Text
                ' that is not a number, or a number outside the bar's Minimum to Maximum, throws.
                ' The empty catch of this group then skips every later line in it, here the music
                ' volume.
                RInfo.ReadTBarInfo(dDialogueVolume)
                tbar_DialogueVolume.Value = RInfo.rKeyOut
                RInfo.ReadTBarInfo(dMusicVolume)
                tbar_MusicVolume.Value = RInfo.rKeyOut
            Catch ex As Exception

            End Try

            ' Quality combo boxes take their text straight from the reads. Each group is
            ' independent: an exception from any read or assignment leaves the later controls in
            ' the same group showing what they held before undo, while the next group still runs.
            Try
                RInfo.ReadCMBInfo(dTextureQuality)
                cmb_Texture.Text = RInfo.rKeyOut
                RInfo.ReadCMBInfo(dShadowQuality)
                cmb_Shadow.Text = RInfo.rKeyOut
                RInfo.ReadCMBInfo(dEffectsQuality)
                cmb_Effects.Text = RInfo.rKeyOut
                RInfo.ReadCMBInfo(dMeshQuality)
                cmb_Mesh.Text = RInfo.rKeyOut
                RInfo.ReadCMBInfo(dTerrainQuality)
                cmb_Terrain.Text = RInfo.rKeyOut
                RInfo.ReadCMBInfo(dUndergrowthQuality)
                cmb_Undergrowth.Text = RInfo.rKeyOut
                ' Anti-aliasing, anisotropic filtering, ambient occlusion and overall quality each
                ' use their own reader method rather than ReadCMBInfo. The result is still picked
                ' up from rKeyOut in every case.
                RInfo.ReadAADInfo(dAntiAliasingDeferred)
                cmb_AntiAliasingDeferred.Text = RInfo.rKeyOut
                RInfo.ReaderAAPInfo(dAntiAliasingPost)
                cmb_AntiAliasingPost.Text = RInfo.rKeyOut
                RInfo.ReadCBInfo(dMotionBlurEnabled)
                ' This fills cb_MotionBlur; the advanced group near the end separately fills
                ' cb_MotionBlurEnable from its own identifier.
                cb_MotionBlur.CheckState = RInfo.rcbOut
                RInfo.ReaderAFInfo(dAnisotropicFilter)
                cmb_AnisotropicFilter.Text = RInfo.rKeyOut
                RInfo.ReaderOCInfo(dAmbientOcclusion)
                cmb_AmbientOcclusion.Text = RInfo.rKeyOut
                RInfo.ReadCBInfo(dTransparentShadows)
                cb_TransparentShadows.CheckState = RInfo.rcbOut
                RInfo.ReadCBInfo(dEnlighten)
                cb_Enlighten.CheckState = RInfo.rcbOut
                RInfo.ReaderOGQInfo(dOverallGraphicsQuality)
                cmb_OverallGraphicsQuality.Text = RInfo.rKeyOut
            Catch ex As Exception

            End Try

            ' Input checkboxes and sliders share one group, so a bad joystick sensitivity value
            ' also stops brightness, contrast and dead zone from being refreshed.
            Try
                RInfo.ReadCBInfo(dMouseRawInput)
                cb_MouseRawInput.CheckState = RInfo.rcbOut
                RInfo.ReadCBInfo(dHoldButtonToZoom)
                cb_HoldButtonToZoom.CheckState = RInfo.rcbOut
                RInfo.ReadCBInfo(dVibration)
                cb_Vibration.CheckState = RInfo.rcbOut
                ' Joystick sensitivity is the one slider read with ReadTBar2Info instead of
                ' ReadTBarInfo. The value still comes from rKeyOut and is converted to the bar's
                ' Integer with the same range rule.
                RInfo.ReadTBar2Info(dJoyStickSensitivity)
                tbar_JoystickSensitivity.Value = RInfo.rKeyOut
                RInfo.ReadTBarInfo(dBrightness)
                tbar_Brightness.Value = RInfo.rKeyOut
                RInfo.ReadTBarInfo(dContrast)
                tbar_Contrast.Value = RInfo.rKeyOut
                RInfo.ReadTBarInfo(dDeadZone)
                tbar_DeadZone.Value = RInfo.rKeyOut
            Catch ex As Exception

            End Try

            Try
                ' Foot and vehicle mouse sensitivity sit in their own group, apart from the
                ' joystick sliders, so a failure in one set does not block the other.
                RInfo.ReadTBarInfo(dMouseSensitivity)
                tbar_MouseSensitivity.Value = RInfo.rKeyOut
                RInfo.ReadCBInfo(dVerticalLook)
                cb_VerticalLook.CheckState = RInfo.rcbOut
                RInfo.ReadCBInfo(dVerticalFlight)
                cb_VerticalFlight.CheckState = RInfo.rcbOut
                RInfo.ReadTBarInfo(dMouseSensitivityVehicle)
                tbar_MouseSensitivityVehicle.Value = RInfo.rKeyOut
            Catch ex As Exception

            End Try

            ' These are the on-foot keyboard bindings. After most reads the code checks isThere,
            ' and when it is False the box is overwritten with a fixed default key, so a binding
            ' missing from the file still shows a key.
            Try
                ' Controls Keyboard.
                RInfo.ReadKBInfo(kForward)
                tb_KForward.Text = RInfo.rKeyOut
                ' Trace: if the file has no forward key, rKeyOut is first written into the box,
                ' then isThere is False and the box becomes "W". If the key is present, the empty
                ' Else leaves the read value in place.
                If RInfo.isThere = False Then
                    tb_KForward.Text = "W"
                Else
                End If
                RInfo.ReadKBInfo(kBackward)
                tb_kBackward.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kBackward.Text = "S"
                Else
                End If
                RInfo.ReadKBInfo(kRight)
                tb_kRight.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kRight.Text = "D"
                Else
                End If
                RInfo.ReadKBInfo(kLeft)
                tb_kLeft.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kLeft.Text = "A"
                Else
                End If
                ' The four look keys have no fallback, and neither do crouch-prone hold, fire,
                ' zoom, the inventory switches, the four toggle keys and change seat. When absent,
                ' these boxes show rKeyOut as the reader left it.
                RInfo.ReadKBInfo(kLookUp)
                tb_kLookup.Text = RInfo.rKeyOut
                RInfo.ReadKBInfo(kLookDown)
                tb_kLookdown.Text = RInfo.rKeyOut
                RInfo.ReadKBInfo(kLookRight)
                tb_kLookRight.Text = RInfo.rKeyOut
                RInfo.ReadKBInfo(kLookLeft)
                tb_kLookLeft.Text = RInfo.rKeyOut

                'Jump
                RInfo.ReadKBInfo(kJump)
                tb_kJump.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kJump.Text = "SPACE"
                Else
                End If

                'Parachute
                RInfo.ReadKBInfo(kParachute)
                tb_kParachute.Text = RInfo.rKeyOut
                ' Jump and parachute share SPACE as their fallback, just as sprint hold and steady
                ' scope share LSHIFT. Duplicate keys across these boxes are therefore expected
                ' when the file lacks both entries.
                If RInfo.isThere = False Then
                    tb_kParachute.Text = "SPACE"
                Else
                End If

                'SprintHold
                RInfo.ReadKBInfo(kSprintHold)
                tb_kSprintHold.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kSprintHold.Text = "LSHIFT"
                Else
                End If

                'SteadyScope
                RInfo.ReadKBInfo(kSteadyScope)
                tb_kSteadyScope.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kSteadyScope.Text = "LSHIFT"
                Else
                End If

                'Crouch Hold
                RInfo.ReadKBInfo(kCrouchHold)
                tb_kCrouchHold.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kCrouchHold.Text = "LCTRL"
                Else
                End If

                'Crouch Toggle
                RInfo.ReadKBInfo(kCrouchToggle)
                tb_kCrouchToggle.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kCrouchToggle.Text = "X"
                Else
                End If

                'Prone
                RInfo.ReadKBInfo(kProne)
                tb_kProne.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kProne.Text = "Z"
                Else
                End If

                'CrouchProneHold
                RInfo.ReadKBInfo(kCrouchProneHold)
                tb_kCrouchPronehold.Text = RInfo.rKeyOut

                RInfo.ReadKBInfo(kFire)
                tb_kFire.Text = RInfo.rKeyOut

                RInfo.ReadKBInfo(kZoom)
                tb_kZoom.Text = RInfo.rKeyOut

                'Reload
                RInfo.ReadKBInfo(kReload)
                tb_kReload.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kReload.Text = "R"
                Else
                End If

                RInfo.ReadKBInfo(kSwitchInventoryUp)
                tb_kSwitchInventoryUp.Text = RInfo.rKeyOut
                RInfo.ReadKBInfo(kSwitchInventoryDown)
                tb_kSwitchInventoryDown.Text = RInfo.rKeyOut

                'Select Primary Weapon
                RInfo.ReadKBInfo(kSelectPrimaryWeapon)
                tb_kSelectPrimaryWeapon.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kSelectPrimaryWeapon.Text = "1"
                Else
                End If

                'Select Secondary Weapon
                RInfo.ReadKBInfo(kSelectSecondaryWeapon)
                tb_kSelectSecondaryWeapon.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kSelectSecondaryWeapon.Text = "2"
                Else
                End If

                'Select Underslung Weapon
                RInfo.ReadKBInfo(kSelectUnderslungWeapon)
                tb_kSelectUnderslungWeapon.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kSelectUnderslungWeapon.Text = "3"
                Else
                End If

                'Select Gadget 1
                RInfo.ReadKBInfo(kSelectGadget1)
                tb_kSelectGadget1.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    ' Underslung weapon and gadget 1 both fall back to "3". With both missing, the
                    ' two boxes show the same key, and gadget 2 through knife continue from "4".
                    tb_kSelectGadget1.Text = "3"
                Else
                End If

                'Select Gadget 2
                RInfo.ReadKBInfo(kSelectGadget2)
                tb_kSelectGadget2.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kSelectGadget2.Text = "4"
                Else
                End If

                'Select Grenade
                RInfo.ReadKBInfo(kSelectGrenade)
                tb_kSelectGrenade.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kSelectGrenade.Text = "5"
                Else
                End If

                'Select Knife
                RInfo.ReadKBInfo(kSelectKnife)
                tb_kSelectKnife.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kSelectKnife.Text = "6"
                Else
                End If

                'Melee Attack
                RInfo.ReadKBInfo(kMeleeAttack)
                tb_kMeleeAttack.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kMeleeAttack.Text = "F"
                Else
                End If

                'Throw Grenade
                RInfo.ReadKBInfo(kThrowGrenade)
                tb_kThrowGrenade.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kThrowGrenade.Text = "G"
                Else
                End If

                'Cycle Fire Mode
                RInfo.ReadKBInfo(kCycleFireMode)
                tb_kCycleFiremode.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kCycleFiremode.Text = "V"
                Else
                End If

                'Toggle Weapon Light
                RInfo.ReadKBInfo(kToggleWeaponLight)
                tb_kToggleWeaponLight.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kToggleWeaponLight.Text = "T"
                Else
                End If

                'Toggle Primary Weapon
                RInfo.ReadKBInfo(kTogglePrimaryWeapon)
                tb_kTogglePrimaryWeapon.Text = RInfo.rKeyOut

                'Toggle Underslung Weapon
                RInfo.ReadKBInfo(kToggleUnderslungWeapon)
                tb_kToggleUnderslungWeapon.Text = RInfo.rKeyOut

                'Toggle gadget 1
                RInfo.ReadKBInfo(kToggleGadget1)
                tb_kToggleGadget1.Text = RInfo.rKeyOut

                'Toggle gadget 2
                RInfo.ReadKBInfo(kToggleGadget2)
                tb_kToggleGadget2.Text = RInfo.rKeyOut

                'Interact
                RInfo.ReadKBInfo(kInteract)
                tb_kInteract.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kInteract.Text = "E"
                Else
                End If

                'Enter Exit Vehicle
                RInfo.ReadKBInfo(kEnterExitVehicle)
                tb_kEnterExitVehicle.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    ' Interact and enter/exit vehicle both fall back to "E", so with both missing
                    ' the two boxes match.
                    tb_kEnterExitVehicle.Text = "E"
                Else
                End If

                'Change Vehicle Seat
                RInfo.ReadKBInfo(kChangeVehicleSeat)
                tb_kChangeVehicleSeat.Text = RInfo.rKeyOut

                'Vehicle Seat 1
                RInfo.ReadKBInfo(kVehicleSeat1)
                tb_kVehicleSeat1.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    ' Seat bindings fall back to F1 through F6 in order, one function key per
                    ' seat. The ground and heli keyboard seats below use the same scheme.
                    tb_kVehicleSeat1.Text = "F1"
                Else
                End If

                'Vehicle Seat 2
                RInfo.ReadKBInfo(kVehicleSeat2)
                tb_kVehicleSeat2.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVehicleSeat2.Text = "F2"
                Else
                End If

                'Vehicle Seat 3
                RInfo.ReadKBInfo(kVehicleSeat3)
                tb_kVehicleSeat3.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVehicleSeat3.Text = "F3"
                Else
                End If

                'Vehicle Seat 4
                RInfo.ReadKBInfo(kVehicleSeat4)
                tb_kVehicleSeat4.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVehicleSeat4.Text = "F4"
                Else
                End If

                'Vehicle Seat 5
                RInfo.ReadKBInfo(kVehicleSeat5)
                tb_kVehicleSeat5.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVehicleSeat5.Text = "F5"
                Else
                End If

                'Vehicle Seat 6
                RInfo.ReadKBInfo(kVehicleSeat6)
                tb_kVehicleSeat6.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVehicleSeat6.Text = "F6"
                Else
                End If
            Catch ex As Exception

            End Try

            ' This is the mouse column of the on-foot bindings, read with ReadMBInfo into the tb_m
            ' boxes that sit beside the tb_k keyboard boxes. Only fire and zoom get fallbacks
            ' here; every other mouse binding shows rKeyOut as read.
            Try
                ' Controls Mouse.

                'Forward
                RInfo.ReadMBInfo(mForward)
                tb_mForward.Text = RInfo.rKeyOut


                'Backward
                RInfo.ReadMBInfo(mBackward)
                tb_mBackward.Text = RInfo.rKeyOut

                'Right
                RInfo.ReadMBInfo(mRight)
                tb_mRight.Text = RInfo.rKeyOut

                'Left
                RInfo.ReadMBInfo(mLeft)
                tb_mLeft.Text = RInfo.rKeyOut

                'Look Up
                RInfo.ReadMBInfo(mLookUp)
                tb_mLookup.Text = RInfo.rKeyOut

                'Look Down
                RInfo.ReadMBInfo(mLookDown)
                tb_mLookdown.Text = RInfo.rKeyOut

                'Look Right
                RInfo.ReadMBInfo(mLookRight)
                tb_mLookRight.Text = RInfo.rKeyOut

                'Look Left
                RInfo.ReadMBInfo(mLookLeft)
                tb_mLookLeft.Text = RInfo.rKeyOut

                'Jump
                RInfo.ReadMBInfo(mJump)
                tb_mJump.Text = RInfo.rKeyOut

                'Parachute
                RInfo.ReadMBInfo(mParachute)
                tb_mParachute.Text = RInfo.rKeyOut

                'SprintHold
                RInfo.ReadMBInfo(mSprintHold)
                tb_mSprintHold.Text = RInfo.rKeyOut

                'SteadyScope
                RInfo.ReadMBInfo(mSteadyScope)
                tb_mSteadyScope.Text = RInfo.rKeyOut

                'Crouch Hold
                RInfo.ReadMBInfo(mCrouchHold)
                tb_mCrouchHold.Text = RInfo.rKeyOut

                'Crouch Toggle
                RInfo.ReadMBInfo(mCrouchToggle)
                tb_mCrouchToggle.Text = RInfo.rKeyOut

                'Prone
                RInfo.ReadMBInfo(mProne)
                tb_mProne.Text = RInfo.rKeyOut

                'CrouchPronehold
                RInfo.ReadMBInfo(mCrouchProneHold)
                tb_mCrouchPronehold.Text = RInfo.rKeyOut

                'Fire
                RInfo.ReadMBInfo(mFire)
                tb_mFire.Text = RInfo.rKeyOut
                ' The keyboard and mouse columns are checked separately. The fire key box keeps
                ' its own read value while this box can fall back to "LMB", and zoom likewise
                ' falls back to "RMB".
                If RInfo.isThere = False Then
                    tb_mFire.Text = "LMB"
                Else
                End If

                'Zoom
                RInfo.ReadMBInfo(mZoom)
                tb_mZoom.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mZoom.Text = "RMB"
                Else
                End If

                'Reload
                RInfo.ReadMBInfo(mReload)
                tb_mReload.Text = RInfo.rKeyOut

                'Inventory Up
                RInfo.ReadMBInfo(mSwitchInventoryUp)
                tb_mSwitchInventoryUp.Text = RInfo.rKeyOut

                'Inventory Down
                RInfo.ReadMBInfo(mSwitchInventoryDown)
                tb_mSwitchInventoryDown.Text = RInfo.rKeyOut

                'select Primary Weapon
                RInfo.ReadMBInfo(mSelectPrimaryWeapon)
                tb_mSelectPrimaryWeapon.Text = RInfo.rKeyOut

                'select Secondary Weapon
                RInfo.ReadMBInfo(mSelectSecondaryWeapon)
                tb_mSelectSecondaryWeapon.Text = RInfo.rKeyOut

                'select Underslung Weapon
                RInfo.ReadMBInfo(mSelectUnderslungWeapon)
                tb_mSelectUnderslungWeapon.Text = RInfo.rKeyOut

                'select Gadget 1
                RInfo.ReadMBInfo(mSelectGadget1)
                tb_mSelectGadget1.Text = RInfo.rKeyOut

                'select Gadget 2
                RInfo.ReadMBInfo(mSelectGadget2)
                tb_mSelectGadget2.Text = RInfo.rKeyOut

                'select Grenade
                RInfo.ReadMBInfo(mSelectGrenade)
                tb_mSelectGrenade.Text = RInfo.rKeyOut

                'select Knife
                RInfo.ReadMBInfo(mSelectKnife)
                tb_mSelectKnife.Text = RInfo.rKeyOut

                'Melee Attack
                RInfo.ReadMBInfo(mMeleeAttack)
                tb_mMeleeAttack.Text = RInfo.rKeyOut

                'Throw Grenade
                RInfo.ReadMBInfo(mThrowGrenade)
                tb_mThrowGrenade.Text = RInfo.rKeyOut

                'Cycle Firemode
                RInfo.ReadMBInfo(mCycleFireMode)
                tb_mCycleFiremode.Text = RInfo.rKeyOut

                'Toggle Weapon Light
                RInfo.ReadMBInfo(mToggleWeaponLight)
                tb_mToggleWeaponLight.Text = RInfo.rKeyOut

                'Toggle Primary Weapon
                RInfo.ReadMBInfo(mTogglePrimaryWeapon)
                tb_mTogglePrimaryWeapon.Text = RInfo.rKeyOut

                'Toggle Underslung Weapon
                RInfo.ReadMBInfo(mToggleUnderslungWeapon)
                tb_mToggleUnderslungWeapon.Text = RInfo.rKeyOut

                'Toggle gadget 1
                RInfo.ReadMBInfo(mToggleGadget1)
                tb_mToggleGadget1.Text = RInfo.rKeyOut

                'Toggle gadget 2
                RInfo.ReadMBInfo(mToggleGadget2)
                tb_mToggleGadget2.Text = RInfo.rKeyOut

                'Interact
                RInfo.ReadMBInfo(mInteract)
                tb_mInteract.Text = RInfo.rKeyOut

                'Enter Exit Vehicle
                RInfo.ReadMBInfo(mEnterExitVehicle)
                tb_mEnterExitVehicle.Text = RInfo.rKeyOut

                'Change Vehicle Seat
                RInfo.ReadMBInfo(mChangeVehicleSeat)
                tb_mChangeVehicleSeat.Text = RInfo.rKeyOut

                'Vehicle Seat 1
                RInfo.ReadMBInfo(mVehicleSeat1)
                tb_mVehicleSeat1.Text = RInfo.rKeyOut

                'Vehicle Seat 2
                RInfo.ReadMBInfo(mVehicleSeat2)
                tb_mVehicleSeat2.Text = RInfo.rKeyOut

                'Vehicle Seat 3
                RInfo.ReadMBInfo(mVehicleSeat3)
                tb_mVehicleSeat3.Text = RInfo.rKeyOut

                'Vehicle Seat 4
                RInfo.ReadMBInfo(mVehicleSeat4)
                tb_mVehicleSeat4.Text = RInfo.rKeyOut

                'Vehicle Seat 5
                RInfo.ReadMBInfo(mVehicleSeat5)
                tb_mVehicleSeat5.Text = RInfo.rKeyOut

                'Vehicle Seat 6
                RInfo.ReadMBInfo(mVehicleSeat6)
                tb_mVehicleSeat6.Text = RInfo.rKeyOut
            Catch ex As Exception

            End Try

            ' Ground-vehicle keyboard bindings follow the same read-then-fallback pattern, with W,
            ' S, D and A for movement. The four aim keys and the four freelook keys get no
            ' fallback.
            Try
                'Controls Vehicle Ground Keyboard
                RInfo.ReadKBInfo(kVAccelerate)
                tb_kVAccelerate.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVAccelerate.Text = "W"
                Else
                End If
                RInfo.ReadKBInfo(kVBrakeReverse)
                tb_kVBrakeReverse.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVBrakeReverse.Text = "S"
                Else
                End If
                RInfo.ReadKBInfo(kVSteerRight)
                tb_kVSteerRight.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVSteerRight.Text = "D"
                Else
                End If
                RInfo.ReadKBInfo(kVSteerLeft)
                tb_kVSteerLeft.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVSteerLeft.Text = "A"
                Else
                End If
                RInfo.ReadKBInfo(kVAimUp)
                tb_kvAimUp.Text = RInfo.rKeyOut
                RInfo.ReadKBInfo(kVAimDown)
                tb_kvAimDown.Text = RInfo.rKeyOut
                RInfo.ReadKBInfo(kVAimRight)
                tb_kvAimRight.Text = RInfo.rKeyOut
                RInfo.ReadKBInfo(kVAimLeft)
                tb_kvAimLeft.Text = RInfo.rKeyOut

                'Boost Hold
                RInfo.ReadKBInfo(kVBoostHold)
                tb_kvBoostHold.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kvBoostHold.Text = "LSHIFT"
                Else
                End If

                'Crawlspeed Hold
                RInfo.ReadKBInfo(kVCrawlspeedHold)
                tb_kvCrawlspeedHold.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kvCrawlspeedHold.Text = "LCTRL"
                Else
                End If

                'Toggle Chase Camera
                RInfo.ReadKBInfo(kVToggleChaseCamera)
                tb_kVToggleChaseCamera.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVToggleChaseCamera.Text = "C"
                Else
                End If

                'Freelook Up
                RInfo.ReadKBInfo(kVFreeLookUp)
                tb_kvFreelookUp.Text = RInfo.rKeyOut

                'Freelook Down
                RInfo.ReadKBInfo(kVFreeLookDown)
                tb_kvFreelookDown.Text = RInfo.rKeyOut

                'Freelook Right
                RInfo.ReadKBInfo(kVFreeLookRight)
                tb_kvFreelookRight.Text = RInfo.rKeyOut

                'Freelook Left
                RInfo.ReadKBInfo(kVFreeLookLeft)
                tb_kVFreelookLeft.Text = RInfo.rKeyOut

                'Fire
                RInfo.ReadKBInfo(kVFire)
                tb_kVFire.Text = RInfo.rKeyOut

                'Zoom
                RInfo.ReadKBInfo(kVZoom)
                tb_kVZoom.Text = RInfo.rKeyOut

                'Reload
                RInfo.ReadKBInfo(kVReload)
                tb_kVReload.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVReload.Text = "R"
                Else
                End If

                'Switch weapon
                RInfo.ReadKBInfo(kVSwitchWeapon)
                ' Ground vehicles fall back to "I" for switch weapon, where the jet and heli
                ' groups use "F".
                tb_KVSwitchWeapon.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_KVSwitchWeapon.Text = "I"
                Else
                End If

                'Select Primary Weapon
                RInfo.ReadKBInfo(kVSelectPrimaryWeapon)
                tb_kVSelectPrimaryWeapon.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVSelectPrimaryWeapon.Text = "1"
                Else
                End If

                'Select Secondary Weapon
                RInfo.ReadKBInfo(kVSelectSecondaryWeapon)
                tb_kVSelectSecondaryWeapon.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVSelectSecondaryWeapon.Text = "2"
                Else
                End If

                'Select Tertary Weapon
                RInfo.ReadKBInfo(kVSelectTertaryWeapon)
                tb_kVSelectTertaryWeapon.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVSelectTertaryWeapon.Text = "3"
                Else
                End If

                'Fire Counter Measures
                RInfo.ReadKBInfo(kVFireCounterMeasures)
                tb_kVFireCounterMeasures.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVFireCounterMeasures.Text = "X"
                Else
                End If

                'Interact
                RInfo.ReadKBInfo(kVInteract)
                ' Vehicle interact has no keyboard fallback, unlike the on-foot interact, which
                ' falls back to "E".
                tb_kVInteract.Text = RInfo.rKeyOut

                'Enter Exit Vehicle
                RInfo.ReadKBInfo(kVEnterExitVehicle)
                tb_kVEnterExitVehicle.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVEnterExitVehicle.Text = "E"
                Else
                End If

                'Switch Seat
                RInfo.ReadKBInfo(kVSwitchSeat)
                tb_kVSwitchSeat.Text = RInfo.rKeyOut

                'Vehicle Seat 1
                RInfo.ReadKBInfo(kVVehicleSeat1)
                tb_kVVehicleSeat1.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVVehicleSeat1.Text = "F1"
                Else
                End If

                'Vehicle Seat 2
                RInfo.ReadKBInfo(kVVehicleSeat2)
                tb_kVVehicleSeat2.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVVehicleSeat2.Text = "F2"
                Else
                End If

                'Vehicle Seat 3
                RInfo.ReadKBInfo(kVVehicleSeat3)
                tb_kVVehicleSeat3.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVVehicleSeat3.Text = "F3"
                Else
                End If

                'Vehicle Seat 4
                RInfo.ReadKBInfo(kVVehicleSeat4)
                tb_kVVehicleSeat4.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVVehicleSeat4.Text = "F4"
                Else
                End If

                'Vehicle Seat 5
                RInfo.ReadKBInfo(kVVehicleSeat5)
                tb_kVVehicleSeat5.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVVehicleSeat5.Text = "F5"
                Else
                End If

                'Vehicle Seat 6
                RInfo.ReadKBInfo(kVVehicleSeat6)
                tb_kVVehicleSeat6.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVVehicleSeat6.Text = "F6"
                Else
                End If

            Catch ex As Exception

            End Try

            ' These are the ground-vehicle mouse bindings. Accelerate/brake and steer right/left
            ' are opposite pairs that can share one mouse axis: when one side reads "AXIS 0 Y" or
            ' "AXIS 0 X", the other side's box is set to the same axis. Because the two sides are
            ' read in turn, the check made after the second read has the last word.
            Try
                'Controls Vehicle Ground Mouse
                'accelerate

                RInfo.ReadMBInfo(mVAccelerate)
                tb_mVAccelerate.Text = RInfo.rKeyOut

                ' Trace with accelerate on "AXIS 0 Y" and brake on "RMB": this sets the brake box
                ' to the axis, the brake read below writes "RMB" over it, and the later check does
                ' not fire. The result is accelerate on the axis and brake on "RMB". If brake
                ' reads "AXIS 0 Y", both boxes end on the axis.
                If RInfo.rKeyOut = "AXIS 0 Y" Then
                    tb_mVBrakeReverse.Text = "AXIS 0 Y"
                Else
                End If
                'Brake/Reverse
                RInfo.ReadMBInfo(mVBrakeReverse)
                tb_mVBrakeReverse.Text = RInfo.rKeyOut

                ' The compare uses rKeyOut, which at this point holds the brake/reverse result, so
                ' it has to stay before the next reader call.
                If RInfo.rKeyOut = "AXIS 0 Y" Then
                    tb_mVAccelerate.Text = "AXIS 0 Y"
                Else
                End If
                'Steer Right
                RInfo.ReadMBInfo(mVSteerRight)
                tb_mVSteerRight.Text = RInfo.rKeyOut

                ' Steering pairs the same way on "AXIS 0 X". In the end, if steer left reads the
                ' axis, both boxes show it whatever steer right read; otherwise each box shows its
                ' own read.
                If RInfo.rKeyOut = "AXIS 0 X" Then
                    tb_mVSteerLeft.Text = "AXIS 0 X"
                Else
                End If
                'Steer Left
                RInfo.ReadMBInfo(mVSteerLeft)
                tb_mVSteerLeft.Text = RInfo.rKeyOut

                If RInfo.rKeyOut = "AXIS 0 X" Then
                    tb_mVSteerRight.Text = "AXIS 0 X"
                Else
                End If
                'Aim Up
                RInfo.ReadMBInfo(mVAimUp)
                tb_mVAimUp.Text = RInfo.rKeyOut
                ' Aim directions fall back to a mouse axis rather than a button: Y for up and
                ' down, X for right and left. There is no pairing check here, so each box gets its
                ' fallback on its own.
                If RInfo.isThere = False Then
                    tb_mVAimUp.Text = "AXIS 0 Y"
                Else
                End If

                RInfo.ReadMBInfo(mVAimDown)
                tb_mVAimDown.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mVAimDown.Text = "AXIS 0 Y"
                Else
                End If

                RInfo.ReadMBInfo(mVAimRight)
                tb_mVAimRight.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mVAimRight.Text = "AXIS 0 X"
                Else
                End If

                RInfo.ReadMBInfo(mVAimLeft)
                tb_mVAimLeft.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mVAimLeft.Text = "AXIS 0 X"
                Else
                End If

                'Boost Hold
                RInfo.ReadMBInfo(mVBoostHold)
                ' Boost, crawl speed, chase camera, reload, weapon selection, counter measures,
                ' enter/exit, switch seat and the six seats have no mouse fallback or pairing in
                ' this group.
                tb_mVBoostHold.Text = RInfo.rKeyOut

                'CrawlSpeed Hold
                RInfo.ReadMBInfo(mVCrawlspeedHold)
                tb_mVCrawlspeedHold.Text = RInfo.rKeyOut

                'Toggle Chase Camera
                RInfo.ReadMBInfo(mVToggleChaseCamera)
                tb_mVToggleChaseCamera.Text = RInfo.rKeyOut


                'free look up
                RInfo.ReadMBInfo(mVFreeLookUp)
                tb_mVFreelookUp.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mVFreelookUp.Text = "AXIS 0 Y"
                Else
                End If

                'Free look Down
                RInfo.ReadMBInfo(mVFreeLookDown)
                tb_mVFreelookDown.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mVFreelookDown.Text = "AXIS 0 Y"
                Else
                End If

                'FreeLook Right
                RInfo.ReadMBInfo(mVFreeLookRight)
                tb_mVFreelookRight.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mVFreelookRight.Text = "AXIS 0 X"
                Else
                End If

                RInfo.ReadMBInfo(mVFreeLookLeft)
                tb_mVFreelookLeft.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mVFreelookLeft.Text = "AXIS 0 X"
                Else
                End If

                'Fire
                RInfo.ReadMBInfo(mVFire)
                ' Vehicle fire and zoom fall back to "LMB" and "RMB", as they do on foot.
                tb_mVFire.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mVFire.Text = "LMB"
                Else
                End If

                'Zoom
                RInfo.ReadMBInfo(mVZoom)
                tb_mVZoom.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mVZoom.Text = "RMB"
                Else
                End If

                'Reload
                RInfo.ReadMBInfo(mVReload)
                tb_mVReload.Text = RInfo.rKeyOut

                'Switch Weapons
                RInfo.ReadMBInfo(mVSwitchWeapon)
                tb_mVSwitchWeapon.Text = RInfo.rKeyOut

                'Select Primary
                RInfo.ReadMBInfo(mVSelectPrimaryWeapon)
                tb_mVSelectPrimaryWeapon.Text = RInfo.rKeyOut

                'Select Secondary
                RInfo.ReadMBInfo(mVSelectSecondaryWeapon)
                tb_mVSelectSecondaryWeapon.Text = RInfo.rKeyOut

                'select tertary
                RInfo.ReadMBInfo(mVSelectTertaryWeapon)
                tb_mVSelectTertaryWeapon.Text = RInfo.rKeyOut

                'Fire Counter Measures
                RInfo.ReadMBInfo(mVFireCounterMeasures)
                tb_mVFireCounterMeasures.Text = RInfo.rKeyOut

                'Interact
                RInfo.ReadMBInfo(mVInteract)
                tb_mVInteract.Text = RInfo.rKeyOut
                ' Vehicle interact falls back to "LMB" in the mouse column, while its keyboard box
                ' above has no fallback.
                If RInfo.isThere = False Then
                    tb_mVInteract.Text = "LMB"
                Else
                End If
                'Enter Exit Vehicle
                RInfo.ReadMBInfo(mVEnterExitVehicle)
                tb_mVEnterExitVehicle.Text = RInfo.rKeyOut

                'Switch Seat
                RInfo.ReadMBInfo(mVSwitchSeat)
                tb_mVSwitchSeat.Text = RInfo.rKeyOut

                'Seat 1
                RInfo.ReadMBInfo(mVVehicleSeat1)
                tb_mVVehicleSeat1.Text = RInfo.rKeyOut

                'Seat 2 
                RInfo.ReadMBInfo(mVVehicleSeat2)
                tb_mVVehicleSeat2.Text = RInfo.rKeyOut

                'Seat 3
                RInfo.ReadMBInfo(mVVehicleSeat3)
                tb_mVVehicleSeat3.Text = RInfo.rKeyOut

                'seat 4
                RInfo.ReadMBInfo(mVVehicleSeat4)
                tb_mVVehicleSeat4.Text = RInfo.rKeyOut

                'Seat 5
                RInfo.ReadMBInfo(mVVehicleSeat5)
                tb_mVVehicleSeat5.Text = RInfo.rKeyOut

                'Seat 6
                RInfo.ReadMBInfo(mVVehicleSeat6)
                tb_mVVehicleSeat6.Text = RInfo.rKeyOut

            Catch ex As Exception

            End Try

            ' Jet keyboard and jet mouse bindings share one Try. An exception in any keyboard read
            ' therefore also skips the whole jet mouse column below.
            Try
                'Controls Vehicle Jet Keyboard
                'Throttle Up
                RInfo.ReadKBInfo(kJThrottleUp)
                tb_kJThrottleUp.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kJThrottleUp.Text = "W"
                Else
                End If

                'Throttle Down
                RInfo.ReadKBInfo(kJThrottleDown)
                tb_kJThrottleDown.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kJThrottleDown.Text = "S"
                Else
                End If

                'yaw right
                RInfo.ReadKBInfo(kJYawRight)
                tb_kJYawRight.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kJYawRight.Text = "D"
                Else
                End If

                'yaw left
                RInfo.ReadKBInfo(kJYawLeft)
                tb_kJYawLeft.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kJYawLeft.Text = "A"
                Else
                End If
                ' This is the one line in the handler that touches kbInfo; it blanks rKeyIn, while
                ' every read around it goes through RInfo.
                kbInfo.rKeyIn = ""
                'pitch down
                RInfo.ReadKBInfo(kJPitchDown)
                tb_kJPitchDown.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    ' Pitch down falls back to the "UP" arrow and pitch up to "DOWN"; roll uses
                    ' "RIGHT" and "LEFT" to match its direction names.
                    tb_kJPitchDown.Text = "UP"
                Else
                End If

                'pitch up
                RInfo.ReadKBInfo(kJPitchUp)
                tb_kJPitchUp.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kJPitchUp.Text = "DOWN"
                Else
                End If

                'roll right
                RInfo.ReadKBInfo(kJRollRight)
                tb_kJRollRight.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kJRollRight.Text = "RIGHT"
                Else
                End If

                'roll left
                RInfo.ReadKBInfo(kJRollLeft)
                tb_kJRollLeft.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kJRollLeft.Text = "LEFT"
                Else
                End If

                'afterburner hold
                RInfo.ReadKBInfo(kJAfterBurnerHold)
                tb_kJAfterburnerHold.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kJAfterburnerHold.Text = "LSHIFT"
                Else
                End If

                'Toggle Chase Camera
                RInfo.ReadKBInfo(kJToggleChaseCamera)
                tb_kJToggleChaseCamera.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kJToggleChaseCamera.Text = "C"
                Else
                End If

                'Freelook Hold
                RInfo.ReadKBInfo(kJFreeLookHold)
                tb_kJFreelookHold.Text = RInfo.rKeyOut

                'freelook up
                RInfo.ReadKBInfo(kJFreeLookUp)
                tb_kJFreelookUp.Text = RInfo.rKeyOut

                'Freelook down
                RInfo.ReadKBInfo(kJFreeLookDown)
                tb_kJFreelookDown.Text = RInfo.rKeyOut

                'freelook right
                RInfo.ReadKBInfo(kJFreeLookRight)
                tb_kJFreelookRight.Text = RInfo.rKeyOut

                'freelook left
                RInfo.ReadKBInfo(kJFreeLookLeft)
                tb_kJFreelookLeft.Text = RInfo.rKeyOut

                'Fire
                RInfo.ReadKBInfo(kJFire)
                tb_kJFire.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kJFire.Text = "SPACE"
                Else
                End If

                'Reload
                RInfo.ReadKBInfo(kJReload)
                tb_kJReload.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kJReload.Text = "R"
                Else
                End If

                'Switch Weapons
                RInfo.ReadKBInfo(kJSwitchWeapon)
                tb_kJSwitchWeapon.Text = RInfo.rKeyOut

                If RInfo.isThere = False Then
                    ' The jet switch weapon falls back to "F"; the heli group uses the same key.
                    tb_kJSwitchWeapon.Text = "F"
                Else
                End If

                'Select Primary Weapon
                RInfo.ReadKBInfo(kJSelectPrimaryWeapon)
                tb_kJSelectPrimaryWeapon.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kJSelectPrimaryWeapon.Text = "1"
                Else
                End If

                'Select secondary Weapon
                RInfo.ReadKBInfo(kJSelectSecondaryWeapon)
                tb_kJSelectSecondaryWeapon.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kJSelectSecondaryWeapon.Text = "2"
                Else
                End If

                'Fire Counter Measures
                RInfo.ReadKBInfo(kJFireCounterMeasures)
                tb_kJFireCounterMeasures.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kJFireCounterMeasures.Text = "X"
                Else
                End If

                'Enter Exit Vehicle
                RInfo.ReadKBInfo(kJEnterExitVehicle)
                tb_kJEnterExitVehicle.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kJEnterExitVehicle.Text = "E"
                Else
                End If

                'Controls Vehicle Jet Mouse
                'Throttle up

                RInfo.ReadMBInfo(mJThrottleUp)
                ' Jet throttle and yaw use the same axis pairing as ground acceleration and
                ' steering. In each pair, the check made after the second read decides whether
                ' both boxes end on the axis.
                tb_mJThrottleUp.Text = RInfo.rKeyOut

                If RInfo.rKeyOut = "AXIS 0 Y" Then
                    tb_mJThrottleDown.Text = "AXIS 0 Y"
                Else
                End If
                'Throttle Down
                RInfo.ReadMBInfo(mJThrottleDown)
                tb_mJThrottleDown.Text = RInfo.rKeyOut

                If RInfo.rKeyOut = "AXIS 0 Y" Then
                    tb_mJThrottleUp.Text = "AXIS 0 Y"
                Else
                End If

                'YawRight
                RInfo.ReadMBInfo(mJYawRight)
                tb_mJYawRight.Text = RInfo.rKeyOut

                If RInfo.rKeyOut = "AXIS 0 X" Then
                    tb_mJYawLeft.Text = "AXIS 0 X"
                Else
                End If

                'Yaw Left
                RInfo.ReadMBInfo(mJYawLeft)
                tb_mJYawLeft.Text = RInfo.rKeyOut

                If RInfo.rKeyOut = "AXIS 0 X" Then
                    tb_mJYawRight.Text = "AXIS 0 X"
                Else
                End If

                'Pitch Down
                RInfo.ReadMBInfo(mJPitchDown)
                tb_mJPitchDown.Text = RInfo.rKeyOut
                ' Pitch, roll and jet freelook combine both rules: a missing binding first falls
                ' back to the axis, then the pairing check looks at rKeyOut, not the box. With
                ' pitch down absent, the box becomes "AXIS 0 Y", but the copy to pitch up fires
                ' only if rKeyOut itself equals "AXIS 0 Y".
                If RInfo.isThere = False Then
                    tb_mJPitchDown.Text = "AXIS 0 Y"
                Else
                End If
                If RInfo.rKeyOut = "AXIS 0 Y" Then
                    tb_mJPitchUp.Text = "AXIS 0 Y"
                Else
                End If

                'Pitch Up
                RInfo.ReadMBInfo(mJPitchUp)
                tb_mJPitchUp.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mJPitchUp.Text = "AXIS 0 Y"
                Else
                End If
                ' Pitch up is read after pitch down, so if it reads "AXIS 0 Y", the pitch-down box
                ' is set to the axis no matter what its own read or fallback gave.
                If RInfo.rKeyOut = "AXIS 0 Y" Then
                    tb_mJPitchDown.Text = "AXIS 0 Y"
                Else
                End If

                'Roll Right
                RInfo.ReadMBInfo(mJRollRight)
                tb_mJRollRight.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mJRollRight.Text = "AXIS 0 X"
                Else
                End If
                If RInfo.rKeyOut = "AXIS 0 X" Then
                    tb_mJRollLeft.Text = "AXIS 0 X"
                Else
                End If

                'Roll Left
                RInfo.ReadMBInfo(mJRollLeft)
                tb_mJRollLeft.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mJRollLeft.Text = "AXIS 0 X"
                Else
                End If
                If RInfo.rKeyOut = "AXIS 0 X" Then
                    tb_mJRollRight.Text = "AXIS 0 X"
                Else
                End If

                'AfterBurner Hold
                RInfo.ReadMBInfo(mJAfterBurnerHold)
                tb_mJAfterburnerHold.Text = RInfo.rKeyOut

                'Toggle Chase Camera
                RInfo.ReadMBInfo(mJToggleChaseCamera)
                tb_mJToggleChaseCamera.Text = RInfo.rKeyOut

                'FreeLook Hold
                RInfo.ReadMBInfo(mJFreeLookHold)
                ' Freelook hold falls back to "RMB", a button, while the four freelook directions
                ' fall back to axes.
                tb_mJFreelookHold.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mJFreelookHold.Text = "RMB"
                Else
                End If

                'FreeLook Up
                RInfo.ReadMBInfo(mJFreeLookUp)
                tb_mJFreelookUp.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mJFreelookUp.Text = "AXIS 0 Y"
                Else
                End If
                ' Freelook up and down pair on the Y axis, and right and left on the X axis, with
                ' the same later-read-decides order as pitch and roll.
                If RInfo.rKeyOut = "AXIS 0 Y" Then
                    tb_mJFreelookDown.Text = "AXIS 0 Y"
                Else
                End If

                'FreeLook Down
                RInfo.ReadMBInfo(mJFreeLookDown)
                tb_mJFreelookDown.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mJFreelookDown.Text = "AXIS 0 Y"
                Else
                End If
                If RInfo.rKeyOut = "AXIS 0 Y" Then
                    tb_mJFreelookUp.Text = "AXIS 0 Y"
                Else
                End If

                'FreeLook Right
                RInfo.ReadMBInfo(mJFreeLookRight)
                tb_mJFreelookRight.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mJFreelookRight.Text = "AXIS 0 X"
                Else
                End If
                If RInfo.rKeyOut = "AXIS 0 X" Then
                    tb_mJFreelookLeft.Text = "AXIS 0 X"
                Else
                End If

                'FreeLook Left
                RInfo.ReadMBInfo(mJFreeLookLeft)
                tb_mJFreelookLeft.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mJFreelookLeft.Text = "AXIS 0 X"
                Else
                End If
                If RInfo.rKeyOut = "AXIS 0 X" Then
                    tb_mJFreelookRight.Text = "AXIS 0 X"
                Else
                End If

                'Fire
                RInfo.ReadMBInfo(mJFire)
                ' The remaining jet mouse bindings, from fire to enter/exit, have no fallback or
                ' pairing.
                tb_mJFire.Text = RInfo.rKeyOut

                'Reload
                RInfo.ReadMBInfo(mJReload)
                tb_mJReload.Text = RInfo.rKeyOut

                'SwitchWeapon
                RInfo.ReadMBInfo(mJSwitchWeapon)
                tb_mJSwitchWeapon.Text = RInfo.rKeyOut


                'Select Primary Weapon
                RInfo.ReadMBInfo(mJSelectPrimaryWeapon)
                tb_mJSelectPrimaryWeapon.Text = RInfo.rKeyOut

                'Select Secondary Weapon
                RInfo.ReadMBInfo(mJSelectSecondaryWeapon)
                tb_mJSelectSecondaryWeapon.Text = RInfo.rKeyOut

                'Fire Counter Measures
                RInfo.ReadMBInfo(mJFireCounterMeasures)
                tb_mJFireCounterMeasures.Text = RInfo.rKeyOut

                'Enter Exit Vehicle
                RInfo.ReadMBInfo(mJEnterExitVehicle)
                tb_mJEnterExitVehicle.Text = RInfo.rKeyOut
            Catch ex As Exception

            End Try

            ' Helicopter bindings repeat the jet layout with a switch seat and six seats added.
            ' Keyboard and mouse again share one Try, so one failure skips the rest of both
            ' columns.
            Try
                'Controls Vehicle Heli Keyboard
                'Throttle Up
                RInfo.ReadKBInfo(kHThrottleUp)
                tb_kHThrottleUp.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kHThrottleUp.Text = "W"
                Else
                End If

                'Throttle Down
                RInfo.ReadKBInfo(kHThrottleDown)
                tb_kHThrottleDown.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kHThrottleDown.Text = "S"
                Else
                End If

                'yaw right
                RInfo.ReadKBInfo(kHYawRight)
                tb_kHYawRight.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kHYawRight.Text = "D"
                Else
                End If

                'yaw left
                RInfo.ReadKBInfo(kHYawLeft)
                tb_kHYawLeft.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kHYawLeft.Text = "A"
                Else
                End If

                'pitch down
                RInfo.ReadKBInfo(kHPitchDown)
                tb_kHPitchDown.Text = RInfo.rKeyOut
                ' As for the jet, heli pitch down falls back to "UP" and pitch up to "DOWN".
                If RInfo.isThere = False Then
                    tb_kHPitchDown.Text = "UP"
                Else
                End If

                'pitch up
                RInfo.ReadKBInfo(kHPitchUp)
                tb_kHPitchUp.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kHPitchUp.Text = "DOWN"
                Else
                End If

                'roll right
                RInfo.ReadKBInfo(kHRollRight)
                tb_kHRollRight.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kHRollRight.Text = "RIGHT"
                Else
                End If

                'roll left
                RInfo.ReadKBInfo(kHRollLeft)
                tb_kHRollLeft.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kHRollLeft.Text = "LEFT"
                Else
                End If

                'Toggle Chase Camera
                RInfo.ReadKBInfo(kHToggleChaseCamera)
                tb_kHToggleChaseCamera.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kHToggleChaseCamera.Text = "C"
                Else
                End If

                'Freelook Hold
                RInfo.ReadKBInfo(kHFreeLookHold)
                tb_kHFreelookHold.Text = RInfo.rKeyOut

                'freelook up
                RInfo.ReadKBInfo(kHFreeLookUp)
                tb_kHFreelookUp.Text = RInfo.rKeyOut

                'Freelook down
                RInfo.ReadKBInfo(kHFreeLookDown)
                tb_kHFreelookDown.Text = RInfo.rKeyOut

                'freelook right
                RInfo.ReadKBInfo(kHFreeLookRight)
                tb_kHFreelookRight.Text = RInfo.rKeyOut

                'freelook left
                RInfo.ReadKBInfo(kHFreeLookLeft)
                tb_kHFreelookLeft.Text = RInfo.rKeyOut

                'Fire
                RInfo.ReadKBInfo(kHFire)
                tb_kHFire.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kHFire.Text = "SPACE"
                Else
                End If

                'Reload
                RInfo.ReadKBInfo(kHReload)
                tb_kHReload.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kHReload.Text = "R"
                Else
                End If

                'Switch Weapons
                RInfo.ReadKBInfo(kHSwitchWeapon)
                tb_kHSwitchWeapon.Text = RInfo.rKeyOut

                If RInfo.isThere = False Then
                    tb_kHSwitchWeapon.Text = "F"
                Else
                End If

                'Select Primary Weapon
                RInfo.ReadKBInfo(kHSelectPrimaryWeapon)
                tb_kHSelectPrimaryWeapon.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kHSelectPrimaryWeapon.Text = "1"
                Else
                End If

                'Select secondary Weapon
                RInfo.ReadKBInfo(kHSelectSecondaryWeapon)
                tb_kHSelectSecondaryWeapon.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kHSelectSecondaryWeapon.Text = "2"
                Else
                End If

                'Fire Counter Measures
                RInfo.ReadKBInfo(kHFireCounterMeasures)
                tb_kHFireCounterMeasures.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kHFireCounterMeasures.Text = "X"
                Else
                End If

                'Enter Exit Vehicle
                RInfo.ReadKBInfo(kHEnterExitVehicle)
                tb_kHEnterExitVehicle.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kHEnterExitVehicle.Text = "E"
                Else
                End If

                'Switch Seat
                RInfo.ReadKBInfo(kHSwitchSeat)
                ' Heli switch seat has no fallback, while seats 1 to 6 fall back to F1 through F6
                ' as for ground vehicles.
                tb_kHSwitchSeat.Text = RInfo.rKeyOut

                'Vehicle Seat 1
                RInfo.ReadKBInfo(kHVehicleSeat1)
                tb_kHVehicleSeat1.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kHVehicleSeat1.Text = "F1"
                Else
                End If

                'Vehicle Seat 2
                RInfo.ReadKBInfo(kHVehicleSeat2)
                tb_kHVehicleSeat2.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kHVehicleSeat2.Text = "F2"
                Else
                End If

                'Vehicle Seat 3
                RInfo.ReadKBInfo(kHVehicleSeat3)
                tb_kHVehicleSeat3.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kHVehicleSeat3.Text = "F3"
                Else
                End If

                'Vehicle Seat 4
                RInfo.ReadKBInfo(kHVehicleSeat4)
                tb_kHVehicleSeat4.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kHVehicleSeat4.Text = "F4"
                Else
                End If

                'Vehicle Seat 5
                RInfo.ReadKBInfo(kHVehicleSeat5)
                tb_kHVehicleSeat5.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kHVehicleSeat5.Text = "F5"
                Else
                End If

                'Vehicle Seat 6
                RInfo.ReadKBInfo(kHVehicleSeat6)
                tb_kHVehicleSeat6.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kHVehicleSeat6.Text = "F6"
                Else
                End If

                'Controls Vehicle Heli Mouse
                'Throttle up

                RInfo.ReadMBInfo(mHThrottleUp)
                tb_mHThrottleUp.Text = RInfo.rKeyOut

                ' Heli throttle and yaw pair on a shared axis exactly like the jet's, with the
                ' second read of each pair deciding the final boxes.
                If RInfo.rKeyOut = "AXIS 0 Y" Then
                    tb_mHThrottleDown.Text = "AXIS 0 Y"
                Else
                End If
                'Throttle Down
                RInfo.ReadMBInfo(mHThrottleDown)
                tb_mHThrottleDown.Text = RInfo.rKeyOut

                If RInfo.rKeyOut = "AXIS 0 Y" Then
                    tb_mHThrottleUp.Text = "AXIS 0 Y"
                Else
                End If

                'YawRight
                RInfo.ReadMBInfo(mHYawRight)
                tb_mHYawRight.Text = RInfo.rKeyOut

                If RInfo.rKeyOut = "AXIS 0 X" Then
                    tb_mHYawLeft.Text = "AXIS 0 X"
                Else
                End If

                'Yaw Left
                RInfo.ReadMBInfo(mHYawLeft)
                tb_mHYawLeft.Text = RInfo.rKeyOut

                If RInfo.rKeyOut = "AXIS 0 X" Then
                    tb_mHYawRight.Text = "AXIS 0 X"
                Else
                End If

                'Pitch Down
                RInfo.ReadMBInfo(mHPitchDown)
                tb_mHPitchDown.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mHPitchDown.Text = "AXIS 0 Y"
                Else
                End If
                ' Pairing compares rKeyOut, so a pitch-down box filled only by the fallback above
                ' does not copy the axis to pitch up.
                If RInfo.rKeyOut = "AXIS 0 Y" Then
                    tb_mHPitchUp.Text = "AXIS 0 Y"
                Else
                End If

                'Pitch Up
                RInfo.ReadMBInfo(mHPitchUp)
                tb_mHPitchUp.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mHPitchUp.Text = "AXIS 0 Y"
                Else
                End If
                If RInfo.rKeyOut = "AXIS 0 Y" Then
                    tb_mHPitchDown.Text = "AXIS 0 Y"
                Else
                End If

                'Roll Right
                RInfo.ReadMBInfo(mHRollRight)
                tb_mHRollRight.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mHRollRight.Text = "AXIS 0 X"
                Else
                End If
                If RInfo.rKeyOut = "AXIS 0 X" Then
                    tb_mHRollLeft.Text = "AXIS 0 X"
                Else
                End If

                'Roll Left
                RInfo.ReadMBInfo(mHRollLeft)
                tb_mHRollLeft.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mHRollLeft.Text = "AXIS 0 X"
                Else
                End If
                If RInfo.rKeyOut = "AXIS 0 X" Then
                    tb_mHRollRight.Text = "AXIS 0 X"
                Else
                End If

                'Toggle Chase Camera
                RInfo.ReadMBInfo(mHToggleChaseCamera)
                tb_mHToggleChaseCamera.Text = RInfo.rKeyOut

                'FreeLook Hold
                RInfo.ReadMBInfo(mHFreeLookHold)
                ' Heli freelook directions get axis fallbacks but, unlike the jet, no pairing, so
                ' each freelook box shows only its own read or fallback.
                tb_mHFreelookHold.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mHFreelookHold.Text = "RMB"
                Else
                End If

                'FreeLook Up
                RInfo.ReadMBInfo(mHFreeLookUp)
                tb_mHFreelookUp.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mHFreelookUp.Text = "AXIS 0 Y"
                Else
                End If

                'FreeLook Down
                RInfo.ReadMBInfo(mHFreeLookDown)
                tb_mHFreelookDown.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mHFreelookDown.Text = "AXIS 0 Y"
                Else
                End If

                'FreeLook Right
                RInfo.ReadMBInfo(mHFreeLookRight)
                tb_mHFreelookRight.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mHFreelookRight.Text = "AXIS 0 X"
                Else
                End If

                'FreeLook Left
                RInfo.ReadMBInfo(mHFreeLookLeft)
                tb_mHFreelookLeft.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mHFreelookLeft.Text = "AXIS 0 X"
                Else
                End If

                'Fire
                RInfo.ReadMBInfo(mHFire)
                tb_mHFire.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    ' Heli mouse fire falls back to "LMB", whereas jet mouse fire has no fallback.
                    tb_mHFire.Text = "LMB"
                Else
                End If

                'Reload
                RInfo.ReadMBInfo(mHReload)
                tb_mHReload.Text = RInfo.rKeyOut

                'SwitchWeapon
                RInfo.ReadMBInfo(mHSwitchWeapon)
                tb_mHSwitchWeapon.Text = RInfo.rKeyOut


                'Select Primary Weapon
                RInfo.ReadMBInfo(mHSelectPrimaryWeapon)
                tb_mHSelectPrimaryWeapon.Text = RInfo.rKeyOut

                'Select Secondary Weapon
                RInfo.ReadMBInfo(mHSelectSecondaryWeapon)
                tb_mHSelectSecondaryWeapon.Text = RInfo.rKeyOut

                'Fire Counter Measures
                RInfo.ReadMBInfo(mHFireCounterMeasures)
                tb_mHFireCounterMeasures.Text = RInfo.rKeyOut

                'Enter Exit Vehicle
                RInfo.ReadMBInfo(mHEnterExitVehicle)
                tb_mHEnterExitVehicle.Text = RInfo.rKeyOut

                'Switch Seat
                RInfo.ReadMBInfo(mHSwitchSeat)
                tb_mHSwitchSeat.Text = RInfo.rKeyOut

                'Vehicle Seat 1
                RInfo.ReadMBInfo(mHVehicleSeat1)
                tb_mHVehicleSeat1.Text = RInfo.rKeyOut

                'Vehicle Seat 2
                RInfo.ReadMBInfo(mHVehicleSeat2)
                tb_mHVehicleSeat2.Text = RInfo.rKeyOut

                'Vehicle Seat 3
                RInfo.ReadMBInfo(mHVehicleSeat3)
                tb_mHVehicleSeat3.Text = RInfo.rKeyOut

                'Vehicle Seat 4
                RInfo.ReadMBInfo(mHVehicleSeat4)
                tb_mHVehicleSeat4.Text = RInfo.rKeyOut

                'Vehicle Seat 5
                RInfo.ReadMBInfo(mHVehicleSeat5)
                tb_mHVehicleSeat5.Text = RInfo.rKeyOut

                'Vehicle Seat 6
                RInfo.ReadMBInfo(mHVehicleSeat6)
                tb_mHVehicleSeat6.Text = RInfo.rKeyOut
            Catch ex As Exception

            End Try

            ' Communication keys all have single-key fallbacks (TAB, J, K, L, Q, M, N, H), with
            ' the menu key as the one exception.
            Try
                'Communications
                RInfo.ReadKBInfo(kCScoreBoard)
                tb_kCScoreBoard.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kCScoreBoard.Text = "TAB"
                Else
                End If

                RInfo.ReadKBInfo(kCChatall)
                tb_kCChatAll.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kCChatAll.Text = "J"
                Else
                End If

                RInfo.ReadKBInfo(kCChatTeam)
                tb_kCChatTeam.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kCChatTeam.Text = "K"
                Else
                End If

                RInfo.ReadKBInfo(kCChatSquad)
                tb_kCChatSquad.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kCChatSquad.Text = "L"
                Else
                End If


                RInfo.ReadKBInfo(kCSpotCommunications)
                tb_kCSpotCommunications.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kCSpotCommunications.Text = "Q"
                Else
                End If

                'Communications

                RInfo.ReadKBInfo(kCMenu)
                ' The menu key has no fallback, so when it is absent its box shows rKeyOut as the
                ' reader left it.
                tb_kCMenu.Text = RInfo.rKeyOut

                RInfo.ReadKBInfo(kCFullMap)
                tb_kCFullMap.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kCFullMap.Text = "M"
                Else
                End If

                RInfo.ReadKBInfo(kCZoomMiniMap)
                tb_kCZoomMinimap.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kCZoomMinimap.Text = "N"
                Else
                End If

                RInfo.ReadKBInfo(kCToggleChat)
                tb_kCToggleChat.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kCToggleChat.Text = "H"
                Else
                End If
            Catch ex As Exception

            End Try

            ' Advanced graphics switches use ReadUserCBInfo rather than ReadCBInfo but still
            ' return through rcbOut into CheckState.
            Try
                'Advanced Graphics
                RInfo.ReadUserCBInfo(aDrawFPS)
                cb_DrawFPS.CheckState = RInfo.rcbOut
                RInfo.ReadUserCBInfo(aTrippleBufferingEnable)
                cb_TrippleBufferingEnable.CheckState = RInfo.rcbOut
                RInfo.ReadUserCBInfo(aFxaaEnable)
                cb_FXAA.CheckState = RInfo.rcbOut
                RInfo.ReadUserCBInfo(aDx11Enable)
                cb_DX11.CheckState = RInfo.rcbOut
                RInfo.ReadUserCBInfo(aPerfOverLayEnable)
                cb_PerfOverlayEnable.CheckState = RInfo.rcbOut
                RInfo.ReadUserCBInfo(aDynamicAOEnable)
                cb_DynamicAO.CheckState = RInfo.rcbOut
                RInfo.ReadUserCBInfo(aDeviceVSyncEnable)
                cb_DeviceVSyncEnable.CheckState = RInfo.rcbOut
                RInfo.ReadUserCBInfo(aMotionBlurEnable)
                cb_MotionBlurEnable.CheckState = RInfo.rcbOut
            Catch ex As Exception

            End Try

            ' This is reached whenever the outer block completes, including when inner groups
            ' swallowed errors, so the notice does not mean every control was refreshed.
            MessageBox.Show("Config file has been reset.", "Reset")
            'config end
        Catch ex As Exception
            ' This catches failures outside the inner groups, such as the backup checks and
            ' reading ConfigFile back. An exception inside any inner group stops at that group's
            ' own empty catch.
            MessageBox.Show("Error Config file not loading correctly. If you made a backup click reset button at the buttom.", "Error - Config Read Error")
        End Try

    End Sub

End Class
