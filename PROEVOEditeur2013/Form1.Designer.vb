<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.PictureBox_Rosters_CLB_DB_DLC = New System.Windows.Forms.PictureBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Button_Open_Rosters_CLB_DB_DLC = New System.Windows.Forms.Button()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.CheckBox_AutoLoad_Rosters_CLB_DB_DLC = New System.Windows.Forms.CheckBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.PictureBox_TeamsNames_CLB_DB_DLC = New System.Windows.Forms.PictureBox()
        Me.Button_Open_TeamsNames_CLB_DB_DLC = New System.Windows.Forms.Button()
        Me.CheckBox_AutoLoad_TeamsNames_CLB_DB_DLC = New System.Windows.Forms.CheckBox()
        Me.CheckBox_AutoLoad_Kits_CLB_DB_DLC = New System.Windows.Forms.CheckBox()
        Me.Button_Open_Kits_CLB_DB_DLC = New System.Windows.Forms.Button()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.PictureBox_Kits_CLB_DB_DLC = New System.Windows.Forms.PictureBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.PictureBox_Teams_Data_CLB_DB_DLC = New System.Windows.Forms.PictureBox()
        Me.CheckBox_AutoLoad_Leagues_CLB_DB_DLC = New System.Windows.Forms.CheckBox()
        Me.Button_Open_Teams_Data_CLB_DB_DLC = New System.Windows.Forms.Button()
        Me.CheckBox_AutoLoad_Teams_Data_CLB_DB_DLC = New System.Windows.Forms.CheckBox()
        Me.Button_Open_Leagues_CLB_DB_DLC = New System.Windows.Forms.Button()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.PictureBox_Leagues_CLB_DB_DLC = New System.Windows.Forms.PictureBox()
        Me.CheckBox_AutoLoad_Players_CLB_DB_DLC = New System.Windows.Forms.CheckBox()
        Me.CheckBox_AutoLoad_Formations_CLB_DB_DLC = New System.Windows.Forms.CheckBox()
        Me.PictureBox_Players_CLB_DB_DLC = New System.Windows.Forms.PictureBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.BtnLoad_Nb_Players_CLB_Data_DLC = New System.Windows.Forms.Button()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_Formations_CLB_DB_DLC = New System.Windows.Forms.PictureBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Button_Open_Players_CLB_DB_DLC = New System.Windows.Forms.Button()
        Me.Button_Open_Formations_CLB_DB_DLC = New System.Windows.Forms.Button()
        Me.CheckBox_AutoLoad_Flags_128_DLC = New System.Windows.Forms.CheckBox()
        Me.Button_Open_Flags_128_DLC = New System.Windows.Forms.Button()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.PictureBox_Flags_128_DLC = New System.Windows.Forms.PictureBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.PictureBox_Rosters_DB_DLC = New System.Windows.Forms.PictureBox()
        Me.Button_Open_Rosters_DB_DLC = New System.Windows.Forms.Button()
        Me.CheckBox_AutoLoad_Rosters_DB_DLC = New System.Windows.Forms.CheckBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.PictureBox_TeamsNames_DB_DLC = New System.Windows.Forms.PictureBox()
        Me.Button_Open_TeamsNames_DB_DLC = New System.Windows.Forms.Button()
        Me.CheckBox_AutoLoad_TeamsNames_DB_DLC = New System.Windows.Forms.CheckBox()
        Me.CheckBox_AutoLoad_Nationalities_Groups_DB_DLC = New System.Windows.Forms.CheckBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.PictureBox_Nationalities_Groups_DB_DLC = New System.Windows.Forms.PictureBox()
        Me.Button_Open_Nationalities_Groups_DB_DLC = New System.Windows.Forms.Button()
        Me.CheckBox_AutoLoad_Nationalities_DB_DLC = New System.Windows.Forms.CheckBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.PictureBox_Nationalities_DB_DLC = New System.Windows.Forms.PictureBox()
        Me.Button_Open_Nationalities_DB_DLC = New System.Windows.Forms.Button()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CheckBox_AutoLoad_Teams_Locations_DB_DLC = New System.Windows.Forms.CheckBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.PictureBox_Teams_Locations_DB_DLC = New System.Windows.Forms.PictureBox()
        Me.Button_Open_Teams_Locations_DB_DLC = New System.Windows.Forms.Button()
        Me.CheckBox_AutoLoad_Kits_DB_DLC = New System.Windows.Forms.CheckBox()
        Me.Button_Open_Kits_DB_DLC = New System.Windows.Forms.Button()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.PictureBox_Kits_DB_DLC = New System.Windows.Forms.PictureBox()
        Me.CheckBox_AutoLoad_Balls_DB_DLC = New System.Windows.Forms.CheckBox()
        Me.CheckBox_AutoLoad_Players_DB_DLC = New System.Windows.Forms.CheckBox()
        Me.CheckBox_AutoLoad_Formations_DB_DLC = New System.Windows.Forms.CheckBox()
        Me.CheckBox_AutoLoad_Boots_DB_DLC = New System.Windows.Forms.CheckBox()
        Me.CheckBoxAutoLoad_Locked_Players_Data_DLC = New System.Windows.Forms.CheckBox()
        Me.PictureBox_Locked_Players_Data_DLC = New System.Windows.Forms.PictureBox()
        Me.PictureBox_Players_DB_DLC = New System.Windows.Forms.PictureBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.PictureBox_Boots_DB_DLC = New System.Windows.Forms.PictureBox()
        Me.Button_Open_Boots_DB_DLC = New System.Windows.Forms.Button()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.PictureBox_Balls_DB_DLC = New System.Windows.Forms.PictureBox()
        Me.Button_Open_Balls_DB_DLC = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CheckBoxAutoLoad_Nb_Players_Data_DLC = New System.Windows.Forms.CheckBox()
        Me.BtnLoad_Nb_Players_Data_DLC = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBox_Nb_Players_Data_DLC = New System.Windows.Forms.PictureBox()
        Me.PictureBox_Formations_DB_DLC = New System.Windows.Forms.PictureBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.BtnLoad_Locked_Players_Data_DLC = New System.Windows.Forms.Button()
        Me.PictureBox_Teams_Data_DB_DLC = New System.Windows.Forms.PictureBox()
        Me.Button_Open_Players_DB_DLC = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Button_Open_Formations_DB_DLC = New System.Windows.Forms.Button()
        Me.CheckBox_AutoLoad_Leagues_DB_DLC = New System.Windows.Forms.CheckBox()
        Me.Button_Open_Teams_Data_DB_DLC = New System.Windows.Forms.Button()
        Me.CheckBox_AutoLoad_Teams_Data_DB_DLC = New System.Windows.Forms.CheckBox()
        Me.Button_Open_Leagues_DB_DLC = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.PictureBox_Leagues_DB_DLC = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.PictureBox_Rosters_CLB_DB_DLC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_TeamsNames_CLB_DB_DLC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Kits_CLB_DB_DLC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Teams_Data_CLB_DB_DLC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Leagues_CLB_DB_DLC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Players_CLB_DB_DLC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Formations_CLB_DB_DLC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Flags_128_DLC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Rosters_DB_DLC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_TeamsNames_DB_DLC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Nationalities_Groups_DB_DLC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Nationalities_DB_DLC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Teams_Locations_DB_DLC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Kits_DB_DLC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Locked_Players_Data_DLC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Players_DB_DLC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Boots_DB_DLC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Balls_DB_DLC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Nb_Players_Data_DLC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Formations_DB_DLC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Teams_Data_DB_DLC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Leagues_DB_DLC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox13
        '
        Me.GroupBox13.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox13.Controls.Add(Me.GroupBox6)
        Me.GroupBox13.Controls.Add(Me.CheckBox_AutoLoad_Flags_128_DLC)
        Me.GroupBox13.Controls.Add(Me.Button_Open_Flags_128_DLC)
        Me.GroupBox13.Controls.Add(Me.Label39)
        Me.GroupBox13.Controls.Add(Me.PictureBox_Flags_128_DLC)
        Me.GroupBox13.Controls.Add(Me.Label38)
        Me.GroupBox13.Controls.Add(Me.PictureBox_Rosters_DB_DLC)
        Me.GroupBox13.Controls.Add(Me.Button_Open_Rosters_DB_DLC)
        Me.GroupBox13.Controls.Add(Me.CheckBox_AutoLoad_Rosters_DB_DLC)
        Me.GroupBox13.Controls.Add(Me.Label37)
        Me.GroupBox13.Controls.Add(Me.PictureBox_TeamsNames_DB_DLC)
        Me.GroupBox13.Controls.Add(Me.Button_Open_TeamsNames_DB_DLC)
        Me.GroupBox13.Controls.Add(Me.CheckBox_AutoLoad_TeamsNames_DB_DLC)
        Me.GroupBox13.Controls.Add(Me.CheckBox_AutoLoad_Nationalities_Groups_DB_DLC)
        Me.GroupBox13.Controls.Add(Me.Label36)
        Me.GroupBox13.Controls.Add(Me.PictureBox_Nationalities_Groups_DB_DLC)
        Me.GroupBox13.Controls.Add(Me.Button_Open_Nationalities_Groups_DB_DLC)
        Me.GroupBox13.Controls.Add(Me.CheckBox_AutoLoad_Nationalities_DB_DLC)
        Me.GroupBox13.Controls.Add(Me.Label35)
        Me.GroupBox13.Controls.Add(Me.PictureBox_Nationalities_DB_DLC)
        Me.GroupBox13.Controls.Add(Me.Button_Open_Nationalities_DB_DLC)
        Me.GroupBox13.Controls.Add(Me.CheckBox5)
        Me.GroupBox13.Controls.Add(Me.Label8)
        Me.GroupBox13.Controls.Add(Me.PictureBox7)
        Me.GroupBox13.Controls.Add(Me.Button1)
        Me.GroupBox13.Controls.Add(Me.CheckBox_AutoLoad_Teams_Locations_DB_DLC)
        Me.GroupBox13.Controls.Add(Me.Label34)
        Me.GroupBox13.Controls.Add(Me.PictureBox_Teams_Locations_DB_DLC)
        Me.GroupBox13.Controls.Add(Me.Button_Open_Teams_Locations_DB_DLC)
        Me.GroupBox13.Controls.Add(Me.CheckBox_AutoLoad_Kits_DB_DLC)
        Me.GroupBox13.Controls.Add(Me.Button_Open_Kits_DB_DLC)
        Me.GroupBox13.Controls.Add(Me.Label32)
        Me.GroupBox13.Controls.Add(Me.PictureBox_Kits_DB_DLC)
        Me.GroupBox13.Controls.Add(Me.CheckBox_AutoLoad_Balls_DB_DLC)
        Me.GroupBox13.Controls.Add(Me.CheckBox_AutoLoad_Players_DB_DLC)
        Me.GroupBox13.Controls.Add(Me.CheckBox_AutoLoad_Formations_DB_DLC)
        Me.GroupBox13.Controls.Add(Me.CheckBox_AutoLoad_Boots_DB_DLC)
        Me.GroupBox13.Controls.Add(Me.CheckBoxAutoLoad_Locked_Players_Data_DLC)
        Me.GroupBox13.Controls.Add(Me.PictureBox_Locked_Players_Data_DLC)
        Me.GroupBox13.Controls.Add(Me.PictureBox_Players_DB_DLC)
        Me.GroupBox13.Controls.Add(Me.Label27)
        Me.GroupBox13.Controls.Add(Me.PictureBox_Boots_DB_DLC)
        Me.GroupBox13.Controls.Add(Me.Button_Open_Boots_DB_DLC)
        Me.GroupBox13.Controls.Add(Me.Label26)
        Me.GroupBox13.Controls.Add(Me.PictureBox_Balls_DB_DLC)
        Me.GroupBox13.Controls.Add(Me.Button_Open_Balls_DB_DLC)
        Me.GroupBox13.Controls.Add(Me.Label9)
        Me.GroupBox13.Controls.Add(Me.CheckBoxAutoLoad_Nb_Players_Data_DLC)
        Me.GroupBox13.Controls.Add(Me.BtnLoad_Nb_Players_Data_DLC)
        Me.GroupBox13.Controls.Add(Me.Label10)
        Me.GroupBox13.Controls.Add(Me.PictureBox_Nb_Players_Data_DLC)
        Me.GroupBox13.Controls.Add(Me.PictureBox_Formations_DB_DLC)
        Me.GroupBox13.Controls.Add(Me.Label25)
        Me.GroupBox13.Controls.Add(Me.Label11)
        Me.GroupBox13.Controls.Add(Me.BtnLoad_Locked_Players_Data_DLC)
        Me.GroupBox13.Controls.Add(Me.PictureBox_Teams_Data_DB_DLC)
        Me.GroupBox13.Controls.Add(Me.Button_Open_Players_DB_DLC)
        Me.GroupBox13.Controls.Add(Me.Label22)
        Me.GroupBox13.Controls.Add(Me.Button_Open_Formations_DB_DLC)
        Me.GroupBox13.Controls.Add(Me.CheckBox_AutoLoad_Leagues_DB_DLC)
        Me.GroupBox13.Controls.Add(Me.Button_Open_Teams_Data_DB_DLC)
        Me.GroupBox13.Controls.Add(Me.CheckBox_AutoLoad_Teams_Data_DB_DLC)
        Me.GroupBox13.Controls.Add(Me.Button_Open_Leagues_DB_DLC)
        Me.GroupBox13.Controls.Add(Me.Label21)
        Me.GroupBox13.Controls.Add(Me.PictureBox_Leagues_DB_DLC)
        Me.GroupBox13.Controls.Add(Me.ShapeContainer1)
        Me.GroupBox13.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(782, 322)
        Me.GroupBox13.TabIndex = 13
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Database Kitserver"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label41)
        Me.GroupBox6.Controls.Add(Me.CheckBox1)
        Me.GroupBox6.Controls.Add(Me.PictureBox_Rosters_CLB_DB_DLC)
        Me.GroupBox6.Controls.Add(Me.Label40)
        Me.GroupBox6.Controls.Add(Me.Button_Open_Rosters_CLB_DB_DLC)
        Me.GroupBox6.Controls.Add(Me.PictureBox5)
        Me.GroupBox6.Controls.Add(Me.Button5)
        Me.GroupBox6.Controls.Add(Me.CheckBox_AutoLoad_Rosters_CLB_DB_DLC)
        Me.GroupBox6.Controls.Add(Me.Label42)
        Me.GroupBox6.Controls.Add(Me.PictureBox_TeamsNames_CLB_DB_DLC)
        Me.GroupBox6.Controls.Add(Me.Button_Open_TeamsNames_CLB_DB_DLC)
        Me.GroupBox6.Controls.Add(Me.CheckBox_AutoLoad_TeamsNames_CLB_DB_DLC)
        Me.GroupBox6.Controls.Add(Me.CheckBox_AutoLoad_Kits_CLB_DB_DLC)
        Me.GroupBox6.Controls.Add(Me.Button_Open_Kits_CLB_DB_DLC)
        Me.GroupBox6.Controls.Add(Me.Label43)
        Me.GroupBox6.Controls.Add(Me.PictureBox_Kits_CLB_DB_DLC)
        Me.GroupBox6.Controls.Add(Me.Label44)
        Me.GroupBox6.Controls.Add(Me.PictureBox_Teams_Data_CLB_DB_DLC)
        Me.GroupBox6.Controls.Add(Me.CheckBox_AutoLoad_Leagues_CLB_DB_DLC)
        Me.GroupBox6.Controls.Add(Me.Button_Open_Teams_Data_CLB_DB_DLC)
        Me.GroupBox6.Controls.Add(Me.CheckBox_AutoLoad_Teams_Data_CLB_DB_DLC)
        Me.GroupBox6.Controls.Add(Me.Button_Open_Leagues_CLB_DB_DLC)
        Me.GroupBox6.Controls.Add(Me.Label45)
        Me.GroupBox6.Controls.Add(Me.PictureBox_Leagues_CLB_DB_DLC)
        Me.GroupBox6.Controls.Add(Me.CheckBox_AutoLoad_Players_CLB_DB_DLC)
        Me.GroupBox6.Controls.Add(Me.CheckBox_AutoLoad_Formations_CLB_DB_DLC)
        Me.GroupBox6.Controls.Add(Me.PictureBox_Players_CLB_DB_DLC)
        Me.GroupBox6.Controls.Add(Me.Label46)
        Me.GroupBox6.Controls.Add(Me.CheckBox4)
        Me.GroupBox6.Controls.Add(Me.BtnLoad_Nb_Players_CLB_Data_DLC)
        Me.GroupBox6.Controls.Add(Me.Label47)
        Me.GroupBox6.Controls.Add(Me.PictureBox6)
        Me.GroupBox6.Controls.Add(Me.PictureBox_Formations_CLB_DB_DLC)
        Me.GroupBox6.Controls.Add(Me.Label48)
        Me.GroupBox6.Controls.Add(Me.Button_Open_Players_CLB_DB_DLC)
        Me.GroupBox6.Controls.Add(Me.Button_Open_Formations_CLB_DB_DLC)
        Me.GroupBox6.Location = New System.Drawing.Point(507, 14)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(269, 302)
        Me.GroupBox6.TabIndex = 102
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Copa Libertadores Database"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(5, 182)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(142, 13)
        Me.Label41.TabIndex = 141
        Me.Label41.Text = "Unnamed_42 (Rosters Data)"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Enabled = False
        Me.CheckBox1.Location = New System.Drawing.Point(247, 26)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 101
        Me.CheckBox1.UseVisualStyleBackColor = True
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
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Enabled = False
        Me.Label40.Location = New System.Drawing.Point(6, 27)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(173, 13)
        Me.Label40.TabIndex = 98
        Me.Label40.Text = "Unnamed_37.bin (Teams Location)"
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
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox5.Enabled = False
        Me.PictureBox5.Location = New System.Drawing.Point(185, 19)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox5.TabIndex = 99
        Me.PictureBox5.TabStop = False
        '
        'Button5
        '
        Me.Button5.Enabled = False
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.Location = New System.Drawing.Point(216, 20)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(25, 25)
        Me.Button5.TabIndex = 100
        Me.Button5.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Rosters_CLB_DB_DLC
        '
        Me.CheckBox_AutoLoad_Rosters_CLB_DB_DLC.AutoSize = True
        Me.CheckBox_AutoLoad_Rosters_CLB_DB_DLC.Location = New System.Drawing.Point(247, 181)
        Me.CheckBox_AutoLoad_Rosters_CLB_DB_DLC.Name = "CheckBox_AutoLoad_Rosters_CLB_DB_DLC"
        Me.CheckBox_AutoLoad_Rosters_CLB_DB_DLC.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Rosters_CLB_DB_DLC.TabIndex = 144
        Me.CheckBox_AutoLoad_Rosters_CLB_DB_DLC.UseVisualStyleBackColor = True
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(5, 151)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(148, 13)
        Me.Label42.TabIndex = 137
        Me.Label42.Text = "Unnamed_41 (Teams Names)"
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
        'CheckBox_AutoLoad_TeamsNames_CLB_DB_DLC
        '
        Me.CheckBox_AutoLoad_TeamsNames_CLB_DB_DLC.AutoSize = True
        Me.CheckBox_AutoLoad_TeamsNames_CLB_DB_DLC.Location = New System.Drawing.Point(247, 150)
        Me.CheckBox_AutoLoad_TeamsNames_CLB_DB_DLC.Name = "CheckBox_AutoLoad_TeamsNames_CLB_DB_DLC"
        Me.CheckBox_AutoLoad_TeamsNames_CLB_DB_DLC.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_TeamsNames_CLB_DB_DLC.TabIndex = 140
        Me.CheckBox_AutoLoad_TeamsNames_CLB_DB_DLC.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Kits_CLB_DB_DLC
        '
        Me.CheckBox_AutoLoad_Kits_CLB_DB_DLC.AutoSize = True
        Me.CheckBox_AutoLoad_Kits_CLB_DB_DLC.Location = New System.Drawing.Point(247, 274)
        Me.CheckBox_AutoLoad_Kits_CLB_DB_DLC.Name = "CheckBox_AutoLoad_Kits_CLB_DB_DLC"
        Me.CheckBox_AutoLoad_Kits_CLB_DB_DLC.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Kits_CLB_DB_DLC.TabIndex = 136
        Me.CheckBox_AutoLoad_Kits_CLB_DB_DLC.UseVisualStyleBackColor = True
        '
        'Button_Open_Kits_CLB_DB_DLC
        '
        Me.Button_Open_Kits_CLB_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Kits_CLB_DB_DLC.Image = Global.PROEVOEditeur2013.My.Resources.Resources.open
        Me.Button_Open_Kits_CLB_DB_DLC.Location = New System.Drawing.Point(216, 268)
        Me.Button_Open_Kits_CLB_DB_DLC.Name = "Button_Open_Kits_CLB_DB_DLC"
        Me.Button_Open_Kits_CLB_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Kits_CLB_DB_DLC.TabIndex = 135
        Me.Button_Open_Kits_CLB_DB_DLC.UseVisualStyleBackColor = True
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(5, 275)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(128, 13)
        Me.Label43.TabIndex = 133
        Me.Label43.Text = "Unnamed_45 (Kits Datas)"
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
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(5, 213)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(138, 13)
        Me.Label44.TabIndex = 125
        Me.Label44.Text = "Unnamed_43 (Teams Data)"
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
        'CheckBox_AutoLoad_Leagues_CLB_DB_DLC
        '
        Me.CheckBox_AutoLoad_Leagues_CLB_DB_DLC.AutoSize = True
        Me.CheckBox_AutoLoad_Leagues_CLB_DB_DLC.Location = New System.Drawing.Point(247, 243)
        Me.CheckBox_AutoLoad_Leagues_CLB_DB_DLC.Name = "CheckBox_AutoLoad_Leagues_CLB_DB_DLC"
        Me.CheckBox_AutoLoad_Leagues_CLB_DB_DLC.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Leagues_CLB_DB_DLC.TabIndex = 132
        Me.CheckBox_AutoLoad_Leagues_CLB_DB_DLC.UseVisualStyleBackColor = True
        '
        'Button_Open_Teams_Data_CLB_DB_DLC
        '
        Me.Button_Open_Teams_Data_CLB_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Teams_Data_CLB_DB_DLC.Image = Global.PROEVOEditeur2013.My.Resources.Resources.open
        Me.Button_Open_Teams_Data_CLB_DB_DLC.Location = New System.Drawing.Point(216, 206)
        Me.Button_Open_Teams_Data_CLB_DB_DLC.Name = "Button_Open_Teams_Data_CLB_DB_DLC"
        Me.Button_Open_Teams_Data_CLB_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Teams_Data_CLB_DB_DLC.TabIndex = 127
        Me.Button_Open_Teams_Data_CLB_DB_DLC.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Teams_Data_CLB_DB_DLC
        '
        Me.CheckBox_AutoLoad_Teams_Data_CLB_DB_DLC.AutoSize = True
        Me.CheckBox_AutoLoad_Teams_Data_CLB_DB_DLC.Location = New System.Drawing.Point(247, 212)
        Me.CheckBox_AutoLoad_Teams_Data_CLB_DB_DLC.Name = "CheckBox_AutoLoad_Teams_Data_CLB_DB_DLC"
        Me.CheckBox_AutoLoad_Teams_Data_CLB_DB_DLC.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Teams_Data_CLB_DB_DLC.TabIndex = 128
        Me.CheckBox_AutoLoad_Teams_Data_CLB_DB_DLC.UseVisualStyleBackColor = True
        '
        'Button_Open_Leagues_CLB_DB_DLC
        '
        Me.Button_Open_Leagues_CLB_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Leagues_CLB_DB_DLC.Image = Global.PROEVOEditeur2013.My.Resources.Resources.open
        Me.Button_Open_Leagues_CLB_DB_DLC.Location = New System.Drawing.Point(216, 237)
        Me.Button_Open_Leagues_CLB_DB_DLC.Name = "Button_Open_Leagues_CLB_DB_DLC"
        Me.Button_Open_Leagues_CLB_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Leagues_CLB_DB_DLC.TabIndex = 131
        Me.Button_Open_Leagues_CLB_DB_DLC.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(5, 244)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(147, 13)
        Me.Label45.TabIndex = 129
        Me.Label45.Text = "Unnamed_44 (Leagues Data)"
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
        'CheckBox_AutoLoad_Players_CLB_DB_DLC
        '
        Me.CheckBox_AutoLoad_Players_CLB_DB_DLC.AutoSize = True
        Me.CheckBox_AutoLoad_Players_CLB_DB_DLC.Location = New System.Drawing.Point(247, 57)
        Me.CheckBox_AutoLoad_Players_CLB_DB_DLC.Name = "CheckBox_AutoLoad_Players_CLB_DB_DLC"
        Me.CheckBox_AutoLoad_Players_CLB_DB_DLC.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Players_CLB_DB_DLC.TabIndex = 124
        Me.CheckBox_AutoLoad_Players_CLB_DB_DLC.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Formations_CLB_DB_DLC
        '
        Me.CheckBox_AutoLoad_Formations_CLB_DB_DLC.AutoSize = True
        Me.CheckBox_AutoLoad_Formations_CLB_DB_DLC.Location = New System.Drawing.Point(247, 119)
        Me.CheckBox_AutoLoad_Formations_CLB_DB_DLC.Name = "CheckBox_AutoLoad_Formations_CLB_DB_DLC"
        Me.CheckBox_AutoLoad_Formations_CLB_DB_DLC.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Formations_CLB_DB_DLC.TabIndex = 123
        Me.CheckBox_AutoLoad_Formations_CLB_DB_DLC.UseVisualStyleBackColor = True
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
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(5, 57)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(157, 13)
        Me.Label46.TabIndex = 113
        Me.Label46.Text = "Unnamed_38.bin (Players Data)"
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Enabled = False
        Me.CheckBox4.Location = New System.Drawing.Point(247, 87)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox4.TabIndex = 121
        Me.CheckBox4.UseVisualStyleBackColor = True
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
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(5, 119)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(174, 13)
        Me.Label47.TabIndex = 114
        Me.Label47.Text = "Unnamed_40.bin (Formations Data)"
        '
        'PictureBox6
        '
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox6.Enabled = False
        Me.PictureBox6.Location = New System.Drawing.Point(185, 81)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox6.TabIndex = 119
        Me.PictureBox6.TabStop = False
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
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Enabled = False
        Me.Label48.Location = New System.Drawing.Point(5, 88)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(109, 13)
        Me.Label48.TabIndex = 118
        Me.Label48.Text = "Unnamed_39.bin (??)"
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
        'CheckBox_AutoLoad_Flags_128_DLC
        '
        Me.CheckBox_AutoLoad_Flags_128_DLC.AutoSize = True
        Me.CheckBox_AutoLoad_Flags_128_DLC.Location = New System.Drawing.Point(486, 207)
        Me.CheckBox_AutoLoad_Flags_128_DLC.Name = "CheckBox_AutoLoad_Flags_128_DLC"
        Me.CheckBox_AutoLoad_Flags_128_DLC.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Flags_128_DLC.TabIndex = 97
        Me.CheckBox_AutoLoad_Flags_128_DLC.UseVisualStyleBackColor = True
        '
        'Button_Open_Flags_128_DLC
        '
        Me.Button_Open_Flags_128_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Flags_128_DLC.Image = Global.PROEVOEditeur2013.My.Resources.Resources.open
        Me.Button_Open_Flags_128_DLC.Location = New System.Drawing.Point(455, 201)
        Me.Button_Open_Flags_128_DLC.Name = "Button_Open_Flags_128_DLC"
        Me.Button_Open_Flags_128_DLC.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Flags_128_DLC.TabIndex = 96
        Me.Button_Open_Flags_128_DLC.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(269, 208)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(105, 13)
        Me.Label39.TabIndex = 94
        Me.Label39.Text = "Unnamed_83 (Flags)"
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
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(269, 53)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(116, 13)
        Me.Label38.TabIndex = 89
        Me.Label38.Text = "Unnamed_33 (Rosters)"
        '
        'PictureBox_Rosters_DB_DLC
        '
        Me.PictureBox_Rosters_DB_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Rosters_DB_DLC.Location = New System.Drawing.Point(424, 45)
        Me.PictureBox_Rosters_DB_DLC.Name = "PictureBox_Rosters_DB_DLC"
        Me.PictureBox_Rosters_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Rosters_DB_DLC.TabIndex = 90
        Me.PictureBox_Rosters_DB_DLC.TabStop = False
        '
        'Button_Open_Rosters_DB_DLC
        '
        Me.Button_Open_Rosters_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Rosters_DB_DLC.Image = CType(resources.GetObject("Button_Open_Rosters_DB_DLC.Image"), System.Drawing.Image)
        Me.Button_Open_Rosters_DB_DLC.Location = New System.Drawing.Point(455, 46)
        Me.Button_Open_Rosters_DB_DLC.Name = "Button_Open_Rosters_DB_DLC"
        Me.Button_Open_Rosters_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Rosters_DB_DLC.TabIndex = 91
        Me.Button_Open_Rosters_DB_DLC.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Rosters_DB_DLC
        '
        Me.CheckBox_AutoLoad_Rosters_DB_DLC.AutoSize = True
        Me.CheckBox_AutoLoad_Rosters_DB_DLC.Location = New System.Drawing.Point(486, 52)
        Me.CheckBox_AutoLoad_Rosters_DB_DLC.Name = "CheckBox_AutoLoad_Rosters_DB_DLC"
        Me.CheckBox_AutoLoad_Rosters_DB_DLC.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Rosters_DB_DLC.TabIndex = 92
        Me.CheckBox_AutoLoad_Rosters_DB_DLC.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(269, 22)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(148, 13)
        Me.Label37.TabIndex = 85
        Me.Label37.Text = "Unnamed_32 (Teams Names)"
        '
        'PictureBox_TeamsNames_DB_DLC
        '
        Me.PictureBox_TeamsNames_DB_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_TeamsNames_DB_DLC.Location = New System.Drawing.Point(424, 14)
        Me.PictureBox_TeamsNames_DB_DLC.Name = "PictureBox_TeamsNames_DB_DLC"
        Me.PictureBox_TeamsNames_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_TeamsNames_DB_DLC.TabIndex = 86
        Me.PictureBox_TeamsNames_DB_DLC.TabStop = False
        '
        'Button_Open_TeamsNames_DB_DLC
        '
        Me.Button_Open_TeamsNames_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_TeamsNames_DB_DLC.Image = CType(resources.GetObject("Button_Open_TeamsNames_DB_DLC.Image"), System.Drawing.Image)
        Me.Button_Open_TeamsNames_DB_DLC.Location = New System.Drawing.Point(455, 15)
        Me.Button_Open_TeamsNames_DB_DLC.Name = "Button_Open_TeamsNames_DB_DLC"
        Me.Button_Open_TeamsNames_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_TeamsNames_DB_DLC.TabIndex = 87
        Me.Button_Open_TeamsNames_DB_DLC.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_TeamsNames_DB_DLC
        '
        Me.CheckBox_AutoLoad_TeamsNames_DB_DLC.AutoSize = True
        Me.CheckBox_AutoLoad_TeamsNames_DB_DLC.Location = New System.Drawing.Point(486, 21)
        Me.CheckBox_AutoLoad_TeamsNames_DB_DLC.Name = "CheckBox_AutoLoad_TeamsNames_DB_DLC"
        Me.CheckBox_AutoLoad_TeamsNames_DB_DLC.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_TeamsNames_DB_DLC.TabIndex = 88
        Me.CheckBox_AutoLoad_TeamsNames_DB_DLC.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Nationalities_Groups_DB_DLC
        '
        Me.CheckBox_AutoLoad_Nationalities_Groups_DB_DLC.AutoSize = True
        Me.CheckBox_AutoLoad_Nationalities_Groups_DB_DLC.Location = New System.Drawing.Point(245, 145)
        Me.CheckBox_AutoLoad_Nationalities_Groups_DB_DLC.Name = "CheckBox_AutoLoad_Nationalities_Groups_DB_DLC"
        Me.CheckBox_AutoLoad_Nationalities_Groups_DB_DLC.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Nationalities_Groups_DB_DLC.TabIndex = 84
        Me.CheckBox_AutoLoad_Nationalities_Groups_DB_DLC.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(6, 144)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(171, 13)
        Me.Label36.TabIndex = 81
        Me.Label36.Text = "Unnamed_26.bin (Nationalities Gr.)"
        '
        'PictureBox_Nationalities_Groups_DB_DLC
        '
        Me.PictureBox_Nationalities_Groups_DB_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Nationalities_Groups_DB_DLC.Location = New System.Drawing.Point(183, 138)
        Me.PictureBox_Nationalities_Groups_DB_DLC.Name = "PictureBox_Nationalities_Groups_DB_DLC"
        Me.PictureBox_Nationalities_Groups_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Nationalities_Groups_DB_DLC.TabIndex = 82
        Me.PictureBox_Nationalities_Groups_DB_DLC.TabStop = False
        '
        'Button_Open_Nationalities_Groups_DB_DLC
        '
        Me.Button_Open_Nationalities_Groups_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Nationalities_Groups_DB_DLC.Image = CType(resources.GetObject("Button_Open_Nationalities_Groups_DB_DLC.Image"), System.Drawing.Image)
        Me.Button_Open_Nationalities_Groups_DB_DLC.Location = New System.Drawing.Point(214, 139)
        Me.Button_Open_Nationalities_Groups_DB_DLC.Name = "Button_Open_Nationalities_Groups_DB_DLC"
        Me.Button_Open_Nationalities_Groups_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Nationalities_Groups_DB_DLC.TabIndex = 83
        Me.Button_Open_Nationalities_Groups_DB_DLC.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Nationalities_DB_DLC
        '
        Me.CheckBox_AutoLoad_Nationalities_DB_DLC.AutoSize = True
        Me.CheckBox_AutoLoad_Nationalities_DB_DLC.Location = New System.Drawing.Point(245, 114)
        Me.CheckBox_AutoLoad_Nationalities_DB_DLC.Name = "CheckBox_AutoLoad_Nationalities_DB_DLC"
        Me.CheckBox_AutoLoad_Nationalities_DB_DLC.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Nationalities_DB_DLC.TabIndex = 80
        Me.CheckBox_AutoLoad_Nationalities_DB_DLC.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(6, 113)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(154, 13)
        Me.Label35.TabIndex = 77
        Me.Label35.Text = "Unnamed_25.bin (Nationalities)"
        '
        'PictureBox_Nationalities_DB_DLC
        '
        Me.PictureBox_Nationalities_DB_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Nationalities_DB_DLC.Location = New System.Drawing.Point(183, 107)
        Me.PictureBox_Nationalities_DB_DLC.Name = "PictureBox_Nationalities_DB_DLC"
        Me.PictureBox_Nationalities_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Nationalities_DB_DLC.TabIndex = 78
        Me.PictureBox_Nationalities_DB_DLC.TabStop = False
        '
        'Button_Open_Nationalities_DB_DLC
        '
        Me.Button_Open_Nationalities_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Nationalities_DB_DLC.Image = CType(resources.GetObject("Button_Open_Nationalities_DB_DLC.Image"), System.Drawing.Image)
        Me.Button_Open_Nationalities_DB_DLC.Location = New System.Drawing.Point(214, 108)
        Me.Button_Open_Nationalities_DB_DLC.Name = "Button_Open_Nationalities_DB_DLC"
        Me.Button_Open_Nationalities_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Nationalities_DB_DLC.TabIndex = 79
        Me.Button_Open_Nationalities_DB_DLC.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Enabled = False
        Me.CheckBox5.Location = New System.Drawing.Point(245, 52)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox5.TabIndex = 76
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Enabled = False
        Me.Label8.Location = New System.Drawing.Point(6, 51)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(109, 13)
        Me.Label8.TabIndex = 73
        Me.Label8.Text = "Unnamed_23.bin (??)"
        '
        'PictureBox7
        '
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox7.Enabled = False
        Me.PictureBox7.Location = New System.Drawing.Point(183, 45)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox7.TabIndex = 74
        Me.PictureBox7.TabStop = False
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(214, 46)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(25, 25)
        Me.Button1.TabIndex = 75
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Teams_Locations_DB_DLC
        '
        Me.CheckBox_AutoLoad_Teams_Locations_DB_DLC.AutoSize = True
        Me.CheckBox_AutoLoad_Teams_Locations_DB_DLC.Location = New System.Drawing.Point(245, 83)
        Me.CheckBox_AutoLoad_Teams_Locations_DB_DLC.Name = "CheckBox_AutoLoad_Teams_Locations_DB_DLC"
        Me.CheckBox_AutoLoad_Teams_Locations_DB_DLC.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Teams_Locations_DB_DLC.TabIndex = 72
        Me.CheckBox_AutoLoad_Teams_Locations_DB_DLC.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(6, 82)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(153, 13)
        Me.Label34.TabIndex = 69
        Me.Label34.Text = "Unnamed_24.bin (Teams Loc.)"
        '
        'PictureBox_Teams_Locations_DB_DLC
        '
        Me.PictureBox_Teams_Locations_DB_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Teams_Locations_DB_DLC.Location = New System.Drawing.Point(183, 76)
        Me.PictureBox_Teams_Locations_DB_DLC.Name = "PictureBox_Teams_Locations_DB_DLC"
        Me.PictureBox_Teams_Locations_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Teams_Locations_DB_DLC.TabIndex = 70
        Me.PictureBox_Teams_Locations_DB_DLC.TabStop = False
        '
        'Button_Open_Teams_Locations_DB_DLC
        '
        Me.Button_Open_Teams_Locations_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Teams_Locations_DB_DLC.Image = CType(resources.GetObject("Button_Open_Teams_Locations_DB_DLC.Image"), System.Drawing.Image)
        Me.Button_Open_Teams_Locations_DB_DLC.Location = New System.Drawing.Point(214, 77)
        Me.Button_Open_Teams_Locations_DB_DLC.Name = "Button_Open_Teams_Locations_DB_DLC"
        Me.Button_Open_Teams_Locations_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Teams_Locations_DB_DLC.TabIndex = 71
        Me.Button_Open_Teams_Locations_DB_DLC.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Kits_DB_DLC
        '
        Me.CheckBox_AutoLoad_Kits_DB_DLC.AutoSize = True
        Me.CheckBox_AutoLoad_Kits_DB_DLC.Location = New System.Drawing.Point(486, 145)
        Me.CheckBox_AutoLoad_Kits_DB_DLC.Name = "CheckBox_AutoLoad_Kits_DB_DLC"
        Me.CheckBox_AutoLoad_Kits_DB_DLC.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Kits_DB_DLC.TabIndex = 68
        Me.CheckBox_AutoLoad_Kits_DB_DLC.UseVisualStyleBackColor = True
        '
        'Button_Open_Kits_DB_DLC
        '
        Me.Button_Open_Kits_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Kits_DB_DLC.Image = Global.PROEVOEditeur2013.My.Resources.Resources.open
        Me.Button_Open_Kits_DB_DLC.Location = New System.Drawing.Point(455, 139)
        Me.Button_Open_Kits_DB_DLC.Name = "Button_Open_Kits_DB_DLC"
        Me.Button_Open_Kits_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Kits_DB_DLC.TabIndex = 67
        Me.Button_Open_Kits_DB_DLC.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(269, 146)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(97, 13)
        Me.Label32.TabIndex = 65
        Me.Label32.Text = "Unnamed_36 (Kits)"
        '
        'PictureBox_Kits_DB_DLC
        '
        Me.PictureBox_Kits_DB_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Kits_DB_DLC.Location = New System.Drawing.Point(424, 138)
        Me.PictureBox_Kits_DB_DLC.Name = "PictureBox_Kits_DB_DLC"
        Me.PictureBox_Kits_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Kits_DB_DLC.TabIndex = 66
        Me.PictureBox_Kits_DB_DLC.TabStop = False
        '
        'CheckBox_AutoLoad_Balls_DB_DLC
        '
        Me.CheckBox_AutoLoad_Balls_DB_DLC.AutoSize = True
        Me.CheckBox_AutoLoad_Balls_DB_DLC.Location = New System.Drawing.Point(245, 21)
        Me.CheckBox_AutoLoad_Balls_DB_DLC.Name = "CheckBox_AutoLoad_Balls_DB_DLC"
        Me.CheckBox_AutoLoad_Balls_DB_DLC.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Balls_DB_DLC.TabIndex = 64
        Me.CheckBox_AutoLoad_Balls_DB_DLC.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Players_DB_DLC
        '
        Me.CheckBox_AutoLoad_Players_DB_DLC.AutoSize = True
        Me.CheckBox_AutoLoad_Players_DB_DLC.Location = New System.Drawing.Point(245, 176)
        Me.CheckBox_AutoLoad_Players_DB_DLC.Name = "CheckBox_AutoLoad_Players_DB_DLC"
        Me.CheckBox_AutoLoad_Players_DB_DLC.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Players_DB_DLC.TabIndex = 63
        Me.CheckBox_AutoLoad_Players_DB_DLC.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Formations_DB_DLC
        '
        Me.CheckBox_AutoLoad_Formations_DB_DLC.AutoSize = True
        Me.CheckBox_AutoLoad_Formations_DB_DLC.Location = New System.Drawing.Point(245, 300)
        Me.CheckBox_AutoLoad_Formations_DB_DLC.Name = "CheckBox_AutoLoad_Formations_DB_DLC"
        Me.CheckBox_AutoLoad_Formations_DB_DLC.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Formations_DB_DLC.TabIndex = 62
        Me.CheckBox_AutoLoad_Formations_DB_DLC.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Boots_DB_DLC
        '
        Me.CheckBox_AutoLoad_Boots_DB_DLC.AutoSize = True
        Me.CheckBox_AutoLoad_Boots_DB_DLC.Location = New System.Drawing.Point(245, 269)
        Me.CheckBox_AutoLoad_Boots_DB_DLC.Name = "CheckBox_AutoLoad_Boots_DB_DLC"
        Me.CheckBox_AutoLoad_Boots_DB_DLC.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Boots_DB_DLC.TabIndex = 61
        Me.CheckBox_AutoLoad_Boots_DB_DLC.UseVisualStyleBackColor = True
        '
        'CheckBoxAutoLoad_Locked_Players_Data_DLC
        '
        Me.CheckBoxAutoLoad_Locked_Players_Data_DLC.AutoSize = True
        Me.CheckBoxAutoLoad_Locked_Players_Data_DLC.Enabled = False
        Me.CheckBoxAutoLoad_Locked_Players_Data_DLC.Location = New System.Drawing.Point(245, 238)
        Me.CheckBoxAutoLoad_Locked_Players_Data_DLC.Name = "CheckBoxAutoLoad_Locked_Players_Data_DLC"
        Me.CheckBoxAutoLoad_Locked_Players_Data_DLC.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxAutoLoad_Locked_Players_Data_DLC.TabIndex = 60
        Me.CheckBoxAutoLoad_Locked_Players_Data_DLC.UseVisualStyleBackColor = True
        '
        'PictureBox_Locked_Players_Data_DLC
        '
        Me.PictureBox_Locked_Players_Data_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Locked_Players_Data_DLC.Enabled = False
        Me.PictureBox_Locked_Players_Data_DLC.Location = New System.Drawing.Point(183, 231)
        Me.PictureBox_Locked_Players_Data_DLC.Name = "PictureBox_Locked_Players_Data_DLC"
        Me.PictureBox_Locked_Players_Data_DLC.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Locked_Players_Data_DLC.TabIndex = 59
        Me.PictureBox_Locked_Players_Data_DLC.TabStop = False
        '
        'PictureBox_Players_DB_DLC
        '
        Me.PictureBox_Players_DB_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Players_DB_DLC.Location = New System.Drawing.Point(183, 169)
        Me.PictureBox_Players_DB_DLC.Name = "PictureBox_Players_DB_DLC"
        Me.PictureBox_Players_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Players_DB_DLC.TabIndex = 58
        Me.PictureBox_Players_DB_DLC.TabStop = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(6, 268)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(124, 13)
        Me.Label27.TabIndex = 55
        Me.Label27.Text = "Unnamed_30.bin (Boots)"
        '
        'PictureBox_Boots_DB_DLC
        '
        Me.PictureBox_Boots_DB_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Boots_DB_DLC.Location = New System.Drawing.Point(183, 262)
        Me.PictureBox_Boots_DB_DLC.Name = "PictureBox_Boots_DB_DLC"
        Me.PictureBox_Boots_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Boots_DB_DLC.TabIndex = 56
        Me.PictureBox_Boots_DB_DLC.TabStop = False
        '
        'Button_Open_Boots_DB_DLC
        '
        Me.Button_Open_Boots_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Boots_DB_DLC.Image = CType(resources.GetObject("Button_Open_Boots_DB_DLC.Image"), System.Drawing.Image)
        Me.Button_Open_Boots_DB_DLC.Location = New System.Drawing.Point(214, 263)
        Me.Button_Open_Boots_DB_DLC.Name = "Button_Open_Boots_DB_DLC"
        Me.Button_Open_Boots_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Boots_DB_DLC.TabIndex = 57
        Me.Button_Open_Boots_DB_DLC.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(6, 20)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(119, 13)
        Me.Label26.TabIndex = 52
        Me.Label26.Text = "Unnamed_22.bin (Balls)"
        '
        'PictureBox_Balls_DB_DLC
        '
        Me.PictureBox_Balls_DB_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Balls_DB_DLC.Location = New System.Drawing.Point(183, 14)
        Me.PictureBox_Balls_DB_DLC.Name = "PictureBox_Balls_DB_DLC"
        Me.PictureBox_Balls_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Balls_DB_DLC.TabIndex = 53
        Me.PictureBox_Balls_DB_DLC.TabStop = False
        '
        'Button_Open_Balls_DB_DLC
        '
        Me.Button_Open_Balls_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Balls_DB_DLC.Image = CType(resources.GetObject("Button_Open_Balls_DB_DLC.Image"), System.Drawing.Image)
        Me.Button_Open_Balls_DB_DLC.Location = New System.Drawing.Point(214, 15)
        Me.Button_Open_Balls_DB_DLC.Name = "Button_Open_Balls_DB_DLC"
        Me.Button_Open_Balls_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Balls_DB_DLC.TabIndex = 54
        Me.Button_Open_Balls_DB_DLC.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 175)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(131, 13)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Unnamed_27.bin (Players)"
        '
        'CheckBoxAutoLoad_Nb_Players_Data_DLC
        '
        Me.CheckBoxAutoLoad_Nb_Players_Data_DLC.AutoSize = True
        Me.CheckBoxAutoLoad_Nb_Players_Data_DLC.Enabled = False
        Me.CheckBoxAutoLoad_Nb_Players_Data_DLC.Location = New System.Drawing.Point(245, 206)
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
        Me.BtnLoad_Nb_Players_Data_DLC.Location = New System.Drawing.Point(214, 201)
        Me.BtnLoad_Nb_Players_Data_DLC.Name = "BtnLoad_Nb_Players_Data_DLC"
        Me.BtnLoad_Nb_Players_Data_DLC.Size = New System.Drawing.Size(25, 25)
        Me.BtnLoad_Nb_Players_Data_DLC.TabIndex = 50
        Me.BtnLoad_Nb_Players_Data_DLC.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 299)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(148, 13)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Unnamed_31.bin (Formations)"
        '
        'PictureBox_Nb_Players_Data_DLC
        '
        Me.PictureBox_Nb_Players_Data_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Nb_Players_Data_DLC.Enabled = False
        Me.PictureBox_Nb_Players_Data_DLC.Location = New System.Drawing.Point(183, 200)
        Me.PictureBox_Nb_Players_Data_DLC.Name = "PictureBox_Nb_Players_Data_DLC"
        Me.PictureBox_Nb_Players_Data_DLC.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Nb_Players_Data_DLC.TabIndex = 49
        Me.PictureBox_Nb_Players_Data_DLC.TabStop = False
        '
        'PictureBox_Formations_DB_DLC
        '
        Me.PictureBox_Formations_DB_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Formations_DB_DLC.Location = New System.Drawing.Point(183, 293)
        Me.PictureBox_Formations_DB_DLC.Name = "PictureBox_Formations_DB_DLC"
        Me.PictureBox_Formations_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Formations_DB_DLC.TabIndex = 5
        Me.PictureBox_Formations_DB_DLC.TabStop = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Enabled = False
        Me.Label25.Location = New System.Drawing.Point(6, 206)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(109, 13)
        Me.Label25.TabIndex = 48
        Me.Label25.Text = "Unnamed_28.bin (??)"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(269, 84)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(112, 13)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Unnamed_34 (Teams)"
        '
        'BtnLoad_Locked_Players_Data_DLC
        '
        Me.BtnLoad_Locked_Players_Data_DLC.Enabled = False
        Me.BtnLoad_Locked_Players_Data_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLoad_Locked_Players_Data_DLC.Image = CType(resources.GetObject("BtnLoad_Locked_Players_Data_DLC.Image"), System.Drawing.Image)
        Me.BtnLoad_Locked_Players_Data_DLC.Location = New System.Drawing.Point(214, 232)
        Me.BtnLoad_Locked_Players_Data_DLC.Name = "BtnLoad_Locked_Players_Data_DLC"
        Me.BtnLoad_Locked_Players_Data_DLC.Size = New System.Drawing.Size(25, 25)
        Me.BtnLoad_Locked_Players_Data_DLC.TabIndex = 47
        Me.BtnLoad_Locked_Players_Data_DLC.UseVisualStyleBackColor = True
        '
        'PictureBox_Teams_Data_DB_DLC
        '
        Me.PictureBox_Teams_Data_DB_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Teams_Data_DB_DLC.Location = New System.Drawing.Point(424, 76)
        Me.PictureBox_Teams_Data_DB_DLC.Name = "PictureBox_Teams_Data_DB_DLC"
        Me.PictureBox_Teams_Data_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Teams_Data_DB_DLC.TabIndex = 7
        Me.PictureBox_Teams_Data_DB_DLC.TabStop = False
        '
        'Button_Open_Players_DB_DLC
        '
        Me.Button_Open_Players_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Players_DB_DLC.Image = CType(resources.GetObject("Button_Open_Players_DB_DLC.Image"), System.Drawing.Image)
        Me.Button_Open_Players_DB_DLC.Location = New System.Drawing.Point(214, 170)
        Me.Button_Open_Players_DB_DLC.Name = "Button_Open_Players_DB_DLC"
        Me.Button_Open_Players_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Players_DB_DLC.TabIndex = 9
        Me.Button_Open_Players_DB_DLC.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Enabled = False
        Me.Label22.Location = New System.Drawing.Point(6, 237)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(109, 13)
        Me.Label22.TabIndex = 45
        Me.Label22.Text = "Unnamed_29.bin (??)"
        '
        'Button_Open_Formations_DB_DLC
        '
        Me.Button_Open_Formations_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Formations_DB_DLC.Image = CType(resources.GetObject("Button_Open_Formations_DB_DLC.Image"), System.Drawing.Image)
        Me.Button_Open_Formations_DB_DLC.Location = New System.Drawing.Point(214, 294)
        Me.Button_Open_Formations_DB_DLC.Name = "Button_Open_Formations_DB_DLC"
        Me.Button_Open_Formations_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Formations_DB_DLC.TabIndex = 10
        Me.Button_Open_Formations_DB_DLC.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Leagues_DB_DLC
        '
        Me.CheckBox_AutoLoad_Leagues_DB_DLC.AutoSize = True
        Me.CheckBox_AutoLoad_Leagues_DB_DLC.Location = New System.Drawing.Point(486, 114)
        Me.CheckBox_AutoLoad_Leagues_DB_DLC.Name = "CheckBox_AutoLoad_Leagues_DB_DLC"
        Me.CheckBox_AutoLoad_Leagues_DB_DLC.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Leagues_DB_DLC.TabIndex = 44
        Me.CheckBox_AutoLoad_Leagues_DB_DLC.UseVisualStyleBackColor = True
        '
        'Button_Open_Teams_Data_DB_DLC
        '
        Me.Button_Open_Teams_Data_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Teams_Data_DB_DLC.Image = Global.PROEVOEditeur2013.My.Resources.Resources.open
        Me.Button_Open_Teams_Data_DB_DLC.Location = New System.Drawing.Point(455, 77)
        Me.Button_Open_Teams_Data_DB_DLC.Name = "Button_Open_Teams_Data_DB_DLC"
        Me.Button_Open_Teams_Data_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Teams_Data_DB_DLC.TabIndex = 11
        Me.Button_Open_Teams_Data_DB_DLC.UseVisualStyleBackColor = True
        '
        'CheckBox_AutoLoad_Teams_Data_DB_DLC
        '
        Me.CheckBox_AutoLoad_Teams_Data_DB_DLC.AutoSize = True
        Me.CheckBox_AutoLoad_Teams_Data_DB_DLC.Location = New System.Drawing.Point(486, 83)
        Me.CheckBox_AutoLoad_Teams_Data_DB_DLC.Name = "CheckBox_AutoLoad_Teams_Data_DB_DLC"
        Me.CheckBox_AutoLoad_Teams_Data_DB_DLC.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_AutoLoad_Teams_Data_DB_DLC.TabIndex = 33
        Me.CheckBox_AutoLoad_Teams_Data_DB_DLC.UseVisualStyleBackColor = True
        '
        'Button_Open_Leagues_DB_DLC
        '
        Me.Button_Open_Leagues_DB_DLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Open_Leagues_DB_DLC.Image = Global.PROEVOEditeur2013.My.Resources.Resources.open
        Me.Button_Open_Leagues_DB_DLC.Location = New System.Drawing.Point(455, 108)
        Me.Button_Open_Leagues_DB_DLC.Name = "Button_Open_Leagues_DB_DLC"
        Me.Button_Open_Leagues_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.Button_Open_Leagues_DB_DLC.TabIndex = 43
        Me.Button_Open_Leagues_DB_DLC.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(269, 115)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(121, 13)
        Me.Label21.TabIndex = 41
        Me.Label21.Text = "Unnamed_35 (Leagues)"
        '
        'PictureBox_Leagues_DB_DLC
        '
        Me.PictureBox_Leagues_DB_DLC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Leagues_DB_DLC.Location = New System.Drawing.Point(424, 107)
        Me.PictureBox_Leagues_DB_DLC.Name = "PictureBox_Leagues_DB_DLC"
        Me.PictureBox_Leagues_DB_DLC.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Leagues_DB_DLC.TabIndex = 42
        Me.PictureBox_Leagues_DB_DLC.TabStop = False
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
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1096, 720)
        Me.Controls.Add(Me.GroupBox13)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.PictureBox_Rosters_CLB_DB_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_TeamsNames_CLB_DB_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Kits_CLB_DB_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Teams_Data_CLB_DB_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Leagues_CLB_DB_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Players_CLB_DB_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Formations_CLB_DB_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Flags_128_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Rosters_DB_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_TeamsNames_DB_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Nationalities_Groups_DB_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Nationalities_DB_DLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox_Rosters_CLB_DB_DLC As System.Windows.Forms.PictureBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Button_Open_Rosters_CLB_DB_DLC As System.Windows.Forms.Button
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents CheckBox_AutoLoad_Rosters_CLB_DB_DLC As System.Windows.Forms.CheckBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_TeamsNames_CLB_DB_DLC As System.Windows.Forms.PictureBox
    Friend WithEvents Button_Open_TeamsNames_CLB_DB_DLC As System.Windows.Forms.Button
    Friend WithEvents CheckBox_AutoLoad_TeamsNames_CLB_DB_DLC As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_AutoLoad_Kits_CLB_DB_DLC As System.Windows.Forms.CheckBox
    Friend WithEvents Button_Open_Kits_CLB_DB_DLC As System.Windows.Forms.Button
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Kits_CLB_DB_DLC As System.Windows.Forms.PictureBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Teams_Data_CLB_DB_DLC As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox_AutoLoad_Leagues_CLB_DB_DLC As System.Windows.Forms.CheckBox
    Friend WithEvents Button_Open_Teams_Data_CLB_DB_DLC As System.Windows.Forms.Button
    Friend WithEvents CheckBox_AutoLoad_Teams_Data_CLB_DB_DLC As System.Windows.Forms.CheckBox
    Friend WithEvents Button_Open_Leagues_CLB_DB_DLC As System.Windows.Forms.Button
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Leagues_CLB_DB_DLC As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox_AutoLoad_Players_CLB_DB_DLC As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_AutoLoad_Formations_CLB_DB_DLC As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox_Players_CLB_DB_DLC As System.Windows.Forms.PictureBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnLoad_Nb_Players_CLB_Data_DLC As System.Windows.Forms.Button
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Formations_CLB_DB_DLC As System.Windows.Forms.PictureBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Button_Open_Players_CLB_DB_DLC As System.Windows.Forms.Button
    Friend WithEvents Button_Open_Formations_CLB_DB_DLC As System.Windows.Forms.Button
    Friend WithEvents CheckBox_AutoLoad_Flags_128_DLC As System.Windows.Forms.CheckBox
    Friend WithEvents Button_Open_Flags_128_DLC As System.Windows.Forms.Button
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Flags_128_DLC As System.Windows.Forms.PictureBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Rosters_DB_DLC As System.Windows.Forms.PictureBox
    Friend WithEvents Button_Open_Rosters_DB_DLC As System.Windows.Forms.Button
    Friend WithEvents CheckBox_AutoLoad_Rosters_DB_DLC As System.Windows.Forms.CheckBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_TeamsNames_DB_DLC As System.Windows.Forms.PictureBox
    Friend WithEvents Button_Open_TeamsNames_DB_DLC As System.Windows.Forms.Button
    Friend WithEvents CheckBox_AutoLoad_TeamsNames_DB_DLC As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_AutoLoad_Nationalities_Groups_DB_DLC As System.Windows.Forms.CheckBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Nationalities_Groups_DB_DLC As System.Windows.Forms.PictureBox
    Friend WithEvents Button_Open_Nationalities_Groups_DB_DLC As System.Windows.Forms.Button
    Friend WithEvents CheckBox_AutoLoad_Nationalities_DB_DLC As System.Windows.Forms.CheckBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Nationalities_DB_DLC As System.Windows.Forms.PictureBox
    Friend WithEvents Button_Open_Nationalities_DB_DLC As System.Windows.Forms.Button
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CheckBox_AutoLoad_Teams_Locations_DB_DLC As System.Windows.Forms.CheckBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Teams_Locations_DB_DLC As System.Windows.Forms.PictureBox
    Friend WithEvents Button_Open_Teams_Locations_DB_DLC As System.Windows.Forms.Button
    Friend WithEvents CheckBox_AutoLoad_Kits_DB_DLC As System.Windows.Forms.CheckBox
    Friend WithEvents Button_Open_Kits_DB_DLC As System.Windows.Forms.Button
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Kits_DB_DLC As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox_AutoLoad_Balls_DB_DLC As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_AutoLoad_Players_DB_DLC As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_AutoLoad_Formations_DB_DLC As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_AutoLoad_Boots_DB_DLC As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxAutoLoad_Locked_Players_Data_DLC As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox_Locked_Players_Data_DLC As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Players_DB_DLC As System.Windows.Forms.PictureBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Boots_DB_DLC As System.Windows.Forms.PictureBox
    Friend WithEvents Button_Open_Boots_DB_DLC As System.Windows.Forms.Button
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Balls_DB_DLC As System.Windows.Forms.PictureBox
    Friend WithEvents Button_Open_Balls_DB_DLC As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxAutoLoad_Nb_Players_Data_DLC As System.Windows.Forms.CheckBox
    Friend WithEvents BtnLoad_Nb_Players_Data_DLC As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Nb_Players_Data_DLC As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Formations_DB_DLC As System.Windows.Forms.PictureBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents BtnLoad_Locked_Players_Data_DLC As System.Windows.Forms.Button
    Friend WithEvents PictureBox_Teams_Data_DB_DLC As System.Windows.Forms.PictureBox
    Friend WithEvents Button_Open_Players_DB_DLC As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Button_Open_Formations_DB_DLC As System.Windows.Forms.Button
    Friend WithEvents CheckBox_AutoLoad_Leagues_DB_DLC As System.Windows.Forms.CheckBox
    Friend WithEvents Button_Open_Teams_Data_DB_DLC As System.Windows.Forms.Button
    Friend WithEvents CheckBox_AutoLoad_Teams_Data_DB_DLC As System.Windows.Forms.CheckBox
    Friend WithEvents Button_Open_Leagues_DB_DLC As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Leagues_DB_DLC As System.Windows.Forms.PictureBox
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
End Class
