''' <summary>
''' Runs the shop window, where reserved experience (Form1.reservedExperience) is spent on two
''' ten-rank passive bonuses, three stackable temporary items and a chain of eight level-cap
''' upgrades. SetToolTipText is the central refresh routine. It copies the balance into labels,
''' rebuilds the rank tooltips, recomputes the score and experience multipliers from the current
''' ranks, and enables or disables every purchase button. Each purchase button is a two-click state
''' machine driven by its own Text: the first click changes "Purchase" to "Confirm?", and the second
''' applies the deduction. Every completed purchase calls SetToolTipText again, so the gating
''' reflects the new balance. Purchase state lives in Shared fields here and in members of Form1,
''' while the other handlers only swap button images or collapse sections.
''' </summary>
Public Class Shop
    ''' <summary>
    ''' Current rank of the score-gain bonus, handled here from 0 to 10. Button1_MouseClick raises
    ''' it by one per confirmed purchase, and SetToolTipText maps it to the next price, the
    ''' requirement text and pbScorePercent.
    ''' </summary>
    Public Shared pbScoreGain As Integer
    ''' <summary>
    ''' Current rank of the end-of-game experience bonus, 0 to 10. Button2_MouseClick raises it by
    ''' one, and SetToolTipText maps it to the next price and pbExperiencePercent.
    ''' </summary>
    Public Shared pbGameExperience As Integer
    ''' <summary>
    ''' Number of time revivers bought. Each confirmed Button3 purchase adds one and copies the
    ''' count into Form1.btnTimerReviver.Text. Nothing in this class lowers it.
    ''' </summary>
    Public Shared tempTimeReviver As Integer
    ''' <summary>
    ''' Number of enhanced revivers bought. Button6_Click adds one and copies the count into
    ''' Form1.btnEnhTimeReviver.Text.
    ''' </summary>
    Public Shared tempEnhTimeReviver As Integer
    ''' <summary>
    ''' Number of super revivers bought. Button7_Click adds one and copies the count into
    ''' Form1.btnSuperTimeRevive.Text.
    ''' </summary>
    Public Shared tempSuperTimeReviver As Integer
    ''' <summary>
    ''' Score multiplier derived from pbScoreGain as 1 + 0.02 × rank. Within this class only
    ''' SetToolTipText writes it, so it reflects a new rank only after that method runs. Every
    ''' purchase handler calls that method.
    ''' </summary>
    Public Shared pbScorePercent As Single = 1 '1 = 100% / 100 score
    ''' <summary>
    ''' Experience multiplier derived from pbGameExperience as 1 + 0.01 × rank. Like pbScorePercent,
    ''' it is written only by SetToolTipText.
    ''' </summary>
    Public Shared pbExperiencePercent As Single = 1
    ''' <summary>
    ''' Refresh routine called from Shop_Load and after every purchase. It rebuilds all derived UI
    ''' state from the shared values, so it is the place to change prices, thresholds or
    ''' multipliers. The order near the end matters: the levelCap block must run before the
    ''' cap-upgrade gates, because those gates read the "Purchased" texts that the block writes.
    ''' </summary>
    Public Sub SetToolTipText()
        ' The balance is copied into this form's Label2 and into the Achievements form's TextBox1,
        ' so both show the value left after any deduction made by the handlers below.
        Label2.Text = Form1.reservedExperience
        Achievements.TextBox1.Text = Form1.reservedExperience
        ' Percentages listed in every score-gain tooltip. Rank n shows 2n percent, which matches
        ' the multiplier set for that rank: rank 3 lists 6% and sets 1.06. These locals are
        ' display-only and do not feed pbScorePercent.
        Dim pbScorePercent1 = 2
        Dim pbScorePercent2 = 4
        Dim pbScorePercent3 = 6
        Dim pbScorePercent4 = 8
        Dim pbScorePercent5 = 10
        Dim pbScorePercent6 = 12
        Dim pbScorePercent7 = 14
        Dim pbScorePercent8 = 16
        Dim pbScorePercent9 = 18
        Dim pbScorePercent10 = 20
        ' Each rank block does three things. It gates Button1 on the thresholds for buying the
        ' next rank, attaches a tooltip to Panel3 quoting that next rank's price, and sets the
        ' multiplier for the rank already owned. The blocks are separate Ifs, but only one can
        ' match because pbScoreGain has a single value.
        If pbScoreGain = 0 Then 'Scoregain increase active bonus tooltip
            ' Thresholds for buying rank 1. The 1800 quoted here is exactly what
            ' Button1_MouseClick deducts when pbScoreGain becomes 1. Checked rank by rank, the
            ' tooltip at rank n quotes the deduction applied on reaching rank n+1. Both conditions
            ' must hold.
            If Form1.skillPoint >= 100 And Form1.reservedExperience >= 1800 Then
                Button1.Enabled = True
            Else
                Button1.Enabled = False
            End If

            ' The rank tooltip is attached to Panel3. Button1 gets its own separate tooltip in
            ' Button1_MouseEnter with the confirm instructions.
            ToolTip1.SetToolTip(Panel3, "Rank 0 - " & "Increase Score Gain" & vbLf & "Price: 1800 RE" & vbLf & "Special Requirement: Apprentice Colour Matcher" & vbLf & vbLf & _
                                "Purchase to benefit from increased passive score gain." & vbLf & "Rank 1: " & pbScorePercent1 & "% score increase" & vbLf & "Rank 2: " & pbScorePercent2 & "% score increase" & vbLf & _
                                "Rank 3: " & pbScorePercent3 & "% score increase" & vbLf & "Rank 4: " & pbScorePercent4 & "% score increase" & vbLf & "Rank 5: " & pbScorePercent5 & "% score increase" & vbLf & _
                                "Rank 6: " & pbScorePercent6 & "% score increase" & vbLf & "Rank 7: " & pbScorePercent7 & "% score increase" & vbLf & "Rank 8: " & pbScorePercent8 & "% score increase" & vbLf & _
                                "Rank 9: " & pbScorePercent9 & "% score increase" & vbLf & "Rank 10: " & pbScorePercent10 & "% score increase")

            ' Rank 0 owns no bonus, so the multiplier is reset to 1 (100% of normal score).
            pbScorePercent = 1

        End If
        If pbScoreGain = 1 Then
            ' Buying rank 2 needs at least 250 skill points and 4000 reserved experience. With 260
            ' skill points and 3999 experience the button stays disabled, even though the skill
            ' check passes.
            If Form1.skillPoint >= 250 And Form1.reservedExperience >= 4000 Then
                Button1.Enabled = True
            Else
                Button1.Enabled = False
            End If

            ToolTip1.SetToolTip(Panel3, "Rank 1 - " & "Increase Score Gain" & vbLf & "Price: 4000 RE" & vbLf & "Special Requirement: Journeyman Colour Matcher" & vbLf & vbLf & _
                                "Purchase to benefit from increased passive score gain." & vbLf & "Rank 1: " & pbScorePercent1 & "% score increase" & vbLf & "Rank 2: " & pbScorePercent2 & "% score increase" & vbLf & _
                                "Rank 3: " & pbScorePercent3 & "% score increase" & vbLf & "Rank 4: " & pbScorePercent4 & "% score increase" & vbLf & "Rank 5: " & pbScorePercent5 & "% score increase" & vbLf & _
                                "Rank 6: " & pbScorePercent6 & "% score increase" & vbLf & "Rank 7: " & pbScorePercent7 & "% score increase" & vbLf & "Rank 8: " & pbScorePercent8 & "% score increase" & vbLf & _
                                "Rank 9: " & pbScorePercent9 & "% score increase" & vbLf & "Rank 10: " & pbScorePercent10 & "% score increase")

            ' Owning rank 1 gives 2% more score, stored as the factor 1.02.
            pbScorePercent = 1.02
        End If
        If pbScoreGain = 2 Then
            ' Rank 3 costs 6400 and needs 450 skill points. Both thresholds grow with rank, so a
            ' player can pass the balance check and still be blocked by skill.
            If Form1.skillPoint >= 450 And Form1.reservedExperience >= 6400 Then
                Button1.Enabled = True
            Else
                Button1.Enabled = False
            End If

            ToolTip1.SetToolTip(Panel3, "Rank 2 - " & "Increase Score Gain" & vbLf & "Price: 6400 RE" & vbLf & "Special Requirement: Artisan Colour Matcher" & vbLf & vbLf & _
                                "Purchase to benefit from increased passive score gain." & vbLf & "Rank 1: " & pbScorePercent1 & "% score increase" & vbLf & "Rank 2: " & pbScorePercent2 & "% score increase" & vbLf & _
                                "Rank 3: " & pbScorePercent3 & "% score increase" & vbLf & "Rank 4: " & pbScorePercent4 & "% score increase" & vbLf & "Rank 5: " & pbScorePercent5 & "% score increase" & vbLf & _
                                "Rank 6: " & pbScorePercent6 & "% score increase" & vbLf & "Rank 7: " & pbScorePercent7 & "% score increase" & vbLf & "Rank 8: " & pbScorePercent8 & "% score increase" & vbLf & _
                                "Rank 9: " & pbScorePercent9 & "% score increase" & vbLf & "Rank 10: " & pbScorePercent10 & "% score increase")

            ' Rank 2 owned: 1 + 0.02 × 2 = 1.04.
            pbScorePercent = 1.04
        End If
        If pbScoreGain = 3 Then
            ' For the next rank the skill requirement climbs to 700 and the price to 9200, the
            ' amount deducted when pbScoreGain becomes 4.
            If Form1.skillPoint >= 700 And Form1.reservedExperience >= 9200 Then
                Button1.Enabled = True
            Else
                Button1.Enabled = False
            End If

            ToolTip1.SetToolTip(Panel3, "Rank 3 - " & "Increase Score Gain" & vbLf & "Price: 9200 RE" & vbLf & "Special Requirement: Expert Colour Matcher" & vbLf & vbLf & _
                                "Purchase to benefit from increased passive score gain." & vbLf & "Rank 1: " & pbScorePercent1 & "% score increase" & vbLf & "Rank 2: " & pbScorePercent2 & "% score increase" & vbLf & _
                                "Rank 3: " & pbScorePercent3 & "% score increase" & vbLf & "Rank 4: " & pbScorePercent4 & "% score increase" & vbLf & "Rank 5: " & pbScorePercent5 & "% score increase" & vbLf & _
                                "Rank 6: " & pbScorePercent6 & "% score increase" & vbLf & "Rank 7: " & pbScorePercent7 & "% score increase" & vbLf & "Rank 8: " & pbScorePercent8 & "% score increase" & vbLf & _
                                "Rank 9: " & pbScorePercent9 & "% score increase" & vbLf & "Rank 10: " & pbScorePercent10 & "% score increase")

            pbScorePercent = 1.06
        End If
        If pbScoreGain = 4 Then
            ' Price 12400 here matches the deduction made when pbScoreGain goes from 4 to 5.
            If Form1.skillPoint >= 1000 And Form1.reservedExperience >= 12400 Then
                Button1.Enabled = True
            Else
                Button1.Enabled = False
            End If

            ToolTip1.SetToolTip(Panel3, "Rank 4 - " & "Increase Score Gain" & vbLf & "Price: 12400 RE" & vbLf & "Special Requirement: Professional Colour Matcher" & vbLf & vbLf & _
                                "Purchase to benefit from increased passive score gain." & vbLf & "Rank 1: " & pbScorePercent1 & "% score increase" & vbLf & "Rank 2: " & pbScorePercent2 & "% score increase" & vbLf & _
                                "Rank 3: " & pbScorePercent3 & "% score increase" & vbLf & "Rank 4: " & pbScorePercent4 & "% score increase" & vbLf & "Rank 5: " & pbScorePercent5 & "% score increase" & vbLf & _
                                "Rank 6: " & pbScorePercent6 & "% score increase" & vbLf & "Rank 7: " & pbScorePercent7 & "% score increase" & vbLf & "Rank 8: " & pbScorePercent8 & "% score increase" & vbLf & _
                                "Rank 9: " & pbScorePercent9 & "% score increase" & vbLf & "Rank 10: " & pbScorePercent10 & "% score increase")

            pbScorePercent = 1.08
        End If
        If pbScoreGain = 5 Then
            ' Rank 6 requires 1350 skill points and 16000 reserved experience.
            If Form1.skillPoint >= 1350 And Form1.reservedExperience >= 16000 Then
                Button1.Enabled = True
            Else
                Button1.Enabled = False
            End If

            ToolTip1.SetToolTip(Panel3, "Rank 5 - " & "Increase Score Gain" & vbLf & "Price: 16000 RE" & vbLf & "Special Requirement: Master Colour Matcher" & vbLf & vbLf & _
                                "Purchase to benefit from increased passive score gain." & vbLf & "Rank 1: " & pbScorePercent1 & "% score increase" & vbLf & "Rank 2: " & pbScorePercent2 & "% score increase" & vbLf & _
                                "Rank 3: " & pbScorePercent3 & "% score increase" & vbLf & "Rank 4: " & pbScorePercent4 & "% score increase" & vbLf & "Rank 5: " & pbScorePercent5 & "% score increase" & vbLf & _
                                "Rank 6: " & pbScorePercent6 & "% score increase" & vbLf & "Rank 7: " & pbScorePercent7 & "% score increase" & vbLf & "Rank 8: " & pbScorePercent8 & "% score increase" & vbLf & _
                                "Rank 9: " & pbScorePercent9 & "% score increase" & vbLf & "Rank 10: " & pbScorePercent10 & "% score increase")

            ' Rank 5 owned: 1 + 0.02 × 5 = 1.1, the 10% the tooltip lists for rank 5.
            pbScorePercent = 1.1
        End If
        If pbScoreGain = 6 Then
            ' From this rank on, the tooltip text puts a single line break before the description
            ' instead of two. The logic is unchanged: 1750 skill and 20000 experience gate rank 7.
            If Form1.skillPoint >= 1750 And Form1.reservedExperience >= 20000 Then
                Button1.Enabled = True
            Else
                Button1.Enabled = False
            End If

            ToolTip1.SetToolTip(Panel3, "Rank 6 - " & "Increase Score Gain" & vbLf & "Price: 20000 RE" & vbLf & "Special Requirement: Grand Master Colour Matcher" & vbLf & "Purchase to benefit from increased passive score gain." & vbLf & "Rank 1: " & pbScorePercent1 & "% score increase" & vbLf & "Rank 2: " & pbScorePercent2 & "% score increase" & vbLf & _
                                "Rank 3: " & pbScorePercent3 & "% score increase" & vbLf & "Rank 4: " & pbScorePercent4 & "% score increase" & vbLf & "Rank 5: " & pbScorePercent5 & "% score increase" & vbLf & _
                                "Rank 6: " & pbScorePercent6 & "% score increase" & vbLf & "Rank 7: " & pbScorePercent7 & "% score increase" & vbLf & "Rank 8: " & pbScorePercent8 & "% score increase" & vbLf & _
                                "Rank 9: " & pbScorePercent9 & "% score increase" & vbLf & "Rank 10: " & pbScorePercent10 & "% score increase")

            pbScorePercent = 1.12
        End If
        If pbScoreGain = 7 Then
            ' Rank 8 is gated at 2200 skill points and 24400 reserved experience.
            If Form1.skillPoint >= 2200 And Form1.reservedExperience >= 24400 Then
                Button1.Enabled = True
            Else
                Button1.Enabled = False
            End If

            ToolTip1.SetToolTip(Panel3, "Rank 7 - " & "Increase Score Gain" & vbLf & "Price: 24400 RE" & vbLf & "Special Requirement: Illustrious Colour Matcher" & vbLf & "Purchase to benefit from increased passive score gain." & vbLf & "Rank 1: " & pbScorePercent1 & "% score increase" & vbLf & "Rank 2: " & pbScorePercent2 & "% score increase" & vbLf & _
                                "Rank 3: " & pbScorePercent3 & "% score increase" & vbLf & "Rank 4: " & pbScorePercent4 & "% score increase" & vbLf & "Rank 5: " & pbScorePercent5 & "% score increase" & vbLf & _
                                "Rank 6: " & pbScorePercent6 & "% score increase" & vbLf & "Rank 7: " & pbScorePercent7 & "% score increase" & vbLf & "Rank 8: " & pbScorePercent8 & "% score increase" & vbLf & _
                                "Rank 9: " & pbScorePercent9 & "% score increase" & vbLf & "Rank 10: " & pbScorePercent10 & "% score increase")

            pbScorePercent = 1.14
        End If
        If pbScoreGain = 8 Then
            ' Rank 9 is gated at 2700 skill points and 29200 reserved experience.
            If Form1.skillPoint >= 2700 And Form1.reservedExperience >= 29200 Then
                Button1.Enabled = True
            Else
                Button1.Enabled = False
            End If

            ToolTip1.SetToolTip(Panel3, "Rank 8 - " & "Increase Score Gain" & vbLf & "Price: 29200 RE" & vbLf & "Special Requirement: Prominent Colour Matcher" & vbLf & "Purchase to benefit from increased passive score gain." & vbLf & "Rank 1: " & pbScorePercent1 & "% score increase" & vbLf & "Rank 2: " & pbScorePercent2 & "% score increase" & vbLf & _
                                "Rank 3: " & pbScorePercent3 & "% score increase" & vbLf & "Rank 4: " & pbScorePercent4 & "% score increase" & vbLf & "Rank 5: " & pbScorePercent5 & "% score increase" & vbLf & _
                                "Rank 6: " & pbScorePercent6 & "% score increase" & vbLf & "Rank 7: " & pbScorePercent7 & "% score increase" & vbLf & "Rank 8: " & pbScorePercent8 & "% score increase" & vbLf & _
                                "Rank 9: " & pbScorePercent9 & "% score increase" & vbLf & "Rank 10: " & pbScorePercent10 & "% score increase")

            pbScorePercent = 1.16
        End If
        If pbScoreGain = 9 Then
            ' Last purchasable step: 3250 skill and 34400 experience. Confirming it moves
            ' pbScoreGain to 10 and deducts 34400.
            If Form1.skillPoint >= 3250 And Form1.reservedExperience >= 34400 Then
                Button1.Enabled = True
            Else
                Button1.Enabled = False
            End If

            ToolTip1.SetToolTip(Panel3, "Rank 9 - " & "Increase Score Gain" & vbLf & "Price: 34400 RE" & vbLf & "Special Requirement: Eminent Colour Matcher" & vbLf & "Purchase to benefit from increased passive score gain." & vbLf & "Rank 1: " & pbScorePercent1 & "% score increase" & vbLf & "Rank 2: " & pbScorePercent2 & "% score increase" & vbLf & _
                                "Rank 3: " & pbScorePercent3 & "% score increase" & vbLf & "Rank 4: " & pbScorePercent4 & "% score increase" & vbLf & "Rank 5: " & pbScorePercent5 & "% score increase" & vbLf & _
                                "Rank 6: " & pbScorePercent6 & "% score increase" & vbLf & "Rank 7: " & pbScorePercent7 & "% score increase" & vbLf & "Rank 8: " & pbScorePercent8 & "% score increase" & vbLf & _
                                "Rank 9: " & pbScorePercent9 & "% score increase" & vbLf & "Rank 10: " & pbScorePercent10 & "% score increase")

            pbScorePercent = 1.18
        End If
        ' Rank 10 is the top. Button1 is disabled outright with no threshold check, and the
        ' tooltip drops the price and requirement lines. A rank above 10 would match none of these
        ' blocks, leaving Button1's Enabled state and pbScorePercent as they were.
        If pbScoreGain = 10 Then
            Button1.Enabled = False

            ToolTip1.SetToolTip(Panel3, "Rank 10 - " & "Increase Score Gain" & vbLf & vbLf & _
                                            "Purchase to benefit from increased passive score gain." & vbLf & "Rank 1: " & pbScorePercent1 & "% score increase" & vbLf & "Rank 2: " & pbScorePercent2 & "% score increase" & vbLf & _
                                            "Rank 3: " & pbScorePercent3 & "% score increase" & vbLf & "Rank 4: " & pbScorePercent4 & "% score increase" & vbLf & "Rank 5: " & pbScorePercent5 & "% score increase" & vbLf & _
                                            "Rank 6: " & pbScorePercent6 & "% score increase" & vbLf & "Rank 7: " & pbScorePercent7 & "% score increase" & vbLf & "Rank 8: " & pbScorePercent8 & "% score increase" & vbLf & _
                                            "Rank 9: " & pbScorePercent9 & "% score increase" & vbLf & "Rank 10: " & pbScorePercent10 & "% score increase")
            ' 1 + 0.02 × 10 = 1.2, a 20% score increase.
            pbScorePercent = 1.2
        End If

        ' Display values for the experience tooltips. Rank n shows n percent, half the score-gain
        ' step, and matches pbExperiencePercent for that rank.
        Dim pbExperiencePercent1 = 1
        Dim pbExperiencePercent2 = 2
        Dim pbExperiencePercent3 = 3
        Dim pbExperiencePercent4 = 4
        Dim pbExperiencePercent5 = 5
        Dim pbExperiencePercent6 = 6
        Dim pbExperiencePercent7 = 7
        Dim pbExperiencePercent8 = 8
        Dim pbExperiencePercent9 = 9
        Dim pbExperiencePercent10 = 10

        ' Same structure as the score-gain chain, with identical skill and balance thresholds per
        ' rank. It gates Button2, writes its tooltip to Panel4 and sets pbExperiencePercent.
        If pbGameExperience = 0 Then 'Experience gain increase active bonus tooltip
            ' Buying the first experience rank needs the same 100 skill points and 1800 reserved
            ' experience as the first score-gain rank. The two chains are priced independently, so
            ' buying one does not change the other's price.
            If Form1.skillPoint >= 100 And Form1.reservedExperience >= 1800 Then
                Button2.Enabled = True
            Else
                Button2.Enabled = False
            End If

            ToolTip1.SetToolTip(Panel4, "Rank 0 - " & "Increase End of Game Experience" & vbLf & "Price: 1800 RE" & vbLf & "Special Requirement: Apprentice Colour Matcher" & vbLf & vbLf & _
                                "Purchase to benefit from increased passive end-of-game experience." & _
                                vbLf & "Rank 1: " & pbExperiencePercent1 & "% experience increase" & vbLf & "Rank 2: " & pbExperiencePercent2 & "% experience increase" & vbLf & "Rank 3: " & pbExperiencePercent3 & "% experience increase" & vbLf & _
                                "Rank 4: " & pbExperiencePercent4 & "% experience increase" & vbLf & "Rank 5: " & pbExperiencePercent5 & "% experience increase" & vbLf & "Rank 6: " & pbExperiencePercent6 & "% experience increase" & vbLf & _
                                "Rank 7: " & pbExperiencePercent7 & "% experience increase" & vbLf & "Rank 8: " & pbExperiencePercent8 & "% experience increase" & vbLf & "Rank 9: " & pbExperiencePercent9 & "% experience increase" & vbLf & _
                                "Rank 10: " & pbExperiencePercent10 & "% experience increase")

            ' No experience bonus at rank 0.
            pbExperiencePercent = 1
        End If

        If pbGameExperience = 1 Then
            ' Rank 2 of the experience bonus needs 250 skill points and 4000 reserved experience,
            ' matching Button2_MouseClick's deduction for rank 2.
            If Form1.skillPoint >= 250 And Form1.reservedExperience >= 4000 Then
                Button2.Enabled = True
            Else
                Button2.Enabled = False
            End If

            ToolTip1.SetToolTip(Panel4, "Rank 1 - " & "Increase End of Game Experience" & vbLf & "Price: 4000 RE" & vbLf & "Special Requirement: Journeyman Colour Matcher" & vbLf & vbLf & _
                                "Purchase to benefit from increased passive end-of-game experience." & _
                                vbLf & "Rank 1: " & pbExperiencePercent1 & "% experience increase" & vbLf & "Rank 2: " & pbExperiencePercent2 & "% experience increase" & vbLf & "Rank 3: " & pbExperiencePercent3 & "% experience increase" & vbLf & _
                                "Rank 4: " & pbExperiencePercent4 & "% experience increase" & vbLf & "Rank 5: " & pbExperiencePercent5 & "% experience increase" & vbLf & "Rank 6: " & pbExperiencePercent6 & "% experience increase" & vbLf & _
                                "Rank 7: " & pbExperiencePercent7 & "% experience increase" & vbLf & "Rank 8: " & pbExperiencePercent8 & "% experience increase" & vbLf & "Rank 9: " & pbExperiencePercent9 & "% experience increase" & vbLf & _
                                "Rank 10: " & pbExperiencePercent10 & "% experience increase")

            ' 1 + 0.01 × 1. Each rank adds one percent.
            pbExperiencePercent = 1.01
        End If

        If pbGameExperience = 2 Then
            ' At rank 2 the next purchase costs 6400 and needs 450 skill points.
            If Form1.skillPoint >= 450 And Form1.reservedExperience >= 6400 Then
                Button2.Enabled = True
            Else
                Button2.Enabled = False
            End If

            ToolTip1.SetToolTip(Panel4, "Rank 2 - " & "Increase End of Game Experience" & vbLf & "Price: 6400 RE" & vbLf & "Special Requirement: Artisan Colour Matcher" & vbLf & vbLf & _
                                "Purchase to benefit from increased passive end-of-game experience." & _
                                vbLf & "Rank 1: " & pbExperiencePercent1 & "% experience increase" & vbLf & "Rank 2: " & pbExperiencePercent2 & "% experience increase" & vbLf & "Rank 3: " & pbExperiencePercent3 & "% experience increase" & vbLf & _
                                "Rank 4: " & pbExperiencePercent4 & "% experience increase" & vbLf & "Rank 5: " & pbExperiencePercent5 & "% experience increase" & vbLf & "Rank 6: " & pbExperiencePercent6 & "% experience increase" & vbLf & _
                                "Rank 7: " & pbExperiencePercent7 & "% experience increase" & vbLf & "Rank 8: " & pbExperiencePercent8 & "% experience increase" & vbLf & "Rank 9: " & pbExperiencePercent9 & "% experience increase" & vbLf & _
                                "Rank 10: " & pbExperiencePercent10 & "% experience increase")

            ' Rank 2 owned: 1.02, the 2% listed for rank 2.
            pbExperiencePercent = 1.02
        End If

        If pbGameExperience = 3 Then
            ' Rank 4 requires 700 skill points and 9200 reserved experience.
            If Form1.skillPoint >= 700 And Form1.reservedExperience >= 9200 Then
                Button2.Enabled = True
            Else
                Button2.Enabled = False
            End If

            ToolTip1.SetToolTip(Panel4, "Rank 3 - " & "Increase End of Game Experience" & vbLf & "Price: 9200 RE" & vbLf & "Special Requirement: Expert Colour Matcher" & vbLf & vbLf & _
                                "Purchase to benefit from increased passive end-of-game experience." & _
                                vbLf & "Rank 1: " & pbExperiencePercent1 & "% experience increase" & vbLf & "Rank 2: " & pbExperiencePercent2 & "% experience increase" & vbLf & "Rank 3: " & pbExperiencePercent3 & "% experience increase" & vbLf & _
                                "Rank 4: " & pbExperiencePercent4 & "% experience increase" & vbLf & "Rank 5: " & pbExperiencePercent5 & "% experience increase" & vbLf & "Rank 6: " & pbExperiencePercent6 & "% experience increase" & vbLf & _
                                "Rank 7: " & pbExperiencePercent7 & "% experience increase" & vbLf & "Rank 8: " & pbExperiencePercent8 & "% experience increase" & vbLf & "Rank 9: " & pbExperiencePercent9 & "% experience increase" & vbLf & _
                                "Rank 10: " & pbExperiencePercent10 & "% experience increase")

            pbExperiencePercent = 1.03
        End If

        If pbGameExperience = 4 Then
            ' Rank 5 requires 1000 skill points and 12400 reserved experience.
            If Form1.skillPoint >= 1000 And Form1.reservedExperience >= 12400 Then
                Button2.Enabled = True
            Else
                Button2.Enabled = False
            End If

            ToolTip1.SetToolTip(Panel4, "Rank 4 - " & "Increase End of Game Experience" & vbLf & "Price: 12400 RE" & vbLf & "Special Requirement: Professional Colour Matcher" & vbLf & vbLf & _
                                "Purchase to benefit from increased passive end-of-game experience." & _
                                vbLf & "Rank 1: " & pbExperiencePercent1 & "% experience increase" & vbLf & "Rank 2: " & pbExperiencePercent2 & "% experience increase" & vbLf & "Rank 3: " & pbExperiencePercent3 & "% experience increase" & vbLf & _
                                "Rank 4: " & pbExperiencePercent4 & "% experience increase" & vbLf & "Rank 5: " & pbExperiencePercent5 & "% experience increase" & vbLf & "Rank 6: " & pbExperiencePercent6 & "% experience increase" & vbLf & _
                                "Rank 7: " & pbExperiencePercent7 & "% experience increase" & vbLf & "Rank 8: " & pbExperiencePercent8 & "% experience increase" & vbLf & "Rank 9: " & pbExperiencePercent9 & "% experience increase" & vbLf & _
                                "Rank 10: " & pbExperiencePercent10 & "% experience increase")

            pbExperiencePercent = 1.04
        End If

        If pbGameExperience = 5 Then
            ' Rank 6 requires 1350 skill points and 16000 reserved experience.
            If Form1.skillPoint >= 1350 And Form1.reservedExperience >= 16000 Then
                Button2.Enabled = True
            Else
                Button2.Enabled = False
            End If

            ToolTip1.SetToolTip(Panel4, "Rank 5 - " & "Increase End of Game Experience" & vbLf & "Price: 16000 RE" & vbLf & "Special Requirement: Master Colour Matcher" & vbLf & vbLf & _
                                "Purchase to benefit from increased passive end-of-game experience." & _
                                vbLf & "Rank 1: " & pbExperiencePercent1 & "% experience increase" & vbLf & "Rank 2: " & pbExperiencePercent2 & "% experience increase" & vbLf & "Rank 3: " & pbExperiencePercent3 & "% experience increase" & vbLf & _
                                "Rank 4: " & pbExperiencePercent4 & "% experience increase" & vbLf & "Rank 5: " & pbExperiencePercent5 & "% experience increase" & vbLf & "Rank 6: " & pbExperiencePercent6 & "% experience increase" & vbLf & _
                                "Rank 7: " & pbExperiencePercent7 & "% experience increase" & vbLf & "Rank 8: " & pbExperiencePercent8 & "% experience increase" & vbLf & "Rank 9: " & pbExperiencePercent9 & "% experience increase" & vbLf & _
                                "Rank 10: " & pbExperiencePercent10 & "% experience increase")

            ' Rank 5 owned: 1.05, matching the 5% listed.
            pbExperiencePercent = 1.05
        End If

        If pbGameExperience = 6 Then
            ' Rank 7 requires 1750 skill points and 20000 reserved experience.
            If Form1.skillPoint >= 1750 And Form1.reservedExperience >= 20000 Then
                Button2.Enabled = True
            Else
                Button2.Enabled = False
            End If

            ToolTip1.SetToolTip(Panel4, "Rank 6 - " & "Increase End of Game Experience" & vbLf & "Price: 20000 RE" & vbLf & "Special Requirement: Grand Master Colour Matcher" & vbLf & "Purchase to benefit from increased passive end-of-game experience." & _
                                vbLf & "Rank 1: " & pbExperiencePercent1 & "% experience increase" & vbLf & "Rank 2: " & pbExperiencePercent2 & "% experience increase" & vbLf & "Rank 3: " & pbExperiencePercent3 & "% experience increase" & vbLf & _
                                "Rank 4: " & pbExperiencePercent4 & "% experience increase" & vbLf & "Rank 5: " & pbExperiencePercent5 & "% experience increase" & vbLf & "Rank 6: " & pbExperiencePercent6 & "% experience increase" & vbLf & _
                                "Rank 7: " & pbExperiencePercent7 & "% experience increase" & vbLf & "Rank 8: " & pbExperiencePercent8 & "% experience increase" & vbLf & "Rank 9: " & pbExperiencePercent9 & "% experience increase" & vbLf & _
                                "Rank 10: " & pbExperiencePercent10 & "% experience increase")

            pbExperiencePercent = 1.06
        End If

        If pbGameExperience = 7 Then
            ' Rank 8 requires 2200 skill points and 24400 reserved experience.
            If Form1.skillPoint >= 2200 And Form1.reservedExperience >= 24400 Then
                Button2.Enabled = True
            Else
                Button2.Enabled = False
            End If

            ToolTip1.SetToolTip(Panel4, "Rank 7 - " & "Increase End of Game Experience" & vbLf & "Price: 24400 RE" & vbLf & "Special Requirement: Illustrious Colour Matcher" & vbLf & "Purchase to benefit from increased passive end-of-game experience." & _
                                vbLf & "Rank 1: " & pbExperiencePercent1 & "% experience increase" & vbLf & "Rank 2: " & pbExperiencePercent2 & "% experience increase" & vbLf & "Rank 3: " & pbExperiencePercent3 & "% experience increase" & vbLf & _
                                "Rank 4: " & pbExperiencePercent4 & "% experience increase" & vbLf & "Rank 5: " & pbExperiencePercent5 & "% experience increase" & vbLf & "Rank 6: " & pbExperiencePercent6 & "% experience increase" & vbLf & _
                                "Rank 7: " & pbExperiencePercent7 & "% experience increase" & vbLf & "Rank 8: " & pbExperiencePercent8 & "% experience increase" & vbLf & "Rank 9: " & pbExperiencePercent9 & "% experience increase" & vbLf & _
                                "Rank 10: " & pbExperiencePercent10 & "% experience increase")

            pbExperiencePercent = 1.07
        End If

        If pbGameExperience = 8 Then
            ' Rank 9 requires 2700 skill points and 29200 reserved experience.
            If Form1.skillPoint >= 2700 And Form1.reservedExperience >= 29200 Then
                Button2.Enabled = True
            Else
                Button2.Enabled = False
            End If

            ToolTip1.SetToolTip(Panel4, "Rank 8 - " & "Increase End of Game Experience" & vbLf & "Price: 29200 RE" & vbLf & "Special Requirement: Prominent Colour Matcher" & vbLf & "Purchase to benefit from increased passive end-of-game experience." & _
                                vbLf & "Rank 1: " & pbExperiencePercent1 & "% experience increase" & vbLf & "Rank 2: " & pbExperiencePercent2 & "% experience increase" & vbLf & "Rank 3: " & pbExperiencePercent3 & "% experience increase" & vbLf & _
                                "Rank 4: " & pbExperiencePercent4 & "% experience increase" & vbLf & "Rank 5: " & pbExperiencePercent5 & "% experience increase" & vbLf & "Rank 6: " & pbExperiencePercent6 & "% experience increase" & vbLf & _
                                "Rank 7: " & pbExperiencePercent7 & "% experience increase" & vbLf & "Rank 8: " & pbExperiencePercent8 & "% experience increase" & vbLf & "Rank 9: " & pbExperiencePercent9 & "% experience increase" & vbLf & _
                                "Rank 10: " & pbExperiencePercent10 & "% experience increase")

            pbExperiencePercent = 1.08

        End If

        If pbGameExperience = 9 Then
            ' Final step: 3250 skill points and 34400 reserved experience take the experience
            ' bonus to rank 10.
            If Form1.skillPoint >= 3250 And Form1.reservedExperience >= 34400 Then
                Button2.Enabled = True
            Else
                Button2.Enabled = False
            End If

            ToolTip1.SetToolTip(Panel4, "Rank 9 - " & "Increase End of Game Experience" & vbLf & "Price: 34400 RE" & vbLf & "Special Requirement: Eminent Colour Matcher" & vbLf & "Purchase to benefit from increased passive end-of-game experience." & _
                                vbLf & "Rank 1: " & pbExperiencePercent1 & "% experience increase" & vbLf & "Rank 2: " & pbExperiencePercent2 & "% experience increase" & vbLf & "Rank 3: " & pbExperiencePercent3 & "% experience increase" & vbLf & _
                                "Rank 4: " & pbExperiencePercent4 & "% experience increase" & vbLf & "Rank 5: " & pbExperiencePercent5 & "% experience increase" & vbLf & "Rank 6: " & pbExperiencePercent6 & "% experience increase" & vbLf & _
                                "Rank 7: " & pbExperiencePercent7 & "% experience increase" & vbLf & "Rank 8: " & pbExperiencePercent8 & "% experience increase" & vbLf & "Rank 9: " & pbExperiencePercent9 & "% experience increase" & vbLf & _
                                "Rank 10: " & pbExperiencePercent10 & "% experience increase")

            pbExperiencePercent = 1.09

        End If

        ' Top rank. No further purchase is offered and no threshold is checked.
        If pbGameExperience = 10 Then
            Button2.Enabled = False

            ToolTip1.SetToolTip(Panel4, "Rank 10 - " & "Increase End of Game Experience" & vbLf & vbLf & _
                                "Purchase to benefit from increased passive end-of-game experience." & _
                                vbLf & "Rank 1: " & pbExperiencePercent1 & "% experience increase" & vbLf & "Rank 2: " & pbExperiencePercent2 & "% experience increase" & vbLf & "Rank 3: " & pbExperiencePercent3 & "% experience increase" & vbLf & _
                                "Rank 4: " & pbExperiencePercent4 & "% experience increase" & vbLf & "Rank 5: " & pbExperiencePercent5 & "% experience increase" & vbLf & "Rank 6: " & pbExperiencePercent6 & "% experience increase" & vbLf & _
                                "Rank 7: " & pbExperiencePercent7 & "% experience increase" & vbLf & "Rank 8: " & pbExperiencePercent8 & "% experience increase" & vbLf & "Rank 9: " & pbExperiencePercent9 & "% experience increase" & vbLf & _
                                "Rank 10: " & pbExperiencePercent10 & "% experience increase")

            ' 1 + 0.01 × 10 = 1.1, a 10% experience increase.
            pbExperiencePercent = 1.1
        End If

        ' Temporary items are gated only by balance, with no rank or skill requirement, and can be
        ' bought repeatedly. The 600 threshold equals the deduction in Button3_MouseClick, so the
        ' balance cannot go below zero through this button while the gate holds.
        If Form1.reservedExperience >= 600 Then
            Button3.Enabled = True
        Else
            Button3.Enabled = False
        End If
        ' 1500 matches the deduction in Button6_Click.
        If Form1.reservedExperience >= 1500 Then
            Button6.Enabled = True
        Else
            Button6.Enabled = False
        End If

        ' 2400 matches the deduction in Button7_Click.
        If Form1.reservedExperience >= 2400 Then
            Button7.Enabled = True
        Else
            Button7.Enabled = False
        End If

        ' VB gives And higher precedence than Or, so this reads (balance ≥ 2500 And Panel5 orange)
        ' Or (balance ≥ 2500 And Panel15 orange). The balance is required in both arms, and either
        ' Achievements panel being orange satisfies the rest. Button4's own text is not checked.
        ' Once it reads "Purchased", a click matches neither branch of Button4_Click and buys
        ' nothing.
        If Form1.reservedExperience >= 2500 And Achievements.Panel5.BackColor = Color.Orange Or Form1.reservedExperience >= 2500 And Achievements.Panel15.BackColor = Color.Orange Then
            Button4.Enabled = True
        Else
            Button4.Enabled = False
        End If

        ' Rebuilds the "Purchased" labels from levelCap alone, so the bought state of the cap
        ' chain can be reconstructed on load. Each upgrade adds 10, and the block reads 30 as the
        ' first upgrade (Button4) bought, 40 as the first two, and so on up to 100 for all eight.
        ' Any other value matches no branch and leaves the texts untouched. Texts are only set to
        ' "Purchased" here, never cleared.
        If Form1.levelCap = 30 Then
            Button4.Text = "Purchased"
        ElseIf Form1.levelCap = 40 Then
            Button4.Text = "Purchased"
            Button8.Text = "Purchased"
        ElseIf Form1.levelCap = 50 Then
            Button4.Text = "Purchased"
            Button8.Text = "Purchased"
            Button9.Text = "Purchased"
        ElseIf Form1.levelCap = 60 Then
            Button4.Text = "Purchased"
            Button8.Text = "Purchased"
            Button9.Text = "Purchased"
            Button10.Text = "Purchased"
        ElseIf Form1.levelCap = 70 Then
            Button4.Text = "Purchased"
            Button8.Text = "Purchased"
            Button9.Text = "Purchased"
            Button10.Text = "Purchased"
            Button11.Text = "Purchased"
        ElseIf Form1.levelCap = 80 Then
            Button4.Text = "Purchased"
            Button8.Text = "Purchased"
            Button9.Text = "Purchased"
            Button10.Text = "Purchased"
            Button11.Text = "Purchased"
            Button12.Text = "Purchased"
        ElseIf Form1.levelCap = 90 Then
            Button4.Text = "Purchased"
            Button8.Text = "Purchased"
            Button9.Text = "Purchased"
            Button10.Text = "Purchased"
            Button11.Text = "Purchased"
            Button12.Text = "Purchased"
            Button13.Text = "Purchased"
        ElseIf Form1.levelCap = 100 Then
            Button4.Text = "Purchased"
            Button8.Text = "Purchased"
            Button9.Text = "Purchased"
            Button10.Text = "Purchased"
            Button11.Text = "Purchased"
            Button12.Text = "Purchased"
            Button13.Text = "Purchased"
            Button14.Text = "Purchased"
        End If

        ' Each cap upgrade needs the one before it to read "Purchased". That text is written by
        ' the levelCap block above, or by a purchase click.
        If Form1.reservedExperience >= 4000 And Button4.Text = "Purchased" Then
            ' Button8 is enabled while the balance covers its 4000 price and Button4 reads
            ' "Purchased". It can stay enabled after its own purchase, but Button8_Click ignores
            ' the "Purchased" text.
            Button8.Enabled = True
        Else
            Button8.Enabled = False
        End If

        ' Example: with 6000 reserved experience and Button8 bought, Button9 (5500) is enabled.
        ' Button10 still needs Button9 bought first, so it stays disabled whatever the balance.
        If Form1.reservedExperience >= 5500 And Button8.Text = "Purchased" Then
            Button9.Enabled = True
        Else
            Button9.Enabled = False
        End If

        If Form1.reservedExperience >= 7000 And Button9.Text = "Purchased" Then
            Button10.Enabled = True
        Else
            Button10.Enabled = False
        End If

        ' Prices rise by 1500 per link: 2500, 4000, 5500, 7000, 8500, 10000, 11500, 13000.
        If Form1.reservedExperience >= 8500 And Button10.Text = "Purchased" Then
            Button11.Enabled = True
        Else
            Button11.Enabled = False
        End If

        If Form1.reservedExperience >= 10000 And Button11.Text = "Purchased" Then
            Button12.Enabled = True
        Else
            Button12.Enabled = False
        End If

        If Form1.reservedExperience >= 11500 And Button12.Text = "Purchased" Then
            Button13.Enabled = True
        Else
            Button13.Enabled = False
        End If

        ' Last link of the chain. It needs 13000 reserved experience and Button13 bought.
        If Form1.reservedExperience >= 13000 And Button13.Text = "Purchased" Then
            Button14.Enabled = True
        Else
            Button14.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Closes the shop. The ranks and item counts in Shared fields and on Form1 are not touched by
    ''' closing.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The close button's image follows the pointer: pressed image while down, hover image while
    ''' inside or after release, plain image after leaving.
    ''' </summary>
    Private Sub btnClose_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnClose.MouseDown
        btnClose.BackgroundImage = My.Resources.exit_button_down
    End Sub

    Private Sub btnClose_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.MouseEnter
        btnClose.BackgroundImage = My.Resources.exit_button_hover
    End Sub

    Private Sub btnClose_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.MouseLeave
        btnClose.BackgroundImage = My.Resources.exit_button
    End Sub

    Private Sub btnClose_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnClose.MouseUp
        btnClose.BackgroundImage = My.Resources.exit_button_hover
    End Sub
    ''' <summary>
    ''' Hovering replaces Button1's tooltip with the confirm instructions and shows the hover image.
    ''' Leaving the button is what cancels a pending confirmation.
    ''' </summary>
    Private Sub Button1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseEnter
        ToolTip1.SetToolTip(Button1, "Left-click to confirm a purchase, move your mouse away to cancel.")
        Button1.BackgroundImage = My.Resources.button_hover
    End Sub

    ''' <summary>
    ''' Button1's image is cleared on release, unlike Button4 and Button5, which return to the hover
    ''' image.
    ''' </summary>
    Private Sub Button1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseUp
        Button1.BackgroundImage = Nothing
    End Sub

    ''' <summary>
    ''' Cancels an armed purchase. Only "Confirm?" is reverted, so the text returns to "Purchase"
    ''' and the next click arms it again instead of buying.
    ''' </summary>
    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        If Button1.Text = "Confirm?" Then
            Button1.Text = "Purchase"
        End If
        Button1.BackgroundImage = Nothing
    End Sub

    Private Sub Button1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseDown
        Button1.BackgroundImage = My.Resources.button_down
    End Sub
    ''' <summary>
    ''' Same hover behaviour as Button1, with the confirm tooltip attached to Button2.
    ''' </summary>
    Private Sub Button2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseEnter
        ToolTip1.SetToolTip(Button2, "Left-click to confirm a purchase, move your mouse away to cancel.")
        Button2.BackgroundImage = My.Resources.button_hover
    End Sub

    Private Sub Button2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button2.MouseUp
        Button2.BackgroundImage = Nothing
    End Sub

    ''' <summary>
    ''' Button2 resets to "Purchase" unconditionally on leave. Its text only cycles between
    ''' "Purchase" and "Confirm?", so this has the same effect as Button1's guarded reset.
    ''' </summary>
    Private Sub Button2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseLeave
        Button2.Text = "Purchase"
        Button2.BackgroundImage = Nothing
    End Sub

    Private Sub Button2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button2.MouseDown
        Button2.BackgroundImage = My.Resources.button_down
    End Sub
    ''' <summary>
    ''' Same hover behaviour for the time reviver button.
    ''' </summary>
    Private Sub Button3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.MouseEnter
        ToolTip1.SetToolTip(Button3, "Left-click to confirm a purchase, move your mouse away to cancel.")
        Button3.BackgroundImage = My.Resources.button_hover
    End Sub

    Private Sub Button3_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button3.MouseUp
        Button3.BackgroundImage = Nothing
    End Sub

    ''' <summary>
    ''' Leaving cancels an armed purchase. Button3 never reads "Purchased", so an unconditional
    ''' reset is enough.
    ''' </summary>
    Private Sub Button3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.MouseLeave
        Button3.Text = "Purchase"
        Button3.BackgroundImage = Nothing
    End Sub

    Private Sub Button3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button3.MouseDown
        Button3.BackgroundImage = My.Resources.button_down
    End Sub
    Private Sub Button4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.MouseEnter
        ToolTip1.SetToolTip(Button4, "Left-click to confirm a purchase, move your mouse away to cancel.")
        Button4.BackgroundImage = My.Resources.button_hover
    End Sub

    ''' <summary>
    ''' Button4 returns to the hover image on release, since the pointer is still over it.
    ''' </summary>
    Private Sub Button4_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button4.MouseUp
        Button4.BackgroundImage = My.Resources.button_hover
    End Sub

    ''' <summary>
    ''' The guard matters here. Button4 can read "Purchased", and overwriting that with "Purchase"
    ''' would let the first cap upgrade be armed and bought again, deducting 2500 and adding another
    ''' 10 to levelCap.
    ''' </summary>
    Private Sub Button4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.MouseLeave
        If Button4.Text = "Confirm?" Then
            Button4.Text = "Purchase"
        End If
        Button4.BackgroundImage = Nothing
    End Sub

    Private Sub Button4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button4.MouseDown
        Button4.BackgroundImage = My.Resources.button_down
    End Sub

    ''' <summary>
    ''' Tells the player about the two kinds of gate SetToolTipText applies: the balance, and skill
    ''' or achievement requirements.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        MsgBox("There are several reasons why you may not be able to purchase an item:" & vbLf & _
               "You do not have enough reserved experience to purchase it." & vbLf & _
               "You do not have the special requirements such as Achievements or Skill Rank.", MsgBoxStyle.Information)

    End Sub

    ''' <summary>
    ''' Button5 is a second close button with the same hover and press images as the purchase
    ''' buttons.
    ''' </summary>
    Private Sub Button5_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.MouseEnter
        Button5.BackgroundImage = My.Resources.button_hover
    End Sub

    Private Sub Button5_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button5.MouseUp
        Button5.BackgroundImage = My.Resources.button_hover
    End Sub

    Private Sub Button5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.MouseLeave
        Button5.BackgroundImage = Nothing
    End Sub

    Private Sub Button5_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button5.MouseDown
        Button5.BackgroundImage = My.Resources.button_down
    End Sub

    ''' <summary>
    ''' Two-click purchase: the first left click arms the button and the second applies it. Other
    ''' mouse buttons are ignored. Balance and skill are not rechecked here, so the only gate is the
    ''' Enabled state that SetToolTipText last set.
    ''' </summary>
    Private Sub Button1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseClick
        If e.Button = MouseButtons.Left Then
            If Button1.Text = "Purchase" Then 'Score gain increase bonus purchase
                Button1.Text = "Confirm?" 'Purchasing an unlocked bonus.
            ElseIf Button1.Text = "Confirm?" Then
                Button1.Text = "Purchase"
                ' The rank is raised first, and the deduction is chosen by the new rank. Going
                ' from 0 to 1 costs 1800 and from 9 to 10 costs 34400, matching the price quoted
                ' in the tooltip for the old rank.
                pbScoreGain += 1
                If pbScoreGain = 1 Then
                    Form1.reservedExperience -= 1800
                ElseIf pbScoreGain = 2 Then
                    Form1.reservedExperience -= 4000
                ElseIf pbScoreGain = 3 Then
                    Form1.reservedExperience -= 6400
                ElseIf pbScoreGain = 4 Then
                    Form1.reservedExperience -= 9200
                ElseIf pbScoreGain = 5 Then
                    Form1.reservedExperience -= 12400
                ElseIf pbScoreGain = 6 Then
                    Form1.reservedExperience -= 16000
                ElseIf pbScoreGain = 7 Then
                    Form1.reservedExperience -= 20000
                ElseIf pbScoreGain = 8 Then
                    Form1.reservedExperience -= 24400
                ElseIf pbScoreGain = 9 Then
                    Form1.reservedExperience -= 29200
                ElseIf pbScoreGain = 10 Then
                    Form1.reservedExperience -= 34400
                End If

                ' MsgBox is modal, so the refresh below runs only after the player dismisses the
                ' message.
                MsgBox("You purchased this item.", MsgBoxStyle.Information)

                ' The refresh recomputes pbScorePercent for the new rank, rewrites the tooltip
                ' with the next price, updates the balance labels and re-gates every button
                ' against the reduced balance.
                SetToolTipText()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Collapses or expands the passive bonus section, using the label's +/- prefix as the state.
    ''' Collapsing moves the sections below up by 72 pixels and expanding moves them down by 72, so
    ''' a collapse followed by an expand returns them to where they started.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        If Label4.Text = "- Passive Bonuses" Then
            Label4.Text = "+ Passive Bonuses"
            Panel2.Visible = False
            ' Only the controls below Panel2 move. Label4 and Panel2 keep their positions.
            Label7.Location = New Point(Label7.Location.X, Label7.Location.Y - 72)
            Panel5.Location = New Point(Panel5.Location.X, Panel5.Location.Y - 72)
            Label6.Location = New Point(Label6.Location.X, Label6.Location.Y - 72)
            Panel6.Location = New Point(Panel6.Location.X, Panel6.Location.Y - 72)
        Else
            Label4.Text = "- Passive Bonuses"
            Panel2.Visible = True
            Label7.Location = New Point(Label7.Location.X, Label7.Location.Y + 72)
            Panel5.Location = New Point(Panel5.Location.X, Panel5.Location.Y + 72)
            Label6.Location = New Point(Label6.Location.X, Label6.Location.Y + 72)
            Panel6.Location = New Point(Panel6.Location.X, Panel6.Location.Y + 72)
        End If
    End Sub

    ''' <summary>
    ''' Same scheme for the temporary items section with a 38-pixel shift. Shifts add up with
    ''' Label4_Click: collapsing both sections moves Label7 and Panel6 up by 72 + 38 = 110 pixels.
    ''' </summary>
    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        If Label6.Text = "- Temporary Items" Then
            Label6.Text = "+ Temporary Items"
            Panel5.Visible = False
            Label7.Location = New Point(Label7.Location.X, Label7.Location.Y - 38)
            Panel6.Location = New Point(Panel6.Location.X, Panel6.Location.Y - 38)
        Else
            Label6.Text = "- Temporary Items"
            Panel5.Visible = True
            Label7.Location = New Point(Label7.Location.X, Label7.Location.Y + 38)
            Panel6.Location = New Point(Panel6.Location.X, Panel6.Location.Y + 38)
        End If
    End Sub

    ''' <summary>
    ''' The game upgrades section has nothing below it, so only its visibility changes.
    ''' </summary>
    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        If Label7.Text = "- Game Upgrades" Then
            Label7.Text = "+ Game Upgrades"
            Panel6.Visible = False
        Else
            Label7.Text = "- Game Upgrades"
            Panel6.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Closes the form, like btnClose_Click.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs the full refresh on load, so button states, tooltips and both multipliers are correct
    ''' before the form is first shown.
    ''' </summary>
    Private Sub Shop_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label2.Text = Form1.reservedExperience
        SetToolTipText()
    End Sub

    ''' <summary>
    ''' Works like Button1_MouseClick for the experience bonus: the same two-click arming, the same
    ''' price per new rank, and a refresh afterwards that recomputes pbExperiencePercent.
    ''' </summary>
    Private Sub Button2_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button2.MouseClick
        If e.Button = MouseButtons.Left Then
            If Button2.Text = "Purchase" Then 'Experience gain increase bonus purchase
                Button2.Text = "Confirm?" 'Purchasing an unlocked bonus.
            ElseIf Button2.Text = "Confirm?" Then
                Button2.Text = "Purchase"
                ' Example: confirming at rank 1 makes pbGameExperience 2 and takes 4000 from the
                ' balance.
                pbGameExperience += 1
                If pbGameExperience = 1 Then
                    Form1.reservedExperience -= 1800
                    Button2.Visible = True
                ElseIf pbGameExperience = 2 Then
                    Form1.reservedExperience -= 4000
                ElseIf pbGameExperience = 3 Then
                    Form1.reservedExperience -= 6400
                ElseIf pbGameExperience = 4 Then
                    Form1.reservedExperience -= 9200
                ElseIf pbGameExperience = 5 Then
                    Form1.reservedExperience -= 12400
                ElseIf pbGameExperience = 6 Then
                    Form1.reservedExperience -= 16000
                ElseIf pbGameExperience = 7 Then
                    Form1.reservedExperience -= 20000
                ElseIf pbGameExperience = 8 Then
                    Form1.reservedExperience -= 24400
                ElseIf pbGameExperience = 9 Then
                    Form1.reservedExperience -= 29200
                ElseIf pbGameExperience = 10 Then
                    Form1.reservedExperience -= 34400
                End If

                MsgBox("You purchased this item.", MsgBoxStyle.Information)

                SetToolTipText()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Temporary items have no rank. Each confirmed purchase costs a flat 600 and adds one to the
    ''' count.
    ''' </summary>
    Private Sub Button3_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button3.MouseClick
        If e.Button = MouseButtons.Left Then
            If Button3.Text = "Purchase" Then 'Time reviver purchase
                Button3.Text = "Confirm?" 'Purchasing an unlocked bonus.
            ElseIf Button3.Text = "Confirm?" Then
                Button3.Text = "Purchase"
                Form1.reservedExperience -= 600
                tempTimeReviver += 1
                ' Form1's button shows the count as its text. The Integer is converted to a string
                ' on assignment.
                Form1.btnTimerReviver.Text = tempTimeReviver

                MsgBox("You purchased this item.", MsgBoxStyle.Information)

                ' Re-gating matters for repeat purchases: once the balance drops below 600,
                ' Button3 is disabled.
                SetToolTipText()
            End If
        End If
    End Sub

    ''' <summary>
    ''' First cap upgrade. Confirming it sets the text to "Purchased" instead of back to "Purchase".
    ''' That blocks a second purchase, because neither branch matches, and it unlocks Button8 in
    ''' SetToolTipText. Each upgrade adds 10 to Form1.levelCap.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If Button4.Text = "Purchase" Then 'Cap increase purchase
            Button4.Text = "Confirm?" 'Purchasing an unlocked bonus.
        ElseIf Button4.Text = "Confirm?" Then
            Button4.Text = "Purchased"
            Form1.reservedExperience -= 2500
            Form1.levelCap += 10

            MsgBox("You purchased this item.", MsgBoxStyle.Information)

            SetToolTipText()
        End If
        ' Runs on every click, including ignored clicks once the text reads "Purchased", so the
        ' pressed image does not remain.
        Button4.BackgroundImage = Nothing
    End Sub

    ''' <summary>
    ''' Clears the pressed image after a click, alongside the MouseUp handler.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Button1.BackgroundImage = Nothing
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Button2.BackgroundImage = Nothing
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Button3.BackgroundImage = Nothing
    End Sub

    ''' <summary>
    ''' Button6 and Button7 use the same hover and press images but set no confirm tooltip on entry.
    ''' </summary>
    Private Sub Button6_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.MouseEnter
        Button6.BackgroundImage = My.Resources.button_hover
    End Sub

    Private Sub Button6_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button6.MouseUp
        Button6.BackgroundImage = Nothing
    End Sub

    ''' <summary>
    ''' Leaving cancels an armed enhanced-reviver purchase.
    ''' </summary>
    Private Sub Button6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.MouseLeave
        Button6.Text = "Purchase"
        Button6.BackgroundImage = Nothing
    End Sub

    Private Sub Button6_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button6.MouseDown
        Button6.BackgroundImage = My.Resources.button_down
    End Sub

    Private Sub Button7_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.MouseEnter
        Button7.BackgroundImage = My.Resources.button_hover
    End Sub

    Private Sub Button7_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button7.MouseUp
        Button7.BackgroundImage = Nothing
    End Sub

    ''' <summary>
    ''' Leaving cancels an armed super-reviver purchase.
    ''' </summary>
    Private Sub Button7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.MouseLeave
        Button7.Text = "Purchase"
        Button7.BackgroundImage = Nothing
    End Sub

    Private Sub Button7_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button7.MouseDown
        Button7.BackgroundImage = My.Resources.button_down
    End Sub

    Private Sub Button8_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.MouseEnter
        Button8.BackgroundImage = My.Resources.button_hover
    End Sub

    Private Sub Button8_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button8.MouseUp
        Button8.BackgroundImage = Nothing
    End Sub

    ''' <summary>
    ''' Guarded like Button4's reset, for the same reason: a bought cap upgrade must keep its
    ''' "Purchased" text.
    ''' </summary>
    Private Sub Button8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.MouseLeave
        If Button8.Text = "Confirm?" Then
            Button8.Text = "Purchase"
        End If
        Button8.BackgroundImage = Nothing
    End Sub

    Private Sub Button8_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button8.MouseDown
        Button8.BackgroundImage = My.Resources.button_down
    End Sub

    Private Sub Button9_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.MouseEnter
        Button9.BackgroundImage = My.Resources.button_hover
    End Sub

    Private Sub Button9_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button9.MouseUp
        Button9.BackgroundImage = Nothing
    End Sub

    ''' <summary>
    ''' Guarded reset; Button9 may already read "Purchased".
    ''' </summary>
    Private Sub Button9_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.MouseLeave
        If Button9.Text = "Confirm?" Then
            Button9.Text = "Purchase"
        End If
        Button9.BackgroundImage = Nothing
    End Sub

    Private Sub Button9_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button9.MouseDown
        Button9.BackgroundImage = My.Resources.button_down
    End Sub

    Private Sub Button10_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.MouseEnter
        Button10.BackgroundImage = My.Resources.button_hover
    End Sub

    Private Sub Button10_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button10.MouseUp
        Button10.BackgroundImage = Nothing
    End Sub

    Private Sub Button10_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.MouseLeave
        If Button10.Text = "Confirm?" Then
            Button10.Text = "Purchase"
        End If
        Button10.BackgroundImage = Nothing
    End Sub

    Private Sub Button10_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button10.MouseDown
        Button10.BackgroundImage = My.Resources.button_down
    End Sub


    Private Sub Button11_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.MouseEnter
        Button11.BackgroundImage = My.Resources.button_hover
    End Sub

    Private Sub Button11_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button11.MouseUp
        Button11.BackgroundImage = Nothing
    End Sub

    Private Sub Button11_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.MouseLeave
        If Button11.Text = "Confirm?" Then
            Button11.Text = "Purchase"
        End If
        Button11.BackgroundImage = Nothing
    End Sub

    Private Sub Button11_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button11.MouseDown
        Button11.BackgroundImage = My.Resources.button_down
    End Sub


    Private Sub Button12_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.MouseEnter
        Button12.BackgroundImage = My.Resources.button_hover
    End Sub

    Private Sub Button12_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button12.MouseUp
        Button12.BackgroundImage = Nothing
    End Sub

    Private Sub Button12_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.MouseLeave
        If Button12.Text = "Confirm?" Then
            Button12.Text = "Purchase"
        End If
        Button12.BackgroundImage = Nothing
    End Sub

    Private Sub Button12_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button12.MouseDown
        Button12.BackgroundImage = My.Resources.button_down
    End Sub

    Private Sub Button13_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.MouseEnter
        Button13.BackgroundImage = My.Resources.button_hover
    End Sub

    Private Sub Button13_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button13.MouseUp
        Button13.BackgroundImage = Nothing
    End Sub

    Private Sub Button13_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.MouseLeave
        If Button13.Text = "Confirm?" Then
            Button13.Text = "Purchase"
        End If
        Button13.BackgroundImage = Nothing
    End Sub

    Private Sub Button13_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button13.MouseDown
        Button13.BackgroundImage = My.Resources.button_down
    End Sub

    Private Sub Button14_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.MouseEnter
        Button14.BackgroundImage = My.Resources.button_hover
    End Sub
    Private Sub Button14_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button14.MouseUp
        Button14.BackgroundImage = Nothing
    End Sub

    Private Sub Button14_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.MouseLeave
        If Button14.Text = "Confirm?" Then
            Button14.Text = "Purchase"
        End If
        Button14.BackgroundImage = Nothing
    End Sub

    Private Sub Button14_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button14.MouseDown
        Button14.BackgroundImage = My.Resources.button_down
    End Sub

    ''' <summary>
    ''' Enhanced reviver purchase: a flat 1500 each, with the count shown on
    ''' Form1.btnEnhTimeReviver. This handler uses Click, so unlike the MouseClick handlers there is
    ''' no left-button check.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If Button6.Text = "Purchase" Then
            Button6.Text = "Confirm?"
        ElseIf Button6.Text = "Confirm?" Then
            Button6.Text = "Purchase"
            Form1.reservedExperience -= 1500
            tempEnhTimeReviver += 1
            Form1.btnEnhTimeReviver.Text = tempEnhTimeReviver

            MsgBox("You purchased this item.", MsgBoxStyle.Information)

            SetToolTipText()
        End If
    End Sub

    ''' <summary>
    ''' Super reviver purchase: a flat 2400 each, with the count shown on Form1.btnSuperTimeRevive.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If Button7.Text = "Purchase" Then
            Button7.Text = "Confirm?"
        ElseIf Button7.Text = "Confirm?" Then
            Button7.Text = "Purchase"
            Form1.reservedExperience -= 2400
            tempSuperTimeReviver += 1
            Form1.btnSuperTimeRevive.Text = tempSuperTimeReviver

            MsgBox("You purchased this item.", MsgBoxStyle.Information)

            SetToolTipText()
        End If
    End Sub

    ''' <summary>
    ''' Second cap upgrade at 4000. Its "Purchased" text is what SetToolTipText reads to enable
    ''' Button9. After the refresh Button8 may stay enabled, but further clicks fall through both
    ''' branches.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If Button8.Text = "Purchase" Then 'Cap increase purchase
            Button8.Text = "Confirm?" 'Purchasing an unlocked bonus.
        ElseIf Button8.Text = "Confirm?" Then
            Button8.Text = "Purchased"
            Form1.reservedExperience -= 4000
            Form1.levelCap += 10

            MsgBox("You purchased this item.", MsgBoxStyle.Information)

            SetToolTipText()
        End If
    End Sub

    ''' <summary>
    ''' Third cap upgrade at 5500. It requires Button8 bought and unlocks Button10.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If Button9.Text = "Purchase" Then 'Cap increase purchase
            Button9.Text = "Confirm?" 'Purchasing an unlocked bonus.
        ElseIf Button9.Text = "Confirm?" Then
            Button9.Text = "Purchased"
            Form1.reservedExperience -= 5500
            Form1.levelCap += 10

            MsgBox("You purchased this item.", MsgBoxStyle.Information)

            SetToolTipText()
        End If
    End Sub

    ''' <summary>
    ''' Fourth cap upgrade at 7000. It unlocks Button11.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If Button10.Text = "Purchase" Then 'Cap increase purchase
            Button10.Text = "Confirm?" 'Purchasing an unlocked bonus.
        ElseIf Button10.Text = "Confirm?" Then
            Button10.Text = "Purchased"
            Form1.reservedExperience -= 7000
            Form1.levelCap += 10

            MsgBox("You purchased this item.", MsgBoxStyle.Information)

            SetToolTipText()
        End If
    End Sub

    ''' <summary>
    ''' Fifth cap upgrade at 8500. It unlocks Button12.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        If Button11.Text = "Purchase" Then 'Cap increase purchase
            Button11.Text = "Confirm?" 'Purchasing an unlocked bonus.
        ElseIf Button11.Text = "Confirm?" Then
            Button11.Text = "Purchased"
            Form1.reservedExperience -= 8500
            Form1.levelCap += 10

            MsgBox("You purchased this item.", MsgBoxStyle.Information)

            SetToolTipText()
        End If
    End Sub

    ''' <summary>
    ''' Sixth cap upgrade at 10000. It unlocks Button13.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        If Button12.Text = "Purchase" Then 'Cap increase purchase
            Button12.Text = "Confirm?" 'Purchasing an unlocked bonus.
        ElseIf Button12.Text = "Confirm?" Then
            Button12.Text = "Purchased"
            Form1.reservedExperience -= 10000
            Form1.levelCap += 10

            MsgBox("You purchased this item.", MsgBoxStyle.Information)

            SetToolTipText()
        End If
    End Sub

    ''' <summary>
    ''' Seventh cap upgrade at 11500. It unlocks Button14.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        If Button13.Text = "Purchase" Then 'Cap increase purchase
            Button13.Text = "Confirm?" 'Purchasing an unlocked bonus.
        ElseIf Button13.Text = "Confirm?" Then
            Button13.Text = "Purchased"
            Form1.reservedExperience -= 11500
            Form1.levelCap += 10

            MsgBox("You purchased this item.", MsgBoxStyle.Information)

            SetToolTipText()
        End If
    End Sub

    ''' <summary>
    ''' Final cap upgrade at 13000. With all eight bought, levelCap has risen by 80 in total, and
    ''' the levelCap block in SetToolTipText reads 100 as that state.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        If Button14.Text = "Purchase" Then 'Cap increase purchase
            Button14.Text = "Confirm?" 'Purchasing an unlocked bonus.
        ElseIf Button14.Text = "Confirm?" Then
            Button14.Text = "Purchased"
            Form1.reservedExperience -= 13000
            Form1.levelCap += 10

            MsgBox("You purchased this item.", MsgBoxStyle.Information)

            SetToolTipText()
        End If
    End Sub
End Class
