<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FaceRelink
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FaceRelink))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.ListViewFaces = New System.Windows.Forms.ListView
        Me.ColumnHeader33 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader32 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.CheckBoxHairFreeSLot = New System.Windows.Forms.CheckBox
        Me.CheckBoxFaceFreeSLot = New System.Windows.Forms.CheckBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.ButtonUseFaceAndHair = New System.Windows.Forms.Button
        Me.ButtonUseFaceOnly = New System.Windows.Forms.Button
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.BtnImportFace = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.ButtonImportHair = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(743, 483)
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
        Me.ListViewFaces.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {CType(Me.ColumnHeader33, System.Windows.Forms.ColumnHeader), CType(Me.ColumnHeader32, System.Windows.Forms.ColumnHeader), CType(Me.ColumnHeader3, System.Windows.Forms.ColumnHeader), CType(Me.ColumnHeader4, System.Windows.Forms.ColumnHeader), CType(Me.ColumnHeader5, System.Windows.Forms.ColumnHeader), CType(Me.ColumnHeader9, System.Windows.Forms.ColumnHeader)})
        Me.ListViewFaces.FullRowSelect = True
        Me.ListViewFaces.GridLines = True
        Me.ListViewFaces.HideSelection = False
        Me.ListViewFaces.Location = New System.Drawing.Point(5, 89)
        Me.ListViewFaces.Name = "ListViewFaces"
        Me.ListViewFaces.Size = New System.Drawing.Size(684, 308)
        Me.ListViewFaces.TabIndex = 0
        Me.ListViewFaces.UseCompatibleStateImageBehavior = False
        Me.ListViewFaces.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader33
        '
        Me.ColumnHeader33.Text = "Name"
        Me.ColumnHeader33.Width = 150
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
        Me.ColumnHeader3.Width = 150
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
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader5.Width = 150
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "IMG"
        Me.ColumnHeader9.Width = 68
        '
        'CheckBoxHairFreeSLot
        '
        Me.CheckBoxHairFreeSLot.AutoSize = True
        Me.CheckBoxHairFreeSLot.Location = New System.Drawing.Point(409, 67)
        Me.CheckBoxHairFreeSLot.Name = "CheckBoxHairFreeSLot"
        Me.CheckBoxHairFreeSLot.Size = New System.Drawing.Size(100, 17)
        Me.CheckBoxHairFreeSLot.TabIndex = 11
        Me.CheckBoxHairFreeSLot.Text = "Free Hairs Slots"
        Me.CheckBoxHairFreeSLot.UseVisualStyleBackColor = True
        '
        'CheckBoxFaceFreeSLot
        '
        Me.CheckBoxFaceFreeSLot.AutoSize = True
        Me.CheckBoxFaceFreeSLot.Location = New System.Drawing.Point(210, 67)
        Me.CheckBoxFaceFreeSLot.Name = "CheckBoxFaceFreeSLot"
        Me.CheckBoxFaceFreeSLot.Size = New System.Drawing.Size(105, 17)
        Me.CheckBoxFaceFreeSLot.TabIndex = 10
        Me.CheckBoxFaceFreeSLot.Text = "Free Faces Slots"
        Me.CheckBoxFaceFreeSLot.UseVisualStyleBackColor = True
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(374, 403)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(60, 20)
        Me.TextBox4.TabIndex = 9
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(163, 403)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(60, 20)
        Me.TextBox1.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(281, 406)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Free Hairs Slots :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(65, 406)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(92, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Free Faces Slots :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(5, 491)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(393, 13)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "There is 2000 faces and hairs slots in dt0c.img and 256 in dt0f.img !"
        '
        'ButtonUseFaceAndHair
        '
        Me.ButtonUseFaceAndHair.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonUseFaceAndHair.Location = New System.Drawing.Point(3, 431)
        Me.ButtonUseFaceAndHair.Name = "ButtonUseFaceAndHair"
        Me.ButtonUseFaceAndHair.Size = New System.Drawing.Size(136, 26)
        Me.ButtonUseFaceAndHair.TabIndex = 17
        Me.ButtonUseFaceAndHair.Text = "USE FACE and HAIR"
        Me.ButtonUseFaceAndHair.UseVisualStyleBackColor = True
        '
        'ButtonUseFaceOnly
        '
        Me.ButtonUseFaceOnly.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonUseFaceOnly.Location = New System.Drawing.Point(145, 431)
        Me.ButtonUseFaceOnly.Name = "ButtonUseFaceOnly"
        Me.ButtonUseFaceOnly.Size = New System.Drawing.Size(122, 27)
        Me.ButtonUseFaceOnly.TabIndex = 18
        Me.ButtonUseFaceOnly.Text = "USE FACE ONLY"
        Me.ButtonUseFaceOnly.UseVisualStyleBackColor = True
        '
        'ListBox1
        '
        Me.ListBox1.Enabled = False
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(703, 98)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(193, 160)
        Me.ListBox1.TabIndex = 20
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.Location = New System.Drawing.Point(703, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(193, 39)
        Me.Button2.TabIndex = 22
        Me.Button2.Text = "1. Check if faces " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".bin files in dt0c.img are linked in OF"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'BtnImportFace
        '
        Me.BtnImportFace.Enabled = False
        Me.BtnImportFace.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnImportFace.Location = New System.Drawing.Point(273, 431)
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
        Me.ButtonImportHair.Enabled = False
        Me.ButtonImportHair.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonImportHair.Location = New System.Drawing.Point(430, 431)
        Me.ButtonImportHair.Name = "ButtonImportHair"
        Me.ButtonImportHair.Size = New System.Drawing.Size(151, 27)
        Me.ButtonImportHair.TabIndex = 24
        Me.ButtonImportHair.Text = "USE IMPORTED HAIR"
        Me.ButtonImportHair.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Location = New System.Drawing.Point(703, 49)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(193, 38)
        Me.Button1.TabIndex = 28
        Me.Button1.Text = "2. Rename linked faces .bin files to ""Face_PlayerName_xxxx.bin"" in dt0c"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(490, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(47, 13)
        Me.Label8.TabIndex = 29
        Me.Label8.Text = "Search :"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(543, 19)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(146, 20)
        Me.TextBox5.TabIndex = 30
        '
        'Button3
        '
        Me.Button3.Enabled = False
        Me.Button3.Location = New System.Drawing.Point(703, 309)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(193, 38)
        Me.Button3.TabIndex = 33
        Me.Button3.Text = "2. Rename linked faces .bin files to ""Face_PlayerName_xxxx.bin"" in dtof"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Enabled = False
        Me.Button4.Location = New System.Drawing.Point(703, 264)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(193, 39)
        Me.Button4.TabIndex = 32
        Me.Button4.Text = "1. Check if faces " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".bin files in dt0f.img are linked in OF"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'ListBox2
        '
        Me.ListBox2.Enabled = False
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(703, 353)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(193, 121)
        Me.ListBox2.TabIndex = 31
        '
        'GroupControl1
        '
        Me.GroupControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.Appearance.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Red
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.CaptionImage = My.Resources.Resources.Players
        Me.GroupControl1.Controls.Add(Me.ListViewFaces)
        Me.GroupControl1.Controls.Add(Me.ButtonImportHair)
        Me.GroupControl1.Controls.Add(Me.TextBox1)
        Me.GroupControl1.Controls.Add(Me.CheckBoxFaceFreeSLot)
        Me.GroupControl1.Controls.Add(Me.ButtonUseFaceAndHair)
        Me.GroupControl1.Controls.Add(Me.Label8)
        Me.GroupControl1.Controls.Add(Me.BtnImportFace)
        Me.GroupControl1.Controls.Add(Me.TextBox5)
        Me.GroupControl1.Controls.Add(Me.Label2)
        Me.GroupControl1.Controls.Add(Me.CheckBoxHairFreeSLot)
        Me.GroupControl1.Controls.Add(Me.ButtonUseFaceOnly)
        Me.GroupControl1.Controls.Add(Me.TextBox4)
        Me.GroupControl1.Controls.Add(Me.Label4)
        Me.GroupControl1.Location = New System.Drawing.Point(3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(694, 466)
        Me.GroupControl1.TabIndex = 34
        Me.GroupControl1.Text = "NAME"
        '
        'FaceRelink
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(901, 524)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FaceRelink"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "P.E.E.S. | Faces/Hairs Relink"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents ListViewFaces As System.Windows.Forms.ListView
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Protected WithEvents ColumnHeader32 As System.Windows.Forms.ColumnHeader
    Protected WithEvents ColumnHeader33 As System.Windows.Forms.ColumnHeader
    Protected WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Protected WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Protected WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents CheckBoxHairFreeSLot As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxFaceFreeSLot As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonUseFaceAndHair As System.Windows.Forms.Button
    Friend WithEvents ButtonUseFaceOnly As System.Windows.Forms.Button
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents BtnImportFace As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ButtonImportHair As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Protected WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl

End Class
