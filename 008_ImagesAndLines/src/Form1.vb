' Loads 25 JPEG images when the form opens, then uses two button handlers to time repeated drawing
' onto PictureBox1 and show the elapsed milliseconds in NumericLabel1. Button1 draws a 40-pixel
' grid with either pens or thin filled rectangles. Button2 draws every loaded image, so it relies
' on Form1_Load having filled iArr first.
Option Strict On
Option Explicit On 

Public Class Form1

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Upper bound 24 gives 25 slots (0–24), which both the Load loop and Button2's loop rely on.
    ''' </summary>
    Private iArr(24) As Image

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        For i = 1 To iArr.Length
            ' For example, i = 1 loads "01.jpg" into slot 0, and i = 25 loads "25.jpg". The path
            ' is relative to the current directory, and a missing file throws.
            iArr(i - 1) = Image.FromFile("../Images/" + i.ToString("00") + ".jpg")
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim startTick As Integer
        ' startTick is still 0 here, so the subtraction leaves the raw TickCount.
        startTick = System.Environment.TickCount - startTick ' 関数開始時点での値を代入しておく
        Dim fillRectangles As Boolean = CheckBox1.Checked
        Dim solidBrush1 As New SolidBrush(Color.White)
        Dim pen1 As New Pen(Color.White)
        pen1.Width = 2
        pen1.EndCap = System.Drawing.Drawing2D.LineCap.Flat
        pen1.StartCap = System.Drawing.Drawing2D.LineCap.Flat
        Dim g As Graphics = PictureBox1.CreateGraphics
        Dim x As Integer
        Dim y As Integer
        Dim i As Integer
        For i = 1 To Convert.ToInt32(NumericUpDown1.Value)
            g.Clear(PictureBox1.BackColor)
            ' Step 40 includes 0 and any multiple equal to the width, so a width of 200 gives six
            ' columns.
            For x = 0 To PictureBox1.Width Step 40
                For y = 0 To PictureBox1.Height Step 40
                    If fillRectangles Then
                        ' A 2-pixel-wide rectangle offset by 1 stands in for the 2-pixel pen line.
                        g.FillRectangle(solidBrush1, x - 1, y - 1 _
                            , 2, PictureBox1.Height)
                        g.FillRectangle(solidBrush1, -1, y - 1 _
                            , Me.Width, 2)
                    Else
                        g.DrawLine(pen1, x, y, x, PictureBox1.Height)
                        g.DrawLine(pen1, x, y, PictureBox1.Width, y)
                    End If
                Next
            Next
        Next
        solidBrush1.Dispose()
        pen1.Dispose()
        g.Dispose()
        NumericLabel1.Value = System.Environment.TickCount - startTick
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim startTick As Integer
        startTick = System.Environment.TickCount - startTick ' 関数開始時点での値を代入しておく
        Dim pixelSize As Boolean = CheckBox2.Checked
        Dim g As Graphics = PictureBox1.CreateGraphics
        Dim i As Integer
        Dim idx As Integer
        For i = 1 To Convert.ToInt32(NumericUpDown1.Value)
            g.Clear(PictureBox1.BackColor)
            For idx = 0 To 24
                If pixelSize Then
                    ' Giving the size explicitly draws the image at its pixel dimensions, rather
                    ' than scaling by its resolution.
                    g.DrawImage(iArr(idx), 0, 0, iArr(idx).Width, iArr(idx).Height)
                Else
                    g.DrawImage(iArr(idx), 0, 0)
                End If
            Next
        Next
        g.Dispose()
        NumericLabel1.Value = System.Environment.TickCount - startTick
    End Sub
End Class
