Partial Class IMG_Explorer_2013_Form
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IMG_Explorer_2013_Form))
        Me.ToolStrip_Main_Team = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonSearchExact = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonSearchStartWith = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonSearchContains = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripTextRecherche = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButtonCaseSensitive = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_Open = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ButtonInfo = New System.Windows.Forms.Button()
        Me.btnBrowse = New VF_Button.VF_Button()
        Me.bStop = New VF_Button.VF_Button()
        Me.bPause = New VF_Button.VF_Button()
        Me.bPlay = New VF_Button.VF_Button()
        Me.tbVolume = New System.Windows.Forms.TrackBar()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel_IMG = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel_Size = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel_Slots = New System.Windows.Forms.ToolStripStatusLabel()
        Me.XtraScrollableControl1 = New DevExpress.XtraEditors.XtraScrollableControl()
        Me.ImageListBoxControl1 = New DevExpress.XtraEditors.ImageListBoxControl()
        Me.ImageListFileType = New System.Windows.Forms.ImageList(Me.components)
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit_Search_Slot = New DevExpress.XtraEditors.TextEdit()
        Me.ListViewIMG = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraScrollableControl2 = New DevExpress.XtraEditors.XtraScrollableControl()
        Me.HexBox1 = New Be.Windows.Forms.HexBox()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.ImageControl1 = New Queens_ImageControl.ImageControl()
        Me.LabelControl_Type = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl_Height = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl_Width = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TextBoxEnd = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxBegin = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RadioButtonSettingLoop = New System.Windows.Forms.RadioButton()
        Me.RadioButtonLoopAll = New System.Windows.Forms.RadioButton()
        Me.RadioButtonLoopNone = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ButtonSearchFolder = New System.Windows.Forms.Button()
        Me.ButtonEncode = New System.Windows.Forms.Button()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.LinqInstantFeedbackSource1 = New DevExpress.Data.Linq.LinqInstantFeedbackSource()
        Me.ToolStrip_Main_Team.SuspendLayout()
        CType(Me.tbVolume, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.XtraScrollableControl1.SuspendLayout()
        CType(Me.ImageListBoxControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit_Search_Slot.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraScrollableControl2.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip_Main_Team
        '
        Me.ToolStrip_Main_Team.AutoSize = False
        Me.ToolStrip_Main_Team.BackColor = System.Drawing.Color.LightGreen
        Me.ToolStrip_Main_Team.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStrip_Main_Team.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonSearchExact, Me.ToolStripButtonSearchStartWith, Me.ToolStripButtonSearchContains, Me.ToolStripTextRecherche, Me.ToolStripButtonCaseSensitive, Me.ToolStripButton_Open, Me.ToolStripButton2})
        Me.ToolStrip_Main_Team.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip_Main_Team.Name = "ToolStrip_Main_Team"
        Me.ToolStrip_Main_Team.Size = New System.Drawing.Size(1008, 30)
        Me.ToolStrip_Main_Team.TabIndex = 0
        Me.ToolStrip_Main_Team.Text = "ToolStrip1"
        '
        'ToolStripButtonSearchExact
        '
        Me.ToolStripButtonSearchExact.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButtonSearchExact.CheckOnClick = True
        Me.ToolStripButtonSearchExact.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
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
        Me.ToolStripTextRecherche.Name = "ToolStripTextRecherche"
        Me.ToolStripTextRecherche.Size = New System.Drawing.Size(130, 30)
        Me.ToolStripTextRecherche.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ToolStripButtonCaseSensitive
        '
        Me.ToolStripButtonCaseSensitive.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButtonCaseSensitive.CheckOnClick = True
        Me.ToolStripButtonCaseSensitive.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonCaseSensitive.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ToolStripButtonCaseSensitive.Image = My.Resources.Resources.casesensitive
        Me.ToolStripButtonCaseSensitive.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonCaseSensitive.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonCaseSensitive.Name = "ToolStripButtonCaseSensitive"
        Me.ToolStripButtonCaseSensitive.Size = New System.Drawing.Size(28, 27)
        Me.ToolStripButtonCaseSensitive.ToolTipText = "Case sensitive"
        '
        'ToolStripButton_Open
        '
        Me.ToolStripButton_Open.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_Open.Image = My.Resources.Resources.open
        Me.ToolStripButton_Open.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Open.Name = "ToolStripButton_Open"
        Me.ToolStripButton_Open.Size = New System.Drawing.Size(23, 27)
        Me.ToolStripButton_Open.Text = "OPEN"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = My.Resources.Resources.Save_16
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 27)
        Me.ToolStripButton2.Text = "Save"
        '
        'ToolTip1
        '
        Me.ToolTip1.BackColor = System.Drawing.Color.LemonChiffon
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Tips"
        '
        'ButtonInfo
        '
        Me.ButtonInfo.Location = New System.Drawing.Point(432, 89)
        Me.ButtonInfo.Name = "ButtonInfo"
        Me.ButtonInfo.Size = New System.Drawing.Size(14, 32)
        Me.ButtonInfo.TabIndex = 83
        Me.ButtonInfo.Text = ">"
        Me.ToolTip1.SetToolTip(Me.ButtonInfo, "Infos")
        Me.ButtonInfo.UseVisualStyleBackColor = True
        '
        'btnBrowse
        '
        Me.btnBrowse.BorderBrushColor = System.Drawing.Color.White
        Me.btnBrowse.BorderBrushColor1 = System.Drawing.Color.White
        Me.btnBrowse.BorderBrushColor2 = System.Drawing.Color.White
        Me.btnBrowse.BorderBrushColor3 = System.Drawing.Color.White
        Me.btnBrowse.BorderColor = System.Drawing.Color.Black
        Me.btnBrowse.BorderColor1 = System.Drawing.Color.Black
        Me.btnBrowse.BorderColor2 = System.Drawing.Color.Black
        Me.btnBrowse.BorderColor3 = System.Drawing.Color.Black
        Me.btnBrowse.BorderCompoundArray = VF_Button.BrdCompoundArray.Double
        Me.btnBrowse.BorderCompoundArray1 = VF_Button.BrdCompoundArray.Double
        Me.btnBrowse.BorderCompoundArray2 = VF_Button.BrdCompoundArray.Double
        Me.btnBrowse.BorderCompoundArray3 = VF_Button.BrdCompoundArray.Double
        Me.btnBrowse.BorderDashCap = System.Drawing.Drawing2D.DashCap.Flat
        Me.btnBrowse.BorderDashCap1 = System.Drawing.Drawing2D.DashCap.Flat
        Me.btnBrowse.BorderDashCap2 = System.Drawing.Drawing2D.DashCap.Flat
        Me.btnBrowse.BorderDashCap3 = System.Drawing.Drawing2D.DashCap.Flat
        Me.btnBrowse.BorderDashOffset = CType(0, Short)
        Me.btnBrowse.BorderDashOffset1 = CType(0, Short)
        Me.btnBrowse.BorderDashOffset2 = CType(0, Short)
        Me.btnBrowse.BorderDashOffset3 = CType(0, Short)
        Me.btnBrowse.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Solid
        Me.btnBrowse.BorderDashStyle1 = System.Drawing.Drawing2D.DashStyle.Solid
        Me.btnBrowse.BorderDashStyle2 = System.Drawing.Drawing2D.DashStyle.Solid
        Me.btnBrowse.BorderDashStyle3 = System.Drawing.Drawing2D.DashStyle.Solid
        Me.btnBrowse.BorderGradiantDegree = CType(45, Short)
        Me.btnBrowse.BorderGradiantDegree1 = CType(45, Short)
        Me.btnBrowse.BorderGradiantDegree2 = CType(45, Short)
        Me.btnBrowse.BorderGradiantDegree3 = CType(45, Short)
        Me.btnBrowse.BorderHatchStyle = System.Drawing.Drawing2D.HatchStyle.BackwardDiagonal
        Me.btnBrowse.BorderHatchStyle1 = System.Drawing.Drawing2D.HatchStyle.BackwardDiagonal
        Me.btnBrowse.BorderHatchStyle2 = System.Drawing.Drawing2D.HatchStyle.BackwardDiagonal
        Me.btnBrowse.BorderHatchStyle3 = System.Drawing.Drawing2D.HatchStyle.BackwardDiagonal
        Me.btnBrowse.BorderSize = CType(1, Short)
        Me.btnBrowse.BorderSize1 = CType(1, Short)
        Me.btnBrowse.BorderSize2 = CType(1, Short)
        Me.btnBrowse.BorderSize3 = CType(1, Short)
        Me.btnBrowse.BorderType = VF_Button.BrdType.None
        Me.btnBrowse.BorderType1 = VF_Button.BrdType.None
        Me.btnBrowse.BorderType2 = VF_Button.BrdType.None
        Me.btnBrowse.BorderType3 = VF_Button.BrdType.None
        Me.btnBrowse.FillBrushColor = System.Drawing.Color.White
        Me.btnBrowse.FillBrushColor1 = System.Drawing.Color.White
        Me.btnBrowse.FillBrushColor2 = System.Drawing.Color.White
        Me.btnBrowse.FillBrushColor3 = System.Drawing.Color.White
        Me.btnBrowse.FillColor = System.Drawing.Color.Gainsboro
        Me.btnBrowse.FillColor1 = System.Drawing.Color.Gainsboro
        Me.btnBrowse.FillColor2 = System.Drawing.Color.Silver
        Me.btnBrowse.FillColor3 = System.Drawing.Color.Gray
        Me.btnBrowse.FillGradiantDegree = CType(45, Short)
        Me.btnBrowse.FillGradiantDegree1 = CType(45, Short)
        Me.btnBrowse.FillGradiantDegree2 = CType(45, Short)
        Me.btnBrowse.FillGradiantDegree3 = CType(45, Short)
        Me.btnBrowse.FillHatchStyle = System.Drawing.Drawing2D.HatchStyle.BackwardDiagonal
        Me.btnBrowse.FillHatchStyle1 = System.Drawing.Drawing2D.HatchStyle.BackwardDiagonal
        Me.btnBrowse.FillHatchStyle2 = System.Drawing.Drawing2D.HatchStyle.BackwardDiagonal
        Me.btnBrowse.FillHatchStyle3 = System.Drawing.Drawing2D.HatchStyle.BackwardDiagonal
        Me.btnBrowse.FillType = VF_Button.FillType.None
        Me.btnBrowse.FillType1 = VF_Button.FillType.None
        Me.btnBrowse.FillType2 = VF_Button.FillType.None
        Me.btnBrowse.FillType3 = VF_Button.FillType.None
        Me.btnBrowse.Image = My.Resources.Resources.eject
        Me.btnBrowse.Image1 = My.Resources.Resources.eject
        Me.btnBrowse.Image2 = My.Resources.Resources.eject_hot
        Me.btnBrowse.Image3 = My.Resources.Resources.eject_pressed
        Me.btnBrowse.ImageAlign1 = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnBrowse.ImageAlign2 = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnBrowse.ImageAlign3 = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnBrowse.ImageHeight = CType(14, Short)
        Me.btnBrowse.ImageHeight1 = CType(16, Short)
        Me.btnBrowse.ImageHeight2 = CType(16, Short)
        Me.btnBrowse.ImageHeight3 = CType(16, Short)
        Me.btnBrowse.ImageWidth = CType(29, Short)
        Me.btnBrowse.ImageWidth1 = CType(38, Short)
        Me.btnBrowse.ImageWidth2 = CType(38, Short)
        Me.btnBrowse.ImageWidth3 = CType(38, Short)
        Me.btnBrowse.Location = New System.Drawing.Point(145, 156)
        Me.btnBrowse.Mode = VF_Button.BMode.Normal
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.SeeSaw = False
        Me.btnBrowse.Size = New System.Drawing.Size(38, 16)
        Me.btnBrowse.TabIndex = 80
        Me.btnBrowse.Text1 = ""
        Me.btnBrowse.Text2 = ""
        Me.btnBrowse.Text3 = ""
        Me.btnBrowse.TextAlign1 = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnBrowse.TextAlign2 = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnBrowse.TextAlign3 = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnBrowse.TextColor = System.Drawing.Color.Black
        Me.btnBrowse.TextColor1 = System.Drawing.Color.Black
        Me.btnBrowse.TextColor2 = System.Drawing.Color.Black
        Me.btnBrowse.TextColor3 = System.Drawing.Color.Black
        Me.btnBrowse.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 12!)
        Me.btnBrowse.TextFont1 = New System.Drawing.Font("Microsoft Sans Serif", 12!)
        Me.btnBrowse.TextFont2 = New System.Drawing.Font("Microsoft Sans Serif", 12!)
        Me.btnBrowse.TextFont3 = New System.Drawing.Font("Microsoft Sans Serif", 12!)
        Me.ToolTip1.SetToolTip(Me.btnBrowse, "Open music File ")
        Me.btnBrowse.Type = VF_Button.BType.Custom
        Me.btnBrowse.ViewBorder = False
        Me.btnBrowse.ViewBorder1 = False
        Me.btnBrowse.ViewBorder2 = False
        Me.btnBrowse.ViewBorder3 = False
        Me.btnBrowse.ViewText = True
        Me.btnBrowse.ViewText1 = True
        Me.btnBrowse.ViewText2 = True
        Me.btnBrowse.ViewText3 = True
        '
        'bStop
        '
        Me.bStop.BorderBrushColor = System.Drawing.Color.White
        Me.bStop.BorderBrushColor1 = System.Drawing.Color.White
        Me.bStop.BorderBrushColor2 = System.Drawing.Color.White
        Me.bStop.BorderBrushColor3 = System.Drawing.Color.White
        Me.bStop.BorderColor = System.Drawing.Color.Black
        Me.bStop.BorderColor1 = System.Drawing.Color.Black
        Me.bStop.BorderColor2 = System.Drawing.Color.Black
        Me.bStop.BorderColor3 = System.Drawing.Color.Black
        Me.bStop.BorderCompoundArray = VF_Button.BrdCompoundArray.Double
        Me.bStop.BorderCompoundArray1 = VF_Button.BrdCompoundArray.Double
        Me.bStop.BorderCompoundArray2 = VF_Button.BrdCompoundArray.Double
        Me.bStop.BorderCompoundArray3 = VF_Button.BrdCompoundArray.Double
        Me.bStop.BorderDashCap = System.Drawing.Drawing2D.DashCap.Flat
        Me.bStop.BorderDashCap1 = System.Drawing.Drawing2D.DashCap.Flat
        Me.bStop.BorderDashCap2 = System.Drawing.Drawing2D.DashCap.Flat
        Me.bStop.BorderDashCap3 = System.Drawing.Drawing2D.DashCap.Flat
        Me.bStop.BorderDashOffset = CType(0, Short)
        Me.bStop.BorderDashOffset1 = CType(0, Short)
        Me.bStop.BorderDashOffset2 = CType(0, Short)
        Me.bStop.BorderDashOffset3 = CType(0, Short)
        Me.bStop.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Solid
        Me.bStop.BorderDashStyle1 = System.Drawing.Drawing2D.DashStyle.Solid
        Me.bStop.BorderDashStyle2 = System.Drawing.Drawing2D.DashStyle.Solid
        Me.bStop.BorderDashStyle3 = System.Drawing.Drawing2D.DashStyle.Solid
        Me.bStop.BorderGradiantDegree = CType(45, Short)
        Me.bStop.BorderGradiantDegree1 = CType(45, Short)
        Me.bStop.BorderGradiantDegree2 = CType(45, Short)
        Me.bStop.BorderGradiantDegree3 = CType(45, Short)
        Me.bStop.BorderHatchStyle = System.Drawing.Drawing2D.HatchStyle.BackwardDiagonal
        Me.bStop.BorderHatchStyle1 = System.Drawing.Drawing2D.HatchStyle.BackwardDiagonal
        Me.bStop.BorderHatchStyle2 = System.Drawing.Drawing2D.HatchStyle.BackwardDiagonal
        Me.bStop.BorderHatchStyle3 = System.Drawing.Drawing2D.HatchStyle.BackwardDiagonal
        Me.bStop.BorderSize = CType(1, Short)
        Me.bStop.BorderSize1 = CType(1, Short)
        Me.bStop.BorderSize2 = CType(1, Short)
        Me.bStop.BorderSize3 = CType(1, Short)
        Me.bStop.BorderType = VF_Button.BrdType.None
        Me.bStop.BorderType1 = VF_Button.BrdType.None
        Me.bStop.BorderType2 = VF_Button.BrdType.None
        Me.bStop.BorderType3 = VF_Button.BrdType.None
        Me.bStop.FillBrushColor = System.Drawing.Color.White
        Me.bStop.FillBrushColor1 = System.Drawing.Color.White
        Me.bStop.FillBrushColor2 = System.Drawing.Color.White
        Me.bStop.FillBrushColor3 = System.Drawing.Color.White
        Me.bStop.FillColor = System.Drawing.Color.Gainsboro
        Me.bStop.FillColor1 = System.Drawing.Color.Gainsboro
        Me.bStop.FillColor2 = System.Drawing.Color.Silver
        Me.bStop.FillColor3 = System.Drawing.Color.Gray
        Me.bStop.FillGradiantDegree = CType(45, Short)
        Me.bStop.FillGradiantDegree1 = CType(45, Short)
        Me.bStop.FillGradiantDegree2 = CType(45, Short)
        Me.bStop.FillGradiantDegree3 = CType(45, Short)
        Me.bStop.FillHatchStyle = System.Drawing.Drawing2D.HatchStyle.BackwardDiagonal
        Me.bStop.FillHatchStyle1 = System.Drawing.Drawing2D.HatchStyle.BackwardDiagonal
        Me.bStop.FillHatchStyle2 = System.Drawing.Drawing2D.HatchStyle.BackwardDiagonal
        Me.bStop.FillHatchStyle3 = System.Drawing.Drawing2D.HatchStyle.BackwardDiagonal
        Me.bStop.FillType = VF_Button.FillType.None
        Me.bStop.FillType1 = VF_Button.FillType.None
        Me.bStop.FillType2 = VF_Button.FillType.None
        Me.bStop.FillType3 = VF_Button.FillType.None
        Me.bStop.Image = My.Resources.Resources._stop
        Me.bStop.Image1 = My.Resources.Resources._stop
        Me.bStop.Image2 = My.Resources.Resources.stop_hot
        Me.bStop.Image3 = My.Resources.Resources.stop_pressed
        Me.bStop.ImageAlign1 = System.Drawing.ContentAlignment.MiddleCenter
        Me.bStop.ImageAlign2 = System.Drawing.ContentAlignment.MiddleCenter
        Me.bStop.ImageAlign3 = System.Drawing.ContentAlignment.MiddleCenter
        Me.bStop.ImageHeight = CType(22, Short)
        Me.bStop.ImageHeight1 = CType(32, Short)
        Me.bStop.ImageHeight2 = CType(32, Short)
        Me.bStop.ImageHeight3 = CType(32, Short)
        Me.bStop.ImageWidth = CType(26, Short)
        Me.bStop.ImageWidth1 = CType(38, Short)
        Me.bStop.ImageWidth2 = CType(38, Short)
        Me.bStop.ImageWidth3 = CType(38, Short)
        Me.bStop.Location = New System.Drawing.Point(101, 140)
        Me.bStop.Mode = VF_Button.BMode.Normal
        Me.bStop.Name = "bStop"
        Me.bStop.SeeSaw = False
        Me.bStop.Size = New System.Drawing.Size(38, 32)
        Me.bStop.TabIndex = 78
        Me.bStop.Text1 = ""
        Me.bStop.Text2 = ""
        Me.bStop.Text3 = ""
        Me.bStop.TextAlign1 = System.Drawing.ContentAlignment.MiddleCenter
        Me.bStop.TextAlign2 = System.Drawing.ContentAlignment.MiddleCenter
        Me.bStop.TextAlign3 = System.Drawing.ContentAlignment.MiddleCenter
        Me.bStop.TextColor = System.Drawing.Color.Black
        Me.bStop.TextColor1 = System.Drawing.Color.Black
        Me.bStop.TextColor2 = System.Drawing.Color.Black
        Me.bStop.TextColor3 = System.Drawing.Color.Black
        Me.bStop.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 12!)
        Me.bStop.TextFont1 = New System.Drawing.Font("Microsoft Sans Serif", 12!)
        Me.bStop.TextFont2 = New System.Drawing.Font("Microsoft Sans Serif", 12!)
        Me.bStop.TextFont3 = New System.Drawing.Font("Microsoft Sans Serif", 12!)
        Me.ToolTip1.SetToolTip(Me.bStop, "STOP")
        Me.bStop.Type = VF_Button.BType.Custom
        Me.bStop.ViewBorder = False
        Me.bStop.ViewBorder1 = False
        Me.bStop.ViewBorder2 = False
        Me.bStop.ViewBorder3 = False
        Me.bStop.ViewText = True
        Me.bStop.ViewText1 = True
        Me.bStop.ViewText2 = True
        Me.bStop.ViewText3 = True
        '
        'bPause
        '
        Me.bPause.BorderBrushColor = System.Drawing.Color.White
        Me.bPause.BorderBrushColor1 = System.Drawing.Color.White
        Me.bPause.BorderBrushColor2 = System.Drawing.Color.White
        Me.bPause.BorderBrushColor3 = System.Drawing.Color.White
        Me.bPause.BorderColor = System.Drawing.Color.Black
        Me.bPause.BorderColor1 = System.Drawing.Color.Black
        Me.bPause.BorderColor2 = System.Drawing.Color.Black
        Me.bPause.BorderColor3 = System.Drawing.Color.Black
        Me.bPause.BorderCompoundArray = VF_Button.BrdCompoundArray.Double
        Me.bPause.BorderCompoundArray1 = VF_Button.BrdCompoundArray.Double
        Me.bPause.BorderCompoundArray2 = VF_Button.BrdCompoundArray.Double
        Me.bPause.BorderCompoundArray3 = VF_Button.BrdCompoundArray.Double
        Me.bPause.BorderDashCap = System.Drawing.Drawing2D.DashCap.Flat
        Me.bPause.BorderDashCap1 = System.Drawing.Drawing2D.DashCap.Flat
        Me.bPause.BorderDashCap2 = System.Drawing.Drawing2D.DashCap.Flat
        Me.bPause.BorderDashCap3 = System.Drawing.Drawing2D.DashCap.Flat
        Me.bPause.BorderDashOffset = CType(0, Short)
        Me.bPause.BorderDashOffset1 = CType(0, Short)
        Me.bPause.BorderDashOffset2 = CType(0, Short)
        Me.bPause.BorderDashOffset3 = CType(0, Short)
        Me.bPause.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Solid
        Me.bPause.BorderDashStyle1 = System.Drawing.Drawing2D.DashStyle.Solid
        Me.bPause.BorderDashStyle2 = System.Drawing.Drawing2D.DashStyle.Solid
        Me.bPause.BorderDashStyle3 = System.Drawing.Drawing2D.DashStyle.Solid
        Me.bPause.BorderGradiantDegree = CType(45, Short)
        Me.bPause.BorderGradiantDegree1 = CType(45, Short)
        Me.bPause.BorderGradiantDegree2 = CType(45, Short)
        Me.bPause.BorderGradiantDegree3 = CType(45, Short)
        Me.bPause.BorderHatchStyle = System.Drawing.Drawing2D.HatchStyle.BackwardDiagonal
        Me.bPause.BorderHatchStyle1 = System.Drawing.Drawing2D.HatchStyle.BackwardDiagonal
        Me.bPause.BorderHatchStyle2 = System.Drawing.Drawing2D.HatchStyle.BackwardDiagonal
        Me.bPause.BorderHatchStyle3 = System.Drawing.Drawing2D.HatchStyle.BackwardDiagonal
        Me.bPause.BorderSize = CType(1, Short)
        Me.bPause.BorderSize1 = CType(1, Short)
        Me.bPause.BorderSize2 = CType(1, Short)
        Me.bPause.BorderSize3 = CType(1, Short)
        Me.bPause.BorderType = VF_Button.BrdType.None
        Me.bPause.BorderType1 = VF_Button.BrdType.None
        Me.bPause.BorderType2 = VF_Button.BrdType.None
        Me.bPause.BorderType3 = VF_Button.BrdType.None
        Me.bPause.FillBrushColor = System.Drawing.Color.White
        Me.bPause.FillBrushColor1 = System.Drawing.Color.White
        Me.bPause.FillBrushColor2 = System.Drawing.Color.White
        Me.bPause.FillBrushColor3 = System.Drawing.Color.White
        Me.bPause.FillColor = System.Drawing.Color.Gainsboro
        Me.bPause.FillColor1 = System.Drawing.Color.Gainsboro
        Me.bPause.FillColor2 = System.Drawing.Color.Silver
        Me.bPause.FillColor3 = System.Drawing.Color.Gray
        Me.bPause.FillGradiantDegree = CType(45, Short)
        Me.bPause.FillGradiantDegree1 = CType(45, Short)
        Me.bPause.FillGradiantDegree2 = CType(45, Short)
        Me.bPause.FillGradiantDegree3 = CType(45, Short)
        Me.bPause.FillHatchStyle = System.Drawing.Drawing2D.HatchStyle.BackwardDiagonal
        Me.bPause.FillHatchStyle1 = System.Drawing.Drawing2D.HatchStyle.BackwardDiagonal
        Me.bPause.FillHatchStyle2 = System.Drawing.Drawing2D.HatchStyle.BackwardDiagonal
        Me.bPause.FillHatchStyle3 = System.Drawing.Drawing2D.HatchStyle.BackwardDiagonal
        Me.bPause.FillType = VF_Button.FillType.None
        Me.bPause.FillType1 = VF_Button.FillType.None
        Me.bPause.FillType2 = VF_Button.FillType.None
        Me.bPause.FillType3 = VF_Button.FillType.None
        Me.bPause.Image = My.Resources.Resources.pause
        Me.bPause.Image1 = My.Resources.Resources.pause
        Me.bPause.Image2 = My.Resources.Resources.pause_hot
        Me.bPause.Image3 = My.Resources.Resources.pause_pressed
        Me.bPause.ImageAlign1 = System.Drawing.ContentAlignment.MiddleCenter
        Me.bPause.ImageAlign2 = System.Drawing.ContentAlignment.MiddleCenter
        Me.bPause.ImageAlign3 = System.Drawing.ContentAlignment.MiddleCenter
        Me.bPause.ImageHeight = CType(22, Short)
        Me.bPause.ImageHeight1 = CType(32, Short)
        Me.bPause.ImageHeight2 = CType(32, Short)
        Me.bPause.ImageHeight3 = CType(32, Short)
        Me.bPause.ImageWidth = CType(26, Short)
        Me.bPause.ImageWidth1 = CType(38, Short)
        Me.bPause.ImageWidth2 = CType(38, Short)
        Me.bPause.ImageWidth3 = CType(38, Short)
        Me.bPause.Location = New System.Drawing.Point(57, 140)
        Me.bPause.Mode = VF_Button.BMode.Normal
        Me.bPause.Name = "bPause"
        Me.bPause.SeeSaw = False
        Me.bPause.Size = New System.Drawing.Size(38, 32)
        Me.bPause.TabIndex = 77
        Me.bPause.Text1 = ""
        Me.bPause.Text2 = ""
        Me.bPause.Text3 = ""
        Me.bPause.TextAlign1 = System.Drawing.ContentAlignment.MiddleCenter
        Me.bPause.TextAlign2 = System.Drawing.ContentAlignment.MiddleCenter
        Me.bPause.TextAlign3 = System.Drawing.ContentAlignment.MiddleCenter
        Me.bPause.TextColor = System.Drawing.Color.Black
        Me.bPause.TextColor1 = System.Drawing.Color.Black
        Me.bPause.TextColor2 = System.Drawing.Color.Black
        Me.bPause.TextColor3 = System.Drawing.Color.Black
        Me.bPause.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 12!)
        Me.bPause.TextFont1 = New System.Drawing.Font("Microsoft Sans Serif", 12!)
        Me.bPause.TextFont2 = New System.Drawing.Font("Microsoft Sans Serif", 12!)
        Me.bPause.TextFont3 = New System.Drawing.Font("Microsoft Sans Serif", 12!)
        Me.ToolTip1.SetToolTip(Me.bPause, "PAUSE")
        Me.bPause.Type = VF_Button.BType.Custom
        Me.bPause.ViewBorder = False
        Me.bPause.ViewBorder1 = False
        Me.bPause.ViewBorder2 = False
        Me.bPause.ViewBorder3 = False
        Me.bPause.ViewText = True
        Me.bPause.ViewText1 = True
        Me.bPause.ViewText2 = True
        Me.bPause.ViewText3 = True
        '
        'bPlay
        '
        Me.bPlay.BorderBrushColor = System.Drawing.Color.White
        Me.bPlay.BorderBrushColor1 = System.Drawing.Color.White
        Me.bPlay.BorderBrushColor2 = System.Drawing.Color.White
        Me.bPlay.BorderBrushColor3 = System.Drawing.Color.White
        Me.bPlay.BorderColor = System.Drawing.Color.Black
        Me.bPlay.BorderColor1 = System.Drawing.Color.Black
        Me.bPlay.BorderColor2 = System.Drawing.Color.Black
        Me.bPlay.BorderColor3 = System.Drawing.Color.Black
        Me.bPlay.BorderCompoundArray = VF_Button.BrdCompoundArray.Double
        Me.bPlay.BorderCompoundArray1 = VF_Button.BrdCompoundArray.Double
        Me.bPlay.BorderCompoundArray2 = VF_Button.BrdCompoundArray.Double
        Me.bPlay.BorderCompoundArray3 = VF_Button.BrdCompoundArray.Double
        Me.bPlay.BorderDashCap = System.Drawing.Drawing2D.DashCap.Flat
        Me.bPlay.BorderDashCap1 = System.Drawing.Drawing2D.DashCap.Flat
        Me.bPlay.BorderDashCap2 = System.Drawing.Drawing2D.DashCap.Flat
        Me.bPlay.BorderDashCap3 = System.Drawing.Drawing2D.DashCap.Flat
        Me.bPlay.BorderDashOffset = CType(0, Short)
        Me.bPlay.BorderDashOffset1 = CType(0, Short)
        Me.bPlay.BorderDashOffset2 = CType(0, Short)
        Me.bPlay.BorderDashOffset3 = CType(0, Short)
        Me.bPlay.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Solid
        Me.bPlay.BorderDashStyle1 = System.Drawing.Drawing2D.DashStyle.Solid
        Me.bPlay.BorderDashStyle2 = System.Drawing.Drawing2D.DashStyle.Solid
        Me.bPlay.BorderDashStyle3 = System.Drawing.Drawing2D.DashStyle.Solid
        Me.bPlay.BorderGradiantDegree = CType(45, Short)
        Me.bPlay.BorderGradiantDegree1 = CType(45, Short)
        Me.bPlay.BorderGradiantDegree2 = CType(45, Short)
        Me.bPlay.BorderGradiantDegree3 = CType(45, Short)
        Me.bPlay.BorderHatchStyle = System.Drawing.Drawing2D.HatchStyle.BackwardDiagonal
        Me.bPlay.BorderHatchStyle1 = System.Drawing.Drawing2D.HatchStyle.BackwardDiagonal
        Me.bPlay.BorderHatchStyle2 = System.Drawing.Drawing2D.HatchStyle.BackwardDiagonal
        Me.bPlay.BorderHatchStyle3 = System.Drawing.Drawing2D.HatchStyle.BackwardDiagonal
        Me.bPlay.BorderSize = CType(1, Short)
        Me.bPlay.BorderSize1 = CType(1, Short)
        Me.bPlay.BorderSize2 = CType(1, Short)
        Me.bPlay.BorderSize3 = CType(1, Short)
        Me.bPlay.BorderType = VF_Button.BrdType.None
        Me.bPlay.BorderType1 = VF_Button.BrdType.None
        Me.bPlay.BorderType2 = VF_Button.BrdType.None
        Me.bPlay.BorderType3 = VF_Button.BrdType.None
        Me.bPlay.FillBrushColor = System.Drawing.Color.White
        Me.bPlay.FillBrushColor1 = System.Drawing.Color.White
        Me.bPlay.FillBrushColor2 = System.Drawing.Color.White
        Me.bPlay.FillBrushColor3 = System.Drawing.Color.White
        Me.bPlay.FillColor = System.Drawing.Color.Gainsboro
        Me.bPlay.FillColor1 = System.Drawing.Color.Gainsboro
        Me.bPlay.FillColor2 = System.Drawing.Color.Silver
        Me.bPlay.FillColor3 = System.Drawing.Color.Gray
        Me.bPlay.FillGradiantDegree = CType(45, Short)
        Me.bPlay.FillGradiantDegree1 = CType(45, Short)
        Me.bPlay.FillGradiantDegree2 = CType(45, Short)
        Me.bPlay.FillGradiantDegree3 = CType(45, Short)
        Me.bPlay.FillHatchStyle = System.Drawing.Drawing2D.HatchStyle.BackwardDiagonal
        Me.bPlay.FillHatchStyle1 = System.Drawing.Drawing2D.HatchStyle.BackwardDiagonal
        Me.bPlay.FillHatchStyle2 = System.Drawing.Drawing2D.HatchStyle.BackwardDiagonal
        Me.bPlay.FillHatchStyle3 = System.Drawing.Drawing2D.HatchStyle.BackwardDiagonal
        Me.bPlay.FillType = VF_Button.FillType.None
        Me.bPlay.FillType1 = VF_Button.FillType.None
        Me.bPlay.FillType2 = VF_Button.FillType.None
        Me.bPlay.FillType3 = VF_Button.FillType.None
        Me.bPlay.Image = My.Resources.Resources.play
        Me.bPlay.Image1 = My.Resources.Resources.play
        Me.bPlay.Image2 = My.Resources.Resources.play_hot
        Me.bPlay.Image3 = My.Resources.Resources.play_pressed
        Me.bPlay.ImageAlign1 = System.Drawing.ContentAlignment.MiddleCenter
        Me.bPlay.ImageAlign2 = System.Drawing.ContentAlignment.MiddleCenter
        Me.bPlay.ImageAlign3 = System.Drawing.ContentAlignment.MiddleCenter
        Me.bPlay.ImageHeight = CType(22, Short)
        Me.bPlay.ImageHeight1 = CType(32, Short)
        Me.bPlay.ImageHeight2 = CType(32, Short)
        Me.bPlay.ImageHeight3 = CType(32, Short)
        Me.bPlay.ImageWidth = CType(26, Short)
        Me.bPlay.ImageWidth1 = CType(38, Short)
        Me.bPlay.ImageWidth2 = CType(38, Short)
        Me.bPlay.ImageWidth3 = CType(38, Short)
        Me.bPlay.Location = New System.Drawing.Point(13, 140)
        Me.bPlay.Mode = VF_Button.BMode.Normal
        Me.bPlay.Name = "bPlay"
        Me.bPlay.SeeSaw = False
        Me.bPlay.Size = New System.Drawing.Size(38, 32)
        Me.bPlay.TabIndex = 76
        Me.bPlay.Text1 = ""
        Me.bPlay.Text2 = ""
        Me.bPlay.Text3 = ""
        Me.bPlay.TextAlign1 = System.Drawing.ContentAlignment.MiddleCenter
        Me.bPlay.TextAlign2 = System.Drawing.ContentAlignment.MiddleCenter
        Me.bPlay.TextAlign3 = System.Drawing.ContentAlignment.MiddleCenter
        Me.bPlay.TextColor = System.Drawing.Color.Black
        Me.bPlay.TextColor1 = System.Drawing.Color.Black
        Me.bPlay.TextColor2 = System.Drawing.Color.Black
        Me.bPlay.TextColor3 = System.Drawing.Color.Black
        Me.bPlay.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 12!)
        Me.bPlay.TextFont1 = New System.Drawing.Font("Microsoft Sans Serif", 12!)
        Me.bPlay.TextFont2 = New System.Drawing.Font("Microsoft Sans Serif", 12!)
        Me.bPlay.TextFont3 = New System.Drawing.Font("Microsoft Sans Serif", 12!)
        Me.ToolTip1.SetToolTip(Me.bPlay, "PLAY")
        Me.bPlay.Type = VF_Button.BType.Custom
        Me.bPlay.ViewBorder = False
        Me.bPlay.ViewBorder1 = False
        Me.bPlay.ViewBorder2 = False
        Me.bPlay.ViewBorder3 = False
        Me.bPlay.ViewText = True
        Me.bPlay.ViewText1 = True
        Me.bPlay.ViewText2 = True
        Me.bPlay.ViewText3 = True
        '
        'tbVolume
        '
        Me.tbVolume.Location = New System.Drawing.Point(263, 156)
        Me.tbVolume.Maximum = 100
        Me.tbVolume.Name = "tbVolume"
        Me.tbVolume.Size = New System.Drawing.Size(176, 45)
        Me.tbVolume.TabIndex = 75
        Me.tbVolume.TickFrequency = 5
        Me.ToolTip1.SetToolTip(Me.tbVolume, "Volume")
        Me.tbVolume.Value = 100
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripProgressBar1, Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel_IMG, Me.ToolStripStatusLabel_Size, Me.ToolStripStatusLabel_Slots})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 720)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1008, 22)
        Me.StatusStrip1.TabIndex = 20
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripProgressBar1.AutoSize = False
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(140, 16)
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.AutoSize = False
        Me.ToolStripStatusLabel1.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(450, 17)
        Me.ToolStripStatusLabel1.Text = "Ready"
        Me.ToolStripStatusLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripStatusLabel_IMG
        '
        Me.ToolStripStatusLabel_IMG.AutoSize = False
        Me.ToolStripStatusLabel_IMG.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.ToolStripStatusLabel_IMG.Name = "ToolStripStatusLabel_IMG"
        Me.ToolStripStatusLabel_IMG.Size = New System.Drawing.Size(90, 17)
        Me.ToolStripStatusLabel_IMG.Text = "IMG"
        Me.ToolStripStatusLabel_IMG.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripStatusLabel_Size
        '
        Me.ToolStripStatusLabel_Size.AutoSize = False
        Me.ToolStripStatusLabel_Size.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.ToolStripStatusLabel_Size.Name = "ToolStripStatusLabel_Size"
        Me.ToolStripStatusLabel_Size.Size = New System.Drawing.Size(190, 17)
        Me.ToolStripStatusLabel_Size.Text = "Size"
        Me.ToolStripStatusLabel_Size.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripStatusLabel_Slots
        '
        Me.ToolStripStatusLabel_Slots.AutoSize = False
        Me.ToolStripStatusLabel_Slots.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.ToolStripStatusLabel_Slots.Name = "ToolStripStatusLabel_Slots"
        Me.ToolStripStatusLabel_Slots.Size = New System.Drawing.Size(100, 17)
        Me.ToolStripStatusLabel_Slots.Text = "Nb Slots"
        Me.ToolStripStatusLabel_Slots.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'XtraScrollableControl1
        '
        Me.XtraScrollableControl1.Controls.Add(Me.ImageListBoxControl1)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl1)
        Me.XtraScrollableControl1.Controls.Add(Me.TextEdit_Search_Slot)
        Me.XtraScrollableControl1.Controls.Add(Me.ListViewIMG)
        Me.XtraScrollableControl1.Controls.Add(Me.XtraTabControl1)
        Me.XtraScrollableControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraScrollableControl1.Location = New System.Drawing.Point(0, 30)
        Me.XtraScrollableControl1.Name = "XtraScrollableControl1"
        Me.XtraScrollableControl1.Size = New System.Drawing.Size(1008, 690)
        Me.XtraScrollableControl1.TabIndex = 21
        '
        'ImageListBoxControl1
        '
        Me.ImageListBoxControl1.HorizontalScrollbar = True
        Me.ImageListBoxControl1.HotTrackSelectMode = DevExpress.XtraEditors.HotTrackSelectMode.SelectItemOnHotTrackEx
        Me.ImageListBoxControl1.ImageList = Me.ImageListFileType
        Me.ImageListBoxControl1.Location = New System.Drawing.Point(244, 573)
        Me.ImageListBoxControl1.MultiColumn = True
        Me.ImageListBoxControl1.Name = "ImageListBoxControl1"
        Me.ImageListBoxControl1.Size = New System.Drawing.Size(759, 114)
        Me.ImageListBoxControl1.TabIndex = 5
        '
        'ImageListFileType
        '
        Me.ImageListFileType.ImageStream = CType(resources.GetObject("ImageListFileType.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListFileType.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListFileType.Images.SetKeyName(0, "archive.png")
        Me.ImageListFileType.Images.SetKeyName(1, "adx.png")
        Me.ImageListFileType.Images.SetKeyName(2, "image.png")
        Me.ImageListFileType.Images.SetKeyName(3, "system.png")
        Me.ImageListFileType.Images.SetKeyName(4, "3D.png")
        Me.ImageListFileType.Images.SetKeyName(5, "shaders.png")
        Me.ImageListFileType.Images.SetKeyName(6, "str.png")
        Me.ImageListFileType.Images.SetKeyName(7, "Multi_packed.png")
        Me.ImageListFileType.Images.SetKeyName(8, "Multi_files.png")
        Me.ImageListFileType.Images.SetKeyName(9, "Hex_Editor_16.png")
        Me.ImageListFileType.Images.SetKeyName(10, "Image_Editor_16.png")
        Me.ImageListFileType.Images.SetKeyName(11, "Sound_Editor_16.png")
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 6)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(19, 13)
        Me.LabelControl1.TabIndex = 4
        Me.LabelControl1.Text = "IMG"
        '
        'TextEdit_Search_Slot
        '
        Me.TextEdit_Search_Slot.Location = New System.Drawing.Point(139, 3)
        Me.TextEdit_Search_Slot.Name = "TextEdit_Search_Slot"
        Me.TextEdit_Search_Slot.Size = New System.Drawing.Size(100, 20)
        Me.TextEdit_Search_Slot.TabIndex = 3
        '
        'ListViewIMG
        '
        Me.ListViewIMG.CheckBoxes = True
        Me.ListViewIMG.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.ListViewIMG.FullRowSelect = True
        Me.ListViewIMG.GridLines = True
        Me.ListViewIMG.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ListViewIMG.Location = New System.Drawing.Point(3, 29)
        Me.ListViewIMG.Name = "ListViewIMG"
        Me.ListViewIMG.Size = New System.Drawing.Size(236, 658)
        Me.ListViewIMG.SmallImageList = Me.ImageListFileType
        Me.ListViewIMG.TabIndex = 2
        Me.ListViewIMG.UseCompatibleStateImageBehavior = False
        Me.ListViewIMG.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Name"
        Me.ColumnHeader1.Width = 145
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Size"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader2.Width = 68
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(241, 3)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(764, 572)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.XtraScrollableControl2)
        Me.XtraTabPage1.Controls.Add(Me.ToolStrip2)
        Me.XtraTabPage1.Image = My.Resources.Resources.Hex_Editor_16
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(758, 541)
        Me.XtraTabPage1.Text = "Hex Editor"
        '
        'XtraScrollableControl2
        '
        Me.XtraScrollableControl2.Controls.Add(Me.HexBox1)
        Me.XtraScrollableControl2.Controls.Add(Me.ListView1)
        Me.XtraScrollableControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraScrollableControl2.Location = New System.Drawing.Point(0, 0)
        Me.XtraScrollableControl2.Name = "XtraScrollableControl2"
        Me.XtraScrollableControl2.Size = New System.Drawing.Size(758, 516)
        Me.XtraScrollableControl2.TabIndex = 72
        '
        'HexBox1
        '
        Me.HexBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HexBox1.ColumnInfoVisible = True
        Me.HexBox1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HexBox1.InfoForeColor = System.Drawing.Color.Gray
        Me.HexBox1.LineInfoVisible = True
        Me.HexBox1.Location = New System.Drawing.Point(4, 4)
        Me.HexBox1.Name = "HexBox1"
        Me.HexBox1.ShadowSelectionColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HexBox1.Size = New System.Drawing.Size(644, 488)
        Me.HexBox1.StringViewVisible = True
        Me.HexBox1.TabIndex = 8
        Me.HexBox1.UseFixedBytesPerLine = True
        Me.HexBox1.VScrollBarVisible = True
        '
        'ListView1
        '
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader7, Me.ColumnHeader8})
        Me.ListView1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ListView1.Location = New System.Drawing.Point(650, 26)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(107, 189)
        Me.ListView1.TabIndex = 7
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Data"
        Me.ColumnHeader7.Width = 40
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Value"
        Me.ColumnHeader8.Width = 80
        '
        'ToolStrip2
        '
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox1, Me.ToolStripTextBox2, Me.ToolStripButton1, Me.ToolStripLabel1, Me.ToolStripTextBox3})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 516)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip2.Size = New System.Drawing.Size(758, 25)
        Me.ToolStrip2.TabIndex = 71
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripTextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(150, 25)
        '
        'ToolStripTextBox2
        '
        Me.ToolStripTextBox2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripTextBox2.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(150, 25)
        Me.ToolStripTextBox2.Text = "Value:"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.CheckOnClick = True
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(146, 22)
        Me.ToolStripButton1.Text = "Show uncompress subfile"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(10, 22)
        Me.ToolStripLabel1.Text = "."
        '
        'ToolStripTextBox3
        '
        Me.ToolStripTextBox3.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripTextBox3.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripTextBox3.Name = "ToolStripTextBox3"
        Me.ToolStripTextBox3.Size = New System.Drawing.Size(150, 25)
        Me.ToolStripTextBox3.Text = "Offset:"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.SplitContainer1)
        Me.XtraTabPage2.Image = My.Resources.Resources.Image_Editor_16
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(758, 541)
        Me.XtraTabPage2.Text = "Images Editor"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SplitContainer1.Panel1.Controls.Add(Me.ImageControl1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelControl_Type)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelControl_Height)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelControl_Width)
        Me.SplitContainer1.Size = New System.Drawing.Size(758, 541)
        Me.SplitContainer1.SplitterDistance = 613
        Me.SplitContainer1.TabIndex = 2
        '
        'ImageControl1
        '
        Me.ImageControl1.AutoScroll = True
        Me.ImageControl1.AutoSize = True
        Me.ImageControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ImageControl1.Image = Nothing
        Me.ImageControl1.initialimage = Nothing
        Me.ImageControl1.Location = New System.Drawing.Point(0, 0)
        Me.ImageControl1.Name = "ImageControl1"
        Me.ImageControl1.Origin = New System.Drawing.Point(0, 0)
        Me.ImageControl1.PanButton = System.Windows.Forms.MouseButtons.Left
        Me.ImageControl1.PanMode = True
        Me.ImageControl1.ScrollbarsVisible = True
        Me.ImageControl1.Size = New System.Drawing.Size(613, 541)
        Me.ImageControl1.StretchImageToFit = False
        Me.ImageControl1.TabIndex = 0
        Me.ImageControl1.ZoomFactor = 1.0R
        Me.ImageControl1.ZoomOnMouseWheel = True
        '
        'LabelControl_Type
        '
        Me.LabelControl_Type.Location = New System.Drawing.Point(12, 83)
        Me.LabelControl_Type.Name = "LabelControl_Type"
        Me.LabelControl_Type.Size = New System.Drawing.Size(31, 13)
        Me.LabelControl_Type.TabIndex = 2
        Me.LabelControl_Type.Text = "Type :"
        '
        'LabelControl_Height
        '
        Me.LabelControl_Height.Location = New System.Drawing.Point(12, 64)
        Me.LabelControl_Height.Name = "LabelControl_Height"
        Me.LabelControl_Height.Size = New System.Drawing.Size(38, 13)
        Me.LabelControl_Height.TabIndex = 1
        Me.LabelControl_Height.Text = "Height :"
        '
        'LabelControl_Width
        '
        Me.LabelControl_Width.Location = New System.Drawing.Point(12, 45)
        Me.LabelControl_Width.Name = "LabelControl_Width"
        Me.LabelControl_Width.Size = New System.Drawing.Size(35, 13)
        Me.LabelControl_Width.TabIndex = 0
        Me.LabelControl_Width.Text = "Width :"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.GroupBox2)
        Me.XtraTabPage3.Controls.Add(Me.ButtonInfo)
        Me.XtraTabPage3.Controls.Add(Me.Panel1)
        Me.XtraTabPage3.Controls.Add(Me.Button1)
        Me.XtraTabPage3.Controls.Add(Me.btnBrowse)
        Me.XtraTabPage3.Controls.Add(Me.TrackBar1)
        Me.XtraTabPage3.Controls.Add(Me.bStop)
        Me.XtraTabPage3.Controls.Add(Me.bPause)
        Me.XtraTabPage3.Controls.Add(Me.bPlay)
        Me.XtraTabPage3.Controls.Add(Me.Label9)
        Me.XtraTabPage3.Controls.Add(Me.tbVolume)
        Me.XtraTabPage3.Image = My.Resources.Resources.Sound_Editor_16
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(758, 541)
        Me.XtraTabPage3.Text = "Sounds Editor"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Controls.Add(Me.GroupBox1)
        Me.GroupBox2.Controls.Add(Me.ButtonEncode)
        Me.GroupBox2.Controls.Add(Me.ListView2)
        Me.GroupBox2.Controls.Add(Me.ComboBox1)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 205)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(429, 298)
        Me.GroupBox2.TabIndex = 84
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Converter"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBoxEnd)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.TextBoxBegin)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.RadioButtonSettingLoop)
        Me.GroupBox3.Controls.Add(Me.RadioButtonLoopAll)
        Me.GroupBox3.Controls.Add(Me.RadioButtonLoopNone)
        Me.GroupBox3.Location = New System.Drawing.Point(4, 122)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(294, 118)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Loop Settings"
        '
        'TextBoxEnd
        '
        Me.TextBoxEnd.Location = New System.Drawing.Point(193, 91)
        Me.TextBoxEnd.Name = "TextBoxEnd"
        Me.TextBoxEnd.Size = New System.Drawing.Size(96, 20)
        Me.TextBoxEnd.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(176, 94)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(11, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "-"
        '
        'TextBoxBegin
        '
        Me.TextBoxBegin.Location = New System.Drawing.Point(74, 91)
        Me.TextBoxBegin.Name = "TextBoxBegin"
        Me.TextBoxBegin.Size = New System.Drawing.Size(96, 20)
        Me.TextBoxBegin.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 94)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Begin - End"
        '
        'RadioButtonSettingLoop
        '
        Me.RadioButtonSettingLoop.AutoSize = True
        Me.RadioButtonSettingLoop.Location = New System.Drawing.Point(6, 65)
        Me.RadioButtonSettingLoop.Name = "RadioButtonSettingLoop"
        Me.RadioButtonSettingLoop.Size = New System.Drawing.Size(176, 17)
        Me.RadioButtonSettingLoop.TabIndex = 2
        Me.RadioButtonSettingLoop.Text = "Setting of Loop Point by Sample"
        Me.RadioButtonSettingLoop.UseVisualStyleBackColor = True
        '
        'RadioButtonLoopAll
        '
        Me.RadioButtonLoopAll.AutoSize = True
        Me.RadioButtonLoopAll.Location = New System.Drawing.Point(6, 42)
        Me.RadioButtonLoopAll.Name = "RadioButtonLoopAll"
        Me.RadioButtonLoopAll.Size = New System.Drawing.Size(77, 17)
        Me.RadioButtonLoopAll.TabIndex = 1
        Me.RadioButtonLoopAll.Text = "Looping All"
        Me.RadioButtonLoopAll.UseVisualStyleBackColor = True
        '
        'RadioButtonLoopNone
        '
        Me.RadioButtonLoopNone.AutoSize = True
        Me.RadioButtonLoopNone.Checked = True
        Me.RadioButtonLoopNone.Location = New System.Drawing.Point(6, 19)
        Me.RadioButtonLoopNone.Name = "RadioButtonLoopNone"
        Me.RadioButtonLoopNone.Size = New System.Drawing.Size(51, 17)
        Me.RadioButtonLoopNone.TabIndex = 0
        Me.RadioButtonLoopNone.TabStop = True
        Me.RadioButtonLoopNone.Text = "None"
        Me.RadioButtonLoopNone.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.ButtonSearchFolder)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 246)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(417, 46)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Destination folder"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(6, 19)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(358, 20)
        Me.TextBox1.TabIndex = 1
        '
        'ButtonSearchFolder
        '
        Me.ButtonSearchFolder.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSearchFolder.Location = New System.Drawing.Point(370, 17)
        Me.ButtonSearchFolder.Name = "ButtonSearchFolder"
        Me.ButtonSearchFolder.Size = New System.Drawing.Size(41, 23)
        Me.ButtonSearchFolder.TabIndex = 0
        Me.ButtonSearchFolder.Text = "..."
        Me.ButtonSearchFolder.UseVisualStyleBackColor = True
        '
        'ButtonEncode
        '
        Me.ButtonEncode.Location = New System.Drawing.Point(304, 149)
        Me.ButtonEncode.Name = "ButtonEncode"
        Me.ButtonEncode.Size = New System.Drawing.Size(119, 23)
        Me.ButtonEncode.TabIndex = 6
        Me.ButtonEncode.Text = "Encode"
        Me.ButtonEncode.UseVisualStyleBackColor = True
        '
        'ListView2
        '
        Me.ListView2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6})
        Me.ListView2.FullRowSelect = True
        Me.ListView2.HideSelection = False
        Me.ListView2.Location = New System.Drawing.Point(4, 19)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(419, 97)
        Me.ListView2.TabIndex = 0
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Filename"
        Me.ColumnHeader3.Width = 140
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Type"
        Me.ColumnHeader4.Width = 99
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Sample"
        Me.ColumnHeader5.Width = 87
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Loop"
        Me.ColumnHeader6.Width = 74
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"WAV => ADX", "MP3 => ADX", "MP3 => WAV", "ADX => WAV", "ADX => AIX", "AIX => ADX"})
        Me.ComboBox1.Location = New System.Drawing.Point(304, 122)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(119, 21)
        Me.ComboBox1.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.lblInfo)
        Me.Panel1.Controls.Add(Me.lblStatus)
        Me.Panel1.Location = New System.Drawing.Point(13, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(428, 80)
        Me.Panel1.TabIndex = 82
        '
        'lblInfo
        '
        Me.lblInfo.AutoSize = True
        Me.lblInfo.BackColor = System.Drawing.Color.Transparent
        Me.lblInfo.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo.ForeColor = System.Drawing.Color.White
        Me.lblInfo.Location = New System.Drawing.Point(3, 46)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(92, 14)
        Me.lblInfo.TabIndex = 54
        Me.lblInfo.Text = "Informations"
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblStatus.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.ForeColor = System.Drawing.Color.White
        Me.lblStatus.Location = New System.Drawing.Point(3, 6)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(298, 14)
        Me.lblStatus.TabIndex = 53
        Me.lblStatus.Text = "Elapsed: 00:00 Remain: 00:00 Total: 00:00"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Silver
        Me.Button1.Location = New System.Drawing.Point(189, 149)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(67, 23)
        Me.Button1.TabIndex = 81
        Me.Button1.Text = "Converter"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TrackBar1
        '
        Me.TrackBar1.BackColor = System.Drawing.SystemColors.Control
        Me.TrackBar1.Location = New System.Drawing.Point(6, 89)
        Me.TrackBar1.Maximum = 100
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(428, 45)
        Me.TrackBar1.TabIndex = 79
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(271, 140)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(74, 13)
        Me.Label9.TabIndex = 74
        Me.Label9.Text = "Volume: 100%"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(758, 541)
        Me.XtraTabPage4.Text = "String Editor"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'IMG_Explorer_2013_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1008, 742)
        Me.ControlBox = False
        Me.Controls.Add(Me.XtraScrollableControl1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip_Main_Team)
        Me.DoubleBuffered = True
        Me.Name = "IMG_Explorer_2013_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "IMG Explorer 2013"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ToolStrip_Main_Team.ResumeLayout(False)
        Me.ToolStrip_Main_Team.PerformLayout()
        CType(Me.tbVolume, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.XtraScrollableControl1.ResumeLayout(False)
        Me.XtraScrollableControl1.PerformLayout()
        CType(Me.ImageListBoxControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit_Search_Slot.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        Me.XtraScrollableControl2.ResumeLayout(False)
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
        Me.XtraTabPage3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
