' Stand-in for DotNetBar's style settings: they are kept as set, and nothing draws them.
Public Enum eDotNetBarStyle
    ''' <summary>
    ''' Each enum keeps one to four members, far fewer than DotNetBar's own enums, so any other
    ''' style value would not compile against this stub.
    ''' </summary>
    Office2007
End Enum

Public Enum eColorSchemePart
    PanelBackground
    PanelBackground2
    PanelBorder
    PanelText
End Enum

Public Enum eStyleBorderType
    Solid
End Enum

Public Enum eCornerType
    Square
    Rounded
End Enum

Public Enum eStyleTextAlignment
    Near
    Center
End Enum

Public Class StyleSettings
    Public Property BackColorSchemePart As eColorSchemePart
    Public Property BackColor2SchemePart As eColorSchemePart
    Public Property BackColorGradientAngle As Integer
    Public Property BorderColorSchemePart As eColorSchemePart
    Public Property BorderLeft As eStyleBorderType
    Public Property BorderTop As eStyleBorderType
    Public Property BorderRight As eStyleBorderType
    Public Property BorderBottom As eStyleBorderType
    Public Property BorderLeftWidth As Integer
    Public Property BorderTopWidth As Integer
    Public Property BorderRightWidth As Integer
    Public Property BorderBottomWidth As Integer
    Public Property CornerDiameter As Integer
    Public Property CornerType As eCornerType
    Public Property TextAlignment As eStyleTextAlignment
    Public Property TextLineAlignment As eStyleTextAlignment
    Public Property TextColorSchemePart As eColorSchemePart
    Public Property [Class] As String
End Class
