' A small working stand-in for the DevComponents DotNetBar controls, written from the program's
' uses (weldetra/src). Styling: the style objects the designer code fills in are plain stored
' properties; the controls paint with ordinary Windows Forms colours.

Namespace DevComponents.DotNetBar

    ''' <summary>The style object behind Style, BackgroundStyle, Border and similar properties.</summary>
    Public Class ElementStyle
        Public Property [Class] As String = ""
        Public Property CornerType As eCornerType
        Public Property CornerDiameter As Integer
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property BackColorGradientAngle As Integer
        Public Property BorderColorSchemePart As eColorSchemePart
        Public Property BorderTopColorSchemePart As eColorSchemePart
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderLeftWidth As Integer
        Public Property BorderRight As eStyleBorderType
        Public Property BorderRightWidth As Integer
        Public Property BorderTop As eStyleBorderType
        Public Property BorderTopWidth As Integer
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderBottomWidth As Integer
        Public Property TextColorSchemePart As eColorSchemePart
        Public Property TextAlignment As eStyleTextAlignment
        Public Property TextLineAlignment As eStyleTextAlignment
    End Class

    ''' <summary>The style object behind PanelEx.Style.</summary>
    Public Class ItemStyle
        Public Property Alignment As StringAlignment
        Public ReadOnly Property BackColor1 As New ColorEx
        Public ReadOnly Property BackColor2 As New ColorEx
        Public ReadOnly Property BorderColor As New ColorEx
        Public ReadOnly Property ForeColor As New ColorEx
        Public Property Border As eBorderType
        Public Property GradientAngle As Integer
    End Class

    Public Class ColorEx
        Public Property ColorSchemePart As eColorSchemePart
    End Class

    Public Class ShapeDescriptor
    End Class

    Public Class RoundRectangleShapeDescriptor
        Inherits ShapeDescriptor

        Public Sub New()
        End Sub

        Public Sub New(cornerSize As Integer)
        End Sub
    End Class

    ''' <summary>Sets the look of all controls in the original; here it only keeps its settings.</summary>
    Public Class StyleManager
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property ManagerStyle As eStyle
        Public Property MetroColorParameters As Metro.ColorTables.MetroColorGeneratorParameters
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Metro.ColorTables

    Public Class MetroColorGeneratorParameters

        Public Sub New()
        End Sub

        Public Sub New(canvasColor As Color, baseColor As Color)
        End Sub
    End Class

End Namespace

' The program imports the following namespaces but uses nothing in them; each holds one empty
' marker type so that the Imports lines resolve.
Namespace DevComponents.DotNetBar.Rendering
    Public NotInheritable Class NamespaceMarker
        Private Sub New()
        End Sub
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Ribbon
    Public NotInheritable Class NamespaceMarker
        Private Sub New()
        End Sub
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Layout
    Public NotInheritable Class NamespaceMarker
        Private Sub New()
        End Sub
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Common
    Public NotInheritable Class NamespaceMarker
        Private Sub New()
        End Sub
    End Class
End Namespace

Namespace DevComponents.Schedule.Model
    Public NotInheritable Class NamespaceMarker
        Private Sub New()
        End Sub
    End Class
End Namespace
