''' <summary>
''' Clicks each of OnErrorDemo's two buttons with the console output captured, then checks the text
''' that was written and which NumericLabel received a time. Both labels start at -1, so a value of
''' zero or more shows that the click wrote to that label, and a -1 left on the other label shows
''' that it did not.
''' </summary>
Public Class OnErrorDemoTests

    ' Each button reports all 20000 overflows on the console and its ms in its own label.
    <Theory>
    <InlineData("Button1", "NumericLabel1", "NumericLabel2")>
    <InlineData("Button2", "NumericLabel2", "NumericLabel1")>
    Sub ButtonWritesEveryOverflowAndShowsItsTime(ByVal button As String, ByVal ownLabel As String, ByVal otherLabel As String)
        Using form As New OnErrorDemo.Form1()
            form.Show()
            Find(Of NumericLabel)(form, ownLabel).Value = -1
            Find(Of NumericLabel)(form, otherLabel).Value = -1
            Dim console As New IO.StringWriter()
            Dim standardOut As IO.TextWriter = System.Console.Out
            ' Console output is captured into a StringWriter, and the Finally puts the saved
            ' writer back even if the click throws, so later code still writes to the real
            ' console.
            System.Console.SetOut(console)
            Try
                Click(form, button)
            Finally
                System.Console.SetOut(standardOut)
            End Try

            ' The expected text is the default OverflowException message repeated 20000 times with
            ' no separator, so one missed overflow or an added newline changes the string.
            Assert.Equal(String.Concat(Enumerable.Repeat(New OverflowException().Message, 20000)), console.ToString())
            Assert.True(Find(Of NumericLabel)(form, ownLabel).Value >= 0)
            Assert.Equal(-1, Find(Of NumericLabel)(form, otherLabel).Value)
        End Using
    End Sub

End Class
