<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Stadiums_2013_Form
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
        Me.ToolStrip_Main_Stadiums = New System.Windows.Forms.ToolStrip()
        Me.ToolStripListStadiums = New System.Windows.Forms.ToolStripComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox_Stadium_ID = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox_Stadium_Name = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox_Stadium_Seats = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox_Stadium_Construction = New System.Windows.Forms.TextBox()
        Me.Button_Accept_Stadium = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabelNumberStadiums = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStrip_Main_Stadiums.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip_Main_Stadiums
        '
        Me.ToolStrip_Main_Stadiums.AutoSize = False
        Me.ToolStrip_Main_Stadiums.BackColor = System.Drawing.Color.LightGreen
        Me.ToolStrip_Main_Stadiums.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStrip_Main_Stadiums.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripListStadiums})
        Me.ToolStrip_Main_Stadiums.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip_Main_Stadiums.Name = "ToolStrip_Main_Stadiums"
        Me.ToolStrip_Main_Stadiums.Size = New System.Drawing.Size(784, 30)
        Me.ToolStrip_Main_Stadiums.TabIndex = 0
        Me.ToolStrip_Main_Stadiums.Text = "ToolStrip1"
        '
        'ToolStripListStadiums
        '
        Me.ToolStripListStadiums.AutoSize = False
        Me.ToolStripListStadiums.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripListStadiums.MaxDropDownItems = 40
        Me.ToolStripListStadiums.Name = "ToolStripListStadiums"
        Me.ToolStripListStadiums.Size = New System.Drawing.Size(250, 23)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TextBox_Stadium_ID)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TextBox_Stadium_Name)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TextBox_Stadium_Seats)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.TextBox_Stadium_Construction)
        Me.GroupBox1.Controls.Add(Me.Button_Accept_Stadium)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(340, 190)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Stadium"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "ID"
        '
        'TextBox_Stadium_ID
        '
        Me.TextBox_Stadium_ID.Location = New System.Drawing.Point(90, 24)
        Me.TextBox_Stadium_ID.Name = "TextBox_Stadium_ID"
        Me.TextBox_Stadium_ID.ReadOnly = True
        Me.TextBox_Stadium_ID.Size = New System.Drawing.Size(80, 20)
        Me.TextBox_Stadium_ID.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Name"
        '
        'TextBox_Stadium_Name
        '
        Me.TextBox_Stadium_Name.Location = New System.Drawing.Point(90, 54)
        Me.TextBox_Stadium_Name.MaxLength = 30
        Me.TextBox_Stadium_Name.Name = "TextBox_Stadium_Name"
        Me.TextBox_Stadium_Name.Size = New System.Drawing.Size(230, 20)
        Me.TextBox_Stadium_Name.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 87)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Seats"
        '
        'TextBox_Stadium_Seats
        '
        Me.TextBox_Stadium_Seats.Location = New System.Drawing.Point(90, 84)
        Me.TextBox_Stadium_Seats.Name = "TextBox_Stadium_Seats"
        Me.TextBox_Stadium_Seats.ReadOnly = True
        Me.TextBox_Stadium_Seats.Size = New System.Drawing.Size(80, 20)
        Me.TextBox_Stadium_Seats.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 117)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Construction"
        '
        'TextBox_Stadium_Construction
        '
        Me.TextBox_Stadium_Construction.Location = New System.Drawing.Point(90, 114)
        Me.TextBox_Stadium_Construction.Name = "TextBox_Stadium_Construction"
        Me.TextBox_Stadium_Construction.ReadOnly = True
        Me.TextBox_Stadium_Construction.Size = New System.Drawing.Size(80, 20)
        Me.TextBox_Stadium_Construction.TabIndex = 7
        '
        'Button_Accept_Stadium
        '
        Me.Button_Accept_Stadium.Enabled = False
        Me.Button_Accept_Stadium.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Accept_Stadium.Location = New System.Drawing.Point(230, 148)
        Me.Button_Accept_Stadium.Name = "Button_Accept_Stadium"
        Me.Button_Accept_Stadium.Size = New System.Drawing.Size(90, 30)
        Me.Button_Accept_Stadium.TabIndex = 8
        Me.Button_Accept_Stadium.Text = "Accept"
        Me.Button_Accept_Stadium.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabelNumberStadiums})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 540)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(784, 22)
        Me.StatusStrip1.TabIndex = 2
        '
        'ToolStripStatusLabelNumberStadiums
        '
        Me.ToolStripStatusLabelNumberStadiums.Name = "ToolStripStatusLabelNumberStadiums"
        Me.ToolStripStatusLabelNumberStadiums.Size = New System.Drawing.Size(0, 17)
        '
        'Stadiums_2013_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip_Main_Stadiums)
        Me.DoubleBuffered = True
        Me.Name = "Stadiums_2013_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Stadiums 2013"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ToolStrip_Main_Stadiums.ResumeLayout(False)
        Me.ToolStrip_Main_Stadiums.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip_Main_Stadiums As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripListStadiums As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Stadium_ID As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Stadium_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Stadium_Seats As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Stadium_Construction As System.Windows.Forms.TextBox
    Friend WithEvents Button_Accept_Stadium As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabelNumberStadiums As System.Windows.Forms.ToolStripStatusLabel
End Class
