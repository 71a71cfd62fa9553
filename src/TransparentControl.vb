''' <summary>
''' A control that draws itself, double-buffered and redrawn on resize, and able to use a
''' transparent back color.
''' </summary>
Friend Class TransparentControl
    Inherits Control

    Public Sub New()
        SetStyle(ControlStyles.UserPaint, True)
        SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        SetStyle(ControlStyles.ResizeRedraw, True)
        SetStyle(ControlStyles.AllPaintingInWmPaint, True)
    End Sub
End Class
