' Runs a click-count time attack in which a lower score is a faster run. Start arms 500 clicks and
' enables Timer1, whose ticks add one to the score. Each click counts down and lowers cp by one
' every 50 clicks. At zero clicks the run ends, a better time is saved under a name, and the form
' resets. Load reads score.dat before reset shows the stored best.
Partial Public Class Form3

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    Private Sub cp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cp.Click

    End Sub

    ''' <summary>
    ''' shs and shn are only read and then written back, so saving a time record keeps them in the
    ''' file.
    ''' </summary>
    Private shs As Int32
    Private shn As String = ""
    Private ths As Int32
    Private thn As String
    'タイムアタックのメソッド
    '初期化
    Sub reset()
        hn.Text = thn
        hs.Text = ths
        clickhere.Enabled = False
        start.Enabled = True
        scores.Text = "0"
        cn.Text = "500"
        cp.Value = 10
    End Sub
    Private Sub Form3_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        yomikomi()
        reset()
    End Sub
    'データを読み込む
    Sub yomikomi()
        ' If score.dat is missing or short, the fields keep their defaults, so ths stays 0 and
        ' counts as no record.
        On Error Resume Next
        Dim Fn As Integer
        Fn = FreeFile()
        FileOpen(Fn, "score.dat", OpenMode.Input, OpenAccess.Read)

        Input(Fn, shs)
        Input(Fn, shn)
        Input(Fn, ths)
        Input(Fn, thn)

        FileClose(Fn)
    End Sub

    'データを書き込む
    Sub kakidashi()
        On Error Resume Next
        Dim Fn As Integer
        Fn = FreeFile()
        ' Output mode replaces the file, so all four values are rewritten in the order yomikomi
        ' reads them.
        FileOpen(Fn, "score.dat", OpenMode.Output, OpenAccess.Write)

        Write(Fn, shs, shn, ths, thn)

        FileClose(Fn)
    End Sub
    Private clicks As Int32
    Private score As Int32
    Private clicksp As Int32
    Private Sub clickhere_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clickhere.Click
        clicks -= 1
        cn.Text = clicks
        clicksp -= 1
        ' 500 clicks make 10 steps of 50, so cp falls from 10 to exactly 0 on the last click.
        If clicksp = 0 Then
            clicksp = 50
            cp.Value -= 1
        End If
        If clicks = 0 Then
            Timer1.Enabled = False
            MsgBox("終了！")
            ' A stored time of 0 means no record yet: no file, or one that Score Attack wrote first.
            If score < ths Or ths = 0 Then
                ths = score
                thn = InputBox("ハイスコアです！お名前をどうぞ！", , "名無し")
                kakidashi()
            End If
            reset()
        End If
        ' Focus leaves clickhere so that Enter cannot press it; Enter reaches Button1, which only
        ' shows a warning.
        Button1.Focus()
    End Sub
    Private Sub start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles start.Click
        MsgBox("準備はよろしいですか？（[OK]を押すとすぐに始まります。）")
        clicks = 500
        clicksp = 50
        score = 0
        start.Enabled = False
        clickhere.Enabled = True
        Timer1.Enabled = True
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MsgBox("Enterキーは使用禁止となっております。")
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The score counts ticks, so its unit of time depends on Timer1's interval.
        score += 1
        scores.Text = score
    End Sub
End Class
