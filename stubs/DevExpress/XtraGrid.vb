' Stands in for DevExpress.XtraGrid (GridControl on a DataGridView, GridView, columns, summaries, format conditions, export), written from UnitReg's callers.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid
    Public Enum FormatConditionEnum : None : Equal : NotEqual : Between : NotBetween : Less : Greater : GreaterOrEqual : LessOrEqual : Expression : End Enum

    ''' <summary>Hosts a DataGridView that shows its MainView's DataSource with the view's columns.</summary>
    <DesignerCategory("Code")>
    Public Class GridControl : Inherits Panel
        Implements ISupportInitialize
        Public Const InvalidRowHandle As Integer = Integer.MinValue
        Public Event Load As EventHandler
        Friend ReadOnly Grid As New DataGridView With {.Dock = DockStyle.Fill, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False,
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .MultiSelect = False, .AutoGenerateColumns = False, .RowHeadersWidth = 24,
            .BackgroundColor = SystemColors.Window, .ReadOnly = False}
        Friend ReadOnly Footer As New Label With {.Dock = DockStyle.Bottom, .AutoSize = False, .Height = 20, .Visible = False, .TextAlign = ContentAlignment.MiddleLeft}
        ''' <summary>The levels of the focused row (see ShowDetails): a tab per level, each a grid showing its view.</summary>
        Friend ReadOnly Details As New TabControl With {.Dock = DockStyle.Bottom, .Height = 180, .Visible = False}
        Private _view As GridView, _ds As Object, _detailsOpen As Boolean
        Public ReadOnly Property ViewCollection As New List(Of BaseView)
        Public ReadOnly Property RepositoryItems As New List(Of RepositoryItem)
        Public ReadOnly Property LevelTree As New GridLevelNode
        Public ReadOnly Property EmbeddedNavigator As New Control
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel
        ''' <summary>
        ''' Stored but never read, so no navigator bar is ever shown. In DevExpress, setting this to
        ''' True shows the embedded record navigator under the grid.
        ''' </summary>
        Public Property UseEmbeddedNavigator As Boolean
        Public Property DataMember As String
        Public Sub New()
            Controls.Add(Grid) : Controls.Add(Footer) : Controls.Add(Details)
            AddHandler Grid.DoubleClick, Sub(s, e) OnDoubleClick(e)
            AddHandler Grid.CurrentCellChanged, Sub() If _detailsOpen Then ShowDetails()
            AddHandler Grid.Click, Sub(s, e) OnClick(e)
            AddHandler Grid.KeyDown, Sub(s, e) OnKeyDown(e)
            AddHandler Grid.MouseClick, Sub(s, e) OnMouseClick(e)
            Size = New Size(400, 200)
        End Sub
        Public Property MainView As BaseView
            Get
                Return _view
            End Get
            Set(v As BaseView)
                ' Only a GridView is kept: TryCast turns any other view into Nothing, so _view
                ' becomes Nothing. DevExpress accepts any BaseView as MainView, such as a card or
                ' layout view.
                _view = TryCast(v, GridView)
                If _view IsNot Nothing Then
                    If Not ViewCollection.Contains(_view) Then ViewCollection.Add(_view)
                    _view.GridControl = Me
                End If
            End Set
        End Property
        Public ReadOnly Property DefaultView As BaseView
            Get
                Return MainView
            End Get
        End Property
        ''' <summary>
        ''' Always the main view here, even after a detail tab has been clicked. In DevExpress,
        ''' FocusedView can be the detail view that has focus.
        ''' </summary>
        Public ReadOnly Property FocusedView As BaseView
            Get
                Return MainView
            End Get
        End Property
        Public Property DataSource As Object
            Get
                Return _ds
            End Get
            Set(v As Object)
                _ds = v
                If _view Is Nothing Then MainView = New GridView()
                _view.Bind()
            End Set
        End Property
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            If _view Is Nothing Then MainView = New GridView()
            _view.ShowColumnHeaders()
            RaiseEvent Load(Me, EventArgs.Empty)
        End Sub
        Public Sub ForceInitialize()
            If _view Is Nothing Then MainView = New GridView()
            _view.Bind()
        End Sub
        Public Sub RefreshDataSource()
            _view?.RefreshData()
        End Sub
        ''' <summary>
        ''' Does nothing in this stub. In DevExpress, BeginUpdate locks the control from repainting
        ''' until the matching EndUpdate.
        ''' </summary>
        Public Sub BeginUpdate()
        End Sub
        Public Sub EndUpdate()
        End Sub
        ''' <summary>Writes the shown rows and columns to an .xls workbook.</summary>
        Public Sub ExportToXls(path As String)
            ExportToFile(path, False)
        End Sub
        ''' <summary>Writes the shown rows and columns to an .xlsx workbook.</summary>
        Public Sub ExportToXlsx(path As String)
            ExportToFile(path, True)
        End Sub
        Private Sub ExportToFile(path As String, xlsx As Boolean)
            If _view Is Nothing Then Return
            Dim cols = _view.VisibleColumnsInOrder()
            Dim rows As New List(Of Object())
            rows.Add(cols.Select(Function(c) CObj(If(c.Caption <> "", c.Caption, c.FieldName))).ToArray())
            For h = 0 To _view.RowCount - 1
                Dim hh = h
                rows.Add(cols.Select(Function(c) _view.GetRowCellValue(hh, c)).ToArray())
            Next
            SheetWriter.Write(path, If(_view.ViewCaption, "Sheet1"), rows, xlsx)
        End Sub
        ''' <summary>Prints the grid's picture through a print preview dialog.</summary>
        Public Sub ShowPrintPreview()
            ' Prints one page holding a bitmap of the DataGridView as it sits on screen, so rows
            ' scrolled out of view are not printed. DevExpress prints every row of the view
            ' through its printing system.
            Dim doc As New Drawing.Printing.PrintDocument
            AddHandler doc.PrintPage, Sub(s, e)
                                          Using bmp As New Bitmap(Math.Max(1, Grid.Width), Math.Max(1, Grid.Height))
                                              Grid.DrawToBitmap(bmp, New Rectangle(0, 0, bmp.Width, bmp.Height))
                                              e.Graphics.DrawImage(bmp, e.MarginBounds.Location)
                                          End Using
                                      End Sub
            Using dlg As New PrintPreviewDialog With {.Document = doc}
                dlg.ShowDialog(FindForm())
            End Using
        End Sub
        ''' <summary>A double-click opens the levels of the focused row beneath the grid, as a master row expands.</summary>
        Protected Overrides Sub OnDoubleClick(e As EventArgs)
            MyBase.OnDoubleClick(e)
            ShowDetails()
        End Sub
        ''' <summary>
        ''' Shows, beneath the grid, a tab per level whose relation the focused row's table has
        ''' (first node of each relation name), listing the row's child rows in the level's view.
        ''' </summary>
        Private Sub ShowDetails()
            Dim row = TryCast(_view?.GetFocusedRow(), DataRowView)
            Dim shown As New List(Of String)
            For Each n In If(row Is Nothing, New List(Of GridLevelNode), LevelTree.Nodes)
                Dim lv = TryCast(n.LevelTemplate, GridView)
                If lv Is Nothing OrElse shown.Contains(n.RelationName) OrElse Not row.Row.Table.ChildRelations.Contains(n.RelationName) Then Continue For
                shown.Add(n.RelationName)
                If Not Details.TabPages.ContainsKey(n.RelationName) Then
                    Details.TabPages.Add(n.RelationName, If(String.IsNullOrEmpty(lv.ViewCaption), n.RelationName, lv.ViewCaption))
                    Details.TabPages(n.RelationName).Controls.Add(New GridControl With {.Dock = DockStyle.Fill, .MainView = lv})
                End If
                DirectCast(Details.TabPages(n.RelationName).Controls(0), GridControl).DataSource = row.CreateChildView(n.RelationName)
            Next
            For Each p In Details.TabPages.Cast(Of TabPage)().Where(Function(x) Not shown.Contains(x.Name)).ToList()
                Details.TabPages.Remove(p)
            Next
            _detailsOpen = shown.Count > 0
            Details.Visible = _detailsOpen
        End Sub
        ''' <summary>
        ''' Empty here, so initialization is never deferred. DevExpress uses BeginInit and EndInit
        ''' to hold off layout until the designer's property settings are all applied.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Writes rows to a workbook through NPOI (.xls: HSSF, .xlsx: XSSF).</summary>
    Friend Class SheetWriter
        Public Shared Sub Write(path As String, sheetName As String, rows As List(Of Object()), xlsx As Boolean)
            Dim wb As NPOI.SS.UserModel.IWorkbook = If(xlsx OrElse path.EndsWith(".xlsx", StringComparison.OrdinalIgnoreCase), CType(New NPOI.XSSF.UserModel.XSSFWorkbook(), NPOI.SS.UserModel.IWorkbook), New NPOI.HSSF.UserModel.HSSFWorkbook())
            Dim sh = wb.CreateSheet(SafeName(sheetName))
            Dim dateStyle = wb.CreateCellStyle()
            dateStyle.DataFormat = wb.CreateDataFormat().GetFormat("dd/mm/yyyy")
            For r = 0 To rows.Count - 1
                Dim row = sh.CreateRow(r)
                For c = 0 To rows(r).Length - 1
                    Dim v = rows(r)(c)
                    Dim cell = row.CreateCell(c)
                    If v Is Nothing OrElse v Is DBNull.Value Then Continue For
                    If TypeOf v Is Date Then
                        cell.SetCellValue(CDate(v)) : cell.CellStyle = dateStyle
                    ElseIf TypeOf v Is Boolean Then
                        cell.SetCellValue(CBool(v))
                    ElseIf TypeOf v Is Decimal OrElse TypeOf v Is Double OrElse TypeOf v Is Single OrElse TypeOf v Is Integer OrElse TypeOf v Is Long OrElse TypeOf v Is Short OrElse TypeOf v Is Byte Then
                        cell.SetCellValue(Convert.ToDouble(v))
                    Else
                        cell.SetCellValue(Convert.ToString(v))
                    End If
                Next
            Next
            Using fs As New IO.FileStream(path, IO.FileMode.Create, IO.FileAccess.Write)
                wb.Write(fs)
            End Using
        End Sub
        Private Shared Function SafeName(n As String) As String
            Dim s = System.Text.RegularExpressions.Regex.Replace(If(n, ""), "[\[\]\*\?/\\:]", "")
            If s = "" Then s = "Sheet1"
            Return If(s.Length > 31, s.Substring(0, 31), s)
        End Function
    End Class

    Public Class GridLevelNode
        Public Property LevelTemplate As BaseView
        Public Property RelationName As String
        Public ReadOnly Property Nodes As New GridLevelNodeCollection
    End Class
    Public Class GridLevelNodeCollection : Inherits List(Of GridLevelNode)
        Public Overloads Function Add(relationName As String, template As BaseView) As GridLevelNode
            Dim n As New GridLevelNode With {.RelationName = relationName, .LevelTemplate = template}
            MyBase.Add(n)
            Return n
        End Function
        Public Overloads Sub Add(n As GridLevelNode)
            MyBase.Add(n)
        End Sub
    End Class

    Public Class GridSummaryItem
        Public Property SummaryType As SummaryItemType
        Public Property FieldName As String
        Public Property DisplayFormat As String
        Public Property Tag As Object
        Public Property SummaryValue As Object
        Public Sub New()
        End Sub
        Public Sub New(summaryType As SummaryItemType, fieldName As String, displayFormat As String)
            Me.SummaryType = summaryType : Me.FieldName = fieldName : Me.DisplayFormat = displayFormat
        End Sub
        ''' <summary>The summary as the footer shows it.</summary>
        Public Function GetDisplayText() As String
            If SummaryValue Is Nothing Then Return ""
            If String.IsNullOrEmpty(DisplayFormat) Then Return Convert.ToString(SummaryValue)
            Try
                Return String.Format(DisplayFormat, SummaryValue)
            Catch ex As FormatException
                Return Convert.ToString(SummaryValue)
            End Try
        End Function
    End Class
    Public Class GridColumnSummaryItem : Inherits GridSummaryItem
        Public Sub New()
        End Sub
        Public Sub New(summaryType As SummaryItemType)
            Me.SummaryType = summaryType
        End Sub
        Public Sub New(summaryType As SummaryItemType, fieldName As String, displayFormat As String)
            MyBase.New(summaryType, fieldName, displayFormat)
        End Sub
        Public Sub New(summaryType As SummaryItemType, fieldName As String, displayFormat As String, tag As Object)
            MyBase.New(summaryType, fieldName, displayFormat) : Me.Tag = tag
        End Sub
    End Class
    Public Class GridGroupSummaryItem : Inherits GridSummaryItem
        Public Property ShowInGroupColumnFooter As GridColumn
        Public Sub New()
        End Sub
        Public Sub New(summaryType As SummaryItemType, fieldName As String, showInColumn As GridColumn, displayFormat As String)
            MyBase.New(summaryType, fieldName, displayFormat) : ShowInGroupColumnFooter = showInColumn
        End Sub
    End Class

    ''' <summary>A colour for the cells or rows whose value meets a condition (Equal/.../Expression).</summary>
    Public Class StyleFormatCondition
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property Column As GridColumn
        Public Property Condition As FormatConditionEnum
        Public Property Expression As String
        Public Property Value1 As Object
        Public Property Value2 As Object
        Public Property ApplyToRow As Boolean
        Public Property Enabled As Boolean = True
    End Class

    Public Class GridFormatRule
        Public Property ApplyToRow As Boolean
        Public Property Column As GridColumn
        Public Property ColumnApplyTo As GridColumn
        Public Property Description As String
        Public Property Name As String
        Public Property Rule As FormatConditionRuleBase
        Public Property Tag As Object
        Public Property Enabled As Boolean = True
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Columns
    Public Class OptionsColumn
        Public Property AllowEdit As Boolean = True
        Public Property AllowFocus As Boolean = True
        Public Property AllowGroup As DefaultBoolean
        Public Property AllowMove As Boolean = True
        Public Property AllowSort As DefaultBoolean
        Public Property [ReadOnly] As Boolean
        Public Property AllowSize As Boolean = True
        Public Property FixedWidth As Boolean
    End Class
    Public Class OptionsColumnFilter
        Public Property AllowAutoFilter As Boolean = True
        Public Property AllowFilter As Boolean = True
    End Class

    Public Class GridColumnSummaryItemCollection : Inherits List(Of GridColumnSummaryItem)
        Public Overloads Sub AddRange(items As GridSummaryItem())
            For Each i In items : Add(DirectCast(i, GridColumnSummaryItem)) : Next
        End Sub
    End Class

    ''' <summary>A column of a GridView: the field it shows, caption, visibility, width, format and in-place editor.</summary>
    <DesignerCategory("Code")>
    Public Class GridColumn : Inherits Component
        Private _visible As Boolean, _visibleIndex As Integer = -1, _caption As String = "", _field As String = ""
        Friend View As GridView
        Public Property Name As String
        Public Property Width As Integer = 75
        Public Property MinWidth As Integer = 20
        Public Property MaxWidth As Integer
        Public Property ColumnEdit As RepositoryItem
        Public Property ToolTip As String
        Public Property UnboundExpression As String
        Public Property UnboundType As UnboundColumnType
        Public Property ShowButtonMode As ShowButtonModeEnum
        Public Property Tag As Object
        ''' <summary>
        ''' Stored but never read, because sorting comes only from SortInfo and the DataGridView's
        ''' header clicks. In DevExpress, setting a column's SortOrder sorts the view by that
        ''' column.
        ''' </summary>
        Public Property SortOrder As ColumnSortOrder
        Public Property GroupIndex As Integer = -1
        Public ReadOnly Property AppearanceCell As New AppearanceObject
        Public ReadOnly Property AppearanceHeader As New AppearanceObject
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property GroupFormat As New FormatInfo
        Public ReadOnly Property OptionsColumn As New OptionsColumn
        Public ReadOnly Property OptionsFilter As New OptionsColumnFilter
        Public ReadOnly Property Summary As New GridColumnSummaryItemCollection
        Public Property ColumnType As Type = GetType(Object)
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(v As String)
                _caption = If(v, "") : View?.CaptionChanged(Me)
            End Set
        End Property
        Public Property FieldName As String
            Get
                Return _field
            End Get
            Set(v As String)
                _field = If(v, "") : View?.ColumnsChanged()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(v As Boolean)
                _visible = v
                If v AndAlso _visibleIndex < 0 Then _visibleIndex = If(View Is Nothing, 0, View.Columns.Where(Function(c) c.Visible).Count())
                If Not v Then _visibleIndex = -1
                View?.ColumnsChanged()
            End Set
        End Property
        Public Property VisibleIndex As Integer
            Get
                Return _visibleIndex
            End Get
            Set(v As Integer)
                _visibleIndex = v : _visible = v >= 0 : View?.ColumnsChanged()
            End Set
        End Property
        ''' <summary>The first summary item (made when first asked for).</summary>
        Public ReadOnly Property SummaryItem As GridColumnSummaryItem
            Get
                If Summary.Count = 0 Then Summary.Add(New GridColumnSummaryItem With {.SummaryType = SummaryItemType.None, .FieldName = _field})
                Return Summary(0)
            End Get
        End Property
        Public ReadOnly Property AbsoluteIndex As Integer
            Get
                Return If(View Is Nothing, -1, View.Columns.IndexOf(Me))
            End Get
        End Property
        ''' <summary>
        ''' Only sets GroupIndex, which nothing else reads, so the rows stay ungrouped. In
        ''' DevExpress, grouping by a column shows group rows with negative row handles.
        ''' </summary>
        Public Sub Group()
            GroupIndex = 0
        End Sub
        Public Sub BestFit()
            View?.BestFitColumns()
        End Sub
        Public Function GetCaption() As String
            Return If(_caption <> "", _caption, _field)
        End Function
    End Class

    Public Class GridColumnSortInfo
        Public Property Column As GridColumn
        Public Property SortOrder As ColumnSortOrder
        Public Sub New(column As GridColumn, sortOrder As ColumnSortOrder)
            Me.Column = column : Me.SortOrder = sortOrder
        End Sub
    End Class

    Public Class GridColumnCollection : Inherits Collections.ObjectModel.Collection(Of GridColumn)
        Private ReadOnly _view As GridView
        Friend Sub New(view As GridView)
            _view = view
        End Sub
        Public Sub AddRange(cols As GridColumn())
            For Each c In cols : Add(c) : Next
        End Sub
        Default Public Overloads ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                Return ColumnByFieldName(fieldName)
            End Get
        End Property
        Public Function ColumnByFieldName(fieldName As String) As GridColumn
            Return Me.FirstOrDefault(Function(c) String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase))
        End Function
        Public Function ColumnByName(name As String) As GridColumn
            Return Me.FirstOrDefault(Function(c) String.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase))
        End Function
        Public Function AddField(fieldName As String) As GridColumn
            Dim c As New GridColumn With {.FieldName = fieldName, .Caption = fieldName}
            Add(c)
            Return c
        End Function
        Public Function AddVisible(fieldName As String, Optional caption As String = Nothing) As GridColumn
            Dim c = AddField(fieldName)
            If caption IsNot Nothing Then c.Caption = caption
            c.Visible = True
            Return c
        End Function
        Protected Overrides Sub InsertItem(index As Integer, item As GridColumn)
            MyBase.InsertItem(index, item) : item.View = _view : _view.ColumnsChanged()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index) : _view.ColumnsChanged()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems() : _view.ColumnsChanged()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Base
    Public Enum ShowButtonModeEnum : [Default] : ShowAlways : ShowForFocusedRow : ShowForFocusedCell : ShowOnlyInEditor : End Enum
    Public Enum ShowFilterPanelMode : [Default] : ShowAlways : Never : End Enum

    ''' <summary>Base of the grid's views.</summary>
    <DesignerCategory("Code")>
    Public Class BaseView : Inherits Component
        Implements ISupportInitialize
        Public Property Name As String
        Public Property Tag As Object
        Public Overridable Sub RefreshData()
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
    Public Class ColumnView : Inherits BaseView
    End Class

    Public Class CellValueChangedEventArgs : Inherits EventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
        Public Sub New(rowHandle As Integer, column As GridColumn, value As Object)
            Me.RowHandle = rowHandle : Me.Column = column : Me.Value = value
        End Sub
    End Class
    Public Delegate Sub CellValueChangedEventHandler(sender As Object, e As CellValueChangedEventArgs)

    Public Class CustomColumnDataEventArgs : Inherits EventArgs
        Public Property Column As GridColumn
        Public Property ListSourceRowIndex As Integer
        Public Property IsGetData As Boolean
        Public Property IsSetData As Boolean
        Public Property Value As Object
        Public Property Row As Object
    End Class
    Public Delegate Sub CustomColumnDataEventHandler(sender As Object, e As CustomColumnDataEventArgs)

    Public Class RowFilterEventArgs : Inherits HandledEventArgs
        Public Property ListSourceRow As Integer
        Public Property Visible As Boolean = True
    End Class
    Public Delegate Sub RowFilterEventHandler(sender As Object, e As RowFilterEventArgs)

    Public Class FocusedRowChangedEventArgs : Inherits EventArgs
        Public ReadOnly Property PrevFocusedRowHandle As Integer
        Public ReadOnly Property FocusedRowHandle As Integer
        Public Sub New(prev As Integer, focused As Integer)
            PrevFocusedRowHandle = prev : FocusedRowHandle = focused
        End Sub
    End Class
    Public Delegate Sub FocusedRowChangedEventHandler(sender As Object, e As FocusedRowChangedEventArgs)

    Public Class RowCellStyleEventArgs : Inherits EventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property CellValue As Object
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Sub New(rowHandle As Integer, column As GridColumn, value As Object)
            Me.RowHandle = rowHandle : Me.Column = column : CellValue = value
        End Sub
    End Class
    Public Delegate Sub RowCellStyleEventHandler(sender As Object, e As RowCellStyleEventArgs)
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid
    Public Enum GroupFooterShowMode : Hidden : VisibleIfExpanded : VisibleAlways : End Enum

    Public Class GridOptionsBehavior
        Friend Changed As Action
        Private _editable As Boolean = True, _readOnly As Boolean
        Public Property AutoExpandAllGroups As Boolean
        Public Property AllowAddRows As DefaultBoolean
        Public Property AllowDeleteRows As DefaultBoolean
        Public Property Editable As Boolean
            Get
                Return _editable
            End Get
            Set(v As Boolean)
                _editable = v : Changed?.Invoke()
            End Set
        End Property
        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(v As Boolean)
                _readOnly = v : Changed?.Invoke()
            End Set
        End Property
    End Class
    Public Class GridOptionsView
        Friend Changed As Action
        Private _footer As Boolean, _indicator As Boolean = True, _autoWidth As Boolean = True
        Public Property ShowGroupPanel As Boolean = True
        Public Property EnableAppearanceEvenRow As Boolean
        Public Property EnableAppearanceOddRow As Boolean
        Public Property GroupFooterShowMode As GroupFooterShowMode
        Public Property HeaderFilterButtonShowMode As XtraEditors.Controls.FilterButtonShowMode
        Public Property ShowButtonMode As ShowButtonModeEnum
        Public Property ShowFilterPanelMode As ShowFilterPanelMode
        Public Property ShowAutoFilterRow As Boolean
        Public Property ShowGroupedColumns As Boolean
        Public Property ColumnAutoWidth As Boolean
            Get
                Return _autoWidth
            End Get
            Set(v As Boolean)
                _autoWidth = v : Changed?.Invoke()
            End Set
        End Property
        Public Property ShowFooter As Boolean
            Get
                Return _footer
            End Get
            Set(v As Boolean)
                _footer = v : Changed?.Invoke()
            End Set
        End Property
        Public Property ShowIndicator As Boolean
            Get
                Return _indicator
            End Get
            Set(v As Boolean)
                _indicator = v : Changed?.Invoke()
            End Set
        End Property
    End Class
    Public Class GridOptionsSelection
        Friend Changed As Action
        Private _multi As Boolean
        Public Property EnableAppearanceFocusedCell As Boolean = True
        Public Property EnableAppearanceFocusedRow As Boolean = True
        Public Property MultiSelect As Boolean
            Get
                Return _multi
            End Get
            Set(v As Boolean)
                _multi = v : Changed?.Invoke()
            End Set
        End Property
    End Class
    Public Class GridOptionsCustomization
        Public Property AllowColumnMoving As Boolean = True
        Public Property AllowColumnResizing As Boolean = True
        Public Property AllowFilter As Boolean = True
        Public Property AllowGroup As Boolean = True
        Public Property AllowQuickHideColumns As Boolean = True
        Public Property AllowSort As Boolean = True
    End Class
    Public Class GridOptionsDetail
        Public Property AllowExpandEmptyDetails As Boolean
        Public Property EnableMasterViewMode As Boolean = True
    End Class
    Public Class GridOptionsEditForm
        Public Property PopupEditFormWidth As Integer
    End Class
    Public Class GridOptionsFilter
        Public Property UseNewCustomFilterDialog As Boolean
    End Class
    Public Class GridOptionsFind
        Public Property AlwaysVisible As Boolean
        Public Property FindFilterColumns As String
        Public Property ShowCloseButton As Boolean = True
    End Class
    Public Class GridOptionsMenu
        Public Property ShowAddNewSummaryItem As DefaultBoolean
        Public Property EnableColumnMenu As Boolean = True
    End Class
    Public Class GridOptionsPrint
        Public Property ExpandAllDetails As Boolean
        Public Property PrintDetails As Boolean
        Public Property PrintPreview As Boolean
        Public Property UsePrintStyles As Boolean
    End Class
    Public Class GridViewAppearances
        Public ReadOnly Property ColumnFilterButton As New AppearanceObject
        Public ReadOnly Property EvenRow As New AppearanceObject
        Public ReadOnly Property OddRow As New AppearanceObject
        Public ReadOnly Property GroupPanel As New AppearanceObject
        Public ReadOnly Property SelectedRow As New AppearanceObject
        Public ReadOnly Property FocusedRow As New AppearanceObject
        Public ReadOnly Property HeaderPanel As New AppearanceObject
        Public ReadOnly Property Row As New AppearanceObject
        Public ReadOnly Property FooterPanel As New AppearanceObject
    End Class

    Public Class RowStyleEventArgs : Inherits EventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property HighPriority As Boolean
        Public Sub New(rowHandle As Integer)
            Me.RowHandle = rowHandle
        End Sub
    End Class
    Public Delegate Sub RowStyleEventHandler(sender As Object, e As RowStyleEventArgs)

    Public Class IndicatorObjectInfoArgs
        Public Property DisplayText As String
        Public Property ImageIndex As Integer = -1
        Public Property IsRowIndicator As Boolean
    End Class
    Public Class RowIndicatorCustomDrawEventArgs : Inherits HandledEventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Info As New IndicatorObjectInfoArgs
        Public ReadOnly Property Graphics As Graphics
        Public ReadOnly Property Bounds As Rectangle
        Public Sub New(rowHandle As Integer, g As Graphics, bounds As Rectangle)
            Me.RowHandle = rowHandle : Graphics = g : Me.Bounds = bounds : Info.IsRowIndicator = rowHandle >= 0
        End Sub
    End Class
    Public Delegate Sub RowIndicatorCustomDrawEventHandler(sender As Object, e As RowIndicatorCustomDrawEventArgs)

    Public Class RowCellCustomDrawEventArgs : Inherits HandledEventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property CellValue As Object
        Public Property DisplayText As String
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Sub New(rowHandle As Integer, column As GridColumn, value As Object, text As String)
            Me.RowHandle = rowHandle : Me.Column = column : CellValue = value : DisplayText = text
        End Sub
    End Class
    Public Delegate Sub RowCellCustomDrawEventHandler(sender As Object, e As RowCellCustomDrawEventArgs)

    ''' <summary>
    ''' The table view of a GridControl: maps its Columns onto the DataGridView, row handles onto
    ''' its rows (handle = row index in the shown order) and raises the view events from the grid's.
    ''' </summary>
    Public Class GridView : Inherits ColumnView
        Public Event DoubleClick As EventHandler
        Public Event Click As EventHandler
        Public Event KeyDown As KeyEventHandler
        Public Event FocusedRowChanged As FocusedRowChangedEventHandler
        Public Event RowStyle As RowStyleEventHandler
        Public Event RowCellStyle As RowCellStyleEventHandler
        Public Event CustomDrawCell As RowCellCustomDrawEventHandler
        Public Event CustomDrawRowIndicator As RowIndicatorCustomDrawEventHandler
        Public Event CellValueChanged As CellValueChangedEventHandler
        Public Event CustomSummaryCalculate As CustomSummaryEventHandler
        Public Event CustomRowFilter As RowFilterEventHandler
        Public Event CustomUnboundColumnData As CustomColumnDataEventHandler
        Public Event SelectionChanged As EventHandler

        Private _grid As GridControl, _filter As String = "", _view As DataView, _bound As Boolean, _prevFocus As Integer = GridControl.InvalidRowHandle
        Private _filtered As DataView, _ownFilter As String, _shownFilter As String
        Public ReadOnly Property Columns As GridColumnCollection
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior
        Public ReadOnly Property OptionsView As New GridOptionsView
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection
        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization
        Public ReadOnly Property OptionsDetail As New GridOptionsDetail
        Public ReadOnly Property OptionsEditForm As New GridOptionsEditForm
        Public ReadOnly Property OptionsFilter As New GridOptionsFilter
        Public ReadOnly Property OptionsFind As New GridOptionsFind
        Public ReadOnly Property OptionsMenu As New GridOptionsMenu
        Public ReadOnly Property OptionsPrint As New GridOptionsPrint
        Public ReadOnly Property Appearance As New GridViewAppearances
        Public ReadOnly Property FormatConditions As New List(Of StyleFormatCondition)
        Public ReadOnly Property FormatRules As New List(Of GridFormatRule)
        Public ReadOnly Property GroupSummary As New List(Of GridSummaryItem)
        Public ReadOnly Property SortInfo As New List(Of GridColumnSortInfo)
        Public Property DetailHeight As Integer
        Public Property FixedLineWidth As Integer
        Public Property GroupCount As Integer
        Public Property IndicatorWidth As Integer = -1
        Public Property ViewCaption As String
        Public Property RowHeight As Integer = -1

        Public Sub New()
            Columns = New GridColumnCollection(Me)
            OptionsBehavior.Changed = AddressOf ColumnsChanged
            OptionsView.Changed = AddressOf ColumnsChanged
            OptionsSelection.Changed = AddressOf ColumnsChanged
        End Sub
        Public Sub New(container As IContainer)
            Me.New()
            container?.Add(Me)
        End Sub

        ''' <summary>The DataGridView that shows this view: its grid's, while it is the grid's main view.</summary>
        Private ReadOnly Property Dgv As DataGridView
            Get
                Return If(_grid IsNot Nothing AndAlso _grid.MainView Is Me, _grid.Grid, Nothing)
            End Get
        End Property

        Public Property GridControl As GridControl
            Get
                Return _grid
            End Get
            Set(v As GridControl)
                If v Is _grid Then Return
                _grid = v
                If v Is Nothing Then Return
                ' A view joined to a grid leaves the grid its main view: only the view the grid
                ' shows (Dgv) takes the DataGridView's events.
                Dim g = v.Grid
                AddHandler g.DoubleClick, Sub(s, e) If s Is Dgv Then RaiseEvent DoubleClick(Me, e)
                AddHandler g.Click, Sub(s, e) If s Is Dgv Then RaiseEvent Click(Me, e)
                AddHandler g.KeyDown, Sub(s, e) If s Is Dgv Then RaiseEvent KeyDown(Me, e)
                AddHandler g.CurrentCellChanged, Sub(s, e) If s Is Dgv Then CheckFocusedRow()
                AddHandler g.SelectionChanged, Sub(s, e) If s Is Dgv Then RaiseEvent SelectionChanged(Me, e)
                AddHandler g.CellFormatting, Sub(s, e) If s Is Dgv Then FormatCell(s, e)
                AddHandler g.CellValueChanged, Sub(s, e) If s Is Dgv Then GridCellValueChanged(s, e)
                ' An editor left with its value unchanged (Mono writes it back all the same) leaves its row unchanged.
                AddHandler g.CellEndEdit, Sub(s, e) If s Is Dgv AndAlso e.RowIndex >= 0 Then KeepUnchanged(TryCast(g.Rows(e.RowIndex).DataBoundItem, DataRowView)?.Row)
                ' A check box's click is stored at once (Mono raises no CurrentCellDirtyStateChanged).
                AddHandler g.CellContentClick, Sub(s, e) If s Is Dgv AndAlso g.IsCurrentCellInEditMode AndAlso TypeOf g.CurrentCell Is DataGridViewCheckBoxCell Then g.CommitEdit(DataGridViewDataErrorContexts.Commit)
                AddHandler g.RowPostPaint, Sub(s, e) If s Is Dgv Then PaintIndicator(s, e)
                AddHandler g.DataError, Sub(s, e) e.ThrowException = False
                AddHandler g.CellContentClick, Sub(s, e) If s Is Dgv Then GridCellContentClick(s, e)
                AddHandler g.DataBindingComplete, Sub(s, e) If s Is Dgv Then AfterBinding()
                If Dgv IsNot Nothing AndAlso _grid.DataSource IsNot Nothing Then Bind()
            End Set
        End Property

        ''' <summary>The rows the view shows: the DataView of a bound DataTable, else the grid's DataSource.</summary>
        Public ReadOnly Property DataSource As Object
            Get
                If _view IsNot Nothing AndAlso _grid IsNot Nothing AndAlso _grid.MainView Is Me Then Return _view
                Return _grid?.DataSource
            End Get
        End Property

        ''' <summary>Binds the grid to the control's DataSource (a DataTable through its DefaultView, as WinForms binding does).</summary>
        Friend Sub Bind()
            If _grid Is Nothing Then Return
            Dim src = _grid.DataSource
            If TypeOf src Is DataSet AndAlso DirectCast(src, DataSet).Tables.Count > 0 Then
                src = If(String.IsNullOrEmpty(_grid.DataMember), DirectCast(src, DataSet).Tables(0), DirectCast(src, DataSet).Tables(_grid.DataMember))
            End If
            _view = If(TryCast(src, DataView), TryCast(src, DataTable)?.DefaultView)
            ApplyFilter()
            If Columns.Count = 0 AndAlso src IsNot Nothing Then PopulateColumns()
            _bound = False
            BuildColumns()
            Dgv.DataSource = If(_view, src)
            _bound = True
            AfterBinding()
        End Sub

        ''' <summary>Makes the DataGridView's columns from Columns (visible ones, by VisibleIndex).</summary>
        Friend Sub ColumnsChanged()
            If _grid IsNot Nothing AndAlso _bound Then BuildColumns() : AfterBinding()
        End Sub
        ''' <summary>Before any data: the columns' headers are shown (on an empty grid).</summary>
        Friend Sub ShowColumnHeaders()
            If Not _bound AndAlso Dgv IsNot Nothing AndAlso Dgv.DataSource Is Nothing AndAlso Dgv.Columns.Count = 0 Then BuildColumns()
        End Sub
        Friend Sub CaptionChanged(c As GridColumn)
            Dim dc = Dgv?.Columns.Cast(Of DataGridViewColumn)().FirstOrDefault(Function(x) x.Tag Is c)
            If dc IsNot Nothing Then dc.HeaderText = c.GetCaption()
        End Sub
        Friend Function VisibleColumnsInOrder() As List(Of GridColumn)
            Return Columns.Where(Function(c) c.Visible).OrderBy(Function(c) c.VisibleIndex).ToList()
        End Function
        Private Sub BuildColumns()
            Dim g = Dgv
            If g Is Nothing Then Return
            ' No current cell stays behind in the columns removed: it goes back to the first column (Mono's
            ' DataGridView paints from the column it scrolled to for it, which a rebuild may not reach yet).
            If g.CurrentCell IsNot Nothing Then g.CurrentCell = g.CurrentRow.Cells(0)
            g.CurrentCell = Nothing
            g.Columns.Clear()
            Dim table = SourceTable()
            For Each c In VisibleColumnsInOrder()
                Dim dc As DataGridViewColumn
                If TypeOf c.ColumnEdit Is RepositoryItemCheckEdit OrElse (table IsNot Nothing AndAlso table.Columns.Contains(c.FieldName) AndAlso table.Columns(c.FieldName).DataType Is GetType(Boolean) AndAlso c.ColumnEdit Is Nothing) Then
                    Dim ce = If(TryCast(c.ColumnEdit, RepositoryItemCheckEdit), New RepositoryItemCheckEdit)
                    dc = New DataGridViewCheckBoxColumn With {.CellTemplate = New CheckCell, .TrueValue = ce.ValueChecked, .FalseValue = ce.ValueUnchecked}
                ElseIf TypeOf c.ColumnEdit Is RepositoryItemButtonEdit AndAlso Not TypeOf c.ColumnEdit Is RepositoryItemPopupBase Then
                    Dim be = DirectCast(c.ColumnEdit, RepositoryItemButtonEdit)
                    dc = New DataGridViewButtonColumn With {.Text = If(be.Buttons.FirstOrDefault()?.Caption, "..."), .UseColumnTextForButtonValue = String.IsNullOrEmpty(c.FieldName) OrElse be.TextEditStyle = XtraEditors.Controls.TextEditStyles.HideTextEditor}
                Else
                    dc = New DataGridViewTextBoxColumn()
                End If
                dc.Tag = c
                dc.Name = If(c.Name, c.FieldName)
                dc.HeaderText = c.GetCaption()
                dc.DataPropertyName = If(c.UnboundType = UnboundColumnType.Bound AndAlso (table Is Nothing OrElse table.Columns.Contains(c.FieldName)), c.FieldName, "")
                dc.Width = Math.Max(c.Width, Math.Max(c.MinWidth, 5))
                dc.MinimumWidth = Math.Max(2, c.MinWidth)
                dc.ReadOnly = Not OptionsBehavior.Editable OrElse OptionsBehavior.ReadOnly OrElse Not c.OptionsColumn.AllowEdit OrElse c.OptionsColumn.ReadOnly
                dc.DefaultCellStyle.Format = c.DisplayFormat.NetFormat
                If c.AppearanceCell.Options.UseBackColor Then dc.DefaultCellStyle.BackColor = c.AppearanceCell.BackColor
                If c.AppearanceCell.Options.UseForeColor Then dc.DefaultCellStyle.ForeColor = c.AppearanceCell.ForeColor
                If c.AppearanceCell.Options.UseTextOptions AndAlso c.AppearanceCell.TextOptions.HAlignment = HorzAlignment.Far Then dc.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                If c.AppearanceCell.Options.UseTextOptions AndAlso c.AppearanceCell.TextOptions.HAlignment = HorzAlignment.Center Then dc.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dc.SortMode = If(c.OptionsColumn.AllowSort = DefaultBoolean.False, DataGridViewColumnSortMode.NotSortable, DataGridViewColumnSortMode.Automatic)
                g.Columns.Add(dc)
            Next
            g.ReadOnly = Not OptionsBehavior.Editable OrElse OptionsBehavior.ReadOnly
            g.MultiSelect = OptionsSelection.MultiSelect
            g.RowHeadersVisible = OptionsView.ShowIndicator
            g.AutoSizeColumnsMode = If(OptionsView.ColumnAutoWidth, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
            If Appearance.EvenRow.Options.UseBackColor AndAlso OptionsView.EnableAppearanceEvenRow Then g.AlternatingRowsDefaultCellStyle.BackColor = Appearance.EvenRow.BackColor
            If Appearance.SelectedRow.Options.UseBackColor Then g.DefaultCellStyle.SelectionBackColor = Appearance.SelectedRow.BackColor
        End Sub
        ''' <summary>A check cell ticked for its TrueValue and storing TrueValue / FalseValue (Mono's ticks only Booleans and stores a Boolean).</summary>
        Private Class CheckCell : Inherits DataGridViewCheckBoxCell
            Protected Overrides Function GetValue(rowIndex As Integer) As Object
                Return RepositoryItemLookUpEditBase.SameKey(MyBase.GetValue(rowIndex), TrueValue)
            End Function
            Public Overrides Function ParseFormattedValue(formattedValue As Object, cellStyle As DataGridViewCellStyle, formattedValueTypeConverter As TypeConverter, valueTypeConverter As TypeConverter) As Object
                Return If(CBool(formattedValue), TrueValue, FalseValue)
            End Function
        End Class
        Private Function SourceTable() As DataTable
            If _view IsNot Nothing Then Return _view.Table
            Return TryCast(_grid?.DataSource, DataTable)
        End Function

        ''' <summary>After (re)binding: CustomRowFilter, sort info, summaries and the focused row.</summary>
        Private Sub AfterBinding()
            If Dgv Is Nothing OrElse Not _bound Then Return
            If _view IsNot Nothing AndAlso SortInfo.Count > 0 AndAlso String.IsNullOrEmpty(_view.Sort) Then
                _view.Sort = String.Join(", ", SortInfo.Where(Function(s) s.Column IsNot Nothing).Select(Function(s) "[" & s.Column.FieldName & "]" & If(s.SortOrder = ColumnSortOrder.Descending, " DESC", "")))
            End If
            ApplyCustomFilter()
            UpdateFooter()
            CheckFocusedRow()
        End Sub
        Private _filtering As Boolean
        Private Sub ApplyCustomFilter()
            If CustomRowFilterEvent Is Nothing OrElse _filtering OrElse Dgv.DataSource Is Nothing Then Return
            _filtering = True
            Try
                Dim cm = TryCast(_grid.BindingContext?(Dgv.DataSource), CurrencyManager)
                cm?.SuspendBinding()
                For Each r As DataGridViewRow In Dgv.Rows
                    If r.IsNewRow Then Continue For
                    Dim a As New RowFilterEventArgs With {.ListSourceRow = ListSourceIndex(r.DataBoundItem)}
                    RaiseEvent CustomRowFilter(Me, a)
                    If a.Handled Then r.Visible = a.Visible
                Next
                cm?.ResumeBinding()
            Finally
                _filtering = False
            End Try
        End Sub
        Private Function ListSourceIndex(item As Object) As Integer
            If TypeOf item Is DataRowView Then Return DirectCast(item, DataRowView).Row.Table.Rows.IndexOf(DirectCast(item, DataRowView).Row)
            Dim l = TryCast(_grid.DataSource, IList)
            Return If(l Is Nothing, -1, l.IndexOf(item))
        End Function

        ''' <summary>Footer: the column summaries (Sum, Count, Min, Max, Average, Custom through CustomSummaryCalculate).</summary>
        Private Sub UpdateFooter()
            Dim items = Columns.SelectMany(Function(c) c.Summary.Select(Function(s) (c, s))).Where(Function(x) x.s.SummaryType <> SummaryItemType.None).ToList()
            _grid.Footer.Visible = OptionsView.ShowFooter AndAlso items.Count > 0
            If items.Count = 0 Then Return
            Dim parts As New List(Of String)
            For Each x In items
                Dim field = If(String.IsNullOrEmpty(x.s.FieldName), x.c.FieldName, x.s.FieldName)
                Dim vals As New List(Of Object)
                For h = 0 To RowCount - 1 : vals.Add(GetRowCellValue(h, field)) : Next
                Dim nums = vals.Where(Function(v) v IsNot Nothing AndAlso v IsNot DBNull.Value AndAlso IsNumeric(v)).Select(Function(v) Convert.ToDecimal(v)).ToList()
                Select Case x.s.SummaryType
                    Case SummaryItemType.Sum : x.s.SummaryValue = nums.Sum()
                    Case SummaryItemType.Count : x.s.SummaryValue = vals.Count
                    Case SummaryItemType.Min : x.s.SummaryValue = If(nums.Count > 0, CObj(nums.Min()), Nothing)
                    Case SummaryItemType.Max : x.s.SummaryValue = If(nums.Count > 0, CObj(nums.Max()), Nothing)
                    Case SummaryItemType.Average : x.s.SummaryValue = If(nums.Count > 0, CObj(nums.Average()), Nothing)
                    Case SummaryItemType.Custom
                        Dim a As New CustomSummaryEventArgs With {.Item = x.s, .SummaryProcess = CustomSummaryProcess.Start}
                        RaiseEvent CustomSummaryCalculate(Me, a)
                        For h = 0 To RowCount - 1
                            a.SummaryProcess = CustomSummaryProcess.Calculate : a.RowHandle = h : a.FieldValue = vals(h)
                            RaiseEvent CustomSummaryCalculate(Me, a)
                        Next
                        a.SummaryProcess = CustomSummaryProcess.Finalize
                        RaiseEvent CustomSummaryCalculate(Me, a)
                        x.s.SummaryValue = a.TotalValue
                End Select
                parts.Add(x.c.GetCaption() & ": " & x.s.GetDisplayText())
            Next
            ' All summaries go into one label docked under the grid, joined by spaces as "caption:
            ' text". DevExpress draws each summary in its own column's footer cell. The values
            ' here come from every row counted by RowCount, including rows that CustomRowFilter
            ' hid.
            _grid.Footer.Text = String.Join("    ", parts)
        End Sub

        Private Function ColumnOf(dgvColumnIndex As Integer) As GridColumn
            If dgvColumnIndex < 0 OrElse dgvColumnIndex >= Dgv.Columns.Count Then Return Nothing
            Return TryCast(Dgv.Columns(dgvColumnIndex).Tag, GridColumn)
        End Function

        ''' <summary>Cell text and colours: lookups show their display text, unbound columns ask CustomUnboundColumnData, then format conditions, RowStyle, RowCellStyle and CustomDrawCell.</summary>
        Private Sub FormatCell(sender As Object, e As DataGridViewCellFormattingEventArgs)
            If e.RowIndex < 0 Then Return
            Dim col = ColumnOf(e.ColumnIndex)
            If col Is Nothing Then Return
            Dim value = e.Value
            If Dgv.Columns(e.ColumnIndex).DataPropertyName = "" AndAlso Not TypeOf Dgv.Columns(e.ColumnIndex) Is DataGridViewButtonColumn Then
                value = GetRowCellValue(e.RowIndex, col) : e.Value = value
            End If
            If TypeOf col.ColumnEdit Is RepositoryItemLookUpEditBase AndAlso value IsNot Nothing AndAlso value IsNot DBNull.Value Then
                e.Value = col.ColumnEdit.GetDisplayText(value) : e.FormattingApplied = True
            ElseIf TypeOf Dgv.Columns(e.ColumnIndex) Is DataGridViewTextBoxColumn AndAlso col.DisplayFormat.FormatString.Contains("{0") Then
                e.Value = col.DisplayFormat.GetDisplayText(value) : e.FormattingApplied = True
            End If
            Dim style As New AppearanceObject
            For Each fc In FormatConditions.Where(Function(f) f.Enabled)
                If (fc.ApplyToRow OrElse fc.Column Is col OrElse fc.Column Is Nothing) AndAlso Meets(fc.Condition, fc.Expression, fc.Value1, fc.Value2, e.RowIndex, fc.Column) Then Merge(style, fc.Appearance)
            Next
            For Each fr In FormatRules.Where(Function(f) f.Enabled AndAlso f.Rule IsNot Nothing)
                Dim target = If(fr.ColumnApplyTo, fr.Column)
                If Not (fr.ApplyToRow OrElse target Is col) Then Continue For
                Dim rv = TryCast(fr.Rule, FormatConditionRuleValue), re = TryCast(fr.Rule, FormatConditionRuleExpression)
                Dim ok = If(rv IsNot Nothing, Meets(CType(CInt(rv.Condition), FormatConditionEnum), Nothing, rv.Value1, rv.Value2, e.RowIndex, fr.Column),
                            re IsNot Nothing AndAlso Meets(FormatConditionEnum.Expression, re.Expression, Nothing, Nothing, e.RowIndex, fr.Column))
                If ok Then Merge(style, fr.Rule.Appearance)
            Next
            If RowStyleEvent IsNot Nothing Then
                Dim a As New RowStyleEventArgs(e.RowIndex)
                RaiseEvent RowStyle(Me, a)
                Merge(style, a.Appearance)
            End If
            If RowCellStyleEvent IsNot Nothing Then
                Dim a As New RowCellStyleEventArgs(e.RowIndex, col, value)
                RaiseEvent RowCellStyle(Me, a)
                Merge(style, a.Appearance)
            End If
            ' The event's Handled flag is never read, and the arguments carry no Graphics, so a
            ' handler can only change the text and the colours. In DevExpress, a CustomDrawCell
            ' handler that sets Handled to True paints the cell itself and skips the default
            ' painting.
            If CustomDrawCellEvent IsNot Nothing Then
                Dim a As New RowCellCustomDrawEventArgs(e.RowIndex, col, value, Convert.ToString(e.Value))
                RaiseEvent CustomDrawCell(Me, a)
                If a.DisplayText <> Convert.ToString(e.Value) Then e.Value = a.DisplayText : e.FormattingApplied = True
                Merge(style, a.Appearance)
            End If
            If style.Options.UseBackColor Then e.CellStyle.BackColor = style.BackColor
            If style.Options.UseForeColor Then e.CellStyle.ForeColor = style.ForeColor
            If style.Options.UseFont AndAlso style.Font IsNot Nothing Then e.CellStyle.Font = style.Font
        End Sub
        Private Shared Sub Merge(target As AppearanceObject, src As AppearanceObject)
            If src.Options.UseBackColor AndAlso Not src.BackColor.IsEmpty Then target.BackColor = src.BackColor
            If src.Options.UseForeColor AndAlso Not src.ForeColor.IsEmpty Then target.ForeColor = src.ForeColor
            If src.Options.UseFont AndAlso src.Font IsNot Nothing Then target.Font = src.Font
        End Sub
        ''' <summary>Whether a row meets a condition: compares the column's value, or evaluates an expression over the row.</summary>
        Private Function Meets(cond As FormatConditionEnum, expr As String, v1 As Object, v2 As Object, handle As Integer, col As GridColumn) As Boolean
            Try
                If cond = FormatConditionEnum.Expression Then
                    Dim r = GetDataRow(handle)
                    If r Is Nothing OrElse String.IsNullOrEmpty(expr) Then Return False
                    ' The expression goes through DataTable.Select, so it must be written in
                    ' DataColumn expression syntax. DevExpress evaluates format expressions in its
                    ' own criteria language. Any parse failure ends in the catch below and counts
                    ' as not met.
                    Return r.Table.Select(expr).Contains(r)
                End If
                If col Is Nothing Then Return False
                Dim v = GetRowCellValue(handle, col)
                If v Is Nothing OrElse v Is DBNull.Value Then Return cond = FormatConditionEnum.Equal AndAlso (v1 Is Nothing OrElse v1 Is DBNull.Value)
                Dim c = Compare(v, v1)
                Select Case cond
                    Case FormatConditionEnum.Equal : Return c = 0
                    Case FormatConditionEnum.NotEqual : Return c <> 0
                    Case FormatConditionEnum.Less : Return c < 0
                    Case FormatConditionEnum.Greater : Return c > 0
                    Case FormatConditionEnum.LessOrEqual : Return c <= 0
                    Case FormatConditionEnum.GreaterOrEqual : Return c >= 0
                    Case FormatConditionEnum.Between : Return c >= 0 AndAlso Compare(v, v2) <= 0
                    Case FormatConditionEnum.NotBetween : Return c < 0 OrElse Compare(v, v2) > 0
                End Select
            Catch ex As Exception
            End Try
            Return False
        End Function
        Private Shared Function Compare(a As Object, b As Object) As Integer
            If b Is Nothing OrElse b Is DBNull.Value Then Return 1
            If IsNumeric(a) AndAlso IsNumeric(b) Then Return Convert.ToDecimal(a).CompareTo(Convert.ToDecimal(b))
            If TypeOf a Is Date AndAlso IsDate(b) Then Return CDate(a).CompareTo(CDate(b))
            Return String.Compare(Convert.ToString(a), Convert.ToString(b), StringComparison.OrdinalIgnoreCase)
        End Function

        Private Sub PaintIndicator(sender As Object, e As DataGridViewRowPostPaintEventArgs)
            If CustomDrawRowIndicatorEvent Is Nothing OrElse Not Dgv.RowHeadersVisible Then Return
            Dim b As New Rectangle(e.RowBounds.Left, e.RowBounds.Top, Dgv.RowHeadersWidth, e.RowBounds.Height)
            Dim a As New RowIndicatorCustomDrawEventArgs(e.RowIndex, e.Graphics, b)
            RaiseEvent CustomDrawRowIndicator(Me, a)
            ' The row header is painted by the DataGridView first, and Handled is ignored. The
            ' text is then drawn over it, right-aligned. In DevExpress, Handled set to True means
            ' the handler has painted the whole indicator itself.
            If Not String.IsNullOrEmpty(a.Info.DisplayText) Then TextRenderer.DrawText(e.Graphics, a.Info.DisplayText, Dgv.Font, b, Dgv.RowHeadersDefaultCellStyle.ForeColor, TextFormatFlags.Right Or TextFormatFlags.VerticalCenter)
        End Sub

        Private Sub GridCellValueChanged(sender As Object, e As DataGridViewCellEventArgs)
            If e.RowIndex < 0 Then Return
            Dim col = ColumnOf(e.ColumnIndex)
            If col Is Nothing Then Return
            Dim v = GetRowCellValue(e.RowIndex, col)
            If col.ColumnEdit IsNot Nothing Then RaiseEditorEvents(col.ColumnEdit, v)
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(e.RowIndex, col, v))
            UpdateFooter()
        End Sub
        ''' <summary>The in-place editor's events, raised with an editor holding the new value as sender.</summary>
        Private Sub RaiseEditorEvents(repo As RepositoryItem, v As Object)
            If TypeOf repo Is RepositoryItemCheckEdit Then
                Dim ce = DirectCast(repo, RepositoryItemCheckEdit)
                Dim ed As New CheckEdit
                ed.Checked = v IsNot Nothing AndAlso v IsNot DBNull.Value AndAlso RepositoryItemLookUpEditBase.SameKey(v, ce.ValueChecked)
                ce.Checked = ed.Checked
                ce.RaiseCheckedChanged(ed, EventArgs.Empty)
            ElseIf TypeOf repo Is RepositoryItemDateEdit Then
                Dim ed As New DateEdit
                ed.EditValue = If(IsDate(v), CObj(CDate(v)), Nothing)
                repo.RaiseEditValueChanged(ed, EventArgs.Empty)
            Else
                Dim ed As New TextEdit
                ed.EditValue = v
                repo.RaiseEditValueChanged(ed, EventArgs.Empty)
            End If
        End Sub
        Private Sub GridCellContentClick(sender As Object, e As DataGridViewCellEventArgs)
            If e.RowIndex < 0 Then Return
            Dim col = ColumnOf(e.ColumnIndex)
            Dim be = TryCast(col?.ColumnEdit, RepositoryItemButtonEdit)
            If be Is Nothing OrElse Not TypeOf Dgv.Columns(e.ColumnIndex) Is DataGridViewButtonColumn Then Return
            FocusedRowHandle = e.RowIndex
            Dim ed As New ButtonEdit
            ed.EditValue = GetRowCellValue(e.RowIndex, col)
            Dim a As New XtraEditors.Controls.ButtonPressedEventArgs(If(be.Buttons.FirstOrDefault(), New XtraEditors.Controls.EditorButton()))
            be.RaiseButtonPressed(ed, a)
            be.RaiseButtonClick(ed, a)
        End Sub

        Private Sub CheckFocusedRow()
            Dim h = FocusedRowHandle
            If h = _prevFocus Then Return
            Dim p = _prevFocus
            _prevFocus = h
            RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(p, h))
        End Sub

        ' ---- rows ----

        ''' <summary>Handle of the focused row (its index in the shown order); InvalidRowHandle when there is none.</summary>
        Public Property FocusedRowHandle As Integer
            Get
                If Dgv Is Nothing OrElse Dgv.CurrentCell Is Nothing Then Return If(RowCount > 0 AndAlso Dgv.SelectedRows.Count > 0, Dgv.SelectedRows(0).Index, GridControl.InvalidRowHandle)
                Return Dgv.CurrentCell.RowIndex
            End Get
            Set(v As Integer)
                If Dgv Is Nothing OrElse v < 0 OrElse v >= RowCount Then Return
                Dim c = Dgv.Rows(v).Cells.Cast(Of DataGridViewCell)().FirstOrDefault(Function(x) x.Visible)
                If c IsNot Nothing AndAlso Dgv.Rows(v).Visible Then
                    Try
                        Dgv.CurrentCell = c
                    Catch ex As InvalidOperationException
                    End Try
                End If
                If Not OptionsSelection.MultiSelect Then Dgv.ClearSelection()
                Dgv.Rows(v).Selected = True
                CheckFocusedRow()
            End Set
        End Property
        Public ReadOnly Property RowCount As Integer
            Get
                If Dgv Is Nothing Then Return 0
                ' This counts DataGridView rows, so rows hidden by CustomRowFilter still have
                ' handles and still count here. In DevExpress, rows that a filter removes get no
                ' row handle and are left out of RowCount.
                Return Dgv.Rows.Count - If(Dgv.AllowUserToAddRows, 1, 0)
            End Get
        End Property
        Public ReadOnly Property DataRowCount As Integer
            Get
                Return RowCount
            End Get
        End Property
        Public Function IsValidRowHandle(h As Integer) As Boolean
            Return h >= 0 AndAlso h < RowCount
        End Function
        ''' <summary>The list item of a row (DataRowView for a table).</summary>
        Public Function GetRow(h As Integer) As Object
            If Not IsValidRowHandle(h) Then Return Nothing
            Return Dgv.Rows(h).DataBoundItem
        End Function
        Public Function GetDataRow(h As Integer) As DataRow
            Return TryCast(GetRow(h), DataRowView)?.Row
        End Function
        Public Function GetFocusedRow() As Object
            Return GetRow(FocusedRowHandle)
        End Function
        Public Function GetFocusedDataRow() As DataRow
            Return GetDataRow(FocusedRowHandle)
        End Function
        Public Function GetRowCellValue(h As Integer, fieldName As String) As Object
            Return GetRowCellValue(h, Columns.ColumnByFieldName(fieldName), fieldName)
        End Function
        Public Function GetRowCellValue(h As Integer, column As GridColumn) As Object
            Return GetRowCellValue(h, column, column?.FieldName)
        End Function
        Private Function GetRowCellValue(h As Integer, column As GridColumn, field As String) As Object
            Dim item = GetRow(h)
            If item Is Nothing Then Return Nothing
            Dim v = RepositoryItemLookUpEditBase.GetFieldValue(item, field)
            Dim inSource = If(TypeOf item Is DataRowView, DirectCast(item, DataRowView).Row.Table.Columns.Contains(field), TypeDescriptor.GetProperties(item).Find(field, True) IsNot Nothing)
            If Not inSource AndAlso column IsNot Nothing AndAlso CustomUnboundColumnDataEvent IsNot Nothing Then
                Dim a As New CustomColumnDataEventArgs With {.Column = column, .ListSourceRowIndex = ListSourceIndex(item), .IsGetData = True, .Row = item}
                RaiseEvent CustomUnboundColumnData(Me, a)
                v = a.Value
            End If
            Return v
        End Function
        Public Function GetRowCellDisplayText(h As Integer, column As GridColumn) As String
            Dim v = GetRowCellValue(h, column)
            If column Is Nothing Then Return Convert.ToString(v)
            If column.ColumnEdit IsNot Nothing Then Return column.ColumnEdit.GetDisplayText(v)
            Return column.DisplayFormat.GetDisplayText(v)
        End Function
        Public Function GetRowCellDisplayText(h As Integer, fieldName As String) As String
            Dim c = Columns.ColumnByFieldName(fieldName)
            Return If(c Is Nothing, Convert.ToString(GetRowCellValue(h, fieldName)), GetRowCellDisplayText(h, c))
        End Function
        Public Function GetFocusedRowCellValue(fieldName As String) As Object
            Return GetRowCellValue(FocusedRowHandle, fieldName)
        End Function
        Public Function GetFocusedRowCellValue(column As GridColumn) As Object
            Return GetRowCellValue(FocusedRowHandle, column)
        End Function
        Public Function GetFocusedRowCellDisplayText(column As GridColumn) As String
            Return GetRowCellDisplayText(FocusedRowHandle, column)
        End Function
        ''' <summary>Writes a value into the row's field and raises CellValueChanged.</summary>
        Public Sub SetRowCellValue(h As Integer, fieldName As String, value As Object)
            SetRowCellValue(h, If(Columns.ColumnByFieldName(fieldName), New GridColumn With {.FieldName = fieldName}), value)
        End Sub
        Public Sub SetRowCellValue(h As Integer, column As GridColumn, value As Object)
            Dim item = GetRow(h)
            If item Is Nothing OrElse column Is Nothing Then Return
            If TypeOf item Is DataRowView Then
                Dim rv = DirectCast(item, DataRowView)
                rv.Row(column.FieldName) = If(value, DBNull.Value)
            Else
                TypeDescriptor.GetProperties(item).Find(column.FieldName, True)?.SetValue(item, value)
            End If
            Dgv.InvalidateRow(h)
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(h, column, value))
            UpdateFooter()
        End Sub
        Public Sub SetFocusedRowCellValue(fieldName As String, value As Object)
            SetRowCellValue(FocusedRowHandle, fieldName, value)
        End Sub
        Public Sub SetFocusedRowCellValue(column As GridColumn, value As Object)
            SetRowCellValue(FocusedRowHandle, column, value)
        End Sub
        Public Function GetSelectedRows() As Integer()
            If Dgv Is Nothing Then Return New Integer() {}
            Dim l = Dgv.SelectedRows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Index).ToList()
            If l.Count = 0 AndAlso FocusedRowHandle >= 0 Then l.Add(FocusedRowHandle)
            l.Sort()
            Return l.ToArray()
        End Function
        Public Sub SelectRow(h As Integer)
            If IsValidRowHandle(h) Then Dgv.Rows(h).Selected = True
        End Sub
        Public Sub UnselectRow(h As Integer)
            If IsValidRowHandle(h) Then Dgv.Rows(h).Selected = False
        End Sub
        Public Sub SelectAll()
            Dgv?.SelectAll()
        End Sub
        Public Sub ClearSelection()
            Dgv?.ClearSelection()
        End Sub
        ''' <summary>Row handle of a row of the data source (its index in the source list).</summary>
        Public Function GetRowHandle(dataSourceIndex As Integer) As Integer
            For h = 0 To RowCount - 1
                If ListSourceIndex(GetRow(h)) = dataSourceIndex Then Return h
            Next
            Return GridControl.InvalidRowHandle
        End Function
        Public Function ViewRowHandleToDataSourceIndex(h As Integer) As Integer
            Dim item = GetRow(h)
            Return If(item Is Nothing, -1, ListSourceIndex(item))
        End Function
        Public Function GetFocusedDataSourceRowIndex() As Integer
            Return ViewRowHandleToDataSourceIndex(FocusedRowHandle)
        End Function
        Public Function GetListSourceRowCellValue(listSourceRow As Integer, fieldName As String) As Object
            Dim t = SourceTable()
            If t IsNot Nothing Then Return If(listSourceRow >= 0 AndAlso listSourceRow < t.Rows.Count AndAlso t.Columns.Contains(fieldName), t.Rows(listSourceRow)(fieldName), Nothing)
            Dim l = TryCast(_grid?.DataSource, IList)
            Return If(l Is Nothing OrElse listSourceRow < 0 OrElse listSourceRow >= l.Count, Nothing, RepositoryItemLookUpEditBase.GetFieldValue(l(listSourceRow), fieldName))
        End Function
        Public Function GetListSourceRowCellValue(listSourceRow As Integer, column As GridColumn) As Object
            Return GetListSourceRowCellValue(listSourceRow, column.FieldName)
        End Function

        ' ---- view ----

        ''' <summary>A filter in DataView RowFilter syntax over the shown table.</summary>
        Public Property ActiveFilterString As String
            Get
                Return _filter
            End Get
            Set(v As String)
                ' The string is used as a DataView.RowFilter expression, not parsed as DevExpress
                ' criteria. If the combined filter is rejected, ApplyFilter falls back to the
                ' view's own RowFilter without raising an error.
                _filter = If(v, "")
                If _view IsNot Nothing Then ApplyFilter() : AfterBinding()
            End Set
        End Property
        ''' <summary>The view's RowFilter: its own (as the program sets it) narrowed by ActiveFilterString.</summary>
        Private Sub ApplyFilter()
            If _view Is Nothing Then Return
            If _view IsNot _filtered OrElse _view.RowFilter <> _shownFilter Then _ownFilter = _view.RowFilter
            Dim f = If(_filter = "" OrElse _ownFilter = "", _ownFilter & _filter, "(" & _ownFilter & ") AND (" & _filter & ")")
            Try
                If _view.RowFilter <> f Then _view.RowFilter = f
            Catch ex As Exception
                _view.RowFilter = _ownFilter
            End Try
            _filtered = _view : _shownFilter = _view.RowFilter
        End Sub
        Public ReadOnly Property FilterPanelText As String
            Get
                Return _filter
            End Get
        End Property
        ''' <summary>Asks for a filter (RowFilter syntax) and applies it.</summary>
        Public Sub ShowFilterEditor(column As GridColumn)
            ' Shows a plain VB InputBox that takes a RowFilter expression. DevExpress opens its
            ' filter editor dialog instead. Cancelling returns an empty string, which clears the
            ' filter.
            Dim f = Microsoft.VisualBasic.Interaction.InputBox("Filter (e.g. [" & If(column?.FieldName, "Field") & "] = 'value')", "Filter", _filter)
            ActiveFilterString = f
        End Sub
        Public Sub PopulateColumns()
            PopulateColumns(Nothing)
        End Sub
        ''' <summary>One visible column per field of the given list (or of the bound one when Nothing).</summary>
        Public Sub PopulateColumns(source As Object)
            Columns.Clear()
            Dim t = If(TryCast(source, DataTable), If(TryCast(source, DataView)?.Table, If(source Is Nothing, SourceTable(), Nothing)))
            Dim i = 0
            If t IsNot Nothing Then
                For Each dc As DataColumn In t.Columns
                    Columns.Add(New GridColumn With {.FieldName = dc.ColumnName, .Caption = dc.Caption, .Name = "col" & dc.ColumnName, .ColumnType = dc.DataType, .VisibleIndex = i})
                    i += 1
                Next
            Else
                Dim l = TryCast(If(source, _grid?.DataSource), IList)
                If l IsNot Nothing AndAlso l.Count > 0 Then
                    For Each p As PropertyDescriptor In TypeDescriptor.GetProperties(l(0))
                        Columns.Add(New GridColumn With {.FieldName = p.Name, .Caption = p.Name, .ColumnType = p.PropertyType, .VisibleIndex = i})
                        i += 1
                    Next
                End If
            End If
            If t IsNot Nothing AndAlso _bound Then ColumnsChanged()
        End Sub
        Public Sub BestFitColumns()
            If Dgv Is Nothing Then Return
            Dgv.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
            Dgv.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
        End Sub
        Public Overrides Sub RefreshData()
            If Dgv Is Nothing Then Return
            TryCast(_grid.BindingContext?(Dgv.DataSource), CurrencyManager)?.Refresh()
            Dgv.Invalidate()
            AfterBinding()
        End Sub
        Public Sub RefreshRow(h As Integer)
            If IsValidRowHandle(h) Then Dgv.InvalidateRow(h)
        End Sub
        ''' <summary>
        ''' Empty, because this stub never builds group rows. In DevExpress these expand or collapse
        ''' every group row of a grouped view.
        ''' </summary>
        Public Sub ExpandAllGroups()
        End Sub
        Public Sub CollapseAllGroups()
        End Sub
        ''' <summary>
        ''' Empty in this stub. DevExpress uses GridView.BeginUpdate to hold off repainting and data
        ''' updates until EndUpdate.
        ''' </summary>
        Public Sub BeginUpdate()
        End Sub
        Public Sub EndUpdate()
        End Sub
        ''' <summary>
        ''' Empty in this stub. DevExpress uses BeginSort and EndSort to batch several sort and
        ''' group changes into one re-sort.
        ''' </summary>
        Public Sub BeginSort()
        End Sub
        Public Sub EndSort()
        End Sub
        Public Sub ClearSorting()
            If _view IsNot Nothing Then _view.Sort = ""
        End Sub
        Public Sub ExportToXls(path As String)
            _grid?.ExportToXls(path)
        End Sub
        Public Sub ExportToXlsx(path As String)
            _grid?.ExportToXlsx(path)
        End Sub
        Public Sub CloseEditor()
            Dgv?.EndEdit()
        End Sub
        Public Sub UpdateCurrentRow()
            Dgv?.EndEdit()
        End Sub
        ''' <summary>An open editor's value the user changed goes into the data row (its row edit ended: a row copied then keeps it); with nothing changed the row stays as it is.</summary>
        Public Sub PostEditor()
            If Dgv?.DataSource Is Nothing OrElse EditorChanged() AndAlso Not Dgv.CommitEdit(DataGridViewDataErrorContexts.Commit) Then Return
            Dim cm = CType(Dgv.BindingContext(Dgv.DataSource, Dgv.DataMember), CurrencyManager)
            Dim r = If(cm.Position >= 0, TryCast(cm.Current, DataRowView)?.Row, Nothing)
            If r Is Nothing OrElse r.RowState = DataRowState.Detached OrElse r.HasVersion(DataRowVersion.Proposed) AndAlso Differs(r, DataRowVersion.Proposed) Then cm.EndCurrentEdit()
        End Sub
        ''' <summary>A row marked Modified that holds its original values again is unchanged.</summary>
        Private Shared Sub KeepUnchanged(r As DataRow)
            If r?.RowState = DataRowState.Modified AndAlso Not r.HasVersion(DataRowVersion.Proposed) AndAlso Not Differs(r, DataRowVersion.Original) Then r.RejectChanges()
        End Sub
        ''' <summary>Whether a value of the row's version differs from its current one.</summary>
        Private Shared Function Differs(r As DataRow, version As DataRowVersion) As Boolean
            Return r.Table.Columns.Cast(Of DataColumn).Any(Function(c) Not Equals(r(c, version), r(c, DataRowVersion.Current)))
        End Function
        ''' <summary>Whether the current cell's open editor holds a value other than the cell's (Mono keeps no dirty flag for a typed cell).</summary>
        Private Function EditorChanged() As Boolean
            If Not Dgv.IsCurrentCellInEditMode Then Return False
            Dim ed = TryCast(Dgv.EditingControl, IDataGridViewEditingControl)
            If ed Is Nothing Then Return If(TryCast(Dgv.CurrentCell, IDataGridViewEditingCell)?.EditingCellValueChanged, False)
            Return Not Equals(ed.GetEditingControlFormattedValue(DataGridViewDataErrorContexts.Formatting), Dgv.CurrentCell.FormattedValue)
        End Function
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.BandedGrid
    Public Class BandedGridColumn : Inherits GridColumn
    End Class

    Public Class GridBand : Inherits Component
        Public Property Caption As String
        Public Property Name As String
        Public Property Width As Integer
        Public Property Visible As Boolean = True
        Public ReadOnly Property Columns As New List(Of BandedGridColumn)
        Public ReadOnly Property Children As New List(Of GridBand)
    End Class

    Public Class OptionsBandView : Inherits GridOptionsView
        Public Property ShowBands As Boolean = True
    End Class

    ''' <summary>A grid view whose columns are grouped in bands (the band captions go before the column captions).</summary>
    Public Class BandedGridView : Inherits GridView
        Public ReadOnly Property Bands As New GridBandCollection
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
    End Class
    Public Class GridBandCollection : Inherits List(Of GridBand)
    End Class
End Namespace
