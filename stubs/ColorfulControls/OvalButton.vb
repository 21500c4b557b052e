' A small working replacement for the GeniusHirai.ColorfulControls control library: a button drawn
' as an oval in its FaceColor, with its Text in the middle.
Public Class OvalButton
    Inherits Button

    Public Enum FaceColorConstant
        Standard
        Emphasis1
        Transparent
        FreshGreen
        ClearRed
        Spring
        Blue
        DarkGray
    End Enum

    Private _FaceColor As FaceColorConstant = FaceColorConstant.Standard

    Public Property FaceColor() As FaceColorConstant
        Get
            Return _FaceColor
        End Get
        Set(ByVal Value As FaceColorConstant)
            _FaceColor = Value
            Invalidate()
        End Set
    End Property

    Private Function FaceToColor() As Color
        Select Case _FaceColor
            Case FaceColorConstant.Emphasis1 : Return Color.OrangeRed
            Case FaceColorConstant.Transparent : Return Color.Transparent
            Case FaceColorConstant.FreshGreen : Return Color.LimeGreen
            Case FaceColorConstant.ClearRed : Return Color.Red
            Case FaceColorConstant.Spring : Return Color.SpringGreen
            Case FaceColorConstant.Blue : Return Color.RoyalBlue
            Case FaceColorConstant.DarkGray : Return Color.DarkGray
            Case Else : Return Color.SteelBlue
        End Select
    End Function

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim g As Graphics = e.Graphics
        g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        g.Clear(If(Parent Is Nothing, BackColor, Parent.BackColor))
        Dim oval As New Rectangle(1, 1, Width - 3, Height - 3)
        Using face As New SolidBrush(FaceToColor()), rim As New Pen(ForeColor), text As New SolidBrush(ForeColor)
            g.FillEllipse(face, oval)
            g.DrawEllipse(rim, oval)
            Using fmt As New StringFormat()
                fmt.Alignment = StringAlignment.Center
                fmt.LineAlignment = StringAlignment.Center
                g.DrawString(Me.Text, Font, text, ClientRectangle, fmt)
            End Using
        End Using
    End Sub
End Class
