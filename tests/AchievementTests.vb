''' <summary>
''' Plays rounds through the harness and checks when achievements are earned and how they show: the
''' ach*_Show flags on Form1, a banner that grows the window from 790×375 to 790×451 and writes its
''' text to Label9, and the gallery's panels and labels. Most tests reach a level through
''' FinishLevel, so the number passed is the level completed. Options on the Achievements form turn
''' achievements, the banner or pausing on and off. A mistake blocks achievements until one of the
''' side panel's restore buttons clears it.
''' </summary>
Public Class AchievementTests

    ''' <summary>
    ''' Starts a round on the given level and completes it with one right answer, so FinishLevel(4)
    ''' leaves the game on level 5.
    ''' </summary>
    Private Shared Sub FinishLevel(ByVal level As Integer)
        levels.level = level
        Forms.Form1.Button1.PerformClick()
        FillBarButOne()
        RightButton().PerformClick()
    End Sub

    <Fact>
    Public Sub FinishingLevelFourEarnsReachLevelFiveInBannerAndGallery()
        Play(Sub()
                 Dim game = Forms.Form1
                 ' Completing level 3 earns nothing and keeps the window short; only completing
                 ' level 4 earns ach13 and adds 76 pixels of height for the banner.
                 FinishLevel(3)
                 Assert.Equal(0, Form1.ach13_Show)
                 Assert.Equal(New Size(790, 375), game.Size)
                 FinishLevel(4)
                 Assert.Equal(1, Form1.ach13_Show)
                 Assert.Equal("Reach level 5!", game.Label9.Text)
                 Assert.Equal(New Size(790, 451), game.Size)
                 Assert.Equal(Color.Orange, Forms.Achievements.Panel6.BackColor)
                 Assert.Equal("Achieved!", Forms.Achievements.Label3.Text)
                 Assert.Equal("Not achieved", Forms.Achievements.Label4.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub SuddenDeathScoresGoToTheirOwnTab()
        Play(Sub()
                 Dim game = Forms.Form1
                 ' Index 3 changes the mode, which opens the reset dialog that Yes confirms; a
                 ' high score of 5000 set before the right answer lets the score achievements be
                 ' checked at once.
                 game.ComboBox1.SelectedIndex = 3
                 game.Button1.PerformClick()
                 levels.highscore = 5000
                 RightButton().PerformClick()
                 ' ach1 stays unearned while ach7 and ach8 are earned, so a score in this mode
                 ' counts toward its own achievements.
                 Assert.Equal(0, Form1.ach1_Show)
                 Assert.Equal(1, Form1.ach7_Show)
                 Assert.Equal(1, Form1.ach8_Show)
                 Assert.Equal("Violent Score!", game.Label9.Text)
             End Sub, AddressOf Yes)
    End Sub

    <Fact>
    Public Sub TheBannerOpensTheGalleryOnItsTabAsTheSidePanelDoes()
        Dim tabs As New List(Of String)
        Play(Sub()
                 Dim game = Forms.Form1
                 Forms.Achievements.TabControl1.SelectedTab = Forms.Achievements.TabPage4
                 FinishLevel(4)
                 ' Clicking the banner's link hides the banner, as clicking the banner area does
                 ' below.
                 Raise(game.LinkLabel2, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(game.LinkLabel2.Links(0)))
                 Assert.Equal(New Size(790, 375), game.Size)
                 FinishLevel(9)
                 Assert.Equal("Reach level 10!", game.Label9.Text)
                 Assert.Equal(New Size(790, 451), game.Size)
                 Raise(game.achievementArea, "OnClick", EventArgs.Empty)
                 Assert.Equal(New Size(790, 375), game.Size)
                 game.Button10.PerformClick()
                 game.Button11.PerformClick()
             End Sub, Function(dialog)
                          ' Records the tab that each gallery dialog opens on and returns True so
                          ' the harness closes it; TabPage4 was preselected, yet both record
                          ' Levels.
                          tabs.Add(CType(dialog, Achievements).TabControl1.SelectedTab.Text)
                          Return True
                      End Function)
        Assert.Equal({"Levels", "Levels"}, tabs)
    End Sub

    <Fact>
    Public Sub NoAchievementsWhenTurnedOffOrAfterAMistakeUntilARestore()
        Play(Sub()
                 Dim game = Forms.Form1
                 ' RadioButton4 turns achievements off, so completing level 4 earns nothing;
                 ' RadioButton3 turns them back on.
                 Forms.Achievements.RadioButton4.Checked = True
                 FinishLevel(4)
                 Assert.Equal(0, Form1.ach13_Show)
                 Forms.Achievements.RadioButton3.Checked = True

                 levels.level = 4
                 game.Button1.PerformClick()
                 ' A wrong answer sets mistakeCaused, so completing the level still moves to level
                 ' 5 but earns no achievement.
                 WrongButton().PerformClick()
                 FillBarButOne()
                 RightButton().PerformClick()
                 Assert.Equal(0, Form1.ach13_Show)
                 Assert.Equal(5, levels.level)
                 Raise(game.Button8, "OnMouseHover", EventArgs.Empty)
                 Assert.True(game.Panel6.Visible)
                 Raise(game.Button8, "OnMouseLeave", EventArgs.Empty)
                 Assert.False(game.Panel6.Visible)

                 game.Button10.PerformClick()
                 ' One click on btnRestoreAch1 leaves the flag set; the second clears it at the
                 ' cost of a level, from 5 back to 4.
                 game.btnRestoreAch1.PerformClick()
                 Assert.True(game.mistakeCaused)
                 game.btnRestoreAch1.PerformClick()
                 Assert.False(game.mistakeCaused)
                 Assert.Equal(4, levels.level)

                 game.mistakeCaused = True
                 ' btnRestoreAch2 clears the flag instead by taking 10 from 200 reserved
                 ' experience, leaving 190.
                 Form1.reservedExperience = 200
                 game.btnRestoreAch2.PerformClick()
                 game.btnRestoreAch2.PerformClick()
                 Assert.False(game.mistakeCaused)
                 Assert.Equal(190, Form1.reservedExperience)
                 Assert.Contains("10 was negated from your previously 200 reserved experience.", Messages)

                 FinishLevel(4)
                 Assert.Equal(1, Form1.ach13_Show)
             End Sub)
    End Sub

    <Fact>
    Public Sub ReachLevelTwentyUnlocksTheFirstLevelCapUpgrade()
        Dim enabled As Boolean
        Play(Sub()
                 Dim game = Forms.Form1
                 ' Completing level 19 earns ach16; 2500 reserved experience then buys the shop's
                 ' Button4, spending all of it and raising levelCap from 20 to 30.
                 FinishLevel(19)
                 Assert.Equal(1, Form1.ach16_Show)
                 Form1.reservedExperience = 2500
                 game.Button10.PerformClick()
                 game.Button16.PerformClick()
                 Assert.Equal(30, Form1.levelCap)
                 Assert.Equal(0, Form1.reservedExperience)
             End Sub, Function(dialog)
                          Dim shop As Shop = dialog
                          enabled = shop.Button4.Enabled
                          shop.Button4.PerformClick()
                          shop.Button4.PerformClick()
                          Assert.Equal("Purchased", shop.Button4.Text)
                          Return True
                      End Function)
        Assert.True(enabled)
    End Sub

    <Fact>
    Public Sub WithNoBannerAndPauseAnEarnedAchievementOnlyPausesTheGame()
        Play(Sub()
                 Dim game = Forms.Form1
                 ' RadioButton2 and CheckBox2 turn the banner off and pausing on; mode index 1
                 ' needs the reset dialog that Yes confirms.
                 Forms.Achievements.RadioButton2.Checked = True
                 Forms.Achievements.CheckBox2.Checked = True
                 game.ComboBox1.SelectedIndex = 1
                 game.Button1.PerformClick()
                 levels.level = 4
                 FillBarButOne()
                 RightButton().PerformClick()
                 Assert.Equal(1, Form1.ach13_Show)
                 Assert.Equal(New Size(790, 375), game.Size)
                 ' With no banner the window keeps its height and Label9 stays empty, but the game
                 ' pauses: Button9 reads Resume and Timer1 stops.
                 Assert.Equal("", game.Label9.Text)
                 Assert.Equal("Resume", game.Button9.Text)
                 Assert.False(game.Timer1.Enabled)
             End Sub, AddressOf Yes)
    End Sub

End Class
