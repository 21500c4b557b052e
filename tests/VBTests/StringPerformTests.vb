''' <summary>
''' Shows StringPerform's Form1 and checks the text its two build buttons produce, the time they
''' show in NumLabel, and that Button3 runs a full garbage collection.
''' </summary>
Public Class StringPerformTests

    ' Both buttons put U+9B5A to U+9CE4, fifty times over, into the text box.
    <Theory>
    <InlineData("Button1")>
    <InlineData("Button2")>
    Sub ButtonBuildsTheTextAndShowsItsTime(ByVal button As String)
        Dim expected As New Text.StringBuilder()
        For i As Integer = 1 To 50
            For c As Integer = &H9B5A To &H9CE4
                expected.Append(ChrW(c))
            Next
        Next
        Using form As New StringPerform.Form1()
            form.Show()
            ' -1 cannot be a time, so a value of zero or more after the click shows that the
            ' button wrote one.
            Find(Of NumericLabel)(form, "NumLabel").Value = -1
            Click(form, button)

            ' &H9CE4 - &H9B5A + 1 = 395 characters per pass, and 50 passes give 19750, so the
            ' range counts both of its ends.
            Assert.Equal(19750, expected.Length)
            Assert.Equal(expected.ToString(), Find(Of TextBox)(form, "TextBox1").Text)
            Assert.True(Find(Of NumericLabel)(form, "NumLabel").Value >= 0)
        End Using
    End Sub

    <Fact>
    Sub GCButtonRunsAFullCollection()
        Using form As New StringPerform.Form1()
            form.Show()
            ' The count for the oldest generation rises only with a full collection, so a larger
            ' count after the click shows that one ran.
            Dim before As Integer = GC.CollectionCount(GC.MaxGeneration)
            Click(form, "Button3")
            Assert.True(GC.CollectionCount(GC.MaxGeneration) > before)
        End Using
    End Sub

End Class
