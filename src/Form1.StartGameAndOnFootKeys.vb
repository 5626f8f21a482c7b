' Form1 launches the game and lets the user rebind controls through rows of text boxes.
' Double-clicking a box copies its current text into one shared user setting (Keybind for keyboard
' boxes, mousebind for mouse boxes) and saves settings. It then opens a modal confirmation dialog
' and, once that dialog closes, writes the dialog's value back into the box in upper case. The
' order matters: the setting is written and saved before ShowDialog, and the box is changed only
' after ShowDialog returns. Every keyboard handler shares Keybind and ConfirmKey, and every mouse
' handler shares mousebind and ConfirmMouse, so each double-click replaces the value the previous
' one stored.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Start Game"

    ''' <summary>
    ''' Launches the game by passing GameStart to Process.Start; the inner handler passes a
    ''' failure on to the outer one, which says the game was not found.
    ''' </summary>
    Private Sub bt_StartGame_Click(sender As Object, e As EventArgs) Handles bt_StartGame.Click
        ' The outer Try is the only place a launch failure is handled; the inner Try adds no
        ' handling of its own.
        Try
            Try
                ' Process.Start returns as soon as the process is launched and does not wait for
                ' the game to exit, so the launcher stays responsive while the game runs.
                Process.Start(GameStart)
            Catch ex As Exception
                ' Throw with no operand rethrows the current exception unchanged, keeping its
                ' stack trace, so the outer Catch receives exactly what Process.Start raised.
                Throw
            End Try
        Catch exp As Exception
            ' The Catch takes any Exception, so every launch failure, whatever its cause, shows
            ' this same message, and the exception details are discarded.
            MessageBox.Show("Game excutibule not found!", "Can not Find")
        End Try
    End Sub

#End Region ' Start Game

