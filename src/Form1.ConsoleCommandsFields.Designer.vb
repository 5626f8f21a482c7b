Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents t1 As System.Windows.Forms.Timer
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents cb_PerfOverlayEnable As System.Windows.Forms.CheckBox
    Friend WithEvents cb_DynamicAO As System.Windows.Forms.CheckBox
    Friend WithEvents cb_FXAA As System.Windows.Forms.CheckBox
    Friend WithEvents cb_DrawFPS As System.Windows.Forms.CheckBox
    Friend WithEvents cb_DX11 As System.Windows.Forms.CheckBox
    Friend WithEvents cb_TrippleBufferingEnable As System.Windows.Forms.CheckBox
    Friend WithEvents tb_kUserCfg As System.Windows.Forms.TextBox
    Friend WithEvents bt_UserCfgUndo As System.Windows.Forms.Button
    Friend WithEvents bt_UserCfgSave As System.Windows.Forms.Button
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents pb_Save As System.Windows.Forms.ProgressBar
    Friend WithEvents cb_MotionBlurEnable As System.Windows.Forms.CheckBox
    Friend WithEvents cb_DeviceVSyncEnable As System.Windows.Forms.CheckBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents tbar_DeadZone As System.Windows.Forms.TrackBar
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cb_VSync As System.Windows.Forms.CheckBox
    Friend WithEvents cb_FullScreen As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents bt_Browser As System.Windows.Forms.Button
    Friend WithEvents LaunchBattlelogBrowserToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
