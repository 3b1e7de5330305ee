''' <summary>
''' A timed click-counting game: pressing start zeroes the score and enables the click button and
''' Timer1, and each click adds one. Each tick lowers the countdown, and every sixth tick lowers the
''' progress bar by one. When the countdown hits zero, a score above the stored high score asks for
''' a name and saves it to score.dat, which is loaded once when the form opens.
''' </summary>
Public Class Form2

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を続行してください。

    End Sub

    Private Sub tp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tp.Click


    End Sub
    ''' <summary>
    ''' The four fields below mirror score.dat in order, so reading and writing keep the same
    ''' layout.
    ''' </summary>
    Dim shs As Integer
    Dim shn As String
    Dim ths As Integer
    Dim thn As String = ""
    Dim time As Integer
    Dim score As Integer
    Dim timep As Integer
    ''' <summary>
    ''' Runs on load and after each round; score itself is only zeroed in start_Click.
    ''' </summary>
    Sub reset()
        hn.Text = shn
        hs.Text = CStr(shs)
        clickhere.Enabled = False
        start.Enabled = True
        scores.Text = "0"
        tn.Text = "60"
        tp.Value = 10
    End Sub
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        yomikomi()
        reset()
    End Sub
    Sub yomikomi()
        ' If score.dat is missing, fields keep their defaults (0, Nothing) instead of raising an
        ' error.
        On Error Resume Next
        Dim fno As Integer = FreeFile()
        FileOpen(fno, "score.dat", OpenMode.Input, OpenAccess.Read)
        Input(fno, shs)
        Input(fno, shn)
        Input(fno, ths)
        Input(fno, thn)
        FileClose(fno)
    End Sub
    Sub kakidashi()
        On Error Resume Next
        Dim fno As Integer = FreeFile()
        FileOpen(fno, "score.dat", OpenMode.Output, OpenAccess.Write)
        Write(fno, shs, shn, ths, thn)
        FileClose(fno)
    End Sub

    Private Sub clickhere_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clickhere.Click
        score += 1
        scores.Text = CStr(score)
        ' Moving focus off clickhere means Enter triggers Button1's warning rather than an extra
        ' click.
        Button1.Focus()
    End Sub

    Private Sub start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles start.Click
        MsgBox("準備はよろしいですか？（[OK]を押すとすぐに始まります。）")
        time = 60
        ' 60 ticks / 6 gives 10 steps, taking tp from 10 to 0 as time reaches 0.
        timep = 6
        score = 0
        start.Enabled = False
        clickhere.Enabled = True
        Timer1.Enabled = True
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MsgBox("Enterキーは使用禁止となっております。")
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        time -= 1
        tn.Text = CStr(time)
        timep -= 1
        If timep = 0 Then
            timep = 6
            tp.Value -= 1
        End If
        If time = 0 Then
            Timer1.Enabled = False
            MsgBox("終了！")
            ' A tie does not replace the stored record.
            If score > shs Then
                shn = InputBox("ハイスコアです！お名前をどうぞ！", , "名無し")
                shs = score
                kakidashi()
            End If
            reset()
        End If
    End Sub

End Class
