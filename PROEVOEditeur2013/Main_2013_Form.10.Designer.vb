Partial Class Main_2013_Form
    Inherits PESLib.Player.FormExtended

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'RadioButton68
        '
        Me.RadioButton68.Location = New System.Drawing.Point(6, 42)
        Me.RadioButton68.Name = "RadioButton68"
        Me.RadioButton68.Size = New System.Drawing.Size(62, 17)
        Me.RadioButton68.TabIndex = 77
        Me.RadioButton68.TabStop = True
        Me.RadioButton68.Text = "Attaque"
        Me.RadioButton68.UseVisualStyleBackColor = True
        '
        'RadioButton69
        '
        Me.RadioButton69.AutoSize = True
        Me.RadioButton69.Location = New System.Drawing.Point(6, 64)
        Me.RadioButton69.Name = "RadioButton69"
        Me.RadioButton69.Size = New System.Drawing.Size(65, 17)
        Me.RadioButton69.TabIndex = 76
        Me.RadioButton69.TabStop = True
        Me.RadioButton69.Text = "Défense"
        Me.RadioButton69.UseVisualStyleBackColor = True
        '
        'RadioButton70
        '
        Me.RadioButton70.AutoSize = True
        Me.RadioButton70.Location = New System.Drawing.Point(6, 87)
        Me.RadioButton70.Name = "RadioButton70"
        Me.RadioButton70.Size = New System.Drawing.Size(65, 17)
        Me.RadioButton70.TabIndex = 75
        Me.RadioButton70.TabStop = True
        Me.RadioButton70.Text = "Equilibre"
        Me.RadioButton70.UseVisualStyleBackColor = True
        '
        'RadioButton71
        '
        Me.RadioButton71.AutoSize = True
        Me.RadioButton71.Location = New System.Drawing.Point(6, 109)
        Me.RadioButton71.Name = "RadioButton71"
        Me.RadioButton71.Size = New System.Drawing.Size(115, 17)
        Me.RadioButton71.TabIndex = 74
        Me.RadioButton71.TabStop = True
        Me.RadioButton71.Text = "Condition Physique"
        Me.RadioButton71.UseVisualStyleBackColor = True
        '
        'RadioButton72
        '
        Me.RadioButton72.AutoSize = True
        Me.RadioButton72.Location = New System.Drawing.Point(6, 132)
        Me.RadioButton72.Name = "RadioButton72"
        Me.RadioButton72.Size = New System.Drawing.Size(106, 17)
        Me.RadioButton72.TabIndex = 73
        Me.RadioButton72.TabStop = True
        Me.RadioButton72.Text = "Vitesse Maximum"
        Me.RadioButton72.UseVisualStyleBackColor = True
        '
        'RadioButton73
        '
        Me.RadioButton73.AutoSize = True
        Me.RadioButton73.Location = New System.Drawing.Point(6, 155)
        Me.RadioButton73.Name = "RadioButton73"
        Me.RadioButton73.Size = New System.Drawing.Size(84, 17)
        Me.RadioButton73.TabIndex = 72
        Me.RadioButton73.TabStop = True
        Me.RadioButton73.Text = "Accélération"
        Me.RadioButton73.UseVisualStyleBackColor = True
        '
        'RadioButton74
        '
        Me.RadioButton74.AutoSize = True
        Me.RadioButton74.Location = New System.Drawing.Point(6, 178)
        Me.RadioButton74.Name = "RadioButton74"
        Me.RadioButton74.Size = New System.Drawing.Size(68, 17)
        Me.RadioButton74.TabIndex = 71
        Me.RadioButton74.TabStop = True
        Me.RadioButton74.Text = "Réaction"
        Me.RadioButton74.UseVisualStyleBackColor = True
        '
        'RadioButton75
        '
        Me.RadioButton75.AutoSize = True
        Me.RadioButton75.Location = New System.Drawing.Point(6, 201)
        Me.RadioButton75.Name = "RadioButton75"
        Me.RadioButton75.Size = New System.Drawing.Size(53, 17)
        Me.RadioButton75.TabIndex = 70
        Me.RadioButton75.TabStop = True
        Me.RadioButton75.Text = "Agilité"
        Me.RadioButton75.UseVisualStyleBackColor = True
        '
        'RadioButton76
        '
        Me.RadioButton76.AutoSize = True
        Me.RadioButton76.Location = New System.Drawing.Point(6, 224)
        Me.RadioButton76.Name = "RadioButton76"
        Me.RadioButton76.Size = New System.Drawing.Size(104, 17)
        Me.RadioButton76.TabIndex = 69
        Me.RadioButton76.TabStop = True
        Me.RadioButton76.Text = "Précision Dribble"
        Me.RadioButton76.UseVisualStyleBackColor = True
        '
        'RadioButton77
        '
        Me.RadioButton77.AutoSize = True
        Me.RadioButton77.Location = New System.Drawing.Point(6, 247)
        Me.RadioButton77.Name = "RadioButton77"
        Me.RadioButton77.Size = New System.Drawing.Size(95, 17)
        Me.RadioButton77.TabIndex = 68
        Me.RadioButton77.TabStop = True
        Me.RadioButton77.Text = "Vitesse Dribble"
        Me.RadioButton77.UseVisualStyleBackColor = True
        '
        'RadioButton78
        '
        Me.RadioButton78.AutoSize = True
        Me.RadioButton78.Location = New System.Drawing.Point(6, 270)
        Me.RadioButton78.Name = "RadioButton78"
        Me.RadioButton78.Size = New System.Drawing.Size(113, 17)
        Me.RadioButton78.TabIndex = 67
        Me.RadioButton78.TabStop = True
        Me.RadioButton78.Text = "Préc Passe Courte"
        Me.RadioButton78.UseVisualStyleBackColor = True
        '
        'RadioButton79
        '
        Me.RadioButton79.AutoSize = True
        Me.RadioButton79.Location = New System.Drawing.Point(6, 293)
        Me.RadioButton79.Name = "RadioButton79"
        Me.RadioButton79.Size = New System.Drawing.Size(103, 17)
        Me.RadioButton79.TabIndex = 66
        Me.RadioButton79.TabStop = True
        Me.RadioButton79.Text = "Vit Passe Courte"
        Me.RadioButton79.UseVisualStyleBackColor = True
        '
        'RadioButton80
        '
        Me.RadioButton80.AutoSize = True
        Me.RadioButton80.Location = New System.Drawing.Point(6, 19)
        Me.RadioButton80.Name = "RadioButton80"
        Me.RadioButton80.Size = New System.Drawing.Size(71, 17)
        Me.RadioButton80.TabIndex = 65
        Me.RadioButton80.TabStop = True
        Me.RadioButton80.Text = "1-99 stats"
        Me.RadioButton80.UseVisualStyleBackColor = True
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.RadioButton81)
        Me.GroupBox34.Controls.Add(Me.RadioButton82)
        Me.GroupBox34.Controls.Add(Me.RadioButton83)
        Me.GroupBox34.Controls.Add(Me.RadioButton84)
        Me.GroupBox34.Controls.Add(Me.Label154)
        Me.GroupBox34.Controls.Add(Me.RadioButton85)
        Me.GroupBox34.Controls.Add(Me.RadioButton86)
        Me.GroupBox34.Controls.Add(Me.Label155)
        Me.GroupBox34.Controls.Add(Me.RadioButton87)
        Me.GroupBox34.Controls.Add(Me.RadioButton88)
        Me.GroupBox34.Controls.Add(Me.Label156)
        Me.GroupBox34.Controls.Add(Me.RadioButton89)
        Me.GroupBox34.Controls.Add(Me.Label157)
        Me.GroupBox34.Controls.Add(Me.RadioButton90)
        Me.GroupBox34.Controls.Add(Me.RadioButton91)
        Me.GroupBox34.Controls.Add(Me.RadioButton92)
        Me.GroupBox34.Controls.Add(Me.Label158)
        Me.GroupBox34.Controls.Add(Me.RadioButton93)
        Me.GroupBox34.Controls.Add(Me.Label159)
        Me.GroupBox34.Controls.Add(Me.Label160)
        Me.GroupBox34.Controls.Add(Me.Label161)
        Me.GroupBox34.Controls.Add(Me.Label162)
        Me.GroupBox34.Controls.Add(Me.Label163)
        Me.GroupBox34.Controls.Add(Me.Label164)
        Me.GroupBox34.Controls.Add(Me.Label165)
        Me.GroupBox34.Location = New System.Drawing.Point(6, 84)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(250, 338)
        Me.GroupBox34.TabIndex = 0
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "Poste"
        '
        'RadioButton81
        '
        Me.RadioButton81.AutoSize = True
        Me.RadioButton81.Location = New System.Drawing.Point(46, 42)
        Me.RadioButton81.Name = "RadioButton81"
        Me.RadioButton81.Size = New System.Drawing.Size(110, 17)
        Me.RadioButton81.TabIndex = 64
        Me.RadioButton81.TabStop = True
        Me.RadioButton81.Text = "Avant Centre (AV)"
        Me.RadioButton81.UseVisualStyleBackColor = True
        '
        'RadioButton82
        '
        Me.RadioButton82.AutoSize = True
        Me.RadioButton82.Location = New System.Drawing.Point(46, 64)
        Me.RadioButton82.Name = "RadioButton82"
        Me.RadioButton82.Size = New System.Drawing.Size(134, 17)
        Me.RadioButton82.TabIndex = 63
        Me.RadioButton82.TabStop = True
        Me.RadioButton82.Text = "Second Attaquant (SA)"
        Me.RadioButton82.UseVisualStyleBackColor = True
        '
        'RadioButton83
        '
        Me.RadioButton83.AutoSize = True
        Me.RadioButton83.Location = New System.Drawing.Point(46, 87)
        Me.RadioButton83.Name = "RadioButton83"
        Me.RadioButton83.Size = New System.Drawing.Size(68, 17)
        Me.RadioButton83.TabIndex = 62
        Me.RadioButton83.TabStop = True
        Me.RadioButton83.Text = "Aillier (AI)"
        Me.RadioButton83.UseVisualStyleBackColor = True
        '
        'RadioButton84
        '
        Me.RadioButton84.AutoSize = True
        Me.RadioButton84.Location = New System.Drawing.Point(46, 109)
        Me.RadioButton84.Name = "RadioButton84"
        Me.RadioButton84.Size = New System.Drawing.Size(117, 17)
        Me.RadioButton84.TabIndex = 61
        Me.RadioButton84.TabStop = True
        Me.RadioButton84.Text = "Milieu Offensif (MO)"
        Me.RadioButton84.UseVisualStyleBackColor = True
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(6, 295)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(22, 13)
        Me.Label154.TabIndex = 59
        Me.Label154.Text = "GK"
        '
        'RadioButton85
        '
        Me.RadioButton85.AutoSize = True
        Me.RadioButton85.Location = New System.Drawing.Point(46, 132)
        Me.RadioButton85.Name = "RadioButton85"
        Me.RadioButton85.Size = New System.Drawing.Size(111, 17)
        Me.RadioButton85.TabIndex = 8
        Me.RadioButton85.TabStop = True
        Me.RadioButton85.Text = "Milieu Latéral (ML)"
        Me.RadioButton85.UseVisualStyleBackColor = True
        '
        'RadioButton86
        '
        Me.RadioButton86.AutoSize = True
        Me.RadioButton86.Location = New System.Drawing.Point(46, 155)
        Me.RadioButton86.Name = "RadioButton86"
        Me.RadioButton86.Size = New System.Drawing.Size(113, 17)
        Me.RadioButton86.TabIndex = 7
        Me.RadioButton86.TabStop = True
        Me.RadioButton86.Text = "Milieu Central (MC)"
        Me.RadioButton86.UseVisualStyleBackColor = True
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.BackColor = System.Drawing.Color.Transparent
        Me.Label155.Location = New System.Drawing.Point(6, 272)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(32, 13)
        Me.Label155.TabIndex = 57
        Me.Label155.Text = "CWP"
        '
        'RadioButton87
        '
        Me.RadioButton87.AutoSize = True
        Me.RadioButton87.Location = New System.Drawing.Point(46, 178)
        Me.RadioButton87.Name = "RadioButton87"
        Me.RadioButton87.Size = New System.Drawing.Size(112, 17)
        Me.RadioButton87.TabIndex = 6
        Me.RadioButton87.TabStop = True
        Me.RadioButton87.Text = "Arrière Latéral (AL)"
        Me.RadioButton87.UseVisualStyleBackColor = True
        '
        'RadioButton88
        '
        Me.RadioButton88.AutoSize = True
        Me.RadioButton88.Location = New System.Drawing.Point(46, 201)
        Me.RadioButton88.Name = "RadioButton88"
        Me.RadioButton88.Size = New System.Drawing.Size(123, 17)
        Me.RadioButton88.TabIndex = 5
        Me.RadioButton88.TabStop = True
        Me.RadioButton88.Text = "Milieu Défensif (MDf)"
        Me.RadioButton88.UseVisualStyleBackColor = True
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(6, 226)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(21, 13)
        Me.Label156.TabIndex = 55
        Me.Label156.Text = "SB"
        '
        'RadioButton89
        '
        Me.RadioButton89.AutoSize = True
        Me.RadioButton89.Location = New System.Drawing.Point(46, 224)
        Me.RadioButton89.Name = "RadioButton89"
        Me.RadioButton89.Size = New System.Drawing.Size(79, 17)
        Me.RadioButton89.TabIndex = 4
        Me.RadioButton89.TabStop = True
        Me.RadioButton89.Text = "Arrière (AR)"
        Me.RadioButton89.UseVisualStyleBackColor = True
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Location = New System.Drawing.Point(6, 249)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(21, 13)
        Me.Label157.TabIndex = 56
        Me.Label157.Text = "CB"
        '
        'RadioButton90
        '
        Me.RadioButton90.AutoSize = True
        Me.RadioButton90.Location = New System.Drawing.Point(46, 247)
        Me.RadioButton90.Name = "RadioButton90"
        Me.RadioButton90.Size = New System.Drawing.Size(167, 17)
        Me.RadioButton90.TabIndex = 3
        Me.RadioButton90.TabStop = True
        Me.RadioButton90.Text = "Stoppeur Arrière Central (SAC)"
        Me.RadioButton90.UseVisualStyleBackColor = True
        '
        'RadioButton91
        '
        Me.RadioButton91.AutoSize = True
        Me.RadioButton91.Location = New System.Drawing.Point(46, 270)
        Me.RadioButton91.Name = "RadioButton91"
        Me.RadioButton91.Size = New System.Drawing.Size(152, 17)
        Me.RadioButton91.TabIndex = 2
        Me.RadioButton91.TabStop = True
        Me.RadioButton91.Text = "Libéro Arrière Central (LAC)"
        Me.RadioButton91.UseVisualStyleBackColor = True
        '
        'RadioButton92
        '
        Me.RadioButton92.AutoSize = True
        Me.RadioButton92.Location = New System.Drawing.Point(46, 293)
        Me.RadioButton92.Name = "RadioButton92"
        Me.RadioButton92.Size = New System.Drawing.Size(119, 17)
        Me.RadioButton92.TabIndex = 1
        Me.RadioButton92.TabStop = True
        Me.RadioButton92.Text = "Gardien de but (GB)"
        Me.RadioButton92.UseVisualStyleBackColor = True
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(6, 203)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(30, 13)
        Me.Label158.TabIndex = 51
        Me.Label158.Text = "DMF"
        '
        'RadioButton93
        '
        Me.RadioButton93.AutoSize = True
        Me.RadioButton93.Location = New System.Drawing.Point(46, 19)
        Me.RadioButton93.Name = "RadioButton93"
        Me.RadioButton93.Size = New System.Drawing.Size(72, 17)
        Me.RadioButton93.TabIndex = 0
        Me.RadioButton93.TabStop = True
        Me.RadioButton93.Text = "All players"
        Me.RadioButton93.UseVisualStyleBackColor = True
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(6, 44)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(20, 13)
        Me.Label159.TabIndex = 39
        Me.Label159.Text = "CF"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Location = New System.Drawing.Point(6, 180)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(25, 13)
        Me.Label160.TabIndex = 50
        Me.Label160.Text = "WB"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Location = New System.Drawing.Point(6, 66)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(21, 13)
        Me.Label161.TabIndex = 40
        Me.Label161.Text = "SS"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Location = New System.Drawing.Point(6, 89)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(24, 13)
        Me.Label162.TabIndex = 41
        Me.Label162.Text = "WF"
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Location = New System.Drawing.Point(6, 157)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(29, 13)
        Me.Label163.TabIndex = 49
        Me.Label163.Text = "CMF"
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Location = New System.Drawing.Point(6, 134)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(29, 13)
        Me.Label164.TabIndex = 48
        Me.Label164.Text = "SMF"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Location = New System.Drawing.Point(6, 111)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(29, 13)
        Me.Label165.TabIndex = 47
        Me.Label165.Text = "AMF"
        '
        'TabPage24
        '
        Me.TabPage24.ImageIndex = 6
        Me.TabPage24.Location = New System.Drawing.Point(4, 27)
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage24.Size = New System.Drawing.Size(654, 603)
        Me.TabPage24.TabIndex = 4
        Me.TabPage24.Text = "Import OF2"
        Me.TabPage24.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.TabControl7)
        Me.TabPage3.Location = New System.Drawing.Point(4, 27)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(654, 628)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "Joueurs"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabControl7
        '
        Me.TabControl7.Controls.Add(Me.TabPage9)
        Me.TabControl7.Controls.Add(Me.TabPage25)
        Me.TabControl7.Controls.Add(Me.TabPage26)
        Me.TabControl7.Location = New System.Drawing.Point(6, 6)
        Me.TabControl7.Name = "TabControl7"
        Me.TabControl7.SelectedIndex = 0
        Me.TabControl7.Size = New System.Drawing.Size(642, 626)
        Me.TabControl7.TabIndex = 18
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage9.Controls.Add(Me.Label198)
        Me.TabPage9.Controls.Add(Me.Button3)
        Me.TabPage9.Controls.Add(Me.GroupBox45)
        Me.TabPage9.Controls.Add(Me.Button4)
        Me.TabPage9.Controls.Add(Me.GroupBox46)
        Me.TabPage9.Controls.Add(Me.GroupBox47)
        Me.TabPage9.Controls.Add(Me.GroupBox48)
        Me.TabPage9.Controls.Add(Me.GroupBox49)
        Me.TabPage9.Controls.Add(Me.GroupBox54)
        Me.TabPage9.Controls.Add(Me.Label239)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(634, 600)
        Me.TabPage9.TabIndex = 0
        Me.TabPage9.Text = "Infos de Base"
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label198.Location = New System.Drawing.Point(222, 560)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(51, 13)
        Me.Label198.TabIndex = 44
        Me.Label198.Text = "Label198"
        '
        'GroupBox45
        '
        Me.GroupBox45.Controls.Add(Me.Label199)
        Me.GroupBox45.Location = New System.Drawing.Point(208, 443)
        Me.GroupBox45.Name = "GroupBox45"
        Me.GroupBox45.Size = New System.Drawing.Size(91, 90)
        Me.GroupBox45.TabIndex = 42
        Me.GroupBox45.TabStop = False
        Me.GroupBox45.Text = "Poste"
        '
        'Label199
        '
        Me.Label199.Font = New System.Drawing.Font("Verdana", 27.75!)
        Me.Label199.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label199.Location = New System.Drawing.Point(6, 28)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(79, 43)
        Me.Label199.TabIndex = 0
        Me.Label199.Text = "99"
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox46
        '
        Me.GroupBox46.Controls.Add(Me.Label200)
        Me.GroupBox46.Location = New System.Drawing.Point(208, 350)
        Me.GroupBox46.Name = "GroupBox46"
        Me.GroupBox46.Size = New System.Drawing.Size(91, 87)
        Me.GroupBox46.TabIndex = 41
        Me.GroupBox46.TabStop = False
        Me.GroupBox46.Text = "Général"
        '
        'Label200
        '
        Me.Label200.Font = New System.Drawing.Font("Verdana", 27.75!)
        Me.Label200.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label200.Location = New System.Drawing.Point(6, 27)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(79, 43)
        Me.Label200.TabIndex = 0
        Me.Label200.Text = "99"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox47
        '
        Me.GroupBox47.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox47.Controls.Add(Me.Label201)
        Me.GroupBox47.Controls.Add(Me.Label202)
        Me.GroupBox47.Location = New System.Drawing.Point(306, 458)
        Me.GroupBox47.Name = "GroupBox47"
        Me.GroupBox47.Size = New System.Drawing.Size(274, 75)
        Me.GroupBox47.TabIndex = 38
        Me.GroupBox47.TabStop = False
        Me.GroupBox47.Text = "Joue pour :"
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label201.Location = New System.Drawing.Point(7, 48)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(28, 13)
        Me.Label201.TabIndex = 1
        Me.Label201.Text = "XXX"
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label202.Location = New System.Drawing.Point(7, 21)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(28, 13)
        Me.Label202.TabIndex = 0
        Me.Label202.Text = "XXX"
        '
        'GroupBox48
        '
        Me.GroupBox48.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox48.Controls.Add(Me.NumericUpDown42)
        Me.GroupBox48.Controls.Add(Me.NumericUpDown43)
        Me.GroupBox48.Controls.Add(Me.NumericUpDown44)
        Me.GroupBox48.Controls.Add(Me.NumericUpDown45)
        Me.GroupBox48.Controls.Add(Me.NumericUpDown46)
        Me.GroupBox48.Controls.Add(Me.Label203)
        Me.GroupBox48.Controls.Add(Me.Label204)
        Me.GroupBox48.Controls.Add(Me.Label207)
        Me.GroupBox48.Controls.Add(Me.Label208)
        Me.GroupBox48.Controls.Add(Me.Label209)
        Me.GroupBox48.Controls.Add(Me.Label210)
        Me.GroupBox48.Location = New System.Drawing.Point(7, 349)
        Me.GroupBox48.Name = "GroupBox48"
        Me.GroupBox48.Size = New System.Drawing.Size(195, 184)
        Me.GroupBox48.TabIndex = 24
        Me.GroupBox48.TabStop = False
        Me.GroupBox48.Text = "Mouvement"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(128, 47)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(57, 20)
        Me.NumericUpDown1.TabIndex = 13
        '
        'NumericUpDown42
        '
        Me.NumericUpDown42.Location = New System.Drawing.Point(128, 20)
        Me.NumericUpDown42.Name = "NumericUpDown42"
        Me.NumericUpDown42.Size = New System.Drawing.Size(57, 20)
        Me.NumericUpDown42.TabIndex = 12
        '
        'NumericUpDown43
        '
        Me.NumericUpDown43.Location = New System.Drawing.Point(128, 74)
        Me.NumericUpDown43.Name = "NumericUpDown43"
        Me.NumericUpDown43.Size = New System.Drawing.Size(57, 20)
        Me.NumericUpDown43.TabIndex = 14
        '
        'NumericUpDown44
        '
        Me.NumericUpDown44.Location = New System.Drawing.Point(128, 101)
        Me.NumericUpDown44.Name = "NumericUpDown44"
        Me.NumericUpDown44.Size = New System.Drawing.Size(57, 20)
        Me.NumericUpDown44.TabIndex = 15
        '
        'NumericUpDown45
        '
        Me.NumericUpDown45.Location = New System.Drawing.Point(128, 128)
        Me.NumericUpDown45.Name = "NumericUpDown45"
        Me.NumericUpDown45.Size = New System.Drawing.Size(57, 20)
        Me.NumericUpDown45.TabIndex = 16
        '
        'NumericUpDown46
        '
        Me.NumericUpDown46.Location = New System.Drawing.Point(128, 155)
        Me.NumericUpDown46.Name = "NumericUpDown46"
        Me.NumericUpDown46.Size = New System.Drawing.Size(57, 20)
        Me.NumericUpDown46.TabIndex = 17
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label203.Location = New System.Drawing.Point(7, 103)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(68, 13)
        Me.Label203.TabIndex = 39
        Me.Label203.Text = "Dégagement"
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label204.Location = New System.Drawing.Point(7, 76)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(52, 13)
        Me.Label204.TabIndex = 37
        Me.Label204.Text = "Tir au but"
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label207.Location = New System.Drawing.Point(7, 49)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(62, 13)
        Me.Label207.TabIndex = 35
        Me.Label207.Text = "Coup Franc"
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label208.Location = New System.Drawing.Point(7, 157)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(94, 13)
        Me.Label208.TabIndex = 45
        Me.Label208.Text = "Danse après but 2"
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label209.Location = New System.Drawing.Point(7, 22)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(40, 13)
        Me.Label209.TabIndex = 33
        Me.Label209.Text = "Dribble"
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label210.Location = New System.Drawing.Point(7, 130)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(94, 13)
        Me.Label210.TabIndex = 43
        Me.Label210.Text = "Danse après but 1"
        '
        'GroupBox49
        '
        Me.GroupBox49.Controls.Add(Me.GroupBox50)
        Me.GroupBox49.Controls.Add(Me.GroupBox51)
        Me.GroupBox49.Controls.Add(Me.GroupBox52)
        Me.GroupBox49.Controls.Add(Me.GroupBox53)
        Me.GroupBox49.Controls.Add(Me.ComboBox11)
        Me.GroupBox49.Controls.Add(Me.Label223)
        Me.GroupBox49.Controls.Add(Me.ComboBox12)
        Me.GroupBox49.Controls.Add(Me.Label224)
        Me.GroupBox49.Location = New System.Drawing.Point(306, 10)
        Me.GroupBox49.Name = "GroupBox49"
        Me.GroupBox49.Size = New System.Drawing.Size(274, 442)
        Me.GroupBox49.TabIndex = 23
        Me.GroupBox49.TabStop = False
        Me.GroupBox49.Text = "Position"
        '
        'GroupBox50
        '
        Me.GroupBox50.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox50.Controls.Add(Me.Label211)
        Me.GroupBox50.Controls.Add(Me.CheckBox36)
        Me.GroupBox50.Location = New System.Drawing.Point(10, 391)
        Me.GroupBox50.Name = "GroupBox50"
        Me.GroupBox50.Size = New System.Drawing.Size(256, 41)
        Me.GroupBox50.TabIndex = 37
        Me.GroupBox50.TabStop = False
        Me.GroupBox50.Text = "Gardien"
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label211.Location = New System.Drawing.Point(7, 20)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(22, 13)
        Me.Label211.TabIndex = 31
        Me.Label211.Text = "GK"
        '
        'CheckBox36
        '
        Me.CheckBox36.AutoSize = True
        Me.CheckBox36.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox36.Location = New System.Drawing.Point(51, 18)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(121, 17)
        Me.CheckBox36.TabIndex = 30
        Me.CheckBox36.Text = "Gardien de But (GB)"
        Me.CheckBox36.UseVisualStyleBackColor = False
        '
        'GroupBox51
        '
        Me.GroupBox51.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox51.Controls.Add(Me.Label212)
        Me.GroupBox51.Controls.Add(Me.CheckBox37)
        Me.GroupBox51.Controls.Add(Me.Label213)
        Me.GroupBox51.Controls.Add(Me.Label214)
        Me.GroupBox51.Controls.Add(Me.CheckBox38)
        Me.GroupBox51.Controls.Add(Me.CheckBox39)
        Me.GroupBox51.Location = New System.Drawing.Point(10, 300)
        Me.GroupBox51.Name = "GroupBox51"
        Me.GroupBox51.Size = New System.Drawing.Size(256, 85)
        Me.GroupBox51.TabIndex = 36
        Me.GroupBox51.TabStop = False
        Me.GroupBox51.Text = "Défenseur"
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.BackColor = System.Drawing.Color.Transparent
        Me.Label212.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label212.Location = New System.Drawing.Point(7, 66)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(32, 13)
        Me.Label212.TabIndex = 35
        Me.Label212.Text = "CWP"
        '
        'CheckBox37
        '
        Me.CheckBox37.AutoSize = True
        Me.CheckBox37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox37.Location = New System.Drawing.Point(51, 65)
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Size = New System.Drawing.Size(153, 17)
        Me.CheckBox37.TabIndex = 29
        Me.CheckBox37.Text = "Libéro Arrière Central (LAC)"
        Me.CheckBox37.UseVisualStyleBackColor = True
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label213.Location = New System.Drawing.Point(7, 20)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(21, 13)
        Me.Label213.TabIndex = 31
        Me.Label213.Text = "SB"
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label214.Location = New System.Drawing.Point(7, 43)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(21, 13)
        Me.Label214.TabIndex = 33
        Me.Label214.Text = "CB"
        '
        'CheckBox38
        '
        Me.CheckBox38.AutoSize = True
        Me.CheckBox38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox38.Location = New System.Drawing.Point(51, 20)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Size = New System.Drawing.Size(80, 17)
        Me.CheckBox38.TabIndex = 27
        Me.CheckBox38.Text = "Arrière (AR)"
        Me.CheckBox38.UseVisualStyleBackColor = True
        '
        'CheckBox39
        '
        Me.CheckBox39.AutoSize = True
        Me.CheckBox39.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox39.Location = New System.Drawing.Point(51, 42)
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.Size = New System.Drawing.Size(168, 17)
        Me.CheckBox39.TabIndex = 28
        Me.CheckBox39.Text = "Stoppeur Arrière Central (SAC)"
        Me.CheckBox39.UseVisualStyleBackColor = False
        '
        'GroupBox52
        '
        Me.GroupBox52.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox52.Controls.Add(Me.Label215)
        Me.GroupBox52.Controls.Add(Me.CheckBox40)
        Me.GroupBox52.Controls.Add(Me.Label216)
        Me.GroupBox52.Controls.Add(Me.CheckBox41)
        Me.GroupBox52.Controls.Add(Me.Label217)
        Me.GroupBox52.Controls.Add(Me.CheckBox42)
        Me.GroupBox52.Controls.Add(Me.Label218)
        Me.GroupBox52.Controls.Add(Me.Label219)
        Me.GroupBox52.Controls.Add(Me.CheckBox43)
        Me.GroupBox52.Controls.Add(Me.CheckBox44)
        Me.GroupBox52.Location = New System.Drawing.Point(10, 163)
        Me.GroupBox52.Name = "GroupBox52"
        Me.GroupBox52.Size = New System.Drawing.Size(256, 132)
        Me.GroupBox52.TabIndex = 35
        Me.GroupBox52.TabStop = False
        Me.GroupBox52.Text = "Milieu"
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label215.Location = New System.Drawing.Point(7, 112)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(30, 13)
        Me.Label215.TabIndex = 39
        Me.Label215.Text = "DMF"
        '
        'CheckBox40
        '
        Me.CheckBox40.AutoSize = True
        Me.CheckBox40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox40.Location = New System.Drawing.Point(51, 111)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.Size = New System.Drawing.Size(124, 17)
        Me.CheckBox40.TabIndex = 26
        Me.CheckBox40.Text = "Milieu Défensif (MDf)"
        Me.CheckBox40.UseVisualStyleBackColor = True
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label216.Location = New System.Drawing.Point(7, 89)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(25, 13)
        Me.Label216.TabIndex = 37
        Me.Label216.Text = "WB"
        '
        'CheckBox41
        '
        Me.CheckBox41.AutoSize = True
        Me.CheckBox41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox41.Location = New System.Drawing.Point(51, 88)
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.Size = New System.Drawing.Size(113, 17)
        Me.CheckBox41.TabIndex = 25
        Me.CheckBox41.Text = "Arrière Latéral (AL)"
        Me.CheckBox41.UseVisualStyleBackColor = True
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label217.Location = New System.Drawing.Point(7, 66)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(29, 13)
        Me.Label217.TabIndex = 35
        Me.Label217.Text = "CMF"
        '
        'CheckBox42
        '
        Me.CheckBox42.AutoSize = True
        Me.CheckBox42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox42.Location = New System.Drawing.Point(51, 65)
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.Size = New System.Drawing.Size(114, 17)
        Me.CheckBox42.TabIndex = 24
        Me.CheckBox42.Text = "Milieu Central (MC)"
        Me.CheckBox42.UseVisualStyleBackColor = True
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label218.Location = New System.Drawing.Point(7, 20)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(29, 13)
        Me.Label218.TabIndex = 31
        Me.Label218.Text = "AMF"
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label219.Location = New System.Drawing.Point(7, 43)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(29, 13)
        Me.Label219.TabIndex = 33
        Me.Label219.Text = "SMF"
        '
        'CheckBox43
        '
        Me.CheckBox43.AutoSize = True
        Me.CheckBox43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox43.Location = New System.Drawing.Point(51, 20)
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.Size = New System.Drawing.Size(118, 17)
        Me.CheckBox43.TabIndex = 23
        Me.CheckBox43.Text = "Milieu Offensif (MO)"
        Me.CheckBox43.UseVisualStyleBackColor = True
        '
        'CheckBox44
        '
        Me.CheckBox44.AutoSize = True
        Me.CheckBox44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox44.Location = New System.Drawing.Point(51, 42)
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.Size = New System.Drawing.Size(112, 17)
        Me.CheckBox44.TabIndex = 24
        Me.CheckBox44.Text = "Milieu Latéral (ML)"
        Me.CheckBox44.UseVisualStyleBackColor = True
        '
        'GroupBox53
        '
        Me.GroupBox53.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox53.Controls.Add(Me.Label220)
        Me.GroupBox53.Controls.Add(Me.CheckBox45)
        Me.GroupBox53.Controls.Add(Me.Label221)
        Me.GroupBox53.Controls.Add(Me.Label222)
        Me.GroupBox53.Controls.Add(Me.CheckBox46)
        Me.GroupBox53.Controls.Add(Me.CheckBox47)
        Me.GroupBox53.Location = New System.Drawing.Point(10, 72)
        Me.GroupBox53.Name = "GroupBox53"
        Me.GroupBox53.Size = New System.Drawing.Size(256, 85)
        Me.GroupBox53.TabIndex = 34
        Me.GroupBox53.TabStop = False
        Me.GroupBox53.Text = "Attaquant"
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label220.Location = New System.Drawing.Point(7, 66)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(24, 13)
        Me.Label220.TabIndex = 35
        Me.Label220.Text = "WF"
        '
        'CheckBox45
        '
        Me.CheckBox45.AutoSize = True
        Me.CheckBox45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox45.Location = New System.Drawing.Point(51, 65)
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.Size = New System.Drawing.Size(69, 17)
        Me.CheckBox45.TabIndex = 22
        Me.CheckBox45.Text = "Aillier (AI)"
        Me.CheckBox45.UseVisualStyleBackColor = True
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label221.Location = New System.Drawing.Point(7, 20)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(20, 13)
        Me.Label221.TabIndex = 31
        Me.Label221.Text = "CF"
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label222.Location = New System.Drawing.Point(7, 43)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(21, 13)
        Me.Label222.TabIndex = 33
        Me.Label222.Text = "SS"
        '
        'CheckBox46
        '
        Me.CheckBox46.AutoSize = True
        Me.CheckBox46.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox46.Location = New System.Drawing.Point(51, 20)
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.Size = New System.Drawing.Size(111, 17)
        Me.CheckBox46.TabIndex = 20
        Me.CheckBox46.Text = "Avant Centre (AV)"
        Me.CheckBox46.UseVisualStyleBackColor = False
        '
        'CheckBox47
        '
        Me.CheckBox47.AutoSize = True
        Me.CheckBox47.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox47.Location = New System.Drawing.Point(51, 42)
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.Size = New System.Drawing.Size(135, 17)
        Me.CheckBox47.TabIndex = 21
        Me.CheckBox47.Text = "Second Attaquant (SA)"
        Me.CheckBox47.UseVisualStyleBackColor = False
        '
        'ComboBox11
        '
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {"GK", "SWP", "CB", "SB", "DMF", "WB", "CMF", "SMF", "AMF", "WF", "SS", "CF"})
        Me.ComboBox11.Location = New System.Drawing.Point(129, 42)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(137, 21)
        Me.ComboBox11.TabIndex = 19
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label223.Location = New System.Drawing.Point(7, 46)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(99, 13)
        Me.Label223.TabIndex = 29
        Me.Label223.Text = "Position enregistrée"
        '
        'ComboBox12
        '
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Items.AddRange(New Object() {"Right", "Left", "Both", "N/A"})
        Me.ComboBox12.Location = New System.Drawing.Point(129, 15)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(137, 21)
        Me.ComboBox12.TabIndex = 18
        '
        'Label224
        '
        Me.Label224.AutoSize = True
        Me.Label224.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label224.Location = New System.Drawing.Point(7, 18)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(65, 13)
        Me.Label224.TabIndex = 27
        Me.Label224.Text = "Côté préféré"
        '
        'GroupBox54
        '
        Me.GroupBox54.Controls.Add(Me.Label225)
        Me.GroupBox54.Controls.Add(Me.NumericUpDown47)
        Me.GroupBox54.Controls.Add(Me.NumericUpDown48)
        Me.GroupBox54.Controls.Add(Me.NumericUpDown49)
        Me.GroupBox54.Controls.Add(Me.NumericUpDown50)
        Me.GroupBox54.Controls.Add(Me.ComboBox13)
        Me.GroupBox54.Controls.Add(Me.Label226)
        Me.GroupBox54.Controls.Add(Me.TextBox1)
        Me.GroupBox54.Controls.Add(Me.Label227)
        Me.GroupBox54.Controls.Add(Me.ComboBox14)
        Me.GroupBox54.Controls.Add(Me.Label228)
        Me.GroupBox54.Controls.Add(Me.Label229)
        Me.GroupBox54.Controls.Add(Me.Label230)
        Me.GroupBox54.Controls.Add(Me.TextBox2)
        Me.GroupBox54.Controls.Add(Me.ComboBox15)
        Me.GroupBox54.Controls.Add(Me.Label231)
        Me.GroupBox54.Controls.Add(Me.Label232)
        Me.GroupBox54.Controls.Add(Me.TextBox3)
        Me.GroupBox54.Controls.Add(Me.Label233)
        Me.GroupBox54.Controls.Add(Me.Label234)
        Me.GroupBox54.Controls.Add(Me.Label235)
        Me.GroupBox54.Controls.Add(Me.Label236)
        Me.GroupBox54.Controls.Add(Me.TextBox4)
        Me.GroupBox54.Controls.Add(Me.Label237)
        Me.GroupBox54.Controls.Add(Me.Label238)
        Me.GroupBox54.Location = New System.Drawing.Point(7, 10)
        Me.GroupBox54.Name = "GroupBox54"
        Me.GroupBox54.Size = New System.Drawing.Size(292, 333)
        Me.GroupBox54.TabIndex = 22
        Me.GroupBox54.TabStop = False
        Me.GroupBox54.Text = "Info Générale"
        '
        'Label225
        '
        Me.Label225.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label225.Location = New System.Drawing.Point(187, 174)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(64, 64)
        Me.Label225.TabIndex = 2
        '
        'NumericUpDown47
        '
        Me.NumericUpDown47.Location = New System.Drawing.Point(93, 200)
        Me.NumericUpDown47.Name = "NumericUpDown47"
        Me.NumericUpDown47.Size = New System.Drawing.Size(57, 20)
        Me.NumericUpDown47.TabIndex = 7
        '
        'NumericUpDown48
        '
        Me.NumericUpDown48.Location = New System.Drawing.Point(93, 226)
        Me.NumericUpDown48.Name = "NumericUpDown48"
        Me.NumericUpDown48.Size = New System.Drawing.Size(57, 20)
        Me.NumericUpDown48.TabIndex = 8
        '
        'NumericUpDown49
        '
        Me.NumericUpDown49.Location = New System.Drawing.Point(93, 174)
        Me.NumericUpDown49.Name = "NumericUpDown49"
        Me.NumericUpDown49.Size = New System.Drawing.Size(57, 20)
        Me.NumericUpDown49.TabIndex = 6
        '
        'NumericUpDown50
        '
        Me.NumericUpDown50.Location = New System.Drawing.Point(128, 121)
        Me.NumericUpDown50.Name = "NumericUpDown50"
        Me.NumericUpDown50.Size = New System.Drawing.Size(45, 20)
        Me.NumericUpDown50.TabIndex = 4
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.BackColor = System.Drawing.Color.Transparent
        Me.Label226.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label226.Location = New System.Drawing.Point(7, 308)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(103, 13)
        Me.Label226.TabIndex = 63
        Me.Label226.Text = "Type de progression"
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(132, 305)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(131, 20)
        Me.TextBox1.TabIndex = 11
        Me.TextBox1.Text = "Non disponible"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label227.Location = New System.Drawing.Point(7, 281)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(101, 13)
        Me.Label227.TabIndex = 61
        Me.Label227.Text = "Fréquence Blessure"
        '
        'ComboBox14
        '
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {"Right", "Left"})
        Me.ComboBox14.Location = New System.Drawing.Point(93, 251)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(98, 21)
        Me.ComboBox14.TabIndex = 9
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label228.Location = New System.Drawing.Point(7, 254)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(49, 13)
        Me.Label228.TabIndex = 31
        Me.Label228.Text = "Pied Fort"
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label229.Location = New System.Drawing.Point(8, 124)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(97, 13)
        Me.Label229.TabIndex = 29
        Me.Label229.Text = "Espacement lettres"
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label230.Location = New System.Drawing.Point(7, 98)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(68, 13)
        Me.Label230.TabIndex = 27
        Me.Label230.Text = "Commentaire"
        '
        'TextBox2
        '
        Me.TextBox2.Enabled = False
        Me.TextBox2.Location = New System.Drawing.Point(93, 94)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(191, 20)
        Me.TextBox2.TabIndex = 3
        Me.TextBox2.Text = "Non disponible"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBox15
        '
        Me.ComboBox15.FormattingEnabled = True
    End Sub

End Class
