''' <summary>
''' Plays one classic game: a right answer scores the increment and fills the bar, a wrong one costs
''' a second, a full bar levels up with a time bonus, and running out of time takes the round's
''' score off the high score.
''' </summary>
Public Class ClassicTests

    <Fact>
    Public Sub ClassicRoundScoresLevelsUpAndTimesOut()
        Play(Sub()
                 Dim game = Forms.Form1
                 game.Button1.PerformClick()
                 Assert.True(game.Timer1.Enabled)
                 Assert.Contains(game.Panel9.BackColor, {Color.Red, Color.Green, Color.Blue})
                 Dim worth As Integer = levels.incrementValue
                 RightButton().PerformClick()
                 Assert.Equal(worth, levels.score)
                 Assert.Equal(worth, levels.highscore)
                 Assert.Equal(worth, game.ProgressBar1.Value)
                 Assert.Equal("1 (No Rank)", game.Label13.Text)
                 ' After the answer the next increment lies between 20 and 59.
                 Assert.InRange(levels.incrementValue, 20, 59)

                 Dim seconds As Integer = Integer.Parse(game.Label7.Text)
                 WrongButton().PerformClick()
                 Assert.Equal(seconds - 1, Integer.Parse(game.Label7.Text))
                 Assert.True(game.Label8.Visible)
                 Assert.True(game.Label11.Visible)

                 FillBarButOne()
                 Dim high As Integer = levels.highscore
                 RightButton().PerformClick()
                 Assert.Contains("Congratulations, you reached the next level.", Messages)
                 Assert.Equal(2, levels.level)
                 ' The level-up bonus is the seconds left, so the high score grows by Label7's
                 ' value.
                 Assert.Equal(high + Integer.Parse(game.Label7.Text), levels.highscore)
                 Assert.True(game.Button1.Enabled)

                 game.Button1.PerformClick()
                 RightButton().PerformClick()
                 Dim score As Integer = levels.score
                 high = levels.highscore
                 game.Label7.Text = "1"
                 ' Setting Label7 to 1 lets the next tick run the time out; the count is 2 because
                 ' the level-up message is already kept.
                 Assert.True(WaitFor(Function() Messages.Count = 2))
                 Assert.Contains("You did not complete the level in time, try again next time. Score Penalty: " & score, Messages)
                 Assert.Equal(high - score, levels.highscore)
             End Sub)
    End Sub

End Class
