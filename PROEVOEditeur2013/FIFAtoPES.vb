' Declares the fields of one part of a partial Windows Forms class: its controls, a data set with
' its tables and columns, two background workers, and form-level state shared by the class's
' methods. Every control and data object is declared WithEvents, so any method of the class can
' handle its events with a Handles clause, and VB rewires those handlers whenever the field is
' assigned a new object. The Friend fields can be reached from anywhere in the same assembly,
' while the Public ones can be read or changed by any code holding a reference to the form.
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FIFAtoPES
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ComboPosEnreg As ComboBox
    Friend WithEvents PictureBoxPos As PictureBox
    Friend WithEvents Label13 As Label
    Friend WithEvents ComboCotePref As ComboBox
    ''' <summary>
    ''' A ContextMenuStrip appears only on a control whose ContextMenuStrip property points at it.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    ''' <summary>
    ''' A NumericUpDown holds its Value as a Decimal between Minimum and Maximum; setting Value
    ''' outside that range throws ArgumentOutOfRangeException, so code that changes the bounds
    ''' should set them before the value.
    ''' </summary>
    Friend WithEvents NUDMinimumAge As NumericUpDown
    ''' <summary>
    ''' One ToolTip component serves any number of controls, each given its own text through
    ''' SetToolTip.
    ''' </summary>
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents TextBoxSquadNumber As TextBox
    Friend WithEvents ButtonImportTeam As Button
    Friend WithEvents ButtonUpdateStats As Button
    Friend WithEvents ButtonImportPlayer As Button
    ''' <summary>
    ''' Each column gets its own field, so code can reach a column object directly instead of
    ''' looking it up by name in a table's Columns collection. A column's ordinal comes from the
    ''' order in which it is added to a table, never from the number in its field name.
    ''' </summary>
    Friend WithEvents DataTable1 As DataTable
    Friend WithEvents DataColumn1 As DataColumn
    Friend WithEvents DataSet2 As DataSet
    Friend WithEvents DataColumn110 As DataColumn
    Friend WithEvents DataColumn111 As DataColumn
    Friend WithEvents DataColumn112 As DataColumn
    Friend WithEvents DataColumn113 As DataColumn
    Friend WithEvents DataColumn114 As DataColumn
    Friend WithEvents DataColumn115 As DataColumn
    Friend WithEvents DataColumn116 As DataColumn
    Friend WithEvents DataColumn117 As DataColumn
    Friend WithEvents DataColumn118 As DataColumn
    Friend WithEvents DataColumn119 As DataColumn
    Friend WithEvents DataColumn120 As DataColumn
    Friend WithEvents DataColumn121 As DataColumn
    Friend WithEvents DataColumn122 As DataColumn
    Friend WithEvents DataColumn123 As DataColumn
    Friend WithEvents DataColumn124 As DataColumn
    Friend WithEvents DataColumn125 As DataColumn
    Friend WithEvents DataColumn126 As DataColumn
    Friend WithEvents DataColumn127 As DataColumn
    Friend WithEvents DataColumn128 As DataColumn
    Friend WithEvents DataColumn129 As DataColumn
    Friend WithEvents DataColumn130 As DataColumn
    Friend WithEvents DataColumn131 As DataColumn
    Friend WithEvents DataColumn132 As DataColumn
    Friend WithEvents DataColumn133 As DataColumn
    Friend WithEvents DataColumn134 As DataColumn
    Friend WithEvents DataColumn135 As DataColumn
    Friend WithEvents DataColumn136 As DataColumn
    Friend WithEvents DataColumn137 As DataColumn
    Friend WithEvents DataColumn138 As DataColumn
    Friend WithEvents DataColumn139 As DataColumn
    Friend WithEvents DataColumn140 As DataColumn
    Friend WithEvents DataColumn141 As DataColumn
    Friend WithEvents DataColumn142 As DataColumn
    Friend WithEvents DataColumn143 As DataColumn
    Friend WithEvents DataColumn144 As DataColumn
    Friend WithEvents DataColumn145 As DataColumn
    Friend WithEvents DataColumn146 As DataColumn
    Friend WithEvents DataColumn147 As DataColumn
    Friend WithEvents DataColumn148 As DataColumn
    Friend WithEvents DataColumn149 As DataColumn
    Friend WithEvents DataColumn150 As DataColumn
    Friend WithEvents DataColumn151 As DataColumn
    Friend WithEvents DataColumn152 As DataColumn
    Friend WithEvents DataColumn153 As DataColumn
    Friend WithEvents DataColumn154 As DataColumn
    Friend WithEvents DataColumn155 As DataColumn
    Friend WithEvents DataColumn156 As DataColumn
    Friend WithEvents DataColumn157 As DataColumn
    Friend WithEvents DataColumn158 As DataColumn
    Friend WithEvents DataColumn159 As DataColumn
    Friend WithEvents DataColumn160 As DataColumn
    Friend WithEvents DataColumn161 As DataColumn
    Friend WithEvents DataColumn162 As DataColumn
    Friend WithEvents DataColumn163 As DataColumn
    Friend WithEvents DataColumn164 As DataColumn
    Friend WithEvents DataColumn165 As DataColumn
    Friend WithEvents DataColumn166 As DataColumn
    Friend WithEvents DataColumn167 As DataColumn
    Friend WithEvents DataColumn168 As DataColumn
    Friend WithEvents DataColumn169 As DataColumn
    Friend WithEvents DataColumn170 As DataColumn
    Friend WithEvents DataColumn171 As DataColumn
    Friend WithEvents DataColumn172 As DataColumn
    Friend WithEvents DataColumn173 As DataColumn
    Friend WithEvents DataColumn174 As DataColumn
    Friend WithEvents DataColumn175 As DataColumn
    Friend WithEvents DataColumn176 As DataColumn
    Friend WithEvents DataColumn177 As DataColumn
    Friend WithEvents DataColumn178 As DataColumn
    Friend WithEvents DataColumn179 As DataColumn
    Friend WithEvents DataColumn180 As DataColumn
    Friend WithEvents DataColumn181 As DataColumn
    Friend WithEvents DataColumn182 As DataColumn
    Friend WithEvents DataColumn183 As DataColumn
    Friend WithEvents DataColumn184 As DataColumn
    Friend WithEvents DataColumn185 As DataColumn
    Friend WithEvents DataColumn186 As DataColumn
    Friend WithEvents DataColumn187 As DataColumn
    Friend WithEvents DataColumn188 As DataColumn
    Friend WithEvents DataColumn189 As DataColumn
    Friend WithEvents DataColumn190 As DataColumn
    Friend WithEvents DataColumn191 As DataColumn
    Friend WithEvents DataColumn192 As DataColumn
    Friend WithEvents DataColumn193 As DataColumn
    Friend WithEvents DataColumn194 As DataColumn
    Friend WithEvents DataColumn195 As DataColumn
    Friend WithEvents DataColumn196 As DataColumn
    Friend WithEvents DataColumn197 As DataColumn
    ''' <summary>
    ''' Column field names jump from 197 to 211; the names carry no meaning beyond being distinct.
    ''' </summary>
    Friend WithEvents DataColumn211 As DataColumn
    Friend WithEvents DataColumn212 As DataColumn
    Friend WithEvents DataColumn213 As DataColumn
    Friend WithEvents DataColumn214 As DataColumn
    Friend WithEvents DataColumn215 As DataColumn
    Friend WithEvents DataColumn216 As DataColumn
    Friend WithEvents DataColumn217 As DataColumn
    Friend WithEvents DataColumn218 As DataColumn
    Friend WithEvents DataColumn219 As DataColumn
    Friend WithEvents DataColumn220 As DataColumn
    Friend WithEvents DataColumn221 As DataColumn
    Friend WithEvents DataColumn222 As DataColumn
    Friend WithEvents DataColumn223 As DataColumn
    Friend WithEvents DataColumn224 As DataColumn
    Friend WithEvents DataColumn225 As DataColumn
    Friend WithEvents DataColumn226 As DataColumn
    Friend WithEvents DataColumn227 As DataColumn
    Friend WithEvents DataColumn228 As DataColumn
    Friend WithEvents DataColumn229 As DataColumn
    Friend WithEvents DataColumn230 As DataColumn
    Friend WithEvents DataColumn231 As DataColumn
    Friend WithEvents DataColumn232 As DataColumn
    Friend WithEvents DataColumn233 As DataColumn
    Friend WithEvents DataColumn234 As DataColumn
    Friend WithEvents DataColumn235 As DataColumn
    Friend WithEvents DataColumn236 As DataColumn
    Friend WithEvents DataColumn237 As DataColumn
    Friend WithEvents DataColumn238 As DataColumn
    Friend WithEvents DataColumn239 As DataColumn
    Friend WithEvents DataColumn240 As DataColumn
    Friend WithEvents DataColumn241 As DataColumn
    Friend WithEvents DataColumn242 As DataColumn
    Friend WithEvents DataColumn243 As DataColumn
    Friend WithEvents DataColumn244 As DataColumn
    Friend WithEvents DataColumn245 As DataColumn
    Friend WithEvents DataColumn246 As DataColumn
    Friend WithEvents DataColumn247 As DataColumn
    Friend WithEvents DataColumn248 As DataColumn
    Friend WithEvents DataColumn249 As DataColumn
    Friend WithEvents DataColumn250 As DataColumn
    Friend WithEvents DataColumn251 As DataColumn
    Friend WithEvents DataColumn252 As DataColumn
    Friend WithEvents DataColumn253 As DataColumn
    Friend WithEvents DataColumn254 As DataColumn
    Friend WithEvents DataColumn255 As DataColumn
    Friend WithEvents DataColumn256 As DataColumn
    Friend WithEvents CheckBoxSelectAll As CheckBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TextBoxSelectedPlayers As TextBox
    Friend WithEvents TextBoxNbPlayerDestTeam As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label6 As Label
    ''' <summary>
    ''' The two BackgroundWorker components run work off the UI thread. Their DoWork code must not
    ''' touch the form's controls. Progress reaches the UI thread through ProgressChanged and
    ''' results through RunWorkerCompleted. Calling RunWorkerAsync on a worker while its IsBusy is
    ''' True throws InvalidOperationException.
    ''' </summary>
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BGW2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents DataTable2 As DataTable
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents BtnLoadFMDatabase902 As Button

    ''' <summary>
    ''' Each name on this line has its own As clause, so PlayerName is a String while ListIndex and
    ''' maxLine are Integers. Both Integers start at 0 and PlayerName starts as Nothing for each new
    ''' form instance, because these are instance fields, not Shared.
    ''' </summary>
    Public PlayerName As String, ListIndex As Integer, maxLine As Integer
    Public tableFMtoPES As DataTable
    ''' <summary>
    ''' The single row field holds whichever DataRow was last assigned to it; any method writing
    ''' through it changes that row in its table.
    ''' </summary>
    Public row As DataRow
    ''' <summary>
    ''' LigneFichier is declared without bounds, so it is Nothing until an array is assigned to it.
    ''' Converting a Double into the Integer Average, by CInt or implicitly, rounds to the nearest
    ''' whole number, with halves going to the even neighbour: 72.5 becomes 72 and 73.5 becomes 74.
    ''' </summary>
    Private LigneFichier() As String, Average As Integer
    ''' <summary>
    ''' A DataView is a live sorted and filtered window over one DataTable. Row changes in the table
    ''' show up in the view, and an index into a view follows the view's Sort order rather than the
    ''' table's row order.
    ''' </summary>
    Public vuetriee As DataView
    Public vuetriee2 As DataView
    Public vuetriee3 As DataView
    Public vuetriee4 As DataView
    ''' <summary>
    ''' Until an array is assigned, reading Length or any element of valeur throws
    ''' NullReferenceException.
    ''' </summary>
    Private valeur() As String
    ''' <summary>
    ''' Its default of 0 is also the first valid list index, so the value alone cannot tell "nothing
    ''' chosen yet" from "first item chosen".
    ''' </summary>
    Private SelectedListIndex As Integer
    ''' <summary>
    ''' This String starts as Nothing rather than an empty string; String.IsNullOrEmpty treats both
    ''' alike, but calling a member such as Length on Nothing throws.
    ''' </summary>
    Private ParamConnexion As String
    ''' <summary>
    ''' The counter starts at 0 for every new instance of the form.
    ''' </summary>
    Private OK As Integer 'Controle a mettre dans la table la nbr d'enregistrement

End Class
