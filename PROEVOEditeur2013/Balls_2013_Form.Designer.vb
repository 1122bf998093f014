<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Balls_2013_Form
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
        Me.ToolStrip_Main_Balls = New System.Windows.Forms.ToolStrip()
        Me.ToolStripListBalls = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripLabel_Slot = New System.Windows.Forms.ToolStripLabel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox_Balls_ID = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox_Balls_Name = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox_Balls_Brand = New System.Windows.Forms.ComboBox()
        Me.CheckBox_Balls_Visible = New System.Windows.Forms.CheckBox()
        Me.Button_Accept_Balls = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabelNumberBalls = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStrip_Main_Balls.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip_Main_Balls
        '
        Me.ToolStrip_Main_Balls.AutoSize = False
        Me.ToolStrip_Main_Balls.BackColor = System.Drawing.Color.LightGreen
        Me.ToolStrip_Main_Balls.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStrip_Main_Balls.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripListBalls, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.ToolStripComboBox1, Me.ToolStripLabel_Slot})
        Me.ToolStrip_Main_Balls.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip_Main_Balls.Name = "ToolStrip_Main_Balls"
        Me.ToolStrip_Main_Balls.Size = New System.Drawing.Size(784, 30)
        Me.ToolStrip_Main_Balls.TabIndex = 0
        Me.ToolStrip_Main_Balls.Text = "ToolStrip1"
        '
        'ToolStripListBalls
        '
        Me.ToolStripListBalls.AutoSize = False
        Me.ToolStripListBalls.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripListBalls.MaxDropDownItems = 40
        Me.ToolStripListBalls.Name = "ToolStripListBalls"
        Me.ToolStripListBalls.Size = New System.Drawing.Size(200, 23)
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 30)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(38, 27)
        Me.ToolStripLabel1.Text = "Filters"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"All Balls", "Adidas", "Nike", "Puma", "Umbro", "Konami", "Mizuno", "Extra Content Ball"})
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(150, 30)
        '
        'ToolStripLabel_Slot
        '
        Me.ToolStripLabel_Slot.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel_Slot.Name = "ToolStripLabel_Slot"
        Me.ToolStripLabel_Slot.Size = New System.Drawing.Size(40, 27)
        Me.ToolStripLabel_Slot.Text = "Ball : "
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TextBox_Balls_ID)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TextBox_Balls_Name)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.ComboBox_Balls_Brand)
        Me.GroupBox1.Controls.Add(Me.CheckBox_Balls_Visible)
        Me.GroupBox1.Controls.Add(Me.Button_Accept_Balls)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(340, 190)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Ball"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(18, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "ID"
        '
        'TextBox_Balls_ID
        '
        Me.TextBox_Balls_ID.Location = New System.Drawing.Point(90, 24)
        Me.TextBox_Balls_ID.Name = "TextBox_Balls_ID"
        Me.TextBox_Balls_ID.Size = New System.Drawing.Size(80, 20)
        Me.TextBox_Balls_ID.TabIndex = 1
        Me.TextBox_Balls_ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Name"
        '
        'TextBox_Balls_Name
        '
        Me.TextBox_Balls_Name.Location = New System.Drawing.Point(90, 54)
        Me.TextBox_Balls_Name.MaxLength = 63
        Me.TextBox_Balls_Name.Name = "TextBox_Balls_Name"
        Me.TextBox_Balls_Name.Size = New System.Drawing.Size(230, 20)
        Me.TextBox_Balls_Name.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 87)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Brand"
        '
        'ComboBox_Balls_Brand
        '
        Me.ComboBox_Balls_Brand.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Balls_Brand.Items.AddRange(New Object() {"", "Adidas", "Nike", "Puma", "Umbro", "Konami", "Mizuno", "Extra Content Ball"})
        Me.ComboBox_Balls_Brand.Location = New System.Drawing.Point(90, 84)
        Me.ComboBox_Balls_Brand.Name = "ComboBox_Balls_Brand"
        Me.ComboBox_Balls_Brand.Size = New System.Drawing.Size(150, 21)
        Me.ComboBox_Balls_Brand.TabIndex = 5
        '
        'CheckBox_Balls_Visible
        '
        Me.CheckBox_Balls_Visible.AutoSize = True
        Me.CheckBox_Balls_Visible.Location = New System.Drawing.Point(90, 116)
        Me.CheckBox_Balls_Visible.Name = "CheckBox_Balls_Visible"
        Me.CheckBox_Balls_Visible.Size = New System.Drawing.Size(130, 17)
        Me.CheckBox_Balls_Visible.TabIndex = 6
        Me.CheckBox_Balls_Visible.Text = "Offered for selection"
        Me.CheckBox_Balls_Visible.UseVisualStyleBackColor = True
        '
        'Button_Accept_Balls
        '
        Me.Button_Accept_Balls.Enabled = False
        Me.Button_Accept_Balls.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Accept_Balls.Location = New System.Drawing.Point(230, 148)
        Me.Button_Accept_Balls.Name = "Button_Accept_Balls"
        Me.Button_Accept_Balls.Size = New System.Drawing.Size(90, 30)
        Me.Button_Accept_Balls.TabIndex = 7
        Me.Button_Accept_Balls.Text = "Accept"
        Me.Button_Accept_Balls.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabelNumberBalls})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 540)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(784, 22)
        Me.StatusStrip1.TabIndex = 2
        '
        'ToolStripStatusLabelNumberBalls
        '
        Me.ToolStripStatusLabelNumberBalls.Name = "ToolStripStatusLabelNumberBalls"
        Me.ToolStripStatusLabelNumberBalls.Size = New System.Drawing.Size(0, 17)
        '
        'Balls_2013_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip_Main_Balls)
        Me.DoubleBuffered = True
        Me.Name = "Balls_2013_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Balls 2013"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ToolStrip_Main_Balls.ResumeLayout(False)
        Me.ToolStrip_Main_Balls.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip_Main_Balls As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripListBalls As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripComboBox1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripLabel_Slot As System.Windows.Forms.ToolStripLabel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Balls_ID As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Balls_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Balls_Brand As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox_Balls_Visible As System.Windows.Forms.CheckBox
    Friend WithEvents Button_Accept_Balls As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabelNumberBalls As System.Windows.Forms.ToolStripStatusLabel
End Class