#Region "Keyboard - General"

    ''' <summary>
    ''' Every keyboard handler in the following regions repeats these steps and differs only in the
    ''' text box it reads and writes.
    ''' </summary>
    Private Sub tb_KForward_DoubleClick(sender As Object, e As EventArgs) Handles tb_KForward.DoubleClick
        ' All keyboard boxes store into this one Keybind setting, so it only ever holds the box
        ' opened last. For example, double-clicking Forward while it shows W stores "W", and
        ' double-clicking Jump while it shows SPACE then replaces that with "SPACE".
        My.Settings.Keybind = tb_KForward.Text
        ' Save persists the user settings before the dialog opens, so the stored binding is
        ' already saved while ConfirmKey is showing.
        My.Settings.Save()
        ' ShowDialog blocks this handler until ConfirmKey closes, which is why the next line can
        ' read the dialog's text. Its DialogResult is not used, so the box is updated however the
        ' dialog was dismissed.
        ConfirmKey.ShowDialog()
        ' ToUpper uses current-culture casing, so a typed "w" is shown as "W".
        tb_KForward.Text = ConfirmKey.TB_Key.Text.ToUpper
        ' This runs only after ShowDialog has returned, so it targets TB_Key while ConfirmKey is
        ' no longer shown.
        ConfirmKey.TB_Key.Focus()
    End Sub

    ''' <summary>
    ''' Reading tb_kBackward.Text into Keybind overwrites whatever an earlier double-click on
    ''' Forward stored there.
    ''' </summary>
    Private Sub tb_kBackward_DoubleClick(sender As Object, e As EventArgs) Handles tb_kBackward.DoubleClick
        My.Settings.Keybind = tb_kBackward.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kBackward.Text = ConfirmKey.TB_Key.Text.ToUpper
        ConfirmKey.TB_Key.Focus()
    End Sub

    Private Sub tb_kRight_DoubleClick(sender As Object, e As EventArgs) Handles tb_kRight.DoubleClick
        My.Settings.Keybind = tb_kRight.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kRight.Text = ConfirmKey.TB_Key.Text.ToUpper
        ConfirmKey.TB_Key.Focus()
    End Sub

    ''' <summary>
    ''' A changed key appears in the box only after the dialog closes; nothing here writes the new
    ''' key into Keybind, which keeps the value the box held before the dialog opened.
    ''' </summary>
    Private Sub tb_kLeft_DoubleClick(sender As Object, e As EventArgs) Handles tb_kLeft.DoubleClick
        My.Settings.Keybind = tb_kLeft.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kLeft.Text = ConfirmKey.TB_Key.Text.ToUpper
        ConfirmKey.TB_Key.Focus()
    End Sub

    Private Sub tb_kLookup_DoubleClick(sender As Object, e As EventArgs) Handles tb_kLookup.DoubleClick
        My.Settings.Keybind = tb_kLookup.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kLookup.Text = ConfirmKey.TB_Key.Text.ToUpper
        ConfirmKey.TB_Key.Focus()
    End Sub

    Private Sub tb_kLookdown_DoubleClick(sender As Object, e As EventArgs) Handles tb_kLookdown.DoubleClick
        My.Settings.Keybind = tb_kLookdown.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kLookdown.Text = ConfirmKey.TB_Key.Text.ToUpper
        ConfirmKey.TB_Key.Focus()
    End Sub

    Private Sub tb_kLookLeft_DoubleClick(sender As Object, e As EventArgs) Handles tb_kLookLeft.DoubleClick
        My.Settings.Keybind = tb_kLookLeft.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kLookLeft.Text = ConfirmKey.TB_Key.Text.ToUpper
        ConfirmKey.TB_Key.Focus()
    End Sub

    Private Sub tb_kLookRight_DoubleClick(sender As Object, e As EventArgs) Handles tb_kLookRight.DoubleClick
        My.Settings.Keybind = tb_kLookRight.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kLookRight.Text = ConfirmKey.TB_Key.Text.ToUpper
        ConfirmKey.TB_Key.Focus()
    End Sub

    ''' <summary>
    ''' If the dialog closes with TB_Key unchanged, the box receives that same text again,
    ''' upper-cased.
    ''' </summary>
    Private Sub tb_kJump_DoubleClick(sender As Object, e As EventArgs) Handles tb_kJump.DoubleClick
        My.Settings.Keybind = tb_kJump.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kJump.Text = ConfirmKey.TB_Key.Text.ToUpper
        ConfirmKey.TB_Key.Focus()
    End Sub

    Private Sub tb_kParachute_DoubleClick(sender As Object, e As EventArgs) Handles tb_kParachute.DoubleClick
        My.Settings.Keybind = tb_kParachute.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kParachute.Text = ConfirmKey.TB_Key.Text.ToUpper
        ConfirmKey.TB_Key.Focus()
    End Sub

    Private Sub tb_kSprintHold_DoubleClick(sender As Object, e As EventArgs) Handles tb_kSprintHold.DoubleClick
        My.Settings.Keybind = tb_kSprintHold.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kSprintHold.Text = ConfirmKey.TB_Key.Text.ToUpper
        ConfirmKey.TB_Key.Focus()
    End Sub

    Private Sub tb_kSteadyScope_DoubleClick(sender As Object, e As EventArgs) Handles tb_kSteadyScope.DoubleClick
        My.Settings.Keybind = tb_kSteadyScope.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kSteadyScope.Text = ConfirmKey.TB_Key.Text.ToUpper
        ConfirmKey.TB_Key.Focus()
    End Sub

    Private Sub tb_kCrouchHold_DoubleClick(sender As Object, e As EventArgs) Handles tb_kCrouchHold.DoubleClick
        My.Settings.Keybind = tb_kCrouchHold.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kCrouchHold.Text = ConfirmKey.TB_Key.Text.ToUpper
        ConfirmKey.TB_Key.Focus()
    End Sub

    Private Sub tb_kCrouchToggle_DoubleClick(sender As Object, e As EventArgs) Handles tb_kCrouchToggle.DoubleClick
        My.Settings.Keybind = tb_kCrouchToggle.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kCrouchToggle.Text = ConfirmKey.TB_Key.Text.ToUpper
        ConfirmKey.TB_Key.Focus()
    End Sub

    ''' <summary>
    ''' The hold, toggle and prone variants each have their own box and handler, but they all share
    ''' the single Keybind setting.
    ''' </summary>
    Private Sub tb_kProne_DoubleClick(sender As Object, e As EventArgs) Handles tb_kProne.DoubleClick
        My.Settings.Keybind = tb_kProne.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kProne.Text = ConfirmKey.TB_Key.Text.ToUpper
        ConfirmKey.TB_Key.Focus()
    End Sub

    Private Sub tb_kCrouchPronehold_DoubleClick(sender As Object, e As EventArgs) Handles tb_kCrouchPronehold.DoubleClick
        My.Settings.Keybind = tb_kCrouchPronehold.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kCrouchPronehold.Text = ConfirmKey.TB_Key.Text.ToUpper
        ConfirmKey.TB_Key.Focus()
    End Sub

    ''' <summary>
    ''' The method name lacks the C, but the Handles clause binds it to tb_kCSpotCommunications, and
    ''' that control is the one read and written. Renaming the method alone does not change which
    ''' event calls it.
    ''' </summary>
    Private Sub tb_kSpotCommunications_DoubleClick(sender As Object, e As EventArgs) Handles tb_kCSpotCommunications.DoubleClick
        My.Settings.Keybind = tb_kCSpotCommunications.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kCSpotCommunications.Text = ConfirmKey.TB_Key.Text.ToUpper
        ConfirmKey.TB_Key.Focus()
    End Sub

#End Region

#Region "Keyboard - Weapons"

    ''' <summary>
    ''' Weapon handlers reuse Keybind and ConfirmKey, so a weapon binding and a movement binding are
    ''' never held in the setting at the same time.
    ''' </summary>
    Private Sub tb_kFire_DoubleClick(sender As Object, e As EventArgs) Handles tb_kFire.DoubleClick
        My.Settings.Keybind = tb_kFire.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kFire.Text = ConfirmKey.TB_Key.Text.ToUpper
        ConfirmKey.TB_Key.Focus()
    End Sub

    Private Sub tb_kZoom_DoubleClick(sender As Object, e As EventArgs) Handles tb_kZoom.DoubleClick
        My.Settings.Keybind = tb_kZoom.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kZoom.Text = ConfirmKey.TB_Key.Text.ToUpper
        ConfirmKey.TB_Key.Focus()
    End Sub

    Private Sub tb_kReload_DoubleClick(sender As Object, e As EventArgs) Handles tb_kReload.DoubleClick
        My.Settings.Keybind = tb_kReload.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kReload.Text = ConfirmKey.TB_Key.Text.ToUpper
        ConfirmKey.TB_Key.Focus()
    End Sub

    Private Sub tb_kSwitchInventoryUp_DoubleClick(sender As Object, e As EventArgs) Handles tb_kSwitchInventoryUp.DoubleClick
        My.Settings.Keybind = tb_kSwitchInventoryUp.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kSwitchInventoryUp.Text = ConfirmKey.TB_Key.Text.ToUpper
        ConfirmKey.TB_Key.Focus()
    End Sub

    Private Sub tb_kSwitchInventoryDown_DoubleClick(sender As Object, e As EventArgs) Handles tb_kSwitchInventoryDown.DoubleClick
        My.Settings.Keybind = tb_kSwitchInventoryDown.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kSwitchInventoryDown.Text = ConfirmKey.TB_Key.Text.ToUpper
        ConfirmKey.TB_Key.Focus()
    End Sub

    Private Sub tb_kSelectPrimaryWeapon_DoubleClick(sender As Object, e As EventArgs) Handles tb_kSelectPrimaryWeapon.DoubleClick
        My.Settings.Keybind = tb_kSelectPrimaryWeapon.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kSelectPrimaryWeapon.Text = ConfirmKey.TB_Key.Text.ToUpper
        ConfirmKey.TB_Key.Focus()
    End Sub

    Private Sub tb_kSelectSecondaryWeapon_DoubleClick(sender As Object, e As EventArgs) Handles tb_kSelectSecondaryWeapon.DoubleClick
        My.Settings.Keybind = tb_kSelectSecondaryWeapon.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kSelectSecondaryWeapon.Text = ConfirmKey.TB_Key.Text.ToUpper
        ConfirmKey.TB_Key.Focus()
    End Sub

    Private Sub tb_kSelectUnderslungWeapon_DoubleClick(sender As Object, e As EventArgs) Handles tb_kSelectUnderslungWeapon.DoubleClick
        My.Settings.Keybind = tb_kSelectUnderslungWeapon.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kSelectUnderslungWeapon.Text = ConfirmKey.TB_Key.Text.ToUpper
        ConfirmKey.TB_Key.Focus()
    End Sub

    ''' <summary>
    ''' The Gadget1 and Gadget2 boxes are separate controls with separate handlers, so each keeps
    ''' its own displayed key even though both pass through Keybind.
    ''' </summary>
    Private Sub tb_kSelectGadget1_DoubleClick(sender As Object, e As EventArgs) Handles tb_kSelectGadget1.DoubleClick
        My.Settings.Keybind = tb_kSelectGadget1.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kSelectGadget1.Text = ConfirmKey.TB_Key.Text.ToUpper
        ConfirmKey.TB_Key.Focus()
    End Sub

    Private Sub tb_kSelectGadget2_DoubleClick(sender As Object, e As EventArgs) Handles tb_kSelectGadget2.DoubleClick
        My.Settings.Keybind = tb_kSelectGadget2.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kSelectGadget2.Text = ConfirmKey.TB_Key.Text.ToUpper
        ConfirmKey.TB_Key.Focus()
    End Sub

    Private Sub tb_kSelectGrenade_DoubleClick(sender As Object, e As EventArgs) Handles tb_kSelectGrenade.DoubleClick
        My.Settings.Keybind = tb_kSelectGrenade.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kSelectGrenade.Text = ConfirmKey.TB_Key.Text.ToUpper
        ConfirmKey.TB_Key.Focus()
    End Sub

    Private Sub tb_kSelectKnife_DoubleClick(sender As Object, e As EventArgs) Handles tb_kSelectKnife.DoubleClick
        My.Settings.Keybind = tb_kSelectKnife.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kSelectKnife.Text = ConfirmKey.TB_Key.Text.ToUpper
        ConfirmKey.TB_Key.Focus()
    End Sub

    Private Sub tb_kMeleeAttack_DoubleClick(sender As Object, e As EventArgs) Handles tb_kMeleeAttack.DoubleClick
        My.Settings.Keybind = tb_kMeleeAttack.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kMeleeAttack.Text = ConfirmKey.TB_Key.Text.ToUpper
        ConfirmKey.TB_Key.Focus()
    End Sub

    Private Sub tb_kThrowGrenade_DoubleClick(sender As Object, e As EventArgs) Handles tb_kThrowGrenade.DoubleClick
        My.Settings.Keybind = tb_kThrowGrenade.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kThrowGrenade.Text = ConfirmKey.TB_Key.Text.ToUpper
        ConfirmKey.TB_Key.Focus()
    End Sub

    Private Sub tb_kCycleFiremode_DoubleClick(sender As Object, e As EventArgs) Handles tb_kCycleFiremode.DoubleClick
        My.Settings.Keybind = tb_kCycleFiremode.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kCycleFiremode.Text = ConfirmKey.TB_Key.Text.ToUpper
        ConfirmKey.TB_Key.Focus()
    End Sub

    ''' <summary>
    ''' From here to the end of the keyboard regions, the handlers stop after writing the box and
    ''' make no Focus call on ConfirmKey.TB_Key.
    ''' </summary>
    Private Sub tb_kToggleWeaponLight_DoubleClick(sender As Object, e As EventArgs) Handles tb_kToggleWeaponLight.DoubleClick
        My.Settings.Keybind = tb_kToggleWeaponLight.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kToggleWeaponLight.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kTogglePrimaryWeapon_DoubleClick(sender As Object, e As EventArgs) Handles tb_kTogglePrimaryWeapon.DoubleClick
        My.Settings.Keybind = tb_kTogglePrimaryWeapon.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kTogglePrimaryWeapon.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kToggleUnderslungWeapon_DoubleClick(sender As Object, e As EventArgs) Handles tb_kToggleUnderslungWeapon.DoubleClick
        My.Settings.Keybind = tb_kToggleUnderslungWeapon.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kToggleUnderslungWeapon.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kToggleGadget1_DoubleClick(sender As Object, e As EventArgs) Handles tb_kToggleGadget1.DoubleClick
        My.Settings.Keybind = tb_kToggleGadget1.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kToggleGadget1.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    ''' <summary>
    ''' The value written back comes from TB_Key on ConfirmKey, not from this box, so it reflects
    ''' whatever the dialog left in TB_Key when it closed.
    ''' </summary>
    Private Sub tb_kToggleGadget2_DoubleClick(sender As Object, e As EventArgs) Handles tb_kToggleGadget2.DoubleClick
        My.Settings.Keybind = tb_kToggleGadget2.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kToggleGadget2.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

#End Region

#Region "Keyboard - Vehicles"

    ''' <summary>
    ''' Vehicle handlers share the same Keybind setting and ConfirmKey dialog as the on-foot and
    ''' weapon boxes.
    ''' </summary>
    Private Sub tb_kInteract_DoubleClick(sender As Object, e As EventArgs) Handles tb_kInteract.DoubleClick
        My.Settings.Keybind = tb_kInteract.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kInteract.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kEnterExitVehicle_DoubleClick(sender As Object, e As EventArgs) Handles tb_kEnterExitVehicle.DoubleClick
        My.Settings.Keybind = tb_kEnterExitVehicle.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kEnterExitVehicle.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kChangeVehicleSeat_DoubleClick(sender As Object, e As EventArgs) Handles tb_kChangeVehicleSeat.DoubleClick
        My.Settings.Keybind = tb_kChangeVehicleSeat.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kChangeVehicleSeat.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    ''' <summary>
    ''' Seats 1 to 6 each have an identical handler. Adding a seat means adding a new control plus a
    ''' copy of this handler whose Handles clause names that control.
    ''' </summary>
    Private Sub tb_kVehicleSeat1_DoubleClick(sender As Object, e As EventArgs) Handles tb_kVehicleSeat1.DoubleClick
        My.Settings.Keybind = tb_kVehicleSeat1.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kVehicleSeat1.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kVehicleSeat2_DoubleClick(sender As Object, e As EventArgs) Handles tb_kVehicleSeat2.DoubleClick
        My.Settings.Keybind = tb_kVehicleSeat2.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kVehicleSeat2.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kVehicleSeat3_DoubleClick(sender As Object, e As EventArgs) Handles tb_kVehicleSeat3.DoubleClick
        My.Settings.Keybind = tb_kVehicleSeat3.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kVehicleSeat3.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kVehicleSeat4_DoubleClick(sender As Object, e As EventArgs) Handles tb_kVehicleSeat4.DoubleClick
        My.Settings.Keybind = tb_kVehicleSeat4.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kVehicleSeat4.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    ''' <summary>
    ''' Like the other seat handlers, this writes the box only after the dialog returns; opening it
    ''' still replaces the Keybind value left by any earlier box.
    ''' </summary>
    Private Sub tb_kVehicleSeat5_DoubleClick(sender As Object, e As EventArgs) Handles tb_kVehicleSeat5.DoubleClick
        My.Settings.Keybind = tb_kVehicleSeat5.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kVehicleSeat5.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kVehicleSeat6_DoubleClick(sender As Object, e As EventArgs) Handles tb_kVehicleSeat6.DoubleClick
        My.Settings.Keybind = tb_kVehicleSeat6.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kVehicleSeat6.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

#End Region

#Region "Mouse"

    ''' <summary>
    ''' Mouse boxes use a separate mousebind setting and the ConfirmMouse dialog, so opening a mouse
    ''' box leaves Keybind unchanged, and a keyboard box leaves mousebind unchanged.
    ''' </summary>
    Private Sub tb_mForward_DoubleClick(sender As Object, e As EventArgs) Handles tb_mForward.DoubleClick
        My.Settings.mousebind = tb_mForward.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        ' The new value is read from ConfirmMouse.rKeyOut rather than from a text box on the
        ' dialog, and it is upper-cased before display.
        tb_mForward.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mBackward_DoubleClick(sender As Object, e As EventArgs) Handles tb_mBackward.DoubleClick
        My.Settings.mousebind = tb_mBackward.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mBackward.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mRight_DoubleClick(sender As Object, e As EventArgs) Handles tb_mRight.DoubleClick
        My.Settings.mousebind = tb_mRight.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mRight.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mLeft_DoubleClick(sender As Object, e As EventArgs) Handles tb_mLeft.DoubleClick
        My.Settings.mousebind = tb_mLeft.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mLeft.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mLookup_DoubleClick(sender As Object, e As EventArgs) Handles tb_mLookup.DoubleClick
        ' Only this mouse handler upper-cases the text before storing it; the others store the box
        ' text as it stands, though every mouse handler upper-cases the value it writes back.
        My.Settings.mousebind = tb_mLookup.Text.ToUpper
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mLookup.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mLookdown_DoubleClick(sender As Object, e As EventArgs) Handles tb_mLookdown.DoubleClick
        My.Settings.mousebind = tb_mLookdown.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mLookdown.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mLookRight_DoubleClick(sender As Object, e As EventArgs) Handles tb_mLookRight.DoubleClick
        My.Settings.mousebind = tb_mLookRight.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        ' This is the last of the seven mouse handlers; like the others in this region, it makes
        ' no Focus call after the dialog closes.
        tb_mLookRight.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

#End Region

End Class
