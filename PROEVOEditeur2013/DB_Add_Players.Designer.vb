<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DB_Add_Players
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
        Me.components = New System.ComponentModel.Container()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Button_Quit = New System.Windows.Forms.Button()
        Me.Button_Add_Players = New System.Windows.Forms.Button()
        Me.DataSet1 = New System.Data.DataSet()
        Me.Table_Players = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.Label1314 = New System.Windows.Forms.Label()
        Me.TextBox281 = New System.Windows.Forms.TextBox()
        Me.Label1037 = New System.Windows.Forms.Label()
        Me.TextBox_Nb_Edited_Players = New System.Windows.Forms.TextBox()
        Me.NUDMaxID = New System.Windows.Forms.NumericUpDown()
        Me.Label930 = New System.Windows.Forms.Label()
        Me.NUDMinID = New System.Windows.Forms.NumericUpDown()
        Me.Label917 = New System.Windows.Forms.Label()
        Me.Label929 = New System.Windows.Forms.Label()
        Me.NUDNbPlayerWanted = New System.Windows.Forms.NumericUpDown()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TextBoxNbPlayer_Max_DB = New System.Windows.Forms.TextBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button_Load_Nb_Players_Datas = New System.Windows.Forms.Button()
        Me.Label932 = New System.Windows.Forms.Label()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.RadioButton_Add_DB = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Add_OF = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Add_DB_et_OF = New System.Windows.Forms.RadioButton()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Table_Players, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDMaxID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDMinID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDNbPlayerWanted, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.Button_Quit.Location = New System.Drawing.Point(242, 396)
        Me.Button_Quit.Name = "Button_Quit"
        Me.Button_Quit.Size = New System.Drawing.Size(75, 30)
        Me.Button_Quit.TabIndex = 148
        Me.Button_Quit.Text = "Quit"
        Me.Button_Quit.UseVisualStyleBackColor = True
        '
        'Button_Add_Players
        '
        Me.Button_Add_Players.Enabled = False
        Me.Button_Add_Players.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Add_Players.Image = My.Resources.Resources.database_plus
        Me.Button_Add_Players.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Add_Players.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_Add_Players.Location = New System.Drawing.Point(112, 396)
        Me.Button_Add_Players.Name = "Button_Add_Players"
        Me.Button_Add_Players.Size = New System.Drawing.Size(124, 30)
        Me.Button_Add_Players.TabIndex = 147
        Me.Button_Add_Players.Text = "Add new Players"
        Me.Button_Add_Players.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_Add_Players.UseVisualStyleBackColor = True
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.Table_Players})
        '
        'Table_Players
        '
        Me.Table_Players.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2})
        Me.Table_Players.TableName = "Table_Players"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "Index"
        Me.DataColumn1.DataType = GetType(Short)
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "ID"
        Me.DataColumn2.DataType = GetType(UInteger)
        '
        'Label1314
        '
        Me.Label1314.AutoSize = True
        Me.Label1314.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1314.Location = New System.Drawing.Point(5, 32)
        Me.Label1314.Name = "Label1314"
        Me.Label1314.Size = New System.Drawing.Size(186, 13)
        Me.Label1314.TabIndex = 122
        Me.Label1314.Text = "Number of players max possible  in OF"
        '
        'TextBox281
        '
        Me.TextBox281.Location = New System.Drawing.Point(214, 29)
        Me.TextBox281.Name = "TextBox281"
        Me.TextBox281.Size = New System.Drawing.Size(86, 20)
        Me.TextBox281.TabIndex = 123
        Me.TextBox281.Text = "12160"
        Me.TextBox281.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1037
        '
        Me.Label1037.AutoSize = True
        Me.Label1037.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1037.Location = New System.Drawing.Point(5, 58)
        Me.Label1037.Name = "Label1037"
        Me.Label1037.Size = New System.Drawing.Size(169, 13)
        Me.Label1037.TabIndex = 61
        Me.Label1037.Text = "Number of edited players avalaible"
        '
        'TextBox_Nb_Edited_Players
        '
        Me.TextBox_Nb_Edited_Players.Location = New System.Drawing.Point(214, 55)
        Me.TextBox_Nb_Edited_Players.Name = "TextBox_Nb_Edited_Players"
        Me.TextBox_Nb_Edited_Players.Size = New System.Drawing.Size(86, 20)
        Me.TextBox_Nb_Edited_Players.TabIndex = 62
        Me.TextBox_Nb_Edited_Players.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUDMaxID
        '
        Me.NUDMaxID.Location = New System.Drawing.Point(214, 147)
        Me.NUDMaxID.Maximum = New Decimal(New Integer() {600000, 0, 0, 0})
        Me.NUDMaxID.Name = "NUDMaxID"
        Me.NUDMaxID.Size = New System.Drawing.Size(86, 20)
        Me.NUDMaxID.TabIndex = 5
        Me.NUDMaxID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDMaxID.ThousandsSeparator = True
        '
        'Label930
        '
        Me.Label930.AutoSize = True
        Me.Label930.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label930.Location = New System.Drawing.Point(167, 149)
        Me.Label930.Name = "Label930"
        Me.Label930.Size = New System.Drawing.Size(41, 13)
        Me.Label930.TabIndex = 4
        Me.Label930.Text = "ID Max"
        '
        'NUDMinID
        '
        Me.NUDMinID.Location = New System.Drawing.Point(214, 120)
        Me.NUDMinID.Maximum = New Decimal(New Integer() {500000, 0, 0, 0})
        Me.NUDMinID.Name = "NUDMinID"
        Me.NUDMinID.Size = New System.Drawing.Size(86, 20)
        Me.NUDMinID.TabIndex = 3
        Me.NUDMinID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDMinID.ThousandsSeparator = True
        '
        'Label917
        '
        Me.Label917.AutoSize = True
        Me.Label917.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label917.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label917.Location = New System.Drawing.Point(5, 94)
        Me.Label917.Name = "Label917"
        Me.Label917.Size = New System.Drawing.Size(208, 13)
        Me.Label917.TabIndex = 0
        Me.Label917.Text = "Number of players to generate"
        '
        'Label929
        '
        Me.Label929.AutoSize = True
        Me.Label929.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label929.Location = New System.Drawing.Point(167, 122)
        Me.Label929.Name = "Label929"
        Me.Label929.Size = New System.Drawing.Size(38, 13)
        Me.Label929.TabIndex = 2
        Me.Label929.Text = "ID Min"
        '
        'NUDNbPlayerWanted
        '
        Me.NUDNbPlayerWanted.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.NUDNbPlayerWanted.Location = New System.Drawing.Point(214, 92)
        Me.NUDNbPlayerWanted.Maximum = New Decimal(New Integer() {10160, 0, 0, 0})
        Me.NUDNbPlayerWanted.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDNbPlayerWanted.Name = "NUDNbPlayerWanted"
        Me.NUDNbPlayerWanted.Size = New System.Drawing.Size(86, 21)
        Me.NUDNbPlayerWanted.TabIndex = 1
        Me.NUDNbPlayerWanted.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDNbPlayerWanted.ThousandsSeparator = True
        Me.NUDNbPlayerWanted.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ToolTip1
        '
        Me.ToolTip1.BackColor = System.Drawing.Color.LemonChiffon
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Tips"
        '
        'TextBoxNbPlayer_Max_DB
        '
        Me.TextBoxNbPlayer_Max_DB.Location = New System.Drawing.Point(214, 64)
        Me.TextBoxNbPlayer_Max_DB.Name = "TextBoxNbPlayer_Max_DB"
        Me.TextBoxNbPlayer_Max_DB.Size = New System.Drawing.Size(86, 20)
        Me.TextBoxNbPlayer_Max_DB.TabIndex = 9
        Me.TextBoxNbPlayer_Max_DB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBoxNbPlayer_Max_DB, "The number of players in databse is without the 160 ""edited"" players.")
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(7, 396)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(99, 23)
        Me.ProgressBar1.TabIndex = 151
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.Label1314)
        Me.GroupControl1.Controls.Add(Me.TextBox281)
        Me.GroupControl1.Controls.Add(Me.NUDNbPlayerWanted)
        Me.GroupControl1.Controls.Add(Me.Label1037)
        Me.GroupControl1.Controls.Add(Me.Label929)
        Me.GroupControl1.Controls.Add(Me.TextBox_Nb_Edited_Players)
        Me.GroupControl1.Controls.Add(Me.Label917)
        Me.GroupControl1.Controls.Add(Me.NUDMinID)
        Me.GroupControl1.Controls.Add(Me.NUDMaxID)
        Me.GroupControl1.Controls.Add(Me.Label930)
        Me.GroupControl1.Location = New System.Drawing.Point(7, 110)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(310, 176)
        Me.GroupControl1.TabIndex = 152
        Me.GroupControl1.Text = "GroupControl1"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Enabled = False
        Me.CheckBox1.Font = New System.Drawing.Font("Trebuchet MS", 8.25!)
        Me.CheckBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox1.Location = New System.Drawing.Point(44, 32)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(197, 20)
        Me.CheckBox1.TabIndex = 116
        Me.CheckBox1.Text = "Unnamed_1974 not loaded (Datas)"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button_Load_Nb_Players_Datas
        '
        Me.Button_Load_Nb_Players_Datas.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button_Load_Nb_Players_Datas.Image = My.Resources.Resources.open
        Me.Button_Load_Nb_Players_Datas.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_Load_Nb_Players_Datas.Location = New System.Drawing.Point(8, 25)
        Me.Button_Load_Nb_Players_Datas.Name = "Button_Load_Nb_Players_Datas"
        Me.Button_Load_Nb_Players_Datas.Size = New System.Drawing.Size(30, 30)
        Me.Button_Load_Nb_Players_Datas.TabIndex = 101
        Me.Button_Load_Nb_Players_Datas.UseVisualStyleBackColor = True
        '
        'Label932
        '
        Me.Label932.AutoSize = True
        Me.Label932.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label932.Location = New System.Drawing.Point(5, 67)
        Me.Label932.Name = "Label932"
        Me.Label932.Size = New System.Drawing.Size(166, 13)
        Me.Label932.TabIndex = 8
        Me.Label932.Text = "Nb of players actually in database"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.CheckBox1)
        Me.GroupControl2.Controls.Add(Me.Button_Load_Nb_Players_Datas)
        Me.GroupControl2.Controls.Add(Me.TextBoxNbPlayer_Max_DB)
        Me.GroupControl2.Controls.Add(Me.Label932)
        Me.GroupControl2.Location = New System.Drawing.Point(7, 12)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(310, 92)
        Me.GroupControl2.TabIndex = 154
        Me.GroupControl2.Text = "Players in Database"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.RadioButton_Add_DB)
        Me.GroupControl3.Controls.Add(Me.RadioButton_Add_OF)
        Me.GroupControl3.Controls.Add(Me.RadioButton_Add_DB_et_OF)
        Me.GroupControl3.Location = New System.Drawing.Point(7, 293)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(310, 97)
        Me.GroupControl3.TabIndex = 155
        Me.GroupControl3.Text = "Options"
        '
        'RadioButton_Add_DB
        '
        Me.RadioButton_Add_DB.AutoSize = True
        Me.RadioButton_Add_DB.Location = New System.Drawing.Point(8, 71)
        Me.RadioButton_Add_DB.Name = "RadioButton_Add_DB"
        Me.RadioButton_Add_DB.Size = New System.Drawing.Size(132, 17)
        Me.RadioButton_Add_DB.TabIndex = 5
        Me.RadioButton_Add_DB.Text = "Add Players only in DB"
        Me.RadioButton_Add_DB.UseVisualStyleBackColor = True
        '
        'RadioButton_Add_OF
        '
        Me.RadioButton_Add_OF.AutoSize = True
        Me.RadioButton_Add_OF.Location = New System.Drawing.Point(8, 48)
        Me.RadioButton_Add_OF.Name = "RadioButton_Add_OF"
        Me.RadioButton_Add_OF.Size = New System.Drawing.Size(131, 17)
        Me.RadioButton_Add_OF.TabIndex = 4
        Me.RadioButton_Add_OF.Text = "Add Players only in OF"
        Me.RadioButton_Add_OF.UseVisualStyleBackColor = True
        '
        'RadioButton_Add_DB_et_OF
        '
        Me.RadioButton_Add_DB_et_OF.AutoSize = True
        Me.RadioButton_Add_DB_et_OF.Location = New System.Drawing.Point(8, 25)
        Me.RadioButton_Add_DB_et_OF.Name = "RadioButton_Add_DB_et_OF"
        Me.RadioButton_Add_DB_et_OF.Size = New System.Drawing.Size(148, 17)
        Me.RadioButton_Add_DB_et_OF.TabIndex = 3
        Me.RadioButton_Add_DB_et_OF.Text = "Add Players in DB and OF"
        Me.RadioButton_Add_DB_et_OF.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(324, 12)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(219, 211)
        Me.DataGridView1.TabIndex = 156
        '
        'DataGridView2
        '
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(324, 230)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(219, 196)
        Me.DataGridView2.TabIndex = 157
        '
        'DB_Add_Players
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(555, 431)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Button_Quit)
        Me.Controls.Add(Me.Button_Add_Players)
        Me.Name = "DB_Add_Players"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add Players"
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Table_Players, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDMaxID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDMinID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDNbPlayerWanted, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Button_Quit As System.Windows.Forms.Button
    Friend WithEvents Button_Add_Players As System.Windows.Forms.Button
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents Table_Players As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents Label1314 As System.Windows.Forms.Label
    Friend WithEvents TextBox281 As System.Windows.Forms.TextBox
    Friend WithEvents Label1037 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Nb_Edited_Players As System.Windows.Forms.TextBox
    Friend WithEvents NUDMaxID As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label930 As System.Windows.Forms.Label
    Friend WithEvents NUDMinID As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label917 As System.Windows.Forms.Label
    Friend WithEvents Label929 As System.Windows.Forms.Label
    Friend WithEvents NUDNbPlayerWanted As System.Windows.Forms.NumericUpDown
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button_Load_Nb_Players_Datas As System.Windows.Forms.Button
    Friend WithEvents Label932 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNbPlayer_Max_DB As System.Windows.Forms.TextBox
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents RadioButton_Add_DB As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Add_OF As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Add_DB_et_OF As System.Windows.Forms.RadioButton
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
End Class
