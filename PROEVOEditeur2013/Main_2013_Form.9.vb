Imports CrucialTech.WindowsForms.ToolStripMultiColumn
Imports PES2013Lib
Imports ListViewEx
Imports System.Drawing.Imaging

Partial Public Class Main_2013_Form
    Inherits PESLib.Player.FormExtended
    ''' <summary>
    ''' Declared WithEvents, so assigning a new DataColumn to one of these fields moves any
    ''' Handles-clause handlers from the old column to the new one. Assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents DataColumn1324 As System.Data.DataColumn
    ''' <summary>
    ''' Each of these fields is declared without As New, so it holds Nothing until something assigns
    ''' it. Reading a member such as ColumnName before that raises a NullReferenceException.
    ''' </summary>
    Friend WithEvents DataColumn1325 As System.Data.DataColumn
    Friend WithEvents DataColumn1326 As System.Data.DataColumn
    Friend WithEvents DataColumn1327 As System.Data.DataColumn
    Friend WithEvents DataColumn1328 As System.Data.DataColumn
    Friend WithEvents DataColumn1329 As System.Data.DataColumn
    Friend WithEvents DataColumn1330 As System.Data.DataColumn
    ''' <summary>
    ''' Friend access lets any code in the same assembly read or replace these columns. Code in
    ''' other assemblies cannot reach them.
    ''' </summary>
    Friend WithEvents DataColumn1331 As System.Data.DataColumn
    Friend WithEvents DataColumn1332 As System.Data.DataColumn
    Friend WithEvents DataColumn1333 As System.Data.DataColumn
    Friend WithEvents DataColumn1334 As System.Data.DataColumn
    Friend WithEvents DataColumn1335 As System.Data.DataColumn
    Friend WithEvents DataColumn1336 As System.Data.DataColumn
    Friend WithEvents DataColumn1337 As System.Data.DataColumn
    Friend WithEvents DataColumn1338 As System.Data.DataColumn
    Friend WithEvents DataColumn1339 As System.Data.DataColumn
    Friend WithEvents DataColumn1340 As System.Data.DataColumn
    ''' <summary>
    ''' A DataColumn can belong to only one DataTable at a time. A column held here must be removed
    ''' from its current table's Columns collection before it can be added to another, or
    ''' Columns.Add throws an ArgumentException.
    ''' </summary>
    Friend WithEvents DataColumn1341 As System.Data.DataColumn
    Friend WithEvents DataColumn1342 As System.Data.DataColumn
    Friend WithEvents DataColumn1343 As System.Data.DataColumn
    Friend WithEvents DataColumn1344 As System.Data.DataColumn
    Friend WithEvents DataColumn1345 As System.Data.DataColumn
    Friend WithEvents DataColumn1346 As System.Data.DataColumn
    Friend WithEvents DataColumn1347 As System.Data.DataColumn
    Friend WithEvents DataColumn1348 As System.Data.DataColumn
    Friend WithEvents DataColumn1349 As System.Data.DataColumn
    Friend WithEvents DataColumn1350 As System.Data.DataColumn
    ''' <summary>
    ''' Column names must be unique within one table. Adding a column whose ColumnName is already in
    ''' that table throws a DuplicateNameException, so two of these columns cannot share a name in
    ''' the same table.
    ''' </summary>
    Friend WithEvents DataColumn1351 As System.Data.DataColumn
    Friend WithEvents DataColumn1352 As System.Data.DataColumn
    Friend WithEvents DataColumn1353 As System.Data.DataColumn
    Friend WithEvents DataColumn1354 As System.Data.DataColumn
    Friend WithEvents DataColumn1355 As System.Data.DataColumn
    Friend WithEvents DataColumn1356 As System.Data.DataColumn
    Friend WithEvents DataColumn1357 As System.Data.DataColumn
    Friend WithEvents DataColumn1358 As System.Data.DataColumn
    Friend WithEvents DataColumn1359 As System.Data.DataColumn
    Friend WithEvents DataColumn1360 As System.Data.DataColumn
    ''' <summary>
    ''' Setting one of these fields to Nothing only clears the reference and its handler bindings.
    ''' The column stays in whatever table holds it and is not disposed.
    ''' </summary>
    Friend WithEvents DataColumn1361 As System.Data.DataColumn
    Friend WithEvents DataColumn1362 As System.Data.DataColumn
    Friend WithEvents DataColumn1363 As System.Data.DataColumn
    Friend WithEvents DataColumn1364 As System.Data.DataColumn
    Friend WithEvents DataColumn1365 As System.Data.DataColumn
    Friend WithEvents DataColumn1366 As System.Data.DataColumn
    Friend WithEvents DataColumn1367 As System.Data.DataColumn
    Friend WithEvents DataColumn1368 As System.Data.DataColumn
    Friend WithEvents DataColumn1369 As System.Data.DataColumn
    Friend WithEvents DataColumn1370 As System.Data.DataColumn
    ''' <summary>
    ''' Replacing a field with a new column does not update any table or binding that still holds
    ''' the old instance. Code that reads through this field and code that reads through the table
    ''' can then see different columns.
    ''' </summary>
    Friend WithEvents DataColumn1371 As System.Data.DataColumn
    Friend WithEvents DataColumn1372 As System.Data.DataColumn
    Friend WithEvents DataColumn1373 As System.Data.DataColumn
    Friend WithEvents DataColumn1374 As System.Data.DataColumn
    Friend WithEvents DataColumn1375 As System.Data.DataColumn
    Friend WithEvents DataColumn1376 As System.Data.DataColumn
    Friend WithEvents DataColumn1377 As System.Data.DataColumn
    Friend WithEvents DataColumn1378 As System.Data.DataColumn
    Friend WithEvents DataColumn1379 As System.Data.DataColumn
    Friend WithEvents DataColumn1380 As System.Data.DataColumn
    Friend WithEvents DataColumn1381 As System.Data.DataColumn
    ''' <summary>
    ''' The run from 1324 through 1382 is unbroken, 1382 minus 1324 plus 1 giving 59 fields. The
    ''' next field jumps to 1391, so numbers 1383 to 1390 have no field here.
    ''' </summary>
    Friend WithEvents DataColumn1382 As System.Data.DataColumn
    ''' <summary>
    ''' The numbering in these names is not contiguous. Refer to each column by its own field rather
    ''' than by building a name from a counter.
    ''' </summary>
    Friend WithEvents DataColumn1391 As System.Data.DataColumn
    ''' <summary>
    ''' After 1391 the numbering skips 1392 and 1393, then runs unbroken from 1394 through 1410,
    ''' which is 17 fields.
    ''' </summary>
    Friend WithEvents DataColumn1394 As System.Data.DataColumn
    Friend WithEvents DataColumn1395 As System.Data.DataColumn
    Friend WithEvents DataColumn1396 As System.Data.DataColumn
    Friend WithEvents DataColumn1397 As System.Data.DataColumn
    Friend WithEvents DataColumn1398 As System.Data.DataColumn
    Friend WithEvents DataColumn1399 As System.Data.DataColumn
    Friend WithEvents DataColumn1400 As System.Data.DataColumn
    Friend WithEvents DataColumn1401 As System.Data.DataColumn
    Friend WithEvents DataColumn1402 As System.Data.DataColumn
    Friend WithEvents DataColumn1403 As System.Data.DataColumn
    Friend WithEvents DataColumn1404 As System.Data.DataColumn
    Friend WithEvents DataColumn1405 As System.Data.DataColumn
    Friend WithEvents DataColumn1406 As System.Data.DataColumn
    Friend WithEvents DataColumn1407 As System.Data.DataColumn
    Friend WithEvents DataColumn1408 As System.Data.DataColumn
    Friend WithEvents DataColumn1409 As System.Data.DataColumn
    ''' <summary>
    ''' Every field in this class is typed as System.Data.DataColumn. Code that loops over them must
    ''' list the fields by name, because no collection here groups them.
    ''' </summary>
    Friend WithEvents DataColumn1410 As System.Data.DataColumn
End Class
