Public Class ImagesAndLinesTests

    ' The form draws through CreateGraphics, so what it drew is read back from the screen.
    Private Shared Function ClickAndCapture(ByVal button As String, ByVal checkBox As String, ByVal checked As Boolean) As Bitmap
        UseImagesDirectory()
        Using form As New ImagesAndLines.Form1()
            form.Show()
            Pump(100)
            Find(Of BigCheckBox)(form, checkBox).Checked = checked
            Find(Of NumericLabel)(form, "NumericLabel1").Value = -1
            Click(form, button)
            Assert.True(Find(Of NumericLabel)(form, "NumericLabel1").Value >= 0)

            Dim box As PictureBox = Find(Of PictureBox)(form, "PictureBox1")
            Dim shot As New Bitmap(box.ClientSize.Width, box.ClientSize.Height)
            Using g As Graphics = Graphics.FromImage(shot)
                g.CopyFromScreen(box.PointToScreen(Point.Empty), Point.Empty, shot.Size)
            End Using
            Return shot
        End Using
    End Function

    Private Shared Function IsWhite(ByVal shot As Bitmap, ByVal x As Integer, ByVal y As Integer) As Boolean
        Return shot.GetPixel(x, y).ToArgb() = Color.White.ToArgb()
    End Function

    ' DrawLine, or FillRectangle when CheckBox1 is checked, draws white lines every 40 pixels.
    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Sub LinesDrawTheGrid(ByVal fillRectangle As Boolean)
        Dim shot As Bitmap = ClickAndCapture("Button1", "CheckBox1", fillRectangle)
        For Each line As Integer In {40, 80, 120}
            Assert.True(IsWhite(shot, line - 1, 20) OrElse IsWhite(shot, line, 20))
            Assert.True(IsWhite(shot, 20, line - 1) OrElse IsWhite(shot, 20, line))
        Next
        Assert.False(IsWhite(shot, 20, 20))
        Assert.False(IsWhite(shot, 60, 100))
    End Sub

    ' The pictures from ../Images are drawn at the top left, scaled or, checked, at pixel size.
    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Sub ImagesDrawThePictures(ByVal pixelSize As Boolean)
        Dim shot As Bitmap = ClickAndCapture("Button2", "CheckBox2", pixelSize)
        Assert.True(IsWhite(shot, 0, 0))
        Assert.True(IsWhite(shot, 63, 47))
        Assert.False(IsWhite(shot, 200, 150))
    End Sub

End Class
