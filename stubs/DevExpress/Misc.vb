' Stands in for DevExpress XtraTab, XtraWizard, XtraTreeList, DXErrorProvider, XtraSplashScreen, XtraPrinting and Spreadsheet, written from UnitReg's callers.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraEditors

Namespace DevExpress.XtraTab
    Public Enum ClosePageButtonShowMode : [Default] : InActiveTabPageHeader : InAllTabPageHeaders : InTabControlHeader : InActiveTabPageAndTabControlHeader : End Enum

    Public Class XtraTabPage : Inherits TabPage
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property ImageOptions As New ImageOptions
        ''' <summary>
        ''' ShowCloseButton is held but never read, because close buttons follow only the control's
        ''' ClosePageButtonShowMode. DevExpress lets a page show or hide its own close button.
        ''' </summary>
        Public Property ShowCloseButton As DefaultBoolean
        ''' <summary>
        ''' PageVisible is only stored, so False leaves the tab shown in this stub, unlike
        ''' DevExpress, which hides the page's header.
        ''' </summary>
        Public Property PageVisible As Boolean = True
        Public Sub New()
            UseVisualStyleBackColor = True
        End Sub
        Public Sub New(text As String)
            MyBase.New(text)
        End Sub
    End Class

    Public Class TabPageChangedEventArgs : Inherits EventArgs
        Public ReadOnly Property Page As XtraTabPage
        Public ReadOnly Property PrevPage As XtraTabPage
        Public Sub New(prev As XtraTabPage, page As XtraTabPage)
            PrevPage = prev : Me.Page = page
        End Sub
    End Class
    Public Delegate Sub TabPageChangedEventHandler(sender As Object, e As TabPageChangedEventArgs)
End Namespace

