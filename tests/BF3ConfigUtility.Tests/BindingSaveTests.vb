Imports System.Text.RegularExpressions
Imports BF3_Config_Utility.My

''' <summary>
''' Key and mouse bindings rebound through the dialogs, written by Save.
''' </summary>
Public Class BindingSaveTests

    <Fact>
    Public Sub ReboundKeysAndButtonsAreSavedAndShowAfterARestart()
        LayOut()
        Run(Sub()
                Dim main = StartForm1()
                ' Each dialog that the double clicks open is answered here: ConfirmKey gets F8 and
                ' OK, and any other dialog is taken as ConfirmMouse and gets a middle click and
                ' OK.
                OnDialog = Sub(dialog)
                               If dialog Is MyProject.Forms.ConfirmKey Then
                                   Press(dialog, Keys.F8)
                                   Click(MyProject.Forms.ConfirmKey.OK_Button)
                               Else
                                   Raise(MyProject.Forms.ConfirmMouse.Label1, "OnMouseDown", New MouseEventArgs(MouseButtons.Middle, 1, 5, 5, 0))
                                   Click(MyProject.Forms.ConfirmMouse.OK_Button)
                               End If
                           End Sub
                ' The jump box opens the key dialog and both helicopter boxes open the mouse
                ' dialog, as the texts asserted below show.
                DoubleClick(main.tb_kJump)
                DoubleClick(main.tb_mHFire)
                DoubleClick(main.tb_mHThrottleUp)
                Assert.Equal("F8", main.tb_kJump.Text)
                Assert.Equal("MOUSE2", main.tb_mHFire.Text)
                Assert.Equal("MOUSE2", main.tb_mHThrottleUp.Text)
                Click(main.bt_Save)
            End Sub)
        ' F8 is saved as code 66 under the jump's .0 entry, and MOUSE2 as button 2 under each .1
        ' mouse entry.
        Assert.Equal("66", ValueIn(ProfileFile, "GstKeyBinding.OnFoot.Jump.0.button"))
        Assert.Equal("2", ValueIn(ProfileFile, "GstKeyBinding.Heli.Fire.1.button"))
        Assert.Equal("2", ValueIn(ProfileFile, "GstKeyBinding.Heli.ThrottleUp.1.button"))
        Run(Sub()
                ' A fresh form reads the saved profile back, so 66 must turn into F8 again and 2
                ' into MOUSE2.
                Dim main = StartForm1()
                Assert.Equal("F8", main.tb_kJump.Text)
                Assert.Equal("MOUSE2", main.tb_mHFire.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveOnAProfileWithoutBindingsAddsTheDefaultsOnceAndWritesTheNewCodes()
        LayOut()
        ' Every GstKeyBinding line is dropped, leaving a profile with no bindings at all.
        File.WriteAllLines(ProfileFile, File.ReadAllLines(ProfileFile).Where(Function(line) Not line.StartsWith("GstKeyBinding.")))
        Run(Sub()
                Dim main = StartForm1()
                Assert.Equal("W", main.tb_KForward.Text)
                main.tb_KForward.Text = "UP"
                main.tb_mFire.Text = "RMB"
                Click(main.bt_Save)
            End Sub)
        Dim text = File.ReadAllText(ProfileFile)
        ' The defaults are added only once, so the edited forward key is not written as a second
        ' line beside its default.
        Assert.Single(Regex.Matches(text, "GstKeyBinding\.OnFoot\.Forward\.0\.button"))
        Assert.Equal(263, Regex.Matches(text, "\.button \d+").Count)
        ' UP becomes 200 and RMB becomes 1, while the untouched jump keeps its default 57.
        Assert.Equal("200", ValueIn(ProfileFile, "GstKeyBinding.OnFoot.Forward.0.button"))
        Assert.Equal("1", ValueIn(ProfileFile, "GstKeyBinding.OnFoot.Fire.1.button"))
        Assert.Equal("57", ValueIn(ProfileFile, "GstKeyBinding.OnFoot.Jump.0.button"))
        Assert.Contains("Control settings not found. Applying default control settings to config file.", Messages)
    End Sub

End Class
