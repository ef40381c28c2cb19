' Stand-in for the DevComponents.DotNetBar suite: the items that ribbon bars, ribbons, tab strips
' and bubble bars hold. Each item is shown through a Windows Forms control of its own (View),
' which the container that holds the item lays out.

''' <summary>An item of a bar. View is the control that shows it, or Nothing for none.</summary>
Public Class BaseItem
    Inherits Component
    Public Property Name As String
    Private X_Text As String

    Public Overridable Property Text As String
        Get
            Return X_Text
        End Get
        Set(value As String)
            X_Text = value
            If View IsNot Nothing Then View.Text = value
        End Set
    End Property

    Public ReadOnly Property SubItems As New ItemCollection(Nothing)
    Friend Property Owner As ItemCollection
    Public ReadOnly Property View As Control

    Protected Sub New(view As Control)
        Me.View = view
    End Sub

    Public Sub New()
    End Sub

    Public Sub New(container As IContainer)
        container.Add(Me)
    End Sub
End Class

''' <summary>The items of a container; Added is told of each item as it comes in.</summary>
Public Class ItemCollection
    Inherits Collection(Of BaseItem)
    Private ReadOnly Added As Action(Of BaseItem)

    Public Sub New(added As Action(Of BaseItem))
        Me.Added = added
    End Sub

    Public Sub AddRange(items As BaseItem())
        For Each item As BaseItem In items
            Add(item)
        Next
    End Sub

    Protected Overrides Sub InsertItem(index As Integer, item As BaseItem)
        MyBase.InsertItem(index, item)
        item.Owner = Me
        If Added IsNot Nothing Then Added(item)
    End Sub
End Class

''' <summary>A push button of a bar.</summary>
Public Class ButtonItem
    Inherits BaseItem
    Public Event Click As EventHandler
    Public Property ButtonStyle As eButtonStyle
    Public Property FixedSize As Size
    Public Property ImageFixedSize As Size
    Public Property ImagePosition As eImagePosition
    Public Property SubItemsExpandWidth As Integer

    Public Sub New()
        MyBase.New(New Button With {.AutoSize = True, .TextImageRelation = TextImageRelation.ImageAboveText})
        AddHandler View.Click, Sub(s, e) RaiseEvent Click(Me, e)
    End Sub

    Public Property Image As Image
        Get
            Return CType(View, Button).Image
        End Get
        Set(value As Image)
            CType(View, Button).Image = value
        End Set
    End Property
End Class

''' <summary>A text of a bar.</summary>
Public Class LabelItem
    Inherits BaseItem

    Public Sub New()
        MyBase.New(New Label With {.AutoSize = True})
    End Sub

    Public Property Font As Font
        Get
            Return View.Font
        End Get
        Set(value As Font)
            View.Font = value
        End Set
    End Property

    Public Property TextAlignment As StringAlignment
End Class

''' <summary>A check box of a bar; Click comes after Checked has changed.</summary>
Public Class CheckBoxItem
    Inherits BaseItem
    Public Event Click As EventHandler

    Public Sub New()
        MyBase.New(New CheckBox With {.AutoSize = True})
        AddHandler View.Click, Sub(s, e) RaiseEvent Click(Me, e)
    End Sub

    Public Property Checked As Boolean
        Get
            Return CType(View, CheckBox).Checked
        End Get
        Set(value As Boolean)
            CType(View, CheckBox).Checked = value
        End Set
    End Property

    Public Property CheckState As CheckState
        Get
            Return CType(View, CheckBox).CheckState
        End Get
        Set(value As CheckState)
            CType(View, CheckBox).CheckState = value
        End Set
    End Property
End Class

''' <summary>
''' A text box of a bar. Text and ControlText are both the box's text; InputTextChanged is raised
''' when the user changes it, not when the program sets it.
''' </summary>
Public Class TextBoxItem
    Inherits BaseItem
    Public Event InputTextChanged(sender As Object)
    Private Setting As Boolean
    Public Property ItemAlignment As eItemAlignment
    Public Property Tooltip As String
    Public Property WatermarkColor As Color

    Public Sub New()
        MyBase.New(New TextBox)
        AddHandler View.TextChanged, Sub(s, e)
                                         If Not Setting Then RaiseEvent InputTextChanged(Me)
                                     End Sub
    End Sub

    Public Overrides Property Text As String
        Get
            Return View.Text
        End Get
        Set(value As String)
            Setting = True
            View.Text = value
            Setting = False
        End Set
    End Property

    Public Property ControlText As String
        Get
            Return Text
        End Get
        Set(value As String)
            Text = value
        End Set
    End Property

    Public Property TextBoxWidth As Integer
        Get
            Return View.Width
        End Get
        Set(value As Integer)
            View.Width = value
        End Set
    End Property
End Class

''' <summary>A group of items; nothing of it is shown here.</summary>
Public Class ItemContainer
    Inherits BaseItem
