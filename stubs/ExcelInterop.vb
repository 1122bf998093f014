' Stand-in for Microsoft.Office.Interop.Excel: there is no Excel here, so the application is an in-memory
' workbook whose worksheet SaveAs writes the cells as tab-separated text.
Imports System.IO

Namespace Microsoft.Office.Interop.Excel

    Public Interface _Worksheet
        Property Name As String
        Sub SaveAs(Filename As String)
    End Interface

    Public Class ApplicationClass
        Private _sheets As New List(Of Worksheet)
        Friend ActiveSheet As Worksheet

        Public Property Visible As Boolean
        ''' <summary>
        ''' Visible and DisplayAlerts are only stored and nothing reads them, whereas Excel shows
        ''' its window when Visible is set and, with alerts on, asks before a save overwrites a
        ''' file.
        ''' </summary>
        Public Property DisplayAlerts As Boolean
        Public Property SheetsInNewWorkbook As Integer = 1
        Public ReadOnly Property Workbooks As Workbooks

        Public Sub New()
            Workbooks = New Workbooks(Me)
        End Sub

        Friend Sub NewWorkbook()
            _sheets = New List(Of Worksheet)
            For i As Integer = 1 To SheetsInNewWorkbook
                _sheets.Add(New Worksheet(Me, "Sheet" & i))
            Next
            ActiveSheet = _sheets(0)
        End Sub

        Public ReadOnly Property Worksheets(index As Integer) As Worksheet
            Get
                Return _sheets(index - 1)
            End Get
        End Property

        Public ReadOnly Property Cells As Range
            Get
                Return New Range(ActiveSheet, 0, 0)
            End Get
        End Property

        Public ReadOnly Property Columns As Range
            Get
                Return New Range(ActiveSheet, 0, 0)
            End Get
        End Property

        Public ReadOnly Property ActiveCell As Range
            Get
                ' Always cell A1 of the active sheet, whereas Excel gives whichever cell is
                ' selected.
                Return New Range(ActiveSheet, 1, 1)
            End Get
        End Property

        Public Sub Quit()
            _sheets.Clear()
            ActiveSheet = Nothing
        End Sub
    End Class

    Public Class Workbooks
        Private ReadOnly _app As ApplicationClass

        Friend Sub New(app As ApplicationClass)
            _app = app
        End Sub

        Public Sub Add()
            ' Replaces the previous sheets with a fresh set, whereas Excel adds a workbook next to
            ' the ones already open.
            _app.NewWorkbook()
        End Sub
    End Class

    Public Class Worksheet
        Implements _Worksheet

        Private ReadOnly _app As ApplicationClass
        Friend ReadOnly Values As New Dictionary(Of Point, Object)
        Public Property Name As String Implements _Worksheet.Name

        Friend Sub New(app As ApplicationClass, name As String)
            _app = app
            Me.Name = name
        End Sub

        Public Sub [Select]()
            _app.ActiveSheet = Me
        End Sub

        ''' <summary>One line per row from row 1 to the last used one, cells separated by tabs.</summary>
        Public Sub SaveAs(Filename As String) Implements _Worksheet.SaveAs
            Dim rows As Integer = If(Values.Count = 0, 0, Values.Keys.Max(Function(p) p.Y))
            Dim cols As Integer = If(Values.Count = 0, 0, Values.Keys.Max(Function(p) p.X))
            Dim lines As New List(Of String)
            For r As Integer = 1 To rows
                Dim cells(cols - 1) As String
                For c As Integer = 1 To cols
                    Dim v As Object = Nothing
                    Values.TryGetValue(New Point(c, r), v)
                    cells(c - 1) = If(v Is Nothing, "", v.ToString())
                Next
                lines.Add(String.Join(vbTab, cells))
            Next
            File.WriteAllLines(Filename, lines)
        End Sub
    End Class

    ''' <summary>A cell (row and column from 1), a whole row (column 0) or the whole sheet (both 0).</summary>
    Public Class Range
        Private ReadOnly _sheet As Worksheet
        Private ReadOnly _row, _column As Integer

        Friend Sub New(sheet As Worksheet, row As Integer, column As Integer)
            _sheet = sheet
            _row = row
            _column = column
        End Sub

        Public ReadOnly Property Worksheet As Worksheet
            Get
                Return _sheet
            End Get
        End Property

        ''' <summary>
        ''' Each Range gets its own new Font that nothing reads, so setting Bold changes no cell and
        ''' is lost, unlike Excel, where it bolds the range.
        ''' </summary>
        Public ReadOnly Property Font As New Font

        ''' <summary>The cell at row and column of the sheet; setting it stores a value in that cell.</summary>
        Default Public Property Item(row As Integer, column As Integer) As Object
            Get
                Return New Range(_sheet, row, column)
            End Get
            Set(value As Object)
                Dim r As New Range(_sheet, row, column)
                r.Value = value
            End Set
        End Property

        Public Property Value As Object
            Get
                Dim v As Object = Nothing
                _sheet.Values.TryGetValue(New Point(_column, _row), v)
                Return v
            End Get
            Set(value As Object)
                _sheet.Values(New Point(_column, _row)) = value
            End Set
        End Property

        Public ReadOnly Property EntireRow As Range
            Get
                Return New Range(_sheet, _row, 0)
            End Get
        End Property

        ''' <summary>A text file has no column widths, so there is nothing to fit.</summary>
        Public Sub AutoFit()
        End Sub
    End Class

    Public Class Font
        Public Property Bold As Boolean
    End Class

End Namespace
