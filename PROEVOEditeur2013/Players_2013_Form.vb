' Declares part of a Windows Form class that is marked as designer-generated. It holds the form's
' menu items and tab pages, plus data-table, view and integer fields that act as state shared
' across the form's code. No methods are declared here. Each field starts as Nothing or 0 until
' other code assigns it.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Players_2013_Form
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods elsewhere in the class handle these controls' events through Handles
    ''' clauses without wiring them by hand.
    ''' </summary>
    Friend WithEvents MexicanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PortugueseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpanishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExportCallnamesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LockedPlayersManagerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage

    ''' <summary>
    ''' These Public fields can be read or replaced by any code that holds a reference to this form,
    ''' not only by the form itself.
    ''' </summary>
    Public row As DataRow
    Public vue_triee As DataView
    Public TableFormationAffichage As DataTable
    Public tableDuplicate As DataTable
    Public tableDuplicate2 As DataTable
    Public tableSearch As DataTable

    Public maxLine As Integer
    Public ListIndex As Integer
    Public LoadCSV As Integer
    Public IndexPlayer As Integer
    Public PlayerName As String
    Public dvTeam As DataView

    ''' <summary>
    ''' Dim at class level makes these fields Private, so only code inside Players_2013_Form can
    ''' touch them.
    ''' </summary>
    Dim idteam As Integer
    Dim idteam2 As Integer
    Dim idteam3 As Integer
    Dim idteam4 As Integer

    ''' <summary>
    ''' Each of these Integer fields starts at 0 and keeps its value between method calls, so code
    ''' that reads one before assigning it gets 0.
    ''' </summary>
    Dim Sum As Integer
    Dim Attack As Integer
    Dim Defence As Integer
    Dim Body_Balance As Integer
    Dim Stamina As Integer
    Dim Top_Speed As Integer
    Dim Response As Integer
    Dim Explosive As Integer
    Dim Dribble_Acc As Integer
    Dim Dribble_Speed As Integer
    Dim S_P_Acc As Integer
    Dim S_P_Speed As Integer
    Dim L_P_Acc As Integer
    Dim L_P_Speed As Integer
    Dim Shot_Acc As Integer
    Dim Kicking As Integer
    Dim Header As Integer
    Dim Jump As Integer
    Dim Ball_Ctrl As Integer
    Dim GK_Skill As Integer
    Dim Overall As Integer
    Dim CF As Integer
    Dim SS As Integer
    Dim WF As Integer
    Dim AMF As Integer
    Dim SMF As Integer
    Dim CMF As Integer
    Dim DMF As Integer
    Dim SB As Integer
    Dim CB As Integer
    Dim SW As Integer
    Dim GK As Integer

    Dim Resistance_Rate As Integer
    Dim Physical_Rate As Integer
    Dim Speed_Rate As Integer
    Dim Technique_Rate As Integer

    ''' <summary>
    ''' This private counter follows the same rule and starts at 0.
    ''' </summary>
    Dim Count_Cards As Integer

    Dim Index_Copy_Player As Integer
End Class
