''' <summary>
''' The main window's jobs, through Form1 as the program creates it, on the sample files.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub LoadFillsEveryTabFromTheProfileAndUserCfg()
        LayOut()
        Run(Sub()
                Dim main = StartForm1()
                Assert.Equal("1680", main.tb_Width.Text)
                Assert.Equal("HIFI", main.cmb_YourSoundSystem.Text)
                Assert.Equal(800000, main.tbar_DialogueVolume.Value)
                Assert.Equal("medium", main.cmb_Shadow.Text)
                Assert.Equal("4x MSAA", main.cmb_AntiAliasingDeferred.Text)
                Assert.Equal("Custom", main.cmb_OverallGraphicsQuality.Text)
                Assert.Equal(1500000, main.tbar_JoystickSensitivity.Value)
                Assert.Equal(CheckState.Checked, main.cb_VerticalFlight.CheckState)
                Assert.Equal("T", main.tb_kReload.Text)
                Assert.Equal("MOUSE2", main.tb_mJump.Text)
                Assert.Equal("V", main.tb_kVToggleChaseCamera.Text)
                Assert.Equal("ENTER", main.tb_kJFire.Text)
                Assert.Equal("B", main.tb_kHFire.Text)
                Assert.Equal("P", main.tb_kCScoreBoard.Text)
                Assert.Equal(CheckState.Checked, main.cb_DrawFPS.CheckState)
                Assert.Equal(CheckState.Unchecked, main.cb_TrippleBufferingEnable.CheckState)
                Assert.Equal({"Infantry", "Pilot"}, main.ListBoxProfile.Items.Cast(Of String)())
                Assert.Empty(Messages)
            End Sub)
    End Sub

End Class
