' Stands in for DevExpress.Utils / Data / LookAndFeel / Skins / UserSkins (appearance, formats, tooltips, enums), written from UnitReg's callers.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevExpress.Utils
    Public Enum FormatType : None : Numeric : DateTime : Custom : End Enum
    Public Enum HorzAlignment : [Default] : Near : Center : Far : End Enum
    Public Enum VertAlignment : [Default] : Top : Center : Bottom : End Enum
    Public Enum DefaultBoolean : [True] : [False] : [Default] : End Enum
    Public Enum WordWrap : [Default] : Wrap : NoWrap : [False] = NoWrap : End Enum
    Public Enum ToolTipAnchor : [Default] : Cursor : [Object] : End Enum
    Public Enum GroupStyle : [Default] : Title : Card : Light : End Enum

    ''' <summary>A collection that raises CollectionChanged when items are added, removed or replaced.</summary>
    Public Class NotifyingCollection(Of T) : Inherits Collections.ObjectModel.Collection(Of T)
        Public Event CollectionChanged As EventHandler
        Public Sub AddRange(items As T())
            For Each i In items : Add(i) : Next
        End Sub
        Protected Overridable Sub OnCollectionChanged()
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item) : OnCollectionChanged()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index) : OnCollectionChanged()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems() : OnCollectionChanged()
        End Sub
        Protected Overrides Sub SetItem(index As Integer, item As T)
            MyBase.SetItem(index, item) : OnCollectionChanged()
        End Sub
    End Class

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseTextOptions As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseImage As Boolean
    End Class

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
        Public Property VAlignment As VertAlignment
        Public Property WordWrap As WordWrap
    End Class

    ''' <summary>Colours and font of a part; the owner reads them where it paints (rows, cells, editors).</summary>
    Public Class AppearanceObject
        Public Event Changed As EventHandler
        Private _back, _back2, _fore, _border As Color, _font As Font
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions
        Public Property GradientMode As Drawing2D.LinearGradientMode
        Public Property BackColor As Color
            Get
                Return _back
            End Get
            Set(v As Color)
                _back = v : Options.UseBackColor = True : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property BackColor2 As Color
            Get
                Return _back2
            End Get
            Set(v As Color)
                _back2 = v : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property ForeColor As Color
            Get
                Return _fore
            End Get
            Set(v As Color)
                _fore = v : Options.UseForeColor = True : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property BorderColor As Color
            Get
                Return _border
            End Get
            Set(v As Color)
                ' Setting BorderColor here leaves Options.UseBorderColor False and raises no
                ' Changed event, and ApplyTo never applies it; in DevExpress, assigning the colour
                ' also turns UseBorderColor on.
                _border = v
            End Set
        End Property
        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(v As Font)
                _font = v : Options.UseFont = True : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        ''' <summary>Applies the colours and font that were set to a control.</summary>
        Friend Sub ApplyTo(c As Control)
            If Options.UseBackColor AndAlso Not _back.IsEmpty AndAlso (_back.A = 255 OrElse TypeOf c Is Label OrElse TypeOf c Is Panel OrElse TypeOf c Is UserControl) Then c.BackColor = _back
            If Options.UseForeColor AndAlso Not _fore.IsEmpty Then c.ForeColor = _fore
            If Options.UseFont AndAlso _font IsNot Nothing Then c.Font = _font
        End Sub
    End Class

    Public Class SerializableAppearanceObject : Inherits AppearanceObject
    End Class

    ''' <summary>Display format of a value: FormatString is a .NET format ("n2", "{0:n2}", "dd/MM/yyyy").</summary>
    Public Class FormatInfo
        Public Property FormatType As FormatType
        Public Property FormatString As String = ""
        Public Function GetDisplayText(v As Object) As String
            If v Is Nothing OrElse v Is DBNull.Value Then Return ""
            If String.IsNullOrEmpty(FormatString) Then Return Convert.ToString(v)
            Try
                If FormatString.Contains("{0") Then Return String.Format(FormatString, v)
                If TypeOf v Is IFormattable Then Return DirectCast(v, IFormattable).ToString(FormatString, Nothing)
            Catch ex As FormatException
            End Try
            Return Convert.ToString(v)
        End Function
        ''' <summary>The bare .NET format ("{0:n2}" gives "n2"), as a DataGridView cell style takes it.</summary>
        Friend ReadOnly Property NetFormat As String
            Get
                Dim f = If(FormatString, "")
                Dim m = System.Text.RegularExpressions.Regex.Match(f, "^\{0:([^}]*)\}$")
                Return If(m.Success, m.Groups(1).Value, f)
            End Get
        End Property
    End Class

    Public Class ToolTipItemBase
        Public Property Text As String
    End Class
    Public Class ToolTipItem : Inherits ToolTipItemBase
        Public Property LeftIndent As Integer
    End Class
    Public Class ToolTipTitleItem : Inherits ToolTipItemBase
    End Class
    Public Class SuperToolTip
        Public ReadOnly Property Items As New List(Of ToolTipItemBase)
        ''' <summary>The items' texts, one a line (what the ordinary tooltip shows).</summary>
        Public Overrides Function ToString() As String
            Return String.Join(Environment.NewLine, Items.Select(Function(i) i.Text))
        End Function
    End Class

    Public Class KeyShortcut
        Public ReadOnly Property Key As Keys
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub
    End Class

    Public Class ImageCollection : Inherits Component
        Public ReadOnly Property Images As New List(Of Image)
        Public Property ImageSize As Size = New Size(16, 16)
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub
    End Class

    Public Class ToolTipControlInfo
        Public Property [Object] As Object
        Public Property Text As String
        Public Sub New(obj As Object, text As String)
            Me.Object = obj : Me.Text = text
        End Sub
    End Class

    Public Class ToolTipControllerGetActiveObjectInfoEventArgs : Inherits EventArgs
        Public Property SelectedControl As Control
        Public Property ControlMousePosition As Point
        Public Property Info As ToolTipControlInfo
    End Class
    Public Delegate Sub ToolTipControllerGetActiveObjectInfoEventHandler(sender As Object, e As ToolTipControllerGetActiveObjectInfoEventArgs)

    ''' <summary>A ToolTip that asks its GetActiveObjectInfo handler for the text at the mouse of the controls that use it.</summary>
    Public Class ToolTipController : Inherits ToolTip
        Public Property AllowHtmlText As Boolean
        Public Event GetActiveObjectInfo As ToolTipControllerGetActiveObjectInfoEventHandler
        Private ReadOnly _last As New Dictionary(Of Control, String)
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
        ''' <summary>
        ''' Tooltips appear only on controls passed to Attach, and the handler is asked for the text
        ''' on each mouse move; in DevExpress the controller is a component rather than a WinForms
        ''' ToolTip, and it serves the controls whose ToolTipController property points at it.
        ''' </summary>
        Friend Sub Attach(c As Control)
            AddHandler c.MouseMove, Sub(s, e)
                                        Dim a As New ToolTipControllerGetActiveObjectInfoEventArgs With {.SelectedControl = c, .ControlMousePosition = e.Location}
                                        RaiseEvent GetActiveObjectInfo(Me, a)
                                        Dim t = If(a.Info?.Text, "")
                                        Dim old As String = Nothing
                                        If Not _last.TryGetValue(c, old) OrElse old <> t Then _last(c) = t : SetToolTip(c, t)
                                    End Sub
        End Sub
    End Class

    ''' <summary>
    ''' This is an ordinary panel that stays where it is laid out, and OwnerControl is only stored;
    ''' a DevExpress flyout panel pops up beside its owner control when it is shown.
    ''' </summary>
    Public Class FlyoutPanel : Inherits Panel
        Implements ISupportInitialize
        Public Property OwnerControl As Control
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
    Public Class FlyoutPanelControl : Inherits Panel
        Implements ISupportInitialize
        Public Property FlyoutPanel As FlyoutPanel
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.Data
    Public Enum SummaryItemType : Sum : Min : Max : Count : Average : Custom : None : End Enum
    Public Enum ColumnSortOrder : None : Ascending : Descending : End Enum
    Public Enum CustomSummaryProcess : Start : Calculate : Finalize : End Enum
    Public Enum UnboundColumnType : Bound : [Integer] : [Decimal] : DateTime : [String] : [Boolean] : [Object] : End Enum

    Public Class CustomSummaryEventArgs : Inherits EventArgs
        Public Property SummaryProcess As CustomSummaryProcess
        Public Property FieldValue As Object
        Public Property RowHandle As Integer
        Public Property TotalValue As Object
        Public Property Item As Object
    End Class
    Public Delegate Sub CustomSummaryEventHandler(sender As Object, e As CustomSummaryEventArgs)
