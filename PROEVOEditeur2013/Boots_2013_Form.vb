' Declares the designer half of a Windows Forms window and a few public data fields. The window is
' built from DevExpress group panels, WinForms tool strips, picture boxes, numeric up-downs, check
' boxes and a tab control. Every control field is declared WithEvents, so event handlers elsewhere
' in the partial class can attach with Handles clauses. The constructor runs InitializeComponent,
' which must create these controls before any handler touches them. Dispose releases the
' components container and then always hands off to the base form, even if that release throws.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Boots_2013_Form
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These group panels come from the DevExpress XtraEditors library rather than WinForms, so the
    ''' project must keep that library referenced.
    ''' </summary>
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' Control fields are Friend, so any code in the same assembly can read or change them, not
    ''' only this form.
    ''' </summary>
    Friend WithEvents ToolStripLabel_Slot As System.Windows.Forms.ToolStripLabel
    Friend WithEvents PictureBox_Boots_Brand As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton_Show_3D_Boots_Preview As System.Windows.Forms.ToolStripButton
    Friend WithEvents PictureBox_Boots_3D_Preview As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton_Show_Boots_Brand As System.Windows.Forms.ToolStripButton
    Friend WithEvents ExportBootsListAstxtFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' The NumericUpDown fields and the CheckBox fields below share suffixes, but nothing in this
    ''' declaration code ties a pair together.
    ''' </summary>
    Friend WithEvents NumericUpDown_SW As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_TS As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_Acc As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_SA As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_SP As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox_SW As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_TS As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Acc As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_SA As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_SP As System.Windows.Forms.CheckBox
    Friend WithEvents ExpandNumberOfBootsInDBToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton_Export_PNG As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_Import_PNG As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox_Bin_Boots_Texture As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox_Img_Boots_Texture As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox_Bin_Boots_Preview As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripLabel5 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox_Img_Boots_Preview As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel8 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox_Bin_Boots_Brand As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripLabel9 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox_Img_Boots_Brand As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel6 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox_Bin_Boots_3DModel As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripLabel7 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox_Img_Boots_3dModel As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripButton_Refresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage

    ''' <summary>
    ''' This field is public and never assigned here, so it stays Nothing until other code sets it,
    ''' and readers must check it before use.
    ''' </summary>
    Public row As DataRow
    ''' <summary>
    ''' This view starts as Nothing, since no code here creates or fills it.
    ''' </summary>
    Public vue_triee As DataView


    ''' <summary>
    ''' The table is only declared here, so it is Nothing until something assigns it.
    ''' </summary>
    Public TableFormationAffichage As DataTable 'Nouvelle datatable


    ''' <summary>
    ''' This view is a separate field from vue_triee, so assigning one does not change the other.
    ''' </summary>
    Public dvOrder As DataView

    ''' <summary>
    ''' Dim at class level gives Private access, so unlike the public fields above these two
    ''' counters are visible only inside this class. Both start at zero.
    ''' </summary>
    Dim NB_Boots, Nb_Blocks_Boots As Integer

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this constructor by default.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Overrides Form.Dispose so the designer's components container is released along with the
    ''' form.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only on an explicit dispose, not on a finalizer
            ' call. The container may be Nothing when no component needed one.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally, the base form's cleanup runs even if releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
