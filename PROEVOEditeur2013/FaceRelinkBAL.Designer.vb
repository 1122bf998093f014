<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FaceRelinkBAL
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FaceRelinkBAL))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.ListViewFaces = New System.Windows.Forms.ListView()
        Me.ColumnHeader33 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader32 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButtonUseFaceAndHair = New System.Windows.Forms.Button()
        Me.ButtonUseFaceOnly = New System.Windows.Forms.Button()
        Me.BtnImportFace = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ButtonImportHair = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(441, 595)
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
        'ListViewFaces
        '
        Me.ListViewFaces.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader33, Me.ColumnHeader32, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5})
        Me.ListViewFaces.FullRowSelect = True
        Me.ListViewFaces.GridLines = True
        Me.ListViewFaces.HideSelection = False
        Me.ListViewFaces.Location = New System.Drawing.Point(13, 31)
        Me.ListViewFaces.Name = "ListViewFaces"
        Me.ListViewFaces.Size = New System.Drawing.Size(577, 519)
        Me.ListViewFaces.TabIndex = 0
        Me.ListViewFaces.UseCompatibleStateImageBehavior = False
        Me.ListViewFaces.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader33
        '
        Me.ColumnHeader33.Text = "Name"
        Me.ColumnHeader33.Width = 125
        '
        'ColumnHeader32
        '
        Me.ColumnHeader32.Text = "Face Slot"
        Me.ColumnHeader32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader32.Width = 65
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Face Linked to"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader3.Width = 135
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Hair Slot"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader4.Width = 65
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Hair Linked to"
        Me.ColumnHeader5.Width = 153
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(15, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 20)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "NAME"
        '
        'ButtonUseFaceAndHair
        '
        Me.ButtonUseFaceAndHair.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonUseFaceAndHair.Location = New System.Drawing.Point(12, 556)
        Me.ButtonUseFaceAndHair.Name = "ButtonUseFaceAndHair"
        Me.ButtonUseFaceAndHair.Size = New System.Drawing.Size(136, 26)
        Me.ButtonUseFaceAndHair.TabIndex = 17
        Me.ButtonUseFaceAndHair.Text = "USE FACE and HAIR"
        Me.ButtonUseFaceAndHair.UseVisualStyleBackColor = True
        '
        'ButtonUseFaceOnly
        '
        Me.ButtonUseFaceOnly.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonUseFaceOnly.Location = New System.Drawing.Point(154, 556)
        Me.ButtonUseFaceOnly.Name = "ButtonUseFaceOnly"
        Me.ButtonUseFaceOnly.Size = New System.Drawing.Size(122, 27)
        Me.ButtonUseFaceOnly.TabIndex = 18
        Me.ButtonUseFaceOnly.Text = "USE FACE ONLY"
        Me.ButtonUseFaceOnly.UseVisualStyleBackColor = True
        '
        'BtnImportFace
        '
        Me.BtnImportFace.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnImportFace.Location = New System.Drawing.Point(282, 556)
        Me.BtnImportFace.Name = "BtnImportFace"
        Me.BtnImportFace.Size = New System.Drawing.Size(151, 27)
        Me.BtnImportFace.TabIndex = 23
        Me.BtnImportFace.Text = "USE IMPORTED FACE"
        Me.BtnImportFace.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'ButtonImportHair
        '
        Me.ButtonImportHair.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonImportHair.Location = New System.Drawing.Point(439, 556)
        Me.ButtonImportHair.Name = "ButtonImportHair"
        Me.ButtonImportHair.Size = New System.Drawing.Size(151, 27)
        Me.ButtonImportHair.TabIndex = 24
        Me.ButtonImportHair.Text = "USE IMPORTED HAIR"
        Me.ButtonImportHair.UseVisualStyleBackColor = True
        '
        'FaceRelinkBAL
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(599, 636)
        Me.Controls.Add(Me.ButtonImportHair)
        Me.Controls.Add(Me.BtnImportFace)
        Me.Controls.Add(Me.ButtonUseFaceOnly)
        Me.Controls.Add(Me.ButtonUseFaceAndHair)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.ListViewFaces)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FaceRelinkBAL"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "P.E.E.S. | Faces and Hairs Relink Tool v1.20"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents ListViewFaces As System.Windows.Forms.ListView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Protected WithEvents ColumnHeader32 As System.Windows.Forms.ColumnHeader
    Protected WithEvents ColumnHeader33 As System.Windows.Forms.ColumnHeader
    Protected WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Protected WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Protected WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ButtonUseFaceAndHair As System.Windows.Forms.Button
    Friend WithEvents ButtonUseFaceOnly As System.Windows.Forms.Button
    Friend WithEvents BtnImportFace As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ButtonImportHair As System.Windows.Forms.Button

End Class
