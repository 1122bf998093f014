Imports System.Data
Imports Be.Windows.Forms
Imports PES2013Lib
Imports PROEVOEditeur2013Lib.Library_Form
Imports csv.csv
Imports System.Drawing.Imaging
Imports PES2013Lib.DBO
Imports PES2013Lib.DBC
Imports PES2013Lib.DBL
Imports PES2013Lib.DBT
Imports DevExpress.Utils.Menu
Imports DevExpress.Utils
Imports PES2013Lib.DBCW

Partial Public Class Main_2013_Form
    Inherits PESLib.Player.FormExtended
    ''' <summary>
    ''' Friend makes these fields reachable from any code in this assembly, so renaming or removing
    ''' one means updating every reference to it, not just this class.
    ''' </summary>
    Friend WithEvents DataColumn2923 As System.Data.DataColumn
    ''' <summary>
    ''' Being WithEvents, assigning a new object to this field moves any handlers bound with a
    ''' Handles clause from the old column to the new one, so swapping instances at run time keeps
    ''' those handlers attached.
    ''' </summary>
    Friend WithEvents DataColumn2924 As System.Data.DataColumn

    ''' <summary>
    ''' A DataColumn can sit in only one table's Columns collection at a time; adding it to a second
    ''' table throws ArgumentException until it is removed from the first.
    ''' </summary>
    Friend WithEvents DataColumn2925 As System.Data.DataColumn
    Friend WithEvents DataColumn2926 As System.Data.DataColumn
    Friend WithEvents DataColumn2927 As System.Data.DataColumn
    Friend WithEvents DataColumn2928 As System.Data.DataColumn
    Friend WithEvents DataColumn2929 As System.Data.DataColumn
    Friend WithEvents DataColumn2930 As System.Data.DataColumn
    Friend WithEvents DataColumn2931 As System.Data.DataColumn
    Friend WithEvents DataColumn2932 As System.Data.DataColumn
    Friend WithEvents DataColumn2933 As System.Data.DataColumn
    Friend WithEvents DataColumn2934 As System.Data.DataColumn
    Friend WithEvents DataColumn2935 As System.Data.DataColumn
    Friend WithEvents DataColumn2936 As System.Data.DataColumn
    Friend WithEvents DataColumn2937 As System.Data.DataColumn
    ''' <summary>
    ''' Within one table, adding a column whose ColumnName repeats an existing one throws
    ''' DuplicateNameException, so names must stay unique per table even though these field names
    ''' already differ.
    ''' </summary>
    Friend WithEvents DataColumn2938 As System.Data.DataColumn
    ''' <summary>
    ''' Like every field here, this table is Nothing until an instance is assigned, and reading its
    ''' rows or columns before that throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents TableFormationListPlayer_2012_OF2 As System.Data.DataTable
    ''' <summary>
    ''' Changing a column's DataType after its table holds rows throws ArgumentException, so the
    ''' type has to be set before any rows are loaded.
    ''' </summary>
    Friend WithEvents DataColumn2939 As System.Data.DataColumn
    Friend WithEvents DataColumn2940 As System.Data.DataColumn
    Friend WithEvents DataColumn2941 As System.Data.DataColumn
    Friend WithEvents DataColumn2942 As System.Data.DataColumn
    ''' <summary>
    ''' A DataTable can belong to at most one DataSet, and adding this table to a second DataSet
    ''' throws ArgumentException.
    ''' </summary>
    Friend WithEvents Table_Nationalites_2012_OF2 As System.Data.DataTable
    Friend WithEvents DataColumn2943 As System.Data.DataColumn
    Friend WithEvents DataColumn2944 As System.Data.DataColumn
    Friend WithEvents DataColumn2945 As System.Data.DataColumn
    Friend WithEvents DataColumn2946 As System.Data.DataColumn
    Friend WithEvents DataColumn2947 As System.Data.DataColumn
    Friend WithEvents DataColumn2948 As System.Data.DataColumn
    ''' <summary>
    ''' Removing a column from its table throws ArgumentException while a constraint or relation
    ''' still refers to it, so those must be dropped first.
    ''' </summary>
    Friend WithEvents Table_Chants_2012_OF2 As System.Data.DataTable
    Friend WithEvents DataColumn2949 As System.Data.DataColumn
    Friend WithEvents DataColumn2950 As System.Data.DataColumn
    Friend WithEvents DataColumn2951 As System.Data.DataColumn
    Friend WithEvents DataColumn2952 As System.Data.DataColumn
    Friend WithEvents DataColumn2953 As System.Data.DataColumn
    ''' <summary>
    ''' The declaration order and the numbers in column names do not show which table owns a column.
    ''' A column belongs to whichever table's Columns collection it is added to.
    ''' </summary>
    Friend WithEvents Table_Logos_2012_OF2 As System.Data.DataTable
    ''' <summary>
    ''' Setting Unique to True on a column adds a UniqueConstraint, after which a row that repeats a
    ''' value in that column raises ConstraintException.
    ''' </summary>
    Friend WithEvents DataColumn2954 As System.Data.DataColumn
    Friend WithEvents DataColumn2955 As System.Data.DataColumn
    ''' <summary>
    ''' Setting this field to Nothing detaches its Handles-clause handlers, so events from the table
    ''' it held no longer reach this form.
    ''' </summary>
    Friend WithEvents Table_ID_Teams_2012_OF2 As System.Data.DataTable
    Friend WithEvents DataColumn2961 As System.Data.DataColumn
    Friend WithEvents DataColumn2962 As System.Data.DataColumn
    ''' <summary>
    ''' AllowDBNull defaults to True, so a cell can hold DBNull.Value, and converting such a cell
    ''' with CType to a value type throws InvalidCastException.
    ''' </summary>
    Friend WithEvents Table_Callnames_2012_OF2 As System.Data.DataTable
    Friend WithEvents DataColumn2964 As System.Data.DataColumn
    Friend WithEvents DataColumn2965 As System.Data.DataColumn
    Friend WithEvents DataColumn2966 As System.Data.DataColumn
    Friend WithEvents DataColumn2967 As System.Data.DataColumn
    Friend WithEvents DataColumn2968 As System.Data.DataColumn
    Friend WithEvents DataColumn2969 As System.Data.DataColumn
    Friend WithEvents DataColumn2970 As System.Data.DataColumn
    Friend WithEvents DataColumn2971 As System.Data.DataColumn
    ''' <summary>
    ''' A DataColumn created without a type gets String as its DataType.
    ''' </summary>
    Friend WithEvents Table_Kits_2012_OF2 As System.Data.DataTable
    Friend WithEvents DataColumn3012 As System.Data.DataColumn
    Friend WithEvents DataColumn3013 As System.Data.DataColumn
    Friend WithEvents DataColumn3014 As System.Data.DataColumn
    Friend WithEvents Table_Teams_Manager_2012_OF2 As System.Data.DataTable
    Friend WithEvents DataColumn3015 As System.Data.DataColumn
    Friend WithEvents DataColumn3016 As System.Data.DataColumn
    Friend WithEvents DataColumn3017 As System.Data.DataColumn
    Friend WithEvents DataColumn3018 As System.Data.DataColumn
    Friend WithEvents DataColumn3019 As System.Data.DataColumn
    Friend WithEvents DataColumn3020 As System.Data.DataColumn
    Friend WithEvents DataColumn3021 As System.Data.DataColumn
    ''' <summary>
    ''' Clear on a table removes every row but keeps its columns and constraints, so the schema
    ''' survives a reload.
    ''' </summary>
    Friend WithEvents Table_Teams_Location_2012_OF2 As System.Data.DataTable
    Friend WithEvents DataColumn3022 As System.Data.DataColumn
    Friend WithEvents DataColumn3023 As System.Data.DataColumn
    Friend WithEvents DataColumn3024 As System.Data.DataColumn
    Friend WithEvents DataColumn3025 As System.Data.DataColumn
    Friend WithEvents DataColumn3026 As System.Data.DataColumn
    Friend WithEvents DataColumn3027 As System.Data.DataColumn
    Friend WithEvents DataColumn3028 As System.Data.DataColumn
    Friend WithEvents Table_Teams_DB_Datas_2012_OF2 As System.Data.DataTable
    Friend WithEvents DataColumn3029 As System.Data.DataColumn
    Friend WithEvents DataColumn3030 As System.Data.DataColumn
    Friend WithEvents DataColumn3031 As System.Data.DataColumn
    ''' <summary>
    ''' Copy duplicates a table's structure and rows, while Clone copies only the structure.
    ''' </summary>
    Friend WithEvents Table_Leagues_Structure_2012_OF2 As System.Data.DataTable
    ''' <summary>
    ''' A column's Ordinal gives its position in its table's Columns collection and is -1 while it
    ''' belongs to no table.
    ''' </summary>
    Friend WithEvents DataColumn3032 As System.Data.DataColumn

End Class
