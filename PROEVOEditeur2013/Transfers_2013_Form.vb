' Declares the fields of a Windows Forms form, marked as designer-generated. The first group is
' Friend WithEvents controls: check boxes, text boxes, labels, tab pages, a grid, a list view,
' menu items and one DevExpress GroupControl. The second group holds data state: public DataRow,
' DataView and DataTable fields, private integer indexes, an Object array and a counter. Nothing
' here creates or assigns any of them, so every reference field starts as Nothing and every
' Integer as 0 until other code sets it.
Imports zlib.net
Imports Bass.Net
Imports System
Imports System.Windows.Forms
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Drawing.Drawing2D
Imports System.Drawing.Color
Imports System.Runtime.CompilerServices
Imports ComponentFactory.Krypton.Toolkit

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Transfers_2013_Form
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each of these fields is WithEvents, so a Handles clause can bind to it. If a field is given
    ''' a new control, the handlers move from the old control to the new one. These eight check
    ''' boxes, plus the Kits one further down, are plain independent CheckBoxes, so none of these
    ''' declarations links them to each other.
    ''' </summary>
    Friend WithEvents CheckBox_Import_Appearance_OF2013 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Import_Basic_OF2013 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Import_Positions_OF2013 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Import_Player_Name_OF2013 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Import_Accessories_OF2013 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Import_Motions_OF2013 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Import_Abilities_OF2013 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Import_Player_Index_OF2013 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_Version_OF2013 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Path_OF2013 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView_Table_Players_OF2013 As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These are two separate ComboBox fields. Their item lists and selected indexes are
    ''' independent of each other.
    ''' </summary>
    Friend WithEvents ComboBox1_OF2013 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboSelec_OF2013 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox_Search_Player_OF2013 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNumberPlayers_OF2013 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_Import_Kits_OF2013 As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    ''' <summary>
    ''' The text boxes are named only by number. Their names give no grouping or order, so find the
    ''' code that uses each one before you change its role.
    ''' </summary>
    Friend WithEvents TextBox165 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox166 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox168 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox169 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox170 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox171 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox172 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox98 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox99 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox101 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox102 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox103 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox104 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox91 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox92 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox94 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox95 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox90 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox89 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox88 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox87 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox86 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox85 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox84 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox83 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox82 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox81 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox80 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox134 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox133 As System.Windows.Forms.TextBox
    Friend WithEvents Label131 As System.Windows.Forms.Label
    ''' <summary>
    ''' This field uses a DevExpress XtraEditors type rather than a System.Windows.Forms type, so
    ''' the form will not compile unless that library is referenced.
    ''' </summary>
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PictureBox_Registered_Position As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' There are fourteen position check boxes, each a separate CheckBox. No declaration here
    ''' limits how many can be ticked at the same time, so any rule of that kind must be enforced in
    ''' code.
    ''' </summary>
    Friend WithEvents CheckBox_Player_GK_OF2013 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Player_LWF_OF2013 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_Player_RegisteredPosition_OF2013 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox_Player_RWF_OF2013 As System.Windows.Forms.CheckBox
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_Player_RMF_OF2013 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Player_RB_OF2013 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Player_SS_OF2013 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Player_CF_OF2013 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Player_CB_OF2013 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Player_SW_OF2013 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Player_LMF_OF2013 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Player_LB_OF2013 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Player_DMF_OF2013 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Player_CMF_OF2013 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Player_AMF_OF2013 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' This ListView declares only one ColumnHeader field. Any further columns would have to be
    ''' created without a field to refer to them by.
    ''' </summary>
    Friend WithEvents ListPlayers_OF2013 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TuckedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UntuckedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage

    ''' <summary>
    ''' These fields are Public rather than Friend, so code outside the form can read them and
    ''' replace them. Treat them as shared mutable state.
    ''' </summary>
    Public row As DataRow
    ''' <summary>
    ''' A DataView sorts and filters rows over its underlying DataTable without copying them.
    ''' Several views over the same table can each have their own sort and filter while sharing the
    ''' same rows.
    ''' </summary>
    Public vue_triee_Players As DataView
    Public vue_triee_Teams_1 As DataView
    Public vue_triee_Teams_2 As DataView

    ''' <summary>
    ''' These DataTable fields start as Nothing. Any code that reads their Rows or Columns needs
    ''' them assigned first, otherwise it throws a NullReferenceException.
    ''' </summary>
    Public TableFormationAffichage As DataTable
    Public tableDuplicate As DataTable
    Public tableDuplicate2 As DataTable
    Public tableSearch As DataTable
    ''' <summary>
    ''' These private integers default to 0, which is also the first valid row or list index. A
    ''' value of 0 therefore cannot tell "never set" apart from "first item".
    ''' </summary>
    Private IndexInsertion As Integer
    Private IndexInsertion2 As Integer
    Private SelPlayerTeam1 As Integer
    Private SelPlayerTeam2 As Integer
    Private Index_Team1_Transfer_Tab As Integer
    Private Index_Team2_Transfer_Tab As Integer


    '<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<
    '<<<<<<<<<<<<<<<<<<<<<<<<<<< DÉCLARATIONS EDITOR 2011 <<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<
    '<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<
    Public vuetriee_OF2011 As DataView
    ''' <summary>
    ''' This view and the team view below follow the same pattern as the other two year groups. Each
    ''' year keeps its own three DataView fields, so assigning one year's views never touches
    ''' another year's.
    ''' </summary>
    Public vueFaceList_OF2011 As DataView
    Public vue_triee_Teams_OF1_2011 As DataView

    '<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<
    '<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<< DÉCLARATIONS EDITOR 2012 <<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<
    '<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<

    Public vuetriee_OF2012 As DataView
    ''' <summary>
    ''' These are the same three-view layout as above, kept as separate fields for this year.
    ''' </summary>
    Public vueFaceList_OF2012 As DataView
    Public vue_triee_Teams_OF1_2012 As DataView

    '<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<
    '<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<< DÉCLARATIONS EDITOR 2013 <<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<
    '<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<

    Public vuetriee_OF2013 As DataView
    ''' <summary>
    ''' These are the same three-view layout again. Each field holds its own reference, so
    ''' re-sorting this view changes none of the views declared for the other years.
    ''' </summary>
    Public vueFaceList_OF2013 As DataView
    Public vue_triee_Teams_OF1_2013 As DataView

    ''' <summary>
    ''' This table is Private, unlike the public tables above, so only code inside this form can
    ''' reach it. dvTeam, declared next, is Public.
    ''' </summary>
    Private TableFormationListPlayer_2013_Bis As DataTable
    Public dvTeam As DataView

    ''' <summary>
    ''' The array is declared without a size, so it stays Nothing until code runs ReDim on it or
    ''' assigns an array to it. Indexing it before that throws.
    ''' </summary>
    Private TabJoueurAconserver_OF1() As Object
    ''' <summary>
    ''' As an Integer it starts at 0 and has no bounds beyond the Integer range.
    ''' </summary>
    Private ctrlPress As Integer
End Class
