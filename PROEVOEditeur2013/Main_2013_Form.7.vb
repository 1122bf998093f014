Imports Microsoft.VisualBasic.CompilerServices


Imports System.Data

Partial Public Class Main_2013_Form
    Inherits PESLib.Player.FormExtended
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' The designer regenerates this region when the form is saved in it, so hand edits here may be
    ''' overwritten. Rename or remove these fields through the designer.
    ''' </summary>
    Friend WithEvents DataColumn526 As System.Data.DataColumn
    ''' <summary>
    ''' Each of these fields holds only a reference. It stays Nothing until something assigns a
    ''' DataColumn to it, so using one before that raises a NullReferenceException.
    ''' </summary>
    Friend WithEvents DataColumn527 As System.Data.DataColumn
    Friend WithEvents DataColumn528 As System.Data.DataColumn
    Friend WithEvents DataColumn529 As System.Data.DataColumn
    Friend WithEvents DataColumn530 As System.Data.DataColumn
    Friend WithEvents DataColumn531 As System.Data.DataColumn
    Friend WithEvents DataColumn532 As System.Data.DataColumn
    Friend WithEvents DataColumn533 As System.Data.DataColumn
    Friend WithEvents DataColumn534 As System.Data.DataColumn
    Friend WithEvents DataColumn535 As System.Data.DataColumn
    Friend WithEvents DataColumn536 As System.Data.DataColumn
    Friend WithEvents DataColumn537 As System.Data.DataColumn
    Friend WithEvents DataColumn538 As System.Data.DataColumn
    Friend WithEvents DataColumn539 As System.Data.DataColumn
    Friend WithEvents DataColumn540 As System.Data.DataColumn
    ''' <summary>
    ''' Because the field is declared WithEvents, assigning a new DataColumn to it moves any
    ''' Handles-clause handlers from the old instance to the new one. Assigning Nothing detaches
    ''' them.
    ''' </summary>
    Friend WithEvents DataColumn541 As System.Data.DataColumn
    Friend WithEvents DataColumn542 As System.Data.DataColumn
    Friend WithEvents DataColumn543 As System.Data.DataColumn
    Friend WithEvents DataColumn544 As System.Data.DataColumn
    Friend WithEvents DataColumn545 As System.Data.DataColumn
    Friend WithEvents DataColumn546 As System.Data.DataColumn
    Friend WithEvents DataColumn547 As System.Data.DataColumn
    Friend WithEvents DataColumn548 As System.Data.DataColumn
    Friend WithEvents DataColumn549 As System.Data.DataColumn
    Friend WithEvents DataColumn550 As System.Data.DataColumn
    Friend WithEvents DataColumn551 As System.Data.DataColumn
    Friend WithEvents DataColumn552 As System.Data.DataColumn
    Friend WithEvents DataColumn553 As System.Data.DataColumn
    ''' <summary>
    ''' A DataColumn can sit in only one DataTable's Columns collection at a time. Adding it to a
    ''' second table while it still belongs to the first throws an ArgumentException.
    ''' </summary>
    Friend WithEvents DataColumn554 As System.Data.DataColumn
    ''' <summary>
    ''' Placing column fields next to this table does not add them to it. A column belongs to a
    ''' table only once it is added to that table's Columns collection.
    ''' </summary>
    Friend WithEvents TableFormationTmpOF2 As System.Data.DataTable
    ''' <summary>
    ''' Until its DataType is set, a DataColumn holds String values. Sorting or comparing on such a
    ''' column follows text order, where "10" comes before "9".
    ''' </summary>
    Friend WithEvents DataColumn555 As System.Data.DataColumn
    Friend WithEvents DataColumn556 As System.Data.DataColumn
    Friend WithEvents DataColumn557 As System.Data.DataColumn
    Friend WithEvents DataColumn558 As System.Data.DataColumn
    Friend WithEvents DataColumn559 As System.Data.DataColumn
    Friend WithEvents DataColumn560 As System.Data.DataColumn
    Friend WithEvents DataColumn561 As System.Data.DataColumn
    Friend WithEvents DataColumn562 As System.Data.DataColumn
    Friend WithEvents DataColumn563 As System.Data.DataColumn
    Friend WithEvents DataColumn564 As System.Data.DataColumn
    Friend WithEvents DataColumn565 As System.Data.DataColumn
    Friend WithEvents DataColumn566 As System.Data.DataColumn
    Friend WithEvents DataColumn567 As System.Data.DataColumn
    ''' <summary>
    ''' A field name and the column's ColumnName are separate, and the field name is never checked
    ''' against any table. Within one table, adding a second column with a ColumnName already in use
    ''' throws a DuplicateNameException.
    ''' </summary>
    Friend WithEvents DataColumn568 As System.Data.DataColumn
    Friend WithEvents DataColumn569 As System.Data.DataColumn
    Friend WithEvents DataColumn570 As System.Data.DataColumn
    Friend WithEvents DataColumn571 As System.Data.DataColumn
    Friend WithEvents DataColumn572 As System.Data.DataColumn
    Friend WithEvents DataColumn573 As System.Data.DataColumn
    Friend WithEvents DataColumn574 As System.Data.DataColumn
    Friend WithEvents DataColumn575 As System.Data.DataColumn
    Friend WithEvents DataColumn576 As System.Data.DataColumn
    Friend WithEvents DataColumn577 As System.Data.DataColumn
    Friend WithEvents DataColumn578 As System.Data.DataColumn
    Friend WithEvents DataColumn579 As System.Data.DataColumn
    Friend WithEvents DataColumn580 As System.Data.DataColumn
    ''' <summary>
    ''' Friend access lets any code in the same assembly read or replace these fields, not only this
    ''' form.
    ''' </summary>
    Friend WithEvents DataColumn581 As System.Data.DataColumn
    Friend WithEvents DataColumn582 As System.Data.DataColumn
    Friend WithEvents DataColumn583 As System.Data.DataColumn
    Friend WithEvents DataColumn584 As System.Data.DataColumn
    Friend WithEvents DataColumn585 As System.Data.DataColumn
    Friend WithEvents DataColumn586 As System.Data.DataColumn
    Friend WithEvents DataColumn587 As System.Data.DataColumn
    Friend WithEvents DataColumn588 As System.Data.DataColumn
    Friend WithEvents DataColumn589 As System.Data.DataColumn
    Friend WithEvents DataColumn590 As System.Data.DataColumn
    Friend WithEvents DataColumn591 As System.Data.DataColumn
    Friend WithEvents DataColumn592 As System.Data.DataColumn
    Friend WithEvents DataColumn593 As System.Data.DataColumn
    Friend WithEvents DataColumn594 As System.Data.DataColumn
    Friend WithEvents DataColumn595 As System.Data.DataColumn
    Friend WithEvents DataColumn596 As System.Data.DataColumn
    Friend WithEvents DataColumn597 As System.Data.DataColumn
    Friend WithEvents DataColumn598 As System.Data.DataColumn
    ''' <summary>
    ''' Once a column is removed from its table's Columns collection, its Table property returns
    ''' Nothing, and the column may then be added to another table.
    ''' </summary>
    Friend WithEvents DataColumn599 As System.Data.DataColumn
    ''' <summary>
    ''' This is a separate DataTable from TableFormationTmpOF2. Rows and columns in one are not
    ''' shared with the other.
    ''' </summary>
    Friend WithEvents TableFormationListPlayerOF2 As System.Data.DataTable
    ''' <summary>
    ''' When a column is added to a table that already has rows, those rows take the column's
    ''' DefaultValue for it, which is DBNull unless set otherwise.
    ''' </summary>
    Friend WithEvents DataColumn600 As System.Data.DataColumn
    ''' <summary>
    ''' Setting Unique to True on a column that belongs to a table adds a UniqueConstraint to that
    ''' table. It fails if existing rows already repeat a value in that column.
    ''' </summary>
    Friend WithEvents DataColumn601 As System.Data.DataColumn
#End Region

End Class
