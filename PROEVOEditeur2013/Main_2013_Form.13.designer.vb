Partial Class Main_2013_Form
    Inherits PESLib.Player.FormExtended

    'REQUIRED BY THE WINFORMS DESIGNER
    'IT CAN BE MODIFIED USING THE WINFORMS DESIGNER.  
    'DO NOT MODIFY IT USING THE CODE EDITOR.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        '
        'ToolStripButton_Teams
        '
        Me.ToolStripButton_Teams.Image = My.Resources.Resources.Teams
        Me.ToolStripButton_Teams.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton_Teams.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Teams.Name = "ToolStripButton_Teams"
        Me.ToolStripButton_Teams.Size = New System.Drawing.Size(52, 52)
        Me.ToolStripButton_Teams.Text = "TEAMS"
        Me.ToolStripButton_Teams.ToolTipText = "TEAMS"
        '
        'ToolStripButton_Players
        '
        Me.ToolStripButton_Players.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_Players.Enabled = False
        Me.ToolStripButton_Players.Image = My.Resources.Resources.Players
        Me.ToolStripButton_Players.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton_Players.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Players.Name = "ToolStripButton_Players"
        Me.ToolStripButton_Players.Size = New System.Drawing.Size(52, 52)
        Me.ToolStripButton_Players.Text = "PLAYERS"
        Me.ToolStripButton_Players.ToolTipText = "PLAYERS"
        '
        'ToolStripButtonTransfert
        '
        Me.ToolStripButtonTransfert.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonTransfert.Enabled = False
        Me.ToolStripButtonTransfert.Image = My.Resources.Resources.Transfers_48
        Me.ToolStripButtonTransfert.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonTransfert.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonTransfert.Name = "ToolStripButtonTransfert"
        Me.ToolStripButtonTransfert.Size = New System.Drawing.Size(52, 52)
        Me.ToolStripButtonTransfert.Text = "TRANSFERS - OF2"
        Me.ToolStripButtonTransfert.ToolTipText = "TRANSFERS - OF2"
        '
        'ToolStripButtonStades
        '
        Me.ToolStripButtonStades.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonStades.Enabled = False
        Me.ToolStripButtonStades.Image = My.Resources.Resources.Stadiums
        Me.ToolStripButtonStades.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonStades.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonStades.Name = "ToolStripButtonStades"
        Me.ToolStripButtonStades.Size = New System.Drawing.Size(52, 52)
        Me.ToolStripButtonStades.Text = "STADIUMS"
        Me.ToolStripButtonStades.ToolTipText = "STADIUMS"
        '
        'ToolStripButtonBalls
        '
        Me.ToolStripButtonBalls.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonBalls.Enabled = False
        Me.ToolStripButtonBalls.Image = My.Resources.Resources.Balls_2
        Me.ToolStripButtonBalls.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonBalls.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonBalls.Name = "ToolStripButtonBalls"
        Me.ToolStripButtonBalls.Size = New System.Drawing.Size(52, 52)
        Me.ToolStripButtonBalls.Text = "BALLS"
        Me.ToolStripButtonBalls.ToolTipText = "BALLS"
        '
        'ToolStripButtonBoots
        '
        Me.ToolStripButtonBoots.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonBoots.Enabled = False
        Me.ToolStripButtonBoots.Image = My.Resources.Resources.Menu_Boots
        Me.ToolStripButtonBoots.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonBoots.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonBoots.Name = "ToolStripButtonBoots"
        Me.ToolStripButtonBoots.Size = New System.Drawing.Size(52, 52)
        Me.ToolStripButtonBoots.Text = "BOOTS"
        Me.ToolStripButtonBoots.ToolTipText = "BOOTS"
        '
        'ToolStripButtonGlobalEdit
        '
        Me.ToolStripButtonGlobalEdit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonGlobalEdit.Enabled = False
        Me.ToolStripButtonGlobalEdit.Image = My.Resources.Resources.Global_Editing_48
        Me.ToolStripButtonGlobalEdit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonGlobalEdit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonGlobalEdit.Name = "ToolStripButtonGlobalEdit"
        Me.ToolStripButtonGlobalEdit.Size = New System.Drawing.Size(52, 52)
        Me.ToolStripButtonGlobalEdit.Text = "ToolStripButton4"
        Me.ToolStripButtonGlobalEdit.ToolTipText = "GLOBAL EDITING"
        '
        'ToolStripButtonKitserver
        '
        Me.ToolStripButtonKitserver.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonKitserver.Enabled = False
        Me.ToolStripButtonKitserver.Image = My.Resources.Resources.ks13_48
        Me.ToolStripButtonKitserver.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonKitserver.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonKitserver.Name = "ToolStripButtonKitserver"
        Me.ToolStripButtonKitserver.Size = New System.Drawing.Size(52, 52)
        Me.ToolStripButtonKitserver.Text = "KITSERVER"
        Me.ToolStripButtonKitserver.ToolTipText = "KITSERVER MANAGER"
        '
        'ToolStripButton_FIFA
        '
        Me.ToolStripButton_FIFA.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_FIFA.Enabled = False
        Me.ToolStripButton_FIFA.Image = My.Resources.Resources.FIFA13_48
        Me.ToolStripButton_FIFA.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton_FIFA.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_FIFA.Name = "ToolStripButton_FIFA"
        Me.ToolStripButton_FIFA.Size = New System.Drawing.Size(52, 52)
        Me.ToolStripButton_FIFA.Text = "FIFA13 STATS CONVERTER"
        Me.ToolStripButton_FIFA.ToolTipText = "KITSERVER MANAGER"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 55)
        '
        'ToolStripButton_PES_DB
        '
        Me.ToolStripButton_PES_DB.AutoSize = False
        Me.ToolStripButton_PES_DB.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_PES_DB.Image = My.Resources.Resources.Konami_48
        Me.ToolStripButton_PES_DB.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton_PES_DB.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_PES_DB.Name = "ToolStripButton_PES_DB"
        Me.ToolStripButton_PES_DB.Size = New System.Drawing.Size(52, 52)
        Me.ToolStripButton_PES_DB.Text = "PES DATABASE"
        Me.ToolStripButton_PES_DB.ToolTipText = "PES DATABASE"
        '
        'ToolStripButton_IMG_Explorer
        '
        Me.ToolStripButton_IMG_Explorer.AutoSize = False
        Me.ToolStripButton_IMG_Explorer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_IMG_Explorer.Enabled = False
        Me.ToolStripButton_IMG_Explorer.Image = My.Resources.Resources.IMG_Explorer_48bis
        Me.ToolStripButton_IMG_Explorer.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton_IMG_Explorer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_IMG_Explorer.Name = "ToolStripButton_IMG_Explorer"
        Me.ToolStripButton_IMG_Explorer.Size = New System.Drawing.Size(52, 52)
        Me.ToolStripButton_IMG_Explorer.Text = "IMG EXPLORER"
        Me.ToolStripButton_IMG_Explorer.ToolTipText = "IMG EXPLORER"
        '
        'PictureBox12
        '
        Me.PictureBox12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox12.Location = New System.Drawing.Point(559, 128)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox12.TabIndex = 10
        Me.PictureBox12.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox13.Location = New System.Drawing.Point(400, 128)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox13.TabIndex = 9
        Me.PictureBox13.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox14.Location = New System.Drawing.Point(237, 128)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox14.TabIndex = 8
        Me.PictureBox14.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox15.Location = New System.Drawing.Point(75, 128)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox15.TabIndex = 7
        Me.PictureBox15.TabStop = False
        '
        'Label399
        '
        Me.Label399.AutoSize = True
        Me.Label399.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label399.Location = New System.Drawing.Point(200, 51)
        Me.Label399.Name = "Label399"
        Me.Label399.Size = New System.Drawing.Size(12, 13)
        Me.Label399.TabIndex = 6
        Me.Label399.Text = "x"
        '
        'Button18
        '
        Me.Button18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button18.Location = New System.Drawing.Point(40, 45)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(144, 30)
        Me.Button18.TabIndex = 4
        Me.Button18.Text = "Load Boots preview"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'TabPage48
        '
        Me.TabPage48.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage48.Controls.Add(Me.GroupBox129)
        Me.TabPage48.Controls.Add(Me.Button25)
        Me.TabPage48.Controls.Add(Me.GroupBox130)
        Me.TabPage48.Controls.Add(Me.Button26)
        Me.TabPage48.Controls.Add(Me.Button27)
        Me.TabPage48.Location = New System.Drawing.Point(4, 22)
        Me.TabPage48.Name = "TabPage48"
        Me.TabPage48.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage48.Size = New System.Drawing.Size(914, 556)
        Me.TabPage48.TabIndex = 0
        Me.TabPage48.Text = "Kitserver Infos"
        '
        'GroupBox129
        '
        Me.GroupBox129.Controls.Add(Me.Button20)
        Me.GroupBox129.Controls.Add(Me.Button22)
        Me.GroupBox129.Controls.Add(Me.TextBox24)
        Me.GroupBox129.Location = New System.Drawing.Point(182, 7)
        Me.GroupBox129.Name = "GroupBox129"
        Me.GroupBox129.Size = New System.Drawing.Size(346, 364)
        Me.GroupBox129.TabIndex = 17
        Me.GroupBox129.TabStop = False
        Me.GroupBox129.Text = "Config.txt"
        '
        'Button20
        '
        Me.Button20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button20.Location = New System.Drawing.Point(6, 20)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(150, 38)
        Me.Button20.TabIndex = 4
        Me.Button20.Text = "Load Config.txt"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button22.Location = New System.Drawing.Point(6, 316)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(150, 38)
        Me.Button22.TabIndex = 7
        Me.Button22.Text = "Save Config.txt"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'TextBox24
        '
        Me.TextBox24.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.TextBox24.Location = New System.Drawing.Point(6, 64)
        Me.TextBox24.Multiline = True
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox24.Size = New System.Drawing.Size(331, 243)
        Me.TextBox24.TabIndex = 5
        '
        'Button25
        '
        Me.Button25.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button25.Location = New System.Drawing.Point(6, 95)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(130, 38)
        Me.Button25.TabIndex = 16
        Me.Button25.Text = "Documentation"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'GroupBox130
        '
        Me.GroupBox130.Controls.Add(Me.TextBox25)
        Me.GroupBox130.Controls.Add(Me.TextBox26)
        Me.GroupBox130.Controls.Add(Me.Label515)
        Me.GroupBox130.Controls.Add(Me.Label516)
        Me.GroupBox130.Controls.Add(Me.TextBox27)
        Me.GroupBox130.Controls.Add(Me.TextBox28)
        Me.GroupBox130.Controls.Add(Me.Label517)
        Me.GroupBox130.Controls.Add(Me.Label518)
        Me.GroupBox130.Controls.Add(Me.TextBox29)
        Me.GroupBox130.Controls.Add(Me.Label519)
        Me.GroupBox130.Controls.Add(Me.TextBox30)
        Me.GroupBox130.Controls.Add(Me.TextBox31)
        Me.GroupBox130.Controls.Add(Me.Label520)
        Me.GroupBox130.Controls.Add(Me.Label521)
        Me.GroupBox130.Controls.Add(Me.TextBox32)
        Me.GroupBox130.Controls.Add(Me.TextBox33)
        Me.GroupBox130.Controls.Add(Me.TextBox34)
        Me.GroupBox130.Controls.Add(Me.Label522)
        Me.GroupBox130.Controls.Add(Me.Label523)
        Me.GroupBox130.Controls.Add(Me.TextBox35)
        Me.GroupBox130.Controls.Add(Me.Label524)
        Me.GroupBox130.Controls.Add(Me.Label525)
        Me.GroupBox130.Controls.Add(Me.Label526)
        Me.GroupBox130.Controls.Add(Me.TextBox36)
        Me.GroupBox130.Location = New System.Drawing.Point(6, 154)
        Me.GroupBox130.Name = "GroupBox130"
        Me.GroupBox130.Size = New System.Drawing.Size(170, 366)
        Me.GroupBox130.TabIndex = 15
        Me.GroupBox130.TabStop = False
        Me.GroupBox130.Text = "Kitserver dll version"
        '
        'TextBox25
        '
        Me.TextBox25.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.TextBox25.Location = New System.Drawing.Point(100, 315)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.ReadOnly = True
        Me.TextBox25.Size = New System.Drawing.Size(60, 21)
        Me.TextBox25.TabIndex = 32
        '
        'TextBox26
        '
        Me.TextBox26.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.TextBox26.Location = New System.Drawing.Point(100, 288)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.ReadOnly = True
        Me.TextBox26.Size = New System.Drawing.Size(60, 21)
        Me.TextBox26.TabIndex = 31
        '
        'Label515
        '
        Me.Label515.AutoSize = True
        Me.Label515.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label515.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label515.Location = New System.Drawing.Point(6, 320)
        Me.Label515.Name = "Label515"
        Me.Label515.Size = New System.Drawing.Size(72, 13)
        Me.Label515.TabIndex = 30
        Me.Label515.Text = "bserv.dll :"
        '
        'Label516
        '
        Me.Label516.AutoSize = True
        Me.Label516.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label516.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label516.Location = New System.Drawing.Point(6, 293)
        Me.Label516.Name = "Label516"
        Me.Label516.Size = New System.Drawing.Size(93, 13)
        Me.Label516.TabIndex = 29
        Me.Label516.Text = "bootserv.dll :"
        '
        'TextBox27
        '
        Me.TextBox27.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.TextBox27.Location = New System.Drawing.Point(100, 261)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.ReadOnly = True
        Me.TextBox27.Size = New System.Drawing.Size(60, 21)
        Me.TextBox27.TabIndex = 28
        '
        'TextBox28
        '
        Me.TextBox28.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.TextBox28.Location = New System.Drawing.Point(100, 234)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.ReadOnly = True
        Me.TextBox28.Size = New System.Drawing.Size(60, 21)
        Me.TextBox28.TabIndex = 27
        '
        'Label517
        '
        Me.Label517.AutoSize = True
        Me.Label517.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label517.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label517.Location = New System.Drawing.Point(6, 266)
        Me.Label517.Name = "Label517"
        Me.Label517.Size = New System.Drawing.Size(87, 13)
        Me.Label517.TabIndex = 26
        Me.Label517.Text = "stadium.dll :"
        '
        'Label518
        '
        Me.Label518.AutoSize = True
        Me.Label518.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label518.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label518.Location = New System.Drawing.Point(6, 239)
        Me.Label518.Name = "Label518"
        Me.Label518.Size = New System.Drawing.Size(64, 13)
        Me.Label518.TabIndex = 25
        Me.Label518.Text = "time.dll :"
        '
        'TextBox29
        '
        Me.TextBox29.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.TextBox29.Location = New System.Drawing.Point(100, 207)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.ReadOnly = True
        Me.TextBox29.Size = New System.Drawing.Size(60, 21)
        Me.TextBox29.TabIndex = 24
        '
        'Label519
        '
        Me.Label519.AutoSize = True
        Me.Label519.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label519.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label519.Location = New System.Drawing.Point(6, 212)
        Me.Label519.Name = "Label519"
        Me.Label519.Size = New System.Drawing.Size(84, 13)
        Me.Label519.TabIndex = 23
        Me.Label519.Text = "camera.dll :"
        '
        'TextBox30
        '
        Me.TextBox30.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.TextBox30.Location = New System.Drawing.Point(100, 180)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.ReadOnly = True
        Me.TextBox30.Size = New System.Drawing.Size(60, 21)
        Me.TextBox30.TabIndex = 22
        '
        'TextBox31
        '
        Me.TextBox31.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.TextBox31.Location = New System.Drawing.Point(100, 153)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.ReadOnly = True
        Me.TextBox31.Size = New System.Drawing.Size(60, 21)
        Me.TextBox31.TabIndex = 21
        '
        'Label520
        '
        Me.Label520.AutoSize = True
        Me.Label520.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label520.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label520.Location = New System.Drawing.Point(6, 185)
        Me.Label520.Name = "Label520"
        Me.Label520.Size = New System.Drawing.Size(80, 13)
        Me.Label520.TabIndex = 20
        Me.Label520.Text = "rwdata.dll :"
        '
        'Label521
        '
        Me.Label521.AutoSize = True
        Me.Label521.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label521.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label521.Location = New System.Drawing.Point(6, 158)
        Me.Label521.Name = "Label521"
        Me.Label521.Size = New System.Drawing.Size(73, 13)
        Me.Label521.TabIndex = 19
        Me.Label521.Text = "sched.dll :"
        '
        'TextBox32
        '
        Me.TextBox32.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.TextBox32.Location = New System.Drawing.Point(100, 126)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.ReadOnly = True
        Me.TextBox32.Size = New System.Drawing.Size(60, 21)
        Me.TextBox32.TabIndex = 18
        '
        'TextBox33
        '
        Me.TextBox33.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.TextBox33.Location = New System.Drawing.Point(100, 99)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.ReadOnly = True
        Me.TextBox33.Size = New System.Drawing.Size(60, 21)
        Me.TextBox33.TabIndex = 17
        '
        'TextBox34
        '
        Me.TextBox34.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.TextBox34.Location = New System.Drawing.Point(100, 72)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.ReadOnly = True
        Me.TextBox34.Size = New System.Drawing.Size(60, 21)
        Me.TextBox34.TabIndex = 16
        '
        'Label522
        '
        Me.Label522.AutoSize = True
        Me.Label522.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label522.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label522.Location = New System.Drawing.Point(6, 131)
        Me.Label522.Name = "Label522"
        Me.Label522.Size = New System.Drawing.Size(69, 13)
        Me.Label522.TabIndex = 15
        Me.Label522.Text = "fserv.dll :"
        '
        'Label523
        '
        Me.Label523.AutoSize = True
        Me.Label523.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label523.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label523.Location = New System.Drawing.Point(6, 104)
        Me.Label523.Name = "Label523"
        Me.Label523.Size = New System.Drawing.Size(75, 13)
        Me.Label523.TabIndex = 14
        Me.Label523.Text = "afs2fs.dll :"
        '
        'TextBox35
        '
        Me.TextBox35.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.TextBox35.Location = New System.Drawing.Point(100, 45)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.ReadOnly = True
        Me.TextBox35.Size = New System.Drawing.Size(60, 21)
        Me.TextBox35.TabIndex = 13
        '
        'Label524
        '
        Me.Label524.AutoSize = True
        Me.Label524.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label524.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label524.Location = New System.Drawing.Point(6, 77)
        Me.Label524.Name = "Label524"
        Me.Label524.Size = New System.Drawing.Size(93, 13)
        Me.Label524.TabIndex = 2
        Me.Label524.Text = "lodmixer.dll :"
        '
        'Label525
        '
        Me.Label525.AutoSize = True
        Me.Label525.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label525.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label525.Location = New System.Drawing.Point(6, 21)
        Me.Label525.Name = "Label525"
        Me.Label525.Size = New System.Drawing.Size(79, 13)
        Me.Label525.TabIndex = 1
        Me.Label525.Text = "setup.exe :"
        '
        'Label526
        '
        Me.Label526.AutoSize = True
        Me.Label526.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label526.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label526.Location = New System.Drawing.Point(6, 50)
        Me.Label526.Name = "Label526"
        Me.Label526.Size = New System.Drawing.Size(72, 13)
        Me.Label526.TabIndex = 0
        Me.Label526.Text = "kserv.dll :"
        '
        'TextBox36
        '
        Me.TextBox36.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.TextBox36.Location = New System.Drawing.Point(100, 18)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.ReadOnly = True
        Me.TextBox36.Size = New System.Drawing.Size(60, 21)
        Me.TextBox36.TabIndex = 12
        '
        'Button26
        '
        Me.Button26.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button26.Location = New System.Drawing.Point(6, 7)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(130, 38)
        Me.Button26.TabIndex = 8
        Me.Button26.Text = "Setup.exe"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button27.Location = New System.Drawing.Point(6, 51)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(130, 38)
        Me.Button27.TabIndex = 9
        Me.Button27.Text = "Lodcfg.exe"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'TabPage49
        '
        Me.TabPage49.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage49.Controls.Add(Me.GroupBox131)
        Me.TabPage49.Controls.Add(Me.GroupBox132)
        Me.TabPage49.Controls.Add(Me.GroupBox133)
        Me.TabPage49.Location = New System.Drawing.Point(4, 22)
        Me.TabPage49.Name = "TabPage49"
        Me.TabPage49.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage49.Size = New System.Drawing.Size(914, 556)
        Me.TabPage49.TabIndex = 1
        Me.TabPage49.Text = "GDB Manager"
        '
        'GroupBox131
        '
        Me.GroupBox131.Controls.Add(Me.ListBox4)
        Me.GroupBox131.Location = New System.Drawing.Point(383, 354)
        Me.GroupBox131.Name = "GroupBox131"
        Me.GroupBox131.Size = New System.Drawing.Size(525, 196)
        Me.GroupBox131.TabIndex = 16
        Me.GroupBox131.TabStop = False
        Me.GroupBox131.Text = "Errors"
        '
        'ListBox4
        '
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.Location = New System.Drawing.Point(6, 17)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.ScrollAlwaysVisible = True
        Me.ListBox4.Size = New System.Drawing.Size(513, 173)
        Me.ListBox4.TabIndex = 26
        '
        'GroupBox132
        '
        Me.GroupBox132.Controls.Add(Me.Button28)
        Me.GroupBox132.Controls.Add(Me.TextBox37)
        Me.GroupBox132.Controls.Add(Me.Button29)
        Me.GroupBox132.Location = New System.Drawing.Point(383, 6)
        Me.GroupBox132.Name = "GroupBox132"
        Me.GroupBox132.Size = New System.Drawing.Size(525, 342)
        Me.GroupBox132.TabIndex = 15
        Me.GroupBox132.TabStop = False
        Me.GroupBox132.Text = "Edit maps .txt files manually"
        '
        'Button28
        '
        Me.Button28.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button28.Location = New System.Drawing.Point(126, 20)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(120, 30)
        Me.Button28.TabIndex = 14
        Me.Button28.Text = "Save map.txt"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'TextBox37
        '
        Me.TextBox37.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.TextBox37.Location = New System.Drawing.Point(6, 59)
        Me.TextBox37.Multiline = True
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox37.Size = New System.Drawing.Size(513, 277)
        Me.TextBox37.TabIndex = 13
        '
        'Button29
        '
        Me.Button29.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button29.Location = New System.Drawing.Point(6, 20)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(114, 30)
        Me.Button29.TabIndex = 11
        Me.Button29.Text = "Load map.txt"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'GroupBox133
        '
        Me.GroupBox133.Controls.Add(Me.Button30)
        Me.GroupBox133.Controls.Add(Me.Label527)
        Me.GroupBox133.Controls.Add(Me.TextBox38)
        Me.GroupBox133.Controls.Add(Me.Label528)
        Me.GroupBox133.Controls.Add(Me.TextBox39)
        Me.GroupBox133.Controls.Add(Me.Label529)
        Me.GroupBox133.Controls.Add(Me.Label530)
        Me.GroupBox133.Controls.Add(Me.Label531)
        Me.GroupBox133.Controls.Add(Me.Label532)
        Me.GroupBox133.Controls.Add(Me.GroupBox134)
        Me.GroupBox133.Controls.Add(Me.Button31)
        Me.GroupBox133.Controls.Add(Me.TextBox40)
        Me.GroupBox133.Controls.Add(Me.TextBox41)
        Me.GroupBox133.Controls.Add(Me.TextBox42)
        Me.GroupBox133.Controls.Add(Me.Button32)
        Me.GroupBox133.Controls.Add(Me.Button33)
        Me.GroupBox133.Controls.Add(Me.Button34)
        Me.GroupBox133.Controls.Add(Me.TextBox43)
        Me.GroupBox133.Controls.Add(Me.Button35)
        Me.GroupBox133.Controls.Add(Me.Label533)
        Me.GroupBox133.Controls.Add(Me.Label534)
        Me.GroupBox133.Controls.Add(Me.Label535)
        Me.GroupBox133.Controls.Add(Me.Button36)
        Me.GroupBox133.Controls.Add(Me.Button37)
        Me.GroupBox133.Controls.Add(Me.TextBox44)
        Me.GroupBox133.Controls.Add(Me.Label536)
        Me.GroupBox133.Controls.Add(Me.Button38)
        Me.GroupBox133.Controls.Add(Me.Button39)
        Me.GroupBox133.Controls.Add(Me.TextBox45)
        Me.GroupBox133.Controls.Add(Me.Label537)
        Me.GroupBox133.Controls.Add(Me.Button40)
        Me.GroupBox133.Controls.Add(Me.Button41)
        Me.GroupBox133.Controls.Add(Me.TextBox46)
        Me.GroupBox133.Controls.Add(Me.Label538)
        Me.GroupBox133.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox133.Name = "GroupBox133"
        Me.GroupBox133.Size = New System.Drawing.Size(371, 544)
        Me.GroupBox133.TabIndex = 14
        Me.GroupBox133.TabStop = False
        Me.GroupBox133.Text = "GDB Manager"
        '
        'Button30
        '
        Me.Button30.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Button30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button30.Location = New System.Drawing.Point(257, 420)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(108, 34)
        Me.Button30.TabIndex = 35
        Me.Button30.Text = "Check boots with map"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Label527
        '
        Me.Label527.AutoSize = True
        Me.Label527.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label527.Location = New System.Drawing.Point(50, 517)
        Me.Label527.Name = "Label527"
        Me.Label527.Size = New System.Drawing.Size(148, 13)
        Me.Label527.TabIndex = 34
        Me.Label527.Text = "boots find in GDB boots folder"
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(6, 514)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.ReadOnly = True
        Me.TextBox38.Size = New System.Drawing.Size(38, 20)
        Me.TextBox38.TabIndex = 33
        '
        'Label528
        '
        Me.Label528.AutoSize = True
        Me.Label528.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label528.Location = New System.Drawing.Point(50, 436)
        Me.Label528.Name = "Label528"
        Me.Label528.Size = New System.Drawing.Size(164, 13)
        Me.Label528.TabIndex = 32
        Me.Label528.Text = "boots entries find in boots map.txt"
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(6, 433)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.ReadOnly = True
        Me.TextBox39.Size = New System.Drawing.Size(38, 20)
        Me.TextBox39.TabIndex = 31
        '
        'Label529
        '
        Me.Label529.AutoSize = True
        Me.Label529.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label529.Location = New System.Drawing.Point(50, 490)
        Me.Label529.Name = "Label529"
        Me.Label529.Size = New System.Drawing.Size(144, 13)
        Me.Label529.TabIndex = 30
        Me.Label529.Text = "hairs find in GDB faces folder"
        '
        'Label530
        '
        Me.Label530.AutoSize = True
        Me.Label530.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label530.Location = New System.Drawing.Point(50, 463)
        Me.Label530.Name = "Label530"
        Me.Label530.Size = New System.Drawing.Size(148, 13)
        Me.Label530.TabIndex = 29
        Me.Label530.Text = "faces find in GDB faces folder"
        '
        'Label531
        '
        Me.Label531.AutoSize = True
        Me.Label531.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label531.Location = New System.Drawing.Point(50, 409)
        Me.Label531.Name = "Label531"
        Me.Label531.Size = New System.Drawing.Size(160, 13)
        Me.Label531.TabIndex = 28
        Me.Label531.Text = "hairs entries find in faces map.txt"
        '
        'Label532
        '
        Me.Label532.AutoSize = True
        Me.Label532.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label532.Location = New System.Drawing.Point(50, 382)
        Me.Label532.Name = "Label532"
        Me.Label532.Size = New System.Drawing.Size(164, 13)
        Me.Label532.TabIndex = 27
        Me.Label532.Text = "faces entries find in faces map.txt"
        '
        'GroupBox134
        '
        Me.GroupBox134.Controls.Add(Me.RadioButton7)
        Me.GroupBox134.Controls.Add(Me.RadioButton8)
        Me.GroupBox134.Location = New System.Drawing.Point(263, 303)
        Me.GroupBox134.Name = "GroupBox134"
        Me.GroupBox134.Size = New System.Drawing.Size(102, 70)
        Me.GroupBox134.TabIndex = 26
        Me.GroupBox134.TabStop = False
        Me.GroupBox134.Text = "Save Method"
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton7.Location = New System.Drawing.Point(6, 42)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(67, 17)
        Me.RadioButton7.TabIndex = 1
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "By Team"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton8.Location = New System.Drawing.Point(6, 20)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(51, 17)
        Me.RadioButton8.TabIndex = 0
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.Text = "By ID"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.Button31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button31.Location = New System.Drawing.Point(257, 379)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(108, 39)
        Me.Button31.TabIndex = 25
        Me.Button31.Text = "Check faces and Hairs with map"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(6, 487)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.ReadOnly = True
        Me.TextBox40.Size = New System.Drawing.Size(38, 20)
        Me.TextBox40.TabIndex = 24
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(6, 460)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.ReadOnly = True
        Me.TextBox41.Size = New System.Drawing.Size(38, 20)
        Me.TextBox41.TabIndex = 23
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(6, 406)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.ReadOnly = True
        Me.TextBox42.Size = New System.Drawing.Size(38, 20)
        Me.TextBox42.TabIndex = 21
        '
        'Button32
        '
        Me.Button32.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button32.Location = New System.Drawing.Point(134, 343)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(123, 30)
        Me.Button32.TabIndex = 1
        Me.Button32.Text = "Save GDB Boots"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button33
        '
        Me.Button33.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button33.Location = New System.Drawing.Point(6, 343)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(122, 30)
        Me.Button33.TabIndex = 1
        Me.Button33.Text = "Load GDB Boots"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button34
        '
        Me.Button34.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button34.Location = New System.Drawing.Point(134, 309)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(123, 30)
        Me.Button34.TabIndex = 0
        Me.Button34.Text = "Save GDB faces"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(6, 379)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.ReadOnly = True
        Me.TextBox43.Size = New System.Drawing.Size(38, 20)
        Me.TextBox43.TabIndex = 20
        '
        'Button35
        '
        Me.Button35.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button35.Location = New System.Drawing.Point(6, 309)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(122, 30)
        Me.Button35.TabIndex = 0
        Me.Button35.Text = "Load GDB faces"
        Me.Button35.UseVisualStyleBackColor = True
        '
        'Label533
        '
        Me.Label533.AutoSize = True
        Me.Label533.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.Label533.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label533.Location = New System.Drawing.Point(6, 42)
        Me.Label533.Name = "Label533"
        Me.Label533.Size = New System.Drawing.Size(14, 14)
        Me.Label533.TabIndex = 14
        Me.Label533.Text = "x"
        '
        'Label534
        '
        Me.Label534.AutoSize = True
        Me.Label534.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label534.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label534.Location = New System.Drawing.Point(6, 62)
        Me.Label534.Name = "Label534"
        Me.Label534.Size = New System.Drawing.Size(15, 13)
        Me.Label534.TabIndex = 13
        Me.Label534.Text = "x"
        '
        'Label535
        '
        Me.Label535.AutoSize = True
        Me.Label535.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label535.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label535.Location = New System.Drawing.Point(6, 15)
        Me.Label535.Name = "Label535"
        Me.Label535.Size = New System.Drawing.Size(22, 24)
        Me.Label535.TabIndex = 12
        Me.Label535.Text = "x"
        '
        'Button36
        '
        Me.Button36.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button36.Location = New System.Drawing.Point(246, 274)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(75, 23)
        Me.Button36.TabIndex = 11
        Me.Button36.Text = "Import"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Button37
        '
        Me.Button37.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button37.Location = New System.Drawing.Point(327, 274)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(34, 23)
        Me.Button37.TabIndex = 10
        Me.Button37.Text = "X"
        Me.Button37.UseVisualStyleBackColor = True
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(5, 247)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(356, 20)
        Me.TextBox44.TabIndex = 9
        '
        'Label536
        '
        Me.Label536.AutoSize = True
        Me.Label536.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label536.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label536.Location = New System.Drawing.Point(6, 231)
        Me.Label536.Name = "Label536"
        Me.Label536.Size = New System.Drawing.Size(44, 13)
        Me.Label536.TabIndex = 8
        Me.Label536.Text = "Boot :"
        '
        'Button38
        '
        Me.Button38.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button38.Location = New System.Drawing.Point(247, 203)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(75, 23)
        Me.Button38.TabIndex = 7
        Me.Button38.Text = "Import"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(6, 176)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(356, 20)
        Me.TextBox45.TabIndex = 5
        '
        'Label537
        '
        Me.Label537.AutoSize = True
        Me.Label537.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label537.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label537.Location = New System.Drawing.Point(7, 160)
        Me.Label537.Name = "Label537"
        Me.Label537.Size = New System.Drawing.Size(42, 13)
        Me.Label537.TabIndex = 4
        Me.Label537.Text = "Hair :"
        '
        'Button40
        '
        Me.Button40.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button40.Location = New System.Drawing.Point(246, 129)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(75, 23)
        Me.Button40.TabIndex = 3
        Me.Button40.Text = "Import"
        Me.Button40.UseVisualStyleBackColor = True
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(5, 102)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(356, 20)
        Me.TextBox46.TabIndex = 1
        '
        'Label538
        '
        Me.Label538.AutoSize = True
        Me.Label538.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label538.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label538.Location = New System.Drawing.Point(6, 86)
        Me.Label538.Name = "Label538"
        Me.Label538.Size = New System.Drawing.Size(46, 13)
        Me.Label538.TabIndex = 0
        Me.Label538.Text = "Face :"
        '
        'TabPage50
        '
        Me.TabPage50.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage50.Controls.Add(Me.GroupBox135)
        Me.TabPage50.Controls.Add(Me.GroupBox136)
        Me.TabPage50.Controls.Add(Me.ListBox6)
        Me.TabPage50.Location = New System.Drawing.Point(4, 22)
        Me.TabPage50.Name = "TabPage50"
        Me.TabPage50.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage50.Size = New System.Drawing.Size(914, 556)
        Me.TabPage50.TabIndex = 2
        Me.TabPage50.Text = "Stadiums"
        '
        'GroupBox135
        '
        Me.GroupBox135.Controls.Add(Me.Label539)
        Me.GroupBox135.Controls.Add(Me.TextBox47)
        Me.GroupBox135.Controls.Add(Me.Button42)
        Me.GroupBox135.Controls.Add(Me.TextBox48)
        Me.GroupBox135.Controls.Add(Me.TextBox49)
        Me.GroupBox135.Controls.Add(Me.TextBox50)
        Me.GroupBox135.Controls.Add(Me.Label540)
        Me.GroupBox135.Controls.Add(Me.Label541)
        Me.GroupBox135.Controls.Add(Me.Label542)
        Me.GroupBox135.Controls.Add(Me.TextBox51)
        Me.GroupBox135.Controls.Add(Me.Button43)
        Me.GroupBox135.Controls.Add(Me.Label543)
        Me.GroupBox135.Controls.Add(Me.TextBox52)
        Me.GroupBox135.Controls.Add(Me.ListBox5)
        Me.GroupBox135.Location = New System.Drawing.Point(6, 272)
        Me.GroupBox135.Name = "GroupBox135"
        Me.GroupBox135.Size = New System.Drawing.Size(902, 273)
        Me.GroupBox135.TabIndex = 41
        Me.GroupBox135.TabStop = False
        Me.GroupBox135.Text = "Stadium Manager"
        '
        'Label539
        '
        Me.Label539.AutoSize = True
        Me.Label539.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label539.Location = New System.Drawing.Point(463, 48)
        Me.Label539.Name = "Label539"
        Me.Label539.Size = New System.Drawing.Size(127, 13)
        Me.Label539.TabIndex = 53
        Me.Label539.Text = "stadiums assigned in map"
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(417, 44)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.ReadOnly = True
        Me.TextBox47.Size = New System.Drawing.Size(40, 20)
        Me.TextBox47.TabIndex = 52
        '
        'Button42
        '
        Me.Button42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button42.Location = New System.Drawing.Point(417, 191)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(75, 23)
        Me.Button42.TabIndex = 51
        Me.Button42.Text = "Save info"
        Me.Button42.UseVisualStyleBackColor = True
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(518, 107)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(100, 20)
        Me.TextBox48.TabIndex = 50
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(518, 161)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(100, 20)
        Me.TextBox49.TabIndex = 49
        '
        'TextBox50
        '
        Me.TextBox50.Location = New System.Drawing.Point(518, 134)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(100, 20)
        Me.TextBox50.TabIndex = 48
        '
        'Label540
        '
        Me.Label540.AutoSize = True
        Me.Label540.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label540.Location = New System.Drawing.Point(417, 110)
        Me.Label540.Name = "Label540"
        Me.Label540.Size = New System.Drawing.Size(82, 13)
        Me.Label540.TabIndex = 47
        Me.Label540.Text = "Name (optonal):"
        '
        'Label541
        '
        Me.Label541.AutoSize = True
        Me.Label541.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label541.Location = New System.Drawing.Point(417, 166)
        Me.Label541.Name = "Label541"
        Me.Label541.Size = New System.Drawing.Size(54, 13)
        Me.Label541.TabIndex = 46
        Me.Label541.Text = "Capacity :"
        '
        'Label542
        '
        Me.Label542.AutoSize = True
        Me.Label542.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label542.Location = New System.Drawing.Point(417, 137)
        Me.Label542.Name = "Label542"
        Me.Label542.Size = New System.Drawing.Size(33, 13)
        Me.Label542.TabIndex = 45
        Me.Label542.Text = "Built :"
        '
        'TextBox51
        '
        Me.TextBox51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox51.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.TextBox51.Location = New System.Drawing.Point(417, 73)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.ReadOnly = True
        Me.TextBox51.Size = New System.Drawing.Size(479, 22)
        Me.TextBox51.TabIndex = 44
        Me.TextBox51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button43
        '
        Me.Button43.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button43.Location = New System.Drawing.Point(417, 236)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(147, 23)
        Me.Button43.TabIndex = 43
        Me.Button43.Text = "Select stadium"
        Me.Button43.UseVisualStyleBackColor = True
        '
        'Label543
        '
        Me.Label543.AutoSize = True
        Me.Label543.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label543.Location = New System.Drawing.Point(463, 21)
        Me.Label543.Name = "Label543"
        Me.Label543.Size = New System.Drawing.Size(82, 13)
        Me.Label543.TabIndex = 42
        Me.Label543.Text = "stadiums folders"
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(417, 17)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.ReadOnly = True
        Me.TextBox52.Size = New System.Drawing.Size(40, 20)
        Me.TextBox52.TabIndex = 41
    End Sub

End Class
