Partial Class Options
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Options))
        Me.CheckBox_Import_Basic_Settings.Text = "Basics settings"
        Me.CheckBox_Import_Basic_Settings.UseVisualStyleBackColor = True
        '
        'CheckBox_Import_Positions
        '
        Me.CheckBox_Import_Positions.AutoSize = True
        Me.CheckBox_Import_Positions.Checked = True
        Me.CheckBox_Import_Positions.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Import_Positions.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox_Import_Positions.Location = New System.Drawing.Point(5, 70)
        Me.CheckBox_Import_Positions.Name = "CheckBox_Import_Positions"
        Me.CheckBox_Import_Positions.Size = New System.Drawing.Size(68, 17)
        Me.CheckBox_Import_Positions.TabIndex = 93
        Me.CheckBox_Import_Positions.Text = "Positions"
        Me.CheckBox_Import_Positions.UseVisualStyleBackColor = True
        '
        'CheckBox_Import_Player_Name
        '
        Me.CheckBox_Import_Player_Name.AutoSize = True
        Me.CheckBox_Import_Player_Name.Checked = True
        Me.CheckBox_Import_Player_Name.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Import_Player_Name.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox_Import_Player_Name.Location = New System.Drawing.Point(5, 24)
        Me.CheckBox_Import_Player_Name.Name = "CheckBox_Import_Player_Name"
        Me.CheckBox_Import_Player_Name.Size = New System.Drawing.Size(86, 17)
        Me.CheckBox_Import_Player_Name.TabIndex = 98
        Me.CheckBox_Import_Player_Name.Text = "Player Name"
        Me.CheckBox_Import_Player_Name.UseVisualStyleBackColor = True
        '
        'CheckBox_Import_Accessories
        '
        Me.CheckBox_Import_Accessories.AutoSize = True
        Me.CheckBox_Import_Accessories.Checked = True
        Me.CheckBox_Import_Accessories.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Import_Accessories.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox_Import_Accessories.Location = New System.Drawing.Point(5, 185)
        Me.CheckBox_Import_Accessories.Name = "CheckBox_Import_Accessories"
        Me.CheckBox_Import_Accessories.Size = New System.Drawing.Size(83, 17)
        Me.CheckBox_Import_Accessories.TabIndex = 94
        Me.CheckBox_Import_Accessories.Text = "Accessories"
        Me.CheckBox_Import_Accessories.UseVisualStyleBackColor = True
        '
        'CheckBox_Import_Motions
        '
        Me.CheckBox_Import_Motions.AutoSize = True
        Me.CheckBox_Import_Motions.Checked = True
        Me.CheckBox_Import_Motions.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Import_Motions.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox_Import_Motions.Location = New System.Drawing.Point(5, 208)
        Me.CheckBox_Import_Motions.Name = "CheckBox_Import_Motions"
        Me.CheckBox_Import_Motions.Size = New System.Drawing.Size(89, 17)
        Me.CheckBox_Import_Motions.TabIndex = 95
        Me.CheckBox_Import_Motions.Text = "Motions Style"
        Me.CheckBox_Import_Motions.UseVisualStyleBackColor = True
        '
        'CheckBox_Import_Abilities
        '
        Me.CheckBox_Import_Abilities.AutoSize = True
        Me.CheckBox_Import_Abilities.Checked = True
        Me.CheckBox_Import_Abilities.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Import_Abilities.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox_Import_Abilities.Location = New System.Drawing.Point(5, 93)
        Me.CheckBox_Import_Abilities.Name = "CheckBox_Import_Abilities"
        Me.CheckBox_Import_Abilities.Size = New System.Drawing.Size(61, 17)
        Me.CheckBox_Import_Abilities.TabIndex = 96
        Me.CheckBox_Import_Abilities.Text = "Abilities"
        Me.CheckBox_Import_Abilities.UseVisualStyleBackColor = True
        '
        'CheckBox_Import_Player_Index
        '
        Me.CheckBox_Import_Player_Index.AutoSize = True
        Me.CheckBox_Import_Player_Index.Checked = True
        Me.CheckBox_Import_Player_Index.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Import_Player_Index.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox_Import_Player_Index.Location = New System.Drawing.Point(5, 116)
        Me.CheckBox_Import_Player_Index.Name = "CheckBox_Import_Player_Index"
        Me.CheckBox_Import_Player_Index.Size = New System.Drawing.Size(120, 17)
        Me.CheckBox_Import_Player_Index.TabIndex = 97
        Me.CheckBox_Import_Player_Index.Text = "Player Index (Cards)"
        Me.CheckBox_Import_Player_Index.UseVisualStyleBackColor = True
        '
        'GroupControl6
        '
        Me.GroupControl6.Controls.Add(Me.CheckBoxPosition)
        Me.GroupControl6.Controls.Add(Me.CheckBoxName)
        Me.GroupControl6.Controls.Add(Me.CheckBoxWeight)
        Me.GroupControl6.Controls.Add(Me.CheckBoxNationality)
        Me.GroupControl6.Controls.Add(Me.CheckBoxHeight)
        Me.GroupControl6.Controls.Add(Me.CheckBoxAge)
        Me.GroupControl6.Location = New System.Drawing.Point(288, 6)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(279, 168)
        Me.GroupControl6.TabIndex = 27
        Me.GroupControl6.Text = "Duplicate Search players Options"
        '
        'CheckBoxPosition
        '
        Me.CheckBoxPosition.AutoSize = True
        Me.CheckBoxPosition.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxPosition.Location = New System.Drawing.Point(5, 141)
        Me.CheckBoxPosition.Name = "CheckBoxPosition"
        Me.CheckBoxPosition.Size = New System.Drawing.Size(63, 17)
        Me.CheckBoxPosition.TabIndex = 5
        Me.CheckBoxPosition.Text = "Position"
        Me.CheckBoxPosition.UseVisualStyleBackColor = True
        '
        'CheckBoxName
        '
        Me.CheckBoxName.AutoSize = True
        Me.CheckBoxName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxName.Location = New System.Drawing.Point(5, 26)
        Me.CheckBoxName.Name = "CheckBoxName"
        Me.CheckBoxName.Size = New System.Drawing.Size(54, 17)
        Me.CheckBoxName.TabIndex = 0
        Me.CheckBoxName.Text = "Name"
        Me.CheckBoxName.UseVisualStyleBackColor = True
        '
        'CheckBoxWeight
        '
        Me.CheckBoxWeight.AutoSize = True
        Me.CheckBoxWeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxWeight.Location = New System.Drawing.Point(5, 118)
        Me.CheckBoxWeight.Name = "CheckBoxWeight"
        Me.CheckBoxWeight.Size = New System.Drawing.Size(60, 17)
        Me.CheckBoxWeight.TabIndex = 4
        Me.CheckBoxWeight.Text = "Weight"
        Me.CheckBoxWeight.UseVisualStyleBackColor = True
        '
        'CheckBoxNationality
        '
        Me.CheckBoxNationality.AutoSize = True
        Me.CheckBoxNationality.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxNationality.Location = New System.Drawing.Point(5, 49)
        Me.CheckBoxNationality.Name = "CheckBoxNationality"
        Me.CheckBoxNationality.Size = New System.Drawing.Size(75, 17)
        Me.CheckBoxNationality.TabIndex = 1
        Me.CheckBoxNationality.Text = "Nationality"
        Me.CheckBoxNationality.UseVisualStyleBackColor = True
        '
        'CheckBoxHeight
        '
        Me.CheckBoxHeight.AutoSize = True
        Me.CheckBoxHeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxHeight.Location = New System.Drawing.Point(5, 95)
        Me.CheckBoxHeight.Name = "CheckBoxHeight"
        Me.CheckBoxHeight.Size = New System.Drawing.Size(57, 17)
        Me.CheckBoxHeight.TabIndex = 3
        Me.CheckBoxHeight.Text = "Height"
        Me.CheckBoxHeight.UseVisualStyleBackColor = True
        '
        'CheckBoxAge
        '
        Me.CheckBoxAge.AutoSize = True
        Me.CheckBoxAge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxAge.Location = New System.Drawing.Point(5, 72)
        Me.CheckBoxAge.Name = "CheckBoxAge"
        Me.CheckBoxAge.Size = New System.Drawing.Size(45, 17)
        Me.CheckBoxAge.TabIndex = 2
        Me.CheckBoxAge.Text = "Age"
        Me.CheckBoxAge.UseVisualStyleBackColor = True
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.Button_reset)
        Me.GroupControl5.Controls.Add(Me.TextBox_Output_Directory)
        Me.GroupControl5.Controls.Add(Me.Button_Output_Directory)
        Me.GroupControl5.Location = New System.Drawing.Point(288, 180)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(521, 79)
        Me.GroupControl5.TabIndex = 26
        Me.GroupControl5.Text = "Output Directory"
        '
        'Button_reset
        '
        Me.Button_reset.Location = New System.Drawing.Point(5, 50)
        Me.Button_reset.Name = "Button_reset"
        Me.Button_reset.Size = New System.Drawing.Size(75, 23)
        Me.Button_reset.TabIndex = 4
        Me.Button_reset.Text = "Reset"
        Me.Button_reset.UseVisualStyleBackColor = True
        '
        'TextBox_Output_Directory
        '
        Me.TextBox_Output_Directory.BackColor = System.Drawing.Color.White
        Me.TextBox_Output_Directory.Location = New System.Drawing.Point(5, 24)
        Me.TextBox_Output_Directory.Name = "TextBox_Output_Directory"
        Me.TextBox_Output_Directory.ReadOnly = True
        Me.TextBox_Output_Directory.Size = New System.Drawing.Size(510, 20)
        Me.TextBox_Output_Directory.TabIndex = 2
        '
        'Button_Output_Directory
        '
        Me.Button_Output_Directory.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Output_Directory.Image = Global.PROEVOEditeur2013.My.Resources.Resources.open
        Me.Button_Output_Directory.Location = New System.Drawing.Point(490, 49)
        Me.Button_Output_Directory.Name = "Button_Output_Directory"
        Me.Button_Output_Directory.Size = New System.Drawing.Size(25, 25)
        Me.Button_Output_Directory.TabIndex = 3
        Me.Button_Output_Directory.UseVisualStyleBackColor = True
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.GroupBox8)
        Me.GroupControl4.Controls.Add(Me.Label18)
        Me.GroupControl4.Controls.Add(Me.GroupBox7)
        Me.GroupControl4.Controls.Add(Me.TextBoxCSVSeparator)
        Me.GroupControl4.Controls.Add(Me.Label20)
        Me.GroupControl4.Location = New System.Drawing.Point(6, 6)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(276, 295)
        Me.GroupControl4.TabIndex = 25
        Me.GroupControl4.Text = ".CSV Options"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.RadioButtonUTF8Import)
        Me.GroupBox8.Controls.Add(Me.RadioButtonUnicodeImport)
        Me.GroupBox8.Controls.Add(Me.RadioButtonAsciiImport)
        Me.GroupBox8.Controls.Add(Me.RadioButtonDefaultImport)
        Me.GroupBox8.Location = New System.Drawing.Point(5, 174)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(264, 112)
        Me.GroupBox8.TabIndex = 4
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Import/Open system encoding text"
        '
        'RadioButtonUTF8Import
        '
        Me.RadioButtonUTF8Import.AutoSize = True
        Me.RadioButtonUTF8Import.Location = New System.Drawing.Point(6, 88)
        Me.RadioButtonUTF8Import.Name = "RadioButtonUTF8Import"
        Me.RadioButtonUTF8Import.Size = New System.Drawing.Size(52, 17)
        Me.RadioButtonUTF8Import.TabIndex = 3
        Me.RadioButtonUTF8Import.TabStop = True
        Me.RadioButtonUTF8Import.Text = "UTF8"
        Me.RadioButtonUTF8Import.UseVisualStyleBackColor = True
        '
        'RadioButtonUnicodeImport
        '
        Me.RadioButtonUnicodeImport.AutoSize = True
        Me.RadioButtonUnicodeImport.Location = New System.Drawing.Point(6, 65)
        Me.RadioButtonUnicodeImport.Name = "RadioButtonUnicodeImport"
        Me.RadioButtonUnicodeImport.Size = New System.Drawing.Size(65, 17)
        Me.RadioButtonUnicodeImport.TabIndex = 2
        Me.RadioButtonUnicodeImport.TabStop = True
        Me.RadioButtonUnicodeImport.Text = "Unicode"
        Me.RadioButtonUnicodeImport.UseVisualStyleBackColor = True
        '
        'RadioButtonAsciiImport
        '
        Me.RadioButtonAsciiImport.AutoSize = True
        Me.RadioButtonAsciiImport.Location = New System.Drawing.Point(6, 42)
        Me.RadioButtonAsciiImport.Name = "RadioButtonAsciiImport"
        Me.RadioButtonAsciiImport.Size = New System.Drawing.Size(52, 17)
        Me.RadioButtonAsciiImport.TabIndex = 1
        Me.RadioButtonAsciiImport.TabStop = True
        Me.RadioButtonAsciiImport.Text = "ASCII"
        Me.RadioButtonAsciiImport.UseVisualStyleBackColor = True
        '
        'RadioButtonDefaultImport
        '
        Me.RadioButtonDefaultImport.AutoSize = True
        Me.RadioButtonDefaultImport.Location = New System.Drawing.Point(6, 19)
        Me.RadioButtonDefaultImport.Name = "RadioButtonDefaultImport"
        Me.RadioButtonDefaultImport.Size = New System.Drawing.Size(59, 17)
        Me.RadioButtonDefaultImport.TabIndex = 0
        Me.RadioButtonDefaultImport.TabStop = True
        Me.RadioButtonDefaultImport.Text = "Default"
        Me.RadioButtonDefaultImport.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(5, 32)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(86, 13)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "Export Separator"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.RadioButtonUTF8Export)
        Me.GroupBox7.Controls.Add(Me.RadioButtonUnicodeExport)
        Me.GroupBox7.Controls.Add(Me.RadioButtonAsciiExport)
        Me.GroupBox7.Controls.Add(Me.RadioButtonDefaultExport)
        Me.GroupBox7.Location = New System.Drawing.Point(5, 56)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(264, 112)
        Me.GroupBox7.TabIndex = 3
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Export system encoding text"
        '
        'RadioButtonUTF8Export
        '
        Me.RadioButtonUTF8Export.AutoSize = True
        Me.RadioButtonUTF8Export.Location = New System.Drawing.Point(6, 88)
        Me.RadioButtonUTF8Export.Name = "RadioButtonUTF8Export"
        Me.RadioButtonUTF8Export.Size = New System.Drawing.Size(52, 17)
        Me.RadioButtonUTF8Export.TabIndex = 3
        Me.RadioButtonUTF8Export.TabStop = True
        Me.RadioButtonUTF8Export.Text = "UTF8"
        Me.RadioButtonUTF8Export.UseVisualStyleBackColor = True
        '
        'RadioButtonUnicodeExport
        '
        Me.RadioButtonUnicodeExport.AutoSize = True
        Me.RadioButtonUnicodeExport.Location = New System.Drawing.Point(6, 65)
        Me.RadioButtonUnicodeExport.Name = "RadioButtonUnicodeExport"
        Me.RadioButtonUnicodeExport.Size = New System.Drawing.Size(65, 17)
        Me.RadioButtonUnicodeExport.TabIndex = 2
        Me.RadioButtonUnicodeExport.TabStop = True
        Me.RadioButtonUnicodeExport.Text = "Unicode"
        Me.RadioButtonUnicodeExport.UseVisualStyleBackColor = True
        '
        'RadioButtonAsciiExport
        '
        Me.RadioButtonAsciiExport.AutoSize = True
        Me.RadioButtonAsciiExport.Location = New System.Drawing.Point(6, 42)
        Me.RadioButtonAsciiExport.Name = "RadioButtonAsciiExport"
        Me.RadioButtonAsciiExport.Size = New System.Drawing.Size(52, 17)
        Me.RadioButtonAsciiExport.TabIndex = 1
        Me.RadioButtonAsciiExport.TabStop = True
        Me.RadioButtonAsciiExport.Text = "ASCII"
        Me.RadioButtonAsciiExport.UseVisualStyleBackColor = True
        '
        'RadioButtonDefaultExport
        '
        Me.RadioButtonDefaultExport.AutoSize = True
        Me.RadioButtonDefaultExport.Location = New System.Drawing.Point(6, 19)
        Me.RadioButtonDefaultExport.Name = "RadioButtonDefaultExport"
        Me.RadioButtonDefaultExport.Size = New System.Drawing.Size(59, 17)
        Me.RadioButtonDefaultExport.TabIndex = 0
        Me.RadioButtonDefaultExport.TabStop = True
        Me.RadioButtonDefaultExport.Text = "Default"
        Me.RadioButtonDefaultExport.UseVisualStyleBackColor = True
        '
        'TextBoxCSVSeparator
        '
        Me.TextBoxCSVSeparator.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCSVSeparator.Location = New System.Drawing.Point(97, 24)
        Me.TextBoxCSVSeparator.Name = "TextBoxCSVSeparator"
        Me.TextBoxCSVSeparator.Size = New System.Drawing.Size(46, 26)
        Me.TextBoxCSVSeparator.TabIndex = 1
        Me.TextBoxCSVSeparator.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(149, 32)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(115, 13)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = "(Must be "","" or "";"")"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.CheckBox_Mode_Debug)
        Me.GroupControl3.Location = New System.Drawing.Point(572, 123)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(237, 51)
        Me.GroupControl3.TabIndex = 24
        Me.GroupControl3.Text = "Mode Debug"
        '
        'CheckBox_Mode_Debug
        '
        Me.CheckBox_Mode_Debug.AutoSize = True
        Me.CheckBox_Mode_Debug.Location = New System.Drawing.Point(5, 24)
        Me.CheckBox_Mode_Debug.Name = "CheckBox_Mode_Debug"
        Me.CheckBox_Mode_Debug.Size = New System.Drawing.Size(124, 17)
        Me.CheckBox_Mode_Debug.TabIndex = 0
        Me.CheckBox_Mode_Debug.Text = "Enable Mode Debug"
        Me.CheckBox_Mode_Debug.UseVisualStyleBackColor = True
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.CheckBox_Updates)
        Me.GroupControl2.Location = New System.Drawing.Point(572, 64)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(237, 52)
        Me.GroupControl2.TabIndex = 23
        Me.GroupControl2.Text = "Updates"
        '
        'CheckBox_Updates
        '
        Me.CheckBox_Updates.AutoSize = True
        Me.CheckBox_Updates.Location = New System.Drawing.Point(5, 25)
        Me.CheckBox_Updates.Name = "CheckBox_Updates"
        Me.CheckBox_Updates.Size = New System.Drawing.Size(158, 17)
        Me.CheckBox_Updates.TabIndex = 0
        Me.CheckBox_Updates.Text = "Automatic Check for update"
        Me.CheckBox_Updates.UseVisualStyleBackColor = True
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.CheckBox_Player_Cards)
        Me.GroupControl1.Location = New System.Drawing.Point(572, 6)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(237, 51)
        Me.GroupControl1.TabIndex = 22
        Me.GroupControl1.Text = "Players Cards"
        '
        'CheckBox_Player_Cards
        '
        Me.CheckBox_Player_Cards.AutoSize = True
        Me.CheckBox_Player_Cards.Location = New System.Drawing.Point(5, 26)
        Me.CheckBox_Player_Cards.Name = "CheckBox_Player_Cards"
        Me.CheckBox_Player_Cards.Size = New System.Drawing.Size(215, 17)
        Me.CheckBox_Player_Cards.TabIndex = 0
        Me.CheckBox_Player_Cards.Text = "Check players cards limitation  Max = 11"
        Me.CheckBox_Player_Cards.UseVisualStyleBackColor = True
        '
        'Button_Save_Preferences
        '
        Me.Button_Save_Preferences.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Save_Preferences.Image = Global.PROEVOEditeur2013.My.Resources.Resources.Save2
        Me.Button_Save_Preferences.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Save_Preferences.Location = New System.Drawing.Point(645, 560)
        Me.Button_Save_Preferences.Name = "Button_Save_Preferences"
        Me.Button_Save_Preferences.Size = New System.Drawing.Size(162, 30)
        Me.Button_Save_Preferences.TabIndex = 20
        Me.Button_Save_Preferences.Text = "Save preferences"
        Me.Button_Save_Preferences.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "backup.png")
        Me.ImageList1.Images.SetKeyName(1, "Profil.png")
        Me.ImageList1.Images.SetKeyName(2, "langue.png")
        Me.ImageList1.Images.SetKeyName(3, "Settings.png")
        '
        'BtnSaveProfile
        '
        Me.BtnSaveProfile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSaveProfile.Image = Global.PROEVOEditeur2013.My.Resources.Resources.Save2
        Me.BtnSaveProfile.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnSaveProfile.Location = New System.Drawing.Point(600, 691)
        Me.BtnSaveProfile.Name = "BtnSaveProfile"
        Me.BtnSaveProfile.Size = New System.Drawing.Size(104, 30)
        Me.BtnSaveProfile.TabIndex = 19
        Me.BtnSaveProfile.Text = "Save profile"
        Me.BtnSaveProfile.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnSaveProfile.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Gold
        Me.PictureBox1.Location = New System.Drawing.Point(-1, -1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(819, 32)
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gold
        Me.Panel1.BackgroundImage = Global.PROEVOEditeur2013.My.Resources.Resources.configuration
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Location = New System.Drawing.Point(-1, -1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(32, 32)
        Me.Panel1.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Gold
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(37, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(107, 16)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Configurations"
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Infos"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Red
        Me.Label16.Location = New System.Drawing.Point(165, 698)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(326, 16)
        Me.Label16.TabIndex = 22
        Me.Label16.Text = "/!\ Please make a backup before do anything !"
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.Table_Profils})
        '
        'Table_Profils
        '
        Me.Table_Profils.TableName = "Table_Profils"
        '
        'Options
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(818, 727)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.BtnSaveProfile)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Options"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Options"
        CType(Me.PictureBox_Boots_DB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Balls_DB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Nb_Players_Data, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage_General.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox_Kitserver_IMG_Folder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Kitserver_Folder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox18.ResumeLayout(False)
        Me.XtraTabPage_dt04.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.PictureBox_CL_Kits_DB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.PictureBox_Rosters_CLB_DB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_TeamsNames_CLB_DB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Kits_CLB_DB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Teams_Data_CLB_DB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Leagues_CLB_DB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Players_CLB_DB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Formations_CLB_DB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Flags_128, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Rosters_DB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_TeamsNames_DB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Nationalities_Groups_DB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Nationalities_DB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Teams_Locations_DB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Kits_DB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Locked_Players_Data, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Players_DB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Formations_DB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Teams_Data_DB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Leagues_DB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage_dt0f.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.PictureBox_CL_Kits_DB_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        CType(Me.PictureBox_dt0f, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.PictureBox_Rosters_CLB_DB_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_TeamsNames_CLB_DB_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Kits_CLB_DB_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Teams_Data_CLB_DB_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Leagues_CLB_DB_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Players_CLB_DB_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Formations_CLB_DB_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Flags_128_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Rosters_DB_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_TeamsNames_DB_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Nationalities_Groups_DB_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Nationalities_DB_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Locked_Players_DB_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Teams_Locations_DB_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Kits_DB_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Locked_Players_Data_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Players_DB_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Boots_DB_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Balls_DB_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Nb_Players_Data_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Formations_DB_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Teams_Data_DB_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Leagues_DB_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage_dt0f_Extras.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        CType(Me.PictureBox_Boots_Preview_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.PictureBox_Callnames_POR_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Callnames_SPA_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Callnames_JAP_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Callnames_MEX_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Callnames_GRE_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Callnames_ITA_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Callnames_FRE_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Callnames_GER_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Callnames_BRA_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Callnames_ENG_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.PictureBox_Chants_DB_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage_dt03.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.PictureBox_Callnames_ENG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBox_Chants, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage_dt0c.ResumeLayout(False)
        Me.XtraTabPage_dt0c.PerformLayout()
        CType(Me.PictureBox_Boots_Preview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage_dt07.ResumeLayout(False)
        Me.XtraTabPage_dt07.PerformLayout()
        CType(Me.PictureBox_Banners_Preview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage_Kitserver_Maps.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.PictureBoxFacesMap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxBootsMap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxBallsMap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxStadiumsMap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_UniMap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        Me.GroupControl9.PerformLayout()
        CType(Me.PictureBox_DLC_Folder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_PES_EXE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_PES_Folder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_OF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        Me.GroupControl7.PerformLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        Me.GroupControl6.PerformLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Table_Profils, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
