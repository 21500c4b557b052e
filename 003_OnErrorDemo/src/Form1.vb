' A form that times two ways of handling the same runtime error: each button highlights itself,
' runs 20000 failing conversions through one error-handling style, shows the elapsed TickCount
' milliseconds in its NumericLabel, then restores its standard color. Main starts the form on an
' STA thread, and both loops write each error message to the console.
Option Explicit On 
Option Strict On

Imports System
Imports System.Windows.Forms


Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    <STAThread()> _
    Shared Sub Main()
        Application.Run(New Form1)
    End Sub

    Sub New()
        MyBase.New()

        'Windows フォーム デザイナ Win サポートに必要です。
        InitializeComponent()

    End Sub

#Region " On Error Demo Functions "

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Button1.FaceColor = GeniusHirai.ColorfulControls.OvalButton.FaceColorConstant.Emphasis1
        ' Repaint now so the highlight is visible before the loop blocks the UI thread.
        Me.Refresh()

        Dim startTime As Integer
        startTime = System.Environment.TickCount
        Me.OnErrorLoop(20000)
        ' Elapsed milliseconds: for example, a start of 5000 and an end of 5320 shows 320.
        NumericLabel1.Value = System.Environment.TickCount - startTime

        Button1.FaceColor = GeniusHirai.ColorfulControls.OvalButton.FaceColorConstant.Standard
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Button2.FaceColor = GeniusHirai.ColorfulControls.OvalButton.FaceColorConstant.Emphasis1
        Me.Refresh()

        Dim startTime As Integer
        startTime = Environment.TickCount
        Me.TryCatchLoop(20000)
        NumericLabel2.Value = System.Environment.TickCount - startTime

        Button2.FaceColor = GeniusHirai.ColorfulControls.OvalButton.FaceColorConstant.Standard
    End Sub

    ' Calculate once each time.
    Private Sub OnErrorLoop(ByVal loops As Integer)
        Dim i, j, k As Integer
        'Creating error!
        For i = 1 To loops
            On Error Resume Next
            ' k is never assigned, so it is 0; 100 / 0 gives Double infinity, which CInt cannot
            ' convert.
            j = CInt(100 / k)    ' Overflow error occurs
            If Err.Number <> 0 Then
                System.Console.Write(Err.Description)
            End If
            ' Turning handling off inside the loop means each pass pays for setting it up again.
            On Error GoTo 0
        Next i
    End Sub

    ' Calculate once each time, using try structured exception handling.
    Private Sub TryCatchLoop(ByVal loops As Integer)
        Dim i, j, k As Integer
        ' Creating error!
        For i = 1 To loops
            Try
                ' This is the same failing conversion as in OnErrorLoop, so both timings cover
                ' identical work.
                j = CInt(100 / k)  'Catching error!
            Catch e As System.Exception
                ' Console output is part of both timings, not only the error handling.
                System.Console.Write(e.Message)
            End Try
        Next

    End Sub

#End Region

End Class
