''' <summary>
''' Shows RotateText's Form1 and checks its TextSpin control by comparing snapshots taken with
''' DrawToBitmap, and by reading two of its private Region fields through reflection. Differs
''' compares pixel by pixel inside a rectangle whose Right and Bottom are exclusive, and it stops at
''' the first difference. The second test only toggles CheckBox1 and reads DoubleBuffer back.
''' </summary>
Public Class RotateTextTests

    Private Shared Function Snapshot(ByVal control As Control) As Bitmap
        Dim picture As New Bitmap(control.Width, control.Height)
        control.DrawToBitmap(picture, New Rectangle(Point.Empty, control.Size))
        Return picture
    End Function

    Private Shared Function Differs(ByVal a As Bitmap, ByVal b As Bitmap, ByVal area As Rectangle) As Boolean
        For x As Integer = area.Left To area.Right - 1
            For y As Integer = area.Top To area.Bottom - 1
                If a.GetPixel(x, y) <> b.GetPixel(x, y) Then Return True
            Next
        Next
        Return False
    End Function

    ' The text turns over the picture, and the fps box shows the frames of each second.
    <Fact>
    Sub TextTurnsAndTheFramesPerSecondAreShown()
        Using form As New RotateText.Form1()
            form.Show()
            Dim spin As RotateText.TextSpin = Find(Of RotateText.TextSpin)(form, "TextSpin1")
            Assert.NotNull(spin.Image)
            ' Pump runs the message loop and Idle, so whatever the control draws from messages or
            ' Idle happens between the two snapshots.
            Pump(200)
            Dim early As Bitmap = Snapshot(spin)
            Pump(1200)
            Dim late As Bitmap = Snapshot(spin)
            ' The fps box is 150 by 45 pixels and sits 5 pixels in from the bottom right corner:
            ' on a 400 by 300 control it covers x 245 to 394 and y 250 to 294.
            Dim fpsBox As New Rectangle(spin.Width - 155, spin.Height - 50, 150, 45)
            Assert.True(Differs(early, late, fpsBox))
            ' This area is everything above the fps box, so a difference here comes from the
            ' turned text, not from the counter.
            Assert.True(Differs(early, late, New Rectangle(0, 0, spin.Width, fpsBox.Top)))
            ' Each frame repaints where the text was and where it has turned to.
            spin.Stop()
            ' Pumping after Stop lets queued paints finish, so both fields hold settled values.
            Pump(200)
            Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
            ' Clone keeps Exclude from changing the control's own lastRegion; what remains is
            ' empty only if all of lastRegion lies inside invalidRegion.
            Dim uncovered As Region = CType(GetType(RotateText.TextSpin).GetField("lastRegion", flags).GetValue(spin), Region).Clone()
            uncovered.Exclude(CType(GetType(RotateText.TextSpin).GetField("invalidRegion", flags).GetValue(spin), Region))
            ' Region.IsEmpty needs a Graphics for its coordinate space.
            Using g As Graphics = spin.CreateGraphics()
                Assert.True(uncovered.IsEmpty(g))
            End Using
        End Using
    End Sub

    <Fact>
    Sub CheckBoxSwitchesDoubleBuffering()
        Using form As New RotateText.Form1()
            form.Show()
            Dim spin As RotateText.TextSpin = Find(Of RotateText.TextSpin)(form, "TextSpin1")
            Find(Of BigCheckBox)(form, "CheckBox1").Checked = True
            Assert.True(spin.DoubleBuffer)
            Find(Of BigCheckBox)(form, "CheckBox1").Checked = False
            Assert.False(spin.DoubleBuffer)
        End Using
    End Sub

End Class
