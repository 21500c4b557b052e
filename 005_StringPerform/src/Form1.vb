' Times two ways of building the same long text. The first two buttons clear the box, repaint,
' append a fixed character range fifty times, then show the text and the elapsed milliseconds in
' NumLabel. One concatenates strings, the other uses a StringBuilder, and the third button forces
' garbage collection.
Option Strict On
Imports System.Text

Public Class Form1

    <System.STAThread()> Public Shared Sub Main()
        Application.Run(New Form1)
    End Sub

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        '初期化を InitializeComponent() 呼び出しの後で追加します。

    End Sub

    Private Sub Button1_Click( _
           ByVal sender As System.Object, _
           ByVal e As System.EventArgs) Handles Button1.Click
        TextBox1.Clear()
        ' Repaints now so the cleared box shows before the loop blocks the UI thread.
        Refresh()

        Dim s As String
        Dim t1 As Integer = Environment.TickCount
        For i As Integer = 1 To 50
            ' The range holds 395 code points, so 50 passes build 19,750 characters.
            For j As Integer = &H9B5A To &H9CE4
                ' s starts as Nothing, which concatenation treats as empty, and each &= copies the
                ' whole text so far.
                s &= Convert.ToChar(j)
            Next
        Next
        TextBox1.Text = s
        NumLabel.Value = Environment.TickCount - t1
    End Sub


    Private Sub Button2_Click( _
            ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles Button2.Click
        TextBox1.Clear()
        Refresh()

        Dim s As StringBuilder
        Dim t2 As Integer = Environment.TickCount
        s = New StringBuilder

        For i As Integer = 1 To 50
            For j As Integer = &H9B5A To &H9CE4
                ' Appends into a growing buffer instead of recopying the text.
                s.Append(Convert.ToChar(j))
            Next
        Next
        TextBox1.Text = s.ToString
        ' The time also covers assigning the text to the box.
        NumLabel.Value = Environment.TickCount - t2

    End Sub


    Private Sub Form1_Load( _
            ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub


    Private Sub Button3_Click( _
            ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles Button3.Click

        GC.Collect(GC.MaxGeneration)
    End Sub
End Class
