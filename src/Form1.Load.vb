' Fills the settings editor when the form loads. It first restores app preferences from
' My.Settings and, if auto update is on, offers an update. It then sets up the sound-system
' choices and the backup buttons, and loads the raw config text. After that it fills every tab by
' calling an RInfo reader for each setting and copying RInfo.rKeyOut or RInfo.rcbOut into the
' matching control. Many bindings fall back to a default key when RInfo.isThere is False. Each
' group sits in its own Try with an empty Catch, so a failure skips only the rest of that group.
' Last, it fills the profile list and re-applies the saved 5.1 and hFOV preferences.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '**************************************
    '
    '  Form 1 Load Event
    '
    '**************************************
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' First of many independent Try blocks. The empty Catch means a failure here, such as an
        ' unreadable settings store, leaves cb_AutoUpdate in whatever state the designer gave it,
        ' and loading continues with the next block.
        Try
            ' Replaces whatever FolderBrowserDialog1 held with a fresh dialog, so any code that
            ' later shows it gets a new instance with default properties.
            FolderBrowserDialog1 = New FolderBrowserDialog()
            ' The saved AutoUpdate flag maps to exactly two check states, Checked or Unchecked, so
            ' the box never starts Indeterminate from this code.
            If My.Settings.AutoUpdate = True Then
                cb_AutoUpdate.CheckState = CheckState.Checked
            Else
                cb_AutoUpdate.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
        ' The update check has its own Try, so a failed check or a bad version string cannot stop
        ' the rest of the form from loading. It only runs when the saved AutoUpdate flag is True,
        ' regardless of the checkbox set just above.
        Try
            If My.Settings.AutoUpdate = True Then
                ' The comparison below reads newestversion as it stands after this call returns,
                ' so the call has to stay ahead of it.
                CheckForUpdate()
                ' The two are compared as versions. The dialog appears only when newestversion is
                ' the higher one. If either value is missing or no version, the exception is
                ' swallowed and no dialog appears.
                If New Version(newestversion) <= New Version(Currentversion) Then
                Else
                    ' Reached only through the Else branch, when newestversion is strictly higher.
                    ' Version compares component by component, so "1.10" beats "1.9" even though
                    ' it would sort lower as text. ShowDialog is modal, so the rest of Form1_Load
                    ' waits until GetUpdate is closed.
                    GetUpdate.ShowDialog()
                End If
            End If
        Catch ex As Exception
        End Try
        Try
            ' With KeyPreview on, the form receives key events before the focused control does.
            ' Form-level key handlers can then see presses made while a text box has focus.
            KeyPreview = True
            ' Resets the stored Keybind and persists it at once, so each start of the form begins
            ' with that setting reset no matter what the last session left in it.
            My.Settings.Keybind = ""
            My.Settings.Save()
            ' Restores the horizontal FOV choice from settings. The same assignment is repeated at
            ' the end of the method, after all the config reads, so the saved value is the last
            ' one written to cmb_hFOV.
            cmb_hFOV.Text = My.Settings.hFOV
        Catch ex As Exception
        End Try
        Try
            ' Reads cb_FivePointOne before the saved FivePointone setting is applied at the end of
            ' the method. This branch therefore follows the check state the form has at this
            ' moment.
            If cb_FivePointOne.CheckState = CheckState.Checked Then
                ' In 5.1 mode the stereo option is both disabled and unchecked, so a stale checked
                ' stereo box cannot remain while 5.1 is on.
                cb_StereoMode.Enabled = False
                cb_StereoMode.CheckState = CheckState.Unchecked
                ' Clearing first means the list always holds exactly the entries added below,
                ' however many times this branch runs. The 5.1 list has three choices and leaves
                ' out TV and Head Phones.
                cmb_YourSoundSystem.Items.Clear()
                cmb_YourSoundSystem.Text = "HIFI"
                cmb_YourSoundSystem.Items.Add("HIFI")
                cmb_YourSoundSystem.Items.Add("Home Cinema")
                cmb_YourSoundSystem.Items.Add("War Tapes")
            Else
                ' Without 5.1, stereo mode is enabled again but its check state is left alone; the
                ' config read further down sets it from dStereoMode.
                cb_StereoMode.Enabled = True
                ' The non-5.1 list holds five choices and starts on TV. The text chosen here is
                ' only a starting value, because cmb_YourSoundSystem.Text is overwritten from the
                ' config by the ReaderSSInfo read below.
                cmb_YourSoundSystem.Items.Clear()
                cmb_YourSoundSystem.Text = "TV"
                cmb_YourSoundSystem.Items.Add("TV")
                cmb_YourSoundSystem.Items.Add("HIFI")
                cmb_YourSoundSystem.Items.Add("Home Cinema")
                cmb_YourSoundSystem.Items.Add("Head Phones")
                cmb_YourSoundSystem.Items.Add("War Tapes")
            End If
        Catch ex As Exception
        End Try
        Try
            ' An existing ConfigFileBackup both hides and disables the backup button, so the user
            ' cannot take a second backup from this screen. A missing backup instead produces the
            ' reminder dialog on every load until one exists.
            If File.Exists(ConfigFileBackup) Then
                bt_Backup.Visible = False
                bt_Backup.Enabled = False
            Else
                MessageBox.Show("Click the Backup Button at the bottom before making any changes!", "Backup Reminder")
            End If
            ' The reset button is shown only when a backup exists. When there is none it is also
            ' disabled. When a backup exists only Visible is set, so its Enabled state stays
            ' whatever the designer gave it.
            If File.Exists(ConfigFileBackup) Then
                bt_Reset.Visible = True
            Else
                bt_Reset.Visible = False
                bt_Reset.Enabled = False
            End If
            ' This read sits in the outer Try rather than an inner one. If ConfigFile is missing
            ' or unreadable, control jumps straight to the error message at the end of the outer
            ' block, and none of the tab reads below run.
            Dim SR As StreamReader
            Dim Line As String
            SR = New StreamReader(ConfigFile)
            Line = SR.ReadToEnd
            SR.Close()
            ' tb_Settings shows the whole config file as one block of text, read in one go, with
            ' line breaks kept as they are in the file.
            tb_Settings.Text = Line
            Try
                ' The user config is optional: when the file is absent, tb_kUserCfg and
                ' My.Settings.UserConfig keep their earlier values. Its own Try keeps a failure
                ' here from skipping the tab reads that follow.
                If File.Exists(UserConfig) Then
                    Dim SR3 As StreamReader
                    Dim Line3 As String
                    SR3 = New StreamReader(UserConfig)
                    Line3 = SR3.ReadToEnd
                    SR3.Close()
                    tb_kUserCfg.Text = Line3
                    ' The text is both shown and stored in My.Settings.UserConfig, and saved at
                    ' once, so the stored copy matches the file as it was at load time.
                    My.Settings.UserConfig = Line3
                    My.Settings.Save()
                End If
            Catch ex As Exception
            End Try
            Try
                ' Each setting takes two steps: a RInfo reader call, then copying RInfo.rKeyOut or
                ' RInfo.rcbOut into a control. These output fields are shared and overwritten by
                ' every call, so each assignment must follow its own call directly. Moving a call
                ' between a read and its assignment would show another setting's value.
                RInfo.ReaderInfo(dWidth)
                tb_Width.Text = RInfo.rKeyOut
                RInfo.ReaderInfo(dHeight)
                tb_Height.Text = RInfo.rKeyOut
                RInfo.ReaderInfo(dFOV)
                tb_FOV.Text = RInfo.rKeyOut
                RInfo.ReadCBInfo(dFullscreen)
                ' ReadCBInfo results go out through rcbOut and land in CheckState, while text
                ' values go through rKeyOut. The reader variant chosen decides which output field
                ' holds the result.
                cb_FullScreen.CheckState = RInfo.rcbOut
                RInfo.ReadCBInfo(dVSync)
                cb_VSync.CheckState = RInfo.rcbOut
                ' This overrides the starting sound-system text picked in the 5.1 block above. The
                ' value read does not have to be one of the listed entries, because setting Text
                ' does not check it against Items.
                RInfo.ReaderSSInfo(dYourSurroundSound)
                cmb_YourSoundSystem.Text = RInfo.rKeyOut
                RInfo.ReadCBInfo(dStereoMode)
                cb_StereoMode.CheckState = RInfo.rcbOut
                RInfo.ReadTBarInfo(dDialogueVolume)
                ' TrackBar.Value accepts only values from Minimum to Maximum and throws
                ' ArgumentOutOfRangeException otherwise. Say dialogue volume comes back outside
                ' the bar's range: the setter throws, the music volume line is skipped, and
                ' loading resumes with the Graphics group.
                tbar_DialogueVolume.Value = RInfo.rKeyOut
                RInfo.ReadTBarInfo(dMusicVolume)
                tbar_MusicVolume.Value = RInfo.rKeyOut
            Catch ex As Exception
            End Try
            '***************************************************
            '
            '  Graphics Tab Settings
            '
            '***************************************************
            Try
                ' Each quality combo gets its text from a reader call. Most use ReadCMBInfo, while
                ' anti-aliasing, anisotropic filtering, ambient occlusion and overall quality each
                ' use their own variant. Because Text is set directly, a value outside the combo's
                ' items still shows as typed.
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
                ' The two anti-aliasing combos use different readers, ReadAADInfo and
                ' ReaderAAPInfo. Keep each one paired with its own combo when editing.
                RInfo.ReadAADInfo(dAntiAliasingDeferred)
                cmb_AntiAliasingDeferred.Text = RInfo.rKeyOut
                RInfo.ReaderAAPInfo(dAntiAliasingPost)
                cmb_AntiAliasingPost.Text = RInfo.rKeyOut
                RInfo.ReadCBInfo(dMotionBlurEnabled)
                cb_MotionBlur.CheckState = RInfo.rcbOut
                ' Checkbox and combo reads are mixed in this group. A throw from any of them skips
                ' every later control in the Graphics group, up to cmb_OverallGraphicsQuality.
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
            '***************************************************
            '
            '  Input Tab Settings
            '
            '***************************************************
            Try
                ' Input-tab checkboxes and trackbars. An out-of-range trackbar value here stops
                ' the remaining trackbars in this group, but the mouse-sensitivity group below has
                ' its own Try and still runs.
                RInfo.ReadCBInfo(dMouseRawInput)
                cb_MouseRawInput.CheckState = RInfo.rcbOut
                RInfo.ReadCBInfo(dHoldButtonToZoom)
                cb_HoldButtonToZoom.CheckState = RInfo.rcbOut
                RInfo.ReadCBInfo(dVibration)
                cb_Vibration.CheckState = RInfo.rcbOut
                ' Joystick sensitivity is the only trackbar filled through ReadTBar2Info; the
                ' other trackbars use ReadTBarInfo.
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
            ' Split into its own Try so that mouse and vertical look settings still load even if a
            ' brightness, contrast or dead-zone value was rejected above.
            Try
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
            '***************************************************
            '
            '  Input Tab Foot Settings
            '
            '***************************************************
            Try
                ' Keyboard bindings for on-foot actions. The text box always gets rKeyOut first;
                ' only when the lookup leaves isThere False is it replaced with a default key.
                ' Actions without an If block keep whatever rKeyOut holds, with no default.
                RInfo.ReadKBInfo(kForward)
                tb_KForward.Text = RInfo.rKeyOut
                ' isThere is read right after its own ReadKBInfo call, before the next call can
                ' change it. A default is therefore tied to the binding just read.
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
                ' The look bindings have no default keys, so they show rKeyOut exactly as the
                ' lookup left it.
                RInfo.ReadKBInfo(kLookUp)
                tb_kLookup.Text = RInfo.rKeyOut
                RInfo.ReadKBInfo(kLookDown)
                tb_kLookdown.Text = RInfo.rKeyOut
                RInfo.ReadKBInfo(kLookRight)
                tb_kLookRight.Text = RInfo.rKeyOut
                RInfo.ReadKBInfo(kLookLeft)
                tb_kLookLeft.Text = RInfo.rKeyOut
                ' Defaults can match another action's default; for example, jump and parachute
                ' both fall back to SPACE. No check here keeps the keys distinct.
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
                ' Crouch/prone hold, fire and zoom have no keyboard default here. Mouse defaults
                ' for fire and zoom are set in the mouse group below.
                RInfo.ReadKBInfo(kCrouchProneHold)
                tb_kCrouchPronehold.Text = RInfo.rKeyOut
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
                ' Weapon and gadget selection fall back to number keys 1 through 6.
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
                ' The four toggle actions get no default and show rKeyOut as read.
                RInfo.ReadKBInfo(kTogglePrimaryWeapon)
                tb_kTogglePrimaryWeapon.Text = RInfo.rKeyOut
                RInfo.ReadKBInfo(kToggleUnderslungWeapon)
                tb_kToggleUnderslungWeapon.Text = RInfo.rKeyOut
                RInfo.ReadKBInfo(kToggleGadget1)
                tb_kToggleGadget1.Text = RInfo.rKeyOut
                RInfo.ReadKBInfo(kToggleGadget2)
                tb_kToggleGadget2.Text = RInfo.rKeyOut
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
                ' Change vehicle seat has no default, while the six direct seat keys fall back to
                ' F1 through F6 in order.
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
            Try
                ' Mouse and controller bindings for on-foot actions go through ReadMBInfo. They
                ' have their own Try, so they still load when a keyboard read above threw.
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
                RInfo.ReadMBInfo(mFire)
                tb_mFire.Text = RInfo.rKeyOut
                ' Of all the on-foot mouse bindings, only fire and zoom have defaults, LMB and
                ' RMB. Every other mouse box shows rKeyOut unchanged.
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
            '***************************************************
            '
            '  Vehicle Tab Settings
            '
            '***************************************************
            Try
                ' Vehicle keyboard bindings follow the same read-then-default pattern. Movement
                ' falls back to W, S, D and A, boost to LSHIFT, crawl speed to LCTRL, and the
                ' chase camera to C.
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
                ' The aim and free-look bindings have no keyboard default.
                RInfo.ReadKBInfo(kVAimUp)
                tb_kvAimUp.Text = RInfo.rKeyOut
                RInfo.ReadKBInfo(kVAimDown)
                tb_kvAimDown.Text = RInfo.rKeyOut
                RInfo.ReadKBInfo(kVAimRight)
                tb_kvAimRight.Text = RInfo.rKeyOut
                RInfo.ReadKBInfo(kVAimLeft)
                tb_kvAimLeft.Text = RInfo.rKeyOut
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
                ' Switch weapon falls back to I. The three weapon selections fall back to 1, 2 and
                ' 3, and countermeasures to X.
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
                ' Vehicle interact has no default, while enter/exit falls back to E.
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
            Try
                RInfo.ReadMBInfo(mVAccelerate)
                tb_mVAccelerate.Text = RInfo.rKeyOut
                ' Accelerate and brake can share one controller axis. When accelerate reads as the
                ' Y axis of controller 0, the brake box is set to the same axis string. The brake
                ' read on the next lines then assigns tb_mVBrakeReverse again.
                If RInfo.rKeyOut = "AXIS 0 Y" Then
                    tb_mVBrakeReverse.Text = "AXIS 0 Y"
                End If
                RInfo.ReadMBInfo(mVBrakeReverse)
                tb_mVBrakeReverse.Text = RInfo.rKeyOut
                ' This check runs after the brake box has been filled. Say brake reads "AXIS 0 Y"
                ' while accelerate read something else: tb_mVAccelerate still ends up "AXIS 0 Y",
                ' so both halves of the axis show the same value.
                If RInfo.rKeyOut = "AXIS 0 Y" Then
                    tb_mVAccelerate.Text = "AXIS 0 Y"
                End If
                RInfo.ReadMBInfo(mVSteerRight)
                tb_mVSteerRight.Text = RInfo.rKeyOut
                ' Steering works the same way on the X axis. Whichever of right or left reads
                ' "AXIS 0 X" makes the other box show that axis too.
                If RInfo.rKeyOut = "AXIS 0 X" Then
                    tb_mVSteerLeft.Text = "AXIS 0 X"
                End If
                RInfo.ReadMBInfo(mVSteerLeft)
                tb_mVSteerLeft.Text = RInfo.rKeyOut
                ' Because the steer-left read comes second, a left binding of "AXIS 0 X" sets
                ' tb_mVSteerRight to the axis, whatever the right lookup returned.
                If RInfo.rKeyOut = "AXIS 0 X" Then
                    tb_mVSteerRight.Text = "AXIS 0 X"
                End If
                RInfo.ReadMBInfo(mVAimUp)
                tb_mVAimUp.Text = RInfo.rKeyOut
                ' Aim and free look fall back to axes rather than buttons: up and down to "AXIS 0
                ' Y", right and left to "AXIS 0 X". These compare with isThere, not with the value
                ' read, so they fill in only missing bindings.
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
                ' Boost, crawl speed and chase camera have no mouse default.
                RInfo.ReadMBInfo(mVBoostHold)
                tb_mVBoostHold.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mVCrawlspeedHold)
                tb_mVCrawlspeedHold.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mVToggleChaseCamera)
                tb_mVToggleChaseCamera.Text = RInfo.rKeyOut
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
                RInfo.ReadMBInfo(mVFire)
                tb_mVFire.Text = RInfo.rKeyOut
                ' Vehicle fire and zoom fall back to LMB and RMB, and vehicle interact also falls
                ' back to LMB. The remaining vehicle mouse bindings show rKeyOut as read.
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
            '***************************************************
            '
            '  Flight Tab Settings
            '
            '***************************************************
            Try
                ' Jet keyboard bindings. Throttle and yaw fall back to W, S, D and A, and pitch
                ' and roll fall back to the arrow keys. This Try also holds the jet mouse
                ' bindings, so a throw in any keyboard read here skips them as well.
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
                ' Sets kbInfo.rKeyIn before the pitch reads. It is written on kbInfo, a different
                ' object from RInfo, whose outputs the lines below read.
                kbInfo.rKeyIn = ""
                RInfo.ReadKBInfo(kJPitchDown)
                tb_kJPitchDown.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    ' Pitch down falls back to UP and pitch up to DOWN. Roll right falls back to
                    ' RIGHT and roll left to LEFT.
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
                ' The free-look keys, including the hold key, have no keyboard default for jets.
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
                RInfo.ReadKBInfo(kJFire)
                tb_kJFire.Text = RInfo.rKeyOut
                ' Jet fire falls back to SPACE, reload to R and switch weapon to F. Weapon
                ' selection falls back to 1 and 2, countermeasures to X and enter/exit to E.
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
                RInfo.ReadMBInfo(mJThrottleUp)
                tb_mJThrottleUp.Text = RInfo.rKeyOut
                ' Throttle is mirrored on the Y axis like vehicle acceleration. The throttle-down
                ' check runs after its own box is filled, so a down binding of "AXIS 0 Y" makes
                ' tb_mJThrottleUp show the axis.
                If RInfo.rKeyOut = "AXIS 0 Y" Then
                    tb_mJThrottleDown.Text = "AXIS 0 Y"
                End If
                RInfo.ReadMBInfo(mJThrottleDown)
                tb_mJThrottleDown.Text = RInfo.rKeyOut
                If RInfo.rKeyOut = "AXIS 0 Y" Then
                    tb_mJThrottleUp.Text = "AXIS 0 Y"
                End If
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
                RInfo.ReadMBInfo(mJPitchDown)
                tb_mJPitchDown.Text = RInfo.rKeyOut
                ' Pitch does two separate things. A missing binding gets the axis as a default,
                ' and a value read as the axis is mirrored. The mirror test looks at rKeyOut, not
                ' the box, so a default written in by the isThere test does not by itself trigger
                ' mirroring.
                If RInfo.isThere = False Then
                    tb_mJPitchDown.Text = "AXIS 0 Y"
                End If
                If RInfo.rKeyOut = "AXIS 0 Y" Then
                    tb_mJPitchUp.Text = "AXIS 0 Y"
                End If
                RInfo.ReadMBInfo(mJPitchUp)
                tb_mJPitchUp.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_mJPitchUp.Text = "AXIS 0 Y"
                End If
                ' Say pitch up reads "AXIS 0 Y": tb_mJPitchDown is set to the axis here, after its
                ' own read, so both pitch boxes end up the same.
                If RInfo.rKeyOut = "AXIS 0 Y" Then
                    tb_mJPitchDown.Text = "AXIS 0 Y"
                End If
                RInfo.ReadMBInfo(mJRollRight)
                tb_mJRollRight.Text = RInfo.rKeyOut
                ' Roll pairs on the X axis with the same default-then-mirror steps. The later
                ' roll-left read decides tb_mJRollRight whenever it returns "AXIS 0 X".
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
                RInfo.ReadMBInfo(mJAfterBurnerHold)
                tb_mJAfterburnerHold.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mJToggleChaseCamera)
                tb_mJToggleChaseCamera.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mJFreeLookHold)
                tb_mJFreelookHold.Text = RInfo.rKeyOut
                ' Free-look hold is the one jet mouse button with a default, RMB. The four
                ' free-look directions fall back to axes and mirror in pairs, like pitch and roll.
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
                ' The remaining jet mouse bindings have no defaults and show rKeyOut as read.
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
            '***************************************************
            '
            '  Helicopter Tab Settings
            '
            '***************************************************
            Try
                ' Helicopter bindings copy the jet layout: the same keyboard defaults for
                ' throttle, yaw, pitch, roll, fire and weapons. Seat keys fall back to F1 through
                ' F6. Keyboard and mouse again share one Try.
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
                ' The chase camera falls back to C; the free-look keys have no keyboard default.
                RInfo.ReadKBInfo(kHToggleChaseCamera)
                tb_kHToggleChaseCamera.Text = RInfo.rKeyOut
                If RInfo.isThere = False Then
                    tb_kHToggleChaseCamera.Text = "C"
                End If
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
                ' Switch seat has no default; the six direct seat keys fall back to F1 through F6.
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
                RInfo.ReadMBInfo(mHThrottleUp)
                tb_mHThrottleUp.Text = RInfo.rKeyOut
                ' Throttle and yaw mirror on the Y and X axes, as for jets. In each pair, the
                ' check after the second read decides the first box whenever the second reads as
                ' the axis.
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
                RInfo.ReadMBInfo(mHPitchDown)
                tb_mHPitchDown.Text = RInfo.rKeyOut
                ' Pitch and roll both fill in a missing binding and mirror a read axis. The later
                ' read of each pair is the one whose mirror stays.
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
                RInfo.ReadMBInfo(mHToggleChaseCamera)
                tb_mHToggleChaseCamera.Text = RInfo.rKeyOut
                RInfo.ReadMBInfo(mHFreeLookHold)
                tb_mHFreelookHold.Text = RInfo.rKeyOut
                ' The helicopter free-look hold falls back to RMB. The four free-look directions
                ' fall back to axes but, unlike the jet group, have no mirror step.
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
                RInfo.ReadMBInfo(mHFire)
                tb_mHFire.Text = RInfo.rKeyOut
                ' Helicopter fire falls back to LMB. The other helicopter mouse bindings,
                ' including the seat bindings, show rKeyOut unchanged.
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
            '***************************************************
            '
            '  Communications Tab Settings
            '
            '***************************************************
            Try
                ' Communication keys each fall back to one letter, except the scoreboard, which
                ' falls back to TAB. They are read in the order they appear on the tab.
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
                ' The menu binding has no default, unlike the other communication keys.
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
            '***************************************************
            '
            '  Advanced Tab Settings
            '
            '***************************************************
            Try
                ' The Advanced tab checkboxes use ReadUserCBInfo, not the ReadCBInfo used on the
                ' other tabs, and return their state through the same rcbOut field.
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
        Catch ex As Exception
            ' Shown only when a statement outside the inner Try blocks throws, which in practice
            ' means the ConfigFile read. In that case no tab was filled. bt_Reset is visible only
            ' when ConfigFileBackup exists.
            MessageBox.Show("Error Config file not loading correctly. If you made a backup click reset button at the buttom.", "Error - Config Read Error")
        End Try
        '***************************************************
        '
        '  Profiles List Box Settings
        '
        '***************************************************
        Try
            ' The profile list is loaded outside the config Try, so it still fills when the config
            ' file failed to load.
            Dim profilesList As String
            ' The path is built from the user's Documents folder plus a fixed relative path to a
            ' file named Profiles, not a folder. A missing file makes the StreamReader throw, and
            ' the empty Catch leaves the list box as it was.
            profilesList = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\Battlefield 3\settings\Profiles"
            Dim InputProfiles As New StreamReader(profilesList)
            ' Peek returns -1 at the end of the stream, so the loop stops after the last line. A
            ' file with no text adds nothing.
            While InputProfiles.Peek > -1
                ' Each line becomes one list entry exactly as read, so blank lines and repeated
                ' names appear as entries too. Items are not cleared first, so they add to
                ' anything already in the list.
                ListBoxProfile.Items.Add(InputProfiles.ReadLine)
            End While
            InputProfiles.Close()
        Catch ex As Exception
        End Try
        Try
            ' Applies the saved 5.1 preference only after the sound-system block near the top has
            ' run against the form's starting check state.
            cb_FivePointOne.CheckState = My.Settings.FivePointone
            ' Writes hFOV a second time, after every config read, so the saved preference is what
            ' cmb_hFOV finally shows.
            cmb_hFOV.Text = My.Settings.hFOV
        Catch ex As Exception
            'Do Nothing
        End Try
    End Sub
End Class
