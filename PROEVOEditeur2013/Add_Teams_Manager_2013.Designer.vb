<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Add_Teams_Manager_2013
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label_Nb_Teams = New System.Windows.Forms.Label()
        Me.Label_Nb_Players = New System.Windows.Forms.Label()
        Me.Label_Nb_Logos = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Button_Add_Players = New System.Windows.Forms.Button()
        Me.Button_Add_Logos = New System.Windows.Forms.Button()
        Me.Button_Quit = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label_Nb_Teams)
        Me.GroupBox1.Controls.Add(Me.Label_Nb_Players)
        Me.GroupBox1.Controls.Add(Me.Label_Nb_Logos)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(260, 90)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Database"
        '
        'Label_Nb_Teams
        '
        Me.Label_Nb_Teams.AutoSize = True
        Me.Label_Nb_Teams.Location = New System.Drawing.Point(12, 22)
        Me.Label_Nb_Teams.Name = "Label_Nb_Teams"
        Me.Label_Nb_Teams.Size = New System.Drawing.Size(0, 13)
        Me.Label_Nb_Teams.TabIndex = 0
        Me.Label_Nb_Teams.Text = ""
        '
        'Label_Nb_Players
        '
        Me.Label_Nb_Players.AutoSize = True
        Me.Label_Nb_Players.Location = New System.Drawing.Point(12, 44)
        Me.Label_Nb_Players.Name = "Label_Nb_Players"
        Me.Label_Nb_Players.Size = New System.Drawing.Size(0, 13)
        Me.Label_Nb_Players.TabIndex = 1
        Me.Label_Nb_Players.Text = ""
        '
        'Label_Nb_Logos
        '
        Me.Label_Nb_Logos.AutoSize = True
        Me.Label_Nb_Logos.Location = New System.Drawing.Point(12, 66)
        Me.Label_Nb_Logos.Name = "Label_Nb_Logos"
        Me.Label_Nb_Logos.Size = New System.Drawing.Size(0, 13)
        Me.Label_Nb_Logos.TabIndex = 2
        Me.Label_Nb_Logos.Text = ""
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(12, 110)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(460, 300)
        Me.DataGridView1.TabIndex = 1
        '
        'Button_Add_Players
        '
        Me.Button_Add_Players.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Add_Players.Location = New System.Drawing.Point(282, 20)
        Me.Button_Add_Players.Name = "Button_Add_Players"
        Me.Button_Add_Players.Size = New System.Drawing.Size(110, 30)
        Me.Button_Add_Players.TabIndex = 2
        Me.Button_Add_Players.Text = "Add players"
        Me.Button_Add_Players.UseVisualStyleBackColor = True
        '
        'Button_Add_Logos
        '
        Me.Button_Add_Logos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Add_Logos.Location = New System.Drawing.Point(282, 60)
        Me.Button_Add_Logos.Name = "Button_Add_Logos"
        Me.Button_Add_Logos.Size = New System.Drawing.Size(110, 30)
        Me.Button_Add_Logos.TabIndex = 3
        Me.Button_Add_Logos.Text = "Add logos"
        Me.Button_Add_Logos.UseVisualStyleBackColor = True
        '
        'Button_Quit
        '
        Me.Button_Quit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_Quit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Quit.Location = New System.Drawing.Point(397, 420)
        Me.Button_Quit.Name = "Button_Quit"
        Me.Button_Quit.Size = New System.Drawing.Size(75, 30)
        Me.Button_Quit.TabIndex = 4
        Me.Button_Quit.Text = "Quit"
        Me.Button_Quit.UseVisualStyleBackColor = True
        '
        'Add_Teams_Manager_2013
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 462)
        Me.Controls.Add(Me.Button_Quit)
        Me.Controls.Add(Me.Button_Add_Logos)
        Me.Controls.Add(Me.Button_Add_Players)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Add_Teams_Manager_2013"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add Teams Manager 2013"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Nb_Teams As System.Windows.Forms.Label
    Friend WithEvents Label_Nb_Players As System.Windows.Forms.Label
    Friend WithEvents Label_Nb_Logos As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button_Add_Players As System.Windows.Forms.Button
    Friend WithEvents Button_Add_Logos As System.Windows.Forms.Button
    Friend WithEvents Button_Quit As System.Windows.Forms.Button
End Class
