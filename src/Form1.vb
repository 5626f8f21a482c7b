Imports System.Net
Imports System.IO

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents makes each control reachable from any code in the same assembly, for
    ''' example as Form1.tb_Width. It also attaches every method declared with a Handles clause on
    ''' the field, such as Handles tb_Width.TextChanged, whenever a control is assigned to the
    ''' field. Reassigning the field detaches those handlers from the old control and attaches them
    ''' to the new one, so a control swapped in code keeps its event wiring. By name this box goes
    ''' with dWidth, which holds the key text GstRender.ResolutionWidth.
    ''' </summary>
    Friend WithEvents tb_Width As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Label names carry only a number, and the numbers are not in order: Label11, Label21 and
    ''' Label31 sit side by side. To find the label beside a given box, use its text or its position
    ''' in the designer, not its number.
    ''' </summary>
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' TabControl1 and TabControl2 are separate controls. A TabPage such as TabPage7 or TabPage9
    ''' shows only on the control whose TabPages collection holds it, and its number says nothing
    ''' about its place among the tabs.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The infantry grid has three boxes per action, named tb_k, tb_m and tb_j followed by the
    ''' action. The class declares a k and an m string field for each infantry action, but no
    ''' infantry field with a j prefix.
    ''' </summary>
    Friend WithEvents tb_kReload As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each k box goes with the string field of the same name minus tb_. For example, tb_kZoom goes
    ''' with kZoom, whose key text ends in .0, and mZoom holds the same key ending in .1. The k and
    ''' m columns are therefore two slots of one action under one key stem.
    ''' </summary>
    Friend WithEvents tb_kZoom As System.Windows.Forms.TextBox
    Friend WithEvents tb_kFire As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This box goes with kCrouchProneHold. The compiler ignores the different capital H, but a
    ''' case-sensitive text search for one name will not find the other, so search without regard to
    ''' case when renaming either one.
    ''' </summary>
    Friend WithEvents tb_kCrouchPronehold As System.Windows.Forms.TextBox
    Friend WithEvents tb_kProne As System.Windows.Forms.TextBox
    Friend WithEvents tb_kCrouchToggle As System.Windows.Forms.TextBox
    Friend WithEvents tb_kCrouchHold As System.Windows.Forms.TextBox
    Friend WithEvents tb_kSteadyScope As System.Windows.Forms.TextBox
    Friend WithEvents tb_kSprintHold As System.Windows.Forms.TextBox
    Friend WithEvents tb_kParachute As System.Windows.Forms.TextBox
    Friend WithEvents tb_kJump As System.Windows.Forms.TextBox
    Friend WithEvents tb_kLookRight As System.Windows.Forms.TextBox
    Friend WithEvents tb_kLookLeft As System.Windows.Forms.TextBox
    ''' <summary>
    ''' tb_kLookdown and tb_kLookup go with kLookDown and kLookUp, which capitalise Down and Up.
    ''' Like the crouch pair, they match for the compiler but not for a case-sensitive search.
    ''' </summary>
    Friend WithEvents tb_kLookdown As System.Windows.Forms.TextBox
    Friend WithEvents tb_kLookup As System.Windows.Forms.TextBox
    Friend WithEvents tb_kLeft As System.Windows.Forms.TextBox
    Friend WithEvents tb_kRight As System.Windows.Forms.TextBox
    Friend WithEvents tb_kBackward As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Visual Basic ignores case in identifiers, so tb_KForward and tb_kForward are the same name.
    ''' A second declaration that differs only in case fails to compile. The same applies to
    ''' tb_KVSwitchWeapon, the tb_kv names and tb_JVToggleChaseCamera.
    ''' </summary>
    Friend WithEvents tb_KForward As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    ''' <summary>
    ''' The key for this box, GstKeyBinding.OnFoot.VehicleSeat1.0, sits in the OnFoot group. It is
    ''' separate from the VehicleSeat1 keys in the Vehicle and Heli groups, which belong to their
    ''' own fields.
    ''' </summary>
    Friend WithEvents tb_kVehicleSeat1 As System.Windows.Forms.TextBox
    Friend WithEvents tb_kChangeVehicleSeat As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The k fields declare EnterExitVehicle before ChangeVehicleSeat, and the m fields reverse the
    ''' two. The order of field declarations has no effect on the values they hold.
    ''' </summary>
    Friend WithEvents tb_kEnterExitVehicle As System.Windows.Forms.TextBox
    Friend WithEvents tb_kInteract As System.Windows.Forms.TextBox
    ''' <summary>
    ''' tb_kToggleGadget2 is declared before tb_kToggleGadget1. Declaration order of WithEvents
    ''' fields sets neither layout nor tab order; those come from each control's Location and
    ''' TabIndex properties.
    ''' </summary>
    Friend WithEvents tb_kToggleGadget2 As System.Windows.Forms.TextBox
    Friend WithEvents tb_kToggleGadget1 As System.Windows.Forms.TextBox
    Friend WithEvents tb_kToggleUnderslungWeapon As System.Windows.Forms.TextBox
    Friend WithEvents tb_kTogglePrimaryWeapon As System.Windows.Forms.TextBox
    Friend WithEvents tb_kToggleWeaponLight As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This box goes with kCycleFireMode, which is another pair that differs only in the case of
    ''' one letter, here the M.
    ''' </summary>
    Friend WithEvents tb_kCycleFiremode As System.Windows.Forms.TextBox
    Friend WithEvents tb_kThrowGrenade As System.Windows.Forms.TextBox
    Friend WithEvents tb_kMeleeAttack As System.Windows.Forms.TextBox
    Friend WithEvents tb_kSelectKnife As System.Windows.Forms.TextBox
    Friend WithEvents tb_kSelectGrenade As System.Windows.Forms.TextBox
    Friend WithEvents tb_kSelectGadget2 As System.Windows.Forms.TextBox

    ' Set Default Folder Paths etc
    Dim ConfigDir As String

    ''' <summary>
    ''' Dim at class level makes these path fields Private, and they are Nothing until assigned.
    ''' Concatenation with &amp; treats Nothing as an empty string, so a path built too early loses
    ''' that part silently instead of failing. For example, if GameDir is still Nothing, GameDir
    ''' &amp; "\bin" gives "\bin", which resolves against the root of the current drive.
    ''' </summary>
    Dim GameStartx64 As String
    ''' <summary>
    ''' Field initializers like this run once, in declaration order, when the form is constructed,
    ''' so the path is fixed then and does not follow a later change of install folder. On 64-bit
    ''' Windows, SpecialFolder.ProgramFiles depends on the process: a 32-bit process gets the x86
    ''' Program Files folder and a 64-bit process gets the plain one. The same source can therefore
    ''' point at different folders depending on the build target. GameStartx64 and GameDirx86 start
    ''' as Nothing and are not derived from either.
    ''' </summary>
    Dim GameStart As String = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles) + "\Origin Games\Battlefield 3\bf3.exe"
    ''' <summary>
    ''' This is ConfigFile's path with _Backup appended, so the backup and the profile share one
    ''' settings folder. Each of the two fields calls GetFolderPath on its own, and that matters
    ''' here. This initializer runs before ConfigFile's, so if it were written as ConfigFile +
    ''' "_Backup" it would read Nothing. Because string + treats Nothing as empty, the result would
    ''' be just "_Backup", a relative name resolved against the current directory.
    ''' </summary>
    Dim ConfigFileBackup As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\Battlefield 3\settings\PROF_SAVE_profile_Backup"
    ''' <summary>
    ''' GameDirx86 and GameDir have no initializer. Unlike GameStart and UserConfig, they hold only
    ''' what code assigns to them after construction.
    ''' </summary>
    Dim GameDirx86 As String
    Dim GameDir As String
    ''' <summary>
    ''' The Documents folder is per user, so each Windows account resolves its own profile path. The
    ''' file name has no extension, and the File methods do not add one, so a file of the same name
    ''' with an extension would not match.
    ''' </summary>
    Dim ConfigFile As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\Battlefield 3\settings\PROF_SAVE_profile"
    ''' <summary>
    ''' UserConfig is built from the same Program Files root as GameStart, so it points at a file
    ''' beside the executable named there. The two paths agree only while both literals name the
    ''' same folder. Writing under Program Files normally needs administrator rights, while the
    ''' profile paths under Documents do not.
    ''' </summary>
    Dim UserConfig As String = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles) + "\Origin Games\Battlefield 3\user.cfg"

    ''' <summary>
    ''' This is a separate dialog from FolderBrowserDialog1, and the same SelectedPath rule applies.
    ''' It stays Nothing until an instance is created. FolderBrowserDialog is IDisposable, so an
    ''' instance created here is released only when Dispose is called on it.
    ''' </summary>
    Dim folderDlg As FolderBrowserDialog
    ''' <summary>
    ''' These are fields rather than locals, so they stay reachable after the method that sets them
    ''' returns. An HttpWebResponse and its StreamReader hold the connection and stream open until
    ''' closed or disposed. While a response stays open it occupies one of the limited per-host
    ''' connections, so later requests to the same host can wait. GetResponse throws WebException on
    ''' an HTTP error status and when no network is available.
    ''' </summary>
    Dim request As HttpWebRequest
    ''' <summary>
    ''' When a StreamReader wraps a response stream, disposing the reader also closes that stream,
    ''' and closing the response stream is enough to release the connection back to the pool.
    ''' </summary>
    Dim response As HttpWebResponse
    ''' <summary>
    ''' A StreamReader created without an explicit encoding reads UTF-8 unless a byte order mark at
    ''' the start names another encoding.
    ''' </summary>
    Dim sr As StreamReader

    ''' <summary>
    ''' Both versions are kept as text and compared as Version values, so "1.10" is newer than
    ''' "1.9".
    ''' </summary>
    Friend newestversion As String
    ''' <summary>
    ''' When text becomes a Version, it must have two to four dot-separated integers. "2" alone
    ''' throws ArgumentException, and parts left out count as -1, so 1.2 compares as less than
    ''' 1.2.0.
    ''' </summary>
    Friend Currentversion As String

    ' Default values for settings
    Dim dWidth As String = "GstRender.ResolutionWidth"
    ''' <summary>
    ''' Each default is held as a String, even though most of them feed numeric or Boolean controls,
    ''' so every use needs a conversion. A non-numeric value makes CInt throw InvalidCastException
    ''' and Integer.Parse throw FormatException. A value beyond the Integer range, such as
    ''' "99999999999", throws OverflowException.
    ''' </summary>
    Dim dHeight As String = "GstRender.ResolutionHeight"
    ''' <summary>
    ''' Each d field holds a key name in group.setting form, here GstRender.FieldOfView, and not a
    ''' number. The setting's value is stored in the profile under that name.
    ''' </summary>
    Dim dFOV As String = "GstRender.FieldOfView"
    Dim dFullscreen As String = "GstRender.FullscreenEnabled"
    ''' <summary>
    ''' GstRender.VSyncEnabled is a separate key from RenderDevice.VSyncEnable in
    ''' aDeviceVSyncEnable. They differ in group and in the final d, so both are declared and
    ''' neither stands in for the other.
    ''' </summary>
    Dim dVSync As String = "GstRender.VSyncEnabled"
    ''' <summary>
    ''' GstRender, GstInput and GstAudio are the three prefixes the d fields use. Keys are grouped
    ''' by that prefix, so the joystick dead zone and mouse settings share GstInput.
    ''' </summary>
    Dim dDeadZone As String = "GstInput.JoystickDeadZone"
    Dim dStereoMode As String = "GstAudio.StereoMode"
    Dim dTextureQuality As String = "GstRender.TextureQuality"
    Dim dShadowQuality As String = "GstRender.ShadowQuality"
    Dim dEffectsQuality As String = "GstRender.EffectsQuality"
    Dim dMeshQuality As String = "GstRender.MeshQuality"
    Dim dTerrainQuality As String = "GstRender.TerrainQuality"
    Dim dUndergrowthQuality As String = "GstRender.UndergrowthQuality"
    Dim dAntiAliasingDeferred As String = "GstRender.AntiAliasingDeferred"
    Dim dAntiAliasingPost As String = "GstRender.AntiAliasingPost"
    ''' <summary>
    ''' Motion blur has two keys here, GstRender.MotionBlurEnabled and WorldRender.MotionBlurEnable
    ''' in aMotionBlurEnable, each held in its own field.
    ''' </summary>
    Dim dMotionBlurEnabled As String = "GstRender.MotionBlurEnabled"
    Dim dAnisotropicFilter As String = "GstRender.AnisotropicFilter"
    Dim dAmbientOcclusion As String = "GstRender.AmbientOcclusion"
    Dim dTransparentShadows As String = "GstRender.TransparentShadows"
    Dim dEnlighten As String = "GstRender.Enlighten"
    Dim dOverallGraphicsQuality As String = "GstRender.OverallGraphicsQuality"
    Dim dMouseRawInput As String = "GstInput.MouseRawInput"
    Dim dHoldButtonToZoom As String = "GstInput.HoldButtonToZoom"
    Dim dVibration As String = "GstInput.Vibration"
    Dim dMouseSensitivity As String = "GstInput.MouseSensitivity"
    ''' <summary>
    ''' The field drops the word Invert that the key GstInput.InvertVerticalLook carries, and
    ''' dVerticalFlight does the same. When tracing a setting, search for the key text rather than
    ''' the field name.
    ''' </summary>
    Dim dVerticalLook As String = "GstInput.InvertVerticalLook"
    Dim dVerticalFlight As String = "GstInput.InvertVerticalFlight"
    ''' <summary>
    ''' The field name and the key GstAudio.SoundSystem share no word, so this is one field that
    ''' only its key text can identify.
    ''' </summary>
    Dim dYourSurroundSound As String = "GstAudio.SoundSystem"
    Dim dBrightness As String = "GstRender.Brightness"
    Dim dContrast As String = "GstRender.Contrast"
    Dim dDialogueVolume As String = "GstAudio.DialogueVolume"
    Dim dMusicVolume As String = "GstAudio.MusicVolume"
    ''' <summary>
    ''' This key puts the same words in a different order, GstInput.VehicleMouseSensitivity, so
    ''' neither a search for MouseSensitivityVehicle nor one for VehicleMouseSensitivity finds both
    ''' the field and the key.
    ''' </summary>
    Dim dMouseSensitivityVehicle As String = "GstInput.VehicleMouseSensitivity"
    ''' <summary>
    ''' The field spells JoyStick with a capital S and the key spells JoystickSensitivity. Because
    ''' identifiers ignore case, dJoystickSensitivity refers to this same field, but the key text
    ''' keeps its lowercase s.
    ''' </summary>
    Dim dJoyStickSensitivity As String = "GstInput.JoystickSensitivity"

    ' Pull strings from Setting Class

    Dim kbInfo As New Keyboardinfo
    ''' <summary>
    ''' These helper objects are created with the form, one of each for all reads and writes.
    ''' </summary>
    Dim mbInfo As New MouseInfo
    Dim RInfo As New Reader
    Dim WInfo As New Writer
    ''' <summary>
    ''' lrInfo has no initializer, unlike the helper objects above, so it is Nothing until assigned.
    ''' While it is Nothing, String.IsNullOrEmpty returns True for it, and a member call such as
    ''' lrInfo.Trim throws NullReferenceException.
    ''' </summary>
    Dim lrInfo As String

    ' Define Strings for Configs
    Dim kForward As String = "GstKeyBinding.OnFoot.Forward.0"
    ''' <summary>
    ''' There is one String per action per column, named like its box without the tb_ prefix; for
    ''' example, tb_kBackward pairs with kBackward. Each holds the binding's name in the profile.
    ''' </summary>
    Dim kBackward As String = "GstKeyBinding.OnFoot.Backward.0"
    ''' <summary>
    ''' Every key binding string has four dot-separated parts: GstKeyBinding, a group (OnFoot here),
    ''' the action, and a slot number. kRight and mRight share the first three parts and differ only
    ''' in the last character, 0 or 1.
    ''' </summary>
    Dim kRight As String = "GstKeyBinding.OnFoot.Right.0"
    Dim kLeft As String = "GstKeyBinding.OnFoot.Left.0"
    Dim kLookUp As String = "GstKeyBinding.OnFoot.LookUp.0"
    Dim kLookDown As String = "GstKeyBinding.OnFoot.LookDown.0"
    Dim kLookRight As String = "GstKeyBinding.OnFoot.LookRight.0"
    Dim kLookLeft As String = "GstKeyBinding.OnFoot.LookLeft.0"
    Dim kJump As String = "GstKeyBinding.OnFoot.Jump.0"
    Dim kParachute As String = "GstKeyBinding.OnFoot.Parachute.0"
    Dim kSprintHold As String = "GstKeyBinding.OnFoot.SprintHold.0"
    Dim kSteadyScope As String = "GstKeyBinding.OnFoot.SteadyScope.0"
    Dim kCrouchHold As String = "GstKeyBinding.OnFoot.CrouchHold.0"
    Dim kCrouchToggle As String = "GstKeyBinding.OnFoot.CrouchToggle.0"
    Dim kProne As String = "GstKeyBinding.OnFoot.Prone.0"
    Dim kCrouchProneHold As String = "GstKeyBinding.OnFoot.CrouchProneHold.0"
    Dim kFire As String = "GstKeyBinding.OnFoot.Fire.0"
    Dim kZoom As String = "GstKeyBinding.OnFoot.Zoom.0"
    Dim kReload As String = "GstKeyBinding.OnFoot.Reload.0"
    Dim kSwitchInventoryUp As String = "GstKeyBinding.OnFoot.SwitchInventoryUp.0"
    Dim kSwitchInventoryDown As String = "GstKeyBinding.OnFoot.SwitchInventoryDown.0"
    Dim kSelectPrimaryWeapon As String = "GstKeyBinding.OnFoot.SelectPrimaryWeapon.0"
    Dim kSelectSecondaryWeapon As String = "GstKeyBinding.OnFoot.SelectSecondaryWeapon.0"
    Dim kSelectUnderslungWeapon As String = "GstKeyBinding.OnFoot.SelectUnderslungWeapon.0"
    Dim kSelectGadget1 As String = "GstKeyBinding.OnFoot.SelectGadget1.0"
    Dim kSelectGadget2 As String = "GstKeyBinding.OnFoot.SelectGadget2.0"
    Dim kSelectGrenade As String = "GstKeyBinding.OnFoot.SelectGrenade.0"
    Dim kSelectKnife As String = "GstKeyBinding.OnFoot.SelectKnife.0"
    Dim kMeleeAttack As String = "GstKeyBinding.OnFoot.MeleeAttack.0"
    Dim kThrowGrenade As String = "GstKeyBinding.OnFoot.ThrowGrenade.0"
    Dim kCycleFireMode As String = "GstKeyBinding.OnFoot.CycleFireMode.0"
    Dim kToggleWeaponLight As String = "GstKeyBinding.OnFoot.ToggleWeaponLight.0"
    Dim kTogglePrimaryWeapon As String = "GstKeyBinding.OnFoot.TogglePrimaryWeapon.0"
    Dim kToggleUnderslungWeapon As String = "GstKeyBinding.OnFoot.ToggleUnderslungWeapon.0"
    Dim kToggleGadget1 As String = "GstKeyBinding.OnFoot.ToggleGadget1.0"
    Dim kToggleGadget2 As String = "GstKeyBinding.OnFoot.ToggleGadget2.0"
    Dim kInteract As String = "GstKeyBinding.OnFoot.Interact.0"
    Dim kEnterExitVehicle As String = "GstKeyBinding.OnFoot.EnterExitVehicle.0"
    Dim kChangeVehicleSeat As String = "GstKeyBinding.OnFoot.ChangeVehicleSeat.0"
    ''' <summary>
    ''' Seats are numbered 1 to 6 in each of the OnFoot, Vehicle and Heli groups, and each seat has
    ''' a .0 and a .1 string.
    ''' </summary>
    Dim kVehicleSeat1 As String = "GstKeyBinding.OnFoot.VehicleSeat1.0"
    Dim kVehicleSeat2 As String = "GstKeyBinding.OnFoot.VehicleSeat2.0"
    Dim kVehicleSeat3 As String = "GstKeyBinding.OnFoot.VehicleSeat3.0"
    Dim kVehicleSeat4 As String = "GstKeyBinding.OnFoot.VehicleSeat4.0"
    Dim kVehicleSeat5 As String = "GstKeyBinding.OnFoot.VehicleSeat5.0"
    Dim kVehicleSeat6 As String = "GstKeyBinding.OnFoot.VehicleSeat6.0"
    ''' <summary>
    ''' The m OnFoot fields repeat the k OnFoot fields action for action, 45 in each list, with slot
    ''' .1 in place of .0.
    ''' </summary>
    Dim mForward As String = "GstKeyBinding.OnFoot.Forward.1"
    Dim mBackward As String = "GstKeyBinding.OnFoot.Backward.1"
    Dim mRight As String = "GstKeyBinding.OnFoot.Right.1"
    Dim mLeft As String = "GstKeyBinding.OnFoot.Left.1"
    Dim mLookUp As String = "GstKeyBinding.OnFoot.LookUp.1"
    Dim mLookDown As String = "GstKeyBinding.OnFoot.LookDown.1"
    Dim mLookRight As String = "GstKeyBinding.OnFoot.LookRight.1"
    Dim mLookLeft As String = "GstKeyBinding.OnFoot.LookLeft.1"
    Dim mJump As String = "GstKeyBinding.OnFoot.Jump.1"
    Dim mParachute As String = "GstKeyBinding.OnFoot.Parachute.1"
    Dim mSprintHold As String = "GstKeyBinding.OnFoot.SprintHold.1"
    Dim mSteadyScope As String = "GstKeyBinding.OnFoot.SteadyScope.1"
    Dim mCrouchHold As String = "GstKeyBinding.OnFoot.CrouchHold.1"
    Dim mCrouchToggle As String = "GstKeyBinding.OnFoot.CrouchToggle.1"
    Dim mProne As String = "GstKeyBinding.OnFoot.Prone.1"
    Dim mCrouchProneHold As String = "GstKeyBinding.OnFoot.CrouchProneHold.1"
    Dim mFire As String = "GstKeyBinding.OnFoot.Fire.1"
    Dim mZoom As String = "GstKeyBinding.OnFoot.Zoom.1"
    Dim mReload As String = "GstKeyBinding.OnFoot.Reload.1"
    Dim mSwitchInventoryUp As String = "GstKeyBinding.OnFoot.SwitchInventoryUp.1"
    Dim mSwitchInventoryDown As String = "GstKeyBinding.OnFoot.SwitchInventoryDown.1"
    Dim mSelectPrimaryWeapon As String = "GstKeyBinding.OnFoot.SelectPrimaryWeapon.1"
    Dim mSelectSecondaryWeapon As String = "GstKeyBinding.OnFoot.SelectSecondaryWeapon.1"
    Dim mSelectUnderslungWeapon As String = "GstKeyBinding.OnFoot.SelectUnderslungWeapon.1"
    Dim mSelectGadget1 As String = "GstKeyBinding.OnFoot.SelectGadget1.1"
    Dim mSelectGadget2 As String = "GstKeyBinding.OnFoot.SelectGadget2.1"
    Dim mSelectGrenade As String = "GstKeyBinding.OnFoot.SelectGrenade.1"
    Dim mSelectKnife As String = "GstKeyBinding.OnFoot.SelectKnife.1"
    Dim mMeleeAttack As String = "GstKeyBinding.OnFoot.MeleeAttack.1"
    Dim mThrowGrenade As String = "GstKeyBinding.OnFoot.ThrowGrenade.1"
    Dim mCycleFireMode As String = "GstKeyBinding.OnFoot.CycleFireMode.1"
    Dim mToggleWeaponLight As String = "GstKeyBinding.OnFoot.ToggleWeaponLight.1"
    Dim mTogglePrimaryWeapon As String = "GstKeyBinding.OnFoot.TogglePrimaryWeapon.1"
    Dim mToggleUnderslungWeapon As String = "GstKeyBinding.OnFoot.ToggleUnderslungWeapon.1"
    Dim mToggleGadget1 As String = "GstKeyBinding.OnFoot.ToggleGadget1.1"
    Dim mToggleGadget2 As String = "GstKeyBinding.OnFoot.ToggleGadget2.1"
    Dim mInteract As String = "GstKeyBinding.OnFoot.Interact.1"
    ''' <summary>
    ''' Here ChangeVehicleSeat comes before EnterExitVehicle, the reverse of the k fields, which
    ''' leaves every value unchanged.
    ''' </summary>
    Dim mChangeVehicleSeat As String = "GstKeyBinding.OnFoot.ChangeVehicleSeat.1"
    Dim mEnterExitVehicle As String = "GstKeyBinding.OnFoot.EnterExitVehicle.1"
    Dim mVehicleSeat1 As String = "GstKeyBinding.OnFoot.VehicleSeat1.1"
    Dim mVehicleSeat2 As String = "GstKeyBinding.OnFoot.VehicleSeat2.1"
    Dim mVehicleSeat3 As String = "GstKeyBinding.OnFoot.VehicleSeat3.1"
    Dim mVehicleSeat4 As String = "GstKeyBinding.OnFoot.VehicleSeat4.1"
    Dim mVehicleSeat5 As String = "GstKeyBinding.OnFoot.VehicleSeat5.1"
    Dim mVehicleSeat6 As String = "GstKeyBinding.OnFoot.VehicleSeat6.1"
    ''' <summary>
    ''' The V after the k or m prefix marks the Vehicle group, which is also the second part of the
    ''' key. This group has 32 k fields and 32 m fields.
    ''' </summary>
    Dim kVAccelerate As String = "GstKeyBinding.Vehicle.Accelerate.0"
    Dim kVBrakeReverse As String = "GstKeyBinding.Vehicle.BrakeReverse.0"
    Dim kVSteerRight As String = "GstKeyBinding.Vehicle.SteerRight.0"
    Dim kVSteerLeft As String = "GstKeyBinding.Vehicle.SteerLeft.0"
    Dim kVAimUp As String = "GstKeyBinding.Vehicle.AimUp.0"
    Dim kVAimDown As String = "GstKeyBinding.Vehicle.AimDown.0"
    Dim kVAimRight As String = "GstKeyBinding.Vehicle.AimRight.0"
    Dim kVAimLeft As String = "GstKeyBinding.Vehicle.AimLeft.0"
    Dim kVBoostHold As String = "GstKeyBinding.Vehicle.BoostHold.0"
    Dim kVCrawlspeedHold As String = "GstKeyBinding.Vehicle.CrawlspeedHold.0"
    Dim kVToggleChaseCamera As String = "GstKeyBinding.Vehicle.ToggleChaseCamera.0"
    Dim kVFreeLookUp As String = "GstKeyBinding.Vehicle.FreeLookUp.0"
    Dim kVFreeLookDown As String = "GstKeyBinding.Vehicle.FreeLookDown.0"
    Dim kVFreeLookRight As String = "GstKeyBinding.Vehicle.FreeLookRight.0"
    Dim kVFreeLookLeft As String = "GstKeyBinding.Vehicle.FreeLookLeft.0"
    Dim kVFire As String = "GstKeyBinding.Vehicle.Fire.0"
    Dim kVZoom As String = "GstKeyBinding.Vehicle.Zoom.0"
    Dim kVReload As String = "GstKeyBinding.Vehicle.Reload.0"
    ''' <summary>
    ''' kVSwitchWeapon, kJSwitchWeapon and kHSwitchWeapon share the action SwitchWeapon but differ
    ''' in group, so each vehicle type has its own binding under its own key.
    ''' </summary>
    Dim kVSwitchWeapon As String = "GstKeyBinding.Vehicle.SwitchWeapon.0"
    Dim kVSelectPrimaryWeapon As String = "GstKeyBinding.Vehicle.SelectPrimaryWeapon.0"
    Dim kVSelectSecondaryWeapon As String = "GstKeyBinding.Vehicle.SelectSecondaryWeapon.0"
    ''' <summary>
    ''' A field can be renamed without changing its value, but editing the literal changes the key
    ''' itself. SelectTertaryWeapon appears in both the k and m strings, so a change to one literal
    ''' leaves the other as it was.
    ''' </summary>
    Dim kVSelectTertaryWeapon As String = "GstKeyBinding.Vehicle.SelectTertaryWeapon.0"
    Dim kVFireCounterMeasures As String = "GstKeyBinding.Vehicle.FireCounterMeasures.0"
    Dim kVInteract As String = "GstKeyBinding.Vehicle.Interact.0"
    Dim kVEnterExitVehicle As String = "GstKeyBinding.Vehicle.EnterExitVehicle.0"
    ''' <summary>
    ''' The Vehicle and Heli groups call this action SwitchSeat, while OnFoot uses
    ''' ChangeVehicleSeat. These are separate keys, and one field does not stand for the other.
    ''' </summary>
    Dim kVSwitchSeat As String = "GstKeyBinding.Vehicle.SwitchSeat.0"
    Dim kVVehicleSeat1 As String = "GstKeyBinding.Vehicle.VehicleSeat1.0"
    Dim kVVehicleSeat2 As String = "GstKeyBinding.Vehicle.VehicleSeat2.0"
    Dim kVVehicleSeat3 As String = "GstKeyBinding.Vehicle.VehicleSeat3.0"
    Dim kVVehicleSeat4 As String = "GstKeyBinding.Vehicle.VehicleSeat4.0"
    Dim kVVehicleSeat5 As String = "GstKeyBinding.Vehicle.VehicleSeat5.0"
    Dim kVVehicleSeat6 As String = "GstKeyBinding.Vehicle.VehicleSeat6.0"
    Dim mVAccelerate As String = "GstKeyBinding.Vehicle.Accelerate.1"
    Dim mVBrakeReverse As String = "GstKeyBinding.Vehicle.BrakeReverse.1"
    Dim mVSteerRight As String = "GstKeyBinding.Vehicle.SteerRight.1"
    Dim mVSteerLeft As String = "GstKeyBinding.Vehicle.SteerLeft.1"
    Dim mVAimUp As String = "GstKeyBinding.Vehicle.AimUp.1"
    Dim mVAimDown As String = "GstKeyBinding.Vehicle.AimDown.1"
    Dim mVAimRight As String = "GstKeyBinding.Vehicle.AimRight.1"
    Dim mVAimLeft As String = "GstKeyBinding.Vehicle.AimLeft.1"
    Dim mVBoostHold As String = "GstKeyBinding.Vehicle.BoostHold.1"
    Dim mVCrawlspeedHold As String = "GstKeyBinding.Vehicle.CrawlspeedHold.1"
    Dim mVToggleChaseCamera As String = "GstKeyBinding.Vehicle.ToggleChaseCamera.1"
    Dim mVFreeLookUp As String = "GstKeyBinding.Vehicle.FreeLookUp.1"
    Dim mVFreeLookDown As String = "GstKeyBinding.Vehicle.FreeLookDown.1"
    Dim mVFreeLookRight As String = "GstKeyBinding.Vehicle.FreeLookRight.1"
    Dim mVFreeLookLeft As String = "GstKeyBinding.Vehicle.FreeLookLeft.1"
    Dim mVFire As String = "GstKeyBinding.Vehicle.Fire.1"
    Dim mVZoom As String = "GstKeyBinding.Vehicle.Zoom.1"
    Dim mVReload As String = "GstKeyBinding.Vehicle.Reload.1"
    Dim mVSwitchWeapon As String = "GstKeyBinding.Vehicle.SwitchWeapon.1"
    Dim mVSelectPrimaryWeapon As String = "GstKeyBinding.Vehicle.SelectPrimaryWeapon.1"
    Dim mVSelectSecondaryWeapon As String = "GstKeyBinding.Vehicle.SelectSecondaryWeapon.1"
    Dim mVSelectTertaryWeapon As String = "GstKeyBinding.Vehicle.SelectTertaryWeapon.1"
    Dim mVFireCounterMeasures As String = "GstKeyBinding.Vehicle.FireCounterMeasures.1"
    Dim mVInteract As String = "GstKeyBinding.Vehicle.Interact.1"
    Dim mVEnterExitVehicle As String = "GstKeyBinding.Vehicle.EnterExitVehicle.1"
    Dim mVSwitchSeat As String = "GstKeyBinding.Vehicle.SwitchSeat.1"
    Dim mVVehicleSeat1 As String = "GstKeyBinding.Vehicle.VehicleSeat1.1"
    Dim mVVehicleSeat2 As String = "GstKeyBinding.Vehicle.VehicleSeat2.1"
    Dim mVVehicleSeat3 As String = "GstKeyBinding.Vehicle.VehicleSeat3.1"
    Dim mVVehicleSeat4 As String = "GstKeyBinding.Vehicle.VehicleSeat4.1"
    Dim mVVehicleSeat5 As String = "GstKeyBinding.Vehicle.VehicleSeat5.1"
    Dim mVVehicleSeat6 As String = "GstKeyBinding.Vehicle.VehicleSeat6.1"
    ''' <summary>
    ''' The Jet group has 22 actions, each with a k field ending in .0 and an m field ending in .1.
    ''' It has no SwitchSeat or VehicleSeat strings, which the Vehicle and Heli groups do have.
    ''' </summary>
    Dim kJThrottleUp As String = "GstKeyBinding.Jet.ThrottleUp.0"
    Dim kJThrottleDown As String = "GstKeyBinding.Jet.ThrottleDown.0"
    Dim kJYawRight As String = "GstKeyBinding.Jet.YawRight.0"
    Dim kJYawLeft As String = "GstKeyBinding.Jet.YawLeft.0"
    Dim kJPitchDown As String = "GstKeyBinding.Jet.PitchDown.0"
    Dim kJPitchUp As String = "GstKeyBinding.Jet.PitchUp.0"
    Dim kJRollRight As String = "GstKeyBinding.Jet.RollRight.0"
    Dim kJRollLeft As String = "GstKeyBinding.Jet.RollLeft.0"
    ''' <summary>
    ''' AfterBurnerHold appears only among the Jet fields; the Heli fields have no field for it.
    ''' </summary>
    Dim kJAfterBurnerHold As String = "GstKeyBinding.Jet.AfterBurnerHold.0"
    Dim kJToggleChaseCamera As String = "GstKeyBinding.Jet.ToggleChaseCamera.0"
    ''' <summary>
    ''' Jet and Heli both have FreeLookHold plus four FreeLook directions. The Vehicle group has the
    ''' four directions but no FreeLookHold.
    ''' </summary>
    Dim kJFreeLookHold As String = "GstKeyBinding.Jet.FreeLookHold.0"
    Dim kJFreeLookUp As String = "GstKeyBinding.Jet.FreeLookUp.0"
    Dim kJFreeLookDown As String = "GstKeyBinding.Jet.FreeLookDown.0"
    Dim kJFreeLookRight As String = "GstKeyBinding.Jet.FreeLookRight.0"
    Dim kJFreeLookLeft As String = "GstKeyBinding.Jet.FreeLookLeft.0"
    Dim kJFire As String = "GstKeyBinding.Jet.Fire.0"
    Dim kJReload As String = "GstKeyBinding.Jet.Reload.0"
    Dim kJSwitchWeapon As String = "GstKeyBinding.Jet.SwitchWeapon.0"
    Dim kJSelectPrimaryWeapon As String = "GstKeyBinding.Jet.SelectPrimaryWeapon.0"
    Dim kJSelectSecondaryWeapon As String = "GstKeyBinding.Jet.SelectSecondaryWeapon.0"
    Dim kJFireCounterMeasures As String = "GstKeyBinding.Jet.FireCounterMeasures.0"
    Dim kJEnterExitVehicle As String = "GstKeyBinding.Jet.EnterExitVehicle.0"
    Dim mJThrottleUp As String = "GstKeyBinding.Jet.ThrottleUp.1"
    Dim mJThrottleDown As String = "GstKeyBinding.Jet.ThrottleDown.1"
    Dim mJYawRight As String = "GstKeyBinding.Jet.YawRight.1"
    Dim mJYawLeft As String = "GstKeyBinding.Jet.YawLeft.1"
    Dim mJPitchDown As String = "GstKeyBinding.Jet.PitchDown.1"
    Dim mJPitchUp As String = "GstKeyBinding.Jet.PitchUp.1"
    Dim mJRollRight As String = "GstKeyBinding.Jet.RollRight.1"
    Dim mJRollLeft As String = "GstKeyBinding.Jet.RollLeft.1"
    Dim mJAfterBurnerHold As String = "GstKeyBinding.Jet.AfterBurnerHold.1"
    Dim mJToggleChaseCamera As String = "GstKeyBinding.Jet.ToggleChaseCamera.1"
    Dim mJFreeLookHold As String = "GstKeyBinding.Jet.FreeLookHold.1"
    Dim mJFreeLookUp As String = "GstKeyBinding.Jet.FreeLookUp.1"
    Dim mJFreeLookDown As String = "GstKeyBinding.Jet.FreeLookDown.1"
    Dim mJFreeLookRight As String = "GstKeyBinding.Jet.FreeLookRight.1"
    Dim mJFreeLookLeft As String = "GstKeyBinding.Jet.FreeLookLeft.1"
    Dim mJFire As String = "GstKeyBinding.Jet.Fire.1"
    Dim mJReload As String = "GstKeyBinding.Jet.Reload.1"
    Dim mJSwitchWeapon As String = "GstKeyBinding.Jet.SwitchWeapon.1"
    Dim mJSelectPrimaryWeapon As String = "GstKeyBinding.Jet.SelectPrimaryWeapon.1"
    Dim mJSelectSecondaryWeapon As String = "GstKeyBinding.Jet.SelectSecondaryWeapon.1"
    Dim mJFireCounterMeasures As String = "GstKeyBinding.Jet.FireCounterMeasures.1"
    Dim mJEnterExitVehicle As String = "GstKeyBinding.Jet.EnterExitVehicle.1"
    ''' <summary>
    ''' The j Jet fields have no initializer, so each one is Nothing, unlike the k and m Jet fields.
    ''' There are 22 of them, one for each Jet action, in the same order. Code that reads one before
    ''' assigning it sees Nothing: String.IsNullOrEmpty returns True, and a member call such as
    ''' .Length throws NullReferenceException.
    ''' </summary>
    Dim jJThrottleUp As String
    Dim jJThrottleDown As String
    Dim jJYawRight As String
    Dim jJYawLeft As String
    Dim jJPitchDown As String
    Dim jJPitchUp As String
    Dim jJRollRight As String
    Dim jJRollLeft As String
    Dim jJAfterBurnerHold As String
    Dim jJToggleChaseCamera As String
    Dim jJFreeLookHold As String
    Dim jJFreeLookUp As String
    Dim jJFreeLookDown As String
    Dim jJFreeLookRight As String
    Dim jJFreeLookLeft As String
    Dim jJFire As String
    Dim jJReload As String
    Dim jJSwitchWeapon As String
    Dim jJSelectPrimaryWeapon As String
    Dim jJSelectSecondaryWeapon As String
    Dim jJFireCounterMeasures As String
    Dim jJEnterExitVehicle As String
    ''' <summary>
    ''' The Heli group has 28 actions. These are the 22 Jet actions less AfterBurnerHold, plus
    ''' SwitchSeat and six seats: 21 + 1 + 6 = 28.
    ''' </summary>
    Dim kHThrottleUp As String = "GstKeyBinding.Heli.ThrottleUp.0"
    Dim kHThrottleDown As String = "GstKeyBinding.Heli.ThrottleDown.0"
    Dim kHYawRight As String = "GstKeyBinding.Heli.YawRight.0"
    Dim kHYawLeft As String = "GstKeyBinding.Heli.YawLeft.0"
    Dim kHPitchDown As String = "GstKeyBinding.Heli.PitchDown.0"
    Dim kHPitchUp As String = "GstKeyBinding.Heli.PitchUp.0"
    Dim kHRollRight As String = "GstKeyBinding.Heli.RollRight.0"
    Dim kHRollLeft As String = "GstKeyBinding.Heli.RollLeft.0"
    Dim kHToggleChaseCamera As String = "GstKeyBinding.Heli.ToggleChaseCamera.0"
    Dim kHFreeLookHold As String = "GstKeyBinding.Heli.FreeLookHold.0"
    Dim kHFreeLookUp As String = "GstKeyBinding.Heli.FreeLookUp.0"
    Dim kHFreeLookDown As String = "GstKeyBinding.Heli.FreeLookDown.0"
    Dim kHFreeLookRight As String = "GstKeyBinding.Heli.FreeLookRight.0"
    Dim kHFreeLookLeft As String = "GstKeyBinding.Heli.FreeLookLeft.0"
    Dim kHFire As String = "GstKeyBinding.Heli.Fire.0"
    Dim kHReload As String = "GstKeyBinding.Heli.Reload.0"
    Dim kHSwitchWeapon As String = "GstKeyBinding.Heli.SwitchWeapon.0"
    Dim kHSelectPrimaryWeapon As String = "GstKeyBinding.Heli.SelectPrimaryWeapon.0"
    Dim kHSelectSecondaryWeapon As String = "GstKeyBinding.Heli.SelectSecondaryWeapon.0"
    Dim kHFireCounterMeasures As String = "GstKeyBinding.Heli.FireCounterMeasures.0"
    Dim kHEnterExitVehicle As String = "GstKeyBinding.Heli.EnterExitVehicle.0"
    Dim kHSwitchSeat As String = "GstKeyBinding.Heli.SwitchSeat.0"
    Dim kHVehicleSeat1 As String = "GstKeyBinding.Heli.VehicleSeat1.0"
    Dim kHVehicleSeat2 As String = "GstKeyBinding.Heli.VehicleSeat2.0"
    Dim kHVehicleSeat3 As String = "GstKeyBinding.Heli.VehicleSeat3.0"
    Dim kHVehicleSeat4 As String = "GstKeyBinding.Heli.VehicleSeat4.0"
    Dim kHVehicleSeat5 As String = "GstKeyBinding.Heli.VehicleSeat5.0"
    Dim kHVehicleSeat6 As String = "GstKeyBinding.Heli.VehicleSeat6.0"
    ''' <summary>
    ''' The m Heli fields repeat the k Heli fields action for action, with slot .1.
    ''' </summary>
    Dim mHThrottleUp As String = "GstKeyBinding.Heli.ThrottleUp.1"
    Dim mHThrottleDown As String = "GstKeyBinding.Heli.ThrottleDown.1"
    Dim mHYawRight As String = "GstKeyBinding.Heli.YawRight.1"
    Dim mHYawLeft As String = "GstKeyBinding.Heli.YawLeft.1"
    Dim mHPitchDown As String = "GstKeyBinding.Heli.PitchDown.1"
    Dim mHPitchUp As String = "GstKeyBinding.Heli.PitchUp.1"
    Dim mHRollRight As String = "GstKeyBinding.Heli.RollRight.1"
    Dim mHRollLeft As String = "GstKeyBinding.Heli.RollLeft.1"
    Dim mHToggleChaseCamera As String = "GstKeyBinding.Heli.ToggleChaseCamera.1"
    Dim mHFreeLookHold As String = "GstKeyBinding.Heli.FreeLookHold.1"
    Dim mHFreeLookUp As String = "GstKeyBinding.Heli.FreeLookUp.1"
    Dim mHFreeLookDown As String = "GstKeyBinding.Heli.FreeLookDown.1"
    Dim mHFreeLookRight As String = "GstKeyBinding.Heli.FreeLookRight.1"
    Dim mHFreeLookLeft As String = "GstKeyBinding.Heli.FreeLookLeft.1"
    Dim mHFire As String = "GstKeyBinding.Heli.Fire.1"
    Dim mHReload As String = "GstKeyBinding.Heli.Reload.1"
    Dim mHSwitchWeapon As String = "GstKeyBinding.Heli.SwitchWeapon.1"
    Dim mHSelectPrimaryWeapon As String = "GstKeyBinding.Heli.SelectPrimaryWeapon.1"
    Dim mHSelectSecondaryWeapon As String = "GstKeyBinding.Heli.SelectSecondaryWeapon.1"
    Dim mHFireCounterMeasures As String = "GstKeyBinding.Heli.FireCounterMeasures.1"
    Dim mHEnterExitVehicle As String = "GstKeyBinding.Heli.EnterExitVehicle.1"
    Dim mHSwitchSeat As String = "GstKeyBinding.Heli.SwitchSeat.1"
    Dim mHVehicleSeat1 As String = "GstKeyBinding.Heli.VehicleSeat1.1"
    Dim mHVehicleSeat2 As String = "GstKeyBinding.Heli.VehicleSeat2.1"
    Dim mHVehicleSeat3 As String = "GstKeyBinding.Heli.VehicleSeat3.1"
    Dim mHVehicleSeat4 As String = "GstKeyBinding.Heli.VehicleSeat4.1"
    Dim mHVehicleSeat5 As String = "GstKeyBinding.Heli.VehicleSeat5.1"
    Dim mHVehicleSeat6 As String = "GstKeyBinding.Heli.VehicleSeat6.1"
    ''' <summary>
    ''' Like the j Jet fields, these 28 j Heli fields are Nothing at construction and hold text only
    ''' after code assigns it.
    ''' </summary>
    Dim jHThrottleUp As String
    Dim jHThrottleDown As String
    Dim jHYawRight As String
    Dim jHYawLeft As String
    Dim jHPitchDown As String
    Dim jHPitchUp As String
    Dim jHRollRight As String
    Dim jHRollLeft As String
    Dim jHToggleChaseCamera As String
    Dim jHFreeLookHold As String
    Dim jHFreeLookUp As String
    Dim jHFreeLookDown As String
    Dim jHFreeLookRight As String
    Dim jHFreeLookLeft As String
    Dim jHFire As String
    Dim jHReload As String
    Dim jHSwitchWeapon As String
    Dim jHSelectPrimaryWeapon As String
    Dim jHSelectSecondaryWeapon As String
    Dim jHFireCounterMeasures As String
    Dim jHEnterExitVehicle As String
    Dim jHSwitchSeat As String
    Dim jHVehicleSeat1 As String
    Dim jHVehicleSeat2 As String
    Dim jHVehicleSeat3 As String
    Dim jHVehicleSeat4 As String
    Dim jHVehicleSeat5 As String
    Dim jHVehicleSeat6 As String
    ''' <summary>
    ''' The Common group has nine actions. Only the k fields carry key text here; the m and j Common
    ''' fields both start as Nothing. In every other group the m field holds the .1 key.
    ''' </summary>
    Dim kCScoreBoard As String = "GstKeyBinding.Common.ScoreBoard.0"
    ''' <summary>
    ''' Field names ignore case, but string content does not. The key text keeps Chatall with a
    ''' lowercase a beside ChatTeam and ChatSquad, and any case-sensitive comparison sees it exactly
    ''' as written.
    ''' </summary>
    Dim kCChatall As String = "GstKeyBinding.Common.Chatall.0"
    Dim kCChatTeam As String = "GstKeyBinding.Common.ChatTeam.0"
    Dim kCChatSquad As String = "GstKeyBinding.Common.ChatSquad.0"
    Dim kCSpotCommunications As String = "GstKeyBinding.Common.SpotCommunications.0"
    Dim kCMenu As String = "GstKeyBinding.Common.Menu.0"
    Dim kCFullMap As String = "GstKeyBinding.Common.FullMap.0"
    Dim kCZoomMiniMap As String = "GstKeyBinding.Common.ZoomMiniMap.0"
    Dim kCToggleChat As String = "GstKeyBinding.Common.ToggleChat.0"
    ''' <summary>
    ''' Unlike the m fields of the other groups, the m Common fields start as Nothing rather than
    ''' holding a .1 key.
    ''' </summary>
    Dim mCScoreBoard As String
    Dim mCChatall As String
    Dim mCChatTeam As String
    Dim mCChatSquad As String
    Dim mCSpotCommunications As String
    Dim mCMenu As String
    ''' <summary>
    ''' This field is named mCcFullMap. Its k and j counterparts are kCFullMap and jCFullMap, and
    ''' its box is tb_mCFullMap.
    ''' </summary>
    Dim mCcFullMap As String
    Dim mCZoomMiniMap As String
    Dim mCToggleChat As String
    ''' <summary>
    ''' The j Common fields mirror the k Common names one for one and all start as Nothing.
    ''' </summary>
    Dim jCScoreBoard As String
    Dim jCChatall As String
    Dim jCChatTeam As String
    Dim jCChatSquad As String
    Dim jCSpotCommunications As String
    Dim jCMenu As String
    Dim jCFullMap As String
    Dim jCZoomMiniMap As String
    Dim jCToggleChat As String
    ''' <summary>
    ''' By name, the a fields match the checkboxes cb_DrawFPS, cb_TrippleBufferingEnable, cb_FXAA,
    ''' cb_DX11, cb_PerfOverlayEnable, cb_DynamicAO, cb_DeviceVSyncEnable and cb_MotionBlurEnable.
    ''' aMaxVariableFps has no checkbox declared.
    ''' </summary>
    Dim aDrawFPS As String = "PerfOverlay.DrawFps"
    ''' <summary>
    ''' The a keys take another form: a group such as RenderDevice, PostProcess, PerfOverlay or
    ''' WorldRender, then a setting, with no Gst prefix and no slot number. This field spells
    ''' Tripple, but its key text is TripleBufferingEnable, so search for the key text when tracing
    ''' it.
    ''' </summary>
    Dim aTrippleBufferingEnable As String = "RenderDevice.TripleBufferingEnable"
    Dim aFxaaEnable As String = "PostProcess.FxaaEnable"
    ''' <summary>
    ''' The field name ends in Enable, but the key RenderDevice.Dx11Enabled ends in Enabled.
    ''' </summary>
    Dim aDx11Enable As String = "RenderDevice.Dx11Enabled"
    ''' <summary>
    ''' The keys of this field and aDrawFPS share the PerfOverlay group, as PerfOverlay.Enable and
    ''' PerfOverlay.DrawFps.
    ''' </summary>
    Dim aPerfOverLayEnable As String = "PerfOverlay.Enable"
    Dim aDynamicAOEnable As String = "PostProcess.DynamicAOEnable"
    Dim aDeviceVSyncEnable As String = "RenderDevice.VSyncEnable"
    Dim aMotionBlurEnable As String = "WorldRender.MotionBlurEnable"
    ''' <summary>
    ''' aMaxVariableFps is the one a field without an initializer. It is Nothing while the other
    ''' eight a fields hold key text.
    ''' </summary>
    Dim aMaxVariableFps As String
    ''' <summary>
    ''' The ca fields repeat the a names one for one, with nine in each list.
    ''' </summary>
    Dim caDrawFPS As String
    ''' <summary>
    ''' All nine ca fields start as Nothing, so a ca field holds data only after code assigns it. In
    ''' VB, comparing one with = "" gives True while it is Nothing, because = treats Nothing as an
    ''' empty string; use Is Nothing to tell an unassigned field from an empty one.
    ''' </summary>
    Dim caTrippleBufferingEnable As String
    Dim caFxaaEnable As String
    Dim caDx11Enable As String
    Dim caPerfOverLayEnable As String
    Dim caDynamicAOEnable As String
    Dim caDeviceVSyncEnable As String
    Dim caMotionBlurEnable As String
    ''' <summary>
    ''' caMaxVariableFps goes with aMaxVariableFps. Both start as Nothing, so this pair holds no key
    ''' text when the form is constructed.
    ''' </summary>
    Dim caMaxVariableFps As String
End Class
