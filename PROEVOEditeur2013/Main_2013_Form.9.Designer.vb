Partial Class Main_2013_Form
    Inherits PESLib.Player.FormExtended

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me.GroupBox28.Controls.Add(Me.NumericUpDown16)
        Me.GroupBox28.Controls.Add(Me.Label124)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown17)
        Me.GroupBox28.Controls.Add(Me.Label125)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown18)
        Me.GroupBox28.Controls.Add(Me.Label126)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown19)
        Me.GroupBox28.Controls.Add(Me.Label127)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown20)
        Me.GroupBox28.Controls.Add(Me.Label128)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown21)
        Me.GroupBox28.Controls.Add(Me.Label129)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown22)
        Me.GroupBox28.Controls.Add(Me.Label130)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown23)
        Me.GroupBox28.Controls.Add(Me.Label131)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown24)
        Me.GroupBox28.Controls.Add(Me.Label132)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown25)
        Me.GroupBox28.Controls.Add(Me.Label133)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown26)
        Me.GroupBox28.Controls.Add(Me.Label134)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown27)
        Me.GroupBox28.Controls.Add(Me.Label135)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown28)
        Me.GroupBox28.Controls.Add(Me.Label136)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown29)
        Me.GroupBox28.Controls.Add(Me.Label137)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown30)
        Me.GroupBox28.Controls.Add(Me.Label138)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown31)
        Me.GroupBox28.Controls.Add(Me.Label139)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown32)
        Me.GroupBox28.Controls.Add(Me.Label140)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown33)
        Me.GroupBox28.Controls.Add(Me.Label141)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown34)
        Me.GroupBox28.Controls.Add(Me.Label142)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown35)
        Me.GroupBox28.Controls.Add(Me.Label143)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown36)
        Me.GroupBox28.Controls.Add(Me.Label144)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown37)
        Me.GroupBox28.Controls.Add(Me.Label145)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown38)
        Me.GroupBox28.Controls.Add(Me.Label146)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown39)
        Me.GroupBox28.Controls.Add(Me.Label147)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown40)
        Me.GroupBox28.Location = New System.Drawing.Point(7, 7)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(339, 411)
        Me.GroupBox28.TabIndex = 24
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "Attributs"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(175, 332)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(87, 13)
        Me.Label119.TabIndex = 63
        Me.Label119.Text = "Préc. Pied Faible"
        '
        'NumericUpDown12
        '
        Me.NumericUpDown12.Location = New System.Drawing.Point(283, 329)
        Me.NumericUpDown12.Name = "NumericUpDown12"
        Me.NumericUpDown12.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown12.TabIndex = 54
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(175, 306)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(59, 13)
        Me.Label120.TabIndex = 61
        Me.Label120.Text = "Endurance"
        '
        'NumericUpDown13
        '
        Me.NumericUpDown13.Location = New System.Drawing.Point(283, 303)
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.NumericUpDown13.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown13.TabIndex = 52
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(175, 358)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(86, 13)
        Me.Label121.TabIndex = 57
        Me.Label121.Text = "Fréq. Pied Faible"
        '
        'NumericUpDown14
        '
        Me.NumericUpDown14.Location = New System.Drawing.Point(283, 355)
        Me.NumericUpDown14.Name = "NumericUpDown14"
        Me.NumericUpDown14.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown14.TabIndex = 56
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(7, 384)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(65, 13)
        Me.Label122.TabIndex = 55
        Me.Label122.Text = "Précision Tir"
        '
        'NumericUpDown15
        '
        Me.NumericUpDown15.Location = New System.Drawing.Point(107, 381)
        Me.NumericUpDown15.Name = "NumericUpDown15"
        Me.NumericUpDown15.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown15.TabIndex = 28
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(7, 358)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(69, 13)
        Me.Label123.TabIndex = 53
        Me.Label123.Text = "Vit. Passe Lg"
        '
        'NumericUpDown16
        '
        Me.NumericUpDown16.Location = New System.Drawing.Point(107, 355)
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.NumericUpDown16.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown16.TabIndex = 26
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(175, 280)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(67, 13)
        Me.Label124.TabIndex = 51
        Me.Label124.Text = "Jeu d'équipe"
        '
        'NumericUpDown17
        '
        Me.NumericUpDown17.Location = New System.Drawing.Point(283, 277)
        Me.NumericUpDown17.Name = "NumericUpDown17"
        Me.NumericUpDown17.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown17.TabIndex = 50
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(175, 254)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(75, 13)
        Me.Label125.TabIndex = 49
        Me.Label125.Text = "Tech. Gardien"
        '
        'NumericUpDown18
        '
        Me.NumericUpDown18.Location = New System.Drawing.Point(283, 251)
        Me.NumericUpDown18.Name = "NumericUpDown18"
        Me.NumericUpDown18.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown18.TabIndex = 48
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(175, 228)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(39, 13)
        Me.Label126.TabIndex = 47
        Me.Label126.Text = "Mental"
        '
        'NumericUpDown19
        '
        Me.NumericUpDown19.Location = New System.Drawing.Point(283, 225)
        Me.NumericUpDown19.Name = "NumericUpDown19"
        Me.NumericUpDown19.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown19.TabIndex = 46
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(7, 332)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(79, 13)
        Me.Label127.TabIndex = 45
        Me.Label127.Text = "Préc. Passe Lg"
        '
        'NumericUpDown20
        '
        Me.NumericUpDown20.Location = New System.Drawing.Point(107, 329)
        Me.NumericUpDown20.Name = "NumericUpDown20"
        Me.NumericUpDown20.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown20.TabIndex = 24
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(7, 306)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(67, 13)
        Me.Label128.TabIndex = 43
        Me.Label128.Text = "Vit. Passe Ct"
        '
        'NumericUpDown21
        '
        Me.NumericUpDown21.Location = New System.Drawing.Point(107, 303)
        Me.NumericUpDown21.Name = "NumericUpDown21"
        Me.NumericUpDown21.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown21.TabIndex = 22
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(7, 280)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(77, 13)
        Me.Label129.TabIndex = 41
        Me.Label129.Text = "Préc. Passe Ct"
        '
        'NumericUpDown22
        '
        Me.NumericUpDown22.Location = New System.Drawing.Point(107, 277)
        Me.NumericUpDown22.Name = "NumericUpDown22"
        Me.NumericUpDown22.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown22.TabIndex = 20
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(175, 202)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(58, 13)
        Me.Label130.TabIndex = 39
        Me.Label130.Text = "Agressivité"
        '
        'NumericUpDown23
        '
        Me.NumericUpDown23.Location = New System.Drawing.Point(283, 199)
        Me.NumericUpDown23.Name = "NumericUpDown23"
        Me.NumericUpDown23.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown23.TabIndex = 44
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(175, 176)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(58, 13)
        Me.Label131.TabIndex = 37
        Me.Label131.Text = "Technique"
        '
        'NumericUpDown24
        '
        Me.NumericUpDown24.Location = New System.Drawing.Point(283, 173)
        Me.NumericUpDown24.Name = "NumericUpDown24"
        Me.NumericUpDown24.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown24.TabIndex = 42
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(175, 150)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(45, 13)
        Me.Label132.TabIndex = 35
        Me.Label132.Text = "Détente"
        '
        'NumericUpDown25
        '
        Me.NumericUpDown25.Location = New System.Drawing.Point(283, 147)
        Me.NumericUpDown25.Name = "NumericUpDown25"
        Me.NumericUpDown25.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown25.TabIndex = 40
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(175, 124)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(29, 13)
        Me.Label133.TabIndex = 33
        Me.Label133.Text = "Tête"
        '
        'NumericUpDown26
        '
        Me.NumericUpDown26.Location = New System.Drawing.Point(283, 121)
        Me.NumericUpDown26.Name = "NumericUpDown26"
        Me.NumericUpDown26.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown26.TabIndex = 38
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(175, 98)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(29, 13)
        Me.Label134.TabIndex = 31
        Me.Label134.Text = "Effet"
        '
        'NumericUpDown27
        '
        Me.NumericUpDown27.Location = New System.Drawing.Point(283, 95)
        Me.NumericUpDown27.Name = "NumericUpDown27"
        Me.NumericUpDown27.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown27.TabIndex = 36
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(175, 72)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(66, 13)
        Me.Label135.TabIndex = 29
        Me.Label135.Text = "Précision CF"
        '
        'NumericUpDown28
        '
        Me.NumericUpDown28.Location = New System.Drawing.Point(283, 69)
        Me.NumericUpDown28.Name = "NumericUpDown28"
        Me.NumericUpDown28.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown28.TabIndex = 34
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(175, 46)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(73, 13)
        Me.Label136.TabIndex = 27
        Me.Label136.Text = "Technique Tir"
        '
        'NumericUpDown29
        '
        Me.NumericUpDown29.Location = New System.Drawing.Point(283, 43)
        Me.NumericUpDown29.Name = "NumericUpDown29"
        Me.NumericUpDown29.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown29.TabIndex = 32
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(175, 20)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(71, 13)
        Me.Label137.TabIndex = 25
        Me.Label137.Text = "Puissance Tir"
        '
        'NumericUpDown30
        '
        Me.NumericUpDown30.Location = New System.Drawing.Point(283, 17)
        Me.NumericUpDown30.Name = "NumericUpDown30"
        Me.NumericUpDown30.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown30.TabIndex = 30
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(7, 254)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(58, 13)
        Me.Label138.TabIndex = 19
        Me.Label138.Text = "Vit. Dribble"
        '
        'NumericUpDown31
        '
        Me.NumericUpDown31.Location = New System.Drawing.Point(107, 251)
        Me.NumericUpDown31.Name = "NumericUpDown31"
        Me.NumericUpDown31.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown31.TabIndex = 18
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(7, 228)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(68, 13)
        Me.Label139.TabIndex = 17
        Me.Label139.Text = "Préc. Dribble"
        '
        'NumericUpDown32
        '
        Me.NumericUpDown32.Location = New System.Drawing.Point(107, 225)
        Me.NumericUpDown32.Name = "NumericUpDown32"
        Me.NumericUpDown32.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown32.TabIndex = 16
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(7, 202)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(35, 13)
        Me.Label140.TabIndex = 15
        Me.Label140.Text = "Agilité"
        '
        'NumericUpDown33
        '
        Me.NumericUpDown33.Location = New System.Drawing.Point(107, 199)
        Me.NumericUpDown33.Name = "NumericUpDown33"
        Me.NumericUpDown33.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown33.TabIndex = 14
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(7, 176)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(50, 13)
        Me.Label141.TabIndex = 13
        Me.Label141.Text = "Réaction"
        '
        'NumericUpDown34
        '
        Me.NumericUpDown34.Location = New System.Drawing.Point(107, 174)
        Me.NumericUpDown34.Name = "NumericUpDown34"
        Me.NumericUpDown34.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown34.TabIndex = 12
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(7, 150)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(66, 13)
        Me.Label142.TabIndex = 11
        Me.Label142.Text = "Accélération"
        '
        'NumericUpDown35
        '
        Me.NumericUpDown35.Location = New System.Drawing.Point(107, 147)
        Me.NumericUpDown35.Name = "NumericUpDown35"
        Me.NumericUpDown35.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown35.TabIndex = 10
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(7, 124)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(64, 13)
        Me.Label143.TabIndex = 9
        Me.Label143.Text = "Vitesse Max"
        '
        'NumericUpDown36
        '
        Me.NumericUpDown36.Location = New System.Drawing.Point(107, 121)
        Me.NumericUpDown36.Name = "NumericUpDown36"
        Me.NumericUpDown36.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown36.TabIndex = 8
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(7, 98)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(81, 13)
        Me.Label144.TabIndex = 7
        Me.Label144.Text = "Cond. Physique"
        '
        'NumericUpDown37
        '
        Me.NumericUpDown37.Location = New System.Drawing.Point(107, 95)
        Me.NumericUpDown37.Name = "NumericUpDown37"
        Me.NumericUpDown37.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown37.TabIndex = 6
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(7, 72)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(47, 13)
        Me.Label145.TabIndex = 5
        Me.Label145.Text = "Equilibre"
        '
        'NumericUpDown38
        '
        Me.NumericUpDown38.Location = New System.Drawing.Point(107, 69)
        Me.NumericUpDown38.Name = "NumericUpDown38"
        Me.NumericUpDown38.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown38.TabIndex = 4
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(7, 46)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(47, 13)
        Me.Label146.TabIndex = 3
        Me.Label146.Text = "Défense"
        '
        'NumericUpDown39
        '
        Me.NumericUpDown39.Location = New System.Drawing.Point(107, 43)
        Me.NumericUpDown39.Name = "NumericUpDown39"
        Me.NumericUpDown39.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown39.TabIndex = 2
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(7, 20)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(44, 13)
        Me.Label147.TabIndex = 1
        Me.Label147.Text = "Attaque"
        '
        'NumericUpDown40
        '
        Me.NumericUpDown40.Location = New System.Drawing.Point(107, 18)
        Me.NumericUpDown40.Name = "NumericUpDown40"
        Me.NumericUpDown40.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown40.TabIndex = 0
        '
        'TabPage16
        '
        Me.TabPage16.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage16.Location = New System.Drawing.Point(4, 22)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage16.Size = New System.Drawing.Size(634, 570)
        Me.TabPage16.TabIndex = 4
        Me.TabPage16.Text = "Physique"
        '
        'TabPage17
        '
        Me.TabPage17.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage17.Controls.Add(Me.DataGridView3)
        Me.TabPage17.Controls.Add(Me.DataGridView4)
        Me.TabPage17.Controls.Add(Me.DataGridView5)
        Me.TabPage17.Location = New System.Drawing.Point(4, 22)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage17.Size = New System.Drawing.Size(634, 570)
        Me.TabPage17.TabIndex = 5
        Me.TabPage17.Text = "TabPage17"
        '
        'DataGridView3
        '
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Location = New System.Drawing.Point(7, 382)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(538, 169)
        Me.DataGridView3.TabIndex = 5
        '
        'DataGridView4
        '
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Location = New System.Drawing.Point(7, 189)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.Size = New System.Drawing.Size(538, 189)
        Me.DataGridView4.TabIndex = 4
        '
        'DataGridView5
        '
        Me.DataGridView5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView5.Location = New System.Drawing.Point(7, 7)
        Me.DataGridView5.Name = "DataGridView5"
        Me.DataGridView5.Size = New System.Drawing.Size(538, 176)
        Me.DataGridView5.TabIndex = 3
        '
        'TabPage18
        '
        Me.TabPage18.Controls.Add(Me.TabControl6)
        Me.TabPage18.ImageIndex = 1
        Me.TabPage18.Location = New System.Drawing.Point(4, 27)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage18.Size = New System.Drawing.Size(654, 603)
        Me.TabPage18.TabIndex = 1
        Me.TabPage18.Text = "Equipes"
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'TabControl6
        '
        Me.TabControl6.Controls.Add(Me.TabPage19)
        Me.TabControl6.Controls.Add(Me.TabPage20)
        Me.TabControl6.Controls.Add(Me.TabPage21)
        Me.TabControl6.Location = New System.Drawing.Point(7, 7)
        Me.TabControl6.Name = "TabControl6"
        Me.TabControl6.SelectedIndex = 0
        Me.TabControl6.Size = New System.Drawing.Size(641, 580)
        Me.TabControl6.TabIndex = 0
        '
        'TabPage19
        '
        Me.TabPage19.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage19.Controls.Add(Me.GroupBox29)
        Me.TabPage19.Controls.Add(Me.GroupBox30)
        Me.TabPage19.ImageIndex = 4
        Me.TabPage19.Location = New System.Drawing.Point(4, 22)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage19.Size = New System.Drawing.Size(633, 554)
        Me.TabPage19.TabIndex = 0
        Me.TabPage19.Text = "Infos de base"
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.ComboBox7)
        Me.GroupBox29.Controls.Add(Me.Label148)
        Me.GroupBox29.Controls.Add(Me.Label149)
        Me.GroupBox29.Controls.Add(Me.Label150)
        Me.GroupBox29.Controls.Add(Me.Label151)
        Me.GroupBox29.Controls.Add(Me.Label152)
        Me.GroupBox29.Controls.Add(Me.TextBox11)
        Me.GroupBox29.Controls.Add(Me.TextBox12)
        Me.GroupBox29.Location = New System.Drawing.Point(283, 7)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(344, 124)
        Me.GroupBox29.TabIndex = 46
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "Infos"
        '
        'ComboBox7
        '
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Location = New System.Drawing.Point(90, 93)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(54, 21)
        Me.ComboBox7.TabIndex = 52
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(7, 96)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(35, 13)
        Me.Label148.TabIndex = 51
        Me.Label148.Text = "Stade"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(89, 16)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(0, 13)
        Me.Label149.TabIndex = 49
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(7, 16)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(48, 13)
        Me.Label150.TabIndex = 48
        Me.Label150.Text = "ID Team"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(7, 70)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(60, 13)
        Me.Label151.TabIndex = 47
        Me.Label151.Text = "Abréviation"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(7, 43)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(65, 13)
        Me.Label152.TabIndex = 46
        Me.Label152.Text = "Nom Equipe"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(90, 67)
        Me.TextBox11.MaxLength = 3
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(40, 20)
        Me.TextBox11.TabIndex = 45
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(90, 40)
        Me.TextBox12.MaxLength = 29
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(244, 20)
        Me.TextBox12.TabIndex = 44
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.ListBox1)
        Me.GroupBox30.Location = New System.Drawing.Point(7, 7)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(270, 505)
        Me.GroupBox30.TabIndex = 45
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "Equipes"
        '
        'ListBox1
        '
        Me.ListBox1.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(7, 20)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(257, 472)
        Me.ListBox1.TabIndex = 37
        '
        'TabPage20
        '
        Me.TabPage20.Controls.Add(Me.DataGridView6)
        Me.TabPage20.Controls.Add(Me.DataGridView7)
        Me.TabPage20.Location = New System.Drawing.Point(4, 22)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage20.Size = New System.Drawing.Size(633, 554)
        Me.TabPage20.TabIndex = 2
        Me.TabPage20.Text = "TabPage20"
        Me.TabPage20.UseVisualStyleBackColor = True
        '
        'DataGridView6
        '
        Me.DataGridView6.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView6.Location = New System.Drawing.Point(7, 293)
        Me.DataGridView6.Name = "DataGridView6"
        Me.DataGridView6.Size = New System.Drawing.Size(518, 256)
        Me.DataGridView6.TabIndex = 3
        '
        'DataGridView7
        '
        Me.DataGridView7.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView7.Location = New System.Drawing.Point(7, 7)
        Me.DataGridView7.Name = "DataGridView7"
        Me.DataGridView7.Size = New System.Drawing.Size(518, 280)
        Me.DataGridView7.TabIndex = 2
        '
        'TabPage21
        '
        Me.TabPage21.Location = New System.Drawing.Point(4, 22)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage21.Size = New System.Drawing.Size(633, 554)
        Me.TabPage21.TabIndex = 3
        Me.TabPage21.Text = "Formation"
        Me.TabPage21.UseVisualStyleBackColor = True
        '
        'TabPage22
        '
        Me.TabPage22.Controls.Add(Me.Label153)
        Me.TabPage22.Controls.Add(Me.TextBox13)
        Me.TabPage22.Controls.Add(Me.TextBox14)
        Me.TabPage22.Controls.Add(Me.DataGridView8)
        Me.TabPage22.Controls.Add(Me.DataGridView9)
        Me.TabPage22.Controls.Add(Me.RadioButton46)
        Me.TabPage22.Controls.Add(Me.RadioButton47)
        Me.TabPage22.Controls.Add(Me.RadioButton48)
        Me.TabPage22.Controls.Add(Me.ListView3)
        Me.TabPage22.Controls.Add(Me.ComboBox8)
        Me.TabPage22.Controls.Add(Me.ComboBox9)
        Me.TabPage22.Controls.Add(Me.ListView4)
        Me.TabPage22.ImageIndex = 5
        Me.TabPage22.Location = New System.Drawing.Point(4, 27)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage22.Size = New System.Drawing.Size(654, 603)
        Me.TabPage22.TabIndex = 2
        Me.TabPage22.Text = "Transferts"
        Me.TabPage22.UseVisualStyleBackColor = True
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(7, 582)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(393, 13)
        Me.Label153.TabIndex = 24
        Me.Label153.Text = "Nota : Les transferts a partir de la liste des joueurs à gauche sont toujours en " & _
    "ajout"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(499, 96)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(100, 20)
        Me.TextBox13.TabIndex = 23
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(498, 68)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(100, 20)
        Me.TextBox14.TabIndex = 22
        '
        'DataGridView8
        '
        Me.DataGridView8.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView8.Location = New System.Drawing.Point(498, 344)
        Me.DataGridView8.Name = "DataGridView8"
        Me.DataGridView8.Size = New System.Drawing.Size(104, 150)
        Me.DataGridView8.TabIndex = 21
        '
        'DataGridView9
        '
        Me.DataGridView9.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView9.Location = New System.Drawing.Point(498, 188)
        Me.DataGridView9.Name = "DataGridView9"
        Me.DataGridView9.Size = New System.Drawing.Size(104, 150)
        Me.DataGridView9.TabIndex = 20
        '
        'RadioButton46
        '
        Me.RadioButton46.AutoSize = True
        Me.RadioButton46.ImageKey = "(aucun)"
        Me.RadioButton46.Location = New System.Drawing.Point(6, 18)
        Me.RadioButton46.Name = "RadioButton46"
        Me.RadioButton46.Size = New System.Drawing.Size(68, 17)
        Me.RadioButton46.TabIndex = 19
        Me.RadioButton46.TabStop = True
        Me.RadioButton46.Text = "Echange"
        Me.RadioButton46.UseVisualStyleBackColor = True
        '
        'RadioButton47
        '
        Me.RadioButton47.AutoSize = True
        Me.RadioButton47.Location = New System.Drawing.Point(105, 18)
        Me.RadioButton47.Name = "RadioButton47"
        Me.RadioButton47.Size = New System.Drawing.Size(49, 17)
        Me.RadioButton47.TabIndex = 18
        Me.RadioButton47.TabStop = True
        Me.RadioButton47.Text = "Ajout"
        Me.RadioButton47.UseVisualStyleBackColor = True
        '
        'RadioButton48
        '
        Me.RadioButton48.AutoSize = True
        Me.RadioButton48.Location = New System.Drawing.Point(182, 19)
        Me.RadioButton48.Name = "RadioButton48"
        Me.RadioButton48.Size = New System.Drawing.Size(73, 17)
        Me.RadioButton48.TabIndex = 17
        Me.RadioButton48.TabStop = True
        Me.RadioButton48.Text = "Remplace"
        Me.RadioButton48.UseVisualStyleBackColor = True
        '
        'ListView3
        '
        Me.ListView3.AllowDrop = True
        Me.ListView3.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9})
        Me.ListView3.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.ListView3.FullRowSelect = True
        Me.ListView3.GridLines = True
        Me.ListView3.Location = New System.Drawing.Point(258, 68)
        Me.ListView3.Name = "ListView3"
        Me.ListView3.Size = New System.Drawing.Size(234, 507)
        Me.ListView3.TabIndex = 16
        Me.ListView3.UseCompatibleStateImageBehavior = False
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.DisplayIndex = 1
        Me.ColumnHeader7.Text = "NOM"
        Me.ColumnHeader7.Width = 145
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.DisplayIndex = 2
        Me.ColumnHeader8.Text = "N°"
        Me.ColumnHeader8.Width = 40
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.DisplayIndex = 0
        Me.ColumnHeader9.Text = "POS"
        Me.ColumnHeader9.Width = 45
        '
        'ComboBox8
        '
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Location = New System.Drawing.Point(258, 41)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(233, 21)
        Me.ComboBox8.TabIndex = 15
        '
        'ComboBox9
        '
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Location = New System.Drawing.Point(6, 41)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(233, 21)
        Me.ComboBox9.TabIndex = 14
        '
        'ListView4
        '
        Me.ListView4.AllowDrop = True
        Me.ListView4.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12})
        Me.ListView4.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.ListView4.FullRowSelect = True
        Me.ListView4.GridLines = True
        Me.ListView4.Location = New System.Drawing.Point(6, 68)
        Me.ListView4.Name = "ListView4"
        Me.ListView4.Size = New System.Drawing.Size(234, 507)
        Me.ListView4.TabIndex = 13
        Me.ListView4.UseCompatibleStateImageBehavior = False
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.DisplayIndex = 1
        Me.ColumnHeader10.Text = "NOM"
        Me.ColumnHeader10.Width = 145
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.DisplayIndex = 2
        Me.ColumnHeader11.Text = "N°"
        Me.ColumnHeader11.Width = 40
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.DisplayIndex = 0
        Me.ColumnHeader12.Text = "POS"
        Me.ColumnHeader12.Width = 45
        '
        'TabPage23
        '
        Me.TabPage23.Controls.Add(Me.GroupBox31)
        Me.TabPage23.Controls.Add(Me.Button2)
        Me.TabPage23.Controls.Add(Me.NumericUpDown41)
        Me.TabPage23.Controls.Add(Me.GroupBox32)
        Me.TabPage23.Controls.Add(Me.GroupBox33)
        Me.TabPage23.Controls.Add(Me.GroupBox34)
        Me.TabPage23.ImageIndex = 2
        Me.TabPage23.Location = New System.Drawing.Point(4, 27)
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage23.Size = New System.Drawing.Size(654, 603)
        Me.TabPage23.TabIndex = 3
        Me.TabPage23.Text = "Stats"
        Me.TabPage23.UseVisualStyleBackColor = True
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.ComboBox10)
        Me.GroupBox31.Location = New System.Drawing.Point(7, 7)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(249, 56)
        Me.GroupBox31.TabIndex = 7
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "Equipe"
        '
        'ComboBox10
        '
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Location = New System.Drawing.Point(6, 20)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(237, 21)
        Me.ComboBox10.TabIndex = 1
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(351, 446)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "Accepter"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'NumericUpDown41
        '
        Me.NumericUpDown41.Location = New System.Drawing.Point(268, 449)
        Me.NumericUpDown41.Name = "NumericUpDown41"
        Me.NumericUpDown41.Size = New System.Drawing.Size(65, 20)
        Me.NumericUpDown41.TabIndex = 5
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.RadioButton49)
        Me.GroupBox32.Controls.Add(Me.RadioButton50)
        Me.GroupBox32.Controls.Add(Me.RadioButton51)
        Me.GroupBox32.Controls.Add(Me.RadioButton52)
        Me.GroupBox32.Controls.Add(Me.RadioButton53)
        Me.GroupBox32.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.GroupBox32.Location = New System.Drawing.Point(6, 428)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(250, 49)
        Me.GroupBox32.TabIndex = 4
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "Méthode"
        '
        'RadioButton49
        '
        Me.RadioButton49.AutoSize = True
        Me.RadioButton49.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadioButton49.Location = New System.Drawing.Point(182, 21)
        Me.RadioButton49.Name = "RadioButton49"
        Me.RadioButton49.Size = New System.Drawing.Size(49, 17)
        Me.RadioButton49.TabIndex = 4
        Me.RadioButton49.TabStop = True
        Me.RadioButton49.Text = "- %"
        Me.RadioButton49.UseVisualStyleBackColor = True
        '
        'RadioButton50
        '
        Me.RadioButton50.AutoSize = True
        Me.RadioButton50.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadioButton50.Location = New System.Drawing.Point(124, 21)
        Me.RadioButton50.Name = "RadioButton50"
        Me.RadioButton50.Size = New System.Drawing.Size(52, 17)
        Me.RadioButton50.TabIndex = 3
        Me.RadioButton50.TabStop = True
        Me.RadioButton50.Text = "+ %"
        Me.RadioButton50.UseVisualStyleBackColor = True
        '
        'RadioButton51
        '
        Me.RadioButton51.AutoSize = True
        Me.RadioButton51.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadioButton51.Location = New System.Drawing.Point(84, 21)
        Me.RadioButton51.Name = "RadioButton51"
        Me.RadioButton51.Size = New System.Drawing.Size(34, 17)
        Me.RadioButton51.TabIndex = 2
        Me.RadioButton51.TabStop = True
        Me.RadioButton51.Text = "="
        Me.RadioButton51.UseVisualStyleBackColor = True
        '
        'RadioButton52
        '
        Me.RadioButton52.AutoSize = True
        Me.RadioButton52.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadioButton52.Location = New System.Drawing.Point(44, 21)
        Me.RadioButton52.Name = "RadioButton52"
        Me.RadioButton52.Size = New System.Drawing.Size(34, 17)
        Me.RadioButton52.TabIndex = 1
        Me.RadioButton52.TabStop = True
        Me.RadioButton52.Text = "+"
        Me.RadioButton52.UseVisualStyleBackColor = True
        '
        'RadioButton53
        '
        Me.RadioButton53.AutoSize = True
        Me.RadioButton53.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadioButton53.Location = New System.Drawing.Point(7, 21)
        Me.RadioButton53.Name = "RadioButton53"
        Me.RadioButton53.Size = New System.Drawing.Size(31, 17)
        Me.RadioButton53.TabIndex = 0
        Me.RadioButton53.TabStop = True
        Me.RadioButton53.Text = "-"
        Me.RadioButton53.UseVisualStyleBackColor = True
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.RadioButton54)
        Me.GroupBox33.Controls.Add(Me.RadioButton55)
        Me.GroupBox33.Controls.Add(Me.RadioButton56)
        Me.GroupBox33.Controls.Add(Me.RadioButton57)
        Me.GroupBox33.Controls.Add(Me.RadioButton58)
        Me.GroupBox33.Controls.Add(Me.RadioButton59)
        Me.GroupBox33.Controls.Add(Me.RadioButton60)
        Me.GroupBox33.Controls.Add(Me.RadioButton61)
        Me.GroupBox33.Controls.Add(Me.RadioButton62)
        Me.GroupBox33.Controls.Add(Me.RadioButton63)
        Me.GroupBox33.Controls.Add(Me.RadioButton64)
        Me.GroupBox33.Controls.Add(Me.RadioButton65)
        Me.GroupBox33.Controls.Add(Me.RadioButton66)
        Me.GroupBox33.Controls.Add(Me.RadioButton67)
        Me.GroupBox33.Controls.Add(Me.RadioButton68)
        Me.GroupBox33.Controls.Add(Me.RadioButton69)
        Me.GroupBox33.Controls.Add(Me.RadioButton70)
        Me.GroupBox33.Controls.Add(Me.RadioButton71)
        Me.GroupBox33.Controls.Add(Me.RadioButton72)
        Me.GroupBox33.Controls.Add(Me.RadioButton73)
        Me.GroupBox33.Controls.Add(Me.RadioButton74)
        Me.GroupBox33.Controls.Add(Me.RadioButton75)
        Me.GroupBox33.Controls.Add(Me.RadioButton76)
        Me.GroupBox33.Controls.Add(Me.RadioButton77)
        Me.GroupBox33.Controls.Add(Me.RadioButton78)
        Me.GroupBox33.Controls.Add(Me.RadioButton79)
        Me.GroupBox33.Controls.Add(Me.RadioButton80)
        Me.GroupBox33.Location = New System.Drawing.Point(262, 84)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(291, 338)
        Me.GroupBox33.TabIndex = 3
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "Stats"
        '
        'RadioButton54
        '
        Me.RadioButton54.AutoSize = True
        Me.RadioButton54.Location = New System.Drawing.Point(146, 293)
        Me.RadioButton54.Name = "RadioButton54"
        Me.RadioButton54.Size = New System.Drawing.Size(116, 17)
        Me.RadioButton54.TabIndex = 91
        Me.RadioButton54.TabStop = True
        Me.RadioButton54.Text = "Technique Gardien"
        Me.RadioButton54.UseVisualStyleBackColor = True
        '
        'RadioButton55
        '
        Me.RadioButton55.AutoSize = True
        Me.RadioButton55.Location = New System.Drawing.Point(146, 316)
        Me.RadioButton55.Name = "RadioButton55"
        Me.RadioButton55.Size = New System.Drawing.Size(85, 17)
        Me.RadioButton55.TabIndex = 90
        Me.RadioButton55.TabStop = True
        Me.RadioButton55.Text = "Jeu d'équipe"
        Me.RadioButton55.UseVisualStyleBackColor = True
        '
        'RadioButton56
        '
        Me.RadioButton56.AutoSize = True
        Me.RadioButton56.Location = New System.Drawing.Point(146, 64)
        Me.RadioButton56.Name = "RadioButton56"
        Me.RadioButton56.Size = New System.Drawing.Size(83, 17)
        Me.RadioButton56.TabIndex = 89
        Me.RadioButton56.TabStop = True
        Me.RadioButton56.Text = "Précision Tir"
        Me.RadioButton56.UseVisualStyleBackColor = True
        '
        'RadioButton57
        '
        Me.RadioButton57.AutoSize = True
        Me.RadioButton57.Location = New System.Drawing.Point(146, 86)
        Me.RadioButton57.Name = "RadioButton57"
        Me.RadioButton57.Size = New System.Drawing.Size(89, 17)
        Me.RadioButton57.TabIndex = 88
        Me.RadioButton57.TabStop = True
        Me.RadioButton57.Text = "Puissance Tir"
        Me.RadioButton57.UseVisualStyleBackColor = True
        '
        'RadioButton58
        '
        Me.RadioButton58.AutoSize = True
        Me.RadioButton58.Location = New System.Drawing.Point(146, 109)
        Me.RadioButton58.Name = "RadioButton58"
        Me.RadioButton58.Size = New System.Drawing.Size(91, 17)
        Me.RadioButton58.TabIndex = 87
        Me.RadioButton58.TabStop = True
        Me.RadioButton58.Text = "Technique Tir"
        Me.RadioButton58.UseVisualStyleBackColor = True
        '
        'RadioButton59
        '
        Me.RadioButton59.AutoSize = True
        Me.RadioButton59.Location = New System.Drawing.Point(146, 132)
        Me.RadioButton59.Name = "RadioButton59"
        Me.RadioButton59.Size = New System.Drawing.Size(84, 17)
        Me.RadioButton59.TabIndex = 86
        Me.RadioButton59.TabStop = True
        Me.RadioButton59.Text = "Précision CF"
        Me.RadioButton59.UseVisualStyleBackColor = True
        '
        'RadioButton60
        '
        Me.RadioButton60.AutoSize = True
        Me.RadioButton60.Location = New System.Drawing.Point(146, 155)
        Me.RadioButton60.Name = "RadioButton60"
        Me.RadioButton60.Size = New System.Drawing.Size(47, 17)
        Me.RadioButton60.TabIndex = 85
        Me.RadioButton60.TabStop = True
        Me.RadioButton60.Text = "Effet"
        Me.RadioButton60.UseVisualStyleBackColor = True
        '
        'RadioButton61
        '
        Me.RadioButton61.AutoSize = True
        Me.RadioButton61.Location = New System.Drawing.Point(146, 178)
        Me.RadioButton61.Name = "RadioButton61"
        Me.RadioButton61.Size = New System.Drawing.Size(47, 17)
        Me.RadioButton61.TabIndex = 84
        Me.RadioButton61.TabStop = True
        Me.RadioButton61.Text = "Tête"
        Me.RadioButton61.UseVisualStyleBackColor = True
        '
        'RadioButton62
        '
        Me.RadioButton62.AutoSize = True
        Me.RadioButton62.Location = New System.Drawing.Point(146, 201)
        Me.RadioButton62.Name = "RadioButton62"
        Me.RadioButton62.Size = New System.Drawing.Size(63, 17)
        Me.RadioButton62.TabIndex = 83
        Me.RadioButton62.TabStop = True
        Me.RadioButton62.Text = "Détente"
        Me.RadioButton62.UseVisualStyleBackColor = True
        '
        'RadioButton63
        '
        Me.RadioButton63.AutoSize = True
        Me.RadioButton63.Location = New System.Drawing.Point(146, 224)
        Me.RadioButton63.Name = "RadioButton63"
        Me.RadioButton63.Size = New System.Drawing.Size(76, 17)
        Me.RadioButton63.TabIndex = 82
        Me.RadioButton63.TabStop = True
        Me.RadioButton63.Text = "Technique"
        Me.RadioButton63.UseVisualStyleBackColor = True
        '
        'RadioButton64
        '
        Me.RadioButton64.AutoSize = True
        Me.RadioButton64.Location = New System.Drawing.Point(146, 247)
        Me.RadioButton64.Name = "RadioButton64"
        Me.RadioButton64.Size = New System.Drawing.Size(76, 17)
        Me.RadioButton64.TabIndex = 81
        Me.RadioButton64.TabStop = True
        Me.RadioButton64.Text = "Agressivité"
        Me.RadioButton64.UseVisualStyleBackColor = True
        '
        'RadioButton65
        '
        Me.RadioButton65.AutoSize = True
        Me.RadioButton65.Location = New System.Drawing.Point(146, 270)
        Me.RadioButton65.Name = "RadioButton65"
        Me.RadioButton65.Size = New System.Drawing.Size(57, 17)
        Me.RadioButton65.TabIndex = 80
        Me.RadioButton65.TabStop = True
        Me.RadioButton65.Text = "Mental"
        Me.RadioButton65.UseVisualStyleBackColor = True
        '
        'RadioButton66
        '
        Me.RadioButton66.AutoSize = True
        Me.RadioButton66.Location = New System.Drawing.Point(6, 316)
        Me.RadioButton66.Name = "RadioButton66"
        Me.RadioButton66.Size = New System.Drawing.Size(118, 17)
        Me.RadioButton66.TabIndex = 79
        Me.RadioButton66.TabStop = True
        Me.RadioButton66.Text = "Préc Passe Longue"
        Me.RadioButton66.UseVisualStyleBackColor = True
        '
        'RadioButton67
        '
        Me.RadioButton67.AutoSize = True
        Me.RadioButton67.Location = New System.Drawing.Point(146, 42)
        Me.RadioButton67.Name = "RadioButton67"
        Me.RadioButton67.Size = New System.Drawing.Size(108, 17)
        Me.RadioButton67.TabIndex = 78
        Me.RadioButton67.TabStop = True
        Me.RadioButton67.Text = "Vit Passe Longue"
        Me.RadioButton67.UseVisualStyleBackColor = True
        '
        'RadioButton68
        '
        Me.RadioButton68.AutoSize = True
    End Sub

End Class
