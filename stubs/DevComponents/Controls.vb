' Stand-in for the DevComponents.DotNetBar suite: its controls, each built on the nearest
' Windows Forms control. Items are shown through their View controls.

Public Class ButtonX
    Inherits Button
    ''' <summary>
    ''' The color table, style and image size are only stored and nothing here draws with them,
    ''' unlike DotNetBar's ButtonX, which paints the button in the chosen color scheme and visual
    ''' style.
    ''' </summary>
    Public Property ColorTable As eButtonColor
    Public Property Style As eDotNetBarStyle
    Public Property ImageFixedSize As Size
End Class

Public Class LabelX
    Inherits Label
    ''' <summary>
    ''' The background style is kept but never read when painting, unlike DotNetBar's LabelX, which
    ''' draws its background, border and padding from this style.
    ''' </summary>
    Public ReadOnly Property BackgroundStyle As New ElementStyle
End Class

Public Class PanelEx
    Inherits Panel
    Public Property CanvasColor As Color
    Public Property ColorSchemeStyle As eDotNetBarStyle
    Public ReadOnly Property Style As New ItemStyle
End Class

''' <summary>A panel whose title, when clicked, folds it to the title or opens it again.</summary>
Public Class ExpandablePanel
    Inherits PanelEx
    Public Event ExpandedChanged(sender As Object, e As ExpandedChangeEventArgs)
    Public ReadOnly Property TitleStyle As New ItemStyle
    Public Property ExpandedBounds As Rectangle
    Private ReadOnly Title As New Label With {.Dock = DockStyle.Top, .Height = 24, .TextAlign = ContentAlignment.MiddleCenter}
    Private X_Expanded As Boolean = True

    Public Sub New()
        Controls.Add(Title)
        AddHandler Title.Click, Sub() Expanded = Not Expanded
    End Sub

    Public Property TitleText As String
        Get
            Return Title.Text
        End Get
        Set(value As String)
            Title.Text = value
        End Set
    End Property

    Public Property Expanded As Boolean
        Get
            Return X_Expanded
        End Get
        Set(value As Boolean)
            If value = X_Expanded Then Return
            X_Expanded = value
            Height = If(value AndAlso ExpandedBounds.Height > 0, ExpandedBounds.Height, Title.Height)
            RaiseEvent ExpandedChanged(Me, New ExpandedChangeEventArgs(value))
        End Set
    End Property
End Class

''' <summary>A ribbon: a strip of tab buttons over the tabs' panels.</summary>
Public Class RibbonControl
    Inherits Panel
    Private ReadOnly Strip As New FlowLayoutPanel With {.Dock = DockStyle.Top, .Height = 30, .FlowDirection = FlowDirection.RightToLeft}
    Public ReadOnly Property Items As ItemCollection
    Public ReadOnly Property QuickToolbarItems As New ItemCollection(Nothing)
    Public ReadOnly Property BackgroundStyle As New ElementStyle
    Public ReadOnly Property SystemText As New RibbonSystemText
    Public Property KeyTipsFont As Font
    Public Property Style As eDotNetBarStyle
    Public Property TabGroupHeight As Integer

    Public Sub New()
        Items = New ItemCollection(Sub(item) If item.View IsNot Nothing Then Strip.Controls.Add(item.View))
        Controls.Add(Strip)
    End Sub

    Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
        MyBase.OnControlAdded(e)
        If e.Control IsNot Strip Then Strip.SendToBack()
    End Sub
End Class

Public Class RibbonPanel
    Inherits Panel
    Public Property ColorSchemeStyle As eDotNetBarStyle
    Public ReadOnly Property Style As New ElementStyle
    Public ReadOnly Property StyleMouseDown As New ElementStyle
    Public ReadOnly Property StyleMouseOver As New ElementStyle
End Class

Public Class RibbonBarMergeContainer
    Inherits RibbonPanel
End Class

''' <summary>A group of a ribbon panel, laying out its items' views one after another.</summary>
Public Class RibbonBar
    Inherits FlowLayoutPanel
    Public ReadOnly Property Items As ItemCollection
    Public Property AutoOverflowEnabled As Boolean
    Public Property ContainerControlProcessDialogKey As Boolean
    Public Property Style As eDotNetBarStyle
    Public ReadOnly Property BackgroundStyle As New ElementStyle
    Public ReadOnly Property BackgroundMouseOverStyle As New ElementStyle
    Public ReadOnly Property TitleStyle As New ElementStyle
    Public ReadOnly Property TitleStyleMouseOver As New ElementStyle

    Public Sub New()
        Items = New ItemCollection(Sub(item) If item.View IsNot Nothing Then Controls.Add(item.View))
    End Sub
End Class

