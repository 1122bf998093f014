<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KitsView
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
        Me.Panel_Kit = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel_Kit.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_Kit
        '
        Me.Panel_Kit.BackgroundImage = My.Resources.Resources.kit_model
        Me.Panel_Kit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_Kit.Controls.Add(Me.Panel11)
        Me.Panel_Kit.Controls.Add(Me.Panel10)
        Me.Panel_Kit.Controls.Add(Me.Panel8)
        Me.Panel_Kit.Controls.Add(Me.Panel9)
        Me.Panel_Kit.Location = New System.Drawing.Point(12, 12)
        Me.Panel_Kit.Name = "Panel_Kit"
        Me.Panel_Kit.Size = New System.Drawing.Size(1024, 512)
        Me.Panel_Kit.TabIndex = 97
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Transparent
        Me.Panel10.BackgroundImage = My.Resources.Resources.Back_Number
        Me.Panel10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel10.Location = New System.Drawing.Point(75, 421)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(22, 37)
        Me.Panel10.TabIndex = 95
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Transparent
        Me.Panel8.BackgroundImage = My.Resources.Resources.Back_Number
        Me.Panel8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel8.Location = New System.Drawing.Point(465, 68)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(54, 81)
        Me.Panel8.TabIndex = 94
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Transparent
        Me.Panel9.BackgroundImage = My.Resources.Resources.Back_font_1
        Me.Panel9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel9.Location = New System.Drawing.Point(429, 13)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(142, 49)
        Me.Panel9.TabIndex = 95
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Transparent
        Me.Panel11.BackgroundImage = My.Resources.Resources.Back_Number
        Me.Panel11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel11.Location = New System.Drawing.Point(179, 112)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(22, 37)
        Me.Panel11.TabIndex = 96
        '
        'KitsView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1045, 536)
        Me.Controls.Add(Me.Panel_Kit)
        Me.DoubleBuffered = True
        Me.Name = "KitsView"
        Me.Text = "Kits View (1024 x 512)"
        Me.Panel_Kit.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel_Kit As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
End Class
