' Finds the designer's controls by name, as the forms keep them Friend.
Module FormHelper

    Function Find(Of T As Control)(ByVal form As Form, ByVal name As String) As T
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    Sub Click(ByVal form As Form, ByVal buttonName As String)
        Find(Of OvalButton)(form, buttonName).PerformClick()
    End Sub

    ' 001 reads its pictures from the current directory, 008 from ../Images: Images/ serves both.
    Sub UseImagesDirectory()
        Environment.CurrentDirectory = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../../Images")
    End Sub

    ' Runs the message loop for the given time, as Application.Run would: messages, then Idle.
    Sub Pump(ByVal milliseconds As Integer)
        Dim watch As Diagnostics.Stopwatch = Diagnostics.Stopwatch.StartNew()
        Do
            Application.DoEvents()
            Application.RaiseIdle(EventArgs.Empty)
            Threading.Thread.Sleep(10)
        Loop While watch.ElapsedMilliseconds < milliseconds
    End Sub

End Module
