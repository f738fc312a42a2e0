Imports System.Data.OleDb

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When True, every round start replaces Label11's text with the achievements warning; when
    ''' False, the label is hidden instead.
    ''' </summary>
    Public mistakeCaused As Boolean
    ''' <summary>
    ''' Reset to False only when a round starts on a level from 20 to 90 in steps of ten that passes
    ''' its levelCap check; nothing else in this method changes it.
    ''' </summary>
    Public messageShown As Boolean

    ''' <summary>
    ''' Enabled when a round starts; in the continue branch only when a level case actually runs.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Label6 only has its Visible property changed in Button1_Click, never its text. The continue
    ''' modes show it after the Select, even when no level case runs, and the restart modes hide it.
    ''' </summary>
    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label5 is handled in step with Label6 at every point in this method, so a round start always
    ''' shows or hides the two labels together.
    ''' </summary>
    Friend WithEvents Label5 As System.Windows.Forms.Label
    ''' <summary>
    ''' This is a Windows Forms timer, so its Tick events are raised on the UI thread and cannot run
    ''' in the middle of this handler. Start sets its Enabled property to True. The last block of
    ''' Button1_Click reads Enabled to decide whether to move the form's buttons into the playing
    ''' state, so Enabled is the one signal that a round is running.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' Button9's text is compared with "Resume" and reset at the start of every click, before the
    ''' mode is checked. Its Enabled property is set only in the last block, and only when Timer1
    ''' ends up enabled.
    ''' </summary>
    Friend WithEvents Button9 As System.Windows.Forms.Button

    ''' <summary>
    ''' Starts a round: resets the pause button, updates the mistake warning, shrinks the window
    ''' from one exact size, then loads a level and starts play according to the mode in ComboBox1.
    ''' The button text, warning and window steps run for every mode, including a selection that
    ''' matches no branch.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' A round can be started while the game shows "Resume", so the button goes back to "Pause"
        ' to match the running timer. Any other text is left as it is.
        If Button9.Text = "Resume" Then
            ' Changing the text does not enable Button9. If no round starts below and the timer
            ' was not already running, the click ends with the button reading "Pause" while it
            ' keeps whatever Enabled state it had.
            Button9.Text = "Pause"
        End If
        ' Label11 is not made visible on this path, so the warning only shows if the label is
        ' already visible.
        If mistakeCaused = True Then
            ' Nothing in this method sets mistakeCaused back to False, so each round start
            ' rewrites the same warning text for as long as the flag stays True.
            Label11.Text = "You recently made a mistake. Achievements may not be earned from now."
        Else
            ' Only Visible changes on this path. The text is not cleared, so the label keeps any
            ' warning text written in an earlier round.
            Label11.Visible = False
        End If
        ' Only the exact size 790 x 451 is changed, to 790 x 375: the width stays the same and the
        ' height drops by 76. Any other size, even one pixel off, is left alone.
        If Me.Width = 790 And Me.Height = 451 Then
            ' VB's And evaluates both comparisons, and both must hold. The new height is not 451,
            ' so the check fails on the next click. For example, 790 x 451 becomes 790 x 375, and
            ' a second start at 790 x 375 leaves the size alone, so repeated starts never shrink
            ' the window further.
            Me.Size = New Size(790, 375)
        End If
        ' Both continue modes share this branch, so they behave the same here. Any difference
        ' between them lies outside this method.
        If ComboBox1.SelectedIndex = 0 Or ComboBox1.SelectedIndex = 2 Then
            ' A level outside 1 to 99 matches no Case, so nothing is loaded, Panel1 is not enabled
            ' and the timer does not start. Label5 and Label6 are still shown below.
            Select Case levels.level
                ' Every case keeps the same order: load the level, show timeMax, GetValues, enable
                ' Panel1, start Timer1, pick a colour. Keep that order when editing one case so
                ' all levels behave alike.
                Case 1
                    ' Select Case reads levels.level once, before any case runs, and VB cases
                    ' never fall through. Even if level_1() changes levels.level, this click runs
                    ' only the Case 1 block and never goes on to Case 2 or any later case.
                    levels.level_1()
                    ' Set after the level_N call, so the label shows timeMax as that call leaves
                    ' it, not the previous round's value.
                    Label7.Text = levels.timeMax
                    ' GetValues runs after both level_1() and the Label7 update. If it reads
                    ' fields of levels, it sees the values that level_1() left, not those of the
                    ' previous round.
                    GetValues()
                    ' Timer1 starts right after this, so the last block of the method sets
                    ' Panel1.Enabled to True again, and the panel ends up enabled either way. This
                    ' line is what has the panel enabled while GetColourRandom runs.
                    Panel1.Enabled = True
                    ' The timer starts before the first colour is picked, so the countdown is
                    ' already running when the colour appears.
                    Timer1.Start()
                    ' If GetColourRandom throws, the timer is already running and Panel1 is
                    ' enabled, but the rest of the method is never reached, including the block
                    ' that switches the buttons and disables ComboBox1.
                    GetColourRandom()
                Case 2
                    ' Each Case N calls the matching level_N method by hand, so a new level number
                    ' needs its own Case here. Without one, that number falls through with nothing
                    ' loaded and no timer started.
                    levels.level_2()
                    ' Label7 is updated before GetValues and Timer1.Start, so the label already
                    ' shows the timeMax that level_2() left when the timer begins running.
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    ' Nothing in this method stops Timer1 before starting it, so Start may be
                    ' called on a timer that is already running. The last block treats a fresh
                    ' start and an already running timer the same way.
                    Timer1.Start()
                    GetColourRandom()
                Case 3
                    levels.level_3()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 4
                    levels.level_4()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 5
                    levels.level_5()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 6
                    levels.level_6()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 7
                    levels.level_7()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 8
                    levels.level_8()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 9
                    levels.level_9()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                ' Level 10 has no levelCap check, unlike levels 20 to 90, so it always starts.
                Case 10
                    levels.level_10()
                    ' Label7 is set only inside a case, so on a click where no case runs it keeps
                    ' the previous round's time. Level 10 always reaches this line because its
                    ' case has no gate.
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 11
                    levels.level_11()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 12
                    levels.level_12()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 13
                    levels.level_13()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 14
                    levels.level_14()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 15
                    levels.level_15()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 16
                    levels.level_16()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 17
                    levels.level_17()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 18
                    levels.level_18()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 19
                    ' Levels 11 to 19 ignore levelCap entirely, as does every number that is not a
                    ' multiple of ten from 20 to 90. With levelCap = 20, levels 19 and 21 both
                    ' start while only level 20 is held back.
                    levels.level_19()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                ' VB applies = before Not, so each gate reads as Not (levelCap = 20), in effect
                ' levelCap <> 20. Tracing level 20: levelCap 20 makes the test False and skips the
                ' block, while levelCap 30 or 0 makes it True and the level starts. Each gate
                ' compares levelCap only with its own case number.
                Case 20
                    ' When levelCap is 20, the whole block is skipped. No level is loaded, the
                    ' timer does not start, Panel1 keeps its current state and messageShown is not
                    ' reset. Label5 and Label6 are still shown after the Select.
                    If Not levelCap = 20 Then
                        ' messageShown is cleared before the level loads, and only on these
                        ' every-tenth levels.
                        messageShown = False
                        ' messageShown is cleared just before level_20() runs, so level_20()
                        ' always begins with the flag False. When the gate fails, the flag keeps
                        ' whatever value the previous round left.
                        levels.level_20()
                        Label7.Text = levels.timeMax
                        GetValues()
                        ' When the gate fails, Panel1 is not enabled here. The last block enables
                        ' it only if Timer1 was already running before this click; otherwise the
                        ' panel keeps the state it had.
                        Panel1.Enabled = True
                        Timer1.Start()
                        GetColourRandom()
                    End If
                Case 21
                    levels.level_21()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 22
                    levels.level_22()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 23
                    levels.level_23()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 24
                    levels.level_24()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 25
                    levels.level_25()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 26
                    levels.level_26()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 27
                    levels.level_27()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 28
                    levels.level_28()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 29
                    levels.level_29()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 30
                    ' Same gate as level 20, compared with 30.
                    If Not levelCap = 30 Then
                        messageShown = False
                        ' With levelCap = 20, this gate still passes for level 30 because it
                        ' compares levelCap with 30 only. A cap equal to one multiple of ten never
                        ' blocks any other level.
                        levels.level_30()
                        Label7.Text = levels.timeMax
                        GetValues()
                        Panel1.Enabled = True
                        Timer1.Start()
                        GetColourRandom()
                    End If
                Case 31
                    levels.level_31()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 32
                    levels.level_32()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 33
                    levels.level_33()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 34
                    levels.level_34()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 35
                    levels.level_35()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 36
                    levels.level_36()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 37
                    levels.level_37()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 38
                    levels.level_38()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 39
                    levels.level_39()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 40
                    ' Same gate as level 20, compared with 40.
                    If Not levelCap = 40 Then
                        messageShown = False
                        ' A levelCap other than 20, 30 and so on up to 90 matches no gate. For
                        ' example, levelCap = 25 or levelCap = 0 lets every level from 1 to 99
                        ' start.
                        levels.level_40()
                        Label7.Text = levels.timeMax
                        GetValues()
                        Panel1.Enabled = True
                        Timer1.Start()
                        GetColourRandom()
                    End If
                Case 41
                    levels.level_41()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 42
                    levels.level_42()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 43
                    levels.level_43()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 44
                    levels.level_44()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 45
                    levels.level_45()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 46
                    levels.level_46()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 47
                    levels.level_47()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 48
                    levels.level_48()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 49
                    levels.level_49()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 50
                    ' Same gate as level 20, compared with 50.
                    If Not levelCap = 50 Then
                        messageShown = False
                        ' Label7 is assigned only inside the gate, so when level 50 is held back
                        ' the label keeps showing the previous round's timeMax.
                        levels.level_50()
                        Label7.Text = levels.timeMax
                        GetValues()
                        Panel1.Enabled = True
                        Timer1.Start()
                        GetColourRandom()
                    End If
                Case 51
                    levels.level_51()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 52
                    levels.level_52()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 53
                    levels.level_53()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 54
                    levels.level_54()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 55
                    levels.level_55()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 56
                    levels.level_56()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 57
                    levels.level_57()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 58
                    levels.level_58()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 59
                    levels.level_59()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 60
                    ' Same gate as level 20, compared with 60.
                    If Not levelCap = 60 Then
                        messageShown = False
                        ' GetValues and GetColourRandom are skipped along with level_60() when the
                        ' gate fails, so that click neither refreshes the values nor picks a new
                        ' colour.
                        levels.level_60()
                        Label7.Text = levels.timeMax
                        GetValues()
                        Panel1.Enabled = True
                        Timer1.Start()
                        GetColourRandom()
                    End If
                Case 61
                    levels.level_61()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 62
                    levels.level_62()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 63
                    levels.level_63()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 64
                    levels.level_64()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 65
                    levels.level_65()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 66
                    levels.level_66()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 67
                    levels.level_67()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 68
                    levels.level_68()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 69
                    levels.level_69()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 70
                    ' Same gate as level 20, compared with 70.
                    If Not levelCap = 70 Then
                        messageShown = False
                        ' Timer1.Start() sits inside the gate. That is what keeps the last block
                        ' from switching the buttons when level 70 is held back, as long as the
                        ' timer was not already running.
                        levels.level_70()
                        Label7.Text = levels.timeMax
                        GetValues()
                        Panel1.Enabled = True
                        Timer1.Start()
                        GetColourRandom()
                    End If
                Case 71
                    levels.level_71()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 72
                    levels.level_72()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 73
                    levels.level_73()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 74
                    levels.level_74()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 75
                    levels.level_75()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 76
                    levels.level_76()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 77
                    levels.level_77()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 78
                    levels.level_78()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 79
                    levels.level_79()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 80
                    ' Same gate as level 20, compared with 80.
                    If Not levelCap = 80 Then
                        messageShown = False
                        ' The eight gated cases, 20 to 90, differ only in the number checked and
                        ' the level method called. An edit to one gate should be made to all eight
                        ' to keep them alike.
                        levels.level_80()
                        Label7.Text = levels.timeMax
                        GetValues()
                        Panel1.Enabled = True
                        Timer1.Start()
                        GetColourRandom()
                    End If
                Case 81
                    levels.level_81()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 82
                    levels.level_82()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 83
                    levels.level_83()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 84
                    levels.level_84()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 85
                    levels.level_85()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 86
                    levels.level_86()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 87
                    levels.level_87()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 88
                    levels.level_88()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 89
                    levels.level_89()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 90
                    ' Same gate as level 20, compared with 90.
                    If Not levelCap = 90 Then
                        messageShown = False
                        ' Level 90 is the last gated case. Levels 91 to 98 below start with no
                        ' levelCap check, as does level 99.
                        levels.level_90()
                        Label7.Text = levels.timeMax
                        GetValues()
                        Panel1.Enabled = True
                        Timer1.Start()
                        GetColourRandom()
                    End If
                Case 91
                    levels.level_91()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 92
                    levels.level_92()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 93
                    levels.level_93()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 94
                    levels.level_94()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 95
                    levels.level_95()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 96
                    levels.level_96()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 97
                    levels.level_97()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                Case 98
                    levels.level_98()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()
                ' Last level handled. Level 99 has no levelCap check, and any higher level falls
                ' through with nothing started.
                Case 99
                    levels.level_99()
                    Label7.Text = levels.timeMax
                    GetValues()
                    Panel1.Enabled = True
                    Timer1.Start()
                    GetColourRandom()

            End Select
            ' These run after the Select whether or not a case started a round, so a gated or
            ' out-of-range level still shows both labels.
            Label5.Visible = True
            Label6.Visible = True
        ElseIf ComboBox1.SelectedIndex = 1 Or ComboBox1.SelectedIndex = 3 Then
            ' The restart modes set the starting values directly rather than calling
            ' levels.level_1(). Level 1 then starts with incrementValue 40, timeMax 60, score 0
            ' and 3 colours, and Label7 shows 60.
            levels.level = 1
            ' The restart branch never enters the Select, so no levelCap gate applies and
            ' messageShown is left as it is. With levelCap = 20, a restart still begins at level
            ' 1. This branch does not enable Panel1 itself; it leaves that to the last block,
            ' which runs because Timer1.Start below sets Enabled.
            levels.incrementValue = 40
            levels.timeMax = 60
            ' Score is cleared only on restart. The continue branch keeps whatever score
            ' levels.score already holds.
            levels.score = 0
            ' colours is reset to 3 along with the other level fields before GetValues runs, so
            ' the restart begins with 3 whatever value the last level left in it.
            levels.colours = 3
            ' Label7 is updated after timeMax is reset, so it shows 60 rather than the previous
            ' level's time.
            Label7.Text = levels.timeMax
            ' The restart modes hide Label5 and Label6, while the continue modes show them, so
            ' switching modes between rounds toggles them.
            Label5.Visible = False
            Label6.Visible = False
            ' Called only after the level fields above are reset, and in the same order as the
            ' continue branch: values, then timer, then colour. Moving it above the assignments
            ' would let it see the previous round's level values.
            GetValues()
            ' Unlike the continue branch, nothing here can skip Start, so indexes 1 and 3 always
            ' lead into the last block. That block enables Panel1 and switches the buttons, even
            ' though this branch sets none of them itself.
            Timer1.Start()
            GetColourRandom()
        End If
        ' A round that really started leaves the between-rounds state.
        If Timer1.Enabled = True Then
            ' Timer1.Enabled is True after any Start in this click, but also when the timer was
            ' already running before the click. With SelectedIndex -1, meaning no selection, or
            ' any index above 3, neither branch runs. This block then depends only on that earlier
            ' timer state.
            Panel1.Enabled = True
            ' Button9 and Button13 are enabled only here. On a click that starts nothing, they
            ' keep whatever Enabled state they had before.
            Button9.Enabled = True
            Button13.Enabled = True
            ' A disabled button raises no Click from the user, so this handler cannot run again
            ' from Button1 until the button is enabled again.
            Button1.Enabled = False
            ' Button8 and Button10 are switched off together with Button1. When this block is
            ' skipped, every control listed here keeps its current Enabled state.
            Button8.Enabled = False
            Button10.Enabled = False
            ' With ComboBox1 disabled, the player cannot change the mode during the round, so
            ' SelectedIndex stays at the value read above.
            ComboBox1.Enabled = False
        End If
    End Sub

End Class
