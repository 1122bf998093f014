Partial Class Chants_Relink_DB
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Chants_Relink_DB))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.BtnSave_Chants = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button_Listen_Slot_8 = New System.Windows.Forms.Button()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.ComboBox_Chants_Slot_8 = New System.Windows.Forms.ComboBox()
        Me.NumericUpDown_Chants_Slot_8 = New System.Windows.Forms.NumericUpDown()
        Me.LabelControl_Slot_8 = New DevExpress.XtraEditors.LabelControl()
        Me.Button_Listen_Slot_7 = New System.Windows.Forms.Button()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.ComboBox_Chants_Slot_7 = New System.Windows.Forms.ComboBox()
        Me.NumericUpDown_Chants_Slot_7 = New System.Windows.Forms.NumericUpDown()
        Me.LabelControl_Slot_7 = New DevExpress.XtraEditors.LabelControl()
        Me.Button_Listen_Slot_6 = New System.Windows.Forms.Button()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.ComboBox_Chants_Slot_6 = New System.Windows.Forms.ComboBox()
        Me.NumericUpDown_Chants_Slot_6 = New System.Windows.Forms.NumericUpDown()
        Me.LabelControl_Slot_6 = New DevExpress.XtraEditors.LabelControl()
        Me.Button_Listen_Slot_5 = New System.Windows.Forms.Button()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.ComboBox_Chants_Slot_5 = New System.Windows.Forms.ComboBox()
        Me.NumericUpDown_Chants_Slot_5 = New System.Windows.Forms.NumericUpDown()
        Me.LabelControl_Slot_5 = New DevExpress.XtraEditors.LabelControl()
        Me.Button_Listen_Slot_4 = New System.Windows.Forms.Button()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.ComboBox_Chants_Slot_4 = New System.Windows.Forms.ComboBox()
        Me.NumericUpDown_Chants_Slot_4 = New System.Windows.Forms.NumericUpDown()
        Me.LabelControl_Slot_4 = New DevExpress.XtraEditors.LabelControl()
        Me.Button_Listen_Slot_3 = New System.Windows.Forms.Button()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.ComboBox_Chants_Slot_3 = New System.Windows.Forms.ComboBox()
        Me.NumericUpDown_Chants_Slot_3 = New System.Windows.Forms.NumericUpDown()
        Me.LabelControl_Slot_3 = New DevExpress.XtraEditors.LabelControl()
        Me.Button_Listen_Slot_2 = New System.Windows.Forms.Button()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.ComboBox_Chants_Slot_2 = New System.Windows.Forms.ComboBox()
        Me.NumericUpDown_Chants_Slot_2 = New System.Windows.Forms.NumericUpDown()
        Me.LabelControl_Slot_2 = New DevExpress.XtraEditors.LabelControl()
        Me.Button_Listen_Slot_1 = New System.Windows.Forms.Button()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.ComboBox_Chants_Slot_1 = New System.Windows.Forms.ComboBox()
        Me.NumericUpDown_Chants_Slot_1 = New System.Windows.Forms.NumericUpDown()
        Me.LabelControl_Slot_1 = New DevExpress.XtraEditors.LabelControl()
        Me.Button_Listen_Slot_0 = New System.Windows.Forms.Button()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.ComboBox_Chants_Slot_0 = New System.Windows.Forms.ComboBox()
        Me.NumericUpDown_Chants_Slot_0 = New System.Windows.Forms.NumericUpDown()
        Me.LabelControl_Slot_0 = New DevExpress.XtraEditors.LabelControl()
        Me.NumericUpDown_Nb_Slots = New System.Windows.Forms.NumericUpDown()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.ListView_Chants_Map = New System.Windows.Forms.ListView()
        Me.ColumnHeader32 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.NumericUpDown_Chants_Slot_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Chants_Slot_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Chants_Slot_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Chants_Slot_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Chants_Slot_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Chants_Slot_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Chants_Slot_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Chants_Slot_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Chants_Slot_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Nb_Slots, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(751, 428)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Annuler"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Red
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.CaptionImage = My.Resources.Resources.Chants_48
        Me.GroupControl1.Controls.Add(Me.BtnSave_Chants)
        Me.GroupControl1.Controls.Add(Me.GroupBox3)
        Me.GroupControl1.Controls.Add(Me.NumericUpDown_Nb_Slots)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Location = New System.Drawing.Point(2, 12)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(368, 446)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "TEAM NAME"
        '
        'BtnSave_Chants
        '
        Me.BtnSave_Chants.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BtnSave_Chants.Image = My.Resources.Resources.OK
        Me.BtnSave_Chants.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnSave_Chants.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BtnSave_Chants.Location = New System.Drawing.Point(240, 404)
        Me.BtnSave_Chants.Name = "BtnSave_Chants"
        Me.BtnSave_Chants.Size = New System.Drawing.Size(120, 30)
        Me.BtnSave_Chants.TabIndex = 212
        Me.BtnSave_Chants.Text = "Accept"
        Me.BtnSave_Chants.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button_Listen_Slot_8)
        Me.GroupBox3.Controls.Add(Me.LabelControl22)
        Me.GroupBox3.Controls.Add(Me.ComboBox_Chants_Slot_8)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown_Chants_Slot_8)
        Me.GroupBox3.Controls.Add(Me.LabelControl_Slot_8)
        Me.GroupBox3.Controls.Add(Me.Button_Listen_Slot_7)
        Me.GroupBox3.Controls.Add(Me.LabelControl20)
        Me.GroupBox3.Controls.Add(Me.ComboBox_Chants_Slot_7)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown_Chants_Slot_7)
        Me.GroupBox3.Controls.Add(Me.LabelControl_Slot_7)
        Me.GroupBox3.Controls.Add(Me.Button_Listen_Slot_6)
        Me.GroupBox3.Controls.Add(Me.LabelControl18)
        Me.GroupBox3.Controls.Add(Me.ComboBox_Chants_Slot_6)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown_Chants_Slot_6)
        Me.GroupBox3.Controls.Add(Me.LabelControl_Slot_6)
        Me.GroupBox3.Controls.Add(Me.Button_Listen_Slot_5)
        Me.GroupBox3.Controls.Add(Me.LabelControl16)
        Me.GroupBox3.Controls.Add(Me.ComboBox_Chants_Slot_5)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown_Chants_Slot_5)
        Me.GroupBox3.Controls.Add(Me.LabelControl_Slot_5)
        Me.GroupBox3.Controls.Add(Me.Button_Listen_Slot_4)
        Me.GroupBox3.Controls.Add(Me.LabelControl14)
        Me.GroupBox3.Controls.Add(Me.ComboBox_Chants_Slot_4)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown_Chants_Slot_4)
        Me.GroupBox3.Controls.Add(Me.LabelControl_Slot_4)
        Me.GroupBox3.Controls.Add(Me.Button_Listen_Slot_3)
        Me.GroupBox3.Controls.Add(Me.LabelControl12)
        Me.GroupBox3.Controls.Add(Me.ComboBox_Chants_Slot_3)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown_Chants_Slot_3)
        Me.GroupBox3.Controls.Add(Me.LabelControl_Slot_3)
        Me.GroupBox3.Controls.Add(Me.Button_Listen_Slot_2)
        Me.GroupBox3.Controls.Add(Me.LabelControl10)
        Me.GroupBox3.Controls.Add(Me.ComboBox_Chants_Slot_2)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown_Chants_Slot_2)
        Me.GroupBox3.Controls.Add(Me.LabelControl_Slot_2)
        Me.GroupBox3.Controls.Add(Me.Button_Listen_Slot_1)
        Me.GroupBox3.Controls.Add(Me.LabelControl8)
        Me.GroupBox3.Controls.Add(Me.ComboBox_Chants_Slot_1)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown_Chants_Slot_1)
        Me.GroupBox3.Controls.Add(Me.LabelControl_Slot_1)
        Me.GroupBox3.Controls.Add(Me.Button_Listen_Slot_0)
        Me.GroupBox3.Controls.Add(Me.LabelControl7)
        Me.GroupBox3.Controls.Add(Me.ComboBox_Chants_Slot_0)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown_Chants_Slot_0)
        Me.GroupBox3.Controls.Add(Me.LabelControl_Slot_0)
        Me.GroupBox3.Location = New System.Drawing.Point(7, 60)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(353, 338)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Chants Slots Settings"
        '
        'Button_Listen_Slot_8
        '
        Me.Button_Listen_Slot_8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button_Listen_Slot_8.Image = CType(resources.GetObject("Button_Listen_Slot_8.Image"), System.Drawing.Image)
        Me.Button_Listen_Slot_8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_Listen_Slot_8.Location = New System.Drawing.Point(315, 298)
        Me.Button_Listen_Slot_8.Name = "Button_Listen_Slot_8"
        Me.Button_Listen_Slot_8.Size = New System.Drawing.Size(30, 30)
        Me.Button_Listen_Slot_8.TabIndex = 213
        Me.Button_Listen_Slot_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Listen_Slot_8.UseVisualStyleBackColor = True
        '
        'LabelControl22
        '
        Me.LabelControl22.Location = New System.Drawing.Point(190, 307)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(22, 13)
        Me.LabelControl22.TabIndex = 212
        Me.LabelControl22.Text = ".adx"
        '
        'ComboBox_Chants_Slot_8
        '
        Me.ComboBox_Chants_Slot_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Chants_Slot_8.FormattingEnabled = True
        Me.ComboBox_Chants_Slot_8.Items.AddRange(New Object() {"dt00_x.img", "dt01.img", "dt02.img", "dt03.img", "dt04.img", "dt05.img", "dt06.img", "dt07.img", "dt08.img", "dt09.img", "dt10.img", "dt11.img", "dt0a.img", "dt0b.img", "dt0c.img", "dt0d.img", "dt0e.img", "dt0f.img", ""})
        Me.ComboBox_Chants_Slot_8.Location = New System.Drawing.Point(218, 304)
        Me.ComboBox_Chants_Slot_8.Name = "ComboBox_Chants_Slot_8"
        Me.ComboBox_Chants_Slot_8.Size = New System.Drawing.Size(91, 21)
        Me.ComboBox_Chants_Slot_8.TabIndex = 211
        '
        'NumericUpDown_Chants_Slot_8
        '
        Me.NumericUpDown_Chants_Slot_8.Location = New System.Drawing.Point(119, 305)
        Me.NumericUpDown_Chants_Slot_8.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown_Chants_Slot_8.Name = "NumericUpDown_Chants_Slot_8"
        Me.NumericUpDown_Chants_Slot_8.Size = New System.Drawing.Size(65, 20)
        Me.NumericUpDown_Chants_Slot_8.TabIndex = 210
        Me.NumericUpDown_Chants_Slot_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl_Slot_8
        '
        Me.LabelControl_Slot_8.Location = New System.Drawing.Point(6, 307)
        Me.LabelControl_Slot_8.Name = "LabelControl_Slot_8"
        Me.LabelControl_Slot_8.Size = New System.Drawing.Size(107, 13)
        Me.LabelControl_Slot_8.TabIndex = 209
        Me.LabelControl_Slot_8.Text = "9 | Slot 8  | unnamed_"
        '
        'Button_Listen_Slot_7
        '
        Me.Button_Listen_Slot_7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button_Listen_Slot_7.Image = CType(resources.GetObject("Button_Listen_Slot_7.Image"), System.Drawing.Image)
        Me.Button_Listen_Slot_7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_Listen_Slot_7.Location = New System.Drawing.Point(315, 262)
        Me.Button_Listen_Slot_7.Name = "Button_Listen_Slot_7"
        Me.Button_Listen_Slot_7.Size = New System.Drawing.Size(30, 30)
        Me.Button_Listen_Slot_7.TabIndex = 208
        Me.Button_Listen_Slot_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Listen_Slot_7.UseVisualStyleBackColor = True
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(190, 271)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(22, 13)
        Me.LabelControl20.TabIndex = 207
        Me.LabelControl20.Text = ".adx"
        '
        'ComboBox_Chants_Slot_7
        '
        Me.ComboBox_Chants_Slot_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Chants_Slot_7.FormattingEnabled = True
        Me.ComboBox_Chants_Slot_7.Items.AddRange(New Object() {"dt00_x.img", "dt01.img", "dt02.img", "dt03.img", "dt04.img", "dt05.img", "dt06.img", "dt07.img", "dt08.img", "dt09.img", "dt10.img", "dt11.img", "dt0a.img", "dt0b.img", "dt0c.img", "dt0d.img", "dt0e.img", "dt0f.img", ""})
        Me.ComboBox_Chants_Slot_7.Location = New System.Drawing.Point(218, 268)
        Me.ComboBox_Chants_Slot_7.Name = "ComboBox_Chants_Slot_7"
        Me.ComboBox_Chants_Slot_7.Size = New System.Drawing.Size(91, 21)
        Me.ComboBox_Chants_Slot_7.TabIndex = 206
        '
        'NumericUpDown_Chants_Slot_7
        '
        Me.NumericUpDown_Chants_Slot_7.Location = New System.Drawing.Point(119, 269)
        Me.NumericUpDown_Chants_Slot_7.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown_Chants_Slot_7.Name = "NumericUpDown_Chants_Slot_7"
        Me.NumericUpDown_Chants_Slot_7.Size = New System.Drawing.Size(65, 20)
        Me.NumericUpDown_Chants_Slot_7.TabIndex = 205
        Me.NumericUpDown_Chants_Slot_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl_Slot_7
        '
        Me.LabelControl_Slot_7.Location = New System.Drawing.Point(6, 271)
        Me.LabelControl_Slot_7.Name = "LabelControl_Slot_7"
        Me.LabelControl_Slot_7.Size = New System.Drawing.Size(107, 13)
        Me.LabelControl_Slot_7.TabIndex = 204
        Me.LabelControl_Slot_7.Text = "8 | Slot 7  | unnamed_"
        '
        'Button_Listen_Slot_6
        '
        Me.Button_Listen_Slot_6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button_Listen_Slot_6.Image = CType(resources.GetObject("Button_Listen_Slot_6.Image"), System.Drawing.Image)
        Me.Button_Listen_Slot_6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_Listen_Slot_6.Location = New System.Drawing.Point(315, 226)
        Me.Button_Listen_Slot_6.Name = "Button_Listen_Slot_6"
        Me.Button_Listen_Slot_6.Size = New System.Drawing.Size(30, 30)
        Me.Button_Listen_Slot_6.TabIndex = 203
        Me.Button_Listen_Slot_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Listen_Slot_6.UseVisualStyleBackColor = True
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(190, 235)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(22, 13)
        Me.LabelControl18.TabIndex = 202
        Me.LabelControl18.Text = ".adx"
        '
        'ComboBox_Chants_Slot_6
        '
        Me.ComboBox_Chants_Slot_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Chants_Slot_6.FormattingEnabled = True
        Me.ComboBox_Chants_Slot_6.Items.AddRange(New Object() {"dt00_x.img", "dt01.img", "dt02.img", "dt03.img", "dt04.img", "dt05.img", "dt06.img", "dt07.img", "dt08.img", "dt09.img", "dt10.img", "dt11.img", "dt0a.img", "dt0b.img", "dt0c.img", "dt0d.img", "dt0e.img", "dt0f.img", ""})
        Me.ComboBox_Chants_Slot_6.Location = New System.Drawing.Point(218, 232)
        Me.ComboBox_Chants_Slot_6.Name = "ComboBox_Chants_Slot_6"
        Me.ComboBox_Chants_Slot_6.Size = New System.Drawing.Size(91, 21)
        Me.ComboBox_Chants_Slot_6.TabIndex = 201
        '
        'NumericUpDown_Chants_Slot_6
        '
        Me.NumericUpDown_Chants_Slot_6.Location = New System.Drawing.Point(119, 233)
        Me.NumericUpDown_Chants_Slot_6.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown_Chants_Slot_6.Name = "NumericUpDown_Chants_Slot_6"
        Me.NumericUpDown_Chants_Slot_6.Size = New System.Drawing.Size(65, 20)
        Me.NumericUpDown_Chants_Slot_6.TabIndex = 200
        Me.NumericUpDown_Chants_Slot_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl_Slot_6
        '
        Me.LabelControl_Slot_6.Location = New System.Drawing.Point(6, 235)
        Me.LabelControl_Slot_6.Name = "LabelControl_Slot_6"
        Me.LabelControl_Slot_6.Size = New System.Drawing.Size(107, 13)
        Me.LabelControl_Slot_6.TabIndex = 199
        Me.LabelControl_Slot_6.Text = "7 | Slot 6  | unnamed_"
        '
        'Button_Listen_Slot_5
        '
        Me.Button_Listen_Slot_5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button_Listen_Slot_5.Image = CType(resources.GetObject("Button_Listen_Slot_5.Image"), System.Drawing.Image)
        Me.Button_Listen_Slot_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_Listen_Slot_5.Location = New System.Drawing.Point(315, 190)
        Me.Button_Listen_Slot_5.Name = "Button_Listen_Slot_5"
        Me.Button_Listen_Slot_5.Size = New System.Drawing.Size(30, 30)
        Me.Button_Listen_Slot_5.TabIndex = 198
        Me.Button_Listen_Slot_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Listen_Slot_5.UseVisualStyleBackColor = True
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(190, 199)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(22, 13)
        Me.LabelControl16.TabIndex = 197
        Me.LabelControl16.Text = ".adx"
        '
        'ComboBox_Chants_Slot_5
        '
        Me.ComboBox_Chants_Slot_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Chants_Slot_5.FormattingEnabled = True
        Me.ComboBox_Chants_Slot_5.Items.AddRange(New Object() {"dt00_x.img", "dt01.img", "dt02.img", "dt03.img", "dt04.img", "dt05.img", "dt06.img", "dt07.img", "dt08.img", "dt09.img", "dt10.img", "dt11.img", "dt0a.img", "dt0b.img", "dt0c.img", "dt0d.img", "dt0e.img", "dt0f.img", ""})
        Me.ComboBox_Chants_Slot_5.Location = New System.Drawing.Point(218, 196)
        Me.ComboBox_Chants_Slot_5.Name = "ComboBox_Chants_Slot_5"
        Me.ComboBox_Chants_Slot_5.Size = New System.Drawing.Size(91, 21)
        Me.ComboBox_Chants_Slot_5.TabIndex = 196
        '
        'NumericUpDown_Chants_Slot_5
        '
        Me.NumericUpDown_Chants_Slot_5.Location = New System.Drawing.Point(119, 197)
        Me.NumericUpDown_Chants_Slot_5.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown_Chants_Slot_5.Name = "NumericUpDown_Chants_Slot_5"
        Me.NumericUpDown_Chants_Slot_5.Size = New System.Drawing.Size(65, 20)
        Me.NumericUpDown_Chants_Slot_5.TabIndex = 195
        Me.NumericUpDown_Chants_Slot_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl_Slot_5
        '
        Me.LabelControl_Slot_5.Location = New System.Drawing.Point(6, 199)
        Me.LabelControl_Slot_5.Name = "LabelControl_Slot_5"
        Me.LabelControl_Slot_5.Size = New System.Drawing.Size(107, 13)
        Me.LabelControl_Slot_5.TabIndex = 194
        Me.LabelControl_Slot_5.Text = "6 | Slot 5  | unnamed_"
        '
        'Button_Listen_Slot_4
        '
        Me.Button_Listen_Slot_4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button_Listen_Slot_4.Image = CType(resources.GetObject("Button_Listen_Slot_4.Image"), System.Drawing.Image)
        Me.Button_Listen_Slot_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_Listen_Slot_4.Location = New System.Drawing.Point(315, 154)
        Me.Button_Listen_Slot_4.Name = "Button_Listen_Slot_4"
        Me.Button_Listen_Slot_4.Size = New System.Drawing.Size(30, 30)
        Me.Button_Listen_Slot_4.TabIndex = 193
        Me.Button_Listen_Slot_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Listen_Slot_4.UseVisualStyleBackColor = True
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(190, 163)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(22, 13)
        Me.LabelControl14.TabIndex = 192
        Me.LabelControl14.Text = ".adx"
        '
        'ComboBox_Chants_Slot_4
        '
        Me.ComboBox_Chants_Slot_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Chants_Slot_4.FormattingEnabled = True
        Me.ComboBox_Chants_Slot_4.Items.AddRange(New Object() {"dt00_x.img", "dt01.img", "dt02.img", "dt03.img", "dt04.img", "dt05.img", "dt06.img", "dt07.img", "dt08.img", "dt09.img", "dt10.img", "dt11.img", "dt0a.img", "dt0b.img", "dt0c.img", "dt0d.img", "dt0e.img", "dt0f.img", ""})
        Me.ComboBox_Chants_Slot_4.Location = New System.Drawing.Point(218, 160)
        Me.ComboBox_Chants_Slot_4.Name = "ComboBox_Chants_Slot_4"
        Me.ComboBox_Chants_Slot_4.Size = New System.Drawing.Size(91, 21)
        Me.ComboBox_Chants_Slot_4.TabIndex = 191
        '
        'NumericUpDown_Chants_Slot_4
        '
        Me.NumericUpDown_Chants_Slot_4.Location = New System.Drawing.Point(119, 161)
        Me.NumericUpDown_Chants_Slot_4.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown_Chants_Slot_4.Name = "NumericUpDown_Chants_Slot_4"
        Me.NumericUpDown_Chants_Slot_4.Size = New System.Drawing.Size(65, 20)
        Me.NumericUpDown_Chants_Slot_4.TabIndex = 190
        Me.NumericUpDown_Chants_Slot_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl_Slot_4
        '
        Me.LabelControl_Slot_4.Location = New System.Drawing.Point(6, 163)
        Me.LabelControl_Slot_4.Name = "LabelControl_Slot_4"
        Me.LabelControl_Slot_4.Size = New System.Drawing.Size(107, 13)
        Me.LabelControl_Slot_4.TabIndex = 189
        Me.LabelControl_Slot_4.Text = "5 | Slot 4  | unnamed_"
        '
        'Button_Listen_Slot_3
        '
        Me.Button_Listen_Slot_3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button_Listen_Slot_3.Image = CType(resources.GetObject("Button_Listen_Slot_3.Image"), System.Drawing.Image)
        Me.Button_Listen_Slot_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_Listen_Slot_3.Location = New System.Drawing.Point(315, 118)
        Me.Button_Listen_Slot_3.Name = "Button_Listen_Slot_3"
        Me.Button_Listen_Slot_3.Size = New System.Drawing.Size(30, 30)
        Me.Button_Listen_Slot_3.TabIndex = 188
        Me.Button_Listen_Slot_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Listen_Slot_3.UseVisualStyleBackColor = True
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(190, 127)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(22, 13)
        Me.LabelControl12.TabIndex = 187
        Me.LabelControl12.Text = ".adx"
        '
        'ComboBox_Chants_Slot_3
        '
        Me.ComboBox_Chants_Slot_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Chants_Slot_3.FormattingEnabled = True
        Me.ComboBox_Chants_Slot_3.Items.AddRange(New Object() {"dt00_x.img", "dt01.img", "dt02.img", "dt03.img", "dt04.img", "dt05.img", "dt06.img", "dt07.img", "dt08.img", "dt09.img", "dt10.img", "dt11.img", "dt0a.img", "dt0b.img", "dt0c.img", "dt0d.img", "dt0e.img", "dt0f.img", ""})
        Me.ComboBox_Chants_Slot_3.Location = New System.Drawing.Point(218, 124)
        Me.ComboBox_Chants_Slot_3.Name = "ComboBox_Chants_Slot_3"
        Me.ComboBox_Chants_Slot_3.Size = New System.Drawing.Size(91, 21)
        Me.ComboBox_Chants_Slot_3.TabIndex = 186
        '
        'NumericUpDown_Chants_Slot_3
        '
        Me.NumericUpDown_Chants_Slot_3.Location = New System.Drawing.Point(119, 125)
        Me.NumericUpDown_Chants_Slot_3.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown_Chants_Slot_3.Name = "NumericUpDown_Chants_Slot_3"
        Me.NumericUpDown_Chants_Slot_3.Size = New System.Drawing.Size(65, 20)
        Me.NumericUpDown_Chants_Slot_3.TabIndex = 185
        Me.NumericUpDown_Chants_Slot_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl_Slot_3
        '
        Me.LabelControl_Slot_3.Location = New System.Drawing.Point(6, 127)
        Me.LabelControl_Slot_3.Name = "LabelControl_Slot_3"
        Me.LabelControl_Slot_3.Size = New System.Drawing.Size(107, 13)
        Me.LabelControl_Slot_3.TabIndex = 184
        Me.LabelControl_Slot_3.Text = "4 | Slot 3  | unnamed_"
        '
        'Button_Listen_Slot_2
        '
        Me.Button_Listen_Slot_2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button_Listen_Slot_2.Image = CType(resources.GetObject("Button_Listen_Slot_2.Image"), System.Drawing.Image)
        Me.Button_Listen_Slot_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_Listen_Slot_2.Location = New System.Drawing.Point(315, 82)
        Me.Button_Listen_Slot_2.Name = "Button_Listen_Slot_2"
        Me.Button_Listen_Slot_2.Size = New System.Drawing.Size(30, 30)
        Me.Button_Listen_Slot_2.TabIndex = 183
        Me.Button_Listen_Slot_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Listen_Slot_2.UseVisualStyleBackColor = True
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(190, 91)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(22, 13)
        Me.LabelControl10.TabIndex = 182
        Me.LabelControl10.Text = ".adx"
        '
        'ComboBox_Chants_Slot_2
        '
        Me.ComboBox_Chants_Slot_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Chants_Slot_2.FormattingEnabled = True
        Me.ComboBox_Chants_Slot_2.Items.AddRange(New Object() {"dt00_x.img", "dt01.img", "dt02.img", "dt03.img", "dt04.img", "dt05.img", "dt06.img", "dt07.img", "dt08.img", "dt09.img", "dt10.img", "dt11.img", "dt0a.img", "dt0b.img", "dt0c.img", "dt0d.img", "dt0e.img", "dt0f.img", ""})
        Me.ComboBox_Chants_Slot_2.Location = New System.Drawing.Point(218, 88)
        Me.ComboBox_Chants_Slot_2.Name = "ComboBox_Chants_Slot_2"
        Me.ComboBox_Chants_Slot_2.Size = New System.Drawing.Size(91, 21)
        Me.ComboBox_Chants_Slot_2.TabIndex = 181
        '
        'NumericUpDown_Chants_Slot_2
        '
        Me.NumericUpDown_Chants_Slot_2.Location = New System.Drawing.Point(119, 89)
        Me.NumericUpDown_Chants_Slot_2.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown_Chants_Slot_2.Name = "NumericUpDown_Chants_Slot_2"
        Me.NumericUpDown_Chants_Slot_2.Size = New System.Drawing.Size(65, 20)
        Me.NumericUpDown_Chants_Slot_2.TabIndex = 180
        Me.NumericUpDown_Chants_Slot_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl_Slot_2
        '
        Me.LabelControl_Slot_2.Location = New System.Drawing.Point(6, 91)
        Me.LabelControl_Slot_2.Name = "LabelControl_Slot_2"
        Me.LabelControl_Slot_2.Size = New System.Drawing.Size(107, 13)
        Me.LabelControl_Slot_2.TabIndex = 179
        Me.LabelControl_Slot_2.Text = "3 | Slot 2  | unnamed_"
        '
        'Button_Listen_Slot_1
        '
        Me.Button_Listen_Slot_1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button_Listen_Slot_1.Image = My.Resources.Resources.Listen_16
        Me.Button_Listen_Slot_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_Listen_Slot_1.Location = New System.Drawing.Point(315, 46)
        Me.Button_Listen_Slot_1.Name = "Button_Listen_Slot_1"
        Me.Button_Listen_Slot_1.Size = New System.Drawing.Size(30, 30)
        Me.Button_Listen_Slot_1.TabIndex = 178
        Me.Button_Listen_Slot_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Listen_Slot_1.UseVisualStyleBackColor = True
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(190, 55)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(22, 13)
        Me.LabelControl8.TabIndex = 177
        Me.LabelControl8.Text = ".adx"
        '
        'ComboBox_Chants_Slot_1
        '
        Me.ComboBox_Chants_Slot_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Chants_Slot_1.FormattingEnabled = True
        Me.ComboBox_Chants_Slot_1.Items.AddRange(New Object() {"dt00_x.img", "dt01.img", "dt02.img", "dt03.img", "dt04.img", "dt05.img", "dt06.img", "dt07.img", "dt08.img", "dt09.img", "dt10.img", "dt11.img", "dt0a.img", "dt0b.img", "dt0c.img", "dt0d.img", "dt0e.img", "dt0f.img", ""})
        Me.ComboBox_Chants_Slot_1.Location = New System.Drawing.Point(218, 52)
        Me.ComboBox_Chants_Slot_1.Name = "ComboBox_Chants_Slot_1"
        Me.ComboBox_Chants_Slot_1.Size = New System.Drawing.Size(91, 21)
        Me.ComboBox_Chants_Slot_1.TabIndex = 176
        '
        'NumericUpDown_Chants_Slot_1
        '
        Me.NumericUpDown_Chants_Slot_1.Location = New System.Drawing.Point(119, 53)
        Me.NumericUpDown_Chants_Slot_1.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown_Chants_Slot_1.Name = "NumericUpDown_Chants_Slot_1"
        Me.NumericUpDown_Chants_Slot_1.Size = New System.Drawing.Size(65, 20)
        Me.NumericUpDown_Chants_Slot_1.TabIndex = 175
        Me.NumericUpDown_Chants_Slot_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl_Slot_1
        '
        Me.LabelControl_Slot_1.Location = New System.Drawing.Point(6, 55)
        Me.LabelControl_Slot_1.Name = "LabelControl_Slot_1"
        Me.LabelControl_Slot_1.Size = New System.Drawing.Size(107, 13)
        Me.LabelControl_Slot_1.TabIndex = 174
        Me.LabelControl_Slot_1.Text = "2 | Slot 1  | unnamed_"
        '
        'Button_Listen_Slot_0
        '
        Me.Button_Listen_Slot_0.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button_Listen_Slot_0.Image = My.Resources.Resources.Listen_16
        Me.Button_Listen_Slot_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_Listen_Slot_0.Location = New System.Drawing.Point(315, 10)
        Me.Button_Listen_Slot_0.Name = "Button_Listen_Slot_0"
        Me.Button_Listen_Slot_0.Size = New System.Drawing.Size(30, 30)
        Me.Button_Listen_Slot_0.TabIndex = 173
        Me.Button_Listen_Slot_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Listen_Slot_0.UseVisualStyleBackColor = True
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(190, 19)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(22, 13)
        Me.LabelControl7.TabIndex = 172
        Me.LabelControl7.Text = ".adx"
        '
        'ComboBox_Chants_Slot_0
        '
        Me.ComboBox_Chants_Slot_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Chants_Slot_0.FormattingEnabled = True
        Me.ComboBox_Chants_Slot_0.Items.AddRange(New Object() {"dt00_x.img", "dt01.img", "dt02.img", "dt03.img", "dt04.img", "dt05.img", "dt06.img", "dt07.img", "dt08.img", "dt09.img", "dt10.img", "dt11.img", "dt0a.img", "dt0b.img", "dt0c.img", "dt0d.img", "dt0e.img", "dt0f.img", ""})
        Me.ComboBox_Chants_Slot_0.Location = New System.Drawing.Point(218, 16)
        Me.ComboBox_Chants_Slot_0.Name = "ComboBox_Chants_Slot_0"
        Me.ComboBox_Chants_Slot_0.Size = New System.Drawing.Size(91, 21)
        Me.ComboBox_Chants_Slot_0.TabIndex = 171
        '
        'NumericUpDown_Chants_Slot_0
        '
        Me.NumericUpDown_Chants_Slot_0.Location = New System.Drawing.Point(119, 17)
        Me.NumericUpDown_Chants_Slot_0.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown_Chants_Slot_0.Name = "NumericUpDown_Chants_Slot_0"
        Me.NumericUpDown_Chants_Slot_0.Size = New System.Drawing.Size(65, 20)
        Me.NumericUpDown_Chants_Slot_0.TabIndex = 170
        Me.NumericUpDown_Chants_Slot_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl_Slot_0
        '
        Me.LabelControl_Slot_0.Location = New System.Drawing.Point(6, 19)
        Me.LabelControl_Slot_0.Name = "LabelControl_Slot_0"
        Me.LabelControl_Slot_0.Size = New System.Drawing.Size(107, 13)
        Me.LabelControl_Slot_0.TabIndex = 169
        Me.LabelControl_Slot_0.Text = "1 | Slot 0  | unnamed_"
        '
        'NumericUpDown_Nb_Slots
        '
        Me.NumericUpDown_Nb_Slots.Location = New System.Drawing.Point(126, 404)
        Me.NumericUpDown_Nb_Slots.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown_Nb_Slots.Name = "NumericUpDown_Nb_Slots"
        Me.NumericUpDown_Nb_Slots.Size = New System.Drawing.Size(65, 20)
        Me.NumericUpDown_Nb_Slots.TabIndex = 211
        Me.NumericUpDown_Nb_Slots.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(42, 407)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(78, 13)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "Number of Slot :"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(376, 12)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(526, 410)
        Me.XtraTabControl1.TabIndex = 2
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.ListView_Chants_Map)
        Me.XtraTabPage1.Controls.Add(Me.ToolStrip1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(520, 382)
        Me.XtraTabPage1.Text = "Chants Map by Slots in IMG"
        '
        'ListView_Chants_Map
        '
        Me.ListView_Chants_Map.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader32, Me.ColumnHeader1})
        Me.ListView_Chants_Map.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView_Chants_Map.FullRowSelect = True
        Me.ListView_Chants_Map.GridLines = True
        Me.ListView_Chants_Map.HideSelection = False
        Me.ListView_Chants_Map.Location = New System.Drawing.Point(0, 25)
        Me.ListView_Chants_Map.Name = "ListView_Chants_Map"
        Me.ListView_Chants_Map.Size = New System.Drawing.Size(520, 357)
        Me.ListView_Chants_Map.TabIndex = 1
        Me.ListView_Chants_Map.UseCompatibleStateImageBehavior = False
        Me.ListView_Chants_Map.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader32
        '
        Me.ColumnHeader32.Text = "Slot"
        Me.ColumnHeader32.Width = 150
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Chants Linked to"
        Me.ColumnHeader1.Width = 340
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.ToolStripComboBox1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(520, 25)
        Me.ToolStrip1.TabIndex = 155
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(56, 22)
        Me.ToolStripLabel1.Text = "IMG File :"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"dt00_x.img", "dt01.img", "dt02.img", "dt03.img", "dt04.img", "dt05.img", "dt06.img", "dt07.img", "dt08.img", "dt09.img", "dt10.img", "dt11.img", "dt0a.img", "dt0b.img", "dt0c.img", "dt0d.img", "dt0e.img", "dt0f.img"})
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(121, 25)
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(520, 382)
        Me.XtraTabPage2.Text = "Chants Map by Teams"
        '
        'Chants_Relink_DB
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(909, 469)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Chants_Relink_DB"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "P.E.E.S. | Chants Relink"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.NumericUpDown_Chants_Slot_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Chants_Slot_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Chants_Slot_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Chants_Slot_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Chants_Slot_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Chants_Slot_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Chants_Slot_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Chants_Slot_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Chants_Slot_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Nb_Slots, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
