Partial Class Boots_2013_Form
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Boots_2013_Form))
        Me.ToolStrip_Main_Team = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton_Refresh = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripListBoots = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButtonSearchExact = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonSearchStartWith = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonSearchContains = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripTextRecherche = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButtonCaseSensitive = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ImportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportBootsListAstxtFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.CopyPlayerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PastePlayerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ErasePlayerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExpandNumberOfBootsInDBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TextBox_Boots_Color = New System.Windows.Forms.TextBox()
        Me.TextBox_Boots_Material = New System.Windows.Forms.TextBox()
        Me.TextBox_Boots_Name = New System.Windows.Forms.TextBox()
        Me.NumericUpDown_SA = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_Acc = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_TS = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_SW = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_SP = New System.Windows.Forms.NumericUpDown()
        Me.ImageListSub_Tab = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList_Nationalities = New System.Windows.Forms.ImageList(Me.components)
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.ToolStrip5 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton_Show_Boots_Preview = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel_Slot = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton_Export_PNG = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_Import_PNG = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox_Bin_Boots_Preview = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel5 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox_Img_Boots_Preview = New System.Windows.Forms.ToolStripTextBox()
        Me.PictureBox_Boots_Preview = New System.Windows.Forms.PictureBox()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.Label1258 = New System.Windows.Forms.Label()
        Me.Label1257 = New System.Windows.Forms.Label()
        Me.TrackBar13 = New System.Windows.Forms.TrackBar()
        Me.Label1256 = New System.Windows.Forms.Label()
        Me.Label1239 = New System.Windows.Forms.Label()
        Me.GroupBox182 = New System.Windows.Forms.GroupBox()
        Me.CheckBox_SW = New System.Windows.Forms.CheckBox()
        Me.CheckBox_TS = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Acc = New System.Windows.Forms.CheckBox()
        Me.CheckBox_SA = New System.Windows.Forms.CheckBox()
        Me.CheckBox_SP = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button_Accept_Boots_Stats_Edit = New System.Windows.Forms.Button()
        Me.Label1255 = New System.Windows.Forms.Label()
        Me.Label1240 = New System.Windows.Forms.Label()
        Me.Label1254 = New System.Windows.Forms.Label()
        Me.TrackBar12 = New System.Windows.Forms.TrackBar()
        Me.TrackBar_Shot_Power = New System.Windows.Forms.TrackBar()
        Me.TrackBar_Acceleration = New System.Windows.Forms.TrackBar()
        Me.Label1242 = New System.Windows.Forms.Label()
        Me.Label1238 = New System.Windows.Forms.Label()
        Me.TrackBar_Shot_Acc = New System.Windows.Forms.TrackBar()
        Me.Label1241 = New System.Windows.Forms.Label()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Label950 = New System.Windows.Forms.Label()
        Me.Label1111 = New System.Windows.Forms.Label()
        Me.ComboBox_Boots_Brand = New System.Windows.Forms.ComboBox()
        Me.Label949 = New System.Windows.Forms.Label()
        Me.TextBox_Boots_ID = New System.Windows.Forms.TextBox()
        Me.Label960 = New System.Windows.Forms.Label()
        Me.Label951 = New System.Windows.Forms.Label()
        Me.Button_Accept_Boots = New System.Windows.Forms.Button()
        Me.ToolStrip6 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton_Show_Boots_Texture = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox_Bin_Boots_Texture = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox_Img_Boots_Texture = New System.Windows.Forms.ToolStripTextBox()
        Me.PictureBox_Boots_Texture = New System.Windows.Forms.PictureBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabelNumberBoots = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton_Show_Boots_Brand = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel8 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox_Bin_Boots_Brand = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel9 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox_Img_Boots_Brand = New System.Windows.Forms.ToolStripTextBox()
        Me.PictureBox_Boots_Brand = New System.Windows.Forms.PictureBox()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton_Show_3D_Boots_Preview = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel6 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox_Bin_Boots_3DModel = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel7 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox_Img_Boots_3dModel = New System.Windows.Forms.ToolStripTextBox()
        Me.PictureBox_Boots_3D_Preview = New System.Windows.Forms.PictureBox()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ToolStrip_Main_Team.SuspendLayout()
        CType(Me.NumericUpDown_SA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Acc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_TS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        Me.ToolStrip5.SuspendLayout()
        CType(Me.PictureBox_Boots_Preview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.TrackBar13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox182.SuspendLayout()
        CType(Me.TrackBar12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_Shot_Power, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_Acceleration, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_Shot_Acc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.ToolStrip6.SuspendLayout()
        CType(Me.PictureBox_Boots_Texture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        CType(Me.PictureBox_Boots_Brand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.PictureBox_Boots_3D_Preview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip_Main_Team
        '
        Me.ToolStrip_Main_Team.AutoSize = False
        Me.ToolStrip_Main_Team.BackColor = System.Drawing.Color.LightGreen
        Me.ToolStrip_Main_Team.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStrip_Main_Team.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton_Refresh, Me.ToolStripListBoots, Me.ToolStripSeparator2, Me.ToolStripLabel1, Me.ToolStripButtonSearchExact, Me.ToolStripButtonSearchStartWith, Me.ToolStripButtonSearchContains, Me.ToolStripTextRecherche, Me.ToolStripButtonCaseSensitive, Me.ToolStripComboBox1, Me.ToolStripDropDownButton1})
        Me.ToolStrip_Main_Team.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip_Main_Team.Name = "ToolStrip_Main_Team"
        Me.ToolStrip_Main_Team.Size = New System.Drawing.Size(1008, 30)
        Me.ToolStrip_Main_Team.TabIndex = 0
        Me.ToolStrip_Main_Team.Text = "ToolStrip1"
        '
        'ToolStripButton_Refresh
        '
        Me.ToolStripButton_Refresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_Refresh.Image = My.Resources.Resources.Refresh
        Me.ToolStripButton_Refresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Refresh.Name = "ToolStripButton_Refresh"
        Me.ToolStripButton_Refresh.Size = New System.Drawing.Size(23, 27)
        Me.ToolStripButton_Refresh.Text = "Refresh"
        '
        'ToolStripListBoots
        '
        Me.ToolStripListBoots.AutoSize = False
        Me.ToolStripListBoots.MaxDropDownItems = 40
        Me.ToolStripListBoots.Name = "ToolStripListBoots"
        Me.ToolStripListBoots.Size = New System.Drawing.Size(200, 23)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 30)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(38, 27)
        Me.ToolStripLabel1.Text = "Filters"
        '
        'ToolStripButtonSearchExact
        '
        Me.ToolStripButtonSearchExact.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButtonSearchExact.CheckOnClick = True
        Me.ToolStripButtonSearchExact.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonSearchExact.Enabled = False
        Me.ToolStripButtonSearchExact.Image = My.Resources.Resources.searchexact
        Me.ToolStripButtonSearchExact.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonSearchExact.ImageTransparentColor = System.Drawing.Color.RoyalBlue
        Me.ToolStripButtonSearchExact.Name = "ToolStripButtonSearchExact"
        Me.ToolStripButtonSearchExact.Size = New System.Drawing.Size(28, 27)
        Me.ToolStripButtonSearchExact.Text = "ToolStripButton1"
        Me.ToolStripButtonSearchExact.ToolTipText = "Search ""Exact"""
        '
        'ToolStripButtonSearchStartWith
        '
        Me.ToolStripButtonSearchStartWith.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButtonSearchStartWith.CheckOnClick = True
        Me.ToolStripButtonSearchStartWith.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonSearchStartWith.Enabled = False
        Me.ToolStripButtonSearchStartWith.Image = My.Resources.Resources.searchstart
        Me.ToolStripButtonSearchStartWith.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonSearchStartWith.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonSearchStartWith.Name = "ToolStripButtonSearchStartWith"
        Me.ToolStripButtonSearchStartWith.Size = New System.Drawing.Size(28, 27)
        Me.ToolStripButtonSearchStartWith.Text = "ToolStripButton1"
        Me.ToolStripButtonSearchStartWith.ToolTipText = "Search ""Start with"""
        '
        'ToolStripButtonSearchContains
        '
        Me.ToolStripButtonSearchContains.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButtonSearchContains.CheckOnClick = True
        Me.ToolStripButtonSearchContains.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonSearchContains.Enabled = False
        Me.ToolStripButtonSearchContains.Image = My.Resources.Resources.searchcontains
        Me.ToolStripButtonSearchContains.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonSearchContains.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonSearchContains.Name = "ToolStripButtonSearchContains"
        Me.ToolStripButtonSearchContains.Size = New System.Drawing.Size(28, 27)
        Me.ToolStripButtonSearchContains.Text = "ToolStripButton1"
        Me.ToolStripButtonSearchContains.ToolTipText = "Search ""Contains"""
        '
        'ToolStripTextRecherche
        '
        Me.ToolStripTextRecherche.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripTextRecherche.Enabled = False
        Me.ToolStripTextRecherche.Name = "ToolStripTextRecherche"
        Me.ToolStripTextRecherche.Size = New System.Drawing.Size(130, 30)
        Me.ToolStripTextRecherche.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ToolStripButtonCaseSensitive
        '
        Me.ToolStripButtonCaseSensitive.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButtonCaseSensitive.CheckOnClick = True
        Me.ToolStripButtonCaseSensitive.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonCaseSensitive.Enabled = False
        Me.ToolStripButtonCaseSensitive.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ToolStripButtonCaseSensitive.Image = My.Resources.Resources.casesensitive
        Me.ToolStripButtonCaseSensitive.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonCaseSensitive.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonCaseSensitive.Name = "ToolStripButtonCaseSensitive"
        Me.ToolStripButtonCaseSensitive.Size = New System.Drawing.Size(28, 27)
        Me.ToolStripButtonCaseSensitive.ToolTipText = "Case sensitive"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"All Boots"})
        Me.ToolStripComboBox1.MaxDropDownItems = 22
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(150, 30)
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImportToolStripMenuItem, Me.ExportToolStripMenuItem, Me.ToolStripSeparator3, Me.CopyPlayerToolStripMenuItem, Me.PastePlayerToolStripMenuItem, Me.ErasePlayerToolStripMenuItem, Me.ToolStripSeparator4, Me.ExpandNumberOfBootsInDBToolStripMenuItem})
        Me.ToolStripDropDownButton1.Image = My.Resources.Resources.toolbox
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(29, 27)
        Me.ToolStripDropDownButton1.Text = "TOOLS"
        '
        'ImportToolStripMenuItem
        '
        Me.ImportToolStripMenuItem.Enabled = False
        Me.ImportToolStripMenuItem.Image = My.Resources.Resources.Import
        Me.ImportToolStripMenuItem.Name = "ImportToolStripMenuItem"
        Me.ImportToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.ImportToolStripMenuItem.Text = "Import..."
        '
        'ExportToolStripMenuItem
        '
        Me.ExportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExportBootsListAstxtFileToolStripMenuItem})
        Me.ExportToolStripMenuItem.Image = My.Resources.Resources.Export
        Me.ExportToolStripMenuItem.Name = "ExportToolStripMenuItem"
        Me.ExportToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.ExportToolStripMenuItem.Text = "Export..."
        '
        'ExportBootsListAstxtFileToolStripMenuItem
        '
        Me.ExportBootsListAstxtFileToolStripMenuItem.Image = My.Resources.Resources.ExportCSV
        Me.ExportBootsListAstxtFileToolStripMenuItem.Name = "ExportBootsListAstxtFileToolStripMenuItem"
        Me.ExportBootsListAstxtFileToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ExportBootsListAstxtFileToolStripMenuItem.Text = "Export boots list as "".txt"" file"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(165, 6)
        '
        'CopyPlayerToolStripMenuItem
        '
        Me.CopyPlayerToolStripMenuItem.Enabled = False
        Me.CopyPlayerToolStripMenuItem.Image = My.Resources.Resources.page_copy
        Me.CopyPlayerToolStripMenuItem.Name = "CopyPlayerToolStripMenuItem"
        Me.CopyPlayerToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.CopyPlayerToolStripMenuItem.Text = "Copy boot"
        '
        'PastePlayerToolStripMenuItem
        '
        Me.PastePlayerToolStripMenuItem.Enabled = False
        Me.PastePlayerToolStripMenuItem.Image = My.Resources.Resources.page_paste
        Me.PastePlayerToolStripMenuItem.Name = "PastePlayerToolStripMenuItem"
        Me.PastePlayerToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.PastePlayerToolStripMenuItem.Text = "Paste boot"
        '
        'ErasePlayerToolStripMenuItem
        '
        Me.ErasePlayerToolStripMenuItem.Enabled = False
        Me.ErasePlayerToolStripMenuItem.Image = My.Resources.Resources.eraser
        Me.ErasePlayerToolStripMenuItem.Name = "ErasePlayerToolStripMenuItem"
        Me.ErasePlayerToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.ErasePlayerToolStripMenuItem.Text = """Erase"" boot"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(165, 6)
        '
        'ExpandNumberOfBootsInDBToolStripMenuItem
        '
        Me.ExpandNumberOfBootsInDBToolStripMenuItem.Enabled = False
        Me.ExpandNumberOfBootsInDBToolStripMenuItem.Image = My.Resources.Resources.Add_Boots
        Me.ExpandNumberOfBootsInDBToolStripMenuItem.Name = "ExpandNumberOfBootsInDBToolStripMenuItem"
        Me.ExpandNumberOfBootsInDBToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.ExpandNumberOfBootsInDBToolStripMenuItem.Text = "Add Boot(s) in DB"
        '
        'ToolTip1
        '
        Me.ToolTip1.BackColor = System.Drawing.Color.LemonChiffon
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Tips"
        '
        'TextBox_Boots_Color
        '
        Me.TextBox_Boots_Color.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.TextBox_Boots_Color.Location = New System.Drawing.Point(63, 116)
        Me.TextBox_Boots_Color.MaxLength = 50
        Me.TextBox_Boots_Color.Name = "TextBox_Boots_Color"
        Me.TextBox_Boots_Color.Size = New System.Drawing.Size(348, 22)
        Me.TextBox_Boots_Color.TabIndex = 138
        Me.ToolTip1.SetToolTip(Me.TextBox_Boots_Color, "Press ""Enter"" to validate""")
        '
        'TextBox_Boots_Material
        '
        Me.TextBox_Boots_Material.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.TextBox_Boots_Material.Location = New System.Drawing.Point(63, 88)
        Me.TextBox_Boots_Material.MaxLength = 50
        Me.TextBox_Boots_Material.Name = "TextBox_Boots_Material"
        Me.TextBox_Boots_Material.Size = New System.Drawing.Size(348, 22)
        Me.TextBox_Boots_Material.TabIndex = 136
        Me.ToolTip1.SetToolTip(Me.TextBox_Boots_Material, "Press ""Enter"" to validate""")
        '
        'TextBox_Boots_Name
        '
        Me.TextBox_Boots_Name.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.TextBox_Boots_Name.Location = New System.Drawing.Point(63, 60)
        Me.TextBox_Boots_Name.MaxLength = 29
        Me.TextBox_Boots_Name.Name = "TextBox_Boots_Name"
        Me.TextBox_Boots_Name.Size = New System.Drawing.Size(348, 22)
        Me.TextBox_Boots_Name.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.TextBox_Boots_Name, "Press ""Enter"" to validate""")
        '
        'NumericUpDown_SA
        '
        Me.NumericUpDown_SA.Location = New System.Drawing.Point(46, 85)
        Me.NumericUpDown_SA.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown_SA.Name = "NumericUpDown_SA"
        Me.NumericUpDown_SA.Size = New System.Drawing.Size(44, 23)
        Me.NumericUpDown_SA.TabIndex = 13
        Me.NumericUpDown_SA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown_SA.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown_Acc
        '
        Me.NumericUpDown_Acc.Location = New System.Drawing.Point(46, 149)
        Me.NumericUpDown_Acc.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown_Acc.Name = "NumericUpDown_Acc"
        Me.NumericUpDown_Acc.Size = New System.Drawing.Size(44, 23)
        Me.NumericUpDown_Acc.TabIndex = 15
        Me.NumericUpDown_Acc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown_Acc.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown_TS
        '
        Me.NumericUpDown_TS.Location = New System.Drawing.Point(46, 213)
        Me.NumericUpDown_TS.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown_TS.Name = "NumericUpDown_TS"
        Me.NumericUpDown_TS.Size = New System.Drawing.Size(44, 23)
        Me.NumericUpDown_TS.TabIndex = 17
        Me.NumericUpDown_TS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown_TS.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown_SW
        '
        Me.NumericUpDown_SW.Location = New System.Drawing.Point(46, 277)
        Me.NumericUpDown_SW.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown_SW.Name = "NumericUpDown_SW"
        Me.NumericUpDown_SW.Size = New System.Drawing.Size(44, 23)
        Me.NumericUpDown_SW.TabIndex = 19
        Me.NumericUpDown_SW.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown_SW.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown_SP
        '
        Me.NumericUpDown_SP.Location = New System.Drawing.Point(46, 21)
        Me.NumericUpDown_SP.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown_SP.Name = "NumericUpDown_SP"
        Me.NumericUpDown_SP.Size = New System.Drawing.Size(44, 23)
        Me.NumericUpDown_SP.TabIndex = 22
        Me.NumericUpDown_SP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown_SP.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ImageListSub_Tab
        '
        Me.ImageListSub_Tab.ImageStream = CType(resources.GetObject("ImageListSub_Tab.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListSub_Tab.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListSub_Tab.Images.SetKeyName(0, "Info.png")
        Me.ImageListSub_Tab.Images.SetKeyName(1, "Skills.png")
        Me.ImageListSub_Tab.Images.SetKeyName(2, "Accept.png")
        Me.ImageListSub_Tab.Images.SetKeyName(3, "Face.png")
        Me.ImageListSub_Tab.Images.SetKeyName(4, "formation.png")
        Me.ImageListSub_Tab.Images.SetKeyName(5, "Kits.png")
        Me.ImageListSub_Tab.Images.SetKeyName(6, "Stadiums.png")
        Me.ImageListSub_Tab.Images.SetKeyName(7, "Balls.png")
        Me.ImageListSub_Tab.Images.SetKeyName(8, "Star.png")
        Me.ImageListSub_Tab.Images.SetKeyName(9, "OK.png")
        Me.ImageListSub_Tab.Images.SetKeyName(10, "No.png")
        Me.ImageListSub_Tab.Images.SetKeyName(11, "C01.png")
        Me.ImageListSub_Tab.Images.SetKeyName(12, "S_card.png")
        Me.ImageListSub_Tab.Images.SetKeyName(13, "P_card.png")
        Me.ImageListSub_Tab.Images.SetKeyName(14, "Banner.png")
        Me.ImageListSub_Tab.Images.SetKeyName(15, "Tactic.png")
        Me.ImageListSub_Tab.Images.SetKeyName(16, "names_edit.png")
        Me.ImageListSub_Tab.Images.SetKeyName(17, "chart_pie.png")
        Me.ImageListSub_Tab.Images.SetKeyName(18, "world.png")
        Me.ImageListSub_Tab.Images.SetKeyName(19, "Strategy.png")
        Me.ImageListSub_Tab.Images.SetKeyName(20, "Team_style.png")
        Me.ImageListSub_Tab.Images.SetKeyName(21, "Formation.png")
        Me.ImageListSub_Tab.Images.SetKeyName(22, "Boots.png")
        Me.ImageListSub_Tab.Images.SetKeyName(23, "database.png")
        Me.ImageListSub_Tab.Images.SetKeyName(24, "Edit.png")
        Me.ImageListSub_Tab.Images.SetKeyName(25, "map.png")
        '
        'ImageList_Nationalities
        '
        Me.ImageList_Nationalities.ImageStream = CType(resources.GetObject("ImageList_Nationalities.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList_Nationalities.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList_Nationalities.Images.SetKeyName(0, "ax.png")
        Me.ImageList_Nationalities.Images.SetKeyName(1, "al.png")
        Me.ImageList_Nationalities.Images.SetKeyName(2, "ad.png")
        Me.ImageList_Nationalities.Images.SetKeyName(3, "am.png")
        Me.ImageList_Nationalities.Images.SetKeyName(4, "at.png")
        Me.ImageList_Nationalities.Images.SetKeyName(5, "az.png")
        Me.ImageList_Nationalities.Images.SetKeyName(6, "by.png")
        Me.ImageList_Nationalities.Images.SetKeyName(7, "be.png")
        Me.ImageList_Nationalities.Images.SetKeyName(8, "ba.png")
        Me.ImageList_Nationalities.Images.SetKeyName(9, "bg.png")
        Me.ImageList_Nationalities.Images.SetKeyName(10, "hr.png")
        Me.ImageList_Nationalities.Images.SetKeyName(11, "cy.png")
        Me.ImageList_Nationalities.Images.SetKeyName(12, "cz.png")
        Me.ImageList_Nationalities.Images.SetKeyName(13, "dk.png")
        Me.ImageList_Nationalities.Images.SetKeyName(14, "england.png")
        Me.ImageList_Nationalities.Images.SetKeyName(15, "ee.png")
        Me.ImageList_Nationalities.Images.SetKeyName(16, "fo.png")
        Me.ImageList_Nationalities.Images.SetKeyName(17, "fi.png")
        Me.ImageList_Nationalities.Images.SetKeyName(18, "fr.png")
        Me.ImageList_Nationalities.Images.SetKeyName(19, "ge.png")
        Me.ImageList_Nationalities.Images.SetKeyName(20, "de.png")
        Me.ImageList_Nationalities.Images.SetKeyName(21, "gi.png")
        Me.ImageList_Nationalities.Images.SetKeyName(22, "gr.png")
        Me.ImageList_Nationalities.Images.SetKeyName(23, "gg.png")
        Me.ImageList_Nationalities.Images.SetKeyName(24, "hu.png")
        Me.ImageList_Nationalities.Images.SetKeyName(25, "is.png")
        Me.ImageList_Nationalities.Images.SetKeyName(26, "ie.png")
        Me.ImageList_Nationalities.Images.SetKeyName(27, "im.png")
        Me.ImageList_Nationalities.Images.SetKeyName(28, "il.png")
        Me.ImageList_Nationalities.Images.SetKeyName(29, "it.png")
        Me.ImageList_Nationalities.Images.SetKeyName(30, "je.png")
        Me.ImageList_Nationalities.Images.SetKeyName(31, "kz.png")
        Me.ImageList_Nationalities.Images.SetKeyName(32, "lv.png")
        Me.ImageList_Nationalities.Images.SetKeyName(33, "li.png")
        Me.ImageList_Nationalities.Images.SetKeyName(34, "lt.png")
        Me.ImageList_Nationalities.Images.SetKeyName(35, "lu.png")
        Me.ImageList_Nationalities.Images.SetKeyName(36, "mk.png")
        Me.ImageList_Nationalities.Images.SetKeyName(37, "mt.png")
        Me.ImageList_Nationalities.Images.SetKeyName(38, "md.png")
        Me.ImageList_Nationalities.Images.SetKeyName(39, "mc.png")
        Me.ImageList_Nationalities.Images.SetKeyName(40, "me.png")
        Me.ImageList_Nationalities.Images.SetKeyName(41, "nl.png")
        Me.ImageList_Nationalities.Images.SetKeyName(42, "in.png")
        Me.ImageList_Nationalities.Images.SetKeyName(43, "no.png")
        Me.ImageList_Nationalities.Images.SetKeyName(44, "pl.png")
        Me.ImageList_Nationalities.Images.SetKeyName(45, "pt.png")
        Me.ImageList_Nationalities.Images.SetKeyName(46, "ro.png")
        Me.ImageList_Nationalities.Images.SetKeyName(47, "ru.png")
        Me.ImageList_Nationalities.Images.SetKeyName(48, "sm.png")
        Me.ImageList_Nationalities.Images.SetKeyName(49, "scotland.png")
        Me.ImageList_Nationalities.Images.SetKeyName(50, "rs.png")
        Me.ImageList_Nationalities.Images.SetKeyName(51, "sk.png")
        Me.ImageList_Nationalities.Images.SetKeyName(52, "si.png")
        Me.ImageList_Nationalities.Images.SetKeyName(53, "es.png")
        Me.ImageList_Nationalities.Images.SetKeyName(54, "sj.png")
        Me.ImageList_Nationalities.Images.SetKeyName(55, "se.png")
        Me.ImageList_Nationalities.Images.SetKeyName(56, "ch.png")
        Me.ImageList_Nationalities.Images.SetKeyName(57, "tr.png")
        Me.ImageList_Nationalities.Images.SetKeyName(58, "ua.png")
        Me.ImageList_Nationalities.Images.SetKeyName(59, "va.png")
        Me.ImageList_Nationalities.Images.SetKeyName(60, "wales.png")
        Me.ImageList_Nationalities.Images.SetKeyName(61, "dz.png")
        Me.ImageList_Nationalities.Images.SetKeyName(62, "ao.png")
        Me.ImageList_Nationalities.Images.SetKeyName(63, "bj.png")
        Me.ImageList_Nationalities.Images.SetKeyName(64, "bw.png")
        Me.ImageList_Nationalities.Images.SetKeyName(65, "io.png")
        Me.ImageList_Nationalities.Images.SetKeyName(66, "bf.png")
        Me.ImageList_Nationalities.Images.SetKeyName(67, "bi.png")
        Me.ImageList_Nationalities.Images.SetKeyName(68, "cm.png")
        Me.ImageList_Nationalities.Images.SetKeyName(69, "cv.png")
        Me.ImageList_Nationalities.Images.SetKeyName(70, "cf.png")
        Me.ImageList_Nationalities.Images.SetKeyName(71, "td.png")
        Me.ImageList_Nationalities.Images.SetKeyName(72, "cg.png")
        Me.ImageList_Nationalities.Images.SetKeyName(73, "cd.png")
        Me.ImageList_Nationalities.Images.SetKeyName(74, "ci.png")
        Me.ImageList_Nationalities.Images.SetKeyName(75, "dj.png")
        Me.ImageList_Nationalities.Images.SetKeyName(76, "eg.png")
        Me.ImageList_Nationalities.Images.SetKeyName(77, "gq.png")
        Me.ImageList_Nationalities.Images.SetKeyName(78, "er.png")
        Me.ImageList_Nationalities.Images.SetKeyName(79, "et.png")
        Me.ImageList_Nationalities.Images.SetKeyName(80, "ga.png")
        Me.ImageList_Nationalities.Images.SetKeyName(81, "gh.png")
        Me.ImageList_Nationalities.Images.SetKeyName(82, "gn.png")
        Me.ImageList_Nationalities.Images.SetKeyName(83, "gw.png")
        Me.ImageList_Nationalities.Images.SetKeyName(84, "ke.png")
        Me.ImageList_Nationalities.Images.SetKeyName(85, "ls.png")
        Me.ImageList_Nationalities.Images.SetKeyName(86, "lr.png")
        Me.ImageList_Nationalities.Images.SetKeyName(87, "ly.png")
        Me.ImageList_Nationalities.Images.SetKeyName(88, "mg.png")
        Me.ImageList_Nationalities.Images.SetKeyName(89, "mw.png")
        Me.ImageList_Nationalities.Images.SetKeyName(90, "ml.png")
        Me.ImageList_Nationalities.Images.SetKeyName(91, "mr.png")
        Me.ImageList_Nationalities.Images.SetKeyName(92, "mu.png")
        Me.ImageList_Nationalities.Images.SetKeyName(93, "yt.png")
        Me.ImageList_Nationalities.Images.SetKeyName(94, "ma.png")
        Me.ImageList_Nationalities.Images.SetKeyName(95, "mz.png")
        Me.ImageList_Nationalities.Images.SetKeyName(96, "na.png")
        Me.ImageList_Nationalities.Images.SetKeyName(97, "ne.png")
        Me.ImageList_Nationalities.Images.SetKeyName(98, "ng.png")
        Me.ImageList_Nationalities.Images.SetKeyName(99, "gm.png")
        Me.ImageList_Nationalities.Images.SetKeyName(100, "re.png")
        Me.ImageList_Nationalities.Images.SetKeyName(101, "rw.png")
        Me.ImageList_Nationalities.Images.SetKeyName(102, "sh.png")
        Me.ImageList_Nationalities.Images.SetKeyName(103, "st.png")
        Me.ImageList_Nationalities.Images.SetKeyName(104, "sn.png")
        Me.ImageList_Nationalities.Images.SetKeyName(105, "sc.png")
        Me.ImageList_Nationalities.Images.SetKeyName(106, "sl.png")
        Me.ImageList_Nationalities.Images.SetKeyName(107, "so.png")
        Me.ImageList_Nationalities.Images.SetKeyName(108, "za.png")
        Me.ImageList_Nationalities.Images.SetKeyName(109, "sd.png")
        Me.ImageList_Nationalities.Images.SetKeyName(110, "sz.png")
        Me.ImageList_Nationalities.Images.SetKeyName(111, "tz.png")
        Me.ImageList_Nationalities.Images.SetKeyName(112, "km.png")
        Me.ImageList_Nationalities.Images.SetKeyName(113, "tg.png")
        Me.ImageList_Nationalities.Images.SetKeyName(114, "tn.png")
        Me.ImageList_Nationalities.Images.SetKeyName(115, "ug.png")
        Me.ImageList_Nationalities.Images.SetKeyName(116, "eh.png")
        Me.ImageList_Nationalities.Images.SetKeyName(117, "zm.png")
        Me.ImageList_Nationalities.Images.SetKeyName(118, "zw.png")
        Me.ImageList_Nationalities.Images.SetKeyName(119, "ai.png")
        Me.ImageList_Nationalities.Images.SetKeyName(120, "ag.png")
        Me.ImageList_Nationalities.Images.SetKeyName(121, "aw.png")
        Me.ImageList_Nationalities.Images.SetKeyName(122, "bb.png")
        Me.ImageList_Nationalities.Images.SetKeyName(123, "bz.png")
        Me.ImageList_Nationalities.Images.SetKeyName(124, "bm.png")
        Me.ImageList_Nationalities.Images.SetKeyName(125, "vg.png")
        Me.ImageList_Nationalities.Images.SetKeyName(126, "ca.png")
        Me.ImageList_Nationalities.Images.SetKeyName(127, "ky.png")
        Me.ImageList_Nationalities.Images.SetKeyName(128, "cr.png")
        Me.ImageList_Nationalities.Images.SetKeyName(129, "cu.png")
        Me.ImageList_Nationalities.Images.SetKeyName(130, "dm.png")
        Me.ImageList_Nationalities.Images.SetKeyName(131, "do.png")
        Me.ImageList_Nationalities.Images.SetKeyName(132, "sv.png")
        Me.ImageList_Nationalities.Images.SetKeyName(133, "gf.png")
        Me.ImageList_Nationalities.Images.SetKeyName(134, "gl.png")
        Me.ImageList_Nationalities.Images.SetKeyName(135, "gd.png")
        Me.ImageList_Nationalities.Images.SetKeyName(136, "gp.png")
        Me.ImageList_Nationalities.Images.SetKeyName(137, "gt.png")
        Me.ImageList_Nationalities.Images.SetKeyName(138, "gy.png")
        Me.ImageList_Nationalities.Images.SetKeyName(139, "ht.png")
        Me.ImageList_Nationalities.Images.SetKeyName(140, "hn.png")
        Me.ImageList_Nationalities.Images.SetKeyName(141, "jm.png")
        Me.ImageList_Nationalities.Images.SetKeyName(142, "mq.png")
        Me.ImageList_Nationalities.Images.SetKeyName(143, "mx.png")
        Me.ImageList_Nationalities.Images.SetKeyName(144, "ms.png")
        Me.ImageList_Nationalities.Images.SetKeyName(145, "an.png")
        Me.ImageList_Nationalities.Images.SetKeyName(146, "ni.png")
        Me.ImageList_Nationalities.Images.SetKeyName(147, "pa.png")
        Me.ImageList_Nationalities.Images.SetKeyName(148, "pr.png")
        Me.ImageList_Nationalities.Images.SetKeyName(149, "bl.png")
        Me.ImageList_Nationalities.Images.SetKeyName(150, "kn.png")
        Me.ImageList_Nationalities.Images.SetKeyName(151, "lc.png")
        Me.ImageList_Nationalities.Images.SetKeyName(152, "mf.png")
        Me.ImageList_Nationalities.Images.SetKeyName(153, "sx.png")
        Me.ImageList_Nationalities.Images.SetKeyName(154, "vc.png")
        Me.ImageList_Nationalities.Images.SetKeyName(155, "pm.png")
        Me.ImageList_Nationalities.Images.SetKeyName(156, "sr.png")
        Me.ImageList_Nationalities.Images.SetKeyName(157, "bs.png")
        Me.ImageList_Nationalities.Images.SetKeyName(158, "tt.png")
        Me.ImageList_Nationalities.Images.SetKeyName(159, "tc.png")
        Me.ImageList_Nationalities.Images.SetKeyName(160, "um.png")
        Me.ImageList_Nationalities.Images.SetKeyName(161, "vi.png")
        Me.ImageList_Nationalities.Images.SetKeyName(162, "us.png")
        Me.ImageList_Nationalities.Images.SetKeyName(163, "aq.png")
        Me.ImageList_Nationalities.Images.SetKeyName(164, "ar.png")
        Me.ImageList_Nationalities.Images.SetKeyName(165, "bo.png")
        Me.ImageList_Nationalities.Images.SetKeyName(166, "bv.png")
        Me.ImageList_Nationalities.Images.SetKeyName(167, "br.png")
        Me.ImageList_Nationalities.Images.SetKeyName(168, "cl.png")
        Me.ImageList_Nationalities.Images.SetKeyName(169, "co.png")
        Me.ImageList_Nationalities.Images.SetKeyName(170, "ec.png")
        Me.ImageList_Nationalities.Images.SetKeyName(171, "fk.png")
        Me.ImageList_Nationalities.Images.SetKeyName(172, "tf.png")
        Me.ImageList_Nationalities.Images.SetKeyName(173, "hm.png")
        Me.ImageList_Nationalities.Images.SetKeyName(174, "py.png")
        Me.ImageList_Nationalities.Images.SetKeyName(175, "pe.png")
        Me.ImageList_Nationalities.Images.SetKeyName(176, "gs.png")
        Me.ImageList_Nationalities.Images.SetKeyName(177, "uy.png")
        Me.ImageList_Nationalities.Images.SetKeyName(178, "ve.png")
        Me.ImageList_Nationalities.Images.SetKeyName(179, "af.png")
        Me.ImageList_Nationalities.Images.SetKeyName(180, "au.png")
        Me.ImageList_Nationalities.Images.SetKeyName(181, "bh.png")
        Me.ImageList_Nationalities.Images.SetKeyName(182, "bd.png")
        Me.ImageList_Nationalities.Images.SetKeyName(183, "bt.png")
        Me.ImageList_Nationalities.Images.SetKeyName(184, "bn.png")
        Me.ImageList_Nationalities.Images.SetKeyName(185, "kh.png")
        Me.ImageList_Nationalities.Images.SetKeyName(186, "cn.png")
        Me.ImageList_Nationalities.Images.SetKeyName(187, "tw.png")
        Me.ImageList_Nationalities.Images.SetKeyName(188, "tl.png")
        Me.ImageList_Nationalities.Images.SetKeyName(189, "gu.png")
        Me.ImageList_Nationalities.Images.SetKeyName(190, "hk.png")
        Me.ImageList_Nationalities.Images.SetKeyName(191, "in.png")
        Me.ImageList_Nationalities.Images.SetKeyName(192, "id.png")
        Me.ImageList_Nationalities.Images.SetKeyName(193, "ir.png")
        Me.ImageList_Nationalities.Images.SetKeyName(194, "iq.png")
        Me.ImageList_Nationalities.Images.SetKeyName(195, "jp.png")
        Me.ImageList_Nationalities.Images.SetKeyName(196, "jo.png")
        Me.ImageList_Nationalities.Images.SetKeyName(197, "kw.png")
        Me.ImageList_Nationalities.Images.SetKeyName(198, "kg.png")
        Me.ImageList_Nationalities.Images.SetKeyName(199, "la.png")
        Me.ImageList_Nationalities.Images.SetKeyName(200, "lb.png")
        Me.ImageList_Nationalities.Images.SetKeyName(201, "mo.png")
        Me.ImageList_Nationalities.Images.SetKeyName(202, "my.png")
        Me.ImageList_Nationalities.Images.SetKeyName(203, "mv.png")
        Me.ImageList_Nationalities.Images.SetKeyName(204, "mn.png")
        Me.ImageList_Nationalities.Images.SetKeyName(205, "mm.png")
        Me.ImageList_Nationalities.Images.SetKeyName(206, "np.png")
        Me.ImageList_Nationalities.Images.SetKeyName(207, "kp.png")
        Me.ImageList_Nationalities.Images.SetKeyName(208, "om.png")
        Me.ImageList_Nationalities.Images.SetKeyName(209, "pk.png")
        Me.ImageList_Nationalities.Images.SetKeyName(210, "ps.png")
        Me.ImageList_Nationalities.Images.SetKeyName(211, "ph.png")
        Me.ImageList_Nationalities.Images.SetKeyName(212, "qa.png")
        Me.ImageList_Nationalities.Images.SetKeyName(213, "sa.png")
        Me.ImageList_Nationalities.Images.SetKeyName(214, "sg.png")
        Me.ImageList_Nationalities.Images.SetKeyName(215, "kr.png")
        Me.ImageList_Nationalities.Images.SetKeyName(216, "lk.png")
        Me.ImageList_Nationalities.Images.SetKeyName(217, "sy.png")
        Me.ImageList_Nationalities.Images.SetKeyName(218, "tj.png")
        Me.ImageList_Nationalities.Images.SetKeyName(219, "th.png")
        Me.ImageList_Nationalities.Images.SetKeyName(220, "tm.png")
        Me.ImageList_Nationalities.Images.SetKeyName(221, "ae.png")
        Me.ImageList_Nationalities.Images.SetKeyName(222, "uz.png")
        Me.ImageList_Nationalities.Images.SetKeyName(223, "vn.png")
        Me.ImageList_Nationalities.Images.SetKeyName(224, "ye.png")
        Me.ImageList_Nationalities.Images.SetKeyName(225, "as.png")
        Me.ImageList_Nationalities.Images.SetKeyName(226, "cx.png")
        Me.ImageList_Nationalities.Images.SetKeyName(227, "cc.png")
        Me.ImageList_Nationalities.Images.SetKeyName(228, "ck.png")
        Me.ImageList_Nationalities.Images.SetKeyName(229, "fj.png")
        Me.ImageList_Nationalities.Images.SetKeyName(230, "pf.png")
        Me.ImageList_Nationalities.Images.SetKeyName(231, "ki.png")
        Me.ImageList_Nationalities.Images.SetKeyName(232, "mh.png")
        Me.ImageList_Nationalities.Images.SetKeyName(233, "fm.png")
        Me.ImageList_Nationalities.Images.SetKeyName(234, "nr.png")
        Me.ImageList_Nationalities.Images.SetKeyName(235, "nc.png")
        Me.ImageList_Nationalities.Images.SetKeyName(236, "nz.png")
        Me.ImageList_Nationalities.Images.SetKeyName(237, "nu.png")
        Me.ImageList_Nationalities.Images.SetKeyName(238, "nf.png")
        Me.ImageList_Nationalities.Images.SetKeyName(239, "mp.png")
        Me.ImageList_Nationalities.Images.SetKeyName(240, "pw.png")
        Me.ImageList_Nationalities.Images.SetKeyName(241, "pg.png")
        Me.ImageList_Nationalities.Images.SetKeyName(242, "pn.png")
        Me.ImageList_Nationalities.Images.SetKeyName(243, "ws.png")
        Me.ImageList_Nationalities.Images.SetKeyName(244, "sb.png")
        Me.ImageList_Nationalities.Images.SetKeyName(245, "pf.png")
        Me.ImageList_Nationalities.Images.SetKeyName(246, "tk.png")
        Me.ImageList_Nationalities.Images.SetKeyName(247, "to.png")
        Me.ImageList_Nationalities.Images.SetKeyName(248, "tv.png")
        Me.ImageList_Nationalities.Images.SetKeyName(249, "vu.png")
        Me.ImageList_Nationalities.Images.SetKeyName(250, "wf.png")
        Me.ImageList_Nationalities.Images.SetKeyName(251, "free.png")
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.ToolStrip5)
        Me.GroupControl3.Controls.Add(Me.PictureBox_Boots_Preview)
        Me.GroupControl3.Location = New System.Drawing.Point(428, 6)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(271, 311)
        Me.GroupControl3.TabIndex = 147
        Me.GroupControl3.Text = "Boots Preview [256x256]"
        '
        'ToolStrip5
        '
        Me.ToolStrip5.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ToolStrip5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStrip5.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip5.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton_Show_Boots_Preview, Me.ToolStripLabel_Slot, Me.ToolStripSeparator5, Me.ToolStripButton_Export_PNG, Me.ToolStripButton_Import_PNG, Me.ToolStripLabel4, Me.ToolStripTextBox_Bin_Boots_Preview, Me.ToolStripLabel5, Me.ToolStripTextBox_Img_Boots_Preview})
        Me.ToolStrip5.Location = New System.Drawing.Point(2, 284)
        Me.ToolStrip5.Name = "ToolStrip5"
        Me.ToolStrip5.Size = New System.Drawing.Size(267, 25)
        Me.ToolStrip5.TabIndex = 18
        Me.ToolStrip5.Text = "ToolStrip5"
        '
        'ToolStripButton_Show_Boots_Preview
        '
        Me.ToolStripButton_Show_Boots_Preview.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ToolStripButton_Show_Boots_Preview.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolStripButton_Show_Boots_Preview.CheckOnClick = True
        Me.ToolStripButton_Show_Boots_Preview.Image = My.Resources.Resources.No_Show_16
        Me.ToolStripButton_Show_Boots_Preview.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.ToolStripButton_Show_Boots_Preview.Name = "ToolStripButton_Show_Boots_Preview"
        Me.ToolStripButton_Show_Boots_Preview.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton_Show_Boots_Preview.ToolTipText = "Show texture"
        '
        'ToolStripLabel_Slot
        '
        Me.ToolStripLabel_Slot.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel_Slot.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel_Slot.Name = "ToolStripLabel_Slot"
        Me.ToolStripLabel_Slot.Size = New System.Drawing.Size(25, 22)
        Me.ToolStripLabel_Slot.Text = "Slot"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton_Export_PNG
        '
        Me.ToolStripButton_Export_PNG.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_Export_PNG.Enabled = False
        Me.ToolStripButton_Export_PNG.Image = My.Resources.Resources.Export
        Me.ToolStripButton_Export_PNG.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Export_PNG.Name = "ToolStripButton_Export_PNG"
        Me.ToolStripButton_Export_PNG.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton_Export_PNG.Text = "Export PNG"
        '
        'ToolStripButton_Import_PNG
        '
        Me.ToolStripButton_Import_PNG.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_Import_PNG.Enabled = False
        Me.ToolStripButton_Import_PNG.Image = My.Resources.Resources.Import
        Me.ToolStripButton_Import_PNG.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Import_PNG.Name = "ToolStripButton_Import_PNG"
        Me.ToolStripButton_Import_PNG.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton_Import_PNG.Text = "Import PNG"
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(27, 22)
        Me.ToolStripLabel4.Text = "Bin:"
        '
        'ToolStripTextBox_Bin_Boots_Preview
        '
        Me.ToolStripTextBox_Bin_Boots_Preview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox_Bin_Boots_Preview.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripTextBox_Bin_Boots_Preview.Name = "ToolStripTextBox_Bin_Boots_Preview"
        Me.ToolStripTextBox_Bin_Boots_Preview.Size = New System.Drawing.Size(35, 25)
        Me.ToolStripTextBox_Bin_Boots_Preview.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ToolStripLabel5
        '
        Me.ToolStripLabel5.Name = "ToolStripLabel5"
        Me.ToolStripLabel5.Size = New System.Drawing.Size(31, 22)
        Me.ToolStripLabel5.Text = "Img:"
        '
        'ToolStripTextBox_Img_Boots_Preview
        '
        Me.ToolStripTextBox_Img_Boots_Preview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox_Img_Boots_Preview.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripTextBox_Img_Boots_Preview.Name = "ToolStripTextBox_Img_Boots_Preview"
        Me.ToolStripTextBox_Img_Boots_Preview.Size = New System.Drawing.Size(50, 25)
        Me.ToolStripTextBox_Img_Boots_Preview.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox_Boots_Preview
        '
        Me.PictureBox_Boots_Preview.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox_Boots_Preview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_Boots_Preview.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox_Boots_Preview.Location = New System.Drawing.Point(5, 24)
        Me.PictureBox_Boots_Preview.Name = "PictureBox_Boots_Preview"
        Me.PictureBox_Boots_Preview.Size = New System.Drawing.Size(256, 256)
        Me.PictureBox_Boots_Preview.TabIndex = 4
        Me.PictureBox_Boots_Preview.TabStop = False
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.Label1258)
        Me.GroupControl2.Controls.Add(Me.Label1257)
        Me.GroupControl2.Controls.Add(Me.TrackBar13)
        Me.GroupControl2.Controls.Add(Me.Label1256)
        Me.GroupControl2.Controls.Add(Me.Label1239)
        Me.GroupControl2.Controls.Add(Me.GroupBox182)
        Me.GroupControl2.Controls.Add(Me.Label1255)
        Me.GroupControl2.Controls.Add(Me.Label1240)
        Me.GroupControl2.Controls.Add(Me.Label1254)
        Me.GroupControl2.Controls.Add(Me.TrackBar12)
        Me.GroupControl2.Controls.Add(Me.TrackBar_Shot_Power)
        Me.GroupControl2.Controls.Add(Me.TrackBar_Acceleration)
        Me.GroupControl2.Controls.Add(Me.Label1242)
        Me.GroupControl2.Controls.Add(Me.Label1238)
        Me.GroupControl2.Controls.Add(Me.TrackBar_Shot_Acc)
        Me.GroupControl2.Controls.Add(Me.Label1241)
        Me.GroupControl2.Location = New System.Drawing.Point(6, 154)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(277, 366)
        Me.GroupControl2.TabIndex = 146
        Me.GroupControl2.Text = "Performances"
        '
        'Label1258
        '
        Me.Label1258.AutoSize = True
        Me.Label1258.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label1258.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1258.Location = New System.Drawing.Point(5, 29)
        Me.Label1258.Name = "Label1258"
        Me.Label1258.Size = New System.Drawing.Size(80, 13)
        Me.Label1258.TabIndex = 2
        Me.Label1258.Text = "Shot Power"
        '
        'Label1257
        '
        Me.Label1257.AutoSize = True
        Me.Label1257.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label1257.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1257.Location = New System.Drawing.Point(5, 93)
        Me.Label1257.Name = "Label1257"
        Me.Label1257.Size = New System.Drawing.Size(100, 13)
        Me.Label1257.TabIndex = 3
        Me.Label1257.Text = "Shot Accuracy"
        '
        'TrackBar13
        '
        Me.TrackBar13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TrackBar13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TrackBar13.Location = New System.Drawing.Point(5, 237)
        Me.TrackBar13.Maximum = 5
        Me.TrackBar13.Name = "TrackBar13"
        Me.TrackBar13.Size = New System.Drawing.Size(129, 45)
        Me.TrackBar13.TabIndex = 129
        Me.TrackBar13.Value = 1
        '
        'Label1256
        '
        Me.Label1256.AutoSize = True
        Me.Label1256.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label1256.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1256.Location = New System.Drawing.Point(5, 157)
        Me.Label1256.Name = "Label1256"
        Me.Label1256.Size = New System.Drawing.Size(89, 13)
        Me.Label1256.TabIndex = 6
        Me.Label1256.Text = "Acceleration"
        '
        'Label1239
        '
        Me.Label1239.AutoSize = True
        Me.Label1239.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1239.Location = New System.Drawing.Point(122, 221)
        Me.Label1239.Name = "Label1239"
        Me.Label1239.Size = New System.Drawing.Size(13, 13)
        Me.Label1239.TabIndex = 130
        Me.Label1239.Text = "1"
        '
        'GroupBox182
        '
        Me.GroupBox182.Controls.Add(Me.CheckBox_SW)
        Me.GroupBox182.Controls.Add(Me.CheckBox_TS)
        Me.GroupBox182.Controls.Add(Me.CheckBox_Acc)
        Me.GroupBox182.Controls.Add(Me.CheckBox_SA)
        Me.GroupBox182.Controls.Add(Me.CheckBox_SP)
        Me.GroupBox182.Controls.Add(Me.Label5)
        Me.GroupBox182.Controls.Add(Me.NumericUpDown_SP)
        Me.GroupBox182.Controls.Add(Me.Label4)
        Me.GroupBox182.Controls.Add(Me.NumericUpDown_SW)
        Me.GroupBox182.Controls.Add(Me.Label3)
        Me.GroupBox182.Controls.Add(Me.NumericUpDown_TS)
        Me.GroupBox182.Controls.Add(Me.Label2)
        Me.GroupBox182.Controls.Add(Me.NumericUpDown_Acc)
        Me.GroupBox182.Controls.Add(Me.Label1)
        Me.GroupBox182.Controls.Add(Me.NumericUpDown_SA)
        Me.GroupBox182.Controls.Add(Me.Button_Accept_Boots_Stats_Edit)
        Me.GroupBox182.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox182.Location = New System.Drawing.Point(141, 24)
        Me.GroupBox182.Name = "GroupBox182"
        Me.GroupBox182.Size = New System.Drawing.Size(129, 337)
        Me.GroupBox182.TabIndex = 142
        Me.GroupBox182.TabStop = False
        Me.GroupBox182.Text = "Boots Stats Editing"
        '
        'CheckBox_SW
        '
        Me.CheckBox_SW.AutoSize = True
        Me.CheckBox_SW.Checked = True
        Me.CheckBox_SW.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_SW.Location = New System.Drawing.Point(96, 283)
        Me.CheckBox_SW.Name = "CheckBox_SW"
        Me.CheckBox_SW.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_SW.TabIndex = 28
        Me.CheckBox_SW.UseVisualStyleBackColor = True
        '
        'CheckBox_TS
        '
        Me.CheckBox_TS.AutoSize = True
        Me.CheckBox_TS.Checked = True
        Me.CheckBox_TS.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_TS.Location = New System.Drawing.Point(96, 219)
        Me.CheckBox_TS.Name = "CheckBox_TS"
        Me.CheckBox_TS.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_TS.TabIndex = 27
        Me.CheckBox_TS.UseVisualStyleBackColor = True
        '
        'CheckBox_Acc
        '
        Me.CheckBox_Acc.AutoSize = True
        Me.CheckBox_Acc.Checked = True
        Me.CheckBox_Acc.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Acc.Location = New System.Drawing.Point(96, 155)
        Me.CheckBox_Acc.Name = "CheckBox_Acc"
        Me.CheckBox_Acc.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Acc.TabIndex = 26
        Me.CheckBox_Acc.UseVisualStyleBackColor = True
        '
        'CheckBox_SA
        '
        Me.CheckBox_SA.AutoSize = True
        Me.CheckBox_SA.Checked = True
        Me.CheckBox_SA.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_SA.Location = New System.Drawing.Point(96, 91)
        Me.CheckBox_SA.Name = "CheckBox_SA"
        Me.CheckBox_SA.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_SA.TabIndex = 25
        Me.CheckBox_SA.UseVisualStyleBackColor = True
        '
        'CheckBox_SP
        '
        Me.CheckBox_SP.AutoSize = True
        Me.CheckBox_SP.Checked = True
        Me.CheckBox_SP.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_SP.Location = New System.Drawing.Point(96, 27)
        Me.CheckBox_SP.Name = "CheckBox_SP"
        Me.CheckBox_SP.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_SP.TabIndex = 24
        Me.CheckBox_SP.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(6, 23)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(37, 15)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "Value"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(6, 279)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(37, 15)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Value"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(6, 215)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 15)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Value"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(6, 151)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 15)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Value"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(6, 87)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 15)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Value"
        '
        'Button_Accept_Boots_Stats_Edit
        '
        Me.Button_Accept_Boots_Stats_Edit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button_Accept_Boots_Stats_Edit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Accept_Boots_Stats_Edit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Accept_Boots_Stats_Edit.ImageIndex = 2
        Me.Button_Accept_Boots_Stats_Edit.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_Accept_Boots_Stats_Edit.Location = New System.Drawing.Point(6, 303)
        Me.Button_Accept_Boots_Stats_Edit.Name = "Button_Accept_Boots_Stats_Edit"
        Me.Button_Accept_Boots_Stats_Edit.Size = New System.Drawing.Size(105, 30)
        Me.Button_Accept_Boots_Stats_Edit.TabIndex = 11
        Me.Button_Accept_Boots_Stats_Edit.Text = "Change"
        Me.Button_Accept_Boots_Stats_Edit.UseVisualStyleBackColor = True
        '
        'Label1255
        '
        Me.Label1255.AutoSize = True
        Me.Label1255.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label1255.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1255.Location = New System.Drawing.Point(5, 221)
        Me.Label1255.Name = "Label1255"
        Me.Label1255.Size = New System.Drawing.Size(75, 13)
        Me.Label1255.TabIndex = 7
        Me.Label1255.Text = "Top Speed"
        '
        'Label1240
        '
        Me.Label1240.AutoSize = True
        Me.Label1240.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1240.Location = New System.Drawing.Point(122, 157)
        Me.Label1240.Name = "Label1240"
        Me.Label1240.Size = New System.Drawing.Size(13, 13)
        Me.Label1240.TabIndex = 128
        Me.Label1240.Text = "1"
        '
        'Label1254
        '
        Me.Label1254.AutoSize = True
        Me.Label1254.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label1254.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1254.Location = New System.Drawing.Point(5, 285)
        Me.Label1254.Name = "Label1254"
        Me.Label1254.Size = New System.Drawing.Size(55, 13)
        Me.Label1254.TabIndex = 10
        Me.Label1254.Text = "Swerve"
        '
        'TrackBar12
        '
        Me.TrackBar12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TrackBar12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TrackBar12.Location = New System.Drawing.Point(5, 301)
        Me.TrackBar12.Maximum = 5
        Me.TrackBar12.Name = "TrackBar12"
        Me.TrackBar12.Size = New System.Drawing.Size(129, 45)
        Me.TrackBar12.TabIndex = 131
        Me.TrackBar12.Value = 1
        '
        'TrackBar_Shot_Power
        '
        Me.TrackBar_Shot_Power.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TrackBar_Shot_Power.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TrackBar_Shot_Power.Location = New System.Drawing.Point(5, 45)
        Me.TrackBar_Shot_Power.Maximum = 5
        Me.TrackBar_Shot_Power.Name = "TrackBar_Shot_Power"
        Me.TrackBar_Shot_Power.Size = New System.Drawing.Size(129, 45)
        Me.TrackBar_Shot_Power.TabIndex = 123
        Me.TrackBar_Shot_Power.Value = 1
        '
        'TrackBar_Acceleration
        '
        Me.TrackBar_Acceleration.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TrackBar_Acceleration.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TrackBar_Acceleration.Location = New System.Drawing.Point(5, 173)
        Me.TrackBar_Acceleration.Maximum = 5
        Me.TrackBar_Acceleration.Name = "TrackBar_Acceleration"
        Me.TrackBar_Acceleration.Size = New System.Drawing.Size(129, 45)
        Me.TrackBar_Acceleration.TabIndex = 127
        Me.TrackBar_Acceleration.Value = 1
        '
        'Label1242
        '
        Me.Label1242.AutoSize = True
        Me.Label1242.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1242.Location = New System.Drawing.Point(122, 29)
        Me.Label1242.Name = "Label1242"
        Me.Label1242.Size = New System.Drawing.Size(13, 13)
        Me.Label1242.TabIndex = 124
        Me.Label1242.Text = "1"
        '
        'Label1238
        '
        Me.Label1238.AutoSize = True
        Me.Label1238.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1238.Location = New System.Drawing.Point(122, 285)
        Me.Label1238.Name = "Label1238"
        Me.Label1238.Size = New System.Drawing.Size(13, 13)
        Me.Label1238.TabIndex = 132
        Me.Label1238.Text = "1"
        '
        'TrackBar_Shot_Acc
        '
        Me.TrackBar_Shot_Acc.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TrackBar_Shot_Acc.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TrackBar_Shot_Acc.Location = New System.Drawing.Point(5, 109)
        Me.TrackBar_Shot_Acc.Maximum = 5
        Me.TrackBar_Shot_Acc.Name = "TrackBar_Shot_Acc"
        Me.TrackBar_Shot_Acc.Size = New System.Drawing.Size(129, 45)
        Me.TrackBar_Shot_Acc.TabIndex = 125
        Me.TrackBar_Shot_Acc.Value = 1
        '
        'Label1241
        '
        Me.Label1241.AutoSize = True
        Me.Label1241.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1241.Location = New System.Drawing.Point(122, 93)
        Me.Label1241.Name = "Label1241"
        Me.Label1241.Size = New System.Drawing.Size(13, 13)
        Me.Label1241.TabIndex = 126
        Me.Label1241.Text = "1"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.Label950)
        Me.GroupControl1.Controls.Add(Me.Label1111)
        Me.GroupControl1.Controls.Add(Me.TextBox_Boots_Name)
        Me.GroupControl1.Controls.Add(Me.ComboBox_Boots_Brand)
        Me.GroupControl1.Controls.Add(Me.Label949)
        Me.GroupControl1.Controls.Add(Me.TextBox_Boots_ID)
        Me.GroupControl1.Controls.Add(Me.TextBox_Boots_Material)
        Me.GroupControl1.Controls.Add(Me.Label960)
        Me.GroupControl1.Controls.Add(Me.Label951)
        Me.GroupControl1.Controls.Add(Me.TextBox_Boots_Color)
        Me.GroupControl1.Location = New System.Drawing.Point(6, 6)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(416, 142)
        Me.GroupControl1.TabIndex = 145
        Me.GroupControl1.Text = "Basic info"
        '
        'Label950
        '
        Me.Label950.AutoSize = True
        Me.Label950.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label950.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label950.Location = New System.Drawing.Point(5, 34)
        Me.Label950.Name = "Label950"
        Me.Label950.Size = New System.Drawing.Size(18, 13)
        Me.Label950.TabIndex = 134
        Me.Label950.Text = "ID"
        '
        'Label1111
        '
        Me.Label1111.AutoSize = True
        Me.Label1111.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1111.Location = New System.Drawing.Point(205, 34)
        Me.Label1111.Name = "Label1111"
        Me.Label1111.Size = New System.Drawing.Size(35, 13)
        Me.Label1111.TabIndex = 141
        Me.Label1111.Text = "Brand"
        '
        'ComboBox_Boots_Brand
        '
        Me.ComboBox_Boots_Brand.FormattingEnabled = True
        Me.ComboBox_Boots_Brand.Items.AddRange(New Object() {"Adidas", "Nike", "Puma", "Umbro", "Konami", "Mizuno"})
        Me.ComboBox_Boots_Brand.Location = New System.Drawing.Point(246, 31)
        Me.ComboBox_Boots_Brand.Name = "ComboBox_Boots_Brand"
        Me.ComboBox_Boots_Brand.Size = New System.Drawing.Size(165, 21)
        Me.ComboBox_Boots_Brand.TabIndex = 140
        '
        'Label949
        '
        Me.Label949.AutoSize = True
        Me.Label949.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label949.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label949.Location = New System.Drawing.Point(5, 64)
        Me.Label949.Name = "Label949"
        Me.Label949.Size = New System.Drawing.Size(35, 13)
        Me.Label949.TabIndex = 133
        Me.Label949.Text = "Name"
        '
        'TextBox_Boots_ID
        '
        Me.TextBox_Boots_ID.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TextBox_Boots_ID.Location = New System.Drawing.Point(63, 33)
        Me.TextBox_Boots_ID.MaxLength = 4
        Me.TextBox_Boots_ID.Name = "TextBox_Boots_ID"
        Me.TextBox_Boots_ID.Size = New System.Drawing.Size(100, 21)
        Me.TextBox_Boots_ID.TabIndex = 135
        Me.TextBox_Boots_ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label960
        '
        Me.Label960.AutoSize = True
        Me.Label960.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label960.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label960.Location = New System.Drawing.Point(5, 120)
        Me.Label960.Name = "Label960"
        Me.Label960.Size = New System.Drawing.Size(31, 13)
        Me.Label960.TabIndex = 139
        Me.Label960.Text = "Color"
        '
        'Label951
        '
        Me.Label951.AutoSize = True
        Me.Label951.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label951.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label951.Location = New System.Drawing.Point(5, 92)
        Me.Label951.Name = "Label951"
        Me.Label951.Size = New System.Drawing.Size(44, 13)
        Me.Label951.TabIndex = 137
        Me.Label951.Text = "Material"
        '
        'Button_Accept_Boots
        '
        Me.Button_Accept_Boots.Enabled = False
        Me.Button_Accept_Boots.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button_Accept_Boots.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Button_Accept_Boots.Image = My.Resources.Resources.OK
        Me.Button_Accept_Boots.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Accept_Boots.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_Accept_Boots.Location = New System.Drawing.Point(892, 633)
        Me.Button_Accept_Boots.Name = "Button_Accept_Boots"
        Me.Button_Accept_Boots.Size = New System.Drawing.Size(100, 30)
        Me.Button_Accept_Boots.TabIndex = 10
        Me.Button_Accept_Boots.Text = "Accept"
        Me.Button_Accept_Boots.UseVisualStyleBackColor = True
        '
        'ToolStrip6
        '
        Me.ToolStrip6.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ToolStrip6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip6.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStrip6.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip6.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton_Show_Boots_Texture, Me.ToolStripSeparator1, Me.ToolStripButton2, Me.ToolStripButton1, Me.ToolStripSeparator6, Me.ToolStripLabel2, Me.ToolStripTextBox_Bin_Boots_Texture, Me.ToolStripLabel3, Me.ToolStripTextBox_Img_Boots_Texture})
        Me.ToolStrip6.Location = New System.Drawing.Point(2, 284)
        Me.ToolStrip6.Name = "ToolStrip6"
        Me.ToolStrip6.Size = New System.Drawing.Size(266, 25)
        Me.ToolStrip6.TabIndex = 13
        Me.ToolStrip6.Text = "ToolStrip6"
        '
        'ToolStripButton_Show_Boots_Texture
        '
        Me.ToolStripButton_Show_Boots_Texture.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ToolStripButton_Show_Boots_Texture.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolStripButton_Show_Boots_Texture.CheckOnClick = True
        Me.ToolStripButton_Show_Boots_Texture.Image = My.Resources.Resources.No_Show_16
        Me.ToolStripButton_Show_Boots_Texture.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.ToolStripButton_Show_Boots_Texture.Name = "ToolStripButton_Show_Boots_Texture"
        Me.ToolStripButton_Show_Boots_Texture.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton_Show_Boots_Texture.ToolTipText = "Show texture"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Enabled = False
        Me.ToolStripButton2.Image = My.Resources.Resources.Import
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "Import PNG"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Enabled = False
        Me.ToolStripButton1.Image = My.Resources.Resources.Export
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "Export PNG"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(27, 22)
        Me.ToolStripLabel2.Text = "Bin:"
        '
        'ToolStripTextBox_Bin_Boots_Texture
        '
        Me.ToolStripTextBox_Bin_Boots_Texture.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox_Bin_Boots_Texture.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripTextBox_Bin_Boots_Texture.Name = "ToolStripTextBox_Bin_Boots_Texture"
        Me.ToolStripTextBox_Bin_Boots_Texture.Size = New System.Drawing.Size(35, 25)
        Me.ToolStripTextBox_Bin_Boots_Texture.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(31, 22)
        Me.ToolStripLabel3.Text = "Img:"
        '
        'ToolStripTextBox_Img_Boots_Texture
        '
        Me.ToolStripTextBox_Img_Boots_Texture.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox_Img_Boots_Texture.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripTextBox_Img_Boots_Texture.Name = "ToolStripTextBox_Img_Boots_Texture"
        Me.ToolStripTextBox_Img_Boots_Texture.Size = New System.Drawing.Size(50, 25)
        Me.ToolStripTextBox_Img_Boots_Texture.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox_Boots_Texture
        '
        Me.PictureBox_Boots_Texture.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox_Boots_Texture.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_Boots_Texture.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox_Boots_Texture.Location = New System.Drawing.Point(5, 24)
        Me.PictureBox_Boots_Texture.Name = "PictureBox_Boots_Texture"
        Me.PictureBox_Boots_Texture.Size = New System.Drawing.Size(256, 256)
        Me.PictureBox_Boots_Texture.TabIndex = 6
        Me.PictureBox_Boots_Texture.TabStop = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabelNumberBoots})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 730)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1008, 22)
        Me.StatusStrip1.TabIndex = 20
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabelNumberBoots
        '
        Me.ToolStripStatusLabelNumberBoots.AutoSize = False
        Me.ToolStripStatusLabelNumberBoots.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabelNumberBoots.Name = "ToolStripStatusLabelNumberBoots"
        Me.ToolStripStatusLabelNumberBoots.Size = New System.Drawing.Size(150, 17)
        Me.ToolStripStatusLabelNumberBoots.Text = "Numbers Boots"
        Me.ToolStripStatusLabelNumberBoots.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ColorDialog1
        '
        Me.ColorDialog1.AnyColor = True
        Me.ColorDialog1.FullOpen = True
        Me.ColorDialog1.ShowHelp = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.ToolStrip2)
        Me.GroupControl4.Controls.Add(Me.PictureBox_Boots_Brand)
        Me.GroupControl4.Location = New System.Drawing.Point(428, 323)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(271, 129)
        Me.GroupControl4.TabIndex = 148
        Me.GroupControl4.Text = "Boots Brand [512 x 128]"
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton_Show_Boots_Brand, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripSeparator8, Me.ToolStripLabel8, Me.ToolStripTextBox_Bin_Boots_Brand, Me.ToolStripLabel9, Me.ToolStripTextBox_Img_Boots_Brand})
        Me.ToolStrip2.Location = New System.Drawing.Point(2, 102)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(267, 25)
        Me.ToolStrip2.TabIndex = 17
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'ToolStripButton_Show_Boots_Brand
        '
        Me.ToolStripButton_Show_Boots_Brand.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ToolStripButton_Show_Boots_Brand.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolStripButton_Show_Boots_Brand.CheckOnClick = True
        Me.ToolStripButton_Show_Boots_Brand.Image = My.Resources.Resources.No_Show_16
        Me.ToolStripButton_Show_Boots_Brand.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.ToolStripButton_Show_Boots_Brand.Name = "ToolStripButton_Show_Boots_Brand"
        Me.ToolStripButton_Show_Boots_Brand.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton_Show_Boots_Brand.ToolTipText = "Show texture"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Enabled = False
        Me.ToolStripButton5.Image = My.Resources.Resources.Export
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "Export PNG"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Enabled = False
        Me.ToolStripButton6.Image = My.Resources.Resources.Import
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Text = "Import PNG"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel8
        '
        Me.ToolStripLabel8.Name = "ToolStripLabel8"
        Me.ToolStripLabel8.Size = New System.Drawing.Size(27, 22)
        Me.ToolStripLabel8.Text = "Bin:"
        '
        'ToolStripTextBox_Bin_Boots_Brand
        '
        Me.ToolStripTextBox_Bin_Boots_Brand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox_Bin_Boots_Brand.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripTextBox_Bin_Boots_Brand.Name = "ToolStripTextBox_Bin_Boots_Brand"
        Me.ToolStripTextBox_Bin_Boots_Brand.Size = New System.Drawing.Size(35, 25)
        Me.ToolStripTextBox_Bin_Boots_Brand.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ToolStripLabel9
        '
        Me.ToolStripLabel9.Name = "ToolStripLabel9"
        Me.ToolStripLabel9.Size = New System.Drawing.Size(31, 22)
        Me.ToolStripLabel9.Text = "Img:"
        '
        'ToolStripTextBox_Img_Boots_Brand
        '
        Me.ToolStripTextBox_Img_Boots_Brand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox_Img_Boots_Brand.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripTextBox_Img_Boots_Brand.Name = "ToolStripTextBox_Img_Boots_Brand"
        Me.ToolStripTextBox_Img_Boots_Brand.Size = New System.Drawing.Size(50, 25)
        Me.ToolStripTextBox_Img_Boots_Brand.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox_Boots_Brand
        '
        Me.PictureBox_Boots_Brand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_Boots_Brand.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox_Boots_Brand.Location = New System.Drawing.Point(5, 24)
        Me.PictureBox_Boots_Brand.Name = "PictureBox_Boots_Brand"
        Me.PictureBox_Boots_Brand.Size = New System.Drawing.Size(256, 64)
        Me.PictureBox_Boots_Brand.TabIndex = 16
        Me.PictureBox_Boots_Brand.TabStop = False
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.ToolStrip1)
        Me.GroupControl5.Controls.Add(Me.PictureBox_Boots_3D_Preview)
        Me.GroupControl5.Location = New System.Drawing.Point(705, 323)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(271, 183)
        Me.GroupControl5.TabIndex = 149
        Me.GroupControl5.Text = "Boots 3D Model [512 x 256]"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton_Show_3D_Boots_Preview, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripSeparator7, Me.ToolStripLabel6, Me.ToolStripTextBox_Bin_Boots_3DModel, Me.ToolStripLabel7, Me.ToolStripTextBox_Img_Boots_3dModel})
        Me.ToolStrip1.Location = New System.Drawing.Point(2, 156)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(267, 25)
        Me.ToolStrip1.TabIndex = 18
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton_Show_3D_Boots_Preview
        '
        Me.ToolStripButton_Show_3D_Boots_Preview.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ToolStripButton_Show_3D_Boots_Preview.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolStripButton_Show_3D_Boots_Preview.CheckOnClick = True
        Me.ToolStripButton_Show_3D_Boots_Preview.Image = My.Resources.Resources.No_Show_16
        Me.ToolStripButton_Show_3D_Boots_Preview.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.ToolStripButton_Show_3D_Boots_Preview.Name = "ToolStripButton_Show_3D_Boots_Preview"
        Me.ToolStripButton_Show_3D_Boots_Preview.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton_Show_3D_Boots_Preview.ToolTipText = "Show texture"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Enabled = False
        Me.ToolStripButton3.Image = My.Resources.Resources.Export
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "Export PNG"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Enabled = False
        Me.ToolStripButton4.Image = My.Resources.Resources.Import
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "Import PNG"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel6
        '
        Me.ToolStripLabel6.Name = "ToolStripLabel6"
        Me.ToolStripLabel6.Size = New System.Drawing.Size(27, 22)
        Me.ToolStripLabel6.Text = "Bin:"
        '
        'ToolStripTextBox_Bin_Boots_3DModel
        '
        Me.ToolStripTextBox_Bin_Boots_3DModel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox_Bin_Boots_3DModel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripTextBox_Bin_Boots_3DModel.Name = "ToolStripTextBox_Bin_Boots_3DModel"
        Me.ToolStripTextBox_Bin_Boots_3DModel.Size = New System.Drawing.Size(35, 25)
        Me.ToolStripTextBox_Bin_Boots_3DModel.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ToolStripLabel7
        '
        Me.ToolStripLabel7.Name = "ToolStripLabel7"
        Me.ToolStripLabel7.Size = New System.Drawing.Size(31, 22)
        Me.ToolStripLabel7.Text = "Img:"
        '
        'ToolStripTextBox_Img_Boots_3dModel
        '
        Me.ToolStripTextBox_Img_Boots_3dModel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox_Img_Boots_3dModel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripTextBox_Img_Boots_3dModel.Name = "ToolStripTextBox_Img_Boots_3dModel"
        Me.ToolStripTextBox_Img_Boots_3dModel.Size = New System.Drawing.Size(50, 25)
        Me.ToolStripTextBox_Img_Boots_3dModel.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox_Boots_3D_Preview
        '
        Me.PictureBox_Boots_3D_Preview.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox_Boots_3D_Preview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_Boots_3D_Preview.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox_Boots_3D_Preview.Location = New System.Drawing.Point(5, 24)
        Me.PictureBox_Boots_3D_Preview.Name = "PictureBox_Boots_3D_Preview"
        Me.PictureBox_Boots_3D_Preview.Size = New System.Drawing.Size(256, 128)
        Me.PictureBox_Boots_3D_Preview.TabIndex = 17
        Me.PictureBox_Boots_3D_Preview.TabStop = False
        '
        'GroupControl6
        '
        Me.GroupControl6.Controls.Add(Me.ToolStrip6)
        Me.GroupControl6.Controls.Add(Me.PictureBox_Boots_Texture)
        Me.GroupControl6.Location = New System.Drawing.Point(705, 6)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(270, 311)
        Me.GroupControl6.TabIndex = 150
        Me.GroupControl6.Text = "Boots Texture [256 x 256]"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.ImageList = Me.ImageListSub_Tab
        Me.TabControl1.Location = New System.Drawing.Point(0, 30)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1008, 700)
        Me.TabControl1.TabIndex = 152
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.GroupControl6)
        Me.TabPage1.Controls.Add(Me.GroupControl1)
        Me.TabPage1.Controls.Add(Me.GroupControl5)
        Me.TabPage1.Controls.Add(Me.GroupControl2)
        Me.TabPage1.Controls.Add(Me.GroupControl3)
        Me.TabPage1.Controls.Add(Me.GroupControl4)
        Me.TabPage1.Controls.Add(Me.Button_Accept_Boots)
        Me.TabPage1.ImageIndex = 0
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1000, 669)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Infos"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Boots_2013_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1008, 752)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip_Main_Team)
        Me.DoubleBuffered = True
        Me.Name = "Boots_2013_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Boots 2013"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ToolStrip_Main_Team.ResumeLayout(False)
        Me.ToolStrip_Main_Team.PerformLayout()
        CType(Me.NumericUpDown_SA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Acc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_TS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        Me.ToolStrip5.ResumeLayout(False)
        Me.ToolStrip5.PerformLayout()
        CType(Me.PictureBox_Boots_Preview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.TrackBar13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox182.ResumeLayout(False)
        Me.GroupBox182.PerformLayout()
        CType(Me.TrackBar12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_Shot_Power, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_Acceleration, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_Shot_Acc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.ToolStrip6.ResumeLayout(False)
        Me.ToolStrip6.PerformLayout()
        CType(Me.PictureBox_Boots_Texture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        CType(Me.PictureBox_Boots_Brand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.PictureBox_Boots_3D_Preview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        Me.GroupControl6.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
