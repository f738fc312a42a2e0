''' <summary>
''' Saves and loads game state through CMData.Properties. WriteInfo copies the Achievements option
''' controls, Form1's progress fields, Shop's two bonuses, levels.level and twenty achievement flags
''' into numbered properties, then calls SaveToSettings. ReadInfo first calls GetValues, then copies
''' the same properties back using the same mapping, and adjusts a few derived values on the way.
''' Both methods must keep one slot for each value, and the slots are not in control order: Setting1
''' holds RadioButton3, but Setting2 holds RadioButton1. Each method ends with a message box.
''' </summary>
Public Class saveinfo

    Public Shared Sub WriteInfo()
        CMData.Properties.Setting1 = Achievements.RadioButton3.Checked

        CMData.Properties.Setting2 = Achievements.RadioButton1.Checked

        CMData.Properties.Setting3 = Achievements.RadioButton2.Checked

        CMData.Properties.Setting4 = Achievements.CheckBox2.Checked


        CMData.Properties.Setting5 = Achievements.RadioButton4.Checked

        ' The raw text box text is stored here, not reservedExperience; ReadInfo parses it back
        ' into reservedExperience.
        CMData.Properties.Setting6 = Achievements.TextBox1.Text

        CMData.Properties.Setting7 = Form1.skillPoint

        CMData.Properties.Setting8 = Shop.pbScoreGain

        CMData.Properties.Setting9 = Shop.pbGameExperience

        CMData.Properties.Setting10 = levels.level

        CMData.Properties.Setting11 = Form1.ComboBox1.SelectedIndex

        CMData.Properties.Setting12 = Form1.levelCap

        CMData.Properties.Setting13 = Form1.mistakeCaused

        'achievements

        CMData.Properties.ach_show1 = Form1.ach1_Show

        CMData.Properties.ach_show2 = Form1.ach2_Show

        CMData.Properties.ach_show3 = Form1.ach3_Show

        CMData.Properties.ach_show4 = Form1.ach4_Show

        CMData.Properties.ach_show5 = Form1.ach5_Show

        CMData.Properties.ach_show6 = Form1.ach6_Show

        CMData.Properties.ach_show7 = Form1.ach7_Show

        CMData.Properties.ach_show8 = Form1.ach8_Show

        CMData.Properties.ach_show9 = Form1.ach9_Show

        CMData.Properties.ach_show10 = Form1.ach10_Show

        CMData.Properties.ach_show11 = Form1.ach11_Show

        CMData.Properties.ach_show12 = Form1.ach12_Show

        CMData.Properties.ach_show13 = Form1.ach13_Show

        CMData.Properties.ach_show14 = Form1.ach14_Show

        CMData.Properties.ach_show15 = Form1.ach15_Show

        CMData.Properties.ach_show16 = Form1.ach16_Show

        CMData.Properties.ach_show17 = Form1.ach17_Show

        CMData.Properties.ach_show18 = Form1.ach18_Show

        CMData.Properties.ach_show19 = Form1.ach19_Show

        CMData.Properties.ach_show20 = Form1.ach20_Show

        ' SaveToSettings runs only after every property above has been assigned, so any value
        ' added to the save must be assigned before this call.
        CMData.Properties.SaveToSettings()

        MsgBox("Saved.")
    End Sub
    ''' <summary>
    ''' GetValues runs before any property is read, so every assignment below uses the loaded
    ''' values.
    ''' </summary>
    Public Shared Sub ReadInfo()
        CMData.Properties.GetValues()

        Achievements.RadioButton3.Checked = CMData.Properties.Setting1

        Achievements.RadioButton1.Checked = CMData.Properties.Setting2

        Achievements.RadioButton2.Checked = CMData.Properties.Setting3

        Achievements.CheckBox2.Checked = CMData.Properties.Setting4

        Achievements.RadioButton4.Checked = CMData.Properties.Setting5

        ' Text such as "150" becomes 150 in reservedExperience. If Integer.Parse cannot read the
        ' text it throws here, and nothing below this point gets loaded.
        If Not CMData.Properties.Setting6 = Nothing Then
            Form1.reservedExperience = Integer.Parse(CMData.Properties.Setting6)
        Else
            ' Without a stored value, reservedExperience is cleared rather than left at its
            ' earlier value.
            Form1.reservedExperience = Nothing
        End If
        Achievements.TextBox1.Text = CMData.Properties.Setting6

        Form1.skillPoint = CMData.Properties.Setting7

        Shop.pbScoreGain = CMData.Properties.Setting8

        Shop.pbGameExperience = CMData.Properties.Setting9

        ' The tooltips are refreshed only after both Shop values are assigned, so they show the
        ' loaded bonuses.
        Shop.SetToolTipText()

        levels.level = CMData.Properties.Setting10

        ' If the stored index differs from the current one, this raises ComboBox1's
        ' SelectedIndexChanged event. That event runs before levelCap, mistakeCaused and the
        ' achievement flags below are loaded.
        Form1.ComboBox1.SelectedIndex = CMData.Properties.Setting11

        Form1.levelCap = CMData.Properties.Setting12

        ' levelCap is loaded before this check. A level at or above the cap, which the restart
        ' modes can reach, becomes the last level below it: with levelCap 20, 20 becomes 19.
        If levels.level >= Form1.levelCap Then
            levels.level = Form1.levelCap - 1
        End If

        Form1.mistakeCaused = CMData.Properties.Setting13

        ' The label is only ever shown here, never hidden, so a saved False leaves it as it
        ' already was.
        If Form1.mistakeCaused = True Then
            Form1.Label11.Visible = True
        End If

        'achievements
        Form1.ach1_Show = CMData.Properties.ach_show1

        Form1.ach2_Show = CMData.Properties.ach_show2

        Form1.ach3_Show = CMData.Properties.ach_show3

        Form1.ach4_Show = CMData.Properties.ach_show4

        Form1.ach5_Show = CMData.Properties.ach_show5

        Form1.ach6_Show = CMData.Properties.ach_show6

        Form1.ach7_Show = CMData.Properties.ach_show7

        Form1.ach8_Show = CMData.Properties.ach_show8

        Form1.ach9_Show = CMData.Properties.ach_show9

        Form1.ach10_Show = CMData.Properties.ach_show10

        Form1.ach11_Show = CMData.Properties.ach_show11

        Form1.ach12_Show = CMData.Properties.ach_show12

        Form1.ach13_Show = CMData.Properties.ach_show13

        Form1.ach14_Show = CMData.Properties.ach_show14

        Form1.ach15_Show = CMData.Properties.ach_show15

        Form1.ach16_Show = CMData.Properties.ach_show16

        Form1.ach17_Show = CMData.Properties.ach_show17

        Form1.ach18_Show = CMData.Properties.ach_show18

        Form1.ach19_Show = CMData.Properties.ach_show19

        Form1.ach20_Show = CMData.Properties.ach_show20

        MsgBox("Loaded.")
    End Sub
End Class
