' Lets the user rebind on-foot mouse actions and vehicle keyboard actions by double-clicking the
' text box that shows the current binding. Every handler follows the same four steps. It copies
' the box's text into a shared user setting (mousebind for the tb_m boxes, Keybind for the tb_k
' boxes) and saves the settings. It then opens a confirmation form modally and writes that form's
' result back into the same box in upper case. No argument is passed to either dialog; the old
' value is handed over through the setting, and the dialog's default instance from My.Forms is
' used each time.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Handles clause, not the method name, ties this handler to the control's DoubleClick
    ''' event, so renaming the method changes nothing about when it runs.
    ''' </summary>
    Private Sub tb_mLookLeft_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_mLookLeft.DoubleClick
        ' This overwrites the one mousebind slot that every mouse handler here shares. Whatever an
        ' earlier double-click stored is lost, so the setting reflects the box opened most
        ' recently. An empty box stores an empty string, with no check.
        My.Settings.mousebind = tb_mLookLeft.Text
        ' Save persists all user settings at once, not only mousebind, so any other setting
        ' changed in memory is written as well. It runs before the dialog opens, so the value is
        ' already stored even if the dialog later throws.
        My.Settings.Save()
        ' ShowDialog blocks this handler until ConfirmMouse closes. That is why the next line sees
        ' the dialog's final state rather than its state when it opened.
        My.Forms.ConfirmMouse.ShowDialog()
        ' The dialog's result is not checked, so the box takes rKeyOut however the dialog was
        ' closed. ToUpper follows the current culture; for example, a returned "x" is shown as
        ' "X".
        tb_mLookLeft.Text = My.Forms.ConfirmMouse.rKeyOut.ToUpper
    End Sub

    ''' <summary>
    ''' My.Forms.ConfirmMouse hands back the same default instance on each call until that instance
    ''' is disposed. Its fields, rKeyOut included, can therefore still hold values from an earlier
    ''' opening until the form sets them again.
    ''' </summary>
    Private Sub tb_mJump_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_mJump.DoubleClick
        My.Settings.mousebind = tb_mJump.Text
        My.Settings.Save()
        My.Forms.ConfirmMouse.ShowDialog()
        tb_mJump.Text = My.Forms.ConfirmMouse.rKeyOut.ToUpper
    End Sub

    ''' <summary>
    ''' Nothing compares the new value with the other boxes, so two actions can end up showing the
    ''' same binding text.
    ''' </summary>
    Private Sub tb_mParachute_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_mParachute.DoubleClick
        My.Settings.mousebind = tb_mParachute.Text
        My.Settings.Save()
        ' Reading rKeyOut only after ShowDialog returns is what makes this pick up the new choice;
        ' read before the call, it would give whatever the previous dialog left behind.
        My.Forms.ConfirmMouse.ShowDialog()
        tb_mParachute.Text = My.Forms.ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mSprintHold_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_mSprintHold.DoubleClick
        My.Settings.mousebind = tb_mSprintHold.Text
        ' Each double-click rewrites the settings store, so rebinding many actions in a row saves
        ' once per action.
        My.Settings.Save()
        My.Forms.ConfirmMouse.ShowDialog()
        tb_mSprintHold.Text = My.Forms.ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mSteadyScope_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_mSteadyScope.DoubleClick
        My.Settings.mousebind = tb_mSteadyScope.Text
        My.Settings.Save()
        My.Forms.ConfirmMouse.ShowDialog()
        tb_mSteadyScope.Text = My.Forms.ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mCrouchHold_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_mCrouchHold.DoubleClick
        My.Settings.mousebind = tb_mCrouchHold.Text
        My.Settings.Save()
        ' A form shown with ShowDialog is hidden rather than disposed when it closes, which is why
        ' rKeyOut can still be read on the following line.
        My.Forms.ConfirmMouse.ShowDialog()
        tb_mCrouchHold.Text = My.Forms.ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mCrouchToggle_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_mCrouchToggle.DoubleClick
        My.Settings.mousebind = tb_mCrouchToggle.Text
        My.Settings.Save()
        My.Forms.ConfirmMouse.ShowDialog()
        tb_mCrouchToggle.Text = My.Forms.ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mProne_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_mProne.DoubleClick
        My.Settings.mousebind = tb_mProne.Text
        My.Settings.Save()
        My.Forms.ConfirmMouse.ShowDialog()
        tb_mProne.Text = My.Forms.ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mCrouchPronehold_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_mCrouchPronehold.DoubleClick
        My.Settings.mousebind = tb_mCrouchPronehold.Text
        My.Settings.Save()
        My.Forms.ConfirmMouse.ShowDialog()
        tb_mCrouchPronehold.Text = My.Forms.ConfirmMouse.rKeyOut.ToUpper
    End Sub
    ''' <summary>
    ''' This handler never writes the confirmed value back into mousebind. The box text is its only
    ''' output, so the setting keeps the text the box had before the dialog opened.
    ''' </summary>
    Private Sub tb_mFire_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_mFire.DoubleClick
        My.Settings.mousebind = tb_mFire.Text
        My.Settings.Save()
        My.Forms.ConfirmMouse.ShowDialog()
        tb_mFire.Text = My.Forms.ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mZoom_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_mZoom.DoubleClick
        My.Settings.mousebind = tb_mZoom.Text
        My.Settings.Save()
        My.Forms.ConfirmMouse.ShowDialog()
        tb_mZoom.Text = My.Forms.ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mReload_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_mReload.DoubleClick
        My.Settings.mousebind = tb_mReload.Text
        My.Settings.Save()
        My.Forms.ConfirmMouse.ShowDialog()
        tb_mReload.Text = My.Forms.ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mSwitchInventoryUp_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_mSwitchInventoryUp.DoubleClick
        My.Settings.mousebind = tb_mSwitchInventoryUp.Text
        My.Settings.Save()
        My.Forms.ConfirmMouse.ShowDialog()
        tb_mSwitchInventoryUp.Text = My.Forms.ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mSwitchInventoryDown_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_mSwitchInventoryDown.DoubleClick
        My.Settings.mousebind = tb_mSwitchInventoryDown.Text
        My.Settings.Save()
        My.Forms.ConfirmMouse.ShowDialog()
        tb_mSwitchInventoryDown.Text = My.Forms.ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mSelectPrimaryWeapon_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_mSelectPrimaryWeapon.DoubleClick
        My.Settings.mousebind = tb_mSelectPrimaryWeapon.Text
        My.Settings.Save()
        My.Forms.ConfirmMouse.ShowDialog()
        tb_mSelectPrimaryWeapon.Text = My.Forms.ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mSelectSecondaryWeapon_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_mSelectSecondaryWeapon.DoubleClick
        My.Settings.mousebind = tb_mSelectSecondaryWeapon.Text
        My.Settings.Save()
        My.Forms.ConfirmMouse.ShowDialog()
        tb_mSelectSecondaryWeapon.Text = My.Forms.ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mSelectUnderslungWeapon_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_mSelectUnderslungWeapon.DoubleClick
        My.Settings.mousebind = tb_mSelectUnderslungWeapon.Text
        My.Settings.Save()
        My.Forms.ConfirmMouse.ShowDialog()
        tb_mSelectUnderslungWeapon.Text = My.Forms.ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mSelectGadget1_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_mSelectGadget1.DoubleClick
        My.Settings.mousebind = tb_mSelectGadget1.Text
        My.Settings.Save()
        My.Forms.ConfirmMouse.ShowDialog()
        tb_mSelectGadget1.Text = My.Forms.ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mSelectGadget2_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_mSelectGadget2.DoubleClick
        My.Settings.mousebind = tb_mSelectGadget2.Text
        My.Settings.Save()
        My.Forms.ConfirmMouse.ShowDialog()
        tb_mSelectGadget2.Text = My.Forms.ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mSelectGrenade_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_mSelectGrenade.DoubleClick
        My.Settings.mousebind = tb_mSelectGrenade.Text
        My.Settings.Save()
        My.Forms.ConfirmMouse.ShowDialog()
        tb_mSelectGrenade.Text = My.Forms.ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mSelectKnife_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_mSelectKnife.DoubleClick
        My.Settings.mousebind = tb_mSelectKnife.Text
        My.Settings.Save()
        My.Forms.ConfirmMouse.ShowDialog()
        tb_mSelectKnife.Text = My.Forms.ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mMeleeAttack_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_mMeleeAttack.DoubleClick
        My.Settings.mousebind = tb_mMeleeAttack.Text
        My.Settings.Save()
        My.Forms.ConfirmMouse.ShowDialog()
        tb_mMeleeAttack.Text = My.Forms.ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mThrowGrenade_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_mThrowGrenade.DoubleClick
        My.Settings.mousebind = tb_mThrowGrenade.Text
        My.Settings.Save()
        ' If showing ConfirmMouse throws, the box keeps its old text. mousebind has already been
        ' saved with that same text by then.
        My.Forms.ConfirmMouse.ShowDialog()
        tb_mThrowGrenade.Text = My.Forms.ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mCycleFiremode_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_mCycleFiremode.DoubleClick
        My.Settings.mousebind = tb_mCycleFiremode.Text
        My.Settings.Save()
        My.Forms.ConfirmMouse.ShowDialog()
        tb_mCycleFiremode.Text = My.Forms.ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mToggleWeaponLight_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_mToggleWeaponLight.DoubleClick
        My.Settings.mousebind = tb_mToggleWeaponLight.Text
        My.Settings.Save()
        My.Forms.ConfirmMouse.ShowDialog()
        tb_mToggleWeaponLight.Text = My.Forms.ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mTogglePrimaryWeapon_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_mTogglePrimaryWeapon.DoubleClick
        My.Settings.mousebind = tb_mTogglePrimaryWeapon.Text
        My.Settings.Save()
        My.Forms.ConfirmMouse.ShowDialog()
        tb_mTogglePrimaryWeapon.Text = My.Forms.ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mToggleUnderslungWeapon_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_mToggleUnderslungWeapon.DoubleClick
        My.Settings.mousebind = tb_mToggleUnderslungWeapon.Text
        My.Settings.Save()
        My.Forms.ConfirmMouse.ShowDialog()
        tb_mToggleUnderslungWeapon.Text = My.Forms.ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mToggleGadget1_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_mToggleGadget1.DoubleClick
        My.Settings.mousebind = tb_mToggleGadget1.Text
        My.Settings.Save()
        My.Forms.ConfirmMouse.ShowDialog()
        tb_mToggleGadget1.Text = My.Forms.ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mToggleGadget2_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_mToggleGadget2.DoubleClick
        My.Settings.mousebind = tb_mToggleGadget2.Text
        My.Settings.Save()
        My.Forms.ConfirmMouse.ShowDialog()
        tb_mToggleGadget2.Text = My.Forms.ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mInteract_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_mInteract.DoubleClick
        My.Settings.mousebind = tb_mInteract.Text
        My.Settings.Save()
        My.Forms.ConfirmMouse.ShowDialog()
        tb_mInteract.Text = My.Forms.ConfirmMouse.rKeyOut.ToUpper
    End Sub

    ''' <summary>
    ''' Like every handler in this class, this one runs on the UI thread. The form therefore stays
    ''' unresponsive to other input until the modal dialog is closed.
    ''' </summary>
    Private Sub tb_mEnterExitVehicle_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_mEnterExitVehicle.DoubleClick
        My.Settings.mousebind = tb_mEnterExitVehicle.Text
        My.Settings.Save()
        My.Forms.ConfirmMouse.ShowDialog()
        tb_mEnterExitVehicle.Text = My.Forms.ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mChangeVehicleSeat_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_mChangeVehicleSeat.DoubleClick
        My.Settings.mousebind = tb_mChangeVehicleSeat.Text
        My.Settings.Save()
        My.Forms.ConfirmMouse.ShowDialog()
        tb_mChangeVehicleSeat.Text = My.Forms.ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mVehicleSeat1_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_mVehicleSeat1.DoubleClick
        My.Settings.mousebind = tb_mVehicleSeat1.Text
        My.Settings.Save()
        My.Forms.ConfirmMouse.ShowDialog()
        tb_mVehicleSeat1.Text = My.Forms.ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mVehicleSeat2_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_mVehicleSeat2.DoubleClick
        My.Settings.mousebind = tb_mVehicleSeat2.Text
        My.Settings.Save()
        My.Forms.ConfirmMouse.ShowDialog()
        tb_mVehicleSeat2.Text = My.Forms.ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mVehicleSeat3_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_mVehicleSeat3.DoubleClick
        My.Settings.mousebind = tb_mVehicleSeat3.Text
        My.Settings.Save()
        My.Forms.ConfirmMouse.ShowDialog()
        tb_mVehicleSeat3.Text = My.Forms.ConfirmMouse.rKeyOut.ToUpper
    End Sub
    ''' <summary>
    ''' The four steps here are identical to those of the other seat boxes; only the box whose text
    ''' is stored and replaced differs.
    ''' </summary>
    Private Sub tb_mVehicleSeat4_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_mVehicleSeat4.DoubleClick
        My.Settings.mousebind = tb_mVehicleSeat4.Text
        My.Settings.Save()
        My.Forms.ConfirmMouse.ShowDialog()
        tb_mVehicleSeat4.Text = My.Forms.ConfirmMouse.rKeyOut.ToUpper
    End Sub
    Private Sub tb_mVehicleSeat5_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_mVehicleSeat5.DoubleClick
        My.Settings.mousebind = tb_mVehicleSeat5.Text
        My.Settings.Save()
        My.Forms.ConfirmMouse.ShowDialog()
        tb_mVehicleSeat5.Text = My.Forms.ConfirmMouse.rKeyOut.ToUpper
    End Sub

    Private Sub tb_mVehicleSeat6_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_mVehicleSeat6.DoubleClick
        My.Settings.mousebind = tb_mVehicleSeat6.Text
        My.Settings.Save()
        My.Forms.ConfirmMouse.ShowDialog()
        tb_mVehicleSeat6.Text = My.Forms.ConfirmMouse.rKeyOut.ToUpper
    End Sub

    ''' <summary>
    ''' Keyboard bindings use a separate setting, Keybind, and a separate dialog, ConfirmKey.
    ''' Opening a key box never overwrites the stored mouse value, and opening a mouse box never
    ''' touches Keybind.
    ''' </summary>
    Private Sub tb_kVAccelerate_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_kVAccelerate.DoubleClick
        My.Settings.Keybind = tb_kVAccelerate.Text
        My.Settings.Save()
        My.Forms.ConfirmKey.ShowDialog()
        ' Unlike the mouse handlers, this reads the result straight from the dialog's TB_Key
        ' control rather than from a property. The box gets whatever that control's Text holds
        ' when ShowDialog returns, again without checking how the dialog was closed.
        tb_kVAccelerate.Text = My.Forms.ConfirmKey.TB_Key.Text.ToUpper()
    End Sub

    Private Sub tb_kVBrakeReverse_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_kVBrakeReverse.DoubleClick
        ' Keybind is also a single shared slot. After this line it holds this box's text,
        ' replacing the text of whichever key box was opened before.
        My.Settings.Keybind = tb_kVBrakeReverse.Text
        My.Settings.Save()
        My.Forms.ConfirmKey.ShowDialog()
        tb_kVBrakeReverse.Text = My.Forms.ConfirmKey.TB_Key.Text.ToUpper()
    End Sub

    Private Sub tb_kVSteerRight_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_kVSteerRight.DoubleClick
        My.Settings.Keybind = tb_kVSteerRight.Text
        My.Settings.Save()
        My.Forms.ConfirmKey.ShowDialog()
        tb_kVSteerRight.Text = My.Forms.ConfirmKey.TB_Key.Text.ToUpper()
    End Sub

    Private Sub tb_kVSteerLeft_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_kVSteerLeft.DoubleClick
        My.Settings.Keybind = tb_kVSteerLeft.Text
        My.Settings.Save()
        My.Forms.ConfirmKey.ShowDialog()
        tb_kVSteerLeft.Text = My.Forms.ConfirmKey.TB_Key.Text.ToUpper()
    End Sub

    Private Sub tb_kvAimUp_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_kvAimUp.DoubleClick
        My.Settings.Keybind = tb_kvAimUp.Text
        My.Settings.Save()
        My.Forms.ConfirmKey.ShowDialog()
        tb_kvAimUp.Text = My.Forms.ConfirmKey.TB_Key.Text.ToUpper()
    End Sub

    ''' <summary>
    ''' VB identifiers ignore case, so the tb_kVAimDown spelling in the method name and tb_kvAimDown
    ''' in the Handles clause and body refer to the same control.
    ''' </summary>
    Private Sub tb_kVAimDown_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_kvAimDown.DoubleClick
        My.Settings.Keybind = tb_kvAimDown.Text
        My.Settings.Save()
        My.Forms.ConfirmKey.ShowDialog()
        tb_kvAimDown.Text = My.Forms.ConfirmKey.TB_Key.Text.ToUpper()
    End Sub

    Private Sub tb_kVAimRight_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_kvAimRight.DoubleClick
        My.Settings.Keybind = tb_kvAimRight.Text
        My.Settings.Save()
        My.Forms.ConfirmKey.ShowDialog()
        tb_kvAimRight.Text = My.Forms.ConfirmKey.TB_Key.Text.ToUpper()
    End Sub

    Private Sub tb_kVAimLeft_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_kvAimLeft.DoubleClick
        My.Settings.Keybind = tb_kvAimLeft.Text
        My.Settings.Save()
        My.Forms.ConfirmKey.ShowDialog()
        tb_kvAimLeft.Text = My.Forms.ConfirmKey.TB_Key.Text.ToUpper()
    End Sub

    Private Sub tb_kVBoostHold_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_kvBoostHold.DoubleClick
        My.Settings.Keybind = tb_kvBoostHold.Text
        My.Settings.Save()
        My.Forms.ConfirmKey.ShowDialog()
        tb_kvBoostHold.Text = My.Forms.ConfirmKey.TB_Key.Text.ToUpper()
    End Sub

    Private Sub tb_kvCrawlspeedHold_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_kvCrawlspeedHold.DoubleClick
        My.Settings.Keybind = tb_kvCrawlspeedHold.Text
        My.Settings.Save()
        My.Forms.ConfirmKey.ShowDialog()
        tb_kvCrawlspeedHold.Text = My.Forms.ConfirmKey.TB_Key.Text.ToUpper()
    End Sub

    ''' <summary>
    ''' ConfirmKey comes from the same default-instance mechanism as ConfirmMouse. Its TB_Key text
    ''' can still show an earlier entry if the dialog does not reset it before closing.
    ''' </summary>
    Private Sub tb_kVToggleChaseCamera_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_kVToggleChaseCamera.DoubleClick
        My.Settings.Keybind = tb_kVToggleChaseCamera.Text
        My.Settings.Save()
        My.Forms.ConfirmKey.ShowDialog()
        tb_kVToggleChaseCamera.Text = My.Forms.ConfirmKey.TB_Key.Text.ToUpper()
    End Sub
    Private Sub tb_kvFreelookUp_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_kvFreelookUp.DoubleClick
        My.Settings.Keybind = tb_kvFreelookUp.Text
        My.Settings.Save()
        My.Forms.ConfirmKey.ShowDialog()
        tb_kvFreelookUp.Text = My.Forms.ConfirmKey.TB_Key.Text.ToUpper()
    End Sub
    Private Sub tb_kvFreelookDown_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_kvFreelookDown.DoubleClick
        My.Settings.Keybind = tb_kvFreelookDown.Text
        My.Settings.Save()
        My.Forms.ConfirmKey.ShowDialog()
        tb_kvFreelookDown.Text = My.Forms.ConfirmKey.TB_Key.Text.ToUpper()
    End Sub
    Private Sub tb_kvFreelookRight_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_kvFreelookRight.DoubleClick
        My.Settings.Keybind = tb_kvFreelookRight.Text
        My.Settings.Save()
        My.Forms.ConfirmKey.ShowDialog()
        tb_kvFreelookRight.Text = My.Forms.ConfirmKey.TB_Key.Text.ToUpper()
    End Sub
    Private Sub tb_kvFreelookLeft_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_kvFreelookLeft.DoubleClick
        ' tb_kVFreelookLeft here and tb_kvFreelookLeft in the Handles clause name one control,
        ' because VB ignores case. The box read and written is the one that was double-clicked.
        My.Settings.Keybind = tb_kVFreelookLeft.Text
        My.Settings.Save()
        My.Forms.ConfirmKey.ShowDialog()
        tb_kVFreelookLeft.Text = My.Forms.ConfirmKey.TB_Key.Text.ToUpper()
    End Sub

    ''' <summary>
    ''' The method name has an extra V, but only the Handles clause decides the wiring, so this runs
    ''' for double-clicks on tb_kVFire.
    ''' </summary>
    Private Sub tb_kvVFire_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_kVFire.DoubleClick
        My.Settings.Keybind = tb_kVFire.Text
        My.Settings.Save()
        My.Forms.ConfirmKey.ShowDialog()
        tb_kVFire.Text = My.Forms.ConfirmKey.TB_Key.Text.ToUpper()
    End Sub

    Private Sub tb_kVZoom_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_kVZoom.DoubleClick
        My.Settings.Keybind = tb_kVZoom.Text
        My.Settings.Save()
        My.Forms.ConfirmKey.ShowDialog()
        tb_kVZoom.Text = My.Forms.ConfirmKey.TB_Key.Text.ToUpper()
    End Sub

    Private Sub tb_kVReload_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_kVReload.DoubleClick
        My.Settings.Keybind = tb_kVReload.Text
        My.Settings.Save()
        My.Forms.ConfirmKey.ShowDialog()
        tb_kVReload.Text = My.Forms.ConfirmKey.TB_Key.Text.ToUpper()
    End Sub

    ''' <summary>
    ''' The capital K in tb_KVSwitchWeapon makes no difference to the name; it matches the control
    ''' however the designer spelled its case.
    ''' </summary>
    Private Sub tb_KVSwitchWeapon_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_KVSwitchWeapon.DoubleClick
        My.Settings.Keybind = tb_KVSwitchWeapon.Text
        My.Settings.Save()
        My.Forms.ConfirmKey.ShowDialog()
        tb_KVSwitchWeapon.Text = My.Forms.ConfirmKey.TB_Key.Text.ToUpper()
    End Sub

    Private Sub tb_kVSelectPrimaryWeapon_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_kVSelectPrimaryWeapon.DoubleClick
        My.Settings.Keybind = tb_kVSelectPrimaryWeapon.Text
        My.Settings.Save()
        My.Forms.ConfirmKey.ShowDialog()
        ' ToUpper normalizes any mixed-case text from TB_Key, so an entry typed as "Tab" is stored
        ' in the box as "TAB". Text that is already upper case is left unchanged.
        tb_kVSelectPrimaryWeapon.Text = My.Forms.ConfirmKey.TB_Key.Text.ToUpper()
    End Sub

    Private Sub tb_kVSelectSecondaryWeapon_DoubleClick(sender As System.Object, e As System.EventArgs) Handles tb_kVSelectSecondaryWeapon.DoubleClick
        My.Settings.Keybind = tb_kVSelectSecondaryWeapon.Text
        My.Settings.Save()
        My.Forms.ConfirmKey.ShowDialog()
        ' As with every key box, the new text is written only to this box. Keybind still holds the
        ' text from before the dialog, as this handler never updates it after ShowDialog returns.
        tb_kVSelectSecondaryWeapon.Text = My.Forms.ConfirmKey.TB_Key.Text.ToUpper()
    End Sub

End Class
