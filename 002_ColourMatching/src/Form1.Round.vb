' Runs a timed colour-matching round on the form: five click handlers each accept one colour and
' compare it with Panel9's back colour, while Timer1_Tick counts down the seconds left, which are
' stored as text in Label7. A correct click does one of two things. It banks score and experience
' in the shared levels object and draws a new colour, or, if the progress bar would fill, it
' levels up in place for ComboBox1 indices 1 and 3 or ends the level for indices 0 and 2. A wrong
' click costs a second, or ten percent of the score while SDTimer runs, and sets mistakeCaused.
' Every path that ends a round returns the buttons, ComboBox1 and Panel1 to the same enabled
' pattern.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set by every wrong click in the colour handlers to the level the player was on at that
    ''' moment; shared across all Form1 instances.
    ''' </summary>
    Public Shared levelBeforeMistake As Integer
    ''' <summary>
    ''' Read on every wrong click and on each tick once sudden death is active, so it must be
    ''' assigned before either happens; its Enabled state picks which mistake penalty applies.
    ''' </summary>
    Public SDTimer As Timer
    ''' <summary>
    ''' Counts Timer1 ticks while sudden death is active but SDTimer is still off.
    ''' </summary>
    Public intInc As Integer
    ''' <summary>
    ''' False while Form1_Load sets up the combo box, True from the end of the load on.
    ''' </summary>
    Public Shared resetEnabled As Boolean
    ''' <summary>
    ''' Holds ComboBox1's index as set during the load, which is 0.
    ''' </summary>
    Public Shared previousIndex As Integer

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Label7 holds the seconds left as text; Integer.Parse throws if it is not a whole number,
        ' and the result is written back as a string, so "12" becomes "11".
        Label7.Text = Integer.Parse(Label7.Text) - 1
        ' Label8 is shown by a wrong click outside sudden death, so it stays visible until the
        ' next tick at most.
        Label8.Visible = False


        ' The delay before sudden death is measured in ticks of this timer, not by a separate
        ' clock.
        If SuddenDeathActivated = True Then
            If SDTimer.Enabled = False Then
                ' Starting from 0, the first 30 qualifying ticks raise intInc to 30 and the 31st
                ' starts sudden death.
                If intInc = 30 Then
                    Panel9.BackColor = Color.Black
                    StartSuddenDeathTimer()
                Else
                    intInc = intInc + 1
                End If
            Else
                ' While SDTimer runs, Panel9 is painted black on every tick, so none of the five
                ' handlers' colour tests match it after this.
                Panel9.BackColor = Color.Black
            End If
        End If

        ' Label7.Text is compared with 0 through VB's implicit string-to-number conversion. Only
        ' Timer1_Tick checks for zero, so a wrong click that drives the time to zero ends the
        ' round on the next tick. Indices 0 and 2 take the penalty path.
        If Label7.Text <= 0 And ComboBox1.SelectedIndex = 0 Then
            Timer1.Stop()
            ' The message reports the current score as the penalty amount.
            MsgBox("You did not complete the level in time, try again next time. Score Penalty: " & levels.score)
            ' The round's score is taken back off the running highscore: a highscore of 900 with a
            ' score of 120 leaves 780, then the score becomes 0.
            levels.highscore = levels.highscore - levels.score
            levels.score = 0
            GetValues()
            ' From here the form is in its idle layout: Button1, Button8, Button10 and ComboBox1
            ' on, and Button9, Button13 and Panel1 off, matching every other path that ends a
            ' round.
            Panel1.Enabled = False
            Button1.Enabled = True
            Button8.Enabled = True
            Button10.Enabled = True
            Button9.Enabled = False
            Button13.Enabled = False
            ComboBox1.Enabled = True
        ElseIf Label7.Text <= 0 And ComboBox1.SelectedIndex = 2 Then
            Timer1.Stop()
            MsgBox("You did not complete the level in time, try again next time. Score Penalty: " & levels.score)
            levels.highscore = levels.highscore - levels.score
            levels.score = 0
            GetValues()
            Panel1.Enabled = False
            Button1.Enabled = True
            Button8.Enabled = True
            Button10.Enabled = True
            Button9.Enabled = False
            Button13.Enabled = False
            ComboBox1.Enabled = True
        ElseIf Label7.Text <= 0 And ComboBox1.SelectedIndex = 1 Then
            Timer1.Stop()
            MsgBox("End of game. Final score: " & levels.score)
            AddExperienceAndScore()
            ' Reset is locked during a round and after its own click, and PerformClick skips a
            ' disabled button.
            Button8.Enabled = True
            ' PerformClick runs Button8's Click handler right here, before the idle layout below
            ' is applied.
            Button8.PerformClick()
            GetValues()
            Panel1.Enabled = False
            Button1.Enabled = True
            ' Enabled again because the reset click locked it on the way through.
            Button8.Enabled = True
            Button10.Enabled = True
            Button9.Enabled = False
            Button13.Enabled = False
            ComboBox1.Enabled = True
        ElseIf Label7.Text <= 0 And ComboBox1.SelectedIndex = 3 Then
            Timer1.Stop()
            MsgBox("End of game. Final score: " & levels.score)
            AddExperienceAndScore()
            ' Reset is locked during a round and after its own click, and PerformClick skips a
            ' disabled button.
            Button8.Enabled = True
            Button8.PerformClick()
            GetValues()
            Panel1.Enabled = False
            Button1.Enabled = True
            Button8.Enabled = True
            Button10.Enabled = True
            Button9.Enabled = False
            Button13.Enabled = False
            ComboBox1.Enabled = True
        Else

        End If
    End Sub

    ''' <summary>
    ''' Sets the starting progression in levels: level 1, zero score and highscore, 400 experience
    ''' for the first level, and ComboBox1 on index 0.
    ''' </summary>
    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        resetEnabled = False
        levels.level = 1
        levels.score = 0
        levels.highscore = 0
        levels.experience_required = 400
        ' Assigning SelectedIndex raises SelectedIndexChanged when the index changes, and
        ' resetEnabled is False for that whole span; it turns True only after previousIndex holds
        ' the starting index.
        ComboBox1.SelectedIndex = 0
        previousIndex = ComboBox1.SelectedIndex
        resetEnabled = True
    End Sub

    ''' <summary>
    ''' Ends the run when the level cap is reached. The score is boosted and credited through
    ''' AddExperienceAndScore, then score and experience are cleared and the idle button layout is
    ''' restored. Its callers here stop Timer1 first.
    ''' </summary>
    Public Sub DoEndGameInstructions()
        MsgBox("Congratulations. You completed THE GAME. Your highest score is " & levels.highscore & ".")
        ' The multiplier is applied before the credit, so a score of 50 is passed on as 300.
        levels.score = levels.score * 6
        AddExperienceAndScore()
        ' Achievements are checked only when Achievements.RadioButton4 is unchecked, the same gate
        ' the click handlers use.
        If Achievements.RadioButton4.Checked = False Then CheckAchievement()
        levels.score = 0
        levels.currentExperience = 0
        GetValues()
        Button1.Enabled = True
        Button8.Enabled = True
        Button10.Enabled = True
        Button9.Enabled = False
        Button13.Enabled = False
        ComboBox1.Enabled = True
        Panel1.Enabled = False
        ' Once set here, messageShown stays True, so the follow-up question appears on the first
        ' completion only unless it is set back to False.
        If messageShown = False Then
            MsgBox("By the way, did you lose THE GAME?")
            messageShown = True
        End If
    End Sub

    ''' <summary>
    ''' Handles the red choice. On a match it checks achievements and adds skill. It then either
    ''' banks points for the click or, if this click would fill ProgressBar1, finishes the level. On
    ''' a mismatch it records the mistake and applies a penalty. Button3 to Button6 repeat this body
    ''' with a different colour.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        If Panel9.BackColor = Color.Red Then
            If Achievements.RadioButton4.Checked = False Then CheckAchievement()
            AddToSkill()
            ' The test uses the bar's current value plus the next increment: with a Value of 380,
            ' an incrementValue of 25 and a Maximum of 400, the level ends now and no points are
            ' banked for this click.
            If ProgressBar1.Value + levels.incrementValue >= ProgressBar1.Maximum Then
                If ComboBox1.SelectedIndex = 1 Or ComboBox1.SelectedIndex = 3 Then
                    ' Indices 1 and 3 level up without stopping the timer, so the run continues on
                    ' a harder level.
                    levels.level = levels.level + 1
                    ' Uses the new level: going from 1 to 2 adds 400, so 400 becomes 800, and
                    ' going from 2 to 3 adds 600 more.
                    levels.experience_required = levels.experience_required + levels.level * 200
                    levels.incrementValue = levels.incrementValue + 8
                    ' Each in-place level up grants 15 more seconds on the countdown.
                    Label7.Text = Integer.Parse(Label7.Text) + 15
                    ' Each Case is an Integer And Boolean expression in which True converts to -1.
                    ' At level 5 the first case reads 5 And -1, which is 5 and matches; at level
                    ' 10 the second reads 10. Only levels 5, 10 and 15 change the colour count,
                    ' and all others keep it.
                    Select Case levels.level
                        Case 5 And levels.level < 10
                            levels.colours = 4
                        Case 10 And levels.level < 15
                            levels.colours = 5
                        Case 15
                            levels.colours = 6
                    End Select
                    GetValues()
                    GetColourRandom()
                ElseIf ComboBox1.SelectedIndex = 0 Or ComboBox1.SelectedIndex = 2 Then
                    Timer1.Stop()
                    ' The same conversion applies here: at level 19 the first case reads 20 And
                    ' -1, which is 20, so it matches when levelCap is 20. Each later case pairs a
                    ' cap with the level just below it, so finishing the level one below the cap
                    ' ends the game instead of advancing.
                    Select Case levelCap
                        Case 20 And levels.level = 19
                            ' This is the only cap whose path calls CheckAchievement without
                            ' looking at RadioButton4.
                            CheckAchievement()
                            DoEndGameInstructions()
                        Case 30 And levels.level = 29
                            DoEndGameInstructions()
                        Case 40 And levels.level = 39
                            DoEndGameInstructions()
                        Case 50 And levels.level = 49
                            DoEndGameInstructions()
                        Case 60 And levels.level = 59
                            DoEndGameInstructions()
                        Case 70 And levels.level = 69
                            DoEndGameInstructions()
                        Case 80 And levels.level = 79
                            DoEndGameInstructions()
                        Case 90 And levels.level = 89
                            DoEndGameInstructions()
                        Case 100 And levels.level = 99
                            DoEndGameInstructions()
                        Case Else
                            ' An ordinary level finish: experience only, the remaining seconds go
                            ' to highscore, the level advances by one, and score and experience
                            ' restart at zero.
                            AddOnlyExperience()
                            MsgBox("Congratulations, you reached the next level.")
                            ' The seconds left count as points: 37 left on Label7 adds 37 to
                            ' highscore.
                            levels.highscore = levels.highscore + Integer.Parse(Label7.Text)
                            levels.level = levels.level + 1
                            If Achievements.RadioButton4.Checked = False Then CheckAchievement()
                            levels.score = 0
                            levels.currentExperience = 0
                            GetValues()
                            Button1.Enabled = True
                            Button8.Enabled = True
                            Button10.Enabled = True
                            Button9.Enabled = False
                            Button13.Enabled = False
                            ComboBox1.Enabled = True
                            Panel1.Enabled = False
                    End Select
                End If

            Else
                ' Score and highscore grow by the increment scaled by Shop.pbScorePercent, and
                ' experience by the plain increment: an incrementValue of 10 with a pbScorePercent
                ' of 2 adds 20, 20 and 10.
                levels.score = levels.score + levels.incrementValue * Shop.pbScorePercent
                levels.highscore = levels.highscore + levels.incrementValue * Shop.pbScorePercent
                levels.currentExperience = levels.currentExperience + levels.incrementValue
                GetValues()
                ' The next colour and then the next increment are drawn for the following click.
                GetColourRandom()
                NextIncrementValue()
            End If
        Else
            ' A mismatch records the level and sets mistakeCaused; as Label11's text says,
            ' achievements may not be earned from this point.
            levelBeforeMistake = levels.level
            mistakeCaused = True
            Label11.Text = "You recently made a mistake. Achievements may not be earned from now."
            Label11.Visible = True
            ' The penalty depends on whether SDTimer is running.
            If SDTimer.Enabled Then
                ' Under sudden death a miss costs a tenth of the score and draws no new colour:
                ' 250 drops to 225.
                levels.score = levels.score - (levels.score * 0.1)
                GetValues()
            Else
                Label8.Visible = True
                ' Outside sudden death a miss costs one second and shows Label8, then a new colour
                ' and increment are drawn as on a correct click.
                Label7.Text = Integer.Parse(Label7.Text) - 1
                GetValues()
                GetColourRandom()
                NextIncrementValue()
            End If
        End If
        ' Cleared on every path through the handler, after any achievement check above.
        ShowingAchievement = False
    End Sub

    ''' <summary>
    ''' Handles the green choice with the same flow as Button2_Click; only the Color.Green test
    ''' differs, so a change to scoring or levelling has to be made in all five handlers.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        If Panel9.BackColor = Color.Green Then
            If Achievements.RadioButton4.Checked = False Then CheckAchievement()
            AddToSkill()
            If ProgressBar1.Value + levels.incrementValue >= ProgressBar1.Maximum Then
                If ComboBox1.SelectedIndex = 1 Or ComboBox1.SelectedIndex = 3 Then
                    levels.level = levels.level + 1
                    ' Going from level 4 to 5 adds 1000; the raise grows by 200 per level.
                    levels.experience_required = levels.experience_required + levels.level * 200
                    levels.incrementValue = levels.incrementValue + 8
                    Label7.Text = Integer.Parse(Label7.Text) + 15
                    Select Case levels.level
                        ' At level 10 this case reads 5 And False, which is 0, so it falls through
                        ' to the next case, which yields 10 and sets five colours.
                        Case 5 And levels.level < 10
                            levels.colours = 4
                        Case 10 And levels.level < 15
                            levels.colours = 5
                        Case 15
                            levels.colours = 6
                    End Select
                    GetValues()
                    GetColourRandom()
                ElseIf ComboBox1.SelectedIndex = 0 Or ComboBox1.SelectedIndex = 2 Then
                    ' Stopping Timer1 here freezes the countdown while the message boxes below
                    ' wait for the player.
                    Timer1.Stop()
                    Select Case levelCap
                        Case 20 And levels.level = 19
                            CheckAchievement()
                            DoEndGameInstructions()
                        Case 30 And levels.level = 29
                            DoEndGameInstructions()
                        Case 40 And levels.level = 39
                            DoEndGameInstructions()
                        Case 50 And levels.level = 49
                            DoEndGameInstructions()
                        Case 60 And levels.level = 59
                            DoEndGameInstructions()
                        Case 70 And levels.level = 69
                            DoEndGameInstructions()
                        Case 80 And levels.level = 79
                            DoEndGameInstructions()
                        Case 90 And levels.level = 89
                            DoEndGameInstructions()
                        Case 100 And levels.level = 99
                            DoEndGameInstructions()
                        Case Else
                            AddOnlyExperience()
                            MsgBox("Congratulations, you reached the next level.")
                            ' The highscore bonus reads Label7 after Timer1 has stopped, so it is
                            ' the exact time left at the winning click.
                            levels.highscore = levels.highscore + Integer.Parse(Label7.Text)
                            levels.level = levels.level + 1
                            If Achievements.RadioButton4.Checked = False Then CheckAchievement()
                            levels.score = 0
                            levels.currentExperience = 0
                            GetValues()
                            Button1.Enabled = True
                            Button8.Enabled = True
                            Button10.Enabled = True
                            Button9.Enabled = False
                            Button13.Enabled = False
                            ComboBox1.Enabled = True
                            Panel1.Enabled = False
                    End Select


                End If
            Else
                levels.score = levels.score + levels.incrementValue * Shop.pbScorePercent
                levels.highscore = levels.highscore + levels.incrementValue * Shop.pbScorePercent
                levels.currentExperience = levels.currentExperience + levels.incrementValue
                GetValues()
                GetColourRandom()
                NextIncrementValue()
            End If
        Else
            levelBeforeMistake = levels.level
            mistakeCaused = True
            Label11.Text = "You recently made a mistake. Achievements may not be earned from now."
            Label11.Visible = True
            ' Only the score shrinks under sudden death; highscore keeps the points already added
            ' to it.
            If SDTimer.Enabled Then
                levels.score = levels.score - (levels.score * 0.1)
                GetValues()
            Else
                Label8.Visible = True
                Label7.Text = Integer.Parse(Label7.Text) - 1
                GetValues()
                GetColourRandom()
                NextIncrementValue()
            End If
        End If
        ShowingAchievement = False
    End Sub

    ''' <summary>
    ''' Handles the blue choice, identical to Button2_Click except for the Color.Blue comparison.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        If Panel9.BackColor = Color.Blue Then
            If Achievements.RadioButton4.Checked = False Then CheckAchievement()
            AddToSkill()
            If ProgressBar1.Value + levels.incrementValue >= ProgressBar1.Maximum Then
                If ComboBox1.SelectedIndex = 1 Or ComboBox1.SelectedIndex = 3 Then
                    levels.level = levels.level + 1
                    levels.experience_required = levels.experience_required + levels.level * 200
                    levels.incrementValue = levels.incrementValue + 8
                    ' The 15 seconds are added to whatever time remains on Label7.
                    Label7.Text = Integer.Parse(Label7.Text) + 15
                    Select Case levels.level
                        Case 5 And levels.level < 10
                            levels.colours = 4
                        Case 10 And levels.level < 15
                            levels.colours = 5
                        ' A plain Case 15 gives six colours from level 15, and later levels keep
                        ' six because no case matches them.
                        Case 15
                            levels.colours = 6
                    End Select
                    GetValues()
                    GetColourRandom()
                ElseIf ComboBox1.SelectedIndex = 0 Or ComboBox1.SelectedIndex = 2 Then
                    Timer1.Stop()
                    Select Case levelCap
                        Case 20 And levels.level = 19
                            CheckAchievement()
                            DoEndGameInstructions()
                        Case 30 And levels.level = 29
                            DoEndGameInstructions()
                        Case 40 And levels.level = 39
                            DoEndGameInstructions()
                        Case 50 And levels.level = 49
                            DoEndGameInstructions()
                        Case 60 And levels.level = 59
                            DoEndGameInstructions()
                        Case 70 And levels.level = 69
                            DoEndGameInstructions()
                        Case 80 And levels.level = 79
                            DoEndGameInstructions()
                        Case 90 And levels.level = 89
                            DoEndGameInstructions()
                        Case 100 And levels.level = 99
                            DoEndGameInstructions()
                        Case Else
                            AddOnlyExperience()
                            MsgBox("Congratulations, you reached the next level.")
                            levels.highscore = levels.highscore + Integer.Parse(Label7.Text)
                            levels.level = levels.level + 1
                            If Achievements.RadioButton4.Checked = False Then CheckAchievement()
                            levels.score = 0
                            levels.currentExperience = 0
                            GetValues()
                            Button1.Enabled = True
                            Button8.Enabled = True
                            Button10.Enabled = True
                            Button9.Enabled = False
                            Button13.Enabled = False
                            ComboBox1.Enabled = True
                            Panel1.Enabled = False
                    End Select


                End If
            Else
                levels.score = levels.score + levels.incrementValue * Shop.pbScorePercent
                levels.highscore = levels.highscore + levels.incrementValue * Shop.pbScorePercent
                levels.currentExperience = levels.currentExperience + levels.incrementValue
                GetValues()
                GetColourRandom()
                NextIncrementValue()
            End If
        Else
            ' levelBeforeMistake is overwritten on each miss, so it holds the level of the latest
            ' one.
            levelBeforeMistake = levels.level
            mistakeCaused = True
            Label11.Text = "You recently made a mistake. Achievements may not be earned from now."
            Label11.Visible = True
            If SDTimer.Enabled Then
                ' Repeated misses compound: 200 becomes 180, then 162.
                levels.score = levels.score - (levels.score * 0.1)
                GetValues()
            Else
                Label8.Visible = True
                Label7.Text = Integer.Parse(Label7.Text) - 1
                GetValues()
                GetColourRandom()
                NextIncrementValue()
            End If
        End If
        ShowingAchievement = False
    End Sub

    ''' <summary>
    ''' Handles the orange choice with the Button2_Click flow and a Color.Orange test.
    ''' </summary>
    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        If Panel9.BackColor = Color.Orange Then
            If Achievements.RadioButton4.Checked = False Then CheckAchievement()
            AddToSkill()
            If ProgressBar1.Value + levels.incrementValue >= ProgressBar1.Maximum Then
                ' The mode is read from ComboBox1 at each level end, so the selected index decides
                ' whether the round continues or stops.
                If ComboBox1.SelectedIndex = 1 Or ComboBox1.SelectedIndex = 3 Then
                    levels.level = levels.level + 1
                    levels.experience_required = levels.experience_required + levels.level * 200
                    levels.incrementValue = levels.incrementValue + 8
                    Label7.Text = Integer.Parse(Label7.Text) + 15
                    Select Case levels.level
                        Case 5 And levels.level < 10
                            levels.colours = 4
                        Case 10 And levels.level < 15
                            levels.colours = 5
                        Case 15
                            levels.colours = 6
                    End Select
                    GetValues()
                    GetColourRandom()
                ElseIf ComboBox1.SelectedIndex = 0 Or ComboBox1.SelectedIndex = 2 Then
                    Timer1.Stop()
                    Select Case levelCap
                        Case 20 And levels.level = 19
                            CheckAchievement()
                            DoEndGameInstructions()
                        Case 30 And levels.level = 29
                            DoEndGameInstructions()
                        Case 40 And levels.level = 39
                            DoEndGameInstructions()
                        Case 50 And levels.level = 49
                            DoEndGameInstructions()
                        Case 60 And levels.level = 59
                            DoEndGameInstructions()
                        Case 70 And levels.level = 69
                            DoEndGameInstructions()
                        Case 80 And levels.level = 79
                            DoEndGameInstructions()
                        Case 90 And levels.level = 89
                            DoEndGameInstructions()
                        Case 100 And levels.level = 99
                            DoEndGameInstructions()
                        Case Else
                            ' AddOnlyExperience runs before the level and score change, so it sees
                            ' this level's values.
                            AddOnlyExperience()
                            MsgBox("Congratulations, you reached the next level.")
                            levels.highscore = levels.highscore + Integer.Parse(Label7.Text)
                            levels.level = levels.level + 1
                            If Achievements.RadioButton4.Checked = False Then CheckAchievement()
                            levels.score = 0
                            levels.currentExperience = 0
                            GetValues()
                            Button1.Enabled = True
                            Button8.Enabled = True
                            Button10.Enabled = True
                            Button9.Enabled = False
                            Button13.Enabled = False
                            ComboBox1.Enabled = True
                            Panel1.Enabled = False
                    End Select


                End If
            Else
                levels.score = levels.score + levels.incrementValue * Shop.pbScorePercent
                levels.highscore = levels.highscore + levels.incrementValue * Shop.pbScorePercent
                levels.currentExperience = levels.currentExperience + levels.incrementValue
                GetValues()
                GetColourRandom()
                NextIncrementValue()
            End If
        Else
            levelBeforeMistake = levels.level
            mistakeCaused = True
            Label11.Text = "You recently made a mistake. Achievements may not be earned from now."
            Label11.Visible = True
            If SDTimer.Enabled Then
                levels.score = levels.score - (levels.score * 0.1)
                GetValues()
            Else
                ' Label8 is hidden again by the next Timer1 tick.
                Label8.Visible = True
                Label7.Text = Integer.Parse(Label7.Text) - 1
                GetValues()
                GetColourRandom()
                NextIncrementValue()
            End If
        End If
        ShowingAchievement = False
    End Sub

    ''' <summary>
    ''' Handles the aqua choice, the same flow as Button2_Click with Color.Aqua as the match.
    ''' </summary>
    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        If Panel9.BackColor = Color.Aqua Then
            If Achievements.RadioButton4.Checked = False Then CheckAchievement()
            AddToSkill()
            If ProgressBar1.Value + levels.incrementValue >= ProgressBar1.Maximum Then
                If ComboBox1.SelectedIndex = 1 Or ComboBox1.SelectedIndex = 3 Then
                    levels.level = levels.level + 1
                    levels.experience_required = levels.experience_required + levels.level * 200
                    ' incrementValue grows by 8 here; GetColourRandom follows, but
                    ' NextIncrementValue is not called on this path.
                    levels.incrementValue = levels.incrementValue + 8
                    Label7.Text = Integer.Parse(Label7.Text) + 15
                    Select Case levels.level
                        Case 5 And levels.level < 10
                            levels.colours = 4
                        Case 10 And levels.level < 15
                            levels.colours = 5
                        Case 15
                            levels.colours = 6
                    End Select
                    GetValues()
                    GetColourRandom()
                ElseIf ComboBox1.SelectedIndex = 0 Or ComboBox1.SelectedIndex = 2 Then
                    Timer1.Stop()
                    Select Case levelCap
                        Case 20 And levels.level = 19
                            CheckAchievement()
                            DoEndGameInstructions()
                        Case 30 And levels.level = 29
                            DoEndGameInstructions()
                        Case 40 And levels.level = 39
                            DoEndGameInstructions()
                        Case 50 And levels.level = 49
                            DoEndGameInstructions()
                        Case 60 And levels.level = 59
                            DoEndGameInstructions()
                        Case 70 And levels.level = 69
                            DoEndGameInstructions()
                        Case 80 And levels.level = 79
                            DoEndGameInstructions()
                        Case 90 And levels.level = 89
                            DoEndGameInstructions()
                        Case 100 And levels.level = 99
                            DoEndGameInstructions()
                        Case Else
                            AddOnlyExperience()
                            MsgBox("Congratulations, you reached the next level.")
                            levels.highscore = levels.highscore + Integer.Parse(Label7.Text)
                            levels.level = levels.level + 1
                            If Achievements.RadioButton4.Checked = False Then CheckAchievement()
                            levels.score = 0
                            levels.currentExperience = 0
                            GetValues()
                            Button1.Enabled = True
                            Button8.Enabled = True
                            Button10.Enabled = True
                            Button9.Enabled = False
                            Button13.Enabled = False
                            ComboBox1.Enabled = True
                            Panel1.Enabled = False
                    End Select


                End If
            Else
                levels.score = levels.score + levels.incrementValue * Shop.pbScorePercent
                levels.highscore = levels.highscore + levels.incrementValue * Shop.pbScorePercent
                levels.currentExperience = levels.currentExperience + levels.incrementValue
                GetValues()
                GetColourRandom()
                NextIncrementValue()
            End If
        Else
            levelBeforeMistake = levels.level
            mistakeCaused = True
            Label11.Text = "You recently made a mistake. Achievements may not be earned from now."
            Label11.Visible = True
            ' Under sudden death the colour is left as it is, and the tick keeps Panel9 black.
            If SDTimer.Enabled Then
                levels.score = levels.score - (levels.score * 0.1)
                GetValues()
            Else
                Label8.Visible = True
                Label7.Text = Integer.Parse(Label7.Text) - 1
                GetValues()
                GetColourRandom()
                NextIncrementValue()
            End If
        End If
        ' Reset after both outcomes, including when the round has just ended.
        ShowingAchievement = False
    End Sub

End Class
