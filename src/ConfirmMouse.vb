Public Class ConfirmMouse

    ''' <summary>
    ''' The binding the caller reads after the dialog closes; never Nothing.
    ''' </summary>
    Public rKeyOut As String = ""

    ''' <summary>
    ''' Each time the dialog opens it starts from the binding kept in My.Settings.mousebind.
    ''' </summary>
    Private Sub ConfirmMouse_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Visible Then
            rKeyOut = My.Settings.mousebind
            TB_Mouse.Text = rKeyOut
        End If
    End Sub

    ''' <summary>
    ''' A click on the capture area gives MouseInfo's name for the button.
    ''' </summary>
    Private Sub Label1_MouseDown(sender As Object, e As MouseEventArgs) Handles Label1.MouseDown
        Select Case e.Button
            Case MouseButtons.Left
                rKeyOut = "LMB"
            Case MouseButtons.Right
                rKeyOut = "RMB"
            Case MouseButtons.Middle
                rKeyOut = "MOUSE2"
            Case MouseButtons.XButton1
                rKeyOut = "MOUSE3"
            Case MouseButtons.XButton2
                rKeyOut = "MOUSE4"
        End Select
        TB_Mouse.Text = rKeyOut
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancel keeps the old binding.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        rKeyOut = My.Settings.mousebind
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
