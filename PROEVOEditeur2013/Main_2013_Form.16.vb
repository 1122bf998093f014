Imports PES2013Lib.DataHelper
Imports System.Math
Imports PES2013Lib.InjectHelper
Imports PES2013Lib.TabControlHelper
Imports DevExpress.XtraDataLayout
Imports PROEVOEditeur2013.SpezialLib.Common
Imports PROEVOEditeur2013.SpezialLib.HC2013

Imports PROEVOEditeur2013.SpezialLib.ACLH
Imports PES2013Lib.ConstantsHelper


Partial Public Class Main_2013_Form
    Inherits PESLib.Player.FormExtended
#Region "Teamstats"
    ''' <summary>
    ''' These 77 fields, DataColumn2540 through DataColumn2616 with no gaps, only declare
    ''' references. Nothing here creates them, so each stays Nothing until some code assigns it, and
    ''' reading a member before then throws NullReferenceException.
    ''' </summary>
    Friend WithEvents DataColumn2540 As Global.System.Data.DataColumn
    ''' <summary>
    ''' Each field is declared WithEvents, so Visual Basic wraps it in a property, and assigning a
    ''' new object detaches any Handles-clause handlers in this class from the old instance and
    ''' attaches them to the new one. Assigning Nothing detaches them without raising an error.
    ''' </summary>
    Friend WithEvents DataColumn2541 As Global.System.Data.DataColumn
    ''' <summary>
    ''' The Global prefix makes the type resolve from the root namespace. This keeps
    ''' System.Data.DataColumn unambiguous despite the project and library namespaces imported at
    ''' the top of this file.
    ''' </summary>
    Friend WithEvents DataColumn2542 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2543 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2544 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2545 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2546 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2547 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2548 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2549 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2550 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2551 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2552 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2553 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2554 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2555 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2556 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2557 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2558 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2559 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2560 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2561 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2562 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2563 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2564 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2565 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2566 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2567 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2568 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2569 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2570 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2571 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2572 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2573 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2574 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2575 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2576 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2577 As Global.System.Data.DataColumn
    ''' <summary>
    ''' A DataColumn instance can belong to only one DataTable's Columns collection at a time.
    ''' Adding the object held in any of these fields to a second table throws ArgumentException
    ''' unless it is first removed from the first table.
    ''' </summary>
    Friend WithEvents DataColumn2578 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2579 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2580 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2581 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2582 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2583 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2584 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2585 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2586 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2587 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2588 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2589 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2590 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2591 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2592 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2593 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2594 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2595 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2596 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2597 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2598 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2599 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2600 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2601 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2602 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2603 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2604 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2605 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2606 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2607 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2608 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2609 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2610 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2611 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2612 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2613 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2614 As Global.System.Data.DataColumn
    Friend WithEvents DataColumn2615 As Global.System.Data.DataColumn
    ''' <summary>
    ''' DataColumn2616 closes the contiguous run counted in the summary above. Adding, removing or
    ''' renumbering a field here means updating that count so the summary stays true.
    ''' </summary>
    Friend WithEvents DataColumn2616 As Global.System.Data.DataColumn
#End Region
End Class
