Imports System.Math
Imports SelectKitTypeForm.FormSelectKitType
Imports SharedEditor
Imports StickyWindow

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Teams_2013_Form
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes this field reachable from any code in the same assembly, not just from this
    ''' form. WithEvents lets Handles clauses bind to it. When a new object is assigned, handlers
    ''' are unhooked from the old instance and hooked to the new one. While the field is Nothing, no
    ''' handler fires.
    ''' </summary>
    Friend WithEvents ImportKitsAsKits13FileToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddTeamsManagerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A ContextMenuStrip appears only when it is set as some control's ContextMenuStrip property
    ''' or opened with a Show call. Declaring the field does neither.
    ''' </summary>
    Friend WithEvents ContextMenuStrip_Edit_Teams_Rank As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents EditNationalTeamsRankToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditClubsRankToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Click on a ToolStripMenuItem is raised by a mouse click and also by PerformClick, so code
    ''' can run the same handler the user would.
    ''' </summary>
    Friend WithEvents ExportRostersAsrosters13FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddNewLogosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' TabControl.SelectedIndex counts pages from 0 in TabPages order. The index of TabPage1 or
    ''' TabPage70 depends on its position in that collection, not on the number in its name.
    ''' </summary>
    Friend WithEvents TabControl_Teams As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TextBox_Chants As System.Windows.Forms.TextBox
    ''' <summary>
    ''' SelectedIndex is -1 when nothing is selected. Assigning a value below -1, or at or above
    ''' Items.Count, throws ArgumentOutOfRangeException. An index read from data needs the same
    ''' range check as the NumericUpDown values.
    ''' </summary>
    Friend WithEvents ComboBox_Teams_Chants As System.Windows.Forms.ComboBox
    Friend WithEvents Button_Relink_Chants As System.Windows.Forms.Button
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupBox_Banners As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Assigning a new Image to a PictureBox does not dispose the image it replaces. Disposing the
    ''' old one is left to the code that created it.
    ''' </summary>
    Friend WithEvents PictureBox_Banners As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox_Banners_Slot As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    ''' <summary>
    ''' SelectedIndexChanged fires when code sets SelectedIndex, not only when the user picks an
    ''' item. Its handlers therefore also run while values are being loaded into the form.
    ''' </summary>
    Friend WithEvents ComboBox_Banners_Density As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PanelControl_Teams_Manager As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SplitButton_Edit_Teams_Rank As wyDay.Controls.SplitButton
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextBox_Name_Logo As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox_Winner_Of As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Champion_Of As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Stage As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Text is always a String. CInt on text that is not numeric throws InvalidCastException,
    ''' whereas Integer.TryParse returns False and leaves its output at 0.
    ''' </summary>
    Friend WithEvents TextBox_ID_Teams_Manager As System.Windows.Forms.TextBox
    Friend WithEvents Label836 As System.Windows.Forms.Label
    ''' <summary>
    ''' Assigning a Value outside Minimum..Maximum throws ArgumentOutOfRangeException. Values loaded
    ''' from data must be in range, or clamped, before they reach this or any other NumericUpDown on
    ''' the form.
    ''' </summary>
    Friend WithEvents NumericUpDown_Team_Rank As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox_Continent As System.Windows.Forms.ComboBox
    Friend WithEvents Label1317 As System.Windows.Forms.Label
    Friend WithEvents Label1316 As System.Windows.Forms.Label
    Friend WithEvents Label1318 As System.Windows.Forms.Label
    Friend WithEvents Label1315 As System.Windows.Forms.Label
    ''' <summary>
    ''' Items holds Objects. SelectedItem returns Object and needs converting before use as a
    ''' number, and the displayed text comes from each item's ToString.
    ''' </summary>
    Friend WithEvents ComboBox_License As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Country As System.Windows.Forms.ComboBox
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TextBox_Team_Stadium_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' LinkClicked is raised only when the link area is clicked. Click is raised for a click
    ''' anywhere on the control.
    ''' </summary>
    Friend WithEvents LinkLabel_Edit_Stadiums As System.Windows.Forms.LinkLabel
    Friend WithEvents ComboBox_Stadiums As System.Windows.Forms.ComboBox
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TextBox_Order As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_ID_Hexa As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureBoxPlAwayColor As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_Logo_Text As System.Windows.Forms.TextBox
    Friend WithEvents ToolStrip_Logo As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton_Export_PNG As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_Import_PNG As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label975 As System.Windows.Forms.Label
    Friend WithEvents Label976 As System.Windows.Forms.Label
    Friend WithEvents Label977 As System.Windows.Forms.Label
    Friend WithEvents Label472 As System.Windows.Forms.Label
    Friend WithEvents Label473 As System.Windows.Forms.Label
    Friend WithEvents Label470 As System.Windows.Forms.Label
    Friend WithEvents Label469 As System.Windows.Forms.Label
    ''' <summary>
    ''' The seven TrackBars throw ArgumentException if Value is set outside Minimum..Maximum, so
    ''' loaded values need the same range check as the NumericUpDown fields.
    ''' </summary>
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    ''' <summary>
    ''' Scroll is raised only for user actions with the mouse or keyboard. ValueChanged is raised
    ''' for those and also when code assigns Value, so the two events behave differently during
    ''' loading.
    ''' </summary>
    Friend WithEvents TrackBar2 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar3 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar4 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar5 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar6 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar7 As System.Windows.Forms.TrackBar
    ''' <summary>
    ''' A control added to this Panel's Controls has its Location measured from the panel's top-left
    ''' corner, not the form's.
    ''' </summary>
    Friend WithEvents PanelFormation As System.Windows.Forms.Panel
    Friend WithEvents PictureBox_Preset_Tactics As System.Windows.Forms.PictureBox
    Friend WithEvents LabelControl_Preset_Tactics As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' LabelControl_GK and LabelControl_P2 through LabelControl_P11 make eleven fields of this
    ''' type.
    ''' </summary>
    Friend WithEvents LabelControl_P11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl_P10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl_P9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl_P8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl_P7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl_P6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl_P5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl_P4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl_P3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl_GK As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl_P2 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' LabelGK and LabelP2 through LabelP11 make another eleven fields, of the plain Label type.
    ''' They are declared out of numeric order, and that order has no effect at run time.
    ''' </summary>
    Friend WithEvents LabelP5 As System.Windows.Forms.Label
    Friend WithEvents LabelP9 As System.Windows.Forms.Label
    Friend WithEvents LabelP10 As System.Windows.Forms.Label
    Friend WithEvents LabelP4 As System.Windows.Forms.Label
    Friend WithEvents LabelP2 As System.Windows.Forms.Label
    Friend WithEvents LabelP3 As System.Windows.Forms.Label
    Friend WithEvents LabelP7 As System.Windows.Forms.Label
    Friend WithEvents LabelP8 As System.Windows.Forms.Label
    Friend WithEvents LabelP6 As System.Windows.Forms.Label
    Friend WithEvents LabelGK As System.Windows.Forms.Label
    Friend WithEvents LabelP11 As System.Windows.Forms.Label
    ''' <summary>
    ''' Columns and SubItems are drawn only when View is Details. An item with fewer SubItems than
    ''' there are columns leaves the remaining cells blank.
    ''' </summary>
    Friend WithEvents ListViewForm As System.Windows.Forms.ListView
    ''' <summary>
    ''' ListView sub-item indices follow column order, and SubItems(0) is the item text itself.
    ''' Reordering these headers changes which value appears under which column.
    ''' </summary>
    Friend WithEvents Column_Nationality As System.Windows.Forms.ColumnHeader
    ''' <summary>
    ''' ColumnHeader.Index is the column's position in Columns, and that position fixes which
    ''' SubItems index it shows. DisplayIndex can differ from Index if the user is allowed to drag
    ''' columns, but the SubItems mapping still follows Index.
    ''' </summary>
    Friend WithEvents ColumnHeader_Position As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader_Name As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader_Number As System.Windows.Forms.ColumnHeader
    Friend WithEvents BtnSave_Formation As System.Windows.Forms.Button
    Friend WithEvents TabPage70 As System.Windows.Forms.TabPage
    Friend WithEvents GroupControl13 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label903 As System.Windows.Forms.Label
    ''' <summary>
    ''' Unless the designer changes them, a NumericUpDown starts with Minimum 0, Maximum 100,
    ''' Increment 1 and DecimalPlaces 0. With those defaults, a loaded value of 200 would be
    ''' rejected.
    ''' </summary>
    Friend WithEvents NumericUpDown_Collar As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox_Collar As System.Windows.Forms.PictureBox
    Friend WithEvents GroupControl12 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label1035 As System.Windows.Forms.Label
    Friend WithEvents Label867 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Sleeves_Badges As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' ValueChanged fires when code assigns Value as well as when the user edits it. Assigning the
    ''' value it already holds raises no event.
    ''' </summary>
    Friend WithEvents NumericUpDown183 As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox41 As System.Windows.Forms.PictureBox
    Friend WithEvents NumericUpDown184 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown186 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown185 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupControl11 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PictureBoxNumbers As System.Windows.Forms.PictureBox
    Friend WithEvents Label872 As System.Windows.Forms.Label
    Friend WithEvents Label1291 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNumbers As System.Windows.Forms.TextBox
    Friend WithEvents Label1147 As System.Windows.Forms.Label
    Friend WithEvents Label869 As System.Windows.Forms.Label
    ''' <summary>
    ''' Text the user is still typing reaches Value only after the control validates its edit text,
    ''' for example when it loses focus. Reading Value in the middle of an edit can return the
    ''' previous number.
    ''' </summary>
    Friend WithEvents NumericUpDown113 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox_Short_Num_Pos As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDown120 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox_Front_Num_Pos As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDown116 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label868 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown119 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown118 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown112 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown111 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1292 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown117 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupControl10 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton_Show_Boots_Brand As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel8 As System.Windows.Forms.ToolStripLabel
    ''' <summary>
    ''' ToolStripTextBox wraps a TextBox, and its Text is a String like any TextBox. The CInt and
    ''' TryParse rules above apply when the text is read as a number.
    ''' </summary>
    Friend WithEvents ToolStripTextBox_Bin_Boots_Brand As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripLabel9 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox_Img_Boots_Brand As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Panel_Kit As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label837 As System.Windows.Forms.Label
    Friend WithEvents Label871 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxFont As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox_NameShape As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Backname_Pos As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxFont As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown115 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown114 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label861 As System.Windows.Forms.Label
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Label918 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_Icon_Form As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label833 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Second_Shirt_Color As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox_dt0f_LOC As System.Windows.Forms.ComboBox
    Friend WithEvents Label1432 As System.Windows.Forms.Label
    Friend WithEvents Label870 As System.Windows.Forms.Label
    Friend WithEvents Label1431 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_kit_loc As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBoxSocksColor As System.Windows.Forms.PictureBox
    Friend WithEvents Label919 As System.Windows.Forms.Label
    Friend WithEvents Label1430 As System.Windows.Forms.Label
    Friend WithEvents Label1293 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxShortColor As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' If DropDownStyle is DropDown, Text can hold typed text that matches no item while
    ''' SelectedIndex stays -1. Code that reads Text and code that reads SelectedIndex can then
    ''' disagree.
    ''' </summary>
    Friend WithEvents ComboBox_Kit_Type As System.Windows.Forms.ComboBox
    Friend WithEvents Label923 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal, and CInt rounds half to even: CInt(2.5D) gives 2 and
    ''' CInt(3.5D) gives 4. An integer read from Value is always a converted, possibly rounded,
    ''' number.
    ''' </summary>
    Friend WithEvents NumericUpDown_Kit_Model As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBoxShirtColor As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Assigning Checked from code raises CheckedChanged just as a user click does. CheckState also
    ''' has Indeterminate when ThreeState is on, and Checked reports True for it.
    ''' </summary>
    Friend WithEvents CheckBox_Kit_Flag As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStrip_Kits As System.Windows.Forms.ToolStrip
    ''' <summary>
    ''' ToolStripComboBox hosts an ordinary ComboBox and follows the same rules: SelectedIndex is -1
    ''' for no selection and out-of-range values throw.
    ''' </summary>
    Friend WithEvents ToolStripComboBox_Kits As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripButton_Kits_Relink As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton_Add_CL_Kit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripDropDownButton3 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents CopyCurrentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripDropDownButton4 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents PasteCurrentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripDropDownButton2 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents GenerateGDBForKitserverToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GenerateGDBForAllTeamsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonSaveKits As System.Windows.Forms.Button
    Friend WithEvents miniToolStrip As System.Windows.Forms.ToolStrip

