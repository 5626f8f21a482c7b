' Turns double-clicks on the binding text boxes of the vehicle and jet tabs into a rebinding round
' trip. Each handler first writes the box's current text into a shared setting and saves the
' settings: keyboard boxes use My.Settings.Keybind and mouse boxes use My.Settings.mousebind. It
' then opens ConfirmKey or ConfirmMouse modally. When that call returns, it copies the dialog's
' key text back into the same box in upper case. All keyboard handlers share one setting slot and
' one dialog, and all mouse handlers share the other pair, so each setting keeps only the old
' value of the box double-clicked most recently.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Vehicle Tab"


    ''' <summary>
    ''' The Handles clause ties this method to the tb_kVSelectTertaryWeapon field, so renaming that
    ''' control without editing the clause stops the project from compiling. The steps run in a
    ''' fixed order: store the old text, save, ask, then overwrite the box. Swapping the first and
    ''' last steps would store the new binding instead of the previous one.
    ''' </summary>
    Private Sub tb_kVSelectTertaryWeapon_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_kVSelectTertaryWeapon.DoubleClick
        ' Keybind is a single setting shared by every keyboard box in this class. This assignment
        ' discards whatever the last double-clicked box stored there.
        My.Settings.Keybind = tb_kVSelectTertaryWeapon.Text
        ' Saving before the dialog opens means the previous binding is already persisted while the
        ' user is choosing a new one, even if the program ends during the dialog.
        My.Settings.Save()
        ' ShowDialog blocks this handler until the dialog closes. Its DialogResult is not
        ' examined, so the next line runs the same way after any kind of close.
        ConfirmKey.ShowDialog()
        ' The key text is read only after the dialog has closed. ToUpper normalises case, so a
        ' typed "q" is shown as "Q", and empty text leaves the box empty.
        tb_kVSelectTertaryWeapon.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    ''' <summary>
    ''' The same four steps as the tertiary-weapon handler. This box's old text replaces whatever
    ''' Keybind held from the previous double-click.
    ''' </summary>
    Private Sub tb_kVFireCounterMeasures_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_kVFireCounterMeasures.DoubleClick
        My.Settings.Keybind = tb_kVFireCounterMeasures.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kVFireCounterMeasures.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    ''' <summary>
    ''' Interact is bound through the keyboard path, so its result comes from ConfirmKey.TB_Key and
    ''' never from ConfirmMouse.
    ''' </summary>
    Private Sub tb_kVInteract_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_kVInteract.DoubleClick
        My.Settings.Keybind = tb_kVInteract.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kVInteract.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    ''' <summary>
    ''' Entering or exiting a vehicle follows the same sequence. Only the control read in the first
    ''' step and written in the last step differs.
    ''' </summary>
    Private Sub tb_kVEnterExitVehicle_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_kVEnterExitVehicle.DoubleClick
        My.Settings.Keybind = tb_kVEnterExitVehicle.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kVEnterExitVehicle.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    ''' <summary>
    ''' The seat-switch box is handled like the others. Keybind afterwards holds this box's text
    ''' from before the dialog opened.
    ''' </summary>
    Private Sub tb_kVSwitchSeat_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_kVSwitchSeat.DoubleClick
        My.Settings.Keybind = tb_kVSwitchSeat.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kVSwitchSeat.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    ''' <summary>
    ''' The six seat handlers differ only in the control they read and write. A wrong control name
    ''' in either place would copy one seat's result into another seat's box.
    ''' </summary>
    Private Sub tb_kVVehicleSeat1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_kVVehicleSeat1.DoubleClick
        My.Settings.Keybind = tb_kVVehicleSeat1.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        ' Worked example: if the box showed "1" and TB_Key holds "f1" when the dialog closes, the
        ' box now shows "F1", while Keybind still holds "1".
        tb_kVVehicleSeat1.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kVVehicleSeat2_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_kVVehicleSeat2.DoubleClick
        My.Settings.Keybind = tb_kVVehicleSeat2.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kVVehicleSeat2.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kVVehicleSeat3_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_kVVehicleSeat3.DoubleClick
        My.Settings.Keybind = tb_kVVehicleSeat3.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kVVehicleSeat3.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    ''' <summary>
    ''' Seat 4 follows the same sequence. Double-clicking several seats in a row leaves only the
    ''' last one's old text in Keybind.
    ''' </summary>
    Private Sub tb_kVVehicleSeat4_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_kVVehicleSeat4.DoubleClick
        My.Settings.Keybind = tb_kVVehicleSeat4.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kVVehicleSeat4.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kVVehicleSeat5_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_kVVehicleSeat5.DoubleClick
        My.Settings.Keybind = tb_kVVehicleSeat5.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kVVehicleSeat5.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kVVehicleSeat6_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_kVVehicleSeat6.DoubleClick
        My.Settings.Keybind = tb_kVVehicleSeat6.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        ' Last keyboard handler of the vehicle tab. The mouse handlers below follow the same order
        ' of steps through mousebind and ConfirmMouse.
        tb_kVVehicleSeat6.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

