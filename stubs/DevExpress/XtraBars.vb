' Stands in for DevExpress.XtraBars (bar items, ribbon on tool strips, docking panels, document manager), written from UnitReg's callers.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraBars
    Public Enum BarItemVisibility : Always : Never : OnlyInCustomizing : OnlyInRuntime : End Enum
    Public Enum BarItemPaintStyle : [Default] : Standard : Caption : CaptionGlyph : CaptionInMenu : End Enum
    <Flags> Public Enum RibbonItemStyles : [Default] = 0 : Large = 1 : SmallWithText = 2 : SmallWithoutText = 4 : All = 7 : End Enum

    Public Class ItemClickEventArgs : Inherits EventArgs
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property Link As BarItemLink
        Public Sub New(item As BarItem, link As BarItemLink)
            Me.Item = item : Me.Link = link
        End Sub
    End Class
    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    Public Class BarItemImageOptions
        Public Property Image As Image
        Public Property LargeImage As Image
        Public Property ImageIndex As Integer = -1
        Public Property LargeImageIndex As Integer = -1
        Public Property SvgImage As Object
    End Class

    ''' <summary>
    ''' A command of the ribbon or a bar. It is shown through its links (one tool strip item each);
    ''' Caption, Enabled and Visibility are kept in step with them, and a click raises ItemClick.
    ''' </summary>
    <DesignerCategory("Code")>
    Public Class BarItem : Inherits Component
        Public Event ItemClick As ItemClickEventHandler
        Private _caption As String = "", _enabled As Boolean = True, _visibility As BarItemVisibility
        Friend ReadOnly Views As New List(Of ToolStripItem)
        Public Property Name As String
        Public Property Id As Integer
        Public Property Tag As Object
        Public Property Hint As String
        Public Property SuperTip As SuperToolTip
        ''' <summary>
        ''' The shortcut is only stored, so no key press triggers the item here; in DevExpress,
        ''' pressing the item's ItemShortcut raises its ItemClick.
        ''' </summary>
        Public Property ItemShortcut As Object
        Public Property RibbonStyle As RibbonItemStyles
        Public Property PaintStyle As BarItemPaintStyle
        Public Property ImageOptions As New BarItemImageOptions
        Public Property Description As String
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(v As String)
                _caption = If(v, "") : SyncViews()
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(v As Boolean)
                _enabled = v : SyncViews()
            End Set
        End Property
        Public Property Visibility As BarItemVisibility
            Get
                Return _visibility
            End Get
            Set(v As BarItemVisibility)
                _visibility = v : SyncViews()
            End Set
        End Property
        Public Property Glyph As Image
            Get
                Return ImageOptions.Image
            End Get
            Set(v As Image)
                ImageOptions.Image = v : SyncViews()
            End Set
        End Property
        Public Property LargeGlyph As Image
            Get
                Return ImageOptions.LargeImage
            End Get
            Set(v As Image)
                ImageOptions.LargeImage = v : SyncViews()
            End Set
        End Property
        ''' <summary>Raises ItemClick as a click on the item does.</summary>
        Public Sub PerformClick()
            OnClick(Nothing)
        End Sub
        Friend Sub OnClick(link As BarItemLink)
            If Not _enabled Then Return
            Dim e As New ItemClickEventArgs(Me, link)
            RaiseEvent ItemClick(Me, e)
            Ribbon?.RaiseItemClick(Me, e)
        End Sub
        Friend Ribbon As RibbonControl
        ''' <summary>Makes a tool strip item that shows this item (inMenu: inside a drop-down).</summary>
        Friend Overridable Function CreateView(inMenu As Boolean, link As BarItemLink) As ToolStripItem
            Dim t As ToolStripItem = If(inMenu, New ToolStripMenuItem(), CType(New ToolStripButton(), ToolStripItem))
            AddHandler t.Click, Sub() OnClick(link)
            If Not inMenu Then t.TextImageRelation = TextImageRelation.ImageAboveText
            Return AddView(t)
        End Function
        Protected Function AddView(t As ToolStripItem) As ToolStripItem
            Views.Add(t)
            AddHandler t.Disposed, Sub() Views.Remove(t)
            Sync(t)
            Return t
        End Function
        Protected Sub SyncViews()
            For Each t In Views.ToArray() : Sync(t) : Next
        End Sub
        Protected Overridable Sub Sync(t As ToolStripItem)
            t.Text = _caption
            t.Name = Name
            t.Enabled = _enabled
            t.Visible = _visibility <> BarItemVisibility.Never AndAlso _visibility <> BarItemVisibility.OnlyInCustomizing
            ' A SuperTip shows here as plain ToolTipText, one line per item; DevExpress draws it
            ' as a formatted tip with titled sections.
            t.ToolTipText = If(Hint, SuperTip?.ToString())
            Dim img = If(TypeOf t Is ToolStripButton, If(ImageOptions.LargeImage, ImageOptions.Image), ImageOptions.Image)
            If img IsNot Nothing Then t.Image = img
        End Sub
    End Class

    Public Class BarButtonItem : Inherits BarItem
        Public Property ButtonStyle As Integer
        ''' <summary>
        ''' Down is only stored, so views are never shown checked; in DevExpress a check-style
        ''' button is drawn pressed while Down is True.
        ''' </summary>
        Public Property Down As Boolean
        Public Sub New()
        End Sub
        ''' <summary>
        ''' The manager argument is ignored, so the item joins no Items collection; the DevExpress
        ''' constructor adds the item to the given manager's Items.
        ''' </summary>
        Public Sub New(manager As Object, caption As String)
            Me.Caption = caption
        End Sub
    End Class

    Public Class BarStaticItem : Inherits BarItem
        Friend Overrides Function CreateView(inMenu As Boolean, link As BarItemLink) As ToolStripItem
            Return AddView(New ToolStripLabel())
        End Function
    End Class

    Public Class BarHeaderItem : Inherits BarStaticItem
    End Class

    ''' <summary>A drop-down of the items in its ItemLinks.</summary>
    Public Class BarSubItem : Inherits BarItem
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
        Public Property MenuDrawMode As Integer
        Public Sub AddItem(item As BarItem)
            ItemLinks.Add(item)
        End Sub
        Public Sub AddItems(items As BarItem())
            ItemLinks.AddRange(items)
        End Sub
        Public Sub ClearLinks()
            ItemLinks.Clear()
        End Sub
        Friend Overrides Function CreateView(inMenu As Boolean, link As BarItemLink) As ToolStripItem
            Dim dd As ToolStripDropDownItem = If(inMenu, New ToolStripMenuItem(), CType(New ToolStripDropDownButton() With {.TextImageRelation = TextImageRelation.ImageAboveText}, ToolStripDropDownItem))
            AddHandler dd.DropDownOpening, Sub()
                                               For Each old In dd.DropDownItems.Cast(Of ToolStripItem)().ToArray() : old.Dispose() : Next
                                               dd.DropDownItems.Clear()
                                               For Each l In ItemLinks
                                                   If l.BeginGroup AndAlso dd.DropDownItems.Count > 0 Then dd.DropDownItems.Add(New ToolStripSeparator())
                                                   l.Item.Ribbon = Ribbon
                                                   dd.DropDownItems.Add(l.Item.CreateView(True, l))
                                               Next
                                               OnClick(link)
                                           End Sub
            dd.DropDownItems.Add(New ToolStripMenuItem("(empty)"))
            Return AddView(dd)
        End Function
    End Class

    ''' <summary>An editor on a bar (progress bar for RepositoryItemProgressBar, else its text); EditValue is shown.</summary>
    Public Class BarEditItem : Inherits BarItem
        ''' <summary>
        ''' The value is shown read-only, as a label or a progress bar, so the user cannot edit it;
        ''' DevExpress hosts the Edit repository item as a working editor on the bar.
        ''' </summary>
        Private _value As Object
        Public Property Edit As RepositoryItem
        Public Property EditWidth As Integer = 100
        Public Property EditHeight As Integer
        Public Event EditValueChanged As EventHandler
        Public Property EditValue As Object
            Get
                Return _value
            End Get
            Set(v As Object)
                _value = v : SyncViews()
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property
        Friend Overrides Function CreateView(inMenu As Boolean, link As BarItemLink) As ToolStripItem
            If TypeOf Edit Is RepositoryItemProgressBar Then Return AddView(New ToolStripProgressBar() With {.AutoSize = False, .Width = EditWidth})
            Return AddView(New ToolStripLabel() With {.AutoSize = True})
        End Function
        Protected Overrides Sub Sync(t As ToolStripItem)
            MyBase.Sync(t)
            If TypeOf t Is ToolStripProgressBar Then
                Dim pb = DirectCast(t, ToolStripProgressBar), p = DirectCast(Edit, RepositoryItemProgressBar)
                pb.Minimum = p.Minimum : pb.Maximum = Math.Max(p.Minimum, p.Maximum)
                Dim n = 0
                If _value IsNot Nothing Then Integer.TryParse(Convert.ToString(_value), n)
                pb.Value = Math.Max(pb.Minimum, Math.Min(pb.Maximum, n))
                pb.ToolTipText = Caption
            Else
                t.Text = If(String.IsNullOrEmpty(Caption), "", Caption & " ") & Convert.ToString(_value)
            End If
        End Sub
    End Class

    Public Class RibbonGalleryBarItem : Inherits BarItem
        Public Property Gallery As New Object
    End Class
    Public Class SkinRibbonGalleryBarItem : Inherits RibbonGalleryBarItem
    End Class

    Public Class BarItemLink
        Public ReadOnly Property Item As BarItem
        Public Property BeginGroup As Boolean
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
        Public ReadOnly Property Caption As String
            Get
                Return Item.Caption
            End Get
        End Property
    End Class

    Public Class BarItemLinkCollection : Inherits DevExpress.Utils.NotifyingCollection(Of BarItemLink)
        Public Overloads Function Add(item As BarItem) As BarItemLink
            Dim l As New BarItemLink(item)
            MyBase.Add(l)
            Return l
        End Function
        Public Overloads Function Add(item As BarItem, beginGroup As Boolean) As BarItemLink
            Dim l = Add(item)
            l.BeginGroup = beginGroup
            Return l
        End Function
        Public Overloads Sub AddRange(items As BarItem())
            For Each i In items : Add(i) : Next
        End Sub
    End Class

    Public Class BarItems : Inherits Collections.ObjectModel.Collection(Of BarItem)
        Public Sub AddRange(items As BarItem())
            For Each i In items : Add(i) : Next
        End Sub
        Default Public Overloads ReadOnly Property Item(name As String) As BarItem
            Get
                Return Me.FirstOrDefault(Function(i) i.Name = name)
            End Get
        End Property
    End Class

    Public Class BarManager : Inherits Component
        Public ReadOnly Property Items As New BarItems
        ''' <summary>
        ''' Form is only stored, and nothing is placed on or hooked into it; in DevExpress the
        ''' manager attaches its bars to that form.
        ''' </summary>
        Public Property Form As Control
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraBars.Ribbon
    Public Enum RibbonControlStyle : [Default] : Office2007 : Office2010 : Office2013 : Office2019 : MacOffice : TabletOffice : End Enum
    Public Enum ShowPageHeadersMode : [Default] : Show : Hide : ShowOnMultiplePages : End Enum
    Public Enum RibbonQuickAccessToolbarLocation : [Default] : Above : Below : Hidden : End Enum

    Public Class RibbonPageChangingEventArgs : Inherits CancelEventArgs
        Public ReadOnly Property Page As RibbonPage
        Public Sub New(page As RibbonPage)
            Me.Page = page
        End Sub
    End Class
    Public Delegate Sub RibbonPageChangingEventHandler(sender As Object, e As RibbonPageChangingEventArgs)

    ''' <summary>A page of the ribbon: its groups of item links.</summary>
    <DesignerCategory("Code")>
    Public Class RibbonPage : Inherits Component
        Private _text As String = "", _visible As Boolean = True
        Friend Ribbon As RibbonControl
        Public Property Name As String
        Public Property Tag As Object
        Public Property ImageOptions As New BarItemImageOptions
        Public ReadOnly Property Groups As New RibbonPageGroupCollection
        Public Sub New()
            AddHandler Groups.CollectionChanged, Sub() Ribbon?.Rebuild()
        End Sub
        Public Sub New(text As String)
            Me.New() : _text = text
        End Sub
        Public Property Text As String
            Get
                Return _text
            End Get
            Set(v As String)
                _text = If(v, "") : Ribbon?.Rebuild()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(v As Boolean)
                _visible = v : Ribbon?.Rebuild()
            End Set
        End Property
    End Class

    <DesignerCategory("Code")>
    Public Class RibbonPageGroup : Inherits Component
        Private _text As String = ""
        Friend Page As RibbonPage
        Public Property Name As String
        Public Property Tag As Object
        ''' <summary>
        ''' Changing Visible does not rebuild the ribbon, unlike changing Text, so an already shown
        ''' group stays visible until some other change rebuilds the ribbon; DevExpress hides the
        ''' group at once.
        ''' </summary>
        Public Property Visible As Boolean = True
        Public Property ShowCaptionButton As Boolean = True
        Public Property AllowTextClipping As Boolean = True
        Public Property ImageOptions As New BarItemImageOptions
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
        Public Sub New()
            AddHandler ItemLinks.CollectionChanged, Sub() Page?.Ribbon?.Rebuild()
        End Sub
        Public Sub New(text As String)
            Me.New() : _text = text
        End Sub
        Public Property Text As String
            Get
                Return _text
            End Get
            Set(v As String)
                _text = If(v, "") : Page?.Ribbon?.Rebuild()
            End Set
        End Property
    End Class

    Public Class RibbonPageGroupCollection : Inherits DevExpress.Utils.NotifyingCollection(Of RibbonPageGroup)
    End Class

    Public Class RibbonPageCollection : Inherits DevExpress.Utils.NotifyingCollection(Of RibbonPage)
        Default Public Overloads ReadOnly Property Item(text As String) As RibbonPage
            Get
                Return Me.FirstOrDefault(Function(p) p.Text = text OrElse p.Name = text)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The ribbon, on two tool strips: a row of page tabs (one per visible page) and below it the
    ''' selected page's groups, each a caption followed by its items.
    ''' </summary>
    <DesignerCategory("Code")>
    Public Class RibbonControl : Inherits Panel
        Implements ISupportInitialize
        Public Event SelectedPageChanging As RibbonPageChangingEventHandler
        Public Event SelectedPageChanged As EventHandler
        Public Event ItemClick As ItemClickEventHandler
        Friend ReadOnly PageStrip As New ToolStrip With {.Dock = DockStyle.Top, .GripStyle = ToolStripGripStyle.Hidden, .RenderMode = ToolStripRenderMode.System}
        Friend ReadOnly ItemStrip As New ToolStrip With {.Dock = DockStyle.Top, .GripStyle = ToolStripGripStyle.Hidden, .ImageScalingSize = New Size(32, 32)}
        Private _selected As RibbonPage, _status As RibbonStatusBar, _init As Integer
        Public ReadOnly Property Items As New BarItems
        Public ReadOnly Property RepositoryItems As New List(Of RepositoryItem)
        Public ReadOnly Property Pages As New RibbonPageCollection
        Public Property ExpandCollapseItem As New BarButtonItem
        Public Property SearchEditItem As BarItem
        Public Property MaxItemId As Integer
        Public Property Images As Object
        Public Property LargeImages As Object
        Public Property ApplicationButtonDropDownControl As Object
        Public Property ApplicationButtonText As String
        Public Property ShowApplicationButton As DefaultBoolean
        Public Property ShowToolbarCustomizeItem As Boolean
        Public Property ShowExpandCollapseButton As DefaultBoolean
        Public Property ShowPageHeadersMode As ShowPageHeadersMode
        Public Property ToolbarLocation As RibbonQuickAccessToolbarLocation
        Public Property RibbonStyle As RibbonControlStyle
        ''' <summary>
        ''' Minimized and ShowPageHeadersMode are only stored, so the item strip is always shown;
        ''' DevExpress collapses the ribbon to its page headers while Minimized is True.
        ''' </summary>
        Public Property Minimized As Boolean
        ''' <summary>
        ''' Links added to PageHeaderItemLinks or QuickToolbarItemLinks are never shown, because no
        ''' strip is built for them; DevExpress shows them beside the page tabs and in the quick
        ''' access toolbar.
        ''' </summary>
        Public ReadOnly Property PageHeaderItemLinks As New BarItemLinkCollection
        Public ReadOnly Property QuickToolbarItemLinks As New BarItemLinkCollection
        Public Sub New()
            Dock = DockStyle.Top
            AutoSize = True
            AutoSizeMode = AutoSizeMode.GrowAndShrink
            Controls.Add(ItemStrip) : Controls.Add(PageStrip)
            AddHandler Pages.CollectionChanged, Sub() Rebuild()
        End Sub
        Public Property StatusBar As RibbonStatusBar
            Get
                Return _status
            End Get
            Set(v As RibbonStatusBar)
                _status = v
                If v IsNot Nothing Then v.Ribbon = Me
            End Set
        End Property
        Public Property SelectedPage As RibbonPage
            Get
                Return _selected
            End Get
            Set(v As RibbonPage)
                If v Is _selected Then Return
                Dim a As New RibbonPageChangingEventArgs(v)
                RaiseEvent SelectedPageChanging(Me, a)
                If a.Cancel Then Return
                _selected = v
                Rebuild()
                RaiseEvent SelectedPageChanged(Me, EventArgs.Empty)
            End Set
        End Property
        Friend Sub RaiseItemClick(item As BarItem, e As ItemClickEventArgs)
            RaiseEvent ItemClick(Me, e)
        End Sub
        ''' <summary>Lays the page tabs and the selected page's groups out again.</summary>
        Friend Sub Rebuild()
            If _init > 0 Then Return
            For Each p In Pages
                p.Ribbon = Me
                For Each g In p.Groups : g.Page = p : Next
            Next
            For Each i In Items : i.Ribbon = Me : Next
            Dim visible = Pages.Where(Function(p) p.Visible).ToList()
            If (_selected Is Nothing OrElse Not visible.Contains(_selected)) AndAlso visible.Count > 0 Then _selected = visible(0)
            PageStrip.SuspendLayout() : ItemStrip.SuspendLayout()
            For Each t In PageStrip.Items.Cast(Of ToolStripItem)().ToArray() : t.Dispose() : Next
            PageStrip.Items.Clear()
            For Each p In visible
                Dim page = p
                Dim b As New ToolStripButton(p.Text) With {.Name = p.Name, .Checked = p Is _selected, .Font = New Font(PageStrip.Font, If(p Is _selected, FontStyle.Bold, FontStyle.Regular))}
                AddHandler b.Click, Sub() SelectedPage = page
                PageStrip.Items.Add(b)
            Next
            For Each t In ItemStrip.Items.Cast(Of ToolStripItem)().ToArray() : t.Dispose() : Next
            ItemStrip.Items.Clear()
            If _selected IsNot Nothing Then
                For Each g In _selected.Groups.Where(Function(x) x.Visible)
                    If ItemStrip.Items.Count > 0 Then ItemStrip.Items.Add(New ToolStripSeparator())
                    ItemStrip.Items.Add(New ToolStripLabel(g.Text) With {.ForeColor = SystemColors.GrayText, .Name = g.Name})
                    For Each l In g.ItemLinks
                        If l.BeginGroup Then ItemStrip.Items.Add(New ToolStripSeparator())
                        l.Item.Ribbon = Me
                        ItemStrip.Items.Add(l.Item.CreateView(False, l))
                    Next
                Next
            End If
            PageStrip.ResumeLayout() : ItemStrip.ResumeLayout()
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _init += 1
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _init -= 1
            Rebuild()
            _status?.Rebuild()
        End Sub
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            Rebuild()
        End Sub
    End Class

    ''' <summary>The status bar under a ribbon form: its ItemLinks on a StatusStrip.</summary>
    Public Class RibbonStatusBar : Inherits StatusStrip
        Public Property Ribbon As RibbonControl
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
        Public Sub New()
            AddHandler ItemLinks.CollectionChanged, Sub() Rebuild()
        End Sub
        Friend Sub Rebuild()
            For Each t In Items.Cast(Of ToolStripItem)().ToArray() : t.Dispose() : Next
            Items.Clear()
            For Each l In ItemLinks
                l.Item.Ribbon = Ribbon
                Items.Add(l.Item.CreateView(False, l))
            Next
        End Sub
    End Class

    ''' <summary>A form with a ribbon (its Ribbon is docked at the top).</summary>
    Public Class RibbonForm : Inherits XtraEditors.XtraForm
        Public Property Ribbon As RibbonControl
        Public Property StatusBar As RibbonStatusBar
        Public Property AllowFormGlass As DefaultBoolean
    End Class
