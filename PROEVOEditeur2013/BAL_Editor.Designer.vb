<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BAL_Editor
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextNom = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBoxFaceMode = New System.Windows.Forms.ComboBox()
        Me.CheckBoxSpecialFace = New System.Windows.Forms.CheckBox()
        Me.ComboBoxSpecialFace = New System.Windows.Forms.ComboBox()
        Me.CheckBoxSpecialHair = New System.Windows.Forms.CheckBox()
        Me.ComboBoxSpecialHair = New System.Windows.Forms.ComboBox()
        Me.ButtonFacesRelink = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Name"
        '
        'TextNom
        '
        Me.TextNom.Location = New System.Drawing.Point(100, 12)
        Me.TextNom.Name = "TextNom"
        Me.TextNom.Size = New System.Drawing.Size(200, 20)
        Me.TextNom.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Face mode"
        '
        'ComboBoxFaceMode
        '
        Me.ComboBoxFaceMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxFaceMode.Items.AddRange(New Object() {"Default", "Special", "Build", "Scan"})
        Me.ComboBoxFaceMode.Location = New System.Drawing.Point(100, 42)
        Me.ComboBoxFaceMode.Name = "ComboBoxFaceMode"
        Me.ComboBoxFaceMode.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxFaceMode.TabIndex = 3
        '
        'CheckBoxSpecialFace
        '
        Me.CheckBoxSpecialFace.AutoSize = True
        Me.CheckBoxSpecialFace.Location = New System.Drawing.Point(12, 74)
        Me.CheckBoxSpecialFace.Name = "CheckBoxSpecialFace"
        Me.CheckBoxSpecialFace.Size = New System.Drawing.Size(85, 17)
        Me.CheckBoxSpecialFace.TabIndex = 4
        Me.CheckBoxSpecialFace.Text = "Special face"
        Me.CheckBoxSpecialFace.UseVisualStyleBackColor = True
        '
        'ComboBoxSpecialFace
        '
        Me.ComboBoxSpecialFace.Enabled = False
        Me.ComboBoxSpecialFace.Location = New System.Drawing.Point(100, 72)
        Me.ComboBoxSpecialFace.Name = "ComboBoxSpecialFace"
        Me.ComboBoxSpecialFace.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxSpecialFace.TabIndex = 5
        '
        'CheckBoxSpecialHair
        '
        Me.CheckBoxSpecialHair.AutoSize = True
        Me.CheckBoxSpecialHair.Location = New System.Drawing.Point(12, 103)
        Me.CheckBoxSpecialHair.Name = "CheckBoxSpecialHair"
        Me.CheckBoxSpecialHair.Size = New System.Drawing.Size(82, 17)
        Me.CheckBoxSpecialHair.TabIndex = 6
        Me.CheckBoxSpecialHair.Text = "Special hair"
        Me.CheckBoxSpecialHair.UseVisualStyleBackColor = True
        '
        'ComboBoxSpecialHair
        '
        Me.ComboBoxSpecialHair.Enabled = False
        Me.ComboBoxSpecialHair.Location = New System.Drawing.Point(100, 101)
        Me.ComboBoxSpecialHair.Name = "ComboBoxSpecialHair"
        Me.ComboBoxSpecialHair.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxSpecialHair.TabIndex = 7
        '
        'ButtonFacesRelink
        '
        Me.ButtonFacesRelink.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFacesRelink.Location = New System.Drawing.Point(190, 134)
        Me.ButtonFacesRelink.Name = "ButtonFacesRelink"
        Me.ButtonFacesRelink.Size = New System.Drawing.Size(110, 30)
        Me.ButtonFacesRelink.TabIndex = 8
        Me.ButtonFacesRelink.Text = "Faces Relink"
        Me.ButtonFacesRelink.UseVisualStyleBackColor = True
        '
        'BAL_Editor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(312, 176)
        Me.Controls.Add(Me.ButtonFacesRelink)
        Me.Controls.Add(Me.ComboBoxSpecialHair)
        Me.Controls.Add(Me.CheckBoxSpecialHair)
        Me.Controls.Add(Me.ComboBoxSpecialFace)
        Me.Controls.Add(Me.CheckBoxSpecialFace)
        Me.Controls.Add(Me.ComboBoxFaceMode)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextNom)
        Me.Controls.Add(Me.Label1)
        Me.Name = "BAL_Editor"
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BAL Editor"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextNom As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFaceMode As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxSpecialFace As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxSpecialFace As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxSpecialHair As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxSpecialHair As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonFacesRelink As System.Windows.Forms.Button
End Class
