Partial Class Kitserver_2013_Form
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.NumericUpDown46.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown46.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown46.Name = "NumericUpDown46"
        Me.NumericUpDown46.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown46.TabIndex = 62
        Me.NumericUpDown46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown46.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown47.Location = New System.Drawing.Point(144, 169)
        Me.NumericUpDown47.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown47.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown47.Name = "NumericUpDown47"
        Me.NumericUpDown47.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown47.TabIndex = 61
        Me.NumericUpDown47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown47.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown48.Location = New System.Drawing.Point(144, 143)
        Me.NumericUpDown48.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown48.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown48.Name = "NumericUpDown48"
        Me.NumericUpDown48.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown48.TabIndex = 60
        Me.NumericUpDown48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown48.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown49.Location = New System.Drawing.Point(144, 117)
        Me.NumericUpDown49.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown49.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown49.Name = "NumericUpDown49"
        Me.NumericUpDown49.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown49.TabIndex = 59
        Me.NumericUpDown49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown49.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown50.Location = New System.Drawing.Point(144, 91)
        Me.NumericUpDown50.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown50.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown50.Name = "NumericUpDown50"
        Me.NumericUpDown50.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown50.TabIndex = 58
        Me.NumericUpDown50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown50.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown51.Location = New System.Drawing.Point(144, 65)
        Me.NumericUpDown51.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown51.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown51.Name = "NumericUpDown51"
        Me.NumericUpDown51.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown51.TabIndex = 57
        Me.NumericUpDown51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown51.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label81.AutoSize = True
        Me.Label81.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label81.Location = New System.Drawing.Point(267, 68)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(77, 13)
        Me.Label81.TabIndex = 55
        Me.Label81.Text = "Shot Accuracy"
        Me.NumericUpDown53.Location = New System.Drawing.Point(356, 67)
        Me.NumericUpDown53.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown53.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown53.Name = "NumericUpDown53"
        Me.NumericUpDown53.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown53.TabIndex = 28
        Me.NumericUpDown53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown53.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label82.AutoSize = True
        Me.Label82.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label82.Location = New System.Drawing.Point(267, 42)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(76, 13)
        Me.Label82.TabIndex = 53
        Me.Label82.Text = "L. Pass Speed"
        Me.NumericUpDown54.Location = New System.Drawing.Point(356, 41)
        Me.NumericUpDown54.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown54.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown54.Name = "NumericUpDown54"
        Me.NumericUpDown54.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown54.TabIndex = 26
        Me.NumericUpDown54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown54.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label83.AutoSize = True
        Me.Label83.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label83.Location = New System.Drawing.Point(267, 356)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(57, 13)
        Me.Label83.TabIndex = 51
        Me.Label83.Text = "Teamwork"
        Me.NumericUpDown55.Location = New System.Drawing.Point(356, 354)
        Me.NumericUpDown55.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown55.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown55.Name = "NumericUpDown55"
        Me.NumericUpDown55.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown55.TabIndex = 50
        Me.NumericUpDown55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown55.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label84.AutoSize = True
        Me.Label84.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label84.Location = New System.Drawing.Point(267, 330)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(49, 13)
        Me.Label84.TabIndex = 49
        Me.Label84.Text = "GK Skills"
        Me.NumericUpDown56.Location = New System.Drawing.Point(356, 328)
        Me.NumericUpDown56.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown56.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown56.Name = "NumericUpDown56"
        Me.NumericUpDown56.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown56.TabIndex = 48
        Me.NumericUpDown56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown56.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label85.AutoSize = True
        Me.Label85.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label85.Location = New System.Drawing.Point(267, 304)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(49, 13)
        Me.Label85.TabIndex = 47
        Me.Label85.Text = "Mentality"
        Me.NumericUpDown57.Location = New System.Drawing.Point(356, 302)
        Me.NumericUpDown57.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown57.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown57.Name = "NumericUpDown57"
        Me.NumericUpDown57.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown57.TabIndex = 46
        Me.NumericUpDown57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown57.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label86.AutoSize = True
        Me.Label86.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label86.Location = New System.Drawing.Point(6, 353)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(67, 13)
        Me.Label86.TabIndex = 45
        Me.Label86.Text = "L. Pass Acc."
        Me.NumericUpDown58.Location = New System.Drawing.Point(89, 351)
        Me.NumericUpDown58.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown58.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown58.Name = "NumericUpDown58"
        Me.NumericUpDown58.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown58.TabIndex = 24
        Me.NumericUpDown58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown58.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label87.AutoSize = True
        Me.Label87.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label87.Location = New System.Drawing.Point(6, 327)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(77, 13)
        Me.Label87.TabIndex = 43
        Me.Label87.Text = "S. Pass Speed"
        Me.NumericUpDown59.Location = New System.Drawing.Point(89, 325)
        Me.NumericUpDown59.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown59.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown59.Name = "NumericUpDown59"
        Me.NumericUpDown59.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown59.TabIndex = 22
        Me.NumericUpDown59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown59.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label88.AutoSize = True
        Me.Label88.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label88.Location = New System.Drawing.Point(6, 301)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(68, 13)
        Me.Label88.TabIndex = 41
        Me.Label88.Text = "S. Pass Acc."
        Me.NumericUpDown60.Location = New System.Drawing.Point(89, 299)
        Me.NumericUpDown60.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown60.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown60.Name = "NumericUpDown60"
        Me.NumericUpDown60.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown60.TabIndex = 20
        Me.NumericUpDown60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown60.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label89.AutoSize = True
        Me.Label89.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label89.Location = New System.Drawing.Point(267, 278)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(59, 13)
        Me.Label89.TabIndex = 39
        Me.Label89.Text = "Aggression"
        Me.NumericUpDown61.Location = New System.Drawing.Point(356, 276)
        Me.NumericUpDown61.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown61.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown61.Name = "NumericUpDown61"
        Me.NumericUpDown61.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown61.TabIndex = 44
        Me.NumericUpDown61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown61.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label90.AutoSize = True
        Me.Label90.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label90.Location = New System.Drawing.Point(267, 252)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(58, 13)
        Me.Label90.TabIndex = 37
        Me.Label90.Text = "Technique"
        Me.NumericUpDown62.Location = New System.Drawing.Point(356, 250)
        Me.NumericUpDown62.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown62.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown62.Name = "NumericUpDown62"
        Me.NumericUpDown62.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown62.TabIndex = 42
        Me.NumericUpDown62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown62.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label91.AutoSize = True
        Me.Label91.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label91.Location = New System.Drawing.Point(267, 226)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(32, 13)
        Me.Label91.TabIndex = 35
        Me.Label91.Text = "Jump"
        Me.NumericUpDown63.Location = New System.Drawing.Point(356, 224)
        Me.NumericUpDown63.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown63.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown63.Name = "NumericUpDown63"
        Me.NumericUpDown63.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown63.TabIndex = 40
        Me.NumericUpDown63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown63.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label92.AutoSize = True
        Me.Label92.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label92.Location = New System.Drawing.Point(267, 200)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(42, 13)
        Me.Label92.TabIndex = 33
        Me.Label92.Text = "Header"
        Me.NumericUpDown64.Location = New System.Drawing.Point(356, 198)
        Me.NumericUpDown64.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown64.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown64.Name = "NumericUpDown64"
        Me.NumericUpDown64.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown64.TabIndex = 38
        Me.NumericUpDown64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown64.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label93.AutoSize = True
        Me.Label93.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label93.Location = New System.Drawing.Point(267, 174)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(43, 13)
        Me.Label93.TabIndex = 31
        Me.Label93.Text = "Swerve"
        Me.NumericUpDown65.Location = New System.Drawing.Point(356, 172)
        Me.NumericUpDown65.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown65.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown65.Name = "NumericUpDown65"
        Me.NumericUpDown65.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown65.TabIndex = 36
        Me.NumericUpDown65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown65.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label94.AutoSize = True
        Me.Label94.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label94.Location = New System.Drawing.Point(267, 148)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(77, 13)
        Me.Label94.TabIndex = 29
        Me.Label94.Text = "Free Kick Acc."
        Me.NumericUpDown66.Location = New System.Drawing.Point(356, 146)
        Me.NumericUpDown66.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown66.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown66.Name = "NumericUpDown66"
        Me.NumericUpDown66.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown66.TabIndex = 34
        Me.NumericUpDown66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown66.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label95.AutoSize = True
        Me.Label95.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label95.Location = New System.Drawing.Point(267, 122)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(83, 13)
        Me.Label95.TabIndex = 27
        Me.Label95.Text = "Shot Technique"
        Me.NumericUpDown67.Location = New System.Drawing.Point(356, 120)
        Me.NumericUpDown67.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown67.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown67.Name = "NumericUpDown67"
        Me.NumericUpDown67.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown67.TabIndex = 32
        Me.NumericUpDown67.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown67.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label96.AutoSize = True
        Me.Label96.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label96.Location = New System.Drawing.Point(267, 96)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(62, 13)
        Me.Label96.TabIndex = 25
        Me.Label96.Text = "Shot Power"
        Me.NumericUpDown68.Location = New System.Drawing.Point(356, 94)
        Me.NumericUpDown68.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown68.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown68.Name = "NumericUpDown68"
        Me.NumericUpDown68.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown68.TabIndex = 30
        Me.NumericUpDown68.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown68.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label97.AutoSize = True
        Me.Label97.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label97.Location = New System.Drawing.Point(6, 275)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(74, 13)
        Me.Label97.TabIndex = 19
        Me.Label97.Text = "Dribble Speed"
        Me.NumericUpDown69.Location = New System.Drawing.Point(89, 273)
        Me.NumericUpDown69.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown69.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown69.Name = "NumericUpDown69"
        Me.NumericUpDown69.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown69.TabIndex = 18
        Me.NumericUpDown69.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown69.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label98.AutoSize = True
        Me.Label98.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label98.Location = New System.Drawing.Point(6, 249)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(65, 13)
        Me.Label98.TabIndex = 17
        Me.Label98.Text = "Dribble Acc."
        Me.NumericUpDown70.Location = New System.Drawing.Point(89, 247)
        Me.NumericUpDown70.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown70.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown70.Name = "NumericUpDown70"
        Me.NumericUpDown70.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown70.TabIndex = 16
        Me.NumericUpDown70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown70.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label99.AutoSize = True
        Me.Label99.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label99.Location = New System.Drawing.Point(6, 223)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(34, 13)
        Me.Label99.TabIndex = 15
        Me.Label99.Text = "Agility"
        Me.NumericUpDown71.Location = New System.Drawing.Point(89, 221)
        Me.NumericUpDown71.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown71.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown71.Name = "NumericUpDown71"
        Me.NumericUpDown71.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown71.TabIndex = 14
        Me.NumericUpDown71.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown71.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label100.AutoSize = True
        Me.Label100.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label100.Location = New System.Drawing.Point(6, 197)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(55, 13)
        Me.Label100.TabIndex = 13
        Me.Label100.Text = "Response"
        Me.NumericUpDown72.Location = New System.Drawing.Point(89, 196)
        Me.NumericUpDown72.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown72.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown72.Name = "NumericUpDown72"
        Me.NumericUpDown72.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown72.TabIndex = 12
        Me.NumericUpDown72.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown72.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label101.AutoSize = True
        Me.Label101.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label101.Location = New System.Drawing.Point(6, 171)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(66, 13)
        Me.Label101.TabIndex = 11
        Me.Label101.Text = "Acceleration"
        Me.NumericUpDown73.Location = New System.Drawing.Point(89, 169)
        Me.NumericUpDown73.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown73.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown73.Name = "NumericUpDown73"
        Me.NumericUpDown73.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown73.TabIndex = 10
        Me.NumericUpDown73.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown73.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label102.AutoSize = True
        Me.Label102.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label102.Location = New System.Drawing.Point(6, 145)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(60, 13)
        Me.Label102.TabIndex = 9
        Me.Label102.Text = "Top Speed"
        Me.NumericUpDown74.Location = New System.Drawing.Point(89, 143)
        Me.NumericUpDown74.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown74.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown74.Name = "NumericUpDown74"
        Me.NumericUpDown74.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown74.TabIndex = 8
        Me.NumericUpDown74.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown74.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label103.AutoSize = True
        Me.Label103.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label103.Location = New System.Drawing.Point(6, 119)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(45, 13)
        Me.Label103.TabIndex = 7
        Me.Label103.Text = "Stamina"
        Me.NumericUpDown75.Location = New System.Drawing.Point(89, 117)
        Me.NumericUpDown75.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown75.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown75.Name = "NumericUpDown75"
        Me.NumericUpDown75.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown75.TabIndex = 6
        Me.NumericUpDown75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown75.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label104.AutoSize = True
        Me.Label104.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label104.Location = New System.Drawing.Point(6, 93)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(73, 13)
        Me.Label104.TabIndex = 5
        Me.Label104.Text = "Body Balance"
        Me.NumericUpDown76.Location = New System.Drawing.Point(89, 91)
        Me.NumericUpDown76.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown76.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown76.Name = "NumericUpDown76"
        Me.NumericUpDown76.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown76.TabIndex = 4
        Me.NumericUpDown76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown76.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label105.AutoSize = True
        Me.Label105.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label105.Location = New System.Drawing.Point(6, 67)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(48, 13)
        Me.Label105.TabIndex = 3
        Me.Label105.Text = "Defence"
        Me.NumericUpDown77.Location = New System.Drawing.Point(89, 65)
        Me.NumericUpDown77.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown77.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown77.Name = "NumericUpDown77"
        Me.NumericUpDown77.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown77.TabIndex = 2
        Me.NumericUpDown77.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown77.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.GroupBox11.Controls.Add(Me.CheckBox1)
        Me.GroupBox11.Controls.Add(Me.CheckBox2)
        Me.GroupBox11.Controls.Add(Me.CheckBox3)
        Me.GroupBox11.Controls.Add(Me.CheckBox4)
        Me.GroupBox11.Controls.Add(Me.CheckBox5)
        Me.GroupBox11.Controls.Add(Me.CheckBox6)
        Me.GroupBox11.Controls.Add(Me.CheckBox7)
        Me.GroupBox11.Controls.Add(Me.CheckBox8)
        Me.GroupBox11.Location = New System.Drawing.Point(6, 392)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(351, 206)
        Me.GroupBox11.TabIndex = 65
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Specials Dribbles"
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox1.Location = New System.Drawing.Point(6, 182)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(67, 17)
        Me.CheckBox1.TabIndex = 73
        Me.CheckBox1.Text = "Chip Ball"
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox2.Location = New System.Drawing.Point(6, 159)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(112, 17)
        Me.CheckBox2.TabIndex = 72
        Me.CheckBox2.Text = "Special-Step Over"
        Me.CheckBox2.UseVisualStyleBackColor = True
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox3.Location = New System.Drawing.Point(6, 90)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(154, 17)
        Me.CheckBox3.TabIndex = 71
        Me.CheckBox3.Text = "Classical Marseille Roulette"
        Me.CheckBox3.UseVisualStyleBackColor = True
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox4.Location = New System.Drawing.Point(6, 67)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(245, 17)
        Me.CheckBox4.TabIndex = 70
        Me.CheckBox4.Text = "Marseille Roulette (One-footed roulette) NEW !"
        Me.CheckBox4.UseVisualStyleBackColor = True
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox5.Location = New System.Drawing.Point(6, 44)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(145, 17)
        Me.CheckBox5.TabIndex = 69
        Me.CheckBox5.Text = "Special Curling Chip-Shot"
        Me.CheckBox5.UseVisualStyleBackColor = True
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox6.Location = New System.Drawing.Point(6, 21)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(78, 17)
        Me.CheckBox6.TabIndex = 68
        Me.CheckBox6.Text = "Cruyff Turn"
        Me.CheckBox6.UseVisualStyleBackColor = True
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox7.Location = New System.Drawing.Point(6, 113)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(63, 17)
        Me.CheckBox7.TabIndex = 67
        Me.CheckBox7.Text = "Elastico"
        Me.CheckBox7.UseVisualStyleBackColor = True
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox8.Location = New System.Drawing.Point(6, 136)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(162, 17)
        Me.CheckBox8.TabIndex = 66
        Me.CheckBox8.Text = "Cristiano Ronaldo Heel Dash"
        Me.CheckBox8.UseVisualStyleBackColor = True
        Me.GroupBox12.Controls.Add(Me.Button1)
        Me.GroupBox12.Controls.Add(Me.Button2)
        Me.GroupBox12.Controls.Add(Me.Button3)
        Me.GroupBox12.Controls.Add(Me.Button4)
        Me.GroupBox12.Controls.Add(Me.Button5)
        Me.GroupBox12.Controls.Add(Me.Button6)
        Me.GroupBox12.Location = New System.Drawing.Point(8, 604)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(351, 48)
        Me.GroupBox12.TabIndex = 64
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Individual Stats Adjust "
        Me.Button1.BackColor = System.Drawing.Color.Blue
        Me.Button1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button1.Location = New System.Drawing.Point(5, 18)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(52, 23)
        Me.Button1.TabIndex = 27
        Me.Button1.Text = "-10%"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button2.BackColor = System.Drawing.Color.Cyan
        Me.Button2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button2.Location = New System.Drawing.Point(63, 18)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(50, 23)
        Me.Button2.TabIndex = 32
        Me.Button2.Text = "-5%"
        Me.Button2.UseVisualStyleBackColor = False
        Me.Button3.BackColor = System.Drawing.Color.Red
        Me.Button3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button3.Location = New System.Drawing.Point(287, 18)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(54, 23)
        Me.Button3.TabIndex = 28
        Me.Button3.Text = "+10%"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        Me.Button4.BackColor = System.Drawing.Color.Lime
        Me.Button4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button4.Location = New System.Drawing.Point(119, 18)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(50, 23)
        Me.Button4.TabIndex = 31
        Me.Button4.Text = "-2%"
        Me.Button4.UseVisualStyleBackColor = False
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button5.Location = New System.Drawing.Point(231, 18)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(50, 23)
        Me.Button5.TabIndex = 29
        Me.Button5.Text = "+5%"
        Me.Button5.UseVisualStyleBackColor = False
        Me.Button6.BackColor = System.Drawing.Color.Yellow
        Me.Button6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button6.Location = New System.Drawing.Point(175, 18)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(50, 23)
        Me.Button6.TabIndex = 30
        Me.Button6.Text = "+2%"
        Me.Button6.UseVisualStyleBackColor = False
        Me.GroupBox13.Controls.Add(Me.Label107)
        Me.GroupBox13.Controls.Add(Me.Label108)
        Me.GroupBox13.Controls.Add(Me.Label109)
        Me.GroupBox13.Controls.Add(Me.Label110)
        Me.GroupBox13.Controls.Add(Me.Label111)
        Me.GroupBox13.Controls.Add(Me.Label112)
        Me.GroupBox13.Controls.Add(Me.Label113)
        Me.GroupBox13.Controls.Add(Me.Label114)
        Me.GroupBox13.Controls.Add(Me.Label115)
        Me.GroupBox13.Controls.Add(Me.Label116)
        Me.GroupBox13.Controls.Add(Me.Label117)
        Me.GroupBox13.Controls.Add(Me.Label118)
        Me.GroupBox13.Controls.Add(Me.Label119)
        Me.GroupBox13.Controls.Add(Me.Label120)
        Me.GroupBox13.Controls.Add(Me.Label121)
        Me.GroupBox13.Controls.Add(Me.Label122)
        Me.GroupBox13.Controls.Add(Me.Label123)
        Me.GroupBox13.Controls.Add(Me.Label124)
        Me.GroupBox13.Controls.Add(Me.Label125)
        Me.GroupBox13.Controls.Add(Me.Label126)
        Me.GroupBox13.Controls.Add(Me.Label127)
        Me.GroupBox13.Controls.Add(Me.Label128)
        Me.GroupBox13.Controls.Add(Me.Label129)
        Me.GroupBox13.Controls.Add(Me.CheckBox9)
        Me.GroupBox13.Controls.Add(Me.CheckBox10)
        Me.GroupBox13.Controls.Add(Me.CheckBox11)
        Me.GroupBox13.Controls.Add(Me.CheckBox12)
        Me.GroupBox13.Controls.Add(Me.CheckBox13)
        Me.GroupBox13.Controls.Add(Me.CheckBox14)
        Me.GroupBox13.Controls.Add(Me.CheckBox15)
        Me.GroupBox13.Controls.Add(Me.CheckBox16)
        Me.GroupBox13.Controls.Add(Me.CheckBox17)
        Me.GroupBox13.Controls.Add(Me.CheckBox18)
        Me.GroupBox13.Controls.Add(Me.CheckBox19)
        Me.GroupBox13.Controls.Add(Me.CheckBox20)
        Me.GroupBox13.Controls.Add(Me.CheckBox21)
        Me.GroupBox13.Controls.Add(Me.CheckBox22)
        Me.GroupBox13.Controls.Add(Me.CheckBox23)
        Me.GroupBox13.Controls.Add(Me.CheckBox24)
        Me.GroupBox13.Controls.Add(Me.CheckBox25)
        Me.GroupBox13.Controls.Add(Me.CheckBox26)
        Me.GroupBox13.Controls.Add(Me.CheckBox27)
        Me.GroupBox13.Controls.Add(Me.CheckBox28)
        Me.GroupBox13.Controls.Add(Me.CheckBox29)
        Me.GroupBox13.Controls.Add(Me.CheckBox30)
        Me.GroupBox13.Controls.Add(Me.CheckBox31)
        Me.GroupBox13.Location = New System.Drawing.Point(546, 6)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(230, 548)
        Me.GroupBox13.TabIndex = 25
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Specials Capacities"
        Me.Label107.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label107.Location = New System.Drawing.Point(188, 525)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(20, 20)
        Me.Label107.TabIndex = 45
        Me.Label108.ImeMode = System.Windows.Forms.ImeMode.NoControl
    End Sub

End Class
