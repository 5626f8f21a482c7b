Option Strict On
Option Explicit On

Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "11.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property AutoRefresh() As Integer
            Get
                Return CType(Me("AutoRefresh"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("AutoRefresh") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Hours() As Integer
            Get
                Return CType(Me("Hours"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Hours") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Minutes() As Integer
            Get
                Return CType(Me("Minutes"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Minutes") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Seconds() As Integer
            Get
                Return CType(Me("Seconds"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Seconds") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property FivePointone() As Integer
            Get
                Return CType(Me("FivePointone"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("FivePointone") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("90")> _
        Public Property hFOV() As Integer
            Get
                Return CType(Me("hFOV"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("hFOV") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property AutoUpdate() As Boolean
            Get
                Return CType(Me("AutoUpdate"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AutoUpdate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Keybind() As String
            Get
                Return CType(Me("Keybind"), String)
            End Get
            Set(ByVal value As String)
                Me("Keybind") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property mousebind() As String
            Get
                Return CType(Me("mousebind"), String)
            End Get
            Set(ByVal value As String)
                Me("mousebind") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property LastSetting() As String
            Get
                Return CType(Me("LastSetting"), String)
            End Get
            Set(ByVal value As String)
                Me("LastSetting") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property UserConfig() As String
            Get
                Return CType(Me("UserConfig"), String)
            End Get
            Set(ByVal value As String)
                Me("UserConfig") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("GstKeyBinding.Common.ScoreBoard.0.button 15" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Common.Chatall.0.button 36" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Common.ChatTeam.0.button 37" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Common.ChatSquad.0.button 38" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Common.SpotCommunications.0.button 16" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Common.Menu.0.button 255" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Common.FullMap.0.button 50" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Common.ZoomMiniMap.0.button 49" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Common.ToggleChat.0.button 35" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))> _
        Public ReadOnly Property COMMON() As String
            Get
                Return CType(Me("COMMON"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("GstKeyBinding.Heli.ThrottleUp.0.button 17" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.ThrottleDown.0.button 31" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.YawRight.0.button 32" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.YawLeft.0.button 30" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.PitchDown.0.button 200" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.PitchUp.0.button 208" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.RollRight.0.button 205" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.RollLeft.0.button 203" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.ToggleChaseCamera.0.button 46" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.FreeLookHold.0.button 255" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.FreeLookUp.0.button 255" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.FreeLookDown.0.button 255" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.FreeLookRight.0.button 255" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.FreeLookLeft.0.button 255" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.Fire.0.button 57" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.Reload.0.button 19" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.SwitchWeapon.0.button 33" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.SelectPrimaryWeapon.0.button 2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.SelectSecondaryWeapon.0.button 3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.FireCounterMeasures.0.button 45" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.EnterExitVehicle.0.button 18" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.SwitchSeat.0.button 255" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.VehicleSeat1.0.button 59" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.VehicleSeat2.0.button 60" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.VehicleSeat3.0.button 61" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.VehicleSeat4.0.button 62" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.VehicleSeat5.0.button 63" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.VehicleSeat6.0.button 64" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.ThrottleUp.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.ThrottleDown.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.YawRight.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.YawLeft.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.PitchDown.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.PitchUp.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.RollRight.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.RollLeft.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.ToggleChaseCamera.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.FreeLookHold.1.button 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.FreeLookUp.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.FreeLookDown.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.FreeLookRight.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.FreeLookLeft.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.Fire.1.button 0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.Reload.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.SwitchWeapon.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.SelectPrimaryWeapon.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.SelectSecondaryWeapon.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.FireCounterMeasures.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.EnterExitVehicle.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.SwitchSeat.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.VehicleSeat1.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.VehicleSeat2.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.VehicleSeat3.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.VehicleSeat4.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.VehicleSeat5.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Heli.VehicleSeat6.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))> _
        Public ReadOnly Property INHELI() As String
            Get
                Return CType(Me("INHELI"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("GstKeyBinding.OnFoot.Forward.0.button 17" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.Backward.0.button 31" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.Right.0.button 32" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.Left.0.button 30" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.LookUp.0.button 255" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.LookDown.0.button 255" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.LookRight.0.button 255" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.LookLeft.0.button 255" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.Jump.0.button 57" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.Parachute.0.button 57" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.SprintHold.0.button 42" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.SteadyScope.0.button 42" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.CrouchHold.0.button 29" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.CrouchToggle.0.button 45" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.Prone.0.button 44" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.CrouchProneHold.0.button 255" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.Fire.0.button 255" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.Zoom.0.button 255" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.Reload.0.button 19" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.SwitchInventoryUp.0.button 255" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.SwitchInventoryDown.0.button 255" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.SelectPrimaryWeapon.0.button 2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.SelectSecondaryWeapon.0.button 3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.SelectUnderslungWeapon.0.button 4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.SelectGadget1.0.button 4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.SelectGadget2.0.button 5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.SelectGrenade.0.button 6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.SelectKnife.0.button 7" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.MeleeAttack.0.button 33" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.ThrowGrenade.0.button 34" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.CycleFireMode.0.button 47" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.ToggleWeaponLight.0.button 20" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.TogglePrimaryWeapon.0.button 255" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.ToggleUnderslungWeapon.0.button 255" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.ToggleGadget1.0.button 255" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.ToggleGadget2.0.button 255" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.Interact.0.button 18" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.EnterExitVehicle.0.button 18" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.ChangeVehicleSeat.0.button 255" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.VehicleSeat1.0.button 59" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.VehicleSeat2.0.button 60" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.VehicleSeat3.0.button 61" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.VehicleSeat4.0.button 62" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.VehicleSeat5.0.button 63" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.VehicleSeat6.0.button 64" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.Forward.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.Backward.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.Right.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.Left.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.LookUp.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.LookDown.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.LookRight.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.LookLeft.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.Jump.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.Parachute.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.SprintHold.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.SteadyScope.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.CrouchHold.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.CrouchToggle.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.Prone.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.CrouchProneHold.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.Fire.1.button 0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.Zoom.1.button 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.Reload.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.SwitchInventoryUp.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.SwitchInventoryDown.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.SelectPrimaryWeapon.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.SelectSecondaryWeapon.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.SelectUnderslungWeapon.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.SelectGadget1.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.SelectGadget2.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.SelectGrenade.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.SelectKnife.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.MeleeAttack.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.ThrowGrenade.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.CycleFireMode.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.ToggleWeaponLight.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.TogglePrimaryWeapon.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.ToggleUnderslungWeapon.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.ToggleGadget1.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.ToggleGadget2.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.Interact.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.EnterExitVehicle.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.ChangeVehicleSeat.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.VehicleSeat1.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.VehicleSeat2.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.VehicleSeat3.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.VehicleSeat4.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.VehicleSeat5.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.OnFoot.VehicleSeat6.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))> _
        Public ReadOnly Property ONFOOT() As String
            Get
                Return CType(Me("ONFOOT"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("GstKeyBinding.Jet.ThrottleUp.0.button 17" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Jet.ThrottleDown.0.button 31" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Jet.YawRight.0.button 32" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Jet.YawLeft.0.button 30" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Jet.PitchDown.0.button 200" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Jet.PitchUp.0.button 208" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Jet.RollRight.0.button 205" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Jet.RollLeft.0.button 203" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Jet.AfterBurnerHold.0.button 42" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Jet.ToggleChaseCamera.0.button 46" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Jet.FreeLookHold.0.button 255" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Jet.FreeLookUp.0.button 255" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Jet.FreeLookDown.0.button 255" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Jet.FreeLookRight.0.button 255" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Jet.FreeLookLeft.0.button 255" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Jet.Fire.0.button 57" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Jet.Reload.0.button 19" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Jet.SwitchWeapon.0.button 33" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Jet.SelectPrimaryWeapon.0.button 2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Jet.SelectSecondaryWeapon.0.button 3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Jet.FireCounterMeasures.0.button 45" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Jet.EnterExitVehicle.0.button 18" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Jet.ThrottleUp.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Jet.ThrottleDown.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Jet.YawRight.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Jet.YawLeft.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Jet.PitchDown.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Jet.PitchUp.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Jet.RollRight.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Jet.RollLeft.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Jet.AfterBurnerHold.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Jet.ToggleChaseCamera.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Jet.FreeLookHold.1.button 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Jet.FreeLookUp.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Jet.FreeLookDown.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Jet.FreeLookRight.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Jet.FreeLookLeft.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Jet.Fire.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Jet.Reload.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Jet.SwitchWeapon.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Jet.SelectPrimaryWeapon.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Jet.SelectSecondaryWeapon.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Jet.FireCounterMeasures.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Jet.EnterExitVehicle.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))> _
        Public ReadOnly Property INJET() As String
            Get
                Return CType(Me("INJET"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("GstKeyBinding.Vehicle.Accelerate.0.button 17" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.BrakeReverse.0.button 31" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.SteerRight.0.button 32" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.SteerLeft.0.button 30" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.AimUp.0.button 255" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.AimDown.0.button 255" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.AimRight.0.button 255" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.AimLeft.0.button 255" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.BoostHold.0.button 42" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.CrawlspeedHold.0.button 29" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.ToggleChaseCamera.0.button 46" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.FreeLookUp.0.button 255" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.FreeLookDown.0.button 255" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.FreeLookRight.0.button 255" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.FreeLookLeft.0.button 255" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.Fire.0.button 255" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.Zoom.0.button 255" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.Reload.0.button 19" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.SwitchWeapon.0.button 23" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.SelectPrimaryWeapon.0.button 2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.SelectSecondaryWeapon.0.button 3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.SelectTertaryWeapon.0.button 4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.FireCounterMeasures.0.button 45" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.Interact.0.button 255" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.EnterExitVehicle.0.button 18" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.SwitchSeat.0.button 255" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.VehicleSeat1.0.button 59" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.VehicleSeat2.0.button 60" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.VehicleSeat3.0.button 61" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.VehicleSeat4.0.button 62" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.VehicleSeat5.0.button 63" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.VehicleSeat6.0.button 64" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.Accelerate.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.BrakeReverse.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.SteerRight.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.SteerLeft.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.AimUp.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.AimDown.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.AimRight.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.AimLeft.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.BoostHold.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.CrawlspeedHold.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.ToggleChaseCamera.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.FreeLookUp.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.FreeLookDown.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.FreeLookRight.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.FreeLookLeft.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.Fire.1.button 0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.Zoom.1.button 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.Reload.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.SwitchWeapon.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.SelectPrimaryWeapon.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.SelectSecondaryWeapon.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.SelectTertaryWeapon.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.FireCounterMeasures.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.Interact.1.button 0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.EnterExitVehicle.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.SwitchSeat.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.VehicleSeat1.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.VehicleSeat2.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.VehicleSeat3.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.VehicleSeat4.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.VehicleSeat5.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "GstKeyBinding.Vehicle.VehicleSeat6.1.button 8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))> _
        Public ReadOnly Property VEHICLE() As String
            Get
                Return CType(Me("VEHICLE"), String)
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8000/version.txt")> _
        Public Property UpdateAddress() As String
            Get
                Return CType(Me("UpdateAddress"), String)
            End Get
            Set(ByVal value As String)
                Me("UpdateAddress") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.BF3_Config_Utility.My.MySettings
            Get
                Return Global.BF3_Config_Utility.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
