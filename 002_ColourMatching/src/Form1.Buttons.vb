' Runs the main game form's buttons and timers. A click on Button7 is scored by whether Panel9 is
' purple. A correct pick adds score and experience toward ProgressBar1's maximum, and when that
' maximum would be reached it either levels up in place or ends the round, depending on
' ComboBox1's mode. A wrong pick records a mistake and costs either score or time. Other handlers
' reset, pause, save, load and open the achievement, high score and shop dialogs, while the three
' time-reviver buttons add time to Label7 and start cooldown timers that only count while Timer1
' runs. Most handlers share the levels object and the flags mistakeCaused, loadExecuted and
' ShowingAchievement, and refresh the display through GetValues.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A click counts as correct only when Panel9 is purple. A correct click either adds one
    ''' increment of score and experience, or, when that increment would fill ProgressBar1, takes
    ''' the level-up path for the current ComboBox1 mode.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        'Decrease score when a wrong colour is clicked.
        If (Panel9.BackColor = Color.Purple) Then
            ' Achievements are checked only while Achievements.RadioButton4 is unchecked; the same
            ' guard is used again after a level up in the round-ending modes.
            If Achievements.RadioButton4.Checked = False Then
                CheckAchievement()
            End If
            AddToSkill()
            'Check if current experience == max.

            If ProgressBar1.Value + levels.incrementValue >= ProgressBar1.Maximum Then
                'Add rest of experience.
                If ComboBox1.SelectedIndex = 1 Or ComboBox1.SelectedIndex = 3 Then
                    ' Modes 1 and 3 level up without stopping the round: the level, the experience
                    ' needed, the increment and the Label7 value all grow, and play continues with
                    ' new colours.
                    levels.level += 1

                    ' Uses the level after the increment. Going from level 1 to 2 adds 2 * 200 =
                    ' 400 to experience_required, so 400 becomes 800; going from 2 to 3 then adds
                    ' 600.
                    levels.experience_required += levels.level * 200

                    levels.incrementValue += 8

                    ' Label7 must hold an integer as text, because Integer.Parse throws otherwise;
                    ' each level up in these modes adds 15 to it.
                    Label7.Text = Integer.Parse(Label7.Text) + 15

                    ' Each Case value is an integer And a Boolean, where True is -1 and False is
                    ' 0. Case 5 And levels.level < 10 is therefore 5 when the level is below 10
                    ' and 0 otherwise. So level 5 gives 4 colours, level 10 gives 5 and level 15
                    ' gives 6, and every other level leaves levels.colours unchanged.
                    Select Case levels.level
                        Case 5 And levels.level < 10
                            levels.colours = 4
                        Case 10 And levels.level < 15
                            levels.colours = 5
                        Case 15
                            levels.colours = 6
                    End Select

                    'Give player a level up.
                    GetValues()

                    GetColourRandom()
                ElseIf ComboBox1.SelectedIndex = 0 Or ComboBox1.SelectedIndex = 2 Then
                    ' Modes 0 and 2 end the round at each level up, so the game timer is stopped
                    ' before deciding whether the level cap has been reached.
                    Timer1.Stop()

                    ' Case 20 And levels.level = 19 evaluates to 20 only when the level is 19, and
                    ' to 0 otherwise. DoEndGameInstructions therefore runs only when levelCap is a
                    ' listed cap and the player is on the level just below it. For example, cap 30
                    ' at level 12 falls through to Case Else.
                    Select Case levelCap
                        Case 20 And levels.level = 19
                            ' Unlike the other achievement checks, this one runs without looking
                            ' at Achievements.RadioButton4.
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
                            ' Finishes an ordinary level. Experience is added, the Label7 value is
                            ' folded into the high score and the level advances, while the
                            ' per-level score and experience go back to zero.
                            AddOnlyExperience()

                            MsgBox("Congratulations, you reached the next level.")

                            ' The value still left in Label7 is added to the high score, so 25
                            ' left adds 25.
                            levels.highscore += Integer.Parse(Label7.Text)

                            levels.level += 1

                            If Achievements.RadioButton4.Checked = False Then
                                CheckAchievement()
                            End If

                            ' Only the per-level values are cleared here; level and highscore
                            ' carry into the next round.
                            levels.score = 0
                            levels.currentExperience = 0
                            GetValues()

                            ' Button1, Button8 and Button10 are enabled, Button9 and Button13
                            ' disabled, ComboBox1 re-enabled and Panel1 disabled. This matches the
                            ' layout Button13_Click leaves, except that Button8 stays enabled
                            ' here.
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
                'Calculate score percentage.
                levels.score = levels.score + (levels.incrementValue * Shop.pbScorePercent)
                ' Score and highscore rise by the same amount, incrementValue times
                ' Shop.pbScorePercent; an increment of 10 with a factor of 1.5 adds 15 to both.
                levels.highscore = levels.highscore + (levels.incrementValue * Shop.pbScorePercent)
                ' Experience rises by the plain increment, without the shop factor.
                levels.currentExperience += levels.incrementValue
                GetValues()
                GetColourRandom()
                ' Called after the score update, so the amount just added used the old
                ' incrementValue and the new one applies from the next correct click.
                NextIncrementValue()
            End If

        Else
            'for achievements
            levelBeforeMistake = levels.level

            ' Once set, mistakeCaused stays True until Button8_Click or Button13_Click resets the
            ' game. levelBeforeMistake keeps the level at which the mistake happened.
            mistakeCaused = True

            Label11.Text = "You recently made a mistake. Achievements may not be earned from now."
            Label11.Visible = True

            ' A wrong pick is punished according to SDTimer. While it runs, 10% of the current
            ' score is taken (250 drops to 225) and the colours are not redrawn. Otherwise one is
            ' taken from Label7 and a new colour set and increment are drawn.
            If SDTimer.Enabled Then
                levels.score = levels.score - (levels.score * 0.1)
                GetValues()
            Else
                Label8.Visible = True
                Label7.Text = Integer.Parse(Label7.Text) - 1 'decrease time by 1

                GetValues()

                GetColourRandom()
                NextIncrementValue()
            End If
        End If
        ' Cleared after every click, so a later Resume in Button9_Click does not call DoResize for
        ' an achievement shown before this click.
        ShowingAchievement = False
    End Sub

    ''' <summary>
    ''' Returns levels and the flags to starting values: level 1, 3 colours, 400 experience
    ''' required, timeMax 60, and zero score, highscore and experience. Button8 then disables itself
    ''' until the level-end path in Button7_Click enables it again.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Label11.Visible = False
        levels.level = 1
        intInc = 0
        ' Clearing mistakeCaused and hiding Label11 undoes what a wrong pick in Button7_Click
        ' sets.
        mistakeCaused = False
        levels.score = 0
        levels.highscore = 0
        levels.colours = 3
        levels.experience_required = 400
        levels.timeMax = 60
        levels.currentExperience = 0
        Button8.Enabled = False
        'Reset script to default settings for the player.
    End Sub

    ''' <summary>
    ''' The reset dialog opens only when resetEnabled is set and no load is in progress.
    ''' resetEnabled is cleared before ShowDialog, so a further selection change raised while the
    ''' dialog is open does not open it a second time.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        'previousIndex to track what the player has previously selected in the dropdown.

        If loadExecuted = False Then ' if the loadgame code has not been executed.
            If resetEnabled = True Then ' if the player is about to select another game mode.
                resetEnabled = False
                reset.ShowDialog()
            End If
        End If

    End Sub
    ''' <summary>
    ''' The pause state is read from Button9's text, so any code that pauses must also set the text
    ''' to "Resume", as Form1_Deactivate does; any other text makes a click do nothing.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        'Pause button.
        'If game is paused.
        'If player switches gamemode, see code under LoadGame_Click
        'And under form1_click

        If Button9.Text = "Pause" Then
            Timer1.Stop()
            Panel1.Enabled = False
            Button9.Text = "Resume"
        ElseIf Button9.Text = "Resume" Then
            ' If an achievement was showing when the game paused, DoResize runs before play
            ' resumes.
            If ShowingAchievement = True Then
                DoResize()
            End If
            Timer1.Start()
            Panel1.Enabled = True
            Button9.Text = "Pause"
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        AboutBox1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Toggles Panel3; clicking the form itself hides it again through Form1_Click.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        'visible if false, and invvisible if true
        If Panel3.Visible = True Then
            Panel3.Visible = False
        Else
            Panel3.Visible = True
        End If
        Button10.BackgroundImage = Nothing
    End Sub

    Private Sub Form1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click
        Panel3.Visible = False
    End Sub

    ''' <summary>
    ''' Label9's text chooses the gallery tab. The four level goals open TabPage1, the six ranked
    ''' scores TabPage2, the four numbered titles TabPage3 and the remaining six scores TabPage4.
    ''' Any other text opens nothing, and DoResize runs once the gallery closes.
    ''' </summary>
    Private Sub achievementArea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles achievementArea.Click
        'Only open gallery if an achievement is shown (defined by hand cursor).
        If achievementArea.Cursor = Cursors.Hand Then
            Select Case Label9.Text
                Case "Reach level 5!"
                    ' The tab is selected before ShowDialog, which blocks until the gallery is
                    ' closed.
                    Achievements.TabControl1.SelectedTab = Achievements.TabPage1
                    Achievements.ShowDialog()
                    DoResize()

                Case "Reach level 10!"
                    Achievements.TabControl1.SelectedTab = Achievements.TabPage1
                    Achievements.ShowDialog()
                    DoResize()

                Case "Reach level 15!"
                    Achievements.TabControl1.SelectedTab = Achievements.TabPage1
                    Achievements.ShowDialog()
                    DoResize()

                Case "Reach level 20!"
                    Achievements.TabControl1.SelectedTab = Achievements.TabPage1
                    Achievements.ShowDialog()
                    DoResize()

                Case "Beginner's Score!"
                    Achievements.TabControl1.SelectedTab = Achievements.TabPage2
                    Achievements.ShowDialog()
                    DoResize()

                Case "Intermediate's Score!"
                    Achievements.TabControl1.SelectedTab = Achievements.TabPage2
                    Achievements.ShowDialog()
                    DoResize()

                Case "Artisan's Score!"
                    Achievements.TabControl1.SelectedTab = Achievements.TabPage2
                    Achievements.ShowDialog()
                    DoResize()

                Case "Expert's Score!"
                    Achievements.TabControl1.SelectedTab = Achievements.TabPage2
                    Achievements.ShowDialog()
                    DoResize()

                Case "Professional's Score!"
                    Achievements.TabControl1.SelectedTab = Achievements.TabPage2
                    Achievements.ShowDialog()
                    DoResize()

                Case "Master's Score!"
                    Achievements.TabControl1.SelectedTab = Achievements.TabPage2
                    Achievements.ShowDialog()
                    DoResize()

                Case "Death 5!"
                    Achievements.TabControl1.SelectedTab = Achievements.TabPage3
                    Achievements.ShowDialog()
                    DoResize()

                Case "Chaos 10!"
                    Achievements.TabControl1.SelectedTab = Achievements.TabPage3
                    Achievements.ShowDialog()
                    DoResize()

                Case "Invulnerable 15!"
                    Achievements.TabControl1.SelectedTab = Achievements.TabPage3
                    Achievements.ShowDialog()
                    DoResize()

                Case "Conqueror 20!"
                    Achievements.TabControl1.SelectedTab = Achievements.TabPage3
                    Achievements.ShowDialog()
                    DoResize()

                Case "Wreckless Score!"
                    Achievements.TabControl1.SelectedTab = Achievements.TabPage4
                    Achievements.ShowDialog()
                    DoResize()

                Case "Violent Score!"
                    Achievements.TabControl1.SelectedTab = Achievements.TabPage4
                    Achievements.ShowDialog()
                    DoResize()

                Case "Destructible Score!"
                    Achievements.TabControl1.SelectedTab = Achievements.TabPage4
                    Achievements.ShowDialog()
                    DoResize()

                Case "Vulnerable Score!"
                    Achievements.TabControl1.SelectedTab = Achievements.TabPage4
                    Achievements.ShowDialog()
                    DoResize()

                Case "Tempest Score!"
                    Achievements.TabControl1.SelectedTab = Achievements.TabPage4
                    Achievements.ShowDialog()
                    DoResize()

                Case "Disastrous Score!"
                    Achievements.TabControl1.SelectedTab = Achievements.TabPage4
                    Achievements.ShowDialog()
                    DoResize()
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Unlike achievementArea_Click, no tab is chosen here before the gallery opens.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Achievements.ShowDialog()
        Button11.BackgroundImage = Nothing
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        'Open the high scores window.
        High_Scores.ShowDialog()
        ' Reset after the modal dialog returns, so the button shows its plain look once the window
        ' closes.
        Button12.BackgroundImage = Nothing
    End Sub

    ''' <summary>
    ''' Banks the current round through AddExperienceAndScore, then stops the timer and returns
    ''' levels to the same starting values as Button8_Click, together with the between-rounds
    ''' control layout. Button9 is set back to "Pause" so Button9_Click's text check treats the next
    ''' round as running.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        AddExperienceAndScore()

        MsgBox("You reserved experience. You can check this by looking at your high scores or by visiting the Achievements gallery.")

        Button9.Text = "Pause"
        Label11.Visible = False
        Panel1.Enabled = False
        Button13.Enabled = False
        Button9.Enabled = False
        Button8.Enabled = False
        Button1.Enabled = True
        ComboBox1.Enabled = True
        Button10.Enabled = True

        Timer1.Stop()
        Label11.Visible = False
        levels.level = 1

        intInc = 0

        mistakeCaused = False
        levels.score = 0
        levels.highscore = 0
        levels.colours = 3
        levels.experience_required = 400
        levels.timeMax = 60
        levels.currentExperience = 0

        Button8.Enabled = False
        'Reset script to default settings for the player.
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Sets the form to a fixed 790 by 375 pixels whatever its current size.
        Me.Size = New Size(790, 375)
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        ' Writes the save first, then enables Button15.
        saveinfo.WriteInfo()
        ' Loading is offered from the start, so that a game saved in an earlier run can be loaded.
        Button15.Enabled = True
        Button14.BackgroundImage = Nothing
    End Sub

    ''' <summary>
    ''' loadExecuted is True only while the load runs, so any ComboBox1 change raised by ReadInfo or
    ''' the calls after it skips the reset dialog. The selection from before the load is kept in
    ''' previousIndex. Saved data is read first, then achievements, and GetValues shows the result.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        loadExecuted = True

        previousIndex = ComboBox1.SelectedIndex

        saveinfo.ReadInfo()
        ReadAchievements()
        GetValues()

        Button15.BackgroundImage = Nothing

        loadExecuted = False
    End Sub

    ''' <summary>
    ''' Losing focus pauses a running round exactly as Button9 would, leaving it reading "Resume".
    ''' Nothing happens when Button9 is disabled, the round is already paused or Panel1 is off.
    ''' </summary>
    Private Sub Form1_Deactivate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        'If deactivated.
        If Button9.Enabled = True Then
            If Button9.Text = "Pause" And _
                Panel1.Enabled = True Then
                Timer1.Stop()
                Panel1.Enabled = False
                Button9.Text = "Resume"
            End If
        End If
    End Sub

    ''' <summary>
    ''' The mouse handlers for Button1 and the buttons below follow one pattern: the hover image on
    ''' enter, the pressed image on down, and no image on up or leave.
    ''' </summary>
    Private Sub Button1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.MouseEnter
        Button1.BackgroundImage = My.Resources.button_hover
    End Sub

    Private Sub Button1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseUp
        Button1.BackgroundImage = Nothing
    End Sub

    Private Sub Button1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.BackgroundImage = Nothing
    End Sub

    Private Sub Button1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseDown
        Button1.BackgroundImage = My.Resources.button_down
    End Sub

    Private Sub Button8_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.MouseEnter
        Button8.BackgroundImage = My.Resources.button_hover
    End Sub

    Private Sub Button8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.MouseLeave
        Button8.BackgroundImage = Nothing
        ' Leaving Button8 also hides Panel6.
        Panel6.Visible = False
    End Sub

    Private Sub Button8_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button8.MouseUp
        Button8.BackgroundImage = Nothing
    End Sub

    Private Sub Button8_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button8.MouseDown
        Button8.BackgroundImage = My.Resources.button_down
    End Sub

    Private Sub Button9_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button9.MouseDown
        Button9.BackgroundImage = My.Resources.button_down
    End Sub

    Private Sub Button9_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.MouseEnter
        Button9.BackgroundImage = My.Resources.button_hover
    End Sub

    Private Sub Button9_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.MouseLeave
        Button9.BackgroundImage = Nothing
    End Sub

    Private Sub Button9_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button9.MouseUp
        Button9.BackgroundImage = Nothing
    End Sub


    Private Sub Button13_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button13.MouseDown
        Button13.BackgroundImage = My.Resources.button_down
    End Sub

    Private Sub Button13_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.MouseEnter
        Button13.BackgroundImage = My.Resources.button_hover
    End Sub

    Private Sub Button13_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.MouseLeave
        Button13.BackgroundImage = Nothing
    End Sub

    Private Sub Button13_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button13.MouseUp
        Button13.BackgroundImage = Nothing
    End Sub

    Private Sub Button10_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button10.MouseDown
        Button10.BackgroundImage = My.Resources.button_down
    End Sub

    Private Sub Button10_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.MouseEnter
        Button10.BackgroundImage = My.Resources.button_hover
    End Sub

    Private Sub Button10_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.MouseLeave
        Button10.BackgroundImage = Nothing
    End Sub

    Private Sub Button10_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button10.MouseUp
        Button10.BackgroundImage = Nothing
    End Sub

    Private Sub Button15_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button15.MouseDown
        Button15.BackgroundImage = My.Resources.button_down
    End Sub

    Private Sub Button15_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.MouseEnter
        Button15.BackgroundImage = My.Resources.button_hover
    End Sub

    Private Sub Button15_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.MouseLeave
        Button15.BackgroundImage = Nothing
    End Sub

    Private Sub Button15_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button15.MouseUp
        Button15.BackgroundImage = Nothing
    End Sub

    Private Sub Button14_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button14.MouseDown
        Button14.BackgroundImage = My.Resources.button_down
    End Sub

    Private Sub Button14_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.MouseEnter
        Button14.BackgroundImage = My.Resources.button_hover
    End Sub

    Private Sub Button14_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.MouseLeave
        Button14.BackgroundImage = Nothing
    End Sub

    Private Sub Button14_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button14.MouseUp
        Button14.BackgroundImage = Nothing
    End Sub

    Private Sub Button12_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button12.MouseDown
        Button12.BackgroundImage = My.Resources.button_down
    End Sub

    Private Sub Button12_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.MouseEnter
        Button12.BackgroundImage = My.Resources.button_hover
    End Sub

    Private Sub Button12_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.MouseLeave
        Button12.BackgroundImage = Nothing
    End Sub

    Private Sub Button12_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button12.MouseUp
        Button12.BackgroundImage = Nothing
    End Sub

    Private Sub Button11_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button11.MouseDown
        Button11.BackgroundImage = My.Resources.button_down
    End Sub

    Private Sub Button11_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.MouseEnter
        Button11.BackgroundImage = My.Resources.button_hover
    End Sub

    Private Sub Button11_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.MouseLeave
        Button11.BackgroundImage = Nothing
    End Sub

    Private Sub Button11_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button11.MouseUp
        Button11.BackgroundImage = Nothing
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        ' Progress is written before closing, so every close through this button saves.
        saveinfo.WriteInfo()
        Close()

    End Sub

    ''' <summary>
    ''' The title-bar buttons always show an image. Leave restores the normal one, and mouse up
    ''' shows the hover image because the pointer is still over the button.
    ''' </summary>
    Private Sub btnClose_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnClose.MouseDown
        btnClose.BackgroundImage = My.Resources.exit_button_down
    End Sub

    Private Sub btnClose_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.MouseEnter
        btnClose.BackgroundImage = My.Resources.exit_button_hover
    End Sub

    Private Sub btnClose_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.MouseLeave
        btnClose.BackgroundImage = My.Resources.exit_button
    End Sub

    Private Sub btnClose_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnClose.MouseUp
        btnClose.BackgroundImage = My.Resources.exit_button_hover
    End Sub

    Private Sub btnMinimize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMinimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub btnMinimize_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnMinimize.MouseDown
        btnMinimize.BackgroundImage = My.Resources.minimize_button_down

    End Sub

    Private Sub btnMinimize_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMinimize.MouseEnter
        btnMinimize.BackgroundImage = My.Resources.minimize_button_hover
    End Sub

    Private Sub btnMinimize_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMinimize.MouseLeave
        btnMinimize.BackgroundImage = My.Resources.minimize_button
    End Sub

    Private Sub btnMinimize_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnMinimize.MouseUp
        btnMinimize.BackgroundImage = My.Resources.minimize_button_hover
    End Sub

    Private Sub Button16_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button16.MouseDown
        Button16.BackgroundImage = My.Resources.button_down
    End Sub

    Private Sub Button16_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.MouseEnter
        Button16.BackgroundImage = My.Resources.button_hover
    End Sub

    Private Sub Button16_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.MouseLeave
        Button16.BackgroundImage = Nothing
    End Sub

    Private Sub Button16_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button16.MouseUp
        Button16.BackgroundImage = Nothing
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Shop.ShowDialog()
        Button16.BackgroundImage = Nothing
    End Sub

    ''' <summary>
    ''' The button's text shows how many of this item remain, and at "0" a click does nothing.
    ''' Otherwise it adds 10 to Label7, spends one from Shop.tempTimeReviver, disables the button
    ''' and starts Timer2 for the cooldown.
    ''' </summary>
    Private Sub btnTimerReviver_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTimerReviver.Click
        If btnTimerReviver.Text = "0" Then
            Exit Sub
        End If

        Label7.Text = Integer.Parse(Label7.Text) + 10
        Shop.tempTimeReviver -= 1
        btnTimerReviver.Text = Shop.tempTimeReviver
        btnTimerReviver.Enabled = False
        ' The cooldown shown starts from timeE's current value; after a completed cooldown,
        ' Timer2_Tick sets it back to 45.
        Label15.Text = timeE & " CD"

        Timer2.Start()

    End Sub

    ''' <summary>
    ''' Counts only while Timer1 is enabled, so pausing the game freezes the cooldown. Each counting
    ''' tick removes one, and at zero the timer stops, the button is re-enabled and timeE is
    ''' refilled. From 45 it takes 45 ticks to reach 0 and one more to re-enable.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If Timer1.Enabled = True Then
            If timeE = 0 Then
                Timer2.Stop()
                btnTimerReviver.Enabled = True
                Label15.Text = "Enabled"
                timeE = 45

            Else
                timeE = timeE - 1
                Label15.Text = timeE & " CD"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the basic reviver with a larger effect: 24 is added to Label7, one
    ''' Shop.tempEnhTimeReviver is spent, and Timer3 cools down from timeEnh.
    ''' </summary>
    Private Sub btnEnhTimeReviver_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnhTimeReviver.Click
        If btnEnhTimeReviver.Text = "0" Then
            Exit Sub
        End If

        Label7.Text = Integer.Parse(Label7.Text) + 24
        Shop.tempEnhTimeReviver -= 1
        btnEnhTimeReviver.Text = Shop.tempEnhTimeReviver
        btnEnhTimeReviver.Enabled = False
        Label16.Text = timeEnh & " CD"

        Timer3.Start()
    End Sub

    ''' <summary>
    ''' Like Timer2_Tick it pauses with Timer1, but it refills timeEnh to 55 when the cooldown ends.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        If Timer1.Enabled = True Then
            If timeEnh = 0 Then
                Timer3.Stop()
                btnEnhTimeReviver.Enabled = True
                Label16.Text = "Enabled"
                timeEnh = 55
            Else
                timeEnh = timeEnh - 1
                Label16.Text = timeEnh & " CD"
            End If
        End If
    End Sub

    ''' <summary>
    ''' The strongest reviver adds 40 to Label7, spends one Shop.tempSuperTimeReviver and cools down
    ''' on Timer4 from timeSuper.
    ''' </summary>
    Private Sub btnSuperTimeRevive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSuperTimeRevive.Click
        If btnSuperTimeRevive.Text = "0" Then
            Exit Sub
        End If

        Label7.Text = Integer.Parse(Label7.Text) + 40
        Shop.tempSuperTimeReviver -= 1
        btnSuperTimeRevive.Text = Shop.tempSuperTimeReviver
        btnSuperTimeRevive.Enabled = False
        Label17.Text = timeSuper & " CD"

        Timer4.Start()
    End Sub

    ''' <summary>
    ''' Like the other cooldowns it pauses with Timer1, and it refills timeSuper to 75 when done.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        If Timer1.Enabled = True Then
            If timeSuper = 0 Then
                Timer4.Stop()
                btnSuperTimeRevive.Enabled = True
                Label17.Text = "Enabled"
                timeSuper = 75
            Else
                timeSuper = timeSuper - 1
                Label17.Text = timeSuper & " CD"
            End If
        End If
    End Sub

End Class
