''' <summary>
''' Drives the Game1 guessing game through its default form instances, clicking buttons with
''' PerformClick and reading controls directly. Each test gets fresh forms from StartGame, then
''' plays rounds with bNNumber, bSubmit and bTmtn, or changes the range through Form2's bSave.
''' AssertRoundOver checks the shared end-of-round state. Drawn numbers are read from
''' Dialog1.lNumber after bTmtn.
''' </summary>
Public Class GameTests
    ' Mono aborts at exit when xunit's runner starts the first thread timer as the process ends, so start one here.
    Shared Sub New()
        Threading.Tasks.Task.Delay(1).Wait()
    End Sub

    ' Fresh default instances, as the program's My.Forms hands them out, with Form1 shown as at start.
    Private Function StartGame() As Game1.Form1
        ' Clearing each default instance makes the next My.Forms read build a new form, so bounds
        ' and control state from earlier tests do not carry over.
        Game1.My.MyProject.Forms.Form1 = Nothing
        Game1.My.MyProject.Forms.Form2 = Nothing
        Game1.My.MyProject.Forms.Dialog1 = Nothing
        Dim game = Game1.My.MyProject.Forms.Form1
        game.Show()
        Return game
    End Function

    Private Sub AssertRoundOver(game As Game1.Form1)
        Assert.True(game.lMadeIt.Visible)
        Assert.False(game.nudMain.Enabled)
        Assert.False(game.bSubmit.Enabled)
        Assert.False(game.bTmtn.Enabled)
    End Sub

    <Fact>
    Public Sub RoundAnswersHigherOrLowerUntilTheNumberIsGuessed()
        Dim game = StartGame()
        game.bNNumber.PerformClick()
        Assert.True(game.nudMain.Enabled And game.bSubmit.Enabled And game.bTmtn.Enabled)
        Dim low = game.lowerbound, high = game.upperbound
        Dim answers As New Dictionary(Of Integer, String)
        Do
            ' Bisects the remaining range: with bounds 1 and 100 the first guess is 50, and
            ' "Higher!" moves low to 51, so the next guess is 75.
            Dim guess = (low + high) \ 2
            game.nudMain.Value = guess
            game.bSubmit.PerformClick()
            ' A correct guess exits before it is recorded, so answers holds only wrong guesses and
            ' nudMain still holds the number.
            If game.lMadeIt.Visible Then Exit Do
            answers(guess) = game.lHint.Text
            If game.lHint.Text = "Higher!" Then low = guess + 1 Else high = guess - 1
            ' A hint that contradicts earlier ones empties the range, and the search could then
            ' never reach the number.
            Assert.True(low <= high, "the answers lead away from the number")
        Loop
        Dim number = CInt(game.nudMain.Value)
        For Each answer In answers
            Assert.Equal(If(answer.Key < number, "Higher!", "Lower!"), answer.Value)
        Next
        AssertRoundOver(game)
        ' A correct guess leaves the hint label empty.
        Assert.Equal("", game.lHint.Text)
        ' Rnd starts from the same seed at each launch; New Number must still draw other numbers.
        game.upperbound = 1000000
        ' With an upper bound of 1000000, two independent draws are very unlikely to match, so a
        ' match points to a repeated sequence.
        Dim firstDraws As New List(Of String)
        For Each launch In {1, 2}
            ' Rnd(-1) restarts the generator from the same state for each pass, as a fresh launch
            ' would.
            Rnd(-1)
            Threading.Thread.Sleep(50)
            game.bNNumber.PerformClick()
            ' bTmtn shows the number in Dialog1, so its label holds this round's draw.
            game.bTmtn.PerformClick()
            firstDraws.Add(Game1.My.MyProject.Forms.Dialog1.lNumber.Text)
        Next
        Assert.NotEqual(firstDraws(0), firstDraws(1))
    End Sub

    <Fact>
    Public Sub TellMeTheNumberShowsItInDialog1AndEndsTheRound()
        Dim game = StartGame()
        game.bNNumber.PerformClick()
        game.bTmtn.PerformClick()
        Dim dialog = Game1.My.MyProject.Forms.Dialog1
        Assert.True(dialog.Visible)
        Assert.InRange(CInt(dialog.lNumber.Text), game.lowerbound, game.upperbound)
        AssertRoundOver(game)
        ' A new round hides lMadeIt and enables input again.
        game.bNNumber.PerformClick()
        Assert.False(game.lMadeIt.Visible)
        Assert.True(game.nudMain.Enabled And game.bSubmit.Enabled And game.bTmtn.Enabled)
    End Sub

    <Fact>
    Public Sub SaveSetsTheRangeThatNewNumberDrawsFrom()
        Dim game = StartGame()
        game.bSettings.PerformClick()
        Dim settings = Game1.My.MyProject.Forms.Form2
        settings.nudMinNumber.Value = 10
        settings.nudMaxNumber.Value = 11
        settings.bSave.PerformClick()
        Assert.False(settings.Visible)
        ' Save writes both bounds into Form1 and into nudMain's limits.
        Assert.Equal({10, 11}, {game.lowerbound, game.upperbound})
        Assert.Equal({10D, 11D}, {game.nudMain.Minimum, game.nudMain.Maximum})
        Dim drawn As New HashSet(Of String)
        ' Two possible values and 40 draws make it all but certain both appear, and the sorted set
        ' shows that both ends are inclusive.
        For i = 1 To 40
            game.bNNumber.PerformClick()
            game.bTmtn.PerformClick()
            drawn.Add(Game1.My.MyProject.Forms.Dialog1.lNumber.Text)
        Next
        Assert.Equal({"10", "11"}, drawn.OrderBy(Function(n) n))
    End Sub

    <Fact>
    Public Sub SaveRejectsAMinimumNotBelowTheMaximum()
        Dim game = StartGame()
        game.bSettings.PerformClick()
        Dim settings = Game1.My.MyProject.Forms.Form2
        ' 50 equals the maximum and 60 exceeds it, so the minimum must be strictly below the
        ' maximum.
        For Each minimum In {50, 60}
            settings.nudMinNumber.Value = minimum
            settings.nudMaxNumber.Value = 50
            Dim shown As String = Nothing
            ' bSave opens a modal form that blocks PerformClick. This timer fires inside that
            ' modal loop, records the form's title and closes it so the click returns.
            Dim dismiss As New Timer With {.Interval = 100}
            AddHandler dismiss.Tick, Sub()
                                         For Each open As Form In Application.OpenForms
                                             If open.Modal Then shown = open.Text : open.Close() : Exit For
                                         Next
                                     End Sub
            dismiss.Start()
            settings.bSave.PerformClick()
            ' Disposing the timer stops it from firing during the next pass.
            dismiss.Dispose()
            Assert.Equal("Not valid!", shown)
            Assert.True(settings.Visible)
        Next
        Assert.Equal({1, 100}, {game.lowerbound, game.upperbound})
        Assert.Equal({1D, 100D}, {game.nudMain.Minimum, game.nudMain.Maximum})
    End Sub
End Class
