' Declares the controls and working state of a Windows Forms window for editing country records,
' and imports the PES2013Lib.PES_2013 namespace so its types can be used without qualification.
' The controls include a toolstrip with a country list, search text and search options, import and
' export menus, and two list views paired with combo boxes on a tab page. They also include one
' text box per name suffix, plus abbreviation, index and PSD fields, and a save button. Alongside
' the controls, the class keeps a scratch DataTable and row, the selected ID, name strings, an
' insertion index, a key flag and two public DataViews.
Imports PES2013Lib.PES_2013

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Countries_2013_Form
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Labels and NumericUpDown controls are declared in alternating pairs, Label102 with
    ''' NumericUpDown74 through Label106 with NumericUpDown78. Friend makes each field reachable
    ''' from anywhere in the same assembly, not only from this form.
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
    ''' WithEvents on these fields lets methods bind to their events with a Handles clause. If a
    ''' field is reassigned, those handlers move to the new instance, and setting the field to
    ''' Nothing detaches them.
    ''' </summary>
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The eight check boxes CheckBox1 to CheckBox8 are declared next to GroupBox11, but no field
    ''' here records which container holds them.
    ''' </summary>
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' GroupBox12 is declared just before the seven buttons Button1 to Button7.
    ''' </summary>
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    ''' <summary>
    ''' GroupBox13 is followed by the 23 labels Label107 to Label129 and the 23 check boxes
    ''' CheckBox9 to CheckBox31, the same count of each.
    ''' </summary>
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
    ''' As a SaveFileDialog, this shows the system save dialog and returns the chosen path. Nothing
    ''' is written until code opens that path.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    ''' <summary>
    ''' The context menu holds two items for the selected team, one named Remove and one named
    ''' Delete. The names alone do not say how the two actions differ.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1166 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RemoveSelectedTeamToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteSelectedTeamToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A single ToolTip component can supply hover text for any number of controls on the form.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStrip_Main_Team As System.Windows.Forms.ToolStrip
    ''' <summary>
    ''' This combo box is hosted inside ToolStrip_Main_Team rather than placed on the form directly,
    ''' so it has ToolStripComboBox members instead of the usual ComboBox ones.
    ''' </summary>
    Friend WithEvents ToolStripList_Countries As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    ''' <summary>
    ''' Three search buttons, Exact, StartWith and Contains, sit beside the search text box and the
    ''' case-sensitive toggle. ToolStripComboBox_Search_Mode is another search-mode control that is
    ''' declared separately.
    ''' </summary>
    Friend WithEvents ToolStripButtonSearchExact As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonSearchStartWith As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonSearchContains As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripTextRecherche As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripButtonCaseSensitive As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripComboBox1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' The drop-down button groups the menu items for import, export and generating a new team.
    ''' CountriesAstxtFileToolStripMenuItem and CountriesAscsvFileToolStripMenuItem are declared
    ''' separately below.
    ''' </summary>
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ImportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GenerateNewTeamToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' This is a status-bar style label whose name refers to a number of countries.
    ''' </summary>
    Friend WithEvents ToolStripStatusLabelNumberCountries As System.Windows.Forms.ToolStripStatusLabel

    ''' <summary>
    ''' GroupControl2 and LabelControl3 are DevExpress XtraEditors controls, so this form depends on
    ''' the DevExpress assemblies as well as on Windows Forms.
    ''' </summary>
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' The name text boxes follow the pattern TextBox_ plus a three-letter suffix, for example ARA,
    ''' ENG, UNK, CHI and TUR. They are declared in mixed order alongside their labels, so the order
    ''' of declaration does not match the order on screen.
    ''' </summary>
    Friend WithEvents TextBox_ARA As System.Windows.Forms.TextBox
    Friend WithEvents Label1306 As System.Windows.Forms.Label
    Friend WithEvents TextBox_ENG As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_UNK As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CHI As System.Windows.Forms.TextBox
    Friend WithEvents Label1307 As System.Windows.Forms.Label
    Friend WithEvents Label1076 As System.Windows.Forms.Label
    Friend WithEvents TextBox_TUR As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_ITA As System.Windows.Forms.TextBox
    Friend WithEvents Label1308 As System.Windows.Forms.Label
    Friend WithEvents Label1072 As System.Windows.Forms.Label
    Friend WithEvents TextBox_BRA As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextAbrev breaks the TextBox_ naming pattern used by the name fields, so a search for that
    ''' prefix will not find it.
    ''' </summary>
    Friend WithEvents TextAbrev As System.Windows.Forms.TextBox
    Friend WithEvents Label1031 As System.Windows.Forms.Label
    Friend WithEvents Label1078 As System.Windows.Forms.Label
    Friend WithEvents Label1030 As System.Windows.Forms.Label
    Friend WithEvents TextBox_DUT As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_KOR As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_GER As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SPA As System.Windows.Forms.TextBox
    Friend WithEvents Label1073 As System.Windows.Forms.Label
    Friend WithEvents TextBox_USA As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SWE As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_FRE As System.Windows.Forms.TextBox
    Friend WithEvents Label1069 As System.Windows.Forms.Label
    Friend WithEvents Label1272 As System.Windows.Forms.Label
    Friend WithEvents TextBox_GRE As System.Windows.Forms.TextBox
    Friend WithEvents Label1032 As System.Windows.Forms.Label
    Friend WithEvents Label1070 As System.Windows.Forms.Label
    Friend WithEvents Label1075 As System.Windows.Forms.Label
    Friend WithEvents TextBox_RUS As System.Windows.Forms.TextBox
    Friend WithEvents Label897 As System.Windows.Forms.Label
    Friend WithEvents Label1071 As System.Windows.Forms.Label
    Friend WithEvents Label1036 As System.Windows.Forms.Label
    Friend WithEvents TextBox_MEX As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_JAP As System.Windows.Forms.TextBox
    Friend WithEvents Label1074 As System.Windows.Forms.Label
    Friend WithEvents TextBox_POL As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_POR As System.Windows.Forms.TextBox
    Friend WithEvents Label1077 As System.Windows.Forms.Label
    ''' <summary>
    ''' TabControl1 has a single declared page, TabPage1.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Each list group pairs a DevExpress GroupControl and LabelControl with a ComboBox and a
    ''' ListView. ComboBox_Countries_In_DB goes with ListView11, whose columns are ColumnHeader3 to
    ''' ColumnHeader5.
    ''' </summary>
    Friend WithEvents ComboBox_Countries_In_DB As System.Windows.Forms.ComboBox
    Friend WithEvents ListView11 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' ComboBox_Countries_Groups goes with ListView5. That list view's three columns are
    ''' ColumnHeader1, ColumnHeader2 and ColumnHeader6, so the header numbers are not in sequence.
    ''' </summary>
    Friend WithEvents ComboBox_Countries_Groups As System.Windows.Forms.ComboBox
    Friend WithEvents ListView5 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    ''' <summary>
    ''' An ImageList holds indexed images that controls such as tab pages and list views can refer
    ''' to by index or key.
    ''' </summary>
    Friend WithEvents ImageListSub_Tab As System.Windows.Forms.ImageList
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxIDTeam As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Button_Save_Countries is the only button here with a descriptive name. The seven other
    ''' buttons are numbered.
    ''' </summary>
    Friend WithEvents Button_Save_Countries As System.Windows.Forms.Button
    Friend WithEvents CountriesAstxtFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CountriesAscsvFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripComboBox_Search_Mode As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Like every TextBox value, the index is held as text, so it must be parsed before it can be
    ''' used as a number.
    ''' </summary>
    Friend WithEvents TextBox_Index As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox_PSD_Flag and TextBox_PSD_Nationality use the PSD prefix as it stands.
    ''' </summary>
    Friend WithEvents TextBox_PSD_Flag As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox_PSD_Nationality As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripButton_Refresh As System.Windows.Forms.ToolStripButton

    ''' <summary>
    ''' At class level, Dim declares a Private field, just as the explicit Private declarations
    ''' below do. Both tableBlockTmp and Nrow start as Nothing until they are assigned.
    ''' </summary>
    Dim tableBlockTmp As DataTable
    Dim Nrow As DataRow

    ''' <summary>
    ''' Sel_ID_Team is an Integer with no initializer, so it starts at 0. A 0 therefore cannot tell
    ''' "no selection" apart from a real ID of 0.
    ''' </summary>
    Private Sel_ID_Team As Integer
    ''' <summary>
    ''' Teamname, Abrev and Teamname2 start as Nothing rather than an empty string, so string
    ''' members called on them before assignment throw a NullReferenceException.
    ''' </summary>
    Private Teamname As String
    Private Abrev As String
    Private Teamname2 As String
    ''' <summary>
    ''' IndexInsertion also starts at 0 until it is assigned.
    ''' </summary>
    Private IndexInsertion As Integer
    ''' <summary>
    ''' ctrlPress is typed as Integer rather than Boolean, so it can hold any count or code and not
    ''' only true or false. It also starts at 0.
    ''' </summary>
    Private ctrlPress As Integer

    ''' <summary>
    ''' vue_triee is Public, so code outside the form can read it or replace it. A DataView sorts
    ''' and filters the rows of its DataTable without copying them, so edits made through the view
    ''' reach the table.
    ''' </summary>
    Public vue_triee As DataView

    ''' <summary>
    ''' vue_triee2 is a second public DataView with the same exposure. It can sort or filter its
    ''' table independently of vue_triee.
    ''' </summary>
    Public vue_triee2 As DataView
    ''' <summary>
    ''' SI is a Private Integer field declared with Dim, and it starts at 0.
    ''' </summary>
    Dim SI As Integer
End Class
