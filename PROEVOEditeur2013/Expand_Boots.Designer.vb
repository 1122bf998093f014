<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Expand_Boots
    Inherits System.Windows.Forms.Form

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Expand_Boots))
        Me.GroupBox187 = New System.Windows.Forms.GroupBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Button_Load_Boots_Preview = New System.Windows.Forms.Button()
        Me.Label1111 = New System.Windows.Forms.Label()
        Me.NUD_Nb_Boots = New System.Windows.Forms.NumericUpDown()
        Me.Button_Load_Boots_Datas = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Button_Quit = New System.Windows.Forms.Button()
        Me.Button_Add_Boots = New System.Windows.Forms.Button()
        Me.DataSet1 = New System.Data.DataSet()
        Me.Table_Boots_Preview = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.DataColumn5 = New System.Data.DataColumn()
        Me.Table_Extra_DLC_Boots_Preview = New System.Data.DataTable()
        Me.DataColumn6 = New System.Data.DataColumn()
        Me.DataColumn7 = New System.Data.DataColumn()
        Me.DataColumn8 = New System.Data.DataColumn()
        Me.DataColumn9 = New System.Data.DataColumn()
        Me.DataColumn10 = New System.Data.DataColumn()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CheckBox_Add_Boots_Preview = New System.Windows.Forms.CheckBox()
        Me.PictureBox_Boots_Preview = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CheckBox_Add_Boots_Datas = New System.Windows.Forms.CheckBox()
        Me.PictureBox_Boots_Datas = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox187.SuspendLayout()
        CType(Me.NUD_Nb_Boots, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Table_Boots_Preview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Table_Extra_DLC_Boots_Preview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox_Boots_Preview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Boots_Datas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox187
        '
        Me.GroupBox187.Controls.Add(Me.CheckBox1)
        Me.GroupBox187.Controls.Add(Me.CheckBox2)
        Me.GroupBox187.Controls.Add(Me.Button_Load_Boots_Preview)
        Me.GroupBox187.Controls.Add(Me.Label1111)
        Me.GroupBox187.Controls.Add(Me.NUD_Nb_Boots)
        Me.GroupBox187.Controls.Add(Me.Button_Load_Boots_Datas)
        Me.GroupBox187.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox187.Name = "GroupBox187"
        Me.GroupBox187.Size = New System.Drawing.Size(269, 134)
        Me.GroupBox187.TabIndex = 1
        Me.GroupBox187.TabStop = False
        Me.GroupBox187.Text = "Expand boots bin"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Enabled = False
        Me.CheckBox1.Font = New System.Drawing.Font("Trebuchet MS", 8.25!)
        Me.CheckBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox1.Location = New System.Drawing.Point(42, 27)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(197, 20)
        Me.CheckBox1.TabIndex = 116
        Me.CheckBox1.Text = "Unnamed_1823 not loaded (Datas)"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Enabled = False
        Me.CheckBox2.Font = New System.Drawing.Font("Trebuchet MS", 8.25!)
        Me.CheckBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox2.Location = New System.Drawing.Point(42, 64)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(208, 20)
        Me.CheckBox2.TabIndex = 115
        Me.CheckBox2.Text = "Unnamed_1814 not loaded (Preview)"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Button_Load_Boots_Preview
        '
        Me.Button_Load_Boots_Preview.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button_Load_Boots_Preview.Image = Global.PROEVOEditeur2013.My.Resources.Resources.open
        Me.Button_Load_Boots_Preview.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_Load_Boots_Preview.Location = New System.Drawing.Point(6, 56)
        Me.Button_Load_Boots_Preview.Name = "Button_Load_Boots_Preview"
        Me.Button_Load_Boots_Preview.Size = New System.Drawing.Size(30, 30)
        Me.Button_Load_Boots_Preview.TabIndex = 113
        Me.Button_Load_Boots_Preview.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Load_Boots_Preview.UseVisualStyleBackColor = True
        '
        'Label1111
        '
        Me.Label1111.AutoSize = True
        Me.Label1111.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1111.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1111.Location = New System.Drawing.Point(6, 102)
        Me.Label1111.Name = "Label1111"
        Me.Label1111.Size = New System.Drawing.Size(146, 13)
        Me.Label1111.TabIndex = 106
        Me.Label1111.Text = "Number of Boots wanted"
        '
        'NUD_Nb_Boots
        '
        Me.NUD_Nb_Boots.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_Nb_Boots.Location = New System.Drawing.Point(158, 100)
        Me.NUD_Nb_Boots.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NUD_Nb_Boots.Minimum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.NUD_Nb_Boots.Name = "NUD_Nb_Boots"
        Me.NUD_Nb_Boots.Size = New System.Drawing.Size(55, 20)
        Me.NUD_Nb_Boots.TabIndex = 105
        Me.NUD_Nb_Boots.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_Nb_Boots.Value = New Decimal(New Integer() {31, 0, 0, 0})
        '
        'Button_Load_Boots_Datas
        '
        Me.Button_Load_Boots_Datas.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button_Load_Boots_Datas.Image = Global.PROEVOEditeur2013.My.Resources.Resources.open
        Me.Button_Load_Boots_Datas.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_Load_Boots_Datas.Location = New System.Drawing.Point(6, 20)
        Me.Button_Load_Boots_Datas.Name = "Button_Load_Boots_Datas"
        Me.Button_Load_Boots_Datas.Size = New System.Drawing.Size(30, 30)
        Me.Button_Load_Boots_Datas.TabIndex = 101
        Me.Button_Load_Boots_Datas.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(287, 12)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(256, 260)
        Me.DataGridView1.TabIndex = 2
        '
        'Button_Quit
        '
        Me.Button_Quit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Quit.Image = Global.PROEVOEditeur2013.My.Resources.Resources.cancel
        Me.Button_Quit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Quit.Location = New System.Drawing.Point(206, 242)
        Me.Button_Quit.Name = "Button_Quit"
        Me.Button_Quit.Size = New System.Drawing.Size(75, 30)
        Me.Button_Quit.TabIndex = 148
        Me.Button_Quit.Text = "Quit"
        Me.Button_Quit.UseVisualStyleBackColor = True
        '
        'Button_Add_Boots
        '
        Me.Button_Add_Boots.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Add_Boots.Image = Global.PROEVOEditeur2013.My.Resources.Resources.database_plus
        Me.Button_Add_Boots.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Add_Boots.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_Add_Boots.Location = New System.Drawing.Point(76, 242)
        Me.Button_Add_Boots.Name = "Button_Add_Boots"
        Me.Button_Add_Boots.Size = New System.Drawing.Size(124, 30)
        Me.Button_Add_Boots.TabIndex = 147
        Me.Button_Add_Boots.Text = "Add new Boots"
        Me.Button_Add_Boots.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Add_Boots.UseVisualStyleBackColor = True
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.Table_Boots_Preview, Me.Table_Extra_DLC_Boots_Preview})
        '
        'Table_Boots_Preview
        '
        Me.Table_Boots_Preview.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5})
        Me.Table_Boots_Preview.TableName = "Table_Boots_Preview"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "Index"
        Me.DataColumn1.DataType = GetType(Short)
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "Offset"
        Me.DataColumn2.DataType = GetType(UInteger)
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "Lenght"
        Me.DataColumn3.DataType = GetType(UInteger)
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "Offset_Text"
        Me.DataColumn4.DataType = GetType(UInteger)
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "Text"
        '
        'Table_Extra_DLC_Boots_Preview
        '
        Me.Table_Extra_DLC_Boots_Preview.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10})
        Me.Table_Extra_DLC_Boots_Preview.TableName = "Table_Extra_DLC_Boots_Preview"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "Index"
        Me.DataColumn6.DataType = GetType(Short)
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "Offset"
        Me.DataColumn7.DataType = GetType(UInteger)
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "Lenght"
        Me.DataColumn8.DataType = GetType(UInteger)
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "Offset_Text"
        Me.DataColumn9.DataType = GetType(UInteger)
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "Text"
        '
        'DataGridView2
        '
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(549, 12)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(256, 260)
        Me.DataGridView2.TabIndex = 149
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckBox_Add_Boots_Preview)
        Me.GroupBox3.Controls.Add(Me.PictureBox_Boots_Preview)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.CheckBox_Add_Boots_Datas)
        Me.GroupBox3.Controls.Add(Me.PictureBox_Boots_Datas)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 152)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(269, 84)
        Me.GroupBox3.TabIndex = 159
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Expand datas options"
        '
        'CheckBox_Add_Boots_Preview
        '
        Me.CheckBox_Add_Boots_Preview.AutoSize = True
        Me.CheckBox_Add_Boots_Preview.Location = New System.Drawing.Point(183, 57)
        Me.CheckBox_Add_Boots_Preview.Name = "CheckBox_Add_Boots_Preview"
        Me.CheckBox_Add_Boots_Preview.Size = New System.Drawing.Size(46, 17)
        Me.CheckBox_Add_Boots_Preview.TabIndex = 144
        Me.CheckBox_Add_Boots_Preview.Text = "OFF"
        Me.CheckBox_Add_Boots_Preview.UseVisualStyleBackColor = True
        '
        'PictureBox_Boots_Preview
        '
        Me.PictureBox_Boots_Preview.BackgroundImage = CType(resources.GetObject("PictureBox_Boots_Preview.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox_Boots_Preview.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox_Boots_Preview.Location = New System.Drawing.Point(235, 49)
        Me.PictureBox_Boots_Preview.Name = "PictureBox_Boots_Preview"
        Me.PictureBox_Boots_Preview.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Boots_Preview.TabIndex = 147
        Me.PictureBox_Boots_Preview.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 57)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(169, 13)
        Me.Label4.TabIndex = 143
        Me.Label4.Text = "Expand number of boots (Preview)"
        '
        'CheckBox_Add_Boots_Datas
        '
        Me.CheckBox_Add_Boots_Datas.AutoSize = True
        Me.CheckBox_Add_Boots_Datas.Location = New System.Drawing.Point(183, 26)
        Me.CheckBox_Add_Boots_Datas.Name = "CheckBox_Add_Boots_Datas"
        Me.CheckBox_Add_Boots_Datas.Size = New System.Drawing.Size(46, 17)
        Me.CheckBox_Add_Boots_Datas.TabIndex = 142
        Me.CheckBox_Add_Boots_Datas.Text = "OFF"
        Me.CheckBox_Add_Boots_Datas.UseVisualStyleBackColor = True
        '
        'PictureBox_Boots_Datas
        '
        Me.PictureBox_Boots_Datas.BackgroundImage = CType(resources.GetObject("PictureBox_Boots_Datas.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox_Boots_Datas.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox_Boots_Datas.Enabled = False
        Me.PictureBox_Boots_Datas.Location = New System.Drawing.Point(235, 18)
        Me.PictureBox_Boots_Datas.Name = "PictureBox_Boots_Datas"
        Me.PictureBox_Boots_Datas.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Boots_Datas.TabIndex = 149
        Me.PictureBox_Boots_Datas.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(157, 13)
        Me.Label3.TabIndex = 141
        Me.Label3.Text = "Expand number of boots (datas)"
        '
        'Expand_Boots
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(813, 281)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.Button_Quit)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Button_Add_Boots)
        Me.Controls.Add(Me.GroupBox187)
        Me.Name = "Expand_Boots"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Expand Boots"
        Me.GroupBox187.ResumeLayout(False)
        Me.GroupBox187.PerformLayout()
        CType(Me.NUD_Nb_Boots, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Table_Boots_Preview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Table_Extra_DLC_Boots_Preview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox_Boots_Preview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Boots_Datas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox187 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1111 As System.Windows.Forms.Label
    Friend WithEvents NUD_Nb_Boots As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button_Load_Boots_Datas As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Button_Load_Boots_Preview As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button_Quit As System.Windows.Forms.Button
    Friend WithEvents Button_Add_Boots As System.Windows.Forms.Button
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents Table_Boots_Preview As System.Data.DataTable
    Friend WithEvents Table_Extra_DLC_Boots_Preview As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents DataColumn6 As System.Data.DataColumn
    Friend WithEvents DataColumn7 As System.Data.DataColumn
    Friend WithEvents DataColumn8 As System.Data.DataColumn
    Friend WithEvents DataColumn9 As System.Data.DataColumn
    Friend WithEvents DataColumn10 As System.Data.DataColumn
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_Add_Boots_Preview As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox_Boots_Preview As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_Add_Boots_Datas As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox_Boots_Datas As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
