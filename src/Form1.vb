Imports System.Net
Imports System.IO

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents tb_Width As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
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
    Friend WithEvents tb_kZoom As System.Windows.Forms.TextBox
    Friend WithEvents tb_kFire As System.Windows.Forms.TextBox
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
    Friend WithEvents tb_kVehicleSeat1 As System.Windows.Forms.TextBox
    Friend WithEvents tb_kChangeVehicleSeat As System.Windows.Forms.TextBox
    Friend WithEvents tb_kEnterExitVehicle As System.Windows.Forms.TextBox
    Friend WithEvents tb_kInteract As System.Windows.Forms.TextBox
    Friend WithEvents tb_kToggleGadget2 As System.Windows.Forms.TextBox
    Friend WithEvents tb_kToggleGadget1 As System.Windows.Forms.TextBox
    Friend WithEvents tb_kToggleUnderslungWeapon As System.Windows.Forms.TextBox
    Friend WithEvents tb_kTogglePrimaryWeapon As System.Windows.Forms.TextBox
    Friend WithEvents tb_kToggleWeaponLight As System.Windows.Forms.TextBox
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
    Dim GameStart As String
    Dim ConfigFileBackup As String
    Dim GameDirx86 As String
    Dim GameDir As String
    Dim ConfigFile As String
    Dim UserConfig As String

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
    Dim response As HttpWebResponse
    Dim sr As StreamReader

    ''' <summary>
    ''' Both versions are Strings, and string comparison works character by character. So "1.10"
    ''' sorts before "1.9", and "1.0" and "1.0 " are not equal.
    ''' </summary>
    Dim newestversion As String
    Dim Currentversion As String

    ' Default values for settings
    Dim dWidth As String
    ''' <summary>
    ''' Each default is held as a String, even though most of them feed numeric or Boolean controls,
    ''' so every use needs a conversion. A non-numeric value makes CInt throw InvalidCastException
    ''' and Integer.Parse throw FormatException. A value beyond the Integer range, such as
    ''' "99999999999", throws OverflowException.
    ''' </summary>
    Dim dHeight As String
    Dim dFOV As String
    Dim dFullscreen As String
    Dim dVSync As String
    Dim dDeadZone As String
    Dim dStereoMode As String
    Dim dTextureQuality As String
    Dim dShadowQuality As String
    Dim dEffectsQuality As String
    Dim dMeshQuality As String
    Dim dTerrainQuality As String
    Dim dUndergrowthQuality As String
    Dim dAntiAliasingDeferred As String
    Dim dAntiAliasingPost As String
    Dim dMotionBlurEnabled As String
    Dim dAnisotropicFilter As String
    Dim dAmbientOcclusion As String
    Dim dTransparentShadows As String
    Dim dEnlighten As String
    Dim dOverallGraphicsQuality As String
    Dim dMouseRawInput As String
    Dim dHoldButtonToZoom As String
    Dim dVibration As String
    Dim dMouseSensitivity As String
    Dim dVerticalLook As String
    Dim dVerticalFlight As String
    Dim dYourSurroundSound As String
    Dim dBrightness As String
    Dim dContrast As String
    Dim dDialogueVolume As String
    Dim dMusicVolume As String
    Dim dMouseSensitivityVehicle As String
    Dim dJoyStickSensitivity As String

    ' Pull strings from Setting Class

    Dim kbInfo As Keyboardinfo
    ''' <summary>
    ''' These helper objects are Nothing until assigned. Calling a member on one before then raises
    ''' NullReferenceException.
    ''' </summary>
    Dim mbInfo As MouseInfo
    Dim RInfo As Reader
    Dim WInfo As Writer
    Dim lrInfo As String

    ' Define Strings for Configs
    Dim kForward As String
    ''' <summary>
    ''' There is one String per action per column, named like its box without the tb_ prefix; for
    ''' example, tb_kBackward pairs with kBackward. All of them are Nothing until set. Assigning
    ''' Nothing to TextBox.Text leaves the box empty rather than throwing.
    ''' </summary>
    Dim kBackward As String
    Dim kRight As String
    Dim kLeft As String
    Dim kLookUp As String
    Dim kLookDown As String
    Dim kLookRight As String
    Dim kLookLeft As String
    Dim kJump As String
    Dim kParachute As String
    Dim kSprintHold As String
    Dim kSteadyScope As String
    Dim kCrouchHold As String
    Dim kCrouchToggle As String
    Dim kProne As String
    Dim kCrouchProneHold As String
    Dim kFire As String
    Dim kZoom As String
    Dim kReload As String
    Dim kSwitchInventoryUp As String
    Dim kSwitchInventoryDown As String
    Dim kSelectPrimaryWeapon As String
    Dim kSelectSecondaryWeapon As String
    Dim kSelectUnderslungWeapon As String
    Dim kSelectGadget1 As String
    Dim kSelectGadget2 As String
    Dim kSelectGrenade As String
    Dim kSelectKnife As String
    Dim kMeleeAttack As String
    Dim kThrowGrenade As String
    Dim kCycleFireMode As String
    Dim kToggleWeaponLight As String
    Dim kTogglePrimaryWeapon As String
    Dim kToggleUnderslungWeapon As String
    Dim kToggleGadget1 As String
    Dim kToggleGadget2 As String
    Dim kInteract As String
    Dim kEnterExitVehicle As String
    Dim kChangeVehicleSeat As String
    Dim kVehicleSeat1 As String
    Dim kVehicleSeat2 As String
    Dim kVehicleSeat3 As String
    Dim kVehicleSeat4 As String
    Dim kVehicleSeat5 As String
    Dim kVehicleSeat6 As String
    Dim mForward As String
    Dim mBackward As String
    Dim mRight As String
    Dim mLeft As String
    Dim mLookUp As String
    Dim mLookDown As String
    Dim mLookRight As String
    Dim mLookLeft As String
    Dim mJump As String
    Dim mParachute As String
    Dim mSprintHold As String
    Dim mSteadyScope As String
    Dim mCrouchHold As String
    Dim mCrouchToggle As String
    Dim mProne As String
    Dim mCrouchProneHold As String
    Dim mFire As String
    Dim mZoom As String
    Dim mReload As String
    Dim mSwitchInventoryUp As String
    Dim mSwitchInventoryDown As String
    Dim mSelectPrimaryWeapon As String
    Dim mSelectSecondaryWeapon As String
    Dim mSelectUnderslungWeapon As String
    Dim mSelectGadget1 As String
    Dim mSelectGadget2 As String
    Dim mSelectGrenade As String
    Dim mSelectKnife As String
    Dim mMeleeAttack As String
    Dim mThrowGrenade As String
    Dim mCycleFireMode As String
    Dim mToggleWeaponLight As String
    Dim mTogglePrimaryWeapon As String
    Dim mToggleUnderslungWeapon As String
    Dim mToggleGadget1 As String
    Dim mToggleGadget2 As String
    Dim mInteract As String
    Dim mChangeVehicleSeat As String
    Dim mEnterExitVehicle As String
    Dim mVehicleSeat1 As String
    Dim mVehicleSeat2 As String
    Dim mVehicleSeat3 As String
    Dim mVehicleSeat4 As String
    Dim mVehicleSeat5 As String
    Dim mVehicleSeat6 As String
    Dim kVAccelerate As String
    Dim kVBrakeReverse As String
    Dim kVSteerRight As String
    Dim kVSteerLeft As String
    Dim kVAimUp As String
    Dim kVAimDown As String
    Dim kVAimRight As String
    Dim kVAimLeft As String
    Dim kVBoostHold As String
    Dim kVCrawlspeedHold As String
    Dim kVToggleChaseCamera As String
    Dim kVFreeLookUp As String
    Dim kVFreeLookDown As String
    Dim kVFreeLookRight As String
    Dim kVFreeLookLeft As String
    Dim kVFire As String
    Dim kVZoom As String
    Dim kVReload As String
    Dim kVSwitchWeapon As String
    Dim kVSelectPrimaryWeapon As String
    Dim kVSelectSecondaryWeapon As String
    Dim kVSelectTertaryWeapon As String
    Dim kVFireCounterMeasures As String
    Dim kVInteract As String
    Dim kVEnterExitVehicle As String
    Dim kVSwitchSeat As String
    Dim kVVehicleSeat1 As String
    Dim kVVehicleSeat2 As String
    Dim kVVehicleSeat3 As String
    Dim kVVehicleSeat4 As String
    Dim kVVehicleSeat5 As String
    Dim kVVehicleSeat6 As String
    Dim mVAccelerate As String
    Dim mVBrakeReverse As String
    Dim mVSteerRight As String
    Dim mVSteerLeft As String
    Dim mVAimUp As String
    Dim mVAimDown As String
    Dim mVAimRight As String
    Dim mVAimLeft As String
    Dim mVBoostHold As String
    Dim mVCrawlspeedHold As String
    Dim mVToggleChaseCamera As String
    Dim mVFreeLookUp As String
    Dim mVFreeLookDown As String
    Dim mVFreeLookRight As String
    Dim mVFreeLookLeft As String
    Dim mVFire As String
    Dim mVZoom As String
    Dim mVReload As String
    Dim mVSwitchWeapon As String
    Dim mVSelectPrimaryWeapon As String
    Dim mVSelectSecondaryWeapon As String
    Dim mVSelectTertaryWeapon As String
    Dim mVFireCounterMeasures As String
    Dim mVInteract As String
    Dim mVEnterExitVehicle As String
    Dim mVSwitchSeat As String
    Dim mVVehicleSeat1 As String
    Dim mVVehicleSeat2 As String
    Dim mVVehicleSeat3 As String
    Dim mVVehicleSeat4 As String
    Dim mVVehicleSeat5 As String
    Dim mVVehicleSeat6 As String
    Dim kJThrottleUp As String
    Dim kJThrottleDown As String
    Dim kJYawRight As String
    Dim kJYawLeft As String
    Dim kJPitchDown As String
    Dim kJPitchUp As String
    Dim kJRollRight As String
    Dim kJRollLeft As String
    Dim kJAfterBurnerHold As String
    Dim kJToggleChaseCamera As String
    Dim kJFreeLookHold As String
    Dim kJFreeLookUp As String
    Dim kJFreeLookDown As String
    Dim kJFreeLookRight As String
    Dim kJFreeLookLeft As String
    Dim kJFire As String
    Dim kJReload As String
    Dim kJSwitchWeapon As String
    Dim kJSelectPrimaryWeapon As String
    Dim kJSelectSecondaryWeapon As String
    Dim kJFireCounterMeasures As String
    Dim kJEnterExitVehicle As String
    Dim mJThrottleUp As String
    Dim mJThrottleDown As String
    Dim mJYawRight As String
    Dim mJYawLeft As String
    Dim mJPitchDown As String
    Dim mJPitchUp As String
    Dim mJRollRight As String
    Dim mJRollLeft As String
    Dim mJAfterBurnerHold As String
    Dim mJToggleChaseCamera As String
    Dim mJFreeLookHold As String
    Dim mJFreeLookUp As String
    Dim mJFreeLookDown As String
    Dim mJFreeLookRight As String
    Dim mJFreeLookLeft As String
    Dim mJFire As String
    Dim mJReload As String
    Dim mJSwitchWeapon As String
    Dim mJSelectPrimaryWeapon As String
    Dim mJSelectSecondaryWeapon As String
    Dim mJFireCounterMeasures As String
    Dim mJEnterExitVehicle As String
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
    Dim kHThrottleUp As String
    Dim kHThrottleDown As String
    Dim kHYawRight As String
    Dim kHYawLeft As String
    Dim kHPitchDown As String
    Dim kHPitchUp As String
    Dim kHRollRight As String
    Dim kHRollLeft As String
    Dim kHToggleChaseCamera As String
    Dim kHFreeLookHold As String
    Dim kHFreeLookUp As String
    Dim kHFreeLookDown As String
    Dim kHFreeLookRight As String
    Dim kHFreeLookLeft As String
    Dim kHFire As String
    Dim kHReload As String
    Dim kHSwitchWeapon As String
    Dim kHSelectPrimaryWeapon As String
    Dim kHSelectSecondaryWeapon As String
    Dim kHFireCounterMeasures As String
    Dim kHEnterExitVehicle As String
    Dim kHSwitchSeat As String
    Dim kHVehicleSeat1 As String
    Dim kHVehicleSeat2 As String
    Dim kHVehicleSeat3 As String
    Dim kHVehicleSeat4 As String
    Dim kHVehicleSeat5 As String
    Dim kHVehicleSeat6 As String
    Dim mHThrottleUp As String
    Dim mHThrottleDown As String
    Dim mHYawRight As String
    Dim mHYawLeft As String
    Dim mHPitchDown As String
    Dim mHPitchUp As String
    Dim mHRollRight As String
    Dim mHRollLeft As String
    Dim mHToggleChaseCamera As String
    Dim mHFreeLookHold As String
    Dim mHFreeLookUp As String
    Dim mHFreeLookDown As String
    Dim mHFreeLookRight As String
    Dim mHFreeLookLeft As String
    Dim mHFire As String
    Dim mHReload As String
    Dim mHSwitchWeapon As String
    Dim mHSelectPrimaryWeapon As String
    Dim mHSelectSecondaryWeapon As String
    Dim mHFireCounterMeasures As String
    Dim mHEnterExitVehicle As String
    Dim mHSwitchSeat As String
    Dim mHVehicleSeat1 As String
    Dim mHVehicleSeat2 As String
    Dim mHVehicleSeat3 As String
    Dim mHVehicleSeat4 As String
    Dim mHVehicleSeat5 As String
    Dim mHVehicleSeat6 As String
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
    Dim kCScoreBoard As String
    Dim kCChatall As String
    Dim kCChatTeam As String
    Dim kCChatSquad As String
    Dim kCSpotCommunications As String
    Dim kCMenu As String
    Dim kCFullMap As String
    Dim kCZoomMiniMap As String
    Dim kCToggleChat As String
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
    Dim aDrawFPS As String
    Dim aTrippleBufferingEnable As String
    Dim aFxaaEnable As String
    Dim aDx11Enable As String
    Dim aPerfOverLayEnable As String
    Dim aDynamicAOEnable As String
    Dim aDeviceVSyncEnable As String
    Dim aMotionBlurEnable As String
    Dim aMaxVariableFps As String
    ''' <summary>
    ''' The ca fields repeat the a names one for one, with nine in each list.
    ''' </summary>
    Dim caDrawFPS As String
    Dim caTrippleBufferingEnable As String
    Dim caFxaaEnable As String
    Dim caDx11Enable As String
    Dim caPerfOverLayEnable As String
    Dim caDynamicAOEnable As String
    Dim caDeviceVSyncEnable As String
    Dim caMotionBlurEnable As String
    Dim caMaxVariableFps As String
End Class
