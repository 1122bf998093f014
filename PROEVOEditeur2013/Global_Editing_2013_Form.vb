' Declares the designer-managed half of a Windows Forms editing window that derives from
' PESLib.Player.FormExtended. It holds a main toolbar with team and player filter drop-downs, a
' status strip with counters and a progress bar, a tab control of group boxes with option combos,
' numeric spinners and action buttons, and a few public DataRow, DataView and DataTable fields.
' Controls are declared WithEvents so that handler methods can bind to them through Handles
' clauses. The constructor builds every control through InitializeComponent, and before that call
' all of these fields are Nothing. Dispose releases the components container first and then always
' hands off to the base form.
Imports System.Windows.Forms.DataVisualization.Charting
Imports DevExpress.XtraEditors
Imports System.ComponentModel
Imports System
Imports System.Data
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Imports Be.Windows.Forms
Imports PES2013Lib.PES2013DB
Imports PES2013Lib.PES2013DB.Tables
Imports PES2013Lib.PES2013DB.Rows
Imports System.Runtime.InteropServices
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Global_Editing_2013_Form
    Inherits PESLib.Player.FormExtended

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents means that assigning a new control to one of these fields moves any Handles-bound
    ''' handlers from the old instance to the new one, so code should reuse the field rather than
    ''' replace the control.
    ''' </summary>
    Friend WithEvents ToolStrip_Main_Team As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ImageListSub_Tab As System.Windows.Forms.ImageList
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabelNumberPlayers As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ExportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ImageList_Nationalities As System.Windows.Forms.ImageList
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox94 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox30 As System.Windows.Forms.ComboBox
    Friend WithEvents BtnCapGoTeam As System.Windows.Forms.Button
    Friend WithEvents RBtnCApAllTeam As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBox_Capitalize_Teams As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox93 As System.Windows.Forms.GroupBox
    Friend WithEvents Button_Rename_Players As System.Windows.Forms.Button
    Friend WithEvents ComboBox_Capitalize_Players As System.Windows.Forms.ComboBox
    Friend WithEvents Label1029 As System.Windows.Forms.Label
    Friend WithEvents Label1236 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Team_Style As System.Windows.Forms.ComboBox
    Friend WithEvents Label1235 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_Team_Style As System.Windows.Forms.NumericUpDown
    Friend WithEvents BtnStats6 As System.Windows.Forms.Button
    Friend WithEvents ComboBox_Methode_Team_Style As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox163 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView10 As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox162 As System.Windows.Forms.GroupBox
    Friend WithEvents Label718 As System.Windows.Forms.Label
    Friend WithEvents Label599 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_GE_Others As System.Windows.Forms.ComboBox
    Friend WithEvents BtnStats5 As System.Windows.Forms.Button
    Friend WithEvents ComboBox_Boots_Nationality As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents BtnStats2 As System.Windows.Forms.Button
    Friend WithEvents Label481 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxSpecAbility As System.Windows.Forms.CheckBox
    Friend WithEvents Label480 As System.Windows.Forms.Label
    Friend WithEvents CBoxSpecAbility As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox36 As System.Windows.Forms.GroupBox
    Friend WithEvents Label479 As System.Windows.Forms.Label
    Friend WithEvents Label478 As System.Windows.Forms.Label
    Friend WithEvents CBoxMethode As System.Windows.Forms.ComboBox
    Friend WithEvents BtnStats As System.Windows.Forms.Button
    Friend WithEvents NUDStats As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label477 As System.Windows.Forms.Label
    Friend WithEvents CBoxStats As System.Windows.Forms.ComboBox
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' These ToolStripComboBox entries sit inside ToolStrip_Main_Team, so their items and selection
    ''' are reached through these fields rather than through the form's Controls collection.
    ''' </summary>
    Friend WithEvents ToolStripListTeam As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripComboBox_Teams_Filter As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripStatusLabelNumberTeams As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripComboBox_Players_Filter As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' The Min and Max spinners are independent NumericUpDown controls, and nothing in this class
    ''' links a Min value to its Max counterpart, so any ordering between each pair has to be
    ''' checked wherever the pair is read.
    ''' </summary>
    Friend WithEvents NumericUpDown_Max_Age As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_Min_Age As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_Max_Overall As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_Min_Overall As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ToolStripComboBox_Filter_Pos As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents RBtnCapAllplayer As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Curent_Filter_Players As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents RBtnSortTeam As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonListGrowthType As System.Windows.Forms.Button
    Friend WithEvents ButtonListCallnames As System.Windows.Forms.Button
    Friend WithEvents RadioButton_P_List_D_TXT As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonListFacesHairsRelink As System.Windows.Forms.Button
    Friend WithEvents ButtonListPlayersID As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonCreateListTeamSquad As System.Windows.Forms.Button
    Friend WithEvents ButtonCreateListTeamsID As System.Windows.Forms.Button
    ''' <summary>
    ''' This is a second Min/Max pair, separate from the age and overall spinners above. Each
    ''' spinner clamps only to its own Minimum and Maximum properties.
    ''' </summary>
    Friend WithEvents NumericUpDown_Max_Range As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_Min_Range As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_Max_Value As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_Min_Value As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton_P_List_D_CSV As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' These are public instance fields with no initializer, so each one stays Nothing until some
    ''' caller assigns it, and any code that reads them must handle that case.
    ''' </summary>
    Public row As DataRow
    ''' <summary>
    ''' A DataView is a live window over its DataTable rather than a copy. Sorting or filtering
    ''' through vue_triee or vue_triee2 leaves the table's row order unchanged, and edits made
    ''' through a view's rows are written to the underlying table.
    ''' </summary>
    Public vue_triee As DataView
    Public vue_triee2 As DataView
    Public tableSearch As DataTable
    Public TableFormationAffichage As DataTable
    ''' <summary>
    ''' The dvOrder views are also DataViews, so several views can share one table, each with its
    ''' own Sort and RowFilter.
    ''' </summary>
    Public dvOrder As DataView
    Public dvOrder2 As DataView
    ''' <summary>
    ''' Despite its name, tableStats is typed as a DataView and not a DataTable, so it exposes
    ''' DataRowView items and depends on whatever table it was created from.
    ''' </summary>
    Public tableStats As DataView

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this constructor. InitializeComponent must
    ''' run before any control field above is read, because until then every one of them is Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block guarantees that the base Dispose runs even if disposing the components
        ' container throws.
        Try
            ' When disposing is False the call comes from finalization, and managed objects must
            ' not be touched, so the container is skipped. The container is also skipped when
            ' components was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base form call releases the window handle and the child controls, so it must
            ' stay last and must run on both the disposing and the finalizing path.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
