Partial Class Kitserver_2013_Form
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form. 
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Kitserver_2013_Form))
        '
        'TextBoxNomStade
        '
        Me.TextBoxNomStade.Size = New System.Drawing.Size(594, 22)
        Me.TextBoxNomStade.TabIndex = 14
        Me.TextBoxNomStade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxNbStadium
        '
        Me.TextBoxNbStadium.Location = New System.Drawing.Point(6, 235)
        Me.TextBoxNbStadium.Name = "TextBoxNbStadium"
        Me.TextBoxNbStadium.ReadOnly = True
        Me.TextBoxNbStadium.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxNbStadium.TabIndex = 41
        '
        'Label426
        '
        Me.Label426.AutoSize = True
        Me.Label426.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label426.Location = New System.Drawing.Point(52, 239)
        Me.Label426.Name = "Label426"
        Me.Label426.Size = New System.Drawing.Size(82, 13)
        Me.Label426.TabIndex = 42
        Me.Label426.Text = "stadiums folders"
        '
        'ListBoxTeamStadium
        '
        Me.ListBoxTeamStadium.Enabled = False
        Me.ListBoxTeamStadium.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.ListBoxTeamStadium.FormattingEnabled = True
        Me.ListBoxTeamStadium.ItemHeight = 14
        Me.ListBoxTeamStadium.Location = New System.Drawing.Point(9, 10)
        Me.ListBoxTeamStadium.Name = "ListBoxTeamStadium"
        Me.ListBoxTeamStadium.Size = New System.Drawing.Size(257, 354)
        Me.ListBoxTeamStadium.TabIndex = 38
        Me.ToolTip1.SetToolTip(Me.ListBoxTeamStadium, "List Teams")
        '
        'TabPage51
        '
        Me.TabPage51.BackColor = System.Drawing.SystemColors.Window
        Me.TabPage51.Controls.Add(Me.GroupBox137)
        Me.TabPage51.Controls.Add(Me.GroupBox138)
        Me.TabPage51.Controls.Add(Me.ListBoxTeamBalls)
        Me.TabPage51.ImageIndex = 7
        Me.TabPage51.Location = New System.Drawing.Point(4, 27)
        Me.TabPage51.Name = "TabPage51"
        Me.TabPage51.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage51.Size = New System.Drawing.Size(968, 668)
        Me.TabPage51.TabIndex = 3
        Me.TabPage51.Text = "Balls"
        Me.TabPage51.UseVisualStyleBackColor = True
        '
        'GroupBox137
        '
        Me.GroupBox137.Controls.Add(Me.Button8)
        Me.GroupBox137.Controls.Add(Me.BtnImportBalls)
        Me.GroupBox137.Controls.Add(Me.Button47)
        Me.GroupBox137.Controls.Add(Me.PictureBoxBallGDB)
        Me.GroupBox137.Controls.Add(Me.TextBoxBallsName)
        Me.GroupBox137.Controls.Add(Me.BtnSelBall)
        Me.GroupBox137.Controls.Add(Me.ListBoxGDBBalls)
        Me.GroupBox137.Enabled = False
        Me.GroupBox137.Location = New System.Drawing.Point(9, 366)
        Me.GroupBox137.Name = "GroupBox137"
        Me.GroupBox137.Size = New System.Drawing.Size(899, 304)
        Me.GroupBox137.TabIndex = 44
        Me.GroupBox137.TabStop = False
        Me.GroupBox137.Text = "GDB Balls Manager"
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button8.Image = My.Resources.Resources.delete3
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button8.Location = New System.Drawing.Point(563, 45)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(68, 68)
        Me.Button8.TabIndex = 57
        Me.Button8.Text = "Delete"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button8.UseVisualStyleBackColor = True
        '
        'BtnImportBalls
        '
        Me.BtnImportBalls.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BtnImportBalls.Image = My.Resources.Resources.import2
        Me.BtnImportBalls.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnImportBalls.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BtnImportBalls.Location = New System.Drawing.Point(415, 45)
        Me.BtnImportBalls.Name = "BtnImportBalls"
        Me.BtnImportBalls.Size = New System.Drawing.Size(68, 68)
        Me.BtnImportBalls.TabIndex = 59
        Me.BtnImportBalls.Text = "Import"
        Me.BtnImportBalls.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.BtnImportBalls, "Clear")
        Me.BtnImportBalls.UseVisualStyleBackColor = True
        '
        'Button47
        '
        Me.Button47.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button47.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button47.Image = My.Resources.Resources.rename
        Me.Button47.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button47.Location = New System.Drawing.Point(489, 45)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(68, 68)
        Me.Button47.TabIndex = 56
        Me.Button47.Text = "Rename"
        Me.Button47.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button47.UseVisualStyleBackColor = True
        '
        'PictureBoxBallGDB
        '
        Me.PictureBoxBallGDB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxBallGDB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBoxBallGDB.Location = New System.Drawing.Point(637, 45)
        Me.PictureBoxBallGDB.Name = "PictureBoxBallGDB"
        Me.PictureBoxBallGDB.Size = New System.Drawing.Size(256, 256)
        Me.PictureBoxBallGDB.TabIndex = 55
        Me.PictureBoxBallGDB.TabStop = False
        '
        'TextBoxBallsName
        '
        Me.TextBoxBallsName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxBallsName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.TextBoxBallsName.Location = New System.Drawing.Point(417, 17)
        Me.TextBoxBallsName.Name = "TextBoxBallsName"
        Me.TextBoxBallsName.ReadOnly = True
        Me.TextBoxBallsName.Size = New System.Drawing.Size(476, 22)
        Me.TextBoxBallsName.TabIndex = 44
        Me.TextBoxBallsName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnSelBall
        '
        Me.BtnSelBall.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BtnSelBall.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BtnSelBall.Location = New System.Drawing.Point(417, 134)
        Me.BtnSelBall.Name = "BtnSelBall"
        Me.BtnSelBall.Size = New System.Drawing.Size(214, 30)
        Me.BtnSelBall.TabIndex = 43
        Me.BtnSelBall.Text = "Select ball"
        Me.BtnSelBall.UseVisualStyleBackColor = True
        '
        'ListBoxGDBBalls
        '
        Me.ListBoxGDBBalls.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.ListBoxGDBBalls.FormattingEnabled = True
        Me.ListBoxGDBBalls.ItemHeight = 14
        Me.ListBoxGDBBalls.Location = New System.Drawing.Point(6, 17)
        Me.ListBoxGDBBalls.Name = "ListBoxGDBBalls"
        Me.ListBoxGDBBalls.Size = New System.Drawing.Size(405, 284)
        Me.ListBoxGDBBalls.TabIndex = 40
        Me.ToolTip1.SetToolTip(Me.ListBoxGDBBalls, "List GDB Stadiums")
        '
        'GroupBox138
        '
        Me.GroupBox138.Controls.Add(Me.Label407)
        Me.GroupBox138.Controls.Add(Me.BtnClearBalls)
        Me.GroupBox138.Controls.Add(Me.PictureBoxBallMap)
        Me.GroupBox138.Controls.Add(Me.Label547)
        Me.GroupBox138.Controls.Add(Me.BtnSaveGDBBalls)
        Me.GroupBox138.Controls.Add(Me.TextBoxEntriesInMapBall)
        Me.GroupBox138.Controls.Add(Me.TextBoxTeamNameBall)
        Me.GroupBox138.Controls.Add(Me.BtnLoadGDBBalls)
        Me.GroupBox138.Controls.Add(Me.Label551)
        Me.GroupBox138.Controls.Add(Me.TextBoxNomBall)
        Me.GroupBox138.Controls.Add(Me.TextBoxNbBalls)
        Me.GroupBox138.Enabled = False
        Me.GroupBox138.Location = New System.Drawing.Point(273, 3)
        Me.GroupBox138.Name = "GroupBox138"
        Me.GroupBox138.Size = New System.Drawing.Size(635, 361)
        Me.GroupBox138.TabIndex = 43
        Me.GroupBox138.TabStop = False
        Me.GroupBox138.Text = "Map Balls"
        '
        'Label407
        '
        Me.Label407.AutoSize = True
        Me.Label407.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label407.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label407.Location = New System.Drawing.Point(6, 50)
        Me.Label407.Name = "Label407"
        Me.Label407.Size = New System.Drawing.Size(39, 13)
        Me.Label407.TabIndex = 60
        Me.Label407.Text = "Ball :"
        '
        'BtnClearBalls
        '
        Me.BtnClearBalls.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BtnClearBalls.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnClearBalls.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BtnClearBalls.Location = New System.Drawing.Point(606, 68)
        Me.BtnClearBalls.Name = "BtnClearBalls"
        Me.BtnClearBalls.Size = New System.Drawing.Size(23, 23)
        Me.BtnClearBalls.TabIndex = 58
        Me.BtnClearBalls.Text = "X"
        Me.ToolTip1.SetToolTip(Me.BtnClearBalls, "Clear")
        Me.BtnClearBalls.UseVisualStyleBackColor = True
        '
        'PictureBoxBallMap
        '
        Me.PictureBoxBallMap.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxBallMap.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBoxBallMap.Location = New System.Drawing.Point(373, 96)
        Me.PictureBoxBallMap.Name = "PictureBoxBallMap"
        Me.PictureBoxBallMap.Size = New System.Drawing.Size(256, 256)
        Me.PictureBoxBallMap.TabIndex = 54
        Me.PictureBoxBallMap.TabStop = False
        '
        'Label547
        '
        Me.Label547.AutoSize = True
        Me.Label547.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label547.Location = New System.Drawing.Point(52, 266)
        Me.Label547.Name = "Label547"
        Me.Label547.Size = New System.Drawing.Size(107, 13)
        Me.Label547.TabIndex = 53
        Me.Label547.Text = "balls assigned in map"
        '
        'BtnSaveGDBBalls
        '
        Me.BtnSaveGDBBalls.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BtnSaveGDBBalls.Image = My.Resources.Resources.Save2
        Me.BtnSaveGDBBalls.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnSaveGDBBalls.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BtnSaveGDBBalls.Location = New System.Drawing.Point(6, 325)
        Me.BtnSaveGDBBalls.Name = "BtnSaveGDBBalls"
        Me.BtnSaveGDBBalls.Size = New System.Drawing.Size(130, 30)
        Me.BtnSaveGDBBalls.TabIndex = 19
        Me.BtnSaveGDBBalls.Text = "Save GDB Balls"
        Me.BtnSaveGDBBalls.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnSaveGDBBalls.UseVisualStyleBackColor = True
        '
        'TextBoxEntriesInMapBall
        '
        Me.TextBoxEntriesInMapBall.Location = New System.Drawing.Point(6, 262)
        Me.TextBoxEntriesInMapBall.Name = "TextBoxEntriesInMapBall"
        Me.TextBoxEntriesInMapBall.ReadOnly = True
        Me.TextBoxEntriesInMapBall.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxEntriesInMapBall.TabIndex = 52
        '
        'TextBoxTeamNameBall
        '
        Me.TextBoxTeamNameBall.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxTeamNameBall.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.TextBoxTeamNameBall.Location = New System.Drawing.Point(6, 14)
        Me.TextBoxTeamNameBall.Name = "TextBoxTeamNameBall"
        Me.TextBoxTeamNameBall.ReadOnly = True
        Me.TextBoxTeamNameBall.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTeamNameBall.Size = New System.Drawing.Size(339, 25)
        Me.TextBoxTeamNameBall.TabIndex = 18
        Me.TextBoxTeamNameBall.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnLoadGDBBalls
        '
        Me.BtnLoadGDBBalls.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BtnLoadGDBBalls.Image = My.Resources.Resources.open
        Me.BtnLoadGDBBalls.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnLoadGDBBalls.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BtnLoadGDBBalls.Location = New System.Drawing.Point(6, 289)
        Me.BtnLoadGDBBalls.Name = "BtnLoadGDBBalls"
        Me.BtnLoadGDBBalls.Size = New System.Drawing.Size(130, 30)
        Me.BtnLoadGDBBalls.TabIndex = 17
        Me.BtnLoadGDBBalls.Text = "Load GDB Balls"
        Me.BtnLoadGDBBalls.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnLoadGDBBalls.UseVisualStyleBackColor = True
        '
        'Label551
        '
        Me.Label551.AutoSize = True
        Me.Label551.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label551.Location = New System.Drawing.Point(52, 239)
        Me.Label551.Name = "Label551"
        Me.Label551.Size = New System.Drawing.Size(114, 13)
        Me.Label551.TabIndex = 42
        Me.Label551.Text = "balls find in GDB folder"
        '
        'TextBoxNomBall
        '
        Me.TextBoxNomBall.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxNomBall.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.TextBoxNomBall.Location = New System.Drawing.Point(6, 68)
        Me.TextBoxNomBall.Name = "TextBoxNomBall"
        Me.TextBoxNomBall.ReadOnly = True
        Me.TextBoxNomBall.Size = New System.Drawing.Size(594, 22)
        Me.TextBoxNomBall.TabIndex = 14
        Me.TextBoxNomBall.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxNbBalls
        '
        Me.TextBoxNbBalls.Location = New System.Drawing.Point(6, 235)
        Me.TextBoxNbBalls.Name = "TextBoxNbBalls"
        Me.TextBoxNbBalls.ReadOnly = True
        Me.TextBoxNbBalls.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxNbBalls.TabIndex = 41
        '
        'ListBoxTeamBalls
        '
        Me.ListBoxTeamBalls.Enabled = False
        Me.ListBoxTeamBalls.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.ListBoxTeamBalls.FormattingEnabled = True
        Me.ListBoxTeamBalls.ItemHeight = 14
        Me.ListBoxTeamBalls.Location = New System.Drawing.Point(9, 10)
        Me.ListBoxTeamBalls.Name = "ListBoxTeamBalls"
        Me.ListBoxTeamBalls.Size = New System.Drawing.Size(257, 354)
        Me.ListBoxTeamBalls.TabIndex = 42
        Me.ToolTip1.SetToolTip(Me.ListBoxTeamBalls, "List Teams")
        '
        'Kitserver_2013_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1008, 747)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabControl4)
        Me.Controls.Add(Me.ToolStrip_Main_Team)
        Me.Controls.Add(Me.StatusStrip1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Kitserver_2013_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Kitserver 2013"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.NumericUpDown39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown40, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.NumericUpDown41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown77, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.ContextMenuStrip1166.ResumeLayout(False)
        Me.ToolStrip_Main_Team.ResumeLayout(False)
        Me.ToolStrip_Main_Team.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage43.ResumeLayout(False)
        Me.TabPage43.PerformLayout()
        Me.GroupBox118.ResumeLayout(False)
        Me.GroupBox118.PerformLayout()
        Me.GroupBox111.ResumeLayout(False)
        Me.GroupBox111.PerformLayout()
        Me.GroupBox115.ResumeLayout(False)
        Me.GroupBox115.PerformLayout()
        Me.TabPage44.ResumeLayout(False)
        Me.GroupBox116.ResumeLayout(False)
        Me.GroupBox119.ResumeLayout(False)
        Me.GroupBox119.PerformLayout()
        Me.GroupBox114.ResumeLayout(False)
        Me.GroupBox114.PerformLayout()
        Me.GroupBox117.ResumeLayout(False)
        Me.GroupBox117.PerformLayout()
        Me.TabPage42.ResumeLayout(False)
        Me.GroupBox121.ResumeLayout(False)
        Me.GroupBox121.PerformLayout()
        Me.GroupBox143.ResumeLayout(False)
        Me.GroupBox143.PerformLayout()
        Me.GroupBox120.ResumeLayout(False)
        Me.GroupBox120.PerformLayout()
        Me.GroupBox142.ResumeLayout(False)
        Me.GroupBox142.PerformLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage51.ResumeLayout(False)
        Me.GroupBox137.ResumeLayout(False)
        Me.GroupBox137.PerformLayout()
        CType(Me.PictureBoxBallGDB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox138.ResumeLayout(False)
        Me.GroupBox138.PerformLayout()
        CType(Me.PictureBoxBallMap, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
