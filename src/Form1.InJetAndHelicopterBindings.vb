' Lets the user rebind controls by double-clicking a text box, with a keyboard capture dialog or a
' mouse capture dialog depending on the box. Every handler follows the same four steps. It copies
' the box's current text into a shared setting, saves the settings, opens a modal capture form,
' and then writes that form's result back into the same box in upper case. Boxes named tb_k* use
' the Keybind setting with ConfirmKey and read its TB_Key text box, while boxes named tb_m* use
' the mousebind setting with ConfirmMouse and read its rKeyOut member.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '-----------------------------------------------------------------------\
    '------------------------UserInput Tab Functions------------------------\
    '-----------------------------------------------------------------------\


    Private Sub tb_kJSwitchWeapon_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kJSwitchWeapon.DoubleClick
        ' The box's text goes into Keybind unchanged, even if it is empty, and this one setting is
        ' shared by every tb_k* handler, so the last double-clicked box decides its value.
        My.Settings.Keybind = tb_kJSwitchWeapon.Text
        ' The value must be assigned before Save so that the saved settings hold this box's
        ' binding, not the binding from the previous double-click, before the capture form
        ' appears.
        My.Settings.Save()
        ' ShowDialog is modal and blocks until ConfirmKey closes, so the next line always reads
        ' the form's state after the user has finished with it.
        ConfirmKey.ShowDialog()
        ' The DialogResult is not checked, so the box always takes whatever TB_Key holds once the
        ' form has closed. Example: the box shows "F", Keybind is set to "F", TB_Key ends as "g",
        ' and the box then shows "G" while Keybind still holds "F".
        tb_kJSwitchWeapon.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    ''' <summary>
    ''' Each handler is wired through its own Handles clause to exactly one box and ignores sender,
    ''' so it can only read and overwrite that box's text.
    ''' </summary>
    Private Sub tb_kJSelectPrimaryWeapon_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kJSelectPrimaryWeapon.DoubleClick
        My.Settings.Keybind = tb_kJSelectPrimaryWeapon.Text
        My.Settings.Save()
        ' ConfirmKey is the same form object on every call, so anything it keeps between openings,
        ' such as the text in TB_Key, can carry over into the next capture.
        ConfirmKey.ShowDialog()
        tb_kJSelectPrimaryWeapon.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    ''' <summary>
    ''' Only the box's text is refreshed here, and the Keybind setting is not written back after the
    ''' dialog. A new binding therefore stays in the text box until other code stores it.
    ''' </summary>
    Private Sub tb_kJSelectSecondaryWeapon_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kJSelectSecondaryWeapon.DoubleClick
        My.Settings.Keybind = tb_kJSelectSecondaryWeapon.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kJSelectSecondaryWeapon.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    ''' <summary>
    ''' The flow is identical to the handlers above it, and the only difference is the box it reads
    ''' and writes.
    ''' </summary>
    Private Sub tb_kJFireCounterMeasures_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kJFireCounterMeasures.DoubleClick
        My.Settings.Keybind = tb_kJFireCounterMeasures.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kJFireCounterMeasures.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    ''' <summary>
    ''' The last handler of the first tb_k* run repeats the same save, show and copy sequence.
    ''' </summary>
    Private Sub tb_kJEnterExitVehicle_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kJEnterExitVehicle.DoubleClick
        My.Settings.Keybind = tb_kJEnterExitVehicle.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kJEnterExitVehicle.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    ''' <summary>
    ''' The mouse side works differently: it stores the text in mousebind instead of Keybind and
    ''' reads ConfirmMouse.rKeyOut instead of a text box. As a result, a mouse capture never
    ''' disturbs the Keybind slot used by the keyboard handlers.
    ''' </summary>
    Private Sub tb_mJThrottleUp_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mJThrottleUp.DoubleClick
        ' mousebind is one shared slot for all tb_m* handlers, and it takes the double-clicked
        ' box's text as it stands before the capture.
        My.Settings.mousebind = tb_mJThrottleUp.Text
        My.Settings.Save()
        ' This call blocks until ConfirmMouse closes, so rKeyOut is read only after the mouse
        ' capture has finished.
        ConfirmMouse.ShowDialog()
        ' rKeyOut has to hold a string when the form closes, because Nothing would make ToUpper
        ' throw a NullReferenceException here. The value is converted to upper case with the
        ' current culture before it is shown.
        tb_mJThrottleUp.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mJThrottleDown_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mJThrottleDown.DoubleClick
        My.Settings.mousebind = tb_mJThrottleDown.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mJThrottleDown.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    ''' <summary>
    ''' The order of the steps matters: if the assignment moved below ShowDialog, the form would
    ''' open while mousebind still held the previous box's text.
    ''' </summary>
    Private Sub tb_mJYawRight_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mJYawRight.DoubleClick
        My.Settings.mousebind = tb_mJYawRight.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mJYawRight.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mJYawLeft_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mJYawLeft.DoubleClick
        My.Settings.mousebind = tb_mJYawLeft.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mJYawLeft.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    ''' <summary>
    ''' This handler runs the same steps for its own box, with no extra checks on the text coming in
    ''' or going out.
    ''' </summary>
    Private Sub tb_mJPitchDown_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mJPitchDown.DoubleClick
        My.Settings.mousebind = tb_mJPitchDown.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mJPitchDown.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mJPitchUp_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mJPitchUp.DoubleClick
        My.Settings.mousebind = tb_mJPitchUp.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mJPitchUp.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mJRollRight_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mJRollRight.DoubleClick
        My.Settings.mousebind = tb_mJRollRight.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mJRollRight.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mJRollLeft_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mJRollLeft.DoubleClick
        My.Settings.mousebind = tb_mJRollLeft.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mJRollLeft.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    ''' <summary>
    ''' When the form returns an empty rKeyOut, the box is cleared, because ToUpper of an empty
    ''' string is still empty.
    ''' </summary>
    Private Sub tb_mJAfterburnerHold_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mJAfterburnerHold.DoubleClick
        My.Settings.mousebind = tb_mJAfterburnerHold.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mJAfterburnerHold.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mJToggleChaseCamera_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mJToggleChaseCamera.DoubleClick
        My.Settings.mousebind = tb_mJToggleChaseCamera.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mJToggleChaseCamera.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    ''' <summary>
    ''' This is the same mousebind, save, ConfirmMouse and rKeyOut sequence, tied only to this box.
    ''' </summary>
    Private Sub tb_mJFreelookHold_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mJFreelookHold.DoubleClick
        My.Settings.mousebind = tb_mJFreelookHold.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mJFreelookHold.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mJFreelookUp_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mJFreelookUp.DoubleClick
        My.Settings.mousebind = tb_mJFreelookUp.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mJFreelookUp.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mJFreelookDown_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mJFreelookDown.DoubleClick
        My.Settings.mousebind = tb_mJFreelookDown.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mJFreelookDown.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    ''' <summary>
    ''' The handler does not check whether the captured value is already used by another box, so
    ''' duplicates can appear across boxes.
    ''' </summary>
    Private Sub tb_mJFreelookRight_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mJFreelookRight.DoubleClick
        My.Settings.mousebind = tb_mJFreelookRight.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mJFreelookRight.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mJFreelookLeft_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mJFreelookLeft.DoubleClick
        My.Settings.mousebind = tb_mJFreelookLeft.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mJFreelookLeft.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    ''' <summary>
    ''' The text written back replaces the box's previous text completely rather than being appended
    ''' to it.
    ''' </summary>
    Private Sub tb_mJFire_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mJFire.DoubleClick
        My.Settings.mousebind = tb_mJFire.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mJFire.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mJReload_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mJReload.DoubleClick
        My.Settings.mousebind = tb_mJReload.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mJReload.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    ''' <summary>
    ''' The tb_m* boxes that follow use the same flow as the earlier mouse handlers without any
    ''' change.
    ''' </summary>
    Private Sub tb_mJSwitchWeapon_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mJSwitchWeapon.DoubleClick
        My.Settings.mousebind = tb_mJSwitchWeapon.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mJSwitchWeapon.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mJSelectPrimaryWeapon_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mJSelectPrimaryWeapon.DoubleClick
        My.Settings.mousebind = tb_mJSelectPrimaryWeapon.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mJSelectPrimaryWeapon.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mJSelectSecondaryWeapon_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mJSelectSecondaryWeapon.DoubleClick
        My.Settings.mousebind = tb_mJSelectSecondaryWeapon.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mJSelectSecondaryWeapon.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    ''' <summary>
    ''' Calling Save on every double-click writes the settings each time, even when the text has not
    ''' changed since the last call.
    ''' </summary>
    Private Sub tb_mJFireCounterMeasures_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mJFireCounterMeasures.DoubleClick
        My.Settings.mousebind = tb_mJFireCounterMeasures.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mJFireCounterMeasures.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    ''' <summary>
    ''' This is the final handler of the first tb_m* run, and its pattern repeats from
    ''' tb_kHThrottleUp onward.
    ''' </summary>
    Private Sub tb_mJEnterExitVehicle_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mJEnterExitVehicle.DoubleClick
        My.Settings.mousebind = tb_mJEnterExitVehicle.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mJEnterExitVehicle.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    ''' <summary>
    ''' The second tb_k* run goes back to Keybind and ConfirmKey and uses the same steps as the
    ''' first run, with its own set of boxes.
    ''' </summary>
    Private Sub tb_kHThrottleUp_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kHThrottleUp.DoubleClick
        My.Settings.Keybind = tb_kHThrottleUp.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        ' TB_Key.Text is read directly from the closed form's text box and converted to upper
        ' case, so the box ends up in the same form as in the first run.
        tb_kHThrottleUp.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kHThrottleDown_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kHThrottleDown.DoubleClick
        My.Settings.Keybind = tb_kHThrottleDown.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kHThrottleDown.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kHYawRight_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kHYawRight.DoubleClick
        My.Settings.Keybind = tb_kHYawRight.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kHYawRight.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kHYawLeft_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kHYawLeft.DoubleClick
        My.Settings.Keybind = tb_kHYawLeft.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kHYawLeft.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    ''' <summary>
    ''' Like the other handlers, this one has no error handling. An exception from Save or
    ''' ShowDialog would leave the box unchanged, although Keybind would already hold the box's
    ''' text.
    ''' </summary>
    Private Sub tb_kHPitchDown_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kHPitchDown.DoubleClick
        My.Settings.Keybind = tb_kHPitchDown.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kHPitchDown.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kHPitchUp_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kHPitchUp.DoubleClick
        My.Settings.Keybind = tb_kHPitchUp.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kHPitchUp.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kHRollRight_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kHRollRight.DoubleClick
        My.Settings.Keybind = tb_kHRollRight.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kHRollRight.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kHRollLeft_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kHRollLeft.DoubleClick
        My.Settings.Keybind = tb_kHRollLeft.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kHRollLeft.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kHToggleChaseCamera_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kHToggleChaseCamera.DoubleClick
        My.Settings.Keybind = tb_kHToggleChaseCamera.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kHToggleChaseCamera.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    ''' <summary>
    ''' Here the box's text is written to Keybind before the capture, and the captured value is
    ''' written only to the box.
    ''' </summary>
    Private Sub tb_kHFreelookHold_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kHFreelookHold.DoubleClick
        My.Settings.Keybind = tb_kHFreelookHold.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kHFreelookHold.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kHFreelookUp_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kHFreelookUp.DoubleClick
        My.Settings.Keybind = tb_kHFreelookUp.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kHFreelookUp.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kHFreelookDown_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kHFreelookDown.DoubleClick
        My.Settings.Keybind = tb_kHFreelookDown.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kHFreelookDown.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kHFreelookLeft_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kHFreelookLeft.DoubleClick
        My.Settings.Keybind = tb_kHFreelookLeft.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kHFreelookLeft.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    ''' <summary>
    ''' This handler is tied to a single box through Handles, and its body repeats the Keybind
    ''' pattern.
    ''' </summary>
    Private Sub tb_kHFire_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kHFire.DoubleClick
        My.Settings.Keybind = tb_kHFire.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kHFire.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kHReload_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kHReload.DoubleClick
        My.Settings.Keybind = tb_kHReload.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kHReload.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kHSwitchWeapon_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kHSwitchWeapon.DoubleClick
        My.Settings.Keybind = tb_kHSwitchWeapon.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kHSwitchWeapon.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kHSelectPrimaryWeapon_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kHSelectPrimaryWeapon.DoubleClick
        My.Settings.Keybind = tb_kHSelectPrimaryWeapon.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kHSelectPrimaryWeapon.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kHSelectSecondaryWeapon_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kHSelectSecondaryWeapon.DoubleClick
        My.Settings.Keybind = tb_kHSelectSecondaryWeapon.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kHSelectSecondaryWeapon.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kHFireCounterMeasures_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kHFireCounterMeasures.DoubleClick
        My.Settings.Keybind = tb_kHFireCounterMeasures.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kHFireCounterMeasures.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kHEnterExitVehicle_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kHEnterExitVehicle.DoubleClick
        My.Settings.Keybind = tb_kHEnterExitVehicle.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kHEnterExitVehicle.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    ''' <summary>
    ''' This box follows the same flow, sharing the Keybind slot with every other tb_k* handler.
    ''' </summary>
    Private Sub tb_kHSwitchSeat_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kHSwitchSeat.DoubleClick
        My.Settings.Keybind = tb_kHSwitchSeat.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kHSwitchSeat.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    ''' <summary>
    ''' The six tb_kHVehicleSeat handlers are identical except for the box each one reads and
    ''' writes.
    ''' </summary>
    Private Sub tb_kHVehicleSeat1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kHVehicleSeat1.DoubleClick
        My.Settings.Keybind = tb_kHVehicleSeat1.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kHVehicleSeat1.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kHVehicleSeat2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kHVehicleSeat2.DoubleClick
        My.Settings.Keybind = tb_kHVehicleSeat2.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kHVehicleSeat2.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kHVehicleSeat3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kHVehicleSeat3.DoubleClick
        My.Settings.Keybind = tb_kHVehicleSeat3.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kHVehicleSeat3.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    ''' <summary>
    ''' The fourth seat box follows the same save-then-capture order as the others.
    ''' </summary>
    Private Sub tb_kHVehicleSeat4_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kHVehicleSeat4.DoubleClick
        My.Settings.Keybind = tb_kHVehicleSeat4.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kHVehicleSeat4.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kHVehicleSeat5_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kHVehicleSeat5.DoubleClick
        My.Settings.Keybind = tb_kHVehicleSeat5.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kHVehicleSeat5.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    ''' <summary>
    ''' This is the last of the seat handlers and the last tb_k* handler here.
    ''' </summary>
    Private Sub tb_kHVehicleSeat6_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_kHVehicleSeat6.DoubleClick
        My.Settings.Keybind = tb_kHVehicleSeat6.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kHVehicleSeat6.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    ''' <summary>
    ''' The final run switches back to mousebind and ConfirmMouse for a further group of tb_m*
    ''' boxes.
    ''' </summary>
    Private Sub tb_mHThrottleUp_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mHThrottleUp.DoubleClick
        My.Settings.mousebind = tb_mHThrottleUp.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mHThrottleUp.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mHThrottleDown_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mHThrottleDown.DoubleClick
        My.Settings.mousebind = tb_mHThrottleDown.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mHThrottleDown.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mHYawRight_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mHYawRight.DoubleClick
        My.Settings.mousebind = tb_mHYawRight.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mHYawRight.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mHYawLeft_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mHYawLeft.DoubleClick
        ' The lowercase ".text" is the same Text property, because Visual Basic does not
        ' distinguish case in member names.
        My.Settings.mousebind = tb_mHYawLeft.text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        ' The result of the capture is written back here using the properly cased Text, which
        ' refers to the same property.
        tb_mHYawLeft.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mHPitchDown_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_mHPitchDown.DoubleClick
        My.Settings.mousebind = tb_mHPitchDown.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        ' As in every mouse handler, the box ends up showing the upper-cased rKeyOut, and
        ' mousebind keeps the text from before the capture.
        tb_mHPitchDown.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub
End Class
