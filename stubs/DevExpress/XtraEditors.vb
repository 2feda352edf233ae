' Stands in for DevExpress.XtraEditors (editors, labels, buttons, panels, forms, message box), written from UnitReg's callers.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Globalization
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors
    Public Enum FormatCondition : None : Equal : NotEqual : Between : NotBetween : Less : Greater : GreaterOrEqual : LessOrEqual : Expression : End Enum
    Public Enum ImageLocation : [Default] : TopLeft : TopCenter : TopRight : MiddleLeft : MiddleCenter : MiddleRight : BottomLeft : BottomCenter : BottomRight : End Enum
    Public Enum LabelAutoSizeMode : [Default] : None : Horizontal : Vertical : End Enum
    Public Enum ImageAlignToText : None : LeftCenter : LeftTop : RightCenter : TopCenter : BottomCenter : End Enum

    ''' <summary>Image settings of forms and buttons (held only).</summary>
    Public Class ImageOptions
        Public Property Image As Image
        Public Property LargeImage As Image
        Public Property Icon As Icon
        Public Property SvgImage As Object
        Public Property Location As ImageLocation
        Public Property ImageToTextAlignment As ImageAlignToText
        Public Property ImageToTextIndent As Integer
    End Class

    ''' <summary>
    ''' Root of the editors: a control hosting the nearest WinForms control (TextBox, ComboBox,
    ''' DateTimePicker, CheckBox, ...), with EditValue, Properties and the editor events. Key, mouse,
    ''' click and focus events of the hosted control are raised on the editor.
    ''' </summary>
    <DefaultEvent("EditValueChanged"), DesignerCategory("Code")>
    Public Class BaseEdit : Inherits Control
        Public Event EditValueChanged As EventHandler
        Public Event EditValueChanging As ChangingEventHandler
        Friend ReadOnly Inner As Control
        Private ReadOnly _props As RepositoryItem
        Private _value As Object
        Protected Updating As Integer
        ''' <summary>
        ''' ErrorText is only stored in this stub and nothing displays it, while DevExpress shows an
        ''' error icon beside the editor with this text as its hint.
        ''' </summary>
        Public Property ErrorText As String
        ''' <summary>
        ''' SuperTip and ToolTip are only held here, so no hint appears when the pointer rests on
        ''' the editor; DevExpress shows them through its tooltip controller.
        ''' </summary>
        Public Property SuperTip As SuperToolTip
        Public Property ToolTip As String
        Public Property EnterMoveNextControl As Boolean
        ''' <summary>
        ''' BorderStyle and LookAndFeel are only held and nothing here reads them, while DevExpress
        ''' draws the editor's border and skin from them.
        ''' </summary>
        Public Property BorderStyle As BorderStyles
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel

        Protected Sub New(inner As Control, props As RepositoryItem)
            Me.Inner = inner : _props = props
            SetStyle(ControlStyles.Selectable, False)
            inner.Dock = DockStyle.Fill
            Controls.Add(inner)
            MyBase.Size = New Size(100, 20)
            AddHandler inner.KeyPress, Sub(s, e) OnInnerKeyPress(e)
            AddHandler inner.KeyDown, Sub(s, e) OnInnerKeyDown(e)
            AddHandler inner.KeyUp, Sub(s, e) OnKeyUp(e)
            AddHandler inner.Click, Sub(s, e) OnClick(e)
            AddHandler inner.DoubleClick, Sub(s, e) OnDoubleClick(e)
            AddHandler inner.MouseClick, Sub(s, e) OnMouseClick(e)
            AddHandler inner.MouseDown, Sub(s, e) OnMouseDown(e)
            AddHandler inner.MouseUp, Sub(s, e) OnMouseUp(e)
            AddHandler inner.MouseMove, Sub(s, e) OnMouseMove(e)
            AddHandler inner.MouseWheel, Sub(s, e) OnInnerMouseWheel(e)
            AddHandler inner.LostFocus, Sub(s, e)
                                            _innerLost = True
                                            Try
                                                OnLostFocus(e)
                                            Finally
                                                _innerLost = False
                                            End Try
                                        End Sub
            AddHandler inner.TextChanged, Sub(s, e) OnTextChanged(e)
            AddHandler props.PropertiesChanged, Sub() ApplyProperties()
        End Sub

        Public ReadOnly Property Properties As RepositoryItem
            Get
                Return _props
            End Get
        End Property

        Public Property EditValue As Object
            Get
                Return GetEditValue()
            End Get
            Set(v As Object)
                SetEditValue(v, True)
            End Set
        End Property
        Protected Overridable Function GetEditValue() As Object
            Return _value
        End Function
        Public Property OldEditValue As Object

        ''' <summary>Sets the value (raising EditValueChanging/Changed); showValue puts it into the hosted control.</summary>
        Protected Function SetEditValue(v As Object, showValue As Boolean) As Boolean
            If v Is DBNull.Value Then v = Nothing
            If Equals(v, _value) Then
                If showValue Then ShowEditValue()
                Return True
            End If
            Dim a As New ChangingEventArgs(_value, v)
            OnEditValueChanging(a)
            If a.Cancel Then
                ShowEditValue() : Return False
            End If
            OldEditValue = _value
            _value = a.NewValue
            If showValue Then ShowEditValue()
            OnEditValueChanged(EventArgs.Empty)
            Return True
        End Function
        Protected Sub ShowEditValue()
            Updating += 1
            Try
                ShowValue(_value)
            Finally
                Updating -= 1
            End Try
        End Sub
        ''' <summary>Puts the value into the hosted control.</summary>
        Protected Overridable Sub ShowValue(v As Object)
            Inner.Text = _props.GetDisplayText(v)
        End Sub
        Protected Overridable Sub OnEditValueChanging(e As ChangingEventArgs)
            RaiseEvent EditValueChanging(Me, e)
            _props.RaiseEditValueChanging(Me, e)
        End Sub
        Protected Overridable Sub OnEditValueChanged(e As EventArgs)
            RaiseEvent EditValueChanged(Me, e)
            _props.RaiseEditValueChanged(Me, e)
        End Sub

        Public Overrides Property Text As String
            Get
                Return Inner.Text
            End Get
            Set(v As String)
                Inner.Text = v
            End Set
        End Property
        Public ReadOnly Property IsModified As Boolean
            Get
                Return Not Equals(OldEditValue, _value)
            End Get
        End Property

        ''' <summary>Applies the settings of Properties to the hosted control.</summary>
        Protected Overridable Sub ApplyProperties()
            _props.Appearance.ApplyTo(Inner)
        End Sub
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            ApplyProperties()
        End Sub
        Protected Overridable Sub OnInnerKeyPress(e As KeyPressEventArgs)
            OnKeyPress(e)
        End Sub
        Protected Overridable Sub OnInnerKeyDown(e As KeyEventArgs)
            OnKeyDown(e)
            If Not e.Handled AndAlso EnterMoveNextControl AndAlso e.KeyCode = Keys.Enter AndAlso Parent IsNot Nothing Then Parent.SelectNextControl(Me, True, True, True, True)
        End Sub
        Protected Overridable Sub OnInnerMouseWheel(e As MouseEventArgs)
            OnMouseWheel(e)
        End Sub
        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            If Not Inner.Focused Then Inner.Focus()
        End Sub
        ''' <summary>Focus passing between the editor and its hosted control raises Enter and LostFocus once.</summary>
        Private _entered As Boolean
        Protected Overrides Sub OnEnter(e As EventArgs)
            If _entered Then Return
            _entered = True
            MyBase.OnEnter(e)
        End Sub
        Protected Overrides Sub OnLeave(e As EventArgs)
            _entered = False
            MyBase.OnLeave(e)
        End Sub
        Private _innerLost As Boolean
        Protected Overrides Sub OnLostFocus(e As EventArgs)
            If Not _innerLost Then Return
            MyBase.OnLostFocus(e)
        End Sub
        Public Overrides ReadOnly Property Focused As Boolean
            Get
                Return Inner.Focused OrElse MyBase.Focused
            End Get
        End Property
        Protected Overrides Sub OnBackColorChanged(e As EventArgs)
            MyBase.OnBackColorChanged(e)
            If BackColor.A = 255 Then Inner.BackColor = BackColor
        End Sub
        Protected Overrides Sub OnForeColorChanged(e As EventArgs)
            MyBase.OnForeColorChanged(e)
            Inner.ForeColor = ForeColor
        End Sub
        Public Sub SelectAll()
            If TypeOf Inner Is TextBoxBase Then DirectCast(Inner, TextBoxBase).SelectAll()
            If TypeOf Inner Is ComboBox Then DirectCast(Inner, ComboBox).SelectAll()
        End Sub
        ''' <summary>
        ''' DoValidate always returns True here, without raising Validating or checking the value;
        ''' DevExpress validates the editor value and returns False when validation fails.
        ''' </summary>
        Public Function DoValidate() As Boolean
            Return True
        End Function
    End Class

    ''' <summary>Text editor on a TextBox: MaxLength, ReadOnly, password, numeric and RegEx masks.</summary>
    Public Class TextEdit : Inherits BaseEdit
        Public Event Spin As SpinEventHandler
        Public Sub New()
            Me.New(New TextBox(), New RepositoryItemTextEdit())
        End Sub
        Protected Sub New(inner As Control, props As RepositoryItemTextEdit)
            MyBase.New(inner, props)
            AddHandler inner.TextChanged, Sub() If Updating = 0 AndAlso TextSetsValue Then SetEditValue(ParseText(inner.Text), False)
        End Sub
        Protected Overrides Sub OnLeave(e As EventArgs)
            MyBase.OnLeave(e)
            If Updating = 0 Then LeaveEditor()
        End Sub
        Public Shadows ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemTextEdit)
            End Get
        End Property
        ''' <summary>Whether typing changes EditValue at once (a lookup takes the typed text when it is validated).</summary>
        Protected Overridable ReadOnly Property TextSetsValue As Boolean
            Get
                Return True
            End Get
        End Property
        ''' <summary>The value a text stands for: a Decimal under a numeric mask, else the text.</summary>
        Protected Overridable Function ParseText(t As String) As Object
            If Properties.IsNumericMask Then
                Dim d As Decimal
                Dim s = t.Replace("%", "").Replace(CultureInfo.CurrentCulture.NumberFormat.CurrencySymbol, "").Trim()
                If s = "" Then Return Nothing
                If Decimal.TryParse(s, NumberStyles.Any, CultureInfo.CurrentCulture, d) Then Return d
                Return Nothing
            End If
            Return t
        End Function
        ''' <summary>On leaving: a numeric value is shown in its format, a text failing a RegEx mask goes back to the last value that passed.</summary>
        Protected Overridable Sub LeaveEditor()
            If Properties.IsNumericMask AndAlso EditValue IsNot Nothing Then ShowEditValue()
            ' A RegEx mask is checked only when focus leaves, and a non-matching text is then
            ' reverted; DevExpress's masked input refuses such characters while they are typed.
            If Properties.Mask.MaskType = MaskType.RegEx AndAlso Properties.Mask.EditMask <> "" AndAlso Inner.Text <> "" Then
                If Not System.Text.RegularExpressions.Regex.IsMatch(Inner.Text, "^(?:" & Properties.Mask.EditMask & ")$") Then
                    Inner.Text = If(_lastGood, "")
                Else
                    _lastGood = Inner.Text
                End If
            End If
        End Sub
        Private _lastGood As String
        Protected Overrides Sub ShowValue(v As Object)
            If TypeOf v Is String OrElse v Is Nothing Then Inner.Text = If(CStr(v), "") Else Inner.Text = Properties.GetDisplayText(v)
        End Sub
        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Dim tb = TryCast(Inner, TextBox)
            If tb Is Nothing Then Return
            tb.MaxLength = If(Properties.MaxLength > 0, Properties.MaxLength, 32767)
            Dim style = If(TypeOf Properties Is RepositoryItemButtonEdit, DirectCast(Properties, RepositoryItemButtonEdit).TextEditStyle, TextEditStyles.Standard)
            tb.ReadOnly = Properties.ReadOnly OrElse style <> TextEditStyles.Standard
            tb.Visible = style <> TextEditStyles.HideTextEditor
            tb.UseSystemPasswordChar = Properties.UseSystemPasswordChar
            tb.PasswordChar = Properties.PasswordChar
            tb.CharacterCasing = Properties.CharacterCasing
            If Properties.IsNumericMask Then tb.TextAlign = HorizontalAlignment.Right
        End Sub
        ''' <summary>A numeric mask takes digits, one decimal separator (when the mask has decimals) and a leading minus.</summary>
        Protected Overrides Sub OnInnerKeyPress(e As KeyPressEventArgs)
            If Properties.IsNumericMask AndAlso Not Char.IsControl(e.KeyChar) AndAlso TypeOf Inner Is TextBox Then
                Dim tb = DirectCast(Inner, TextBox)
                Dim nf = CultureInfo.CurrentCulture.NumberFormat
                Dim m = System.Text.RegularExpressions.Regex.Match(Properties.Mask.EditMask, "^[a-zA-Z](\d*)")
                Dim decimals = If(m.Success AndAlso m.Groups(1).Value <> "", CInt(m.Groups(1).Value), If(Properties.Mask.EditMask.StartsWith("d", StringComparison.OrdinalIgnoreCase), 0, 2))
                Dim s = e.KeyChar.ToString()
                Dim ok = Char.IsDigit(e.KeyChar) OrElse s = nf.NumberGroupSeparator OrElse s = "%" OrElse
                    (s = nf.NumberDecimalSeparator AndAlso decimals > 0 AndAlso Not tb.Text.Remove(tb.SelectionStart, tb.SelectionLength).Contains(s)) OrElse
                    (s = nf.NegativeSign AndAlso tb.SelectionStart = 0)
                If Not ok Then e.Handled = True
            End If
            If Not e.Handled Then OnKeyPress(e)
        End Sub
        ''' <summary>Up/Down keys and the mouse wheel raise Spin; a handler can stop the change with Handled.</summary>
        Protected Overrides Sub OnInnerKeyDown(e As KeyEventArgs)
            If (e.KeyCode = Keys.Up OrElse e.KeyCode = Keys.Down) AndAlso Not e.Alt Then
                Dim a As New SpinEventArgs(e.KeyCode = Keys.Up)
                If RaiseSpin(a) Then e.Handled = True : e.SuppressKeyPress = True
            End If
            MyBase.OnInnerKeyDown(e)
        End Sub
        Protected Overrides Sub OnInnerMouseWheel(e As MouseEventArgs)
            Dim a As New SpinEventArgs(e.Delta > 0)
            If RaiseSpin(a) AndAlso TypeOf e Is HandledMouseEventArgs Then DirectCast(e, HandledMouseEventArgs).Handled = True
            MyBase.OnInnerMouseWheel(e)
        End Sub
        Protected Function RaiseSpin(a As SpinEventArgs) As Boolean
            RaiseEvent Spin(Me, a)
            Return Properties.RaiseSpin(Me, a)
        End Function
    End Class

    Public Class MemoEdit : Inherits TextEdit
        Public Sub New()
            MyBase.New(New TextBox() With {.Multiline = True, .ScrollBars = ScrollBars.Vertical, .AcceptsReturn = True}, New RepositoryItemMemoEdit())
            MyBase.Size = New Size(100, 96)
        End Sub
        Public Shadows ReadOnly Property Properties As RepositoryItemMemoEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemMemoEdit)
            End Get
        End Property
        Public ReadOnly Property Lines As String()
            Get
                Return DirectCast(Inner, TextBox).Lines
            End Get
        End Property
    End Class

    ''' <summary>Text editor with buttons (Properties.Buttons) beside it; a click raises ButtonPressed and ButtonClick with the button.</summary>
    Public Class ButtonEdit : Inherits TextEdit
        Public Event ButtonClick As ButtonPressedEventHandler
        Public Event ButtonPressed As ButtonPressedEventHandler
        Private ReadOnly _buttons As New List(Of Control)
        Private _shownButtons As String
        Public Sub New()
            Me.New(New TextBox(), New RepositoryItemButtonEdit())
        End Sub
        ''' <summary>A button editor made in code gets the default (ellipsis) button.</summary>
        Protected Overrides Sub OnCreateControl()
            If Properties.Buttons.Count = 0 AndAlso Not OwnsComboButton Then Properties.Buttons.Add(New EditorButton())
            MyBase.OnCreateControl()
        End Sub
        Protected Sub New(inner As Control, props As RepositoryItemButtonEdit)
            MyBase.New(inner, props)
        End Sub
        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemButtonEdit)
            End Get
        End Property
        ''' <summary>True where the hosted control draws its own drop-down button (the Combo kind is not drawn again).</summary>
        Protected Overridable ReadOnly Property OwnsComboButton As Boolean
            Get
                Return False
            End Get
        End Property
        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Dim shown = Properties.Buttons.Where(Function(b) b.Visible AndAlso Not (OwnsComboButton AndAlso b.Kind = ButtonPredefines.Combo)).ToList()
            Dim key = String.Join("|", shown.Select(Function(b) b.GetHashCode() & b.GlyphText & b.Enabled & b.IsLeft))
            If key = _shownButtons Then Return
            _shownButtons = key
            For Each c In _buttons : Controls.Remove(c) : c.Dispose() : Next
            _buttons.Clear()
            For Each b In shown
                Dim eb = b
                Dim btn As New Button With {.AccessibleName = b.GlyphText, .Width = If(b.Width > 0, b.Width, Math.Max(20, TextRenderer.MeasureText(b.GlyphText, Font).Width + 8)),
                    .Dock = If(b.IsLeft, DockStyle.Left, DockStyle.Right), .Enabled = b.Enabled, .TabStop = False, .Tag = b}
                ' The glyph is drawn over the whole face: a small button's own text area may be too low to show it.
                AddHandler btn.Paint, Sub(s, pe) TextRenderer.DrawText(pe.Graphics, eb.GlyphText, btn.Font, btn.ClientRectangle, If(btn.Enabled, btn.ForeColor, SystemColors.GrayText), TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.NoPadding)
                AddHandler btn.Click, Sub() PerformButtonClick(eb)
                _buttons.Add(btn) : Controls.Add(btn)
            Next
            Inner.BringToFront()
        End Sub
        ''' <summary>Raises ButtonPressed and ButtonClick for a button, as a click on it does.</summary>
        Public Sub PerformButtonClick(b As EditorButton)
            Dim a As New ButtonPressedEventArgs(b)
            RaiseEvent ButtonPressed(Me, a)
            Properties.RaiseButtonPressed(Me, a)
            RaiseEvent ButtonClick(Me, a)
            Properties.RaiseButtonClick(Me, a)
        End Sub
        ''' <summary>The drop-down button: the Combo-kind button of Properties.Buttons, else one made for it.</summary>
        Protected Function ComboButton() As EditorButton
            Return If(Properties.Buttons.FirstOrDefault(Function(b) b.Kind = ButtonPredefines.Combo), New EditorButton(ButtonPredefines.Combo))
        End Function
        Public Overridable Sub ShowPopup()
        End Sub
        Public Overridable Sub ClosePopup()
        End Sub
    End Class

    ''' <summary>Shared part of the drop-down editors built on a ComboBox (ComboBoxEdit, LookUpEdit).</summary>
    Public Class PopupBaseEdit : Inherits ButtonEdit
        Private _popping As Boolean
        Protected Sub New(props As RepositoryItemPopupBase)
            MyBase.New(New ComboBox() With {.IntegralHeight = False}, props)
            AddHandler Combo.DropDown, Sub()
                                           If _popping Then Return
                                           _popping = True
                                           Try
                                               PerformButtonClick(ComboButton())
                                           Finally
                                               _popping = False
                                           End Try
                                       End Sub
            AddHandler Combo.SelectedIndexChanged, Sub() If Updating = 0 Then OnUserSelected()
        End Sub
        Friend ReadOnly Property Combo As ComboBox
            Get
                Return DirectCast(Inner, ComboBox)
            End Get
        End Property
        Protected Overrides ReadOnly Property OwnsComboButton As Boolean
            Get
                Return True
            End Get
        End Property
        Public Overrides Sub ShowPopup()
            If Combo.DroppedDown Then Return
            _popping = True
            Try
                If Not Combo.Focused Then Combo.Focus()
                Combo.DroppedDown = True
            Finally
                _popping = False
            End Try
        End Sub
        Public Overrides Sub ClosePopup()
            Combo.DroppedDown = False
        End Sub
        Public ReadOnly Property IsPopupOpen As Boolean
            Get
                Return Combo.DroppedDown
            End Get
        End Property
        Protected Overridable Sub OnUserSelected()
        End Sub
        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Dim p = DirectCast(MyBase.Properties, RepositoryItemPopupBase)
            Combo.DropDownStyle = If(p.TextEditStyle = TextEditStyles.Standard, ComboBoxStyle.DropDown, ComboBoxStyle.DropDownList)
            If p.MaxLength > 0 AndAlso Combo.DropDownStyle = ComboBoxStyle.DropDown Then Combo.MaxLength = p.MaxLength
            If p.PopupWidth > 0 Then Combo.DropDownWidth = Math.Max(p.PopupWidth, Math.Max(Width, 1))
        End Sub
    End Class

    ''' <summary>Drop-down list of Properties.Items; EditValue is the chosen item (or the typed text).</summary>
    Public Class ComboBoxEdit : Inherits PopupBaseEdit
        Public Event SelectedIndexChanged As EventHandler
        Public Event SelectedValueChanged As EventHandler
        Public Sub New()
            MyBase.New(New RepositoryItemComboBox())
            AddHandler Combo.SelectedIndexChanged, Sub(s, e)
                                                       RaiseEvent SelectedIndexChanged(Me, e)
                                                       RaiseEvent SelectedValueChanged(Me, e)
                                                   End Sub
        End Sub
        Public Shadows ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemComboBox)
            End Get
        End Property
        Protected Overrides Sub ApplyProperties()
            Dim items = Properties.Items.ToArray()
            If Not items.SequenceEqual(Combo.Items.Cast(Of Object)()) Then
                Updating += 1
                Try
                    Combo.Items.Clear() : Combo.Items.AddRange(items)
                Finally
                    Updating -= 1
                End Try
                ShowEditValue()
            End If
            MyBase.ApplyProperties()
            Combo.MaxDropDownItems = Math.Max(1, Properties.DropDownRows)
            If Properties.ReadOnly Then Combo.Enabled = False Else Combo.Enabled = True
        End Sub
        Protected Overrides Function ParseText(t As String) As Object
            Return If(Combo.SelectedIndex >= 0, Combo.SelectedItem, If(t = "", Nothing, CObj(t)))
        End Function
        Protected Overrides Sub OnUserSelected()
            SetEditValue(If(Combo.SelectedIndex >= 0, Combo.SelectedItem, Nothing), False)
        End Sub
        Protected Overrides Sub ShowValue(v As Object)
            Dim i = If(v Is Nothing, -1, Properties.Items.IndexOf(v))
            If i < 0 AndAlso v IsNot Nothing Then i = Properties.Items.ToList().FindIndex(Function(x) String.Equals(Convert.ToString(x), Convert.ToString(v)))
            Combo.SelectedIndex = If(i < Combo.Items.Count, i, -1)
            If i < 0 AndAlso Combo.DropDownStyle = ComboBoxStyle.DropDown Then Combo.Text = If(v Is Nothing, "", Convert.ToString(v))
        End Sub
        Public Property SelectedIndex As Integer
            Get
                Return Combo.SelectedIndex
            End Get
            Set(v As Integer)
                EditValue = If(v >= 0 AndAlso v < Properties.Items.Count, Properties.Items(v), Nothing)
            End Set
        End Property
        Public Property SelectedItem As Object
            Get
                Return Combo.SelectedItem
            End Get
            Set(v As Object)
                EditValue = v
            End Set
        End Property
    End Class

    ''' <summary>
    ''' No images are drawn here, and EditValue is the chosen item itself, as in ComboBoxEdit; in
    ''' DevExpress, EditValue is the Value of the chosen ImageComboBoxItem.
    ''' </summary>
    Public Class ImageComboBoxEdit : Inherits ComboBoxEdit
    End Class

    ''' <summary>One row of a lookup's list: the key (ValueMember), the shown text and the row itself.</summary>
    Friend Class LookUpItem
        Public Row As Object, Value As Object, Display As String
        Public Overrides Function ToString() As String
            Return Display
        End Function
    End Class

    ''' <summary>Base of the lookups: a list from Properties.DataSource; text not in the list raises ProcessNewValue.</summary>
    Public Class LookUpEditBase : Inherits PopupBaseEdit
        Public Event ProcessNewValue As ProcessNewValueEventHandler
        Private _bound As IBindingList
        Protected Sub New(props As RepositoryItemLookUpEditBase)
            MyBase.New(props)
            AddHandler Combo.KeyDown, Sub(s, e) If e.KeyCode = Keys.Enter Then CheckNewValue()
        End Sub
        Protected Overrides Sub OnValidating(e As CancelEventArgs)
            CheckNewValue()
            MyBase.OnValidating(e)
        End Sub
        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEditBase
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemLookUpEditBase)
            End Get
        End Property
        Private _lastSource As Object, _lastKey As String
        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Dim key = Properties.DisplayMember & "|" & Properties.ValueMember
            If Not ReferenceEquals(_lastSource, Properties.DataSource) OrElse key <> _lastKey Then
                _lastSource = Properties.DataSource : _lastKey = key
                If _bound IsNot Nothing Then RemoveHandler _bound.ListChanged, AddressOf SourceChanged
                Dim src As Object = Properties.DataSource
                If TypeOf src Is DataTable Then src = DirectCast(src, DataTable).DefaultView
                _bound = TryCast(src, IBindingList)
                If _bound IsNot Nothing Then AddHandler _bound.ListChanged, AddressOf SourceChanged
                ReloadItems()
            End If
        End Sub
        Private Sub SourceChanged(sender As Object, e As ListChangedEventArgs)
            ReloadItems()
        End Sub
        ''' <summary>Fills the list from the data source and selects EditValue in it.</summary>
        Protected Sub ReloadItems()
            Updating += 1
            Try
                Dim typed = If(Combo.DropDownStyle = ComboBoxStyle.DropDown, Combo.Text, Nothing), shown = _shown
                Combo.BeginUpdate()
                Combo.Items.Clear()
                For Each r In Properties.GetRows()
                    Combo.Items.Add(New LookUpItem With {.Row = r, .Value = Properties.GetKeyValue(r), .Display = Properties.GetDisplayValue(r)})
                Next
                Combo.EndUpdate()
                ShowValue(EditValue)
                ' A text being typed (the search a ProcessNewValue handler reloads the list for) stays, selected.
                If typed IsNot Nothing AndAlso typed <> "" AndAlso typed <> shown AndAlso Combo.Text <> typed AndAlso (Combo.Focused OrElse EditValue Is Nothing) Then
                    Combo.Text = typed : Combo.SelectionStart = 0 : Combo.SelectionLength = typed.Length
                End If
            Finally
                Updating -= 1
            End Try
        End Sub
        Protected Overrides Sub OnUserSelected()
            If Properties.ReadOnly Then ShowEditValue() : Return
            Dim it = TryCast(Combo.SelectedItem, LookUpItem)
            SetEditValue(it?.Value, False)
        End Sub
        Private _shown As String
        Protected Overrides Sub ShowValue(v As Object)
            Dim i = -1
            If v IsNot Nothing Then
                For k = 0 To Combo.Items.Count - 1
                    If RepositoryItemLookUpEditBase.SameKey(DirectCast(Combo.Items(k), LookUpItem).Value, v) Then i = k : Exit For
                Next
            End If
            Combo.SelectedIndex = i
            ' A value the list does not hold shows no text (it stays the value); before there is a list it shows as given.
            If i < 0 AndAlso Combo.DropDownStyle = ComboBoxStyle.DropDown Then Combo.Text = If(v Is Nothing, Properties.NullText, If(Properties.DataSource Is Nothing, Properties.GetDisplayText(v), ""))
            _shown = Combo.Text
        End Sub
        Protected Overrides ReadOnly Property TextSetsValue As Boolean
            Get
                Return False
            End Get
        End Property
        Protected Overrides Sub LeaveEditor()
        End Sub
        ''' <summary>
        ''' Takes the typed text: blank clears the value, a row's text selects it; a text that no row
        ''' shows raises ProcessNewValue, and when handled the text is looked up again.
        ''' </summary>
        Private Sub CheckNewValue()
            If Updating > 0 OrElse Combo.DropDownStyle <> ComboBoxStyle.DropDown Then Return
            Dim t = Combo.Text
            If t = "" Then
                If Properties.AllowNullInput <> DefaultBoolean.False Then EditValue = Nothing
                Return
            End If
            Dim hit = Combo.Items.Cast(Of LookUpItem)().FirstOrDefault(Function(x) String.Equals(x.Display, t, StringComparison.OrdinalIgnoreCase))
            If hit IsNot Nothing Then
                EditValue = hit.Value
                Return
            End If
            If EditValue IsNot Nothing AndAlso t = Properties.GetDisplayText(EditValue) Then Return
            Dim a As New ProcessNewValueEventArgs(t)
            RaiseEvent ProcessNewValue(Me, a)
            Properties.RaiseProcessNewValue(Me, a)
            If a.Handled Then
                Dim key = Properties.GetKeyValueByDisplayText(Convert.ToString(a.DisplayValue))
                If key IsNot Nothing Then EditValue = key
            End If
        End Sub
        ''' <summary>Index of the chosen row in the list (-1: none).</summary>
        Public Property ItemIndex As Integer
            Get
                Return Combo.SelectedIndex
            End Get
            Set(v As Integer)
                EditValue = If(v >= 0 AndAlso v < Combo.Items.Count, DirectCast(Combo.Items(v), LookUpItem).Value, Nothing)
            End Set
        End Property
        Public Function GetSelectedDataRow() As Object
            Return TryCast(Combo.SelectedItem, LookUpItem)?.Row
        End Function
        ''' <summary>A field of the chosen row.</summary>
        Public Function GetColumnValue(fieldName As String) As Object
            Return RepositoryItemLookUpEditBase.GetFieldValue(GetSelectedDataRow(), fieldName)
        End Function
        Public Property SelectedText As String
            Get
                Return Combo.SelectedText
            End Get
            Set(v As String)
                Combo.SelectedText = v
            End Set
        End Property
    End Class

    ''' <summary>Lookup over a DataTable (or list): EditValue is the ValueMember of the chosen row; the list shows Properties.Columns.</summary>
    Public Class LookUpEdit : Inherits LookUpEditBase
        Public Sub New()
            MyBase.New(New RepositoryItemLookUpEdit())
            Combo.DrawMode = DrawMode.OwnerDrawFixed
            AddHandler Combo.DrawItem, AddressOf DrawRow
        End Sub
        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemLookUpEdit)
            End Get
        End Property
        ''' <summary>Draws a row of the list with its visible Columns side by side (the text box shows DisplayMember only).</summary>
        Private Sub DrawRow(sender As Object, e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 AndAlso e.Index < Combo.Items.Count Then
                Dim it = DirectCast(Combo.Items(e.Index), LookUpItem)
                Dim cols = Properties.Columns.Where(Function(c) c.Visible).ToList()
                Dim color = If((e.State And DrawItemState.Selected) <> 0, SystemColors.HighlightText, Combo.ForeColor)
                If cols.Count <= 1 OrElse (e.State And DrawItemState.ComboBoxEdit) <> 0 Then
                    TextRenderer.DrawText(e.Graphics, it.Display, e.Font, e.Bounds, color, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
                Else
                    ' No column header row is drawn above the rows here, whereas the DevExpress
                    ' lookup popup shows column captions by default.
                    Dim x = e.Bounds.X
                    For Each c In cols
                        Dim w = If(c.Width > 0, c.Width, 100)
                        TextRenderer.DrawText(e.Graphics, Convert.ToString(RepositoryItemLookUpEditBase.GetFieldValue(it.Row, c.FieldName)), e.Font,
                                              New Rectangle(x, e.Bounds.Y, w, e.Bounds.Height), color, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
                        x += w
                    Next
                End If
            End If
            e.DrawFocusRectangle()
        End Sub
        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Dim total = Properties.Columns.Where(Function(c) c.Visible).Sum(Function(c) If(c.Width > 0, c.Width, 100))
            If total > Combo.DropDownWidth Then Combo.DropDownWidth = total
            Combo.MaxDropDownItems = Math.Max(1, Properties.DropDownRows)
        End Sub
    End Class

    ''' <summary>
    ''' The list here is the same owner-drawn combo list as LookUpEdit, while DevExpress's
    ''' GridLookUpEdit drops down a full grid view.
    ''' </summary>
    Public Class GridLookUpEdit : Inherits LookUpEdit
    End Class

    ''' <summary>Date editor on a DateTimePicker with a null state (blank); Delete clears it.</summary>
    Public Class DateEdit : Inherits BaseEdit
        Public Sub New()
            MyBase.New(New DateTimePicker() With {.Format = DateTimePickerFormat.Custom}, New RepositoryItemDateEdit())
            AddHandler Picker.ValueChanged, Sub() If Updating = 0 Then SetEditValue(Picker.Value.Date, True)
            AddHandler Picker.KeyDown, Sub(s, e)
                                           If (e.KeyCode = Keys.Delete OrElse e.KeyCode = Keys.Back) AndAlso Properties.AllowNullInput <> DefaultBoolean.False Then EditValue = Nothing
                                       End Sub
            ShowEditValue()
        End Sub
        Friend ReadOnly Property Picker As DateTimePicker
            Get
                Return DirectCast(Inner, DateTimePicker)
            End Get
        End Property
        Public Shadows ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemDateEdit)
            End Get
        End Property
        ''' <summary>The .NET format the date is shown in: the mask, else DisplayFormat, else the culture's short date.</summary>
        Private ReadOnly Property DateFormat As String
            Get
                Dim m = Properties.Mask.EditMask
                If m <> "" AndAlso m.Length > 1 Then Return m
                Dim f = Properties.DisplayFormat.NetFormat
                If f <> "" AndAlso f.Length > 1 Then Return f
                Return CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern
            End Get
        End Property
        Protected Overrides Sub ShowValue(v As Object)
            If v Is Nothing Then
                Picker.CustomFormat = " "
            Else
                Dim d = CDate(v)
                If d < Picker.MinDate Then d = Picker.MinDate
                If d > Picker.MaxDate Then d = Picker.MaxDate
                Picker.CustomFormat = DateFormat
                Picker.Value = d
            End If
        End Sub
        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Picker.MinDate = If(Properties.MinValue > DateTimePicker.MinimumDateTime, Properties.MinValue, DateTimePicker.MinimumDateTime)
            Picker.MaxDate = If(Properties.MaxValue > Date.MinValue AndAlso Properties.MaxValue < DateTimePicker.MaximumDateTime, Properties.MaxValue, DateTimePicker.MaximumDateTime)
            Picker.Enabled = Not Properties.ReadOnly
            ShowEditValue()
        End Sub
        ''' <summary>The date (Date.MinValue when blank).</summary>
        Public Property DateTime As Date
            Get
                Return If(EditValue Is Nothing, Date.MinValue, CDate(EditValue))
            End Get
            Set(v As Date)
                EditValue = If(v = Date.MinValue, Nothing, CObj(v))
            End Set
        End Property
        Public Overrides Property Text As String
            Get
                Return If(EditValue Is Nothing, "", CDate(EditValue).ToString(DateFormat))
            End Get
            Set(v As String)
                Dim d As Date
                If String.IsNullOrWhiteSpace(v) Then
                    EditValue = Nothing
                ElseIf Date.TryParse(v, d) Then
                    EditValue = d
                End If
            End Set
        End Property
        Public Sub ShowPopup()
            Picker.Focus()
            SendKeys.Send("%{DOWN}")
        End Sub
        ''' <summary>
        ''' ClosePopup has an empty body in this stub, so an open calendar stays open; DevExpress
        ''' closes the drop-down.
        ''' </summary>
        Public Sub ClosePopup()
        End Sub
    End Class

    ''' <summary>Numeric editor: EditValue and Value are Decimal.</summary>
    Public Class CalcEdit : Inherits ButtonEdit
        ''' <summary>
        ''' Combo-kind buttons are hidden here because OwnsComboButton is True, and no calculator
        ''' opens; DevExpress's CalcEdit opens a calculator from its drop-down button.
        ''' </summary>
        Public Sub New()
            MyBase.New(New TextBox() With {.TextAlign = HorizontalAlignment.Right}, New RepositoryItemCalcEdit())
            EditValue = 0D
        End Sub
        Public Shadows ReadOnly Property Properties As RepositoryItemCalcEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemCalcEdit)
            End Get
        End Property
        Protected Overrides ReadOnly Property OwnsComboButton As Boolean
            Get
                Return True
            End Get
        End Property
        Protected Overrides Function ParseText(t As String) As Object
            Return If(MyBase.ParseText(t), 0D)
        End Function
        Public Property Value As Decimal
            Get
                Return If(EditValue Is Nothing, 0D, Convert.ToDecimal(EditValue))
            End Get
            Set(v As Decimal)
                EditValue = v
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Up, Down and the mouse wheel only raise Spin here, and nothing in this class steps the
    ''' value; DevExpress's SpinEdit adds or subtracts Properties.Increment from its spin buttons.
    ''' </summary>
    Public Class SpinEdit : Inherits CalcEdit
    End Class

    ''' <summary>Colour editor: the button opens a ColorDialog; Color/EditValue hold the colour.</summary>
    Public Class ColorPickEdit : Inherits ButtonEdit
        Public Sub New()
            MyBase.New(New TextBox() With {.ReadOnly = True}, New RepositoryItemColorPickEdit())
            ' The button opens the Windows ColorDialog here, while DevExpress's ColorPickEdit
            ' drops down its own colour palette.
            AddHandler ButtonClick, Sub()
                                        Using d As New ColorDialog With {.Color = Color}
                                            If d.ShowDialog() = DialogResult.OK Then Color = d.Color
                                        End Using
                                    End Sub
            If Properties.Buttons.Count = 0 Then Properties.Buttons.Add(New EditorButton(ButtonPredefines.Combo))
        End Sub
        Public Shadows ReadOnly Property Properties As RepositoryItemColorPickEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemColorPickEdit)
            End Get
        End Property
        Protected Overrides Function ParseText(t As String) As Object
            Return EditValue
        End Function
        Protected Overrides Sub ShowValue(v As Object)
            Dim c = If(TypeOf v Is Color, CType(v, Color), Color.Empty)
            Inner.Text = If(c.IsEmpty, "", c.Name)
            Inner.BackColor = If(c.IsEmpty, SystemColors.Window, c)
        End Sub
        Public Property Color As Color
            Get
                Return If(TypeOf EditValue Is Color, CType(EditValue, Color), Color.Empty)
            End Get
            Set(v As Color)
                EditValue = v
            End Set
        End Property
    End Class

    ''' <summary>Check box editor: Checked/CheckState, EditValue = ValueChecked/ValueUnchecked, Properties.Caption as its text.</summary>
    Public Class CheckEdit : Inherits BaseEdit
        Public Event CheckedChanged As EventHandler
        Public Event CheckStateChanged As EventHandler
        Public Sub New()
            MyBase.New(New CheckBox(), New RepositoryItemCheckEdit())
            AddHandler Box.CheckedChanged, Sub(s, e)
                                               If Updating = 0 Then SetEditValue(If(Box.Checked, Properties.ValueChecked, Properties.ValueUnchecked), False)
                                               RaiseEvent CheckedChanged(Me, e)
                                               Properties.RaiseCheckedChanged(Me, e)
                                           End Sub
            AddHandler Box.CheckStateChanged, Sub(s, e) RaiseEvent CheckStateChanged(Me, e)
            SetEditValue(Properties.ValueUnchecked, False)
        End Sub
        Friend ReadOnly Property Box As CheckBox
            Get
                Return DirectCast(Inner, CheckBox)
            End Get
        End Property
        Public Shadows ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemCheckEdit)
            End Get
        End Property
        Protected Overrides Sub ShowValue(v As Object)
            Box.Checked = RepositoryItemLookUpEditBase.SameKey(v, Properties.ValueChecked) OrElse (TypeOf v Is Boolean AndAlso CBool(v) AndAlso TypeOf Properties.ValueChecked Is Boolean)
        End Sub
        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            If Properties.Caption <> "" OrElse Box.Text = "" Then Box.Text = Properties.Caption
            Box.AutoCheck = Not Properties.ReadOnly
        End Sub
        Public Property Checked As Boolean
            Get
                Return Box.Checked
            End Get
            Set(v As Boolean)
                Box.Checked = v
            End Set
        End Property
        Public Property CheckState As CheckState
            Get
                Return Box.CheckState
            End Get
            Set(v As CheckState)
                Box.CheckState = v
            End Set
        End Property
    End Class

    ''' <summary>Radio buttons for Properties.Items; EditValue is the chosen item's Value.</summary>
    Public Class RadioGroup : Inherits BaseEdit
        Public Event SelectedIndexChanged As EventHandler
        Private _index As Integer = -1
        Public Sub New()
            MyBase.New(New FlowLayoutPanel() With {.AutoScroll = True}, New RepositoryItemRadioGroup())
        End Sub
        Public Shadows ReadOnly Property Properties As RepositoryItemRadioGroup
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemRadioGroup)
            End Get
        End Property
        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            If Inner.Controls.Count = Properties.Items.Count Then Return
            Inner.Controls.Clear()
            For i = 0 To Properties.Items.Count - 1
                Dim k = i
                Dim rb As New RadioButton With {.Text = Properties.Items(i).Description, .AutoSize = True, .Enabled = Properties.Items(i).Enabled}
                AddHandler rb.CheckedChanged, Sub() If rb.Checked AndAlso Updating = 0 Then SelectedIndex = k
                Inner.Controls.Add(rb)
            Next
            ShowEditValue()
        End Sub
        Protected Overrides Sub ShowValue(v As Object)
            _index = Properties.Items.ToList().FindIndex(Function(x) Equals(x.Value, v))
            For i = 0 To Inner.Controls.Count - 1 : DirectCast(Inner.Controls(i), RadioButton).Checked = (i = _index) : Next
        End Sub
        Public Property SelectedIndex As Integer
            Get
                Return _index
            End Get
            Set(v As Integer)
                If v = _index Then Return
                EditValue = If(v >= 0 AndAlso v < Properties.Items.Count, Properties.Items(v).Value, Nothing)
                _index = v
                RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
            End Set
        End Property
    End Class

    ''' <summary>Picture box editor: EditValue/Image hold the picture.</summary>
    Public Class PictureEdit : Inherits BaseEdit
        Public Sub New()
            MyBase.New(New PictureBox(), New RepositoryItemPictureEdit())
        End Sub
        Public Shadows ReadOnly Property Properties As RepositoryItemPictureEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemPictureEdit)
            End Get
        End Property
        Protected Overrides Sub ShowValue(v As Object)
            Dim pb = DirectCast(Inner, PictureBox)
            If TypeOf v Is Image Then
                pb.Image = DirectCast(v, Image)
            ElseIf TypeOf v Is Byte() Then
                pb.Image = Image.FromStream(New IO.MemoryStream(DirectCast(v, Byte())))
            Else
                pb.Image = Nothing
            End If
        End Sub
        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Dim pb = DirectCast(Inner, PictureBox)
            Select Case Properties.SizeMode
                Case PictureSizeMode.Stretch, PictureSizeMode.StretchHorizontal, PictureSizeMode.StretchVertical : pb.SizeMode = PictureBoxSizeMode.StretchImage
                Case PictureSizeMode.Zoom, PictureSizeMode.Squeeze : pb.SizeMode = PictureBoxSizeMode.Zoom
                Case Else : pb.SizeMode = PictureBoxSizeMode.Normal
            End Select
        End Sub
        Public Property Image As Image
            Get
                Return DirectCast(Inner, PictureBox).Image
            End Get
            Set(v As Image)
                EditValue = v
            End Set
        End Property
    End Class

    ''' <summary>Progress bar: Position/EditValue within Properties.Minimum..Maximum.</summary>
    Public Class ProgressBarControl : Inherits BaseEdit
        Public Sub New()
            MyBase.New(New ProgressBar(), New RepositoryItemProgressBar())
        End Sub
        Public Shadows ReadOnly Property Properties As RepositoryItemProgressBar
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemProgressBar)
            End Get
        End Property
        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Dim pb = DirectCast(Inner, ProgressBar)
            pb.Minimum = Properties.Minimum : pb.Maximum = Math.Max(Properties.Minimum, Properties.Maximum)
            ShowEditValue()
        End Sub
        Protected Overrides Sub ShowValue(v As Object)
            Dim pb = DirectCast(Inner, ProgressBar)
            Dim n = 0
            If v IsNot Nothing Then Integer.TryParse(Convert.ToString(v), n)
            pb.Value = Math.Max(pb.Minimum, Math.Min(pb.Maximum, n))
        End Sub
        Public Property Position As Integer
            Get
                Return DirectCast(Inner, ProgressBar).Value
            End Get
            Set(v As Integer)
                EditValue = v
            End Set
        End Property
    End Class

    ' ---- Controls that are not editors ----

    Public Class LabelControl : Inherits Label
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property AutoSizeMode As LabelAutoSizeMode
        ''' <summary>
        ''' SuperTip and ToolTip are only held on this label, so no hint appears on hover, unlike
        ''' DevExpress's LabelControl.
        ''' </summary>
        Public Property SuperTip As SuperToolTip
        Public Property ToolTip As String
        Public Property ImageOptions As New ImageOptions
        Public Sub New()
            AutoSize = True
            AddHandler Appearance.Changed, Sub()
                                               Appearance.ApplyTo(Me)
                                               If Appearance.Options.UseTextOptions Then TextAlign = If(Appearance.TextOptions.HAlignment = HorzAlignment.Center, ContentAlignment.MiddleCenter, If(Appearance.TextOptions.HAlignment = HorzAlignment.Far, ContentAlignment.MiddleRight, ContentAlignment.MiddleLeft))
                                           End Sub
        End Sub
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            Appearance.ApplyTo(Me)
            If AutoSizeMode = LabelAutoSizeMode.None OrElse AutoSizeMode = LabelAutoSizeMode.Vertical Then AutoSize = False
        End Sub
    End Class

    Public Class SimpleButton : Inherits Button
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property ImageOptions As New ImageOptions
        Public Property SuperTip As SuperToolTip
        Public Property ButtonStyle As BorderStyles
        Public Property ShowFocusRectangle As DefaultBoolean
        ''' <summary>
        ''' ShowToolTips is never read: setting ToolTip always registers the hint, whereas in
        ''' DevExpress False suppresses it.
        ''' </summary>
        Public Property ShowToolTips As Boolean = True
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Private ReadOnly _tip As New ToolTip
        Private _toolTip As String
        Public Sub New()
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
        End Sub
        Public Property ToolTip As String
            Get
                Return _toolTip
            End Get
            Set(v As String)
                _toolTip = v : _tip.SetToolTip(Me, v)
            End Set
        End Property
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            Appearance.ApplyTo(Me)
            If ImageOptions.Image IsNot Nothing AndAlso Image Is Nothing Then Image = ImageOptions.Image : ImageAlign = ContentAlignment.MiddleLeft : TextImageRelation = TextImageRelation.ImageBeforeText
        End Sub
    End Class

    Public Class PanelControl : Inherits Panel
        Implements ISupportInitialize
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Private _border As BorderStyles
        Public Sub New()
            MyBase.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
        End Sub
        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return _border
            End Get
            Set(v As BorderStyles)
                _border = v
                MyBase.BorderStyle = If(v = BorderStyles.NoBorder, Windows.Forms.BorderStyle.None, Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class GroupControl : Inherits GroupBox
        Implements ISupportInitialize
        Public ReadOnly Property Appearance As New AppearanceObject
        ''' <summary>
        ''' AppearanceCaption, GroupStyle and ShowCaption are only held here, so the GroupBox
        ''' caption always shows in its default look; DevExpress hides the caption when ShowCaption
        ''' is False.
        ''' </summary>
        Public ReadOnly Property AppearanceCaption As New AppearanceObject
        Public Property GroupStyle As GroupStyle
        Public Property ShowCaption As Boolean = True
        Public Sub New()
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XtraScrollableControl : Inherits Panel
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Sub New()
            AutoScroll = True
        End Sub
    End Class

    Public Class FormIconOptions
        Public Property Icon As Icon
        Public Property Image As Image
        Public Property LargeImage As Image
        Public Property SvgImage As Object
    End Class

    Public Class XtraForm : Inherits Form
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public ReadOnly Property IconOptions As New FormIconOptions
        Public Sub New()
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
        End Sub
        Protected Overrides Sub OnLoad(e As EventArgs)
            If IconOptions.Icon IsNot Nothing Then Icon = IconOptions.Icon
            MyBase.OnLoad(e)
        End Sub
        ''' <summary>Focusing an MDI child brings it to the front, as the ribbon pages expect.</summary>
        Public Shadows Function Focus() As Boolean
            If IsMdiChild Then
                BringToFront()
                Activate()
            End If
            Return MyBase.Focus()
        End Function
    End Class

    Public Class XtraUserControl : Inherits UserControl
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public Sub New()
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
        End Sub
        Public Shadows Property DoubleBuffered As Boolean
            Get
                Return MyBase.DoubleBuffered
            End Get
            Set(v As Boolean)
                MyBase.DoubleBuffered = v
            End Set
        End Property
    End Class

    Public Class ListBoxControl : Inherits ListBox
        Implements ISupportInitialize
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property ItemCount As Integer
            Get
                Return Items.Count
            End Get
        End Property
        Public Function GetItem(index As Integer) As Object
            Return Items(index)
        End Function
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Checked list over Items or a DataSource; a row of a bound list is its DataRowView.</summary>
    Public Class CheckedListBoxControl : Inherits CheckedListBox
        Implements ISupportInitialize
        ''' <summary>The items as DevExpress gives them: Items.Add(value, state), Items(i).Value and .CheckState.</summary>
        Public Shadows ReadOnly Property Items As CheckedListBoxItemCollection
            Get
                Return New CheckedListBoxItemCollection(Me)
            End Get
        End Property
        Public ReadOnly Property Appearance As New AppearanceObject
        Private _ttc As ToolTipController
        Public Sub New()
            CheckOnClick = True
        End Sub
        Public ReadOnly Property ItemCount As Integer
            Get
                Return Items.Count
            End Get
        End Property
        Public ReadOnly Property CheckedItemsCount As Integer
            Get
                Return CheckedItems.Count
            End Get
        End Property
        Public Function GetItem(index As Integer) As Object
            Return MyBase.Items(index)
        End Function
        Public Function GetItemValue(index As Integer) As Object
            Dim it = MyBase.Items(index)
            Return If(String.IsNullOrEmpty(ValueMember), it, RepositoryItemLookUpEditBase.GetFieldValue(it, ValueMember))
        End Function
        Public Property ToolTipController As ToolTipController
            Get
                Return _ttc
            End Get
            Set(v As ToolTipController)
                _ttc = v : v?.Attach(Me)
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class CheckedListBoxItemCollection
        Private ReadOnly _owner As CheckedListBox
        Public Sub New(owner As CheckedListBox)
            _owner = owner
        End Sub
        Default Public ReadOnly Property Item(index As Integer) As CheckedListBoxItem
            Get
                Return New CheckedListBoxItem(_owner, index)
            End Get
        End Property
        Public ReadOnly Property Count As Integer
            Get
                Return _owner.Items.Count
            End Get
        End Property
        Public Function Add(value As Object, state As CheckState) As Integer
            Return _owner.Items.Add(value, state)
        End Function
        Public Function Add(value As Object) As Integer
            Return _owner.Items.Add(value)
        End Function
        Public Sub Clear()
            _owner.Items.Clear()
        End Sub
    End Class

    ''' <summary>One item of a CheckedListBoxControl: its value and its check state in the list.</summary>
    Public Class CheckedListBoxItem
        Private ReadOnly _owner As CheckedListBox
        Private ReadOnly _index As Integer
        Public Sub New(owner As CheckedListBox, index As Integer)
            _owner = owner : _index = index
        End Sub
        Public ReadOnly Property Value As Object
            Get
                Return _owner.Items(_index)
            End Get
        End Property
        Public Property CheckState As CheckState
            Get
                Return _owner.GetItemCheckState(_index)
            End Get
            Set(v As CheckState)
                _owner.SetItemCheckState(_index, v)
            End Set
        End Property
    End Class

    Public Class SplitGroupPanel : Inherits Panel
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Two panels with a splitter; Horizontal puts them side by side.</summary>
    Public Class SplitContainerControl : Inherits SplitContainer
        Implements ISupportInitialize
        Public Shadows ReadOnly Property Panel1 As New SplitGroupPanel With {.Dock = DockStyle.Fill}
        Public Shadows ReadOnly Property Panel2 As New SplitGroupPanel With {.Dock = DockStyle.Fill}
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Sub New()
            MyBase.Panel1.Controls.Add(Panel1) : MyBase.Panel2.Controls.Add(Panel2)
        End Sub
        Public Property Horizontal As Boolean
            Get
                Return Orientation = Orientation.Vertical
            End Get
            Set(v As Boolean)
                Orientation = If(v, Orientation.Vertical, Orientation.Horizontal)
            End Set
        End Property
        Public Property SplitterPosition As Integer
            Get
                Return SplitterDistance
            End Get
            Set(v As Integer)
                Try
                    SplitterDistance = v
                Catch ex As ArgumentException
                End Try
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Rules of conditional formatting (held; the grid applies StyleFormatCondition).</summary>
    Public Class FormatConditionRuleBase
        Public ReadOnly Property Appearance As New AppearanceObject
    End Class
    Public Class FormatConditionRuleValue : Inherits FormatConditionRuleBase
        Public Property Condition As FormatCondition
        Public Property Value1 As Object
        Public Property Value2 As Object
    End Class
    Public Class FormatConditionRuleExpression : Inherits FormatConditionRuleBase
        Public Property Expression As String
    End Class

    ''' <summary>Shows a MessageBox and returns the button chosen.</summary>
    Public Class XtraMessageBox
        ''' <summary>
        ''' Every overload passes straight to the system MessageBox, while DevExpress draws its own
        ''' skinned dialog; the DialogResult returned has the same meaning.
        ''' </summary>
        Public Shared Function Show(text As String) As DialogResult
            Return MessageBox.Show(text)
        End Function
        Public Shared Function Show(text As String, caption As String) As DialogResult
            Return MessageBox.Show(text, caption)
        End Function
        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons) As DialogResult
            Return MessageBox.Show(text, caption, buttons)
        End Function
        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon)
        End Function
        Public Shared Function Show(owner As IWin32Window, text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(owner, text, caption, buttons, icon)
        End Function
    End Class
End Namespace
