Imports System.Threading

Public Class MainForm

#Region " 以下に表示するピクチャーボックスは25枚ある "
    ''' <summary>
    ''' Twenty-five boxes form a 5-by-5 grid, where index i sits in column i Mod 5 and row i \ 5.
    ''' </summary>
    Dim pic(24) As PictureBox

    'この値がTrueなっているときは、Resizeイベントが生じても、以後のResizeイベントは無視しなさい！
    Dim isDrawing As Boolean = False
#End Region

    <STAThread()> Shared Sub Main()
        Application.Run(New MainForm())
    End Sub

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()


        For i As Integer = 0 To 24
            pic(i) = New PictureBox
            pic(i).SizeMode = PictureBoxSizeMode.StretchImage
            pic(i).BorderStyle = BorderStyle.FixedSingle
            ' The format pads to two digits, so i = 0 loads 01.jpg and i = 24 loads 25.jpg,
            ' resolved against the current directory.
            pic(i).Image = Image.FromFile(String.Format("{0:00}.jpg", i + 1))
        Next

        Controls.AddRange(pic)

        DrawPicture()
    End Sub

    Private Sub MainForm_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' When checked, the first Resize suspends layout and defers a single redraw to the next
        ' idle, and isDrawing drops every Resize that arrives before then.
        If CheckBox1.Checked Then
            If isDrawing Then
                Return
            Else
                isDrawing = True
                Me.SuspendLayout()
                AddHandler Application.Idle, AddressOf App_Idle
            End If
        Else
            DrawPicture()
        End If
    End Sub

    Private Sub App_Idle(ByVal sender As Object, ByVal e As EventArgs)
        ' The handler is removed first so the redraw runs once, not on every idle.
        RemoveHandler Application.Idle, AddressOf App_Idle

        DrawPicture()

        Me.ResumeLayout()

        isDrawing = False
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Environment.TickCount is in milliseconds, so the value shown at the end is the elapsed
        ' time in milliseconds.
        Dim startTime As Integer = Environment.TickCount

        If CheckBox1.Checked Then Me.SuspendLayout()

        Me.Width = Screen.PrimaryScreen.WorkingArea.Width \ 2
        Me.Left = (Screen.PrimaryScreen.WorkingArea.Width - Me.Width) \ 2

        Const demoInterval As Integer = 24
        ' The form grows by 24 pixels per step, staying centred, and Refresh forces a repaint each
        ' time so the timing includes drawing.
        While Me.Width <= Screen.PrimaryScreen.WorkingArea.Width
            Me.Width += demoInterval
            Me.Left = (Screen.PrimaryScreen.WorkingArea.Width - Me.Width) \ 2
            Me.Refresh()
        End While

        If CheckBox1.Checked Then Me.ResumeLayout()

        NumericLabel1.Value = Environment.TickCount - startTime

    End Sub

    Private Sub DrawPicture()
        With Me.ClientSize
            ' For example, a 500x420 client area with a 20-pixel label gives cells of 100x80.
            Dim picSize As New Size(.Width \ 5, (.Height - RichLabel1.Height) \ 5)
            Try
                For i As Integer = 24 To 0 Step -1
                    pic(i).Location = New Point((i Mod 5) * picSize.Width, (i \ 5) * picSize.Height + RichLabel1.Height)
                    pic(i).Size = picSize

                    Invalidate()
                Next
            Catch ex As Exception
            End Try
        End With
        ' This 150 ms pause runs after every layout, including each non-deferred resize.
        Threading.Thread.Sleep(150)
    End Sub
End Class
