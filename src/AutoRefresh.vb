''' <summary>
''' Configures automatic refreshing for the Browser form. The checkbox handler saves the on/off
''' state as soon as it changes, and when off it zeroes and locks the hour, minute and second
''' fields. OK applies the choice to Browser's refresh button image and timer, and saves the
''' interval only when the box is checked. Cancel leaves Browser and the interval untouched, but any
''' checkbox change has already been saved.
''' </summary>
Public Class AutoRefresh


    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

        ' Close does not end this handler, so the steps below still run after the dialog has
        ' closed.
        If cb_AutoRefresh.CheckState = CheckState.Checked Then
            Browser.bt_AutoRefresh.Image = My.Resources.AutoRefreshOn
            Browser.AutoRefreshTimer.Enabled = True

            'Save settings
            My.Settings.Hours = CInt(Num_Hours.Value)
            My.Settings.Minutes = CInt(Num_Minutes.Value)
            My.Settings.Seconds = CInt(Num_Seconds.Value)
            My.Settings.Save()
        Else
            Browser.bt_AutoRefresh.Image = My.Resources.AutoRefreshOff
            Browser.AutoRefreshTimer.Enabled = False
        End If

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub AutoRefresh_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
    End Sub

    Private Sub cb_AutoRefresh_CheckStateChanged(sender As System.Object, e As System.EventArgs) Handles cb_AutoRefresh.CheckStateChanged
        'Checkstate changed routine
        My.Settings.AutoRefresh = CInt(cb_AutoRefresh.CheckState)
        My.Settings.Save()

        'If the state is disabled, each setting in the AutoRefresh section is set to 0
        If cb_AutoRefresh.CheckState = CheckState.Unchecked Then
            'Automatic refresh is off

            Num_Hours.Value = 0
            Num_Minutes.Value = 0
            Num_Seconds.Value = 0
            Num_Hours.Enabled = False
            Num_Minutes.Enabled = False
            Num_Seconds.Enabled = False

            'Save settings
            My.Settings.Hours = CInt(Num_Hours.Value)
            My.Settings.Minutes = CInt(Num_Minutes.Value)
            My.Settings.Seconds = CInt(Num_Seconds.Value)
            My.Settings.Save()

        Else
            'Automatic refresh is on

            Num_Seconds.Enabled = True
            Num_Minutes.Enabled = True
            Num_Hours.Enabled = True

        End If


    End Sub

End Class
