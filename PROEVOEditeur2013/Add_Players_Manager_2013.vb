' Declares the controls and per-window state of a Windows Forms window, and handles its
' construction and disposal. The constructor runs InitializeComponent, which creates the controls
' held in the WithEvents fields, so none of them can be used before it returns. Because the class
' is Partial, any other Partial declaration of Add_Players_Manager_2013 shares these fields and
' can bind to the controls' events with Handles clauses. The Dim fields are private working state
' that keeps its value between event calls for the whole life of one form instance. Dispose
' releases the components container and then always hands off to the base Form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Add_Players_Manager_2013
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets any method of this class handle a control's events through a Handles clause.
    ''' Assigning a new control to one of these fields moves those handlers from the old control to
    ''' the new one. Replace a control through its field, or the handlers stay on the old instance.
    ''' </summary>
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown74 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown75 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown76 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown77 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown78 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' The order of these declarations does not set layout or tab order. Those come from each
    ''' control's Location, Dock and TabIndex properties and from which Controls collection it is
    ''' added to.
    ''' </summary>
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Each of the two ListViews has its own pair of ColumnHeader fields. In Details view an item's
    ''' Text fills the first column and its first SubItem fills the second. An item added without a
    ''' subitem leaves the second column blank.
    ''' </summary>
    Friend WithEvents ListView11 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader36 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader37 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ListView5 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader32 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader33 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ComboBox_Locked_Players As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' ShowDialog returns DialogResult.OK only when the user confirms a path. FileName should be
    ''' read only in that case.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    ''' <summary>
    ''' The menu opens only on controls whose ContextMenuStrip property points to it. Its items
    ''' raise Click through their own WithEvents fields.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1166 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RemoveSelectedTeamToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteSelectedTeamToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' A ToolStripProgressBar shows only when hosted in a ToolStrip or StatusStrip. Setting Value
    ''' outside Minimum..Maximum throws ArgumentOutOfRangeException, so clamp computed progress
    ''' before assigning it.
    ''' </summary>
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_Add_Players As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_Locked_Players As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' GroupControl and LabelControl come from the DevExpress XtraEditors library, so the project
    ''' must reference it for this form to build and load.
    ''' </summary>
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents RadioButton_Add_DB As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Add_OF As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Add_DB_et_OF As System.Windows.Forms.RadioButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' Text is always a String. Numeric use needs parsing, and parsing fails on an empty or
    ''' non-numeric entry.
    ''' </summary>
    Friend WithEvents TextBoxNbPlayer_Max_DB As System.Windows.Forms.TextBox
    Friend WithEvents Label932 As System.Windows.Forms.Label
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label1314 As System.Windows.Forms.Label
    Friend WithEvents TextBox281 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Value is a Decimal held within Minimum..Maximum. Reading it as an ID or count needs an
    ''' explicit conversion. For example, CInt on 2.5 gives 2 because of banker's rounding.
    ''' </summary>
    Friend WithEvents NUDNbPlayerWanted As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1037 As System.Windows.Forms.Label
    Friend WithEvents Label929 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Nb_Edited_Players As System.Windows.Forms.TextBox
    Friend WithEvents Label917 As System.Windows.Forms.Label
    Friend WithEvents NUDMinID As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button_Add_Players As System.Windows.Forms.Button
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ImageListSub_Tab As System.Windows.Forms.ImageList
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents UnlockAllPlayersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Button_Quit As System.Windows.Forms.Button

    ''' <summary>
    ''' At class level, Dim makes these private instance fields. Each one keeps its value between
    ''' event handlers until it is reassigned or the form is disposed. tableBlockTmp and row start
    ''' as Nothing, so any member access before assignment throws NullReferenceException.
    ''' </summary>
    Dim tableBlockTmp As DataTable
    Dim row As DataRow
    ''' <summary>
    ''' These start at 0, Nothing and 0 until assigned. A method that reads Sel_ID_Player or
    ''' IndexInsertion first cannot tell an unset value from a real 0.
    ''' </summary>
    Dim Sel_ID_Player As Integer
    Dim Player_Name As String
    Dim IndexInsertion As Integer
    ''' <summary>
    ''' The explicit 0 matches the Integer default. Any code that counts with this field relies on
    ''' it starting at 0 for each new form instance.
    ''' </summary>
    Dim ctrlPress As Integer = 0

    ''' <summary>
    ''' Every control field stays Nothing until InitializeComponent assigns it. Code placed above
    ''' this call would see no controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base disposal run even when releasing the components throws.
        Try
            ' disposing is False on the finalizer path, when managed objects must not be touched,
            ' so components are released only on an explicit Dispose. components can be Nothing
            ' when no component was added to the container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form call disposes the window handle and its child controls. Skipping it
            ' would leak them.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
