''' <summary>
''' Clicks the main form's buttons and inspects each dialog they open inside the handler given to
''' Play, copying what it shows into a local list that is asserted after Play returns. Shared fields
''' on levels, Form1 and Shop are set directly before the clicks, and the last test writes a save
''' with SaveGame first so the shop reads loaded values.
''' </summary>
Public Class ShopTests

    <Fact>
    Public Sub HighScoresAndAboutShowTheCurrentValues()
        Dim shown As New List(Of String)
        Play(Sub()
                 Dim game = Forms.Form1
                 levels.highscore = 1234
                 levels.level = 6
                 Form1.reservedExperience = 321
                 game.Button1.PerformClick()
                 RightButton().PerformClick()
                 game.Button9.PerformClick()
                 game.Button10.Enabled = True
                 game.Button10.PerformClick()
                 game.Button12.PerformClick()
                 ' The link is marked unvisited and its click is raised through the protected
                 ' OnLinkClicked method, since a LinkLabel has no PerformClick.
                 game.LinkLabel1.Links(0).Visited = False
                 Raise(game.LinkLabel1, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(game.LinkLabel1.Links(0)))
             End Sub, Function(dialog)
                          If TypeOf dialog Is High_Scores Then
                              Dim scores As High_Scores = dialog
                              shown.Add(scores.Label3.Text & " " & scores.Label5.Text & " " & scores.Label7.Text & " " & scores.Label9.Text)
                          Else
                              ' Any dialog other than High_Scores is converted to AboutBox1, so a
                              ' third dialog type would make this conversion throw.
                              Dim about As AboutBox1 = dialog
                              shown.Add(about.Label2.Text & " " & about.Label3.Text)
                          End If
                          Return True
                      End Function)
        Assert.Equal(2, shown.Count)
        ' The high score only has to be four digits starting with 1, for example 1234, while level
        ' 6 and experience 321 must appear exactly as set.
        Assert.Matches("^1\d{3} 6 321 1 \(No Rank\)$", shown(0))
        Assert.Equal("Colour Matching Version 1.0.0.0", shown(1))
    End Sub

    <Fact>
    Public Sub PurchasesChargeTheirPriceAndTakeEffect()
        Dim states As New List(Of Boolean)
        Play(Sub()
                 Dim game = Forms.Form1
                 Form1.skillPoint = 100
                 Form1.reservedExperience = 2400
                 game.Button10.PerformClick()
                 game.Button16.PerformClick()
                 ' Checked once the shop is done: one point of gain, all 2400 experience spent and
                 ' a percent of 1.02, although the handler clicked that purchase twice.
                 Assert.Equal(1, Shop.pbScoreGain)
                 Assert.Equal(0, Form1.reservedExperience)
                 Assert.Equal(1.02!, Shop.pbScorePercent)

                 game.Button1.PerformClick()
                 levels.incrementValue = 50
                 RightButton().PerformClick()
                 ' With an increment of 50 a click scores 51, so the purchase changes what each
                 ' scoring click earns.
                 Assert.Equal(51, levels.score)
             End Sub, Function(dialog)
                          Dim shop As Shop = dialog
                          states.Add(shop.Button1.Enabled)
                          states.Add(shop.Button7.Enabled)
                          ' The second click checks that a bought upgrade is not charged again,
                          ' and the button must end up disabled.
                          Raise(shop.Button1, "OnMouseClick")
                          Raise(shop.Button1, "OnMouseClick")
                          states.Add(shop.Button1.Enabled)
                          states.Add(shop.Button3.Enabled)
                          Raise(shop.Button3, "OnMouseClick")
                          Raise(shop.Button3, "OnMouseClick")
                          Assert.Equal("1", Forms.Form1.btnTimerReviver.Text)
                          states.Add(shop.Button3.Enabled)
                          Return True
                      End Function)
        ' Order follows the adds: Button1 and Button7 enabled on opening, Button1 disabled after
        ' buying, Button3 enabled before its purchase and disabled after.
        Assert.Equal({True, True, False, True, False}, states)
    End Sub

    <Fact>
    Public Sub ALoadedCapUpgradeOffersTheNextOne()
        Dim states As New List(Of Boolean)
        SaveGame(Sub()
                     Form1.levelCap = 30
                     Form1.reservedExperience = 4000
                 End Sub)
        Play(Sub()
                 Dim game = Forms.Form1
                 game.Button10.PerformClick()
                 game.Button15.PerformClick()
                 game.Button16.PerformClick()
             End Sub, Function(dialog)
                          Dim shop As Shop = dialog
                          ' A cap of 30 loaded from the save marks the first cap upgrade purchased
                          ' and leaves the next one enabled.
                          states.Add(shop.Button4.Text = "Purchased")
                          states.Add(shop.Button8.Enabled)
                          Return True
                      End Function, saved:=True)
        Assert.Equal({True, True}, states)
    End Sub

End Class