End Namespace

Namespace DevExpress.Data.Mask
    Public Class NumericMaskManager
    End Class
End Namespace

Namespace DevExpress.LookAndFeel
    Public Enum LookAndFeelStyle : Flat : UltraFlat : Style3D : Office2003 : Skin : End Enum
    Public Class UserLookAndFeel
        Public Property SkinName As String
        Public Property Style As LookAndFeelStyle
        Public Property UseDefaultLookAndFeel As Boolean = True
        Public Property UseWindowsXPTheme As Boolean
    End Class
End Namespace

Namespace DevExpress.Skins
    Public Class SkinManager
        Public Shared Property FormSkinsEnabled As Boolean
        ''' <summary>
        ''' This only records the flag and changes nothing in how forms are drawn; in DevExpress
        ''' this call turns on skinned form title bars.
        ''' </summary>
        Public Shared Sub EnableFormSkins()
            FormSkinsEnabled = True
        End Sub
    End Class
End Namespace

Namespace DevExpress.UserSkins
    Public Class BonusSkins
        Public Shared Property Registered As Boolean
        ''' <summary>
        ''' This only sets Registered, so no extra skins become available; in DevExpress this call
        ''' adds the bonus skins to the skin list.
        ''' </summary>
        Public Shared Sub Register()
            Registered = True
        End Sub
    End Class
End Namespace