''' <summary>A tab strip over the panels attached to its tabs; one panel shows at a time.</summary>
Public Class SuperTabControl
    Inherits Panel
    Implements ISupportInitialize
    Private ReadOnly Strip As New FlowLayoutPanel With {.Dock = DockStyle.Top, .AutoSize = True, .WrapContents = False}
    Public ReadOnly Property Tabs As ItemCollection
    Public ReadOnly Property ControlBox As New SuperTabControlBox
    Public Property AntiAlias As Boolean
    Public Property ReorderTabsEnabled As Boolean
    Public Property SelectedTabFont As Font
    Public Property TabFont As Font
    Public Property TabStyle As eSuperTabStyle
    Private X_TabAlignment As eTabStripAlignment
    Private X_SelectedTabIndex As Integer

    Public Sub New()
        Tabs = New ItemCollection(AddressOf TabAdded)
        Controls.Add(Strip)
    End Sub

    Private Sub TabAdded(item As BaseItem)
        Strip.Controls.Add(item.View)
        AddHandler CType(item, SuperTabItem).Selected, Sub(tab) SelectedTabIndex = Tabs.IndexOf(tab)
        SelectedTabIndex = X_SelectedTabIndex
    End Sub

    Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
        MyBase.OnControlAdded(e)
        If e.Control IsNot Strip Then Strip.SendToBack()
    End Sub

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub

    Public Property TabAlignment As eTabStripAlignment
        Get
            Return X_TabAlignment
        End Get
        Set(value As eTabStripAlignment)
            X_TabAlignment = value
            ' Only Right moves the strip; Left and Bottom leave it docked at the top, flowing left
            ' to right, unlike DotNetBar's SuperTabControl, which places the tabs on whichever
            ' side is chosen.
            Strip.Dock = If(value = eTabStripAlignment.Right, DockStyle.Right, DockStyle.Top)
            Strip.FlowDirection = If(value = eTabStripAlignment.Right, FlowDirection.TopDown, FlowDirection.LeftToRight)
        End Set
    End Property

    Public Property SelectedTabIndex As Integer
        Get
            Return X_SelectedTabIndex
        End Get
        Set(value As Integer)
            X_SelectedTabIndex = value
            For i As Integer = 0 To Tabs.Count - 1
                Dim panel As Control = CType(Tabs(i), SuperTabItem).AttachedControl
                If panel IsNot Nothing Then panel.Visible = (i = value)
                Tabs(i).View.Font = If(i = value AndAlso SelectedTabFont IsNot Nothing, SelectedTabFont, Font)
            Next
        End Set
    End Property
End Class

Public Class SuperTabControlPanel
    Inherits Panel
    Public Property TabItem As SuperTabItem
End Class

''' <summary>A bar of tabs, each with a row of buttons; the selected tab's buttons show.</summary>
Public Class BubbleBar
    Inherits Panel
    Implements ISupportInitialize
    Private ReadOnly TabStrip As New FlowLayoutPanel With {.Dock = DockStyle.Top, .AutoSize = True}
    Private ReadOnly ButtonRow As New FlowLayoutPanel With {.Dock = DockStyle.Fill}
    Public ReadOnly Property Tabs As ItemCollection
    Public Property Alignment As eBubbleButtonAlignment
    Public Property AntiAlias As Boolean
    Public Property ImageSizeLarge As Size
    Public Property ImageSizeNormal As Size
    Public ReadOnly Property BackgroundStyle As New ElementStyle
    Public ReadOnly Property ButtonBackAreaStyle As New ElementStyle
    Public ReadOnly Property MouseOverTabColors As New TabColors
    Public ReadOnly Property SelectedTabColors As New TabColors
    Private X_SelectedTab As BubbleBarTab

    Public Sub New()
        Tabs = New ItemCollection(AddressOf TabAdded)
        Controls.Add(ButtonRow)
        Controls.Add(TabStrip)
    End Sub

    Private Sub TabAdded(item As BaseItem)
        TabStrip.Controls.Add(item.View)
        AddHandler CType(item, BubbleBarTab).Selected, Sub(tab) SelectedTab = tab
        AddHandler CType(item, BubbleBarTab).ButtonsChanged, Sub(tab) If tab Is X_SelectedTab Then SelectedTab = tab
        If X_SelectedTab Is Nothing Then SelectedTab = item
    End Sub

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub

    Public Property SelectedTab As BubbleBarTab
        Get
            Return X_SelectedTab
        End Get
        Set(value As BubbleBarTab)
            X_SelectedTab = value
            ButtonRow.Controls.Clear()
            If value Is Nothing Then Return
            For Each button As BaseItem In value.Buttons
                ButtonRow.Controls.Add(button.View)
            Next
        End Set
    End Property
End Class

Public Class Office2007Form
    Inherits Form
End Class

Namespace Controls

    Public Class GroupPanel
        Inherits GroupBox
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public ReadOnly Property Style As New ElementStyle
        Public ReadOnly Property StyleMouseDown As New ElementStyle
        Public ReadOnly Property StyleMouseOver As New ElementStyle
    End Class

    Public Class ReflectionLabel
        Inherits Label
        Public ReadOnly Property BackgroundStyle As New ElementStyle
    End Class

    Public Class ReflectionImage
        Inherits PictureBox
        Public ReadOnly Property BackgroundStyle As New ElementStyle
    End Class

    Public Class DataGridViewX
        Inherits DataGridView
        Public Property HighlightSelectedColumnHeaders As Boolean
    End Class

End Namespace
