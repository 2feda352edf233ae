' Stand-in for Microsoft.Office.Interop.Excel (Excel's COM automation interface). There is no Excel
' or COM here: written from the program's callers, the objects hand reading and writing workbooks on
' to NPOI. Visible, WindowState, Caption, UserControl, DisplayAlerts and the auto macros are only
' held (nothing is shown, no macro runs). Under Mono, VB's CreateObject("Excel.Application") finds
' Application by its ProgId among the assemblies of the program's folder.
Imports System.IO
Imports System.Reflection
Imports System.Runtime.InteropServices
Imports NPOI.HSSF.UserModel
Imports NPOI.SS.UserModel
Imports NPOI.SS.Util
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

    Public Enum XlFileFormat
        xlWorkbookNormal = -4143
        xlExcel8 = 56
        xlOpenXMLWorkbook = 51
    End Enum

    Public Enum XlSaveAsAccessMode
        xlExclusive = 3
        xlNoChange = 1
        xlShared = 2
    End Enum

    <ComVisible(True), ProgId("Excel.Application")>
    Public Class Application
        Public Sub New()
            Workbooks = New Workbooks(Me)
        End Sub

        Public Property Visible As Boolean
        Public Property WindowState As XlWindowState = XlWindowState.xlNormal
        Public Property Caption As String = "Microsoft Excel"
        Public Property UserControl As Boolean
        Public Property DisplayAlerts As Boolean = True
        ''' <summary>How many sheets Workbooks.Add gives a new workbook.</summary>
        Public Property SheetsInNewWorkbook As Integer = 1
        Public ReadOnly Property Workbooks As Workbooks

        Friend Property ActiveWorkbook As Workbook

        ''' <summary>The sheets of the active workbook.</summary>
        Public ReadOnly Property Sheets As Sheets
            Get
                Return ActiveWorkbook.Worksheets
            End Get
        End Property

        ''' <summary>The active sheet of the active workbook (a Worksheet).</summary>
        Public ReadOnly Property ActiveSheet As Object
            Get
                Return ActiveWorkbook.Worksheets.Active()
            End Get
        End Property

        ''' <summary>A range of the active sheet, e.g. Range("A2").</summary>
        Public ReadOnly Property Range(ByVal Cell1 As Object) As Range
            Get
                Return ActiveWorkbook.Worksheets.Active().Range(Cell1)
            End Get
        End Property

        ''' <summary>The columns of the active sheet.</summary>
        Public ReadOnly Property Columns As Range
            Get
                Return ActiveWorkbook.Worksheets.Active().Columns
            End Get
        End Property

        ''' <summary>Closes the workbooks (unsaved changes are dropped, as Excel does once told not to prompt).</summary>
        Public Sub Quit()
            Workbooks.Close()
        End Sub
    End Class

    Public Class Workbooks
        Private ReadOnly _application As Application
        Private ReadOnly _items As New List(Of Workbook)

        Friend Sub New(ByVal application As Application)
            _application = application
        End Sub

        ''' <summary>A new workbook with SheetsInNewWorkbook empty sheets; it becomes the active one.</summary>
        Public Function Add(Optional ByVal Template As Object = Nothing) As Workbook
            ' Template is ignored, and the new workbook is always built in the .xlsx model,
            ' whereas Excel bases the workbook on the template file or sheet type that Template
            ' names.
            Dim book As IWorkbook = New XSSFWorkbook()
            For i As Integer = 1 To Math.Max(1, _application.SheetsInNewWorkbook)
                book.CreateSheet("Sheet" & i)
            Next
            Return Track(New Workbook(_application, book, ""))
        End Function

        ''' <summary>Reads the workbook file (.xlsx/.xlsm/.xltx or .xls/.xlt).</summary>
        Public Function Open(ByVal Filename As String) As Workbook
            Using fs As New FileStream(Filename, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                Return Track(New Workbook(_application, WorkbookFactory.Create(fs), Filename))
            End Using
        End Function

        Private Function Track(ByVal book As Workbook) As Workbook
            _items.Add(book)
            _application.ActiveWorkbook = book
            Return book
        End Function

        Friend Sub Remove(ByVal book As Workbook)
            _items.Remove(book)
            If _application.ActiveWorkbook Is book Then _application.ActiveWorkbook = _items.LastOrDefault()
        End Sub

        Friend Sub Close()
            _items.Clear()
            _application.ActiveWorkbook = Nothing
        End Sub
    End Class

    Public Class Workbook
        Private ReadOnly _book As IWorkbook
        Private _fullName As String

        Friend Sub New(ByVal application As Application, ByVal book As IWorkbook, ByVal fullName As String)
            Me.Application = application
            _book = book
            _fullName = fullName
            Worksheets = New Sheets(book)
        End Sub

        Public ReadOnly Property Application As Application
        Public ReadOnly Property Worksheets As Sheets

        ''' <summary>There is no macro engine here: the workbook's auto macros do not run.</summary>
        Public Sub RunAutoMacros(ByVal Which As XlRunAutoMacro)
        End Sub

        Public Sub Activate()
            Application.ActiveWorkbook = Me
        End Sub

        ''' <summary>
        ''' Writes the workbook to Filename: as an .xls (BIFF) file for xlWorkbookNormal/xlExcel8 or,
        ''' with no format given, for a name ending in .xls; otherwise as .xlsx. The other arguments
        ''' are accepted as Excel takes them.
        ''' </summary>
        Public Sub SaveAs(Optional ByVal Filename As Object = Nothing, Optional ByVal FileFormat As Object = Nothing,
                          Optional ByVal Password As Object = Nothing, Optional ByVal WriteResPassword As Object = Nothing,
                          Optional ByVal ReadOnlyRecommended As Object = Nothing, Optional ByVal CreateBackup As Object = Nothing,
                          Optional ByVal AccessMode As XlSaveAsAccessMode = XlSaveAsAccessMode.xlNoChange,
                          Optional ByVal ConflictResolution As Object = Nothing, Optional ByVal AddToMru As Object = Nothing,
                          Optional ByVal TextCodepage As Object = Nothing, Optional ByVal TextVisualLayout As Object = Nothing,
                          Optional ByVal Local As Object = Nothing)
            ' Password, WriteResPassword, ReadOnlyRecommended, CreateBackup, AccessMode and the
            ' later arguments are ignored here, whereas Excel applies them. Any FileFormat other
            ' than xlWorkbookNormal or xlExcel8, such as a text format, still writes .xlsx.
            Dim target As String = If(IsGiven(Filename), CStr(Filename), _fullName)
            Dim asXls As Boolean
            If IsGiven(FileFormat) Then
                asXls = CInt(FileFormat) = XlFileFormat.xlWorkbookNormal OrElse CInt(FileFormat) = XlFileFormat.xlExcel8
            Else
                asXls = target.EndsWith(".xls", StringComparison.OrdinalIgnoreCase)
            End If
            Dim output As IWorkbook = _book
            If asXls AndAlso TypeOf _book Is XSSFWorkbook Then output = CopyToXls(_book)
            ' An existing file is overwritten without asking, even with DisplayAlerts True,
            ' whereas Excel asks before replacing it.
            Using fs As New FileStream(target, FileMode.Create, FileAccess.Write)
                output.Write(fs)
            End Using
            _fullName = target
        End Sub

        ''' <summary>Closes the workbook, first saving it when SaveChanges is True.</summary>
        Public Sub Close(Optional ByVal SaveChanges As Object = Nothing, Optional ByVal Filename As Object = Nothing, Optional ByVal RouteWorkbook As Object = Nothing)
            ' With SaveChanges omitted, changes are dropped without the prompt Excel shows while
            ' DisplayAlerts is True. With True but no Filename on a workbook never saved, nothing
            ' is written, whereas Excel asks for a name.
            If IsGiven(SaveChanges) AndAlso CBool(SaveChanges) Then
                If IsGiven(Filename) Then
                    SaveAs(Filename)
                ElseIf _fullName <> "" Then
                    SaveAs(_fullName)
                End If
            End If
            Application.Workbooks.Remove(Me)
        End Sub

        Friend Shared Function IsGiven(ByVal value As Object) As Boolean
            Return value IsNot Nothing AndAlso Not TypeOf value Is Missing
        End Function

        ''' <summary>An .xls copy of an .xlsx workbook: sheet names, cell values, number formats, bold and column widths.</summary>
        Private Shared Function CopyToXls(ByVal source As IWorkbook) As IWorkbook
            Dim target As New HSSFWorkbook()
            Dim styles As New Dictionary(Of String, ICellStyle)
            For s As Integer = 0 To source.NumberOfSheets - 1
                Dim fromSheet As ISheet = source.GetSheetAt(s)
                Dim toSheet As ISheet = target.CreateSheet(fromSheet.SheetName)
                Dim lastColumn As Integer = 0
                For r As Integer = 0 To fromSheet.LastRowNum
                    Dim fromRow As IRow = fromSheet.GetRow(r)
                    If fromRow Is Nothing Then Continue For
                    Dim toRow As IRow = toSheet.CreateRow(r)
                    For Each fromCell As ICell In fromRow.Cells
                        Dim toCell As ICell = toRow.CreateCell(fromCell.ColumnIndex)
                        lastColumn = Math.Max(lastColumn, fromCell.ColumnIndex)
                        ' Formula and error cells come out blank, and fills, borders, fonts other
                        ' than bold, and alignment are not copied, whereas Excel keeps them when
                        ' saving as .xls.
                        Select Case fromCell.CellType
                            Case CellType.String : toCell.SetCellValue(fromCell.StringCellValue)
                            Case CellType.Numeric : toCell.SetCellValue(fromCell.NumericCellValue)
                            Case CellType.Boolean : toCell.SetCellValue(fromCell.BooleanCellValue)
                        End Select
                        Dim format As String = fromCell.CellStyle.GetDataFormatString()
                        Dim bold As Boolean = fromCell.CellStyle.GetFont(source).IsBold
                        Dim key As String = format & "|" & bold
                        Dim style As ICellStyle = Nothing
                        If Not styles.TryGetValue(key, style) Then
                            style = target.CreateCellStyle()
                            style.DataFormat = target.CreateDataFormat().GetFormat(format)
                            If bold Then
                                Dim font As IFont = target.CreateFont()
                                font.IsBold = True
                                style.SetFont(font)
                            End If
                            styles(key) = style
                        End If
                        toCell.CellStyle = style
                    Next
                Next
                For c As Integer = 0 To lastColumn
                    toSheet.SetColumnWidth(c, fromSheet.GetColumnWidth(c))
                Next
            Next
            Return target
        End Function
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

        Friend Function Active() As Worksheet
            Return New Worksheet(_book.GetSheetAt(_book.ActiveSheetIndex))
        End Function

        ''' <summary>A new sheet placed before the active one; it becomes the active sheet.</summary>
        Public Function Add() As Worksheet
            Dim n As Integer = _book.NumberOfSheets + 1
            Do While _book.GetSheet("Sheet" & n) IsNot Nothing
                n += 1
            Loop
            Dim position As Integer = _book.ActiveSheetIndex
            Dim sheet As ISheet = _book.CreateSheet("Sheet" & n)
            _book.SetSheetOrder(sheet.SheetName, position)
            _book.SetActiveSheet(position)
            Return New Worksheet(sheet)
        End Function
    End Class

    Public Class Worksheet
        Private ReadOnly _sheet As ISheet

        Friend Sub New(ByVal sheet As ISheet)
            _sheet = sheet
        End Sub

        Public Property Name As String
            Get
                Return _sheet.SheetName
            End Get
            Set(value As String)
                _sheet.Workbook.SetSheetName(_sheet.Workbook.GetSheetIndex(_sheet), value)
            End Set
        End Property

        ''' <summary>All cells; Cells(row, column) is one cell (1-based).</summary>
        Public ReadOnly Property Cells As Range
            Get
                Return New Global.Microsoft.Office.Interop.Excel.Range(_sheet, 1, 1, Global.Microsoft.Office.Interop.Excel.Range.ToEnd, Global.Microsoft.Office.Interop.Excel.Range.ToEnd, False)
            End Get
        End Property

        ''' <summary>All columns; Columns(i) is column i (1-based).</summary>
        Public ReadOnly Property Columns As Range
            Get
                Return New Global.Microsoft.Office.Interop.Excel.Range(_sheet, 1, 1, Global.Microsoft.Office.Interop.Excel.Range.ToEnd, Global.Microsoft.Office.Interop.Excel.Range.ToEnd, True)
            End Get
        End Property

        ''' <summary>A range by its A1 address: "B3", "A1:C4", "A:A" (whole columns) or "1:1" (whole rows).</summary>
        Public ReadOnly Property Range(ByVal Cell1 As Object) As Range
            Get
                ' Only an A1 address is taken; Excel's second Cell2 argument and defined names are
                ' not supported here.
                Dim parts As String() = CStr(Cell1).Replace("$", "").Split(":"c)
                Dim first As Integer() = ParsePart(parts(0))
                Dim last As Integer() = ParsePart(parts(parts.Length - 1))
                Return New Global.Microsoft.Office.Interop.Excel.Range(_sheet, If(first(0) = 0, 1, first(0)), If(first(1) = 0, 1, first(1)),
                                 If(last(0) = 0, Global.Microsoft.Office.Interop.Excel.Range.ToEnd, last(0)), If(last(1) = 0, Global.Microsoft.Office.Interop.Excel.Range.ToEnd, last(1)), False)
            End Get
        End Property

        ''' <summary>"B3" gives {3, 2}; a missing row or column part gives 0.</summary>
        Private Shared Function ParsePart(ByVal part As String) As Integer()
            Dim letters As String = New String(part.TakeWhile(AddressOf Char.IsLetter).ToArray())
            Dim digits As String = part.Substring(letters.Length)
            Return {If(digits = "", 0, CInt(digits)), If(letters = "", 0, CellReference.ConvertColStringToIndex(letters.ToUpperInvariant()) + 1)}
        End Function
    End Class

    ''' <summary>A block of cells (1-based rows/columns; ToEnd: to the end of the sheet).</summary>
    Public Class Range
        Friend Const ToEnd As Integer = -1

        Private ReadOnly _sheet As ISheet
        Private ReadOnly _row1, _col1, _row2, _col2 As Integer
        Private ReadOnly _indexesColumns As Boolean

        Friend Sub New(ByVal sheet As ISheet, ByVal row1 As Integer, ByVal col1 As Integer, ByVal row2 As Integer, ByVal col2 As Integer, ByVal indexesColumns As Boolean)
            _sheet = sheet
            _row1 = row1 : _col1 = col1 : _row2 = row2 : _col2 = col2
            _indexesColumns = indexesColumns
        End Sub

        ''' <summary>Cells(row, column) counted from the range's first cell, or, on Columns, Columns(column).</summary>
        Default Public ReadOnly Property Item(ByVal RowIndex As Object, Optional ByVal ColumnIndex As Object = Nothing) As Range
            Get
                If _indexesColumns Then
                    Dim c As Integer = _col1 + CInt(RowIndex) - 1
                    Return New Range(_sheet, 1, c, ToEnd, c, False)
                End If
                Dim r As Integer = _row1 + CInt(RowIndex) - 1
                Dim col As Integer = _col1 + CInt(ColumnIndex) - 1
                Return New Range(_sheet, r, col, r, col, False)
            End Get
        End Property

        ''' <summary>The same first cell, rows x columns in size.</summary>
        Public ReadOnly Property Resize(Optional ByVal RowSize As Object = Nothing, Optional ByVal ColumnSize As Object = Nothing) As Range
            Get
                Dim rows As Integer = If(Workbook.IsGiven(RowSize), CInt(RowSize), _row2 - _row1 + 1)
                Dim cols As Integer = If(Workbook.IsGiven(ColumnSize), CInt(ColumnSize), _col2 - _col1 + 1)
                Return New Range(_sheet, _row1, _col1, _row1 + rows - 1, _col1 + cols - 1, False)
            End Get
        End Property

        ''' <summary>The whole rows of the range.</summary>
        Public ReadOnly Property EntireRow As Range
            Get
                Return New Range(_sheet, _row1, 1, _row2, ToEnd, False)
            End Get
        End Property

        ''' <summary>The first cell's address, e.g. "$B$3" (with ":$D$5" for a block).</summary>
        Public ReadOnly Property Address As String
            Get
                Dim a As String = New CellReference(_row1 - 1, _col1 - 1, True, True).FormatAsString()
                If _row2 = _row1 AndAlso _col2 = _col1 Then Return a
                Return a & ":" & New CellReference(_row2 - 1, _col2 - 1, True, True).FormatAsString()
            End Get
        End Property

        ''' <summary>The first cell's value; setting writes a 2-D array from the first cell, or one value into every cell.</summary>
        Public Property Value As Object
            Get
                ' Only the first cell is read, whereas Excel gives a 2-D array for a block of
                ' cells. An error cell gives Nothing instead of Excel's error value.
                Dim cell As ICell = GetCell(_row1, _col1, False)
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
                ' A 2-D array is written at its full size from the first cell whatever the range's
                ' size, whereas Excel fits it to the range. A 1-D array is not spread across a row
                ' as in Excel, and a string is stored as text, never parsed as a number or
                ' formula.
                Dim block As Array = TryCast(value, Array)
                If block IsNot Nothing AndAlso block.Rank = 2 Then
                    For r As Integer = 0 To block.GetLength(0) - 1
                        For c As Integer = 0 To block.GetLength(1) - 1
                            SetCellValue(GetCell(_row1 + r, _col1 + c, True), block.GetValue(r, c))
                        Next
                    Next
                    Return
                End If
                ' On a whole-row or whole-column range, only cells that already exist are set,
                ' whereas Excel fills every cell.
                For Each cell As ICell In EachCell(True)
                    SetCellValue(cell, value)
                Next
            End Set
        End Property

        ''' <summary>Column width in characters of the standard font.</summary>
        Public Property ColumnWidth As Double
            Get
                Return _sheet.GetColumnWidth(_col1 - 1) / 256.0
            End Get
            Set(value As Double)
                For c As Integer = _col1 To LastColumn()
                    _sheet.SetColumnWidth(c - 1, CInt(value * 256))
                Next
            End Set
        End Property

        ''' <summary>The number format of the cells; on whole columns also of the cells written later.</summary>
        Public WriteOnly Property NumberFormat As Object
            Set(value As Object)
                Dim book As IWorkbook = _sheet.Workbook
                ' The cells get a new style holding only this format, so their bold and other
                ' formatting are dropped. On a bounded range, empty cells are left untouched,
                ' whereas Excel changes just the format of every cell.
                Dim style As ICellStyle = book.CreateCellStyle()
                style.DataFormat = book.CreateDataFormat().GetFormat(CStr(value))
                If _row2 = ToEnd Then
                    For c As Integer = _col1 To LastColumn()
                        _sheet.SetDefaultColumnStyle(c - 1, style)
                    Next
                End If
                For Each cell As ICell In EachCell(False)
                    cell.CellStyle = style
                Next
            End Set
        End Property

        Public ReadOnly Property Font As RangeFont
            Get
                Return New RangeFont(Me)
            End Get
        End Property

        ''' <summary>Widens the used columns of the range to fit their contents.</summary>
        Public Sub AutoFit()
            For c As Integer = _col1 To LastColumn()
                _sheet.AutoSizeColumn(c - 1)
            Next
        End Sub

        Private Function LastColumn() As Integer
            If _col2 <> ToEnd Then Return _col2
            Dim last As Integer = _col1
            For r As Integer = _sheet.FirstRowNum To _sheet.LastRowNum
                Dim row As IRow = _sheet.GetRow(r)
                If row IsNot Nothing Then last = Math.Max(last, row.LastCellNum)
            Next
            Return last
        End Function

        ''' <summary>The cells of the range (create: also the missing ones, for bounded ranges).</summary>
        Friend Iterator Function EachCell(ByVal create As Boolean) As IEnumerable(Of ICell)
            Dim lastRow As Integer = If(_row2 = ToEnd, _sheet.LastRowNum + 1, _row2)
            For r As Integer = _row1 To lastRow
                Dim row As IRow = _sheet.GetRow(r - 1)
                If row Is Nothing AndAlso Not create Then Continue For
                Dim lastCol As Integer = If(_col2 = ToEnd, If(row Is Nothing, 0, CInt(row.LastCellNum)), _col2)
                For c As Integer = _col1 To lastCol
                    Dim cell As ICell = GetCell(r, c, create AndAlso _row2 <> ToEnd AndAlso _col2 <> ToEnd)
                    If cell IsNot Nothing Then Yield cell
                Next
            Next
        End Function

        ''' <summary>A cell (1-based); a new cell takes its column's default style.</summary>
        Private Function GetCell(ByVal r As Integer, ByVal c As Integer, ByVal create As Boolean) As ICell
            Dim row As IRow = _sheet.GetRow(r - 1)
            If row Is Nothing Then
                If Not create Then Return Nothing
                row = _sheet.CreateRow(r - 1)
            End If
            Dim cell As ICell = row.GetCell(c - 1)
            If cell Is Nothing AndAlso create Then
                cell = row.CreateCell(c - 1)
                Dim columnStyle As ICellStyle = Nothing
                Try
                    columnStyle = _sheet.GetColumnStyle(c - 1)
                Catch ex As InvalidOperationException
                    ' NPOI: a column read from a file with a width but no style of its own.
                End Try
                If columnStyle IsNot Nothing Then cell.CellStyle = columnStyle
            End If
            Return cell
        End Function

        Private Shared Sub SetCellValue(ByVal cell As ICell, ByVal value As Object)
            If value Is Nothing OrElse TypeOf value Is DBNull Then
                cell.SetCellType(CellType.Blank)
            ElseIf TypeOf value Is Boolean Then
                cell.SetCellValue(CBool(value))
            ElseIf TypeOf value Is Date Then
                cell.SetCellValue(CDate(value))
            ElseIf TypeOf value Is String OrElse TypeOf value Is Char OrElse TypeOf value Is Guid Then
                cell.SetCellValue(value.ToString())
            Else
                cell.SetCellValue(Convert.ToDouble(value))
            End If
        End Sub
    End Class

    ''' <summary>The font of a range's cells: Bold sets or clears bold on each of them.</summary>
    Public Class RangeFont
        Private ReadOnly _range As Range

        Friend Sub New(ByVal range As Range)
            _range = range
        End Sub

        Public WriteOnly Property Bold As Boolean
            Set(value As Boolean)
                For Each cell As ICell In _range.EachCell(False)
                    Dim book As IWorkbook = cell.Sheet.Workbook
                    Dim style As ICellStyle = book.CreateCellStyle()
                    style.CloneStyleFrom(cell.CellStyle)
                    ' The new font has default attributes, so the cell's previous font name, size,
                    ' italic and colour are lost. Cells not yet written are skipped, whereas Excel
                    ' changes only the weight of every cell.
                    Dim font As IFont = book.CreateFont()
                    font.IsBold = value
                    style.SetFont(font)
                    cell.CellStyle = style
                Next
            End Set
        End Property
    End Class

End Namespace
