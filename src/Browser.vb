Public Class Browser
    Dim WebPage As String = "http://battlelog.battlefield.com/bf3/"
    Dim tabCount As Integer = 0

#Region "Exit/Main"
    Private Sub bt2_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt2_Exit.Click
        Form1.Show()
        Form1.Refresh()
        ' Close raises FormClosing with UserClosing, so this hides the form rather than closing
        ' it.
        Me.Close()
    End Sub
    Private Sub Browser_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            ' A user close is cancelled and the form is hidden, so its tabs survive until it is
            ' shown again. Other close reasons close the form normally.
            e.Cancel = True
            Form1.Show()
            Form1.Refresh()
            Me.Hide()
        End If
    End Sub
#End Region

#Region "Initial Start"
    Private Sub Browser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Form1.Hide()
        tb_Address.Text = WebPage

        'Reset Auto Refresh
        Try
            ' Restores the saved auto refresh settings into the dialog. If a value is rejected,
            ' the rest of this block is skipped and the dialog keeps its defaults.
            AutoRefresh.cb_AutoRefresh.CheckState = My.Settings.AutoRefresh
            AutoRefresh.Num_Hours.Value = My.Settings.Hours
            AutoRefresh.Num_Minutes.Value = My.Settings.Minutes
            AutoRefresh.Num_Seconds.Value = My.Settings.Seconds

            If AutoRefresh.cb_AutoRefresh.CheckState = CheckState.Checked Then
                bt_AutoRefresh.Image = My.Resources.AutoRefreshOn
                AutoRefreshTimer.Enabled = True
                AutoRefresh.Num_Hours.Enabled = True
                AutoRefresh.Num_Minutes.Enabled = True
                AutoRefresh.Num_Seconds.Enabled = True
            Else
                bt_AutoRefresh.Image = My.Resources.AutoRefreshOff
                AutoRefreshTimer.Enabled = False
                AutoRefresh.Num_Hours.Enabled = False
                AutoRefresh.Num_Minutes.Enabled = False
                AutoRefresh.Num_Seconds.Enabled = False
            End If
        Catch ex As Exception

        End Try

        ' Both branches build the same first tab. The Catch adds it again if the first attempt
        ' throws.
        Try
            'Makes sure there is a tab open at all time - but if there is user closes the last open tab, and restarts - the restart addtab generates an error - this is a work around to that error
            If TabControl1.TabPages.Count = 0 Then
                'Add New Tab
                Dim Browser1 As New WebBrowser
                TabControl1.TabPages.Add("New Page")
                Browser1.Name = "Web Browser"
                Browser1.Dock = DockStyle.Fill
                TabControl1.SelectedTab.Controls.Add(Browser1)
                bt_AddTab.Enabled = False

                'Change Back Tool Bar
                AddHandler Browser1.ProgressChanged, AddressOf Loading
                AddHandler Browser1.DocumentCompleted, AddressOf Done
                AddHandler Browser1.Navigated, AddressOf WebBrowser1_Navigated

                'Adds Number to Tab
                tabCount = tabCount + 1

                'Navigate
                CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(WebPage)

                'Disable scripts errors
                CType(TabControl1.SelectedTab.Controls(0), WebBrowser).ScriptErrorsSuppressed = True
            End If
        Catch
            'Add New Tab
            Dim Browser1 As New WebBrowser
            TabControl1.TabPages.Add("New Page")
            Browser1.Name = "Web Browser"
            Browser1.Dock = DockStyle.Fill
            TabControl1.SelectedTab.Controls.Add(Browser1)
            bt_AddTab.Enabled = False

            'Change Back Tool Bar
            AddHandler Browser1.ProgressChanged, AddressOf Loading
            AddHandler Browser1.DocumentCompleted, AddressOf Done
            AddHandler Browser1.Navigated, AddressOf WebBrowser1_Navigated

            'Adds Number to Tab
            tabCount = tabCount + 1

            'Navigate
            CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(WebPage)

            'Disable scripts errors
            CType(TabControl1.SelectedTab.Controls(0), WebBrowser).ScriptErrorsSuppressed = True
        End Try
    End Sub
    'Size Change Form
    Private Sub Browser_Resize(sender As Object, e As System.EventArgs) Handles MyBase.Resize
        TabControl1.Height = Me.Height - 104
        TabControl1.Width = Me.Width - 30
    End Sub
#End Region

#Region "Buttons"
    'Address Go Command
    Private Sub bt_Go_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_Go.Click
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(tb_Address.Text)
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Update()
    End Sub
    'Address Refresh Command
    Private Sub bt_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_Refresh.Click
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Refresh()
    End Sub
    'Address Back Command
    Private Sub bt_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_Back.Click
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).GoBack()
    End Sub
    'Address Home Command
    Private Sub bt_Home_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_Home.Click
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://battlelog.battlefield.com/bf3/")
    End Sub
    'Address Forward Command
    Private Sub bt_Forward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_Forward.Click
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).GoForward()
    End Sub
    'When web navigated
    Private Sub WebBrowser1_Navigated(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs)
        tb_Address.Text = CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Url.ToString()
    End Sub
#End Region

