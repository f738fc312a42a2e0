' Drives the main window of a colour-matching game: it tracks a skill counter and reserved
' experience, flashes random colours into Panel9, and awards twenty achievements kept as shared
' integer flags. The mode chosen in ComboBox1 steers most methods: indexes 2 and 3 count as sudden
' death, and indexes 0 and 2 redraw the increment through the current level's routine.
' CheckAchievement works out the level reached and calls EarnAchievement for each threshold met.
' EarnAchievement sets the flag once, repaints the Achievements form through ReadAchievements and
' grows the window with DoResize to show the banner. Game state is read from the shared members of
' levels and Shop.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents btnTimerReviver As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents btnEnhTimeReviver As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents btnSuperTimeRevive As System.Windows.Forms.Button
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents FormDragTimer As System.Windows.Forms.Timer
    Friend WithEvents btnBackUp As System.Windows.Forms.Button
    Friend WithEvents btnRestore As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents btnRestoreAch1 As System.Windows.Forms.Button
    Friend WithEvents btnRestoreAch2 As System.Windows.Forms.Button

    Public Shared levelCap As Integer = 20
    ''' <summary>
    ''' Shared across all Form1 instances; AddToSkill raises it by at most one per call.
    ''' </summary>
    Public Shared skillPoint As Integer
    ''' <summary>
    ''' True for ComboBox1 indexes 2 and 3; the setter discards its value, so assigning it has no
    ''' effect and the mode follows the combo box alone.
    ''' </summary>
    Public Property SuddenDeathActivated As Boolean
        Get
            If (ComboBox1.SelectedIndex = 2 Or ComboBox1.SelectedIndex = 3) Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
        End Set
    End Property
    ''' <summary>
    ''' Makes one training attempt. Below 100 a point is always added. Above that, each tier rolls
    ''' rng.Next(0, N) and adds a point only on the top outcome, so the chance falls from 1 in 2 at
    ''' Apprentice to 1 in 11 at Prominent. The label shows the new count with the name of the tier
    ''' the count was in before the attempt, so 99 becomes "100 (No Rank)" and only the next call
    ''' shows Apprentice. A negative count matches no branch and leaves both count and label
    ''' unchanged.
    ''' </summary>
    Public Sub AddToSkill()
        Dim trainAchieved As Integer
        Dim rng As New Random

        If (Form1.skillPoint >= 0 And Form1.skillPoint < 100) Then
            Form1.skillPoint += 1

            Label13.Text = Form1.skillPoint & " (No Rank)"


        ElseIf (Form1.skillPoint >= 100 And Form1.skillPoint < 250) Then
            ' Next(0, 2) returns 0 or 1, so a point comes on half the calls; the next tier draws 0
            ' to 3 and wins only on 3, a 1 in 4 chance.
            trainAchieved = rng.Next(0, 2)
            If (trainAchieved >= 1) Then
                Form1.skillPoint += 1

            End If
            Label13.Text = Form1.skillPoint & " (Apprentice)"

        ElseIf (Form1.skillPoint >= 250 And Form1.skillPoint < 450) Then
            trainAchieved = rng.Next(0, 4)
            If (trainAchieved >= 3) Then
                Form1.skillPoint += 1
            End If
            Label13.Text = Form1.skillPoint & " (Journeyman)"

        ElseIf (Form1.skillPoint >= 450 And Form1.skillPoint < 700) Then
            trainAchieved = rng.Next(0, 5)
            If (trainAchieved >= 4) Then
                Form1.skillPoint += 1
            End If
            Label13.Text = Form1.skillPoint & " (Artisan)"

        ElseIf (Form1.skillPoint >= 700 And Form1.skillPoint < 1000) Then
            trainAchieved = rng.Next(0, 6)
            If (trainAchieved >= 5) Then
                Form1.skillPoint += 1
            End If

            Label13.Text = Form1.skillPoint & " (Expert)"

        ElseIf (Form1.skillPoint >= 1000 And Form1.skillPoint < 1350) Then
            trainAchieved = rng.Next(0, 7)
            If (trainAchieved >= 6) Then
                Form1.skillPoint += 1
            End If
            Label13.Text = Form1.skillPoint & " (Professional)"

        ElseIf (Form1.skillPoint >= 1350 And Form1.skillPoint < 1750) Then
            trainAchieved = rng.Next(0, 8)
            If (trainAchieved >= 7) Then
                Form1.skillPoint += 1

            End If
            Label13.Text = Form1.skillPoint & " (Master)"
        ElseIf (Form1.skillPoint >= 1750 And Form1.skillPoint < 2200) Then
            trainAchieved = rng.Next(0, 9)
            If (trainAchieved >= 8) Then
                Form1.skillPoint += 1
            End If

            Label13.Text = Form1.skillPoint & " (Grand Master)"
        ElseIf (Form1.skillPoint >= 2200 And Form1.skillPoint < 2700) Then
            trainAchieved = rng.Next(0, 10)
            If (trainAchieved >= 9) Then
                Form1.skillPoint += 1
            End If

            Label13.Text = Form1.skillPoint & " (Illustrious)"
        ElseIf (Form1.skillPoint >= 2700 And Form1.skillPoint < 3250) Then
            trainAchieved = rng.Next(0, 11)
            If (trainAchieved >= 10) Then
                Form1.skillPoint += 1
            End If
            Label13.Text = Form1.skillPoint & " (Prominent)"

        ElseIf (Form1.skillPoint >= 3250) Then
            trainAchieved = rng.Next(0, 12)
            ' From 3250 up, the roll has 12 outcomes and one of them adds a point.
            If (trainAchieved >= 11) Then
                Form1.skillPoint += 1
            End If
            Label13.Text = Form1.skillPoint & " (Eminent)"


        End If


    End Sub
    ''' <summary>
    ''' Experience banked from finished rounds; the Double produced by the formulas below is rounded
    ''' back to Integer each time it is added.
    ''' </summary>
    Public Shared reservedExperience As Integer

    ''' <summary>
    ''' VB's / yields a Double, so a score of 2500 with a percent of 2 adds 2.5 * 2 = 5. A
    ''' fractional sum is rounded to the nearest integer, halves going to the even neighbour.
    ''' </summary>
    Public Sub AddOnlyExperience()
        reservedExperience += (levels.score / 1000) * Shop.pbExperiencePercent
        Label11.Text = "Experience reserved."
        Label11.Visible = True
    End Sub
    ''' <summary>
    ''' Banks the same amount as AddOnlyExperience in each of the four modes and mirrors the total
    ''' into Achievements.TextBox1; with no mode selected (index -1) nothing is added.
    ''' </summary>
    Public Sub AddExperienceAndScore()

        If (ComboBox1.SelectedIndex = 0) Then


            reservedExperience += (levels.score / 1000) * Shop.pbExperiencePercent

            Achievements.TextBox1.Text = reservedExperience

        ElseIf (ComboBox1.SelectedIndex = 1) Then

            reservedExperience += (levels.score / 1000) * Shop.pbExperiencePercent

            Achievements.TextBox1.Text = reservedExperience

        ElseIf (ComboBox1.SelectedIndex = 2) Then

            reservedExperience += (levels.score / 1000) * Shop.pbExperiencePercent

            Achievements.TextBox1.Text = reservedExperience

        ElseIf (ComboBox1.SelectedIndex = 3) Then


            reservedExperience += (levels.score / 1000) * Shop.pbExperiencePercent

            Achievements.TextBox1.Text = reservedExperience

        End If


    End Sub

    ''' <summary>
    ''' Each achN_Show is an earned flag: 1 means earned, and anything else, including the default
    ''' 0, means not. In CheckAchievement, 13 to 16 are normal level goals, 1 to 6 normal score
    ''' goals, 17 to 20 sudden-death level goals and 7 to 12 sudden-death score goals.
    ''' </summary>
    Public Shared ach1_Show As Integer
    Public Shared ach2_Show As Integer
    Public Shared ach3_Show As Integer
    Public Shared ach4_Show As Integer
    Public Shared ach5_Show As Integer
    Public Shared ach6_Show As Integer
    Public Shared ach7_Show As Integer
    Public Shared ach8_Show As Integer
    Public Shared ach9_Show As Integer
    Public Shared ach10_Show As Integer
    Public Shared ach11_Show As Integer
    Public Shared ach12_Show As Integer
    Public Shared ach13_Show As Integer

    Public Shared ach14_Show As Integer
    Public Shared ach15_Show As Integer
    Public Shared ach16_Show As Integer
    Public Shared ach17_Show As Integer
    Public Shared ach18_Show As Integer
    Public Shared ach19_Show As Integer
    Public Shared ach20_Show As Integer

    Public Shared IsInstalled As Boolean
    Public Sub Access()
        Form1.IsInstalled = True
    End Sub
    ''' <summary>
    ''' Paints the matching Achievements panel orange and sets its label to "Achieved!" for every
    ''' flag equal to 1. It only sets and never clears, so a flag put back to 0 leaves its panel as
    ''' it was. Panel and label numbers do not follow the flag numbers; the pairs below are the
    ''' mapping to keep when moving controls.
    ''' </summary>
    Public Shared Sub ReadAchievements()
        If (Form1.ach13_Show = 1) Then
            Achievements.Panel6.BackColor = Color.Orange
            Achievements.Label3.Text = "Achieved!"
        End If
        If (Form1.ach14_Show = 1) Then
            Achievements.Panel3.BackColor = Color.Orange
            Achievements.Label4.Text = "Achieved!"
        End If
        If (Form1.ach15_Show = 1) Then
            Achievements.Panel4.BackColor = Color.Orange
            Achievements.Label7.Text = "Achieved!"

        End If


        If (Form1.ach16_Show = 1) Then
            Achievements.Panel5.BackColor = Color.Orange
            Achievements.Label10.Text = "Achieved!"

        End If

        If (Form1.ach1_Show = 1) Then
            Achievements.Panel13.BackColor = Color.Orange
            Achievements.Label22.Text = "Achieved!"

        End If

        If (Form1.ach2_Show = 1) Then
            Achievements.Panel10.BackColor = Color.Orange
            Achievements.Label19.Text = "Achieved!"

        End If

        If (Form1.ach3_Show = 1) Then
            Achievements.Panel9.BackColor = Color.Orange

            Achievements.Label16.Text = "Achieved!"
        End If

        If (Form1.ach4_Show = 1) Then
            Achievements.Panel8.BackColor = Color.Orange

            Achievements.Label13.Text = "Achieved!"
        End If

        If (Form1.ach5_Show = 1) Then
            Achievements.Panel11.BackColor = Color.Orange

            Achievements.Label25.Text = "Achieved!"
        End If

        If (Form1.ach6_Show = 1) Then
            Achievements.Panel12.BackColor = Color.Orange

            Achievements.Label28.Text = "Achieved!"
        End If

        If (Form1.ach17_Show = 1) Then
            Achievements.Panel18.BackColor = Color.Orange

            Achievements.Label40.Text = "Achieved!"
        End If

        If (Form1.ach18_Show = 1) Then
            Achievements.Panel17.BackColor = Color.Orange

            Achievements.Label37.Text = "Achieved!"
        End If

        If (Form1.ach19_Show = 1) Then
            Achievements.Panel16.BackColor = Color.Orange

            Achievements.Label34.Text = "Achieved!"
        End If

        If (Form1.ach20_Show = 1) Then
            Achievements.Panel15.BackColor = Color.Orange

            Achievements.Label31.Text = "Achieved!"
        End If

        If (Form1.ach7_Show = 1) Then
            Achievements.Panel25.BackColor = Color.Orange

            Achievements.Label58.Text = "Achieved!"
        End If

        If (Form1.ach8_Show = 1) Then
            Achievements.Panel24.BackColor = Color.Orange

            Achievements.Label55.Text = "Achieved!"
        End If

        If (Form1.ach9_Show = 1) Then
            Achievements.Panel23.BackColor = Color.Orange

            Achievements.Label52.Text = "Achieved!"
        End If

        If (Form1.ach10_Show = 1) Then
            Achievements.Panel22.BackColor = Color.Orange

            Achievements.Label49.Text = "Achieved!"
        End If

        If (Form1.ach11_Show = 1) Then
            Achievements.Panel21.BackColor = Color.Orange

            Achievements.Label46.Text = "Achieved!"
        End If

        If (Form1.ach12_Show = 1) Then
            Achievements.Panel20.BackColor = Color.Orange

            Achievements.Label43.Text = "Achieved!"
        End If

    End Sub

    ''' <summary>
    ''' Toggles the window between the short 790x375 layout and the tall 790x451 one that shows the
    ''' achievement banner; at any other size it does nothing.
    ''' </summary>
    Public Sub DoResize()
        If (Me.Width = 790 And Me.Height = 375) Then
            Me.Size = New Size(790, 451)
        ElseIf (Me.Width = 790 And Me.Height = 451) Then
            Me.Size = New Size(790, 375)
        End If
    End Sub
    ''' <summary>
    ''' Derived from the size alone, so it stays in step with DoResize; the setter ignores its
    ''' value.
    ''' </summary>
    Public Property ShowingAchievement As Boolean
        Get
            If (Me.Width = 790 And Me.Height = 451) Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
        End Set
    End Property

    Public timeE As Integer = 45
    Public timeEnh As Integer = 55
    Public timeSuper As Integer = 75
    Public loadExecuted As Boolean

    ''' <summary>
    ''' Pushes the shared levels state into the labels and progress bar. Maximum is set before Value
    ''' because ProgressBar rejects a Value above its Maximum: with experience at 120 of 150 on a
    ''' bar still capped at 100, setting Value first would throw.
    ''' </summary>
    Public Sub GetValues()
        Label3.Text = "Level: " & levels.level
        Label4.Text = "Score: " & levels.score
        Label6.Text = levels.highscore
        Label10.Text = "Experience: " & levels.currentExperience & " / " & levels.experience_required
        ProgressBar1.Maximum = levels.experience_required
        ProgressBar1.Value = levels.currentExperience
        Achievements.TextBox1.Text = reservedExperience
    End Sub

    ''' <summary>
    ''' levels.colours is the exclusive upper bound of the draw, so a value of 3 limits the panel to
    ''' red, green and blue; a roll of 6 or more matches no case and keeps the previous colour.
    ''' </summary>
    Public Sub GetColourRandom()
        Select Case levels.r.Next(0, levels.colours)
            Case 0
                Panel9.BackColor = Color.Red
            Case 1
                Panel9.BackColor = Color.Green
            Case 2
                Panel9.BackColor = Color.Blue
            Case 3
                Panel9.BackColor = Color.Orange
            Case 4
                Panel9.BackColor = Color.Aqua
            Case 5
                Panel9.BackColor = Color.Purple
        End Select
    End Sub

    ''' <summary>
    ''' In the continue modes each right answer is worth a fresh value from the current level's
    ''' range, so that level's level_N routine runs again. The restart modes keep their worth.
    ''' </summary>
    Public Sub NextIncrementValue()
        ' Reflection looks up a public shared parameterless method named after the level, such as
        ' level_4 at level 4. If none exists, GetMethod returns Nothing and the Invoke call
        ' throws.
        If ComboBox1.SelectedIndex = 0 Or ComboBox1.SelectedIndex = 2 Then
            GetType(levels).GetMethod("level_" & levels.level).Invoke(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Starts the flashing that SDTimer_Tick keeps going until the round or the sudden-death mode
    ''' ends.
    ''' </summary>
    Public Sub StartSuddenDeathTimer()
        SDTimer.Start()
    End Sub

    ''' <summary>
    ''' Shows a colour between Timer1's ticks, which turn the panel black again. Stops once the round
    ''' is not running or the mode is no sudden-death mode.
    ''' </summary>
    Private Sub SDTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Timer1.Enabled = False Or SuddenDeathActivated = False Then
            SDTimer.Stop()
        Else
            GetColourRandom()
        End If
    End Sub

    ''' <summary>
    ''' Nothing is earned after a mistake. An answer that fills the bar in a running round counts
    ''' the level it reaches; once the round has stopped, the level has already been raised.
    ''' </summary>
    Public Sub CheckAchievement()
        ' A mistake ends the check before any flag is tested, even goals the high score already
        ' qualifies for.
        If mistakeCaused = True Then
            Exit Sub
        End If
        Dim levelReached As Integer = levels.level
        ' Looks ahead by one answer: at level 4 with the bar at 90 of 100 and an increment of 10,
        ' 90 + 10 >= 100, so the level-5 goal is earned on this answer rather than after the level
        ' changes.
        If Timer1.Enabled = True And ProgressBar1.Value + levels.incrementValue >= ProgressBar1.Maximum Then
            levelReached = levels.level + 1
        End If
        ' Thresholds are cumulative, so reaching level 10 in one check earns both the 5 and 10
        ' goals. Score goals read levels.highscore, not the current score, and EarnAchievement
        ' skips anything already earned.
        If SuddenDeathActivated = False Then
            If levelReached >= 5 Then EarnAchievement(ach13_Show, "Reach level 5!")
            If levelReached >= 10 Then EarnAchievement(ach14_Show, "Reach level 10!")
            If levelReached >= 15 Then EarnAchievement(ach15_Show, "Reach level 15!")
            If levelReached >= 20 Then EarnAchievement(ach16_Show, "Reach level 20!")
            If levels.highscore >= 1000 Then EarnAchievement(ach1_Show, "Beginner's Score!")
            If levels.highscore >= 5000 Then EarnAchievement(ach2_Show, "Intermediate's Score!")
            If levels.highscore >= 10000 Then EarnAchievement(ach3_Show, "Artisan's Score!")
            If levels.highscore >= 25000 Then EarnAchievement(ach4_Show, "Expert's Score!")
            If levels.highscore >= 50000 Then EarnAchievement(ach5_Show, "Professional's Score!")
            If levels.highscore >= 100000 Then EarnAchievement(ach6_Show, "Master's Score!")
        Else
            If levelReached >= 5 Then EarnAchievement(ach17_Show, "Death 5!")
            If levelReached >= 10 Then EarnAchievement(ach18_Show, "Chaos 10!")
            If levelReached >= 15 Then EarnAchievement(ach19_Show, "Invulnerable 15!")
            If levelReached >= 20 Then EarnAchievement(ach20_Show, "Conqueror 20!")
            If levels.highscore >= 1000 Then EarnAchievement(ach7_Show, "Wreckless Score!")
            If levels.highscore >= 5000 Then EarnAchievement(ach8_Show, "Violent Score!")
            If levels.highscore >= 10000 Then EarnAchievement(ach9_Show, "Destructible Score!")
            If levels.highscore >= 25000 Then EarnAchievement(ach10_Show, "Vulnerable Score!")
            If levels.highscore >= 50000 Then EarnAchievement(ach11_Show, "Tempest Score!")
            If levels.highscore >= 100000 Then EarnAchievement(ach12_Show, "Disastrous Score!")
        End If
    End Sub

    ''' <summary>
    ''' Marks an achievement not yet earned, shows it in the gallery and, unless banners are off,
    ''' in the banner; pauses a running game when the gallery asks for it.
    ''' </summary>
    Private Sub EarnAchievement(ByRef achShow As Integer, ByVal caption As String)
        ' The flags passed ByRef are the shared fields themselves, so setting 1 here both stops
        ' repeats and is what ReadAchievements reads.
        If achShow = 1 Then
            Exit Sub
        End If
        achShow = 1
        ReadAchievements()
        If Achievements.RadioButton2.Checked = False Then
            Label9.Text = caption
            achievementArea.Cursor = Cursors.Hand
            ' The window only grows here; if the banner is already showing, it stays open with the
            ' new caption.
            If ShowingAchievement = False Then
                DoResize()
            End If
        End If
        If Achievements.CheckBox2.Checked = True And Timer1.Enabled = True Then
            Button9.PerformClick()
        End If
    End Sub

End Class
