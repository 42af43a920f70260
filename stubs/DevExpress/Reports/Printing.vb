' Stand-in for DevExpress.XtraPrinting (printing system and the layout values the report designers set).
' Own code written from the callers in ZalleNia; not the vendor's library.
Namespace DevExpress.XtraPrinting

    ''' <summary>Commands of the preview window; the program names them only by number.</summary>
    Public Enum PrintingSystemCommand
        None = 0
    End Enum

    Public Enum CommandVisibility
        None = 0
        All = 1
    End Enum

    ''' <summary>The plain preview window has no commands, so the visibility set for them is not kept.</summary>
    Public Class PrintingSystemBase
        Public Sub SetCommandVisibility(command As PrintingSystemCommand, visibility As CommandVisibility)
        End Sub
    End Class

    Public Enum TextAlignment
        TopLeft
        TopCenter
        MiddleCenter
    End Enum

    Public Enum ImageSizeMode
        Normal
        StretchImage
    End Enum

    ''' <summary>Inner spacing of a control; the text preview has no layout, so it is not kept.</summary>
    Public Structure PaddingInfo
        Public Sub New(left As Integer, right As Integer, top As Integer, bottom As Integer, dpi As Single)
        End Sub
    End Structure

End Namespace
