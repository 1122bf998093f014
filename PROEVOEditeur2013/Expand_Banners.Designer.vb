<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Expand_Banners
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Expand_Banners))
        Me.GroupBox187 = New System.Windows.Forms.GroupBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Button_Load_Banners_Preview = New System.Windows.Forms.Button()
        Me.Label1111 = New System.Windows.Forms.Label()
        Me.NUD_Nb_Banners = New System.Windows.Forms.NumericUpDown()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Button_Quit = New System.Windows.Forms.Button()
        Me.Button_Add_Banners = New System.Windows.Forms.Button()
        Me.DataSet1 = New System.Data.DataSet()
        Me.Table_Banners_Preview = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.DataColumn5 = New System.Data.DataColumn()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CheckBox_Add_Balls_Preview = New System.Windows.Forms.CheckBox()
        Me.PictureBox_Balls_Preview = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.GroupBox187.SuspendLayout()
        CType(Me.NUD_Nb_Banners, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Table_Banners_Preview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox_Balls_Preview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox187
        '
        Me.GroupBox187.Controls.Add(Me.CheckBox2)
        Me.GroupBox187.Controls.Add(Me.Button_Load_Banners_Preview)
        Me.GroupBox187.Controls.Add(Me.Label1111)
        Me.GroupBox187.Controls.Add(Me.NUD_Nb_Banners)
        Me.GroupBox187.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox187.Name = "GroupBox187"
        Me.GroupBox187.Size = New System.Drawing.Size(269, 96)
        Me.GroupBox187.TabIndex = 1
        Me.GroupBox187.TabStop = False
        Me.GroupBox187.Text = "Expand banners bin"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Enabled = False
        Me.CheckBox2.Font = New System.Drawing.Font("Trebuchet MS", 8.25!)
        Me.CheckBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox2.Location = New System.Drawing.Point(42, 27)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(208, 20)
        Me.CheckBox2.TabIndex = 115
        Me.CheckBox2.Text = "Unnamed_2738 not loaded (Preview)"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Button_Load_Banners_Preview
        '
        Me.Button_Load_Banners_Preview.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button_Load_Banners_Preview.Image = My.Resources.Resources.open
        Me.Button_Load_Banners_Preview.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_Load_Banners_Preview.Location = New System.Drawing.Point(6, 19)
        Me.Button_Load_Banners_Preview.Name = "Button_Load_Banners_Preview"
        Me.Button_Load_Banners_Preview.Size = New System.Drawing.Size(30, 30)
        Me.Button_Load_Banners_Preview.TabIndex = 113
        Me.Button_Load_Banners_Preview.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Load_Banners_Preview.UseVisualStyleBackColor = True
        '
        'Label1111
        '
        Me.Label1111.AutoSize = True
        Me.Label1111.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1111.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1111.Location = New System.Drawing.Point(6, 65)
        Me.Label1111.Name = "Label1111"
        Me.Label1111.Size = New System.Drawing.Size(159, 13)
        Me.Label1111.TabIndex = 106
        Me.Label1111.Text = "Number of banners wanted"
        '
        'NUD_Nb_Banners
        '
        Me.NUD_Nb_Banners.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_Nb_Banners.Location = New System.Drawing.Point(171, 63)
        Me.NUD_Nb_Banners.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_Nb_Banners.Minimum = New Decimal(New Integer() {38, 0, 0, 0})
        Me.NUD_Nb_Banners.Name = "NUD_Nb_Banners"
        Me.NUD_Nb_Banners.Size = New System.Drawing.Size(55, 20)
        Me.NUD_Nb_Banners.TabIndex = 105
        Me.NUD_Nb_Banners.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_Nb_Banners.Value = New Decimal(New Integer() {38, 0, 0, 0})
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Button_Quit
        '
        Me.Button_Quit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Quit.Image = My.Resources.Resources.cancel
        Me.Button_Quit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Quit.Location = New System.Drawing.Point(206, 176)
        Me.Button_Quit.Name = "Button_Quit"
        Me.Button_Quit.Size = New System.Drawing.Size(75, 30)
        Me.Button_Quit.TabIndex = 148
        Me.Button_Quit.Text = "Quit"
        Me.Button_Quit.UseVisualStyleBackColor = True
        '
        'Button_Add_Banners
        '
        Me.Button_Add_Banners.Enabled = False
        Me.Button_Add_Banners.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Add_Banners.Image = My.Resources.Resources.database_plus
        Me.Button_Add_Banners.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Add_Banners.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_Add_Banners.Location = New System.Drawing.Point(65, 176)
        Me.Button_Add_Banners.Name = "Button_Add_Banners"
        Me.Button_Add_Banners.Size = New System.Drawing.Size(135, 30)
        Me.Button_Add_Banners.TabIndex = 147
        Me.Button_Add_Banners.Text = "Add new Banners"
        Me.Button_Add_Banners.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Add_Banners.UseVisualStyleBackColor = True
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.Table_Banners_Preview})
        '
        'Table_Banners_Preview
        '
        Me.Table_Banners_Preview.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5})
        Me.Table_Banners_Preview.TableName = "Table_Banners_Preview"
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
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckBox_Add_Balls_Preview)
        Me.GroupBox3.Controls.Add(Me.PictureBox_Balls_Preview)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 114)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(269, 56)
        Me.GroupBox3.TabIndex = 161
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Expand datas options"
        '
        'CheckBox_Add_Balls_Preview
        '
        Me.CheckBox_Add_Balls_Preview.AutoSize = True
        Me.CheckBox_Add_Balls_Preview.Location = New System.Drawing.Point(183, 29)
        Me.CheckBox_Add_Balls_Preview.Name = "CheckBox_Add_Balls_Preview"
        Me.CheckBox_Add_Balls_Preview.Size = New System.Drawing.Size(46, 17)
        Me.CheckBox_Add_Balls_Preview.TabIndex = 144
        Me.CheckBox_Add_Balls_Preview.Text = "OFF"
        Me.CheckBox_Add_Balls_Preview.UseVisualStyleBackColor = True
        '
        'PictureBox_Balls_Preview
        '
        Me.PictureBox_Balls_Preview.BackgroundImage = CType(resources.GetObject("PictureBox_Balls_Preview.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox_Balls_Preview.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox_Balls_Preview.Location = New System.Drawing.Point(235, 21)
        Me.PictureBox_Balls_Preview.Name = "PictureBox_Balls_Preview"
        Me.PictureBox_Balls_Preview.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox_Balls_Preview.TabIndex = 147
        Me.PictureBox_Balls_Preview.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(181, 13)
        Me.Label4.TabIndex = 143
        Me.Label4.Text = "Expand number of banners (Preview)"
        '
        'DataGridView2
        '
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(287, 12)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(256, 158)
        Me.DataGridView2.TabIndex = 162
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(287, 183)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(256, 23)
        Me.ProgressBar1.TabIndex = 163
        '
        'Expand_Banners
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(549, 216)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Button_Quit)
        Me.Controls.Add(Me.Button_Add_Banners)
        Me.Controls.Add(Me.GroupBox187)
        Me.Name = "Expand_Banners"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Expand Banners"
        Me.GroupBox187.ResumeLayout(False)
        Me.GroupBox187.PerformLayout()
        CType(Me.NUD_Nb_Banners, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Table_Banners_Preview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox_Balls_Preview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox187 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1111 As System.Windows.Forms.Label
    Friend WithEvents NUD_Nb_Banners As System.Windows.Forms.NumericUpDown
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Button_Load_Banners_Preview As System.Windows.Forms.Button
    Friend WithEvents Button_Quit As System.Windows.Forms.Button
    Friend WithEvents Button_Add_Banners As System.Windows.Forms.Button
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents Table_Banners_Preview As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_Add_Balls_Preview As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox_Balls_Preview As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
End Class
