Partial Class ML_Editor
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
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

    ''' <summary>
    ''' Items of the byte-valued kit combos: the text of each item is its index, so SelectedIndex
    ''' is the value read from the file. The location combos end with "N/A" at 254, the location
    ''' written for a slot that uses neither list.
    ''' </summary>
    Private Shared ReadOnly Byte_Values() As Object = Enumerable.Range(0, 256).Select(Function(i) CObj(CStr(i))).ToArray()
    Private Shared ReadOnly Kit_Locations() As Object = Enumerable.Range(0, 254).Select(Function(i) CObj(CStr(i))).Concat({"N/A"}).ToArray()

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label976 = New System.Windows.Forms.Label()
        Me.TextBox223 = New System.Windows.Forms.TextBox()
        Me.TextBox224 = New System.Windows.Forms.TextBox()
        Me.ComboBoxGKH_cv0f = New System.Windows.Forms.ComboBox()
        Me.Label977 = New System.Windows.Forms.Label()
        Me.PictureBoxGKHomeColorML = New System.Windows.Forms.PictureBox()
        Me.TextBox225 = New System.Windows.Forms.TextBox()
        Me.TextBox226 = New System.Windows.Forms.TextBox()
        Me.Label978 = New System.Windows.Forms.Label()
        Me.Label979 = New System.Windows.Forms.Label()
        Me.Label980 = New System.Windows.Forms.Label()
        Me.Label981 = New System.Windows.Forms.Label()
        Me.Label982 = New System.Windows.Forms.Label()
        Me.Label983 = New System.Windows.Forms.Label()
        Me.Label984 = New System.Windows.Forms.Label()
        Me.Label985 = New System.Windows.Forms.Label()
        Me.Label986 = New System.Windows.Forms.Label()
        Me.ComboBoxGKH_cv06 = New System.Windows.Forms.ComboBox()
        Me.ComboBox92 = New System.Windows.Forms.ComboBox()
        Me.ComboBox93 = New System.Windows.Forms.ComboBox()
        Me.ComboBox94 = New System.Windows.Forms.ComboBox()
        Me.ComboBox95 = New System.Windows.Forms.ComboBox()
        Me.ComboBox96 = New System.Windows.Forms.ComboBox()
        Me.ComboBox97 = New System.Windows.Forms.ComboBox()
        Me.ComboBox98 = New System.Windows.Forms.ComboBox()
        Me.Label987 = New System.Windows.Forms.Label()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripBtnOpen = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripBtnSave = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ImageListTab = New System.Windows.Forms.ImageList(Me.components)
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.TextBoxMLName = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.NumericUpDown27 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown28 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown29 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown30 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown31 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown32 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown33 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown34 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown35 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown36 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown37 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown38 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown39 = New System.Windows.Forms.NumericUpDown()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.NumericUpDown40 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown41 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown42 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown43 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown44 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown45 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown46 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown47 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown48 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown49 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown50 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown51 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown52 = New System.Windows.Forms.NumericUpDown()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.NumericUpDown53 = New System.Windows.Forms.NumericUpDown()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.NumericUpDown54 = New System.Windows.Forms.NumericUpDown()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.NumericUpDown55 = New System.Windows.Forms.NumericUpDown()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.NumericUpDown56 = New System.Windows.Forms.NumericUpDown()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.NumericUpDown57 = New System.Windows.Forms.NumericUpDown()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.NumericUpDown58 = New System.Windows.Forms.NumericUpDown()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.NumericUpDown59 = New System.Windows.Forms.NumericUpDown()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.NumericUpDown60 = New System.Windows.Forms.NumericUpDown()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.NumericUpDown61 = New System.Windows.Forms.NumericUpDown()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.NumericUpDown62 = New System.Windows.Forms.NumericUpDown()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.NumericUpDown63 = New System.Windows.Forms.NumericUpDown()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.NumericUpDown64 = New System.Windows.Forms.NumericUpDown()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.NumericUpDown65 = New System.Windows.Forms.NumericUpDown()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.NumericUpDown66 = New System.Windows.Forms.NumericUpDown()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.NumericUpDown67 = New System.Windows.Forms.NumericUpDown()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.NumericUpDown68 = New System.Windows.Forms.NumericUpDown()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.NumericUpDown69 = New System.Windows.Forms.NumericUpDown()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.NumericUpDown70 = New System.Windows.Forms.NumericUpDown()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.NumericUpDown71 = New System.Windows.Forms.NumericUpDown()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.NumericUpDown72 = New System.Windows.Forms.NumericUpDown()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.NumericUpDown73 = New System.Windows.Forms.NumericUpDown()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.NumericUpDown74 = New System.Windows.Forms.NumericUpDown()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.NumericUpDown75 = New System.Windows.Forms.NumericUpDown()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.NumericUpDown76 = New System.Windows.Forms.NumericUpDown()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.NumericUpDown77 = New System.Windows.Forms.NumericUpDown()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.NumericUpDown78 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.CheckBox21 = New System.Windows.Forms.CheckBox()
        Me.CheckBox22 = New System.Windows.Forms.CheckBox()
        Me.CheckBox23 = New System.Windows.Forms.CheckBox()
        Me.CheckBox24 = New System.Windows.Forms.CheckBox()
        Me.CheckBox25 = New System.Windows.Forms.CheckBox()
        Me.CheckBox26 = New System.Windows.Forms.CheckBox()
        Me.CheckBox27 = New System.Windows.Forms.CheckBox()
        Me.CheckBox28 = New System.Windows.Forms.CheckBox()
        Me.CheckBox29 = New System.Windows.Forms.CheckBox()
        Me.CheckBox30 = New System.Windows.Forms.CheckBox()
        Me.CheckBox31 = New System.Windows.Forms.CheckBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TabControl12 = New System.Windows.Forms.TabControl()
        Me.TabPage64 = New System.Windows.Forms.TabPage()
        Me.GroupBox179 = New System.Windows.Forms.GroupBox()
        Me.GroupBox167 = New System.Windows.Forms.GroupBox()
        Me.Label875 = New System.Windows.Forms.Label()
        Me.ComboBoxLogoML = New System.Windows.Forms.ComboBox()
        Me.TextBox188 = New System.Windows.Forms.TextBox()
        Me.ComboBoxChantsML = New System.Windows.Forms.ComboBox()
        Me.Label876 = New System.Windows.Forms.Label()
        Me.PictureBoxLogo64ML = New System.Windows.Forms.PictureBox()
        Me.PictureBoxLogo128ML = New System.Windows.Forms.PictureBox()
        Me.Label878 = New System.Windows.Forms.Label()
        Me.Label879 = New System.Windows.Forms.Label()
        Me.Label880 = New System.Windows.Forms.Label()
        Me.Label881 = New System.Windows.Forms.Label()
        Me.TextBoxMLTeamAbrev = New System.Windows.Forms.TextBox()
        Me.TextBoxMLTeamName = New System.Windows.Forms.TextBox()
        Me.GroupBox166 = New System.Windows.Forms.GroupBox()
        Me.Label873 = New System.Windows.Forms.Label()
        Me.ComboBoxStadeML = New System.Windows.Forms.ComboBox()
        Me.PictureBoxStadeML = New System.Windows.Forms.PictureBox()
        Me.GroupBox178 = New System.Windows.Forms.GroupBox()
        Me.TextBoxML_Fixture = New System.Windows.Forms.TextBox()
        Me.Label995 = New System.Windows.Forms.Label()
        Me.TextBoxML_Week = New System.Windows.Forms.TextBox()
        Me.Label994 = New System.Windows.Forms.Label()
        Me.TextBoxML_Division = New System.Windows.Forms.TextBox()
        Me.Label993 = New System.Windows.Forms.Label()
        Me.TextBoxML_League = New System.Windows.Forms.TextBox()
        Me.Label992 = New System.Windows.Forms.Label()
        Me.TextBoxML_Season = New System.Windows.Forms.TextBox()
        Me.Label874 = New System.Windows.Forms.Label()
        Me.GroupBox171 = New System.Windows.Forms.GroupBox()
        Me.NUDMLMoney = New System.Windows.Forms.NumericUpDown()
        Me.Label935 = New System.Windows.Forms.Label()
        Me.TabPage65 = New System.Windows.Forms.TabPage()
        Me.ButtonSavekitsML = New System.Windows.Forms.Button()
        Me.GroupBox172 = New System.Windows.Forms.GroupBox()
        Me.Label936 = New System.Windows.Forms.Label()
        Me.Label937 = New System.Windows.Forms.Label()
        Me.TextBox197 = New System.Windows.Forms.TextBox()
        Me.TextBox198 = New System.Windows.Forms.TextBox()
        Me.ComboBox63 = New System.Windows.Forms.ComboBox()
        Me.Label938 = New System.Windows.Forms.Label()
        Me.PictureBoxPlAwayColorML = New System.Windows.Forms.PictureBox()
        Me.TextBox213 = New System.Windows.Forms.TextBox()
        Me.TextBox214 = New System.Windows.Forms.TextBox()
        Me.Label939 = New System.Windows.Forms.Label()
        Me.Label940 = New System.Windows.Forms.Label()
        Me.Label941 = New System.Windows.Forms.Label()
        Me.Label942 = New System.Windows.Forms.Label()
        Me.Label943 = New System.Windows.Forms.Label()
        Me.Label944 = New System.Windows.Forms.Label()
        Me.Label945 = New System.Windows.Forms.Label()
        Me.Label946 = New System.Windows.Forms.Label()
        Me.Label947 = New System.Windows.Forms.Label()
        Me.ComboBox64 = New System.Windows.Forms.ComboBox()
        Me.ComboBox65 = New System.Windows.Forms.ComboBox()
        Me.ComboBox66 = New System.Windows.Forms.ComboBox()
        Me.ComboBox67 = New System.Windows.Forms.ComboBox()
        Me.ComboBox68 = New System.Windows.Forms.ComboBox()
        Me.ComboBox69 = New System.Windows.Forms.ComboBox()
        Me.ComboBox70 = New System.Windows.Forms.ComboBox()
        Me.ComboBox71 = New System.Windows.Forms.ComboBox()
        Me.Label948 = New System.Windows.Forms.Label()
        Me.GroupBox173 = New System.Windows.Forms.GroupBox()
        Me.Label949 = New System.Windows.Forms.Label()
        Me.Label950 = New System.Windows.Forms.Label()
        Me.TextBox215 = New System.Windows.Forms.TextBox()
        Me.TextBox216 = New System.Windows.Forms.TextBox()
        Me.ComboBox72 = New System.Windows.Forms.ComboBox()
        Me.Label951 = New System.Windows.Forms.Label()
        Me.PictureBoxGKAwayColorML = New System.Windows.Forms.PictureBox()
        Me.TextBox217 = New System.Windows.Forms.TextBox()
        Me.TextBox218 = New System.Windows.Forms.TextBox()
        Me.Label952 = New System.Windows.Forms.Label()
        Me.Label953 = New System.Windows.Forms.Label()
        Me.Label954 = New System.Windows.Forms.Label()
        Me.Label955 = New System.Windows.Forms.Label()
        Me.Label956 = New System.Windows.Forms.Label()
        Me.Label957 = New System.Windows.Forms.Label()
        Me.Label958 = New System.Windows.Forms.Label()
        Me.Label959 = New System.Windows.Forms.Label()
        Me.Label960 = New System.Windows.Forms.Label()
        Me.ComboBox73 = New System.Windows.Forms.ComboBox()
        Me.ComboBox74 = New System.Windows.Forms.ComboBox()
        Me.ComboBox75 = New System.Windows.Forms.ComboBox()
        Me.ComboBox76 = New System.Windows.Forms.ComboBox()
        Me.ComboBox77 = New System.Windows.Forms.ComboBox()
        Me.ComboBox78 = New System.Windows.Forms.ComboBox()
        Me.ComboBox79 = New System.Windows.Forms.ComboBox()
        Me.ComboBox80 = New System.Windows.Forms.ComboBox()
        Me.Label961 = New System.Windows.Forms.Label()
        Me.GroupBox174 = New System.Windows.Forms.GroupBox()
        Me.Label962 = New System.Windows.Forms.Label()
        Me.Label963 = New System.Windows.Forms.Label()
        Me.TextBox219 = New System.Windows.Forms.TextBox()
        Me.TextBox220 = New System.Windows.Forms.TextBox()
        Me.ComboBoxPLH_cv0f = New System.Windows.Forms.ComboBox()
        Me.Label964 = New System.Windows.Forms.Label()
        Me.PictureBoxPlHomeColorML = New System.Windows.Forms.PictureBox()
        Me.TextBox221 = New System.Windows.Forms.TextBox()
        Me.TextBox222 = New System.Windows.Forms.TextBox()
        Me.Label965 = New System.Windows.Forms.Label()
        Me.Label966 = New System.Windows.Forms.Label()
        Me.Label967 = New System.Windows.Forms.Label()
        Me.Label968 = New System.Windows.Forms.Label()
        Me.Label969 = New System.Windows.Forms.Label()
        Me.Label970 = New System.Windows.Forms.Label()
        Me.Label971 = New System.Windows.Forms.Label()
        Me.Label972 = New System.Windows.Forms.Label()
        Me.Label973 = New System.Windows.Forms.Label()
        Me.ComboBoxPLH_cv06 = New System.Windows.Forms.ComboBox()
        Me.ComboBox83 = New System.Windows.Forms.ComboBox()
        Me.ComboBox84 = New System.Windows.Forms.ComboBox()
        Me.ComboBox85 = New System.Windows.Forms.ComboBox()
        Me.ComboBox86 = New System.Windows.Forms.ComboBox()
        Me.ComboBox87 = New System.Windows.Forms.ComboBox()
        Me.ComboBox88 = New System.Windows.Forms.ComboBox()
        Me.ComboBox89 = New System.Windows.Forms.ComboBox()
        Me.Label974 = New System.Windows.Forms.Label()
        Me.GroupBox175 = New System.Windows.Forms.GroupBox()
        Me.Label975 = New System.Windows.Forms.Label()
        CType(Me.PictureBoxGKHomeColorML, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.NumericUpDown39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown40, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.NumericUpDown52, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.NumericUpDown78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxLogo64ML, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxLogo128ML, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxStadeML, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDMLMoney, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxPlAwayColorML, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxGKAwayColorML, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxPlHomeColorML, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.Label976.Location = New System.Drawing.Point(6, 47)
        Me.Label976.Name = "Label976"
        Me.Label976.Size = New System.Drawing.Size(64, 15)
        Me.Label976.Text = "cv0f files"
        Me.TextBox223.Location = New System.Drawing.Point(138, 44)
        Me.TextBox223.Name = "TextBox223"
        Me.TextBox223.Size = New System.Drawing.Size(50, 20)
        Me.TextBox224.Location = New System.Drawing.Point(85, 44)
        Me.TextBox224.Name = "TextBox224"
        Me.TextBox224.Size = New System.Drawing.Size(50, 20)
        Me.ComboBoxGKH_cv0f.Location = New System.Drawing.Point(85, 19)
        Me.ComboBoxGKH_cv0f.Name = "ComboBoxGKH_cv0f"
        Me.ComboBoxGKH_cv0f.Size = New System.Drawing.Size(70, 21)
        Me.ComboBoxGKH_cv0f.Items.AddRange(Kit_Locations)
        Me.Label977.Location = New System.Drawing.Point(6, 120)
        Me.Label977.Name = "Label977"
        Me.Label977.Size = New System.Drawing.Size(40, 15)
        Me.Label977.Text = "Colour"
        Me.PictureBoxGKHomeColorML.Location = New System.Drawing.Point(85, 117)
        Me.PictureBoxGKHomeColorML.Name = "PictureBoxGKHomeColorML"
        Me.PictureBoxGKHomeColorML.Size = New System.Drawing.Size(50, 20)
        Me.PictureBoxGKHomeColorML.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxGKHomeColorML.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox225.Location = New System.Drawing.Point(138, 93)
        Me.TextBox225.Name = "TextBox225"
        Me.TextBox225.Size = New System.Drawing.Size(50, 20)
        Me.TextBox226.Location = New System.Drawing.Point(85, 93)
        Me.TextBox226.Name = "TextBox226"
        Me.TextBox226.Size = New System.Drawing.Size(50, 20)
        Me.Label978.Location = New System.Drawing.Point(6, 71)
        Me.Label978.Name = "Label978"
        Me.Label978.Size = New System.Drawing.Size(52, 15)
        Me.Label978.Text = "cv06 kit"
        Me.Label979.Location = New System.Drawing.Point(6, 96)
        Me.Label979.Name = "Label979"
        Me.Label979.Size = New System.Drawing.Size(64, 15)
        Me.Label979.Text = "cv06 files"
        Me.Label980.Location = New System.Drawing.Point(6, 163)
        Me.Label980.Name = "Label980"
        Me.Label980.Size = New System.Drawing.Size(52, 15)
        Me.Label980.Text = "3D Model"
        Me.Label981.Location = New System.Drawing.Point(6, 188)
        Me.Label981.Name = "Label981"
        Me.Label981.Size = New System.Drawing.Size(40, 15)
        Me.Label981.Text = "Collar"
        Me.Label982.Location = New System.Drawing.Point(6, 213)
        Me.Label982.Name = "Label982"
        Me.Label982.Size = New System.Drawing.Size(28, 15)
        Me.Label982.Text = "Flag"
        Me.Label983.Location = New System.Drawing.Point(6, 238)
        Me.Label983.Name = "Label983"
        Me.Label983.Size = New System.Drawing.Size(58, 15)
        Me.Label983.Text = "Back Name"
        Me.Label984.Location = New System.Drawing.Point(6, 263)
        Me.Label984.Name = "Label984"
        Me.Label984.Size = New System.Drawing.Size(64, 15)
        Me.Label984.Text = "Name Shape"
        Me.Label985.Location = New System.Drawing.Point(6, 288)
        Me.Label985.Name = "Label985"
        Me.Label985.Size = New System.Drawing.Size(76, 15)
        Me.Label985.Text = "Short Number"
        Me.Label986.Location = New System.Drawing.Point(6, 313)
        Me.Label986.Name = "Label986"
        Me.Label986.Size = New System.Drawing.Size(76, 15)
        Me.Label986.Text = "Front Number"
        Me.ComboBoxGKH_cv06.Location = New System.Drawing.Point(85, 68)
        Me.ComboBoxGKH_cv06.Name = "ComboBoxGKH_cv06"
        Me.ComboBoxGKH_cv06.Size = New System.Drawing.Size(70, 21)
        Me.ComboBoxGKH_cv06.Items.AddRange(Kit_Locations)
        Me.ComboBox92.Location = New System.Drawing.Point(85, 310)
        Me.ComboBox92.Name = "ComboBox92"
        Me.ComboBox92.Size = New System.Drawing.Size(70, 21)
        Me.ComboBox92.Items.AddRange(Byte_Values)
        Me.ComboBox93.Location = New System.Drawing.Point(85, 285)
        Me.ComboBox93.Name = "ComboBox93"
        Me.ComboBox93.Size = New System.Drawing.Size(70, 21)
        Me.ComboBox93.Items.AddRange(Byte_Values)
        Me.ComboBox94.Location = New System.Drawing.Point(85, 260)
        Me.ComboBox94.Name = "ComboBox94"
        Me.ComboBox94.Size = New System.Drawing.Size(70, 21)
        Me.ComboBox94.Items.AddRange(Byte_Values)
        Me.ComboBox95.Location = New System.Drawing.Point(85, 235)
        Me.ComboBox95.Name = "ComboBox95"
        Me.ComboBox95.Size = New System.Drawing.Size(70, 21)
        Me.ComboBox95.Items.AddRange(Byte_Values)
        Me.ComboBox96.Location = New System.Drawing.Point(85, 210)
        Me.ComboBox96.Name = "ComboBox96"
        Me.ComboBox96.Size = New System.Drawing.Size(70, 21)
        Me.ComboBox96.Items.AddRange(Byte_Values)
        Me.ComboBox97.Location = New System.Drawing.Point(85, 185)
        Me.ComboBox97.Name = "ComboBox97"
        Me.ComboBox97.Size = New System.Drawing.Size(70, 21)
        Me.ComboBox97.Items.AddRange(Byte_Values)
        Me.ComboBox98.Location = New System.Drawing.Point(85, 160)
        Me.ComboBox98.Name = "ComboBox98"
        Me.ComboBox98.Size = New System.Drawing.Size(70, 21)
        Me.ComboBox98.Items.AddRange(Byte_Values)
        Me.Label987.Location = New System.Drawing.Point(6, 144)
        Me.Label987.Name = "Label987"
        Me.Label987.Size = New System.Drawing.Size(80, 15)
        Me.Label987.Text = "Shape"
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.ToolsMenu, Me.HelpMenu})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(1207, 24)
        Me.MenuStrip.Text = "MenuStrip"
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.ToolStripSeparator1, Me.SaveToolStripMenuItem, Me.ToolStripSeparator4, Me.ExitToolStripMenuItem})
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Text = "&File"
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Text = "&Open"
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Text = "&Save"
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Text = "E&xit"
        Me.ToolsMenu.Name = "ToolsMenu"
        Me.ToolsMenu.Text = "&Tools"
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.Text = "&Help"
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Text = "&About..."
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 827)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1207, 22)
        Me.StatusStrip1.Text = "StatusStrip1"
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripBtnOpen, Me.ToolStripSeparator2, Me.ToolStripBtnSave, Me.ToolStripSeparator3})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1207, 25)
        Me.ToolStrip1.Text = "ToolStrip1"
        Me.ToolStripBtnOpen.Name = "ToolStripBtnOpen"
        Me.ToolStripBtnOpen.Text = "Open"
        Me.ToolStripBtnOpen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripBtnSave.Name = "ToolStripBtnSave"
        Me.ToolStripBtnSave.Text = "Save"
        Me.ToolStripBtnSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Text = "Ready"
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.ImageListTab.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageListTab.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageListTab.TransparentColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.Location = New System.Drawing.Point(587, 6)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Size = New System.Drawing.Size(603, 734)
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainer1.SplitterDistance = 214
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox10)
        Me.SplitContainer1.Panel2.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox11, Me.GroupBox12, Me.GroupBox13, Me.NumericUpDown61, Me.NumericUpDown62, Me.NumericUpDown63, Me.NumericUpDown64, Me.NumericUpDown65, Me.NumericUpDown66, Me.NumericUpDown67, Me.NumericUpDown68, Me.NumericUpDown69, Me.NumericUpDown70, Me.NumericUpDown71, Me.NumericUpDown72, Me.NumericUpDown73, Me.NumericUpDown74, Me.NumericUpDown75, Me.NumericUpDown76, Me.NumericUpDown77, Me.NumericUpDown78, Me.Label90, Me.Label91, Me.Label92, Me.Label93, Me.Label94, Me.Label95, Me.Label96, Me.Label97, Me.Label98, Me.Label99, Me.Label100, Me.Label101, Me.Label102, Me.Label103, Me.Label104, Me.Label105, Me.Label106})
        Me.TextBoxMLName.Location = New System.Drawing.Point(55, 19)
        Me.TextBoxMLName.Name = "TextBoxMLName"
        Me.TextBoxMLName.Size = New System.Drawing.Size(150, 20)
        Me.Label67.Location = New System.Drawing.Point(6, 22)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(46, 15)
        Me.Label67.Text = "ML Name"
        Me.NumericUpDown27.Location = New System.Drawing.Point(6, 19)
        Me.NumericUpDown27.Name = "NumericUpDown27"
        Me.NumericUpDown27.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown28.Location = New System.Drawing.Point(71, 19)
        Me.NumericUpDown28.Name = "NumericUpDown28"
        Me.NumericUpDown28.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown29.Location = New System.Drawing.Point(136, 19)
        Me.NumericUpDown29.Name = "NumericUpDown29"
        Me.NumericUpDown29.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown30.Location = New System.Drawing.Point(201, 19)
        Me.NumericUpDown30.Name = "NumericUpDown30"
        Me.NumericUpDown30.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown31.Location = New System.Drawing.Point(266, 19)
        Me.NumericUpDown31.Name = "NumericUpDown31"
        Me.NumericUpDown31.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown32.Location = New System.Drawing.Point(331, 19)
        Me.NumericUpDown32.Name = "NumericUpDown32"
        Me.NumericUpDown32.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown33.Location = New System.Drawing.Point(6, 43)
        Me.NumericUpDown33.Name = "NumericUpDown33"
        Me.NumericUpDown33.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown34.Location = New System.Drawing.Point(71, 43)
        Me.NumericUpDown34.Name = "NumericUpDown34"
        Me.NumericUpDown34.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown35.Location = New System.Drawing.Point(136, 43)
        Me.NumericUpDown35.Name = "NumericUpDown35"
        Me.NumericUpDown35.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown36.Location = New System.Drawing.Point(201, 43)
        Me.NumericUpDown36.Name = "NumericUpDown36"
        Me.NumericUpDown36.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown37.Location = New System.Drawing.Point(266, 43)
        Me.NumericUpDown37.Name = "NumericUpDown37"
        Me.NumericUpDown37.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown38.Location = New System.Drawing.Point(331, 43)
        Me.NumericUpDown38.Name = "NumericUpDown38"
        Me.NumericUpDown38.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown39.Location = New System.Drawing.Point(6, 67)
        Me.NumericUpDown39.Name = "NumericUpDown39"
        Me.NumericUpDown39.Size = New System.Drawing.Size(50, 20)
        Me.Label68.Location = New System.Drawing.Point(266, 142)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(46, 15)
        Me.Label68.Text = "Label68"
        Me.Label80.Location = New System.Drawing.Point(331, 142)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(46, 15)
        Me.Label80.Text = "Label80"
        Me.NumericUpDown40.Location = New System.Drawing.Point(71, 67)
        Me.NumericUpDown40.Name = "NumericUpDown40"
        Me.NumericUpDown40.Size = New System.Drawing.Size(50, 20)
        'GroupBox10
        Me.GroupBox10.Controls.AddRange(New System.Windows.Forms.Control() {Me.NumericUpDown27, Me.NumericUpDown28, Me.NumericUpDown29, Me.NumericUpDown30, Me.NumericUpDown31, Me.NumericUpDown32, Me.NumericUpDown33, Me.NumericUpDown34, Me.NumericUpDown35, Me.NumericUpDown36, Me.NumericUpDown37, Me.NumericUpDown38, Me.NumericUpDown39, Me.NumericUpDown40, Me.NumericUpDown41, Me.NumericUpDown42, Me.NumericUpDown43, Me.NumericUpDown44, Me.NumericUpDown45, Me.NumericUpDown46, Me.NumericUpDown47, Me.NumericUpDown48, Me.NumericUpDown49, Me.NumericUpDown50, Me.NumericUpDown51, Me.NumericUpDown52, Me.NumericUpDown53, Me.NumericUpDown54, Me.NumericUpDown55, Me.NumericUpDown56, Me.NumericUpDown57, Me.NumericUpDown58, Me.NumericUpDown59, Me.NumericUpDown60, Me.Label68, Me.Label80, Me.Label81, Me.Label82, Me.Label83, Me.Label84, Me.Label85, Me.Label86, Me.Label87, Me.Label88, Me.Label89})
        Me.GroupBox10.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(390, 205)
        Me.GroupBox10.Text = "GroupBox10"
        Me.NumericUpDown41.Location = New System.Drawing.Point(136, 67)
        Me.NumericUpDown41.Name = "NumericUpDown41"
        Me.NumericUpDown41.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown42.Location = New System.Drawing.Point(201, 67)
        Me.NumericUpDown42.Name = "NumericUpDown42"
        Me.NumericUpDown42.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown43.Location = New System.Drawing.Point(266, 67)
        Me.NumericUpDown43.Name = "NumericUpDown43"
        Me.NumericUpDown43.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown44.Location = New System.Drawing.Point(331, 67)
        Me.NumericUpDown44.Name = "NumericUpDown44"
        Me.NumericUpDown44.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown45.Location = New System.Drawing.Point(6, 91)
        Me.NumericUpDown45.Name = "NumericUpDown45"
        Me.NumericUpDown45.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown46.Location = New System.Drawing.Point(71, 91)
        Me.NumericUpDown46.Name = "NumericUpDown46"
        Me.NumericUpDown46.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown47.Location = New System.Drawing.Point(136, 91)
        Me.NumericUpDown47.Name = "NumericUpDown47"
        Me.NumericUpDown47.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown48.Location = New System.Drawing.Point(201, 91)
        Me.NumericUpDown48.Name = "NumericUpDown48"
        Me.NumericUpDown48.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown49.Location = New System.Drawing.Point(266, 91)
        Me.NumericUpDown49.Name = "NumericUpDown49"
        Me.NumericUpDown49.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown50.Location = New System.Drawing.Point(331, 91)
        Me.NumericUpDown50.Name = "NumericUpDown50"
        Me.NumericUpDown50.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown51.Location = New System.Drawing.Point(6, 115)
        Me.NumericUpDown51.Name = "NumericUpDown51"
        Me.NumericUpDown51.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown52.Location = New System.Drawing.Point(71, 115)
        Me.NumericUpDown52.Name = "NumericUpDown52"
        Me.NumericUpDown52.Size = New System.Drawing.Size(50, 20)
        Me.Label81.Location = New System.Drawing.Point(6, 166)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(46, 15)
        Me.Label81.Text = "Label81"
        Me.NumericUpDown53.Location = New System.Drawing.Point(136, 115)
        Me.NumericUpDown53.Name = "NumericUpDown53"
        Me.NumericUpDown53.Size = New System.Drawing.Size(50, 20)
        Me.Label82.Location = New System.Drawing.Point(71, 166)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(46, 15)
        Me.Label82.Text = "Label82"
        Me.NumericUpDown54.Location = New System.Drawing.Point(201, 115)
        Me.NumericUpDown54.Name = "NumericUpDown54"
        Me.NumericUpDown54.Size = New System.Drawing.Size(50, 20)
        Me.Label83.Location = New System.Drawing.Point(136, 166)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(46, 15)
        Me.Label83.Text = "Label83"
        Me.NumericUpDown55.Location = New System.Drawing.Point(266, 115)
        Me.NumericUpDown55.Name = "NumericUpDown55"
        Me.NumericUpDown55.Size = New System.Drawing.Size(50, 20)
        Me.Label84.Location = New System.Drawing.Point(201, 166)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(46, 15)
        Me.Label84.Text = "Label84"
        Me.NumericUpDown56.Location = New System.Drawing.Point(331, 115)
        Me.NumericUpDown56.Name = "NumericUpDown56"
        Me.NumericUpDown56.Size = New System.Drawing.Size(50, 20)
        Me.Label85.Location = New System.Drawing.Point(266, 166)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(46, 15)
        Me.Label85.Text = "Label85"
        Me.NumericUpDown57.Location = New System.Drawing.Point(6, 139)
        Me.NumericUpDown57.Name = "NumericUpDown57"
        Me.NumericUpDown57.Size = New System.Drawing.Size(50, 20)
        Me.Label86.Location = New System.Drawing.Point(331, 166)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(46, 15)
        Me.Label86.Text = "Label86"
        Me.NumericUpDown58.Location = New System.Drawing.Point(71, 139)
        Me.NumericUpDown58.Name = "NumericUpDown58"
        Me.NumericUpDown58.Size = New System.Drawing.Size(50, 20)
        Me.Label87.Location = New System.Drawing.Point(6, 185)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(46, 15)
        Me.Label87.Text = "Label87"
        Me.NumericUpDown59.Location = New System.Drawing.Point(136, 139)
        Me.NumericUpDown59.Name = "NumericUpDown59"
        Me.NumericUpDown59.Size = New System.Drawing.Size(50, 20)
        Me.Label88.Location = New System.Drawing.Point(71, 185)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(46, 15)
        Me.Label88.Text = "Label88"
        Me.NumericUpDown60.Location = New System.Drawing.Point(201, 139)
        Me.NumericUpDown60.Name = "NumericUpDown60"
        Me.NumericUpDown60.Size = New System.Drawing.Size(50, 20)
        Me.Label89.Location = New System.Drawing.Point(136, 185)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(46, 15)
        Me.Label89.Text = "Label89"
        Me.NumericUpDown61.Location = New System.Drawing.Point(3, 382)
        Me.NumericUpDown61.Name = "NumericUpDown61"
        Me.NumericUpDown61.Size = New System.Drawing.Size(50, 20)
        Me.Label90.Location = New System.Drawing.Point(3, 457)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(46, 15)
        Me.Label90.Text = "Label90"
        Me.NumericUpDown62.Location = New System.Drawing.Point(70, 382)
        Me.NumericUpDown62.Name = "NumericUpDown62"
        Me.NumericUpDown62.Size = New System.Drawing.Size(50, 20)
        Me.Label91.Location = New System.Drawing.Point(70, 457)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(46, 15)
        Me.Label91.Text = "Label91"
        Me.NumericUpDown63.Location = New System.Drawing.Point(137, 382)
        Me.NumericUpDown63.Name = "NumericUpDown63"
        Me.NumericUpDown63.Size = New System.Drawing.Size(50, 20)
        Me.Label92.Location = New System.Drawing.Point(137, 457)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(46, 15)
        Me.Label92.Text = "Label92"
        Me.NumericUpDown64.Location = New System.Drawing.Point(204, 382)
        Me.NumericUpDown64.Name = "NumericUpDown64"
        Me.NumericUpDown64.Size = New System.Drawing.Size(50, 20)
        Me.Label93.Location = New System.Drawing.Point(204, 457)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(46, 15)
        Me.Label93.Text = "Label93"
        Me.NumericUpDown65.Location = New System.Drawing.Point(271, 382)
        Me.NumericUpDown65.Name = "NumericUpDown65"
        Me.NumericUpDown65.Size = New System.Drawing.Size(50, 20)
        Me.Label94.Location = New System.Drawing.Point(271, 457)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(46, 15)
        Me.Label94.Text = "Label94"
        Me.NumericUpDown66.Location = New System.Drawing.Point(338, 382)
        Me.NumericUpDown66.Name = "NumericUpDown66"
        Me.NumericUpDown66.Size = New System.Drawing.Size(50, 20)
        Me.Label95.Location = New System.Drawing.Point(338, 457)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(46, 15)
        Me.Label95.Text = "Label95"
        Me.NumericUpDown67.Location = New System.Drawing.Point(3, 406)
        Me.NumericUpDown67.Name = "NumericUpDown67"
        Me.NumericUpDown67.Size = New System.Drawing.Size(50, 20)
        Me.Label96.Location = New System.Drawing.Point(3, 476)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(46, 15)
        Me.Label96.Text = "Label96"
        Me.NumericUpDown68.Location = New System.Drawing.Point(70, 406)
        Me.NumericUpDown68.Name = "NumericUpDown68"
        Me.NumericUpDown68.Size = New System.Drawing.Size(50, 20)
        Me.Label97.Location = New System.Drawing.Point(70, 476)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(46, 15)
        Me.Label97.Text = "Label97"
        Me.NumericUpDown69.Location = New System.Drawing.Point(137, 406)
        Me.NumericUpDown69.Name = "NumericUpDown69"
        Me.NumericUpDown69.Size = New System.Drawing.Size(50, 20)
        Me.Label98.Location = New System.Drawing.Point(137, 476)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(46, 15)
        Me.Label98.Text = "Label98"
        Me.NumericUpDown70.Location = New System.Drawing.Point(204, 406)
        Me.NumericUpDown70.Name = "NumericUpDown70"
        Me.NumericUpDown70.Size = New System.Drawing.Size(50, 20)
        Me.Label99.Location = New System.Drawing.Point(204, 476)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(46, 15)
        Me.Label99.Text = "Label99"
        Me.NumericUpDown71.Location = New System.Drawing.Point(271, 406)
        Me.NumericUpDown71.Name = "NumericUpDown71"
        Me.NumericUpDown71.Size = New System.Drawing.Size(50, 20)
        Me.Label100.Location = New System.Drawing.Point(271, 476)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(52, 15)
        Me.Label100.Text = "Label100"
        Me.NumericUpDown72.Location = New System.Drawing.Point(338, 406)
        Me.NumericUpDown72.Name = "NumericUpDown72"
        Me.NumericUpDown72.Size = New System.Drawing.Size(50, 20)
        Me.Label101.Location = New System.Drawing.Point(338, 476)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(52, 15)
        Me.Label101.Text = "Label101"
        Me.NumericUpDown73.Location = New System.Drawing.Point(3, 430)
        Me.NumericUpDown73.Name = "NumericUpDown73"
        Me.NumericUpDown73.Size = New System.Drawing.Size(50, 20)
        Me.Label102.Location = New System.Drawing.Point(3, 495)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(52, 15)
        Me.Label102.Text = "Label102"
        Me.NumericUpDown74.Location = New System.Drawing.Point(70, 430)
        Me.NumericUpDown74.Name = "NumericUpDown74"
        Me.NumericUpDown74.Size = New System.Drawing.Size(50, 20)
        Me.Label103.Location = New System.Drawing.Point(70, 495)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(52, 15)
        Me.Label103.Text = "Label103"
        Me.NumericUpDown75.Location = New System.Drawing.Point(137, 430)
        Me.NumericUpDown75.Name = "NumericUpDown75"
        Me.NumericUpDown75.Size = New System.Drawing.Size(50, 20)
        Me.Label104.Location = New System.Drawing.Point(137, 495)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(52, 15)
        Me.Label104.Text = "Label104"
        Me.NumericUpDown76.Location = New System.Drawing.Point(204, 430)
        Me.NumericUpDown76.Name = "NumericUpDown76"
        Me.NumericUpDown76.Size = New System.Drawing.Size(50, 20)
        Me.Label105.Location = New System.Drawing.Point(204, 495)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(52, 15)
        Me.Label105.Text = "Label105"
        Me.NumericUpDown77.Location = New System.Drawing.Point(271, 430)
        Me.NumericUpDown77.Name = "NumericUpDown77"
        Me.NumericUpDown77.Size = New System.Drawing.Size(50, 20)
        Me.Label106.Location = New System.Drawing.Point(271, 495)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(52, 15)
        Me.Label106.Text = "Label106"
        Me.NumericUpDown78.Location = New System.Drawing.Point(338, 430)
        Me.NumericUpDown78.Name = "NumericUpDown78"
        Me.NumericUpDown78.Size = New System.Drawing.Size(50, 20)
        'GroupBox11
        Me.GroupBox11.Controls.AddRange(New System.Windows.Forms.Control() {Me.CheckBox1, Me.CheckBox2, Me.CheckBox3, Me.CheckBox4, Me.CheckBox5, Me.CheckBox6, Me.CheckBox7, Me.CheckBox8})
        Me.GroupBox11.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(372, 65)
        Me.GroupBox11.Text = "GroupBox11"
        Me.CheckBox1.Location = New System.Drawing.Point(6, 22)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(78, 17)
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox2.Location = New System.Drawing.Point(99, 22)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(78, 17)
        Me.CheckBox2.Text = "CheckBox2"
        Me.CheckBox3.Location = New System.Drawing.Point(192, 22)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(78, 17)
        Me.CheckBox3.Text = "CheckBox3"
        Me.CheckBox4.Location = New System.Drawing.Point(285, 22)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(78, 17)
        Me.CheckBox4.Text = "CheckBox4"
        Me.CheckBox5.Location = New System.Drawing.Point(6, 43)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(78, 17)
        Me.CheckBox5.Text = "CheckBox5"
        Me.CheckBox6.Location = New System.Drawing.Point(99, 43)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(78, 17)
        Me.CheckBox6.Text = "CheckBox6"
        Me.CheckBox7.Location = New System.Drawing.Point(192, 43)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(78, 17)
        Me.CheckBox7.Text = "CheckBox7"
        Me.CheckBox8.Location = New System.Drawing.Point(285, 43)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(78, 17)
        Me.CheckBox8.Text = "CheckBox8"
        'GroupBox12
        Me.GroupBox12.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button1, Me.Button2, Me.Button3, Me.Button4, Me.Button5, Me.Button6, Me.Button7})
        Me.GroupBox12.Location = New System.Drawing.Point(3, 74)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(360, 77)
        Me.GroupBox12.Text = "GroupBox12"
        Me.Button1.Location = New System.Drawing.Point(6, 19)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.Text = "Button1"
        Me.Button2.Location = New System.Drawing.Point(96, 19)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.Text = "Button2"
        Me.Button3.Location = New System.Drawing.Point(186, 19)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.Text = "Button3"
        Me.Button4.Location = New System.Drawing.Point(276, 19)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.Text = "Button4"
        Me.Button5.Location = New System.Drawing.Point(6, 46)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.Text = "Button5"
        Me.Button6.Location = New System.Drawing.Point(96, 46)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.Text = "Button6"
        Me.Button7.Location = New System.Drawing.Point(186, 46)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.Text = "Button7"
        'GroupBox13
        Me.GroupBox13.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label107, Me.Label108, Me.Label109, Me.Label110, Me.Label111, Me.Label112, Me.Label113, Me.Label114, Me.Label115, Me.Label116, Me.Label117, Me.Label118, Me.Label119, Me.Label120, Me.Label121, Me.Label122, Me.Label123, Me.Label124, Me.Label125, Me.Label126, Me.Label127, Me.Label128, Me.Label129, Me.CheckBox9, Me.CheckBox10, Me.CheckBox11, Me.CheckBox12, Me.CheckBox13, Me.CheckBox14, Me.CheckBox15, Me.CheckBox16, Me.CheckBox17, Me.CheckBox18, Me.CheckBox19, Me.CheckBox20, Me.CheckBox21, Me.CheckBox22, Me.CheckBox23, Me.CheckBox24, Me.CheckBox25, Me.CheckBox26, Me.CheckBox27, Me.CheckBox28, Me.CheckBox29, Me.CheckBox30, Me.CheckBox31, Me.PictureBox1})
        Me.GroupBox13.Location = New System.Drawing.Point(3, 157)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(594, 216)
        Me.GroupBox13.Text = "GroupBox13"
        Me.Label107.Location = New System.Drawing.Point(6, 22)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(52, 15)
        Me.Label107.Text = "Label107"
        Me.Label108.Location = New System.Drawing.Point(105, 22)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(52, 15)
        Me.Label108.Text = "Label108"
        Me.Label109.Location = New System.Drawing.Point(204, 22)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(52, 15)
        Me.Label109.Text = "Label109"
        Me.Label110.Location = New System.Drawing.Point(303, 22)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(52, 15)
        Me.Label110.Text = "Label110"
        Me.Label111.Location = New System.Drawing.Point(402, 22)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(52, 15)
        Me.Label111.Text = "Label111"
        Me.Label112.Location = New System.Drawing.Point(501, 22)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(52, 15)
        Me.Label112.Text = "Label112"
        Me.Label113.Location = New System.Drawing.Point(6, 41)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(52, 15)
        Me.Label113.Text = "Label113"
        Me.Label114.Location = New System.Drawing.Point(105, 41)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(52, 15)
        Me.Label114.Text = "Label114"
        Me.Label115.Location = New System.Drawing.Point(204, 41)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(52, 15)
        Me.Label115.Text = "Label115"
        Me.Label116.Location = New System.Drawing.Point(303, 41)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(52, 15)
        Me.Label116.Text = "Label116"
        Me.Label117.Location = New System.Drawing.Point(402, 41)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(52, 15)
        Me.Label117.Text = "Label117"
        Me.Label118.Location = New System.Drawing.Point(501, 41)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(52, 15)
        Me.Label118.Text = "Label118"
        Me.Label119.Location = New System.Drawing.Point(6, 60)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(52, 15)
        Me.Label119.Text = "Label119"
        Me.Label120.Location = New System.Drawing.Point(105, 60)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(52, 15)
        Me.Label120.Text = "Label120"
        Me.Label121.Location = New System.Drawing.Point(204, 60)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(52, 15)
        Me.Label121.Text = "Label121"
        Me.Label122.Location = New System.Drawing.Point(303, 60)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(52, 15)
        Me.Label122.Text = "Label122"
        Me.Label123.Location = New System.Drawing.Point(402, 60)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(52, 15)
        Me.Label123.Text = "Label123"
        Me.Label124.Location = New System.Drawing.Point(501, 60)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(52, 15)
        Me.Label124.Text = "Label124"
        Me.Label125.Location = New System.Drawing.Point(6, 79)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(52, 15)
        Me.Label125.Text = "Label125"
        Me.Label126.Location = New System.Drawing.Point(105, 79)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(52, 15)
        Me.Label126.Text = "Label126"
        Me.Label127.Location = New System.Drawing.Point(204, 79)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(52, 15)
        Me.Label127.Text = "Label127"
        Me.Label128.Location = New System.Drawing.Point(303, 79)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(52, 15)
        Me.Label128.Text = "Label128"
        Me.Label129.Location = New System.Drawing.Point(402, 79)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(52, 15)
        Me.Label129.Text = "Label129"
        Me.CheckBox9.Location = New System.Drawing.Point(501, 79)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(78, 17)
        Me.CheckBox9.Text = "CheckBox9"
        Me.CheckBox10.Location = New System.Drawing.Point(6, 100)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(84, 17)
        Me.CheckBox10.Text = "CheckBox10"
        Me.CheckBox11.Location = New System.Drawing.Point(105, 100)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(84, 17)
        Me.CheckBox11.Text = "CheckBox11"
        Me.CheckBox12.Location = New System.Drawing.Point(204, 100)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(84, 17)
        Me.CheckBox12.Text = "CheckBox12"
        Me.CheckBox13.Location = New System.Drawing.Point(303, 100)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(84, 17)
        Me.CheckBox13.Text = "CheckBox13"
        Me.CheckBox14.Location = New System.Drawing.Point(402, 100)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(84, 17)
        Me.CheckBox14.Text = "CheckBox14"
        Me.CheckBox15.Location = New System.Drawing.Point(501, 100)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(84, 17)
        Me.CheckBox15.Text = "CheckBox15"
        Me.CheckBox16.Location = New System.Drawing.Point(6, 121)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(84, 17)
        Me.CheckBox16.Text = "CheckBox16"
        Me.CheckBox17.Location = New System.Drawing.Point(105, 121)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(84, 17)
        Me.CheckBox17.Text = "CheckBox17"
        Me.CheckBox18.Location = New System.Drawing.Point(204, 121)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(84, 17)
        Me.CheckBox18.Text = "CheckBox18"
        Me.CheckBox19.Location = New System.Drawing.Point(303, 121)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(84, 17)
        Me.CheckBox19.Text = "CheckBox19"
        Me.CheckBox20.Location = New System.Drawing.Point(402, 121)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(84, 17)
        Me.CheckBox20.Text = "CheckBox20"
        Me.CheckBox21.Location = New System.Drawing.Point(501, 121)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(84, 17)
        Me.CheckBox21.Text = "CheckBox21"
        Me.CheckBox22.Location = New System.Drawing.Point(6, 142)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(84, 17)
        Me.CheckBox22.Text = "CheckBox22"
        Me.CheckBox23.Location = New System.Drawing.Point(105, 142)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(84, 17)
        Me.CheckBox23.Text = "CheckBox23"
        Me.CheckBox24.Location = New System.Drawing.Point(204, 142)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(84, 17)
        Me.CheckBox24.Text = "CheckBox24"
        Me.CheckBox25.Location = New System.Drawing.Point(303, 142)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(84, 17)
        Me.CheckBox25.Text = "CheckBox25"
        Me.CheckBox26.Location = New System.Drawing.Point(402, 142)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(84, 17)
        Me.CheckBox26.Text = "CheckBox26"
        Me.CheckBox27.Location = New System.Drawing.Point(501, 142)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(84, 17)
        Me.CheckBox27.Text = "CheckBox27"
        Me.CheckBox28.Location = New System.Drawing.Point(6, 160)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(84, 17)
        Me.CheckBox28.Text = "CheckBox28"
        Me.CheckBox29.Location = New System.Drawing.Point(105, 160)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(84, 17)
        Me.CheckBox29.Text = "CheckBox29"
        Me.CheckBox30.Location = New System.Drawing.Point(204, 160)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(84, 17)
        Me.CheckBox30.Text = "CheckBox30"
        Me.CheckBox31.Location = New System.Drawing.Point(303, 160)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(84, 17)
        Me.CheckBox31.Text = "CheckBox31"
        Me.PictureBox1.Location = New System.Drawing.Point(402, 160)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(48, 48)
        Me.TabControl12.Location = New System.Drawing.Point(0, 49)
        Me.TabControl12.Name = "TabControl12"
        Me.TabControl12.Size = New System.Drawing.Size(1207, 778)
        Me.TabControl12.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPage64, Me.TabPage65})
        Me.TabControl12.ImageList = Me.ImageListTab
        Me.TabControl12.SelectedIndex = 0
        'TabPage64
        Me.TabPage64.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox179, Me.SplitContainer1})
        Me.TabPage64.Location = New System.Drawing.Point(4, 4)
        Me.TabPage64.Name = "TabPage64"
        Me.TabPage64.Size = New System.Drawing.Size(1199, 748)
        Me.TabPage64.Text = "Team"
        Me.TabPage64.UseVisualStyleBackColor = True
        Me.TabPage64.ImageIndex = 0
        'GroupBox179
        Me.GroupBox179.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label67, Me.TextBoxMLName, Me.GroupBox167, Me.GroupBox166, Me.GroupBox178, Me.GroupBox171})
        Me.GroupBox179.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox179.Name = "GroupBox179"
        Me.GroupBox179.Size = New System.Drawing.Size(578, 475)
        Me.GroupBox179.Text = "Master League"
        'GroupBox167
        Me.GroupBox167.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label878, Me.TextBox188, Me.Label879, Me.TextBoxMLTeamName, Me.Label880, Me.TextBoxMLTeamAbrev, Me.Label876, Me.ComboBoxChantsML, Me.Label875, Me.ComboBoxLogoML, Me.Label881, Me.PictureBoxLogo128ML, Me.PictureBoxLogo64ML})
        Me.GroupBox167.Location = New System.Drawing.Point(6, 43)
        Me.GroupBox167.Name = "GroupBox167"
        Me.GroupBox167.Size = New System.Drawing.Size(289, 277)
        Me.GroupBox167.Text = "Team"
        Me.Label875.Location = New System.Drawing.Point(6, 119)
        Me.Label875.Name = "Label875"
        Me.Label875.Size = New System.Drawing.Size(28, 15)
        Me.Label875.Text = "Logo"
        Me.ComboBoxLogoML.Location = New System.Drawing.Point(85, 116)
        Me.ComboBoxLogoML.Name = "ComboBoxLogoML"
        Me.ComboBoxLogoML.Size = New System.Drawing.Size(80, 21)
        Me.ComboBoxLogoML.Items.AddRange(Byte_Values)
        Me.TextBox188.Location = New System.Drawing.Point(85, 19)
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.Size = New System.Drawing.Size(60, 20)
        Me.ComboBoxChantsML.Location = New System.Drawing.Point(85, 91)
        Me.ComboBoxChantsML.Name = "ComboBoxChantsML"
        Me.ComboBoxChantsML.Size = New System.Drawing.Size(80, 21)
        Me.ComboBoxChantsML.Items.AddRange(Byte_Values)
        Me.Label876.Location = New System.Drawing.Point(6, 94)
        Me.Label876.Name = "Label876"
        Me.Label876.Size = New System.Drawing.Size(40, 15)
        Me.Label876.Text = "Chants"
        Me.PictureBoxLogo64ML.Location = New System.Drawing.Point(216, 141)
        Me.PictureBoxLogo64ML.Name = "PictureBoxLogo64ML"
        Me.PictureBoxLogo64ML.Size = New System.Drawing.Size(64, 64)
        Me.PictureBoxLogo128ML.Location = New System.Drawing.Point(85, 141)
        Me.PictureBoxLogo128ML.Name = "PictureBoxLogo128ML"
        Me.PictureBoxLogo128ML.Size = New System.Drawing.Size(128, 128)
        Me.Label878.Location = New System.Drawing.Point(6, 22)
        Me.Label878.Name = "Label878"
        Me.Label878.Size = New System.Drawing.Size(46, 15)
        Me.Label878.Text = "Team ID"
        Me.Label879.Location = New System.Drawing.Point(6, 46)
        Me.Label879.Name = "Label879"
        Me.Label879.Size = New System.Drawing.Size(58, 15)
        Me.Label879.Text = "Team Name"
        Me.Label880.Location = New System.Drawing.Point(6, 70)
        Me.Label880.Name = "Label880"
        Me.Label880.Size = New System.Drawing.Size(76, 15)
        Me.Label880.Text = "Abbreviation"
        Me.Label881.Location = New System.Drawing.Point(6, 141)
        Me.Label881.Name = "Label881"
        Me.Label881.Size = New System.Drawing.Size(76, 15)
        Me.Label881.Text = "Logo preview"
        Me.TextBoxMLTeamAbrev.Location = New System.Drawing.Point(85, 67)
        Me.TextBoxMLTeamAbrev.Name = "TextBoxMLTeamAbrev"
        Me.TextBoxMLTeamAbrev.Size = New System.Drawing.Size(50, 20)
        Me.TextBoxMLTeamName.Location = New System.Drawing.Point(85, 43)
        Me.TextBoxMLTeamName.Name = "TextBoxMLTeamName"
        Me.TextBoxMLTeamName.Size = New System.Drawing.Size(150, 20)
        'GroupBox166
        Me.GroupBox166.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label873, Me.ComboBoxStadeML, Me.PictureBoxStadeML})
        Me.GroupBox166.Location = New System.Drawing.Point(298, 43)
        Me.GroupBox166.Name = "GroupBox166"
        Me.GroupBox166.Size = New System.Drawing.Size(271, 196)
        Me.GroupBox166.Text = "Stadium"
        Me.Label873.Location = New System.Drawing.Point(6, 22)
        Me.Label873.Name = "Label873"
        Me.Label873.Size = New System.Drawing.Size(46, 15)
        Me.Label873.Text = "Stadium"
        Me.ComboBoxStadeML.Location = New System.Drawing.Point(55, 19)
        Me.ComboBoxStadeML.Name = "ComboBoxStadeML"
        Me.ComboBoxStadeML.Size = New System.Drawing.Size(80, 21)
        Me.ComboBoxStadeML.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
        Me.PictureBoxStadeML.Location = New System.Drawing.Point(6, 44)
        Me.PictureBoxStadeML.Name = "PictureBoxStadeML"
        Me.PictureBoxStadeML.Size = New System.Drawing.Size(256, 144)
        'GroupBox178
        Me.GroupBox178.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label874, Me.TextBoxML_Season, Me.Label992, Me.TextBoxML_League, Me.Label993, Me.TextBoxML_Division, Me.Label994, Me.TextBoxML_Week, Me.Label995, Me.TextBoxML_Fixture})
        Me.GroupBox178.Location = New System.Drawing.Point(6, 324)
        Me.GroupBox178.Name = "GroupBox178"
        Me.GroupBox178.Size = New System.Drawing.Size(130, 143)
        Me.GroupBox178.Text = "Season"
        Me.TextBoxML_Fixture.Location = New System.Drawing.Point(61, 115)
        Me.TextBoxML_Fixture.Name = "TextBoxML_Fixture"
        Me.TextBoxML_Fixture.Size = New System.Drawing.Size(60, 20)
        Me.Label995.Location = New System.Drawing.Point(6, 118)
        Me.Label995.Name = "Label995"
        Me.Label995.Size = New System.Drawing.Size(46, 15)
        Me.Label995.Text = "Fixture"
        Me.TextBoxML_Week.Location = New System.Drawing.Point(61, 91)
        Me.TextBoxML_Week.Name = "TextBoxML_Week"
        Me.TextBoxML_Week.Size = New System.Drawing.Size(60, 20)
        Me.Label994.Location = New System.Drawing.Point(6, 94)
        Me.Label994.Name = "Label994"
        Me.Label994.Size = New System.Drawing.Size(28, 15)
        Me.Label994.Text = "Week"
        Me.TextBoxML_Division.Location = New System.Drawing.Point(61, 67)
        Me.TextBoxML_Division.Name = "TextBoxML_Division"
        Me.TextBoxML_Division.Size = New System.Drawing.Size(60, 20)
        Me.Label993.Location = New System.Drawing.Point(6, 70)
        Me.Label993.Name = "Label993"
        Me.Label993.Size = New System.Drawing.Size(52, 15)
        Me.Label993.Text = "Division"
        Me.TextBoxML_League.Location = New System.Drawing.Point(61, 43)
        Me.TextBoxML_League.Name = "TextBoxML_League"
        Me.TextBoxML_League.Size = New System.Drawing.Size(60, 20)
        Me.Label992.Location = New System.Drawing.Point(6, 46)
        Me.Label992.Name = "Label992"
        Me.Label992.Size = New System.Drawing.Size(40, 15)
        Me.Label992.Text = "League"
        Me.TextBoxML_Season.Location = New System.Drawing.Point(61, 19)
        Me.TextBoxML_Season.Name = "TextBoxML_Season"
        Me.TextBoxML_Season.Size = New System.Drawing.Size(60, 20)
        Me.Label874.Location = New System.Drawing.Point(6, 22)
        Me.Label874.Name = "Label874"
        Me.Label874.Size = New System.Drawing.Size(40, 15)
        Me.Label874.Text = "Season"
        'GroupBox171
        Me.GroupBox171.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label935, Me.NUDMLMoney})
        Me.GroupBox171.Location = New System.Drawing.Point(139, 324)
        Me.GroupBox171.Name = "GroupBox171"
        Me.GroupBox171.Size = New System.Drawing.Size(152, 47)
        Me.GroupBox171.Text = "Money"
        Me.NUDMLMoney.Location = New System.Drawing.Point(43, 19)
        Me.NUDMLMoney.Name = "NUDMLMoney"
        Me.NUDMLMoney.Size = New System.Drawing.Size(100, 20)
        Me.NUDMLMoney.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.Label935.Location = New System.Drawing.Point(6, 22)
        Me.Label935.Name = "Label935"
        Me.Label935.Size = New System.Drawing.Size(34, 15)
        Me.Label935.Text = "Money"
        'TabPage65
        Me.TabPage65.Controls.AddRange(New System.Windows.Forms.Control() {Me.ButtonSavekitsML, Me.GroupBox175, Me.GroupBox174, Me.GroupBox173, Me.GroupBox172})
        Me.TabPage65.Location = New System.Drawing.Point(4, 4)
        Me.TabPage65.Name = "TabPage65"
        Me.TabPage65.Size = New System.Drawing.Size(1199, 748)
        Me.TabPage65.Text = "Kits"
        Me.TabPage65.UseVisualStyleBackColor = True
        Me.TabPage65.ImageIndex = 1
        Me.ButtonSavekitsML.Location = New System.Drawing.Point(6, 6)
        Me.ButtonSavekitsML.Name = "ButtonSavekitsML"
        Me.ButtonSavekitsML.Size = New System.Drawing.Size(79, 23)
        Me.ButtonSavekitsML.Text = "Save kits"
        'GroupBox172
        Me.GroupBox172.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label936, Me.ComboBox63, Me.Label937, Me.TextBox198, Me.TextBox197, Me.Label939, Me.ComboBox64, Me.Label940, Me.TextBox214, Me.TextBox213, Me.Label938, Me.PictureBoxPlAwayColorML, Me.Label948, Me.Label941, Me.ComboBox71, Me.Label942, Me.ComboBox70, Me.Label943, Me.ComboBox69, Me.Label944, Me.ComboBox68, Me.Label945, Me.ComboBox67, Me.Label946, Me.ComboBox66, Me.Label947, Me.ComboBox65})
        Me.GroupBox172.Location = New System.Drawing.Point(606, 33)
        Me.GroupBox172.Name = "GroupBox172"
        Me.GroupBox172.Size = New System.Drawing.Size(197, 339)
        Me.GroupBox172.Text = "Player Away"
        Me.Label936.Location = New System.Drawing.Point(6, 22)
        Me.Label936.Name = "Label936"
        Me.Label936.Size = New System.Drawing.Size(52, 15)
        Me.Label936.Text = "cv0f kit"
        Me.Label937.Location = New System.Drawing.Point(6, 47)
        Me.Label937.Name = "Label937"
        Me.Label937.Size = New System.Drawing.Size(64, 15)
        Me.Label937.Text = "cv0f files"
        Me.TextBox197.Location = New System.Drawing.Point(138, 44)
        Me.TextBox197.Name = "TextBox197"
        Me.TextBox197.Size = New System.Drawing.Size(50, 20)
        Me.TextBox198.Location = New System.Drawing.Point(85, 44)
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.Size = New System.Drawing.Size(50, 20)
        Me.ComboBox63.Location = New System.Drawing.Point(85, 19)
        Me.ComboBox63.Name = "ComboBox63"
        Me.ComboBox63.Size = New System.Drawing.Size(70, 21)
        Me.ComboBox63.Items.AddRange(Kit_Locations)
        Me.Label938.Location = New System.Drawing.Point(6, 120)
        Me.Label938.Name = "Label938"
        Me.Label938.Size = New System.Drawing.Size(40, 15)
        Me.Label938.Text = "Colour"
        Me.PictureBoxPlAwayColorML.Location = New System.Drawing.Point(85, 117)
        Me.PictureBoxPlAwayColorML.Name = "PictureBoxPlAwayColorML"
        Me.PictureBoxPlAwayColorML.Size = New System.Drawing.Size(50, 20)
        Me.PictureBoxPlAwayColorML.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxPlAwayColorML.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox213.Location = New System.Drawing.Point(138, 93)
        Me.TextBox213.Name = "TextBox213"
        Me.TextBox213.Size = New System.Drawing.Size(50, 20)
        Me.TextBox214.Location = New System.Drawing.Point(85, 93)
        Me.TextBox214.Name = "TextBox214"
        Me.TextBox214.Size = New System.Drawing.Size(50, 20)
        Me.Label939.Location = New System.Drawing.Point(6, 71)
        Me.Label939.Name = "Label939"
        Me.Label939.Size = New System.Drawing.Size(52, 15)
        Me.Label939.Text = "cv06 kit"
        Me.Label940.Location = New System.Drawing.Point(6, 96)
        Me.Label940.Name = "Label940"
        Me.Label940.Size = New System.Drawing.Size(64, 15)
        Me.Label940.Text = "cv06 files"
        Me.Label941.Location = New System.Drawing.Point(6, 163)
        Me.Label941.Name = "Label941"
        Me.Label941.Size = New System.Drawing.Size(52, 15)
        Me.Label941.Text = "3D Model"
        Me.Label942.Location = New System.Drawing.Point(6, 188)
        Me.Label942.Name = "Label942"
        Me.Label942.Size = New System.Drawing.Size(40, 15)
        Me.Label942.Text = "Collar"
        Me.Label943.Location = New System.Drawing.Point(6, 213)
        Me.Label943.Name = "Label943"
        Me.Label943.Size = New System.Drawing.Size(28, 15)
        Me.Label943.Text = "Flag"
        Me.Label944.Location = New System.Drawing.Point(6, 238)
        Me.Label944.Name = "Label944"
        Me.Label944.Size = New System.Drawing.Size(58, 15)
        Me.Label944.Text = "Back Name"
        Me.Label945.Location = New System.Drawing.Point(6, 263)
        Me.Label945.Name = "Label945"
        Me.Label945.Size = New System.Drawing.Size(64, 15)
        Me.Label945.Text = "Name Shape"
        Me.Label946.Location = New System.Drawing.Point(6, 288)
        Me.Label946.Name = "Label946"
        Me.Label946.Size = New System.Drawing.Size(76, 15)
        Me.Label946.Text = "Short Number"
        Me.Label947.Location = New System.Drawing.Point(6, 313)
        Me.Label947.Name = "Label947"
        Me.Label947.Size = New System.Drawing.Size(76, 15)
        Me.Label947.Text = "Front Number"
        Me.ComboBox64.Location = New System.Drawing.Point(85, 68)
        Me.ComboBox64.Name = "ComboBox64"
        Me.ComboBox64.Size = New System.Drawing.Size(70, 21)
        Me.ComboBox64.Items.AddRange(Kit_Locations)
        Me.ComboBox65.Location = New System.Drawing.Point(85, 310)
        Me.ComboBox65.Name = "ComboBox65"
        Me.ComboBox65.Size = New System.Drawing.Size(70, 21)
        Me.ComboBox65.Items.AddRange(Byte_Values)
        Me.ComboBox66.Location = New System.Drawing.Point(85, 285)
        Me.ComboBox66.Name = "ComboBox66"
        Me.ComboBox66.Size = New System.Drawing.Size(70, 21)
        Me.ComboBox66.Items.AddRange(Byte_Values)
        Me.ComboBox67.Location = New System.Drawing.Point(85, 260)
        Me.ComboBox67.Name = "ComboBox67"
        Me.ComboBox67.Size = New System.Drawing.Size(70, 21)
        Me.ComboBox67.Items.AddRange(Byte_Values)
        Me.ComboBox68.Location = New System.Drawing.Point(85, 235)
        Me.ComboBox68.Name = "ComboBox68"
        Me.ComboBox68.Size = New System.Drawing.Size(70, 21)
        Me.ComboBox68.Items.AddRange(Byte_Values)
        Me.ComboBox69.Location = New System.Drawing.Point(85, 210)
        Me.ComboBox69.Name = "ComboBox69"
        Me.ComboBox69.Size = New System.Drawing.Size(70, 21)
        Me.ComboBox69.Items.AddRange(Byte_Values)
        Me.ComboBox70.Location = New System.Drawing.Point(85, 185)
        Me.ComboBox70.Name = "ComboBox70"
        Me.ComboBox70.Size = New System.Drawing.Size(70, 21)
        Me.ComboBox70.Items.AddRange(Byte_Values)
        Me.ComboBox71.Location = New System.Drawing.Point(85, 160)
        Me.ComboBox71.Name = "ComboBox71"
        Me.ComboBox71.Size = New System.Drawing.Size(70, 21)
        Me.ComboBox71.Items.AddRange(Byte_Values)
        Me.Label948.Location = New System.Drawing.Point(6, 144)
        Me.Label948.Name = "Label948"
        Me.Label948.Size = New System.Drawing.Size(80, 15)
        Me.Label948.Text = "Shape"
        'GroupBox173
        Me.GroupBox173.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label949, Me.ComboBox72, Me.Label950, Me.TextBox216, Me.TextBox215, Me.Label952, Me.ComboBox73, Me.Label953, Me.TextBox218, Me.TextBox217, Me.Label951, Me.PictureBoxGKAwayColorML, Me.Label961, Me.Label954, Me.ComboBox80, Me.Label955, Me.ComboBox79, Me.Label956, Me.ComboBox78, Me.Label957, Me.ComboBox77, Me.Label958, Me.ComboBox76, Me.Label959, Me.ComboBox75, Me.Label960, Me.ComboBox74})
        Me.GroupBox173.Location = New System.Drawing.Point(406, 33)
        Me.GroupBox173.Name = "GroupBox173"
        Me.GroupBox173.Size = New System.Drawing.Size(197, 339)
        Me.GroupBox173.Text = "Goalkeeper Away"
        Me.Label949.Location = New System.Drawing.Point(6, 22)
        Me.Label949.Name = "Label949"
        Me.Label949.Size = New System.Drawing.Size(52, 15)
        Me.Label949.Text = "cv0f kit"
        Me.Label950.Location = New System.Drawing.Point(6, 47)
        Me.Label950.Name = "Label950"
        Me.Label950.Size = New System.Drawing.Size(64, 15)
        Me.Label950.Text = "cv0f files"
        Me.TextBox215.Location = New System.Drawing.Point(138, 44)
        Me.TextBox215.Name = "TextBox215"
        Me.TextBox215.Size = New System.Drawing.Size(50, 20)
        Me.TextBox216.Location = New System.Drawing.Point(85, 44)
        Me.TextBox216.Name = "TextBox216"
        Me.TextBox216.Size = New System.Drawing.Size(50, 20)
        Me.ComboBox72.Location = New System.Drawing.Point(85, 19)
        Me.ComboBox72.Name = "ComboBox72"
        Me.ComboBox72.Size = New System.Drawing.Size(70, 21)
        Me.ComboBox72.Items.AddRange(Kit_Locations)
        Me.Label951.Location = New System.Drawing.Point(6, 120)
        Me.Label951.Name = "Label951"
        Me.Label951.Size = New System.Drawing.Size(40, 15)
        Me.Label951.Text = "Colour"
        Me.PictureBoxGKAwayColorML.Location = New System.Drawing.Point(85, 117)
        Me.PictureBoxGKAwayColorML.Name = "PictureBoxGKAwayColorML"
        Me.PictureBoxGKAwayColorML.Size = New System.Drawing.Size(50, 20)
        Me.PictureBoxGKAwayColorML.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxGKAwayColorML.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox217.Location = New System.Drawing.Point(138, 93)
        Me.TextBox217.Name = "TextBox217"
        Me.TextBox217.Size = New System.Drawing.Size(50, 20)
        Me.TextBox218.Location = New System.Drawing.Point(85, 93)
        Me.TextBox218.Name = "TextBox218"
        Me.TextBox218.Size = New System.Drawing.Size(50, 20)
        Me.Label952.Location = New System.Drawing.Point(6, 71)
        Me.Label952.Name = "Label952"
        Me.Label952.Size = New System.Drawing.Size(52, 15)
        Me.Label952.Text = "cv06 kit"
        Me.Label953.Location = New System.Drawing.Point(6, 96)
        Me.Label953.Name = "Label953"
        Me.Label953.Size = New System.Drawing.Size(64, 15)
        Me.Label953.Text = "cv06 files"
        Me.Label954.Location = New System.Drawing.Point(6, 163)
        Me.Label954.Name = "Label954"
        Me.Label954.Size = New System.Drawing.Size(52, 15)
        Me.Label954.Text = "3D Model"
        Me.Label955.Location = New System.Drawing.Point(6, 188)
        Me.Label955.Name = "Label955"
        Me.Label955.Size = New System.Drawing.Size(40, 15)
        Me.Label955.Text = "Collar"
        Me.Label956.Location = New System.Drawing.Point(6, 213)
        Me.Label956.Name = "Label956"
        Me.Label956.Size = New System.Drawing.Size(28, 15)
        Me.Label956.Text = "Flag"
        Me.Label957.Location = New System.Drawing.Point(6, 238)
        Me.Label957.Name = "Label957"
        Me.Label957.Size = New System.Drawing.Size(58, 15)
        Me.Label957.Text = "Back Name"
        Me.Label958.Location = New System.Drawing.Point(6, 263)
        Me.Label958.Name = "Label958"
        Me.Label958.Size = New System.Drawing.Size(64, 15)
        Me.Label958.Text = "Name Shape"
        Me.Label959.Location = New System.Drawing.Point(6, 288)
        Me.Label959.Name = "Label959"
        Me.Label959.Size = New System.Drawing.Size(76, 15)
        Me.Label959.Text = "Short Number"
        Me.Label960.Location = New System.Drawing.Point(6, 313)
        Me.Label960.Name = "Label960"
        Me.Label960.Size = New System.Drawing.Size(76, 15)
        Me.Label960.Text = "Front Number"
        Me.ComboBox73.Location = New System.Drawing.Point(85, 68)
        Me.ComboBox73.Name = "ComboBox73"
        Me.ComboBox73.Size = New System.Drawing.Size(70, 21)
        Me.ComboBox73.Items.AddRange(Kit_Locations)
        Me.ComboBox74.Location = New System.Drawing.Point(85, 310)
        Me.ComboBox74.Name = "ComboBox74"
        Me.ComboBox74.Size = New System.Drawing.Size(70, 21)
        Me.ComboBox74.Items.AddRange(Byte_Values)
        Me.ComboBox75.Location = New System.Drawing.Point(85, 285)
        Me.ComboBox75.Name = "ComboBox75"
        Me.ComboBox75.Size = New System.Drawing.Size(70, 21)
        Me.ComboBox75.Items.AddRange(Byte_Values)
        Me.ComboBox76.Location = New System.Drawing.Point(85, 260)
        Me.ComboBox76.Name = "ComboBox76"
        Me.ComboBox76.Size = New System.Drawing.Size(70, 21)
        Me.ComboBox76.Items.AddRange(Byte_Values)
        Me.ComboBox77.Location = New System.Drawing.Point(85, 235)
        Me.ComboBox77.Name = "ComboBox77"
        Me.ComboBox77.Size = New System.Drawing.Size(70, 21)
        Me.ComboBox77.Items.AddRange(Byte_Values)
        Me.ComboBox78.Location = New System.Drawing.Point(85, 210)
        Me.ComboBox78.Name = "ComboBox78"
        Me.ComboBox78.Size = New System.Drawing.Size(70, 21)
        Me.ComboBox78.Items.AddRange(Byte_Values)
        Me.ComboBox79.Location = New System.Drawing.Point(85, 185)
        Me.ComboBox79.Name = "ComboBox79"
        Me.ComboBox79.Size = New System.Drawing.Size(70, 21)
        Me.ComboBox79.Items.AddRange(Byte_Values)
        Me.ComboBox80.Location = New System.Drawing.Point(85, 160)
        Me.ComboBox80.Name = "ComboBox80"
        Me.ComboBox80.Size = New System.Drawing.Size(70, 21)
        Me.ComboBox80.Items.AddRange(Byte_Values)
        Me.Label961.Location = New System.Drawing.Point(6, 144)
        Me.Label961.Name = "Label961"
        Me.Label961.Size = New System.Drawing.Size(80, 15)
        Me.Label961.Text = "Shape"
        'GroupBox174
        Me.GroupBox174.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label962, Me.ComboBoxPLH_cv0f, Me.Label963, Me.TextBox220, Me.TextBox219, Me.Label965, Me.ComboBoxPLH_cv06, Me.Label966, Me.TextBox222, Me.TextBox221, Me.Label964, Me.PictureBoxPlHomeColorML, Me.Label974, Me.Label967, Me.ComboBox89, Me.Label968, Me.ComboBox88, Me.Label969, Me.ComboBox87, Me.Label970, Me.ComboBox86, Me.Label971, Me.ComboBox85, Me.Label972, Me.ComboBox84, Me.Label973, Me.ComboBox83})
        Me.GroupBox174.Location = New System.Drawing.Point(206, 33)
        Me.GroupBox174.Name = "GroupBox174"
        Me.GroupBox174.Size = New System.Drawing.Size(197, 339)
        Me.GroupBox174.Text = "Player Home"
        Me.Label962.Location = New System.Drawing.Point(6, 22)
        Me.Label962.Name = "Label962"
        Me.Label962.Size = New System.Drawing.Size(52, 15)
        Me.Label962.Text = "cv0f kit"
        Me.Label963.Location = New System.Drawing.Point(6, 47)
        Me.Label963.Name = "Label963"
        Me.Label963.Size = New System.Drawing.Size(64, 15)
        Me.Label963.Text = "cv0f files"
        Me.TextBox219.Location = New System.Drawing.Point(138, 44)
        Me.TextBox219.Name = "TextBox219"
        Me.TextBox219.Size = New System.Drawing.Size(50, 20)
        Me.TextBox220.Location = New System.Drawing.Point(85, 44)
        Me.TextBox220.Name = "TextBox220"
        Me.TextBox220.Size = New System.Drawing.Size(50, 20)
        Me.ComboBoxPLH_cv0f.Location = New System.Drawing.Point(85, 19)
        Me.ComboBoxPLH_cv0f.Name = "ComboBoxPLH_cv0f"
        Me.ComboBoxPLH_cv0f.Size = New System.Drawing.Size(70, 21)
        Me.ComboBoxPLH_cv0f.Items.AddRange(Kit_Locations)
        Me.Label964.Location = New System.Drawing.Point(6, 120)
        Me.Label964.Name = "Label964"
        Me.Label964.Size = New System.Drawing.Size(40, 15)
        Me.Label964.Text = "Colour"
        Me.PictureBoxPlHomeColorML.Location = New System.Drawing.Point(85, 117)
        Me.PictureBoxPlHomeColorML.Name = "PictureBoxPlHomeColorML"
        Me.PictureBoxPlHomeColorML.Size = New System.Drawing.Size(50, 20)
        Me.PictureBoxPlHomeColorML.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxPlHomeColorML.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox221.Location = New System.Drawing.Point(138, 93)
        Me.TextBox221.Name = "TextBox221"
        Me.TextBox221.Size = New System.Drawing.Size(50, 20)
        Me.TextBox222.Location = New System.Drawing.Point(85, 93)
        Me.TextBox222.Name = "TextBox222"
        Me.TextBox222.Size = New System.Drawing.Size(50, 20)
        Me.Label965.Location = New System.Drawing.Point(6, 71)
        Me.Label965.Name = "Label965"
        Me.Label965.Size = New System.Drawing.Size(52, 15)
        Me.Label965.Text = "cv06 kit"
        Me.Label966.Location = New System.Drawing.Point(6, 96)
        Me.Label966.Name = "Label966"
        Me.Label966.Size = New System.Drawing.Size(64, 15)
        Me.Label966.Text = "cv06 files"
        Me.Label967.Location = New System.Drawing.Point(6, 163)
        Me.Label967.Name = "Label967"
        Me.Label967.Size = New System.Drawing.Size(52, 15)
        Me.Label967.Text = "3D Model"
        Me.Label968.Location = New System.Drawing.Point(6, 188)
        Me.Label968.Name = "Label968"
        Me.Label968.Size = New System.Drawing.Size(40, 15)
        Me.Label968.Text = "Collar"
        Me.Label969.Location = New System.Drawing.Point(6, 213)
        Me.Label969.Name = "Label969"
        Me.Label969.Size = New System.Drawing.Size(28, 15)
        Me.Label969.Text = "Flag"
        Me.Label970.Location = New System.Drawing.Point(6, 238)
        Me.Label970.Name = "Label970"
        Me.Label970.Size = New System.Drawing.Size(58, 15)
        Me.Label970.Text = "Back Name"
        Me.Label971.Location = New System.Drawing.Point(6, 263)
        Me.Label971.Name = "Label971"
        Me.Label971.Size = New System.Drawing.Size(64, 15)
        Me.Label971.Text = "Name Shape"
        Me.Label972.Location = New System.Drawing.Point(6, 288)
        Me.Label972.Name = "Label972"
        Me.Label972.Size = New System.Drawing.Size(76, 15)
        Me.Label972.Text = "Short Number"
        Me.Label973.Location = New System.Drawing.Point(6, 313)
        Me.Label973.Name = "Label973"
        Me.Label973.Size = New System.Drawing.Size(76, 15)
        Me.Label973.Text = "Front Number"
        Me.ComboBoxPLH_cv06.Location = New System.Drawing.Point(85, 68)
        Me.ComboBoxPLH_cv06.Name = "ComboBoxPLH_cv06"
        Me.ComboBoxPLH_cv06.Size = New System.Drawing.Size(70, 21)
        Me.ComboBoxPLH_cv06.Items.AddRange(Kit_Locations)
        Me.ComboBox83.Location = New System.Drawing.Point(85, 310)
        Me.ComboBox83.Name = "ComboBox83"
        Me.ComboBox83.Size = New System.Drawing.Size(70, 21)
        Me.ComboBox83.Items.AddRange(Byte_Values)
        Me.ComboBox84.Location = New System.Drawing.Point(85, 285)
        Me.ComboBox84.Name = "ComboBox84"
        Me.ComboBox84.Size = New System.Drawing.Size(70, 21)
        Me.ComboBox84.Items.AddRange(Byte_Values)
        Me.ComboBox85.Location = New System.Drawing.Point(85, 260)
        Me.ComboBox85.Name = "ComboBox85"
        Me.ComboBox85.Size = New System.Drawing.Size(70, 21)
        Me.ComboBox85.Items.AddRange(Byte_Values)
        Me.ComboBox86.Location = New System.Drawing.Point(85, 235)
        Me.ComboBox86.Name = "ComboBox86"
        Me.ComboBox86.Size = New System.Drawing.Size(70, 21)
        Me.ComboBox86.Items.AddRange(Byte_Values)
        Me.ComboBox87.Location = New System.Drawing.Point(85, 210)
        Me.ComboBox87.Name = "ComboBox87"
        Me.ComboBox87.Size = New System.Drawing.Size(70, 21)
        Me.ComboBox87.Items.AddRange(Byte_Values)
        Me.ComboBox88.Location = New System.Drawing.Point(85, 185)
        Me.ComboBox88.Name = "ComboBox88"
        Me.ComboBox88.Size = New System.Drawing.Size(70, 21)
        Me.ComboBox88.Items.AddRange(Byte_Values)
        Me.ComboBox89.Location = New System.Drawing.Point(85, 160)
        Me.ComboBox89.Name = "ComboBox89"
        Me.ComboBox89.Size = New System.Drawing.Size(70, 21)
        Me.ComboBox89.Items.AddRange(Byte_Values)
        Me.Label974.Location = New System.Drawing.Point(6, 144)
        Me.Label974.Name = "Label974"
        Me.Label974.Size = New System.Drawing.Size(80, 15)
        Me.Label974.Text = "Shape"
        'GroupBox175
        Me.GroupBox175.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label975, Me.ComboBoxGKH_cv0f, Me.Label976, Me.TextBox224, Me.TextBox223, Me.Label978, Me.ComboBoxGKH_cv06, Me.Label979, Me.TextBox226, Me.TextBox225, Me.Label977, Me.PictureBoxGKHomeColorML, Me.Label987, Me.Label980, Me.ComboBox98, Me.Label981, Me.ComboBox97, Me.Label982, Me.ComboBox96, Me.Label983, Me.ComboBox95, Me.Label984, Me.ComboBox94, Me.Label985, Me.ComboBox93, Me.Label986, Me.ComboBox92})
        Me.GroupBox175.Location = New System.Drawing.Point(6, 33)
        Me.GroupBox175.Name = "GroupBox175"
        Me.GroupBox175.Size = New System.Drawing.Size(197, 339)
        Me.GroupBox175.Text = "Goalkeeper Home"
        Me.Label975.Location = New System.Drawing.Point(6, 22)
        Me.Label975.Name = "Label975"
        Me.Label975.Size = New System.Drawing.Size(52, 15)
        Me.Label975.Text = "cv0f kit"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1207, 849)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabControl12, Me.ToolStrip1, Me.StatusStrip1, Me.MenuStrip})
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "ML_Editor"
        Me.Text = "PEES | Master League Editor"
        CType(Me.PictureBoxPlHomeColorML, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxGKAwayColorML, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxPlAwayColorML, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDMLMoney, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxStadeML, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLogo128ML, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLogo64ML, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxGKHomeColorML, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
