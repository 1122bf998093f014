' Declares the controls and shared data fields of a Windows Forms editor window. The window has
' two tab pages, toolbars for searching and import/export, player detail fields, list views and
' DevExpress check-box groups. Every control field is Friend WithEvents, so other parts of the
' partial class can attach handlers to them with Handles clauses. The constructor must build the
' controls before any of these fields are read. Dispose releases the component container and then
' always runs the base form's cleanup.
Imports System.Runtime.InteropServices
Imports System.Xml.Serialization
Imports System.ComponentModel
Imports DevExpress.XtraEditors.Repository

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PES_DB_2013_Form
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The first toolbar's search buttons, case-sensitive button and combo boxes are independent
    ''' ToolStripButton and ToolStripComboBox items, so any rule that only one search mode is active
    ''' at a time has to come from handler code, not from the control types.
    ''' </summary>
    Friend WithEvents ToolStrip_Main_Team As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButtonSearchExact As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonSearchStartWith As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonSearchContains As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripTextRecherche As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripButtonCaseSensitive As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripComboBox1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ImageListSub_Tab As System.Windows.Forms.ImageList
    ''' <summary>
    ''' The status strip holds a label whose text can be set to report a count; it is a plain
    ''' string, so any number shown there must be formatted before assignment.
    ''' </summary>
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabelNumberPlayers As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ExportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Button_Merge_DB As System.Windows.Forms.Button
    Friend WithEvents Button_Update_DB As System.Windows.Forms.Button
    Friend WithEvents GroupControl13 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Name As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A DevExpress image combo box, paired with ImageList_Nationalities further down, so an entry
    ''' can show a picture next to its text; each item's image index has to stay within that list's
    ''' range.
    ''' </summary>
    Friend WithEvents ImageComboBox_Nationality_Player As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Text_Prenom As System.Windows.Forms.TextBox
    Friend WithEvents Label1113 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label405 As System.Windows.Forms.Label
    Friend WithEvents Label1112 As System.Windows.Forms.Label
    Friend WithEvents TextBoxID As System.Windows.Forms.TextBox
    ''' <summary>
    ''' NumericUpDown controls hold Decimal values limited by their Minimum and Maximum, so code
    ''' that reads or writes them must convert types, and setting Value outside that range raises an
    ''' exception rather than clamping.
    ''' </summary>
    Friend WithEvents NUDAge As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBoxPlayerType As System.Windows.Forms.TextBox
    Friend WithEvents NUDPoids As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBoxIndex As System.Windows.Forms.TextBox
    Friend WithEvents NUDTaille As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox227 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Position As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' A ListView whose three column headers are declared separately; subitems added to each row
    ''' must follow the column order or values appear under the wrong heading.
    ''' </summary>
    Friend WithEvents ListPlayer As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents TextBox_Real_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Find_Name_In_DB As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripComboSelec As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripComboBox2 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' DevExpress check boxes on the first tab; their numbering is not contiguous by group, so code
    ''' that loops over them cannot rely on the names to tell which group control contains them.
    ''' </summary>
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit11 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit10 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit9 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit8 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit7 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit6 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit5 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit12 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit15 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit14 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit13 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit16 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit17 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit19 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit18 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit20 As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' Second tab page. Its own toolbar, drop-down menu, group controls, list view and text boxes
    ''' mirror the first tab's layout, but they are separate instances, so handlers for one tab do
    ''' not fire for the other.
    ''' </summary>
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents CheckEdit21 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ImageList_Nationalities As System.Windows.Forms.ImageList
    Friend WithEvents CheckEdit22 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CurrentPlayersListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripComboBox3 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripComboBox4 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripComboBox5 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripDropDownButton2 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' Check boxes for the second tab's group control; as with the first group, the numbers in
    ''' their names skip values.
    ''' </summary>
    Friend WithEvents CheckEdit24 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit25 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit29 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit33 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit39 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit43 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit44 As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' List view on the second tab; unlike ListPlayer it has no column headers declared here, so
    ''' its columns must be added elsewhere before subitems show in Details view.
    ''' </summary>
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button

    ''' <summary>
    ''' Public data fields shared with other code: a current row, three DataViews and a table. They
    ''' start as Nothing, so callers must assign them before use. Because they are public and
    ''' mutable, another form can replace them while this one is showing.
    ''' </summary>
    Public row As DataRow
    ''' <summary>
    ''' A DataView sorts and filters over its DataTable without changing the table, so several views
    ''' can give different orderings of the same rows.
    ''' </summary>
    Public vue_triee As DataView
    Public vue_triee2 As DataView
    Public TableFormationAffichage As DataTable
    Public dvOrder As DataView

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over the constructor. InitializeComponent
    ''' creates and lays out every control field; any code that touches those fields before that
    ''' call would find Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block ensures the base form is disposed even if disposing the component
        ' container throws.
        Try
            ' The component container is disposed only when disposing is True, meaning an explicit
            ' Dispose call rather than finalization, where other managed objects must not be
            ' touched; it is Nothing when the form holds no components that need it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passes the same flag on so the base Form releases its window handle and child
            ' controls in the matching mode.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
