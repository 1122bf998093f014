<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Simple_Teams_Wizard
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.TextBox232 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.NUD_Start_Index = New System.Windows.Forms.NumericUpDown()
        Me.Label1098 = New System.Windows.Forms.Label()
        Me.Label1097 = New System.Windows.Forms.Label()
        Me.NUD_Nb_New_Teams = New System.Windows.Forms.NumericUpDown()
        Me.Label1096 = New System.Windows.Forms.Label()
        Me.ComboBox_License = New System.Windows.Forms.ComboBox()
        Me.Label1095 = New System.Windows.Forms.Label()
        Me.ComboBox_Continent = New System.Windows.Forms.ComboBox()
        Me.Label1094 = New System.Windows.Forms.Label()
        Me.ComboBox_Country = New System.Windows.Forms.ComboBox()
        Me.Label1093 = New System.Windows.Forms.Label()
        Me.NUD_Start_ID_Team = New System.Windows.Forms.NumericUpDown()
        Me.Button_Generate_Teams = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_Start_Index, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_Nb_New_Teams, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_Start_ID_Team, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(541, 391)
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(116, 260)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Create Team ID"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown1.Location = New System.Drawing.Point(204, 258)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {4000, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(79, 20)
        Me.NumericUpDown1.TabIndex = 2
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown1.ThousandsSeparator = True
        Me.NumericUpDown1.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        '
        'TextBox232
        '
        Me.TextBox232.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TextBox232.Location = New System.Drawing.Point(204, 284)
        Me.TextBox232.MaxLength = 29
        Me.TextBox232.Name = "TextBox232"
        Me.TextBox232.Size = New System.Drawing.Size(241, 21)
        Me.TextBox232.TabIndex = 95
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(116, 287)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 13)
        Me.Label2.TabIndex = 96
        Me.Label2.Text = "Team Name"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(119, 339)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(116, 17)
        Me.CheckBox1.TabIndex = 97
        Me.CheckBox1.Text = "Fill new Team with "
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New System.Drawing.Point(231, 338)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(52, 20)
        Me.NumericUpDown2.TabIndex = 98
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown2.Value = New Decimal(New Integer() {23, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(289, 340)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 13)
        Me.Label3.TabIndex = 99
        Me.Label3.Text = "free players"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(116, 314)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 13)
        Me.Label4.TabIndex = 101
        Me.Label4.Text = "Short Name"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TextBox1.Location = New System.Drawing.Point(204, 311)
        Me.TextBox1.MaxLength = 3
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(79, 21)
        Me.TextBox1.TabIndex = 100
        '
        'NUD_Start_Index
        '
        Me.NUD_Start_Index.Location = New System.Drawing.Point(156, 74)
        Me.NUD_Start_Index.Maximum = New Decimal(New Integer() {399, 0, 0, 0})
        Me.NUD_Start_Index.Name = "NUD_Start_Index"
        Me.NUD_Start_Index.Size = New System.Drawing.Size(66, 20)
        Me.NUD_Start_Index.TabIndex = 114
        Me.NUD_Start_Index.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1098
        '
        Me.Label1098.AutoSize = True
        Me.Label1098.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1098.Location = New System.Drawing.Point(12, 73)
        Me.Label1098.Name = "Label1098"
        Me.Label1098.Size = New System.Drawing.Size(100, 13)
        Me.Label1098.TabIndex = 113
        Me.Label1098.Text = "Started Team Index"
        '
        'Label1097
        '
        Me.Label1097.AutoSize = True
        Me.Label1097.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1097.Location = New System.Drawing.Point(12, 47)
        Me.Label1097.Name = "Label1097"
        Me.Label1097.Size = New System.Drawing.Size(96, 13)
        Me.Label1097.TabIndex = 112
        Me.Label1097.Text = "New start Team ID"
        '
        'NUD_Nb_New_Teams
        '
        Me.NUD_Nb_New_Teams.Location = New System.Drawing.Point(156, 21)
        Me.NUD_Nb_New_Teams.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NUD_Nb_New_Teams.Name = "NUD_Nb_New_Teams"
        Me.NUD_Nb_New_Teams.Size = New System.Drawing.Size(66, 20)
        Me.NUD_Nb_New_Teams.TabIndex = 111
        Me.NUD_Nb_New_Teams.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1096
        '
        Me.Label1096.AutoSize = True
        Me.Label1096.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1096.Location = New System.Drawing.Point(12, 23)
        Me.Label1096.Name = "Label1096"
        Me.Label1096.Size = New System.Drawing.Size(138, 13)
        Me.Label1096.TabIndex = 110
        Me.Label1096.Text = "Enter Number of new teams"
        '
        'ComboBox_License
        '
        Me.ComboBox_License.FormattingEnabled = True
        Me.ComboBox_License.Items.AddRange(New Object() {"Unlicensed Nation", "Licensed Nation", "Unlicensed Club", "Licensed Club", "Licensed Classic", "Licensed Imaginary"})
        Me.ComboBox_License.Location = New System.Drawing.Point(92, 215)
        Me.ComboBox_License.MaxDropDownItems = 15
        Me.ComboBox_License.Name = "ComboBox_License"
        Me.ComboBox_License.Size = New System.Drawing.Size(277, 21)
        Me.ComboBox_License.TabIndex = 109
        '
        'Label1095
        '
        Me.Label1095.AutoSize = True
        Me.Label1095.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1095.Location = New System.Drawing.Point(24, 218)
        Me.Label1095.Name = "Label1095"
        Me.Label1095.Size = New System.Drawing.Size(44, 13)
        Me.Label1095.TabIndex = 108
        Me.Label1095.Text = "License"
        '
        'ComboBox_Continent
        '
        Me.ComboBox_Continent.FormattingEnabled = True
        Me.ComboBox_Continent.Items.AddRange(New Object() {"Europe", "Middle Est Europe", "Africa", "North America", "South America", "Oceania", "Middle Est Asia", "Asia", "Imaginary", "Classic Europe", "Classic America"})
        Me.ComboBox_Continent.Location = New System.Drawing.Point(92, 188)
        Me.ComboBox_Continent.MaxDropDownItems = 15
        Me.ComboBox_Continent.Name = "ComboBox_Continent"
        Me.ComboBox_Continent.Size = New System.Drawing.Size(277, 21)
        Me.ComboBox_Continent.TabIndex = 107
        '
        'Label1094
        '
        Me.Label1094.AutoSize = True
        Me.Label1094.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1094.Location = New System.Drawing.Point(24, 192)
        Me.Label1094.Name = "Label1094"
        Me.Label1094.Size = New System.Drawing.Size(52, 13)
        Me.Label1094.TabIndex = 106
        Me.Label1094.Text = "Continent"
        '
        'ComboBox_Country
        '
        Me.ComboBox_Country.FormattingEnabled = True
        Me.ComboBox_Country.Location = New System.Drawing.Point(92, 161)
        Me.ComboBox_Country.MaxDropDownItems = 30
        Me.ComboBox_Country.Name = "ComboBox_Country"
        Me.ComboBox_Country.Size = New System.Drawing.Size(277, 21)
        Me.ComboBox_Country.TabIndex = 105
        '
        'Label1093
        '
        Me.Label1093.AutoSize = True
        Me.Label1093.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1093.Location = New System.Drawing.Point(24, 164)
        Me.Label1093.Name = "Label1093"
        Me.Label1093.Size = New System.Drawing.Size(43, 13)
        Me.Label1093.TabIndex = 104
        Me.Label1093.Text = "Country"
        '
        'NUD_Start_ID_Team
        '
        Me.NUD_Start_ID_Team.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_Start_ID_Team.Location = New System.Drawing.Point(156, 47)
        Me.NUD_Start_ID_Team.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NUD_Start_ID_Team.Name = "NUD_Start_ID_Team"
        Me.NUD_Start_ID_Team.Size = New System.Drawing.Size(66, 20)
        Me.NUD_Start_ID_Team.TabIndex = 103
        Me.NUD_Start_ID_Team.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_Start_ID_Team.ThousandsSeparator = True
        Me.NUD_Start_ID_Team.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        '
        'Button_Generate_Teams
        '
        Me.Button_Generate_Teams.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_Generate_Teams.Location = New System.Drawing.Point(565, 308)
        Me.Button_Generate_Teams.Name = "Button_Generate_Teams"
        Me.Button_Generate_Teams.Size = New System.Drawing.Size(119, 76)
        Me.Button_Generate_Teams.TabIndex = 102
        Me.Button_Generate_Teams.Text = "[GLOBAL]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Generate new Teams"
        Me.Button_Generate_Teams.UseVisualStyleBackColor = True
        '
        'Add_Team
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(699, 432)
        Me.Controls.Add(Me.NUD_Start_Index)
        Me.Controls.Add(Me.Label1098)
        Me.Controls.Add(Me.Label1097)
        Me.Controls.Add(Me.NUD_Nb_New_Teams)
        Me.Controls.Add(Me.Label1096)
        Me.Controls.Add(Me.ComboBox_License)
        Me.Controls.Add(Me.Label1095)
        Me.Controls.Add(Me.ComboBox_Continent)
        Me.Controls.Add(Me.Label1094)
        Me.Controls.Add(Me.ComboBox_Country)
        Me.Controls.Add(Me.Label1093)
        Me.Controls.Add(Me.NUD_Start_ID_Team)
        Me.Controls.Add(Me.Button_Generate_Teams)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.NumericUpDown2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox232)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Add_Team"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Create Team Wizard"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Start_Index, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Nb_New_Teams, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Start_ID_Team, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox232 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents NUD_Start_Index As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1098 As System.Windows.Forms.Label
    Friend WithEvents Label1097 As System.Windows.Forms.Label
    Friend WithEvents NUD_Nb_New_Teams As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1096 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_License As System.Windows.Forms.ComboBox
    Friend WithEvents Label1095 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Continent As System.Windows.Forms.ComboBox
    Friend WithEvents Label1094 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Country As System.Windows.Forms.ComboBox
    Friend WithEvents Label1093 As System.Windows.Forms.Label
    Friend WithEvents NUD_Start_ID_Team As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button_Generate_Teams As System.Windows.Forms.Button

End Class
