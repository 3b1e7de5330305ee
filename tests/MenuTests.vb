''' <summary>
''' The menu shows score.dat's score, name, time and name; these tests cover the file read at
''' opening, a reread by Button2, no file, and the game buttons.
''' </summary>
Public Class MenuTests
    Inherits FormTest

    <Fact>
    Public Sub ShowsTheRecordsOfScoreDat()
        SaveScores("12,""Aki"",3456,""Ben"",")
        Assert.Equal({"Aki", "12", "Ben", "3456"}, Records(ShowMenu()))
    End Sub

    <Fact>
    Public Sub Button2ShowsTheRecordsAfterScoreDatChanges()
        SaveScores("12,""Aki"",3456,""Ben"",")
        Dim menu = ShowMenu()
        ' The file changes after the menu opened, so these records show only once Button2 rereads
        ' it.
        SaveScores("40,""Cho"",2000,""Dan"",")
        menu.Button2.PerformClick()
        Assert.Equal({"Cho", "40", "Dan", "2000"}, Records(menu))
    End Sub

    <Fact>
    Public Sub OpensWithoutScoreDat()
        ' Without the file the names are empty and both records 0.
        Assert.Equal({"", "0", "", "0"}, Records(ShowMenu()))
    End Sub

    <Fact>
    Public Sub ScoreatAndTimeatOpenTheirGames()
        Dim menu = ShowMenu()
        Assert.Equal("Score Attack!", OpenGame(Of Form2)(menu.scoreat).Text)
        Assert.Equal("Time Attack!", OpenGame(Of Form3)(menu.timeat).Text)
    End Sub
End Class
