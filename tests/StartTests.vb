''' <summary>
''' Starts the real application and exercises Form1's window behaviour: the startup state, the reset
''' prompt when the game mode changes, and the panel, drag and minimize controls. The first test
''' passes started:=False so that the program's own Run opens the form.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub TheProgramStartsForm1InClassicAtLevelOne()
        Dim seen As String = ""
        Play(Sub()
                 ' Run blocks until the main form closes, so a timer reads the form from inside
                 ' the message loop and then closes it to let Run return.
                 Dim check As New System.Windows.Forms.Timer With {.Interval = 100}
                 AddHandler check.Tick, Sub()
                                            ' Stopping first makes the tick run only once.
                                            check.Stop()
                                            Dim game = Forms.Form1
                                            seen = game.Visible & " " & game.ComboBox1.Text & " " & game.Label3.Text & " " & game.Size.ToString()
                                            game.btnClose.PerformClick()
                                        End Sub
                 check.Start()
                 Dim program As New Colour_Matching.My.MyApplication()
                 program.Run(New String() {})
             End Sub, started:=False)
        Assert.Equal("True Classic Level: 1 {Width=790, Height=375}", seen)
        ' Closing the form shows exactly one message, "Saved.".
        Assert.Equal({"Saved."}, Messages)
    End Sub

    <Fact>
    Public Sub ChangingTheModeAsksBeforeResetting()
        Dim answerYes As Boolean
        Play(Sub()
                 Dim game = Forms.Form1
                 levels.level = 4
                 ' Refusing the reset dialog reverts the selection to index 0 and keeps level 4,
                 ' while accepting keeps index 2 and resets the level to 1.
                 answerYes = False
                 game.ComboBox1.SelectedIndex = 2
                 Assert.Equal(0, game.ComboBox1.SelectedIndex)
                 Assert.Equal(4, levels.level)
                 answerYes = True
                 game.ComboBox1.SelectedIndex = 2
                 Assert.Equal(2, game.ComboBox1.SelectedIndex)
                 Assert.Equal(1, levels.level)
             End Sub, Function(dialog)
                          If answerYes Then Return Yes(dialog)
                          CType(dialog, reset).Cancel_Button.PerformClick()
                          Return False
                      End Function)
    End Sub

    <Fact>
    Public Sub TheWindowOpensItsPanelMinimizesAndDragsByItsTitle()
        Play(Sub()
                 Dim game = Forms.Form1
                 game.Button10.PerformClick()
                 Assert.True(game.Panel3.Visible)
                 Raise(game, "OnClick", EventArgs.Empty)
                 Assert.False(game.Panel3.Visible)

                 Dim start As Point = game.Location
                 ' The cursor moves from offset (50,10) to (80,30), so a drag on the title label
                 ' should shift the form by (30,20).
                 Cursor.Position = New Point(start.X + 50, start.Y + 10)
                 Raise(game.Label14, "OnMouseDown")
                 Cursor.Position = New Point(start.X + 80, start.Y + 30)
                 Assert.True(WaitFor(Function() game.Location = New Point(start.X + 30, start.Y + 20)))
                 Raise(game.Label14, "OnMouseUp")

                 ' A window manager is started for the minimize step, given half a second to come
                 ' up, and killed before the assertion runs.
                 Dim manager As Process = Process.Start("openbox")
                 Threading.Thread.Sleep(500)
                 game.btnMinimize.PerformClick()
                 Dim minimized As Boolean = WaitFor(Function() game.WindowState = FormWindowState.Minimized)
                 If Not manager.HasExited Then manager.Kill()
                 Assert.True(minimized)
             End Sub)
    End Sub

End Class
