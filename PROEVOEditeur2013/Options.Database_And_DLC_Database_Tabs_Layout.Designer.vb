Partial Class Options
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Options))
        '
        'Button_Open_Nationalities_Groups_DB
        '
        Me.Button_Open_Nationalities_Groups_DB.TabIndex = 83
        Me.ToolTip1.SetToolTip(Me.Button_Open_Nationalities_Groups_DB, "Load file manually")
        Me.Button_Open_Nationalities_Groups_DB.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Nationalities_DB
        '
        Me.CheckBox_AutoLoad_Nationalities_DB.AutoSize = True
        Me.CheckBox_AutoLoad_Nationalities_DB.Location = New System.Drawing.Point(245, 145)
        Me.CheckBox_AutoLoad_Nationalities_DB.Name = "CheckBox_AutoLoad_Nationalities_DB"
        Me.CheckBox_AutoLoad_Nationalities_DB.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Nationalities_DB.TabIndex = 80
        Me.ToolTip1.SetToolTip(Me.CheckBox_AutoLoad_Nationalities_DB, "Check it to load automatically datas at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Startup will be more long !")
        Me.CheckBox_AutoLoad_Nationalities_DB.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(6, 144)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(154, 13)
        Me.Label35.TabIndex = 77
        Me.Label35.Text = "Unnamed_24.bin (Nationalities)"
        '
        'PictureBox_Nationalities_DB
        '
        Me.PictureBox_Nationalities_DB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Nationalities_DB.Location = New System.Drawing.Point(183, 138)
        Me.PictureBox_Nationalities_DB.Name = "PictureBox_Nationalities_DB"
        Me.PictureBox_Nationalities_DB.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Nationalities_DB.TabIndex = 78
        Me.PictureBox_Nationalities_DB.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox_Nationalities_DB, "Show if file exists in Kitserver !")
        '
        'Button_Open_Nationalities_DB
        '
        Me.Button_Open_Nationalities_DB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Nationalities_DB.Image = CType(resources.GetObject("Button_Open_Nationalities_DB.Image"), System.Drawing.Image)
        Me.Button_Open_Nationalities_DB.Location = New System.Drawing.Point(214, 139)
        Me.Button_Open_Nationalities_DB.Name = "Button_Open_Nationalities_DB"
        Me.Button_Open_Nationalities_DB.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Nationalities_DB.TabIndex = 79
        Me.ToolTip1.SetToolTip(Me.Button_Open_Nationalities_DB, "Load file manually")
        Me.Button_Open_Nationalities_DB.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Enabled = False
        Me.CheckBox5.Location = New System.Drawing.Point(245, 83)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox5.TabIndex = 76
        Me.ToolTip1.SetToolTip(Me.CheckBox5, "Check it to load automatically datas at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Startup will be more long !")
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Enabled = False
        Me.Label8.Location = New System.Drawing.Point(6, 82)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(137, 13)
        Me.Label8.TabIndex = 73
        Me.Label8.Text = "Unnamed_23.bin (Cities FL)"
        '
        'PictureBox7
        '
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox7.Enabled = False
        Me.PictureBox7.Location = New System.Drawing.Point(183, 76)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox7.TabIndex = 74
        Me.PictureBox7.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox7, "Show if file exists in Kitserver !")
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(214, 77)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(25, 25)
        Me.Button1.TabIndex = 75
        Me.ToolTip1.SetToolTip(Me.Button1, "Load file manually")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Teams_Locations_DB
        '
        Me.CheckBox_AutoLoad_Teams_Locations_DB.AutoSize = True
        Me.CheckBox_AutoLoad_Teams_Locations_DB.Enabled = False
        Me.CheckBox_AutoLoad_Teams_Locations_DB.Location = New System.Drawing.Point(245, 114)
        Me.CheckBox_AutoLoad_Teams_Locations_DB.Name = "CheckBox_AutoLoad_Teams_Locations_DB"
        Me.CheckBox_AutoLoad_Teams_Locations_DB.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Teams_Locations_DB.TabIndex = 72
        Me.ToolTip1.SetToolTip(Me.CheckBox_AutoLoad_Teams_Locations_DB, "Check it to load automatically datas at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Startup will be more long !")
        Me.CheckBox_AutoLoad_Teams_Locations_DB.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Enabled = False
        Me.Label34.Location = New System.Drawing.Point(6, 113)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(151, 13)
        Me.Label34.TabIndex = 69
        Me.Label34.Text = "Unnamed_xx.bin (Teams Loc.)"
        '
        'PictureBox_Teams_Locations_DB
        '
        Me.PictureBox_Teams_Locations_DB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Teams_Locations_DB.Enabled = False
        Me.PictureBox_Teams_Locations_DB.Location = New System.Drawing.Point(183, 107)
        Me.PictureBox_Teams_Locations_DB.Name = "PictureBox_Teams_Locations_DB"
        Me.PictureBox_Teams_Locations_DB.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Teams_Locations_DB.TabIndex = 70
        Me.PictureBox_Teams_Locations_DB.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox_Teams_Locations_DB, "Show if file exists in Kitserver !")
        '
        'Button_Open_Teams_Locations_DB
        '
        Me.Button_Open_Teams_Locations_DB.Enabled = False
        Me.Button_Open_Teams_Locations_DB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Teams_Locations_DB.Image = CType(resources.GetObject("Button_Open_Teams_Locations_DB.Image"), System.Drawing.Image)
        Me.Button_Open_Teams_Locations_DB.Location = New System.Drawing.Point(214, 108)
        Me.Button_Open_Teams_Locations_DB.Name = "Button_Open_Teams_Locations_DB"
        Me.Button_Open_Teams_Locations_DB.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Teams_Locations_DB.TabIndex = 71
        Me.ToolTip1.SetToolTip(Me.Button_Open_Teams_Locations_DB, "Load file manually")
        Me.Button_Open_Teams_Locations_DB.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Kits_DB
        '
        Me.CheckBox_AutoLoad_Kits_DB.AutoSize = True
        Me.CheckBox_AutoLoad_Kits_DB.Location = New System.Drawing.Point(483, 176)
        Me.CheckBox_AutoLoad_Kits_DB.Name = "CheckBox_AutoLoad_Kits_DB"
        Me.CheckBox_AutoLoad_Kits_DB.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Kits_DB.TabIndex = 68
        Me.ToolTip1.SetToolTip(Me.CheckBox_AutoLoad_Kits_DB, "Check it to load automatically datas at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Startup will be more long !")
        Me.CheckBox_AutoLoad_Kits_DB.UseVisualStyleBackColor = True
        '
        'Button_Open_Kits_DB
        '
        Me.Button_Open_Kits_DB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Kits_DB.Image = My.Resources.Resources.open
        Me.Button_Open_Kits_DB.Location = New System.Drawing.Point(452, 170)
        Me.Button_Open_Kits_DB.Name = "Button_Open_Kits_DB"
        Me.Button_Open_Kits_DB.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Kits_DB.TabIndex = 67
        Me.ToolTip1.SetToolTip(Me.Button_Open_Kits_DB, "Load file manually")
        Me.Button_Open_Kits_DB.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(266, 177)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(97, 13)
        Me.Label32.TabIndex = 65
        Me.Label32.Text = "Unnamed_35 (Kits)"
        '
        'PictureBox_Kits_DB
        '
        Me.PictureBox_Kits_DB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Kits_DB.Location = New System.Drawing.Point(421, 169)
        Me.PictureBox_Kits_DB.Name = "PictureBox_Kits_DB"
        Me.PictureBox_Kits_DB.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Kits_DB.TabIndex = 66
        Me.PictureBox_Kits_DB.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox_Kits_DB, "Show if file exists in Kitserver !")
        '
        'CheckBox_AutoLoad_Balls_DB
        '
        Me.CheckBox_AutoLoad_Balls_DB.AutoSize = True
        Me.CheckBox_AutoLoad_Balls_DB.Location = New System.Drawing.Point(245, 52)
        Me.CheckBox_AutoLoad_Balls_DB.Name = "CheckBox_AutoLoad_Balls_DB"
        Me.CheckBox_AutoLoad_Balls_DB.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Balls_DB.TabIndex = 64
        Me.ToolTip1.SetToolTip(Me.CheckBox_AutoLoad_Balls_DB, "Check it to load automatically datas at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Startup will be more long !")
        Me.CheckBox_AutoLoad_Balls_DB.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Players_DB
        '
        Me.CheckBox_AutoLoad_Players_DB.AutoSize = True
        Me.CheckBox_AutoLoad_Players_DB.Location = New System.Drawing.Point(245, 207)
        Me.CheckBox_AutoLoad_Players_DB.Name = "CheckBox_AutoLoad_Players_DB"
        Me.CheckBox_AutoLoad_Players_DB.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Players_DB.TabIndex = 63
        Me.ToolTip1.SetToolTip(Me.CheckBox_AutoLoad_Players_DB, "Check it to load automatically datas at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Startup will be more long !")
        Me.CheckBox_AutoLoad_Players_DB.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Formations_DB
        '
        Me.CheckBox_AutoLoad_Formations_DB.AutoSize = True
        Me.CheckBox_AutoLoad_Formations_DB.Location = New System.Drawing.Point(483, 21)
        Me.CheckBox_AutoLoad_Formations_DB.Name = "CheckBox_AutoLoad_Formations_DB"
        Me.CheckBox_AutoLoad_Formations_DB.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Formations_DB.TabIndex = 62
        Me.ToolTip1.SetToolTip(Me.CheckBox_AutoLoad_Formations_DB, "Check it to load automatically datas at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Startup will be more long !")
        Me.CheckBox_AutoLoad_Formations_DB.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Boots_DB
        '
        Me.CheckBox_AutoLoad_Boots_DB.AutoSize = True
        Me.CheckBox_AutoLoad_Boots_DB.Location = New System.Drawing.Point(245, 300)
        Me.CheckBox_AutoLoad_Boots_DB.Name = "CheckBox_AutoLoad_Boots_DB"
        Me.CheckBox_AutoLoad_Boots_DB.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Boots_DB.TabIndex = 61
        Me.ToolTip1.SetToolTip(Me.CheckBox_AutoLoad_Boots_DB, "Check it to load automatically datas at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Startup will be more long !")
        Me.CheckBox_AutoLoad_Boots_DB.UseVisualStyleBackColor = True
        '
        'CheckBoxAutoLoad_Locked_Players_Data
        '
        Me.CheckBoxAutoLoad_Locked_Players_Data.AutoSize = True
        Me.CheckBoxAutoLoad_Locked_Players_Data.Enabled = False
        Me.CheckBoxAutoLoad_Locked_Players_Data.Location = New System.Drawing.Point(245, 269)
        Me.CheckBoxAutoLoad_Locked_Players_Data.Name = "CheckBoxAutoLoad_Locked_Players_Data"
        Me.CheckBoxAutoLoad_Locked_Players_Data.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxAutoLoad_Locked_Players_Data.TabIndex = 60
        Me.ToolTip1.SetToolTip(Me.CheckBoxAutoLoad_Locked_Players_Data, "Check it to load automatically datas at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Startup will be more long !")
        Me.CheckBoxAutoLoad_Locked_Players_Data.UseVisualStyleBackColor = True
        '
        'PictureBox_Locked_Players_Data
        '
        Me.PictureBox_Locked_Players_Data.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Locked_Players_Data.Enabled = False
        Me.PictureBox_Locked_Players_Data.Location = New System.Drawing.Point(183, 262)
        Me.PictureBox_Locked_Players_Data.Name = "PictureBox_Locked_Players_Data"
        Me.PictureBox_Locked_Players_Data.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Locked_Players_Data.TabIndex = 59
        Me.PictureBox_Locked_Players_Data.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox_Locked_Players_Data, "Show if file exists in Kitserver !")
        '
        'PictureBox_Players_DB
        '
        Me.PictureBox_Players_DB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Players_DB.Location = New System.Drawing.Point(183, 200)
        Me.PictureBox_Players_DB.Name = "PictureBox_Players_DB"
        Me.PictureBox_Players_DB.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Players_DB.TabIndex = 58
        Me.PictureBox_Players_DB.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox_Players_DB, "Show if file exists in Kitserver !")
        '
        'PictureBox_Formations_DB
        '
        Me.PictureBox_Formations_DB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Formations_DB.Location = New System.Drawing.Point(421, 14)
        Me.PictureBox_Formations_DB.Name = "PictureBox_Formations_DB"
        Me.PictureBox_Formations_DB.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Formations_DB.TabIndex = 5
        Me.PictureBox_Formations_DB.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox_Formations_DB, "Show if file exists in Kitserver !")
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(266, 115)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(130, 13)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Unnamed_33 (Teams DB)"
        '
        'PictureBox_Teams_Data_DB
        '
        Me.PictureBox_Teams_Data_DB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Teams_Data_DB.Location = New System.Drawing.Point(421, 107)
        Me.PictureBox_Teams_Data_DB.Name = "PictureBox_Teams_Data_DB"
        Me.PictureBox_Teams_Data_DB.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Teams_Data_DB.TabIndex = 7
        Me.PictureBox_Teams_Data_DB.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox_Teams_Data_DB, "Show if file exists in Kitserver !")
        '
        'CheckBox_AutoLoad_Leagues_DB
        '
        Me.CheckBox_AutoLoad_Leagues_DB.AutoSize = True
        Me.CheckBox_AutoLoad_Leagues_DB.Location = New System.Drawing.Point(483, 145)
        Me.CheckBox_AutoLoad_Leagues_DB.Name = "CheckBox_AutoLoad_Leagues_DB"
        Me.CheckBox_AutoLoad_Leagues_DB.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Leagues_DB.TabIndex = 44
        Me.ToolTip1.SetToolTip(Me.CheckBox_AutoLoad_Leagues_DB, "Check it to load automatically datas at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Startup will be more long !")
        Me.CheckBox_AutoLoad_Leagues_DB.UseVisualStyleBackColor = True
        '
        'Button_Open_Teams_Data_DB
        '
        Me.Button_Open_Teams_Data_DB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Teams_Data_DB.Image = My.Resources.Resources.open
        Me.Button_Open_Teams_Data_DB.Location = New System.Drawing.Point(452, 108)
        Me.Button_Open_Teams_Data_DB.Name = "Button_Open_Teams_Data_DB"
        Me.Button_Open_Teams_Data_DB.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Teams_Data_DB.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.Button_Open_Teams_Data_DB, "Load file manually")
        Me.Button_Open_Teams_Data_DB.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Teams_Data_DB
        '
        Me.CheckBox_AutoLoad_Teams_Data_DB.AutoSize = True
        Me.CheckBox_AutoLoad_Teams_Data_DB.Location = New System.Drawing.Point(483, 114)
        Me.CheckBox_AutoLoad_Teams_Data_DB.Name = "CheckBox_AutoLoad_Teams_Data_DB"
        Me.CheckBox_AutoLoad_Teams_Data_DB.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Teams_Data_DB.TabIndex = 33
        Me.ToolTip1.SetToolTip(Me.CheckBox_AutoLoad_Teams_Data_DB, "Check it to load automatically datas at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Startup will be more long !")
        Me.CheckBox_AutoLoad_Teams_Data_DB.UseVisualStyleBackColor = True
        '
        'Button_Open_Leagues_DB
        '
        Me.Button_Open_Leagues_DB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Leagues_DB.Image = My.Resources.Resources.open
        Me.Button_Open_Leagues_DB.Location = New System.Drawing.Point(452, 139)
        Me.Button_Open_Leagues_DB.Name = "Button_Open_Leagues_DB"
        Me.Button_Open_Leagues_DB.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Leagues_DB.TabIndex = 43
        Me.ToolTip1.SetToolTip(Me.Button_Open_Leagues_DB, "Load file manually")
        Me.Button_Open_Leagues_DB.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(266, 146)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(121, 13)
        Me.Label21.TabIndex = 41
        Me.Label21.Text = "Unnamed_34 (Leagues)"
        '
        'PictureBox_Leagues_DB
        '
        Me.PictureBox_Leagues_DB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Leagues_DB.Location = New System.Drawing.Point(421, 138)
        Me.PictureBox_Leagues_DB.Name = "PictureBox_Leagues_DB"
        Me.PictureBox_Leagues_DB.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Leagues_DB.TabIndex = 42
        Me.PictureBox_Leagues_DB.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox_Leagues_DB, "Show if file exists in Kitserver !")
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(776, 303)
        Me.ShapeContainer1.TabIndex = 93
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 261
        Me.LineShape1.X2 = 261
        Me.LineShape1.Y1 = 2
        Me.LineShape1.Y2 = 299
        '
        'XtraTabPage_dt0f
        '
        Me.XtraTabPage_dt0f.Controls.Add(Me.GroupBox9)
        Me.XtraTabPage_dt0f.Image = My.Resources.Resources.Not_Find_16
        Me.XtraTabPage_dt0f.Name = "XtraTabPage_dt0f"
        Me.XtraTabPage_dt0f.Size = New System.Drawing.Size(790, 329)
        Me.XtraTabPage_dt0f.Text = "[dt0f.img] DLC Database"
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox9.Controls.Add(Me.CheckBox_AutoLoad_Extra_DLC_CL_Kits_DB)
        Me.GroupBox9.Controls.Add(Me.Label75)
        Me.GroupBox9.Controls.Add(Me.PictureBox_CL_Kits_DB_DLC)
        Me.GroupBox9.Controls.Add(Me.Button_Open_CL_Kits_DB_DLC)
        Me.GroupBox9.Controls.Add(Me.GroupBox22)
        Me.GroupBox9.Controls.Add(Me.GroupBox10)
        Me.GroupBox9.Controls.Add(Me.CheckBox_AutoLoad_Extra_DLC_Flags_128)
        Me.GroupBox9.Controls.Add(Me.Button_Open_Flags_128_DLC)
        Me.GroupBox9.Controls.Add(Me.Label58)
        Me.GroupBox9.Controls.Add(Me.PictureBox_Flags_128_DLC)
        Me.GroupBox9.Controls.Add(Me.Label59)
        Me.GroupBox9.Controls.Add(Me.PictureBox_Rosters_DB_DLC)
        Me.GroupBox9.Controls.Add(Me.Button_Open_Rosters_DB_DLC)
        Me.GroupBox9.Controls.Add(Me.CheckBox_AutoLoad_Extra_DLC_Rosters_DB)
        Me.GroupBox9.Controls.Add(Me.Label60)
        Me.GroupBox9.Controls.Add(Me.PictureBox_TeamsNames_DB_DLC)
        Me.GroupBox9.Controls.Add(Me.Button_Open_TeamsNames_DB_DLC)
        Me.GroupBox9.Controls.Add(Me.CheckBox_AutoLoad_Extra_DLC_TeamsNames_DB)
        Me.GroupBox9.Controls.Add(Me.CheckBox_AutoLoad_Extra_DLC_Nationalities_Groups_DB)
        Me.GroupBox9.Controls.Add(Me.Label61)
        Me.GroupBox9.Controls.Add(Me.PictureBox_Nationalities_Groups_DB_DLC)
        Me.GroupBox9.Controls.Add(Me.Button_Open_Nationalities_Groups_DB_DLC)
        Me.GroupBox9.Controls.Add(Me.CheckBox_AutoLoad_Extra_DLC_Nationalities_DB)
        Me.GroupBox9.Controls.Add(Me.Label62)
        Me.GroupBox9.Controls.Add(Me.PictureBox_Nationalities_DB_DLC)
        Me.GroupBox9.Controls.Add(Me.Button_Open_Nationalities_DB_DLC)
        Me.GroupBox9.Controls.Add(Me.CheckBoxAutoLoad_Extra_DLC_Locked_Players_DB)
        Me.GroupBox9.Controls.Add(Me.Label63)
        Me.GroupBox9.Controls.Add(Me.PictureBox_Locked_Players_DB_DLC)
        Me.GroupBox9.Controls.Add(Me.Button_Open_Locked_Players_DB_DLC)
        Me.GroupBox9.Controls.Add(Me.CheckBox_AutoLoad_Extra_DLC_Teams_Locations_DB)
        Me.GroupBox9.Controls.Add(Me.Label64)
        Me.GroupBox9.Controls.Add(Me.PictureBox_Teams_Locations_DB_DLC)
        Me.GroupBox9.Controls.Add(Me.Button_Open_Teams_Locations_DB_DLC)
        Me.GroupBox9.Controls.Add(Me.CheckBox_AutoLoad_Extra_DLC_Kits_DB)
        Me.GroupBox9.Controls.Add(Me.Button_Open_Kits_DB_DLC)
        Me.GroupBox9.Controls.Add(Me.Label65)
        Me.GroupBox9.Controls.Add(Me.PictureBox_Kits_DB_DLC)
        Me.GroupBox9.Controls.Add(Me.CheckBox_AutoLoad_Extra_DLC_Balls_DB)
        Me.GroupBox9.Controls.Add(Me.CheckBox_AutoLoad_Extra_DLC_Players_DB)
        Me.GroupBox9.Controls.Add(Me.CheckBox_AutoLoad_Extra_DLC_Formations_DB)
        Me.GroupBox9.Controls.Add(Me.CheckBox_AutoLoad_Extra_DLC_Boots_DB)
        Me.GroupBox9.Controls.Add(Me.CheckBoxAutoLoad_Locked_Players_Data_DLC)
        Me.GroupBox9.Controls.Add(Me.PictureBox_Locked_Players_Data_DLC)
        Me.GroupBox9.Controls.Add(Me.PictureBox_Players_DB_DLC)
        Me.GroupBox9.Controls.Add(Me.Label66)
        Me.GroupBox9.Controls.Add(Me.PictureBox_Boots_DB_DLC)
        Me.GroupBox9.Controls.Add(Me.Button_Open_Boots_DB_DLC)
        Me.GroupBox9.Controls.Add(Me.Label67)
        Me.GroupBox9.Controls.Add(Me.PictureBox_Balls_DB_DLC)
        Me.GroupBox9.Controls.Add(Me.Button_Open_Balls_DB_DLC)
        Me.GroupBox9.Controls.Add(Me.Label68)
        Me.GroupBox9.Controls.Add(Me.CheckBoxAutoLoad_Nb_Players_Data_DLC)
        Me.GroupBox9.Controls.Add(Me.BtnLoad_Nb_Players_Data_DLC)
        Me.GroupBox9.Controls.Add(Me.Label69)
        Me.GroupBox9.Controls.Add(Me.PictureBox_Nb_Players_Data_DLC)
        Me.GroupBox9.Controls.Add(Me.PictureBox_Formations_DB_DLC)
        Me.GroupBox9.Controls.Add(Me.Label70)
        Me.GroupBox9.Controls.Add(Me.Label71)
        Me.GroupBox9.Controls.Add(Me.BtnLoad_Locked_Players_Data_DLC)
        Me.GroupBox9.Controls.Add(Me.PictureBox_Teams_Data_DB_DLC)
        Me.GroupBox9.Controls.Add(Me.Button_Open_Players_DB_DLC)
        Me.GroupBox9.Controls.Add(Me.Label72)
        Me.GroupBox9.Controls.Add(Me.Button_Open_Formations_DB_DLC)
        Me.GroupBox9.Controls.Add(Me.CheckBox_AutoLoad_Extra_DLC_Leagues_DB)
        Me.GroupBox9.Controls.Add(Me.Button_Open_Teams_Data_DB_DLC)
        Me.GroupBox9.Controls.Add(Me.CheckBox_AutoLoad_Extra_DLC_Teams_Data_DB)
        Me.GroupBox9.Controls.Add(Me.Button_Open_Leagues_DB_DLC)
        Me.GroupBox9.Controls.Add(Me.Label73)
        Me.GroupBox9.Controls.Add(Me.PictureBox_Leagues_DB_DLC)
        Me.GroupBox9.Controls.Add(Me.ShapeContainer2)
        Me.GroupBox9.Location = New System.Drawing.Point(5, 3)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(782, 322)
        Me.GroupBox9.TabIndex = 14
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Database Kitserver"
        '
        'CheckBox_AutoLoad_Extra_DLC_CL_Kits_DB
        '
        Me.CheckBox_AutoLoad_Extra_DLC_CL_Kits_DB.AutoSize = True
        Me.CheckBox_AutoLoad_Extra_DLC_CL_Kits_DB.Location = New System.Drawing.Point(243, 22)
        Me.CheckBox_AutoLoad_Extra_DLC_CL_Kits_DB.Name = "CheckBox_AutoLoad_Extra_DLC_CL_Kits_DB"
        Me.CheckBox_AutoLoad_Extra_DLC_CL_Kits_DB.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Extra_DLC_CL_Kits_DB.TabIndex = 106
        Me.CheckBox_AutoLoad_Extra_DLC_CL_Kits_DB.UseVisualStyleBackColor = True
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(4, 21)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(142, 13)
        Me.Label75.TabIndex = 103
        Me.Label75.Text = "Unnamed_1972.bin (CL Kits)"
        '
        'PictureBox_CL_Kits_DB_DLC
        '
        Me.PictureBox_CL_Kits_DB_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_CL_Kits_DB_DLC.Location = New System.Drawing.Point(181, 15)
        Me.PictureBox_CL_Kits_DB_DLC.Name = "PictureBox_CL_Kits_DB_DLC"
        Me.PictureBox_CL_Kits_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_CL_Kits_DB_DLC.TabIndex = 104
        Me.PictureBox_CL_Kits_DB_DLC.TabStop = False
        '
        'Button_Open_CL_Kits_DB_DLC
        '
        Me.Button_Open_CL_Kits_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_CL_Kits_DB_DLC.Image = CType(resources.GetObject("Button_Open_CL_Kits_DB_DLC.Image"), System.Drawing.Image)
        Me.Button_Open_CL_Kits_DB_DLC.Location = New System.Drawing.Point(212, 16)
        Me.Button_Open_CL_Kits_DB_DLC.Name = "Button_Open_CL_Kits_DB_DLC"
        Me.Button_Open_CL_Kits_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_CL_Kits_DB_DLC.TabIndex = 105
        Me.Button_Open_CL_Kits_DB_DLC.UseVisualStyleBackColor = True
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.Button_Open_DLC_dt0f_Folder)
        Me.GroupBox22.Controls.Add(Me.PictureBox_dt0f)
        Me.GroupBox22.Controls.Add(Me.Label33)
        Me.GroupBox22.Location = New System.Drawing.Point(272, 267)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(231, 47)
        Me.GroupBox22.TabIndex = 62
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Kitserver Extra DLC img folder"
        '
        'Button_Open_DLC_dt0f_Folder
        '
        Me.Button_Open_DLC_dt0f_Folder.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_DLC_dt0f_Folder.Image = CType(resources.GetObject("Button_Open_DLC_dt0f_Folder.Image"), System.Drawing.Image)
        Me.Button_Open_DLC_dt0f_Folder.Location = New System.Drawing.Point(183, 17)
        Me.Button_Open_DLC_dt0f_Folder.Name = "Button_Open_DLC_dt0f_Folder"
        Me.Button_Open_DLC_dt0f_Folder.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_DLC_dt0f_Folder.TabIndex = 40
        Me.ToolTip1.SetToolTip(Me.Button_Open_DLC_dt0f_Folder, "Load file manually")
        Me.Button_Open_DLC_dt0f_Folder.UseVisualStyleBackColor = True
        '
        'PictureBox_dt0f
        '
        Me.PictureBox_dt0f.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_dt0f.Location = New System.Drawing.Point(152, 16)
        Me.PictureBox_dt0f.Name = "PictureBox_dt0f"
        Me.PictureBox_dt0f.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_dt0f.TabIndex = 2
        Me.PictureBox_dt0f.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox_dt0f, "Show if folder exists in Kitserver !")
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(6, 23)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(73, 13)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "dt0f.img folder"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label49)
        Me.GroupBox10.Controls.Add(Me.CheckBox6)
        Me.GroupBox10.Controls.Add(Me.PictureBox_Rosters_CLB_DB_DLC)
        Me.GroupBox10.Controls.Add(Me.Label50)
        Me.GroupBox10.Controls.Add(Me.Button_Open_Rosters_CLB_DB_DLC)
        Me.GroupBox10.Controls.Add(Me.PictureBox8)
        Me.GroupBox10.Controls.Add(Me.Button6)
        Me.GroupBox10.Controls.Add(Me.CheckBox_AutoLoad_Extra_DLC_Rosters_CLB_DB)
        Me.GroupBox10.Controls.Add(Me.Label51)
        Me.GroupBox10.Controls.Add(Me.PictureBox_TeamsNames_CLB_DB_DLC)
        Me.GroupBox10.Controls.Add(Me.Button_Open_TeamsNames_CLB_DB_DLC)
        Me.GroupBox10.Controls.Add(Me.CheckBox_AutoLoad_Extra_DLC_TeamsNames_CLB_DB)
        Me.GroupBox10.Controls.Add(Me.CheckBox_AutoLoad_Extra_DLC_Kits_CLB_DB)
        Me.GroupBox10.Controls.Add(Me.Button_Open_Kits_CLB_DB_DLC)
        Me.GroupBox10.Controls.Add(Me.Label52)
        Me.GroupBox10.Controls.Add(Me.PictureBox_Kits_CLB_DB_DLC)
        Me.GroupBox10.Controls.Add(Me.Label53)
        Me.GroupBox10.Controls.Add(Me.PictureBox_Teams_Data_CLB_DB_DLC)
        Me.GroupBox10.Controls.Add(Me.CheckBox_AutoLoad_Extra_DLC_Leagues_CLB_DB)
        Me.GroupBox10.Controls.Add(Me.Button_Open_Teams_Data_CLB_DB_DLC)
        Me.GroupBox10.Controls.Add(Me.CheckBox_AutoLoad_Extra_DLC_Teams_Data_CLB_DB)
        Me.GroupBox10.Controls.Add(Me.Button_Open_Leagues_CLB_DB_DLC)
        Me.GroupBox10.Controls.Add(Me.Label54)
        Me.GroupBox10.Controls.Add(Me.PictureBox_Leagues_CLB_DB_DLC)
        Me.GroupBox10.Controls.Add(Me.CheckBox_AutoLoad_Extra_DLC_Players_CLB_DB)
        Me.GroupBox10.Controls.Add(Me.CheckBox_AutoLoad_Extra_DLC_Formations_CLB_DB)
        Me.GroupBox10.Controls.Add(Me.PictureBox_Players_CLB_DB_DLC)
        Me.GroupBox10.Controls.Add(Me.Label55)
        Me.GroupBox10.Controls.Add(Me.CheckBox7)
        Me.GroupBox10.Controls.Add(Me.BtnLoad_Nb_Players_CLB_Data_DLC)
        Me.GroupBox10.Controls.Add(Me.Label56)
        Me.GroupBox10.Controls.Add(Me.PictureBox9)
        Me.GroupBox10.Controls.Add(Me.PictureBox_Formations_CLB_DB_DLC)
        Me.GroupBox10.Controls.Add(Me.Label57)
        Me.GroupBox10.Controls.Add(Me.Button_Open_Players_CLB_DB_DLC)
        Me.GroupBox10.Controls.Add(Me.Button_Open_Formations_CLB_DB_DLC)
        Me.GroupBox10.Location = New System.Drawing.Point(507, 14)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(269, 302)
        Me.GroupBox10.TabIndex = 102
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Copa Libertadores Database"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(5, 182)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(128, 13)
        Me.Label49.TabIndex = 141
        Me.Label49.Text = "Unnamed_1989 (Rosters)"
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Enabled = False
        Me.CheckBox6.Location = New System.Drawing.Point(247, 26)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox6.TabIndex = 101
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'PictureBox_Rosters_CLB_DB_DLC
        '
        Me.PictureBox_Rosters_CLB_DB_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Rosters_CLB_DB_DLC.Location = New System.Drawing.Point(185, 174)
        Me.PictureBox_Rosters_CLB_DB_DLC.Name = "PictureBox_Rosters_CLB_DB_DLC"
        Me.PictureBox_Rosters_CLB_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Rosters_CLB_DB_DLC.TabIndex = 142
        Me.PictureBox_Rosters_CLB_DB_DLC.TabStop = False
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Enabled = False
        Me.Label50.Location = New System.Drawing.Point(6, 27)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(171, 13)
        Me.Label50.TabIndex = 98
        Me.Label50.Text = "Unnamed_xx.bin (Teams Location)"
        '
        'Button_Open_Rosters_CLB_DB_DLC
        '
        Me.Button_Open_Rosters_CLB_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Rosters_CLB_DB_DLC.Image = CType(resources.GetObject("Button_Open_Rosters_CLB_DB_DLC.Image"), System.Drawing.Image)
        Me.Button_Open_Rosters_CLB_DB_DLC.Location = New System.Drawing.Point(216, 175)
        Me.Button_Open_Rosters_CLB_DB_DLC.Name = "Button_Open_Rosters_CLB_DB_DLC"
        Me.Button_Open_Rosters_CLB_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Rosters_CLB_DB_DLC.TabIndex = 143
        Me.Button_Open_Rosters_CLB_DB_DLC.UseVisualStyleBackColor = True
        '
        'PictureBox8
        '
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox8.Enabled = False
        Me.PictureBox8.Location = New System.Drawing.Point(185, 19)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox8.TabIndex = 99
        Me.PictureBox8.TabStop = False
        '
        'Button6
        '
        Me.Button6.Enabled = False
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Image = CType(resources.GetObject("Button6.Image"), System.Drawing.Image)
        Me.Button6.Location = New System.Drawing.Point(216, 20)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(25, 25)
        Me.Button6.TabIndex = 100
        Me.Button6.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Extra_DLC_Rosters_CLB_DB
        '
        Me.CheckBox_AutoLoad_Extra_DLC_Rosters_CLB_DB.AutoSize = True
        Me.CheckBox_AutoLoad_Extra_DLC_Rosters_CLB_DB.Location = New System.Drawing.Point(247, 181)
        Me.CheckBox_AutoLoad_Extra_DLC_Rosters_CLB_DB.Name = "CheckBox_AutoLoad_Extra_DLC_Rosters_CLB_DB"
        Me.CheckBox_AutoLoad_Extra_DLC_Rosters_CLB_DB.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Extra_DLC_Rosters_CLB_DB.TabIndex = 144
        Me.CheckBox_AutoLoad_Extra_DLC_Rosters_CLB_DB.UseVisualStyleBackColor = True
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(5, 151)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(160, 13)
        Me.Label51.TabIndex = 137
        Me.Label51.Text = "Unnamed_1988 (Teams Names)"
        '
        'PictureBox_TeamsNames_CLB_DB_DLC
        '
        Me.PictureBox_TeamsNames_CLB_DB_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_TeamsNames_CLB_DB_DLC.Location = New System.Drawing.Point(185, 143)
        Me.PictureBox_TeamsNames_CLB_DB_DLC.Name = "PictureBox_TeamsNames_CLB_DB_DLC"
        Me.PictureBox_TeamsNames_CLB_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_TeamsNames_CLB_DB_DLC.TabIndex = 138
        Me.PictureBox_TeamsNames_CLB_DB_DLC.TabStop = False
        '
        'Button_Open_TeamsNames_CLB_DB_DLC
        '
        Me.Button_Open_TeamsNames_CLB_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_TeamsNames_CLB_DB_DLC.Image = CType(resources.GetObject("Button_Open_TeamsNames_CLB_DB_DLC.Image"), System.Drawing.Image)
        Me.Button_Open_TeamsNames_CLB_DB_DLC.Location = New System.Drawing.Point(216, 144)
        Me.Button_Open_TeamsNames_CLB_DB_DLC.Name = "Button_Open_TeamsNames_CLB_DB_DLC"
        Me.Button_Open_TeamsNames_CLB_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_TeamsNames_CLB_DB_DLC.TabIndex = 139
        Me.Button_Open_TeamsNames_CLB_DB_DLC.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Extra_DLC_TeamsNames_CLB_DB
        '
        Me.CheckBox_AutoLoad_Extra_DLC_TeamsNames_CLB_DB.AutoSize = True
        Me.CheckBox_AutoLoad_Extra_DLC_TeamsNames_CLB_DB.Location = New System.Drawing.Point(247, 150)
        Me.CheckBox_AutoLoad_Extra_DLC_TeamsNames_CLB_DB.Name = "CheckBox_AutoLoad_Extra_DLC_TeamsNames_CLB_DB"
        Me.CheckBox_AutoLoad_Extra_DLC_TeamsNames_CLB_DB.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Extra_DLC_TeamsNames_CLB_DB.TabIndex = 140
        Me.CheckBox_AutoLoad_Extra_DLC_TeamsNames_CLB_DB.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Extra_DLC_Kits_CLB_DB
        '
        Me.CheckBox_AutoLoad_Extra_DLC_Kits_CLB_DB.AutoSize = True
        Me.CheckBox_AutoLoad_Extra_DLC_Kits_CLB_DB.Location = New System.Drawing.Point(247, 274)
        Me.CheckBox_AutoLoad_Extra_DLC_Kits_CLB_DB.Name = "CheckBox_AutoLoad_Extra_DLC_Kits_CLB_DB"
        Me.CheckBox_AutoLoad_Extra_DLC_Kits_CLB_DB.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Extra_DLC_Kits_CLB_DB.TabIndex = 136
        Me.CheckBox_AutoLoad_Extra_DLC_Kits_CLB_DB.UseVisualStyleBackColor = True
        '
        'Button_Open_Kits_CLB_DB_DLC
        '
        Me.Button_Open_Kits_CLB_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Kits_CLB_DB_DLC.Image = My.Resources.Resources.open
        Me.Button_Open_Kits_CLB_DB_DLC.Location = New System.Drawing.Point(216, 268)
        Me.Button_Open_Kits_CLB_DB_DLC.Name = "Button_Open_Kits_CLB_DB_DLC"
        Me.Button_Open_Kits_CLB_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Kits_CLB_DB_DLC.TabIndex = 135
        Me.Button_Open_Kits_CLB_DB_DLC.UseVisualStyleBackColor = True
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(5, 275)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(109, 13)
        Me.Label52.TabIndex = 133
        Me.Label52.Text = "Unnamed_1992 (Kits)"
        '
        'PictureBox_Kits_CLB_DB_DLC
        '
        Me.PictureBox_Kits_CLB_DB_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Kits_CLB_DB_DLC.Location = New System.Drawing.Point(185, 267)
        Me.PictureBox_Kits_CLB_DB_DLC.Name = "PictureBox_Kits_CLB_DB_DLC"
        Me.PictureBox_Kits_CLB_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Kits_CLB_DB_DLC.TabIndex = 134
        Me.PictureBox_Kits_CLB_DB_DLC.TabStop = False
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(5, 213)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(142, 13)
        Me.Label53.TabIndex = 125
        Me.Label53.Text = "Unnamed_1990 (Teams DB)"
        '
        'PictureBox_Teams_Data_CLB_DB_DLC
        '
        Me.PictureBox_Teams_Data_CLB_DB_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Teams_Data_CLB_DB_DLC.Location = New System.Drawing.Point(185, 205)
        Me.PictureBox_Teams_Data_CLB_DB_DLC.Name = "PictureBox_Teams_Data_CLB_DB_DLC"
        Me.PictureBox_Teams_Data_CLB_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Teams_Data_CLB_DB_DLC.TabIndex = 126
        Me.PictureBox_Teams_Data_CLB_DB_DLC.TabStop = False
        '
        'CheckBox_AutoLoad_Extra_DLC_Leagues_CLB_DB
        '
        Me.CheckBox_AutoLoad_Extra_DLC_Leagues_CLB_DB.AutoSize = True
        Me.CheckBox_AutoLoad_Extra_DLC_Leagues_CLB_DB.Location = New System.Drawing.Point(247, 243)
        Me.CheckBox_AutoLoad_Extra_DLC_Leagues_CLB_DB.Name = "CheckBox_AutoLoad_Extra_DLC_Leagues_CLB_DB"
        Me.CheckBox_AutoLoad_Extra_DLC_Leagues_CLB_DB.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Extra_DLC_Leagues_CLB_DB.TabIndex = 132
        Me.CheckBox_AutoLoad_Extra_DLC_Leagues_CLB_DB.UseVisualStyleBackColor = True
        '
        'Button_Open_Teams_Data_CLB_DB_DLC
        '
        Me.Button_Open_Teams_Data_CLB_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Teams_Data_CLB_DB_DLC.Image = My.Resources.Resources.open
        Me.Button_Open_Teams_Data_CLB_DB_DLC.Location = New System.Drawing.Point(216, 206)
        Me.Button_Open_Teams_Data_CLB_DB_DLC.Name = "Button_Open_Teams_Data_CLB_DB_DLC"
        Me.Button_Open_Teams_Data_CLB_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Teams_Data_CLB_DB_DLC.TabIndex = 127
        Me.Button_Open_Teams_Data_CLB_DB_DLC.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Extra_DLC_Teams_Data_CLB_DB
        '
        Me.CheckBox_AutoLoad_Extra_DLC_Teams_Data_CLB_DB.AutoSize = True
        Me.CheckBox_AutoLoad_Extra_DLC_Teams_Data_CLB_DB.Location = New System.Drawing.Point(247, 212)
        Me.CheckBox_AutoLoad_Extra_DLC_Teams_Data_CLB_DB.Name = "CheckBox_AutoLoad_Extra_DLC_Teams_Data_CLB_DB"
        Me.CheckBox_AutoLoad_Extra_DLC_Teams_Data_CLB_DB.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Extra_DLC_Teams_Data_CLB_DB.TabIndex = 128
        Me.CheckBox_AutoLoad_Extra_DLC_Teams_Data_CLB_DB.UseVisualStyleBackColor = True
        '
        'Button_Open_Leagues_CLB_DB_DLC
        '
        Me.Button_Open_Leagues_CLB_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Leagues_CLB_DB_DLC.Image = My.Resources.Resources.open
        Me.Button_Open_Leagues_CLB_DB_DLC.Location = New System.Drawing.Point(216, 237)
        Me.Button_Open_Leagues_CLB_DB_DLC.Name = "Button_Open_Leagues_CLB_DB_DLC"
        Me.Button_Open_Leagues_CLB_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Leagues_CLB_DB_DLC.TabIndex = 131
        Me.Button_Open_Leagues_CLB_DB_DLC.UseVisualStyleBackColor = True
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(5, 244)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(133, 13)
        Me.Label54.TabIndex = 129
        Me.Label54.Text = "Unnamed_1991 (Leagues)"
        '
        'PictureBox_Leagues_CLB_DB_DLC
        '
        Me.PictureBox_Leagues_CLB_DB_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Leagues_CLB_DB_DLC.Location = New System.Drawing.Point(185, 236)
        Me.PictureBox_Leagues_CLB_DB_DLC.Name = "PictureBox_Leagues_CLB_DB_DLC"
        Me.PictureBox_Leagues_CLB_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Leagues_CLB_DB_DLC.TabIndex = 130
        Me.PictureBox_Leagues_CLB_DB_DLC.TabStop = False
        '
        'CheckBox_AutoLoad_Extra_DLC_Players_CLB_DB
        '
        Me.CheckBox_AutoLoad_Extra_DLC_Players_CLB_DB.AutoSize = True
        Me.CheckBox_AutoLoad_Extra_DLC_Players_CLB_DB.Location = New System.Drawing.Point(247, 57)
        Me.CheckBox_AutoLoad_Extra_DLC_Players_CLB_DB.Name = "CheckBox_AutoLoad_Extra_DLC_Players_CLB_DB"
        Me.CheckBox_AutoLoad_Extra_DLC_Players_CLB_DB.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Extra_DLC_Players_CLB_DB.TabIndex = 124
        Me.CheckBox_AutoLoad_Extra_DLC_Players_CLB_DB.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Extra_DLC_Formations_CLB_DB
        '
        Me.CheckBox_AutoLoad_Extra_DLC_Formations_CLB_DB.AutoSize = True
        Me.CheckBox_AutoLoad_Extra_DLC_Formations_CLB_DB.Location = New System.Drawing.Point(247, 119)
        Me.CheckBox_AutoLoad_Extra_DLC_Formations_CLB_DB.Name = "CheckBox_AutoLoad_Extra_DLC_Formations_CLB_DB"
        Me.CheckBox_AutoLoad_Extra_DLC_Formations_CLB_DB.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Extra_DLC_Formations_CLB_DB.TabIndex = 123
        Me.CheckBox_AutoLoad_Extra_DLC_Formations_CLB_DB.UseVisualStyleBackColor = True
        '
        'PictureBox_Players_CLB_DB_DLC
        '
        Me.PictureBox_Players_CLB_DB_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Players_CLB_DB_DLC.Location = New System.Drawing.Point(185, 50)
        Me.PictureBox_Players_CLB_DB_DLC.Name = "PictureBox_Players_CLB_DB_DLC"
        Me.PictureBox_Players_CLB_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Players_CLB_DB_DLC.TabIndex = 122
        Me.PictureBox_Players_CLB_DB_DLC.TabStop = False
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(5, 57)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(143, 13)
        Me.Label55.TabIndex = 113
        Me.Label55.Text = "Unnamed_1985.bin (Players)"
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Enabled = False
        Me.CheckBox7.Location = New System.Drawing.Point(247, 87)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox7.TabIndex = 121
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'BtnLoad_Nb_Players_CLB_Data_DLC
        '
        Me.BtnLoad_Nb_Players_CLB_Data_DLC.Enabled = False
        Me.BtnLoad_Nb_Players_CLB_Data_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLoad_Nb_Players_CLB_Data_DLC.Image = CType(resources.GetObject("BtnLoad_Nb_Players_CLB_Data_DLC.Image"), System.Drawing.Image)
        Me.BtnLoad_Nb_Players_CLB_Data_DLC.Location = New System.Drawing.Point(216, 82)
        Me.BtnLoad_Nb_Players_CLB_Data_DLC.Name = "BtnLoad_Nb_Players_CLB_Data_DLC"
        Me.BtnLoad_Nb_Players_CLB_Data_DLC.Size = New System.Drawing.Size(25, 25)
        Me.BtnLoad_Nb_Players_CLB_Data_DLC.TabIndex = 120
        Me.BtnLoad_Nb_Players_CLB_Data_DLC.UseVisualStyleBackColor = True
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(5, 119)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(160, 13)
        Me.Label56.TabIndex = 114
        Me.Label56.Text = "Unnamed_1987.bin (Formations)"
        '
        'PictureBox9
        '
        Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox9.Enabled = False
        Me.PictureBox9.Location = New System.Drawing.Point(185, 81)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(25, 25)
    End Sub

End Class
