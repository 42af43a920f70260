' Stand-in for DevExpress.Drawing (font, margins and paper kind of a report).
' Own code written from the callers in ZalleNia; not the vendor's library.
Namespace DevExpress.Drawing

    <Flags>
    Public Enum DXFontStyle
        Regular = 0
        Bold = 1
    End Enum

    Public Enum DXGraphicsUnit
        Point = 3
    End Enum

    Public Class DXFontAdditionalProperty
        Public Sub New(name As String, value As Object)
        End Sub
    End Class

    ''' <summary>The font of a report control; the text preview draws no fonts, so it is not kept.</summary>
    Public Class DXFont
        Public Sub New(name As String, size As Single)
        End Sub
        Public Sub New(name As String, size As Single, style As DXFontStyle)
        End Sub
        Public Sub New(name As String, size As Single, style As DXFontStyle, unit As DXGraphicsUnit, additionalProperties As DXFontAdditionalProperty())
        End Sub
    End Class

    ''' <summary>Page margins (left, right, top, bottom); the text preview has no page, so they are not kept.</summary>
    Public Class DXMargins
        Public Sub New(left As Single, right As Single, top As Single, bottom As Single)
        End Sub
    End Class

End Namespace

Namespace DevExpress.Drawing.Printing
    Public Enum DXPaperKind
        Custom = 0
        A4 = 9
    End Enum
End Namespace

Namespace DevExpress.Utils
    ''' <summary>A point with Single coordinates (report units).</summary>
    Public Structure PointFloat
        Public Sub New(x As Single, y As Single)
            Me.X = x : Me.Y = y
        End Sub
        Public Property X As Single
        Public Property Y As Single
    End Structure
End Namespace
