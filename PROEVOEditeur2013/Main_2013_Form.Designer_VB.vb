Partial Class Main_2013_Form
    Inherits PESLib.Player.FormExtended

    ''' <summary>
    ''' WithEvents lets methods subscribe to a column's events with a Handles clause. Dropping
    ''' WithEvents from a field stops any such handler from compiling. The order of these
    ''' declarations has no effect on a table's column order, which follows the order the columns
    ''' are added.
    ''' </summary>
    Friend WithEvents DataColumn4971 As System.Data.DataColumn
    ''' <summary>
    ''' Each of these fields holds Nothing until a DataColumn is assigned to it, so reading a member
    ''' such as ColumnName or DataType through a field before then throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents DataColumn4972 As System.Data.DataColumn
    Friend WithEvents DataColumn4973 As System.Data.DataColumn
    Friend WithEvents DataColumn4974 As System.Data.DataColumn
    Friend WithEvents DataColumn4975 As System.Data.DataColumn
    Friend WithEvents DataColumn4976 As System.Data.DataColumn
    Friend WithEvents DataColumn4977 As System.Data.DataColumn
    Friend WithEvents DataColumn4978 As System.Data.DataColumn
    Friend WithEvents DataColumn4979 As System.Data.DataColumn
    Friend WithEvents DataColumn4980 As System.Data.DataColumn
    Friend WithEvents DataColumn4981 As System.Data.DataColumn
    Friend WithEvents DataColumn4982 As System.Data.DataColumn
    Friend WithEvents DataColumn4983 As System.Data.DataColumn
    ''' <summary>
    ''' Because the field is declared WithEvents, assigning a different DataColumn to it detaches
    ''' every Handles-bound handler from the column it held before and attaches them to the new one.
    ''' Handlers therefore follow the field, not any column object it once held.
    ''' </summary>
    Friend WithEvents DataColumn4984 As System.Data.DataColumn
    Friend WithEvents DataColumn4985 As System.Data.DataColumn
    Friend WithEvents DataColumn4986 As System.Data.DataColumn
    Friend WithEvents DataColumn4987 As System.Data.DataColumn
    Friend WithEvents DataColumn4988 As System.Data.DataColumn
    Friend WithEvents DataColumn4989 As System.Data.DataColumn
    Friend WithEvents DataColumn4990 As System.Data.DataColumn
    Friend WithEvents DataColumn4991 As System.Data.DataColumn
    Friend WithEvents DataColumn4992 As System.Data.DataColumn
    Friend WithEvents DataColumn4993 As System.Data.DataColumn
    Friend WithEvents DataColumn4994 As System.Data.DataColumn
    Friend WithEvents DataColumn4995 As System.Data.DataColumn
    ''' <summary>
    ''' A DataColumn's name, data type and other settings live on the object itself, not in this
    ''' declaration. The field name does not have to match the column's ColumnName, so code that
    ''' looks a column up by name inside a table cannot rely on these identifiers.
    ''' </summary>
    Friend WithEvents DataColumn4996 As System.Data.DataColumn
    ''' <summary>
    ''' Public, unlike the Friend fields around it, so the players table can be reached from outside
    ''' this assembly. Narrowing it to Friend would break any caller in another assembly.
    ''' </summary>
    Public WithEvents Table_Players_2013_OF2 As System.Data.DataTable
    ''' <summary>
    ''' Numbering carries on at 4997 after the table field, but these 50 columns are declared just
    ''' like the 26 above it. Nothing here ties either group to Table_Players_2013_OF2; a column
    ''' belongs to a table only once it has been added to that table's Columns collection.
    ''' </summary>
    Friend WithEvents DataColumn4997 As System.Data.DataColumn
    Friend WithEvents DataColumn4998 As System.Data.DataColumn
    Friend WithEvents DataColumn4999 As System.Data.DataColumn
    Friend WithEvents DataColumn5000 As System.Data.DataColumn
    Friend WithEvents DataColumn5001 As System.Data.DataColumn
    Friend WithEvents DataColumn5002 As System.Data.DataColumn
    Friend WithEvents DataColumn5003 As System.Data.DataColumn
    Friend WithEvents DataColumn5004 As System.Data.DataColumn
    Friend WithEvents DataColumn5005 As System.Data.DataColumn
    Friend WithEvents DataColumn5006 As System.Data.DataColumn
    Friend WithEvents DataColumn5007 As System.Data.DataColumn
    Friend WithEvents DataColumn5008 As System.Data.DataColumn
    Friend WithEvents DataColumn5009 As System.Data.DataColumn
    Friend WithEvents DataColumn5010 As System.Data.DataColumn
    Friend WithEvents DataColumn5011 As System.Data.DataColumn
    Friend WithEvents DataColumn5012 As System.Data.DataColumn
    Friend WithEvents DataColumn5013 As System.Data.DataColumn
    Friend WithEvents DataColumn5014 As System.Data.DataColumn
    ''' <summary>
    ''' Friend access lets any code in this assembly read or replace these fields directly, but code
    ''' in other assemblies cannot see them, unlike the public table field.
    ''' </summary>
    Friend WithEvents DataColumn5015 As System.Data.DataColumn
    Friend WithEvents DataColumn5016 As System.Data.DataColumn
    Friend WithEvents DataColumn5017 As System.Data.DataColumn
    Friend WithEvents DataColumn5018 As System.Data.DataColumn
    Friend WithEvents DataColumn5019 As System.Data.DataColumn
    Friend WithEvents DataColumn5020 As System.Data.DataColumn
    Friend WithEvents DataColumn5021 As System.Data.DataColumn
    Friend WithEvents DataColumn5022 As System.Data.DataColumn
    Friend WithEvents DataColumn5023 As System.Data.DataColumn
    Friend WithEvents DataColumn5024 As System.Data.DataColumn
    Friend WithEvents DataColumn5025 As System.Data.DataColumn
    Friend WithEvents DataColumn5026 As System.Data.DataColumn
    Friend WithEvents DataColumn5027 As System.Data.DataColumn
    Friend WithEvents DataColumn5028 As System.Data.DataColumn
    Friend WithEvents DataColumn5029 As System.Data.DataColumn
    ''' <summary>
    ''' The members of every part of a Partial Class are merged into one class when it is compiled.
    ''' Renaming a field means changing every reference to it in all parts, and declaring the same
    ''' name in two parts does not compile.
    ''' </summary>
    Friend WithEvents DataColumn5030 As System.Data.DataColumn
    Friend WithEvents DataColumn5031 As System.Data.DataColumn
    Friend WithEvents DataColumn5032 As System.Data.DataColumn
    Friend WithEvents DataColumn5033 As System.Data.DataColumn
    Friend WithEvents DataColumn5034 As System.Data.DataColumn
    Friend WithEvents DataColumn5035 As System.Data.DataColumn
    Friend WithEvents DataColumn5036 As System.Data.DataColumn
    Friend WithEvents DataColumn5037 As System.Data.DataColumn
    Friend WithEvents DataColumn5038 As System.Data.DataColumn
    Friend WithEvents DataColumn5039 As System.Data.DataColumn
    Friend WithEvents DataColumn5040 As System.Data.DataColumn
    Friend WithEvents DataColumn5041 As System.Data.DataColumn
    Friend WithEvents DataColumn5042 As System.Data.DataColumn
    Friend WithEvents DataColumn5043 As System.Data.DataColumn
    Friend WithEvents DataColumn5044 As System.Data.DataColumn
    Friend WithEvents DataColumn5045 As System.Data.DataColumn
    ''' <summary>
    ''' This is the last field in this part. A new column field can go here or in any other part of
    ''' Main_2013_Form with the same effect, as long as its name is not used anywhere else in the
    ''' class.
    ''' </summary>
    Friend WithEvents DataColumn5046 As System.Data.DataColumn
End Class
