' Declares, as one part of the partial form class, references to data columns, data tables and
' menu items, with no logic of their own. Each field is Friend WithEvents, so handler methods in
' any part of the class can bind through Handles clauses, and other code in the same assembly can
' read or replace the fields. Each reference is Nothing until assigned. On every assignment,
' WithEvents unhooks the Handles-bound methods from the old object and hooks them to the new one.
Imports PESLib.Player

Partial Public Class Main_2013_Form
    Inherits FormExtended

#Region "Variables déclaration"

    ''' <summary>
    ''' Declaring a column next to a table here does not put it in that table. A DataColumn belongs
    ''' to whichever DataTable's Columns collection it is added to, and to only one at a time.
    ''' </summary>
    Friend WithEvents DataColumn3340 As DataColumn
    Friend WithEvents DataColumn3341 As DataColumn
    Friend WithEvents DataColumn3342 As DataColumn
    Friend WithEvents DataColumn3343 As DataColumn
    Friend WithEvents DataColumn3344 As DataColumn
    Friend WithEvents DataColumn3345 As DataColumn
    Friend WithEvents DataColumn3346 As DataColumn
    Friend WithEvents DataColumn3347 As DataColumn
    Friend WithEvents DataColumn3348 As DataColumn
    Friend WithEvents DataColumn3349 As DataColumn
    ''' <summary>
    ''' Events such as Click reach Handles-bound methods only through these fields. Replacing an
    ''' item with a new instance keeps those bindings working, but an item that is never assigned
    ''' here gets none.
    ''' </summary>
    Friend WithEvents BaseGameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DLC200AndAfterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenSelectFolderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenWithPresetFolderToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveDatabaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenSelectFolderToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenWithPresetFolderToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveDatabaseToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Assigning another DataTable instance to this field, or to the other DataTable fields below,
    ''' also moves any Handles-bound row or column event handlers to the new instance.
    ''' </summary>
    Friend WithEvents Table_Leagues_DB As DataTable
    Friend WithEvents DataColumn3350 As DataColumn
    Friend WithEvents DataColumn3351 As DataColumn
    Friend WithEvents DataColumn3352 As DataColumn
    Friend WithEvents DataColumn3353 As DataColumn
    Friend WithEvents DataColumn3354 As DataColumn
    Friend WithEvents Table_Nationalities_DB As DataTable
    Friend WithEvents DataColumn3355 As DataColumn
    Friend WithEvents DataColumn3356 As DataColumn
    Friend WithEvents DataColumn3357 As DataColumn
    Friend WithEvents DataColumn3358 As DataColumn
    Friend WithEvents DataColumn3359 As DataColumn
    Friend WithEvents DataColumn3360 As DataColumn
    Friend WithEvents DataColumn3361 As DataColumn
    Friend WithEvents DataColumn3362 As DataColumn
    Friend WithEvents Table_Logos_128 As DataTable
    Friend WithEvents DataColumn3363 As DataColumn
    Friend WithEvents DataColumn3364 As DataColumn
    Friend WithEvents DataColumn3365 As DataColumn
    Friend WithEvents DataColumn3366 As DataColumn
    Friend WithEvents DataColumn3367 As DataColumn
    Friend WithEvents Table_CL_Kits_2013 As DataTable
    Friend WithEvents DataColumn3368 As DataColumn
    Friend WithEvents DataColumn3369 As DataColumn
    Friend WithEvents DataColumn3370 As DataColumn
    Friend WithEvents DataColumn3371 As DataColumn
    Friend WithEvents DataColumn3372 As DataColumn
    Friend WithEvents DataColumn3373 As DataColumn
    Friend WithEvents DataColumn3374 As DataColumn
    Friend WithEvents DataColumn3375 As DataColumn
    ''' <summary>
    ''' The numeric suffixes jump from 3375 to 3382, so they are not a contiguous index, and no
    ''' column position should be computed from them.
    ''' </summary>
    Friend WithEvents DataColumn3382 As DataColumn
    Friend WithEvents DataColumn3383 As DataColumn
    Friend WithEvents DataColumn3384 As DataColumn
    Friend WithEvents DataColumn3385 As DataColumn
    Friend WithEvents DataColumn3386 As DataColumn
    Friend WithEvents DataColumn3387 As DataColumn
    Friend WithEvents DataColumn3388 As DataColumn
    Friend WithEvents DataColumn3389 As DataColumn
    Friend WithEvents DataColumn3390 As DataColumn
    Friend WithEvents DataColumn3391 As DataColumn
    Friend WithEvents DataColumn3392 As DataColumn
    Friend WithEvents DataColumn3393 As DataColumn
    Friend WithEvents DataColumn3394 As DataColumn
    Friend WithEvents DataColumn3395 As DataColumn
    Friend WithEvents DataColumn3396 As DataColumn
    Friend WithEvents DataColumn3397 As DataColumn
    Friend WithEvents DataColumn3398 As DataColumn
    Friend WithEvents DataColumn3399 As DataColumn
    Friend WithEvents DataColumn3400 As DataColumn
    Friend WithEvents DataColumn3401 As DataColumn
    Friend WithEvents DataColumn3402 As DataColumn

#End Region

End Class