#End Region

#Region "Vehicle Tab, Mouse"



    ''' <summary>
    ''' Mouse-side counterpart of the keyboard handlers. The old text goes into
    ''' My.Settings.mousebind, a separate setting from Keybind, so rebinding a mouse box leaves the
    ''' last keyboard value untouched.
    ''' </summary>
    Private Sub tb_mVAccelerate_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_mVAccelerate.DoubleClick
        My.Settings.mousebind = tb_mVAccelerate.Text
        My.Settings.Save()
        ' Every mouse handler in this class opens this same ConfirmMouse, modally, and control
        ' comes back here only once it closes.
        ConfirmMouse.ShowDialog()
        ' The result is read from rKeyOut instead of a text box. ToUpper turns, for example,
        ' "mouse1" into "MOUSE1"; if rKeyOut is Nothing here, the call raises a
        ' NullReferenceException.
        tb_mVAccelerate.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    ''' <summary>
    ''' Brake/reverse and the two steering handlers below differ from the accelerate handler only in
    ''' the control they use.
    ''' </summary>
    Private Sub tb_mVBrakeReverse_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_mVBrakeReverse.DoubleClick
        My.Settings.mousebind = tb_mVBrakeReverse.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mVBrakeReverse.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mVSteerRight_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_mVSteerRight.DoubleClick
        My.Settings.mousebind = tb_mVSteerRight.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mVSteerRight.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mVSteerLeft_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_mVSteerLeft.DoubleClick
        My.Settings.mousebind = tb_mVSteerLeft.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mVSteerLeft.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    ''' <summary>
    ''' The four aim handlers each overwrite mousebind in turn, so after rebinding all four, the
    ''' setting holds only the aim-left box's earlier text.
    ''' </summary>
    Private Sub tb_mVAimUp_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_mVAimUp.DoubleClick
        My.Settings.mousebind = tb_mVAimUp.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mVAimUp.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mVAimDown_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_mVAimDown.DoubleClick
        My.Settings.mousebind = tb_mVAimDown.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mVAimDown.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mVAimRight_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_mVAimRight.DoubleClick
        My.Settings.mousebind = tb_mVAimRight.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mVAimRight.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mVAimLeft_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_mVAimLeft.DoubleClick
        My.Settings.mousebind = tb_mVAimLeft.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mVAimLeft.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    ''' <summary>
    ''' Hold-style actions such as boost are stored exactly like single-press actions. Nothing here
    ''' records whether a binding is meant to be held.
    ''' </summary>
    Private Sub tb_mVBoostHold_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_mVBoostHold.DoubleClick
        My.Settings.mousebind = tb_mVBoostHold.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mVBoostHold.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    ''' <summary>
    ''' The crawl-speed hold follows the same path as boost, and the same ConfirmMouse supplies its
    ''' rKeyOut.
    ''' </summary>
    Private Sub tb_mVCrawlspeedHold_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_mVCrawlspeedHold.DoubleClick
        My.Settings.mousebind = tb_mVCrawlspeedHold.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mVCrawlspeedHold.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    ''' <summary>
    ''' The chase-camera toggle on the mouse side shares nothing with a keyboard handler except the
    ''' general step order.
    ''' </summary>
    Private Sub tb_mVToggleChaseCamera_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_mVToggleChaseCamera.DoubleClick
        My.Settings.mousebind = tb_mVToggleChaseCamera.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mVToggleChaseCamera.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    ''' <summary>
    ''' The four freelook direction handlers differ only in the control they use.
    ''' </summary>
    Private Sub tb_mVFreelookUp_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_mVFreelookUp.DoubleClick
        My.Settings.mousebind = tb_mVFreelookUp.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mVFreelookUp.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mVFreelookDown_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_mVFreelookDown.DoubleClick
        My.Settings.mousebind = tb_mVFreelookDown.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mVFreelookDown.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mVFreelookRight_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_mVFreelookRight.DoubleClick
        My.Settings.mousebind = tb_mVFreelookRight.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mVFreelookRight.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mVFreelookLeft_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_mVFreelookLeft.DoubleClick
        My.Settings.mousebind = tb_mVFreelookLeft.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mVFreelookLeft.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    ''' <summary>
    ''' Fire, zoom and reload on the mouse side mirror the keyboard handlers of the same names but
    ''' read only ConfirmMouse.rKeyOut.
    ''' </summary>
    Private Sub tb_mVFire_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_mVFire.DoubleClick
        My.Settings.mousebind = tb_mVFire.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mVFire.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mVZoom_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_mVZoom.DoubleClick
        My.Settings.mousebind = tb_mVZoom.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mVZoom.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mVReload_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_mVReload.DoubleClick
        My.Settings.mousebind = tb_mVReload.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mVReload.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mVSwitchWeapon_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_mVSwitchWeapon.DoubleClick
        My.Settings.mousebind = tb_mVSwitchWeapon.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mVSwitchWeapon.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    ''' <summary>
    ''' The primary, secondary and tertiary weapon-select handlers each replace mousebind with their
    ''' own box's prior text before asking.
    ''' </summary>
    Private Sub tb_mVSelectPrimaryWeapon_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_mVSelectPrimaryWeapon.DoubleClick
        My.Settings.mousebind = tb_mVSelectPrimaryWeapon.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mVSelectPrimaryWeapon.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mVSelectSecondaryWeapon_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_mVSelectSecondaryWeapon.DoubleClick
        My.Settings.mousebind = tb_mVSelectSecondaryWeapon.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mVSelectSecondaryWeapon.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mVSelectTertaryWeapon_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_mVSelectTertaryWeapon.DoubleClick
        My.Settings.mousebind = tb_mVSelectTertaryWeapon.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mVSelectTertaryWeapon.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    ''' <summary>
    ''' Countermeasures, interact, enter/exit and seat switch follow here, each with the identical
    ''' four-step sequence.
    ''' </summary>
    Private Sub tb_mVFireCounterMeasures_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_mVFireCounterMeasures.DoubleClick
        My.Settings.mousebind = tb_mVFireCounterMeasures.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mVFireCounterMeasures.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mVInteract_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_mVInteract.DoubleClick
        My.Settings.mousebind = tb_mVInteract.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mVInteract.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mVEnterExitVehicle_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_mVEnterExitVehicle.DoubleClick
        My.Settings.mousebind = tb_mVEnterExitVehicle.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mVEnterExitVehicle.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mVSwitchSeat_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_mVSwitchSeat.DoubleClick
        My.Settings.mousebind = tb_mVSwitchSeat.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mVSwitchSeat.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    ''' <summary>
    ''' The mouse seat handlers mirror the keyboard seat handlers. Their old values go to mousebind,
    ''' so the keyboard seat values stored in Keybind are not affected.
    ''' </summary>
    Private Sub tb_mVVehicleSeat1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_mVVehicleSeat1.DoubleClick
        My.Settings.mousebind = tb_mVVehicleSeat1.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mVVehicleSeat1.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mVVehicleSeat2_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_mVVehicleSeat2.DoubleClick
        My.Settings.mousebind = tb_mVVehicleSeat2.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mVVehicleSeat2.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mVVehicleSeat3_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_mVVehicleSeat3.DoubleClick
        My.Settings.mousebind = tb_mVVehicleSeat3.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mVVehicleSeat3.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mVVehicleSeat4_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_mVVehicleSeat4.DoubleClick
        My.Settings.mousebind = tb_mVVehicleSeat4.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mVVehicleSeat4.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mVVehicleSeat5_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_mVVehicleSeat5.DoubleClick
        My.Settings.mousebind = tb_mVVehicleSeat5.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        tb_mVVehicleSeat5.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mVVehicleSeat6_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_mVVehicleSeat6.DoubleClick
        My.Settings.mousebind = tb_mVVehicleSeat6.Text
        My.Settings.Save()
        ConfirmMouse.ShowDialog()
        ' As in every handler in this class, the box is rewritten after any dialog close. It ends
        ' up showing whatever rKeyOut holds at that moment, in upper case.
        tb_mVVehicleSeat6.Text = ConfirmMouse.rKeyOut.ToUpper
    End Sub


