' Stand-in for DevExpress.Drawing (font, margins and paper kind of a report).
' Own code written from the callers in 001_ZalleNia; not the vendor's library.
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
            Me.Name = name : Me.Value = value
        End Sub
        Public ReadOnly Property Name As String
        Public ReadOnly Property Value As Object
    End Class

    Public Class DXFont
        Public Sub New(name As String, size As Single)
            Me.New(name, size, DXFontStyle.Regular)
        End Sub
        Public Sub New(name As String, size As Single, style As DXFontStyle)
            Me.New(name, size, style, DXGraphicsUnit.Point, Nothing)
        End Sub
        Public Sub New(name As String, size As Single, style As DXFontStyle, unit As DXGraphicsUnit, additionalProperties As DXFontAdditionalProperty())
            Me.Name = name : Me.Size = size : Me.Style = style : Me.Unit = unit
        End Sub
        Public ReadOnly Property Name As String
        Public ReadOnly Property Size As Single
        Public ReadOnly Property Style As DXFontStyle
        Public ReadOnly Property Unit As DXGraphicsUnit
    End Class

    ''' <summary>Page margins in hundredths of an inch: left, right, top, bottom.</summary>
    Public Class DXMargins
        Public Sub New(left As Single, right As Single, top As Single, bottom As Single)
            Me.Left = left : Me.Right = right : Me.Top = top : Me.Bottom = bottom
        End Sub
        Public ReadOnly Property Left As Single
        Public ReadOnly Property Right As Single
        Public ReadOnly Property Top As Single
        Public ReadOnly Property Bottom As Single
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
