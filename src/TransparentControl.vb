Public Class TransparentControl
    Inherits Control

    Public Sub New()
        ' Enable custom painting in OnPaint
        SetStyle(ControlStyles.UserPaint, True)
        ' Painting is double-buffered
        SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        ' Supports transparent background color with an alpha-channel
        SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        SetStyle(ControlStyles.ResizeRedraw, True)
        ' Background erasing also happens in WM_PAINT; OptimizedDoubleBuffer needs this and
        ' UserPaint set to take effect.
        SetStyle(ControlStyles.AllPaintingInWmPaint, True)
    End Sub

End Class
