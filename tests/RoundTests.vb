''' <summary>
''' Covers round controls beyond plain scoring: sudden death, mode index 2, with its own timer and
''' colour flashes; completing the level just below levelCap; pausing, losing focus, reserving
''' experience and resetting; and the shop's time revivers with their cooldown. Each Play starts
''' from zeroed shared state, so values are only what a test sets.
''' </summary>
Public Class RoundTests

    <Fact>
    Public Sub SuddenDeathBlackensThePanelFlashesColoursAndAMistakeCostsATenth()
        Play(Sub()
                 Dim game = Forms.Form1
                 game.ComboBox1.SelectedIndex = 2
                 game.Button1.PerformClick()
                 game.intInc = 30
                 ' SDTimer starts after the round begins; the panel shows black first and then a
                 ' colour.
                 Assert.True(WaitFor(Function() game.SDTimer.Enabled))
                 Assert.Equal(Color.Black, game.Panel9.BackColor)
                 Assert.True(WaitFor(Function() game.Panel9.BackColor <> Color.Black))

                 levels.score = 500
                 Dim shown As Color = game.Panel9.BackColor
                 ' A mistake costs a tenth of the score, 500 down to 450, and leaves the shown
                 ' colour as it was.
                 WrongButton().PerformClick()
                 Assert.Equal(450, levels.score)
                 Assert.Equal(shown, game.Panel9.BackColor)

                 game.Button9.PerformClick()
                 Assert.True(WaitFor(Function() Not game.SDTimer.Enabled))
             End Sub, AddressOf Yes)
    End Sub

    <Fact>
    Public Sub FinishingTheLevelBelowTheCapEndsTheGame()
        Play(Sub()
                 Dim game = Forms.Form1
                 ' With levelCap at its default 20, completing level 19 ends the whole game: a
                 ' score of 1000 becomes 6 reserved experience, the score clears, Panel1 is
                 ' disabled and Button1 is ready again.
                 levels.level = 19
                 game.Button1.PerformClick()
                 FillBarButOne()
                 levels.score = 1000
                 RightButton().PerformClick()
                 Assert.Equal({"Congratulations. You completed THE GAME. Your highest score is 0.", "By the way, did you lose THE GAME?"}, Messages)
                 Assert.Equal(6, Form1.reservedExperience)
                 Assert.Equal(0, levels.score)
                 Assert.False(game.Panel1.Enabled)
                 Assert.True(game.Button1.Enabled)
             End Sub)
    End Sub

    <Fact>
    Public Sub PauseResumeDeactivateResetAndReserve()
        Play(Sub()
                 Dim game = Forms.Form1
                 game.Button1.PerformClick()
                 Assert.False(game.Button1.Enabled)
                 Assert.False(game.ComboBox1.Enabled)
                 game.Button9.PerformClick()
                 Assert.Equal("Resume", game.Button9.Text)
                 Assert.False(game.Timer1.Enabled)
                 Assert.False(game.Panel1.Enabled)
                 game.Button9.PerformClick()
                 Assert.True(game.Timer1.Enabled)
                 Assert.True(game.Panel1.Enabled)

                 ' Losing focus pauses the round as Button9 does.
                 Raise(game, "OnDeactivate", EventArgs.Empty)
                 Assert.Equal("Resume", game.Button9.Text)
                 Assert.False(game.Timer1.Enabled)
                 game.Button9.PerformClick()

                 ' Button13 turns a score of 2000 into 2 reserved experience, clears the score and
                 ' stops the timer.
                 levels.score = 2000
                 game.Button13.PerformClick()
                 Assert.Contains("You reserved experience. You can check this by looking at your high scores or by visiting the Achievements gallery.", Messages)
                 Assert.Equal(2, Form1.reservedExperience)
                 Assert.False(game.Timer1.Enabled)
                 Assert.Equal(0, levels.score)

                 levels.level = 4
                 levels.highscore = 900
                 ' Button8 is enabled by hand first; the reset puts level to 1, high score to 0
                 ' and experience_required to 400.
                 game.Button8.Enabled = True
                 game.Button8.PerformClick()
                 Assert.Equal(1, levels.level)
                 Assert.Equal(0, levels.highscore)
                 Assert.Equal(400, levels.experience_required)
             End Sub)
    End Sub

    <Fact>
    Public Sub TimeRevivorsBoughtInTheShopAddTimeAndCoolDown()
        Play(Sub()
                 Dim game = Forms.Form1
                 ' 4500 reserved experience buys one of each time reviver in the shop, spending
                 ' all of it.
                 Form1.reservedExperience = 4500
                 game.Button10.PerformClick()
                 game.Button16.PerformClick()
                 Assert.Equal(0, Form1.reservedExperience)
                 Assert.Equal("1", game.btnTimerReviver.Text)

                 game.Button1.PerformClick()
                 Dim seconds As Integer = Integer.Parse(game.Label7.Text)
                 game.btnTimerReviver.PerformClick()
                 game.btnEnhTimeReviver.PerformClick()
                 game.btnSuperTimeRevive.PerformClick()
                 ' Used together, the three revivers add 74 seconds.
                 Assert.Equal(seconds + 74, Integer.Parse(game.Label7.Text))
                 Assert.Equal("0", game.btnTimerReviver.Text)
                 Assert.False(game.btnTimerReviver.Enabled)
                 Assert.Equal("45 CD", game.Label15.Text)
                 Assert.True(WaitFor(Function() game.Label15.Text = "44 CD"))
                 ' Zeroing timeE ends the 45-second cooldown early, so the button is enabled again
                 ' and Label15 reads Enabled.
                 game.timeE = 0
                 Assert.True(WaitFor(Function() game.btnTimerReviver.Enabled))
                 Assert.Equal("Enabled", game.Label15.Text)

                 seconds = Integer.Parse(game.Label7.Text)
                 ' With no basic reviver left, a click adds no time.
                 game.btnTimerReviver.PerformClick()
                 Assert.Equal(seconds, Integer.Parse(game.Label7.Text))
             End Sub, Function(dialog)
                          Dim shop As Shop = dialog
                          Raise(shop.Button3, "OnMouseClick")
                          Raise(shop.Button3, "OnMouseClick")
                          shop.Button6.PerformClick()
                          shop.Button6.PerformClick()
                          shop.Button7.PerformClick()
                          shop.Button7.PerformClick()
                          Return True
                      End Function)
    End Sub

End Class
