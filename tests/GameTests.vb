''' <summary>
''' Each test plays a game from the menu as a player would, over a prepared score.dat or none, then
''' checks the dialogs answered, the game window's labels and the records the menu shows. In these
''' tests a game that sets a new record answers two dialogs at its end, and one that keeps the old
''' record answers one.
''' </summary>
Public Class GameTests
    Inherits FormTest

    ''' <summary>
    ''' Button2 makes the menu reread score.dat, so these are the records the game just saved.
    ''' </summary>
    Private Shared Function RecordsAfterButton2(menu As Mainmenu) As String()
        menu.Button2.PerformClick()
        Return Records(menu)
    End Function

    ' Plays Score Attack from the menu with the given clicks; returns the dialogs at its end.
    Private Shared Function PlayScoreAttack(menu As Mainmenu, clicks As Integer, name As String) As Integer
        Dim game = OpenGame(Of Form2)(menu.scoreat)
        ' Starting opens exactly one dialog, answered with OK.
        Assert.Equal(1, Answer(AddressOf game.start.PerformClick))
        For i = 1 To clicks
            game.clickhere.PerformClick()
        Next
        ' The score label counts one per click, so 6 clicks show "6".
        Assert.Equal(CStr(clicks), game.scores.Text)
        ' 59 ticks leave the game running, so the 60th tick below is the one that ends it.
        Tick(game.Timer1, 59)
        Assert.True(game.clickhere.Enabled)
        Return Answer(Sub() Tick(game.Timer1, 1), name)
    End Function

    ' Plays Time Attack from the menu, its clock ticking the given times; returns the dialogs
    ' at its end.
    Private Shared Function PlayTimeAttack(menu As Mainmenu, ticks As Integer, name As String) As Integer
        Dim game = OpenGame(Of Form3)(menu.timeat)
        Answer(AddressOf game.start.PerformClick)
        Tick(game.Timer1, ticks)
        ' The counter starts at 500 and drops by one per click, so 499 clicks leave "1" and the
        ' click below ends the game; the ticks made before it are the time taken.
        For i = 1 To 499
            game.clickhere.PerformClick()
        Next
        Assert.Equal("1", game.cn.Text)
        Return Answer(AddressOf game.clickhere.PerformClick, name)
    End Function

    <Fact>
    Public Sub ScoreAttackKeepsAScoreAboveTheRecordAndResets()
        SaveScores("5,""Aki"",300,""Ben"",")
        Dim menu = ShowMenu()
        ' 6 beats the record 5, so two dialogs are answered and Taro is typed as the name.
        Assert.Equal(2, PlayScoreAttack(menu, 6, "Taro"))
        Dim game = Application.OpenForms.OfType(Of Form2)().Single()
        ' The game shows the new record, and its score and clock reset to 0 and 60.
        Assert.Equal({"Taro", "6", "0", "60"}, {game.hn.Text, game.hs.Text, game.scores.Text, game.tn.Text})
        Assert.True(game.start.Enabled)
        Assert.False(game.clickhere.Enabled)
        ' Only the score record changes; Ben's time stays.
        Assert.Equal({"Taro", "6", "Ben", "300"}, RecordsAfterButton2(menu))
    End Sub

    <Fact>
    Public Sub ScoreAttackTyingTheRecordKeepsIt()
        SaveScores("5,""Aki"",300,""Ben"",")
        Dim menu = ShowMenu()
        ' 5 only ties 5, so a single dialog is answered and Aki's record stays.
        Assert.Equal(1, PlayScoreAttack(menu, 5, "Taro"))
        Assert.Equal({"Aki", "5", "Ben", "300"}, RecordsAfterButton2(menu))
    End Sub

    <Fact>
    Public Sub ScoreAttackFirstGameWithNoScoreDatWritesEveryField()
        Assert.Equal(2, PlayScoreAttack(ShowMenu(), 6, "Taro"))
        ' With no file the time fields are written too, as 0 and an empty name.
        Assert.Equal("6,""Taro"",0,"""",", File.ReadAllText("score.dat"))
    End Sub

    <Fact>
    Public Sub TimeAttackFirstGameWithNoScoreDatKeepsItsTime()
        Dim menu = ShowMenu()
        Assert.Equal(2, PlayTimeAttack(menu, 7, "Taro"))
        Dim game = Application.OpenForms.OfType(Of Form3)().Single()
        ' 7 ticks make the time 7, and the counter resets to 500.
        Assert.Equal({"Taro", "7", "500"}, {game.hn.Text, game.hs.Text, game.cn.Text})
        ' The time 7 is saved where no record existed, while the score fields stay empty and 0.
        Assert.Equal({"", "0", "Taro", "7"}, RecordsAfterButton2(menu))
    End Sub

    <Fact>
    Public Sub TimeAttackTimeNotBelowTheRecordKeepsIt()
        SaveScores("5,""Aki"",7,""Ben"",")
        Dim menu = ShowMenu()
        ' A time equal to the record answers one dialog and keeps Ben's 7.
        Assert.Equal(1, PlayTimeAttack(menu, 7, "Taro"))
        Assert.Equal({"Aki", "5", "Ben", "7"}, RecordsAfterButton2(menu))
    End Sub

    ' After a click the focus is on the hidden Button1, so Enter presses it: it only warns, and
    ' the next click counts as the second.
    Private Shared Sub CheckEnterKeyGuard(start As Button, clickhere As Button, button1 As Button, counter As Label, second As String)
        Answer(AddressOf start.PerformClick)
        clickhere.PerformClick()
        ' Button1 holds the focus, so Enter would press it rather than clickhere.
        Assert.True(button1.Focused)
        Assert.Equal(1, Answer(AddressOf button1.PerformClick))
        clickhere.PerformClick()
        Assert.Equal(second, counter.Text)
    End Sub

    <Fact>
    Public Sub EnterKeyGuardOnlyWarnsInBothGames()
        Dim menu = ShowMenu()
        Dim score = OpenGame(Of Form2)(menu.scoreat)
        CheckEnterKeyGuard(score.start, score.clickhere, score.Button1, score.scores, "2")
        Dim time = OpenGame(Of Form3)(menu.timeat)
        ' Time Attack counts down from 500, so its second click shows 498 where Score Attack shows
        ' 2.
        CheckEnterKeyGuard(time.start, time.clickhere, time.Button1, time.cn, "498")
    End Sub
End Class
