' Stand-in for the DevComponents.DotNetBar suite: the enums, style objects and event arguments
' that the program's designers set and its handlers take. Styles only change looks and are kept
' as plain values.

Public Enum eBorderType
    None
    SingleLine
    RaisedInner
End Enum

Public Enum eBubbleButtonAlignment
    Top
    Center
    Bottom
End Enum

Public Enum eButtonColor
    Blue
    BlueWithBackground
    Magenta
    Office2007WithBackground
    Orange
    OrangeWithBackground
End Enum

Public Enum eButtonStyle
    [Default]
    ImageAndText
End Enum

Public Enum eColorSchemePart
    None
    BarBackground
    BarBackground2
    BarDockedBorder
    ItemBorder
    ItemText
    PanelBackground
    PanelBackground2
    PanelBorder
    PanelText
End Enum

Public Enum eCornerType
    Square
    Rounded
End Enum

Public Enum eDotNetBarStyle
    Office2007
    Office2010
    StyleManagerControlled
    Windows7
End Enum

Public Enum eImagePosition
    Left
    Top
    Bottom
End Enum

Public Enum eItemAlignment
    Near
    Far
End Enum

Public Enum eStyle
    Office2007Black
End Enum

Public Enum eStyleBorderType
    None
    Solid
End Enum

Public Enum eStyleTextAlignment
    Near
    Center
    Far
End Enum

Public Enum eSuperTabStyle
    Office2010BackstageBlue
End Enum

Public Enum eTabItemColor
    [Default]
    Apple
    Yellow
End Enum

Public Enum eTabStripAlignment
    Top
    Right
End Enum

''' <summary>The style of a control's background, border and text.</summary>
Public Class ElementStyle
    Public Property [Class] As String = ""
    Public Property CornerType As eCornerType
    Public Property CornerDiameter As Integer
    Public Property BackColor As Color
    Public Property BorderColor As Color
    Public Property BorderTop As eStyleBorderType
    Public Property BorderBottom As eStyleBorderType
    Public Property BorderLeft As eStyleBorderType
    Public Property BorderRight As eStyleBorderType
    Public Property BorderTopWidth As Integer
    Public Property BorderBottomWidth As Integer
    Public Property BorderLeftWidth As Integer
    Public Property BorderRightWidth As Integer
    Public Property PaddingTop As Integer
    Public Property PaddingBottom As Integer
    Public Property PaddingLeft As Integer
    Public Property PaddingRight As Integer
    Public Property BackColorSchemePart As eColorSchemePart
    Public Property BackColor2SchemePart As eColorSchemePart
    Public Property BorderColorSchemePart As eColorSchemePart
    Public Property TextColorSchemePart As eColorSchemePart
    Public Property BackColorGradientAngle As Integer
    Public Property TextAlignment As eStyleTextAlignment
    Public Property TextLineAlignment As eStyleTextAlignment
End Class

''' <summary>A color given either directly or by its part of the color scheme.</summary>
Public Class ColorEx
    Public Property Color As Color
    Public Property ColorSchemePart As eColorSchemePart
End Class

''' <summary>The style of a panel and of an expandable panel's title.</summary>
Public Class ItemStyle
    Public Property Alignment As StringAlignment
    Public Property BackColor1 As New ColorEx
    Public Property BackColor2 As New ColorEx
    Public Property BorderColor As New ColorEx
    Public Property ForeColor As New ColorEx
    Public Property Border As eBorderType
    Public Property GradientAngle As Integer
End Class

''' <summary>The colors of a bubble bar's tabs.</summary>
Public Class TabColors
    Public Property BorderColor As Color
End Class

''' <summary>The texts a ribbon shows for its quick access toolbar.</summary>
Public Class RibbonSystemText
    Public Property MaximizeRibbonText As String
    Public Property MinimizeRibbonText As String
    Public Property QatAddItemText As String
    Public Property QatCustomizeMenuLabel As String
    Public Property QatCustomizeText As String
    Public Property QatDialogAddButton As String
    Public Property QatDialogCancelButton As String
    Public Property QatDialogCaption As String
    Public Property QatDialogCategoriesLabel As String
    Public Property QatDialogOkButton As String
    Public Property QatDialogPlacementCheckbox As String
    Public Property QatDialogRemoveButton As String
    Public Property QatPlaceAboveRibbonText As String
    Public Property QatPlaceBelowRibbonText As String
    Public Property QatRemoveItemText As String
End Class

Public Class ClickEventArgs
    Inherits EventArgs
End Class

Public Class ExpandedChangeEventArgs
    Inherits EventArgs
    Public ReadOnly Property NewExpandedValue As Boolean

    Public Sub New(newExpandedValue As Boolean)
        Me.NewExpandedValue = newExpandedValue
    End Sub
End Class

''' <summary>Chooses the look of the suite's controls on a form.</summary>
Public Class StyleManager
    Inherits Component
    Public Property ManagerStyle As eStyle

    Public Sub New()
    End Sub

    Public Sub New(container As IContainer)
        container.Add(Me)
    End Sub
End Class

''' <summary>Rich tooltips of a form; only its font is set.</summary>
Public Class SuperTooltip
    Inherits Component
    Public Property DefaultFont As Font
End Class
