''' <summary>
''' Endless mode, index 1 confirmed by Yes, starts with an increment of 40; each of four level-ups
''' stays in the same round and adds 15 seconds, reaching level 5 with four colours and an increment
''' of 72. When time runs out on a score of 3000 the game ends, turning it into 3 reserved
''' experience and putting level back to 1 with 400 experience required, and the next round scores
''' 40 again.
''' </summary>
Public Class EndlessTests

    <Fact>
    Public Sub EndlessLevelsUpInPlaceAndEndsWithTheFinalScore()
        Play(Sub()
                 Dim game = Forms.Form1
                 game.ComboBox1.SelectedIndex = 1
                 game.Button1.PerformClick()
                 Assert.Equal(40, levels.incrementValue)
                 For n As Integer = 1 To 4
                     FillBarButOne()
                     Dim seconds As Integer = Integer.Parse(game.Label7.Text)
                     RightButton().PerformClick()
                     Assert.Equal(seconds + 15, Integer.Parse(game.Label7.Text))
                 Next
                 Assert.Equal(5, levels.level)
                 Assert.Equal(4, levels.colours)
                 Assert.Equal(72, levels.incrementValue)
                 Assert.True(game.Timer1.Enabled)

                 RightButton().PerformClick()
                 Assert.Equal(72, levels.incrementValue)
                 levels.score = 3000
                 game.Label7.Text = "1"
                 Assert.True(WaitFor(Function() Messages.Count = 1))
                 Assert.Contains("End of game. Final score: 3000", Messages)
                 Assert.Equal(3, Form1.reservedExperience)
                 Assert.Equal(1, levels.level)
                 Assert.Equal(400, levels.experience_required)

                 game.Button1.PerformClick()
                 Assert.True(game.Panel1.Enabled)
                 RightButton().PerformClick()
                 Assert.Equal(40, levels.score)
             End Sub, AddressOf Yes)
    End Sub

End Class
