''' <summary>
''' ConfirmKey and ConfirmMouse, the dialogs that capture a new binding.
''' </summary>
Public Class DialogTests

    <Fact>
    Public Sub ConfirmKeyNamesThePressedKeyAndCancelKeepsTheOldOne()
        LayOut()
        ' Both passes use the same form instance from MyProject.Forms, so the second pass checks
        ' state that outlives the first.
        Run(Sub()
                Dim confirm = Global.BF3_Config_Utility.My.MyProject.Forms.ConfirmKey
                Dim shown As New List(Of String)
                ' The Keybind setting is what the dialog shows before any key is pressed, and it
                ' is recorded first in shown.
                Global.BF3_Config_Utility.My.MySettings.Default.Keybind = "W"
                OnDialog = Sub(dialog)
                               shown.Add(confirm.TB_Key.Text)
                               ' The box follows each press and names the shift key LSHIFT.
                               For Each key In {Keys.G, Keys.ShiftKey, Keys.F5}
                                   Press(dialog, key)
                                   shown.Add(confirm.TB_Key.Text)
                               Next
                               Click(confirm.OK_Button)
                           End Sub
                confirm.ShowDialog()
                Assert.Equal({"W", "G", "LSHIFT", "F5"}, shown)
                ' Cancel after pressing Q must leave the box at the setting's W, neither Q nor the
                ' F5 accepted earlier.
                OnDialog = Sub(dialog)
                               Press(dialog, Keys.Q)
                               Click(confirm.Cancel_Button)
                           End Sub
                confirm.ShowDialog()
                Assert.Equal("W", confirm.TB_Key.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub ConfirmMouseNamesTheClickedButtonAndCancelKeepsTheOldOne()
        LayOut()
        Run(Sub()
                Dim confirm = Global.BF3_Config_Utility.My.MyProject.Forms.ConfirmMouse
                Dim shown As New List(Of String)
                ' The mousebind setting, MOUSE4, is the value rKeyOut starts from and returns to.
                Global.BF3_Config_Utility.My.MySettings.Default.mousebind = "MOUSE4"
                OnDialog = Sub(dialog)
                               ' Each mouse down on the label overwrites rKeyOut: left gives LMB,
                               ' right gives RMB and middle gives MOUSE2.
                               For Each button In {MouseButtons.Left, MouseButtons.Right, MouseButtons.Middle}
                                   Raise(confirm.Label1, "OnMouseDown", New MouseEventArgs(button, 1, 5, 5, 0))
                                   shown.Add(confirm.rKeyOut)
                               Next
                               Click(confirm.OK_Button)
                           End Sub
                confirm.ShowDialog()
                Assert.Equal({"LMB", "RMB", "MOUSE2"}, shown)
                ' After a left click and Cancel, rKeyOut is back at MOUSE4 rather than LMB.
                OnDialog = Sub(dialog)
                               Raise(confirm.Label1, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                               Click(confirm.Cancel_Button)
                           End Sub
                confirm.ShowDialog()
                Assert.Equal("MOUSE4", confirm.rKeyOut)
            End Sub)
    End Sub

End Class
