' Declares a Windows Forms window's controls and in-memory data objects, and defines how the
' window is built and disposed. The constructor builds the controls, and Dispose releases the
' component container before handing off to the base Form. An in-memory DataSet holds one table
' with five declared columns, alongside two public DataViews and a few private working fields.
' These fields stay Nothing or zero until other code assigns them.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DB_League_Manager_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run first, because until it does every WithEvents control field
    ''' below is Nothing and touching one would throw.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block guarantees the base Form releases its own handle and resources even if
        ' disposing the component container throws.
        Try
            ' When disposing is False the call comes from finalization, where managed objects must
            ' not be touched. When components is Nothing there is simply nothing to release.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these controls, and assigning a new object to a
    ''' field moves those handlers onto that new instance.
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
    Friend WithEvents NUDNbTeams66 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label836 As System.Windows.Forms.Label
    Friend WithEvents TextBoxTeamID As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNbFiles66 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox_League As System.Windows.Forms.ComboBox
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
    Friend WithEvents Button_Copa_Libertadores_Exhi As System.Windows.Forms.Button
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    ''' <summary>
    ''' The table and its five columns are plain ADO.NET objects held in memory, so nothing in them
    ''' persists unless other code writes it out.
    ''' </summary>
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents Table_Leagues_DB As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents ComboBox_Filter_1 As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' A bare Dim at class level is Private, so these hold a working table and row shared by the
    ''' form's own methods. Both are Nothing until assigned.
    ''' </summary>
    Dim tableBlockTmp As DataTable
    Dim Nrow As DataRow

    Private Teamname As String

    ''' <summary>
    ''' Starts at 0 for each new form instance.
    ''' </summary>
    Dim ctrlPress As Integer = 0

    'Compteur stats club
    Private Nb_Leagues As Integer

    ''' <summary>
    ''' These views are Public so other classes can read or replace them. Each is Nothing until
    ''' something assigns a DataView.
    ''' </summary>
    Public vue_triee_Teams_1 As DataView
    Public vue_triee2 As DataView

    ''' <summary>
    ''' Defaults to 0, so any use before assignment treats the first position as the insertion
    ''' point.
    ''' </summary>
    Private IndexInsertion As Integer

End Class
