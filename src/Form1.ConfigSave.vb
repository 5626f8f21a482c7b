' Saves the settings form. It keeps the config file's previous text in the application settings,
' overwrites the file with the contents of the settings text box, and then rebuilds the whole form
' from the file it just wrote. Control runs top to bottom through one handler: the write, a reset
' of the sound-system list, the backup-button check, a reread of the file, and then a long series
' of section loads. Each load step passes a key to a read method on RInfo and then takes the
' result from RInfo's shared output fields (rKeyOut, rcbOut, isThere). Because of that, each value
' has to be copied into its control before the next read replaces it. The load steps are grouped
' into Try blocks with empty Catch clauses, so a bad entry stops only the rest of its own block,
' while a failure in the write step ends the handler with an error message.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The form is refilled from the file on disk, not from the controls, so after a successful
    ''' click every control reflects what was actually written. One click can raise up to two
    ''' message boxes: the backup reminder and the final saved notice. If the write fails, only the
    ''' error box appears.
    ''' </summary>
    Private Sub Bt_ConfigSave_Click(sender As Object, e As EventArgs) Handles Bt_ConfigSave.Click


        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        'rewrite settings text to configfile
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Try
            ' The old text is read before anything is written. If ConfigFile is missing or locked,
            ' this read throws, the write below is skipped, and the Catch reports it.
            Dim builder As String
            Dim sReader As New StreamReader(ConfigFile)
            builder = sReader.ReadToEnd()
            ' LastSetting gets the file's old text before the new text is written. If the write
            ' below then throws, LastSetting already holds the previous content, and the same
            ' Catch reports the failure.
            My.Settings.LastSetting = builder
            ' Saving here persists LastSetting right away, before the config file is touched, so
            ' the stored copy does not depend on the rest of the handler finishing.
            My.Settings.Save()
            ' The reader has to be closed before a writer opens the same path. While the reader
            ' still holds the file, opening it for writing raises an IOException, which the Catch
            ' below would report as "Settings not saved".
            sReader.Close()


            ' StreamWriter with only a path creates the file or truncates it and writes UTF-8. The
            ' text box content goes in exactly as typed, with no checking of its format.
            Dim sWriter As New StreamWriter(ConfigFile)
            sWriter.Write(tb_Settings.Text)
            ' Close flushes the buffered text and releases the file. The reread further down
            ' depends on both: it needs the complete content and a file that is no longer held
            ' open.
            sWriter.Close()

        Catch ex As Exception
            ' Exit Sub skips everything after the write step: the sound-system list, the backup
            ' check and the whole form reload. The controls therefore keep whatever they showed
            ' before the click.
            MessageBox.Show("Error! Settings not saved! Please check directory read, write permission.", "Error")
            Exit Sub
        End Try

        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        'sets defaults for stereo-mode. Disabled by default as 5.1 surround turned on
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        If cb_FivePointOne.CheckState = CheckState.Checked Then
            ' With 5.1 checked, stereo mode is disabled and forced off here. The stereo read in
            ' the sound section later assigns its CheckState from the file again, so a disabled
            ' box can still end up checked if the file says so.
            cb_StereoMode.Enabled = False
            cb_StereoMode.CheckState = CheckState.Unchecked
            ' The list is cleared and its text set before the items are added back. The text
            ' chosen here is only a starting value, because the sound-system read further down
            ' replaces it whenever that read runs without an earlier exception.
            cmb_YourSoundSystem.Items.Clear()
            cmb_YourSoundSystem.Text = ("HIFI")
            cmb_YourSoundSystem.Items.Add("HIFI")
            cmb_YourSoundSystem.Items.Add("Home Cinema")
            cmb_YourSoundSystem.Items.Add("War Tapes")


        Else : cb_StereoMode.Enabled = True
            ' With 5.1 off, stereo mode is enabled and the list gets five entries with "TV" first.
            ' Example: unchecking 5.1 and saving brings "TV" and "Head Phones" back, two entries
            ' the 5.1 branch leaves out.
            cmb_YourSoundSystem.Items.Clear()
            cmb_YourSoundSystem.Text = ("TV")
            cmb_YourSoundSystem.Items.Add("TV")
            cmb_YourSoundSystem.Items.Add("HIFI")
            cmb_YourSoundSystem.Items.Add("Home Cinema")
            cmb_YourSoundSystem.Items.Add("Head Phones")
            cmb_YourSoundSystem.Items.Add("War Tapes")
        End If


        '''''''''''''''''''''''''''''''''''''''
        'backup check. Hides backup button and shows reset button if backup found, else reminds to backup and hides reset button.
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Try
            ' File.Exists returns False instead of throwing for a missing file, an invalid path or
            ' a location the process cannot read. All of those cases are treated as "no backup".
            If File.Exists(ConfigFileBackup) = True Then
                ' When a backup exists, the backup button is hidden and disabled. When there is
                ' none, this block leaves the button's visibility and enabled state as they were.
                bt_Backup.Visible = False
                bt_Backup.Enabled = False

            Else
                ' The reminder is modal, so the rest of the reload waits until the user closes it.
                ' It appears on every save for as long as no backup file is found.
                MessageBox.Show("Click the Backup Button at the bottom before making any changes!", "Backup Reminder")
            End If
            ' Reset is shown only when a backup exists. On that path only Visible is set and
            ' Enabled is left as it was; the no-backup path both hides and disables it.
            If File.Exists(ConfigFileBackup) = True Then
                bt_Reset.Visible = True
            Else
                bt_Reset.Visible = False
                bt_Reset.Enabled = False
            End If
            Dim builder As String
            ' The file is read again after the write so the form shows what is on disk. If this
            ' read throws, for example because the file was removed or locked in the meantime,
            ' control jumps to the outer Catch. All section loads and the saved message are then
            ' skipped.
            Dim sReader As New StreamReader(ConfigFile)
            builder = sReader.ReadToEnd()
            sReader.Close()

            ' The settings text box is replaced with the text read back from disk. After a normal
            ' save that is the same text that was just written.
            tb_Settings.Text = builder


            '''''''''''''''''''''''''''''''''''''''
            'Video Section
            '''''''''''''''''''''''''''''''''''''''
            Try

                ' Every value below follows the same two-step pattern: a read call that takes a
                ' key, then a copy from rKeyOut or rcbOut. Width, height and FOV go into text
                ' boxes unchanged, with no numeric check.
                RInfo.ReaderInfo(dWidth)
                tb_Width.Text = RInfo.rKeyOut
                RInfo.ReaderInfo(dHeight)
                tb_Height.Text = RInfo.rKeyOut
                RInfo.ReaderInfo(dFOV)
                tb_FOV.Text = RInfo.rKeyOut
                ' rcbOut is assigned straight to CheckState. A value that cannot be used as a
                ' CheckState throws, which ends this block at this point.
                RInfo.ReadCBInfo(dFullscreen)
                cb_FullScreen.CheckState = RInfo.rcbOut
                RInfo.ReadCBInfo(dVSync)
                cb_VSync.CheckState = RInfo.rcbOut


                '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                'sound section
                '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

                RInfo.ReaderSSInfo(dYourSurroundSound)
                ' This replaces the default text set in the 5.1 branch above. The sound reads
                ' share a Try with the video reads, so a failure on any video entry leaves the
                ' sound-system text at that default.
                cmb_YourSoundSystem.Text = RInfo.rKeyOut
                RInfo.ReadCBInfo(dStereoMode)
                ' This sets the stereo state from the file even when the 5.1 branch has disabled
                ' the box, so the disabled box can show either state.
                cb_StereoMode.CheckState = RInfo.rcbOut
                RInfo.ReadTBarInfo(dDialogueVolume)
                ' CInt throws on text that is not numeric, and assigning a trackbar Value outside
                ' its Minimum..Maximum throws as well. CInt rounds halves to even: "2.5" gives 2
                ' and "3.5" gives 4. Either exception ends this Try, so the music volume read
                ' after it is skipped.
                tbar_DialogueVolume.Value = CInt(RInfo.rKeyOut)
                RInfo.ReadTBarInfo(dMusicVolume)
                ' This is the last step of the video and sound block. It runs only if every
                ' earlier read and assignment in the block succeeded.
                tbar_MusicVolume.Value = CInt(RInfo.rKeyOut)

            Catch ex As Exception

            End Try

            ' The quality settings have their own Try, so a failure in the video or sound block
            ' does not prevent them from loading, and the reverse.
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
                ' use their own reader. All of them return through rKeyOut, like ReadCMBInfo, and
                ' the result is written as the combo box text.
                RInfo.ReadAADInfo(dAntiAliasingDeferred)
                cmb_AntiAliasingDeferred.Text = RInfo.rKeyOut
                RInfo.ReaderAAPInfo(dAntiAliasingPost)
                cmb_AntiAliasingPost.Text = RInfo.rKeyOut
                RInfo.ReadCBInfo(dMotionBlurEnabled)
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

            Try

                ' The input checkboxes share this Try with the joystick, brightness, contrast and
                ' dead-zone trackbars. A failure early in the block leaves all the later controls
                ' at their previous values.
                RInfo.ReadCBInfo(dMouseRawInput)
                cb_MouseRawInput.CheckState = RInfo.rcbOut
                RInfo.ReadCBInfo(dHoldButtonToZoom)
                cb_HoldButtonToZoom.CheckState = RInfo.rcbOut
                RInfo.ReadCBInfo(dVibration)
                cb_Vibration.CheckState = RInfo.rcbOut
                ' Joystick sensitivity uses ReadTBar2Info instead of ReadTBarInfo. The result
                ' still passes through CInt and the trackbar range check, so the same exceptions
                ' apply.
                RInfo.ReadTBar2Info(dJoyStickSensitivity)
                tbar_JoystickSensitivity.Value = CInt(RInfo.rKeyOut)
                ' Brightness, contrast and dead zone are loaded only if the joystick value
                ' converted and fit its trackbar. Example: a joystick entry of "abc" leaves all
                ' three sliders unchanged.
                RInfo.ReadTBarInfo(dBrightness)
                tbar_Brightness.Value = CInt(RInfo.rKeyOut)
                RInfo.ReadTBarInfo(dContrast)
                tbar_Contrast.Value = CInt(RInfo.rKeyOut)
                RInfo.ReadTBarInfo(dDeadZone)
                tbar_DeadZone.Value = CInt(RInfo.rKeyOut)

            Catch ex As Exception

            End Try

            Try
                ' Mouse sensitivity and vertical look/flight have their own Try, so they still
                ' load when the block above fails on a slider value.
                RInfo.ReadTBarInfo(dMouseSensitivity)
                tbar_MouseSensitivity.Value = CInt(RInfo.rKeyOut)
                RInfo.ReadCBInfo(dVerticalLook)
                cb_VerticalLook.CheckState = RInfo.rcbOut
                RInfo.ReadCBInfo(dVerticalFlight)
                cb_VerticalFlight.CheckState = RInfo.rcbOut
                RInfo.ReadTBarInfo(dMouseSensitivityVehicle)
                tbar_MouseSensitivityVehicle.Value = CInt(RInfo.rKeyOut)

            Catch ex As Exception

            End Try

            '------------------------------------------------------------------------------------------------------------
            'KEY BINDS INFANTRY KEYBOARD
            '------------------------------------------------------------------------------------------------------------
            Try
                ' Keyboard binds follow this pattern: read, copy rKeyOut into the box, and if
                ' isThere is False after the read, overwrite the box with a fixed default. The box
                ' briefly holds rKeyOut before the default replaces it.
                RInfo.ReadKBInfo(kForward)
                tb_KForward.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_KForward.Text = "W"
                End If
                RInfo.ReadKBInfo(kBackward)
                tb_kBackward.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kBackward.Text = "S"
                End If
                RInfo.ReadKBInfo(kRight)
                tb_kRight.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kRight.Text = "D"
                End If
                RInfo.ReadKBInfo(kLeft)
                tb_kLeft.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kLeft.Text = "A"
                End If
                ' The look keys have no fallback. The box takes rKeyOut exactly as the read left
                ' it, whether or not isThere is True.
                RInfo.ReadKBInfo(kLookUp)
                tb_kLookup.Text = RInfo.rKeyOut
                RInfo.ReadKBInfo(kLookDown)
                tb_kLookdown.Text = RInfo.rKeyOut
                RInfo.ReadKBInfo(kLookRight)
                tb_kLookRight.Text = RInfo.rKeyOut
                RInfo.ReadKBInfo(kLookLeft)
                tb_kLookLeft.Text = RInfo.rKeyOut
                ' Jump and parachute both fall back to "SPACE". Sprint and steady scope, a few
                ' lines down, both fall back to "LSHIFT".
                RInfo.ReadKBInfo(kJump)
                tb_kJump.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kJump.Text = "SPACE"
                End If
                RInfo.ReadKBInfo(kParachute)
                tb_kParachute.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kParachute.Text = "SPACE"
                End If
                RInfo.ReadKBInfo(kSprintHold)
                tb_kSprintHold.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kSprintHold.Text = "LSHIFT"
                End If
                RInfo.ReadKBInfo(kSteadyScope)
                tb_kSteadyScope.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kSteadyScope.Text = "LSHIFT"
                End If
                RInfo.ReadKBInfo(kCrouchHold)
                tb_kCrouchHold.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kCrouchHold.Text = "LCTRL"
                End If
                RInfo.ReadKBInfo(kCrouchToggle)
                tb_kCrouchToggle.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kCrouchToggle.Text = "X"
                End If
                RInfo.ReadKBInfo(kProne)
                tb_kProne.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kProne.Text = "Z"
                End If

                ' Crouch/prone hold has no fallback, unlike crouch hold, crouch toggle and prone
                ' just above it.
                RInfo.ReadKBInfo(kCrouchProneHold)
                tb_kCrouchPronehold.Text = RInfo.rKeyOut


                ' Keyboard fire and zoom have no fallback. The mouse section supplies "LMB" and
                ' "RMB" for those two actions.
                RInfo.ReadKBInfo(kFire)
                tb_kFire.Text = RInfo.rKeyOut
                RInfo.ReadKBInfo(kZoom)
                tb_kZoom.Text = RInfo.rKeyOut
                RInfo.ReadKBInfo(kReload)
                tb_kReload.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kReload.Text = "R"
                End If

                RInfo.ReadKBInfo(kSwitchInventoryUp)
                tb_kSwitchInventoryUp.Text = RInfo.rKeyOut
                RInfo.ReadKBInfo(kSwitchInventoryDown)
                tb_kSwitchInventoryDown.Text = RInfo.rKeyOut


                ' The weapon and gadget selection keys fall back to number keys. Both the
                ' underslung weapon and gadget 1 fall back to "3", and the defaults continue up to
                ' "6" for the knife.
                RInfo.ReadKBInfo(kSelectPrimaryWeapon)
                tb_kSelectPrimaryWeapon.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kSelectPrimaryWeapon.Text = "1"
                End If
                RInfo.ReadKBInfo(kSelectSecondaryWeapon)
                tb_kSelectSecondaryWeapon.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kSelectSecondaryWeapon.Text = "2"
                End If
                RInfo.ReadKBInfo(kSelectUnderslungWeapon)
                tb_kSelectUnderslungWeapon.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kSelectUnderslungWeapon.Text = "3"
                End If
                RInfo.ReadKBInfo(kSelectGadget1)
                tb_kSelectGadget1.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kSelectGadget1.Text = "3"
                End If
                RInfo.ReadKBInfo(kSelectGadget2)
                tb_kSelectGadget2.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kSelectGadget2.Text = "4"
                End If
                RInfo.ReadKBInfo(kSelectGrenade)
                tb_kSelectGrenade.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kSelectGrenade.Text = "5"
                End If
                RInfo.ReadKBInfo(kSelectKnife)
                tb_kSelectKnife.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kSelectKnife.Text = "6"
                End If
                RInfo.ReadKBInfo(kMeleeAttack)
                tb_kMeleeAttack.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kMeleeAttack.Text = "F"
                End If
                RInfo.ReadKBInfo(kThrowGrenade)
                tb_kThrowGrenade.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kThrowGrenade.Text = "G"
                End If
                RInfo.ReadKBInfo(kCycleFireMode)
                tb_kCycleFiremode.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kCycleFiremode.Text = "V"
                End If
                RInfo.ReadKBInfo(kToggleWeaponLight)
                tb_kToggleWeaponLight.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kToggleWeaponLight.Text = "T"
                End If

                ' The toggle keys for weapons and gadgets have no fallback, unlike the select keys
                ' above them.
                RInfo.ReadKBInfo(kTogglePrimaryWeapon)
                tb_kTogglePrimaryWeapon.Text = RInfo.rKeyOut
                RInfo.ReadKBInfo(kToggleUnderslungWeapon)
                tb_kToggleUnderslungWeapon.Text = RInfo.rKeyOut
                RInfo.ReadKBInfo(kToggleGadget1)
                tb_kToggleGadget1.Text = RInfo.rKeyOut
                RInfo.ReadKBInfo(kToggleGadget2)
                tb_kToggleGadget2.Text = RInfo.rKeyOut
                ' Interact and enter/exit vehicle both fall back to "E". Change vehicle seat has
                ' no fallback, while seats 1 to 6 fall back to "F1" through "F6".
                RInfo.ReadKBInfo(kInteract)
                tb_kInteract.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kInteract.Text = "E"
                End If
                RInfo.ReadKBInfo(kEnterExitVehicle)
                tb_kEnterExitVehicle.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kEnterExitVehicle.Text = "E"
                End If
                RInfo.ReadKBInfo(kChangeVehicleSeat)
                tb_kChangeVehicleSeat.Text = RInfo.rKeyOut
                RInfo.ReadKBInfo(kVehicleSeat1)
                tb_kVehicleSeat1.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVehicleSeat1.Text = "F1"
                End If
                RInfo.ReadKBInfo(kVehicleSeat2)
                tb_kVehicleSeat2.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVehicleSeat2.Text = "F2"
                End If
                RInfo.ReadKBInfo(kVehicleSeat3)
                tb_kVehicleSeat3.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVehicleSeat3.Text = "F3"
                End If
                RInfo.ReadKBInfo(kVehicleSeat4)
                tb_kVehicleSeat4.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVehicleSeat4.Text = "F4"
                End If
                RInfo.ReadKBInfo(kVehicleSeat5)
                tb_kVehicleSeat5.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVehicleSeat5.Text = "F5"
                End If
                RInfo.ReadKBInfo(kVehicleSeat6)
                tb_kVehicleSeat6.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVehicleSeat6.Text = "F6"
                End If

            Catch ex As Exception

            End Try
            '------------------------------------------------------------------------------------------------------------
            'KEY BINDS INFANTRY MOUSE
            '------------------------------------------------------------------------------------------------------------
            Try
                ' Most infantry mouse binds have no fallback, because a mouse button is not
                ' expected for most actions. Only fire and zoom get defaults.
                RInfo.ReadMBInfo(mForward)
                tb_mForward.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mBackward)
                tb_mBackward.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mRight)
                tb_mRight.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mLeft)
                tb_mLeft.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mLookUp)
                tb_mLookup.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mLookDown)
                tb_mLookdown.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mLookRight)
                tb_mLookRight.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mLookLeft)
                tb_mLookLeft.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mJump)
                tb_mJump.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mParachute)
                tb_mParachute.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mSprintHold)
                tb_mSprintHold.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mSteadyScope)
                tb_mSteadyScope.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mCrouchHold)
                tb_mCrouchHold.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mCrouchToggle)
                tb_mCrouchToggle.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mProne)
                tb_mProne.Text = RInfo.rKeyOut

                RInfo.ReadMBInfo(mCrouchProneHold)
                tb_mCrouchPronehold.Text = RInfo.rKeyOut


                ' Fire falls back to "LMB" and zoom to "RMB". These are the only two infantry
                ' mouse binds given a value when isThere is False.
                RInfo.ReadMBInfo(mFire)
                tb_mFire.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mFire.Text = "LMB"
                End If
                RInfo.ReadMBInfo(mZoom)
                tb_mZoom.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mZoom.Text = "RMB"
                End If
                RInfo.ReadMBInfo(mReload)
                tb_mReload.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mSwitchInventoryUp)
                tb_mSwitchInventoryUp.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mSwitchInventoryDown)
                tb_mSwitchInventoryDown.Text = RInfo.rKeyOut

                RInfo.ReadMBInfo(mSelectPrimaryWeapon)
                tb_mSelectPrimaryWeapon.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mSelectSecondaryWeapon)
                tb_mSelectSecondaryWeapon.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mSelectUnderslungWeapon)
                tb_mSelectUnderslungWeapon.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mSelectGadget1)
                tb_mSelectGadget1.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mSelectGadget2)
                tb_mSelectGadget2.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mSelectGrenade)
                tb_mSelectGrenade.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mSelectKnife)
                tb_mSelectKnife.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mMeleeAttack)
                tb_mMeleeAttack.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mThrowGrenade)
                tb_mThrowGrenade.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mCycleFireMode)
                tb_mCycleFiremode.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mToggleWeaponLight)
                tb_mToggleWeaponLight.Text = RInfo.rKeyOut

                RInfo.ReadMBInfo(mTogglePrimaryWeapon)
                tb_mTogglePrimaryWeapon.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mToggleUnderslungWeapon)
                tb_mToggleUnderslungWeapon.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mToggleGadget1)
                tb_mToggleGadget1.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mToggleGadget2)
                tb_mToggleGadget2.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mInteract)
                tb_mInteract.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mEnterExitVehicle)
                tb_mEnterExitVehicle.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mChangeVehicleSeat)
                tb_mChangeVehicleSeat.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mVehicleSeat1)
                tb_mVehicleSeat1.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mVehicleSeat2)
                tb_mVehicleSeat2.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mVehicleSeat3)
                tb_mVehicleSeat3.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mVehicleSeat4)
                tb_mVehicleSeat4.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mVehicleSeat5)
                tb_mVehicleSeat5.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mVehicleSeat6)
                tb_mVehicleSeat6.Text = RInfo.rKeyOut

            Catch ex As Exception

            End Try


            '------------------------------------------------------------------------------------------------------------
            'KEY BINDS GROUNDVEHICLE KEYBOARD
            '------------------------------------------------------------------------------------------------------------
            Try
                ' The ground vehicle keyboard binds have their own Try and follow the same read,
                ' copy and default pattern as the infantry keys.
                RInfo.ReadKBInfo(kVAccelerate)
                tb_kVAccelerate.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVAccelerate.Text = "W"
                End If
                RInfo.ReadKBInfo(kVBrakeReverse)
                tb_kVBrakeReverse.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVBrakeReverse.Text = "S"
                End If

                RInfo.ReadKBInfo(kVSteerRight)
                tb_kVSteerRight.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVSteerRight.Text = "D"
                End If
                RInfo.ReadKBInfo(kVSteerLeft)
                tb_kVSteerLeft.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVSteerLeft.Text = "A"
                End If
                RInfo.ReadKBInfo(kVAimUp)
                tb_kvAimUp.Text = RInfo.rKeyOut
                RInfo.ReadKBInfo(kVAimDown)
                tb_kvAimDown.Text = RInfo.rKeyOut
                RInfo.ReadKBInfo(kVAimRight)
                tb_kvAimRight.Text = RInfo.rKeyOut
                RInfo.ReadKBInfo(kVAimLeft)
                tb_kvAimLeft.Text = RInfo.rKeyOut

                ' Boost falls back to "LSHIFT" and crawl speed to "LCTRL", the same keys used for
                ' infantry sprint and crouch hold.
                RInfo.ReadKBInfo(kVBoostHold)
                tb_kvBoostHold.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kvBoostHold.Text = "LSHIFT"
                End If

                RInfo.ReadKBInfo(kVCrawlspeedHold)
                tb_kvCrawlspeedHold.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kvCrawlspeedHold.Text = "LCTRL"
                End If

                RInfo.ReadKBInfo(kVToggleChaseCamera)
                tb_kVToggleChaseCamera.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVToggleChaseCamera.Text = "C"
                End If

                ' The free-look keys have no fallback, just like the infantry look keys.
                RInfo.ReadKBInfo(kVFreeLookUp)
                tb_kvFreelookUp.Text = RInfo.rKeyOut
                RInfo.ReadKBInfo(kVFreeLookDown)
                tb_kvFreelookDown.Text = RInfo.rKeyOut
                RInfo.ReadKBInfo(kVFreeLookRight)
                tb_kvFreelookRight.Text = RInfo.rKeyOut
                RInfo.ReadKBInfo(kVFreeLookLeft)
                tb_kVFreelookLeft.Text = RInfo.rKeyOut

                RInfo.ReadKBInfo(kVFire)
                tb_kVFire.Text = RInfo.rKeyOut
                RInfo.ReadKBInfo(kVZoom)
                tb_kVZoom.Text = RInfo.rKeyOut
                RInfo.ReadKBInfo(kVReload)
                tb_kVReload.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVReload.Text = "R"
                End If
                ' Switch weapon falls back to "I". The select keys fall back to "1", "2" and "3".
                RInfo.ReadKBInfo(kVSwitchWeapon)
                tb_KVSwitchWeapon.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_KVSwitchWeapon.Text = "I"
                End If
                RInfo.ReadKBInfo(kVSelectPrimaryWeapon)
                tb_kVSelectPrimaryWeapon.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVSelectPrimaryWeapon.Text = "1"
                End If
                RInfo.ReadKBInfo(kVSelectSecondaryWeapon)
                tb_kVSelectSecondaryWeapon.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVSelectSecondaryWeapon.Text = "2"
                End If
                RInfo.ReadKBInfo(kVSelectTertaryWeapon)
                tb_kVSelectTertaryWeapon.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVSelectTertaryWeapon.Text = "3"
                End If

                RInfo.ReadKBInfo(kVFireCounterMeasures)
                tb_kVFireCounterMeasures.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVFireCounterMeasures.Text = "X"
                End If

                ' Vehicle interact has no fallback, unlike infantry interact. Enter/exit vehicle
                ' right after it does fall back to "E".
                RInfo.ReadKBInfo(kVInteract)
                tb_kVInteract.Text = RInfo.rKeyOut
                RInfo.ReadKBInfo(kVEnterExitVehicle)
                tb_kVEnterExitVehicle.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVEnterExitVehicle.Text = "E"
                End If
                RInfo.ReadKBInfo(kVSwitchSeat)
                tb_kVSwitchSeat.Text = RInfo.rKeyOut


                RInfo.ReadKBInfo(kVVehicleSeat1)
                tb_kVVehicleSeat1.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVVehicleSeat1.Text = "F1"
                End If
                RInfo.ReadKBInfo(kVVehicleSeat2)
                tb_kVVehicleSeat2.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVVehicleSeat2.Text = "F2"
                End If
                RInfo.ReadKBInfo(kVVehicleSeat3)
                tb_kVVehicleSeat3.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVVehicleSeat3.Text = "F3"
                End If
                RInfo.ReadKBInfo(kVVehicleSeat4)
                tb_kVVehicleSeat4.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVVehicleSeat4.Text = "F4"
                End If
                RInfo.ReadKBInfo(kVVehicleSeat5)
                tb_kVVehicleSeat5.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVVehicleSeat5.Text = "F5"
                End If
                RInfo.ReadKBInfo(kVVehicleSeat6)
                tb_kVVehicleSeat6.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kVVehicleSeat6.Text = "F6"
                End If

            Catch ex As Exception

            End Try


            '------------------------------------------------------------------------------------------------------------
            'KEY BINDS GROUNDVEHICLE MOUSE
            '------------------------------------------------------------------------------------------------------------
            Try

                ' The accelerate and brake boxes are paired on the mouse Y axis. Trace: accelerate
                ' reads "AXIS 0 Y" and brake reads "S": accelerate shows "AXIS 0 Y" and brake
                ' shows "S", because the brake read replaces the mirrored value. If brake reads
                ' "AXIS 0 Y", both boxes show it. In practice, the pairing that stays comes from
                ' the later read.
                RInfo.ReadMBInfo(mVAccelerate)
                tb_mVAccelerate.Text = RInfo.rKeyOut
                If RInfo.rKeyOut = "AXIS 0 Y" Then
                    tb_mVBrakeReverse.Text = "AXIS 0 Y"
                End If
                RInfo.ReadMBInfo(mVBrakeReverse)
                tb_mVBrakeReverse.Text = RInfo.rKeyOut
                If RInfo.rKeyOut = "AXIS 0 Y" Then
                    tb_mVAccelerate.Text = "AXIS 0 Y"
                End If

                ' Steering is paired on the X axis the same way. Trace: right reads "AXIS 0 X" and
                ' left reads "A": right shows the axis and left shows "A". If left reads "AXIS 0
                ' X", both boxes end up with "AXIS 0 X".
                RInfo.ReadMBInfo(mVSteerRight)
                tb_mVSteerRight.Text = RInfo.rKeyOut
                If RInfo.rKeyOut = "AXIS 0 X" Then
                    tb_mVSteerLeft.Text = "AXIS 0 X"
                End If
                RInfo.ReadMBInfo(mVSteerLeft)
                tb_mVSteerLeft.Text = RInfo.rKeyOut
                If RInfo.rKeyOut = "AXIS 0 X" Then
                    tb_mVSteerRight.Text = "AXIS 0 X"
                End If
                ' Aim up/down fall back to the Y axis and aim right/left to the X axis. Unlike
                ' accelerate and steering, these boxes do not mirror each other; each one gets
                ' only its own value or default.
                RInfo.ReadMBInfo(mVAimUp)
                tb_mVAimUp.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mVAimUp.Text = "AXIS 0 Y"
                End If
                RInfo.ReadMBInfo(mVAimDown)
                tb_mVAimDown.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mVAimDown.Text = "AXIS 0 Y"
                End If
                RInfo.ReadMBInfo(mVAimRight)
                tb_mVAimRight.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mVAimRight.Text = "AXIS 0 X"
                End If
                RInfo.ReadMBInfo(mVAimLeft)
                tb_mVAimLeft.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mVAimLeft.Text = "AXIS 0 X"
                End If

                ' Boost, crawl speed and chase camera on the mouse have no fallback.
                RInfo.ReadMBInfo(mVBoostHold)
                tb_mVBoostHold.Text = RInfo.rKeyOut

                RInfo.ReadMBInfo(mVCrawlspeedHold)
                tb_mVCrawlspeedHold.Text = RInfo.rKeyOut

                RInfo.ReadMBInfo(mVToggleChaseCamera)
                tb_mVToggleChaseCamera.Text = RInfo.rKeyOut

                ' Free look falls back to the same axis names as aim, again with no mirroring
                ' between opposite directions.
                RInfo.ReadMBInfo(mVFreeLookUp)
                tb_mVFreelookUp.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mVFreelookUp.Text = "AXIS 0 Y"
                End If
                RInfo.ReadMBInfo(mVFreeLookDown)
                tb_mVFreelookDown.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mVFreelookDown.Text = "AXIS 0 Y"
                End If
                RInfo.ReadMBInfo(mVFreeLookRight)
                tb_mVFreelookRight.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mVFreelookRight.Text = "AXIS 0 X"
                End If
                RInfo.ReadMBInfo(mVFreeLookLeft)
                tb_mVFreelookLeft.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mVFreelookLeft.Text = "AXIS 0 X"
                End If


                ' Vehicle fire and zoom fall back to "LMB" and "RMB", matching the infantry mouse
                ' defaults.
                RInfo.ReadMBInfo(mVFire)
                tb_mVFire.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mVFire.Text = "LMB"
                End If
                RInfo.ReadMBInfo(mVZoom)
                tb_mVZoom.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mVZoom.Text = "RMB"
                End If

                RInfo.ReadMBInfo(mVReload)
                tb_mVReload.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mVSwitchWeapon)
                tb_mVSwitchWeapon.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mVSelectPrimaryWeapon)
                tb_mVSelectPrimaryWeapon.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mVSelectSecondaryWeapon)
                tb_mVSelectSecondaryWeapon.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mVSelectTertaryWeapon)
                tb_mVSelectTertaryWeapon.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mVFireCounterMeasures)
                tb_mVFireCounterMeasures.Text = RInfo.rKeyOut
                ' Vehicle interact falls back to "LMB" on the mouse side. The vehicle mouse binds
                ' after it have no fallback.
                RInfo.ReadMBInfo(mVInteract)
                tb_mVInteract.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mVInteract.Text = "LMB"
                End If
                RInfo.ReadMBInfo(mVEnterExitVehicle)
                tb_mVEnterExitVehicle.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mVSwitchSeat)
                tb_mVSwitchSeat.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mVVehicleSeat1)
                tb_mVVehicleSeat1.Text = RInfo.rKeyOut

                RInfo.ReadMBInfo(mVVehicleSeat2)
                tb_mVVehicleSeat2.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mVVehicleSeat3)
                tb_mVVehicleSeat3.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mVVehicleSeat4)
                tb_mVVehicleSeat4.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mVVehicleSeat5)
                tb_mVVehicleSeat5.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mVVehicleSeat6)
                tb_mVVehicleSeat6.Text = RInfo.rKeyOut

            Catch ex As Exception

            End Try


            '------------------------------------------------------------------------------------------------------------
            'KEY BINDS JET KEYBOARD
            '------------------------------------------------------------------------------------------------------------
            Try
                ' The jet keyboard and jet mouse binds share this one Try. A failure anywhere in
                ' the keyboard part skips every jet mouse bind below, which then keep their
                ' previous text.
                RInfo.ReadKBInfo(kJThrottleUp)
                tb_kJThrottleUp.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kJThrottleUp.Text = "W"
                End If
                RInfo.ReadKBInfo(kJThrottleDown)
                tb_kJThrottleDown.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kJThrottleDown.Text = "S"
                End If
                RInfo.ReadKBInfo(kJYawRight)
                tb_kJYawRight.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kJYawRight.Text = "D"
                End If
                RInfo.ReadKBInfo(kJYawLeft)
                tb_kJYawLeft.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kJYawLeft.Text = "A"
                End If

                kbInfo.rKeyIn = ""
                ' Pitch and roll fall back to arrow-key names: pitch down to "UP", pitch up to
                ' "DOWN", and roll right and left to "RIGHT" and "LEFT".
                RInfo.ReadKBInfo(kJPitchDown)
                tb_kJPitchDown.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kJPitchDown.Text = "UP"
                End If
                RInfo.ReadKBInfo(kJPitchUp)
                tb_kJPitchUp.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kJPitchUp.Text = "DOWN"
                End If

                RInfo.ReadKBInfo(kJRollRight)
                tb_kJRollRight.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kJRollRight.Text = "RIGHT"
                End If
                RInfo.ReadKBInfo(kJRollLeft)
                tb_kJRollLeft.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kJRollLeft.Text = "LEFT"
                End If

                RInfo.ReadKBInfo(kJAfterBurnerHold)
                tb_kJAfterburnerHold.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kJAfterburnerHold.Text = "LSHIFT"
                End If

                RInfo.ReadKBInfo(kJToggleChaseCamera)
                tb_kJToggleChaseCamera.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kJToggleChaseCamera.Text = "C"
                End If

                ' Free-look hold and the free-look directions have no keyboard fallback for the
                ' jet.
                RInfo.ReadKBInfo(kJFreeLookHold)
                tb_kJFreelookHold.Text = RInfo.rKeyOut
                RInfo.ReadKBInfo(kJFreeLookUp)
                tb_kJFreelookUp.Text = RInfo.rKeyOut
                RInfo.ReadKBInfo(kJFreeLookDown)
                tb_kJFreelookDown.Text = RInfo.rKeyOut
                RInfo.ReadKBInfo(kJFreeLookRight)
                tb_kJFreelookRight.Text = RInfo.rKeyOut
                RInfo.ReadKBInfo(kJFreeLookLeft)
                tb_kJFreelookLeft.Text = RInfo.rKeyOut

                ' Jet fire falls back to "SPACE" and switch weapon to "F". Reload, the select
                ' keys, countermeasures and enter/exit use the same defaults as the other
                ' vehicles.
                RInfo.ReadKBInfo(kJFire)
                tb_kJFire.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kJFire.Text = "SPACE"
                End If
                RInfo.ReadKBInfo(kJReload)
                tb_kJReload.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kJReload.Text = "R"
                End If
                RInfo.ReadKBInfo(kJSwitchWeapon)
                tb_kJSwitchWeapon.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kJSwitchWeapon.Text = "F"
                End If
                RInfo.ReadKBInfo(kJSelectPrimaryWeapon)
                tb_kJSelectPrimaryWeapon.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kJSelectPrimaryWeapon.Text = "1"
                End If

                RInfo.ReadKBInfo(kJSelectSecondaryWeapon)
                tb_kJSelectSecondaryWeapon.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kJSelectSecondaryWeapon.Text = "2"
                End If


                RInfo.ReadKBInfo(kJFireCounterMeasures)
                tb_kJFireCounterMeasures.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kJFireCounterMeasures.Text = "X"
                End If


                RInfo.ReadKBInfo(kJEnterExitVehicle)
                tb_kJEnterExitVehicle.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kJEnterExitVehicle.Text = "E"
                End If

                '------------------------------------------------------------------------------------------------------------
                'KEY BINDS JET MOUSE
                '------------------------------------------------------------------------------------------------------------
                RInfo.ReadMBInfo(mJThrottleUp)
                ' Throttle is paired on the Y axis with the same later-read-wins effect as ground
                ' vehicle accelerate/brake. Example: if throttle down reads "AXIS 0 Y", both
                ' throttle boxes show it.
                tb_mJThrottleUp.Text = RInfo.rKeyOut
                If RInfo.rKeyOut = "AXIS 0 Y" Then
                    tb_mJThrottleDown.Text = "AXIS 0 Y"
                End If
                RInfo.ReadMBInfo(mJThrottleDown)
                tb_mJThrottleDown.Text = RInfo.rKeyOut
                If RInfo.rKeyOut = "AXIS 0 Y" Then
                    tb_mJThrottleUp.Text = "AXIS 0 Y"
                End If
                ' Yaw right and left are paired on the X axis in the same way, so when yaw left
                ' reads "AXIS 0 X", both yaw boxes end up with it.
                RInfo.ReadMBInfo(mJYawRight)
                tb_mJYawRight.Text = RInfo.rKeyOut
                If RInfo.rKeyOut = "AXIS 0 X" Then
                    tb_mJYawLeft.Text = "AXIS 0 X"
                End If
                RInfo.ReadMBInfo(mJYawLeft)
                tb_mJYawLeft.Text = RInfo.rKeyOut
                If RInfo.rKeyOut = "AXIS 0 X" Then
                    tb_mJYawRight.Text = "AXIS 0 X"
                End If
                ' Pitch applies the default first and then mirrors. The mirror tests rKeyOut, not
                ' the box, so the "AXIS 0 Y" default written just before does not by itself copy
                ' into pitch up. Only a value that was actually read as "AXIS 0 Y" does.
                RInfo.ReadMBInfo(mJPitchDown)
                tb_mJPitchDown.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mJPitchDown.Text = "AXIS 0 Y"
                End If
                If RInfo.rKeyOut = "AXIS 0 Y" Then
                    tb_mJPitchUp.Text = "AXIS 0 Y"
                End If
                ' The pitch up read replaces anything mirrored into its box a moment ago. If it
                ' reads "AXIS 0 Y", it then also overwrites pitch down, which can replace the
                ' value pitch down was given just above.
                RInfo.ReadMBInfo(mJPitchUp)
                tb_mJPitchUp.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mJPitchUp.Text = "AXIS 0 Y"
                End If
                If RInfo.rKeyOut = "AXIS 0 Y" Then
                    tb_mJPitchDown.Text = "AXIS 0 Y"
                End If
                ' Roll uses the same default-then-mirror steps on the X axis. Example: roll right
                ' reads "AXIS 0 X" and roll left reads "Q": right keeps the axis and left shows
                ' "Q".
                RInfo.ReadMBInfo(mJRollRight)
                tb_mJRollRight.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mJRollRight.Text = "AXIS 0 X"
                End If
                If RInfo.rKeyOut = "AXIS 0 X" Then
                    tb_mJRollLeft.Text = "AXIS 0 X"
                End If
                RInfo.ReadMBInfo(mJRollLeft)
                tb_mJRollLeft.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mJRollLeft.Text = "AXIS 0 X"
                End If
                If RInfo.rKeyOut = "AXIS 0 X" Then
                    tb_mJRollRight.Text = "AXIS 0 X"
                End If
                ' Afterburner and chase camera on the mouse have no fallback.
                RInfo.ReadMBInfo(mJAfterBurnerHold)
                tb_mJAfterburnerHold.Text = RInfo.rKeyOut

                RInfo.ReadMBInfo(mJToggleChaseCamera)
                tb_mJToggleChaseCamera.Text = RInfo.rKeyOut

                ' Free-look hold falls back to "RMB". The four free-look directions below use the
                ' same default-then-mirror steps as pitch and roll, on the Y and X axes.
                RInfo.ReadMBInfo(mJFreeLookHold)
                tb_mJFreelookHold.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mJFreelookHold.Text = "RMB"
                End If
                RInfo.ReadMBInfo(mJFreeLookUp)
                tb_mJFreelookUp.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mJFreelookUp.Text = "AXIS 0 Y"
                End If
                If RInfo.rKeyOut = "AXIS 0 Y" Then
                    tb_mJFreelookDown.Text = "AXIS 0 Y"
                End If
                RInfo.ReadMBInfo(mJFreeLookDown)
                tb_mJFreelookDown.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mJFreelookDown.Text = "AXIS 0 Y"
                End If
                If RInfo.rKeyOut = "AXIS 0 Y" Then
                    tb_mJFreelookUp.Text = "AXIS 0 Y"
                End If
                RInfo.ReadMBInfo(mJFreeLookRight)
                tb_mJFreelookRight.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mJFreelookRight.Text = "AXIS 0 X"
                End If
                If RInfo.rKeyOut = "AXIS 0 X" Then
                    tb_mJFreelookLeft.Text = "AXIS 0 X"
                End If
                RInfo.ReadMBInfo(mJFreeLookLeft)
                tb_mJFreelookLeft.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mJFreelookLeft.Text = "AXIS 0 X"
                End If
                If RInfo.rKeyOut = "AXIS 0 X" Then
                    tb_mJFreelookRight.Text = "AXIS 0 X"
                End If

                ' The remaining jet mouse binds have no fallback and no mirroring.
                RInfo.ReadMBInfo(mJFire)
                tb_mJFire.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mJReload)
                tb_mJReload.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mJSwitchWeapon)
                tb_mJSwitchWeapon.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mJSelectPrimaryWeapon)
                tb_mJSelectPrimaryWeapon.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mJSelectSecondaryWeapon)
                tb_mJSelectSecondaryWeapon.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mJFireCounterMeasures)
                tb_mJFireCounterMeasures.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mJEnterExitVehicle)
                tb_mJEnterExitVehicle.Text = RInfo.rKeyOut

            Catch ex As Exception

            End Try


            '------------------------------------------------------------------------------------------------------------
            'KEY BINDS HELI KEYBOARD
            '------------------------------------------------------------------------------------------------------------
            Try
                ' Helicopter keyboard and mouse binds share this Try, as the jet binds do, so a
                ' keyboard failure also skips every helicopter mouse bind.
                RInfo.ReadKBInfo(kHThrottleUp)
                tb_kHThrottleUp.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kHThrottleUp.Text = "W"
                End If
                RInfo.ReadKBInfo(kHThrottleDown)
                tb_kHThrottleDown.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kHThrottleDown.Text = "S"
                End If
                RInfo.ReadKBInfo(kHYawRight)
                tb_kHYawRight.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kHYawRight.Text = "D"
                End If
                RInfo.ReadKBInfo(kHYawLeft)
                tb_kHYawLeft.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kHYawLeft.Text = "A"
                End If

                ' Helicopter pitch and roll fall back to the same arrow-key names as the jet.
                RInfo.ReadKBInfo(kHPitchDown)
                tb_kHPitchDown.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kHPitchDown.Text = "UP"
                End If
                RInfo.ReadKBInfo(kHPitchUp)
                tb_kHPitchUp.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kHPitchUp.Text = "DOWN"
                End If

                RInfo.ReadKBInfo(kHRollRight)
                tb_kHRollRight.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kHRollRight.Text = "RIGHT"
                End If
                RInfo.ReadKBInfo(kHRollLeft)
                tb_kHRollLeft.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kHRollLeft.Text = "LEFT"
                End If

                RInfo.ReadKBInfo(kHToggleChaseCamera)
                tb_kHToggleChaseCamera.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kHToggleChaseCamera.Text = "C"
                End If

                ' Free-look hold and the free-look directions have no keyboard fallback. The
                ' weapon, countermeasure, enter/exit and seat keys below use the same defaults as
                ' the jet and ground vehicle.
                RInfo.ReadKBInfo(kHFreeLookHold)
                tb_kHFreelookHold.Text = RInfo.rKeyOut
                RInfo.ReadKBInfo(kHFreeLookUp)
                tb_kHFreelookUp.Text = RInfo.rKeyOut
                RInfo.ReadKBInfo(kHFreeLookDown)
                tb_kHFreelookDown.Text = RInfo.rKeyOut
                RInfo.ReadKBInfo(kHFreeLookRight)
                tb_kHFreelookRight.Text = RInfo.rKeyOut
                RInfo.ReadKBInfo(kHFreeLookLeft)
                tb_kHFreelookLeft.Text = RInfo.rKeyOut

                RInfo.ReadKBInfo(kHFire)
                tb_kHFire.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kHFire.Text = "SPACE"
                End If
                RInfo.ReadKBInfo(kHReload)
                tb_kHReload.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kHReload.Text = "R"
                End If
                RInfo.ReadKBInfo(kHSwitchWeapon)
                tb_kHSwitchWeapon.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kHSwitchWeapon.Text = "F"
                End If
                RInfo.ReadKBInfo(kHSelectPrimaryWeapon)
                tb_kHSelectPrimaryWeapon.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kHSelectPrimaryWeapon.Text = "1"
                End If

                RInfo.ReadKBInfo(kHSelectSecondaryWeapon)
                tb_kHSelectSecondaryWeapon.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kHSelectSecondaryWeapon.Text = "2"
                End If

                RInfo.ReadKBInfo(kHFireCounterMeasures)
                tb_kHFireCounterMeasures.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kHFireCounterMeasures.Text = "X"
                End If

                RInfo.ReadKBInfo(kHEnterExitVehicle)
                tb_kHEnterExitVehicle.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kHEnterExitVehicle.Text = "E"
                End If
                ' Switch seat has no fallback, while seats 1 to 6 fall back to "F1" through "F6".
                RInfo.ReadKBInfo(kHSwitchSeat)
                tb_kHSwitchSeat.Text = RInfo.rKeyOut


                RInfo.ReadKBInfo(kHVehicleSeat1)
                tb_kHVehicleSeat1.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kHVehicleSeat1.Text = "F1"
                End If
                RInfo.ReadKBInfo(kHVehicleSeat2)
                tb_kHVehicleSeat2.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kHVehicleSeat2.Text = "F2"
                End If
                RInfo.ReadKBInfo(kHVehicleSeat3)
                tb_kHVehicleSeat3.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kHVehicleSeat3.Text = "F3"
                End If
                RInfo.ReadKBInfo(kHVehicleSeat4)
                tb_kHVehicleSeat4.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kHVehicleSeat4.Text = "F4"
                End If
                RInfo.ReadKBInfo(kHVehicleSeat5)
                tb_kHVehicleSeat5.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kHVehicleSeat5.Text = "F5"
                End If
                RInfo.ReadKBInfo(kHVehicleSeat6)
                tb_kHVehicleSeat6.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kHVehicleSeat6.Text = "F6"
                End If

                '------------------------------------------------------------------------------------------------------------
                'KEY BINDS HELI MOUSE
                '------------------------------------------------------------------------------------------------------------
                RInfo.ReadMBInfo(mHThrottleUp)
                ' Helicopter throttle and yaw use the same later-read-wins axis pairing as the
                ' jet.
                tb_mHThrottleUp.Text = RInfo.rKeyOut
                If RInfo.rKeyOut = "AXIS 0 Y" Then
                    tb_mHThrottleDown.Text = "AXIS 0 Y"
                End If
                RInfo.ReadMBInfo(mHThrottleDown)
                tb_mHThrottleDown.Text = RInfo.rKeyOut
                If RInfo.rKeyOut = "AXIS 0 Y" Then
                    tb_mHThrottleUp.Text = "AXIS 0 Y"
                End If
                RInfo.ReadMBInfo(mHYawRight)
                tb_mHYawRight.Text = RInfo.rKeyOut
                If RInfo.rKeyOut = "AXIS 0 X" Then
                    tb_mHYawLeft.Text = "AXIS 0 X"
                End If
                RInfo.ReadMBInfo(mHYawLeft)
                tb_mHYawLeft.Text = RInfo.rKeyOut
                If RInfo.rKeyOut = "AXIS 0 X" Then
                    tb_mHYawRight.Text = "AXIS 0 X"
                End If

                ' Helicopter pitch and roll repeat the jet's default-then-mirror steps, with the
                ' mirror again testing rKeyOut rather than the box.
                RInfo.ReadMBInfo(mHPitchDown)
                tb_mHPitchDown.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mHPitchDown.Text = "AXIS 0 Y"
                End If
                If RInfo.rKeyOut = "AXIS 0 Y" Then
                    tb_mHPitchUp.Text = "AXIS 0 Y"
                End If
                RInfo.ReadMBInfo(mHPitchUp)
                tb_mHPitchUp.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mHPitchUp.Text = "AXIS 0 Y"
                End If
                If RInfo.rKeyOut = "AXIS 0 Y" Then
                    tb_mHPitchDown.Text = "AXIS 0 Y"
                End If

                RInfo.ReadMBInfo(mHRollRight)
                tb_mHRollRight.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mHRollRight.Text = "AXIS 0 X"
                End If
                If RInfo.rKeyOut = "AXIS 0 X" Then
                    tb_mHRollLeft.Text = "AXIS 0 X"
                End If
                RInfo.ReadMBInfo(mHRollLeft)
                tb_mHRollLeft.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mHRollLeft.Text = "AXIS 0 X"
                End If
                If RInfo.rKeyOut = "AXIS 0 X" Then
                    tb_mHRollRight.Text = "AXIS 0 X"
                End If

                ' Chase camera on the helicopter mouse has no fallback. The helicopter mouse binds
                ' have no afterburner entry.
                RInfo.ReadMBInfo(mHToggleChaseCamera)
                tb_mHToggleChaseCamera.Text = RInfo.rKeyOut

                ' Free-look hold falls back to "RMB". The helicopter free-look directions below
                ' get only defaults, with no mirroring between up/down or right/left, unlike the
                ' jet free-look binds.
                RInfo.ReadMBInfo(mHFreeLookHold)
                tb_mHFreelookHold.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mHFreelookHold.Text = "RMB"
                End If
                RInfo.ReadMBInfo(mHFreeLookUp)
                tb_mHFreelookUp.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mHFreelookUp.Text = "AXIS 0 Y"
                End If
                RInfo.ReadMBInfo(mHFreeLookDown)
                tb_mHFreelookDown.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mHFreelookDown.Text = "AXIS 0 Y"
                End If

                RInfo.ReadMBInfo(mHFreeLookRight)
                tb_mHFreelookRight.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mHFreelookRight.Text = "AXIS 0 X"
                End If
                RInfo.ReadMBInfo(mHFreeLookLeft)
                tb_mHFreelookLeft.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mHFreelookLeft.Text = "AXIS 0 X"
                End If


                ' Fire falls back to "LMB". The remaining helicopter mouse binds, including all
                ' six seats, have no fallback.
                RInfo.ReadMBInfo(mHFire)
                tb_mHFire.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mHFire.Text = "LMB"
                End If
                RInfo.ReadMBInfo(mHReload)
                tb_mHReload.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mHSwitchWeapon)
                tb_mHSwitchWeapon.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mHSelectPrimaryWeapon)
                tb_mHSelectPrimaryWeapon.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mHSelectSecondaryWeapon)
                tb_mHSelectSecondaryWeapon.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mHFireCounterMeasures)
                tb_mHFireCounterMeasures.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mHEnterExitVehicle)
                tb_mHEnterExitVehicle.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mHSwitchSeat)
                tb_mHSwitchSeat.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mHVehicleSeat1)
                tb_mHVehicleSeat1.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mHVehicleSeat2)
                tb_mHVehicleSeat2.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mHVehicleSeat3)
                tb_mHVehicleSeat3.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mHVehicleSeat4)
                tb_mHVehicleSeat4.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mHVehicleSeat5)
                tb_mHVehicleSeat5.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mHVehicleSeat6)
                tb_mHVehicleSeat6.Text = RInfo.rKeyOut

            Catch ex As Exception

            End Try

            '------------------------------------------------------------------------------------------------------------------------------
            'Keybind Communications Keyboard
            '------------------------------------------------------------------------------------------------------------------------------

            Try
                ' The communications keys have their own Try. The scoreboard falls back to "TAB"
                ' and the chat and spot keys fall back to single letters.
                RInfo.ReadKBInfo(kCScoreBoard)
                tb_kCScoreBoard.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kCScoreBoard.Text = "TAB"
                End If
                RInfo.ReadKBInfo(kCChatall)
                tb_kCChatAll.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kCChatAll.Text = "J"
                End If
                RInfo.ReadKBInfo(kCChatTeam)
                tb_kCChatTeam.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kCChatTeam.Text = "K"
                End If
                RInfo.ReadKBInfo(kCChatSquad)
                tb_kCChatSquad.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kCChatSquad.Text = "L"
                End If
                RInfo.ReadKBInfo(kCSpotCommunications)
                tb_kCSpotCommunications.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kCSpotCommunications.Text = "Q"
                End If
                ' The menu key has no fallback, unlike the map, minimap and chat-toggle keys
                ' around it.
                RInfo.ReadKBInfo(kCMenu)
                tb_kCMenu.Text = RInfo.rKeyOut
                RInfo.ReadKBInfo(kCFullMap)
                tb_kCFullMap.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kCFullMap.Text = "M"
                End If
                RInfo.ReadKBInfo(kCZoomMiniMap)
                tb_kCZoomMinimap.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kCZoomMinimap.Text = "N"
                End If
                RInfo.ReadKBInfo(kCToggleChat)
                tb_kCToggleChat.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kCToggleChat.Text = "H"
                End If
            Catch ex As Exception

            End Try


            '''''''''''''''''''''''''''''''''''''''''''''''''''
            'User Settings Tab
            '''''''''''''''''''''''''''''''''''''''''''''''''''
            Try


                ' These checkboxes use ReadUserCBInfo instead of ReadCBInfo, with keys from a
                ' separate set, but they still return through rcbOut.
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
            ' This message appears whenever loading gets this far. A failed write at the top has
            ' already been reported and ended the handler.
            MessageBox.Show("New Settings Saved!", "Saved!")

        Catch ex As Exception
            ' Reached when the backup check or the reread of the config file throws. The section
            ' loads and the saved notice are skipped, but the new text has already been written
            ' and LastSetting already holds the old text.
            MessageBox.Show("Error Config file not loading correctly. If you made a backup click reset button at the buttom.", "Error - Config Read Error")

        End Try
    End Sub


End Class
