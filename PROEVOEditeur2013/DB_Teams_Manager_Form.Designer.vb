<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DB_Teams_Manager_Form
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ColumnHeader50 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader40 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader41 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader42 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader43 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader44 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader45 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ContextMenuStrip_Teams_Manager As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ExportToCSVFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportCSVFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBoxIndex_11 As System.Windows.Forms.TextBox

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DB_Teams_Manager_Form))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripBtnOpen = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripBtnSave = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.NumericUpDown39 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown52 = New System.Windows.Forms.NumericUpDown
        Me.Label106 = New System.Windows.Forms.Label
        Me.NumericUpDown78 = New System.Windows.Forms.NumericUpDown
        Me.Button7 = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Label67 = New System.Windows.Forms.Label
        Me.NumericUpDown27 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown28 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown29 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown30 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown31 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown32 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown33 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown34 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown35 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown36 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown37 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown38 = New System.Windows.Forms.NumericUpDown
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.NumericUpDown40 = New System.Windows.Forms.NumericUpDown
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.NumericUpDown41 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown42 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown43 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown44 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown45 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown46 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown47 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown48 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown49 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown50 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown51 = New System.Windows.Forms.NumericUpDown
        Me.Label81 = New System.Windows.Forms.Label
        Me.NumericUpDown53 = New System.Windows.Forms.NumericUpDown
        Me.Label82 = New System.Windows.Forms.Label
        Me.NumericUpDown54 = New System.Windows.Forms.NumericUpDown
        Me.Label83 = New System.Windows.Forms.Label
        Me.NumericUpDown55 = New System.Windows.Forms.NumericUpDown
        Me.Label84 = New System.Windows.Forms.Label
        Me.NumericUpDown56 = New System.Windows.Forms.NumericUpDown
        Me.Label85 = New System.Windows.Forms.Label
        Me.NumericUpDown57 = New System.Windows.Forms.NumericUpDown
        Me.Label86 = New System.Windows.Forms.Label
        Me.NumericUpDown58 = New System.Windows.Forms.NumericUpDown
        Me.Label87 = New System.Windows.Forms.Label
        Me.NumericUpDown59 = New System.Windows.Forms.NumericUpDown
        Me.Label88 = New System.Windows.Forms.Label
        Me.NumericUpDown60 = New System.Windows.Forms.NumericUpDown
        Me.Label89 = New System.Windows.Forms.Label
        Me.NumericUpDown61 = New System.Windows.Forms.NumericUpDown
        Me.Label90 = New System.Windows.Forms.Label
        Me.NumericUpDown62 = New System.Windows.Forms.NumericUpDown
        Me.Label91 = New System.Windows.Forms.Label
        Me.NumericUpDown63 = New System.Windows.Forms.NumericUpDown
        Me.Label92 = New System.Windows.Forms.Label
        Me.NumericUpDown64 = New System.Windows.Forms.NumericUpDown
        Me.Label93 = New System.Windows.Forms.Label
        Me.NumericUpDown65 = New System.Windows.Forms.NumericUpDown
        Me.Label94 = New System.Windows.Forms.Label
        Me.NumericUpDown66 = New System.Windows.Forms.NumericUpDown
        Me.Label95 = New System.Windows.Forms.Label
        Me.NumericUpDown67 = New System.Windows.Forms.NumericUpDown
        Me.Label96 = New System.Windows.Forms.Label
        Me.NumericUpDown68 = New System.Windows.Forms.NumericUpDown
        Me.Label97 = New System.Windows.Forms.Label
        Me.NumericUpDown69 = New System.Windows.Forms.NumericUpDown
        Me.Label98 = New System.Windows.Forms.Label
        Me.NumericUpDown70 = New System.Windows.Forms.NumericUpDown
        Me.Label99 = New System.Windows.Forms.Label
        Me.NumericUpDown71 = New System.Windows.Forms.NumericUpDown
        Me.Label100 = New System.Windows.Forms.Label
        Me.NumericUpDown72 = New System.Windows.Forms.NumericUpDown
        Me.Label101 = New System.Windows.Forms.Label
        Me.NumericUpDown73 = New System.Windows.Forms.NumericUpDown
        Me.Label102 = New System.Windows.Forms.Label
        Me.NumericUpDown74 = New System.Windows.Forms.NumericUpDown
        Me.Label103 = New System.Windows.Forms.Label
        Me.NumericUpDown75 = New System.Windows.Forms.NumericUpDown
        Me.Label104 = New System.Windows.Forms.Label
        Me.NumericUpDown76 = New System.Windows.Forms.NumericUpDown
        Me.Label105 = New System.Windows.Forms.Label
        Me.NumericUpDown77 = New System.Windows.Forms.NumericUpDown
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.CheckBox13 = New System.Windows.Forms.CheckBox
        Me.CheckBox14 = New System.Windows.Forms.CheckBox
        Me.CheckBox15 = New System.Windows.Forms.CheckBox
        Me.CheckBox16 = New System.Windows.Forms.CheckBox
        Me.CheckBox17 = New System.Windows.Forms.CheckBox
        Me.CheckBox18 = New System.Windows.Forms.CheckBox
        Me.CheckBox19 = New System.Windows.Forms.CheckBox
        Me.CheckBox20 = New System.Windows.Forms.CheckBox
        Me.CheckBox21 = New System.Windows.Forms.CheckBox
        Me.CheckBox22 = New System.Windows.Forms.CheckBox
        Me.CheckBox23 = New System.Windows.Forms.CheckBox
        Me.CheckBox24 = New System.Windows.Forms.CheckBox
        Me.CheckBox25 = New System.Windows.Forms.CheckBox
        Me.CheckBox26 = New System.Windows.Forms.CheckBox
        Me.CheckBox27 = New System.Windows.Forms.CheckBox
        Me.CheckBox28 = New System.Windows.Forms.CheckBox
        Me.CheckBox29 = New System.Windows.Forms.CheckBox
        Me.CheckBox30 = New System.Windows.Forms.CheckBox
        Me.CheckBox31 = New System.Windows.Forms.CheckBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.listViewEx1 = New ListViewEx.ListViewEx
        Me.ColumnHeader50 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader40 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader41 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader42 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader43 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader44 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader45 = New System.Windows.Forms.ColumnHeader
        Me.ContextMenuStrip_Teams_Manager = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ExportToCSVFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImportCSVFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog
        Me.TextBoxRank_11 = New System.Windows.Forms.TextBox
        Me.TextBoxTeam_11 = New System.Windows.Forms.TextBox
        Me.TextBoxID_11 = New System.Windows.Forms.TextBox
        Me.TextBoxIndex_11 = New System.Windows.Forms.TextBox
        Me.ComboBoxCountry = New System.Windows.Forms.ComboBox
        Me.ComboBoxLicense = New System.Windows.Forms.ComboBox
        Me.ComboBoxContinent = New System.Windows.Forms.ComboBox
        Me.MenuStrip.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.NumericUpDown39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown40, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.NumericUpDown41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown77, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip_Teams_Manager.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.ToolsMenu, Me.HelpMenu})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.MenuStrip.Size = New System.Drawing.Size(996, 24)
        Me.MenuStrip.TabIndex = 15
        Me.MenuStrip.Text = "MenuStrip"
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.ToolStripSeparator1, Me.SaveToolStripMenuItem, Me.SaveAsToolStripMenuItem, Me.ToolStripSeparator4, Me.ExitToolStripMenuItem})
        Me.FileMenu.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Size = New System.Drawing.Size(37, 20)
        Me.FileMenu.Text = "&File"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Image = My.Resources.Resources.open
        Me.OpenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.OpenToolStripMenuItem.Text = "&Open"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(153, 6)
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Enabled = False
        Me.SaveToolStripMenuItem.Image = My.Resources.Resources.Save2
        Me.SaveToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.SaveToolStripMenuItem.Text = "&Save"
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Enabled = False
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.SaveAsToolStripMenuItem.Text = "Save &As"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(153, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = My.Resources.Resources.exit2
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.ExitToolStripMenuItem.Text = "&Exit"
        '
        'ToolsMenu
        '
        Me.ToolsMenu.Name = "ToolsMenu"
        Me.ToolsMenu.Size = New System.Drawing.Size(48, 20)
        Me.ToolsMenu.Text = "&Tools"
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.Size = New System.Drawing.Size(24, 20)
        Me.HelpMenu.Text = "?"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Image = My.Resources.Resources.LM
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.AboutToolStripMenuItem.Text = "&About ..."
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripProgressBar1, Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 696)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(996, 22)
        Me.StatusStrip1.TabIndex = 16
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(200, 16)
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(10, 17)
        Me.ToolStripStatusLabel1.Text = "."
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripBtnOpen, Me.ToolStripSeparator2, Me.ToolStripBtnSave, Me.ToolStripSeparator3, Me.ToolStripLabel1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip1.Size = New System.Drawing.Size(996, 25)
        Me.ToolStrip1.TabIndex = 17
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripBtnOpen
        '
        Me.ToolStripBtnOpen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnOpen.Image = My.Resources.Resources.open
        Me.ToolStripBtnOpen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnOpen.Name = "ToolStripBtnOpen"
        Me.ToolStripBtnOpen.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripBtnOpen.Text = "Open File"
        Me.ToolStripBtnOpen.ToolTipText = "Open unnamed_32 - dt04.img or unnamed_1825 - dt0f.img"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripBtnSave
        '
        Me.ToolStripBtnSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnSave.Enabled = False
        Me.ToolStripBtnSave.Image = My.Resources.Resources.Save2
        Me.ToolStripBtnSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnSave.Name = "ToolStripBtnSave"
        Me.ToolStripBtnSave.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripBtnSave.Text = "Save File"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(320, 22)
        Me.ToolStripLabel1.Text = "unnamed_32.bin - dt04.img / unnamed_1825.bin - dt0f.img"
        '
        'NumericUpDown39
        '
        Me.NumericUpDown39.Location = New System.Drawing.Point(199, 40)
        Me.NumericUpDown39.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown39.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown39.Name = "NumericUpDown39"
        Me.NumericUpDown39.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown39.TabIndex = 71
        Me.NumericUpDown39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown39.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown52
        '
        Me.NumericUpDown52.Location = New System.Drawing.Point(144, 40)
        Me.NumericUpDown52.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown52.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown52.Name = "NumericUpDown52"
        Me.NumericUpDown52.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown52.TabIndex = 56
        Me.NumericUpDown52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown52.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label106.Location = New System.Drawing.Point(6, 41)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(38, 13)
        Me.Label106.TabIndex = 1
        Me.Label106.Text = "Attack"
        '
        'NumericUpDown78
        '
        Me.NumericUpDown78.Location = New System.Drawing.Point(89, 40)
        Me.NumericUpDown78.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown78.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown78.Name = "NumericUpDown78"
        Me.NumericUpDown78.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown78.TabIndex = 0
        Me.NumericUpDown78.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown78.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.ImageIndex = 2
        Me.Button7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button7.Location = New System.Drawing.Point(365, 561)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(230, 71)
        Me.Button7.TabIndex = 33
        Me.Button7.Text = "Accept"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(196, 20)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(60, 13)
        Me.Label67.TabIndex = 84
        Me.Label67.Text = "Experience"
        '
        'NumericUpDown27
        '
        Me.NumericUpDown27.Location = New System.Drawing.Point(199, 351)
        Me.NumericUpDown27.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown27.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown27.Name = "NumericUpDown27"
        Me.NumericUpDown27.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown27.TabIndex = 83
        Me.NumericUpDown27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown27.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown28
        '
        Me.NumericUpDown28.Location = New System.Drawing.Point(199, 325)
        Me.NumericUpDown28.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown28.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown28.Name = "NumericUpDown28"
        Me.NumericUpDown28.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown28.TabIndex = 82
        Me.NumericUpDown28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown28.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown29
        '
        Me.NumericUpDown29.Location = New System.Drawing.Point(199, 299)
        Me.NumericUpDown29.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown29.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown29.Name = "NumericUpDown29"
        Me.NumericUpDown29.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown29.TabIndex = 81
        Me.NumericUpDown29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown29.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown30
        '
        Me.NumericUpDown30.Location = New System.Drawing.Point(199, 273)
        Me.NumericUpDown30.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown30.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown30.Name = "NumericUpDown30"
        Me.NumericUpDown30.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown30.TabIndex = 80
        Me.NumericUpDown30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown30.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown31
        '
        Me.NumericUpDown31.Location = New System.Drawing.Point(199, 247)
        Me.NumericUpDown31.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown31.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown31.Name = "NumericUpDown31"
        Me.NumericUpDown31.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown31.TabIndex = 79
        Me.NumericUpDown31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown31.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown32
        '
        Me.NumericUpDown32.Location = New System.Drawing.Point(199, 221)
        Me.NumericUpDown32.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown32.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown32.Name = "NumericUpDown32"
        Me.NumericUpDown32.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown32.TabIndex = 78
        Me.NumericUpDown32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown32.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown33
        '
        Me.NumericUpDown33.Location = New System.Drawing.Point(199, 196)
        Me.NumericUpDown33.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown33.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown33.Name = "NumericUpDown33"
        Me.NumericUpDown33.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown33.TabIndex = 77
        Me.NumericUpDown33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown33.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown34
        '
        Me.NumericUpDown34.Location = New System.Drawing.Point(199, 169)
        Me.NumericUpDown34.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown34.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown34.Name = "NumericUpDown34"
        Me.NumericUpDown34.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown34.TabIndex = 76
        Me.NumericUpDown34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown34.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown35
        '
        Me.NumericUpDown35.Location = New System.Drawing.Point(199, 143)
        Me.NumericUpDown35.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown35.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown35.Name = "NumericUpDown35"
        Me.NumericUpDown35.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown35.TabIndex = 75
        Me.NumericUpDown35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown35.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown36
        '
        Me.NumericUpDown36.Location = New System.Drawing.Point(199, 117)
        Me.NumericUpDown36.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown36.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown36.Name = "NumericUpDown36"
        Me.NumericUpDown36.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown36.TabIndex = 74
        Me.NumericUpDown36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown36.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown37
        '
        Me.NumericUpDown37.Location = New System.Drawing.Point(199, 91)
        Me.NumericUpDown37.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown37.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown37.Name = "NumericUpDown37"
        Me.NumericUpDown37.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown37.TabIndex = 73
        Me.NumericUpDown37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown37.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown38
        '
        Me.NumericUpDown38.Location = New System.Drawing.Point(199, 65)
        Me.NumericUpDown38.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown38.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown38.Name = "NumericUpDown38"
        Me.NumericUpDown38.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown38.TabIndex = 72
        Me.NumericUpDown38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown38.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(141, 20)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(29, 13)
        Me.Label68.TabIndex = 70
        Me.Label68.Text = "Now"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(86, 20)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(29, 13)
        Me.Label80.TabIndex = 69
        Me.Label80.Text = "Start"
        '
        'NumericUpDown40
        '
        Me.NumericUpDown40.Location = New System.Drawing.Point(144, 351)
        Me.NumericUpDown40.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown40.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown40.Name = "NumericUpDown40"
        Me.NumericUpDown40.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown40.TabIndex = 68
        Me.NumericUpDown40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown40.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label67)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown27)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown28)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown29)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown30)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown31)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown32)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown33)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown34)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown35)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown36)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown37)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown38)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown39)
        Me.GroupBox10.Controls.Add(Me.Label68)
        Me.GroupBox10.Controls.Add(Me.Label80)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown40)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown41)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown42)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown43)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown44)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown45)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown46)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown47)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown48)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown49)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown50)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown51)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown52)
        Me.GroupBox10.Controls.Add(Me.Label81)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown53)
        Me.GroupBox10.Controls.Add(Me.Label82)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown54)
        Me.GroupBox10.Controls.Add(Me.Label83)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown55)
        Me.GroupBox10.Controls.Add(Me.Label84)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown56)
        Me.GroupBox10.Controls.Add(Me.Label85)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown57)
        Me.GroupBox10.Controls.Add(Me.Label86)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown58)
        Me.GroupBox10.Controls.Add(Me.Label87)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown59)
        Me.GroupBox10.Controls.Add(Me.Label88)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown60)
        Me.GroupBox10.Controls.Add(Me.Label89)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown61)
        Me.GroupBox10.Controls.Add(Me.Label90)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown62)
        Me.GroupBox10.Controls.Add(Me.Label91)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown63)
        Me.GroupBox10.Controls.Add(Me.Label92)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown64)
        Me.GroupBox10.Controls.Add(Me.Label93)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown65)
        Me.GroupBox10.Controls.Add(Me.Label94)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown66)
        Me.GroupBox10.Controls.Add(Me.Label95)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown67)
        Me.GroupBox10.Controls.Add(Me.Label96)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown68)
        Me.GroupBox10.Controls.Add(Me.Label97)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown69)
        Me.GroupBox10.Controls.Add(Me.Label98)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown70)
        Me.GroupBox10.Controls.Add(Me.Label99)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown71)
        Me.GroupBox10.Controls.Add(Me.Label100)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown72)
        Me.GroupBox10.Controls.Add(Me.Label101)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown73)
        Me.GroupBox10.Controls.Add(Me.Label102)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown74)
        Me.GroupBox10.Controls.Add(Me.Label103)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown75)
        Me.GroupBox10.Controls.Add(Me.Label104)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown76)
        Me.GroupBox10.Controls.Add(Me.Label105)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown77)
        Me.GroupBox10.Controls.Add(Me.Label106)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown78)
        Me.GroupBox10.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(533, 380)
        Me.GroupBox10.TabIndex = 24
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Capacities"
        '
        'NumericUpDown41
        '
        Me.NumericUpDown41.Location = New System.Drawing.Point(144, 325)
        Me.NumericUpDown41.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown41.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown41.Name = "NumericUpDown41"
        Me.NumericUpDown41.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown41.TabIndex = 67
        Me.NumericUpDown41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown41.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown42
        '
        Me.NumericUpDown42.Location = New System.Drawing.Point(144, 299)
        Me.NumericUpDown42.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown42.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown42.Name = "NumericUpDown42"
        Me.NumericUpDown42.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown42.TabIndex = 66
        Me.NumericUpDown42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown42.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown43
        '
        Me.NumericUpDown43.Location = New System.Drawing.Point(144, 273)
        Me.NumericUpDown43.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown43.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown43.Name = "NumericUpDown43"
        Me.NumericUpDown43.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown43.TabIndex = 65
        Me.NumericUpDown43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown43.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown44
        '
        Me.NumericUpDown44.Location = New System.Drawing.Point(144, 247)
        Me.NumericUpDown44.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown44.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown44.Name = "NumericUpDown44"
        Me.NumericUpDown44.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown44.TabIndex = 64
        Me.NumericUpDown44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown44.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown45
        '
        Me.NumericUpDown45.Location = New System.Drawing.Point(144, 221)
        Me.NumericUpDown45.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown45.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown45.Name = "NumericUpDown45"
        Me.NumericUpDown45.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown45.TabIndex = 63
        Me.NumericUpDown45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown45.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown46
        '
        Me.NumericUpDown46.Location = New System.Drawing.Point(144, 196)
        Me.NumericUpDown46.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown46.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown46.Name = "NumericUpDown46"
        Me.NumericUpDown46.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown46.TabIndex = 62
        Me.NumericUpDown46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown46.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown47
        '
        Me.NumericUpDown47.Location = New System.Drawing.Point(144, 169)
        Me.NumericUpDown47.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown47.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown47.Name = "NumericUpDown47"
        Me.NumericUpDown47.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown47.TabIndex = 61
        Me.NumericUpDown47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown47.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown48
        '
        Me.NumericUpDown48.Location = New System.Drawing.Point(144, 143)
        Me.NumericUpDown48.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown48.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown48.Name = "NumericUpDown48"
        Me.NumericUpDown48.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown48.TabIndex = 60
        Me.NumericUpDown48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown48.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown49
        '
        Me.NumericUpDown49.Location = New System.Drawing.Point(144, 117)
        Me.NumericUpDown49.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown49.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown49.Name = "NumericUpDown49"
        Me.NumericUpDown49.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown49.TabIndex = 59
        Me.NumericUpDown49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown49.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown50
        '
        Me.NumericUpDown50.Location = New System.Drawing.Point(144, 91)
        Me.NumericUpDown50.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown50.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown50.Name = "NumericUpDown50"
        Me.NumericUpDown50.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown50.TabIndex = 58
        Me.NumericUpDown50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown50.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown51
        '
        Me.NumericUpDown51.Location = New System.Drawing.Point(144, 65)
        Me.NumericUpDown51.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown51.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown51.Name = "NumericUpDown51"
        Me.NumericUpDown51.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown51.TabIndex = 57
        Me.NumericUpDown51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown51.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label81.Location = New System.Drawing.Point(267, 68)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(77, 13)
        Me.Label81.TabIndex = 55
        Me.Label81.Text = "Shot Accuracy"
        '
        'NumericUpDown53
        '
        Me.NumericUpDown53.Location = New System.Drawing.Point(356, 67)
        Me.NumericUpDown53.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown53.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown53.Name = "NumericUpDown53"
        Me.NumericUpDown53.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown53.TabIndex = 28
        Me.NumericUpDown53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown53.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label82.Location = New System.Drawing.Point(267, 42)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(76, 13)
        Me.Label82.TabIndex = 53
        Me.Label82.Text = "L. Pass Speed"
        '
        'NumericUpDown54
        '
        Me.NumericUpDown54.Location = New System.Drawing.Point(356, 41)
        Me.NumericUpDown54.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown54.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown54.Name = "NumericUpDown54"
        Me.NumericUpDown54.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown54.TabIndex = 26
        Me.NumericUpDown54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown54.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label83.Location = New System.Drawing.Point(267, 356)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(57, 13)
        Me.Label83.TabIndex = 51
        Me.Label83.Text = "Teamwork"
        '
        'NumericUpDown55
        '
        Me.NumericUpDown55.Location = New System.Drawing.Point(356, 354)
        Me.NumericUpDown55.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown55.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown55.Name = "NumericUpDown55"
        Me.NumericUpDown55.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown55.TabIndex = 50
        Me.NumericUpDown55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown55.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label84.Location = New System.Drawing.Point(267, 330)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(49, 13)
        Me.Label84.TabIndex = 49
        Me.Label84.Text = "GK Skills"
        '
        'NumericUpDown56
        '
        Me.NumericUpDown56.Location = New System.Drawing.Point(356, 328)
        Me.NumericUpDown56.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown56.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown56.Name = "NumericUpDown56"
        Me.NumericUpDown56.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown56.TabIndex = 48
        Me.NumericUpDown56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown56.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label85.Location = New System.Drawing.Point(267, 304)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(49, 13)
        Me.Label85.TabIndex = 47
        Me.Label85.Text = "Mentality"
        '
        'NumericUpDown57
        '
        Me.NumericUpDown57.Location = New System.Drawing.Point(356, 302)
        Me.NumericUpDown57.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown57.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown57.Name = "NumericUpDown57"
        Me.NumericUpDown57.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown57.TabIndex = 46
        Me.NumericUpDown57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown57.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label86.Location = New System.Drawing.Point(6, 353)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(67, 13)
        Me.Label86.TabIndex = 45
        Me.Label86.Text = "L. Pass Acc."
        '
        'NumericUpDown58
        '
        Me.NumericUpDown58.Location = New System.Drawing.Point(89, 351)
        Me.NumericUpDown58.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown58.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown58.Name = "NumericUpDown58"
        Me.NumericUpDown58.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown58.TabIndex = 24
        Me.NumericUpDown58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown58.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label87.Location = New System.Drawing.Point(6, 327)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(77, 13)
        Me.Label87.TabIndex = 43
        Me.Label87.Text = "S. Pass Speed"
        '
        'NumericUpDown59
        '
        Me.NumericUpDown59.Location = New System.Drawing.Point(89, 325)
        Me.NumericUpDown59.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown59.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown59.Name = "NumericUpDown59"
        Me.NumericUpDown59.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown59.TabIndex = 22
        Me.NumericUpDown59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown59.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label88.Location = New System.Drawing.Point(6, 301)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(68, 13)
        Me.Label88.TabIndex = 41
        Me.Label88.Text = "S. Pass Acc."
        '
        'NumericUpDown60
        '
        Me.NumericUpDown60.Location = New System.Drawing.Point(89, 299)
        Me.NumericUpDown60.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown60.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown60.Name = "NumericUpDown60"
        Me.NumericUpDown60.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown60.TabIndex = 20
        Me.NumericUpDown60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown60.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label89.Location = New System.Drawing.Point(267, 278)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(59, 13)
        Me.Label89.TabIndex = 39
        Me.Label89.Text = "Aggression"
        '
        'NumericUpDown61
        '
        Me.NumericUpDown61.Location = New System.Drawing.Point(356, 276)
        Me.NumericUpDown61.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown61.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown61.Name = "NumericUpDown61"
        Me.NumericUpDown61.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown61.TabIndex = 44
        Me.NumericUpDown61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown61.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label90.Location = New System.Drawing.Point(267, 252)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(58, 13)
        Me.Label90.TabIndex = 37
        Me.Label90.Text = "Technique"
        '
        'NumericUpDown62
        '
        Me.NumericUpDown62.Location = New System.Drawing.Point(356, 250)
        Me.NumericUpDown62.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown62.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown62.Name = "NumericUpDown62"
        Me.NumericUpDown62.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown62.TabIndex = 42
        Me.NumericUpDown62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown62.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label91.Location = New System.Drawing.Point(267, 226)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(32, 13)
        Me.Label91.TabIndex = 35
        Me.Label91.Text = "Jump"
        '
        'NumericUpDown63
        '
        Me.NumericUpDown63.Location = New System.Drawing.Point(356, 224)
        Me.NumericUpDown63.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown63.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown63.Name = "NumericUpDown63"
        Me.NumericUpDown63.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown63.TabIndex = 40
        Me.NumericUpDown63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown63.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label92.Location = New System.Drawing.Point(267, 200)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(42, 13)
        Me.Label92.TabIndex = 33
        Me.Label92.Text = "Header"
        '
        'NumericUpDown64
        '
        Me.NumericUpDown64.Location = New System.Drawing.Point(356, 198)
        Me.NumericUpDown64.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown64.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown64.Name = "NumericUpDown64"
        Me.NumericUpDown64.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown64.TabIndex = 38
        Me.NumericUpDown64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown64.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label93.Location = New System.Drawing.Point(267, 174)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(43, 13)
        Me.Label93.TabIndex = 31
        Me.Label93.Text = "Swerve"
        '
        'NumericUpDown65
        '
        Me.NumericUpDown65.Location = New System.Drawing.Point(356, 172)
        Me.NumericUpDown65.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown65.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown65.Name = "NumericUpDown65"
        Me.NumericUpDown65.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown65.TabIndex = 36
        Me.NumericUpDown65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown65.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label94.Location = New System.Drawing.Point(267, 148)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(77, 13)
        Me.Label94.TabIndex = 29
        Me.Label94.Text = "Free Kick Acc."
        '
        'NumericUpDown66
        '
        Me.NumericUpDown66.Location = New System.Drawing.Point(356, 146)
        Me.NumericUpDown66.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown66.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown66.Name = "NumericUpDown66"
        Me.NumericUpDown66.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown66.TabIndex = 34
        Me.NumericUpDown66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown66.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label95.Location = New System.Drawing.Point(267, 122)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(83, 13)
        Me.Label95.TabIndex = 27
        Me.Label95.Text = "Shot Technique"
        '
        'NumericUpDown67
        '
        Me.NumericUpDown67.Location = New System.Drawing.Point(356, 120)
        Me.NumericUpDown67.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown67.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown67.Name = "NumericUpDown67"
        Me.NumericUpDown67.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown67.TabIndex = 32
        Me.NumericUpDown67.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown67.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label96.Location = New System.Drawing.Point(267, 96)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(62, 13)
        Me.Label96.TabIndex = 25
        Me.Label96.Text = "Shot Power"
        '
        'NumericUpDown68
        '
        Me.NumericUpDown68.Location = New System.Drawing.Point(356, 94)
        Me.NumericUpDown68.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown68.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown68.Name = "NumericUpDown68"
        Me.NumericUpDown68.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown68.TabIndex = 30
        Me.NumericUpDown68.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown68.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label97.Location = New System.Drawing.Point(6, 275)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(74, 13)
        Me.Label97.TabIndex = 19
        Me.Label97.Text = "Dribble Speed"
        '
        'NumericUpDown69
        '
        Me.NumericUpDown69.Location = New System.Drawing.Point(89, 273)
        Me.NumericUpDown69.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown69.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown69.Name = "NumericUpDown69"
        Me.NumericUpDown69.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown69.TabIndex = 18
        Me.NumericUpDown69.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown69.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label98.Location = New System.Drawing.Point(6, 249)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(65, 13)
        Me.Label98.TabIndex = 17
        Me.Label98.Text = "Dribble Acc."
        '
        'NumericUpDown70
        '
        Me.NumericUpDown70.Location = New System.Drawing.Point(89, 247)
        Me.NumericUpDown70.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown70.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown70.Name = "NumericUpDown70"
        Me.NumericUpDown70.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown70.TabIndex = 16
        Me.NumericUpDown70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown70.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label99.Location = New System.Drawing.Point(6, 223)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(34, 13)
        Me.Label99.TabIndex = 15
        Me.Label99.Text = "Agility"
        '
        'NumericUpDown71
        '
        Me.NumericUpDown71.Location = New System.Drawing.Point(89, 221)
        Me.NumericUpDown71.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown71.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown71.Name = "NumericUpDown71"
        Me.NumericUpDown71.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown71.TabIndex = 14
        Me.NumericUpDown71.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown71.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label100.Location = New System.Drawing.Point(6, 197)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(55, 13)
        Me.Label100.TabIndex = 13
        Me.Label100.Text = "Response"
        '
        'NumericUpDown72
        '
        Me.NumericUpDown72.Location = New System.Drawing.Point(89, 196)
        Me.NumericUpDown72.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown72.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown72.Name = "NumericUpDown72"
        Me.NumericUpDown72.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown72.TabIndex = 12
        Me.NumericUpDown72.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown72.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label101.Location = New System.Drawing.Point(6, 171)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(66, 13)
        Me.Label101.TabIndex = 11
        Me.Label101.Text = "Acceleration"
        '
        'NumericUpDown73
        '
        Me.NumericUpDown73.Location = New System.Drawing.Point(89, 169)
        Me.NumericUpDown73.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown73.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown73.Name = "NumericUpDown73"
        Me.NumericUpDown73.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown73.TabIndex = 10
        Me.NumericUpDown73.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown73.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label102.Location = New System.Drawing.Point(6, 145)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(60, 13)
        Me.Label102.TabIndex = 9
        Me.Label102.Text = "Top Speed"
        '
        'NumericUpDown74
        '
        Me.NumericUpDown74.Location = New System.Drawing.Point(89, 143)
        Me.NumericUpDown74.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown74.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown74.Name = "NumericUpDown74"
        Me.NumericUpDown74.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown74.TabIndex = 8
        Me.NumericUpDown74.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown74.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label103.Location = New System.Drawing.Point(6, 119)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(45, 13)
        Me.Label103.TabIndex = 7
        Me.Label103.Text = "Stamina"
        '
        'NumericUpDown75
        '
        Me.NumericUpDown75.Location = New System.Drawing.Point(89, 117)
        Me.NumericUpDown75.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown75.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown75.Name = "NumericUpDown75"
        Me.NumericUpDown75.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown75.TabIndex = 6
        Me.NumericUpDown75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown75.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label104.Location = New System.Drawing.Point(6, 93)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(73, 13)
        Me.Label104.TabIndex = 5
        Me.Label104.Text = "Body Balance"
        '
        'NumericUpDown76
        '
        Me.NumericUpDown76.Location = New System.Drawing.Point(89, 91)
        Me.NumericUpDown76.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown76.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown76.Name = "NumericUpDown76"
        Me.NumericUpDown76.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown76.TabIndex = 4
        Me.NumericUpDown76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown76.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label105.Location = New System.Drawing.Point(6, 67)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(48, 13)
        Me.Label105.TabIndex = 3
        Me.Label105.Text = "Defence"
        '
        'NumericUpDown77
        '
        Me.NumericUpDown77.Location = New System.Drawing.Point(89, 65)
        Me.NumericUpDown77.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown77.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown77.Name = "NumericUpDown77"
        Me.NumericUpDown77.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown77.TabIndex = 2
        Me.NumericUpDown77.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown77.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox11
        '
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
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox1.Location = New System.Drawing.Point(6, 182)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(67, 17)
        Me.CheckBox1.TabIndex = 73
        Me.CheckBox1.Text = "Chip Ball"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox2.Location = New System.Drawing.Point(6, 159)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(112, 17)
        Me.CheckBox2.TabIndex = 72
        Me.CheckBox2.Text = "Special-Step Over"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox3.Location = New System.Drawing.Point(6, 90)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(154, 17)
        Me.CheckBox3.TabIndex = 71
        Me.CheckBox3.Text = "Classical Marseille Roulette"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox4.Location = New System.Drawing.Point(6, 67)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(245, 17)
        Me.CheckBox4.TabIndex = 70
        Me.CheckBox4.Text = "Marseille Roulette (One-footed roulette) NEW !"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox5.Location = New System.Drawing.Point(6, 44)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(145, 17)
        Me.CheckBox5.TabIndex = 69
        Me.CheckBox5.Text = "Special Curling Chip-Shot"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox6.Location = New System.Drawing.Point(6, 21)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(78, 17)
        Me.CheckBox6.TabIndex = 68
        Me.CheckBox6.Text = "Cruyff Turn"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox7.Location = New System.Drawing.Point(6, 113)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(63, 17)
        Me.CheckBox7.TabIndex = 67
        Me.CheckBox7.Text = "Elastico"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox8.Location = New System.Drawing.Point(6, 136)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(162, 17)
        Me.CheckBox8.TabIndex = 66
        Me.CheckBox8.Text = "Cristiano Ronaldo Heel Dash"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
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
        '
        'Button1
        '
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
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Cyan
        Me.Button2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button2.Location = New System.Drawing.Point(63, 18)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(50, 23)
        Me.Button2.TabIndex = 32
        Me.Button2.Text = "-5%"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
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
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Lime
        Me.Button4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button4.Location = New System.Drawing.Point(119, 18)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(50, 23)
        Me.Button4.TabIndex = 31
        Me.Button4.Text = "-2%"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button5.Location = New System.Drawing.Point(231, 18)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(50, 23)
        Me.Button5.TabIndex = 29
        Me.Button5.Text = "+5%"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Yellow
        Me.Button6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button6.Location = New System.Drawing.Point(175, 18)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(50, 23)
        Me.Button6.TabIndex = 30
        Me.Button6.Text = "+2%"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'GroupBox13
        '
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
        '
        'Label107
        '
        Me.Label107.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label107.Location = New System.Drawing.Point(188, 525)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(20, 20)
        Me.Label107.TabIndex = 45
        '
        'Label108
        '
        Me.Label108.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label108.Location = New System.Drawing.Point(188, 504)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(20, 20)
        Me.Label108.TabIndex = 44
        '
        'Label109
        '
        Me.Label109.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label109.Location = New System.Drawing.Point(188, 481)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(20, 20)
        Me.Label109.TabIndex = 43
        '
        'Label110
        '
        Me.Label110.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label110.Location = New System.Drawing.Point(188, 456)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(20, 20)
        Me.Label110.TabIndex = 42
        '
        'Label111
        '
        Me.Label111.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label111.Location = New System.Drawing.Point(188, 435)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(20, 20)
        Me.Label111.TabIndex = 41
        '
        'Label112
        '
        Me.Label112.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label112.Location = New System.Drawing.Point(188, 410)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(20, 20)
        Me.Label112.TabIndex = 40
        '
        'Label113
        '
        Me.Label113.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label113.Location = New System.Drawing.Point(188, 387)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(20, 20)
        Me.Label113.TabIndex = 39
        '
        'Label114
        '
        Me.Label114.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label114.Location = New System.Drawing.Point(188, 368)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(20, 20)
        Me.Label114.TabIndex = 38
        '
        'Label115
        '
        Me.Label115.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label115.Location = New System.Drawing.Point(188, 343)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(20, 20)
        Me.Label115.TabIndex = 37
        '
        'Label116
        '
        Me.Label116.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label116.Location = New System.Drawing.Point(188, 320)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(20, 20)
        Me.Label116.TabIndex = 36
        '
        'Label117
        '
        Me.Label117.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label117.Location = New System.Drawing.Point(188, 295)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(20, 20)
        Me.Label117.TabIndex = 35
        '
        'Label118
        '
        Me.Label118.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label118.Location = New System.Drawing.Point(188, 274)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(20, 20)
        Me.Label118.TabIndex = 34
        '
        'Label119
        '
        Me.Label119.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label119.Location = New System.Drawing.Point(188, 249)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(20, 20)
        Me.Label119.TabIndex = 33
        '
        'Label120
        '
        Me.Label120.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label120.Location = New System.Drawing.Point(188, 226)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(20, 20)
        Me.Label120.TabIndex = 32
        '
        'Label121
        '
        Me.Label121.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label121.Location = New System.Drawing.Point(188, 201)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(20, 20)
        Me.Label121.TabIndex = 31
        '
        'Label122
        '
        Me.Label122.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label122.Location = New System.Drawing.Point(188, 180)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(20, 20)
        Me.Label122.TabIndex = 30
        '
        'Label123
        '
        Me.Label123.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label123.Location = New System.Drawing.Point(188, 155)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(20, 20)
        Me.Label123.TabIndex = 29
        '
        'Label124
        '
        Me.Label124.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label124.Location = New System.Drawing.Point(188, 132)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(20, 20)
        Me.Label124.TabIndex = 28
        '
        'Label125
        '
        Me.Label125.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label125.Location = New System.Drawing.Point(188, 107)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(20, 20)
        Me.Label125.TabIndex = 27
        '
        'Label126
        '
        Me.Label126.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label126.Location = New System.Drawing.Point(188, 86)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(20, 20)
        Me.Label126.TabIndex = 26
        '
        'Label127
        '
        Me.Label127.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label127.Location = New System.Drawing.Point(188, 61)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(20, 20)
        Me.Label127.TabIndex = 25
        '
        'Label128
        '
        Me.Label128.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label128.Location = New System.Drawing.Point(188, 38)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(20, 20)
        Me.Label128.TabIndex = 24
        '
        'Label129
        '
        Me.Label129.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label129.Location = New System.Drawing.Point(188, 14)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(20, 20)
        Me.Label129.TabIndex = 23
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox9.Location = New System.Drawing.Point(7, 524)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(83, 17)
        Me.CheckBox9.TabIndex = 22
        Me.CheckBox9.Text = "Long Throw"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox10.Location = New System.Drawing.Point(7, 501)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(96, 17)
        Me.CheckBox10.TabIndex = 21
        Me.CheckBox10.Text = "1 on 1 Stopper"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox11.Location = New System.Drawing.Point(7, 478)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(101, 17)
        Me.CheckBox11.TabIndex = 20
        Me.CheckBox11.Text = "Penalty Stopper"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox12.Location = New System.Drawing.Point(7, 455)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(76, 17)
        Me.CheckBox12.TabIndex = 19
        Me.CheckBox12.Text = "DF Control"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox13.Location = New System.Drawing.Point(7, 432)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(68, 17)
        Me.CheckBox13.TabIndex = 18
        Me.CheckBox13.Text = "Covering"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox14.Location = New System.Drawing.Point(7, 410)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox14.TabIndex = 17
        Me.CheckBox14.Text = "Sliding Tackle"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox15.Location = New System.Drawing.Point(7, 386)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(64, 17)
        Me.CheckBox15.TabIndex = 16
        Me.CheckBox15.Text = "Marking"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox16.Location = New System.Drawing.Point(7, 363)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(124, 17)
        Me.CheckBox16.TabIndex = 15
        Me.CheckBox16.Text = "Outside off The Boot"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox17.Location = New System.Drawing.Point(7, 340)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(106, 17)
        Me.CheckBox17.TabIndex = 14
        Me.CheckBox17.Text = "One Touch Pass"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox18.Location = New System.Drawing.Point(7, 317)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(69, 17)
        Me.CheckBox18.TabIndex = 13
        Me.CheckBox18.Text = "Penalties"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox19.Location = New System.Drawing.Point(7, 294)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(57, 17)
        Me.CheckBox19.TabIndex = 12
        Me.CheckBox19.Text = "Centre"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'CheckBox20
        '
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox20.Location = New System.Drawing.Point(7, 271)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(47, 17)
        Me.CheckBox20.TabIndex = 11
        Me.CheckBox20.Text = "Side"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'CheckBox21
        '
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox21.Location = New System.Drawing.Point(7, 248)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(139, 17)
        Me.CheckBox21.TabIndex = 10
        Me.CheckBox21.Text = "Shooting From Distance"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'CheckBox22
        '
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox22.Location = New System.Drawing.Point(7, 225)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(100, 17)
        Me.CheckBox22.TabIndex = 9
        Me.CheckBox22.Text = "DF Positionning"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'CheckBox23
        '
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox23.Location = New System.Drawing.Point(7, 202)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(79, 17)
        Me.CheckBox23.TabIndex = 8
        Me.CheckBox23.Text = "Post Player"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'CheckBox24
        '
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox24.Location = New System.Drawing.Point(7, 179)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(95, 17)
        Me.CheckBox24.TabIndex = 7
        Me.CheckBox24.Text = "1 on 1 Scoring"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'CheckBox25
        '
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox25.Location = New System.Drawing.Point(7, 156)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(62, 17)
        Me.CheckBox25.TabIndex = 6
        Me.CheckBox25.Text = "Scoring"
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'CheckBox26
        '
        Me.CheckBox26.AutoSize = True
        Me.CheckBox26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox26.Location = New System.Drawing.Point(7, 133)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(63, 17)
        Me.CheckBox26.TabIndex = 5
        Me.CheckBox26.Text = "Passing"
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'CheckBox27
        '
        Me.CheckBox27.AutoSize = True
        Me.CheckBox27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox27.Location = New System.Drawing.Point(7, 110)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(80, 17)
        Me.CheckBox27.TabIndex = 4
        Me.CheckBox27.Text = "Playmaking"
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'CheckBox28
        '
        Me.CheckBox28.AutoSize = True
        Me.CheckBox28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox28.Location = New System.Drawing.Point(7, 87)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(69, 17)
        Me.CheckBox28.TabIndex = 3
        Me.CheckBox28.Text = "Reaction"
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'CheckBox29
        '
        Me.CheckBox29.AutoSize = True
        Me.CheckBox29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox29.Location = New System.Drawing.Point(7, 64)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(83, 17)
        Me.CheckBox29.TabIndex = 2
        Me.CheckBox29.Text = "Positionning"
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'CheckBox30
        '
        Me.CheckBox30.AutoSize = True
        Me.CheckBox30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox30.Location = New System.Drawing.Point(7, 41)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(108, 17)
        Me.CheckBox30.TabIndex = 1
        Me.CheckBox30.Text = "Tactical Dribbling"
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'CheckBox31
        '
        Me.CheckBox31.AutoSize = True
        Me.CheckBox31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox31.Location = New System.Drawing.Point(7, 18)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(67, 17)
        Me.CheckBox31.TabIndex = 0
        Me.CheckBox31.Text = "Dribbling"
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.kitFrance
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.Location = New System.Drawing.Point(782, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(164, 384)
        Me.PictureBox1.TabIndex = 74
        Me.PictureBox1.TabStop = False
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ShowAlways = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Tips"
        '
        'listViewEx1
        '
        Me.listViewEx1.AllowColumnReorder = True
        Me.listViewEx1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.listViewEx1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader50, Me.ColumnHeader40, Me.ColumnHeader41, Me.ColumnHeader42, Me.ColumnHeader43, Me.ColumnHeader44, Me.ColumnHeader45})
        Me.listViewEx1.ContextMenuStrip = Me.ContextMenuStrip_Teams_Manager
        Me.listViewEx1.DoubleClickActivation = True
        Me.listViewEx1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.listViewEx1.FullRowSelect = True
        Me.listViewEx1.GridLines = True
        Me.listViewEx1.Location = New System.Drawing.Point(4, 71)
        Me.listViewEx1.Name = "listViewEx1"
        Me.listViewEx1.Size = New System.Drawing.Size(980, 622)
        Me.listViewEx1.TabIndex = 119
        Me.ToolTip1.SetToolTip(Me.listViewEx1, "- Double click on a Cell to edit it.")
        Me.listViewEx1.UseCompatibleStateImageBehavior = False
        Me.listViewEx1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader50
        '
        Me.ColumnHeader50.Tag = "number"
        Me.ColumnHeader50.Text = "Index"
        Me.ColumnHeader50.Width = 47
        '
        'ColumnHeader40
        '
        Me.ColumnHeader40.Tag = "number"
        Me.ColumnHeader40.Text = "ID"
        Me.ColumnHeader40.Width = 46
        '
        'ColumnHeader41
        '
        Me.ColumnHeader41.Tag = "string"
        Me.ColumnHeader41.Text = "Team"
        Me.ColumnHeader41.Width = 268
        '
        'ColumnHeader42
        '
        Me.ColumnHeader42.Text = "Country"
        Me.ColumnHeader42.Width = 197
        '
        'ColumnHeader43
        '
        Me.ColumnHeader43.Text = "Continent"
        Me.ColumnHeader43.Width = 165
        '
        'ColumnHeader44
        '
        Me.ColumnHeader44.Text = "License"
        Me.ColumnHeader44.Width = 144
        '
        'ColumnHeader45
        '
        Me.ColumnHeader45.Tag = "number"
        Me.ColumnHeader45.Text = "Rank"
        Me.ColumnHeader45.Width = 86
        '
        'ContextMenuStrip_Teams_Manager
        '
        Me.ContextMenuStrip_Teams_Manager.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExportToCSVFileToolStripMenuItem, Me.ImportCSVFileToolStripMenuItem})
        Me.ContextMenuStrip_Teams_Manager.Name = "ContextMenuStrip_Teams_Manager"
        Me.ContextMenuStrip_Teams_Manager.Size = New System.Drawing.Size(251, 48)
        '
        'ExportToCSVFileToolStripMenuItem
        '
        Me.ExportToCSVFileToolStripMenuItem.Image = My.Resources.Resources.ExportCSV
        Me.ExportToCSVFileToolStripMenuItem.Name = "ExportToCSVFileToolStripMenuItem"
        Me.ExportToCSVFileToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.ExportToCSVFileToolStripMenuItem.Text = "Export to Teams_Manager.csv file"
        '
        'ImportCSVFileToolStripMenuItem
        '
        Me.ImportCSVFileToolStripMenuItem.Image = My.Resources.Resources.ImportCSV
        Me.ImportCSVFileToolStripMenuItem.Name = "ImportCSVFileToolStripMenuItem"
        Me.ImportCSVFileToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.ImportCSVFileToolStripMenuItem.Text = "Import Teams_Manager.csv file"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel1.Location = New System.Drawing.Point(720, 53)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(129, 13)
        Me.LinkLabel1.TabIndex = 17
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Uefa Clubs Ranking 2010"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel2.Location = New System.Drawing.Point(855, 53)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(129, 13)
        Me.LinkLabel2.TabIndex = 18
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Uefa Clubs Ranking 2011"
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.FileName = "OpenFileDialog2"
        '
        'TextBoxRank_11
        '
        Me.TextBoxRank_11.Location = New System.Drawing.Point(351, 295)
        Me.TextBoxRank_11.Name = "TextBoxRank_11"
        Me.TextBoxRank_11.Size = New System.Drawing.Size(142, 20)
        Me.TextBoxRank_11.TabIndex = 128
        Me.TextBoxRank_11.Visible = False
        '
        'TextBoxTeam_11
        '
        Me.TextBoxTeam_11.Location = New System.Drawing.Point(351, 322)
        Me.TextBoxTeam_11.Name = "TextBoxTeam_11"
        Me.TextBoxTeam_11.Size = New System.Drawing.Size(142, 20)
        Me.TextBoxTeam_11.TabIndex = 127
        Me.TextBoxTeam_11.Visible = False
        '
        'TextBoxID_11
        '
        Me.TextBoxID_11.Location = New System.Drawing.Point(351, 349)
        Me.TextBoxID_11.Name = "TextBoxID_11"
        Me.TextBoxID_11.Size = New System.Drawing.Size(142, 20)
        Me.TextBoxID_11.TabIndex = 126
        Me.TextBoxID_11.Visible = False
        '
        'TextBoxIndex_11
        '
        Me.TextBoxIndex_11.Location = New System.Drawing.Point(351, 376)
        Me.TextBoxIndex_11.Name = "TextBoxIndex_11"
        Me.TextBoxIndex_11.Size = New System.Drawing.Size(142, 20)
        Me.TextBoxIndex_11.TabIndex = 122
        Me.TextBoxIndex_11.Visible = False
        '
        'ComboBoxCountry
        '
        Me.ComboBoxCountry.FormattingEnabled = True
        Me.ComboBoxCountry.Location = New System.Drawing.Point(499, 375)
        Me.ComboBoxCountry.MaxDropDownItems = 30
        Me.ComboBoxCountry.Name = "ComboBoxCountry"
        Me.ComboBoxCountry.Size = New System.Drawing.Size(146, 21)
        Me.ComboBoxCountry.TabIndex = 124
        Me.ComboBoxCountry.Visible = False
        '
        'ComboBoxLicense
        '
        Me.ComboBoxLicense.FormattingEnabled = True
        Me.ComboBoxLicense.Items.AddRange(New Object() {"Unlicensed Nation", "Licensed Nation", "Unlicensed Club", "Licensed Club", "Licensed Classic", "Licensed Imaginary"})
        Me.ComboBoxLicense.Location = New System.Drawing.Point(499, 402)
        Me.ComboBoxLicense.MaxDropDownItems = 15
        Me.ComboBoxLicense.Name = "ComboBoxLicense"
        Me.ComboBoxLicense.Size = New System.Drawing.Size(146, 21)
        Me.ComboBoxLicense.TabIndex = 125
        Me.ComboBoxLicense.Visible = False
        '
        'ComboBoxContinent
        '
        Me.ComboBoxContinent.FormattingEnabled = True
        Me.ComboBoxContinent.Items.AddRange(New Object() {"Europe", "Middle Est Europe", "Africa", "North America", "South America", "Oceania", "Middle Est Asia", "Asia", "Imaginary", "Classic Europe", "Classic America"})
        Me.ComboBoxContinent.Location = New System.Drawing.Point(351, 402)
        Me.ComboBoxContinent.MaxDropDownItems = 15
        Me.ComboBoxContinent.Name = "ComboBoxContinent"
        Me.ComboBoxContinent.Size = New System.Drawing.Size(142, 21)
        Me.ComboBoxContinent.TabIndex = 123
        Me.ComboBoxContinent.Visible = False
        '
        'DB_Teams_Manager_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(996, 718)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.TextBoxRank_11)
        Me.Controls.Add(Me.TextBoxTeam_11)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.TextBoxID_11)
        Me.Controls.Add(Me.TextBoxIndex_11)
        Me.Controls.Add(Me.ComboBoxCountry)
        Me.Controls.Add(Me.ComboBoxLicense)
        Me.Controls.Add(Me.ComboBoxContinent)
        Me.Controls.Add(Me.listViewEx1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "DB_Teams_Manager_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "P.E.E.S. | Teams Manager"
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.NumericUpDown39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown40, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.NumericUpDown41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown77, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip_Teams_Manager.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
