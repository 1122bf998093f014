Partial Class Main_2013_Form
    Inherits PESLib.Player.FormExtended

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main_2013_Form))
        Me.ComboBox15.Items.AddRange(New Object() {"AUSTRIA", _
                                                   "BELGIUM", _
                                                   "BULGARIA", _
                                                   "CROATIA", _
                                                   "CZECH", _
                                                   "DENMARK", _
                                                   "ENGLAND", _
                                                   "FINLAND", _
                                                   "FRANCE", _
                                                   "GERMANY", _
                                                   "GREECE", _
                                                   "HUNGARY", _
                                                   "IRELAND", _
                                                   "ISRAEL", _
                                                   "ITALY", _
                                                   "NETHERLANDS", _
                                                   "NORTHERN IRELAND", _
                                                   "NORWAY", _
                                                   "POLAND", _
                                                   "PORTUGAL", _
                                                   "ROMANIA", _
                                                   "RUSSIA", _
                                                   "SCOTLAND", _
                                                   "SERBIA", _
                                                   "SLOVAKIA", _
                                                   "SLOVENIA", _
                                                   "SPAIN", _
                                                   "SWEDEN", _
                                                   "SWITZERLAND", _
                                                   "TURKEY", _
                                                   "UKRAINE", _
                                                   "WALES", _
                                                   "ANGOLA", _
                                                   "CAMEROON", _
                                                   "COTE D'IVOIRE", _
                                                   "GHANA", _
                                                   "NIGERIA", _
                                                   "SOUTH AFRICA", _
                                                   "TOGO", _
                                                   "TUNISIA", _
                                                   "COSTA RICA", _
                                                   "MEXICO", _
                                                   "TRINIDAD AND TOBAGO", _
                                                   "UNITED STATES", _
                                                   "ARGENTINA", _
                                                   "BRAZIL", _
                                                   "CHILE", _
                                                   "COLOMBIA", _
                                                   "ECUADOR", _
                                                   "PARAGUAY", _
                                                   "PERU", _
                                                   "URUGUAY", _
                                                   "AUSTRALIA", _
                                                   "IRAN", _
                                                   "JAPAN", _
                                                   "SAUDI ARABIA", _
                                                   "SOUTH KOREA", _
                                                   "ALBANIA", _
                                                   "ARMENIA", _
                                                   "AZERBAIJAN", _
                                                   "BELARUS", _
                                                   "BOSNIA AND HERZEGOVINA", _
                                                   "CYPRUS", _
                                                   "ESTONIA", _
                                                   "FAROE ISLANDS", _
                                                   "GEORGIA", _
                                                   "ICELAND", _
                                                   "LIECHTENSTEIN", _
                                                   "LUXEMBOURG", _
                                                   "MACEDONIA", _
                                                   "MOLDOVA", _
                                                   "MONTENEGRO", _
                                                   "ALGERIA", _
                                                   "BENIN", _
                                                   "BURKINA FASO", _
                                                   "BURUNDI", _
                                                   "CAPE VERDE", _
                                                   "CONGO", _
                                                   "DR CONGO", _
                                                   "EGYPT", _
                                                   "EQUATORIAL GUINEA", _
                                                   "GABON", _
                                                   "GAMBIA", _
                                                   "GUINEA", _
                                                   "KENYA", _
                                                   "LIBERIA", _
                                                   "MALI", _
                                                   "MOROCCO", _
                                                   "RWANDA", _
                                                   "SENEGAL", _
                                                   "SIERRA LEONE", _
                                                   "ZAMBIA", _
                                                   "ZIMBABWE", _
                                                   "CANADA", _
                                                   "GRENADA", _
                                                   "HONDURAS", _
                                                   "JAMAICA", _
                                                   "MARTINIQUE", _
                                                   "NETHERLANDS ANTILLES", _
                                                   "VENEZUELA", _
                                                   "CHINA", _
                                                   "OMAN", _
                                                   "QATAR", _
                                                   "UZBEKISTAN", _
                                                   "NEW ZEALAND", _
                                                   "NATION FREE"})
        Me.ComboBox15.Location = New System.Drawing.Point(93, 146)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(191, 21)
        Me.ComboBox15.TabIndex = 5
        Me.Label231.AutoSize = True
        Me.Label231.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label231.Location = New System.Drawing.Point(8, 150)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(57, 13)
        Me.Label231.TabIndex = 25
        Me.Label231.Text = "Nationalité"
        Me.Label232.AutoSize = True
        Me.Label232.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label232.Location = New System.Drawing.Point(7, 72)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(64, 13)
        Me.Label232.TabIndex = 24
        Me.Label232.Text = "Nom au dos"
        Me.TextBox3.Location = New System.Drawing.Point(93, 68)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(191, 20)
        Me.TextBox3.TabIndex = 2
        Me.Label233.AutoSize = True
        Me.Label233.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label233.Location = New System.Drawing.Point(8, 228)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(33, 13)
        Me.Label233.TabIndex = 21
        Me.Label233.Text = "Poids"
        Me.Label234.AutoSize = True
        Me.Label234.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label234.Location = New System.Drawing.Point(78, 16)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(0, 13)
        Me.Label234.TabIndex = 20
        Me.Label235.AutoSize = True
        Me.Label235.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label235.Location = New System.Drawing.Point(7, 16)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(53, 13)
        Me.Label235.TabIndex = 19
        Me.Label235.Text = "ID Joueur"
        Me.Label236.AutoSize = True
        Me.Label236.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label236.Location = New System.Drawing.Point(7, 46)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(29, 13)
        Me.Label236.TabIndex = 18
        Me.Label236.Text = "Nom"
        Me.TextBox4.Location = New System.Drawing.Point(93, 42)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(191, 20)
        Me.TextBox4.TabIndex = 1
        Me.Label237.AutoSize = True
        Me.Label237.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label237.Location = New System.Drawing.Point(9, 202)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(32, 13)
        Me.Label237.TabIndex = 15
        Me.Label237.Text = "Taille"
        Me.Label238.AutoSize = True
        Me.Label238.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label238.Location = New System.Drawing.Point(9, 176)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(26, 13)
        Me.Label238.TabIndex = 14
        Me.Label238.Text = "Age"
        Me.Label239.AutoSize = True
        Me.Label239.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label239.Location = New System.Drawing.Point(259, -13)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(0, 13)
        Me.Label239.TabIndex = 19
        Me.TabPage25.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage25.Controls.Add(Me.Button5)
        Me.TabPage25.Controls.Add(Me.Button6)
        Me.TabPage25.Controls.Add(Me.Button7)
        Me.TabPage25.Controls.Add(Me.Button8)
        Me.TabPage25.Controls.Add(Me.Button9)
        Me.TabPage25.Controls.Add(Me.Button10)
        Me.TabPage25.Controls.Add(Me.Button11)
        Me.TabPage25.Controls.Add(Me.PictureBox5)
        Me.TabPage25.Controls.Add(Me.GroupBox55)
        Me.TabPage25.Controls.Add(Me.GroupBox56)
        Me.TabPage25.Location = New System.Drawing.Point(4, 22)
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage25.Size = New System.Drawing.Size(634, 600)
        Me.TabPage25.TabIndex = 1
        Me.TabPage25.Text = "Caractéristiques"
        Me.Button6.BackColor = System.Drawing.Color.Cyan
        Me.Button6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button6.Location = New System.Drawing.Point(65, 427)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(50, 23)
        Me.Button6.TabIndex = 32
        Me.Button6.Text = "-5%"
        Me.Button6.UseVisualStyleBackColor = False
        Me.Button7.BackColor = System.Drawing.Color.Lime
        Me.Button7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button7.Location = New System.Drawing.Point(121, 427)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(50, 23)
        Me.Button7.TabIndex = 31
        Me.Button7.Text = "-2%"
        Me.Button7.UseVisualStyleBackColor = False
        Me.Button8.BackColor = System.Drawing.Color.Yellow
        Me.Button8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button8.Location = New System.Drawing.Point(177, 427)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(50, 23)
        Me.Button8.TabIndex = 30
        Me.Button8.Text = "+2%"
        Me.Button8.UseVisualStyleBackColor = False
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button9.Location = New System.Drawing.Point(233, 427)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(50, 23)
        Me.Button9.TabIndex = 29
        Me.Button9.Text = "+5%"
        Me.Button9.UseVisualStyleBackColor = False
        Me.Button10.BackColor = System.Drawing.Color.Red
        Me.Button10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button10.Location = New System.Drawing.Point(289, 427)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(57, 23)
        Me.Button10.TabIndex = 28
        Me.Button10.Text = "+10%"
        Me.Button10.UseVisualStyleBackColor = False
        Me.Button11.BackColor = System.Drawing.Color.Blue
        Me.Button11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button11.Location = New System.Drawing.Point(7, 427)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(52, 23)
        Me.Button11.TabIndex = 27
        Me.Button11.Text = "-10%"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox5.Location = New System.Drawing.Point(3, 459)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(339, 130)
        Me.PictureBox5.TabIndex = 26
        Me.PictureBox5.TabStop = False
        Me.GroupBox55.Controls.Add(Me.Label240)
        Me.GroupBox55.Controls.Add(Me.Label241)
        Me.GroupBox55.Controls.Add(Me.Label242)
        Me.GroupBox55.Controls.Add(Me.Label243)
        Me.GroupBox55.Controls.Add(Me.Label244)
        Me.GroupBox55.Controls.Add(Me.Label245)
        Me.GroupBox55.Controls.Add(Me.Label246)
        Me.GroupBox55.Controls.Add(Me.Label247)
        Me.GroupBox55.Controls.Add(Me.Label248)
        Me.GroupBox55.Controls.Add(Me.Label249)
        Me.GroupBox55.Controls.Add(Me.Label250)
        Me.GroupBox55.Controls.Add(Me.Label251)
        Me.GroupBox55.Controls.Add(Me.Label252)
        Me.GroupBox55.Controls.Add(Me.Label253)
        Me.GroupBox55.Controls.Add(Me.Label254)
        Me.GroupBox55.Controls.Add(Me.Label255)
        Me.GroupBox55.Controls.Add(Me.Label256)
        Me.GroupBox55.Controls.Add(Me.Label257)
        Me.GroupBox55.Controls.Add(Me.Label258)
        Me.GroupBox55.Controls.Add(Me.Label259)
        Me.GroupBox55.Controls.Add(Me.Label260)
        Me.GroupBox55.Controls.Add(Me.Label261)
        Me.GroupBox55.Controls.Add(Me.Label262)
        Me.GroupBox55.Controls.Add(Me.CheckBox48)
        Me.GroupBox55.Controls.Add(Me.CheckBox49)
        Me.GroupBox55.Controls.Add(Me.CheckBox50)
        Me.GroupBox55.Controls.Add(Me.CheckBox51)
        Me.GroupBox55.Controls.Add(Me.CheckBox52)
        Me.GroupBox55.Controls.Add(Me.CheckBox53)
        Me.GroupBox55.Controls.Add(Me.CheckBox54)
        Me.GroupBox55.Controls.Add(Me.CheckBox55)
        Me.GroupBox55.Controls.Add(Me.CheckBox56)
        Me.GroupBox55.Controls.Add(Me.CheckBox57)
        Me.GroupBox55.Controls.Add(Me.CheckBox58)
        Me.GroupBox55.Controls.Add(Me.CheckBox59)
        Me.GroupBox55.Controls.Add(Me.CheckBox60)
        Me.GroupBox55.Controls.Add(Me.CheckBox61)
        Me.GroupBox55.Controls.Add(Me.CheckBox62)
        Me.GroupBox55.Controls.Add(Me.CheckBox63)
        Me.GroupBox55.Controls.Add(Me.CheckBox64)
        Me.GroupBox55.Controls.Add(Me.CheckBox65)
        Me.GroupBox55.Controls.Add(Me.CheckBox66)
        Me.GroupBox55.Controls.Add(Me.CheckBox67)
        Me.GroupBox55.Controls.Add(Me.CheckBox68)
        Me.GroupBox55.Controls.Add(Me.CheckBox69)
        Me.GroupBox55.Controls.Add(Me.CheckBox70)
        Me.GroupBox55.Location = New System.Drawing.Point(353, 7)
        Me.GroupBox55.Name = "GroupBox55"
        Me.GroupBox55.Size = New System.Drawing.Size(230, 548)
        Me.GroupBox55.TabIndex = 25
        Me.GroupBox55.TabStop = False
        Me.GroupBox55.Text = "Capacités Spéciales"
        Me.Label240.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label240.Location = New System.Drawing.Point(188, 525)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(20, 20)
        Me.Label240.TabIndex = 45
        Me.Label241.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label241.Location = New System.Drawing.Point(188, 504)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(20, 20)
        Me.Label241.TabIndex = 44
        Me.Label242.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label242.Location = New System.Drawing.Point(188, 481)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(20, 20)
        Me.Label242.TabIndex = 43
        Me.Label243.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label243.Location = New System.Drawing.Point(188, 456)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(20, 20)
        Me.Label243.TabIndex = 42
        Me.Label244.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label244.Location = New System.Drawing.Point(188, 435)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(20, 20)
        Me.Label244.TabIndex = 41
        Me.Label245.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label245.Location = New System.Drawing.Point(188, 410)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(20, 20)
        Me.Label245.TabIndex = 40
        Me.Label246.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label246.Location = New System.Drawing.Point(188, 387)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(20, 20)
        Me.Label246.TabIndex = 39
        Me.Label247.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label247.Location = New System.Drawing.Point(188, 368)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(20, 20)
        Me.Label247.TabIndex = 38
        Me.Label248.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label248.Location = New System.Drawing.Point(188, 343)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(20, 20)
        Me.Label248.TabIndex = 37
        Me.Label249.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label249.Location = New System.Drawing.Point(188, 320)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(20, 20)
        Me.Label249.TabIndex = 36
        Me.Label250.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label250.Location = New System.Drawing.Point(188, 295)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(20, 20)
        Me.Label250.TabIndex = 35
        Me.Label251.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label251.Location = New System.Drawing.Point(188, 274)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(20, 20)
        Me.Label251.TabIndex = 34
        Me.Label252.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label252.Location = New System.Drawing.Point(188, 249)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(20, 20)
        Me.Label252.TabIndex = 33
        Me.Label253.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label253.Location = New System.Drawing.Point(188, 226)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(20, 20)
        Me.Label253.TabIndex = 32
        Me.Label254.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label254.Location = New System.Drawing.Point(188, 201)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(20, 20)
        Me.Label254.TabIndex = 31
        Me.Label255.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label255.Location = New System.Drawing.Point(188, 180)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(20, 20)
        Me.Label255.TabIndex = 30
        Me.Label256.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label256.Location = New System.Drawing.Point(188, 155)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(20, 20)
        Me.Label256.TabIndex = 29
        Me.Label257.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label257.Location = New System.Drawing.Point(188, 132)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(20, 20)
        Me.Label257.TabIndex = 28
        Me.Label258.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label258.Location = New System.Drawing.Point(188, 107)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(20, 20)
        Me.Label258.TabIndex = 27
        Me.Label259.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label259.Location = New System.Drawing.Point(188, 86)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(20, 20)
        Me.Label259.TabIndex = 26
        Me.Label260.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label260.Location = New System.Drawing.Point(188, 61)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(20, 20)
        Me.Label260.TabIndex = 25
        Me.Label261.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label261.Location = New System.Drawing.Point(188, 38)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(20, 20)
        Me.Label261.TabIndex = 24
        Me.Label262.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label262.Location = New System.Drawing.Point(188, 14)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(20, 20)
        Me.Label262.TabIndex = 23
        Me.CheckBox48.AutoSize = True
        Me.CheckBox48.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox48.Location = New System.Drawing.Point(7, 524)
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.Size = New System.Drawing.Size(102, 17)
        Me.CheckBox48.TabIndex = 22
        Me.CheckBox48.Text = "Touche Longue"
        Me.CheckBox48.UseVisualStyleBackColor = True
        Me.CheckBox49.AutoSize = True
        Me.CheckBox49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox49.Location = New System.Drawing.Point(7, 501)
        Me.CheckBox49.Name = "CheckBox49"
        Me.CheckBox49.Size = New System.Drawing.Size(95, 17)
        Me.CheckBox49.TabIndex = 21
        Me.CheckBox49.Text = "Gardien 1 vs 1"
        Me.CheckBox49.UseVisualStyleBackColor = True
        Me.CheckBox50.AutoSize = True
        Me.CheckBox50.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox50.Location = New System.Drawing.Point(7, 478)
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.Size = New System.Drawing.Size(118, 17)
        Me.CheckBox50.TabIndex = 20
        Me.CheckBox50.Text = "Gardien sur Penalty"
        Me.CheckBox50.UseVisualStyleBackColor = True
        Me.CheckBox51.AutoSize = True
        Me.CheckBox51.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox51.Location = New System.Drawing.Point(7, 455)
        Me.CheckBox51.Name = "CheckBox51"
        Me.CheckBox51.Size = New System.Drawing.Size(110, 17)
        Me.CheckBox51.TabIndex = 19
        Me.CheckBox51.Text = "Défense en Ligne"
        Me.CheckBox51.UseVisualStyleBackColor = True
        Me.CheckBox52.AutoSize = True
        Me.CheckBox52.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox52.Location = New System.Drawing.Point(7, 432)
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.Size = New System.Drawing.Size(78, 17)
        Me.CheckBox52.TabIndex = 18
        Me.CheckBox52.Text = "Couverture"
        Me.CheckBox52.UseVisualStyleBackColor = True
        Me.CheckBox53.AutoSize = True
        Me.CheckBox53.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox53.Location = New System.Drawing.Point(7, 410)
        Me.CheckBox53.Name = "CheckBox53"
        Me.CheckBox53.Size = New System.Drawing.Size(84, 17)
        Me.CheckBox53.TabIndex = 17
        Me.CheckBox53.Text = "Tacle Glissé"
        Me.CheckBox53.UseVisualStyleBackColor = True
        Me.CheckBox54.AutoSize = True
        Me.CheckBox54.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox54.Location = New System.Drawing.Point(7, 386)
        Me.CheckBox54.Name = "CheckBox54"
        Me.CheckBox54.Size = New System.Drawing.Size(74, 17)
        Me.CheckBox54.TabIndex = 16
        Me.CheckBox54.Text = "Marquage"
        Me.CheckBox54.UseVisualStyleBackColor = True
        Me.CheckBox55.AutoSize = True
        Me.CheckBox55.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox55.Location = New System.Drawing.Point(7, 363)
        Me.CheckBox55.Name = "CheckBox55"
        Me.CheckBox55.Size = New System.Drawing.Size(67, 17)
        Me.CheckBox55.TabIndex = 15
        Me.CheckBox55.Text = "Extérieur"
        Me.CheckBox55.UseVisualStyleBackColor = True
        Me.CheckBox56.AutoSize = True
        Me.CheckBox56.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox56.Location = New System.Drawing.Point(7, 340)
        Me.CheckBox56.Name = "CheckBox56"
        Me.CheckBox56.Size = New System.Drawing.Size(121, 17)
        Me.CheckBox56.TabIndex = 14
        Me.CheckBox56.Text = "Passe sans contrôle"
        Me.CheckBox56.UseVisualStyleBackColor = True
        Me.CheckBox57.AutoSize = True
        Me.CheckBox57.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox57.Location = New System.Drawing.Point(7, 317)
        Me.CheckBox57.Name = "CheckBox57"
        Me.CheckBox57.Size = New System.Drawing.Size(76, 17)
        Me.CheckBox57.TabIndex = 13
        Me.CheckBox57.Text = "Tir Penalty"
        Me.CheckBox57.UseVisualStyleBackColor = True
        Me.CheckBox58.AutoSize = True
        Me.CheckBox58.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox58.Location = New System.Drawing.Point(7, 294)
        Me.CheckBox58.Name = "CheckBox58"
        Me.CheckBox58.Size = New System.Drawing.Size(57, 17)
        Me.CheckBox58.TabIndex = 12
        Me.CheckBox58.Text = "Centre"
        Me.CheckBox58.UseVisualStyleBackColor = True
        Me.CheckBox59.AutoSize = True
        Me.CheckBox59.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox59.Location = New System.Drawing.Point(7, 271)
        Me.CheckBox59.Name = "CheckBox59"
        Me.CheckBox59.Size = New System.Drawing.Size(48, 17)
        Me.CheckBox59.TabIndex = 11
        Me.CheckBox59.Text = "Côté"
        Me.CheckBox59.UseVisualStyleBackColor = True
        Me.CheckBox60.AutoSize = True
        Me.CheckBox60.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox60.Location = New System.Drawing.Point(7, 248)
        Me.CheckBox60.Name = "CheckBox60"
        Me.CheckBox60.Size = New System.Drawing.Size(86, 17)
        Me.CheckBox60.TabIndex = 10
        Me.CheckBox60.Text = "Tir au centre"
        Me.CheckBox60.UseVisualStyleBackColor = True
        Me.CheckBox61.AutoSize = True
        Me.CheckBox61.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox61.Location = New System.Drawing.Point(7, 225)
        Me.CheckBox61.Name = "CheckBox61"
        Me.CheckBox61.Size = New System.Drawing.Size(57, 17)
        Me.CheckBox61.TabIndex = 9
        Me.CheckBox61.Text = "Lignes"
        Me.CheckBox61.UseVisualStyleBackColor = True
        Me.CheckBox62.AutoSize = True
        Me.CheckBox62.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox62.Location = New System.Drawing.Point(7, 202)
        Me.CheckBox62.Name = "CheckBox62"
        Me.CheckBox62.Size = New System.Drawing.Size(105, 17)
        Me.CheckBox62.TabIndex = 8
        Me.CheckBox62.Text = "Joueur de pointe"
        Me.CheckBox62.UseVisualStyleBackColor = True
        Me.CheckBox63.AutoSize = True
        Me.CheckBox63.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox63.Location = New System.Drawing.Point(7, 179)
        Me.CheckBox63.Name = "CheckBox63"
        Me.CheckBox63.Size = New System.Drawing.Size(89, 17)
        Me.CheckBox63.TabIndex = 7
        Me.CheckBox63.Text = "Buteur 1 vs 1"
        Me.CheckBox63.UseVisualStyleBackColor = True
        Me.CheckBox64.AutoSize = True
        Me.CheckBox64.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox64.Location = New System.Drawing.Point(7, 156)
        Me.CheckBox64.Name = "CheckBox64"
        Me.CheckBox64.Size = New System.Drawing.Size(57, 17)
        Me.CheckBox64.TabIndex = 6
        Me.CheckBox64.Text = "Buteur"
        Me.CheckBox64.UseVisualStyleBackColor = True
        Me.CheckBox65.AutoSize = True
        Me.CheckBox65.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox65.Location = New System.Drawing.Point(7, 133)
        Me.CheckBox65.Name = "CheckBox65"
        Me.CheckBox65.Size = New System.Drawing.Size(64, 17)
        Me.CheckBox65.TabIndex = 5
        Me.CheckBox65.Text = "Passeur"
        Me.CheckBox65.UseVisualStyleBackColor = True
        Me.CheckBox66.AutoSize = True
        Me.CheckBox66.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox66.Location = New System.Drawing.Point(7, 110)
        Me.CheckBox66.Name = "CheckBox66"
        Me.CheckBox66.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox66.TabIndex = 4
        Me.CheckBox66.Text = "Leader"
        Me.CheckBox66.UseVisualStyleBackColor = True
        Me.CheckBox67.AutoSize = True
        Me.CheckBox67.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox67.Location = New System.Drawing.Point(7, 87)
        Me.CheckBox67.Name = "CheckBox67"
        Me.CheckBox67.Size = New System.Drawing.Size(62, 17)
        Me.CheckBox67.TabIndex = 3
        Me.CheckBox67.Text = "Réflexe"
        Me.CheckBox67.UseVisualStyleBackColor = True
        Me.CheckBox68.AutoSize = True
        Me.CheckBox68.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox68.Location = New System.Drawing.Point(7, 64)
        Me.CheckBox68.Name = "CheckBox68"
        Me.CheckBox68.Size = New System.Drawing.Size(76, 17)
        Me.CheckBox68.TabIndex = 2
        Me.CheckBox68.Text = "Placement"
        Me.CheckBox68.UseVisualStyleBackColor = True
        Me.CheckBox69.AutoSize = True
        Me.CheckBox69.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox69.Location = New System.Drawing.Point(7, 41)
        Me.CheckBox69.Name = "CheckBox69"
        Me.CheckBox69.Size = New System.Drawing.Size(149, 17)
        Me.CheckBox69.TabIndex = 1
        Me.CheckBox69.Text = "Garder le ballon en dribble"
        Me.CheckBox69.UseVisualStyleBackColor = True
        Me.CheckBox70.AutoSize = True
        Me.CheckBox70.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox70.Location = New System.Drawing.Point(7, 18)
        Me.CheckBox70.Name = "CheckBox70"
        Me.CheckBox70.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox70.TabIndex = 0
        Me.CheckBox70.Text = "Dribble"
        Me.CheckBox70.UseVisualStyleBackColor = True
        Me.GroupBox56.Controls.Add(Me.Label263)
        Me.GroupBox56.Controls.Add(Me.NumericUpDown51)
        Me.GroupBox56.Controls.Add(Me.Label264)
        Me.GroupBox56.Controls.Add(Me.NumericUpDown52)
        Me.GroupBox56.Controls.Add(Me.Label265)
        Me.GroupBox56.Controls.Add(Me.NumericUpDown53)
        Me.GroupBox56.Controls.Add(Me.Label266)
        Me.GroupBox56.Controls.Add(Me.NumericUpDown54)
        Me.GroupBox56.Controls.Add(Me.Label267)
        Me.GroupBox56.Controls.Add(Me.NumericUpDown55)
        Me.GroupBox56.Controls.Add(Me.Label268)
        Me.GroupBox56.Controls.Add(Me.NumericUpDown56)
        Me.GroupBox56.Controls.Add(Me.Label269)
        Me.GroupBox56.Controls.Add(Me.NumericUpDown57)
        Me.GroupBox56.Controls.Add(Me.Label270)
        Me.GroupBox56.Controls.Add(Me.NumericUpDown58)
        Me.GroupBox56.Controls.Add(Me.Label271)
        Me.GroupBox56.Controls.Add(Me.NumericUpDown59)
        Me.GroupBox56.Controls.Add(Me.Label272)
        Me.GroupBox56.Controls.Add(Me.NumericUpDown60)
        Me.GroupBox56.Controls.Add(Me.Label273)
        Me.GroupBox56.Controls.Add(Me.NumericUpDown61)
        Me.GroupBox56.Controls.Add(Me.Label274)
        Me.GroupBox56.Controls.Add(Me.NumericUpDown62)
        Me.GroupBox56.Controls.Add(Me.Label275)
        Me.GroupBox56.Controls.Add(Me.NumericUpDown63)
        Me.GroupBox56.Controls.Add(Me.Label276)
        Me.GroupBox56.Controls.Add(Me.NumericUpDown64)
        Me.GroupBox56.Controls.Add(Me.Label277)
        Me.GroupBox56.Controls.Add(Me.NumericUpDown65)
        Me.GroupBox56.Controls.Add(Me.Label278)
        Me.GroupBox56.Controls.Add(Me.NumericUpDown66)
        Me.GroupBox56.Controls.Add(Me.Label279)
        Me.GroupBox56.Controls.Add(Me.NumericUpDown67)
        Me.GroupBox56.Controls.Add(Me.Label280)
        Me.GroupBox56.Controls.Add(Me.NumericUpDown68)
        Me.GroupBox56.Controls.Add(Me.Label281)
        Me.GroupBox56.Controls.Add(Me.NumericUpDown69)
        Me.GroupBox56.Controls.Add(Me.Label282)
        Me.GroupBox56.Controls.Add(Me.NumericUpDown70)
        Me.GroupBox56.Controls.Add(Me.Label283)
        Me.GroupBox56.Controls.Add(Me.NumericUpDown71)
        Me.GroupBox56.Controls.Add(Me.Label284)
        Me.GroupBox56.Controls.Add(Me.NumericUpDown72)
        Me.GroupBox56.Controls.Add(Me.Label285)
        Me.GroupBox56.Controls.Add(Me.NumericUpDown73)
        Me.GroupBox56.Controls.Add(Me.Label286)
        Me.GroupBox56.Controls.Add(Me.NumericUpDown74)
        Me.GroupBox56.Controls.Add(Me.Label287)
        Me.GroupBox56.Controls.Add(Me.NumericUpDown75)
        Me.GroupBox56.Controls.Add(Me.Label288)
        Me.GroupBox56.Controls.Add(Me.NumericUpDown76)
        Me.GroupBox56.Controls.Add(Me.Label289)
        Me.GroupBox56.Controls.Add(Me.NumericUpDown77)
        Me.GroupBox56.Controls.Add(Me.Label290)
        Me.GroupBox56.Controls.Add(Me.NumericUpDown78)
        Me.GroupBox56.Controls.Add(Me.Label291)
        Me.GroupBox56.Controls.Add(Me.NumericUpDown79)
        Me.GroupBox56.Location = New System.Drawing.Point(7, 7)
        Me.GroupBox56.Name = "GroupBox56"
        Me.GroupBox56.Size = New System.Drawing.Size(339, 411)
        Me.GroupBox56.TabIndex = 24
        Me.GroupBox56.TabStop = False
        Me.GroupBox56.Text = "Attributs"
        Me.Label263.AutoSize = True
        Me.Label263.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label263.Location = New System.Drawing.Point(175, 332)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(87, 13)
        Me.Label263.TabIndex = 63
        Me.Label263.Text = "Préc. Pied Faible"
        Me.NumericUpDown51.Location = New System.Drawing.Point(283, 329)
        Me.NumericUpDown51.Name = "NumericUpDown51"
        Me.NumericUpDown51.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown51.TabIndex = 54
        Me.Label264.AutoSize = True
        Me.Label264.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label264.Location = New System.Drawing.Point(175, 306)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(59, 13)
        Me.Label264.TabIndex = 61
        Me.Label264.Text = "Endurance"
        Me.NumericUpDown52.Location = New System.Drawing.Point(283, 303)
        Me.NumericUpDown52.Name = "NumericUpDown52"
        Me.NumericUpDown52.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown52.TabIndex = 52
        Me.Label265.AutoSize = True
        Me.Label265.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label265.Location = New System.Drawing.Point(175, 358)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(86, 13)
        Me.Label265.TabIndex = 57
        Me.Label265.Text = "Fréq. Pied Faible"
        Me.NumericUpDown53.Location = New System.Drawing.Point(283, 355)
        Me.NumericUpDown53.Name = "NumericUpDown53"
        Me.NumericUpDown53.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown53.TabIndex = 56
        Me.Label266.AutoSize = True
        Me.Label266.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label266.Location = New System.Drawing.Point(7, 384)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(65, 13)
        Me.Label266.TabIndex = 55
        Me.Label266.Text = "Précision Tir"
        Me.NumericUpDown54.Location = New System.Drawing.Point(107, 381)
        Me.NumericUpDown54.Name = "NumericUpDown54"
        Me.NumericUpDown54.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown54.TabIndex = 28
        Me.Label267.AutoSize = True
        Me.Label267.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label267.Location = New System.Drawing.Point(7, 358)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(69, 13)
        Me.Label267.TabIndex = 53
        Me.Label267.Text = "Vit. Passe Lg"
        Me.NumericUpDown55.Location = New System.Drawing.Point(107, 355)
        Me.NumericUpDown55.Name = "NumericUpDown55"
        Me.NumericUpDown55.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown55.TabIndex = 26
        Me.Label268.AutoSize = True
        Me.Label268.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label268.Location = New System.Drawing.Point(175, 280)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(67, 13)
        Me.Label268.TabIndex = 51
        Me.Label268.Text = "Jeu d'équipe"
        Me.NumericUpDown56.Location = New System.Drawing.Point(283, 277)
        Me.NumericUpDown56.Name = "NumericUpDown56"
        Me.NumericUpDown56.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown56.TabIndex = 50
        Me.Label269.AutoSize = True
        Me.Label269.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label269.Location = New System.Drawing.Point(175, 254)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(75, 13)
        Me.Label269.TabIndex = 49
        Me.Label269.Text = "Tech. Gardien"
        Me.NumericUpDown57.Location = New System.Drawing.Point(283, 251)
        Me.NumericUpDown57.Name = "NumericUpDown57"
        Me.NumericUpDown57.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown57.TabIndex = 48
        Me.Label270.AutoSize = True
        Me.Label270.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label270.Location = New System.Drawing.Point(175, 228)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(39, 13)
        Me.Label270.TabIndex = 47
        Me.Label270.Text = "Mental"
        Me.NumericUpDown58.Location = New System.Drawing.Point(283, 225)
        Me.NumericUpDown58.Name = "NumericUpDown58"
        Me.NumericUpDown58.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown58.TabIndex = 46
        Me.Label271.AutoSize = True
        Me.Label271.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label271.Location = New System.Drawing.Point(7, 332)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(79, 13)
        Me.Label271.TabIndex = 45
        Me.Label271.Text = "Préc. Passe Lg"
        Me.NumericUpDown59.Location = New System.Drawing.Point(107, 329)
        Me.NumericUpDown59.Name = "NumericUpDown59"
        Me.NumericUpDown59.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown59.TabIndex = 24
        Me.Label272.AutoSize = True
        Me.Label272.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label272.Location = New System.Drawing.Point(7, 306)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(67, 13)
        Me.Label272.TabIndex = 43
        Me.Label272.Text = "Vit. Passe Ct"
        Me.NumericUpDown60.Location = New System.Drawing.Point(107, 303)
        Me.NumericUpDown60.Name = "NumericUpDown60"
        Me.NumericUpDown60.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown60.TabIndex = 22
        Me.Label273.AutoSize = True
        Me.Label273.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label273.Location = New System.Drawing.Point(7, 280)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(77, 13)
        Me.Label273.TabIndex = 41
        Me.Label273.Text = "Préc. Passe Ct"
        Me.NumericUpDown61.Location = New System.Drawing.Point(107, 277)
        Me.NumericUpDown61.Name = "NumericUpDown61"
        Me.NumericUpDown61.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown61.TabIndex = 20
        Me.Label274.AutoSize = True
        Me.Label274.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label274.Location = New System.Drawing.Point(175, 202)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(58, 13)
        Me.Label274.TabIndex = 39
        Me.Label274.Text = "Agressivité"
        Me.NumericUpDown62.Location = New System.Drawing.Point(283, 199)
        Me.NumericUpDown62.Name = "NumericUpDown62"
        Me.NumericUpDown62.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown62.TabIndex = 44
        Me.Label275.AutoSize = True
        Me.Label275.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label275.Location = New System.Drawing.Point(175, 176)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(58, 13)
        Me.Label275.TabIndex = 37
        Me.Label275.Text = "Technique"
        Me.NumericUpDown63.Location = New System.Drawing.Point(283, 173)
        Me.NumericUpDown63.Name = "NumericUpDown63"
        Me.NumericUpDown63.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown63.TabIndex = 42
        Me.Label276.AutoSize = True
        Me.Label276.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label276.Location = New System.Drawing.Point(175, 150)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(45, 13)
        Me.Label276.TabIndex = 35
        Me.Label276.Text = "Détente"
        Me.NumericUpDown64.Location = New System.Drawing.Point(283, 147)
        Me.NumericUpDown64.Name = "NumericUpDown64"
        Me.NumericUpDown64.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown64.TabIndex = 40
        Me.Label277.AutoSize = True
        Me.Label277.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label277.Location = New System.Drawing.Point(175, 124)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(29, 13)
        Me.Label277.TabIndex = 33
        Me.Label277.Text = "Tête"
        Me.NumericUpDown65.Location = New System.Drawing.Point(283, 121)
        Me.NumericUpDown65.Name = "NumericUpDown65"
        Me.NumericUpDown65.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown65.TabIndex = 38
        Me.Label278.AutoSize = True
        Me.Label278.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label278.Location = New System.Drawing.Point(175, 98)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(29, 13)
        Me.Label278.TabIndex = 31
        Me.Label278.Text = "Effet"
        Me.NumericUpDown66.Location = New System.Drawing.Point(283, 95)
        Me.NumericUpDown66.Name = "NumericUpDown66"
        Me.NumericUpDown66.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown66.TabIndex = 36
        Me.Label279.AutoSize = True
        Me.Label279.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label279.Location = New System.Drawing.Point(175, 72)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(66, 13)
        Me.Label279.TabIndex = 29
        Me.Label279.Text = "Précision CF"
        Me.NumericUpDown67.Location = New System.Drawing.Point(283, 69)
        Me.NumericUpDown67.Name = "NumericUpDown67"
        Me.NumericUpDown67.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown67.TabIndex = 34
        Me.Label280.AutoSize = True
        Me.Label280.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label280.Location = New System.Drawing.Point(175, 46)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(73, 13)
        Me.Label280.TabIndex = 27
        Me.Label280.Text = "Technique Tir"
        Me.NumericUpDown68.Location = New System.Drawing.Point(283, 43)
        Me.NumericUpDown68.Name = "NumericUpDown68"
        Me.NumericUpDown68.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown68.TabIndex = 32
        Me.Label281.AutoSize = True
        Me.Label281.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label281.Location = New System.Drawing.Point(175, 20)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(71, 13)
        Me.Label281.TabIndex = 25
        Me.Label281.Text = "Puissance Tir"
        Me.NumericUpDown69.Location = New System.Drawing.Point(283, 17)
        Me.NumericUpDown69.Name = "NumericUpDown69"
        Me.NumericUpDown69.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown69.TabIndex = 30
        Me.Label282.AutoSize = True
        Me.Label282.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label282.Location = New System.Drawing.Point(7, 254)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(58, 13)
        Me.Label282.TabIndex = 19
        Me.Label282.Text = "Vit. Dribble"
        Me.NumericUpDown70.Location = New System.Drawing.Point(107, 251)
        Me.NumericUpDown70.Name = "NumericUpDown70"
        Me.NumericUpDown70.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown70.TabIndex = 18
        Me.Label283.AutoSize = True
        Me.Label283.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label283.Location = New System.Drawing.Point(7, 228)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(68, 13)
        Me.Label283.TabIndex = 17
        Me.Label283.Text = "Préc. Dribble"
        Me.NumericUpDown71.Location = New System.Drawing.Point(107, 225)
        Me.NumericUpDown71.Name = "NumericUpDown71"
        Me.NumericUpDown71.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown71.TabIndex = 16
        Me.Label284.AutoSize = True
        Me.Label284.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label284.Location = New System.Drawing.Point(7, 202)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(35, 13)
        Me.Label284.TabIndex = 15
        Me.Label284.Text = "Agilité"
        Me.NumericUpDown72.Location = New System.Drawing.Point(107, 199)
        Me.NumericUpDown72.Name = "NumericUpDown72"
        Me.NumericUpDown72.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown72.TabIndex = 14
        Me.Label285.AutoSize = True
        Me.Label285.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label285.Location = New System.Drawing.Point(7, 176)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(50, 13)
        Me.Label285.TabIndex = 13
        Me.Label285.Text = "Réaction"
        Me.NumericUpDown73.Location = New System.Drawing.Point(107, 174)
        Me.NumericUpDown73.Name = "NumericUpDown73"
    End Sub

End Class
