' Declares, for the Main_2013_Form class that derives from PESLib.Player.FormExtended, a long run
' of ADO.NET DataColumn fields and two DataTable fields, TableFormationTMPImport_OF2 and
' DataTable15. No field is assigned here, so each one holds Nothing until an object is assigned to
' it, and reading a member of one before then raises a NullReferenceException. Every field is
' Friend WithEvents, so code anywhere in the same assembly can reach them, and a method of this
' class can bind to their events with a Handles clause.
Imports PES2013Lib.File_Formation
Imports PES2013Lib.File_Formation_Part2

Imports PES2013Lib.Transfert_Player_Pack
Imports PESEdit
Imports PESFaceLib
Imports PESPlayerPackLib
Imports System.Security.Cryptography
Imports PESFaceLib.OF
Imports LibOF
Imports PESPESEditDatabase
Imports PESInfo.DataBase

Imports PES2009Lib
Imports PES2010Lib
Imports PES2011Lib
Imports PES2012Lib
Imports PES2013Lib
Imports PES2013Lib.BDD.Master
Imports PES2013Lib.BDD.Slave
Imports LibOF.Base


Partial Public Class Main_2013_Form
    Inherits PESLib.Player.FormExtended

    ''' <summary>
    ''' WithEvents turns each field into a property wrapper. Assigning a new column to the field
    ''' detaches any Handles-bound handlers from the old object and attaches them to the new one.
    ''' Assigning Nothing leaves no handler attached.
    ''' </summary>
    Friend WithEvents DataColumn1489 As System.Data.DataColumn
    Friend WithEvents DataColumn1490 As System.Data.DataColumn
    Friend WithEvents DataColumn1491 As System.Data.DataColumn
    Friend WithEvents DataColumn1492 As System.Data.DataColumn
    ''' <summary>
    ''' Declaring this table next to the column fields does not link them to it. A column belongs to
    ''' a table only once it is added to that table's Columns collection, so its position in this
    ''' list decides nothing.
    ''' </summary>
    Friend WithEvents TableFormationTMPImport_OF2 As System.Data.DataTable
    Friend WithEvents DataColumn1493 As System.Data.DataColumn
    Friend WithEvents DataColumn1494 As System.Data.DataColumn
    Friend WithEvents DataColumn1495 As System.Data.DataColumn
    Friend WithEvents DataColumn1496 As System.Data.DataColumn
    Friend WithEvents DataColumn1497 As System.Data.DataColumn
    Friend WithEvents DataColumn1498 As System.Data.DataColumn
    Friend WithEvents DataColumn1499 As System.Data.DataColumn
    Friend WithEvents DataColumn1500 As System.Data.DataColumn
    Friend WithEvents DataColumn1501 As System.Data.DataColumn
    Friend WithEvents DataColumn1502 As System.Data.DataColumn
    Friend WithEvents DataColumn1503 As System.Data.DataColumn
    Friend WithEvents DataColumn1504 As System.Data.DataColumn
    Friend WithEvents DataColumn1505 As System.Data.DataColumn
    Friend WithEvents DataColumn1506 As System.Data.DataColumn
    Friend WithEvents DataColumn1507 As System.Data.DataColumn
    Friend WithEvents DataColumn1508 As System.Data.DataColumn
    Friend WithEvents DataColumn1509 As System.Data.DataColumn
    Friend WithEvents DataColumn1510 As System.Data.DataColumn
    Friend WithEvents DataColumn1511 As System.Data.DataColumn
    Friend WithEvents DataColumn1512 As System.Data.DataColumn
    Friend WithEvents DataColumn1513 As System.Data.DataColumn
    Friend WithEvents DataColumn1514 As System.Data.DataColumn
    Friend WithEvents DataColumn1515 As System.Data.DataColumn
    Friend WithEvents DataColumn1516 As System.Data.DataColumn
    Friend WithEvents DataColumn1517 As System.Data.DataColumn
    Friend WithEvents DataColumn1518 As System.Data.DataColumn
    Friend WithEvents DataColumn1519 As System.Data.DataColumn
    Friend WithEvents DataColumn1520 As System.Data.DataColumn
    Friend WithEvents DataColumn1521 As System.Data.DataColumn
    Friend WithEvents DataColumn1522 As System.Data.DataColumn
    Friend WithEvents DataColumn1523 As System.Data.DataColumn
    Friend WithEvents DataColumn1524 As System.Data.DataColumn
    Friend WithEvents DataColumn1525 As System.Data.DataColumn
    Friend WithEvents DataColumn1526 As System.Data.DataColumn
    Friend WithEvents DataColumn1527 As System.Data.DataColumn
    Friend WithEvents DataColumn1528 As System.Data.DataColumn
    Friend WithEvents DataColumn1529 As System.Data.DataColumn
    Friend WithEvents DataColumn1530 As System.Data.DataColumn
    Friend WithEvents DataColumn1531 As System.Data.DataColumn
    Friend WithEvents DataColumn1532 As System.Data.DataColumn
    Friend WithEvents DataColumn1533 As System.Data.DataColumn
    Friend WithEvents DataColumn1534 As System.Data.DataColumn
    Friend WithEvents DataColumn1535 As System.Data.DataColumn
    Friend WithEvents DataColumn1536 As System.Data.DataColumn
    Friend WithEvents DataColumn1537 As System.Data.DataColumn
    Friend WithEvents DataColumn1538 As System.Data.DataColumn
    Friend WithEvents DataColumn1539 As System.Data.DataColumn
    Friend WithEvents DataColumn1540 As System.Data.DataColumn
    Friend WithEvents DataColumn1541 As System.Data.DataColumn
    Friend WithEvents DataColumn1542 As System.Data.DataColumn
    Friend WithEvents DataColumn1543 As System.Data.DataColumn
    Friend WithEvents DataColumn1544 As System.Data.DataColumn
    Friend WithEvents DataColumn1545 As System.Data.DataColumn
    Friend WithEvents DataColumn1546 As System.Data.DataColumn
    Friend WithEvents DataColumn1547 As System.Data.DataColumn
    Friend WithEvents DataColumn1548 As System.Data.DataColumn
    Friend WithEvents DataColumn1549 As System.Data.DataColumn
    Friend WithEvents DataColumn1550 As System.Data.DataColumn
    Friend WithEvents DataColumn1551 As System.Data.DataColumn
    Friend WithEvents DataColumn1552 As System.Data.DataColumn
    ''' <summary>
    ''' DataTable15 follows the same rules as the other table: it is Nothing until assigned. A
    ''' DataColumn can sit in only one table's Columns collection at a time, so adding a column that
    ''' already belongs to TableFormationTMPImport_OF2 to this table throws an ArgumentException.
    ''' </summary>
    Friend WithEvents DataTable15 As System.Data.DataTable
    Friend WithEvents DataColumn1553 As System.Data.DataColumn
    Friend WithEvents DataColumn1554 As System.Data.DataColumn
    Friend WithEvents DataColumn1555 As System.Data.DataColumn
    Friend WithEvents DataColumn1556 As System.Data.DataColumn
    Friend WithEvents DataColumn1557 As System.Data.DataColumn
    Friend WithEvents DataColumn1558 As System.Data.DataColumn
    Friend WithEvents DataColumn1559 As System.Data.DataColumn
    Friend WithEvents DataColumn1560 As System.Data.DataColumn
    Friend WithEvents DataColumn1561 As System.Data.DataColumn
    Friend WithEvents DataColumn1562 As System.Data.DataColumn
    ''' <summary>
    ''' This is the last field of the file. Any further column that a Handles clause must refer to
    ''' needs the same Friend WithEvents form, because Handles only accepts WithEvents fields.
    ''' </summary>
    Friend WithEvents DataColumn1563 As System.Data.DataColumn
End Class