#End Region

#Region "Jets Tab"

    ''' <summary>
    ''' The jets region uses only the keyboard path and shares Keybind and ConfirmKey with the
    ''' vehicle keyboard handlers. Double-clicking a jet box after a vehicle box therefore replaces
    ''' the vehicle value held in Keybind.
    ''' </summary>
    Private Sub tb_kJThrottleUp_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_kJThrottleUp.DoubleClick
        My.Settings.Keybind = tb_kJThrottleUp.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kJThrottleUp.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    ''' <summary>
    ''' Throttle down mirrors throttle up. The two boxes are independent, and nothing checks that
    ''' they end up with different keys.
    ''' </summary>
    Private Sub tb_kJThrottleDown_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_kJThrottleDown.DoubleClick
        My.Settings.Keybind = tb_kJThrottleDown.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kJThrottleDown.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    ''' <summary>
    ''' The yaw, pitch and roll pairs below follow one pattern. No handler compares the new key
    ''' against bindings already shown in other boxes.
    ''' </summary>
    Private Sub tb_kJYawRight_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_kJYawRight.DoubleClick
        My.Settings.Keybind = tb_kJYawRight.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kJYawRight.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kJYawLeft_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_kJYawLeft.DoubleClick
        My.Settings.Keybind = tb_kJYawLeft.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kJYawLeft.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kJPitchDown_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_kJPitchDown.DoubleClick
        My.Settings.Keybind = tb_kJPitchDown.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kJPitchDown.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kJPitchUp_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_kJPitchUp.DoubleClick
        My.Settings.Keybind = tb_kJPitchUp.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kJPitchUp.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kJRollRight_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_kJRollRight.DoubleClick
        My.Settings.Keybind = tb_kJRollRight.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kJRollRight.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kJRollLeft_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_kJRollLeft.DoubleClick
        My.Settings.Keybind = tb_kJRollLeft.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kJRollLeft.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    ''' <summary>
    ''' The afterburner hold is stored like any other binding. The upper-cased result is all this
    ''' handler produces.
    ''' </summary>
    Private Sub tb_kJAfterburnerHold_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_kJAfterburnerHold.DoubleClick
        My.Settings.Keybind = tb_kJAfterburnerHold.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kJAfterburnerHold.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kJToggleChaseCamera_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_kJToggleChaseCamera.DoubleClick
        My.Settings.Keybind = tb_kJToggleChaseCamera.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kJToggleChaseCamera.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    ''' <summary>
    ''' The freelook hold and the freelook direction handlers that follow each use ConfirmKey, so
    ''' TB_Key is read from the same control every time.
    ''' </summary>
    Private Sub tb_kJFreelookHold_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_kJFreelookHold.DoubleClick
        My.Settings.Keybind = tb_kJFreelookHold.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kJFreelookHold.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kJFreelookUp_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_kJFreelookUp.DoubleClick
        My.Settings.Keybind = tb_kJFreelookUp.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kJFreelookUp.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kJFreelookDown_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_kJFreelookDown.DoubleClick
        My.Settings.Keybind = tb_kJFreelookDown.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kJFreelookDown.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    Private Sub tb_kJFreelookLeft_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_kJFreelookLeft.DoubleClick
        My.Settings.Keybind = tb_kJFreelookLeft.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kJFreelookLeft.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    ''' <summary>
    ''' Jet fire uses the same four steps. Its displayed result is TB_Key's text, upper-cased, after
    ''' ConfirmKey closes.
    ''' </summary>
    Private Sub tb_kJFire_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_kJFire.DoubleClick
        My.Settings.Keybind = tb_kJFire.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kJFire.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

    ''' <summary>
    ''' Final handler. A new binding box needs this same four-step body, with the new control named
    ''' in the Handles clause, in the Keybind or mousebind assignment, and in the final write.
    ''' </summary>
    Private Sub tb_kJReload_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_kJReload.DoubleClick
        My.Settings.Keybind = tb_kJReload.Text
        My.Settings.Save()
        ConfirmKey.ShowDialog()
        tb_kJReload.Text = ConfirmKey.TB_Key.Text.ToUpper
    End Sub

#End Region

End Class
