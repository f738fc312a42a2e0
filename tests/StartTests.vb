Public Class StartTests

    <Fact>
    Public Sub GameOpensInClassicAtLevelOne()
        Play(Sub()
                 Dim game = Forms.Form1
                 Assert.Equal("Classic", game.ComboBox1.Text)
                 Assert.Equal(1, levels.level)
                 Assert.Equal("Level: 1", game.Label3.Text)
                 Assert.Equal(New Size(790, 375), game.Size)
             End Sub)
    End Sub

End Class
