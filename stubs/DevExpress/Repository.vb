' Stands in for DevExpress.XtraEditors.Repository / .Controls / .Mask (editor settings, buttons, event args), written from UnitReg's callers.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask

Namespace DevExpress.XtraEditors.Controls
    Public Enum ButtonPredefines
        Glyph = 0 : Close = 1 : Right = 2 : Left = 3 : Down = 4 : Up = 5 : OK = 6 : Plus = 7 : Minus = 8
        Undo = 9 : Redo = 10 : Search = 11 : Clear = 12 : Separator = 13 : DropDown = 14 : Ellipsis = 15 : Delete = 16 : Combo = 17
    End Enum
    Public Enum BorderStyles : [Default] : NoBorder : Simple : Flat : HotFlat : UltraFlat : Style3D : Office2003 : End Enum
    Public Enum PictureSizeMode : Clip : Stretch : Zoom : StretchHorizontal : StretchVertical : Squeeze : End Enum
    Public Enum TextEditStyles : Standard : DisableTextEditor : HideTextEditor : End Enum
    Public Enum SearchMode : AutoComplete : OnlyInPopup : AutoFilter : AutoSearch : End Enum
    Public Enum ShowDropDown : SingleClick : DoubleClick : Never : End Enum
    Public Enum FilterButtonShowMode : [Default] : SmartTag : Button : End Enum
    Public Enum ProgressViewStyle : Broken : Solid : End Enum
    Public Enum StyleIndeterminate : Unchecked : Checked : Inactive : InactiveChecked : End Enum

    Public Class EditorButtonImageOptions
        Public Property Image As Image
        Public Property Location As ImageLocation
    End Class

    ''' <summary>A button of a button editor; the editor shows it and raises ButtonClick/ButtonPressed with it.</summary>
    Public Class EditorButton
        Public Event Changed As EventHandler
        Private _kind As ButtonPredefines = ButtonPredefines.Ellipsis, _caption As String = "", _enabled As Boolean = True, _visible As Boolean = True
        ''' <summary>
        ''' Width, IsLeft and the other auto-properties raise no Changed event in this stub, so
        ''' setting them does not renumber the owning collection or raise the editor's
        ''' PropertiesChanged; DevExpress raises Changed for these button settings too.
        ''' </summary>
        Public Property Width As Integer = -1
        Public Property IsLeft As Boolean
        Public Property ImageOptions As EditorButtonImageOptions
        Public Property Shortcut As KeyShortcut
        Public Property Appearance As New SerializableAppearanceObject
        Public Property ToolTip As String
        Public Property Tag As Object
        Public Property SuperTip As SuperToolTip
        Public Property ToolTipAnchor As ToolTipAnchor
        Public Property IsDefaultButton As Boolean
        Public Property Index As Integer
        Public Sub New()
        End Sub
        Public Sub New(kind As ButtonPredefines)
            _kind = kind
        End Sub
        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean, isLeft As Boolean,
                       imageOptions As EditorButtonImageOptions, shortcut As KeyShortcut, appearance As AppearanceObject, appearanceHovered As AppearanceObject,
                       appearancePressed As AppearanceObject, appearanceDisabled As AppearanceObject, toolTip As String, tag As Object, superTip As SuperToolTip, toolTipAnchor As ToolTipAnchor)
            _kind = kind : _caption = caption : Me.Width = width : _enabled = enabled : _visible = visible : Me.IsLeft = isLeft
            Me.ImageOptions = imageOptions : Me.Shortcut = shortcut : Me.ToolTip = toolTip : Me.Tag = tag : Me.SuperTip = superTip : Me.ToolTipAnchor = toolTipAnchor
        End Sub
        Public Property Kind As ButtonPredefines
            Get
                Return _kind
            End Get
            Set(v As ButtonPredefines)
                _kind = v : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(v As String)
                _caption = v : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(v As Boolean)
                _enabled = v : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(v As Boolean)
                _visible = v : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        ''' <summary>The glyph drawn on the button for its kind.</summary>
        Friend ReadOnly Property GlyphText As String
            Get
                If Not String.IsNullOrEmpty(_caption) Then Return _caption
                Select Case _kind
                    Case ButtonPredefines.Ellipsis : Return "..."
                    Case ButtonPredefines.Plus : Return "+"
                    Case ButtonPredefines.Minus : Return "-"
                    Case ButtonPredefines.Delete, ButtonPredefines.Close, ButtonPredefines.Clear : Return "x"
                    Case ButtonPredefines.Redo : Return ChrW(&H21BB)
                    Case ButtonPredefines.Undo : Return ChrW(&H21BA)
                    Case ButtonPredefines.Down, ButtonPredefines.DropDown, ButtonPredefines.Combo : Return ChrW(&H25BC)
                    Case ButtonPredefines.Up : Return ChrW(&H25B2)
                    Case ButtonPredefines.Left : Return "<"
                    Case ButtonPredefines.Right : Return ">"
                    Case ButtonPredefines.OK : Return "OK"
                    Case ButtonPredefines.Search : Return "?"
                    Case Else : Return ""
                End Select
            End Get
        End Property
    End Class

    Public Class EditorButtonCollection : Inherits DevExpress.Utils.NotifyingCollection(Of EditorButton)
        Protected Overrides Sub InsertItem(index As Integer, item As EditorButton)
            AddHandler item.Changed, Sub() OnCollectionChanged()
            MyBase.InsertItem(index, item)
        End Sub
        Protected Overrides Sub OnCollectionChanged()
            For i = 0 To Count - 1 : Me(i).Index = i : Next
            MyBase.OnCollectionChanged()
        End Sub
    End Class

    Public Class ButtonPressedEventArgs : Inherits EventArgs
        Public ReadOnly Property Button As EditorButton
        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub
    End Class
    Public Delegate Sub ButtonPressedEventHandler(sender As Object, e As ButtonPressedEventArgs)

    Public Class SpinEventArgs : Inherits HandledEventArgs
        Public ReadOnly Property IsSpinUp As Boolean
        Public Sub New(isSpinUp As Boolean)
            Me.IsSpinUp = isSpinUp
        End Sub
    End Class
    Public Delegate Sub SpinEventHandler(sender As Object, e As SpinEventArgs)

    Public Class ProcessNewValueEventArgs : Inherits HandledEventArgs
        Public Property DisplayValue As Object
        Public Sub New(displayValue As Object)
            Me.DisplayValue = displayValue
        End Sub
    End Class
    Public Delegate Sub ProcessNewValueEventHandler(sender As Object, e As ProcessNewValueEventArgs)

    Public Class ChangingEventArgs : Inherits CancelEventArgs
        Public ReadOnly Property OldValue As Object
        Public Property NewValue As Object
        Public Sub New(oldValue As Object, newValue As Object)
            Me.OldValue = oldValue : Me.NewValue = newValue
        End Sub
    End Class
    Public Delegate Sub ChangingEventHandler(sender As Object, e As ChangingEventArgs)

    Public Class RadioGroupItem
        Public Property Value As Object
        Public Property Description As String
        Public Property Enabled As Boolean = True
        Public Sub New()
        End Sub
        Public Sub New(value As Object, description As String)
            Me.Value = value : Me.Description = description
        End Sub
    End Class

    Public Class ComboBoxItemCollection : Inherits DevExpress.Utils.NotifyingCollection(Of Object)
    End Class

    Public Class LookUpColumnInfo
        Public Property FieldName As String
        Public Property Caption As String
        Public Property Width As Integer = 100
        Public Property Visible As Boolean = True
        Public Property FormatString As String
        Public Sub New()
        End Sub
        Public Sub New(fieldName As String)
            Me.FieldName = fieldName : Caption = fieldName
        End Sub
        Public Sub New(fieldName As String, caption As String)
            Me.FieldName = fieldName : Me.Caption = caption
        End Sub
        Public Sub New(fieldName As String, caption As String, width As Integer)
            Me.New(fieldName, caption) : Me.Width = width
        End Sub
    End Class
    Public Class LookUpColumnInfoCollection : Inherits DevExpress.Utils.NotifyingCollection(Of LookUpColumnInfo)
        Default Public Overloads ReadOnly Property Item(fieldName As String) As LookUpColumnInfo
            Get
                Return Me.FirstOrDefault(Function(c) String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Mask
    Public Enum MaskType : None : DateTime : DateTimeAdvancingCaret : Numeric : RegEx : Regular : Simple : Custom : End Enum

    Public Class MaskProperties
        Public Event Changed As EventHandler
        Private _type As MaskType, _mask As String = ""
        Public Property UseMaskAsDisplayFormat As Boolean
        Public Property IgnoreMaskBlank As Boolean = True
        Public Property ShowPlaceHolders As Boolean = True
        Public Property MaskType As MaskType
            Get
                Return _type
            End Get
            Set(v As MaskType)
                _type = v : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property EditMask As String
            Get
                Return _mask
            End Get
            Set(v As String)
                _mask = If(v, "") : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
    End Class

    ''' <summary>The newer form of mask settings; it writes through to the MaskProperties.</summary>
    Public Class MaskSettings
        Private ReadOnly _mask As MaskProperties
        Friend Sub New(mask As MaskProperties)
            _mask = mask
        End Sub
        Public Property MaskExpression As String
            Get
                Return _mask.EditMask
            End Get
            Set(v As String)
                If _mask.MaskType = MaskType.None Then _mask.MaskType = MaskType.Numeric
                _mask.EditMask = v
            End Set
        End Property
        ''' <summary>
        ''' Only the "mask" and "MaskManagerType" names have any effect in this stub, and every
        ''' other option name and value is dropped; DevExpress keeps each option passed to Set for
        ''' its mask manager.
        ''' </summary>
        Public Sub [Set](name As String, value As Object)
            If String.Equals(name, "mask", StringComparison.OrdinalIgnoreCase) Then
                MaskExpression = CStr(value)
            ElseIf String.Equals(name, "MaskManagerType", StringComparison.OrdinalIgnoreCase) AndAlso TypeOf value Is Type AndAlso CType(value, Type).Name.StartsWith("Numeric") Then
                _mask.MaskType = MaskType.Numeric
            End If
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository
    Public Enum ExportMode : [Default] : Value : DisplayText : End Enum

    ''' <summary>Settings of an editor (its Properties) or of a grid column's in-place editor.</summary>
    <DesignerCategory("Code")>
    Public Class RepositoryItem : Inherits Component
        Implements ISupportInitialize
        ''' <summary>Raised when a setting that changes the editor's behaviour is set.</summary>
        Public Event PropertiesChanged As EventHandler
        Public Event EditValueChanged As EventHandler
        Public Event EditValueChanging As ChangingEventHandler
        Private _readOnly As Boolean, _nullText As String = ""
        Public Property Name As String
        Public Property Tag As Object
        Public Property AutoHeight As Boolean = True
        Public Property AllowFocused As Boolean = True
        Public Property BorderStyle As BorderStyles
        Public Property ExportMode As ExportMode
        Public Property UseReadOnlyAppearance As Boolean = True
        Public Property AllowNullInput As DefaultBoolean = DefaultBoolean.Default
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceFocused As New AppearanceObject
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject
        Public ReadOnly Property AppearanceReadOnly As New AppearanceObject
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property EditFormat As New FormatInfo
        Public Sub New()
            AddHandler Appearance.Changed, Sub() OnPropertiesChanged()
        End Sub
        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(v As Boolean)
                _readOnly = v : OnPropertiesChanged()
            End Set
        End Property
        Public Property NullText As String
            Get
                Return _nullText
            End Get
            Set(v As String)
                _nullText = If(v, "") : OnPropertiesChanged()
            End Set
        End Property
        Protected Sub OnPropertiesChanged()
            RaiseEvent PropertiesChanged(Me, EventArgs.Empty)
        End Sub
        Friend Sub RaiseEditValueChanged(sender As Object, e As EventArgs)
            RaiseEvent EditValueChanged(sender, e)
        End Sub
        Friend Sub RaiseEditValueChanging(sender As Object, e As ChangingEventArgs)
            RaiseEvent EditValueChanging(sender, e)
        End Sub
        ''' <summary>The text shown for a value, through DisplayFormat.</summary>
        Public Overridable Function GetDisplayText(value As Object) As String
            Return DisplayFormat.GetDisplayText(value)
        End Function
        ''' <summary>
        ''' BeginInit and EndInit do nothing in this stub, so every setting made between them raises
        ''' PropertiesChanged at once, whereas DevExpress holds back change notifications from
        ''' BeginInit until EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemTextEdit : Inherits RepositoryItem
        Public Event Spin As SpinEventHandler
        Private _maxLength As Integer, _pwd As Char, _sysPwd As Boolean
        Public ReadOnly Property Mask As New MaskProperties
        Public ReadOnly Property MaskSettings As MaskSettings
        Public Property UseMaskAsDisplayFormat As Boolean
        Public Property CharacterCasing As CharacterCasing
        Public Sub New()
            MaskSettings = New MaskSettings(Mask)
            AddHandler Mask.Changed, Sub() OnPropertiesChanged()
        End Sub
        Public Property MaxLength As Integer
            Get
                Return _maxLength
            End Get
            Set(v As Integer)
                _maxLength = v : OnPropertiesChanged()
            End Set
        End Property
        Public Property PasswordChar As Char
            Get
                Return _pwd
            End Get
            Set(v As Char)
                _pwd = v : OnPropertiesChanged()
            End Set
        End Property
        Public Property UseSystemPasswordChar As Boolean
            Get
                Return _sysPwd
            End Get
            Set(v As Boolean)
                _sysPwd = v : OnPropertiesChanged()
            End Set
        End Property
        Friend Function RaiseSpin(sender As Object, e As SpinEventArgs) As Boolean
            RaiseEvent Spin(sender, e)
            Return e.Handled
        End Function
        Friend ReadOnly Property IsNumericMask As Boolean
            Get
                Return Mask.MaskType = MaskType.Numeric
            End Get
        End Property
        Public Overrides Function GetDisplayText(value As Object) As String
            ' In this stub a numeric mask formats the display text whenever DisplayFormat has no
            ' format string, regardless of UseMaskAsDisplayFormat; DevExpress uses the edit mask
            ' for display text only when Mask.UseMaskAsDisplayFormat is true.
            If String.IsNullOrEmpty(DisplayFormat.FormatString) AndAlso IsNumericMask AndAlso Mask.EditMask <> "" AndAlso TypeOf value Is IFormattable Then
                Try
                    Return DirectCast(value, IFormattable).ToString(Mask.EditMask, Nothing)
                Catch ex As FormatException
                End Try
            End If
            Return MyBase.GetDisplayText(value)
        End Function
    End Class

    Public Class RepositoryItemMemoEdit : Inherits RepositoryItemTextEdit
        Public Property WordWrap As Boolean = True
        Public Property ScrollBars As ScrollBars = ScrollBars.Vertical
    End Class

    Public Class RepositoryItemButtonEdit : Inherits RepositoryItemTextEdit
        Public Event ButtonClick As ButtonPressedEventHandler
        Public Event ButtonPressed As ButtonPressedEventHandler
        Private _style As TextEditStyles
        Public ReadOnly Property Buttons As New EditorButtonCollection
        Public Property ButtonsStyle As BorderStyles
        Public Sub New()
            AddHandler Buttons.CollectionChanged, Sub() OnPropertiesChanged()
        End Sub
        Public Property TextEditStyle As TextEditStyles
            Get
                Return _style
            End Get
            Set(v As TextEditStyles)
                _style = v : OnPropertiesChanged()
            End Set
        End Property
        Friend Sub RaiseButtonPressed(sender As Object, e As ButtonPressedEventArgs)
            RaiseEvent ButtonPressed(sender, e)
        End Sub
        Friend Sub RaiseButtonClick(sender As Object, e As ButtonPressedEventArgs)
            RaiseEvent ButtonClick(sender, e)
        End Sub
    End Class

    Public Class RepositoryItemPopupBase : Inherits RepositoryItemButtonEdit
        Public Property ShowDropDown As ShowDropDown
        Public Property PopupWidth As Integer
        Public Property CloseOnOuterMouseClick As Boolean = True
    End Class

    Public Class RepositoryItemComboBox : Inherits RepositoryItemPopupBase
        Public ReadOnly Property Items As New ComboBoxItemCollection
        Public Property DropDownRows As Integer = 7
        Public Property HotTrackItems As Boolean = True
        Public Sub New()
            AddHandler Items.CollectionChanged, Sub() OnPropertiesChanged()
        End Sub
    End Class

    Public Class RepositoryItemLookUpEditBase : Inherits RepositoryItemPopupBase
        Public Event ProcessNewValue As ProcessNewValueEventHandler
        Private _ds As Object, _display As String = "", _value As String = ""
        Public Property DropDownRows As Integer = 7
        Public Property HotTrackItems As Boolean = True
        Public Property SearchMode As SearchMode
        Public Property ValidateOnEnterKey As Boolean
        Public Property SelectedText As String
        Public Property DataSource As Object
            Get
                Return _ds
            End Get
            Set(v As Object)
                _ds = v : OnPropertiesChanged()
            End Set
        End Property
        Public Property DisplayMember As String
            Get
                Return _display
            End Get
            Set(v As String)
                _display = If(v, "") : OnPropertiesChanged()
            End Set
        End Property
        Public Property ValueMember As String
            Get
                Return _value
            End Get
            Set(v As String)
                _value = If(v, "") : OnPropertiesChanged()
            End Set
        End Property
        Friend Function RaiseProcessNewValue(sender As Object, e As ProcessNewValueEventArgs) As Boolean
            RaiseEvent ProcessNewValue(sender, e)
            Return e.Handled
        End Function

        ''' <summary>The rows of the data source (DataRowView for tables), in list order.</summary>
        Public Function GetRows() As List(Of Object)
            Dim src As Object = _ds
            If TypeOf src Is DataSet AndAlso DirectCast(src, DataSet).Tables.Count > 0 Then src = DirectCast(src, DataSet).Tables(0)
            If TypeOf src Is DataTable Then src = DirectCast(src, DataTable).DefaultView
            If TypeOf src Is IListSource Then src = DirectCast(src, IListSource).GetList()
            Dim l As New List(Of Object)
            If TypeOf src Is IEnumerable AndAlso Not TypeOf src Is String Then
                For Each o In DirectCast(src, IEnumerable) : l.Add(o) : Next
            End If
            Return l
        End Function
        ''' <summary>The value of a field of one row (a column of a DataRowView or a property of an object).</summary>
        Public Shared Function GetFieldValue(row As Object, field As String) As Object
            If row Is Nothing Then Return Nothing
            If String.IsNullOrEmpty(field) Then Return row
            If TypeOf row Is DataRowView Then
                Dim rv = DirectCast(row, DataRowView)
                Return If(rv.Row.Table.Columns.Contains(field), rv(field), Nothing)
            End If
            If TypeOf row Is DataRow Then
                Dim r = DirectCast(row, DataRow)
                Return If(r.Table.Columns.Contains(field), r(field), Nothing)
            End If
            Dim p = TypeDescriptor.GetProperties(row).Find(field, True)
            Return If(p Is Nothing, Nothing, p.GetValue(row))
        End Function
        Public Function GetKeyValue(row As Object) As Object
            Return GetFieldValue(row, If(_value <> "", _value, _display))
        End Function
        Public Function GetDisplayValue(row As Object) As String
            Return Convert.ToString(GetFieldValue(row, If(_display <> "", _display, _value)))
        End Function
        ''' <summary>Compares keys by value, and by text when their types differ (1 and "1").</summary>
        Friend Shared Function SameKey(a As Object, b As Object) As Boolean
            If a Is Nothing OrElse a Is DBNull.Value OrElse b Is Nothing OrElse b Is DBNull.Value Then Return False
            If a.Equals(b) Then Return True
            Return String.Equals(Convert.ToString(a).Trim(), Convert.ToString(b).Trim(), StringComparison.OrdinalIgnoreCase)
        End Function
        Public Function GetDataSourceRowByKeyValue(key As Object) As Object
            Return GetRows().FirstOrDefault(Function(r) SameKey(GetKeyValue(r), key))
        End Function
        Public Function GetDisplayValueByKeyValue(key As Object) As Object
            Dim r = GetDataSourceRowByKeyValue(key)
            Return If(r Is Nothing, Nothing, GetDisplayValue(r))
        End Function
        Public Function GetKeyValueByDisplayText(text As String) As Object
            Dim r = GetRows().FirstOrDefault(Function(x) String.Equals(GetDisplayValue(x), text, StringComparison.OrdinalIgnoreCase))
            Return If(r Is Nothing, Nothing, GetKeyValue(r))
        End Function
        Public Overrides Function GetDisplayText(value As Object) As String
            Dim r = GetDataSourceRowByKeyValue(value)
            Return If(r Is Nothing, MyBase.GetDisplayText(value), GetDisplayValue(r))
        End Function
    End Class

    Public Class RepositoryItemLookUpEdit : Inherits RepositoryItemLookUpEditBase
        Public ReadOnly Property Columns As New LookUpColumnInfoCollection
        Public Property ShowHeader As Boolean = True
        Public Property ShowFooter As Boolean = True
        Public Property BestFitMode As Integer
        Public Sub New()
            AddHandler Columns.CollectionChanged, Sub() OnPropertiesChanged()
        End Sub
        ''' <summary>One column for each field of the data source.</summary>
        Public Sub PopulateColumns()
            Columns.Clear()
            Dim src As Object = DataSource
            If TypeOf src Is DataView Then src = DirectCast(src, DataView).Table
            If TypeOf src Is DataTable Then
                For Each c As DataColumn In DirectCast(src, DataTable).Columns : Columns.Add(New LookUpColumnInfo(c.ColumnName, c.Caption)) : Next
            Else
                Dim r = GetRows().FirstOrDefault()
                If r IsNot Nothing Then
                    For Each p As PropertyDescriptor In TypeDescriptor.GetProperties(r) : Columns.Add(New LookUpColumnInfo(p.Name)) : Next
                End If
            End If
        End Sub
        ''' <summary>
        ''' Empty in this stub, so nothing is bound or prepared ahead of use; in DevExpress this
        ''' call makes the lookup finish its initialization from the data source before it is first
        ''' shown.
        ''' </summary>
        Public Sub ForceInitialize()
        End Sub
    End Class

    Public Class RepositoryItemDateEdit : Inherits RepositoryItemPopupBase
        Private _min, _max As Date
        Public ReadOnly Property CalendarTimeProperties As New RepositoryItemButtonEdit
        Public Property MinValue As Date
            Get
                Return _min
            End Get
            Set(v As Date)
                _min = v : OnPropertiesChanged()
            End Set
        End Property
        Public Property MaxValue As Date
            Get
                Return _max
            End Get
            Set(v As Date)
                _max = v : OnPropertiesChanged()
            End Set
        End Property
    End Class

    Public Class RepositoryItemCalcEdit : Inherits RepositoryItemPopupBase
        Public Property Precision As Integer = 6
        Public Sub New()
            Mask.MaskType = MaskType.Numeric
        End Sub
    End Class

    Public Class RepositoryItemCheckEdit : Inherits RepositoryItem
        Public Event CheckedChanged As EventHandler
        Private _caption As String = ""
        Public Property AutoWidth As Boolean
        Public Property GlyphAlignment As HorzAlignment
        Public Property NullStyle As StyleIndeterminate
        Public Property ValueChecked As Object = True
        Public Property ValueUnchecked As Object = False
        Public Property ValueGrayed As Object
        Public Property AllowGrayed As Boolean
        ''' <summary>Checked state of the value last edited through this item (grid check columns).</summary>
        Public Property Checked As Boolean
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(v As String)
                _caption = If(v, "") : OnPropertiesChanged()
            End Set
        End Property
        Friend Sub RaiseCheckedChanged(sender As Object, e As EventArgs)
            RaiseEvent CheckedChanged(sender, e)
        End Sub
    End Class

    Public Class RepositoryItemPictureEdit : Inherits RepositoryItem
        Public Property SizeMode As PictureSizeMode
        Public Property PictureAlignment As ContentAlignment = ContentAlignment.MiddleCenter
        Public Property ShowMenu As Boolean = True
    End Class

    Public Class RepositoryItemProgressBar : Inherits RepositoryItem
        Public Property Minimum As Integer = 0
        Public Property Maximum As Integer = 100
        Public Property ShowTitle As Boolean
        Public Property EndColor As Color
        Public Property StartColor As Color
        Public Property ProgressViewStyle As ProgressViewStyle
        Public Property PercentView As Boolean = True
    End Class

    Public Class RepositoryItemRadioGroup : Inherits RepositoryItem
        Public ReadOnly Property Items As New RadioGroupItemCollection
        Public Sub New()
            AddHandler Items.CollectionChanged, Sub() OnPropertiesChanged()
        End Sub
    End Class
    Public Class RadioGroupItemCollection : Inherits DevExpress.Utils.NotifyingCollection(Of RadioGroupItem)
    End Class

    Public Class RepositoryItemColorEdit : Inherits RepositoryItemPopupBase
        Public Property AutomaticColor As Color
        Public Property ColorAlignment As HorzAlignment
        Public Property StoreColorAsInteger As Boolean
    End Class
    Public Class RepositoryItemColorPickEdit : Inherits RepositoryItemColorEdit
    End Class

    Public Class RepositoryItemFontEdit : Inherits RepositoryItemComboBox
    End Class
End Namespace
