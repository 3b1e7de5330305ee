' Shows the main menu, which reads a score record and a time record from score.dat and puts them
' into four labels, both when it loads and when Button2 is clicked. Other buttons open Form2 or
' Form3 as separate windows, or end the program.
Option Strict Off
Option Explicit On 

Partial Public Class Mainmenu
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        '初期化を InitializeComponent() 呼び出しの後で追加します。

    End Sub

    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(New Mainmenu())
    End Sub

    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Public Sub yomikomi()
        ' Errors are ignored, so if score.dat is missing or too short, the affected fields keep
        ' their earlier values (0 or Nothing on the first read) and nothing fails.
        On Error Resume Next
        Dim filenum As Integer = FreeFile()
        FileOpen(filenum, "score.dat", OpenMode.Input, OpenAccess.Read)
        ' score.dat must hold its values in this order: shs, shn, ths, thn.
        Input(filenum, shs)
        Input(filenum, shn)
        Input(filenum, ths)
        Input(filenum, thn)
        FileClose(filenum)

    End Sub
    Dim shs As Integer
    Dim shn As String
    Dim ths As Integer
    Dim thn As String
    Private Sub scoreat_Click(sender As System.Object, e As System.EventArgs) Handles scoreat.Click
        Dim Form2 As New Form2
        Form2.Visible = True
    End Sub

    Private Sub Mainmenu_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        yomikomi()

        score_n.Text = shn
        ' Option Strict Off lets the Integer fields be converted to label text without an explicit
        ' conversion.
        score_s.Text = shs
        time_n.Text = thn
        time_s.Text = ths
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        End
    End Sub

    Private Sub timeat_Click(sender As System.Object, e As System.EventArgs) Handles timeat.Click
        Dim Form3 As New Form3
        Form3.Visible = True
    End Sub

    Private Sub RichTextBox2_TextChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Reads score.dat again and refreshes the labels, the same way the load handler does.
        yomikomi()

        score_n.Text = shn
        score_s.Text = shs
        time_n.Text = thn
        time_s.Text = ths
    End Sub
End Class
