Partial Class Options
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Options))
        '
        'PictureBox9
        '
        Me.PictureBox9.TabIndex = 119
        Me.PictureBox9.TabStop = False
        '
        'PictureBox_Formations_CLB_DB_DLC
        '
        Me.PictureBox_Formations_CLB_DB_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Formations_CLB_DB_DLC.Location = New System.Drawing.Point(185, 112)
        Me.PictureBox_Formations_CLB_DB_DLC.Name = "PictureBox_Formations_CLB_DB_DLC"
        Me.PictureBox_Formations_CLB_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Formations_CLB_DB_DLC.TabIndex = 115
        Me.PictureBox_Formations_CLB_DB_DLC.TabStop = False
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Enabled = False
        Me.Label57.Location = New System.Drawing.Point(5, 88)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(121, 13)
        Me.Label57.TabIndex = 118
        Me.Label57.Text = "Unnamed_1986.bin (??)"
        '
        'Button_Open_Players_CLB_DB_DLC
        '
        Me.Button_Open_Players_CLB_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Players_CLB_DB_DLC.Image = CType(resources.GetObject("Button_Open_Players_CLB_DB_DLC.Image"), System.Drawing.Image)
        Me.Button_Open_Players_CLB_DB_DLC.Location = New System.Drawing.Point(216, 51)
        Me.Button_Open_Players_CLB_DB_DLC.Name = "Button_Open_Players_CLB_DB_DLC"
        Me.Button_Open_Players_CLB_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Players_CLB_DB_DLC.TabIndex = 116
        Me.Button_Open_Players_CLB_DB_DLC.UseVisualStyleBackColor = True
        '
        'Button_Open_Formations_CLB_DB_DLC
        '
        Me.Button_Open_Formations_CLB_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Formations_CLB_DB_DLC.Image = CType(resources.GetObject("Button_Open_Formations_CLB_DB_DLC.Image"), System.Drawing.Image)
        Me.Button_Open_Formations_CLB_DB_DLC.Location = New System.Drawing.Point(216, 113)
        Me.Button_Open_Formations_CLB_DB_DLC.Name = "Button_Open_Formations_CLB_DB_DLC"
        Me.Button_Open_Formations_CLB_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Formations_CLB_DB_DLC.TabIndex = 117
        Me.Button_Open_Formations_CLB_DB_DLC.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Extra_DLC_Flags_128
        '
        Me.CheckBox_AutoLoad_Extra_DLC_Flags_128.AutoSize = True
        Me.CheckBox_AutoLoad_Extra_DLC_Flags_128.Location = New System.Drawing.Point(486, 207)
        Me.CheckBox_AutoLoad_Extra_DLC_Flags_128.Name = "CheckBox_AutoLoad_Extra_DLC_Flags_128"
        Me.CheckBox_AutoLoad_Extra_DLC_Flags_128.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Extra_DLC_Flags_128.TabIndex = 97
        Me.CheckBox_AutoLoad_Extra_DLC_Flags_128.UseVisualStyleBackColor = True
        '
        'Button_Open_Flags_128_DLC
        '
        Me.Button_Open_Flags_128_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Flags_128_DLC.Image = My.Resources.Resources.open
        Me.Button_Open_Flags_128_DLC.Location = New System.Drawing.Point(455, 201)
        Me.Button_Open_Flags_128_DLC.Name = "Button_Open_Flags_128_DLC"
        Me.Button_Open_Flags_128_DLC.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Flags_128_DLC.TabIndex = 96
        Me.Button_Open_Flags_128_DLC.UseVisualStyleBackColor = True
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(266, 206)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(117, 13)
        Me.Label58.TabIndex = 94
        Me.Label58.Text = "Unnamed_2739 (Flags)"
        '
        'PictureBox_Flags_128_DLC
        '
        Me.PictureBox_Flags_128_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Flags_128_DLC.Location = New System.Drawing.Point(424, 200)
        Me.PictureBox_Flags_128_DLC.Name = "PictureBox_Flags_128_DLC"
        Me.PictureBox_Flags_128_DLC.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Flags_128_DLC.TabIndex = 95
        Me.PictureBox_Flags_128_DLC.TabStop = False
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(266, 82)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(128, 13)
        Me.Label59.TabIndex = 89
        Me.Label59.Text = "Unnamed_1980 (Rosters)"
        '
        'PictureBox_Rosters_DB_DLC
        '
        Me.PictureBox_Rosters_DB_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Rosters_DB_DLC.Location = New System.Drawing.Point(424, 76)
        Me.PictureBox_Rosters_DB_DLC.Name = "PictureBox_Rosters_DB_DLC"
        Me.PictureBox_Rosters_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Rosters_DB_DLC.TabIndex = 90
        Me.PictureBox_Rosters_DB_DLC.TabStop = False
        '
        'Button_Open_Rosters_DB_DLC
        '
        Me.Button_Open_Rosters_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Rosters_DB_DLC.Image = CType(resources.GetObject("Button_Open_Rosters_DB_DLC.Image"), System.Drawing.Image)
        Me.Button_Open_Rosters_DB_DLC.Location = New System.Drawing.Point(455, 77)
        Me.Button_Open_Rosters_DB_DLC.Name = "Button_Open_Rosters_DB_DLC"
        Me.Button_Open_Rosters_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Rosters_DB_DLC.TabIndex = 91
        Me.Button_Open_Rosters_DB_DLC.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Extra_DLC_Rosters_DB
        '
        Me.CheckBox_AutoLoad_Extra_DLC_Rosters_DB.AutoSize = True
        Me.CheckBox_AutoLoad_Extra_DLC_Rosters_DB.Location = New System.Drawing.Point(486, 83)
        Me.CheckBox_AutoLoad_Extra_DLC_Rosters_DB.Name = "CheckBox_AutoLoad_Extra_DLC_Rosters_DB"
        Me.CheckBox_AutoLoad_Extra_DLC_Rosters_DB.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Extra_DLC_Rosters_DB.TabIndex = 92
        Me.CheckBox_AutoLoad_Extra_DLC_Rosters_DB.UseVisualStyleBackColor = True
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(266, 51)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(160, 13)
        Me.Label60.TabIndex = 85
        Me.Label60.Text = "Unnamed_1979 (Teams Names)"
        '
        'PictureBox_TeamsNames_DB_DLC
        '
        Me.PictureBox_TeamsNames_DB_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_TeamsNames_DB_DLC.Location = New System.Drawing.Point(424, 45)
        Me.PictureBox_TeamsNames_DB_DLC.Name = "PictureBox_TeamsNames_DB_DLC"
        Me.PictureBox_TeamsNames_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_TeamsNames_DB_DLC.TabIndex = 86
        Me.PictureBox_TeamsNames_DB_DLC.TabStop = False
        '
        'Button_Open_TeamsNames_DB_DLC
        '
        Me.Button_Open_TeamsNames_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_TeamsNames_DB_DLC.Image = CType(resources.GetObject("Button_Open_TeamsNames_DB_DLC.Image"), System.Drawing.Image)
        Me.Button_Open_TeamsNames_DB_DLC.Location = New System.Drawing.Point(455, 46)
        Me.Button_Open_TeamsNames_DB_DLC.Name = "Button_Open_TeamsNames_DB_DLC"
        Me.Button_Open_TeamsNames_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_TeamsNames_DB_DLC.TabIndex = 87
        Me.Button_Open_TeamsNames_DB_DLC.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Extra_DLC_TeamsNames_DB
        '
        Me.CheckBox_AutoLoad_Extra_DLC_TeamsNames_DB.AutoSize = True
        Me.CheckBox_AutoLoad_Extra_DLC_TeamsNames_DB.Location = New System.Drawing.Point(486, 52)
        Me.CheckBox_AutoLoad_Extra_DLC_TeamsNames_DB.Name = "CheckBox_AutoLoad_Extra_DLC_TeamsNames_DB"
        Me.CheckBox_AutoLoad_Extra_DLC_TeamsNames_DB.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Extra_DLC_TeamsNames_DB.TabIndex = 88
        Me.CheckBox_AutoLoad_Extra_DLC_TeamsNames_DB.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Extra_DLC_Nationalities_Groups_DB
        '
        Me.CheckBox_AutoLoad_Extra_DLC_Nationalities_Groups_DB.AutoSize = True
        Me.CheckBox_AutoLoad_Extra_DLC_Nationalities_Groups_DB.Enabled = False
        Me.CheckBox_AutoLoad_Extra_DLC_Nationalities_Groups_DB.Location = New System.Drawing.Point(243, 176)
        Me.CheckBox_AutoLoad_Extra_DLC_Nationalities_Groups_DB.Name = "CheckBox_AutoLoad_Extra_DLC_Nationalities_Groups_DB"
        Me.CheckBox_AutoLoad_Extra_DLC_Nationalities_Groups_DB.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Extra_DLC_Nationalities_Groups_DB.TabIndex = 84
        Me.CheckBox_AutoLoad_Extra_DLC_Nationalities_Groups_DB.UseVisualStyleBackColor = True
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Enabled = False
        Me.Label61.Location = New System.Drawing.Point(4, 175)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(169, 13)
        Me.Label61.TabIndex = 81
        Me.Label61.Text = "Unnamed_xx.bin (Nationalities Gr.)"
        '
        'PictureBox_Nationalities_Groups_DB_DLC
        '
        Me.PictureBox_Nationalities_Groups_DB_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Nationalities_Groups_DB_DLC.Enabled = False
        Me.PictureBox_Nationalities_Groups_DB_DLC.Location = New System.Drawing.Point(181, 169)
        Me.PictureBox_Nationalities_Groups_DB_DLC.Name = "PictureBox_Nationalities_Groups_DB_DLC"
        Me.PictureBox_Nationalities_Groups_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Nationalities_Groups_DB_DLC.TabIndex = 82
        Me.PictureBox_Nationalities_Groups_DB_DLC.TabStop = False
        '
        'Button_Open_Nationalities_Groups_DB_DLC
        '
        Me.Button_Open_Nationalities_Groups_DB_DLC.Enabled = False
        Me.Button_Open_Nationalities_Groups_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Nationalities_Groups_DB_DLC.Image = CType(resources.GetObject("Button_Open_Nationalities_Groups_DB_DLC.Image"), System.Drawing.Image)
        Me.Button_Open_Nationalities_Groups_DB_DLC.Location = New System.Drawing.Point(212, 170)
        Me.Button_Open_Nationalities_Groups_DB_DLC.Name = "Button_Open_Nationalities_Groups_DB_DLC"
        Me.Button_Open_Nationalities_Groups_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Nationalities_Groups_DB_DLC.TabIndex = 83
        Me.Button_Open_Nationalities_Groups_DB_DLC.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Extra_DLC_Nationalities_DB
        '
        Me.CheckBox_AutoLoad_Extra_DLC_Nationalities_DB.AutoSize = True
        Me.CheckBox_AutoLoad_Extra_DLC_Nationalities_DB.Enabled = False
        Me.CheckBox_AutoLoad_Extra_DLC_Nationalities_DB.Location = New System.Drawing.Point(243, 145)
        Me.CheckBox_AutoLoad_Extra_DLC_Nationalities_DB.Name = "CheckBox_AutoLoad_Extra_DLC_Nationalities_DB"
        Me.CheckBox_AutoLoad_Extra_DLC_Nationalities_DB.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Extra_DLC_Nationalities_DB.TabIndex = 80
        Me.CheckBox_AutoLoad_Extra_DLC_Nationalities_DB.UseVisualStyleBackColor = True
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Enabled = False
        Me.Label62.Location = New System.Drawing.Point(4, 144)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(152, 13)
        Me.Label62.TabIndex = 77
        Me.Label62.Text = "Unnamed_xx.bin (Nationalities)"
        '
        'PictureBox_Nationalities_DB_DLC
        '
        Me.PictureBox_Nationalities_DB_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Nationalities_DB_DLC.Enabled = False
        Me.PictureBox_Nationalities_DB_DLC.Location = New System.Drawing.Point(181, 138)
        Me.PictureBox_Nationalities_DB_DLC.Name = "PictureBox_Nationalities_DB_DLC"
        Me.PictureBox_Nationalities_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Nationalities_DB_DLC.TabIndex = 78
        Me.PictureBox_Nationalities_DB_DLC.TabStop = False
        '
        'Button_Open_Nationalities_DB_DLC
        '
        Me.Button_Open_Nationalities_DB_DLC.Enabled = False
        Me.Button_Open_Nationalities_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Nationalities_DB_DLC.Image = CType(resources.GetObject("Button_Open_Nationalities_DB_DLC.Image"), System.Drawing.Image)
        Me.Button_Open_Nationalities_DB_DLC.Location = New System.Drawing.Point(212, 139)
        Me.Button_Open_Nationalities_DB_DLC.Name = "Button_Open_Nationalities_DB_DLC"
        Me.Button_Open_Nationalities_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Nationalities_DB_DLC.TabIndex = 79
        Me.Button_Open_Nationalities_DB_DLC.UseVisualStyleBackColor = True
        '
        'CheckBoxAutoLoad_Extra_DLC_Locked_Players_DB
        '
        Me.CheckBoxAutoLoad_Extra_DLC_Locked_Players_DB.AutoSize = True
        Me.CheckBoxAutoLoad_Extra_DLC_Locked_Players_DB.Location = New System.Drawing.Point(243, 83)
        Me.CheckBoxAutoLoad_Extra_DLC_Locked_Players_DB.Name = "CheckBoxAutoLoad_Extra_DLC_Locked_Players_DB"
        Me.CheckBoxAutoLoad_Extra_DLC_Locked_Players_DB.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxAutoLoad_Extra_DLC_Locked_Players_DB.TabIndex = 76
        Me.CheckBoxAutoLoad_Extra_DLC_Locked_Players_DB.UseVisualStyleBackColor = True
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(4, 82)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(182, 13)
        Me.Label63.TabIndex = 73
        Me.Label63.Text = "Unnamed_1974.bin (Locked Players)"
        '
        'PictureBox_Locked_Players_DB_DLC
        '
        Me.PictureBox_Locked_Players_DB_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Locked_Players_DB_DLC.Location = New System.Drawing.Point(181, 76)
        Me.PictureBox_Locked_Players_DB_DLC.Name = "PictureBox_Locked_Players_DB_DLC"
        Me.PictureBox_Locked_Players_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Locked_Players_DB_DLC.TabIndex = 74
        Me.PictureBox_Locked_Players_DB_DLC.TabStop = False
        '
        'Button_Open_Locked_Players_DB_DLC
        '
        Me.Button_Open_Locked_Players_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Locked_Players_DB_DLC.Image = CType(resources.GetObject("Button_Open_Locked_Players_DB_DLC.Image"), System.Drawing.Image)
        Me.Button_Open_Locked_Players_DB_DLC.Location = New System.Drawing.Point(212, 77)
        Me.Button_Open_Locked_Players_DB_DLC.Name = "Button_Open_Locked_Players_DB_DLC"
        Me.Button_Open_Locked_Players_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Locked_Players_DB_DLC.TabIndex = 75
        Me.Button_Open_Locked_Players_DB_DLC.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Extra_DLC_Teams_Locations_DB
        '
        Me.CheckBox_AutoLoad_Extra_DLC_Teams_Locations_DB.AutoSize = True
        Me.CheckBox_AutoLoad_Extra_DLC_Teams_Locations_DB.Enabled = False
        Me.CheckBox_AutoLoad_Extra_DLC_Teams_Locations_DB.Location = New System.Drawing.Point(243, 114)
        Me.CheckBox_AutoLoad_Extra_DLC_Teams_Locations_DB.Name = "CheckBox_AutoLoad_Extra_DLC_Teams_Locations_DB"
        Me.CheckBox_AutoLoad_Extra_DLC_Teams_Locations_DB.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Extra_DLC_Teams_Locations_DB.TabIndex = 72
        Me.CheckBox_AutoLoad_Extra_DLC_Teams_Locations_DB.UseVisualStyleBackColor = True
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Enabled = False
        Me.Label64.Location = New System.Drawing.Point(4, 113)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(151, 13)
        Me.Label64.TabIndex = 69
        Me.Label64.Text = "Unnamed_xx.bin (Teams Loc.)"
        '
        'PictureBox_Teams_Locations_DB_DLC
        '
        Me.PictureBox_Teams_Locations_DB_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Teams_Locations_DB_DLC.Enabled = False
        Me.PictureBox_Teams_Locations_DB_DLC.Location = New System.Drawing.Point(181, 107)
        Me.PictureBox_Teams_Locations_DB_DLC.Name = "PictureBox_Teams_Locations_DB_DLC"
        Me.PictureBox_Teams_Locations_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Teams_Locations_DB_DLC.TabIndex = 70
        Me.PictureBox_Teams_Locations_DB_DLC.TabStop = False
        '
        'Button_Open_Teams_Locations_DB_DLC
        '
        Me.Button_Open_Teams_Locations_DB_DLC.Enabled = False
        Me.Button_Open_Teams_Locations_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Teams_Locations_DB_DLC.Image = CType(resources.GetObject("Button_Open_Teams_Locations_DB_DLC.Image"), System.Drawing.Image)
        Me.Button_Open_Teams_Locations_DB_DLC.Location = New System.Drawing.Point(212, 108)
        Me.Button_Open_Teams_Locations_DB_DLC.Name = "Button_Open_Teams_Locations_DB_DLC"
        Me.Button_Open_Teams_Locations_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Teams_Locations_DB_DLC.TabIndex = 71
        Me.Button_Open_Teams_Locations_DB_DLC.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Extra_DLC_Kits_DB
        '
        Me.CheckBox_AutoLoad_Extra_DLC_Kits_DB.AutoSize = True
        Me.CheckBox_AutoLoad_Extra_DLC_Kits_DB.Location = New System.Drawing.Point(486, 176)
        Me.CheckBox_AutoLoad_Extra_DLC_Kits_DB.Name = "CheckBox_AutoLoad_Extra_DLC_Kits_DB"
        Me.CheckBox_AutoLoad_Extra_DLC_Kits_DB.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Extra_DLC_Kits_DB.TabIndex = 68
        Me.CheckBox_AutoLoad_Extra_DLC_Kits_DB.UseVisualStyleBackColor = True
        '
        'Button_Open_Kits_DB_DLC
        '
        Me.Button_Open_Kits_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Kits_DB_DLC.Image = My.Resources.Resources.open
        Me.Button_Open_Kits_DB_DLC.Location = New System.Drawing.Point(455, 170)
        Me.Button_Open_Kits_DB_DLC.Name = "Button_Open_Kits_DB_DLC"
        Me.Button_Open_Kits_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Kits_DB_DLC.TabIndex = 67
        Me.Button_Open_Kits_DB_DLC.UseVisualStyleBackColor = True
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(266, 175)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(109, 13)
        Me.Label65.TabIndex = 65
        Me.Label65.Text = "Unnamed_1983 (Kits)"
        '
        'PictureBox_Kits_DB_DLC
        '
        Me.PictureBox_Kits_DB_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Kits_DB_DLC.Location = New System.Drawing.Point(424, 169)
        Me.PictureBox_Kits_DB_DLC.Name = "PictureBox_Kits_DB_DLC"
        Me.PictureBox_Kits_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Kits_DB_DLC.TabIndex = 66
        Me.PictureBox_Kits_DB_DLC.TabStop = False
        '
        'CheckBox_AutoLoad_Extra_DLC_Balls_DB
        '
        Me.CheckBox_AutoLoad_Extra_DLC_Balls_DB.AutoSize = True
        Me.CheckBox_AutoLoad_Extra_DLC_Balls_DB.Location = New System.Drawing.Point(243, 52)
        Me.CheckBox_AutoLoad_Extra_DLC_Balls_DB.Name = "CheckBox_AutoLoad_Extra_DLC_Balls_DB"
        Me.CheckBox_AutoLoad_Extra_DLC_Balls_DB.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Extra_DLC_Balls_DB.TabIndex = 64
        Me.CheckBox_AutoLoad_Extra_DLC_Balls_DB.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Extra_DLC_Players_DB
        '
        Me.CheckBox_AutoLoad_Extra_DLC_Players_DB.AutoSize = True
        Me.CheckBox_AutoLoad_Extra_DLC_Players_DB.Location = New System.Drawing.Point(243, 207)
        Me.CheckBox_AutoLoad_Extra_DLC_Players_DB.Name = "CheckBox_AutoLoad_Extra_DLC_Players_DB"
        Me.CheckBox_AutoLoad_Extra_DLC_Players_DB.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Extra_DLC_Players_DB.TabIndex = 63
        Me.CheckBox_AutoLoad_Extra_DLC_Players_DB.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Extra_DLC_Formations_DB
        '
        Me.CheckBox_AutoLoad_Extra_DLC_Formations_DB.AutoSize = True
        Me.CheckBox_AutoLoad_Extra_DLC_Formations_DB.Location = New System.Drawing.Point(486, 21)
        Me.CheckBox_AutoLoad_Extra_DLC_Formations_DB.Name = "CheckBox_AutoLoad_Extra_DLC_Formations_DB"
        Me.CheckBox_AutoLoad_Extra_DLC_Formations_DB.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Extra_DLC_Formations_DB.TabIndex = 62
        Me.CheckBox_AutoLoad_Extra_DLC_Formations_DB.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Extra_DLC_Boots_DB
        '
        Me.CheckBox_AutoLoad_Extra_DLC_Boots_DB.AutoSize = True
        Me.CheckBox_AutoLoad_Extra_DLC_Boots_DB.Location = New System.Drawing.Point(243, 300)
        Me.CheckBox_AutoLoad_Extra_DLC_Boots_DB.Name = "CheckBox_AutoLoad_Extra_DLC_Boots_DB"
        Me.CheckBox_AutoLoad_Extra_DLC_Boots_DB.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Extra_DLC_Boots_DB.TabIndex = 61
        Me.CheckBox_AutoLoad_Extra_DLC_Boots_DB.UseVisualStyleBackColor = True
        '
        'CheckBoxAutoLoad_Locked_Players_Data_DLC
        '
        Me.CheckBoxAutoLoad_Locked_Players_Data_DLC.AutoSize = True
        Me.CheckBoxAutoLoad_Locked_Players_Data_DLC.Enabled = False
        Me.CheckBoxAutoLoad_Locked_Players_Data_DLC.Location = New System.Drawing.Point(243, 269)
        Me.CheckBoxAutoLoad_Locked_Players_Data_DLC.Name = "CheckBoxAutoLoad_Locked_Players_Data_DLC"
        Me.CheckBoxAutoLoad_Locked_Players_Data_DLC.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxAutoLoad_Locked_Players_Data_DLC.TabIndex = 60
        Me.CheckBoxAutoLoad_Locked_Players_Data_DLC.UseVisualStyleBackColor = True
        '
        'PictureBox_Locked_Players_Data_DLC
        '
        Me.PictureBox_Locked_Players_Data_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Locked_Players_Data_DLC.Enabled = False
        Me.PictureBox_Locked_Players_Data_DLC.Location = New System.Drawing.Point(181, 262)
        Me.PictureBox_Locked_Players_Data_DLC.Name = "PictureBox_Locked_Players_Data_DLC"
        Me.PictureBox_Locked_Players_Data_DLC.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Locked_Players_Data_DLC.TabIndex = 59
        Me.PictureBox_Locked_Players_Data_DLC.TabStop = False
        '
        'PictureBox_Players_DB_DLC
        '
        Me.PictureBox_Players_DB_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Players_DB_DLC.Location = New System.Drawing.Point(181, 200)
        Me.PictureBox_Players_DB_DLC.Name = "PictureBox_Players_DB_DLC"
        Me.PictureBox_Players_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Players_DB_DLC.TabIndex = 58
        Me.PictureBox_Players_DB_DLC.TabStop = False
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(4, 299)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(136, 13)
        Me.Label66.TabIndex = 55
        Me.Label66.Text = "Unnamed_1977.bin (Boots)"
        '
        'PictureBox_Boots_DB_DLC
        '
        Me.PictureBox_Boots_DB_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Boots_DB_DLC.Location = New System.Drawing.Point(181, 293)
        Me.PictureBox_Boots_DB_DLC.Name = "PictureBox_Boots_DB_DLC"
        Me.PictureBox_Boots_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Boots_DB_DLC.TabIndex = 56
        Me.PictureBox_Boots_DB_DLC.TabStop = False
        '
        'Button_Open_Boots_DB_DLC
        '
        Me.Button_Open_Boots_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Boots_DB_DLC.Image = CType(resources.GetObject("Button_Open_Boots_DB_DLC.Image"), System.Drawing.Image)
        Me.Button_Open_Boots_DB_DLC.Location = New System.Drawing.Point(212, 294)
        Me.Button_Open_Boots_DB_DLC.Name = "Button_Open_Boots_DB_DLC"
        Me.Button_Open_Boots_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Boots_DB_DLC.TabIndex = 57
        Me.Button_Open_Boots_DB_DLC.UseVisualStyleBackColor = True
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(4, 51)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(131, 13)
        Me.Label67.TabIndex = 52
        Me.Label67.Text = "Unnamed_1973.bin (Balls)"
        '
        'PictureBox_Balls_DB_DLC
        '
        Me.PictureBox_Balls_DB_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Balls_DB_DLC.Location = New System.Drawing.Point(181, 45)
        Me.PictureBox_Balls_DB_DLC.Name = "PictureBox_Balls_DB_DLC"
        Me.PictureBox_Balls_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Balls_DB_DLC.TabIndex = 53
        Me.PictureBox_Balls_DB_DLC.TabStop = False
        '
        'Button_Open_Balls_DB_DLC
        '
        Me.Button_Open_Balls_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Balls_DB_DLC.Image = CType(resources.GetObject("Button_Open_Balls_DB_DLC.Image"), System.Drawing.Image)
        Me.Button_Open_Balls_DB_DLC.Location = New System.Drawing.Point(212, 46)
        Me.Button_Open_Balls_DB_DLC.Name = "Button_Open_Balls_DB_DLC"
        Me.Button_Open_Balls_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Balls_DB_DLC.TabIndex = 54
        Me.Button_Open_Balls_DB_DLC.UseVisualStyleBackColor = True
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(4, 206)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(143, 13)
        Me.Label68.TabIndex = 1
        Me.Label68.Text = "Unnamed_1975.bin (Players)"
        '
        'CheckBoxAutoLoad_Nb_Players_Data_DLC
        '
        Me.CheckBoxAutoLoad_Nb_Players_Data_DLC.AutoSize = True
        Me.CheckBoxAutoLoad_Nb_Players_Data_DLC.Enabled = False
        Me.CheckBoxAutoLoad_Nb_Players_Data_DLC.Location = New System.Drawing.Point(243, 237)
        Me.CheckBoxAutoLoad_Nb_Players_Data_DLC.Name = "CheckBoxAutoLoad_Nb_Players_Data_DLC"
        Me.CheckBoxAutoLoad_Nb_Players_Data_DLC.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxAutoLoad_Nb_Players_Data_DLC.TabIndex = 51
        Me.CheckBoxAutoLoad_Nb_Players_Data_DLC.UseVisualStyleBackColor = True
        '
        'BtnLoad_Nb_Players_Data_DLC
        '
        Me.BtnLoad_Nb_Players_Data_DLC.Enabled = False
        Me.BtnLoad_Nb_Players_Data_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLoad_Nb_Players_Data_DLC.Image = CType(resources.GetObject("BtnLoad_Nb_Players_Data_DLC.Image"), System.Drawing.Image)
        Me.BtnLoad_Nb_Players_Data_DLC.Location = New System.Drawing.Point(212, 232)
        Me.BtnLoad_Nb_Players_Data_DLC.Name = "BtnLoad_Nb_Players_Data_DLC"
        Me.BtnLoad_Nb_Players_Data_DLC.Size = New System.Drawing.Size(25, 25)
        Me.BtnLoad_Nb_Players_Data_DLC.TabIndex = 50
        Me.BtnLoad_Nb_Players_Data_DLC.UseVisualStyleBackColor = True
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(266, 20)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(160, 13)
        Me.Label69.TabIndex = 4
        Me.Label69.Text = "Unnamed_1978.bin (Formations)"
        '
        'PictureBox_Nb_Players_Data_DLC
        '
        Me.PictureBox_Nb_Players_Data_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Nb_Players_Data_DLC.Enabled = False
        Me.PictureBox_Nb_Players_Data_DLC.Location = New System.Drawing.Point(181, 231)
        Me.PictureBox_Nb_Players_Data_DLC.Name = "PictureBox_Nb_Players_Data_DLC"
        Me.PictureBox_Nb_Players_Data_DLC.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Nb_Players_Data_DLC.TabIndex = 49
        Me.PictureBox_Nb_Players_Data_DLC.TabStop = False
        '
        'PictureBox_Formations_DB_DLC
        '
        Me.PictureBox_Formations_DB_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Formations_DB_DLC.Location = New System.Drawing.Point(424, 14)
        Me.PictureBox_Formations_DB_DLC.Name = "PictureBox_Formations_DB_DLC"
        Me.PictureBox_Formations_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Formations_DB_DLC.TabIndex = 5
        Me.PictureBox_Formations_DB_DLC.TabStop = False
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Enabled = False
        Me.Label70.Location = New System.Drawing.Point(4, 237)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(121, 13)
        Me.Label70.TabIndex = 48
        Me.Label70.Text = "Unnamed_1976.bin (??)"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(266, 113)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(142, 13)
        Me.Label71.TabIndex = 6
        Me.Label71.Text = "Unnamed_1981 (Teams DB)"
        '
        'BtnLoad_Locked_Players_Data_DLC
        '
        Me.BtnLoad_Locked_Players_Data_DLC.Enabled = False
        Me.BtnLoad_Locked_Players_Data_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLoad_Locked_Players_Data_DLC.Image = CType(resources.GetObject("BtnLoad_Locked_Players_Data_DLC.Image"), System.Drawing.Image)
        Me.BtnLoad_Locked_Players_Data_DLC.Location = New System.Drawing.Point(212, 263)
        Me.BtnLoad_Locked_Players_Data_DLC.Name = "BtnLoad_Locked_Players_Data_DLC"
        Me.BtnLoad_Locked_Players_Data_DLC.Size = New System.Drawing.Size(25, 25)
        Me.BtnLoad_Locked_Players_Data_DLC.TabIndex = 47
        Me.BtnLoad_Locked_Players_Data_DLC.UseVisualStyleBackColor = True
        '
        'PictureBox_Teams_Data_DB_DLC
        '
        Me.PictureBox_Teams_Data_DB_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Teams_Data_DB_DLC.Location = New System.Drawing.Point(424, 107)
        Me.PictureBox_Teams_Data_DB_DLC.Name = "PictureBox_Teams_Data_DB_DLC"
        Me.PictureBox_Teams_Data_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Teams_Data_DB_DLC.TabIndex = 7
        Me.PictureBox_Teams_Data_DB_DLC.TabStop = False
        '
        'Button_Open_Players_DB_DLC
        '
        Me.Button_Open_Players_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Players_DB_DLC.Image = CType(resources.GetObject("Button_Open_Players_DB_DLC.Image"), System.Drawing.Image)
        Me.Button_Open_Players_DB_DLC.Location = New System.Drawing.Point(212, 201)
        Me.Button_Open_Players_DB_DLC.Name = "Button_Open_Players_DB_DLC"
        Me.Button_Open_Players_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Players_DB_DLC.TabIndex = 9
        Me.Button_Open_Players_DB_DLC.UseVisualStyleBackColor = True
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Enabled = False
        Me.Label72.Location = New System.Drawing.Point(4, 268)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(107, 13)
        Me.Label72.TabIndex = 45
        Me.Label72.Text = "Unnamed_xx.bin (??)"
        '
        'Button_Open_Formations_DB_DLC
        '
        Me.Button_Open_Formations_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Formations_DB_DLC.Image = CType(resources.GetObject("Button_Open_Formations_DB_DLC.Image"), System.Drawing.Image)
        Me.Button_Open_Formations_DB_DLC.Location = New System.Drawing.Point(455, 15)
        Me.Button_Open_Formations_DB_DLC.Name = "Button_Open_Formations_DB_DLC"
        Me.Button_Open_Formations_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Formations_DB_DLC.TabIndex = 10
        Me.Button_Open_Formations_DB_DLC.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Extra_DLC_Leagues_DB
        '
        Me.CheckBox_AutoLoad_Extra_DLC_Leagues_DB.AutoSize = True
        Me.CheckBox_AutoLoad_Extra_DLC_Leagues_DB.Location = New System.Drawing.Point(486, 145)
        Me.CheckBox_AutoLoad_Extra_DLC_Leagues_DB.Name = "CheckBox_AutoLoad_Extra_DLC_Leagues_DB"
        Me.CheckBox_AutoLoad_Extra_DLC_Leagues_DB.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Extra_DLC_Leagues_DB.TabIndex = 44
        Me.CheckBox_AutoLoad_Extra_DLC_Leagues_DB.UseVisualStyleBackColor = True
        '
        'Button_Open_Teams_Data_DB_DLC
        '
        Me.Button_Open_Teams_Data_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Teams_Data_DB_DLC.Image = My.Resources.Resources.open
        Me.Button_Open_Teams_Data_DB_DLC.Location = New System.Drawing.Point(455, 108)
        Me.Button_Open_Teams_Data_DB_DLC.Name = "Button_Open_Teams_Data_DB_DLC"
        Me.Button_Open_Teams_Data_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Teams_Data_DB_DLC.TabIndex = 11
        Me.Button_Open_Teams_Data_DB_DLC.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Extra_DLC_Teams_Data_DB
        '
        Me.CheckBox_AutoLoad_Extra_DLC_Teams_Data_DB.AutoSize = True
        Me.CheckBox_AutoLoad_Extra_DLC_Teams_Data_DB.Location = New System.Drawing.Point(486, 114)
        Me.CheckBox_AutoLoad_Extra_DLC_Teams_Data_DB.Name = "CheckBox_AutoLoad_Extra_DLC_Teams_Data_DB"
        Me.CheckBox_AutoLoad_Extra_DLC_Teams_Data_DB.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Extra_DLC_Teams_Data_DB.TabIndex = 33
        Me.CheckBox_AutoLoad_Extra_DLC_Teams_Data_DB.UseVisualStyleBackColor = True
        '
        'Button_Open_Leagues_DB_DLC
        '
        Me.Button_Open_Leagues_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Leagues_DB_DLC.Image = My.Resources.Resources.open
        Me.Button_Open_Leagues_DB_DLC.Location = New System.Drawing.Point(455, 139)
        Me.Button_Open_Leagues_DB_DLC.Name = "Button_Open_Leagues_DB_DLC"
        Me.Button_Open_Leagues_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Leagues_DB_DLC.TabIndex = 43
        Me.Button_Open_Leagues_DB_DLC.UseVisualStyleBackColor = True
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(266, 144)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(133, 13)
        Me.Label73.TabIndex = 41
        Me.Label73.Text = "Unnamed_1982 (Leagues)"
        '
        'PictureBox_Leagues_DB_DLC
        '
        Me.PictureBox_Leagues_DB_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Leagues_DB_DLC.Location = New System.Drawing.Point(424, 138)
        Me.PictureBox_Leagues_DB_DLC.Name = "PictureBox_Leagues_DB_DLC"
        Me.PictureBox_Leagues_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Leagues_DB_DLC.TabIndex = 42
        Me.PictureBox_Leagues_DB_DLC.TabStop = False
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape2})
        Me.ShapeContainer2.Size = New System.Drawing.Size(776, 303)
        Me.ShapeContainer2.TabIndex = 93
        Me.ShapeContainer2.TabStop = False
        '
        'LineShape2
        '
        Me.LineShape2.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.LineShape2.Name = "LineShape1"
        Me.LineShape2.X1 = 261
        Me.LineShape2.X2 = 261
        Me.LineShape2.Y1 = 2
        Me.LineShape2.Y2 = 299
        '
        'XtraTabPage_dt0f_Extras
        '
        Me.XtraTabPage_dt0f_Extras.Controls.Add(Me.GroupBox21)
        Me.XtraTabPage_dt0f_Extras.Controls.Add(Me.GroupBox15)
        Me.XtraTabPage_dt0f_Extras.Controls.Add(Me.GroupBox12)
        Me.XtraTabPage_dt0f_Extras.Name = "XtraTabPage_dt0f_Extras"
        Me.XtraTabPage_dt0f_Extras.Size = New System.Drawing.Size(790, 329)
        Me.XtraTabPage_dt0f_Extras.Text = "[dt0f.img] DLC Extras"
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.Label77)
        Me.GroupBox21.Controls.Add(Me.Button_Open_Boots_Preview_DLC)
        Me.GroupBox21.Controls.Add(Me.PictureBox_Boots_Preview_DLC)
        Me.GroupBox21.Controls.Add(Me.CheckBox_AutoLoad_Extra_DLC_Boots_Preview)
        Me.GroupBox21.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(263, 47)
        Me.GroupBox21.TabIndex = 113
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Boots"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(6, 21)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(177, 13)
        Me.Label77.TabIndex = 107
        Me.Label77.Text = "Unnamed_2157.bin (Boots Preview)"
        '
        'Button_Open_Boots_Preview_DLC
        '
        Me.Button_Open_Boots_Preview_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Boots_Preview_DLC.Image = CType(resources.GetObject("Button_Open_Boots_Preview_DLC.Image"), System.Drawing.Image)
        Me.Button_Open_Boots_Preview_DLC.Location = New System.Drawing.Point(214, 16)
        Me.Button_Open_Boots_Preview_DLC.Name = "Button_Open_Boots_Preview_DLC"
        Me.Button_Open_Boots_Preview_DLC.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Boots_Preview_DLC.TabIndex = 109
        Me.Button_Open_Boots_Preview_DLC.UseVisualStyleBackColor = True
        '
        'PictureBox_Boots_Preview_DLC
        '
        Me.PictureBox_Boots_Preview_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Boots_Preview_DLC.Location = New System.Drawing.Point(183, 15)
        Me.PictureBox_Boots_Preview_DLC.Name = "PictureBox_Boots_Preview_DLC"
        Me.PictureBox_Boots_Preview_DLC.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Boots_Preview_DLC.TabIndex = 108
        Me.PictureBox_Boots_Preview_DLC.TabStop = False
        '
        'CheckBox_AutoLoad_Extra_DLC_Boots_Preview
        '
        Me.CheckBox_AutoLoad_Extra_DLC_Boots_Preview.AutoSize = True
        Me.CheckBox_AutoLoad_Extra_DLC_Boots_Preview.Location = New System.Drawing.Point(245, 22)
        Me.CheckBox_AutoLoad_Extra_DLC_Boots_Preview.Name = "CheckBox_AutoLoad_Extra_DLC_Boots_Preview"
        Me.CheckBox_AutoLoad_Extra_DLC_Boots_Preview.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Extra_DLC_Boots_Preview.TabIndex = 110
        Me.CheckBox_AutoLoad_Extra_DLC_Boots_Preview.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Button_Open_Callnames_POR_DB_DLC)
        Me.GroupBox15.Controls.Add(Me.PictureBox_Callnames_POR_DLC)
        Me.GroupBox15.Controls.Add(Me.Label89)
        Me.GroupBox15.Controls.Add(Me.CheckBox_AutoLoad_Extra_DLC_Callnames_POR_DB)
        Me.GroupBox15.Controls.Add(Me.Button_Open_Callnames_SPA_DB_DLC)
        Me.GroupBox15.Controls.Add(Me.PictureBox_Callnames_SPA_DLC)
        Me.GroupBox15.Controls.Add(Me.Label90)
        Me.GroupBox15.Controls.Add(Me.CheckBox_AutoLoad_Extra_DLC_Callnames_SPA_DB)
        Me.GroupBox15.Controls.Add(Me.Button_Open_Callnames_JAP_DB_DLC)
        Me.GroupBox15.Controls.Add(Me.PictureBox_Callnames_JAP_DLC)
        Me.GroupBox15.Controls.Add(Me.Label85)
        Me.GroupBox15.Controls.Add(Me.CheckBox_AutoLoad_Extra_DLC_Callnames_JAP_DB)
        Me.GroupBox15.Controls.Add(Me.Button_Open_Callnames_MEX_DB_DLC)
        Me.GroupBox15.Controls.Add(Me.PictureBox_Callnames_MEX_DLC)
        Me.GroupBox15.Controls.Add(Me.Label86)
        Me.GroupBox15.Controls.Add(Me.CheckBox_AutoLoad_Extra_DLC_Callnames_MEX_DB)
        Me.GroupBox15.Controls.Add(Me.Button_Open_Callnames_GRE_DB_DLC)
        Me.GroupBox15.Controls.Add(Me.PictureBox_Callnames_GRE_DLC)
        Me.GroupBox15.Controls.Add(Me.Label87)
        Me.GroupBox15.Controls.Add(Me.CheckBox_AutoLoad_Extra_DLC_Callnames_GRE_DB)
        Me.GroupBox15.Controls.Add(Me.Button_Open_Callnames_ITA_DB_DLC)
        Me.GroupBox15.Controls.Add(Me.PictureBox_Callnames_ITA_DLC)
        Me.GroupBox15.Controls.Add(Me.Label88)
        Me.GroupBox15.Controls.Add(Me.CheckBox_AutoLoad_Extra_DLC_Callnames_ITA_DB)
        Me.GroupBox15.Controls.Add(Me.Button_Open_Callnames_FRE_DB_DLC)
        Me.GroupBox15.Controls.Add(Me.PictureBox_Callnames_FRE_DLC)
        Me.GroupBox15.Controls.Add(Me.Label83)
        Me.GroupBox15.Controls.Add(Me.CheckBox_AutoLoad_Extra_DLC_Callnames_FRE_DB)
        Me.GroupBox15.Controls.Add(Me.Button_Open_Callnames_GER_DB_DLC)
        Me.GroupBox15.Controls.Add(Me.PictureBox_Callnames_GER_DLC)
        Me.GroupBox15.Controls.Add(Me.Label84)
        Me.GroupBox15.Controls.Add(Me.CheckBox_AutoLoad_Extra_DLC_Callnames_GER_DB)
        Me.GroupBox15.Controls.Add(Me.Button_Open_Callnames_BRA_DB_DLC)
        Me.GroupBox15.Controls.Add(Me.PictureBox_Callnames_BRA_DLC)
        Me.GroupBox15.Controls.Add(Me.Label82)
        Me.GroupBox15.Controls.Add(Me.CheckBox_AutoLoad_Extra_DLC_Callnames_BRA_DB)
        Me.GroupBox15.Controls.Add(Me.Button_Open_Callnames_ENG_DB_DLC)
        Me.GroupBox15.Controls.Add(Me.PictureBox_Callnames_ENG_DLC)
        Me.GroupBox15.Controls.Add(Me.Label81)
        Me.GroupBox15.Controls.Add(Me.CheckBox_AutoLoad_Extra_DLC_Callnames_ENG_DB)
        Me.GroupBox15.Location = New System.Drawing.Point(272, 3)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(329, 323)
        Me.GroupBox15.TabIndex = 112
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Players Callnames Maps"
        '
        'Button_Open_Callnames_POR_DB_DLC
        '
        Me.Button_Open_Callnames_POR_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Callnames_POR_DB_DLC.Image = My.Resources.Resources.open
        Me.Button_Open_Callnames_POR_DB_DLC.Location = New System.Drawing.Point(275, 263)
        Me.Button_Open_Callnames_POR_DB_DLC.Name = "Button_Open_Callnames_POR_DB_DLC"
        Me.Button_Open_Callnames_POR_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Callnames_POR_DB_DLC.TabIndex = 76
        Me.ToolTip1.SetToolTip(Me.Button_Open_Callnames_POR_DB_DLC, "Load file manually")
        Me.Button_Open_Callnames_POR_DB_DLC.UseVisualStyleBackColor = True
        '
        'PictureBox_Callnames_POR_DLC
        '
        Me.PictureBox_Callnames_POR_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Callnames_POR_DLC.Location = New System.Drawing.Point(244, 262)
        Me.PictureBox_Callnames_POR_DLC.Name = "PictureBox_Callnames_POR_DLC"
        Me.PictureBox_Callnames_POR_DLC.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Callnames_POR_DLC.TabIndex = 74
        Me.PictureBox_Callnames_POR_DLC.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox_Callnames_POR_DLC, "Show if folder exists in Kitserver !")
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(6, 269)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(238, 13)
        Me.Label89.TabIndex = 73
        Me.Label89.Text = "Unnamed_3011.bin (Portuguese Callnames Map)"
        '
        'CheckBox_AutoLoad_Extra_DLC_Callnames_POR_DB
        '
        Me.CheckBox_AutoLoad_Extra_DLC_Callnames_POR_DB.AutoSize = True
        Me.CheckBox_AutoLoad_Extra_DLC_Callnames_POR_DB.Location = New System.Drawing.Point(306, 269)
        Me.CheckBox_AutoLoad_Extra_DLC_Callnames_POR_DB.Name = "CheckBox_AutoLoad_Extra_DLC_Callnames_POR_DB"
        Me.CheckBox_AutoLoad_Extra_DLC_Callnames_POR_DB.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Extra_DLC_Callnames_POR_DB.TabIndex = 75
        Me.ToolTip1.SetToolTip(Me.CheckBox_AutoLoad_Extra_DLC_Callnames_POR_DB, "If checked : Load automatically Option File data at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CheckBox_AutoLoad_Extra_DLC_Callnames_POR_DB.UseVisualStyleBackColor = True
        '
        'Button_Open_Callnames_SPA_DB_DLC
        '
        Me.Button_Open_Callnames_SPA_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Callnames_SPA_DB_DLC.Image = My.Resources.Resources.open
        Me.Button_Open_Callnames_SPA_DB_DLC.Location = New System.Drawing.Point(275, 294)
        Me.Button_Open_Callnames_SPA_DB_DLC.Name = "Button_Open_Callnames_SPA_DB_DLC"
        Me.Button_Open_Callnames_SPA_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Callnames_SPA_DB_DLC.TabIndex = 72
        Me.ToolTip1.SetToolTip(Me.Button_Open_Callnames_SPA_DB_DLC, "Load file manually")
        Me.Button_Open_Callnames_SPA_DB_DLC.UseVisualStyleBackColor = True
        '
        'PictureBox_Callnames_SPA_DLC
        '
        Me.PictureBox_Callnames_SPA_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Callnames_SPA_DLC.Location = New System.Drawing.Point(244, 293)
        Me.PictureBox_Callnames_SPA_DLC.Name = "PictureBox_Callnames_SPA_DLC"
        Me.PictureBox_Callnames_SPA_DLC.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Callnames_SPA_DLC.TabIndex = 70
        Me.PictureBox_Callnames_SPA_DLC.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox_Callnames_SPA_DLC, "Show if folder exists in Kitserver !")
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(6, 300)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(222, 13)
        Me.Label90.TabIndex = 69
        Me.Label90.Text = "Unnamed_3012.bin (Spanish Callnames Map)"
        '
        'CheckBox_AutoLoad_Extra_DLC_Callnames_SPA_DB
        '
        Me.CheckBox_AutoLoad_Extra_DLC_Callnames_SPA_DB.AutoSize = True
        Me.CheckBox_AutoLoad_Extra_DLC_Callnames_SPA_DB.Location = New System.Drawing.Point(306, 300)
        Me.CheckBox_AutoLoad_Extra_DLC_Callnames_SPA_DB.Name = "CheckBox_AutoLoad_Extra_DLC_Callnames_SPA_DB"
        Me.CheckBox_AutoLoad_Extra_DLC_Callnames_SPA_DB.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Extra_DLC_Callnames_SPA_DB.TabIndex = 71
        Me.ToolTip1.SetToolTip(Me.CheckBox_AutoLoad_Extra_DLC_Callnames_SPA_DB, "If checked : Load automatically Option File data at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CheckBox_AutoLoad_Extra_DLC_Callnames_SPA_DB.UseVisualStyleBackColor = True
        '
        'Button_Open_Callnames_JAP_DB_DLC
        '
        Me.Button_Open_Callnames_JAP_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Callnames_JAP_DB_DLC.Image = My.Resources.Resources.open
        Me.Button_Open_Callnames_JAP_DB_DLC.Location = New System.Drawing.Point(275, 201)
        Me.Button_Open_Callnames_JAP_DB_DLC.Name = "Button_Open_Callnames_JAP_DB_DLC"
    End Sub

End Class
