Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the backup file over the game's settings file, then refreshes every option control
    ''' from the restored file group by group. Missing key bindings fall back to fixed defaults.
    ''' </summary>
    Private Sub bt_Reset_Click(sender As System.Object, e As System.EventArgs) Handles bt_Reset.Click
        Try
            Dim backupInput As String
            ' The backup is read in full before the settings file is opened. If the backup is
            ' missing or unreadable, the exception goes straight to the outer Catch and the
            ' settings file is never touched.
            Dim backupDataIn As StreamReader = New StreamReader(ConfigFileBackup)
            backupInput = backupDataIn.ReadToEnd()
            ' The settings box is filled before the settings file is written, so it shows the
            ' backup text even if the write then fails.
            tb_Settings.Text = backupInput
            backupDataIn.Close()

            ' This StreamWriter constructor creates the file or truncates an existing one, so the
            ' old settings are gone from here on. Every settings read below runs after the writer
            ' is closed, so the restored text is already flushed to disk when they start. Using
            ' closes it even when the write fails.
            Using configDataOut As StreamWriter = New StreamWriter(ConfigFile)
                configDataOut.Write(backupInput)
            End Using
            'BF3 Config File has been reset

            Try 'Graphics
                'Read Resolution Width
                RInfo.ReaderInfo(dWidth)
                ' Results come back through RInfo.rKeyOut rather than as a return value, and the
                ' next read replaces it. Each value must therefore be copied to its control
                ' straight after its own read call.
                tb_Width.Text = RInfo.rKeyOut

                'Read Resolution Height
                RInfo.ReaderInfo(dHeight)
                tb_Height.Text = RInfo.rKeyOut

                'Read Field of View Values
                RInfo.ReaderInfo(dFOV)
                tb_FOV.Text = RInfo.rKeyOut

                'Read Fullscreen Settings
                RInfo.ReadCBInfo(dFullscreen)
                ' Checkbox reads return through rcbOut, not rKeyOut, and the value is applied as a
                ' CheckState.
                cb_FullScreen.CheckState = RInfo.rcbOut

                'Read VSync Settings
                RInfo.ReadCBInfo(dVSync)
                cb_VSync.CheckState = RInfo.rcbOut

                'Read volume sound system setting
                RInfo.ReaderSSInfo(dYourSurroundSound)
                cmb_YourSoundSystem.Text = RInfo.rKeyOut

                'Read Stereo Mode Settings
                RInfo.ReadCBInfo(dStereoMode)
                cb_StereoMode.CheckState = RInfo.rcbOut

                'Read Dialogue Volume Settings
                RInfo.ReadTBarInfo(dDialogueVolume)
                ' Assigning a value outside the TrackBar's Minimum..Maximum range throws
                ' ArgumentOutOfRangeException. That ends the rest of this group through the empty
                ' Catch.
                tbar_DialogueVolume.Value = RInfo.rKeyOut

                'Read Music Volume Settings
                RInfo.ReadTBarInfo(dMusicVolume)
                tbar_MusicVolume.Value = RInfo.rKeyOut

            Catch ex As Exception

            End Try

            ' Each group has its own Try with an empty Catch. A failing read or assignment stops
            ' only the rest of its group: earlier controls in the group get new values, later ones
            ' keep what they showed before, and later groups still run.
            Try 'Quality

                'Read Texture Quality Settings
                RInfo.ReadCMBInfo(dTextureQuality)
                cmb_Texture.Text = RInfo.rKeyOut

                'Read Shadow Quality Settings
                RInfo.ReadCMBInfo(dShadowQuality)
                cmb_Shadow.Text = RInfo.rKeyOut

                'Read Effect Quality Settings
                RInfo.ReadCMBInfo(dEffectsQuality)
                cmb_Effects.Text = RInfo.rKeyOut

                'Read Mesh Quality Settings
                RInfo.ReadCMBInfo(dMeshQuality)
                cmb_Mesh.Text = RInfo.rKeyOut

                'Read Terrain Quality Settings
                RInfo.ReadCMBInfo(dTerrainQuality)
                cmb_Terrain.Text = RInfo.rKeyOut

                'Read Undergrowth Quality Settings
                RInfo.ReadCMBInfo(dUndergrowthQuality)
                cmb_Undergrowth.Text = RInfo.rKeyOut

                'Read AntiAliasing Deferred Settings
                RInfo.ReadAADInfo(dAntiAliasingDeferred)
                ' Anti-aliasing, anisotropic filter, ambient occlusion and overall quality each
                ' have their own reader instead of ReadCMBInfo. The combo text still comes from
                ' rKeyOut.
                cmb_AntiAliasingDeferred.Text = RInfo.rKeyOut

                'Read AntiAliasing Post Settings
                RInfo.ReaderAAPInfo(dAntiAliasingPost)
                cmb_AntiAliasingPost.Text = RInfo.rKeyOut

                'Read Motion Blur Settings
                RInfo.ReadCBInfo(dMotionBlurEnabled)
                cb_MotionBlur.CheckState = RInfo.rcbOut

                'Read Anisotropic Filter Settings
                RInfo.ReaderAFInfo(dAnisotropicFilter)
                cmb_AnisotropicFilter.Text = RInfo.rKeyOut

                'Read Ambient Occlusion Settings
                RInfo.ReaderOCInfo(dAmbientOcclusion)
                cmb_AmbientOcclusion.Text = RInfo.rKeyOut

                'Read Transparent Shadows Settings
                RInfo.ReadCBInfo(dTransparentShadows)
                cb_TransparentShadows.CheckState = RInfo.rcbOut

                'Read Enlighten Settings
                RInfo.ReadCBInfo(dEnlighten)
                cb_Enlighten.CheckState = RInfo.rcbOut

                'Read Overall Graphics Quality Settings
                RInfo.ReaderOGQInfo(dOverallGraphicsQuality)
                cmb_OverallGraphicsQuality.Text = RInfo.rKeyOut

            Catch ex As Exception

            End Try

            Try 'Input

                'Read Mouse Raw Input Settings
                RInfo.ReadCBInfo(dMouseRawInput)
                cb_MouseRawInput.CheckState = RInfo.rcbOut

                'Read Hold Button to ADS Settings
                RInfo.ReadCBInfo(dHoldButtonToZoom)
                cb_HoldButtonToZoom.CheckState = RInfo.rcbOut

                'Read Vibration Settings
                RInfo.ReadCBInfo(dVibration)
                cb_Vibration.CheckState = RInfo.rcbOut

                'Read Joystick sensitivity Settings
                RInfo.ReadTBar2Info(dJoyStickSensitivity)
                ' Joystick sensitivity uses ReadTBar2Info, while the other trackbars use
                ' ReadTBarInfo. The result still comes back in rKeyOut.
                tbar_JoystickSensitivity.Value = RInfo.rKeyOut

                'Read Brightness Settings
                RInfo.ReadTBarInfo(dBrightness)
                tbar_Brightness.Value = RInfo.rKeyOut

                'Read Contrast Settings
                RInfo.ReadTBarInfo(dContrast)
                tbar_Contrast.Value = RInfo.rKeyOut

                'Read Dead Zone Settings
                RInfo.ReadTBarInfo(dDeadZone)
                tbar_DeadZone.Value = RInfo.rKeyOut

            Catch ex As Exception

            End Try

            Try 'Look

                'Read Mouse sensitivity Settings
                RInfo.ReadTBarInfo(dMouseSensitivity)
                tbar_MouseSensitivity.Value = RInfo.rKeyOut

                'Read VerticalLook Settings
                RInfo.ReadCBInfo(dVerticalLook)
                cb_VerticalLook.CheckState = RInfo.rcbOut

                'Read VerticalFlight Settings
                RInfo.ReadCBInfo(dVerticalFlight)
                cb_VerticalFlight.CheckState = RInfo.rcbOut

                'Read Mouse Sensitivity Vehicle Settings
                RInfo.ReadTBarInfo(dMouseSensitivityVehicle)
                tbar_MouseSensitivityVehicle.Value = RInfo.rKeyOut

            Catch ex As Exception

            End Try

            Try 'Foot Unit Key Control Settings

                'Read Key Forward Settings
                RInfo.ReadKBInfo(kForward)
                tb_KForward.Text = RInfo.rKeyOut
                ' The check comes after the field is filled, so when the binding is not found the
                ' default replaces whatever rKeyOut held. Bindings without such a check show
                ' rKeyOut exactly as the read left it.
                If RInfo.isThere <> True Then
                    tb_KForward.Text = "W"
                End If

                'Read Key Backward Settings
                RInfo.ReadKBInfo(kBackward)
                tb_kBackward.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kBackward.Text = "S"
                End If

                'Read Key Right Settings
                RInfo.ReadKBInfo(kRight)
                tb_kRight.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kRight.Text = "D"
                End If

                'Read Key Left Settings
                RInfo.ReadKBInfo(kLeft)
                tb_kLeft.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kLeft.Text = "A"
                End If

                'Read Key LookUp Settings
                RInfo.ReadKBInfo(kLookUp)
                tb_kLookup.Text = RInfo.rKeyOut

                'Read Key LookDown Settings
                RInfo.ReadKBInfo(kLookDown)
                tb_kLookdown.Text = RInfo.rKeyOut

                'Read Key LookRight Settings
                RInfo.ReadKBInfo(kLookRight)
                tb_kLookRight.Text = RInfo.rKeyOut

                'Read Key LookLeft Settings
                RInfo.ReadKBInfo(kLookLeft)
                tb_kLookLeft.Text = RInfo.rKeyOut

                'Read Key Jump Settings
                RInfo.ReadKBInfo(kJump)
                tb_kJump.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kJump.Text = "SPACE"
                End If

                'Read Key Parachute Settings
                RInfo.ReadKBInfo(kParachute)
                tb_kParachute.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    ' Parachute shares the default SPACE with jump, so both fields can show the
                    ' same key.
                    tb_kParachute.Text = "SPACE"
                End If

                'Read Key sprinthold Settings
                RInfo.ReadKBInfo(kSprintHold)
                tb_kSprintHold.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kSprintHold.Text = "LSHIFT"
                End If

                'Read Key SteadyScope Settings
                RInfo.ReadKBInfo(kSteadyScope)
                tb_kSteadyScope.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    ' Steady scope shares the default LSHIFT with sprint.
                    tb_kSteadyScope.Text = "LSHIFT"
                End If

                'Read Key CrouchHold Settings
                RInfo.ReadKBInfo(kCrouchHold)
                tb_kCrouchHold.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kCrouchHold.Text = "LCTRL"
                End If

                'Read Key CrouchToggle Settings
                RInfo.ReadKBInfo(kCrouchToggle)
                tb_kCrouchToggle.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kCrouchToggle.Text = "X"
                End If

                'Read Key Prone Settings
                RInfo.ReadKBInfo(kProne)
                tb_kProne.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kProne.Text = "Z"
                End If

                'Read Key CrouchProneHold Settings
                RInfo.ReadKBInfo(kCrouchProneHold)
                tb_kCrouchPronehold.Text = RInfo.rKeyOut

                'Read Key Fire Settings
                RInfo.ReadKBInfo(kFire)
                tb_kFire.Text = RInfo.rKeyOut

                'Read Key Zoom Settings
                RInfo.ReadKBInfo(kZoom)
                tb_kZoom.Text = RInfo.rKeyOut

                'Read Key Reload Settings
                RInfo.ReadKBInfo(kReload)
                tb_kReload.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kReload.Text = "R"
                End If

                'Read Key SwitchInventoryUp Settings
                RInfo.ReadKBInfo(kSwitchInventoryUp)
                tb_kSwitchInventoryUp.Text = RInfo.rKeyOut

                'Read Key SwitchInventoryDown Settings
                RInfo.ReadKBInfo(kSwitchInventoryDown)
                tb_kSwitchInventoryDown.Text = RInfo.rKeyOut

                'Read Key SelectPrimaryWeapon Settings
                RInfo.ReadKBInfo(kSelectPrimaryWeapon)
                tb_kSelectPrimaryWeapon.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kSelectPrimaryWeapon.Text = "1"
                End If


                'Read Key SelectSecondaryWeapon Settings
                RInfo.ReadKBInfo(kSelectSecondaryWeapon)
                tb_kSelectSecondaryWeapon.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kSelectSecondaryWeapon.Text = "2"
                End If

                'Read Key SelectUnderslungWeapon Settings
                RInfo.ReadKBInfo(kSelectUnderslungWeapon)
                tb_kSelectUnderslungWeapon.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kSelectUnderslungWeapon.Text = "3"
                End If

                'Read Key SelectGadget1 Settings
                RInfo.ReadKBInfo(kSelectGadget1)
                tb_kSelectGadget1.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    ' Gadget 1 shares the default "3" with the underslung weapon.
                    tb_kSelectGadget1.Text = "3"
                End If

                'Read Key SelectGadget2 Settings
                RInfo.ReadKBInfo(kSelectGadget2)
                tb_kSelectGadget2.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kSelectGadget2.Text = "4"
                End If

                'Read Key SelectGrenade Settings
                RInfo.ReadKBInfo(kSelectGrenade)
                tb_kSelectGrenade.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kSelectGrenade.Text = "5"
                End If

                'Read Key SelectKnife Settings
                RInfo.ReadKBInfo(kSelectKnife)
                tb_kSelectKnife.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kSelectKnife.Text = "6"
                End If

                'Read Key MeleeAttack Settings
                RInfo.ReadKBInfo(kMeleeAttack)
                tb_kMeleeAttack.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kMeleeAttack.Text = "F"
                End If

                'Read Key ThrowGrenade Settings
                RInfo.ReadKBInfo(kThrowGrenade)
                tb_kThrowGrenade.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kThrowGrenade.Text = "G"
                End If

                'Read Key CycleFireMode Settings
                RInfo.ReadKBInfo(kCycleFireMode)
                tb_kCycleFiremode.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kCycleFiremode.Text = "V"
                End If

                'Read Key ToggleWeaponLight Settings
                RInfo.ReadKBInfo(kToggleWeaponLight)
                tb_kToggleWeaponLight.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kToggleWeaponLight.Text = "T"
                End If

                'Read Key TogglePrimaryWeapon Settings
                RInfo.ReadKBInfo(kTogglePrimaryWeapon)
                tb_kTogglePrimaryWeapon.Text = RInfo.rKeyOut

                'Read Key ToggleUnderslungWeapon Settings
                RInfo.ReadKBInfo(kToggleUnderslungWeapon)
                tb_kToggleUnderslungWeapon.Text = RInfo.rKeyOut

                'Read Key ToggleGadget1 Settings
                RInfo.ReadKBInfo(kToggleGadget1)
                tb_kToggleGadget1.Text = RInfo.rKeyOut

                'Read Key ToggleGadget2 Settings
                RInfo.ReadKBInfo(kToggleGadget2)
                tb_kToggleGadget2.Text = RInfo.rKeyOut

                'Read Key Interact Settings
                RInfo.ReadKBInfo(kInteract)
                tb_kInteract.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kInteract.Text = "E"
                End If

                'Read Key EnterExitVehicle Settings
                RInfo.ReadKBInfo(kEnterExitVehicle)
                tb_kEnterExitVehicle.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    ' Enter/exit vehicle shares the default E with interact.
                    tb_kEnterExitVehicle.Text = "E"
                End If

                'Read Key ChangeVehicleSeat Settings
                RInfo.ReadKBInfo(kChangeVehicleSeat)
                tb_kChangeVehicleSeat.Text = RInfo.rKeyOut

                'Read Key VehicleSeat1 Settings
                RInfo.ReadKBInfo(kVehicleSeat1)
                tb_kVehicleSeat1.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kVehicleSeat1.Text = "F1"
                End If

                'Read Key VehicleSeat2 Settings
                RInfo.ReadKBInfo(kVehicleSeat2)
                tb_kVehicleSeat2.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kVehicleSeat2.Text = "F2"
                End If

                'Read Key VehicleSeat3 Settings
                RInfo.ReadKBInfo(kVehicleSeat3)
                tb_kVehicleSeat3.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kVehicleSeat3.Text = "F3"
                End If

                'Read Key VehicleSeat4 Settings
                RInfo.ReadKBInfo(kVehicleSeat4)
                tb_kVehicleSeat4.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kVehicleSeat4.Text = "F4"
                End If

                'Read Key VehicleSeat5 Settings
                RInfo.ReadKBInfo(kVehicleSeat5)
                tb_kVehicleSeat5.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kVehicleSeat5.Text = "F5"
                End If

                'Read Key VehicleSeat6 Settings
                RInfo.ReadKBInfo(kVehicleSeat6)
                tb_kVehicleSeat6.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kVehicleSeat6.Text = "F6"
                End If

            Catch ex As Exception

            End Try

            ' Among the on-foot mouse bindings only fire and zoom get a default. Every other field
            ' shows rKeyOut as read.
            Try 'Foot Unit Mouse Control Settings

                'Read Mouse Forward Settings
                RInfo.ReadMBInfo(mForward)
                tb_mForward.Text = RInfo.rKeyOut

                'Read Mouse Backward Settings
                RInfo.ReadMBInfo(mBackward)
                tb_mBackward.Text = RInfo.rKeyOut

                'Read Mouse Right Settings
                RInfo.ReadMBInfo(mRight)
                tb_mRight.Text = RInfo.rKeyOut

                'Read Mouse Left Settings
                RInfo.ReadMBInfo(mLeft)
                tb_mLeft.Text = RInfo.rKeyOut

                'Read Mouse LookUp Settings
                RInfo.ReadMBInfo(mLookUp)
                tb_mLookup.Text = RInfo.rKeyOut

                'Read Mouse LookDown Settings
                RInfo.ReadMBInfo(mLookDown)
                tb_mLookdown.Text = RInfo.rKeyOut

                'Read Mouse LookRight Settings
                RInfo.ReadMBInfo(mLookRight)
                tb_mLookRight.Text = RInfo.rKeyOut

                'Read Mouse LookLeft Settings
                RInfo.ReadMBInfo(mLookLeft)
                tb_mLookLeft.Text = RInfo.rKeyOut

                'Read Mouse Jump Settings
                RInfo.ReadMBInfo(mJump)
                tb_mJump.Text = RInfo.rKeyOut

                'Read Mouse Parachute Settings
                RInfo.ReadMBInfo(mParachute)
                tb_mParachute.Text = RInfo.rKeyOut

                'Read Mouse sprinthold Settings
                RInfo.ReadMBInfo(mSprintHold)
                tb_mSprintHold.Text = RInfo.rKeyOut

                'Read Mouse SteadyScope Settings
                RInfo.ReadMBInfo(mSteadyScope)
                tb_mSteadyScope.Text = RInfo.rKeyOut

                'Read Mouse CrouchHold Settings
                RInfo.ReadMBInfo(mCrouchHold)
                tb_mCrouchHold.Text = RInfo.rKeyOut

                'Read Mouse CrouchToggle Settings
                RInfo.ReadMBInfo(mCrouchToggle)
                tb_mCrouchToggle.Text = RInfo.rKeyOut

                'Read Mouse Prone Settings
                RInfo.ReadMBInfo(mProne)
                tb_mProne.Text = RInfo.rKeyOut

                'Read Mouse CrouchProneHold Settings
                RInfo.ReadMBInfo(mCrouchProneHold)
                tb_mCrouchPronehold.Text = RInfo.rKeyOut

                'Read Mouse Fire Settings
                RInfo.ReadMBInfo(mFire)
                tb_mFire.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_mFire.Text = "LMB"
                End If

                'Read Mouse Zoom Settings
                RInfo.ReadMBInfo(mZoom)
                tb_mZoom.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_mZoom.Text = "RMB"
                End If

                'Read Mouse Reload Settings
                RInfo.ReadMBInfo(mReload)
                tb_mReload.Text = RInfo.rKeyOut

                'Read Mouse SwitchInventoryUp Settings
                RInfo.ReadMBInfo(mSwitchInventoryUp)
                tb_mSwitchInventoryUp.Text = RInfo.rKeyOut

                'Read Mouse SwitchInventoryDown Settings
                RInfo.ReadMBInfo(mSwitchInventoryDown)
                tb_mSwitchInventoryDown.Text = RInfo.rKeyOut

                'Read Mouse SelectPrimaryWeapon Settings
                RInfo.ReadMBInfo(mSelectPrimaryWeapon)
                tb_mSelectPrimaryWeapon.Text = RInfo.rKeyOut

                'Read Mouse SelectSecondaryWeapon Settings
                RInfo.ReadMBInfo(mSelectSecondaryWeapon)
                tb_mSelectSecondaryWeapon.Text = RInfo.rKeyOut

                'Read Mouse SelectUnderslungWeapon Settings
                RInfo.ReadMBInfo(mSelectUnderslungWeapon)
                tb_mSelectUnderslungWeapon.Text = RInfo.rKeyOut

                'Read Mouse SelectGadget1 Settings
                RInfo.ReadMBInfo(mSelectGadget1)
                tb_mSelectGadget1.Text = RInfo.rKeyOut

                'Read Mouse SelectGadget2 Settings
                RInfo.ReadMBInfo(mSelectGadget2)
                tb_mSelectGadget2.Text = RInfo.rKeyOut

                'Read Mouse SelectGrenade Settings
                RInfo.ReadMBInfo(mSelectGrenade)
                tb_mSelectGrenade.Text = RInfo.rKeyOut

                'Read Mouse SelectKnife Settings
                RInfo.ReadMBInfo(mSelectKnife)
                tb_mSelectKnife.Text = RInfo.rKeyOut

                'Read Mouse MeleeAttack Settings
                RInfo.ReadMBInfo(mMeleeAttack)
                tb_mMeleeAttack.Text = RInfo.rKeyOut

                'Read Mouse ThrowGrenade Settings
                RInfo.ReadMBInfo(mThrowGrenade)
                tb_mThrowGrenade.Text = RInfo.rKeyOut

                'Read Mouse CycleFireMode Settings
                RInfo.ReadMBInfo(mCycleFireMode)
                tb_mCycleFiremode.Text = RInfo.rKeyOut

                'Read Mouse ToggleWeaponLight Settings
                RInfo.ReadMBInfo(mToggleWeaponLight)
                tb_mToggleWeaponLight.Text = RInfo.rKeyOut

                'Read Mouse TogglePrimaryWeapon Settings
                RInfo.ReadMBInfo(mTogglePrimaryWeapon)
                tb_mTogglePrimaryWeapon.Text = RInfo.rKeyOut

                'Read Mouse ToggleUnderslungWeapon Settings
                RInfo.ReadMBInfo(mToggleUnderslungWeapon)
                tb_mToggleUnderslungWeapon.Text = RInfo.rKeyOut

                'Read Mouse ToggleGadget1 Settings
                RInfo.ReadMBInfo(mToggleGadget1)
                tb_mToggleGadget1.Text = RInfo.rKeyOut

                'Read Mouse ToggleGadget2 Settings
                RInfo.ReadMBInfo(mToggleGadget2)
                tb_mToggleGadget2.Text = RInfo.rKeyOut

                'Read Mouse Interact Settings
                RInfo.ReadMBInfo(mInteract)
                tb_mInteract.Text = RInfo.rKeyOut

                'Read Mouse EnterExitVehicle Settings
                RInfo.ReadMBInfo(mEnterExitVehicle)
                tb_mEnterExitVehicle.Text = RInfo.rKeyOut

                'Read Mouse ChangeVehicleSeat Settings
                RInfo.ReadMBInfo(mChangeVehicleSeat)
                tb_mChangeVehicleSeat.Text = RInfo.rKeyOut

                'Read Mouse VehicleSeat1 Settings
                RInfo.ReadMBInfo(mVehicleSeat1)
                tb_mVehicleSeat1.Text = RInfo.rKeyOut

                'Read Mouse VehicleSeat2 Settings
                RInfo.ReadMBInfo(mVehicleSeat2)
                tb_mVehicleSeat2.Text = RInfo.rKeyOut

                'Read Mouse VehicleSeat3 Settings
                RInfo.ReadMBInfo(mVehicleSeat3)
                tb_mVehicleSeat3.Text = RInfo.rKeyOut

                'Read Mouse VehicleSeat4 Settings
                RInfo.ReadMBInfo(mVehicleSeat4)
                tb_mVehicleSeat4.Text = RInfo.rKeyOut

                'Read Mouse VehicleSeat5 Settings
                RInfo.ReadMBInfo(mVehicleSeat5)
                tb_mVehicleSeat5.Text = RInfo.rKeyOut

                'Read Mouse VehicleSeat6 Settings
                RInfo.ReadMBInfo(mVehicleSeat6)
                tb_mVehicleSeat6.Text = RInfo.rKeyOut

            Catch ex As Exception

            End Try

            ' Land-vehicle key defaults repeat the on-foot layout for movement, reload and the
            ' seat keys F1 to F6.
            Try 'Land Vehicle Key Control Settings

                'Read Key Accelerate Setting
                RInfo.ReadKBInfo(kVAccelerate)
                tb_kVAccelerate.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kVAccelerate.Text = "W"
                End If

                'Read Key BrakeReverse Setting
                RInfo.ReadKBInfo(kVBrakeReverse)
                tb_kVBrakeReverse.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kVBrakeReverse.Text = "S"
                End If

                'Read Key SteerRight Setting
                RInfo.ReadKBInfo(kVSteerRight)
                tb_kVSteerRight.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kVSteerRight.Text = "D"
                End If

                'Read Key SteerLeft Setting
                RInfo.ReadKBInfo(kVSteerLeft)
                tb_kVSteerLeft.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kVSteerLeft.Text = "A"
                End If

                'Read Key kVAimUp Setting
                RInfo.ReadKBInfo(kVAimUp)
                tb_kvAimUp.Text = RInfo.rKeyOut

                'Read Key kVAimDown Setting
                RInfo.ReadKBInfo(kVAimDown)
                tb_kvAimDown.Text = RInfo.rKeyOut

                'Read Key kVAimRight Setting
                RInfo.ReadKBInfo(kVAimRight)
                tb_kvAimRight.Text = RInfo.rKeyOut

                'Read Key kVAimLeft Setting
                RInfo.ReadKBInfo(kVAimLeft)
                tb_kvAimLeft.Text = RInfo.rKeyOut

                'Read Key kVBoostHold Setting
                RInfo.ReadKBInfo(kVBoostHold)
                tb_kvBoostHold.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kvBoostHold.Text = "LSHIFT"
                End If

                'Read Key kVCrawlspeedHold Setting
                RInfo.ReadKBInfo(kVCrawlspeedHold)
                tb_kvCrawlspeedHold.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kvCrawlspeedHold.Text = "LCTRL"
                End If

                'Read Key kVToggleChaseCamera Setting
                RInfo.ReadKBInfo(kVToggleChaseCamera)
                tb_kVToggleChaseCamera.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kVToggleChaseCamera.Text = "C"
                End If

                'Read Key kVFreeLookUp Setting
                RInfo.ReadKBInfo(kVFreeLookUp)
                tb_kvFreelookUp.Text = RInfo.rKeyOut

                'Read Key kVFreeLookDown Setting
                RInfo.ReadKBInfo(kVFreeLookDown)
                tb_kvFreelookDown.Text = RInfo.rKeyOut

                'Read Key kVFreeLookRight Setting
                RInfo.ReadKBInfo(kVFreeLookRight)
                tb_kvFreelookRight.Text = RInfo.rKeyOut

                'Read Key kVFreeLookLeft Setting
                RInfo.ReadKBInfo(kVFreeLookLeft)
                tb_kVFreelookLeft.Text = RInfo.rKeyOut

                'Read Key kVFire Setting
                RInfo.ReadKBInfo(kVFire)
                tb_kVFire.Text = RInfo.rKeyOut

                'Read Key kVZoom Setting
                RInfo.ReadKBInfo(kVZoom)
                tb_kVZoom.Text = RInfo.rKeyOut

                'Read Key kVReload Setting
                RInfo.ReadKBInfo(kVReload)
                tb_kVReload.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kVReload.Text = "R"
                End If

                'Read Key kVSwitchWeapon Setting
                RInfo.ReadKBInfo(kVSwitchWeapon)
                tb_KVSwitchWeapon.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_KVSwitchWeapon.Text = "I"
                End If

                'Read Key kVSelectPrimaryWeapon Setting
                RInfo.ReadKBInfo(kVSelectPrimaryWeapon)
                tb_kVSelectPrimaryWeapon.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kVSelectPrimaryWeapon.Text = "1"
                End If

                'Read Key kVSelectSecondaryWeapon Setting
                RInfo.ReadKBInfo(kVSelectSecondaryWeapon)
                tb_kVSelectSecondaryWeapon.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kVSelectSecondaryWeapon.Text = "2"
                End If

                'Read Key kVSelectTertaryWeapon Setting
                RInfo.ReadKBInfo(kVSelectTertaryWeapon)
                tb_kVSelectTertaryWeapon.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kVSelectTertaryWeapon.Text = "3"
                End If

                'Read Key kVFireCounterMeasures Setting
                RInfo.ReadKBInfo(kVFireCounterMeasures)
                tb_kVFireCounterMeasures.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kVFireCounterMeasures.Text = "X"
                End If

                'Read Key kVInteract Setting
                RInfo.ReadKBInfo(kVInteract)
                tb_kVInteract.Text = RInfo.rKeyOut

                'Read Key kVEnterExitVehicle Setting
                RInfo.ReadKBInfo(kVEnterExitVehicle)
                tb_kVEnterExitVehicle.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kVEnterExitVehicle.Text = "E"
                End If

                'Read Key kVSwitchSeat Setting
                RInfo.ReadKBInfo(kVSwitchSeat)
                tb_kVSwitchSeat.Text = RInfo.rKeyOut

                'Read Key kVVehicleSeat1 Setting
                RInfo.ReadKBInfo(kVVehicleSeat1)
                tb_kVVehicleSeat1.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kVVehicleSeat1.Text = "F1"
                End If

                'Read Key kVVehicleSeat2 Setting
                RInfo.ReadKBInfo(kVVehicleSeat2)
                tb_kVVehicleSeat2.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kVVehicleSeat2.Text = "F2"
                End If

                'Read Key kVVehicleSeat3 Setting
                RInfo.ReadKBInfo(kVVehicleSeat3)
                tb_kVVehicleSeat3.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kVVehicleSeat3.Text = "F3"
                End If

                'Read Key kVVehicleSeat4 Setting
                RInfo.ReadKBInfo(kVVehicleSeat4)
                tb_kVVehicleSeat4.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kVVehicleSeat4.Text = "F4"
                End If

                'Read Key kVVehicleSeat5 Setting
                RInfo.ReadKBInfo(kVVehicleSeat5)
                tb_kVVehicleSeat5.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kVVehicleSeat5.Text = "F5"
                End If

                'Read Key kVVehicleSeat6 Setting
                RInfo.ReadKBInfo(kVVehicleSeat6)
                tb_kVVehicleSeat6.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kVVehicleSeat6.Text = "F6"
                End If

            Catch ex As Exception

            End Try

            Try 'LandVehicle Mouse Control Settings

                'Read Mouse accelerate Setting
                RInfo.ReadMBInfo(mVAccelerate)
                tb_mVAccelerate.Text = RInfo.rKeyOut
                ' Accelerate and brake/reverse are handled as one mouse-axis pair: Y-axis text
                ' read for one is also shown in the other.
                If RInfo.rKeyOut = "AXIS 0 Y" Then
                    tb_mVBrakeReverse.Text = "AXIS 0 Y"
                End If

                'Read Mouse brakereverse Setting
                RInfo.ReadMBInfo(mVBrakeReverse)
                tb_mVBrakeReverse.Text = RInfo.rKeyOut
                ' This runs after accelerate's field has been filled, so a brake/reverse on the Y
                ' axis overwrites accelerate with the axis text. The reverse mirror, set under the
                ' accelerate read, is replaced when brake/reverse writes its own field just above.
                ' Whichever of the pair is read second decides the result, so keep this read
                ' order.
                If RInfo.rKeyOut = "AXIS 0 Y" Then
                    tb_mVAccelerate.Text = "AXIS 0 Y"
                End If


                'Read Mouse kVSteerRight Setting
                RInfo.ReadMBInfo(mVSteerRight)
                tb_mVSteerRight.Text = RInfo.rKeyOut
                ' Steering uses the same pairing on the X axis, and the same read-order rule
                ' applies as for accelerate and brake/reverse.
                If RInfo.rKeyOut = "AXIS 0 X" Then
                    tb_mVSteerLeft.Text = "AXIS 0 X"
                End If

                'Read Mouse SteerLeft Setting
                RInfo.ReadMBInfo(mVSteerLeft)
                tb_mVSteerLeft.Text = RInfo.rKeyOut
                If RInfo.rKeyOut = "AXIS 0 X" Then
                    tb_mVSteerRight.Text = "AXIS 0 X"
                End If


                'Read Mouse kVAimUp Setting
                RInfo.ReadMBInfo(mVAimUp)
                tb_mVAimUp.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    ' Aim up and aim down both default to the Y axis, and aim left and right both
                    ' default to the X axis. One axis serves both directions of each pair.
                    tb_mVAimUp.Text = "AXIS 0 Y"
                End If

                'Read Mouse kVAimDown Setting
                RInfo.ReadMBInfo(mVAimDown)
                tb_mVAimDown.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_mVAimDown.Text = "AXIS 0 Y"
                End If

                'Read Mouse kVAimRight Setting
                RInfo.ReadMBInfo(mVAimRight)
                tb_mVAimRight.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_mVAimRight.Text = "AXIS 0 X"
                End If

                'Read Mouse kVAimLeft Setting
                RInfo.ReadMBInfo(mVAimLeft)
                tb_mVAimLeft.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_mVAimLeft.Text = "AXIS 0 X"
                End If

                'Read Mouse kVBoostHold Setting
                RInfo.ReadMBInfo(mVBoostHold)
                tb_mVBoostHold.Text = RInfo.rKeyOut

                'Read Mouse kVCrawlspeedHold Setting
                RInfo.ReadMBInfo(mVCrawlspeedHold)
                tb_mVCrawlspeedHold.Text = RInfo.rKeyOut

                'Read Mouse kVToggleChaseCamera Setting
                RInfo.ReadMBInfo(mVToggleChaseCamera)
                tb_mVToggleChaseCamera.Text = RInfo.rKeyOut

                'Read Mouse kVFreeLookUp Setting
                RInfo.ReadMBInfo(mVFreeLookUp)
                tb_mVFreelookUp.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_mVFreelookUp.Text = "AXIS 0 Y"
                End If

                'Read Mouse kVFreeLookDown Setting
                RInfo.ReadMBInfo(mVFreeLookDown)
                tb_mVFreelookDown.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_mVFreelookDown.Text = "AXIS 0 Y"
                End If

                'Read Mouse kVFreeLookRight Setting
                RInfo.ReadMBInfo(mVFreeLookRight)
                tb_mVFreelookRight.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_mVFreelookRight.Text = "AXIS 0 X"
                End If

                'Read Mouse kVFreeLookLeft Setting
                RInfo.ReadMBInfo(mVFreeLookLeft)
                tb_mVFreelookLeft.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_mVFreelookLeft.Text = "AXIS 0 X"
                End If

                'Read Mouse kVFire Setting
                RInfo.ReadMBInfo(mVFire)
                tb_mVFire.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_mVFire.Text = "LMB"
                End If

                'Read Mouse kVZoom Setting
                RInfo.ReadMBInfo(mVZoom)
                tb_mVZoom.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_mVZoom.Text = "RMB"
                End If

                'Read Mouse kVReload Setting
                RInfo.ReadMBInfo(mVReload)
                tb_mVReload.Text = RInfo.rKeyOut

                'Read Mouse kVSwitchWeapon Setting
                RInfo.ReadMBInfo(mVSwitchWeapon)
                tb_mVSwitchWeapon.Text = RInfo.rKeyOut

                'Read Mouse kVSelectPrimaryWeapon Setting
                RInfo.ReadMBInfo(mVSelectPrimaryWeapon)
                tb_mVSelectPrimaryWeapon.Text = RInfo.rKeyOut

                'Read Mouse kVSelectSecondaryWeapon Setting
                RInfo.ReadMBInfo(mVSelectSecondaryWeapon)
                tb_mVSelectSecondaryWeapon.Text = RInfo.rKeyOut

                'Read Mouse kVSelectTertaryWeapon Setting
                RInfo.ReadMBInfo(mVSelectTertaryWeapon)
                tb_mVSelectTertaryWeapon.Text = RInfo.rKeyOut

                'Read Mouse kVFireCounterMeasures Setting
                RInfo.ReadMBInfo(mVFireCounterMeasures)
                tb_mVFireCounterMeasures.Text = RInfo.rKeyOut

                'Read Mouse kVInteract Setting
                RInfo.ReadMBInfo(mVInteract)
                tb_mVInteract.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_mVInteract.Text = "LMB"
                End If

                'Read Mouse kVEnterExitVehicle Setting
                RInfo.ReadMBInfo(mVEnterExitVehicle)
                tb_mVEnterExitVehicle.Text = RInfo.rKeyOut

                'Read Mouse kVSwitchSeat Setting
                RInfo.ReadMBInfo(mVSwitchSeat)
                tb_mVSwitchSeat.Text = RInfo.rKeyOut

                'Read Mouse kVVehicleSeat1 Setting
                RInfo.ReadMBInfo(mVVehicleSeat1)
                tb_mVVehicleSeat1.Text = RInfo.rKeyOut

                'Read Mouse kVVehicleSeat2 Setting
                RInfo.ReadMBInfo(mVVehicleSeat2)
                tb_mVVehicleSeat2.Text = RInfo.rKeyOut

                'Read Mouse kVVehicleSeat3 Setting
                RInfo.ReadMBInfo(mVVehicleSeat3)
                tb_mVVehicleSeat3.Text = RInfo.rKeyOut

                'Read Mouse kVVehicleSeat4 Setting
                RInfo.ReadMBInfo(mVVehicleSeat4)
                tb_mVVehicleSeat4.Text = RInfo.rKeyOut

                'Read Mouse kVVehicleSeat5 Setting
                RInfo.ReadMBInfo(mVVehicleSeat5)
                tb_mVVehicleSeat5.Text = RInfo.rKeyOut

                'Read Mouse kVVehicleSeat6 Setting
                RInfo.ReadMBInfo(mVVehicleSeat6)
                tb_mVVehicleSeat6.Text = RInfo.rKeyOut

            Catch ex As Exception

            End Try


            ' Jet keyboard and jet mouse reads share this one Try. A failure anywhere in the
            ' keyboard reads skips every jet mouse read as well, and those fields keep their
            ' earlier text.
            Try 'JET' Water Vehicle Key Control Settings

                'Read Key kJThrottleUp Setting
                RInfo.ReadKBInfo(kJThrottleUp)
                tb_kJThrottleUp.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kJThrottleUp.Text = "W"
                End If

                'Read Key kJThrottleDown Setting
                RInfo.ReadKBInfo(kJThrottleDown)
                tb_kJThrottleDown.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kJThrottleDown.Text = "S"
                End If

                'Read Key kJYawRight Setting
                RInfo.ReadKBInfo(kJYawRight)
                tb_kJYawRight.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kJYawRight.Text = "D"
                End If

                'Read Key kJYawLeft Setting
                RInfo.ReadKBInfo(kJYawLeft)
                tb_kJYawLeft.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kJYawLeft.Text = "A"
                End If

                kbInfo.rKeyIn = "" 'Reset value, don't need this back here

                'Read Key kJPitchDown Setting
                RInfo.ReadKBInfo(kJPitchDown)
                tb_kJPitchDown.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    ' The defaults are crossed: pitch down gets the UP key and pitch up gets DOWN.
                    ' The helicopter defaults use the same crossing.
                    tb_kJPitchDown.Text = "UP"
                End If

                'Read Key kJPitchUp Setting
                RInfo.ReadKBInfo(kJPitchUp)
                tb_kJPitchUp.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kJPitchUp.Text = "DOWN"
                End If

                'Read Key kJRollRight Setting
                RInfo.ReadKBInfo(kJRollRight)
                tb_kJRollRight.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kJRollRight.Text = "RIGHT"
                End If

                'Read Key kJRollLeft Setting
                RInfo.ReadKBInfo(kJRollLeft)
                tb_kJRollLeft.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kJRollLeft.Text = "LEFT"
                End If

                'Read Key kJAfterBurnerHold Setting
                RInfo.ReadKBInfo(kJAfterBurnerHold)
                tb_kJAfterburnerHold.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kJAfterburnerHold.Text = "LSHIFT"
                End If

                'Read Key kJToggleChaseCamera Setting
                RInfo.ReadKBInfo(kJToggleChaseCamera)
                tb_kJToggleChaseCamera.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kJToggleChaseCamera.Text = "C"
                End If

                'Read Key kJFreeLookHold Setting
                RInfo.ReadKBInfo(kJFreeLookHold)
                tb_kJFreelookHold.Text = RInfo.rKeyOut

                'Read Key kJFreeLookUp Setting
                RInfo.ReadKBInfo(kJFreeLookUp)
                tb_kJFreelookUp.Text = RInfo.rKeyOut

                'Read Key kJFreeLookDown Setting
                RInfo.ReadKBInfo(kJFreeLookDown)
                tb_kJFreelookDown.Text = RInfo.rKeyOut

                'Read Key kJFreeLookRight Setting
                RInfo.ReadKBInfo(kJFreeLookRight)
                tb_kJFreelookRight.Text = RInfo.rKeyOut

                'Read Key kJFreeLookLeft Setting
                RInfo.ReadKBInfo(kJFreeLookLeft)
                tb_kJFreelookLeft.Text = RInfo.rKeyOut

                'Read Key kJFire Setting
                RInfo.ReadKBInfo(kJFire)
                tb_kJFire.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kJFire.Text = "SPACE"
                End If

                'Read Key kJReload Setting
                RInfo.ReadKBInfo(kJReload)
                tb_kJReload.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kJReload.Text = "R"
                End If

                'Read Key kJSwitchWeapon Setting
                RInfo.ReadKBInfo(kJSwitchWeapon)
                tb_kJSwitchWeapon.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kJSwitchWeapon.Text = "F"
                End If

                'Read Key kJSelectPrimaryWeapon Setting
                RInfo.ReadKBInfo(kJSelectPrimaryWeapon)
                tb_kJSelectPrimaryWeapon.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kJSelectPrimaryWeapon.Text = "1"
                End If

                'Read Key kJSelectSecondaryWeapon Setting
                RInfo.ReadKBInfo(kJSelectSecondaryWeapon)
                tb_kJSelectSecondaryWeapon.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kJSelectSecondaryWeapon.Text = "2"
                End If

                'Read Key kJFireCounterMeasures Setting
                RInfo.ReadKBInfo(kJFireCounterMeasures)
                tb_kJFireCounterMeasures.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kJFireCounterMeasures.Text = "X"
                End If

                'Read Key kJEnterExitVehicle Setting
                RInfo.ReadKBInfo(kJEnterExitVehicle)
                tb_kJEnterExitVehicle.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kJEnterExitVehicle.Text = "E"
                End If

                'End JET Keys


                'Read Mouse mJThrottleUp Setting
                RInfo.ReadMBInfo(mJThrottleUp)
                tb_mJThrottleUp.Text = RInfo.rKeyOut
                If RInfo.rKeyOut = "AXIS 0 Y" Then
                    tb_mJThrottleDown.Text = "AXIS 0 Y"
                End If

                'Read Mouse mJThrottleDown Setting
                RInfo.ReadMBInfo(mJThrottleDown)
                tb_mJThrottleDown.Text = RInfo.rKeyOut
                If RInfo.rKeyOut = "AXIS 0 Y" Then
                    tb_mJThrottleUp.Text = "AXIS 0 Y"
                End If

                'Read Mouse mJYawRight Setting
                RInfo.ReadMBInfo(mJYawRight)
                tb_mJYawRight.Text = RInfo.rKeyOut
                If RInfo.rKeyOut = "AXIS 0 X" Then
                    tb_mJYawLeft.Text = "AXIS 0 X"
                End If

                'Read Mouse mJYawLeft Setting
                RInfo.ReadMBInfo(mJYawLeft)
                tb_mJYawLeft.Text = RInfo.rKeyOut
                If RInfo.rKeyOut = "AXIS 0 X" Then
                    tb_mJYawRight.Text = "AXIS 0 X"
                End If

                'Read Mouse mJPitchDown Setting
                RInfo.ReadMBInfo(mJPitchDown)
                tb_mJPitchDown.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_mJPitchDown.Text = "AXIS 0 Y"
                End If
                ' The mirror tests rKeyOut, not the field. A default written by the isThere branch
                ' just above does not carry over to pitch up; only a value returned by the read
                ' does.
                If RInfo.rKeyOut = "AXIS 0 Y" Then
                    tb_mJPitchUp.Text = "AXIS 0 Y"
                End If

                'Read Mouse mJPitchUp Setting
                RInfo.ReadMBInfo(mJPitchUp)
                tb_mJPitchUp.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_mJPitchUp.Text = "AXIS 0 Y"
                End If
                ' This is the second read of the pitch pair, so its mirror into pitch down is the
                ' one that stays.
                If RInfo.rKeyOut = "AXIS 0 Y" Then
                    tb_mJPitchDown.Text = "AXIS 0 Y"
                End If

                'Read Mouse mJRollRight Setting
                RInfo.ReadMBInfo(mJRollRight)
                tb_mJRollRight.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_mJRollRight.Text = "AXIS 0 X"
                End If
                ' Roll follows the pitch pattern on the X axis. Again the mirror depends on
                ' rKeyOut, not on the default written just above.
                If RInfo.rKeyOut = "AXIS 0 X" Then
                    tb_mJRollLeft.Text = "AXIS 0 X"
                End If

                'Read Mouse mJRollLeft Setting
                RInfo.ReadMBInfo(mJRollLeft)
                tb_mJRollLeft.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_mJRollLeft.Text = "AXIS 0 X"
                End If
                If RInfo.rKeyOut = "AXIS 0 X" Then
                    tb_mJRollRight.Text = "AXIS 0 X"
                End If


                'Read Mouse mJAfterBurnerHold Setting
                RInfo.ReadMBInfo(mJAfterBurnerHold)
                tb_mJAfterburnerHold.Text = RInfo.rKeyOut

                'Read Mouse mJToggleChaseCamera Setting
                RInfo.ReadMBInfo(mJToggleChaseCamera)
                tb_mJToggleChaseCamera.Text = RInfo.rKeyOut

                'Read Mouse mJFreeLookHold Setting
                RInfo.ReadMBInfo(mJFreeLookHold)
                tb_mJFreelookHold.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_mJFreelookHold.Text = "RMB"
                End If

                'Read Mouse mJFreeLookUp Setting
                RInfo.ReadMBInfo(mJFreeLookUp)
                tb_mJFreelookUp.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_mJFreelookUp.Text = "AXIS 0 Y"
                End If
                ' Jet free-look up and down mirror each other the same way as pitch: the default
                ' goes in first, then the axis test on rKeyOut.
                If RInfo.rKeyOut = "AXIS 0 Y" Then
                    tb_mJFreelookDown.Text = "AXIS 0 Y"
                End If

                'Read Mouse mJFreeLookDown Setting
                RInfo.ReadMBInfo(mJFreeLookDown)
                tb_mJFreelookDown.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_mJFreelookDown.Text = "AXIS 0 Y"
                End If
                If RInfo.rKeyOut = "AXIS 0 Y" Then
                    tb_mJFreelookUp.Text = "AXIS 0 Y"
                End If

                'Read Mouse kJFreeLookRight Setting
                RInfo.ReadMBInfo(mJFreeLookRight)
                tb_mJFreelookRight.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_mJFreelookRight.Text = "AXIS 0 X"
                End If
                If RInfo.rKeyOut = "AXIS 0 X" Then
                    tb_mJFreelookLeft.Text = "AXIS 0 X"
                End If

                'Read Mouse kJFreeLookLeft Setting
                RInfo.ReadMBInfo(mJFreeLookLeft)
                tb_mJFreelookLeft.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_mJFreelookLeft.Text = "AXIS 0 X"
                End If
                If RInfo.rKeyOut = "AXIS 0 X" Then
                    tb_mJFreelookRight.Text = "AXIS 0 X"
                End If

                'Read Mouse mJFire Setting
                RInfo.ReadMBInfo(mJFire)
                tb_mJFire.Text = RInfo.rKeyOut

                'Read Mouse mJReload Setting
                RInfo.ReadMBInfo(mJReload)
                tb_mJReload.Text = RInfo.rKeyOut

                'Read Mouse mJSwitchWeapon Setting
                RInfo.ReadMBInfo(mJSwitchWeapon)
                tb_mJSwitchWeapon.Text = RInfo.rKeyOut

                'Read Mouse mJSelectPrimaryWeapon Setting
                RInfo.ReadMBInfo(mJSelectPrimaryWeapon)
                tb_mJSelectPrimaryWeapon.Text = RInfo.rKeyOut

                'Read Mouse mJSelectSecondaryWeapon Setting
                RInfo.ReadMBInfo(mJSelectSecondaryWeapon)
                tb_mJSelectSecondaryWeapon.Text = RInfo.rKeyOut

                'Read Mouse mJFireCounterMeasures Setting
                RInfo.ReadMBInfo(mJFireCounterMeasures)
                tb_mJFireCounterMeasures.Text = RInfo.rKeyOut

                'Read Mouse mJEnterExitVehicle Setting
                RInfo.ReadMBInfo(mJEnterExitVehicle)
                tb_mJEnterExitVehicle.Text = RInfo.rKeyOut

            Catch ex As Exception

            End Try

            ' Helicopter keyboard and mouse reads share one Try. An exception in any keyboard read
            ' leaves all helicopter mouse fields unchanged.
            Try 'Heli Key Control Settings

                'Read Key kHThrottleUp Setting
                RInfo.ReadKBInfo(kHThrottleUp)
                tb_kHThrottleUp.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kHThrottleUp.Text = "W"
                End If

                'Read Key kHThrottleDown Setting
                RInfo.ReadKBInfo(kHThrottleDown)
                tb_kHThrottleDown.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kHThrottleDown.Text = "S"
                End If

                'Read Key kHYawRight Setting
                RInfo.ReadKBInfo(kHYawRight)
                tb_kHYawRight.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kHYawRight.Text = "D"
                End If

                'Read Key kHYawLeft Setting
                RInfo.ReadKBInfo(kHYawLeft)
                tb_kHYawLeft.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kHYawLeft.Text = "A"
                End If

                'Read Key kHPitchDown Setting
                RInfo.ReadKBInfo(kHPitchDown)
                tb_kHPitchDown.Text = RInfo.rKeyOut
                ' Same crossed pitch defaults as the jet: pitch down gets UP, pitch up gets DOWN.
                If RInfo.isThere <> True Then
                    tb_kHPitchDown.Text = "UP"
                End If

                'Read Key kHPitchUp Setting
                RInfo.ReadKBInfo(kHPitchUp)
                tb_kHPitchUp.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kHPitchUp.Text = "DOWN"
                End If

                'Read Key kHRollRight Setting
                RInfo.ReadKBInfo(kHRollRight)
                tb_kHRollRight.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kHRollRight.Text = "RIGHT"
                End If

                'Read Key kHRollLeft Setting
                RInfo.ReadKBInfo(kHRollLeft)
                tb_kHRollLeft.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kHRollLeft.Text = "LEFT"
                End If

                'Read Key kHToggleChaseCamera Setting
                RInfo.ReadKBInfo(kHToggleChaseCamera)
                tb_kHToggleChaseCamera.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kHToggleChaseCamera.Text = "C"
                End If

                'Read Key kHFreeLookHold Setting
                RInfo.ReadKBInfo(kHFreeLookHold)
                tb_kHFreelookHold.Text = RInfo.rKeyOut

                'Read Key kHFreeLookUp Setting
                RInfo.ReadKBInfo(kHFreeLookUp)
                tb_kHFreelookUp.Text = RInfo.rKeyOut

                'Read Key kHFreeLookDown Setting
                RInfo.ReadKBInfo(kHFreeLookDown)
                tb_kHFreelookDown.Text = RInfo.rKeyOut

                'Read Key kHFreeLookRight Setting
                RInfo.ReadKBInfo(kHFreeLookRight)
                tb_kHFreelookRight.Text = RInfo.rKeyOut

                'Read Key kHFreeLookLeft Setting
                RInfo.ReadKBInfo(kHFreeLookLeft)
                tb_kHFreelookLeft.Text = RInfo.rKeyOut

                'Read Key kHFire Setting
                RInfo.ReadKBInfo(kHFire)
                tb_kHFire.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kHFire.Text = "SPACE"
                End If

                'Read Key kHReload Setting
                RInfo.ReadKBInfo(kHReload)
                tb_kHReload.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kHReload.Text = "R"
                End If

                'Read Key kHSwitchWeapon Setting
                RInfo.ReadKBInfo(kHSwitchWeapon)
                tb_kHSwitchWeapon.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kHSwitchWeapon.Text = "F"
                End If

                'Read Key kHSelectPrimaryWeapon Setting
                RInfo.ReadKBInfo(kHSelectPrimaryWeapon)
                tb_kHSelectPrimaryWeapon.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kHSelectPrimaryWeapon.Text = "1"
                End If

                'Read Key kHSelectSecondaryWeapon Setting
                RInfo.ReadKBInfo(kHSelectSecondaryWeapon)
                tb_kHSelectSecondaryWeapon.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kHSelectSecondaryWeapon.Text = "2"
                End If

                'Read Key kHFireCounterMeasures Setting
                RInfo.ReadKBInfo(kHFireCounterMeasures)
                tb_kHFireCounterMeasures.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kHFireCounterMeasures.Text = "X"
                End If

                'Read Key kHEnterExitVehicle Setting
                RInfo.ReadKBInfo(kHEnterExitVehicle)
                tb_kHEnterExitVehicle.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kHEnterExitVehicle.Text = "E"
                End If

                'Read Key kHSwitchSeat Setting
                RInfo.ReadKBInfo(kHSwitchSeat)
                tb_kHSwitchSeat.Text = RInfo.rKeyOut

                'Read Key kHVehicleSeat1 Setting
                RInfo.ReadKBInfo(kHVehicleSeat1)
                tb_kHVehicleSeat1.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kHVehicleSeat1.Text = "F1"
                End If

                'Read Key kHVehicleSeat2 Setting
                RInfo.ReadKBInfo(kHVehicleSeat2)
                tb_kHVehicleSeat2.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kHVehicleSeat2.Text = "F2"
                End If

                'Read Key kHVehicleSeat3 Setting
                RInfo.ReadKBInfo(kHVehicleSeat3)
                tb_kHVehicleSeat3.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kHVehicleSeat3.Text = "F3"
                End If

                'Read Key kHVehicleSeat4 Setting
                RInfo.ReadKBInfo(kHVehicleSeat4)
                tb_kHVehicleSeat4.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kHVehicleSeat4.Text = "F4"
                End If

                'Read Key kHVehicleSeat5 Setting
                RInfo.ReadKBInfo(kHVehicleSeat5)
                tb_kHVehicleSeat5.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kHVehicleSeat5.Text = "F5"
                End If

                'Read Key kHVehicleSeat6 Setting
                RInfo.ReadKBInfo(kHVehicleSeat6)
                tb_kHVehicleSeat6.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kHVehicleSeat6.Text = "F6"
                End If

                'Read Mouse mHThrottleUp Setting
                RInfo.ReadMBInfo(mHThrottleUp)
                tb_mHThrottleUp.Text = RInfo.rKeyOut
                ' Helicopter throttle and yaw pair up on the mouse axes like the land-vehicle and
                ' jet controls; the second read of each pair decides.
                If RInfo.rKeyOut = "AXIS 0 Y" Then
                    tb_mHThrottleDown.Text = "AXIS 0 Y"
                End If

                'Read Mouse mHThrottleDown Setting
                RInfo.ReadMBInfo(mHThrottleDown)
                tb_mHThrottleDown.Text = RInfo.rKeyOut
                If RInfo.rKeyOut = "AXIS 0 Y" Then
                    tb_mHThrottleUp.Text = "AXIS 0 Y"
                End If

                'Read Mouse mHYawRight Setting
                RInfo.ReadMBInfo(mHYawRight)
                tb_mHYawRight.Text = RInfo.rKeyOut
                If RInfo.rKeyOut = "AXIS 0 X" Then
                    tb_mHYawLeft.Text = "AXIS 0 X"
                End If

                'Read Mouse mHYawLeft Setting
                RInfo.ReadMBInfo(mHYawLeft)
                tb_mHYawLeft.Text = RInfo.rKeyOut
                If RInfo.rKeyOut = "AXIS 0 X" Then
                    tb_mHYawRight.Text = "AXIS 0 X"
                End If

                'Read Mouse mHPitchDown Setting
                RInfo.ReadMBInfo(mHPitchDown)
                tb_mHPitchDown.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_mHPitchDown.Text = "AXIS 0 Y"
                End If
                If RInfo.rKeyOut = "AXIS 0 Y" Then
                    tb_mHPitchUp.Text = "AXIS 0 Y"
                End If

                'Read Mouse mHPitchUp Setting
                RInfo.ReadMBInfo(mHPitchUp)
                tb_mHPitchUp.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_mHPitchUp.Text = "AXIS 0 Y"
                End If
                If RInfo.rKeyOut = "AXIS 0 Y" Then
                    tb_mHPitchDown.Text = "AXIS 0 Y"
                End If

                'Read Mouse mHRollRight Setting
                RInfo.ReadMBInfo(mHRollRight)
                tb_mHRollRight.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_mHRollRight.Text = "AXIS 0 X"
                End If
                If RInfo.rKeyOut = "AXIS 0 X" Then
                    tb_mHRollLeft.Text = "AXIS 0 X"
                End If

                'Read Mouse mHRollLeft Setting
                RInfo.ReadMBInfo(mHRollLeft)
                tb_mHRollLeft.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_mHRollLeft.Text = "AXIS 0 X"
                End If
                If RInfo.rKeyOut = "AXIS 0 X" Then
                    tb_mHRollRight.Text = "AXIS 0 X"
                End If


                'Read Mouse mHToggleChaseCamera Setting
                RInfo.ReadMBInfo(mHToggleChaseCamera)
                tb_mHToggleChaseCamera.Text = RInfo.rKeyOut

                'Read Mouse mHFreeLookHold Setting
                RInfo.ReadMBInfo(mHFreeLookHold)
                ' Free-look hold defaults to the right mouse button here and in the jet group.
                tb_mHFreelookHold.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_mHFreelookHold.Text = "RMB"
                End If

                'Read Mouse mHFreeLookUp Setting
                RInfo.ReadMBInfo(mHFreeLookUp)
                ' Helicopter free-look gets defaults but no axis mirroring, unlike jet free-look.
                ' Each field shows only its own read or default.
                tb_mHFreelookUp.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_mHFreelookUp.Text = "AXIS 0 Y"
                End If


                'Read Mouse mHFreeLookDown Setting
                RInfo.ReadMBInfo(mHFreeLookDown)
                tb_mHFreelookDown.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_mHFreelookDown.Text = "AXIS 0 Y"
                End If


                'Read Mouse mHFreeLookRight Setting
                RInfo.ReadMBInfo(mHFreeLookRight)
                tb_mHFreelookRight.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_mHFreelookRight.Text = "AXIS 0 X"
                End If


                'Read Mouse mHFreeLookLeft Setting
                RInfo.ReadMBInfo(mHFreeLookLeft)
                tb_mHFreelookLeft.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_mHFreelookLeft.Text = "AXIS 0 X"
                End If


                'Read Mouse mHFire Setting
                RInfo.ReadMBInfo(mHFire)
                tb_mHFire.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_mHFire.Text = "LMB"
                End If

                'Read Mouse mHReload Setting
                RInfo.ReadMBInfo(mHReload)
                tb_mHReload.Text = RInfo.rKeyOut

                'Read Mouse mHSwitchWeapon Setting
                RInfo.ReadMBInfo(mHSwitchWeapon)
                tb_mHSwitchWeapon.Text = RInfo.rKeyOut

                'Read Mouse mHSelectPrimaryWeapon Setting
                RInfo.ReadMBInfo(mHSelectPrimaryWeapon)
                tb_mHSelectPrimaryWeapon.Text = RInfo.rKeyOut

                'Read Mouse mHSelectSecondaryWeapon Setting
                RInfo.ReadMBInfo(mHSelectSecondaryWeapon)
                tb_mHSelectSecondaryWeapon.Text = RInfo.rKeyOut

                'Read Mouse mHFireCounterMeasures Setting
                RInfo.ReadMBInfo(mHFireCounterMeasures)
                tb_mHFireCounterMeasures.Text = RInfo.rKeyOut

                'Read Mouse mHEnterExitVehicle Setting
                RInfo.ReadMBInfo(mHEnterExitVehicle)
                tb_mHEnterExitVehicle.Text = RInfo.rKeyOut

                'Read Mouse mHSwitchSeat Setting
                RInfo.ReadMBInfo(mHSwitchSeat)
                tb_mHSwitchSeat.Text = RInfo.rKeyOut

                'Read Mouse mHVehicleSeat1 Setting
                RInfo.ReadMBInfo(mHVehicleSeat1)
                tb_mHVehicleSeat1.Text = RInfo.rKeyOut

                'Read Mouse mHVehicleSeat2 Setting
                RInfo.ReadMBInfo(mHVehicleSeat2)
                tb_mHVehicleSeat2.Text = RInfo.rKeyOut

                'Read Mouse mHVehicleSeat3 Setting
                RInfo.ReadMBInfo(mHVehicleSeat3)
                tb_mHVehicleSeat3.Text = RInfo.rKeyOut

                'Read Mouse mHVehicleSeat4 Setting
                RInfo.ReadMBInfo(mHVehicleSeat4)
                tb_mHVehicleSeat4.Text = RInfo.rKeyOut

                'Read Mouse mHVehicleSeat5 Setting
                RInfo.ReadMBInfo(mHVehicleSeat5)
                tb_mHVehicleSeat5.Text = RInfo.rKeyOut

                'Read Mouse mHVehicleSeat6 Setting
                RInfo.ReadMBInfo(mHVehicleSeat6)
                tb_mHVehicleSeat6.Text = RInfo.rKeyOut

            Catch ex As Exception

            End Try

            Try 'Communication Key Control Settings

                'Read Key kCScoreBoard Setting
                RInfo.ReadKBInfo(kCScoreBoard)
                tb_kCScoreBoard.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kCScoreBoard.Text = "TAB"
                End If

                'Read Key kCChatall Setting
                RInfo.ReadKBInfo(kCChatall)
                tb_kCChatAll.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kCChatAll.Text = "J"
                End If

                'Read Key kCChatTeam Setting
                RInfo.ReadKBInfo(kCChatTeam)
                tb_kCChatTeam.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kCChatTeam.Text = "K"
                End If

                'Read Key kCChatSquad Setting
                RInfo.ReadKBInfo(kCChatSquad)
                tb_kCChatSquad.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kCChatSquad.Text = "L"
                End If

                'Read Key kCSpotCommunications Setting
                RInfo.ReadKBInfo(kCSpotCommunications)
                tb_kCSpotCommunications.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kCSpotCommunications.Text = "Q"
                End If

                'Read Key kCMenu Setting
                RInfo.ReadKBInfo(kCMenu)
                tb_kCMenu.Text = RInfo.rKeyOut

                'Read Key kCFullMap Setting
                RInfo.ReadKBInfo(kCFullMap)
                tb_kCFullMap.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kCFullMap.Text = "M"
                End If

                'Read Key kCZoomMiniMap Setting
                RInfo.ReadKBInfo(kCZoomMiniMap)
                tb_kCZoomMinimap.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kCZoomMinimap.Text = "N"
                End If

                'Read Key kCToggleChat Setting
                RInfo.ReadKBInfo(kCToggleChat)
                tb_kCToggleChat.Text = RInfo.rKeyOut
                If RInfo.isThere <> True Then
                    tb_kCToggleChat.Text = "H"
                End If

            Catch ex As Exception

            End Try

            ' These checkboxes are filled through ReadUserCBInfo, not ReadCBInfo.
            ' cb_DeviceVSyncEnable and cb_MotionBlurEnable are separate controls from cb_VSync and
            ' cb_MotionBlur above, and each pair is filled by its own read.
            Try 'Anti Aliasing
                'Read Draw FPS Settings
                RInfo.ReadUserCBInfo(aDrawFPS)
                cb_DrawFPS.CheckState = RInfo.rcbOut

                'Read Tripple Buffering Enable Settings
                RInfo.ReadUserCBInfo(aTrippleBufferingEnable)
                cb_TrippleBufferingEnable.CheckState = RInfo.rcbOut

                'Read FXAA Settings
                RInfo.ReadUserCBInfo(aFxaaEnable)
                cb_FXAA.CheckState = RInfo.rcbOut

                'Read DX11 Setting
                RInfo.ReadUserCBInfo(aDx11Enable)
                cb_DX11.CheckState = RInfo.rcbOut

                'Read Perf OverLay Enable Settings
                RInfo.ReadUserCBInfo(aPerfOverLayEnable)
                cb_PerfOverlayEnable.CheckState = RInfo.rcbOut

                'Read Dynamic AO Enable Settings
                RInfo.ReadUserCBInfo(aDynamicAOEnable)
                cb_DynamicAO.CheckState = RInfo.rcbOut

                'Read Device VSync Enable Settings
                RInfo.ReadUserCBInfo(aDeviceVSyncEnable)
                cb_DeviceVSyncEnable.CheckState = RInfo.rcbOut

                'Read Motion Blur Enable Settings
                RInfo.ReadUserCBInfo(aMotionBlurEnable)
                cb_MotionBlurEnable.CheckState = RInfo.rcbOut

            Catch ex As Exception

            End Try
            ' Shown whenever the copy from the backup succeeded. Failures in the groups above are
            ' swallowed by their own Catch blocks, so this message does not mean every control was
            ' refreshed.
            MessageBox.Show("Settings Reset!", "Reset")
        Catch ex As Exception
            ' Shown for any exception from reading the backup or writing the settings file,
            ' whatever its cause. If the read succeeded and the write failed, tb_Settings already
            ' shows the backup text.
            MessageBox.Show("Backup file not found! Restart and click Backup!", "Backup not found!")
        End Try
    End Sub

End Class
