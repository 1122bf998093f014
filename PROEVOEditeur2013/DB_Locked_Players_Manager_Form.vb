' Declares the designer-managed half of a Windows Forms dialog: its check boxes, grids, list
' views, input boxes, combo box, save dialog, context menu, buttons and progress bar, plus a
' DataSet with one DataTable and five DataColumn fields, and a few private working fields. The
' constructor runs InitializeComponent before anything else touches the controls. Dispose releases
' the components container before handing off to the base Form. The working fields last for the
' form's lifetime and start at their defaults: Nothing for the table, row and name, and zero for
' the counters.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DB_Locked_Players_Manager_Form
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose (disposing True), not during
            ' finalization, and the Nothing check covers a form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Because this runs in Finally, the base Form still frees its handle and child
            ' controls even if releasing the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets other code in the same assembly reach each control and lets handlers
    ''' bind to it through Handles clauses; assigning a new object to the field moves those bindings
    ''' to it.
    ''' </summary>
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
    Friend WithEvents DataGridView16 As System.Windows.Forms.DataGridView
    Friend WithEvents ListView11 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader36 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader37 As System.Windows.Forms.ColumnHeader
    Friend WithEvents DataGridView11 As System.Windows.Forms.DataGridView
    Friend WithEvents ListView5 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader32 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader33 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label842 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown values are Decimal, so code that reads this count as an Integer needs a
    ''' conversion.
    ''' </summary>
    Friend WithEvents NUD_Nb_Players As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label838 As System.Windows.Forms.Label
    Friend WithEvents Label836 As System.Windows.Forms.Label
    Friend WithEvents TextBox_PlayerID As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Nb_Blocks As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox_Locked_Players As System.Windows.Forms.ComboBox
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ContextMenuStrip1166 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RemoveSelectedTeamToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteSelectedTeamToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Button_Unlock_Sel_Block As System.Windows.Forms.Button
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents Table_Locked_Players As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents Button_Unlock_All_Players As System.Windows.Forms.Button
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar

    ''' <summary>
    ''' Dim at class level makes these fields Private, so they are shared only by this form's own
    ''' members.
    ''' </summary>
    Dim tableBlockTmp As DataTable
    Dim Nrow As DataRow
    Dim Nb_Blocks_Locked As Integer
    Dim Player_Name As String
    ''' <summary>
    ''' Only ctrlPress has an explicit initializer, and 0 matches the Integer default, so
    ''' Nb_Blocks_Locked also starts at zero.
    ''' </summary>
    Dim ctrlPress As Integer = 0

    ''' <summary>
    ''' Since this Sub New is declared explicitly, it must keep calling InitializeComponent; without
    ''' that call the control fields above stay Nothing and any access to them throws
    ''' NullReferenceException.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
