Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeCommonBindingsAndMenu()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(612, 414)
        Me.TabPage12.TabIndex = 5
        Me.TabPage12.Text = "COMMON"
        Me.Panel5.Controls.Add(Me.Label200)
        Me.Panel5.Controls.Add(Me.tb_kCToggleChat)
        Me.Panel5.Controls.Add(Me.Label196)
        Me.Panel5.Controls.Add(Me.tb_mCToggleChat)
        Me.Panel5.Controls.Add(Me.tb_jCToggleChat)
        Me.Panel5.Controls.Add(Me.tb_jCMenu)
        Me.Panel5.Controls.Add(Me.tb_mCMenu)
        Me.Panel5.Controls.Add(Me.tb_kCMenu)
        Me.Panel5.Controls.Add(Me.Label195)
        Me.Panel5.Controls.Add(Me.tb_jCFullMap)
        Me.Panel5.Controls.Add(Me.tb_mCFullMap)
        Me.Panel5.Controls.Add(Me.tb_kCFullMap)
        Me.Panel5.Controls.Add(Me.Label168)
        Me.Panel5.Controls.Add(Me.tb_kCZoomMinimap)
        Me.Panel5.Controls.Add(Me.Label169)
        Me.Panel5.Controls.Add(Me.tb_mCZoomMinimap)
        Me.Panel5.Controls.Add(Me.tb_jCZoomMinimap)
        Me.Panel5.Controls.Add(Me.tb_jCChatSquad)
        Me.Panel5.Controls.Add(Me.tb_mCChatSquad)
        Me.Panel5.Controls.Add(Me.tb_kCChatSquad)
        Me.Panel5.Controls.Add(Me.Label42)
        Me.Panel5.Controls.Add(Me.tb_jCChatTeam)
        Me.Panel5.Controls.Add(Me.tb_mCChatTeam)
        Me.Panel5.Controls.Add(Me.tb_kCChatTeam)
        Me.Panel5.Controls.Add(Me.Label161)
        Me.Panel5.Controls.Add(Me.tb_jCChatAll)
        Me.Panel5.Controls.Add(Me.tb_mCChatAll)
        Me.Panel5.Controls.Add(Me.tb_kCChatAll)
        Me.Panel5.Controls.Add(Me.Label162)
        Me.Panel5.Controls.Add(Me.Label163)
        Me.Panel5.Controls.Add(Me.Label164)
        Me.Panel5.Controls.Add(Me.Label165)
        Me.Panel5.Controls.Add(Me.Label166)
        Me.Panel5.Controls.Add(Me.tb_jCScoreBoard)
        Me.Panel5.Controls.Add(Me.tb_mCScoreBoard)
        Me.Panel5.Controls.Add(Me.tb_kCScoreBoard)
        Me.Panel5.Controls.Add(Me.Label167)
        Me.Panel5.Controls.Add(Me.tb_kCSpotCommunications)
        Me.Panel5.Controls.Add(Me.Label34)
        Me.Panel5.Controls.Add(Me.tb_mCSpotCommunications)
        Me.Panel5.Controls.Add(Me.tb_jCSpotCommunications)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(3, 3)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(606, 408)
        Me.Panel5.TabIndex = 104
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label200.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label200.ForeColor = System.Drawing.Color.White
        Me.Label200.Location = New System.Drawing.Point(255, 187)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(166, 29)
        Me.Label200.TabIndex = 355
        Me.Label200.Text = "Coming Soon!"
        '
        'tb_kCToggleChat
        '
        Me.tb_kCToggleChat.Enabled = False
        Me.tb_kCToggleChat.Location = New System.Drawing.Point(198, 245)
        Me.tb_kCToggleChat.Name = "tb_kCToggleChat"
        Me.tb_kCToggleChat.ReadOnly = True
        Me.tb_kCToggleChat.Size = New System.Drawing.Size(100, 20)
        Me.tb_kCToggleChat.TabIndex = 339
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.ForeColor = System.Drawing.Color.White
        Me.Label196.Location = New System.Drawing.Point(3, 248)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(83, 13)
        Me.Label196.TabIndex = 338
        Me.Label196.Text = "TOGGLE CHAT"
        '
        'tb_mCToggleChat
        '
        Me.tb_mCToggleChat.Enabled = False
        Me.tb_mCToggleChat.Location = New System.Drawing.Point(304, 245)
        Me.tb_mCToggleChat.Name = "tb_mCToggleChat"
        Me.tb_mCToggleChat.ReadOnly = True
        Me.tb_mCToggleChat.Size = New System.Drawing.Size(100, 20)
        Me.tb_mCToggleChat.TabIndex = 340
        '
        'tb_jCToggleChat
        '
        Me.tb_jCToggleChat.Location = New System.Drawing.Point(410, 245)
        Me.tb_jCToggleChat.Name = "tb_jCToggleChat"
        Me.tb_jCToggleChat.ReadOnly = True
        Me.tb_jCToggleChat.Size = New System.Drawing.Size(100, 20)
        Me.tb_jCToggleChat.TabIndex = 341
        '
        'tb_jCMenu
        '
        Me.tb_jCMenu.Location = New System.Drawing.Point(410, 167)
        Me.tb_jCMenu.Name = "tb_jCMenu"
        Me.tb_jCMenu.ReadOnly = True
        Me.tb_jCMenu.Size = New System.Drawing.Size(100, 20)
        Me.tb_jCMenu.TabIndex = 337
        '
        'tb_mCMenu
        '
        Me.tb_mCMenu.Enabled = False
        Me.tb_mCMenu.Location = New System.Drawing.Point(304, 167)
        Me.tb_mCMenu.Name = "tb_mCMenu"
        Me.tb_mCMenu.ReadOnly = True
        Me.tb_mCMenu.Size = New System.Drawing.Size(100, 20)
        Me.tb_mCMenu.TabIndex = 336
        '
        'tb_kCMenu
        '
        Me.tb_kCMenu.Enabled = False
        Me.tb_kCMenu.Location = New System.Drawing.Point(198, 167)
        Me.tb_kCMenu.Name = "tb_kCMenu"
        Me.tb_kCMenu.ReadOnly = True
        Me.tb_kCMenu.Size = New System.Drawing.Size(100, 20)
        Me.tb_kCMenu.TabIndex = 335
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.ForeColor = System.Drawing.Color.White
        Me.Label195.Location = New System.Drawing.Point(3, 170)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(39, 13)
        Me.Label195.TabIndex = 334
        Me.Label195.Text = "MENU"
        '
        'tb_jCFullMap
        '
        Me.tb_jCFullMap.Location = New System.Drawing.Point(410, 193)
        Me.tb_jCFullMap.Name = "tb_jCFullMap"
        Me.tb_jCFullMap.ReadOnly = True
        Me.tb_jCFullMap.Size = New System.Drawing.Size(100, 20)
        Me.tb_jCFullMap.TabIndex = 333
        '
        'tb_mCFullMap
        '
        Me.tb_mCFullMap.Enabled = False
        Me.tb_mCFullMap.Location = New System.Drawing.Point(304, 193)
        Me.tb_mCFullMap.Name = "tb_mCFullMap"
        Me.tb_mCFullMap.ReadOnly = True
        Me.tb_mCFullMap.Size = New System.Drawing.Size(100, 20)
        Me.tb_mCFullMap.TabIndex = 332
        '
        'tb_kCFullMap
        '
        Me.tb_kCFullMap.Enabled = False
        Me.tb_kCFullMap.Location = New System.Drawing.Point(198, 193)
        Me.tb_kCFullMap.Name = "tb_kCFullMap"
        Me.tb_kCFullMap.ReadOnly = True
        Me.tb_kCFullMap.Size = New System.Drawing.Size(100, 20)
        Me.tb_kCFullMap.TabIndex = 331
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.ForeColor = System.Drawing.Color.White
        Me.Label168.Location = New System.Drawing.Point(3, 196)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(59, 13)
        Me.Label168.TabIndex = 330
        Me.Label168.Text = "FULL MAP"
        '
        'tb_kCZoomMinimap
        '
        Me.tb_kCZoomMinimap.Enabled = False
        Me.tb_kCZoomMinimap.Location = New System.Drawing.Point(198, 219)
        Me.tb_kCZoomMinimap.Name = "tb_kCZoomMinimap"
        Me.tb_kCZoomMinimap.ReadOnly = True
        Me.tb_kCZoomMinimap.Size = New System.Drawing.Size(100, 20)
        Me.tb_kCZoomMinimap.TabIndex = 327
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.ForeColor = System.Drawing.Color.White
        Me.Label169.Location = New System.Drawing.Point(3, 222)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(88, 13)
        Me.Label169.TabIndex = 326
        Me.Label169.Text = "ZOOM MINIMAP"
        '
        'tb_mCZoomMinimap
        '
        Me.tb_mCZoomMinimap.Enabled = False
        Me.tb_mCZoomMinimap.Location = New System.Drawing.Point(304, 219)
        Me.tb_mCZoomMinimap.Name = "tb_mCZoomMinimap"
        Me.tb_mCZoomMinimap.ReadOnly = True
        Me.tb_mCZoomMinimap.Size = New System.Drawing.Size(100, 20)
        Me.tb_mCZoomMinimap.TabIndex = 328
        '
        'tb_jCZoomMinimap
        '
        Me.tb_jCZoomMinimap.Location = New System.Drawing.Point(410, 219)
        Me.tb_jCZoomMinimap.Name = "tb_jCZoomMinimap"
        Me.tb_jCZoomMinimap.ReadOnly = True
        Me.tb_jCZoomMinimap.Size = New System.Drawing.Size(100, 20)
        Me.tb_jCZoomMinimap.TabIndex = 329
        '
        'tb_jCChatSquad
        '
        Me.tb_jCChatSquad.Location = New System.Drawing.Point(410, 115)
        Me.tb_jCChatSquad.Name = "tb_jCChatSquad"
        Me.tb_jCChatSquad.ReadOnly = True
        Me.tb_jCChatSquad.Size = New System.Drawing.Size(100, 20)
        Me.tb_jCChatSquad.TabIndex = 325
        '
        'tb_mCChatSquad
        '
        Me.tb_mCChatSquad.Enabled = False
        Me.tb_mCChatSquad.Location = New System.Drawing.Point(304, 115)
        Me.tb_mCChatSquad.Name = "tb_mCChatSquad"
        Me.tb_mCChatSquad.ReadOnly = True
        Me.tb_mCChatSquad.Size = New System.Drawing.Size(100, 20)
        Me.tb_mCChatSquad.TabIndex = 324
        '
        'tb_kCChatSquad
        '
        Me.tb_kCChatSquad.Enabled = False
        Me.tb_kCChatSquad.Location = New System.Drawing.Point(198, 115)
        Me.tb_kCChatSquad.Name = "tb_kCChatSquad"
        Me.tb_kCChatSquad.ReadOnly = True
        Me.tb_kCChatSquad.Size = New System.Drawing.Size(100, 20)
        Me.tb_kCChatSquad.TabIndex = 323
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(3, 118)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(77, 13)
        Me.Label42.TabIndex = 322
        Me.Label42.Text = "CHAT SQUAD"
        '
        'tb_jCChatTeam
        '
        Me.tb_jCChatTeam.Location = New System.Drawing.Point(410, 89)
        Me.tb_jCChatTeam.Name = "tb_jCChatTeam"
        Me.tb_jCChatTeam.ReadOnly = True
        Me.tb_jCChatTeam.Size = New System.Drawing.Size(100, 20)
        Me.tb_jCChatTeam.TabIndex = 321
        '
        'tb_mCChatTeam
        '
        Me.tb_mCChatTeam.Enabled = False
        Me.tb_mCChatTeam.Location = New System.Drawing.Point(304, 89)
        Me.tb_mCChatTeam.Name = "tb_mCChatTeam"
        Me.tb_mCChatTeam.ReadOnly = True
        Me.tb_mCChatTeam.Size = New System.Drawing.Size(100, 20)
        Me.tb_mCChatTeam.TabIndex = 320
        '
        'tb_kCChatTeam
        '
        Me.tb_kCChatTeam.Enabled = False
        Me.tb_kCChatTeam.Location = New System.Drawing.Point(198, 89)
        Me.tb_kCChatTeam.Name = "tb_kCChatTeam"
        Me.tb_kCChatTeam.ReadOnly = True
        Me.tb_kCChatTeam.Size = New System.Drawing.Size(100, 20)
        Me.tb_kCChatTeam.TabIndex = 319
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.ForeColor = System.Drawing.Color.White
        Me.Label161.Location = New System.Drawing.Point(3, 92)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(69, 13)
        Me.Label161.TabIndex = 318
        Me.Label161.Text = "CHAT TEAM"
        '
        'tb_jCChatAll
        '
        Me.tb_jCChatAll.Location = New System.Drawing.Point(410, 63)
        Me.tb_jCChatAll.Name = "tb_jCChatAll"
        Me.tb_jCChatAll.ReadOnly = True
        Me.tb_jCChatAll.Size = New System.Drawing.Size(100, 20)
        Me.tb_jCChatAll.TabIndex = 317
        '
        'tb_mCChatAll
        '
        Me.tb_mCChatAll.Enabled = False
        Me.tb_mCChatAll.Location = New System.Drawing.Point(304, 63)
        Me.tb_mCChatAll.Name = "tb_mCChatAll"
        Me.tb_mCChatAll.ReadOnly = True
        Me.tb_mCChatAll.Size = New System.Drawing.Size(100, 20)
        Me.tb_mCChatAll.TabIndex = 316
        '
        'tb_kCChatAll
        '
        Me.tb_kCChatAll.Enabled = False
        Me.tb_kCChatAll.Location = New System.Drawing.Point(198, 63)
        Me.tb_kCChatAll.Name = "tb_kCChatAll"
        Me.tb_kCChatAll.ReadOnly = True
        Me.tb_kCChatAll.Size = New System.Drawing.Size(100, 20)
        Me.tb_kCChatAll.TabIndex = 315
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.ForeColor = System.Drawing.Color.White
        Me.Label162.Location = New System.Drawing.Point(3, 66)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(58, 13)
        Me.Label162.TabIndex = 314
        Me.Label162.Text = "CHAT ALL"
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.BackColor = System.Drawing.Color.LightSlateGray
        Me.Label163.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.ForeColor = System.Drawing.Color.White
        Me.Label163.Location = New System.Drawing.Point(411, 14)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(72, 16)
        Me.Label163.TabIndex = 313
        Me.Label163.Text = "JOYSTICK"
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.BackColor = System.Drawing.Color.LightSlateGray
        Me.Label164.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.ForeColor = System.Drawing.Color.White
        Me.Label164.Location = New System.Drawing.Point(306, 14)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(57, 16)
        Me.Label164.TabIndex = 312
        Me.Label164.Text = "MOUSE"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.BackColor = System.Drawing.Color.LightSlateGray
        Me.Label165.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.ForeColor = System.Drawing.Color.White
        Me.Label165.Location = New System.Drawing.Point(199, 14)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(82, 16)
        Me.Label165.TabIndex = 311
        Me.Label165.Text = "KEYBOARD"
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.BackColor = System.Drawing.Color.LightSlateGray
        Me.Label166.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.ForeColor = System.Drawing.Color.White
        Me.Label166.Location = New System.Drawing.Point(3, 14)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(47, 16)
        Me.Label166.TabIndex = 310
        Me.Label166.Text = "NAME"
        '
        'tb_jCScoreBoard
        '
        Me.tb_jCScoreBoard.Location = New System.Drawing.Point(410, 37)
        Me.tb_jCScoreBoard.Name = "tb_jCScoreBoard"
        Me.tb_jCScoreBoard.ReadOnly = True
        Me.tb_jCScoreBoard.Size = New System.Drawing.Size(100, 20)
        Me.tb_jCScoreBoard.TabIndex = 309
        '
        'tb_mCScoreBoard
        '
        Me.tb_mCScoreBoard.Enabled = False
        Me.tb_mCScoreBoard.Location = New System.Drawing.Point(304, 37)
        Me.tb_mCScoreBoard.Name = "tb_mCScoreBoard"
        Me.tb_mCScoreBoard.ReadOnly = True
        Me.tb_mCScoreBoard.Size = New System.Drawing.Size(100, 20)
        Me.tb_mCScoreBoard.TabIndex = 308
        '
        'tb_kCScoreBoard
        '
        Me.tb_kCScoreBoard.Enabled = False
        Me.tb_kCScoreBoard.Location = New System.Drawing.Point(198, 37)
        Me.tb_kCScoreBoard.Name = "tb_kCScoreBoard"
        Me.tb_kCScoreBoard.ReadOnly = True
        Me.tb_kCScoreBoard.Size = New System.Drawing.Size(100, 20)
        Me.tb_kCScoreBoard.TabIndex = 307
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.ForeColor = System.Drawing.Color.White
        Me.Label167.Location = New System.Drawing.Point(3, 40)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(82, 13)
        Me.Label167.TabIndex = 306
        Me.Label167.Text = "SCOREBOARD"
        '
        'tb_kCSpotCommunications
        '
        Me.tb_kCSpotCommunications.Enabled = False
        Me.tb_kCSpotCommunications.Location = New System.Drawing.Point(198, 141)
        Me.tb_kCSpotCommunications.Name = "tb_kCSpotCommunications"
        Me.tb_kCSpotCommunications.ReadOnly = True
        Me.tb_kCSpotCommunications.Size = New System.Drawing.Size(100, 20)
        Me.tb_kCSpotCommunications.TabIndex = 88
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(3, 144)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(140, 13)
        Me.Label34.TabIndex = 87
        Me.Label34.Text = "SPOT/COMMUNICATIONS"
        '
        'tb_mCSpotCommunications
        '
        Me.tb_mCSpotCommunications.Enabled = False
        Me.tb_mCSpotCommunications.Location = New System.Drawing.Point(304, 141)
        Me.tb_mCSpotCommunications.Name = "tb_mCSpotCommunications"
        Me.tb_mCSpotCommunications.ReadOnly = True
        Me.tb_mCSpotCommunications.Size = New System.Drawing.Size(100, 20)
        Me.tb_mCSpotCommunications.TabIndex = 89
        '
        'tb_jCSpotCommunications
        '
        Me.tb_jCSpotCommunications.Location = New System.Drawing.Point(410, 141)
        Me.tb_jCSpotCommunications.Name = "tb_jCSpotCommunications"
        Me.tb_jCSpotCommunications.ReadOnly = True
        Me.tb_jCSpotCommunications.Size = New System.Drawing.Size(100, 20)
        Me.tb_jCSpotCommunications.TabIndex = 90
        '
        'cb_AutoUpdate
        '
        Me.cb_AutoUpdate.AutoSize = True
        Me.cb_AutoUpdate.ForeColor = System.Drawing.Color.White
        Me.cb_AutoUpdate.Location = New System.Drawing.Point(93, 513)
        Me.cb_AutoUpdate.Name = "cb_AutoUpdate"
        Me.cb_AutoUpdate.Size = New System.Drawing.Size(140, 17)
        Me.cb_AutoUpdate.TabIndex = 56
        Me.cb_AutoUpdate.Text = "Auto Check for Updates"
        Me.cb_AutoUpdate.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.White
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuStrip1.Size = New System.Drawing.Size(656, 24)
        Me.MenuStrip1.TabIndex = 57
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.toolStripSeparator, Me.SaveToolStripMenuItem, Me.toolStripSeparator2, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(135, 6)
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Image = CType(resources.GetObject("SaveToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.SaveToolStripMenuItem.Text = "&Save"
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(135, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LaunchBattlelogBrowserToolStripMenuItem, Me.CheckForUpdateToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.ToolsToolStripMenuItem.Text = "&Tools"
        '
        'LaunchBattlelogBrowserToolStripMenuItem
        '
        Me.LaunchBattlelogBrowserToolStripMenuItem.Name = "LaunchBattlelogBrowserToolStripMenuItem"
        Me.LaunchBattlelogBrowserToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.LaunchBattlelogBrowserToolStripMenuItem.Text = "Launch Battlelog Browser"
        Me.LaunchBattlelogBrowserToolStripMenuItem.ToolTipText = "Launches Battlog Browser"
        '
        'CheckForUpdateToolStripMenuItem
        '
        Me.CheckForUpdateToolStripMenuItem.Name = "CheckForUpdateToolStripMenuItem"
        Me.CheckForUpdateToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.CheckForUpdateToolStripMenuItem.Text = "Check for Update"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.toolStripSeparator5, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        Me.toolStripSeparator5.Size = New System.Drawing.Size(113, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.AboutToolStripMenuItem.Text = "&About..."
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.ShowNewFolderButton = False
        '
        't1
        '
        Me.t1.Enabled = True
        Me.t1.Interval = 1000
        '
        'pb_Save
        '
        Me.pb_Save.Location = New System.Drawing.Point(556, 0)
        Me.pb_Save.Name = "pb_Save"
        Me.pb_Save.Size = New System.Drawing.Size(100, 24)
        Me.pb_Save.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pb_Save.TabIndex = 58
        '
        'bt_Exit
        '
        Me.bt_Exit.BackgroundImage = CType(resources.GetObject("bt_Exit.BackgroundImage"), System.Drawing.Image)
        Me.bt_Exit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_Exit.Location = New System.Drawing.Point(323, 539)
        Me.bt_Exit.Name = "bt_Exit"
        Me.bt_Exit.Size = New System.Drawing.Size(75, 27)
        Me.bt_Exit.TabIndex = 34
        Me.bt_Exit.UseVisualStyleBackColor = True
        '
        'bt_Backup
        '
        Me.bt_Backup.BackgroundImage = CType(resources.GetObject("bt_Backup.BackgroundImage"), System.Drawing.Image)
        Me.bt_Backup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_Backup.Location = New System.Drawing.Point(323, 509)
        Me.bt_Backup.Name = "bt_Backup"
        Me.bt_Backup.Size = New System.Drawing.Size(75, 27)
        Me.bt_Backup.TabIndex = 36
        Me.bt_Backup.UseVisualStyleBackColor = True
        '
        'bt_Reset
        '
        Me.bt_Reset.BackgroundImage = CType(resources.GetObject("bt_Reset.BackgroundImage"), System.Drawing.Image)
        Me.bt_Reset.Location = New System.Drawing.Point(270, 547)
        Me.bt_Reset.Name = "bt_Reset"
        Me.bt_Reset.Size = New System.Drawing.Size(47, 19)
        Me.bt_Reset.TabIndex = 35
        Me.bt_Reset.UseVisualStyleBackColor = True
        '
        'bt_Save
        '
        Me.bt_Save.BackColor = System.Drawing.Color.Transparent
        Me.bt_Save.BackgroundImage = CType(resources.GetObject("bt_Save.BackgroundImage"), System.Drawing.Image)
        Me.bt_Save.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_Save.Location = New System.Drawing.Point(531, 509)
        Me.bt_Save.Name = "bt_Save"
        Me.bt_Save.Size = New System.Drawing.Size(121, 57)
        Me.bt_Save.TabIndex = 33
        Me.bt_Save.UseVisualStyleBackColor = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(656, 572)
        Me.Controls.Add(Me.pb_Save)
        Me.Controls.Add(Me.cb_AutoUpdate)
        Me.Controls.Add(Me.bt_StartGame)
        Me.Controls.Add(Me.bt_Donate)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.bt_Exit)
        Me.Controls.Add(Me.bt_Backup)
        Me.Controls.Add(Me.bt_Reset)
        Me.Controls.Add(Me.bt_Save)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(672, 600)
        Me.Name = "Form1"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BF3 Config Utility v2.1"
        Me.TopMost = True
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.tbar_MusicVolume, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbar_DialogueVolume, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        CType(Me.tbar_DeadZone, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        CType(Me.tbar_Brightness, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        CType(Me.tbar_Contrast, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        CType(Me.tbar_JoystickSensitivity, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        CType(Me.tbar_MouseSensitivityVehicle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.tbar_MouseSensitivity, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.TabPage13.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.TabPage11.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.TabPage12.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
