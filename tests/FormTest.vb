<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each test starts in an emptied folder, which the program takes as the one holding score.dat,
' and closes the forms it opened.
Public MustInherit Class FormTest
    Implements IDisposable

    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "Click2.Tests")

    Protected Sub New()
        If Directory.Exists(folder) Then Directory.Delete(folder, True)
        Directory.CreateDirectory(folder)
        Directory.SetCurrentDirectory(folder)
    End Sub

    Protected Shared Sub SaveScores(text As String)
        File.WriteAllText("score.dat", text)
    End Sub

    Protected Shared Function ShowMenu() As Mainmenu
        Dim menu As New Mainmenu
        menu.Show()
        Return menu
    End Function

    ' The names and records that the menu shows.
    Protected Shared Function Records(menu As Mainmenu) As String()
        Return {menu.score_n.Text, menu.score_s.Text, menu.time_n.Text, menu.time_s.Text}
    End Function

    ' Clicks a menu button and returns the game window it opened.
    Protected Shared Function OpenGame(Of T As Form)(button As Button) As T
        button.PerformClick()
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    ' Runs act, answering each MsgBox and InputBox it opens with OK, typing name into an
    ' InputBox; returns how many were answered.
    Protected Shared Function Answer(act As Action, Optional name As String = "") As Integer
        Dim answered As Integer = 0
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                        For Each box In dialog.Controls.OfType(Of TextBox)()
                            box.Text = name
                        Next
                        dialog.DialogResult = DialogResult.OK
                        answered += 1
                    Next
                End Sub
            timer.Start()
            act()
        End Using
        Return answered
    End Function

    ' Raises Timer1's Tick at once, as many times as given.
    Protected Shared Sub Tick(timer As Timer, times As Integer)
        Dim onTick = GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For i = 1 To times
            onTick.Invoke(timer, {EventArgs.Empty})
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
    End Sub
End Class
