Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents RichLabel1 As GeniusHirai.ColorfulControls.RichLabel
    Friend WithEvents NumericLabel1 As GeniusHirai.ColorfulControls.NumericLabel
    Friend WithEvents CheckBox1 As GeniusHirai.ColorfulControls.BigCheckBox
    'この変数はデザイナオートメーション機能に要求されます。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Button1 As GeniusHirai.ColorfulControls.OvalButton

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.RichLabel1 = New GeniusHirai.ColorfulControls.RichLabel
        Me.NumericLabel1 = New GeniusHirai.ColorfulControls.NumericLabel
        Me.CheckBox1 = New GeniusHirai.ColorfulControls.BigCheckBox
        Me.Button1 = New GeniusHirai.ColorfulControls.OvalButton
        Me.SuspendLayout()
        '
        'RichLabel1
        '
        Me.RichLabel1.BackColor = Color.FromArgb(192, 192, 255)
        Me.RichLabel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichLabel1.Font = New System.Drawing.Font("MS UI Gothic", 27.75!, FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RichLabel1.Location = New System.Drawing.Point(0, 0)
        Me.RichLabel1.Name = "RichLabel1"
        Me.RichLabel1.Size = New System.Drawing.Size(728, 120)
        Me.RichLabel1.TabIndex = 0
        Me.RichLabel1.Text = "Resize Demo"
        '
        'NumericLabel1
        '
        Me.NumericLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericLabel1.BackColor = System.Drawing.Color.Black
        Me.NumericLabel1.ForeColor = System.Drawing.Color.Yellow
        Me.NumericLabel1.Location = New System.Drawing.Point(544, 8)
        Me.NumericLabel1.Name = "NumericLabel1"
        Me.NumericLabel1.Size = New System.Drawing.Size(172, 63)
        Me.NumericLabel1.TabIndex = 1
        Me.NumericLabel1.Text = "NumericLabel1"
        Me.NumericLabel1.UpperPoint = 5
        Me.NumericLabel1.ZoomMode = GeniusHirai.ColorfulControls.NumericLabel.ZoomModes.Zoomed
        '
        'CheckBox1
        '
        Me.CheckBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox1.Font = New System.Drawing.Font("MS UI Gothic", 24.0!, FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(464, 72)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(256, 40)
        Me.CheckBox1.TabIndex = 2
        Me.CheckBox1.Text = "SuspendLayout"
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.FaceColor = GeniusHirai.ColorfulControls.OvalButton.FaceColorConstant.Transparent
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.Location = New System.Drawing.Point(368, 32)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 80)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "AUTO"
        '
        'MainForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.Color.FromArgb(192, 192, 255)
        Me.ClientSize = New System.Drawing.Size(728, 486)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.NumericLabel1)
        Me.Controls.Add(Me.RichLabel1)
        Me.Name = "MainForm"
        Me.Text = "リサイズのパフォーマンス"
        Me.ResumeLayout(False)

    End Sub

End Class