End Class

''' <summary>The quick access toolbar's customize button; not shown here.</summary>
Public Class QatCustomizeItem
    Inherits BaseItem
End Class

''' <summary>A tab of a ribbon: checking it shows its panel and hides the other tabs' panels.</summary>
Public Class RibbonTabItem
    Inherits BaseItem
    Public Property Panel As RibbonPanel
    Private X_Checked As Boolean

    Public Sub New()
        MyBase.New(New Button With {.AutoSize = True})
        AddHandler View.Click, Sub() Checked = True
    End Sub

    Public Property Checked As Boolean
        Get
            Return X_Checked
        End Get
        Set(value As Boolean)
            X_Checked = value
            If value AndAlso Owner IsNot Nothing Then
                For Each other As BaseItem In Owner
                    Dim tab As RibbonTabItem = TryCast(other, RibbonTabItem)
                    If tab IsNot Nothing AndAlso tab IsNot Me Then tab.Checked = False
                Next
            End If
            If Panel IsNot Nothing Then
                Panel.Visible = value
                If value Then Panel.BringToFront()
            End If
            CType(View, Button).FlatStyle = If(value, FlatStyle.Flat, FlatStyle.Standard)
        End Set
    End Property
End Class

''' <summary>A tab of a SuperTabControl, showing its AttachedControl when selected.</summary>
Public Class SuperTabItem
    Inherits BaseItem
    Public Property AttachedControl As Control
    Public Property GlobalItem As Boolean
    Friend Event Selected(item As SuperTabItem)

    Public Sub New()
        MyBase.New(New Button With {.AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .Margin = Padding.Empty})
        AddHandler View.Click, Sub() RaiseEvent Selected(Me)
    End Sub
End Class

''' <summary>A button of a bubble bar tab.</summary>
Public Class BubbleButton
    Inherits BaseItem
    Public Event Click(sender As Object, e As ClickEventArgs)
    Public Property ImageLarge As Image
    Private ReadOnly Tip As New ToolTip

    Public Sub New()
        MyBase.New(New Button With {.Size = New Size(52, 52), .BackgroundImageLayout = ImageLayout.Zoom})
        AddHandler View.Click, Sub() RaiseEvent Click(Me, New ClickEventArgs)
    End Sub

    Public Property Image As Image
        Get
            Return View.BackgroundImage
        End Get
        Set(value As Image)
            View.BackgroundImage = value
        End Set
    End Property

    Public Property TooltipText As String
        Get
            Return Tip.GetToolTip(View)
        End Get
        Set(value As String)
            Tip.SetToolTip(View, value)
            View.Text = If(Image Is Nothing, value, "")
        End Set
    End Property
End Class

''' <summary>A tab of a bubble bar with its buttons.</summary>
Public Class BubbleBarTab
    Inherits BaseItem
    Public ReadOnly Property Buttons As ItemCollection
    Public Property BackColor As Color
    Public Property BackColor2 As Color
    Public Property DarkBorderColor As Color
    Public Property LightBorderColor As Color
    Public Property PredefinedColor As eTabItemColor
    Public Property TextColor As Color
    Friend Event Selected(tab As BubbleBarTab)
    Friend Event ButtonsChanged(tab As BubbleBarTab)

    Public Sub New(container As IContainer)
        MyBase.New(New Button With {.AutoSize = True})
        container.Add(Me)
        Buttons = New ItemCollection(Sub() RaiseEvent ButtonsChanged(Me))
        AddHandler View.Click, Sub() RaiseEvent Selected(Me)
    End Sub
End Class

''' <summary>The menu and close boxes of a SuperTabControl's tab strip; not shown here.</summary>
Public Class SuperTabControlBox
    Public Property Name As String
    Public ReadOnly Property MenuBox As New BaseItem
    Public ReadOnly Property CloseBox As New BaseItem
    Public ReadOnly Property SubItems As New ItemCollection(Nothing)
End Class
