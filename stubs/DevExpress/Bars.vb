' Stand-in for DevExpress (DevExpress.XtraBars and DevExpress.XtraBars.Navigation): the status bar
' that NCov docks at the bottom of its window, and the tab pane with its pages.
Imports DevExpress.Utils

Namespace DevExpress.XtraBars

    Public Enum BarCanDockStyle
        Bottom
    End Enum

    ''' <summary>
    ''' Only None and Bottom exist in this stub; the DevExpress enum also has Top, Left, Right and
    ''' Standalone.
    ''' </summary>
    Public Enum BarDockStyle
        None
        Bottom
    End Enum

    Public Enum BarStaticItemSize
        None
        Spring
    End Enum

    Public Enum BarItemPaintStyle
        Standard
        CaptionInMenu
    End Enum

    ''' <summary>
    ''' Holds the bars and their items; the dock controls on the form show the bars.
    ''' </summary>
    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property AllowCustomization As Boolean
        Public Property AllowMoveBarOnToolbar As Boolean
        Public Property AllowQuickCustomization As Boolean
        Public Property AllowShowToolbarsPopup As Boolean
        Public Property Form As Control
        Public Property MaxItemId As Integer
        Public Property StatusBar As Bar
        Public ReadOnly Property Bars As New RangeCollection(Of Bar)
        Public ReadOnly Property DockControls As New List(Of BarDockControl)
        Public ReadOnly Property Items As New BarItemCollection(Me)

        ''' <summary>
        ''' Draws the bars again, as after an item's caption changed.
        ''' </summary>
        Friend Sub Repaint()
            For Each control As BarDockControl In DockControls
                control.Invalidate()
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Repaint()
        End Sub
    End Class

    Public Class BarItemCollection
        Inherits RangeCollection(Of BarItem)

        Private ReadOnly manager As BarManager

        Friend Sub New(manager As BarManager)
            Me.manager = manager
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As BarItem)
            MyBase.InsertItem(index, item)
            item.Manager = manager
        End Sub
    End Class

    Public Class Bar
        Public Property BarName As String
        Public Property CanDockStyle As BarCanDockStyle
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public Property DockStyle As BarDockStyle
        Public Property Text As String
        Public ReadOnly Property LinksPersistInfo As New RangeCollection(Of LinkPersistInfo)
        Public ReadOnly Property OptionsBar As New BarOptions
    End Class

    Public Class BarOptions
        Public Property AllowQuickCustomization As Boolean
        Public Property DrawDragBorder As Boolean
        Public Property UseWholeRow As Boolean
    End Class

    Public Class LinkPersistInfo
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As BarItem
    End Class

    Public Class BarItem
        Private captionValue As String = ""

        Friend Property Manager As BarManager
        Public Property Id As Integer
        Public Property Name As String

        Public Property Caption As String
            Get
                Return captionValue
            End Get
            Set(value As String)
                captionValue = value
                If Manager IsNot Nothing Then Manager.Repaint()
            End Set
        End Property
    End Class

    Public Class BarStaticItem
        Inherits BarItem

        Public Property AutoSize As BarStaticItemSize
        Public Property PaintStyle As BarItemPaintStyle
        Public Property Size As Size
        Public Property Width As Integer
    End Class

    ''' <summary>
    ''' The skin menu of DevExpress; here it shows its caption only.
    ''' </summary>
    Public Class SkinBarSubItem
        Inherits BarItem
    End Class

    ''' <summary>
    ''' The strip along one edge of the form where bars dock. It draws the captions of the items of
    ''' each bar docked on its edge, left to right; a Spring item takes the width left over.
    ''' </summary>
    Public Class BarDockControl
        Inherits Control

        Public Sub New()
            DoubleBuffered = True
            ResizeRedraw = True
        End Sub

        Public Property Manager As BarManager

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Manager Is Nothing Then Return
            For Each bar As Bar In Manager.Bars
                If bar.DockStyle.ToString() <> Dock.ToString() Then Continue For
                Dim items As List(Of BarItem) = bar.LinksPersistInfo.Select(Function(link) link.Item).ToList()
                Dim widths As List(Of Integer) = items.Select(Function(item) TextRenderer.MeasureText(item.Caption, Font).Width + 16).ToList()
                Dim springs As Integer = items.Where(AddressOf IsSpring).Count()
                Dim spare As Integer = Math.Max(0, Width - widths.Sum())
                Dim x As Integer = 0
                For i As Integer = 0 To items.Count - 1
                    ' Items are sized by their caption text plus 16 pixels rather than by a
                    ' DevExpress skin. For example, on a bar 400 pixels wide with items 150 and 90
                    ' wide and one Spring item, that item takes the 160 spare pixels. When the
                    ' items are wider than the bar, nothing shrinks and the overflow is cut off at
                    ' the control's edge.
                    Dim w As Integer = widths(i) + If(IsSpring(items(i)) AndAlso springs > 0, spare \ springs, 0)
                    TextRenderer.DrawText(e.Graphics, items(i).Caption, Font, New Rectangle(x + 8, 0, w - 8, Height), ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
                    x += w
                Next
            Next
        End Sub

        Private Shared Function IsSpring(item As BarItem) As Boolean
            Dim staticItem As BarStaticItem = TryCast(item, BarStaticItem)
            Return staticItem IsNot Nothing AndAlso staticItem.AutoSize = BarStaticItemSize.Spring
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraBars.Navigation

    Public Enum ItemShowMode
        [Default]
        Text
    End Enum

    ''' <summary>
    ''' A page of a tab pane; Caption is the text on its tab.
    ''' </summary>
    Public Class NavigationPageBase
        Inherits TabPage

        Public Property Caption As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property
    End Class

    Public Class TabNavigationPage
        Inherits NavigationPageBase
    End Class

    ''' <summary>
    ''' Tabs over pages; Pages gives the order of the tabs and SelectedPage the one shown.
    ''' </summary>
    Public Class TabPane
        Inherits TabControl
        Implements ISupportInitialize

        Public Sub New()
            Pages = New PageCollection(Me)
        End Sub

        Public ReadOnly Property Pages As PageCollection
        Public Shadows ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceButton As New TabButtonsAppearance
        Public ReadOnly Property PageProperties As New PageProperties
        Public Property AllowCollapse As DefaultBoolean
        Public Property RegularSize As Size

        Public Property SelectedPage As NavigationPageBase
            Get
                Return TryCast(SelectedTab, NavigationPageBase)
            End Get
            Set(value As NavigationPageBase)
                SelectedTab = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class PageCollection
        Inherits RangeCollection(Of NavigationPageBase)

        Private ReadOnly pane As TabPane

        Friend Sub New(pane As TabPane)
            Me.pane = pane
        End Sub

        ''' <summary>
        ''' Lays the tabs out in the order of the pages.
        ''' </summary>
        Protected Overrides Sub InsertItem(index As Integer, item As NavigationPageBase)
            MyBase.InsertItem(index, item)
            pane.TabPages.Clear()
            pane.TabPages.AddRange(Items.ToArray())
        End Sub
    End Class

    Public Class TabButtonsAppearance
        Public ReadOnly Property Hovered As New AppearanceObject
        Public ReadOnly Property Normal As New AppearanceObject
        Public ReadOnly Property Pressed As New AppearanceObject
    End Class

    Public Class PageProperties
        Public Property ShowMode As ItemShowMode
    End Class

End Namespace
