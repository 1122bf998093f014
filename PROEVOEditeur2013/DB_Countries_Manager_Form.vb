' Defines the designer-side half of a Windows Forms window, declaring the controls, data objects
' and private working state that the rest of the partial class uses. The constructor runs
' InitializeComponent, the designer routine that creates and lays out these controls, so none of
' the control fields should be touched before it finishes. Dispose releases the designer's
' component container and then hands off to the base Form. Because every control is declared
' WithEvents, any handler elsewhere in the class that uses a Handles clause is wired to whichever
' instance the field holds.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DB_Countries_Manager_Form
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base Form still releases its own handle and child
        ' controls even if disposing the component container throws.
        Try
            ' When disposing is False the call comes from the finalizer, so managed objects must
            ' not be touched. The container can also be Nothing if the designer never created one,
            ' so both checks are needed before calling into it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This must run last so the form's window handle and child controls are freed after
            ' the extra components, whatever path the Try block took.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control field is Friend WithEvents, so other code in the same assembly can reach it,
    ''' and Handles clauses attach to the instance currently stored. Assigning a new object to one
    ''' of these fields moves the handlers to it and detaches them from the old one.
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
    ''' The grids and list views are only declared here. The columns, row data and item layout they
    ''' show come from the designer setup and the code that fills them, not from these declarations.
    ''' </summary>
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
    ''' A NumericUpDown reports its Value as a Decimal clamped between its Minimum and Maximum, so
    ''' any code that uses it as a count has to convert it to an integer type.
    ''' </summary>
    Friend WithEvents NUD_Nb_Nationalities As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label838 As System.Windows.Forms.Label
    Friend WithEvents Label836 As System.Windows.Forms.Label
    Friend WithEvents TextBoxTeamID As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNbFiles66 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox_Nationalities As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The save dialog is a component that returns a DialogResult when shown modally. Its FileName
    ''' is only meaningful after that result is OK.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    ''' <summary>
    ''' A context menu appears only on a control whose ContextMenuStrip property points to it. The
    ''' two menu items below fire Click events that can be handled through their WithEvents fields.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1166 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RemoveSelectedTeamToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteSelectedTeamToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These data objects are components rather than visual controls, and the five DataColumn
    ''' fields belong to the one table. Declaring them WithEvents lets table events such as row
    ''' changes be handled directly on these fields.
    ''' </summary>
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents Table_Nationalities_DB As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' The tool strip groups the open and save buttons, a combo box, search buttons with a text
    ''' box, and a drop-down for import, export and generation. The separators only split those
    ''' groups visually.
    ''' </summary>
    Friend WithEvents ToolStrip_Main_Team As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton_Open As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_Save As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripListTeam As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButtonSearchExact As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonSearchStartWith As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonSearchContains As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripTextRecherche As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripButtonCaseSensitive As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripComboBox1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ImportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GenerateNewTeamToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A status label shows text only once it is added to a StatusStrip's Items collection.
    ''' </summary>
    Friend WithEvents ToolStripStatusLabelNumberCountries As System.Windows.Forms.ToolStripStatusLabel

    ''' <summary>
    ''' A class-level Dim is Private, so these fields are form-wide working state that only this
    ''' class can read or change. The reference fields start as Nothing until some code assigns
    ''' them.
    ''' </summary>
    Dim tableBlockTmp As DataTable
    ''' <summary>
    ''' Like the table field above, this holds no row until it is assigned, so reading its members
    ''' first would raise a NullReferenceException.
    ''' </summary>
    Dim Nrow As DataRow
    ''' <summary>
    ''' In VB.NET the As clause covers both names, so both fields are Strings and both start as
    ''' Nothing rather than as empty strings.
    ''' </summary>
    Dim Teamname, Teamname2 As String
    ''' <summary>
    ''' The explicit initializer matches the Integer default of 0, so this counter starts at zero
    ''' each time a new form is built.
    ''' </summary>
    Dim ctrlPress As Integer = 0
    ''' <summary>
    ''' With no initializer this Integer also starts at 0 until code assigns it.
    ''' </summary>
    Dim Nb_Nationalities_Block As Integer

    ''' <summary>
    ''' InitializeComponent has to run first so that every WithEvents field holds a live control
    ''' before any handler or later setup code uses it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
