Public Class GetUpdate

    ''' <summary>
    ''' Tells which version is out, from the versions Form1's update check read.
    ''' </summary>
    Private Sub GetUpdate_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Visible Then
            lbl_Update.Text = "A newer version of BF3 Config Utility is out: " & Form1.newestversion & "." & vbCrLf & "You have version " & Form1.Currentversion & "."
        End If
    End Sub

End Class
