''' <summary>
''' Writes five CMData.Properties values, a boolean, a string and integers, with SaveToSettings and
''' overwrites them; then Reload and GetValues must bring the saved ones back.
''' </summary>
Public Class CMDataTests

    <Fact>
    Public Sub SavedValuesComeBackFromDisk()
        CMData.Properties.Setting1 = False
        CMData.Properties.Setting6 = "250"
        CMData.Properties.Setting10 = 7
        CMData.Properties.Setting12 = 30
        CMData.Properties.ach_show16 = 1
        CMData.Properties.SaveToSettings()

        CMData.Properties.Setting1 = True
        CMData.Properties.Setting6 = ""
        CMData.Properties.Setting10 = 1
        CMData.Properties.Setting12 = 20
        CMData.Properties.ach_show16 = 0
        CMData.My.Settings.Reload()
        CMData.Properties.GetValues()

        Assert.False(CMData.Properties.Setting1)
        Assert.Equal("250", CMData.Properties.Setting6)
        Assert.Equal(7, CMData.Properties.Setting10)
        Assert.Equal(30, CMData.Properties.Setting12)
        Assert.Equal(1, CMData.Properties.ach_show16)
        ' Reset returns the settings to their defaults so the saved values cannot reach later
        ' tests.
        CMData.My.Settings.Reset()
    End Sub

End Class