End Namespace

Namespace DevExpress.XtraBars.Docking
    Public Enum DockingStyle : Float : Top : Bottom : Left : Right : Fill : End Enum
    Public Enum TabsPosition : Bottom : Top : Left : Right : End Enum

    Public Class DockPanelOptions
        Public Property FloatOnDblClick As Boolean = True
        Public Property ShowCloseButton As Boolean = True
        Public Property ShowAutoHideButton As Boolean = True
        Public Property ShowMaximizeButton As Boolean = True
    End Class

    Public Class ControlContainer : Inherits Panel
    End Class

    ''' <summary>A panel docked to a side of its form; a Tabbed panel shows its child panels as tabs.</summary>
    Public Class DockPanel : Inherits Panel
        Private _dock As DockingStyle, _tabs As TabControl
        Public Property ActiveChild As DockPanel
        Public Property DockedAsTabbedDocument As Boolean
        Public Property FloatLocation As Point
        Public Property FloatSize As Size
        Public Property FloatVertical As Boolean
        Public Property ID As Guid
        Public Property OriginalSize As Size
        Public Property Tabbed As Boolean
        Public Property TabsPosition As TabsPosition
        ''' <summary>
        ''' These options are only stored, so the panel has no caption bar and no close, auto-hide
        ''' or maximize buttons; a DevExpress dock panel shows all of these.
        ''' </summary>
        Public ReadOnly Property Options As New DockPanelOptions
        Public Shadows Property Dock As DockingStyle
            Get
                Return _dock
            End Get
            Set(v As DockingStyle)
                _dock = v
                ' Float maps to DockStyle.Fill, so a floating panel fills its parent here instead
                ' of opening in its own window as it does in DevExpress.
                MyBase.Dock = If(v = DockingStyle.Left, DockStyle.Left, If(v = DockingStyle.Right, DockStyle.Right, If(v = DockingStyle.Top, DockStyle.Top, If(v = DockingStyle.Bottom, DockStyle.Bottom, DockStyle.Fill))))
            End Set
        End Property
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            Dim children = Controls.OfType(Of DockPanel)().ToList()
            If _tabs Is Nothing AndAlso children.Count > 1 Then
                _tabs = New TabControl With {.Dock = DockStyle.Fill, .Alignment = If(TabsPosition = TabsPosition.Bottom, TabAlignment.Bottom, TabAlignment.Top)}
                For Each c In children
                    Dim tp As New TabPage(c.Text)
                    Controls.Remove(c) : c.Dock = DockingStyle.Fill : tp.Controls.Add(c) : _tabs.TabPages.Add(tp)
                    If c Is ActiveChild Then _tabs.SelectedTab = tp
                Next
                Controls.Add(_tabs)
            End If
        End Sub
    End Class

    Public Class DockManager : Inherits Component
        Implements ISupportInitialize
        Public Property Form As ContainerControl
        Public ReadOnly Property RootPanels As New List(Of DockPanel)
        Public ReadOnly Property TopZIndexControls As New List(Of String)
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        ''' <summary>A root panel the designer left outside the form (a floating or tabbed-document panel) fills the rest of it.</summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            For Each p As DockPanel In RootPanels
                If p.Parent Is Nothing AndAlso Form IsNot Nothing Then Form.Controls.Add(p) : p.BringToFront()
            Next
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraBars.Docking2010
    ''' <summary>Holds the documents view of a container (the docked panels do the layout).</summary>
    Public Class DocumentManager : Inherits Component
        Implements ISupportInitialize
        Public Property ContainerControl As ContainerControl
        Public Property MdiParent As Form
        ''' <summary>
        ''' View and its documents are only stored, and nothing shows them; the DevExpress tabbed
        ''' view shows each document in its own tab.
        ''' </summary>
        Public Property View As Views.BaseView
        Public ReadOnly Property ViewCollection As New List(Of Views.BaseView)
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraBars.Docking2010.Views
    Public Class BaseView : Inherits Component
        Implements ISupportInitialize
        Public ReadOnly Property Documents As New List(Of BaseDocument)
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
    Public Class DocumentProperties
        Public Property AllowClose As DefaultBoolean
        Public Property AllowFloat As DefaultBoolean
        Public Property AllowFloatOnDoubleClick As DefaultBoolean
        Public Property ShowPinButton As DefaultBoolean
    End Class
    Public Class BaseDocument : Inherits Component
        Implements ISupportInitialize
        Public Property Caption As String
        Public Property ControlName As String
        Public Property FloatLocation As Point?
        Public Property FloatSize As Size?
        Public ReadOnly Property Properties As New DocumentProperties
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraBars.Docking2010.Views.Tabbed
    Public Class Document : Inherits BaseDocument
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub
    End Class
    Public Class DocumentGroup : Inherits Component
        Implements ISupportInitialize
        Public ReadOnly Property Items As New DocumentGroupItems
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
    Public Class DocumentGroupItems : Inherits List(Of Document)
        Public Overloads Sub AddRange(docs As Document())
            MyBase.AddRange(docs)
        End Sub
    End Class
    Public Class DockingContainer
        Public Property Element As Object
        Public ReadOnly Property Nodes As New List(Of DockingContainer)
    End Class
    Public Class TabbedView : Inherits BaseView
        Public ReadOnly Property DocumentGroups As New List(Of DocumentGroup)
        Public ReadOnly Property RootContainer As New DockingContainer
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraRichEdit.UI
    Public Class HomeRibbonPage : Inherits RibbonPage
    End Class
End Namespace

Namespace DevExpress.XtraRichEdit.Design
    Public Class RepositoryItemRichEditFontSizeEdit : Inherits RepositoryItemComboBox
    End Class
End Namespace

Namespace DevExpress.XtraRichEdit.Forms.Design
    Public Class RepositoryItemBorderLineStyle : Inherits RepositoryItemComboBox
    End Class
    Public Class RepositoryItemBorderLineWeight : Inherits RepositoryItemComboBox
    End Class
    Public Class RepositoryItemFloatingObjectOutlineWeight : Inherits RepositoryItemComboBox
    End Class
End Namespace
