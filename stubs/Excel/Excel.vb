' Stand-in for Microsoft.Office.Interop.Excel (Excel's COM automation interface). There is no Excel
' or COM here: written from the program's callers, the objects hand reading and writing workbooks on
' to NPOI. Visible, WindowState and the auto macros are only held (nothing is shown, no macro runs).
' Under Mono, VB's CreateObject("Excel.Application") finds Application by its ProgId in the
' assemblies of the program's folder.
Imports System.IO
Imports System.Runtime.InteropServices
Imports NPOI.SS.UserModel
Imports NPOI.XSSF.UserModel

Namespace Microsoft.Office.Interop.Excel

    Public Enum XlWindowState
        xlMaximized = -4137
        xlMinimized = -4140
        xlNormal = -4143
    End Enum

    Public Enum XlRunAutoMacro
        xlAutoActivate = 3
        xlAutoClose = 2
        xlAutoDeactivate = 4
        xlAutoOpen = 1
    End Enum

    <ComVisible(True), ProgId("Excel.Application")>
    Public Class Application
        Public Sub New()
            Workbooks = New Workbooks()
        End Sub

        Public Property Visible As Boolean
        Public Property WindowState As XlWindowState = XlWindowState.xlNormal
        Public ReadOnly Property Workbooks As Workbooks

        ''' <summary>Closes the workbooks (unsaved changes are dropped, as Excel does once told not to prompt).</summary>
        Public Sub Quit()
            Workbooks.Close()
        End Sub
    End Class

    Public Class Workbooks
        Private ReadOnly _items As New List(Of Workbook)

        Friend Sub New()
        End Sub

        ''' <summary>A new workbook with one empty sheet.</summary>
        Public Function Add(Optional ByVal Template As Object = Nothing) As Workbook
            Dim book As IWorkbook = New XSSFWorkbook()
            book.CreateSheet("Sheet1")
            Return Track(New Workbook(book, ""))
        End Function

        ''' <summary>Reads the workbook file (.xlsx/.xlsm/.xltx or .xls).</summary>
        Public Function Open(ByVal Filename As String) As Workbook
            Using fs As New FileStream(Filename, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                Return Track(New Workbook(WorkbookFactory.Create(fs), Filename))
            End Using
        End Function

        Private Function Track(ByVal book As Workbook) As Workbook
            _items.Add(book)
            Return book
        End Function

        Friend Sub Close()
            _items.Clear()
        End Sub
    End Class

    Public Class Workbook
        Private ReadOnly _book As IWorkbook

        Private _fullName As String

        Friend Sub New(ByVal book As IWorkbook, ByVal fullName As String)
            _book = book
            _fullName = fullName
            Worksheets = New Sheets(book)
        End Sub

        Public ReadOnly Property Worksheets As Sheets

        ''' <summary>There is no macro engine here: the workbook's auto macros do not run.</summary>
        Public Sub RunAutoMacros(ByVal Which As XlRunAutoMacro)
        End Sub

        ''' <summary>There is no Excel window to bring to the front.</summary>
        Public Sub Activate()
        End Sub

        ''' <summary>Writes the workbook to Filename, in the format it was opened or created in.</summary>
        Public Sub SaveAs(Optional ByVal Filename As Object = Nothing, Optional ByVal FileFormat As Object = Nothing)
            Dim target As String = If(Filename Is Nothing, _fullName, CStr(Filename))
            Using fs As New FileStream(target, FileMode.Create, FileAccess.Write)
                _book.Write(fs)
            End Using
            _fullName = target
        End Sub
    End Class

    Public Class Sheets
        Private ReadOnly _book As IWorkbook

        Friend Sub New(ByVal book As IWorkbook)
            _book = book
        End Sub

        ''' <summary>A sheet by its 1-based position or by name.</summary>
        Default Public ReadOnly Property Item(ByVal Index As Object) As Worksheet
            Get
                Dim sheet As ISheet = If(TypeOf Index Is String, _book.GetSheet(CStr(Index)), _book.GetSheetAt(CInt(Index) - 1))
                If sheet Is Nothing Then Throw New COMException("Invalid index.")
                Return New Worksheet(sheet)
            End Get
        End Property
    End Class

    Public Class Worksheet
        Private ReadOnly _sheet As ISheet

        Friend Sub New(ByVal sheet As ISheet)
            _sheet = sheet
        End Sub

        ''' <summary>All cells; Cells(row, column) is one cell (1-based).</summary>
        Public ReadOnly Property Cells As Range
            Get
                Return New Range(_sheet, Range.Kind.Sheet, 0, 0)
            End Get
        End Property

        ''' <summary>All columns; Columns(i) is column i (1-based).</summary>
        Public ReadOnly Property Columns As Range
            Get
                Return New Range(_sheet, Range.Kind.Columns, 0, 0)
            End Get
        End Property
    End Class

    Public Class Range
        Friend Enum Kind
            Sheet
            Columns
            Cell
            Column
        End Enum

        Private ReadOnly _sheet As ISheet
        Private ReadOnly _kind As Kind
        Private ReadOnly _row As Integer
        Private ReadOnly _column As Integer

        Friend Sub New(ByVal sheet As ISheet, ByVal kind As Kind, ByVal row As Integer, ByVal column As Integer)
            _sheet = sheet
            _kind = kind
            _row = row
            _column = column
        End Sub

        ''' <summary>Cells(row, column) or Columns(column), 1-based.</summary>
        Default Public ReadOnly Property Item(ByVal RowIndex As Object, Optional ByVal ColumnIndex As Object = Nothing) As Range
            Get
                If _kind = Kind.Columns Then Return New Range(_sheet, Kind.Column, 0, CInt(RowIndex))
                Return New Range(_sheet, Kind.Cell, CInt(RowIndex), CInt(ColumnIndex))
            End Get
        End Property

        Public Property Value As Object
            Get
                Dim row As IRow = _sheet.GetRow(_row - 1)
                Dim cell As ICell = If(row Is Nothing, Nothing, row.GetCell(_column - 1))
                If cell Is Nothing Then Return Nothing
                Select Case If(cell.CellType = CellType.Formula, cell.CachedFormulaResultType, cell.CellType)
                    Case CellType.String : Return cell.StringCellValue
                    Case CellType.Boolean : Return cell.BooleanCellValue
                    Case CellType.Numeric
                        If DateUtil.IsCellDateFormatted(cell) Then Return cell.DateCellValue
                        Return cell.NumericCellValue
                    Case Else : Return Nothing
                End Select
            End Get
            Set(value As Object)
                Dim row As IRow = If(_sheet.GetRow(_row - 1), _sheet.CreateRow(_row - 1))
                Dim cell As ICell = If(row.GetCell(_column - 1), row.CreateCell(_column - 1))
                If value Is Nothing OrElse TypeOf value Is DBNull Then
                    cell.SetCellType(CellType.Blank)
                ElseIf TypeOf value Is Boolean Then
                    cell.SetCellValue(CBool(value))
                ElseIf TypeOf value Is Date Then
                    cell.SetCellValue(CDate(value))
                ElseIf TypeOf value Is String OrElse TypeOf value Is Char Then
                    cell.SetCellValue(CStr(value))
                Else
                    cell.SetCellValue(Convert.ToDouble(value))
                End If
            End Set
        End Property

        ''' <summary>Column width in characters of the standard font.</summary>
        Public Property ColumnWidth As Double
            Get
                Return _sheet.GetColumnWidth(_column - 1) / 256.0
            End Get
            Set(value As Double)
                _sheet.SetColumnWidth(_column - 1, CInt(value * 256))
            End Set
        End Property
    End Class

End Namespace
