Imports System.IO

Public Class SaveTests

    <Fact>
    Public Sub SavedGameLoadsInTheNextRun()
        Play(Sub()
                 Dim game = Forms.Form1
                 ' Mode index 2 opens the reset dialog that Yes confirms; GetValues refreshes the
                 ' form from the values set here before Button10 and Button14 save them.
                 game.ComboBox1.SelectedIndex = 2
                 levels.level = 7
                 Form1.levelCap = 30
                 Form1.skillPoint = 150
                 Form1.reservedExperience = 300
                 Form1.ach16_Show = 1
                 Shop.pbScoreGain = 2
                 Forms.Achievements.RadioButton2.Checked = True
                 game.GetValues()
                 game.Button10.PerformClick()
                 game.Button14.PerformClick()
                 game.btnClose.PerformClick()
             End Sub, AddressOf Yes)
        ' Runs after Play, when the forms are gone; Messages keeps this run's texts until the next
        ' Play clears it.
        Assert.Equal({"Saved.", "Saved."}, Messages)

        ' saved:=True makes the new run reload the settings instead of resetting them, so Button15
        ' loads what the first run saved.
        Play(Sub()
                 Dim game = Forms.Form1
                 game.Button10.PerformClick()
                 game.Button15.PerformClick()
                 Assert.Equal({"Loaded."}, Messages)
                 Assert.Equal(7, levels.level)
                 Assert.Equal("Level: 7", game.Label3.Text)
                 Assert.Equal(2, game.ComboBox1.SelectedIndex)
                 Assert.Equal(30, Form1.levelCap)
                 Assert.Equal(150, Form1.skillPoint)
                 Assert.Equal(300, Form1.reservedExperience)
                 Assert.Equal(2, Shop.pbScoreGain)
                 ' ach16, set before saving, shows as earned after loading.
                 Assert.Equal(Color.Orange, Forms.Achievements.Panel5.BackColor)
                 Assert.True(Forms.Achievements.RadioButton2.Checked)
             End Sub, saved:=True)
    End Sub

    <Fact>
    Public Sub LoadingWithNothingSavedStartsAFreshGame()
        ' The settings were reset, so loading overrides the level and cap set here with defaults:
        ' level 1, mode 0, cap 20, RadioButton3.
        Play(Sub()
                 Dim game = Forms.Form1
                 levels.level = 5
                 Form1.levelCap = 40
                 game.Button10.PerformClick()
                 game.Button15.PerformClick()
                 Assert.Equal(1, levels.level)
                 Assert.Equal(0, game.ComboBox1.SelectedIndex)
                 Assert.Equal(20, Form1.levelCap)
                 Assert.True(Forms.Achievements.RadioButton3.Checked)
             End Sub)
    End Sub

    <Fact>
    Public Sub ASavedLevelAtTheCapLoadsAsTheLastLevelBelowIt()
        ' A level equal to the cap of 20 loads as 19, and a round still starts from it.
        SaveGame(Sub() levels.level = 20)
        Play(Sub()
                 Dim game = Forms.Form1
                 game.Button10.PerformClick()
                 game.Button15.PerformClick()
                 Assert.Equal("Level: 19", game.Label3.Text)
                 game.Button1.PerformClick()
                 Assert.True(game.Timer1.Enabled)
             End Sub, saved:=True)
    End Sub

    <Fact>
    Public Sub BackupAndRestoreCopyTheInstalledData()
        ' The data file is missing on a fresh machine, so it is made from the CMData assembly and
        ' deleted afterwards.
        Dim installed As String = Path.Combine(FileIO.SpecialDirectories.ProgramFiles, "BelroLio", "Colour Matching")
        Dim backup As String = Path.Combine(FileIO.SpecialDirectories.MyDocuments, "BelroLio", "Colour Matching", "CMData.DLL")
        Dim data As String = Path.Combine(installed, "CMData.dll")
        Dim made As Boolean = Not File.Exists(data)
        If made Then
            Directory.CreateDirectory(installed)
            File.Copy(GetType(CMData.Properties).Assembly.Location, data)
        End If
        Dim kept As Byte() = File.ReadAllBytes(data)
        ' An earlier backup is kept and removed so the first restore fails and says so; finally
        ' both files get their earlier bytes back.
        Dim earlier As Byte() = If(File.Exists(backup), File.ReadAllBytes(backup), Nothing)
        Try
            If earlier IsNot Nothing Then File.Delete(backup)
            Play(Sub()
                     Dim game = Forms.Form1
                     game.Button10.PerformClick()
                     game.btnRestore.PerformClick()
                     ' Backup copies the installed bytes, and restoring after three bytes are
                     ' written to the backup copies them the other way.
                     game.btnBackUp.PerformClick()
                     Assert.Equal(kept, File.ReadAllBytes(backup))
                     File.WriteAllBytes(backup, {1, 2, 3})
                     game.btnRestore.PerformClick()
                     Assert.Equal({1, 2, 3}, File.ReadAllBytes(data))
                 End Sub)
            Assert.Equal({"Could not restore because the backup does not exist or you do not have permission to do this.",
                          "Backup was successful.", "Restore was successful."}, Messages)
        Finally
            File.WriteAllBytes(data, kept)
            If made Then File.Delete(data)
            If earlier IsNot Nothing Then File.WriteAllBytes(backup, earlier) Else File.Delete(backup)
        End Try
    End Sub

End Class
