Imports PES2013
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Security

Partial Public Class Options
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Options))
        Button_Open_Callnames_JAP_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Button_Open_Callnames_JAP_DB_DLC.TabIndex = 68
        Me.ToolTip1.SetToolTip(Button_Open_Callnames_JAP_DB_DLC, "Load file manually")
        Button_Open_Callnames_JAP_DB_DLC.UseVisualStyleBackColor = True
        PictureBox_Callnames_JAP_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        PictureBox_Callnames_JAP_DLC.Location = New System.Drawing.Point(244, 200)
        PictureBox_Callnames_JAP_DLC.Name = "PictureBox_Callnames_JAP_DLC"
        PictureBox_Callnames_JAP_DLC.Size = New System.Drawing.Size(25, 25)
        PictureBox_Callnames_JAP_DLC.TabIndex = 66
        PictureBox_Callnames_JAP_DLC.TabStop = False
        Me.ToolTip1.SetToolTip(PictureBox_Callnames_JAP_DLC, "Show if folder exists in Kitserver !")
        Label85.AutoSize = True
        Label85.Location = New System.Drawing.Point(6, 207)
        Label85.Name = "Label85"
        Label85.Size = New System.Drawing.Size(230, 13)
        Label85.TabIndex = 65
        Label85.Text = "Unnamed_3009.bin (Japanese Callnames Map)"
        CheckBox_AutoLoad_Extra_DLC_Callnames_JAP_DB.AutoSize = True
        CheckBox_AutoLoad_Extra_DLC_Callnames_JAP_DB.Location = New System.Drawing.Point(306, 207)
        CheckBox_AutoLoad_Extra_DLC_Callnames_JAP_DB.Name = "CheckBox_AutoLoad_Extra_DLC_Callnames_JAP_DB"
        CheckBox_AutoLoad_Extra_DLC_Callnames_JAP_DB.Size = New System.Drawing.Size(15, 14)
        CheckBox_AutoLoad_Extra_DLC_Callnames_JAP_DB.TabIndex = 67
        Me.ToolTip1.SetToolTip(CheckBox_AutoLoad_Extra_DLC_Callnames_JAP_DB, "If checked : Load automatically Option File data at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        CheckBox_AutoLoad_Extra_DLC_Callnames_JAP_DB.UseVisualStyleBackColor = True
        Button_Open_Callnames_MEX_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_Open_Callnames_MEX_DB_DLC.Image = Global.PROEVOEditeur2013.My.Resources.Resources.open
        Button_Open_Callnames_MEX_DB_DLC.Location = New System.Drawing.Point(275, 232)
        Button_Open_Callnames_MEX_DB_DLC.Name = "Button_Open_Callnames_MEX_DB_DLC"
        Button_Open_Callnames_MEX_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Button_Open_Callnames_MEX_DB_DLC.TabIndex = 64
        Me.ToolTip1.SetToolTip(Button_Open_Callnames_MEX_DB_DLC, "Load file manually")
        Button_Open_Callnames_MEX_DB_DLC.UseVisualStyleBackColor = True
        PictureBox_Callnames_MEX_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        PictureBox_Callnames_MEX_DLC.Location = New System.Drawing.Point(244, 231)
        PictureBox_Callnames_MEX_DLC.Name = "PictureBox_Callnames_MEX_DLC"
        PictureBox_Callnames_MEX_DLC.Size = New System.Drawing.Size(25, 25)
        PictureBox_Callnames_MEX_DLC.TabIndex = 62
        PictureBox_Callnames_MEX_DLC.TabStop = False
        Me.ToolTip1.SetToolTip(PictureBox_Callnames_MEX_DLC, "Show if folder exists in Kitserver !")
        Label86.AutoSize = True
        Label86.Location = New System.Drawing.Point(6, 238)
        Label86.Name = "Label86"
        Label86.Size = New System.Drawing.Size(224, 13)
        Label86.TabIndex = 61
        Label86.Text = "Unnamed_3010.bin (Mexican Callnames Map)"
        CheckBox_AutoLoad_Extra_DLC_Callnames_MEX_DB.AutoSize = True
        CheckBox_AutoLoad_Extra_DLC_Callnames_MEX_DB.Location = New System.Drawing.Point(306, 238)
        CheckBox_AutoLoad_Extra_DLC_Callnames_MEX_DB.Name = "CheckBox_AutoLoad_Extra_DLC_Callnames_MEX_DB"
        CheckBox_AutoLoad_Extra_DLC_Callnames_MEX_DB.Size = New System.Drawing.Size(15, 14)
        CheckBox_AutoLoad_Extra_DLC_Callnames_MEX_DB.TabIndex = 63
        Me.ToolTip1.SetToolTip(CheckBox_AutoLoad_Extra_DLC_Callnames_MEX_DB, "If checked : Load automatically Option File data at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        CheckBox_AutoLoad_Extra_DLC_Callnames_MEX_DB.UseVisualStyleBackColor = True
        Button_Open_Callnames_GRE_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_Open_Callnames_GRE_DB_DLC.Image = Global.PROEVOEditeur2013.My.Resources.Resources.open
        Button_Open_Callnames_GRE_DB_DLC.Location = New System.Drawing.Point(275, 139)
        Button_Open_Callnames_GRE_DB_DLC.Name = "Button_Open_Callnames_GRE_DB_DLC"
        Button_Open_Callnames_GRE_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Button_Open_Callnames_GRE_DB_DLC.TabIndex = 60
        Me.ToolTip1.SetToolTip(Button_Open_Callnames_GRE_DB_DLC, "Load file manually")
        Button_Open_Callnames_GRE_DB_DLC.UseVisualStyleBackColor = True
        PictureBox_Callnames_GRE_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        PictureBox_Callnames_GRE_DLC.Location = New System.Drawing.Point(244, 138)
        PictureBox_Callnames_GRE_DLC.Name = "PictureBox_Callnames_GRE_DLC"
        PictureBox_Callnames_GRE_DLC.Size = New System.Drawing.Size(25, 25)
        PictureBox_Callnames_GRE_DLC.TabIndex = 58
        PictureBox_Callnames_GRE_DLC.TabStop = False
        Me.ToolTip1.SetToolTip(PictureBox_Callnames_GRE_DLC, "Show if folder exists in Kitserver !")
        Label87.AutoSize = True
        Label87.Location = New System.Drawing.Point(6, 145)
        Label87.Name = "Label87"
        Label87.Size = New System.Drawing.Size(213, 13)
        Label87.TabIndex = 57
        Label87.Text = "Unnamed_3007.bin (Greek Callnames Map)"
        CheckBox_AutoLoad_Extra_DLC_Callnames_GRE_DB.AutoSize = True
        CheckBox_AutoLoad_Extra_DLC_Callnames_GRE_DB.Location = New System.Drawing.Point(306, 145)
        CheckBox_AutoLoad_Extra_DLC_Callnames_GRE_DB.Name = "CheckBox_AutoLoad_Extra_DLC_Callnames_GRE_DB"
        CheckBox_AutoLoad_Extra_DLC_Callnames_GRE_DB.Size = New System.Drawing.Size(15, 14)
        CheckBox_AutoLoad_Extra_DLC_Callnames_GRE_DB.TabIndex = 59
        Me.ToolTip1.SetToolTip(CheckBox_AutoLoad_Extra_DLC_Callnames_GRE_DB, "If checked : Load automatically Option File data at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        CheckBox_AutoLoad_Extra_DLC_Callnames_GRE_DB.UseVisualStyleBackColor = True
        Button_Open_Callnames_ITA_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_Open_Callnames_ITA_DB_DLC.Image = Global.PROEVOEditeur2013.My.Resources.Resources.open
        Button_Open_Callnames_ITA_DB_DLC.Location = New System.Drawing.Point(275, 170)
        Button_Open_Callnames_ITA_DB_DLC.Name = "Button_Open_Callnames_ITA_DB_DLC"
        Button_Open_Callnames_ITA_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Button_Open_Callnames_ITA_DB_DLC.TabIndex = 56
        Me.ToolTip1.SetToolTip(Button_Open_Callnames_ITA_DB_DLC, "Load file manually")
        Button_Open_Callnames_ITA_DB_DLC.UseVisualStyleBackColor = True
        PictureBox_Callnames_ITA_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        PictureBox_Callnames_ITA_DLC.Location = New System.Drawing.Point(244, 169)
        PictureBox_Callnames_ITA_DLC.Name = "PictureBox_Callnames_ITA_DLC"
        PictureBox_Callnames_ITA_DLC.Size = New System.Drawing.Size(25, 25)
        PictureBox_Callnames_ITA_DLC.TabIndex = 54
        PictureBox_Callnames_ITA_DLC.TabStop = False
        Me.ToolTip1.SetToolTip(PictureBox_Callnames_ITA_DLC, "Show if folder exists in Kitserver !")
        Label88.AutoSize = True
        Label88.Location = New System.Drawing.Point(6, 176)
        Label88.Name = "Label88"
        Label88.Size = New System.Drawing.Size(212, 13)
        Label88.TabIndex = 53
        Label88.Text = "Unnamed_3008.bin (Italian Callnames Map)"
        CheckBox_AutoLoad_Extra_DLC_Callnames_ITA_DB.AutoSize = True
        CheckBox_AutoLoad_Extra_DLC_Callnames_ITA_DB.Location = New System.Drawing.Point(306, 176)
        CheckBox_AutoLoad_Extra_DLC_Callnames_ITA_DB.Name = "CheckBox_AutoLoad_Extra_DLC_Callnames_ITA_DB"
        CheckBox_AutoLoad_Extra_DLC_Callnames_ITA_DB.Size = New System.Drawing.Size(15, 14)
        CheckBox_AutoLoad_Extra_DLC_Callnames_ITA_DB.TabIndex = 55
        Me.ToolTip1.SetToolTip(CheckBox_AutoLoad_Extra_DLC_Callnames_ITA_DB, "If checked : Load automatically Option File data at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        CheckBox_AutoLoad_Extra_DLC_Callnames_ITA_DB.UseVisualStyleBackColor = True
        Button_Open_Callnames_FRE_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_Open_Callnames_FRE_DB_DLC.Image = Global.PROEVOEditeur2013.My.Resources.Resources.open
        Button_Open_Callnames_FRE_DB_DLC.Location = New System.Drawing.Point(275, 77)
        Button_Open_Callnames_FRE_DB_DLC.Name = "Button_Open_Callnames_FRE_DB_DLC"
        Button_Open_Callnames_FRE_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Button_Open_Callnames_FRE_DB_DLC.TabIndex = 52
        Me.ToolTip1.SetToolTip(Button_Open_Callnames_FRE_DB_DLC, "Load file manually")
        Button_Open_Callnames_FRE_DB_DLC.UseVisualStyleBackColor = True
        PictureBox_Callnames_FRE_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        PictureBox_Callnames_FRE_DLC.Location = New System.Drawing.Point(244, 76)
        PictureBox_Callnames_FRE_DLC.Name = "PictureBox_Callnames_FRE_DLC"
        PictureBox_Callnames_FRE_DLC.Size = New System.Drawing.Size(25, 25)
        PictureBox_Callnames_FRE_DLC.TabIndex = 50
        PictureBox_Callnames_FRE_DLC.TabStop = False
        Me.ToolTip1.SetToolTip(PictureBox_Callnames_FRE_DLC, "Show if folder exists in Kitserver !")
        Label83.AutoSize = True
        Label83.Location = New System.Drawing.Point(6, 83)
        Label83.Name = "Label83"
        Label83.Size = New System.Drawing.Size(217, 13)
        Label83.TabIndex = 49
        Label83.Text = "Unnamed_3005.bin (French Callnames Map)"
        CheckBox_AutoLoad_Extra_DLC_Callnames_FRE_DB.AutoSize = True
        CheckBox_AutoLoad_Extra_DLC_Callnames_FRE_DB.Location = New System.Drawing.Point(306, 83)
        CheckBox_AutoLoad_Extra_DLC_Callnames_FRE_DB.Name = "CheckBox_AutoLoad_Extra_DLC_Callnames_FRE_DB"
        CheckBox_AutoLoad_Extra_DLC_Callnames_FRE_DB.Size = New System.Drawing.Size(15, 14)
        CheckBox_AutoLoad_Extra_DLC_Callnames_FRE_DB.TabIndex = 51
        Me.ToolTip1.SetToolTip(CheckBox_AutoLoad_Extra_DLC_Callnames_FRE_DB, "If checked : Load automatically Option File data at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        CheckBox_AutoLoad_Extra_DLC_Callnames_FRE_DB.UseVisualStyleBackColor = True
        Button_Open_Callnames_GER_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_Open_Callnames_GER_DB_DLC.Image = Global.PROEVOEditeur2013.My.Resources.Resources.open
        Button_Open_Callnames_GER_DB_DLC.Location = New System.Drawing.Point(275, 108)
        Button_Open_Callnames_GER_DB_DLC.Name = "Button_Open_Callnames_GER_DB_DLC"
        Button_Open_Callnames_GER_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Button_Open_Callnames_GER_DB_DLC.TabIndex = 48
        Me.ToolTip1.SetToolTip(Button_Open_Callnames_GER_DB_DLC, "Load file manually")
        Button_Open_Callnames_GER_DB_DLC.UseVisualStyleBackColor = True
        PictureBox_Callnames_GER_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        PictureBox_Callnames_GER_DLC.Location = New System.Drawing.Point(244, 107)
        PictureBox_Callnames_GER_DLC.Name = "PictureBox_Callnames_GER_DLC"
        PictureBox_Callnames_GER_DLC.Size = New System.Drawing.Size(25, 25)
        PictureBox_Callnames_GER_DLC.TabIndex = 46
        PictureBox_Callnames_GER_DLC.TabStop = False
        Me.ToolTip1.SetToolTip(PictureBox_Callnames_GER_DLC, "Show if folder exists in Kitserver !")
        Label84.AutoSize = True
        Label84.Location = New System.Drawing.Point(6, 114)
        Label84.Name = "Label84"
        Label84.Size = New System.Drawing.Size(221, 13)
        Label84.TabIndex = 45
        Label84.Text = "Unnamed_3006.bin (German Callnames Map)"
        CheckBox_AutoLoad_Extra_DLC_Callnames_GER_DB.AutoSize = True
        CheckBox_AutoLoad_Extra_DLC_Callnames_GER_DB.Location = New System.Drawing.Point(306, 114)
        CheckBox_AutoLoad_Extra_DLC_Callnames_GER_DB.Name = "CheckBox_AutoLoad_Extra_DLC_Callnames_GER_DB"
        CheckBox_AutoLoad_Extra_DLC_Callnames_GER_DB.Size = New System.Drawing.Size(15, 14)
        CheckBox_AutoLoad_Extra_DLC_Callnames_GER_DB.TabIndex = 47
        Me.ToolTip1.SetToolTip(CheckBox_AutoLoad_Extra_DLC_Callnames_GER_DB, "If checked : Load automatically Option File data at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        CheckBox_AutoLoad_Extra_DLC_Callnames_GER_DB.UseVisualStyleBackColor = True
        Button_Open_Callnames_BRA_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_Open_Callnames_BRA_DB_DLC.Image = Global.PROEVOEditeur2013.My.Resources.Resources.open
        Button_Open_Callnames_BRA_DB_DLC.Location = New System.Drawing.Point(275, 15)
        Button_Open_Callnames_BRA_DB_DLC.Name = "Button_Open_Callnames_BRA_DB_DLC"
        Button_Open_Callnames_BRA_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Button_Open_Callnames_BRA_DB_DLC.TabIndex = 44
        Me.ToolTip1.SetToolTip(Button_Open_Callnames_BRA_DB_DLC, "Load file manually")
        Button_Open_Callnames_BRA_DB_DLC.UseVisualStyleBackColor = True
        PictureBox_Callnames_BRA_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        PictureBox_Callnames_BRA_DLC.Location = New System.Drawing.Point(244, 14)
        PictureBox_Callnames_BRA_DLC.Name = "PictureBox_Callnames_BRA_DLC"
        PictureBox_Callnames_BRA_DLC.Size = New System.Drawing.Size(25, 25)
        PictureBox_Callnames_BRA_DLC.TabIndex = 42
        PictureBox_Callnames_BRA_DLC.TabStop = False
        Me.ToolTip1.SetToolTip(PictureBox_Callnames_BRA_DLC, "Show if folder exists in Kitserver !")
        Label82.AutoSize = True
        Label82.Location = New System.Drawing.Point(6, 21)
        Label82.Name = "Label82"
        Label82.Size = New System.Drawing.Size(223, 13)
        Label82.TabIndex = 41
        Label82.Text = "Unnamed_3003.bin (Brazilian Callnames Map)"
        CheckBox_AutoLoad_Extra_DLC_Callnames_BRA_DB.AutoSize = True
        CheckBox_AutoLoad_Extra_DLC_Callnames_BRA_DB.Location = New System.Drawing.Point(306, 21)
        CheckBox_AutoLoad_Extra_DLC_Callnames_BRA_DB.Name = "CheckBox_AutoLoad_Extra_DLC_Callnames_BRA_DB"
        CheckBox_AutoLoad_Extra_DLC_Callnames_BRA_DB.Size = New System.Drawing.Size(15, 14)
        CheckBox_AutoLoad_Extra_DLC_Callnames_BRA_DB.TabIndex = 43
        Me.ToolTip1.SetToolTip(CheckBox_AutoLoad_Extra_DLC_Callnames_BRA_DB, "If checked : Load automatically Option File data at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        CheckBox_AutoLoad_Extra_DLC_Callnames_BRA_DB.UseVisualStyleBackColor = True
        Button_Open_Callnames_ENG_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_Open_Callnames_ENG_DB_DLC.Image = Global.PROEVOEditeur2013.My.Resources.Resources.open
        Button_Open_Callnames_ENG_DB_DLC.Location = New System.Drawing.Point(275, 46)
        Button_Open_Callnames_ENG_DB_DLC.Name = "Button_Open_Callnames_ENG_DB_DLC"
        Button_Open_Callnames_ENG_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Button_Open_Callnames_ENG_DB_DLC.TabIndex = 40
        Me.ToolTip1.SetToolTip(Button_Open_Callnames_ENG_DB_DLC, "Load file manually")
        Button_Open_Callnames_ENG_DB_DLC.UseVisualStyleBackColor = True
        PictureBox_Callnames_ENG_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        PictureBox_Callnames_ENG_DLC.Location = New System.Drawing.Point(244, 45)
        PictureBox_Callnames_ENG_DLC.Name = "PictureBox_Callnames_ENG_DLC"
        PictureBox_Callnames_ENG_DLC.Size = New System.Drawing.Size(25, 25)
        PictureBox_Callnames_ENG_DLC.TabIndex = 2
        PictureBox_Callnames_ENG_DLC.TabStop = False
        Me.ToolTip1.SetToolTip(PictureBox_Callnames_ENG_DLC, "Show if folder exists in Kitserver !")
        Label81.AutoSize = True
        Label81.Location = New System.Drawing.Point(6, 52)
        Label81.Name = "Label81"
        Label81.Size = New System.Drawing.Size(218, 13)
        Label81.TabIndex = 0
        Label81.Text = "Unnamed_3004.bin (English Callnames Map)"
        CheckBox_AutoLoad_Extra_DLC_Callnames_ENG_DB.AutoSize = True
        CheckBox_AutoLoad_Extra_DLC_Callnames_ENG_DB.Location = New System.Drawing.Point(306, 52)
        CheckBox_AutoLoad_Extra_DLC_Callnames_ENG_DB.Name = "CheckBox_AutoLoad_Extra_DLC_Callnames_ENG_DB"
        CheckBox_AutoLoad_Extra_DLC_Callnames_ENG_DB.Size = New System.Drawing.Size(15, 14)
        CheckBox_AutoLoad_Extra_DLC_Callnames_ENG_DB.TabIndex = 39
        Me.ToolTip1.SetToolTip(CheckBox_AutoLoad_Extra_DLC_Callnames_ENG_DB, "If checked : Load automatically Option File data at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        CheckBox_AutoLoad_Extra_DLC_Callnames_ENG_DB.UseVisualStyleBackColor = True
        GroupBox12.Controls.Add(Me.Label76)
        GroupBox12.Controls.Add(Me.CheckBox_AutoLoad_Extra_DLC_Chants_DB)
        GroupBox12.Controls.Add(Me.PictureBox_Chants_DB_DLC)
        GroupBox12.Controls.Add(Me.Button_Open_Chants_DB_DLC)
        GroupBox12.Location = New System.Drawing.Point(3, 56)
        GroupBox12.Name = "GroupBox12"
        GroupBox12.Size = New System.Drawing.Size(263, 47)
        GroupBox12.TabIndex = 111
        GroupBox12.TabStop = False
        GroupBox12.Text = "Teams Chants Map"
        Label76.AutoSize = True
        Label76.Location = New System.Drawing.Point(6, 23)
        Label76.Name = "Label76"
        Label76.Size = New System.Drawing.Size(149, 13)
        Label76.TabIndex = 107
        Label76.Text = "Unnamed_3040 (Chants Map)"
        Me.CheckBox_AutoLoad_Extra_DLC_Chants_DB.AutoSize = True
        Me.CheckBox_AutoLoad_Extra_DLC_Chants_DB.Location = New System.Drawing.Point(244, 23)
        Me.CheckBox_AutoLoad_Extra_DLC_Chants_DB.Name = "CheckBox_AutoLoad_Extra_DLC_Chants_DB"
        Me.CheckBox_AutoLoad_Extra_DLC_Chants_DB.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Extra_DLC_Chants_DB.TabIndex = 110
        Me.CheckBox_AutoLoad_Extra_DLC_Chants_DB.UseVisualStyleBackColor = True
        Me.PictureBox_Chants_DB_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Chants_DB_DLC.Location = New System.Drawing.Point(182, 16)
        Me.PictureBox_Chants_DB_DLC.Name = "PictureBox_Chants_DB_DLC"
        Me.PictureBox_Chants_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Chants_DB_DLC.TabIndex = 108
        Me.PictureBox_Chants_DB_DLC.TabStop = False
        Me.Button_Open_Chants_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Chants_DB_DLC.Image = Global.PROEVOEditeur2013.My.Resources.Resources.open
        Me.Button_Open_Chants_DB_DLC.Location = New System.Drawing.Point(213, 17)
        Me.Button_Open_Chants_DB_DLC.Name = "Button_Open_Chants_DB_DLC"
        Me.Button_Open_Chants_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Chants_DB_DLC.TabIndex = 109
        Me.Button_Open_Chants_DB_DLC.UseVisualStyleBackColor = True
        XtraTabPage_dt03.Controls.Add(Me.GroupBox11)
        XtraTabPage_dt03.Controls.Add(Me.GroupBox4)
        XtraTabPage_dt03.Image = Global.PROEVOEditeur2013.My.Resources.Resources.Not_Find_16
        XtraTabPage_dt03.Name = "XtraTabPage_dt03"
        XtraTabPage_dt03.Size = New System.Drawing.Size(790, 329)
        XtraTabPage_dt03.Text = "[dt03.img] Chants"
        GroupBox11.Controls.Add(Me.Button_Open_Callnames_ENG_DB)
        GroupBox11.Controls.Add(Me.PictureBox_Callnames_ENG)
        GroupBox11.Controls.Add(Me.Label80)
        GroupBox11.Controls.Add(Me.CheckBox_AutoLoad_Callnames_ENG_Data)
        GroupBox11.Location = New System.Drawing.Point(5, 3)
        GroupBox11.Name = "GroupBox11"
        GroupBox11.Size = New System.Drawing.Size(299, 47)
        GroupBox11.TabIndex = 64
        GroupBox11.TabStop = False
        GroupBox11.Text = "Players Callnames Maps"
        Button_Open_Callnames_ENG_DB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_Open_Callnames_ENG_DB.Image = Global.PROEVOEditeur2013.My.Resources.Resources.open
        Button_Open_Callnames_ENG_DB.Location = New System.Drawing.Point(242, 17)
        Button_Open_Callnames_ENG_DB.Name = "Button_Open_Callnames_ENG_DB"
        Button_Open_Callnames_ENG_DB.Size = New System.Drawing.Size(25, 25)
        Button_Open_Callnames_ENG_DB.TabIndex = 40
        Me.ToolTip1.SetToolTip(Button_Open_Callnames_ENG_DB, "Load file manually")
        Button_Open_Callnames_ENG_DB.UseVisualStyleBackColor = True
        PictureBox_Callnames_ENG.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        PictureBox_Callnames_ENG.Location = New System.Drawing.Point(211, 16)
        PictureBox_Callnames_ENG.Name = "PictureBox_Callnames_ENG"
        PictureBox_Callnames_ENG.Size = New System.Drawing.Size(25, 25)
        PictureBox_Callnames_ENG.TabIndex = 2
        PictureBox_Callnames_ENG.TabStop = False
        Me.ToolTip1.SetToolTip(PictureBox_Callnames_ENG, "Show if folder exists in Kitserver !")
        Label80.AutoSize = True
        Label80.Location = New System.Drawing.Point(6, 23)
        Label80.Name = "Label80"
        Label80.Size = New System.Drawing.Size(200, 13)
        Label80.TabIndex = 0
        Label80.Text = "Unnamed_2.bin (English Callnames Map)"
        CheckBox_AutoLoad_Callnames_ENG_Data.AutoSize = True
        CheckBox_AutoLoad_Callnames_ENG_Data.Location = New System.Drawing.Point(273, 23)
        CheckBox_AutoLoad_Callnames_ENG_Data.Name = "CheckBox_AutoLoad_Callnames_ENG_Data"
        CheckBox_AutoLoad_Callnames_ENG_Data.Size = New System.Drawing.Size(15, 14)
        CheckBox_AutoLoad_Callnames_ENG_Data.TabIndex = 39
        Me.ToolTip1.SetToolTip(CheckBox_AutoLoad_Callnames_ENG_Data, "If checked : Load automatically Option File data at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        CheckBox_AutoLoad_Callnames_ENG_Data.UseVisualStyleBackColor = True
        GroupBox4.Controls.Add(Me.Button_Open_Chants_DB)
        GroupBox4.Controls.Add(Me.PictureBox_Chants)
        GroupBox4.Controls.Add(Me.Label2)
        GroupBox4.Controls.Add(Me.CheckBox_AutoLoad_Chants_Data)
        GroupBox4.Location = New System.Drawing.Point(5, 56)
        GroupBox4.Name = "GroupBox4"
        GroupBox4.Size = New System.Drawing.Size(299, 47)
        GroupBox4.TabIndex = 63
        GroupBox4.TabStop = False
        GroupBox4.Text = "Teams Chants Map"
        Button_Open_Chants_DB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_Open_Chants_DB.Image = Global.PROEVOEditeur2013.My.Resources.Resources.open
        Button_Open_Chants_DB.Location = New System.Drawing.Point(242, 17)
        Button_Open_Chants_DB.Name = "Button_Open_Chants_DB"
        Button_Open_Chants_DB.Size = New System.Drawing.Size(25, 25)
        Button_Open_Chants_DB.TabIndex = 40
        Me.ToolTip1.SetToolTip(Button_Open_Chants_DB, "Load file manually")
        Button_Open_Chants_DB.UseVisualStyleBackColor = True
        PictureBox_Chants.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        PictureBox_Chants.Location = New System.Drawing.Point(211, 16)
        PictureBox_Chants.Name = "PictureBox_Chants"
        PictureBox_Chants.Size = New System.Drawing.Size(25, 25)
        PictureBox_Chants.TabIndex = 2
        PictureBox_Chants.TabStop = False
        Me.ToolTip1.SetToolTip(PictureBox_Chants, "Show if folder exists in Kitserver !")
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(6, 23)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(154, 13)
        Label2.TabIndex = 0
        Label2.Text = "Unnamed_28.bin (Chants Map)"
        CheckBox_AutoLoad_Chants_Data.AutoSize = True
        CheckBox_AutoLoad_Chants_Data.Location = New System.Drawing.Point(273, 23)
        CheckBox_AutoLoad_Chants_Data.Name = "CheckBox_AutoLoad_Chants_Data"
        CheckBox_AutoLoad_Chants_Data.Size = New System.Drawing.Size(15, 14)
        CheckBox_AutoLoad_Chants_Data.TabIndex = 39
        Me.ToolTip1.SetToolTip(CheckBox_AutoLoad_Chants_Data, "If checked : Load automatically Option File data at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        CheckBox_AutoLoad_Chants_Data.UseVisualStyleBackColor = True
        XtraTabPage_dt0c.Controls.Add(Me.CheckBox_AutoLoad_Boots_Preview)
        XtraTabPage_dt0c.Controls.Add(Me.Label78)
        XtraTabPage_dt0c.Controls.Add(Me.PictureBox_Boots_Preview)
        XtraTabPage_dt0c.Controls.Add(Me.Button_Open_Boots_Preview)
        XtraTabPage_dt0c.Image = Global.PROEVOEditeur2013.My.Resources.Resources.Not_Find_16
        XtraTabPage_dt0c.Name = "XtraTabPage_dt0c"
        XtraTabPage_dt0c.Size = New System.Drawing.Size(790, 329)
        XtraTabPage_dt0c.Text = "[dt0c.img)] Graphics"
        Me.CheckBox_AutoLoad_Boots_Preview.AutoSize = True
        Me.CheckBox_AutoLoad_Boots_Preview.Location = New System.Drawing.Point(242, 15)
        Me.CheckBox_AutoLoad_Boots_Preview.Name = "CheckBox_AutoLoad_Boots_Preview"
        Me.CheckBox_AutoLoad_Boots_Preview.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Boots_Preview.TabIndex = 114
        Me.CheckBox_AutoLoad_Boots_Preview.UseVisualStyleBackColor = True
        Label78.AutoSize = True
        Label78.Location = New System.Drawing.Point(3, 14)
        Label78.Name = "Label78"
        Label78.Size = New System.Drawing.Size(177, 13)
        Label78.TabIndex = 111
        Label78.Text = "Unnamed_6356.bin (Boots Preview)"
        PictureBox_Boots_Preview.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        PictureBox_Boots_Preview.Location = New System.Drawing.Point(180, 8)
        PictureBox_Boots_Preview.Name = "PictureBox_Boots_Preview"
        PictureBox_Boots_Preview.Size = New System.Drawing.Size(25, 25)
        PictureBox_Boots_Preview.TabIndex = 112
        PictureBox_Boots_Preview.TabStop = False
        Button_Open_Boots_Preview.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_Open_Boots_Preview.Image = CType(resources.GetObject("Button_Open_Boots_Preview.Image"), System.Drawing.Image)
        Button_Open_Boots_Preview.Location = New System.Drawing.Point(211, 9)
        Button_Open_Boots_Preview.Name = "Button_Open_Boots_Preview"
        Button_Open_Boots_Preview.Size = New System.Drawing.Size(25, 25)
        Button_Open_Boots_Preview.TabIndex = 113
        Button_Open_Boots_Preview.UseVisualStyleBackColor = True
        XtraTabPage_dt07.Controls.Add(Me.CheckBox_AutoLoad_Banners_Preview)
        XtraTabPage_dt07.Controls.Add(Me.Label91)
        XtraTabPage_dt07.Controls.Add(Me.PictureBox_Banners_Preview)
        XtraTabPage_dt07.Controls.Add(Me.Button_Open_Banners_Preview)
        XtraTabPage_dt07.Image = Global.PROEVOEditeur2013.My.Resources.Resources.Not_Find_16
        XtraTabPage_dt07.Name = "XtraTabPage_dt07"
        XtraTabPage_dt07.Size = New System.Drawing.Size(790, 329)
        XtraTabPage_dt07.Text = "[dt07.img] Banners"
        Me.CheckBox_AutoLoad_Banners_Preview.AutoSize = True
        Me.CheckBox_AutoLoad_Banners_Preview.Location = New System.Drawing.Point(258, 15)
        Me.CheckBox_AutoLoad_Banners_Preview.Name = "CheckBox_AutoLoad_Banners_Preview"
        Me.CheckBox_AutoLoad_Banners_Preview.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Banners_Preview.TabIndex = 118
        Me.CheckBox_AutoLoad_Banners_Preview.UseVisualStyleBackColor = True
        Label91.AutoSize = True
        Label91.Location = New System.Drawing.Point(3, 15)
        Label91.Name = "Label91"
        Label91.Size = New System.Drawing.Size(189, 13)
        Label91.TabIndex = 115
        Label91.Text = "Unnamed_3338.bin (Banners Preview)"
        PictureBox_Banners_Preview.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        PictureBox_Banners_Preview.Location = New System.Drawing.Point(196, 8)
        PictureBox_Banners_Preview.Name = "PictureBox_Banners_Preview"
        PictureBox_Banners_Preview.Size = New System.Drawing.Size(25, 25)
        PictureBox_Banners_Preview.TabIndex = 116
        PictureBox_Banners_Preview.TabStop = False
        Button_Open_Banners_Preview.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_Open_Banners_Preview.Image = CType(resources.GetObject("Button_Open_Banners_Preview.Image"), System.Drawing.Image)
        Button_Open_Banners_Preview.Location = New System.Drawing.Point(227, 9)
        Button_Open_Banners_Preview.Name = "Button_Open_Banners_Preview"
        Button_Open_Banners_Preview.Size = New System.Drawing.Size(25, 25)
        Button_Open_Banners_Preview.TabIndex = 117
        Button_Open_Banners_Preview.UseVisualStyleBackColor = True
        XtraTabPage_Kitserver_Maps.Controls.Add(Me.GroupBox14)
        XtraTabPage_Kitserver_Maps.Name = "XtraTabPage_Kitserver_Maps"
        XtraTabPage_Kitserver_Maps.Size = New System.Drawing.Size(790, 329)
        XtraTabPage_Kitserver_Maps.Text = "Kitserver Maps"
        GroupBox14.Controls.Add(Me.Label15)
        GroupBox14.Controls.Add(Me.Label14)
        GroupBox14.Controls.Add(Me.PictureBoxFacesMap)
        GroupBox14.Controls.Add(Me.CheckBoxAutoLoadGDBUni)
        GroupBox14.Controls.Add(Me.PictureBoxBootsMap)
        GroupBox14.Controls.Add(Me.CheckBoxAutoLoadGDBStadiums)
        GroupBox14.Controls.Add(Me.Label13)
        GroupBox14.Controls.Add(Me.CheckBoxAutoLoadGDBBalls)
        GroupBox14.Controls.Add(Me.PictureBoxBallsMap)
        GroupBox14.Controls.Add(Me.CheckBoxAutoLoadGDBBoots)
        GroupBox14.Controls.Add(Me.Label12)
        GroupBox14.Controls.Add(Me.CheckBoxAutoLoadGDBFaces)
        GroupBox14.Controls.Add(Me.PictureBoxStadiumsMap)
        GroupBox14.Controls.Add(Me.BtnLoadUniMap)
        GroupBox14.Controls.Add(Me.BtnLoadFacesMap)
        GroupBox14.Controls.Add(Me.PictureBox_UniMap)
        GroupBox14.Controls.Add(Me.BtnLoadBootsMap)
        GroupBox14.Controls.Add(Me.Label19)
        GroupBox14.Controls.Add(Me.BtnLoadBallsMap)
        GroupBox14.Controls.Add(Me.BtnLoadStadiumsMap)
        GroupBox14.Enabled = False
        GroupBox14.Location = New System.Drawing.Point(5, 3)
        GroupBox14.Name = "GroupBox14"
        GroupBox14.Size = New System.Drawing.Size(170, 172)
        GroupBox14.TabIndex = 58
        GroupBox14.TabStop = False
        GroupBox14.Text = "Maps"
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(7, 51)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(60, 13)
        Label15.TabIndex = 12
        Label15.Text = "Faces Map"
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(6, 82)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(58, 13)
        Label14.TabIndex = 13
        Label14.Text = "Boots Map"
        PictureBoxFacesMap.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        PictureBoxFacesMap.Location = New System.Drawing.Point(83, 44)
        PictureBoxFacesMap.Name = "PictureBoxFacesMap"
        PictureBoxFacesMap.Size = New System.Drawing.Size(25, 25)
        PictureBoxFacesMap.TabIndex = 14
        PictureBoxFacesMap.TabStop = False
        Me.ToolTip1.SetToolTip(PictureBoxFacesMap, "Show if file exists in Kitserver !")
        CheckBoxAutoLoadGDBUni.AutoSize = True
        CheckBoxAutoLoadGDBUni.Location = New System.Drawing.Point(145, 20)
        CheckBoxAutoLoadGDBUni.Name = "CheckBoxAutoLoadGDBUni"
        CheckBoxAutoLoadGDBUni.Size = New System.Drawing.Size(15, 14)
        CheckBoxAutoLoadGDBUni.TabIndex = 38
        Me.ToolTip1.SetToolTip(CheckBoxAutoLoadGDBUni, "If checked : Load automatically GDB Uni data at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This may slow down the application' startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        CheckBoxAutoLoadGDBUni.UseVisualStyleBackColor = True
        PictureBoxBootsMap.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        PictureBoxBootsMap.Location = New System.Drawing.Point(83, 75)
        PictureBoxBootsMap.Name = "PictureBoxBootsMap"
        PictureBoxBootsMap.Size = New System.Drawing.Size(25, 25)
        PictureBoxBootsMap.TabIndex = 15
        PictureBoxBootsMap.TabStop = False
        Me.ToolTip1.SetToolTip(PictureBoxBootsMap, "Show if file exists in Kitserver !")
        CheckBoxAutoLoadGDBStadiums.AutoSize = True
        CheckBoxAutoLoadGDBStadiums.Location = New System.Drawing.Point(145, 144)
        CheckBoxAutoLoadGDBStadiums.Name = "CheckBoxAutoLoadGDBStadiums"
        CheckBoxAutoLoadGDBStadiums.Size = New System.Drawing.Size(15, 14)
        CheckBoxAutoLoadGDBStadiums.TabIndex = 37
        Me.ToolTip1.SetToolTip(CheckBoxAutoLoadGDBStadiums, "If checked : Load automatically GDB Stadiums data at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This may slow down the application' startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        CheckBoxAutoLoadGDBStadiums.UseVisualStyleBackColor = True
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(6, 113)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(53, 13)
        Label13.TabIndex = 16
        Label13.Text = "Balls Map"
        CheckBoxAutoLoadGDBBalls.AutoSize = True
        CheckBoxAutoLoadGDBBalls.Location = New System.Drawing.Point(145, 113)
        CheckBoxAutoLoadGDBBalls.Name = "CheckBoxAutoLoadGDBBalls"
        CheckBoxAutoLoadGDBBalls.Size = New System.Drawing.Size(15, 14)
        CheckBoxAutoLoadGDBBalls.TabIndex = 36
        Me.ToolTip1.SetToolTip(CheckBoxAutoLoadGDBBalls, "If checked : Load automatically GDB Balls data at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This may slow down the application' startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        CheckBoxAutoLoadGDBBalls.UseVisualStyleBackColor = True
        PictureBoxBallsMap.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        PictureBoxBallsMap.Location = New System.Drawing.Point(83, 106)
        PictureBoxBallsMap.Name = "PictureBoxBallsMap"
        PictureBoxBallsMap.Size = New System.Drawing.Size(25, 25)
        PictureBoxBallsMap.TabIndex = 17
        PictureBoxBallsMap.TabStop = False
        Me.ToolTip1.SetToolTip(PictureBoxBallsMap, "Show if file exists in Kitserver !")
        CheckBoxAutoLoadGDBBoots.AutoSize = True
        CheckBoxAutoLoadGDBBoots.Location = New System.Drawing.Point(145, 81)
        CheckBoxAutoLoadGDBBoots.Name = "CheckBoxAutoLoadGDBBoots"
        CheckBoxAutoLoadGDBBoots.Size = New System.Drawing.Size(15, 14)
        CheckBoxAutoLoadGDBBoots.TabIndex = 35
        Me.ToolTip1.SetToolTip(CheckBoxAutoLoadGDBBoots, "If checked : Load automatically GDB Boots data at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This may slow down the application' startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        CheckBoxAutoLoadGDBBoots.UseVisualStyleBackColor = True
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(6, 144)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(74, 13)
        Label12.TabIndex = 18
        Label12.Text = "Stadiums Map"
        CheckBoxAutoLoadGDBFaces.AutoSize = True
        CheckBoxAutoLoadGDBFaces.Location = New System.Drawing.Point(145, 51)
        CheckBoxAutoLoadGDBFaces.Name = "CheckBoxAutoLoadGDBFaces"
        CheckBoxAutoLoadGDBFaces.Size = New System.Drawing.Size(15, 14)
        CheckBoxAutoLoadGDBFaces.TabIndex = 34
        Me.ToolTip1.SetToolTip(CheckBoxAutoLoadGDBFaces, "If checked : Load automatically GDB Faces data at startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This may slow down the application' startup !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        CheckBoxAutoLoadGDBFaces.UseVisualStyleBackColor = True
        PictureBoxStadiumsMap.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        PictureBoxStadiumsMap.Location = New System.Drawing.Point(83, 137)
        PictureBoxStadiumsMap.Name = "PictureBoxStadiumsMap"
        PictureBoxStadiumsMap.Size = New System.Drawing.Size(25, 25)
        PictureBoxStadiumsMap.TabIndex = 19
        PictureBoxStadiumsMap.TabStop = False
        Me.ToolTip1.SetToolTip(PictureBoxStadiumsMap, "Show if file exists in Kitserver !")
        BtnLoadUniMap.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BtnLoadUniMap.Image = CType(resources.GetObject("BtnLoadUniMap.Image"), System.Drawing.Image)
        BtnLoadUniMap.Location = New System.Drawing.Point(114, 14)
        BtnLoadUniMap.Name = "BtnLoadUniMap"
        BtnLoadUniMap.Size = New System.Drawing.Size(25, 25)
        BtnLoadUniMap.TabIndex = 32
        BtnLoadUniMap.UseVisualStyleBackColor = True
        BtnLoadFacesMap.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BtnLoadFacesMap.Image = CType(resources.GetObject("BtnLoadFacesMap.Image"), System.Drawing.Image)
        BtnLoadFacesMap.Location = New System.Drawing.Point(114, 45)
        BtnLoadFacesMap.Name = "BtnLoadFacesMap"
        BtnLoadFacesMap.Size = New System.Drawing.Size(25, 25)
        BtnLoadFacesMap.TabIndex = 20
        BtnLoadFacesMap.UseVisualStyleBackColor = True
        PictureBox_UniMap.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        PictureBox_UniMap.Location = New System.Drawing.Point(83, 13)
        PictureBox_UniMap.Name = "PictureBox_UniMap"
        PictureBox_UniMap.Size = New System.Drawing.Size(25, 25)
        PictureBox_UniMap.TabIndex = 26
        PictureBox_UniMap.TabStop = False
        Me.ToolTip1.SetToolTip(PictureBox_UniMap, "Show if file exists in Kitserver !")
        BtnLoadBootsMap.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BtnLoadBootsMap.Image = CType(resources.GetObject("BtnLoadBootsMap.Image"), System.Drawing.Image)
        BtnLoadBootsMap.Location = New System.Drawing.Point(114, 76)
        BtnLoadBootsMap.Name = "BtnLoadBootsMap"
        BtnLoadBootsMap.Size = New System.Drawing.Size(25, 25)
        BtnLoadBootsMap.TabIndex = 21
        BtnLoadBootsMap.UseVisualStyleBackColor = True
        Label19.AutoSize = True
        Label19.Location = New System.Drawing.Point(6, 20)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(47, 13)
        Label19.TabIndex = 24
        Label19.Text = "Uni Map"
        BtnLoadBallsMap.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BtnLoadBallsMap.Image = CType(resources.GetObject("BtnLoadBallsMap.Image"), System.Drawing.Image)
        BtnLoadBallsMap.Location = New System.Drawing.Point(114, 107)
        BtnLoadBallsMap.Name = "BtnLoadBallsMap"
        BtnLoadBallsMap.Size = New System.Drawing.Size(25, 25)
        BtnLoadBallsMap.TabIndex = 22
        BtnLoadBallsMap.UseVisualStyleBackColor = True
        BtnLoadStadiumsMap.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BtnLoadStadiumsMap.Image = CType(resources.GetObject("BtnLoadStadiumsMap.Image"), System.Drawing.Image)
        BtnLoadStadiumsMap.Location = New System.Drawing.Point(114, 138)
        BtnLoadStadiumsMap.Name = "BtnLoadStadiumsMap"
        BtnLoadStadiumsMap.Size = New System.Drawing.Size(25, 25)
        BtnLoadStadiumsMap.TabIndex = 23
        BtnLoadStadiumsMap.UseVisualStyleBackColor = True
        ListBox_Profils.FormattingEnabled = True
        ListBox_Profils.Location = New System.Drawing.Point(121, 6)
        ListBox_Profils.Name = "ListBox_Profils"
        ListBox_Profils.Size = New System.Drawing.Size(288, 56)
        ListBox_Profils.TabIndex = 81
        CheckBox_Load_Profile.AutoSize = True
        CheckBox_Load_Profile.Location = New System.Drawing.Point(121, 66)
        CheckBox_Load_Profile.Name = "CheckBox_Load_Profile"
        CheckBox_Load_Profile.Size = New System.Drawing.Size(129, 17)
        CheckBox_Load_Profile.TabIndex = 31
        CheckBox_Load_Profile.Text = "Load Profile at startup"
        CheckBox_Load_Profile.UseVisualStyleBackColor = True
        Button_Edit_Profile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_Edit_Profile.Image = Global.PROEVOEditeur2013.My.Resources.Resources.Profile_Edit
        Button_Edit_Profile.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Button_Edit_Profile.Location = New System.Drawing.Point(415, 32)
        Button_Edit_Profile.Name = "Button_Edit_Profile"
        Button_Edit_Profile.Size = New System.Drawing.Size(98, 25)
        Button_Edit_Profile.TabIndex = 30
        Button_Edit_Profile.Text = "Edit Profile"
        Button_Edit_Profile.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Button_Edit_Profile.UseVisualStyleBackColor = True
        Button_Find_PES_Auto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_Find_PES_Auto.Image = Global.PROEVOEditeur2013.My.Resources.Resources.magnifier_zoom
        Button_Find_PES_Auto.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Button_Find_PES_Auto.Location = New System.Drawing.Point(415, 58)
        Button_Find_PES_Auto.Name = "Button_Find_PES_Auto"
        Button_Find_PES_Auto.Size = New System.Drawing.Size(202, 25)
        Button_Find_PES_Auto.TabIndex = 29
        Button_Find_PES_Auto.Text = "Find PES 2013 automatically"
        Button_Find_PES_Auto.UseVisualStyleBackColor = True
        TextBox_OF_Version.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_OF_Version.Location = New System.Drawing.Point(737, 38)
        TextBox_OF_Version.Name = "TextBox_OF_Version"
        TextBox_OF_Version.ReadOnly = True
        TextBox_OF_Version.Size = New System.Drawing.Size(72, 20)
        TextBox_OF_Version.TabIndex = 28
        Label23.AutoSize = True
        Label23.Location = New System.Drawing.Point(638, 41)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(59, 13)
        Label23.TabIndex = 27
        Label23.Text = "OF Version"
        TextBox_PES_Version.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

    End Sub

End Class
