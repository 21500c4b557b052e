' A small working replacement for the GeniusHirai.ColorfulControls control library: shows its Value
' as digits, at least UpperPoint of them, scaled to the control (stretched when ZoomMode is Zoomed,
' kept in proportion otherwise).
Public Class NumericLabel
    Inherits Control

    Public Enum ZoomModes
        Zoomed
        BestFit
        UpperOnly
        NumericUpDown
        RevolvingHorizontal
        Modern1
    End Enum

    Private _Value As Integer
    Private _UpperPoint As Integer = 1
    Private _ZoomMode As ZoomModes = ZoomModes.BestFit

    Public Sub New()
        SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
    End Sub

    Public Property Value() As Integer
        Get
            Return _Value
        End Get
        Set(ByVal Value As Integer)
            _Value = Value
            Invalidate()
        End Set
    End Property

    Public Property UpperPoint() As Integer
        Get
            Return _UpperPoint
        End Get
        Set(ByVal Value As Integer)
            _UpperPoint = Value
            Invalidate()
        End Set
    End Property

    Public Property ZoomMode() As ZoomModes
        Get
            Return _ZoomMode
        End Get
        Set(ByVal Value As ZoomModes)
            _ZoomMode = Value
            Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        e.Graphics.Clear(BackColor)
        e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        Dim digits As String = _Value.ToString(New String("0"c, Math.Max(_UpperPoint, 1)))
        Using path As New Drawing2D.GraphicsPath(), brush As New SolidBrush(ForeColor)
            path.AddString(digits, Font.FontFamily, FontStyle.Bold, 100, PointF.Empty, StringFormat.GenericTypographic)
            Dim bounds As RectangleF = path.GetBounds()
            If bounds.Width <= 0 OrElse bounds.Height <= 0 Then Return
            Dim sx As Single = (Width - 8) / bounds.Width
            Dim sy As Single = (Height - 8) / bounds.Height
            If _ZoomMode <> ZoomModes.Zoomed Then
                sx = Math.Min(sx, sy)
                sy = sx
            End If
            Using m As New Drawing2D.Matrix()
                m.Translate(Width / 2.0F, Height / 2.0F)
                m.Scale(sx, sy)
                m.Translate(-(bounds.X + bounds.Width / 2), -(bounds.Y + bounds.Height / 2))
                path.Transform(m)
            End Using
            e.Graphics.FillPath(brush, path)
        End Using
    End Sub
End Class
