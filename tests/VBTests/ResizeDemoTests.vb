''' <summary>
''' Builds ResizeDemo's MainForm with Images as the current directory and checks where its 25
''' PictureBoxes sit under RichLabel1. Pictures returns them in the form's Controls order, and both
''' grid checks take that as row-major order: index i goes in row i \ 5, column i Mod 5.
''' AssertGridFits works out the expected bounds from the current client size, so it can be called
''' again after each resize.
''' </summary>
Public Class ResizeDemoTests

    Private Shared Function Pictures(ByVal form As Form) As PictureBox()
        Return form.Controls.OfType(Of PictureBox)().ToArray()
    End Function

    ' The 5x5 grid under the header that DrawPicture lays out for the form's current client size.
    Private Shared Sub AssertGridFits(ByVal form As Form)
        Dim header As Integer = Find(Of RichLabel)(form, "RichLabel1").Height
        ' Integer division drops the remainder: a client width of 643 gives cells 128 wide and
        ' leaves 3 pixels to the right of the grid.
        Dim cell As New Size(form.ClientSize.Width \ 5, (form.ClientSize.Height - header) \ 5)
        Dim pics As PictureBox() = Pictures(form)
        For i As Integer = 0 To 24
            ' For i = 7 this is column 2, row 1, so the box is expected at x = 2 * cell.Width and
            ' y = cell.Height + header.
            Assert.Equal(New Rectangle((i Mod 5) * cell.Width, (i \ 5) * cell.Height + header, cell.Width, cell.Height), pics(i).Bounds)
        Next
    End Sub

    <Fact>
    Sub StartShowsTheTwentyFivePicturesInAGridUnderTheHeader()
        UseImagesDirectory()
        Using form As New ResizeDemo.MainForm()
            Dim pics As PictureBox() = Pictures(form)
            Assert.Equal(25, pics.Length)
            Assert.All(pics, Sub(p) Assert.Equal(New Size(64, 48), p.Image.Size))
            ' This runs before Show, so the grid must already be laid out when the form is
            ' constructed.
            AssertGridFits(form)
            form.Show()
            Dim header As Integer = Find(Of RichLabel)(form, "RichLabel1").Bottom
            For i As Integer = 0 To 24
                Assert.Equal(pics(i Mod 5).Left, pics(i).Left)
                Assert.Equal(pics(5 * (i \ 5)).Top, pics(i).Top)
            Next
            ' The header's Bottom equals the first row's Top only while RichLabel1 sits at the top
            ' of the client area.
            Assert.Equal(header, pics(0).Top)
            Assert.True(pics(1).Left > pics(0).Left AndAlso pics(5).Top > pics(0).Top)
        End Using
    End Sub

    ' With SuspendLayout unchecked, each Resize lays the grid out; checked, it waits for
    ' Application.Idle.
    <Fact>
    Sub ResizeLaysOutAtOnceUnlessSuspendLayoutIsChecked()
        UseImagesDirectory()
        Using form As New ResizeDemo.MainForm()
            form.Show()
            form.Width += 40
            ' No messages are pumped before this check, so the grid must have been laid out during
            ' the Resize itself.
            AssertGridFits(form)

            Find(Of BigCheckBox)(form, "CheckBox1").Checked = True
            Dim before As Rectangle = Pictures(form)(24).Bounds
            form.Width += 60
            form.Height += 30
            ' Two size changes leave the last box where it was, until Pump raises
            ' Application.Idle.
            Assert.Equal(before, Pictures(form)(24).Bounds)
            Pump(100)
            AssertGridFits(form)
        End Using
    End Sub

    <Fact>
    Sub AutoWidensTheWindowToTheScreenAndShowsTheTime()
        UseImagesDirectory()
        Using form As New ResizeDemo.MainForm()
            form.Show()
            Find(Of NumericLabel)(form, "NumericLabel1").Value = -1
            Click(form, "Button1")
            ' The form must end up wider than the primary screen's working area, not just as wide
            ' as it.
            Assert.True(form.Width > Screen.PrimaryScreen.WorkingArea.Width)
            Assert.True(Find(Of NumericLabel)(form, "NumericLabel1").Value >= 0)
            AssertGridFits(form)
        End Using
    End Sub

End Class