#Region "Formation"

    ''' <summary>
    ''' Dim at class level declares a Private field. This row keeps whatever was last assigned
    ''' across method calls and is Nothing before the first assignment.
    ''' </summary>
    Dim row As DataRow
    ''' <summary>
    ''' Both names are DataView, because in VB the As clause covers every name in the list. A
    ''' DataView sorts and filters without reordering its DataTable, so a row's position in the view
    ''' is not its position in the table. DataRowView.Row leads back to the table row.
    ''' </summary>
    Dim vue_triee, vue_triee2 As DataView
    ''' <summary>
    ''' Nothing until a DataTable is assigned; reading Rows before then throws
    ''' NullReferenceException.
    ''' </summary>
    Dim tableSearch As DataTable
    ''' <summary>
    ''' Nothing until a DataTable is assigned. A DataView built on it is live, so rows added to the
    ''' table later show up in the view without rebuilding it.
    ''' </summary>
    Dim TableFormationAffichage As DataTable
    ''' <summary>
    ''' Both names are DataView. Sort takes a string such as "ColumnName DESC", and indexing the
    ''' view returns a DataRowView. Count reflects the current RowFilter, so it can be smaller than
    ''' the table's row count.
    ''' </summary>
    Dim dvOrder, dvOrder2 As DataView

    ''' <summary>
    ''' These are fields, not locals, so their values survive from one mouse event to the next.
    ''' isDragging starts False and the four coordinates start at 0 when the form is created.
    ''' </summary>
    Dim isDragging As Boolean
    ''' <summary>
    ''' Mouse event coordinates e.X and e.Y are relative to the control raising the event, not to
    ''' the form. Values taken from different controls are in different coordinate spaces.
    ''' </summary>
    Dim currentX As Integer
    Dim currentY As Integer
    ''' <summary>
    ''' With System.Math imported, Max and Min can be called unqualified, and on two Integers they
    ''' return Integer, so the result fits here directly. Round returns Double or Decimal and must
    ''' be converted first.
    ''' </summary>
    Dim newX As Integer
    Dim newY As Integer

    ''' <summary>
    ''' All five are Integer, since one As clause covers the whole list, and all start at 0. Before
    ''' anything is stored they read 0, the same as a stored 0.
    ''' </summary>
    Dim Current_Index_Teams_Manager, Current_Index_Teams_Location, Selected_Kit, Selected_Copy_Kit, Selected_Copy_Team As Integer

#End Region

#Region "Formation Infos array"
    ''' <summary>
    ''' Each formation-info field is a two-dimensional String array and is Nothing until created, so
    ''' indexing it earlier throws NullReferenceException. ReDim can change its bounds but not its
    ''' rank.
    ''' </summary>
    Dim tb451A1(,) As String
    ''' <summary>
    ''' ReDim Preserve on these two-dimensional arrays can change only the upper bound of the last
    ''' dimension. Changing the first dimension while preserving fails at run time.
    ''' </summary>
    Dim tb451A2(,) As String
    Dim tb451A3(,) As String
    Dim tb451A4(,) As String
    Dim tb451A5(,) As String
    Dim tb451A6(,) As String

    ''' <summary>
    ''' UBound(arr, 1) and UBound(arr, 2) give the upper bound of each dimension. UBound(arr) with
    ''' no second argument gives the first dimension's bound.
    ''' </summary>
    Dim tb451B1(,) As String
    Dim tb451B2(,) As String
    Dim tb451B3(,) As String
    Dim tb451B4(,) As String
    Dim tb451B5(,) As String

    ''' <summary>
    ''' The 451 keys are A1–A6, B1–B5 and C1–C4, which makes 6 + 5 + 4 = 15. The same fifteen keys
    ''' are declared in the preset-tactics and animation regions.
    ''' </summary>
    Dim tb451C1(,) As String
    Dim tb451C2(,) As String
    Dim tb451C3(,) As String
    Dim tb451C4(,) As String


    ''' <summary>
    ''' The 442 keys are A1–A5, B1–B4 and C1–C6, which makes 5 + 4 + 6 = 15. The 343 and 541 groups
    ''' have exactly the same shape.
    ''' </summary>
    Dim tb442A1(,) As String
    Dim tb442A2(,) As String
    Dim tb442A3(,) As String
    Dim tb442A4(,) As String
    Dim tb442A5(,) As String
    Dim tb442B1(,) As String
    Dim tb442B2(,) As String
    Dim tb442B3(,) As String
    Dim tb442B4(,) As String
    Dim tb442C1(,) As String
    Dim tb442C2(,) As String
    Dim tb442C3(,) As String
    Dim tb442C4(,) As String
    Dim tb442C5(,) As String
    Dim tb442C6(,) As String

    ''' <summary>
    ''' The 433 keys are A1–A4, B1–B2 and C1–C5, which makes 4 + 2 + 5 = 11, the same shape as the
    ''' 532 group.
    ''' </summary>
    Dim tb433A1(,) As String
    Dim tb433A2(,) As String
    Dim tb433A3(,) As String
    Dim tb433A4(,) As String
    Dim tb433B1(,) As String
    Dim tb433B2(,) As String
    Dim tb433C1(,) As String
    Dim tb433C2(,) As String
    Dim tb433C3(,) As String
    Dim tb433C4(,) As String
    Dim tb433C5(,) As String

    ''' <summary>
    ''' 361 has only A and B groups (A1–A5, B1–B6), with no C group in any of the three regions.
    ''' </summary>
    Dim tb361A1(,) As String
    Dim tb361A2(,) As String
    Dim tb361A3(,) As String
    Dim tb361A4(,) As String
    Dim tb361A5(,) As String

    ''' <summary>
    ''' For Each over a two-dimensional array visits every element with the last index changing
    ''' fastest. A 2-by-3 array yields (0,0), (0,1), (0,2), (1,0) and so on.
    ''' </summary>
    Dim tb361B1(,) As String
    Dim tb361B2(,) As String
    Dim tb361B3(,) As String
    Dim tb361B4(,) As String
    Dim tb361B5(,) As String
    Dim tb361B6(,) As String

    ''' <summary>
    ''' 352 has only A and B groups (A1–A6, B1–B5), with no C group in any of the three regions.
    ''' </summary>
    Dim tb352A1(,) As String
    ''' <summary>
    ''' VB array bounds are upper bounds, not counts. An array created as (2,3) has 3 × 4 = 12
    ''' elements, and Length reports that product.
    ''' </summary>
    Dim tb352A2(,) As String
    Dim tb352A3(,) As String
    Dim tb352A4(,) As String
    Dim tb352A5(,) As String
    Dim tb352A6(,) As String

    ''' <summary>
    ''' Elements of a new String array are Nothing until assigned. Calling a method such as Trim on
    ''' one throws NullReferenceException, while Len treats Nothing as length 0.
    ''' </summary>
    Dim tb352B1(,) As String
    Dim tb352B2(,) As String
    Dim tb352B3(,) As String
    Dim tb352B4(,) As String
    Dim tb352B5(,) As String

    ''' <summary>
    ''' The 343 keys total 5 + 4 + 6 = 15, the same counts as the 442 group.
    ''' </summary>
    Dim tb343A1(,) As String
    Dim tb343A2(,) As String
    Dim tb343A3(,) As String
    Dim tb343A4(,) As String
    Dim tb343A5(,) As String
    Dim tb343B1(,) As String
    Dim tb343B2(,) As String
    Dim tb343B3(,) As String
    Dim tb343B4(,) As String
    Dim tb343C1(,) As String
    Dim tb343C2(,) As String
    Dim tb343C3(,) As String
    Dim tb343C4(,) As String
    Dim tb343C5(,) As String
    Dim tb343C6(,) As String

    ''' <summary>
    ''' The 541 keys also total 5 + 4 + 6 = 15.
    ''' </summary>
    Dim tb541A1(,) As String
    Dim tb541A2(,) As String
    Dim tb541A3(,) As String
    Dim tb541A4(,) As String
    Dim tb541A5(,) As String

    Dim tb541B1(,) As String
    Dim tb541B2(,) As String
    Dim tb541B3(,) As String
    Dim tb541B4(,) As String

    Dim tb541C1(,) As String
    Dim tb541C2(,) As String
    Dim tb541C3(,) As String
    Dim tb541C4(,) As String
    Dim tb541C5(,) As String
    Dim tb541C6(,) As String

    ''' <summary>
    ''' The 532 keys are A1–A4, B1–B2 and C1–C5, which makes 11.
    ''' </summary>
    Dim tb532A1(,) As String
    Dim tb532A2(,) As String
    Dim tb532A3(,) As String
    Dim tb532A4(,) As String

    ''' <summary>
    ''' 532 has only B1 and B2 in its B group, in all three regions.
    ''' </summary>
    Dim tb532B1(,) As String
    Dim tb532B2(,) As String

    ''' <summary>
    ''' Summing the groups of this region gives 15 + 15 + 11 + 11 + 11 + 15 + 15 + 11 = 104
    ''' two-dimensional arrays. The preset-tactics and animation regions each declare the same 104
    ''' keys.
    ''' </summary>
    Dim tb532C1(,) As String
    Dim tb532C2(,) As String
    Dim tb532C3(,) As String
    Dim tb532C4(,) As String
    Dim tb532C5(,) As String

#End Region

#Region "Formation Preset Tactics array"
    ''' <summary>
    ''' These preset-tactics arrays are one-dimensional, unlike the two-dimensional arrays of the
    ''' same key above. Each one is Nothing until created.
    ''' </summary>
    Dim tb451A1P() As String
    ''' <summary>
    ''' Arrays are reference types. Assigning one of these fields to another name shares the same
    ''' elements, so a change made through either name shows through both. Clone makes a separate
    ''' shallow copy.
    ''' </summary>
    Dim tb451A2P() As String
    Dim tb451A3P() As String
    Dim tb451A4P() As String
    Dim tb451A5P() As String
    Dim tb451A6P() As String

    ''' <summary>
    ''' ReDim without Preserve replaces the array with a fresh one whose elements are all Nothing.
    ''' ReDim Preserve keeps elements up to the new upper bound, so growing from 0 To 3 to 0 To 5
    ''' keeps four entries and adds two Nothing slots.
    ''' </summary>
    Dim tb451B1P() As String
    Dim tb451B2P() As String
    Dim tb451B3P() As String
    Dim tb451B4P() As String
    Dim tb451B5P() As String

    ''' <summary>
    ''' Length, UBound and indexing all throw while the field is still Nothing. Testing Is Nothing
    ''' first avoids that.
    ''' </summary>
    Dim tb451C1P() As String
    Dim tb451C2P() As String
    Dim tb451C3P() As String
    Dim tb451C4P() As String


    ''' <summary>
    ''' String.Split returns a new one-dimensional String array. Assigning its result here replaces
    ''' whatever array the field held before.
    ''' </summary>
    Dim tb442A1P() As String
    Dim tb442A2P() As String
    Dim tb442A3P() As String
    Dim tb442A4P() As String
    Dim tb442A5P() As String
    Dim tb442B1P() As String
    Dim tb442B2P() As String
    Dim tb442B3P() As String
    Dim tb442B4P() As String
    Dim tb442C1P() As String
    Dim tb442C2P() As String
    Dim tb442C3P() As String
    Dim tb442C4P() As String
    Dim tb442C5P() As String
    Dim tb442C6P() As String

    ''' <summary>
    ''' Array.IndexOf returns -1 when the value is absent and throws ArgumentNullException if the
    ''' array itself is Nothing.
    ''' </summary>
    Dim tb433A1P() As String
    Dim tb433A2P() As String
    Dim tb433A3P() As String
    Dim tb433A4P() As String
    Dim tb433B1P() As String
    Dim tb433B2P() As String
    Dim tb433C1P() As String
    Dim tb433C2P() As String
    Dim tb433C3P() As String
    Dim tb433C4P() As String
    Dim tb433C5P() As String

    Dim tb361A1P() As String
    Dim tb361A2P() As String
    Dim tb361A3P() As String
    Dim tb361A4P() As String
    Dim tb361A5P() As String

    ''' <summary>
    ''' The 361 B group runs to B6 in this region too, one more key than its A group.
    ''' </summary>
    Dim tb361B1P() As String
    Dim tb361B2P() As String
    Dim tb361B3P() As String
    Dim tb361B4P() As String
    Dim tb361B5P() As String
    Dim tb361B6P() As String

    Dim tb352A1P() As String
    Dim tb352A2P() As String
    Dim tb352A3P() As String
    Dim tb352A4P() As String
    Dim tb352A5P() As String
    Dim tb352A6P() As String

    ''' <summary>
    ''' The 352 B group stops at B5 here, one fewer key than A1–A6.
    ''' </summary>
    Dim tb352B1P() As String
    Dim tb352B2P() As String
    Dim tb352B3P() As String
    Dim tb352B4P() As String
    Dim tb352B5P() As String

    Dim tb343A1P() As String
    Dim tb343A2P() As String
    Dim tb343A3P() As String
    Dim tb343A4P() As String
    Dim tb343A5P() As String
    Dim tb343B1P() As String
    Dim tb343B2P() As String
    Dim tb343B3P() As String
    Dim tb343B4P() As String
    Dim tb343C1P() As String
    Dim tb343C2P() As String
    Dim tb343C3P() As String
    Dim tb343C4P() As String
    Dim tb343C5P() As String
    Dim tb343C6P() As String

    ''' <summary>
    ''' The 541 preset keys keep the 5 + 4 + 6 split of the two-dimensional region.
    ''' </summary>
    Dim tb541A1P() As String
    Dim tb541A2P() As String
    Dim tb541A3P() As String
    Dim tb541A4P() As String
    Dim tb541A5P() As String

    Dim tb541B1P() As String
    Dim tb541B2P() As String
    Dim tb541B3P() As String
    Dim tb541B4P() As String

    Dim tb541C1P() As String
    Dim tb541C2P() As String
    Dim tb541C3P() As String
    Dim tb541C4P() As String
    Dim tb541C5P() As String
    Dim tb541C6P() As String

    ''' <summary>
    ''' The 532 preset keys keep the same 4 + 2 + 5 split.
    ''' </summary>
    Dim tb532A1P() As String
    Dim tb532A2P() As String
    Dim tb532A3P() As String
    Dim tb532A4P() As String

    Dim tb532B1P() As String
    Dim tb532B2P() As String

    Dim tb532C1P() As String
    Dim tb532C2P() As String
    Dim tb532C3P() As String
    Dim tb532C4P() As String
    Dim tb532C5P() As String

#End Region

#Region "Formation Animations array"
    ''' <summary>
    ''' These animation arrays are one-dimensional and Nothing until created. Each one mirrors a key
    ''' in the two regions above.
    ''' </summary>
    Dim tb451A1A() As String
    ''' <summary>
    ''' For Each over a field that is still Nothing throws NullReferenceException before the first
    ''' iteration. An empty array, by contrast, simply runs zero times.
    ''' </summary>
    Dim tb451A2A() As String
    Dim tb451A3A() As String
    Dim tb451A4A() As String
    Dim tb451A5A() As String
    Dim tb451A6A() As String

    Dim tb451B1A() As String
    Dim tb451B2A() As String
    Dim tb451B3A() As String
    Dim tb451B4A() As String
    Dim tb451B5A() As String

    Dim tb451C1A() As String
    Dim tb451C2A() As String
    Dim tb451C3A() As String
    Dim tb451C4A() As String


    ''' <summary>
    ''' The 442 animation keys again run A1–A5, B1–B4 and C1–C6.
    ''' </summary>
    Dim tb442A1A() As String
    Dim tb442A2A() As String
    Dim tb442A3A() As String
    Dim tb442A4A() As String
    Dim tb442A5A() As String
    Dim tb442B1A() As String
    Dim tb442B2A() As String
    Dim tb442B3A() As String
    Dim tb442B4A() As String
    Dim tb442C1A() As String
    Dim tb442C2A() As String
    Dim tb442C3A() As String
    Dim tb442C4A() As String
    Dim tb442C5A() As String
    Dim tb442C6A() As String

    Dim tb433A1A() As String
    Dim tb433A2A() As String
    Dim tb433A3A() As String
    Dim tb433A4A() As String
    Dim tb433B1A() As String
    Dim tb433B2A() As String
    Dim tb433C1A() As String
    Dim tb433C2A() As String
    Dim tb433C3A() As String
    Dim tb433C4A() As String
    Dim tb433C5A() As String

    ''' <summary>
    ''' The 361 animation keys run A1–A5 and B1–B6, with no C group.
    ''' </summary>
    Dim tb361A1A() As String
    Dim tb361A2A() As String
    Dim tb361A3A() As String
    Dim tb361A4A() As String
    Dim tb361A5A() As String

    Dim tb361B1A() As String
    Dim tb361B2A() As String
    Dim tb361B3A() As String
    Dim tb361B4A() As String
    Dim tb361B5A() As String
    Dim tb361B6A() As String

    Dim tb352A1A() As String
    Dim tb352A2A() As String
    Dim tb352A3A() As String
    Dim tb352A4A() As String
    Dim tb352A5A() As String
    Dim tb352A6A() As String

    Dim tb352B1A() As String
    Dim tb352B2A() As String
    Dim tb352B3A() As String
    Dim tb352B4A() As String
    Dim tb352B5A() As String

    ''' <summary>
    ''' The 343 animation group declares fifteen arrays, like the 442 and 541 groups.
    ''' </summary>
    Dim tb343A1A() As String
    Dim tb343A2A() As String
    Dim tb343A3A() As String
    Dim tb343A4A() As String
    Dim tb343A5A() As String
    Dim tb343B1A() As String
    Dim tb343B2A() As String
    Dim tb343B3A() As String
    Dim tb343B4A() As String
    Dim tb343C1A() As String
    Dim tb343C2A() As String
    Dim tb343C3A() As String
    Dim tb343C4A() As String
    Dim tb343C5A() As String
    Dim tb343C6A() As String

    Dim tb541A1A() As String
    Dim tb541A2A() As String
    Dim tb541A3A() As String
    Dim tb541A4A() As String
    Dim tb541A5A() As String

    Dim tb541B1A() As String
    Dim tb541B2A() As String
    Dim tb541B3A() As String
    Dim tb541B4A() As String

    Dim tb541C1A() As String
    Dim tb541C2A() As String
    Dim tb541C3A() As String
    Dim tb541C4A() As String
    Dim tb541C5A() As String
    Dim tb541C6A() As String

    Dim tb532A1A() As String
    Dim tb532A2A() As String
    Dim tb532A3A() As String
    Dim tb532A4A() As String

    Dim tb532B1A() As String
    Dim tb532B2A() As String

    ''' <summary>
    ''' The 532 C group ends at C5 in each of the three regions, so code looping over C keys must
    ''' stop there.
    ''' </summary>
    Dim tb532C1A() As String
    Dim tb532C2A() As String
    Dim tb532C3A() As String
    Dim tb532C4A() As String
    Dim tb532C5A() As String

#End Region


#Region "players Number Nationality formation"

    ''' <summary>
    ''' Private and Dim give the same access for a class field. This counter starts at 0 until
    ''' assigned.
    ''' </summary>
    Private Nb_Blocks_Chants_DB As Integer

#End Region

End Class
