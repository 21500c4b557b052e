''' <summary>
''' Hosts a TextSpin control, starts its timers once the form loads, and lets the check box switch
''' that control's double buffering on or off.
''' </summary>
Public Class Form1

    <STAThread()> Public Shared Sub Main()
        Application.Run(New Form1())
    End Sub

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化処理を追加します。

    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        TextSpin1.DoubleBuffer = CheckBox1.Checked
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextSpin1.Start()
    End Sub
End Class
