<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Browser
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Browser))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.tb_Address = New System.Windows.Forms.TextBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.AutoRefreshTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.bt_AutoRefresh = New System.Windows.Forms.Button()
        Me.bt_AddTab = New System.Windows.Forms.Button()
        Me.bt2_Exit = New System.Windows.Forms.Button()
        Me.bt_Go = New System.Windows.Forms.Button()
        Me.bt_Refresh = New System.Windows.Forms.Button()
        Me.bt_Back = New System.Windows.Forms.Button()
        Me.bt_Home = New System.Windows.Forms.Button()
        Me.bt_Forward = New System.Windows.Forms.Button()
        Me.bt_CloseTab = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.bt_AddTab)
        Me.Panel1.Controls.Add(Me.bt2_Exit)
        Me.Panel1.Controls.Add(Me.tb_Address)
        Me.Panel1.Controls.Add(Me.bt_Go)
        Me.Panel1.Controls.Add(Me.bt_Refresh)
        Me.Panel1.Controls.Add(Me.bt_Back)
        Me.Panel1.Controls.Add(Me.bt_Home)
        Me.Panel1.Controls.Add(Me.bt_Forward)
        Me.Panel1.Controls.Add(Me.bt_CloseTab)
        Me.Panel1.Location = New System.Drawing.Point(18, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1057, 33)
        Me.Panel1.TabIndex = 59
        '
        'tb_Address
        '
        Me.tb_Address.Location = New System.Drawing.Point(259, 6)
        Me.tb_Address.Name = "tb_Address"
        Me.tb_Address.Size = New System.Drawing.Size(585, 20)
        Me.tb_Address.TabIndex = 1
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressBar1.Location = New System.Drawing.Point(0, 804)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(1100, 10)
        Me.ProgressBar1.Step = 100
        Me.ProgressBar1.TabIndex = 60
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Controls.Add(Me.bt_AutoRefresh)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 782)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1100, 22)
        Me.Panel2.TabIndex = 61
        '
        'AutoRefreshTimer
        '
        Me.AutoRefreshTimer.Interval = 1000
        '
        'TabControl1
        '
        Me.TabControl1.Location = New System.Drawing.Point(12, 39)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1076, 737)
        Me.TabControl1.TabIndex = 62
        '
        'bt_AutoRefresh
        '
        Me.bt_AutoRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bt_AutoRefresh.ForeColor = System.Drawing.Color.White
        Me.bt_AutoRefresh.Image = My.Resources.Resources.AutoRefreshOff
        Me.bt_AutoRefresh.Location = New System.Drawing.Point(12, -2)
        Me.bt_AutoRefresh.Name = "bt_AutoRefresh"
        Me.bt_AutoRefresh.Size = New System.Drawing.Size(108, 22)
        Me.bt_AutoRefresh.TabIndex = 59
        Me.bt_AutoRefresh.Text = "Auto Refresh"
        Me.bt_AutoRefresh.UseVisualStyleBackColor = True
        '
        'bt_AddTab
        '
        Me.bt_AddTab.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_AddTab.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bt_AddTab.Image = My.Resources.Resources.WebButtons
        Me.bt_AddTab.Location = New System.Drawing.Point(5, 2)
        Me.bt_AddTab.Name = "bt_AddTab"
        Me.bt_AddTab.Size = New System.Drawing.Size(17, 28)
        Me.bt_AddTab.TabIndex = 1
        Me.bt_AddTab.Text = "+"
        Me.bt_AddTab.UseVisualStyleBackColor = True
        '
        'bt2_Exit
        '
        Me.bt2_Exit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt2_Exit.ForeColor = System.Drawing.Color.White
        Me.bt2_Exit.Image = CType(resources.GetObject("bt2_Exit.Image"), System.Drawing.Image)
        Me.bt2_Exit.Location = New System.Drawing.Point(979, 2)
        Me.bt2_Exit.Name = "bt2_Exit"
        Me.bt2_Exit.Size = New System.Drawing.Size(69, 28)
        Me.bt2_Exit.TabIndex = 8
        Me.bt2_Exit.Text = "Exit"
        Me.bt2_Exit.UseVisualStyleBackColor = True
        '
        'bt_Go
        '
        Me.bt_Go.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_Go.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_Go.ForeColor = System.Drawing.Color.Black
        Me.bt_Go.Image = My.Resources.Resources.WebButtons2
        Me.bt_Go.Location = New System.Drawing.Point(902, 2)
        Me.bt_Go.Name = "bt_Go"
        Me.bt_Go.Size = New System.Drawing.Size(71, 28)
        Me.bt_Go.TabIndex = 2
        Me.bt_Go.Text = "Go"
        Me.bt_Go.UseVisualStyleBackColor = True
        '
        'bt_Refresh
        '
        Me.bt_Refresh.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_Refresh.ForeColor = System.Drawing.Color.White
        Me.bt_Refresh.Image = CType(resources.GetObject("bt_Refresh.Image"), System.Drawing.Image)
        Me.bt_Refresh.Location = New System.Drawing.Point(850, 2)
        Me.bt_Refresh.Name = "bt_Refresh"
        Me.bt_Refresh.Size = New System.Drawing.Size(55, 28)
        Me.bt_Refresh.TabIndex = 3
        Me.bt_Refresh.Text = "Refresh"
        Me.bt_Refresh.UseVisualStyleBackColor = True
        '
        'bt_Back
        '
        Me.bt_Back.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_Back.ForeColor = System.Drawing.Color.White
        Me.bt_Back.Image = My.Resources.Resources.WebButtons
        Me.bt_Back.Location = New System.Drawing.Point(35, 2)
        Me.bt_Back.Name = "bt_Back"
        Me.bt_Back.Size = New System.Drawing.Size(75, 28)
        Me.bt_Back.TabIndex = 6
        Me.bt_Back.Text = "Back"
        Me.bt_Back.UseVisualStyleBackColor = True
        '
        'bt_Home
        '
        Me.bt_Home.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_Home.ForeColor = System.Drawing.Color.White
        Me.bt_Home.Image = CType(resources.GetObject("bt_Home.Image"), System.Drawing.Image)
        Me.bt_Home.Location = New System.Drawing.Point(178, 2)
        Me.bt_Home.Name = "bt_Home"
        Me.bt_Home.Size = New System.Drawing.Size(75, 28)
        Me.bt_Home.TabIndex = 4
        Me.bt_Home.Text = "Home"
        Me.bt_Home.UseVisualStyleBackColor = True
        '
        'bt_Forward
        '
        Me.bt_Forward.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_Forward.ForeColor = System.Drawing.Color.White
        Me.bt_Forward.Image = CType(resources.GetObject("bt_Forward.Image"), System.Drawing.Image)
        Me.bt_Forward.Location = New System.Drawing.Point(106, 2)
        Me.bt_Forward.Name = "bt_Forward"
        Me.bt_Forward.Size = New System.Drawing.Size(75, 28)
        Me.bt_Forward.TabIndex = 5
        Me.bt_Forward.Text = "Foward"
        Me.bt_Forward.UseVisualStyleBackColor = True
        '
        'bt_CloseTab
        '
        Me.bt_CloseTab.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bt_CloseTab.ForeColor = System.Drawing.Color.Red
        Me.bt_CloseTab.Image = CType(resources.GetObject("bt_CloseTab.Image"), System.Drawing.Image)
        Me.bt_CloseTab.Location = New System.Drawing.Point(19, 2)
        Me.bt_CloseTab.Name = "bt_CloseTab"
        Me.bt_CloseTab.Size = New System.Drawing.Size(17, 28)
        Me.bt_CloseTab.TabIndex = 9
        Me.bt_CloseTab.TabStop = False
        Me.bt_CloseTab.Text = "-"
        Me.bt_CloseTab.UseVisualStyleBackColor = True
        '
        'Browser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1100, 814)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MinimizeBox = False
        Me.Name = "Browser"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Battlelog Browser"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents bt_AddTab As System.Windows.Forms.Button
    Friend WithEvents bt2_Exit As System.Windows.Forms.Button
    Friend WithEvents tb_Address As System.Windows.Forms.TextBox
    Friend WithEvents bt_Go As System.Windows.Forms.Button
    Friend WithEvents bt_Refresh As System.Windows.Forms.Button
    Friend WithEvents bt_Back As System.Windows.Forms.Button
    Friend WithEvents bt_Home As System.Windows.Forms.Button
    Friend WithEvents bt_Forward As System.Windows.Forms.Button
    Friend WithEvents bt_CloseTab As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents bt_AutoRefresh As System.Windows.Forms.Button
    Friend WithEvents AutoRefreshTimer As System.Windows.Forms.Timer
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
End Class
