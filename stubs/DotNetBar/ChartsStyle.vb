' Stand-in for DevComponents DotNetBar charts (namespace DevComponents.DotNetBar.Charts.Style: visual-style
' values), written for the drabeDex project. The values are only stored.
Imports System.Drawing

Namespace DevComponents.DotNetBar.Charts.Style

    Public Enum Tbool
        NotSet
        [True]
        [False]
    End Enum

    Public Enum Alignment
        NotSet
        TopLeft
        MiddleCenter
        BottomCenter
        BottomRight
    End Enum

    Public Enum LinePattern
        NotSet
        Solid
        Dash
    End Enum

    ''' <summary>
    ''' Only Color1 exists here, and it is the only style value the chart stub paints; the DotNetBar
    ''' Background also takes a second color for gradients.
    ''' </summary>
    Public Class Background
        Public Sub New()
        End Sub
        Public Sub New(color As Color)
            Color1 = color
        End Sub
        Public Property Color1 As Color
    End Class

    Public Class BorderColor
        Public Property Top As Color
        Public Property Left As Color
        Public Property Bottom As Color
        Public Property Right As Color
    End Class

    Public Class Thickness
        Public Property Top As Integer
        Public Property Left As Integer
        Public Property Bottom As Integer
        Public Property Right As Integer
    End Class

    Public Class Padding
        Public Property Top As Integer
        Public Property Left As Integer
        Public Property Bottom As Integer
        Public Property Right As Integer
    End Class

    Public Class DropShadowVisualStyle
        Public Property Enabled As Tbool
    End Class

    Public Class ContainerVisualStyle
        Public Property Background As Background
        Public Property BorderColor As BorderColor
        Public Property BorderThickness As Thickness
        Public Property Padding As Padding
        Public Property Margin As Padding
        Public ReadOnly Property DropShadow As New DropShadowVisualStyle()
    End Class

    Public Class ContainerVisualStyles
        Public ReadOnly Property [Default] As New ContainerVisualStyle()
    End Class

    Public Class ChartLineVisualStyle
        Public Property LineColor As Color
        Public Property LinePattern As LinePattern
    End Class

    Public Class GridLinesVisualStyle
        Public Property LineColor As Color
    End Class

    Public Class TickmarkLabelVisualStyle
        Public Property TextFormat As String
        Public Property TextColor As Color
        Public Property Font As Font
    End Class

    Public Class CrosshairVisualStyle
        Public Property Background As Background
        Public ReadOnly Property ValueXLineStyle As New ChartLineVisualStyle()
        Public ReadOnly Property ValueYLineStyle As New ChartLineVisualStyle()
    End Class

    Public Class PointMarkerVisualStyle
        Public Property Background As Background
        Public Property Size As Size
        Public Property Type As PointMarkerType
    End Class

    Public Class ChartSeriesVisualStyle
        Public ReadOnly Property MarkerHighlightVisualStyle As New PointMarkerVisualStyle()
    End Class

    Public Class ChartTitleVisualStyle
        Public Property Alignment As Alignment
        Public Property Font As Font
        Public Property Padding As Padding
        Public Property TextColor As Color
    End Class

    Public Class ScrollBarVisualStyle
        Public Property ArrowBackground As Background
        Public Property ThumbBackground As Background
    End Class

    Public Class ScrollBarVisualStyles
        Public ReadOnly Property MouseOver As New ScrollBarVisualStyle()
        Public ReadOnly Property SelectedMouseOver As New ScrollBarVisualStyle()
    End Class

    Public Class DefaultVisualStyles
        Public ReadOnly Property HScrollBarVisualStyles As New ScrollBarVisualStyles()
        Public ReadOnly Property VScrollBarVisualStyles As New ScrollBarVisualStyles()
    End Class

End Namespace