Namespace DevExpress.XtraTab.ViewInfo
    Public Class ClosePageButtonEventArgs : Inherits EventArgs
        Public ReadOnly Property Page As XtraTabPage
        Public ReadOnly Property PrevPage As XtraTabPage
        Public Sub New(page As XtraTabPage)
            Me.Page = page
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraTab
    ''' <summary>Tabs with close buttons (drawn "x" in the headers per ClosePageButtonShowMode); a click on one raises CloseButtonClick for its page and leaves the selection as it is, as the real control does.</summary>
    Public Class XtraTabControl : Inherits TabControl
        Implements ISupportInitialize
        Public Event CloseButtonClick As EventHandler
        Public Event SelectedPageChanged As TabPageChangedEventHandler
        Private _mode As ClosePageButtonShowMode, _prev As XtraTabPage
        ''' <summary>
        ''' Appearance and LookAndFeel are only held. The tabs are drawn with the control's Font and
        ''' ForeColor whatever these objects hold, unlike DevExpress, which paints with them.
        ''' </summary>
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel
        Public Sub New()
            AddHandler DrawItem, AddressOf DrawTab
        End Sub
        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(v As XtraTabPage)
                SelectedTab = v
            End Set
        End Property
        Public Property ClosePageButtonShowMode As ClosePageButtonShowMode
            Get
                Return _mode
            End Get
            Set(v As ClosePageButtonShowMode)
                _mode = v
                Dim show = v <> ClosePageButtonShowMode.Default
                DrawMode = If(show, TabDrawMode.OwnerDrawFixed, TabDrawMode.Normal)
                Padding = If(show, New Point(14, 3), New Point(6, 3))
            End Set
        End Property
        Private Function HasCloseButton(i As Integer) As Boolean
            Select Case _mode
                Case ClosePageButtonShowMode.InAllTabPageHeaders : Return True
                ' InTabControlHeader and InActiveTabPageAndTabControlHeader both put the button on
                ' the selected tab's header here. DevExpress shows a close button in the control's
                ' header area for those modes.
                Case ClosePageButtonShowMode.InActiveTabPageHeader, ClosePageButtonShowMode.InActiveTabPageAndTabControlHeader, ClosePageButtonShowMode.InTabControlHeader : Return i = SelectedIndex
            End Select
            Return False
        End Function
        Private Function CloseRect(i As Integer) As Rectangle
            Dim r = GetTabRect(i)
            Return New Rectangle(r.Right - 14, r.Top + (r.Height - 10) \ 2, 10, 10)
        End Function
        Private Sub DrawTab(sender As Object, e As DrawItemEventArgs)
            If e.Index < 0 OrElse e.Index >= TabPages.Count Then Return
            Dim r = GetTabRect(e.Index)
            Dim sel = e.Index = SelectedIndex
            TextRenderer.DrawText(e.Graphics, TabPages(e.Index).Text, If(sel, New Font(Font, FontStyle.Bold), Font), New Rectangle(r.X + 2, r.Y, r.Width - 16, r.Height), ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
            If HasCloseButton(e.Index) Then TextRenderer.DrawText(e.Graphics, "x", Font, CloseRect(e.Index), Color.DimGray, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub
        ''' <summary>A press on a close button does not select its tab (Mono's TabControl selects on MouseDown).</summary>
        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            For i = 0 To TabPages.Count - 1
                If HasCloseButton(i) AndAlso e.Button = MouseButtons.Left AndAlso CloseRect(i).Contains(e.Location) Then Return
            Next
            MyBase.OnMouseDown(e)
        End Sub
        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            For i = 0 To TabPages.Count - 1
                Dim hit = (HasCloseButton(i) AndAlso e.Button = MouseButtons.Left AndAlso CloseRect(i).Contains(e.Location)) OrElse (e.Button = MouseButtons.Middle AndAlso _mode <> ClosePageButtonShowMode.Default AndAlso GetTabRect(i).Contains(e.Location))
                If hit Then
                    If e.Button = MouseButtons.Middle Then SelectedIndex = i
                    RaiseEvent CloseButtonClick(Me, New ViewInfo.ClosePageButtonEventArgs(TryCast(TabPages(i), XtraTabPage)))
                    Return
                End If
            Next
        End Sub
        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            Dim p = SelectedTabPage
            RaiseEvent SelectedPageChanged(Me, New TabPageChangedEventArgs(_prev, p))
            _prev = p
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraWizard
    Public Enum Direction : Forward : Backward : End Enum

    Public Class BaseWizardPage : Inherits Panel
        Public Property DescriptionText As String
        ''' <summary>
        ''' AllowNext, AllowBack and AllowFinish are never read. Back is enabled by page position
        ''' alone and Next always, whereas DevExpress disables the buttons these flags turn off.
        ''' </summary>
        Public Property AllowNext As Boolean = True
        Public Property AllowBack As Boolean = True
        Public Property AllowFinish As Boolean = True
    End Class
    Public Class WizardPage : Inherits BaseWizardPage
    End Class
    Public Class WelcomeWizardPage : Inherits BaseWizardPage
        ''' <summary>
        ''' IntroductionText, ProceedText and FinishText are only held; a page shows just its Text
        ''' and DescriptionText in the title. DevExpress draws these texts on welcome and completion
        ''' pages.
        ''' </summary>
        Public Property IntroductionText As String
        Public Property ProceedText As String
    End Class
    Public Class CompletionWizardPage : Inherits BaseWizardPage
        Public Property FinishText As String
        Public Property ProceedText As String
    End Class

    Public Class WizardCommandButtonClickEventArgs : Inherits HandledEventArgs
        Public ReadOnly Property Page As BaseWizardPage
        Public Sub New(page As BaseWizardPage)
            Me.Page = page
        End Sub
    End Class
    Public Delegate Sub WizardCommandButtonClickEventHandler(sender As Object, e As WizardCommandButtonClickEventArgs)
    Public Class WizardPageChangingEventArgs : Inherits CancelEventArgs
        Public ReadOnly Property PrevPage As BaseWizardPage
        Public Property Page As BaseWizardPage
        Public ReadOnly Property Direction As Direction
        Public Sub New(prev As BaseWizardPage, page As BaseWizardPage, dir As Direction)
            PrevPage = prev : Me.Page = page : Direction = dir
        End Sub
    End Class
    Public Delegate Sub WizardPageChangingEventHandler(sender As Object, e As WizardPageChangingEventArgs)

    Public Class WizardAppearances
        Public ReadOnly Property PageTitle As New AppearanceObject
        Public ReadOnly Property Page As New AppearanceObject
    End Class

    ''' <summary>Pages shown one at a time with a title, and Back/Next(Finish)/Cancel buttons.</summary>
    Public Class WizardControl : Inherits UserControl
        Implements ISupportInitialize
        Public Event NextClick As WizardCommandButtonClickEventHandler
        Public Event PrevClick As WizardCommandButtonClickEventHandler
        Public Event FinishClick As CancelEventHandler
        Public Event CancelClick As CancelEventHandler
        Public Event SelectedPageChanging As WizardPageChangingEventHandler
        Public Event SelectedPageChanged As EventHandler
        Private ReadOnly _title As New Label With {.Dock = DockStyle.Top, .Height = 44, .Font = New Font(SystemFonts.DefaultFont.FontFamily, 10, FontStyle.Bold)}
        Private ReadOnly _bar As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 34, .FlowDirection = FlowDirection.RightToLeft}
        Private ReadOnly _cancel As New Button With {.Text = "Cancel", .AutoSize = True}, _next As New Button With {.Text = "Next >", .AutoSize = True}, _back As New Button With {.Text = "< Back", .AutoSize = True} ' AutoSize: scaled to 20 high, Mono draws no text
        Private _index As Integer = -1
        Public ReadOnly Property Pages As New WizardPageCollection
        Public ReadOnly Property Appearance As New WizardAppearances
        Public Property Image As Image
        Public Property Text2 As String
        Public Sub New()
            _bar.Controls.AddRange(New Control() {_cancel, _next, _back})
            Controls.Add(_bar) : Controls.Add(_title)
            AddHandler Pages.Added, Sub(p)
                                        If Not Controls.Contains(p) Then Controls.Add(p)
                                        p.Dock = DockStyle.Fill : p.Visible = False
                                        If _index < 0 Then SetPage(0, Direction.Forward, False)
                                    End Sub
            AddHandler _next.Click, Sub()
                                        Dim p = SelectedPage
                                        If _index = Pages.Count - 1 Then
                                            Dim c As New CancelEventArgs
                                            RaiseEvent FinishClick(Me, c)
                                            Return
                                        End If
                                        Dim a As New WizardCommandButtonClickEventArgs(p)
                                        RaiseEvent NextClick(Me, a)
                                        If Not a.Handled Then SetPage(_index + 1, Direction.Forward, True)
                                    End Sub
            AddHandler _back.Click, Sub()
                                        Dim a As New WizardCommandButtonClickEventArgs(SelectedPage)
                                        RaiseEvent PrevClick(Me, a)
                                        If Not a.Handled Then SetPage(_index - 1, Direction.Backward, True)
                                    End Sub
            AddHandler _cancel.Click, Sub()
                                          Dim c As New CancelEventArgs
                                          RaiseEvent CancelClick(Me, c)
                                          If Not c.Cancel Then FindForm()?.Close()
                                      End Sub
        End Sub
        Public ReadOnly Property SelectedPage As BaseWizardPage
            Get
                Return If(_index >= 0 AndAlso _index < Pages.Count, Pages(_index), Nothing)
            End Get
        End Property
        Public Property SelectedPageIndex As Integer
            Get
                Return _index
            End Get
            Set(v As Integer)
                SetPage(v, If(v >= _index, Direction.Forward, Direction.Backward), True)
            End Set
        End Property
        Private Sub SetPage(i As Integer, dir As Direction, ask As Boolean)
            If i < 0 OrElse i >= Pages.Count OrElse i = _index Then Return
            If ask Then
                Dim a As New WizardPageChangingEventArgs(SelectedPage, Pages(i), dir)
                RaiseEvent SelectedPageChanging(Me, a)
                If a.Cancel Then Return
            End If
            _index = i
            For k = 0 To Pages.Count - 1 : Pages(k).Visible = (k = i) : Next
            Pages(i).BringToFront()
            _title.Text = Pages(i).Text & If(String.IsNullOrEmpty(Pages(i).DescriptionText), "", Environment.NewLine & Pages(i).DescriptionText)
            _back.Enabled = i > 0
            _next.Text = If(i = Pages.Count - 1, "Finish", "Next >")
            RaiseEvent SelectedPageChanged(Me, EventArgs.Empty)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Dim i = Math.Max(_index, 0) : _index = -1 : SetPage(i, Direction.Forward, False) ' again, now that all pages and their texts are in
        End Sub
    End Class
    Public Class WizardPageCollection : Inherits Collections.ObjectModel.Collection(Of BaseWizardPage)
        Friend Event Added As Action(Of BaseWizardPage)
        Public Sub AddRange(pages As BaseWizardPage())
            For Each p In pages : Add(p) : Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As BaseWizardPage)
            MyBase.InsertItem(index, item) : RaiseEvent Added(item)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraTreeList
    Public Enum DefaultNodeCheckBoxStyle : [Default] : Check : Radio : End Enum
    Public Enum NodeCheckBoxStyle : [Default] : Check : Radio : None : End Enum

    Public Class TreeListOptionsView
        Friend Changed As Action
        Private _style As DefaultNodeCheckBoxStyle
        Public Property RootCheckBoxStyle As NodeCheckBoxStyle
        Public Property ShowColumns As Boolean = True
        Public Property CheckBoxStyle As DefaultNodeCheckBoxStyle
            Get
                Return _style
            End Get
            Set(v As DefaultNodeCheckBoxStyle)
                _style = v : Changed?.Invoke()
            End Set
        End Property
    End Class
    Public Class TreeListOptionsBehavior
        Public Property AllowRecursiveNodeChecking As Boolean
        Public Property Editable As Boolean = True
    End Class
    Public Class TreeListOptionsSelection
        Public Property MultiSelect As Boolean
    End Class

    Public Class TreeListColumn
        Private _caption As String, _visible As Boolean = True
        Friend Owner As TreeList
        Public Property FieldName As String
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(v As String)
                _caption = v : Owner?.RefreshText()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(v As Boolean)
                _visible = v : Owner?.RefreshText()
            End Set
        End Property
    End Class
    Public Class TreeListColumnCollection : Inherits List(Of TreeListColumn)
        Default Public Overloads ReadOnly Property Item(fieldName As String) As TreeListColumn
            Get
                Return Me.FirstOrDefault(Function(c) String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

    ''' <summary>
    ''' A tree built from a flat list: KeyFieldName and ParentFieldName link the rows, rows whose parent
    ''' is RootValue are the roots; a node shows its visible columns; check boxes per OptionsView.
    ''' </summary>
    Public Class TreeList : Inherits TreeView
        Implements ISupportInitialize
        Private _ds As Object, _checking As Boolean
        Public Property KeyFieldName As String = "ID"
        Public Property ParentFieldName As String = "ParentID"
        Public Property RootValue As Object
        Public ReadOnly Property Columns As New TreeListColumnCollection
        Public ReadOnly Property OptionsView As New TreeListOptionsView
        ''' <summary>
        ''' OptionsBehavior.Editable, OptionsSelection.MultiSelect and OptionsView.ShowColumns are
        ''' held but have no effect on this TreeView, unlike DevExpress, where they control editing,
        ''' multiple selection and the column header.
        ''' </summary>
        Public ReadOnly Property OptionsBehavior As New TreeListOptionsBehavior
        Public ReadOnly Property OptionsSelection As New TreeListOptionsSelection
        Public Sub New()
            ' Only the Check style turns on check boxes. Radio shows none here, whereas DevExpress
            ' draws radio buttons, and RootCheckBoxStyle is never read.
            OptionsView.Changed = Sub() CheckBoxes = OptionsView.CheckBoxStyle = DefaultNodeCheckBoxStyle.Check
        End Sub
        Public Property DataSource As Object
            Get
                Return _ds
            End Get
            Set(v As Object)
                _ds = v : Build()
            End Set
        End Property
        Private Function Rows() As List(Of Object)
            Dim src As Object = _ds
            If TypeOf src Is DataTable Then src = DirectCast(src, DataTable).DefaultView
            Dim l As New List(Of Object)
            If TypeOf src Is IEnumerable Then
                For Each o In DirectCast(src, IEnumerable) : l.Add(o) : Next
            End If
            Return l
        End Function
        Private Sub Build()
            BeginUpdate()
            ' Each new DataSource discards all columns and adds one per data field, except the key
            ' and parent fields, captioned with the field name. Captions or visibility set earlier
            ' are lost, whereas DevExpress keeps columns already defined.
            Nodes.Clear() : Columns.Clear()
            Dim rows = Me.Rows()
            If rows.Count > 0 Then
                Dim names As IEnumerable(Of String) = If(TypeOf rows(0) Is DataRowView, DirectCast(rows(0), DataRowView).Row.Table.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName),
                                                         TypeDescriptor.GetProperties(rows(0)).Cast(Of PropertyDescriptor)().Select(Function(p) p.Name))
                For Each n In names
                    If Not String.Equals(n, KeyFieldName, StringComparison.OrdinalIgnoreCase) AndAlso Not String.Equals(n, ParentFieldName, StringComparison.OrdinalIgnoreCase) Then Columns.Add(New TreeListColumn With {.FieldName = n, .Caption = n, .Owner = Me})
                Next
                AddChildren(Nodes, rows, RootValue, 0)
            End If
            EndUpdate()
        End Sub
        Private Sub AddChildren(target As TreeNodeCollection, rows As List(Of Object), parentKey As Object, depth As Integer)
            If depth > 64 Then Return
            For Each r In rows
                Dim p = Repository.RepositoryItemLookUpEditBase.GetFieldValue(r, ParentFieldName)
                If Not (Equals(Convert.ToString(p), Convert.ToString(parentKey)) OrElse ((p Is Nothing OrElse p Is DBNull.Value) AndAlso parentKey Is Nothing)) Then Continue For
                Dim n As New Nodes.TreeListNode(r)
                target.Add(n)
                n.Text = NodeText(n)
                AddChildren(n.Nodes, rows, Repository.RepositoryItemLookUpEditBase.GetFieldValue(r, KeyFieldName), depth + 1)
            Next
        End Sub
        Private Function NodeText(n As Nodes.TreeListNode) As String
            ' A node shows its visible columns as one line of text joined by two spaces, not as
            ' separate cells under column headers as DevExpress draws them.
            Return String.Join("  ", Columns.Where(Function(c) c.Visible).Select(Function(c) Convert.ToString(n(c.FieldName))))
        End Function
        Friend Sub RefreshText()
            For Each n In AllNodes(Nodes) : n.Text = NodeText(n) : Next
        End Sub
        Private Iterator Function AllNodes(c As TreeNodeCollection) As IEnumerable(Of Nodes.TreeListNode)
            For Each n As Nodes.TreeListNode In c
                Yield n
                For Each x In AllNodes(n.Nodes) : Yield x : Next
            Next
        End Function
        ''' <summary>Checks or clears a node (and, when recursive, the nodes beneath it).</summary>
        Public Sub SetNodeCheckState(node As Nodes.TreeListNode, state As CheckState, Optional recursive As Boolean = False)
            ' An Indeterminate state unchecks the node here, since a TreeView check box has only
            ' two states. DevExpress keeps Indeterminate as a third state.
            node.Checked = state = CheckState.Checked
            If recursive Then
                For Each c As Nodes.TreeListNode In node.Nodes : SetNodeCheckState(c, state, True) : Next
            End If
        End Sub
        Protected Overrides Sub OnAfterCheck(e As TreeViewEventArgs)
            MyBase.OnAfterCheck(e)
            If _checking OrElse Not OptionsBehavior.AllowRecursiveNodeChecking OrElse e.Action = TreeViewAction.Unknown Then Return
            _checking = True
            Try
                SetNodeCheckState(DirectCast(e.Node, Nodes.TreeListNode), If(e.Node.Checked, CheckState.Checked, CheckState.Unchecked), True)
            Finally
                _checking = False
            End Try
        End Sub
        Public Function GetAllCheckedNodes() As List(Of Nodes.TreeListNode)
            Return AllNodes(Nodes).Where(Function(n) n.Checked).ToList()
        End Function
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraTreeList.Nodes
    ''' <summary>A node of a TreeList: its row's fields by name.</summary>
    Public Class TreeListNode : Inherits TreeNode
        Public ReadOnly Property Row As Object
        Public Sub New(row As Object)
            Me.Row = row
        End Sub
        Default Public Property Item(fieldName As String) As Object
            Get
                Return XtraEditors.Repository.RepositoryItemLookUpEditBase.GetFieldValue(Row, fieldName)
            End Get
            Set(v As Object)
                If TypeOf Row Is DataRowView Then
                    DirectCast(Row, DataRowView)(fieldName) = v
                Else
                    TypeDescriptor.GetProperties(Row).Find(fieldName, True)?.SetValue(Row, v)
                End If
            End Set
        End Property
        Public Function GetValue(fieldName As String) As Object
            Return Item(fieldName)
        End Function
    End Class
End Namespace

Namespace DevExpress.XtraEditors.DXErrorProvider
    Public Enum ConditionOperator : None : Equals : NotEquals : Between : NotBetween : Less : Greater : GreaterOrEqual : LessOrEqual : BeginsWith : EndsWith : Contains : NotContains : [Like] : NotLike : IsBlank : IsNotBlank : AnyOf : NotAnyOf : End Enum
    Public Enum CompareControlOperator : None : Equals : NotEquals : Less : Greater : GreaterOrEqual : LessOrEqual : End Enum
    Public Enum ValidationMode : [Default] : Auto : Manual : End Enum
    Public Enum ErrorType : [Default] : Critical : Warning : Information : User1 : None : End Enum

    Public MustInherit Class ValidationRuleBase
        Public Property ErrorText As String = "Invalid value"
        Public Property ErrorType As ErrorType
        Public Property CaseSensitive As Boolean
        Public MustOverride Function Validate(control As Control, value As Object) As Boolean
        Protected Shared Function IsBlank(v As Object) As Boolean
            Return v Is Nothing OrElse v Is DBNull.Value OrElse Convert.ToString(v).Trim() = ""
        End Function
        ''' <summary>Compares two values as numbers, dates or text.</summary>
        Protected Function Compare(a As Object, b As Object) As Integer
            If IsBlank(a) AndAlso IsBlank(b) Then Return 0
            If IsBlank(a) Then Return -1
            If IsBlank(b) Then Return 1
            If IsNumeric(a) AndAlso IsNumeric(b) Then Return Convert.ToDecimal(a).CompareTo(Convert.ToDecimal(b))
            If TypeOf a Is Date AndAlso IsDate(b) Then Return CDate(a).CompareTo(CDate(b))
            Return String.Compare(Convert.ToString(a), Convert.ToString(b), If(CaseSensitive, StringComparison.Ordinal, StringComparison.OrdinalIgnoreCase))
        End Function
    End Class

    Public Class ConditionValidationRule : Inherits ValidationRuleBase
        Public Property ConditionOperator As ConditionOperator
        Public Property Value1 As Object
        Public Property Value2 As Object
        Public Sub New()
        End Sub
        Public Sub New(op As ConditionOperator, value1 As Object)
            ConditionOperator = op : Me.Value1 = value1
        End Sub
        Public Overrides Function Validate(control As Control, value As Object) As Boolean
            Dim s = Convert.ToString(value), v1 = Convert.ToString(Value1)
            Dim cmp = If(CaseSensitive, StringComparison.Ordinal, StringComparison.OrdinalIgnoreCase)
            Select Case ConditionOperator
                Case ConditionOperator.IsNotBlank : Return Not IsBlank(value)
                Case ConditionOperator.IsBlank : Return IsBlank(value)
                Case ConditionOperator.Equals : Return Compare(value, Value1) = 0
                Case ConditionOperator.NotEquals : Return Compare(value, Value1) <> 0
                Case ConditionOperator.Less : Return Compare(value, Value1) < 0
                Case ConditionOperator.Greater : Return Compare(value, Value1) > 0
                Case ConditionOperator.LessOrEqual : Return Compare(value, Value1) <= 0
                Case ConditionOperator.GreaterOrEqual : Return Compare(value, Value1) >= 0
                Case ConditionOperator.Between : Return Compare(value, Value1) >= 0 AndAlso Compare(value, Value2) <= 0
                Case ConditionOperator.NotBetween : Return Compare(value, Value1) < 0 OrElse Compare(value, Value2) > 0
                Case ConditionOperator.BeginsWith : Return s.StartsWith(v1, cmp)
                Case ConditionOperator.EndsWith : Return s.EndsWith(v1, cmp)
                Case ConditionOperator.Contains : Return s.IndexOf(v1, cmp) >= 0
                Case ConditionOperator.NotContains : Return s.IndexOf(v1, cmp) < 0
                Case ConditionOperator.Like : Return s Like v1
                Case ConditionOperator.NotLike : Return Not s Like v1
            End Select
            ' AnyOf, NotAnyOf and None fall through to True, so any value passes those operators
            ' here, whereas DevExpress tests AnyOf and NotAnyOf against a set of values.
            Return True
        End Function
    End Class

    Public Class CompareAgainstControlValidationRule : Inherits ValidationRuleBase
        Public Property Control As Control
        Public Property CompareControlOperator As CompareControlOperator
        Public Overrides Function Validate(target As Control, value As Object) As Boolean
            If Control Is Nothing Then Return True
            Dim other = DXValidationProvider.ValueOf(Control)
            Dim c = Compare(value, other)
            Select Case CompareControlOperator
                Case CompareControlOperator.Equals : Return c = 0
                Case CompareControlOperator.NotEquals : Return c <> 0
                Case CompareControlOperator.Less : Return c < 0
                Case CompareControlOperator.Greater : Return c > 0
                Case CompareControlOperator.LessOrEqual : Return c <= 0
                Case CompareControlOperator.GreaterOrEqual : Return c >= 0
            End Select
            Return True
        End Function
    End Class

    ''' <summary>Error icons beside controls (an ErrorProvider).</summary>
    Public Class DXErrorProvider : Inherits ErrorProvider
        Public Sub New()
            BlinkStyle = ErrorBlinkStyle.NeverBlink
        End Sub
        Public Sub New(container As IContainer)
            MyBase.New(container) : BlinkStyle = ErrorBlinkStyle.NeverBlink
        End Sub
        Public Shadows Sub SetError(control As Control, text As String)
            MyBase.SetError(control, text)
        End Sub
        Public Shadows Sub SetError(control As Control, text As String, type As ErrorType)
            ' The ErrorType is ignored, so every error gets the same ErrorProvider icon, unlike
            ' DevExpress, which shows a different icon for each type.
            MyBase.SetError(control, text)
        End Sub
        Public Sub ClearErrors()
            Clear()
        End Sub
    End Class

    ''' <summary>Checks the rules set on controls; Validate shows each failing control's ErrorText beside it.</summary>
    Public Class DXValidationProvider : Inherits DXErrorProvider
        Private ReadOnly _rules As New Dictionary(Of Control, ValidationRuleBase)
        Private _mode As ValidationMode
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
        Public Property ValidationMode As ValidationMode
            Get
                Return _mode
            End Get
            Set(v As ValidationMode)
                _mode = v
            End Set
        End Property
        Public Sub SetValidationRule(control As Control, rule As ValidationRuleBase)
            If control Is Nothing Then Return
            If rule Is Nothing Then _rules.Remove(control) : Return
            Dim isNew = Not _rules.ContainsKey(control)
            _rules(control) = rule
            If isNew Then AddHandler control.Validating, Sub() If _mode = ValidationMode.Auto Then Validate(control)
        End Sub
        Public Function GetValidationRule(control As Control) As ValidationRuleBase
            Dim r As ValidationRuleBase = Nothing
            _rules.TryGetValue(control, r)
            Return r
        End Function
        Friend Shared Function ValueOf(c As Control) As Object
            If TypeOf c Is BaseEdit Then
                Dim v = DirectCast(c, BaseEdit).EditValue
                If TypeOf c Is TextEdit AndAlso Not TypeOf c Is LookUpEditBase AndAlso Not TypeOf c Is CalcEdit AndAlso (v Is Nothing OrElse TypeOf v Is String) Then Return c.Text
                Return v
            End If
            Return c.Text
        End Function
        ''' <summary>Validates every control with a rule (visible or not); True when all pass.</summary>
        Public Function Validate() As Boolean
            Dim ok = True
            For Each c In _rules.Keys.ToList()
                If Not Validate(c) Then ok = False
            Next
            Return ok
        End Function
        Public Function Validate(control As Control) As Boolean
            Dim rule = GetValidationRule(control)
            If rule Is Nothing Then Return True
            Dim ok = rule.Validate(control, ValueOf(control))
            SetError(control, If(ok, "", rule.ErrorText))
            If TypeOf control Is BaseEdit Then DirectCast(control, BaseEdit).ErrorText = If(ok, "", rule.ErrorText)
            Return ok
        End Function
        Public Function GetInvalidControls() As IList(Of Control)
            Return _rules.Keys.Where(Function(c) GetError(c) <> "").ToList()
        End Function
        Public Sub RemoveControlError(control As Control)
            SetError(control, "")
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraSplashScreen
    ''' <summary>Base of the wait forms shown by SplashScreenManager.</summary>
    Public Class WaitForm : Inherits XtraForm
        Public Overridable Sub SetCaption(caption As String)
            Text = caption
        End Sub
        Public Overridable Sub SetDescription(description As String)
        End Sub
    End Class

    ''' <summary>Shows a wait form (made from its type) above its parent until CloseForm.</summary>
    Public Class SplashScreenManager
        Private Shared _form As Form
        Public Shared ReadOnly Property IsSplashFormVisible As Boolean
            Get
                Return _form IsNot Nothing AndAlso Not _form.IsDisposed AndAlso _form.Visible
            End Get
        End Property
        Public Shared Sub ShowForm(parentForm As Form, formType As Type, useFadeIn As Boolean, useFadeOut As Boolean, throwExceptionIfAlreadyOpened As Boolean)
            If IsSplashFormVisible Then
                If throwExceptionIfAlreadyOpened Then Throw New InvalidOperationException("Splash form has already been opened.")
                Return
            End If
            ' The form is created and shown on the calling thread, so it repaints only when that
            ' thread pumps messages; DevExpress runs splash forms on a separate thread. The fade
            ' arguments are ignored here.
            _form = DirectCast(Activator.CreateInstance(formType), Form)
            _form.StartPosition = FormStartPosition.CenterScreen
            _form.ShowInTaskbar = False
            _form.TopMost = True
            If parentForm IsNot Nothing AndAlso Not parentForm.IsDisposed AndAlso parentForm.Visible Then _form.Show(parentForm) Else _form.Show()
            _form.Refresh()
        End Sub
        Public Shared Sub ShowForm(formType As Type)
            ShowForm(Nothing, formType, False, False, False)
        End Sub
        Public Shared Sub CloseForm(throwExceptionIfAlreadyClosed As Boolean)
            If Not IsSplashFormVisible Then
                If throwExceptionIfAlreadyClosed Then Throw New InvalidOperationException("Splash form is not opened.")
                Return
            End If
            _form.Close() : _form.Dispose() : _form = Nothing
        End Sub
        Public Shared Sub CloseForm()
            CloseForm(False)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraPrinting
    ''' <summary>Holds the links of a print job.</summary>
    Public Class PrintingSystemBase : Inherits Component
        Public ReadOnly Property Links As New List(Of Object)
    End Class
End Namespace

Namespace DevExpress.XtraPrintingLinks
    Public Class CompositeLinkBase : Inherits Component
        Private _ps As XtraPrinting.PrintingSystemBase
        Public ReadOnly Property Links As New List(Of Object)
        Public Property PrintingSystemBase As XtraPrinting.PrintingSystemBase
            Get
                Return _ps
            End Get
            Set(v As XtraPrinting.PrintingSystemBase)
                _ps = v : v?.Links.Add(Me)
            End Set
        End Property
    End Class
End Namespace

Namespace DevExpress.Spreadsheet
    ''' <summary>The value of a cell: its text, number, date or nothing.</summary>
    Public Class CellValue
        Public ReadOnly Property Value As Object
        Friend Sub New(v As Object)
            Value = v
        End Sub
        Public ReadOnly Property IsEmpty As Boolean
            Get
                Return Value Is Nothing OrElse Convert.ToString(Value) = ""
            End Get
        End Property
        Public ReadOnly Property IsDateTime As Boolean
            Get
                Return TypeOf Value Is Date
            End Get
        End Property
        Public ReadOnly Property DateTimeValue As Date
            Get
                Return If(TypeOf Value Is Date, CDate(Value), Date.MinValue)
            End Get
        End Property
        Public ReadOnly Property NumericValue As Double
            Get
                Return If(IsNumeric(Value), Convert.ToDouble(Value), 0)
            End Get
        End Property
        Public ReadOnly Property TextValue As String
            Get
                Return Convert.ToString(Value)
            End Get
        End Property
        Public Overrides Function ToString() As String
            Return Convert.ToString(Value)
        End Function
    End Class

    Public Class Cell
        Private ReadOnly _sheet As NPOI.SS.UserModel.ISheet, _row As Integer, _col As Integer
        Friend Sub New(sheet As NPOI.SS.UserModel.ISheet, row As Integer, col As Integer)
            _sheet = sheet : _row = row : _col = col
        End Sub
        Private Function NpoiCell(create As Boolean) As NPOI.SS.UserModel.ICell
            Dim r = _sheet.GetRow(_row)
            If r Is Nothing AndAlso create Then r = _sheet.CreateRow(_row)
            If r Is Nothing Then Return Nothing
            Dim c = r.GetCell(_col)
            If c Is Nothing AndAlso create Then c = r.CreateCell(_col)
            Return c
        End Function
        ''' <summary>The cell's value read through NPOI (a date-formatted number gives a Date).</summary>
        Public Property Value As CellValue
            Get
                Dim c = NpoiCell(False)
                If c Is Nothing Then Return New CellValue(Nothing)
                Dim t = If(c.CellType = NPOI.SS.UserModel.CellType.Formula, c.CachedFormulaResultType, c.CellType)
                Select Case t
                    Case NPOI.SS.UserModel.CellType.Numeric
                        If NPOI.SS.UserModel.DateUtil.IsCellDateFormatted(c) Then Return New CellValue(c.DateCellValue)
                        Return New CellValue(c.NumericCellValue)
                    Case NPOI.SS.UserModel.CellType.Boolean : Return New CellValue(c.BooleanCellValue)
                    Case NPOI.SS.UserModel.CellType.String : Return New CellValue(c.StringCellValue)
                    ' Error results and blank cells both read as an empty value here, where
                    ' DevExpress reports an error result as an error value.
                    Case Else : Return New CellValue(Nothing)
                End Select
            End Get
            Set(v As CellValue)
                Dim c = NpoiCell(True), x = v?.Value
                If TypeOf x Is Date Then
                    c.SetCellValue(CDate(x))
                ElseIf x IsNot Nothing AndAlso Not TypeOf x Is String AndAlso IsNumeric(x) Then
                    c.SetCellValue(Convert.ToDouble(x))
                Else
                    c.SetCellValue(Convert.ToString(x))
                End If
            End Set
        End Property
    End Class

    Public Class CellCollection
        Private ReadOnly _sheet As NPOI.SS.UserModel.ISheet
        Friend Sub New(sheet As NPOI.SS.UserModel.ISheet)
            _sheet = sheet
        End Sub
        Default Public ReadOnly Property Item(row As Integer, column As Integer) As Cell
            Get
                Return New Cell(_sheet, row, column)
            End Get
        End Property
    End Class

    Public Class RowCollection
        Private ReadOnly _sheet As NPOI.SS.UserModel.ISheet
        Friend Sub New(sheet As NPOI.SS.UserModel.ISheet)
            _sheet = sheet
        End Sub
        ''' <summary>Index of the last row that holds a cell (-1 for an empty sheet).</summary>
        Public ReadOnly Property LastUsedIndex As Integer
            Get
                Return If(_sheet.PhysicalNumberOfRows = 0, -1, _sheet.LastRowNum)
            End Get
        End Property
    End Class

    Public Class Worksheet
        Friend ReadOnly Sheet As NPOI.SS.UserModel.ISheet
        Friend Sub New(sheet As NPOI.SS.UserModel.ISheet)
            Me.Sheet = sheet
        End Sub
        Public ReadOnly Property Name As String
            Get
                Return Sheet.SheetName
            End Get
        End Property
        Public ReadOnly Property Cells As CellCollection
            Get
                Return New CellCollection(Sheet)
            End Get
        End Property
        Public ReadOnly Property Rows As RowCollection
            Get
                Return New RowCollection(Sheet)
            End Get
        End Property
    End Class

    Public Class WorksheetCollection
        Private ReadOnly _wb As Workbook
        Friend Sub New(wb As Workbook)
            _wb = wb
        End Sub
        Public ReadOnly Property ActiveWorksheet As Worksheet
            Get
                Return New Worksheet(_wb.Book.GetSheetAt(_wb.Book.ActiveSheetIndex))
            End Get
        End Property
        Default Public ReadOnly Property Item(index As Integer) As Worksheet
            Get
                Return New Worksheet(_wb.Book.GetSheetAt(index))
            End Get
        End Property
        Public ReadOnly Property Count As Integer
            Get
                Return _wb.Book.NumberOfSheets
            End Get
        End Property
    End Class

    ''' <summary>A workbook read and written through NPOI (.xls and .xlsx).</summary>
    Public Class Workbook : Implements IDisposable
        Friend Book As NPOI.SS.UserModel.IWorkbook
        Public Sub New()
            Book = New NPOI.XSSF.UserModel.XSSFWorkbook()
            Book.CreateSheet("Sheet1")
        End Sub
        Public Function LoadDocument(path As String) As Boolean
            Using fs As New IO.FileStream(path, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite)
                Book = NPOI.SS.UserModel.WorkbookFactory.Create(fs)
            End Using
            Return True
        End Function
        Public Sub SaveDocument(path As String)
            ' The workbook is written in the format it was created or loaded in, whatever the
            ' path's extension, so a new Workbook always writes XLSX. DevExpress picks the format
            ' from the extension.
            Using fs As New IO.FileStream(path, IO.FileMode.Create, IO.FileAccess.Write)
                Book.Write(fs)
            End Using
        End Sub
        Public ReadOnly Property Worksheets As WorksheetCollection
            Get
                Return New WorksheetCollection(Me)
            End Get
        End Property
        Public Sub Dispose() Implements IDisposable.Dispose
            Book?.Close()
        End Sub
    End Class
End Namespace
