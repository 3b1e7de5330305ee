Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form がコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents clickhere As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents scores As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents start As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents hs As System.Windows.Forms.Label
    Friend WithEvents tp As System.Windows.Forms.ProgressBar
    Friend WithEvents hn As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents tn As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.scores = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.tp = New System.Windows.Forms.ProgressBar
        Me.tn = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.hn = New System.Windows.Forms.Label
        Me.hs = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.start = New System.Windows.Forms.Button
        Me.clickhere = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label2, Me.scores})
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(272, 40)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "スコア"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(248, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(17, 12)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "回"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'scores
        '
        Me.scores.Location = New System.Drawing.Point(8, 16)
        Me.scores.Name = "scores"
        Me.scores.Size = New System.Drawing.Size(240, 16)
        Me.scores.TabIndex = 5
        Me.scores.Text = "Label1"
        Me.scores.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.tp, Me.tn})
        Me.GroupBox2.Location = New System.Drawing.Point(8, 56)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(120, 56)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "残り時間"
        '
        'tp
        '
        Me.tp.Location = New System.Drawing.Point(8, 32)
        Me.tp.Maximum = 10
        Me.tp.Name = "tp"
        Me.tp.Size = New System.Drawing.Size(104, 16)
        Me.tp.Step = 1
        Me.tp.TabIndex = 0
        Me.tp.Value = 10
        '
        'tn
        '
        Me.tn.Location = New System.Drawing.Point(48, 16)
        Me.tn.Name = "tn"
        Me.tn.Size = New System.Drawing.Size(24, 16)
        Me.tn.TabIndex = 0
        Me.tn.Text = "60"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.AddRange(New System.Windows.Forms.Control() {Me.hn, Me.hs, Me.Label3, Me.Label4})
        Me.GroupBox3.Location = New System.Drawing.Point(136, 56)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(144, 56)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "ハイスコア"
        '
        'hn
        '
        Me.hn.Location = New System.Drawing.Point(14, 12)
        Me.hn.Name = "hn"
        Me.hn.Size = New System.Drawing.Size(96, 15)
        Me.hn.TabIndex = 9
        Me.hn.Text = "名前"
        Me.hn.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'hs
        '
        Me.hs.Location = New System.Drawing.Point(14, 30)
        Me.hs.Name = "hs"
        Me.hs.Size = New System.Drawing.Size(96, 15)
        Me.hs.TabIndex = 11
        Me.hs.Text = "得点"
        Me.hs.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(108, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(23, 12)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "さん"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(111, 33)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(17, 12)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "回"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'start
        '
        Me.start.Location = New System.Drawing.Point(8, 120)
        Me.start.Name = "start"
        Me.start.Size = New System.Drawing.Size(272, 24)
        Me.start.TabIndex = 3
        Me.start.Text = "開始！"
        '
        'clickhere
        '
        Me.clickhere.Location = New System.Drawing.Point(8, 152)
        Me.clickhere.Name = "clickhere"
        Me.clickhere.Size = New System.Drawing.Size(272, 200)
        Me.clickhere.TabIndex = 4
        Me.clickhere.Text = "この辺をクリック連打！"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(304, 120)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(56, 24)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Button1"
        '
        'Form2
        '
        Me.AcceptButton = Me.start
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(286, 357)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button1, Me.clickhere, Me.start, Me.GroupBox3, Me.GroupBox2, Me.GroupBox1})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "Form2"
        Me.Text = "Score Attack!"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
