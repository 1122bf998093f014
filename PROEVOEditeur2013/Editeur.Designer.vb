<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Editeur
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
        Me.CheckBox143 = New System.Windows.Forms.CheckBox()
        Me.CheckBox147 = New System.Windows.Forms.CheckBox()
        Me.ListTeam = New System.Windows.Forms.ListBox()
        Me.RadioButton_Regions_Map = New System.Windows.Forms.RadioButton()
        Me.ComboBox41 = New System.Windows.Forms.ComboBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.NumericUpDown122 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown123 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown124 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown125 = New System.Windows.Forms.NumericUpDown()
        CType(Me.NumericUpDown122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown124, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown125, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.CheckBox143.Location = New System.Drawing.Point(12, 12)
        Me.CheckBox143.Name = "CheckBox143"
        Me.CheckBox143.Size = New System.Drawing.Size(120, 17)
        Me.CheckBox143.Text = "Boots data"
        Me.CheckBox147.Location = New System.Drawing.Point(138, 12)
        Me.CheckBox147.Name = "CheckBox147"
        Me.CheckBox147.Size = New System.Drawing.Size(120, 17)
        Me.CheckBox147.Text = "Boots preview"
        Me.ListTeam.Location = New System.Drawing.Point(12, 35)
        Me.ListTeam.Name = "ListTeam"
        Me.ListTeam.Size = New System.Drawing.Size(180, 160)
        Me.RadioButton_Regions_Map.Location = New System.Drawing.Point(198, 35)
        Me.RadioButton_Regions_Map.Name = "RadioButton_Regions_Map"
        Me.RadioButton_Regions_Map.Size = New System.Drawing.Size(100, 17)
        Me.RadioButton_Regions_Map.Text = "Regions map"
        Me.ComboBox41.Location = New System.Drawing.Point(198, 58)
        Me.ComboBox41.Name = "ComboBox41"
        Me.ComboBox41.Size = New System.Drawing.Size(100, 21)
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.BackgroundImage = My.Resources.Resources.point
        Me.Panel7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel7.Location = New System.Drawing.Point(304, 35)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(10, 10)
        Me.NumericUpDown122.Location = New System.Drawing.Point(198, 85)
        Me.NumericUpDown122.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.NumericUpDown122.Name = "NumericUpDown122"
        Me.NumericUpDown122.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown123.Location = New System.Drawing.Point(264, 85)
        Me.NumericUpDown123.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.NumericUpDown123.Name = "NumericUpDown123"
        Me.NumericUpDown123.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown124.Location = New System.Drawing.Point(198, 111)
        Me.NumericUpDown124.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.NumericUpDown124.Name = "NumericUpDown124"
        Me.NumericUpDown124.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown125.Location = New System.Drawing.Point(264, 111)
        Me.NumericUpDown125.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.NumericUpDown125.Name = "NumericUpDown125"
        Me.NumericUpDown125.Size = New System.Drawing.Size(60, 20)
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(336, 207)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.CheckBox143, Me.CheckBox147, Me.ListTeam, Me.RadioButton_Regions_Map, Me.ComboBox41, Me.Panel7, Me.NumericUpDown122, Me.NumericUpDown123, Me.NumericUpDown124, Me.NumericUpDown125})
        Me.Name = "Editeur"
        Me.Text = "Editeur"
        CType(Me.NumericUpDown122, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown124, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown125, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CheckBox143 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox147 As System.Windows.Forms.CheckBox
    Friend WithEvents ListTeam As System.Windows.Forms.ListBox
    Friend WithEvents RadioButton_Regions_Map As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBox41 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents NumericUpDown122 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown123 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown124 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown125 As System.Windows.Forms.NumericUpDown
End Class
