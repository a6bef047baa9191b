' Wraps EPPlus in a small object model shaped like the automation calls: Workbooks.Open creates an
' ExcelPackage for a file, Worksheets, Cells, Range and UsedRange return thin wrappers, and the
' setters write straight into EPPlus styles or row heights. Edits reach the file only through Save
' or Close(True), and Close disposes the package the wrappers still refer to.
Imports System.Runtime.InteropServices
Imports OfficeOpenXml
Imports OfficeOpenXml.Style

' Stand-in for Excel's automation object (ProgId "Excel.Application"): there is no COM here, so
' CreateObject("Excel.Application") makes this class of the program. It does, over EPPlus, the few
' calls ambarqaliq makes on an exported .xlsx (open, first sheet, used range, header cells turned,
' save, close); nothing else of Excel is in it.
<ProgId("Excel.Application")>
Public Class ExcelApplication
    Public Property DisplayAlerts As Boolean = True
    Public ReadOnly Workbooks As New ExcelWorkbooks()

    ''' <summary>
    ''' Does nothing; each package is released by its own workbook's Close.
    ''' </summary>
    Public Sub Quit()
    End Sub

    Public Class ExcelWorkbooks
        ''' <summary>
        ''' Each call builds a separate package, so opening the same file twice gives two
        ''' independent copies.
        ''' </summary>
        Public Function Open(fileName As String) As ExcelWorkbook
            Return New ExcelWorkbook(New ExcelPackage(New IO.FileInfo(fileName)))
        End Function
    End Class

    Public Class ExcelWorkbook
        Private ReadOnly package As ExcelPackage

        Friend Sub New(package As ExcelPackage)
            Me.package = package
        End Sub

        Public Function Worksheets(index As Integer) As ExcelSheet
            Return New ExcelSheet(package.Workbook.Worksheets(index))
        End Function

        Public Sub Save()
            package.Save()
        End Sub

        ''' <summary>
        ''' With saveChanges left False, edits are dropped when the package is disposed.
        ''' </summary>
        Public Sub Close(Optional saveChanges As Boolean = False)
            If saveChanges Then package.Save()
            package.Dispose()
        End Sub
    End Class

    Public Class ExcelSheet
        Private ReadOnly sheet As ExcelWorksheet

        Friend Sub New(sheet As ExcelWorksheet)
            Me.sheet = sheet
        End Sub

        Public ReadOnly Property UsedRange As ExcelCells
            Get
                ' Dimension is Nothing on an empty sheet, so the range falls back to A1; data in
                ' A1:F20 gives the range A1:F20.
                Return New ExcelCells(If(sheet.Dimension Is Nothing, sheet.Cells(1, 1), sheet.Cells(sheet.Dimension.Address)))
            End Get
        End Property

        Public Function Cells(row As Integer, column As Integer) As ExcelCells
            Return New ExcelCells(sheet.Cells(row, column))
        End Function

        ''' <summary>
        ''' last may be a wrapper or a string: Range("A1", Cells(1, 6)) becomes "A1:F1".
        ''' </summary>
        Public Function Range(first As Object, last As Object) As ExcelCells
            Dim lastAddress = If(TypeOf last Is ExcelCells, DirectCast(last, ExcelCells).Address, CStr(last))
            Return New ExcelCells(sheet.Cells(CStr(first) & ":" & lastAddress))
        End Function
    End Class

    Public Class ExcelCells
        Private ReadOnly cells As ExcelRange

        Friend Sub New(cells As ExcelRange)
            Me.cells = cells
        End Sub

        Friend ReadOnly Property Address As String
            Get
                ' Only the top-left cell's address, so a multi-cell range passed as last
                ' contributes just its first cell.
                Return cells.Start.Address
            End Get
        End Property

        Public ReadOnly Property Columns As ExcelCount
            Get
                ' For A1:F20 this is 6 - 1 + 1 = 6.
                Return New ExcelCount(cells.End.Column - cells.Start.Column + 1)
            End Get
        End Property

        ''' <summary>Degrees of text rotation (Excel's Orientation, 90 = upwards).</summary>
        Public WriteOnly Property Orientation As Integer
            Set(value As Integer)
                cells.Style.TextRotation = value
            End Set
        End Property

        ''' <summary>Excel's alignment numbers; -4108 is xlCenter.</summary>
        Public WriteOnly Property HorizontalAlignment As Integer
            Set(value As Integer)
                ' Any value other than -4108 leaves the alignment unchanged.
                If value = -4108 Then cells.Style.HorizontalAlignment = ExcelHorizontalAlignment.Center
            End Set
        End Property

        Public WriteOnly Property VerticalAlignment As Integer
            Set(value As Integer)
                If value = -4108 Then cells.Style.VerticalAlignment = ExcelVerticalAlignment.Center
            End Set
        End Property

        Public WriteOnly Property WrapText As Boolean
            Set(value As Boolean)
                cells.Style.WrapText = value
            End Set
        End Property

        ''' <summary>The rows of these cells (EntireRow.RowHeight).</summary>
        Public ReadOnly Property EntireRow As ExcelCells
            Get
                ' Returns the same cells rather than whole rows; RowHeight walks the rows they
                ' cover, which gives the same height result.
                Return Me
            End Get
        End Property

        Public WriteOnly Property RowHeight As Double
            Set(value As Double)
                ' Sets the height on each row from the range's first to its last row.
                For row = cells.Start.Row To cells.End.Row
                    cells.Worksheet.Row(row).Height = value
                Next
            End Set
        End Property
    End Class

    Public Class ExcelCount
        ''' <summary>
        ''' Holds the count so that Columns.Count reads like the automation call.
        ''' </summary>
        Public ReadOnly Count As Integer

        Friend Sub New(count As Integer)
            Me.Count = count
        End Sub
    End Class
End Class