#Region "PageLoad"
    'Trying to change the tool bar if the web page is loading
    Private Sub Loading(ByVal sender As Object, ByVal e As WebBrowserProgressChangedEventArgs)
        Try
            ' Maximum is set before Value so Value fits the new range. Progress values that do not
            ' fit are ignored.
            ProgressBar1.Maximum = e.MaximumProgress
            ProgressBar1.Value = e.CurrentProgress
        Catch ex As Exception
        End Try
    End Sub
    'Trying to change the tool bar of the web page is done loading
    Private Sub Done(ByVal sender As Object, ByVal e As WebBrowserDocumentCompletedEventArgs)
        Try
            ' The title goes to the tab of the browser that finished loading, and its address to
            ' the address bar only while that tab is the one showing.
            CType(sender, WebBrowser).Parent.Text = CType(sender, WebBrowser).DocumentTitle
            If CType(sender, WebBrowser).Parent Is TabControl1.SelectedTab Then tb_Address.Text = CType(sender, WebBrowser).Url.ToString()
            bt_AddTab.Enabled = True
        Catch ex As Exception

        End Try

    End Sub
#End Region

#Region "Auto Refresh"
    'Auto Refresh Button
    Private Sub bt_AutoRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_AutoRefresh.Click
        AutoRefresh.ShowDialog()

    End Sub
    'Auto Refresh Timer
    Private Sub AutoRefreshTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoRefreshTimer.Tick
        ' Converts the dialog's hours, minutes and seconds to milliseconds for the timer. For
        ' example, 1 h 2 m 3 s gives 3600000 + 120000 + 3000 = 3723000. A total of 0 makes the
        ' Interval assignment below throw, and the Catch turns auto refresh off.
        Dim TotalTime As Integer = CInt((AutoRefresh.Num_Hours.Value * 3600000) + (AutoRefresh.Num_Minutes.Value * 60000) + (AutoRefresh.Num_Seconds.Value * 1000))

        Try
            If AutoRefresh.cb_AutoRefresh.CheckState = CheckState.Checked Then
                AutoRefreshTimer.Enabled = True
                ' Refreshes only while a process named "bf3" is running, once for each such
                ' process. Until one is found, the interval stays at its previous value, which is
                ' 1000 ms from the designer.
                For Each proc As Process In Process.GetProcessesByName("bf3")
                    AutoRefreshTimer.Interval = TotalTime
                    CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Refresh()
                Next
            ElseIf AutoRefresh.cb_AutoRefresh.CheckState = CheckState.Unchecked Then
                AutoRefreshTimer.Enabled = False
            End If
        Catch ex As Exception
            ' Any exception in this tick lands here. It stops the timer, unticks the dialog's
            ' checkbox and resets the button image.
            AutoRefreshTimer.Enabled = False
            MessageBox.Show("Refresh time has to be greater than 0.", "Warning")
            AutoRefresh.cb_AutoRefresh.CheckState = CheckState.Unchecked
            bt_AutoRefresh.Image = My.Resources.AutoRefreshOff
        End Try
    End Sub
#End Region

#Region "AddTab"
    'Add the tabs
    Private Sub bt_AddTab_Click(sender As Object, e As EventArgs) Handles bt_AddTab.Click
        Try
            ' Caps the window at 10 tabs.
            If TabControl1.TabCount > 9 Then
                MessageBox.Show("You have reached the Maximum number of open tabs", "Warning")
            Else
                'Add New Tab
                Dim Browser1 As New WebBrowser
                TabControl1.TabPages.Add("New Page")
                ' The counter tabCount tracks the number of tabs. Before it is incremented, it
                ' equals the index of the page just added, so this selects the new tab.
                TabControl1.SelectTab(tabCount)
                Browser1.Name = "Web Browser"
                Browser1.Dock = DockStyle.Fill
                TabControl1.SelectedTab.Controls.Add(Browser1)
                ' The add button stays disabled until Done fires for a finished page. This keeps
                ' new tabs from being added while one is still loading.
                bt_AddTab.Enabled = False

                'Change Back Tool Bar
                AddHandler Browser1.ProgressChanged, AddressOf Loading
                AddHandler Browser1.DocumentCompleted, AddressOf Done
                AddHandler Browser1.Navigated, AddressOf WebBrowser1_Navigated

                'Adds Number to Tab
                tabCount = tabCount + 1

                'Navigate
                CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(WebPage)

                'Disable scripts errors
                CType(TabControl1.SelectedTab.Controls(0), WebBrowser).ScriptErrorsSuppressed = True
            End If

        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "CloseTab"
    'Close the tabs
    Private Sub bt_CloseTab_Click(sender As Object, e As EventArgs) Handles bt_CloseTab.Click
        ' The last tab is never removed, so SelectedTab.Controls(0) stays valid for the toolbar
        ' buttons.
        If TabControl1.TabPages.Count = 1 Then
        Else
            TabControl1.SelectedTab.Dispose()
            ' Disposing the tab removes it with its browser. After that, the last tab is selected
            ' and tabCount is lowered to match the new count.
            TabControl1.SelectTab(TabControl1.TabPages.Count - 1)
            tabCount = tabCount - 1
            tb_Address.Text = CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Url?.ToString()
        End If
    End Sub
#End Region

#Region "Tab Number"
    'See the name of the tab
    Private Sub TabControl1_DoubleClick(sender As Object, e As EventArgs) Handles TabControl1.DoubleClick
        MessageBox.Show(TabControl1.SelectedTab.Text)
    End Sub
#End Region
End Class
