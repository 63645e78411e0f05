' Stand-in for DevExpress.XtraBars: bar items, the ribbon (RibbonForm, RibbonControl with pages,
' groups and item links shown as tool-strip buttons, RibbonStatusBar) and the navigation TabPane,
' over System.Windows.Forms. Only the members the program uses.

Namespace DevExpress.XtraBars

    Public Enum BarItemLinkAlignment
        [Default]
        Left
        Right
    End Enum

    Public Class ItemClickEventArgs
        Inherits EventArgs

        Public Sub New(ByVal item As BarItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As BarItem
    End Class

    Public Delegate Sub ItemClickEventHandler(ByVal sender As Object, ByVal e As ItemClickEventArgs)

    Public Class BarItemAppearances
        Public ReadOnly Property Normal As New DevExpress.Utils.AppearanceObject
    End Class

    ''' <summary>
    ''' A command of a ribbon or a status bar. Every link of the item is a tool-strip item that
    ''' follows its Caption and Enabled; a click on it, or PerformClick, raises ItemClick (sender and
    ''' e.Item are the item) only while the item is enabled.
    ''' </summary>
    Public MustInherit Class BarItem
        Inherits System.ComponentModel.Component

        Private ReadOnly mVoci As New List(Of ToolStripItem)
        Private mCaption As String = ""
        Private mEnabled As Boolean = True

        Public Event ItemClick As ItemClickEventHandler

        Public Property Name As String
        Public Property Id As Integer
        Public Property Alignment As BarItemLinkAlignment
        Public ReadOnly Property ImageOptions As New DevExpress.Utils.ImageOptions
        Public ReadOnly Property ItemAppearance As New BarItemAppearances

        Public Property Caption As String
            Get
                Return mCaption
            End Get
            Set(ByVal value As String)
                mCaption = value
                For Each v In mVoci
                    v.Text = value
                Next
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return mEnabled
            End Get
            Set(ByVal value As Boolean)
                mEnabled = value
                For Each v In mVoci
                    v.Enabled = value
                Next
            End Set
        End Property

        Public Sub PerformClick()
            If mEnabled Then RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me))
        End Sub

        Protected Overridable Function NuovaVoce() As ToolStripItem
            Return New ToolStripLabel()
        End Function

        ''' <summary>
        ''' ImageOptions and RibbonStyle are not read, so every link shows its caption only, with no
        ''' image and no large or small style.
        ''' </summary>
        Friend Function CreaVoce() As ToolStripItem
            Dim v As ToolStripItem = NuovaVoce()
            v.Name = Name
            v.Text = mCaption
            v.Enabled = mEnabled
            If Alignment = BarItemLinkAlignment.Right Then v.Alignment = ToolStripItemAlignment.Right
            If Not ItemAppearance.Normal.ForeColor.IsEmpty Then v.ForeColor = ItemAppearance.Normal.ForeColor
            AddHandler v.Click, Sub() PerformClick()
            mVoci.Add(v)
            Return v
        End Function
    End Class

    Public Class BarButtonItem
        Inherits BarItem

        Public Property RibbonStyle As DevExpress.XtraBars.Ribbon.RibbonItemStyles

        Protected Overrides Function NuovaVoce() As ToolStripItem
            Return New ToolStripButton()
        End Function
    End Class

    Public Class BarStaticItem
        Inherits BarItem
    End Class

    Public Class BarEditItem
        Inherits BarItem

        ''' <summary>
        ''' Edit and EditWidth are only stored: the link is a plain ToolStripLabel showing the
        ''' caption, with no editor in it.
        ''' </summary>
        Public Property Edit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property EditWidth As Integer
    End Class

    ''' <summary>The links of a ribbon group or of the status bar: each added item shows as a tool-strip item.</summary>
    Public Class BarItemLinkCollection
        Private ReadOnly mBarra As ToolStrip

        Friend Sub New(ByVal barra As ToolStrip)
            mBarra = barra
        End Sub

        Public Sub Add(ByVal item As BarItem)
            mBarra.Items.Add(item.CreaVoce())
        End Sub

        Public Sub Add(ByVal item As BarItem, ByVal beginGroup As Boolean)
            If beginGroup Then mBarra.Items.Add(New ToolStripSeparator())
            Add(item)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraBars.Ribbon

    <Flags>
    Public Enum RibbonItemStyles
        [Default] = 0
        Large = 1
        SmallWithText = 2
    End Enum

    Public Enum RibbonControlStyle
        [Default]
        Office2019
    End Enum

    Public Enum ShowPageHeadersMode
        [Default]
        ShowOnMultiplePages
    End Enum

    ''' <summary>A form with a ribbon on top and a status bar at the bottom.</summary>
    Public Class RibbonForm
        Inherits DevExpress.XtraEditors.XtraForm

        Private mRibbon As RibbonControl
        Private mStatusBar As RibbonStatusBar

        Public Property Ribbon As RibbonControl
            Get
                Return mRibbon
            End Get
            Set(ByVal value As RibbonControl)
                mRibbon = value
                Aggiungi(value)
            End Set
        End Property

        Public Property StatusBar As RibbonStatusBar
            Get
                Return mStatusBar
            End Get
            Set(ByVal value As RibbonStatusBar)
                mStatusBar = value
                Aggiungi(value)
            End Set
        End Property

        Private Sub Aggiungi(ByVal c As Control)
            If c IsNot Nothing AndAlso Not Controls.Contains(c) Then Controls.Add(c)
        End Sub
    End Class

    Public Class RibbonQuickAccessToolbar
        Public Property ShowCustomizeItem As Boolean
    End Class

    ''' <summary>The ribbon: one tab per page; each page shows its groups, each group its items as buttons.</summary>
    Public Class RibbonControl
        Inherits TabControl
        Implements System.ComponentModel.ISupportInitialize

        Public Event SelectedPageChanged As EventHandler

        Public Sub New()
            Dock = DockStyle.Top
            Pages = New DevExpress.Utils.NotifyingCollection(Of RibbonPage)(Sub(p) TabPages.Add(p.Scheda))
        End Sub

        Public ReadOnly Property Pages As DevExpress.Utils.NotifyingCollection(Of RibbonPage)
        Public ReadOnly Property Items As New List(Of BarItem)
        ''' <summary>
        ''' ExpandCollapseItem, Toolbar and the settings below, StatusBar included, are only stored:
        ''' the tab strip looks the same whatever they hold.
        ''' </summary>
        Public ReadOnly Property ExpandCollapseItem As BarItem = New BarButtonItem()
        Public ReadOnly Property Toolbar As New RibbonQuickAccessToolbar
        Public Property StatusBar As RibbonStatusBar
        Public Property MaxItemId As Integer
        Public Property AllowMinimizeRibbon As Boolean
        Public Property ShowToolbarCustomizeItem As Boolean
        Public Property ShowQatLocationSelector As Boolean
        Public Property RibbonStyle As RibbonControlStyle
        Public Property ShowApplicationButton As DevExpress.Utils.DefaultBoolean
        Public Property ShowExpandCollapseButton As DevExpress.Utils.DefaultBoolean
        Public Property ShowMoreCommandsButton As DevExpress.Utils.DefaultBoolean
        Public Property ShowPageHeadersInFormCaption As DevExpress.Utils.DefaultBoolean
        Public Property ShowDisplayOptionsMenuButton As DevExpress.Utils.DefaultBoolean
        Public Property ShowPageHeadersMode As ShowPageHeadersMode

        Public Property SelectedPage As RibbonPage
            Get
                For Each p In Pages
                    If p.Scheda Is SelectedTab Then Return p
                Next
                Return Nothing
            End Get
            Set(ByVal value As RibbonPage)
                SelectedTab = value.Scheda
                Notifica()
            End Set
        End Property

        ' The tab control tells of a change only once it has a window: the event is raised here
        ' on every change, shown or not.
        Private mUltima As Integer = -1

        Private Sub Notifica()
            If SelectedIndex = mUltima Then Exit Sub
            mUltima = SelectedIndex
            RaiseEvent SelectedPageChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            Notifica()
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RibbonPage
        Inherits System.ComponentModel.Component

        Friend ReadOnly Scheda As New TabPage()
        Private ReadOnly mGruppi As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .WrapContents = False}

        Public Sub New()
            Scheda.Controls.Add(mGruppi)
            Groups = New DevExpress.Utils.NotifyingCollection(Of RibbonPageGroup)(Sub(g) mGruppi.Controls.Add(g.Riquadro))
        End Sub

        Public ReadOnly Property Groups As DevExpress.Utils.NotifyingCollection(Of RibbonPageGroup)
        Public Property Name As String

        Public Property Text As String
            Get
                Return Scheda.Text
            End Get
            Set(ByVal value As String)
                Scheda.Text = value
            End Set
        End Property
    End Class

    Public Class RibbonPageGroup
        Inherits System.ComponentModel.Component

        Friend ReadOnly Riquadro As New GroupBox With {.AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink}
        Private ReadOnly mBarra As New ToolStrip With {.Dock = DockStyle.None, .Location = New Point(3, 16), .GripStyle = ToolStripGripStyle.Hidden, .CanOverflow = False}

        Public Sub New()
            Riquadro.Controls.Add(mBarra)
            ItemLinks = New DevExpress.XtraBars.BarItemLinkCollection(mBarra)
        End Sub

        Public ReadOnly Property ItemLinks As DevExpress.XtraBars.BarItemLinkCollection
        Public Property Name As String
        ''' <summary>
        ''' Only stored: the group shows no caption button.
        ''' </summary>
        Public Property CaptionButtonVisible As DevExpress.Utils.DefaultBoolean

        Public Property Text As String
            Get
                Return Riquadro.Text
            End Get
            Set(ByVal value As String)
                Riquadro.Text = value
            End Set
        End Property
    End Class

    ''' <summary>The status bar: shows the captions of its items.</summary>
    Public Class RibbonStatusBar
        Inherits StatusStrip

        Public Sub New()
            Dock = DockStyle.Bottom
            LayoutStyle = ToolStripLayoutStyle.HorizontalStackWithOverflow
            ItemLinks = New DevExpress.XtraBars.BarItemLinkCollection(Me)
        End Sub

        Public ReadOnly Property ItemLinks As DevExpress.XtraBars.BarItemLinkCollection
        ''' <summary>
        ''' Only stored: the status bar is placed by its own Dock, not by the ribbon.
        ''' </summary>
        Public Property Ribbon As RibbonControl
    End Class

End Namespace

Namespace DevExpress.XtraBars.Navigation

    ''' <summary>
    ''' This carries no data, unlike DevExpress, whose arguments give the new and the old page.
    ''' Handlers must read SelectedPage instead.
    ''' </summary>
    Public Class SelectedPageChangedEventArgs
        Inherits EventArgs
    End Class

    Public Delegate Sub SelectedPageChangedEventHandler(ByVal sender As Object, ByVal e As SelectedPageChangedEventArgs)

    Public Class NavigationPageBase
        Inherits TabPage

        Public Property Caption As String
            Get
                Return Text
            End Get
            Set(ByVal value As String)
                Text = value
            End Set
        End Property

        Public Property ToolTip As String
            Get
                Return ToolTipText
            End Get
            Set(ByVal value As String)
                ToolTipText = value
            End Set
        End Property
    End Class

    Public Class TabNavigationPage
        Inherits NavigationPageBase
    End Class

    ''' <summary>Tabbed pages; SelectedPageChanged is raised on every change, by the user or by code.</summary>
    Public Class TabPane
        Inherits TabControl
        Implements System.ComponentModel.ISupportInitialize

        Public Event SelectedPageChanged As SelectedPageChangedEventHandler

        Public Sub New()
            ' The designer adds each page both to Controls and to Pages: it is shown once.
            Pages = New DevExpress.Utils.NotifyingCollection(Of NavigationPageBase)(
                Sub(p)
                    If Not TabPages.Contains(p) Then TabPages.Add(p)
                End Sub)
        End Sub

        Public ReadOnly Property Pages As DevExpress.Utils.NotifyingCollection(Of NavigationPageBase)
        ''' <summary>
        ''' Only stored: the pane's size does not follow it.
        ''' </summary>
        Public Property RegularSize As Size

        Public Property SelectedPage As NavigationPageBase
            Get
                Return TryCast(SelectedTab, NavigationPageBase)
            End Get
            Set(ByVal value As NavigationPageBase)
                SelectedTab = value
                Notifica()
            End Set
        End Property

        Public Property SelectedPageIndex As Integer
            Get
                Return SelectedIndex
            End Get
            Set(ByVal value As Integer)
                SelectedIndex = value
                Notifica()
            End Set
        End Property

        ' The tab control tells of a change only once it has a window: the event is raised here
        ' on every change, shown or not.
        Private mUltima As Integer = -1

        Private Sub Notifica()
            If SelectedIndex = mUltima Then Exit Sub
            mUltima = SelectedIndex
            RaiseEvent SelectedPageChanged(Me, New SelectedPageChangedEventArgs())
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            Notifica()
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
