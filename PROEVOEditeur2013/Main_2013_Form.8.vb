' Declares a share of Main_2013_Form's component fields: data columns, menu items, a separator, a
' data table and a background worker. Because the class is Partial, these fields merge at compile
' time with the members declared in the class's other files. Being Friend, they are reachable from
' any code in the same assembly. Each is declared WithEvents, so any method of the class can
' subscribe to its events with a Handles clause.
Imports PES2013Lib
Imports Microsoft.Win32
Imports System.IO.Ports
Imports System.Resources
Imports System.Windows.Forms.Keys
Imports System.ComponentModel
Imports System.Data.OleDb
Imports checksum.CRC
Imports Be.Windows.Forms

Partial Public Class Main_2013_Form
    Inherits PESLib.Player.FormExtended


    ''' <summary>
    ''' Declaring a column field does not attach it to a table. A DataColumn belongs to a DataTable
    ''' only once it is added to that table's Columns collection, and its position there follows the
    ''' order of adding. The out-of-sequence numbering in these declarations (1016 after 1019, 1059
    ''' and 1060 before 1053) therefore has no effect on column layout.
    ''' </summary>
    Friend WithEvents DataColumn1013 As System.Data.DataColumn
    Friend WithEvents DataColumn1014 As System.Data.DataColumn
    Friend WithEvents DataColumn1015 As System.Data.DataColumn
    Friend WithEvents DataColumn1017 As System.Data.DataColumn
    Friend WithEvents DataColumn1018 As System.Data.DataColumn
    Friend WithEvents DataColumn1019 As System.Data.DataColumn
    Friend WithEvents DataColumn1016 As System.Data.DataColumn
    Friend WithEvents DataColumn1020 As System.Data.DataColumn
    Friend WithEvents DataColumn1021 As System.Data.DataColumn
    Friend WithEvents DataColumn1022 As System.Data.DataColumn
    Friend WithEvents DataColumn1023 As System.Data.DataColumn
    Friend WithEvents DataColumn1024 As System.Data.DataColumn
    Friend WithEvents DataColumn1025 As System.Data.DataColumn
    Friend WithEvents DataColumn1026 As System.Data.DataColumn
    Friend WithEvents DataColumn1027 As System.Data.DataColumn
    Friend WithEvents DataColumn1028 As System.Data.DataColumn
    Friend WithEvents DataColumn1029 As System.Data.DataColumn
    Friend WithEvents DataColumn1030 As System.Data.DataColumn
    Friend WithEvents DataColumn1031 As System.Data.DataColumn
    Friend WithEvents DataColumn1032 As System.Data.DataColumn
    Friend WithEvents DataColumn1033 As System.Data.DataColumn
    Friend WithEvents DataColumn1034 As System.Data.DataColumn
    Friend WithEvents DataColumn1035 As System.Data.DataColumn
    Friend WithEvents DataColumn1036 As System.Data.DataColumn
    Friend WithEvents DataColumn1037 As System.Data.DataColumn
    Friend WithEvents DataColumn1038 As System.Data.DataColumn
    Friend WithEvents DataColumn1039 As System.Data.DataColumn
    Friend WithEvents DataColumn1040 As System.Data.DataColumn
    Friend WithEvents DataColumn1041 As System.Data.DataColumn
    Friend WithEvents DataColumn1042 As System.Data.DataColumn
    Friend WithEvents DataColumn1043 As System.Data.DataColumn
    Friend WithEvents DataColumn1044 As System.Data.DataColumn
    Friend WithEvents DataColumn1045 As System.Data.DataColumn
    Friend WithEvents DataColumn1046 As System.Data.DataColumn
    Friend WithEvents DataColumn1047 As System.Data.DataColumn
    Friend WithEvents DataColumn1048 As System.Data.DataColumn
    ''' <summary>
    ''' Assigning a new object to a WithEvents field such as these menu items unhooks every
    ''' Handles-bound handler from the old object and hooks it to the new one. Replacing the
    ''' instance therefore keeps its click handling working without re-subscribing by hand.
    ''' </summary>
    Friend WithEvents ChangeOFToVersionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DataColumn1049 As System.Data.DataColumn
    Friend WithEvents DataColumn1050 As System.Data.DataColumn
    Friend WithEvents DataColumn1051 As System.Data.DataColumn
    Friend WithEvents DataColumn1052 As System.Data.DataColumn
    Friend WithEvents DataColumn1059 As System.Data.DataColumn
    Friend WithEvents DataColumn1060 As System.Data.DataColumn
    Friend WithEvents DataColumn1053 As System.Data.DataColumn
    ''' <summary>
    ''' As a WithEvents DataTable, this field lets methods of the class handle table events such as
    ''' RowChanged or ColumnChanged through Handles clauses. Its columns are whichever DataColumn
    ''' objects are added to its Columns collection.
    ''' </summary>
    Friend WithEvents tableFMtoPES As System.Data.DataTable
    Friend WithEvents DataColumn1054 As System.Data.DataColumn
    Friend WithEvents DataColumn1055 As System.Data.DataColumn
    Friend WithEvents DataColumn1056 As System.Data.DataColumn
    Friend WithEvents DataColumn1057 As System.Data.DataColumn
    Friend WithEvents DataColumn1058 As System.Data.DataColumn
    Friend WithEvents DataColumn1061 As System.Data.DataColumn
    Friend WithEvents DataColumn1062 As System.Data.DataColumn
    Friend WithEvents DataColumn1063 As System.Data.DataColumn
    Friend WithEvents DataColumn1064 As System.Data.DataColumn
    Friend WithEvents DataColumn1065 As System.Data.DataColumn
    Friend WithEvents DataColumn1066 As System.Data.DataColumn
    Friend WithEvents DataColumn1067 As System.Data.DataColumn
    Friend WithEvents DataColumn1068 As System.Data.DataColumn
    Friend WithEvents DataColumn1069 As System.Data.DataColumn
    Friend WithEvents DataColumn1070 As System.Data.DataColumn
    Friend WithEvents DataColumn1071 As System.Data.DataColumn
    Friend WithEvents DataColumn1072 As System.Data.DataColumn
    Friend WithEvents DataColumn1073 As System.Data.DataColumn
    Friend WithEvents DataColumn1074 As System.Data.DataColumn
    Friend WithEvents DataColumn1075 As System.Data.DataColumn
    Friend WithEvents DataColumn1076 As System.Data.DataColumn
    Friend WithEvents DataColumn1077 As System.Data.DataColumn
    ''' <summary>
    ''' The worker's DoWork event runs on a thread-pool thread, so a DoWork handler must not touch
    ''' form controls directly. ProgressChanged and RunWorkerCompleted are raised back on the UI
    ''' thread when RunWorkerAsync is called from that thread, and control updates belong in those
    ''' handlers.
    ''' </summary>
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker

End Class
