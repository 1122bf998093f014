<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Color_Picker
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.KryptonGroupBox1 = New ComponentFactory.Krypton.Toolkit.KryptonGroupBox()
        Me.Button62 = New System.Windows.Forms.Button()
        Me.Button63 = New System.Windows.Forms.Button()
        Me.Button64 = New System.Windows.Forms.Button()
        Me.Button65 = New System.Windows.Forms.Button()
        Me.Button66 = New System.Windows.Forms.Button()
        Me.Button67 = New System.Windows.Forms.Button()
        Me.Button68 = New System.Windows.Forms.Button()
        Me.Button69 = New System.Windows.Forms.Button()
        Me.Button70 = New System.Windows.Forms.Button()
        Me.Button71 = New System.Windows.Forms.Button()
        Me.Button72 = New System.Windows.Forms.Button()
        Me.Button73 = New System.Windows.Forms.Button()
        Me.Button74 = New System.Windows.Forms.Button()
        Me.Button75 = New System.Windows.Forms.Button()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.Button52 = New System.Windows.Forms.Button()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.Button54 = New System.Windows.Forms.Button()
        Me.Button55 = New System.Windows.Forms.Button()
        Me.Button56 = New System.Windows.Forms.Button()
        Me.Button57 = New System.Windows.Forms.Button()
        Me.Button58 = New System.Windows.Forms.Button()
        Me.Button59 = New System.Windows.Forms.Button()
        Me.Button60 = New System.Windows.Forms.Button()
        Me.Button61 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.BottomToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.TopToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.RightToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.LeftToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.ContentPanel = New System.Windows.Forms.ToolStripContentPanel()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.KryptonGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroupBox1.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroupBox1.Panel.SuspendLayout()
        Me.KryptonGroupBox1.SuspendLayout()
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(273, 167)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(218, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(103, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "Use Custom Color"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(130, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'KryptonGroupBox1
        '
        Me.KryptonGroupBox1.Location = New System.Drawing.Point(134, 12)
        Me.KryptonGroupBox1.Name = "KryptonGroupBox1"
        Me.KryptonGroupBox1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        '
        'KryptonGroupBox1.Panel
        '
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button62)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button63)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button64)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button65)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button66)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button67)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button68)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button69)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button70)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button71)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button72)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button73)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button74)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button75)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button48)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button49)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button50)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button51)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button52)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button53)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button54)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button55)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button56)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button57)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button58)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button59)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button60)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button61)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button34)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button35)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button36)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button37)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button38)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button39)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button40)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button41)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button42)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button43)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button44)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button45)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button46)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button47)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button33)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button32)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button31)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button17)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button18)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button19)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button20)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button21)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button22)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button23)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button24)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button25)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button26)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button27)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button28)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button29)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button30)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button16)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button15)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button14)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button13)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button12)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button11)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button10)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button9)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button8)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button7)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button6)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button5)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button4)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button3)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button2)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Button1)
        Me.KryptonGroupBox1.Size = New System.Drawing.Size(357, 146)
        Me.KryptonGroupBox1.TabIndex = 1
        Me.KryptonGroupBox1.Text = "Color samples"
        Me.KryptonGroupBox1.Values.Heading = "Color samples"
        Me.KryptonGroupBox1.Values.Image = My.Resources.Resources.A
        '
        'Button62
        '
        Me.Button62.BackColor = System.Drawing.Color.White
        Me.Button62.Location = New System.Drawing.Point(325, 95)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(23, 23)
        Me.Button62.TabIndex = 74
        Me.Button62.UseVisualStyleBackColor = False
        '
        'Button63
        '
        Me.Button63.BackColor = System.Drawing.Color.White
        Me.Button63.Location = New System.Drawing.Point(302, 95)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(23, 23)
        Me.Button63.TabIndex = 73
        Me.Button63.UseVisualStyleBackColor = False
        '
        'Button64
        '
        Me.Button64.BackColor = System.Drawing.Color.White
        Me.Button64.Location = New System.Drawing.Point(279, 95)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(23, 23)
        Me.Button64.TabIndex = 72
        Me.Button64.UseVisualStyleBackColor = False
        '
        'Button65
        '
        Me.Button65.BackColor = System.Drawing.Color.White
        Me.Button65.Location = New System.Drawing.Point(256, 95)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(23, 23)
        Me.Button65.TabIndex = 71
        Me.Button65.UseVisualStyleBackColor = False
        '
        'Button66
        '
        Me.Button66.BackColor = System.Drawing.Color.White
        Me.Button66.Location = New System.Drawing.Point(233, 95)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(23, 23)
        Me.Button66.TabIndex = 70
        Me.Button66.UseVisualStyleBackColor = False
        '
        'Button67
        '
        Me.Button67.BackColor = System.Drawing.Color.White
        Me.Button67.Location = New System.Drawing.Point(210, 95)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(23, 23)
        Me.Button67.TabIndex = 69
        Me.Button67.UseVisualStyleBackColor = False
        '
        'Button68
        '
        Me.Button68.BackColor = System.Drawing.Color.White
        Me.Button68.Location = New System.Drawing.Point(187, 95)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(23, 23)
        Me.Button68.TabIndex = 68
        Me.Button68.UseVisualStyleBackColor = False
        '
        'Button69
        '
        Me.Button69.BackColor = System.Drawing.Color.White
        Me.Button69.Location = New System.Drawing.Point(164, 95)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(23, 23)
        Me.Button69.TabIndex = 67
        Me.Button69.UseVisualStyleBackColor = False
        '
        'Button70
        '
        Me.Button70.BackColor = System.Drawing.Color.White
        Me.Button70.Location = New System.Drawing.Point(141, 95)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(23, 23)
        Me.Button70.TabIndex = 66
        Me.Button70.UseVisualStyleBackColor = False
        '
        'Button71
        '
        Me.Button71.BackColor = System.Drawing.Color.White
        Me.Button71.Location = New System.Drawing.Point(118, 95)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(23, 23)
        Me.Button71.TabIndex = 65
        Me.Button71.UseVisualStyleBackColor = False
        '
        'Button72
        '
        Me.Button72.BackColor = System.Drawing.Color.White
        Me.Button72.Location = New System.Drawing.Point(95, 95)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(23, 23)
        Me.Button72.TabIndex = 64
        Me.Button72.UseVisualStyleBackColor = False
        '
        'Button73
        '
        Me.Button73.BackColor = System.Drawing.Color.White
        Me.Button73.Location = New System.Drawing.Point(72, 95)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(23, 23)
        Me.Button73.TabIndex = 63
        Me.Button73.UseVisualStyleBackColor = False
        '
        'Button74
        '
        Me.Button74.BackColor = System.Drawing.Color.White
        Me.Button74.Location = New System.Drawing.Point(49, 95)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(23, 23)
        Me.Button74.TabIndex = 62
        Me.Button74.UseVisualStyleBackColor = False
        '
        'Button75
        '
        Me.Button75.BackColor = System.Drawing.Color.White
        Me.Button75.Location = New System.Drawing.Point(26, 95)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(23, 23)
        Me.Button75.TabIndex = 61
        Me.Button75.UseVisualStyleBackColor = False
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.White
        Me.Button48.Location = New System.Drawing.Point(325, 72)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(23, 23)
        Me.Button48.TabIndex = 60
        Me.Button48.UseVisualStyleBackColor = False
        '
        'Button49
        '
        Me.Button49.BackColor = System.Drawing.Color.White
        Me.Button49.Location = New System.Drawing.Point(302, 72)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(23, 23)
        Me.Button49.TabIndex = 59
        Me.Button49.UseVisualStyleBackColor = False
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.Color.White
        Me.Button50.Location = New System.Drawing.Point(279, 72)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(23, 23)
        Me.Button50.TabIndex = 58
        Me.Button50.UseVisualStyleBackColor = False
        '
        'Button51
        '
        Me.Button51.BackColor = System.Drawing.Color.White
        Me.Button51.Location = New System.Drawing.Point(256, 72)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(23, 23)
        Me.Button51.TabIndex = 57
        Me.Button51.UseVisualStyleBackColor = False
        '
        'Button52
        '
        Me.Button52.BackColor = System.Drawing.Color.White
        Me.Button52.Location = New System.Drawing.Point(233, 72)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(23, 23)
        Me.Button52.TabIndex = 56
        Me.Button52.UseVisualStyleBackColor = False
        '
        'Button53
        '
        Me.Button53.BackColor = System.Drawing.Color.White
        Me.Button53.Location = New System.Drawing.Point(210, 72)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(23, 23)
        Me.Button53.TabIndex = 55
        Me.Button53.UseVisualStyleBackColor = False
        '
        'Button54
        '
        Me.Button54.BackColor = System.Drawing.Color.White
        Me.Button54.Location = New System.Drawing.Point(187, 72)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(23, 23)
        Me.Button54.TabIndex = 54
        Me.Button54.UseVisualStyleBackColor = False
        '
        'Button55
        '
        Me.Button55.BackColor = System.Drawing.Color.White
        Me.Button55.Location = New System.Drawing.Point(164, 72)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(23, 23)
        Me.Button55.TabIndex = 53
        Me.Button55.UseVisualStyleBackColor = False
        '
        'Button56
        '
        Me.Button56.BackColor = System.Drawing.Color.White
        Me.Button56.Location = New System.Drawing.Point(141, 72)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(23, 23)
        Me.Button56.TabIndex = 52
        Me.Button56.UseVisualStyleBackColor = False
        '
        'Button57
        '
        Me.Button57.BackColor = System.Drawing.Color.White
        Me.Button57.Location = New System.Drawing.Point(118, 72)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(23, 23)
        Me.Button57.TabIndex = 51
        Me.Button57.UseVisualStyleBackColor = False
        '
        'Button58
        '
        Me.Button58.BackColor = System.Drawing.Color.White
        Me.Button58.Location = New System.Drawing.Point(95, 72)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(23, 23)
        Me.Button58.TabIndex = 50
        Me.Button58.UseVisualStyleBackColor = False
        '
        'Button59
        '
        Me.Button59.BackColor = System.Drawing.Color.White
        Me.Button59.Location = New System.Drawing.Point(72, 72)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(23, 23)
        Me.Button59.TabIndex = 49
        Me.Button59.UseVisualStyleBackColor = False
        '
        'Button60
        '
        Me.Button60.BackColor = System.Drawing.Color.White
        Me.Button60.Location = New System.Drawing.Point(49, 72)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(23, 23)
        Me.Button60.TabIndex = 48
        Me.Button60.UseVisualStyleBackColor = False
        '
        'Button61
        '
        Me.Button61.BackColor = System.Drawing.Color.White
        Me.Button61.Location = New System.Drawing.Point(26, 72)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(23, 23)
        Me.Button61.TabIndex = 47
        Me.Button61.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.White
        Me.Button34.Location = New System.Drawing.Point(325, 49)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(23, 23)
        Me.Button34.TabIndex = 46
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.White
        Me.Button35.Location = New System.Drawing.Point(302, 49)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(23, 23)
        Me.Button35.TabIndex = 45
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.White
        Me.Button36.Location = New System.Drawing.Point(279, 49)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(23, 23)
        Me.Button36.TabIndex = 44
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.White
        Me.Button37.Location = New System.Drawing.Point(256, 49)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(23, 23)
        Me.Button37.TabIndex = 43
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.White
        Me.Button38.Location = New System.Drawing.Point(233, 49)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(23, 23)
        Me.Button38.TabIndex = 42
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.White
        Me.Button39.Location = New System.Drawing.Point(210, 49)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(23, 23)
        Me.Button39.TabIndex = 41
        Me.Button39.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.White
        Me.Button40.Location = New System.Drawing.Point(187, 49)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(23, 23)
        Me.Button40.TabIndex = 40
        Me.Button40.UseVisualStyleBackColor = False
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.White
        Me.Button41.Location = New System.Drawing.Point(164, 49)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(23, 23)
        Me.Button41.TabIndex = 39
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.White
        Me.Button42.Location = New System.Drawing.Point(141, 49)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(23, 23)
        Me.Button42.TabIndex = 38
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.White
        Me.Button43.Location = New System.Drawing.Point(118, 49)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(23, 23)
        Me.Button43.TabIndex = 37
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.White
        Me.Button44.Location = New System.Drawing.Point(95, 49)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(23, 23)
        Me.Button44.TabIndex = 36
        Me.Button44.UseVisualStyleBackColor = False
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.Color.White
        Me.Button45.Location = New System.Drawing.Point(72, 49)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(23, 23)
        Me.Button45.TabIndex = 35
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.White
        Me.Button46.Location = New System.Drawing.Point(49, 49)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(23, 23)
        Me.Button46.TabIndex = 34
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.Color.White
        Me.Button47.Location = New System.Drawing.Point(26, 49)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(23, 23)
        Me.Button47.TabIndex = 33
        Me.Button47.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.Black
        Me.Button33.Location = New System.Drawing.Point(3, 95)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(23, 23)
        Me.Button33.TabIndex = 32
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.Gray
        Me.Button32.Location = New System.Drawing.Point(3, 72)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(23, 23)
        Me.Button32.TabIndex = 31
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.Silver
        Me.Button31.Location = New System.Drawing.Point(3, 49)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(23, 23)
        Me.Button31.TabIndex = 30
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.White
        Me.Button17.Location = New System.Drawing.Point(325, 26)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(23, 23)
        Me.Button17.TabIndex = 29
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.White
        Me.Button18.Location = New System.Drawing.Point(302, 26)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(23, 23)
        Me.Button18.TabIndex = 28
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.White
        Me.Button19.Location = New System.Drawing.Point(279, 26)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(23, 23)
        Me.Button19.TabIndex = 27
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.White
        Me.Button20.Location = New System.Drawing.Point(256, 26)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(23, 23)
        Me.Button20.TabIndex = 26
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.White
        Me.Button21.Location = New System.Drawing.Point(233, 26)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(23, 23)
        Me.Button21.TabIndex = 25
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.White
        Me.Button22.Location = New System.Drawing.Point(210, 26)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(23, 23)
        Me.Button22.TabIndex = 24
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.White
        Me.Button23.Location = New System.Drawing.Point(187, 26)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(23, 23)
        Me.Button23.TabIndex = 23
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.White
        Me.Button24.Location = New System.Drawing.Point(164, 26)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(23, 23)
        Me.Button24.TabIndex = 22
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.White
        Me.Button25.Location = New System.Drawing.Point(141, 26)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(23, 23)
        Me.Button25.TabIndex = 21
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.White
        Me.Button26.Location = New System.Drawing.Point(118, 26)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(23, 23)
        Me.Button26.TabIndex = 20
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.White
        Me.Button27.Location = New System.Drawing.Point(95, 26)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(23, 23)
        Me.Button27.TabIndex = 19
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.White
        Me.Button28.Location = New System.Drawing.Point(72, 26)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(23, 23)
        Me.Button28.TabIndex = 18
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.White
        Me.Button29.Location = New System.Drawing.Point(49, 26)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(23, 23)
        Me.Button29.TabIndex = 17
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.White
        Me.Button30.Location = New System.Drawing.Point(26, 26)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(23, 23)
        Me.Button30.TabIndex = 16
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button16.Location = New System.Drawing.Point(3, 26)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(23, 23)
        Me.Button16.TabIndex = 15
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.White
        Me.Button15.Location = New System.Drawing.Point(325, 3)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(23, 23)
        Me.Button15.TabIndex = 14
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.White
        Me.Button14.Location = New System.Drawing.Point(302, 3)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(23, 23)
        Me.Button14.TabIndex = 13
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(279, 3)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(23, 23)
        Me.Button13.TabIndex = 12
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(256, 3)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(23, 23)
        Me.Button12.TabIndex = 11
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(233, 3)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(23, 23)
        Me.Button11.TabIndex = 10
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(210, 3)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(23, 23)
        Me.Button10.TabIndex = 9
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(187, 3)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(23, 23)
        Me.Button9.TabIndex = 8
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(164, 3)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(23, 23)
        Me.Button8.TabIndex = 7
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(141, 3)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(23, 23)
        Me.Button7.TabIndex = 6
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(118, 3)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(23, 23)
        Me.Button6.TabIndex = 5
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(95, 3)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(23, 23)
        Me.Button5.TabIndex = 4
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(72, 3)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(23, 23)
        Me.Button4.TabIndex = 3
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(49, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(23, 23)
        Me.Button3.TabIndex = 2
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(26, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(23, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(3, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(23, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.UseVisualStyleBackColor = False
        '
        'BottomToolStripPanel
        '
        Me.BottomToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.BottomToolStripPanel.Name = "BottomToolStripPanel"
        Me.BottomToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.BottomToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.BottomToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'TopToolStripPanel
        '
        Me.TopToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.TopToolStripPanel.Name = "TopToolStripPanel"
        Me.TopToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.TopToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.TopToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'RightToolStripPanel
        '
        Me.RightToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.RightToolStripPanel.Name = "RightToolStripPanel"
        Me.RightToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.RightToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RightToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'LeftToolStripPanel
        '
        Me.LeftToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.LeftToolStripPanel.Name = "LeftToolStripPanel"
        Me.LeftToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.LeftToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.LeftToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'ContentPanel
        '
        Me.ContentPanel.Size = New System.Drawing.Size(150, 150)
        '
        'Color_Picker
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(503, 208)
        Me.Controls.Add(Me.KryptonGroupBox1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Color_Picker"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Color_Picker"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.KryptonGroupBox1.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox1.Panel.ResumeLayout(False)
        CType(Me.KryptonGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents KryptonGroupBox1 As ComponentFactory.Krypton.Toolkit.KryptonGroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button62 As System.Windows.Forms.Button
    Friend WithEvents Button63 As System.Windows.Forms.Button
    Friend WithEvents Button64 As System.Windows.Forms.Button
    Friend WithEvents Button65 As System.Windows.Forms.Button
    Friend WithEvents Button66 As System.Windows.Forms.Button
    Friend WithEvents Button67 As System.Windows.Forms.Button
    Friend WithEvents Button68 As System.Windows.Forms.Button
    Friend WithEvents Button69 As System.Windows.Forms.Button
    Friend WithEvents Button70 As System.Windows.Forms.Button
    Friend WithEvents Button71 As System.Windows.Forms.Button
    Friend WithEvents Button72 As System.Windows.Forms.Button
    Friend WithEvents Button73 As System.Windows.Forms.Button
    Friend WithEvents Button74 As System.Windows.Forms.Button
    Friend WithEvents Button75 As System.Windows.Forms.Button
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents Button56 As System.Windows.Forms.Button
    Friend WithEvents Button57 As System.Windows.Forms.Button
    Friend WithEvents Button58 As System.Windows.Forms.Button
    Friend WithEvents Button59 As System.Windows.Forms.Button
    Friend WithEvents Button60 As System.Windows.Forms.Button
    Friend WithEvents Button61 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents BottomToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents TopToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents RightToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents LeftToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents ContentPanel As System.Windows.Forms.ToolStripContentPanel
End Class
