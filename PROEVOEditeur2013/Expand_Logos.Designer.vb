<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Expand_Logos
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
        Me.GroupBox187 = New System.Windows.Forms.GroupBox()
        Me.Label1111 = New System.Windows.Forms.Label()
        Me.NUD_Nb_Logos = New System.Windows.Forms.NumericUpDown()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Button_Add_Logos = New System.Windows.Forms.Button()
        Me.Button_Quit = New System.Windows.Forms.Button()
        Me.GroupBox187.SuspendLayout()
        CType(Me.NUD_Nb_Logos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox187
        '
        Me.GroupBox187.Controls.Add(Me.Label1111)
        Me.GroupBox187.Controls.Add(Me.NUD_Nb_Logos)
        Me.GroupBox187.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox187.Name = "GroupBox187"
        Me.GroupBox187.Size = New System.Drawing.Size(269, 60)
        Me.GroupBox187.TabIndex = 1
        Me.GroupBox187.TabStop = False
        Me.GroupBox187.Text = "Expand logos 128x128"
        '
        'Label1111
        '
        Me.Label1111.AutoSize = True
        Me.Label1111.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1111.Location = New System.Drawing.Point(6, 27)
        Me.Label1111.Name = "Label1111"
        Me.Label1111.Size = New System.Drawing.Size(150, 13)
        Me.Label1111.TabIndex = 0
        Me.Label1111.Text = "Number of logos wanted"
        '
        'NUD_Nb_Logos
        '
        Me.NUD_Nb_Logos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_Nb_Logos.Location = New System.Drawing.Point(171, 25)
        Me.NUD_Nb_Logos.Name = "NUD_Nb_Logos"
        Me.NUD_Nb_Logos.Size = New System.Drawing.Size(70, 20)
        Me.NUD_Nb_Logos.TabIndex = 1
        Me.NUD_Nb_Logos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(12, 80)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.Size = New System.Drawing.Size(560, 330)
        Me.DataGridView2.TabIndex = 2
        '
        'Button_Add_Logos
        '
        Me.Button_Add_Logos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_Add_Logos.Enabled = False
        Me.Button_Add_Logos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Add_Logos.Location = New System.Drawing.Point(356, 420)
        Me.Button_Add_Logos.Name = "Button_Add_Logos"
        Me.Button_Add_Logos.Size = New System.Drawing.Size(135, 30)
        Me.Button_Add_Logos.TabIndex = 3
        Me.Button_Add_Logos.Text = "Add new Logos"
        Me.Button_Add_Logos.UseVisualStyleBackColor = True
        '
        'Button_Quit
        '
        Me.Button_Quit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_Quit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Quit.Location = New System.Drawing.Point(497, 420)
        Me.Button_Quit.Name = "Button_Quit"
        Me.Button_Quit.Size = New System.Drawing.Size(75, 30)
        Me.Button_Quit.TabIndex = 4
        Me.Button_Quit.Text = "Quit"
        Me.Button_Quit.UseVisualStyleBackColor = True
        '
        'Expand_Logos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 462)
        Me.Controls.Add(Me.Button_Quit)
        Me.Controls.Add(Me.Button_Add_Logos)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.GroupBox187)
        Me.Name = "Expand_Logos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Expand Logos"
        Me.GroupBox187.ResumeLayout(False)
        Me.GroupBox187.PerformLayout()
        CType(Me.NUD_Nb_Logos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox187 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1111 As System.Windows.Forms.Label
    Friend WithEvents NUD_Nb_Logos As System.Windows.Forms.NumericUpDown
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Button_Add_Logos As System.Windows.Forms.Button
    Friend WithEvents Button_Quit As System.Windows.Forms.Button
End Class
