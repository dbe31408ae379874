' Stand-in for the chart style types of DevComponents DotNetBar (DevComponents.DotNetBar.Charts.Style)
' that the dashboard sets: backgrounds, border colours, thicknesses, paddings, the visual-style
' holders those go into, and the style enums. They store values; the plain chart drawing uses
' only the title font and colour and the axis label format.
Imports System.Drawing

Namespace DevComponents.DotNetBar.Charts.Style

    Public Class Background
        Public Sub New()
        End Sub

        Public Sub New(ByVal color As Color)
            Color1 = color
        End Sub

        Public Property Color1 As Color
    End Class

    Public Class BorderColor
        Public Property Top As Color
        Public Property Left As Color
        Public Property Right As Color
        Public Property Bottom As Color
    End Class

    Public Class Thickness
        Public Property Top As Integer
        Public Property Left As Integer
        Public Property Right As Integer
        Public Property Bottom As Integer
    End Class

    Public Class Padding
        Public Sub New()
        End Sub

        Public Sub New(ByVal all As Integer)
            Top = all
            Left = all
            Right = all
            Bottom = all
        End Sub

        Public Property Top As Integer
        Public Property Left As Integer
        Public Property Right As Integer
        Public Property Bottom As Integer
    End Class

    Public Enum Tbool
        [True] = 1
    End Enum

    Public Enum Alignment
        TopLeft = 1
        MiddleCenter
        BottomCenter
        Center
    End Enum

    Public Enum LinePattern
        Solid = 1
        Dash
    End Enum

    ' A Default, MouseOver and SelectedMouseOver style of one kind.
    Public Class VisualStyles(Of T As New)
        Public ReadOnly Property [Default] As New T()
        Public ReadOnly Property MouseOver As New T()
        Public ReadOnly Property SelectedMouseOver As New T()
    End Class

    Public Class ContainerVisualStyle
        Public Property Background As Background
        Public Property BorderColor As BorderColor
        Public Property BorderThickness As Thickness
        Public Property Padding As Padding
        Public Property Margin As Padding
        Public ReadOnly Property DropShadow As New DropShadowVisualStyle()
    End Class

    Public Class DropShadowVisualStyle
        Public Property Enabled As Tbool
    End Class

    ' Text looks: titles, axis labels, legend items, crosshair labels.
    Public Class TextVisualStyle
        Public Property Alignment As Alignment
        Public Property Font As Font
        Public Property Padding As Padding
        Public Property TextColor As Color
        Public Property TextFormat As String = ""
        Public Property Background As Background
    End Class

    Public Class ChartLineVisualStyle
        Public Property LineColor As Color
        Public Property LinePattern As LinePattern
        Public Property LineWidth As Integer
    End Class

    Public Class CrosshairVisualStyle
        Public Property Background As Background
        Public ReadOnly Property ValueXLineStyle As New ChartLineVisualStyle()
        Public ReadOnly Property ValueYLineStyle As New ChartLineVisualStyle()
    End Class

    Public Class MarkerVisualStyle
        Public Property Background As Background
        Public Property Size As Size
        Public Property Type As PointMarkerType
    End Class

    ''' <summary>
    ''' Empty in this stub, so BarVisualStyle carries no bar settings, while the library's
    ''' ChartBarVisualStyle has properties of its own.
    ''' </summary>
    Public Class ChartBarVisualStyle
    End Class

    Public Class ChartSeriesVisualStyle
        Public ReadOnly Property MarkerHighlightVisualStyle As New MarkerVisualStyle()
        Public ReadOnly Property BarVisualStyle As New ChartBarVisualStyle()
    End Class

    Public Class SliceOuterLabelVisualStyle
        Public ReadOnly Property Border As New ChartLineVisualStyle()
        Public Property Padding As Padding
        Public Property TextColor As Color
        Public Property Background As Background
    End Class

    Public Class SliceVisualStyle
        Public ReadOnly Property SliceOuterLabelStyle As New SliceOuterLabelVisualStyle()
    End Class

    Public Class ScrollBarVisualStyle
        Public Property ArrowBackground As Background
        Public Property ThumbBackground As Background
    End Class

    Public Class ChartControlVisualStyles
        Public ReadOnly Property HScrollBarVisualStyles As New VisualStyles(Of ScrollBarVisualStyle)()
        Public ReadOnly Property VScrollBarVisualStyles As New VisualStyles(Of ScrollBarVisualStyle)()
    End Class

End Namespace
