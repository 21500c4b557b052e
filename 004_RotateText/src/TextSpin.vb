' Draws a string as a filled region rotated about the control's centre, over an optional
' background image, with a frames-per-second box in the corner. Each Timer1 tick calls
' AdvanceEffect to step the angle. That call also computes the next text region ahead of time, so
' the control can invalidate only the union of the old and new text areas. OnPaint then draws that
' cached region through DrawEffect and counts a frame. Timer2 turns the count into the fps text
' and resets it. Nothing animates until Start is called.
Imports System.Timers
Imports System.Drawing
Imports System.Drawing.Text
Imports System.ComponentModel

''' <summary>
''' 塗るのを重くするテキスト表示コントロールです
''' </summary>
Public Class TextSpin
    Inherits UserControl

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        lastFont = MyBase.Font
        textBrush = New SolidBrush(MyBase.ForeColor)

        ' All painting happens in OnPaint, and ResizeRedraw repaints everything on resize, so
        ' DrawEffect sees the new bounds and rebuilds its region.
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint Or _
            ControlStyles.UserPaint Or _
            ControlStyles.ResizeRedraw, True)
        Me.UpdateStyles()
        ' Centres text both ways, both when it is measured and when its outline path is laid out.
        fmt = New StringFormat
        With fmt
            .Alignment = StringAlignment.Center
            .LineAlignment = StringAlignment.Center
        End With
    End Sub

    Private textBrush As Brush
    Private fps As String = "0 fps"
    ''' <summary>
    ''' Frames painted since Timer2 last ticked.
    ''' </summary>
    Private frames As Integer = 0
    Private txtOpacity As Integer = 255
    ''' <summary>
    ''' Set by the Timer1 handler and cleared in OnPaint, so at most one invalidation waits for a
    ''' paint at a time.
    ''' </summary>
    Private pendingPaint As Boolean = False

    ''' <summary>
    ''' Set by DrawFps so that Timer2 can repaint just the fps box.
    ''' </summary>
    Private fpsRect As Rectangle
    Private fpsBrush As Brush
    Private img As Image

    Shared fmt As StringFormat

    Private textSize As SizeF
    Private rotate As Integer = 0
    Private lastText As String
    Private lastFont As Font
    Private lastBounds As Rectangle

    ''' <summary>
    ''' nextRegion is the region built ahead for the coming paint, and lastRegion is the one filled
    ''' at the last paint.
    ''' </summary>
    Private nextRegion As Region
    Private lastRegion As Region
    Private invalidRegion As Region

    Public Sub Start()
        Timer1.Enabled = True
        Timer2.Enabled = True
    End Sub

    Public Sub [Stop]()
        Timer1.Enabled = False
        Timer2.Enabled = False
    End Sub
    Private Sub UpdateDefaultBrush()
        ' The alpha comes from txtOpacity, so a TextOpacity of 0.5 gives alpha 128.
        textBrush = New SolidBrush(Color.FromArgb(txtOpacity, MyBase.ForeColor))
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        e.Graphics.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        MyBase.OnPaint(e)

        ' The image is drawn first so that the border, text and fps box appear on top of it.
        If Not (Me.img Is Nothing) Then
            e.Graphics.DrawImage(img, ClientRectangle)
        End If

        ControlPaint.DrawBorder3D(e.Graphics, ClientRectangle, Border3DStyle.Sunken)

        DrawEffect(e.Graphics, ClientRectangle, _RotateString, textBrush, MyBase.Font, False)
        DrawFps(e.Graphics)

        frames += 1
        pendingPaint = False
    End Sub

    Dim _RotateString As String = "Hello World"
    <DefaultValue("Hello World!")> _
    Public Property RotateString() As String
        Get
            Return _RotateString
        End Get
        Set(ByVal Value As String)
            _RotateString = Value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' 透明度を設定します
    ''' </summary>
    <TypeConverter(GetType(OpacityConverter))> _
    Public Property TextOpacity() As Double
        Get
            Return (txtOpacity / 255)
        End Get
        Set(ByVal Value As Double)
            ' 0.5 * 255 = 127.5, which CType rounds to the even value 128, so the getter then
            ' returns about 0.502.
            txtOpacity = CType((Value * 255), Integer)
            UpdateDefaultBrush()
        End Set
    End Property

    Public Property Image() As Image
        Get
            Return img
        End Get
        Set(ByVal Value As Image)
            img = Value
            If Not (img Is Nothing) Then
                ' The image is redrawn into a 32bpp premultiplied-ARGB copy, which is what OnPaint
                ' draws. Opaque is set because that image covers the whole client area, so no
                ' background erase is needed.
                Dim bmp As Bitmap = CType(Me.Image, Bitmap)
                Dim newBmp As New Bitmap(bmp.Width, bmp.Height, System.Drawing.Imaging.PixelFormat.Format32bppPArgb)
                Dim g As Graphics = Graphics.FromImage(newBmp)
                g.DrawImage(bmp, New Rectangle(0, 0, bmp.Width, bmp.Height))
                g.Dispose()
                Me.img = newBmp
                Me.SetStyle(ControlStyles.Opaque, True)
                Invalidate()
            End If
        End Set
    End Property

    <DefaultValue(False)> _
    Public Property DoubleBuffer() As Boolean
        Get
            Return GetStyle(ControlStyles.DoubleBuffer)
        End Get
        Set(ByVal Value As Boolean)
            SetStyle(ControlStyles.DoubleBuffer, Value)
            Me.UpdateStyles()
        End Set
    End Property

    ''' <summary>
    ''' Fills or only computes the text region. When computeOnly is set, the region is stored in
    ''' nextRegion and nothing is painted. Otherwise it is filled and kept as lastRegion.
    ''' AdvanceEffect builds the region with computeOnly set, and the following paint reuses it
    ''' because the bounds are unchanged, so each frame builds the path once.
    ''' </summary>
    Private Function DrawEffect(ByVal g As Graphics, ByVal bounds As Rectangle, ByVal txt As String, ByVal textBrush As Brush, ByVal f As Font, ByVal computeOnly As Boolean) As Region
        Dim buildRegion As Boolean = True
        ' Caching of textSize isn't really great, but it at least
        ' says something about the idea that code in OnPaint should
        ' be reasonably fast.
        textSize = g.MeasureString(txt, f, bounds.Width, fmt)
        lastText = txt
        lastFont = f

        If bounds.Equals(lastBounds) And (Not (nextRegion Is Nothing)) Then
            buildRegion = False
        End If
        lastBounds = bounds

        ' When computing the region that will be invalidated at the next
        ' paint, we actually need to recompute the region. Don't use
        ' the cache unless we are actually drawing.
        Dim reg As Region = Nothing
        If buildRegion Then
            Dim path As New Drawing2D.GraphicsPath
            ' The path's em size is the measured height of "W" in the control's font.
            Dim height As Single = g.MeasureString("W", f).Height
            path.AddString(txt, f.FontFamily, CType(f.Style, Integer), height, bounds, fmt)
            Dim tMatrix As New Drawing2D.Matrix
            ' For a 200x100 client area, the text turns by rotate degrees about (100, 50).
            tMatrix.RotateAt(rotate, New PointF(bounds.Width / 2, bounds.Height / 2))
            path.Transform(tMatrix)
            tMatrix.Dispose()
            reg = New Region(path)
            path.Dispose()
        Else
            reg = nextRegion
        End If

        If Not computeOnly Then
            g.FillRegion(textBrush, reg)
            lastRegion = reg
        Else
            nextRegion = reg
        End If
        DrawEffect = reg
    End Function

    Private Sub DrawFps(ByVal g As Graphics)
        If fpsBrush Is Nothing Then
            fpsBrush = New SolidBrush(Color.FromArgb(60, Color.Black))
        End If

        ' The box is 150x45, 5 pixels in from the right and bottom edges: for a 400x300 control it
        ' sits at (245, 250).
        fpsRect = New Rectangle(Me.Width - 155, Me.Height - 50, 150, 45)
        Dim fpsBounds As New RectangleF(Me.Width - 155, Me.Height - 50, 150, 45)
        g.FillRectangle(fpsBrush, fpsBounds)
        ControlPaint.DrawBorder3D(g, fpsRect, Border3DStyle.Raised)

        fpsBounds.Offset(2, 4)
        Dim fnt As New Font("Arial", 24, FontStyle.Bold)
        g.DrawString(fps, fnt, Brushes.Yellow, fpsBounds)
        fnt.Dispose()
    End Sub

    Private Sub DoInvalidate()
        ' Before any paint there is no region, and the whole control is invalidated.
        invalidRegion = AdvanceEffect()
        If Not (invalidRegion Is Nothing) Then
            Invalidate(invalidRegion)
        Else
            Invalidate()
        End If
    End Sub

    Private Function AdvanceEffect() As Region
        ' The angle steps 1 degree per tick, and after 360 it goes back to 0.
        If rotate < 360 Then
            rotate += 1
        Else
            rotate = 0
        End If
        ' Clearing the cache makes DrawEffect rebuild the region at the new angle.
        nextRegion = Nothing
        ' This is the region painted last frame together with the one the turned text will cover.
        ' It is Nothing before the first paint, and then DoInvalidate repaints everything.
        AdvanceEffect = lastRegion
        If Not (lastRegion Is Nothing) Then
            Dim g As Graphics = CreateGraphics()
            lastRegion.Union(DrawEffect(g, ClientRectangle, _RotateString, textBrush, MyBase.Font, True))
            g.Dispose()
        End If
    End Function

    Private Sub Timer1_Elapsed(ByVal sender As Object, ByVal e As System.Timers.ElapsedEventArgs) Handles Timer1.Elapsed
        ' Ticks that arrive before OnPaint has handled the last invalidation are dropped.
        If Not pendingPaint Then
            pendingPaint = True
            DoInvalidate()
        End If
    End Sub

    Private Sub Timer2_Elapsed(ByVal sender As Object, ByVal e As System.Timers.ElapsedEventArgs) Handles Timer2.Elapsed
        ' Shows the frames painted since the previous tick.
        fps = CType(frames, String) + " fps"
        Me.Invalidate(fpsRect)
        frames = 0
    End Sub

    Protected Overrides Sub OnVisibleChanged(ByVal e As System.EventArgs)
        MyBase.OnVisibleChanged(e)
    End Sub
    ''' <summary>
    ''' A new brush is made so the text takes the new ForeColor while keeping the current opacity.
    ''' </summary>
    Protected Overrides Sub OnForeColorChanged(ByVal e As System.EventArgs)
        MyBase.OnForeColorChanged(e)
        UpdateDefaultBrush()
        Invalidate()
    End Sub

    Protected Overrides Sub OnFontChanged(ByVal e As System.EventArgs)
        MyBase.OnFontChanged(e)
        Invalidate()
    End Sub

End Class
