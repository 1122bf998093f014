Imports System.Security.Permissions
Imports Be.Windows.Forms
Imports Microsoft.VisualBasic.PowerPacks.Vs.ExplorerBar
Imports PESInfo.Lib
Imports PESLib
Imports PESLib.Adlibs
Imports PESLib.Player
Imports DevExpress.Utils
Imports VFB


Partial Public Class Main_2013_Form
    Inherits PESLib.Player.FormExtended

    ''' <summary>
    ''' WithEvents lets methods bind to these fields with Handles clauses, and assigning a new
    ''' object moves those handlers to it; dropping the keyword breaks any such clause.
    ''' </summary>
    Friend WithEvents DataColumn681 As System.Data.DataColumn
    ''' <summary>
    ''' Each of these column fields holds Nothing until code assigns a DataColumn to it, so reading
    ''' a property such as ColumnName before that throws NullReferenceException.
    ''' </summary>
    Friend WithEvents DataColumn682 As System.Data.DataColumn
    Friend WithEvents DataColumn683 As System.Data.DataColumn
    Friend WithEvents DataColumn684 As System.Data.DataColumn
    Friend WithEvents DataColumn685 As System.Data.DataColumn
    Friend WithEvents DataColumn686 As System.Data.DataColumn
    Friend WithEvents DataColumn687 As System.Data.DataColumn
    Friend WithEvents DataColumn688 As System.Data.DataColumn
    Friend WithEvents DataColumn689 As System.Data.DataColumn
    Friend WithEvents DataColumn690 As System.Data.DataColumn
    Friend WithEvents DataColumn691 As System.Data.DataColumn
    Friend WithEvents DataColumn692 As System.Data.DataColumn
    Friend WithEvents DataColumn693 As System.Data.DataColumn
    Friend WithEvents DataColumn694 As System.Data.DataColumn
    Friend WithEvents DataColumn695 As System.Data.DataColumn
    Friend WithEvents DataColumn696 As System.Data.DataColumn
    Friend WithEvents DataColumn697 As System.Data.DataColumn
    Friend WithEvents DataColumn698 As System.Data.DataColumn
    Friend WithEvents DataColumn699 As System.Data.DataColumn
    Friend WithEvents DataColumn700 As System.Data.DataColumn
    Friend WithEvents DataColumn701 As System.Data.DataColumn
    Friend WithEvents DataColumn702 As System.Data.DataColumn
    Friend WithEvents DataColumn703 As System.Data.DataColumn
    Friend WithEvents DataColumn704 As System.Data.DataColumn
    Friend WithEvents DataColumn705 As System.Data.DataColumn
    ''' <summary>
    ''' Assigning a new ToolStripMenuItem to one of these fields does not show it on any menu,
    ''' because it still has to be added to a menu strip's Items or to a parent item's
    ''' DropDownItems.
    ''' </summary>
    Friend WithEvents ChangeGameOFVersionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The numbers jump from 705 to 707 here because DataColumn706 is declared further down, so a
    ''' search by number has to cover the whole class.
    ''' </summary>
    Friend WithEvents DataColumn707 As System.Data.DataColumn
    Friend WithEvents DataColumn708 As System.Data.DataColumn
    Friend WithEvents DataColumn709 As System.Data.DataColumn
    Friend WithEvents DataColumn710 As System.Data.DataColumn
    Friend WithEvents DataColumn711 As System.Data.DataColumn
    Friend WithEvents DataColumn712 As System.Data.DataColumn
    Friend WithEvents DataColumn713 As System.Data.DataColumn
    Friend WithEvents DataColumn714 As System.Data.DataColumn
    Friend WithEvents DataColumn715 As System.Data.DataColumn
    Friend WithEvents DataColumn716 As System.Data.DataColumn
    Friend WithEvents DataColumn717 As System.Data.DataColumn
    Friend WithEvents DataColumn718 As System.Data.DataColumn
    Friend WithEvents DataColumn719 As System.Data.DataColumn
    Friend WithEvents DataColumn720 As System.Data.DataColumn
    Friend WithEvents DataColumn721 As System.Data.DataColumn
    Friend WithEvents DataColumn722 As System.Data.DataColumn
    Friend WithEvents DataColumn723 As System.Data.DataColumn
    ''' <summary>
    ''' The order of these field declarations does not set the column order of a table, which
    ''' depends on the order the columns are added to it.
    ''' </summary>
    Friend WithEvents DataColumn706 As System.Data.DataColumn
    ''' <summary>
    ''' Column fields are Friend, so any code in the same assembly can read or replace them. Code in
    ''' other assemblies can reach a column only through a public member, such as
    ''' DataTable1.Columns.
    ''' </summary>
    Friend WithEvents DataColumn724 As System.Data.DataColumn
    Friend WithEvents DataColumn725 As System.Data.DataColumn
    ''' <summary>
    ''' Public, unlike the Friend columns, so code outside this assembly can reach the data set and
    ''' table; narrowing either one changes that visible surface.
    ''' </summary>
    Public WithEvents DataSet1 As System.Data.DataSet
    ''' <summary>
    ''' A DataTable belongs to at most one DataSet at a time. If this table sits in DataSet1.Tables,
    ''' adding it to another DataSet throws ArgumentException until it is removed from the first.
    ''' </summary>
    Public WithEvents DataTable1 As System.Data.DataTable
    ''' <summary>
    ''' A DataColumn also belongs to only one table at a time. Adding one of these columns to a
    ''' second table's Columns while it is still in the first throws ArgumentException.
    ''' </summary>
    Friend WithEvents DataColumn726 As System.Data.DataColumn
    Friend WithEvents DataColumn727 As System.Data.DataColumn
    Friend WithEvents DataColumn728 As System.Data.DataColumn
    Friend WithEvents DataColumn729 As System.Data.DataColumn
    Friend WithEvents DataColumn730 As System.Data.DataColumn
    Friend WithEvents DataColumn731 As System.Data.DataColumn
    Friend WithEvents DataColumn732 As System.Data.DataColumn
    Friend WithEvents DataColumn733 As System.Data.DataColumn
    Friend WithEvents DataColumn734 As System.Data.DataColumn
    Friend WithEvents DataColumn735 As System.Data.DataColumn
    Friend WithEvents DataColumn736 As System.Data.DataColumn
    Friend WithEvents DataColumn737 As System.Data.DataColumn
    ''' <summary>
    ''' Column names must be unique within one table's Columns collection. Adding two of these
    ''' columns with the same ColumnName throws DuplicateNameException, so renaming one needs a
    ''' check against the others in that table.
    ''' </summary>
    Friend WithEvents DataColumn738 As System.Data.DataColumn
    Friend WithEvents DataColumn739 As System.Data.DataColumn
    Friend WithEvents DataColumn740 As System.Data.DataColumn
    Friend WithEvents DataColumn741 As System.Data.DataColumn
    Friend WithEvents DataColumn742 As System.Data.DataColumn
    Friend WithEvents DataColumn743 As System.Data.DataColumn
    Friend WithEvents DataColumn744 As System.Data.DataColumn
    Friend WithEvents DataColumn745 As System.Data.DataColumn
    Friend WithEvents DataColumn746 As System.Data.DataColumn
    Friend WithEvents DataColumn747 As System.Data.DataColumn
    Friend WithEvents DataColumn748 As System.Data.DataColumn
    ''' <summary>
    ''' All parts of a partial class compile into the same Main_2013_Form type. Renaming or removing
    ''' any field here breaks every line in the other parts that names it, including Handles clauses
    ''' bound to it.
    ''' </summary>
    Friend WithEvents DataColumn749 As System.Data.DataColumn

End Class
