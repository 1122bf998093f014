<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class STREditor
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(STREditor))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportTxtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EportCurrentTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportCurrentBlockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportAllBlocksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportTxtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripBtnOpen = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripBtnSave = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImageListFileType = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.OFD1 = New System.Windows.Forms.OpenFileDialog()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label833 = New System.Windows.Forms.Label()
        Me.Label461 = New System.Windows.Forms.Label()
        Me.TextBoxStrText = New System.Windows.Forms.TextBox()
        Me.TextBoxNbLine = New System.Windows.Forms.TextBox()
        Me.TextBoxStringName = New System.Windows.Forms.TextBox()
        Me.ComboBoxBlock = New System.Windows.Forms.ComboBox()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader16 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader31 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ExportCurrentTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportCurrentBlockToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportAllBlocksToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.ToolsMenu, Me.HelpMenu})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.MenuStrip.Size = New System.Drawing.Size(880, 24)
        Me.MenuStrip.TabIndex = 15
        Me.MenuStrip.Text = "MenuStrip"
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.ToolStripSeparator1, Me.SaveToolStripMenuItem, Me.ToolStripSeparator4, Me.ExitToolStripMenuItem})
        Me.FileMenu.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Size = New System.Drawing.Size(35, 20)
        Me.FileMenu.Text = "&File"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Image = My.Resources.Resources.open
        Me.OpenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.OpenToolStripMenuItem.Text = "&Open"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(148, 6)
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Image = My.Resources.Resources.Save2
        Me.SaveToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.SaveToolStripMenuItem.Text = "&Save"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(148, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = My.Resources.Resources.exit2
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.ExitToolStripMenuItem.Text = "&Exit"
        '
        'ToolsMenu
        '
        Me.ToolsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExportTxtToolStripMenuItem, Me.ImportTxtToolStripMenuItem})
        Me.ToolsMenu.Name = "ToolsMenu"
        Me.ToolsMenu.Size = New System.Drawing.Size(44, 20)
        Me.ToolsMenu.Text = "&Tools"
        '
        'ExportTxtToolStripMenuItem
        '
        Me.ExportTxtToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EportCurrentTextToolStripMenuItem, Me.ExportCurrentBlockToolStripMenuItem, Me.ExportAllBlocksToolStripMenuItem})
        Me.ExportTxtToolStripMenuItem.Name = "ExportTxtToolStripMenuItem"
        Me.ExportTxtToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ExportTxtToolStripMenuItem.Text = "Export text"
        '
        'EportCurrentTextToolStripMenuItem
        '
        Me.EportCurrentTextToolStripMenuItem.Name = "EportCurrentTextToolStripMenuItem"
        Me.EportCurrentTextToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.EportCurrentTextToolStripMenuItem.Text = "Export current text"
        '
        'ExportCurrentBlockToolStripMenuItem
        '
        Me.ExportCurrentBlockToolStripMenuItem.Name = "ExportCurrentBlockToolStripMenuItem"
        Me.ExportCurrentBlockToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.ExportCurrentBlockToolStripMenuItem.Text = "Export current block"
        '
        'ExportAllBlocksToolStripMenuItem
        '
        Me.ExportAllBlocksToolStripMenuItem.Name = "ExportAllBlocksToolStripMenuItem"
        Me.ExportAllBlocksToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.ExportAllBlocksToolStripMenuItem.Text = "Export all blocks"
        '
        'ImportTxtToolStripMenuItem
        '
        Me.ImportTxtToolStripMenuItem.Name = "ImportTxtToolStripMenuItem"
        Me.ImportTxtToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ImportTxtToolStripMenuItem.Text = "Import text"
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.Size = New System.Drawing.Size(24, 20)
        Me.HelpMenu.Text = "?"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Image = My.Resources.Resources.TXT_2
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.AboutToolStripMenuItem.Text = "&About ..."
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 550)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(880, 22)
        Me.StatusStrip1.TabIndex = 16
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(11, 17)
        Me.ToolStripStatusLabel1.Text = "."
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripBtnOpen, Me.ToolStripSeparator2, Me.ToolStripBtnSave, Me.ToolStripSeparator3})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(880, 25)
        Me.ToolStrip1.TabIndex = 17
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripBtnOpen
        '
        Me.ToolStripBtnOpen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnOpen.Image = My.Resources.Resources.open
        Me.ToolStripBtnOpen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnOpen.Name = "ToolStripBtnOpen"
        Me.ToolStripBtnOpen.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripBtnOpen.Text = "Open File"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripBtnSave
        '
        Me.ToolStripBtnSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripBtnSave.Image = My.Resources.Resources.Save2
        Me.ToolStripBtnSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBtnSave.Name = "ToolStripBtnSave"
        Me.ToolStripBtnSave.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripBtnSave.Text = "Save File"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ImageListFileType
        '
        Me.ImageListFileType.ImageStream = CType(resources.GetObject("ImageListFileType.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListFileType.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListFileType.Images.SetKeyName(0, "archive.png")
        Me.ImageListFileType.Images.SetKeyName(1, "adx.png")
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 49)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label833)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label461)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBoxStrText)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBoxNbLine)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBoxStringName)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ComboBoxBlock)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.ListView1)
        Me.SplitContainer1.Size = New System.Drawing.Size(880, 501)
        Me.SplitContainer1.SplitterDistance = 84
        Me.SplitContainer1.TabIndex = 19
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 13)
        Me.Label1.TabIndex = 89
        Me.Label1.Text = "Block"
        '
        'Label833
        '
        Me.Label833.AutoSize = True
        Me.Label833.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label833.Location = New System.Drawing.Point(243, 35)
        Me.Label833.Name = "Label833"
        Me.Label833.Size = New System.Drawing.Size(115, 13)
        Me.Label833.TabIndex = 88
        Me.Label833.Text = "Press enter for validate"
        '
        'Label461
        '
        Me.Label461.AutoSize = True
        Me.Label461.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label461.Location = New System.Drawing.Point(10, 57)
        Me.Label461.Name = "Label461"
        Me.Label461.Size = New System.Drawing.Size(64, 13)
        Me.Label461.TabIndex = 86
        Me.Label461.Text = "Modify text :"
        '
        'TextBoxStrText
        '
        Me.TextBoxStrText.Location = New System.Drawing.Point(95, 54)
        Me.TextBoxStrText.Name = "TextBoxStrText"
        Me.TextBoxStrText.Size = New System.Drawing.Size(646, 20)
        Me.TextBoxStrText.TabIndex = 85
        '
        'TextBoxNbLine
        '
        Me.TextBoxNbLine.Location = New System.Drawing.Point(417, 12)
        Me.TextBoxNbLine.Name = "TextBoxNbLine"
        Me.TextBoxNbLine.ReadOnly = True
        Me.TextBoxNbLine.Size = New System.Drawing.Size(59, 20)
        Me.TextBoxNbLine.TabIndex = 84
        '
        'TextBoxStringName
        '
        Me.TextBoxStringName.Location = New System.Drawing.Point(189, 12)
        Me.TextBoxStringName.Name = "TextBoxStringName"
        Me.TextBoxStringName.ReadOnly = True
        Me.TextBoxStringName.Size = New System.Drawing.Size(222, 20)
        Me.TextBoxStringName.TabIndex = 83
        '
        'ComboBoxBlock
        '
        Me.ComboBoxBlock.FormattingEnabled = True
        Me.ComboBoxBlock.Location = New System.Drawing.Point(52, 12)
        Me.ComboBoxBlock.Name = "ComboBoxBlock"
        Me.ComboBoxBlock.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxBlock.TabIndex = 82
        '
        'ListView1
        '
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader14, Me.ColumnHeader15, Me.ColumnHeader16, Me.ColumnHeader31})
        Me.ListView1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(0, 0)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(880, 413)
        Me.ListView1.TabIndex = 75
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.DisplayIndex = 1
        Me.ColumnHeader14.Text = "Text"
        Me.ColumnHeader14.Width = 656
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.DisplayIndex = 0
        Me.ColumnHeader15.Text = "ID"
        Me.ColumnHeader15.Width = 88
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "Max"
        Me.ColumnHeader16.Width = 42
        '
        'ColumnHeader31
        '
        Me.ColumnHeader31.Text = "Used"
        Me.ColumnHeader31.Width = 45
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExportCurrentTextToolStripMenuItem, Me.ExportCurrentBlockToolStripMenuItem1, Me.ExportAllBlocksToolStripMenuItem1})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(185, 70)
        '
        'ExportCurrentTextToolStripMenuItem
        '
        Me.ExportCurrentTextToolStripMenuItem.Name = "ExportCurrentTextToolStripMenuItem"
        Me.ExportCurrentTextToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.ExportCurrentTextToolStripMenuItem.Text = "Export Current text"
        '
        'ExportCurrentBlockToolStripMenuItem1
        '
        Me.ExportCurrentBlockToolStripMenuItem1.Name = "ExportCurrentBlockToolStripMenuItem1"
        Me.ExportCurrentBlockToolStripMenuItem1.Size = New System.Drawing.Size(184, 22)
        Me.ExportCurrentBlockToolStripMenuItem1.Text = "Export Current Block"
        '
        'ExportAllBlocksToolStripMenuItem1
        '
        Me.ExportAllBlocksToolStripMenuItem1.Name = "ExportAllBlocksToolStripMenuItem1"
        Me.ExportAllBlocksToolStripMenuItem1.Size = New System.Drawing.Size(184, 22)
        Me.ExportAllBlocksToolStripMenuItem1.Text = "Export All Blocks"
        '
        'STREditor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(880, 572)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "STREditor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "P.E.E.S. | STR Editor"
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents FileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripBtnOpen As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripBtnSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents OFD1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ImageListFileType As System.Windows.Forms.ImageList
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader14 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader15 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader16 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader31 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label833 As System.Windows.Forms.Label
    Friend WithEvents Label461 As System.Windows.Forms.Label
    Friend WithEvents TextBoxStrText As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNbLine As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxStringName As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxBlock As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ExportTxtToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportTxtToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EportCurrentTextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportCurrentBlockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportAllBlocksToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ExportCurrentTextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportCurrentBlockToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportAllBlocksToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
End Class
