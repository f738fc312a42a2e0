' Moves the window by dragging, saves settings when the form closes, and copies the program's
' CMData.DLL data file between the program-files folder and the user's documents folder as a
' backup or restore. Dragging works in three steps: a mouse press on the panel or label records an
' offset and starts a timer, each tick repositions the form, and releasing the mouse stops the
' timer. Several buttons swap background images through hover, pressed and normal states. Two
' restore buttons use their own text as a two-click confirmation and change the shared
' mistakeCaused, levelBeforeMistake, reservedExperience and levels.level values used elsewhere in
' Form1.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Offset from the cursor to the form's top-left corner, captured on mouse down; for a form at
    ''' (100,50) grabbed at screen point (130,60) it holds (-30,-10).
    ''' </summary>
    Public UpperMostCorner As Point

    Private Sub Label14_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseDown, Label14.MouseDown
        FormDragTimer.Start()
        ' Storing location minus cursor lets each tick add the live cursor position back, so the
        ' grabbed point stays under the pointer.
        UpperMostCorner = (Me.Location - MousePosition)
    End Sub

    Private Sub Label14_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseUp, Label14.MouseUp
        FormDragTimer.Stop()
    End Sub

    Private Sub FormDragTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FormDragTimer.Tick
        Dim x, y As Integer
        ' Continuing the example, a cursor at (200,90) places the form at (170,80); the form only
        ' moves as often as the timer ticks.
        x = UpperMostCorner.X + MousePosition.X
        y = UpperMostCorner.Y + MousePosition.Y
        Me.Location = New Point(x, y)
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Persists the settings held by CMData.Properties every time the form begins closing.
        CMData.Properties.SaveToSettings()
    End Sub

    Private Sub btnBackUp_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnBackUp.MouseDown
        ' Pressed image on mouse down, hover image again on release, and no image once the pointer
        ' leaves; the other buttons below repeat this pattern.
        btnBackUp.BackgroundImage = My.Resources.button_down
    End Sub

    Private Sub btnBackUp_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBackUp.MouseEnter
        btnBackUp.BackgroundImage = My.Resources.button_hover
    End Sub

    Private Sub btnBackUp_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBackUp.MouseLeave
        btnBackUp.BackgroundImage = Nothing
    End Sub

    Private Sub btnBackUp_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnBackUp.MouseUp
        btnBackUp.BackgroundImage = My.Resources.button_hover
    End Sub

    Private Sub btnBackUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackUp.Click
        Dim location As String = FileIO.SpecialDirectories.ProgramFiles
        Dim location2 As String = FileIO.SpecialDirectories.MyDocuments
        Try
            ' Ensures the backup folder under My Documents exists before anything is copied into
            ' it.
            If Not My.Computer.FileSystem.DirectoryExists(location2 & "\BelroLio\Colour Matching\") Then
                My.Computer.FileSystem.CreateDirectory(location2 & "\BelroLio\Colour Matching\")
            End If
            ' If the program-files path with " (x86)" appended exists, the data file is read from
            ' that folder; otherwise it is read from the plain program-files path.
            If My.Computer.FileSystem.DirectoryExists(location & " (x86)\") Then
                ' Overwrite is True, so a new backup replaces any earlier one.
                My.Computer.FileSystem.CopyFile(location & " (x86)\BelroLio\Colour Matching\CMData.DLL", location2 & "\BelroLio\Colour Matching\CMData.DLL", True)
            Else
                My.Computer.FileSystem.CopyFile(location & "\BelroLio\Colour Matching\CMData.DLL", location2 & "\BelroLio\Colour Matching\CMData.DLL", True)
            End If

            MsgBox("Backup was successful.")
        Catch ex As Exception
            ' Any exception, including a missing source file or denied access, ends here, and the
            ' success message is skipped.
            MsgBox("Backup could not be completed. One or more directories or files could not be found.", MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub btnRestore_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnRestore.MouseDown
        btnRestore.BackgroundImage = My.Resources.button_down
    End Sub

    Private Sub btnRestore_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRestore.MouseEnter
        btnRestore.BackgroundImage = My.Resources.button_hover
    End Sub

    Private Sub btnRestore_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRestore.MouseLeave
        btnRestore.BackgroundImage = Nothing
    End Sub

    Private Sub btnRestore_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnRestore.MouseUp
        btnRestore.BackgroundImage = My.Resources.button_hover
    End Sub

    Private Sub btnRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestore.Click
        Dim location As String = FileIO.SpecialDirectories.ProgramFiles
        Dim location2 As String = FileIO.SpecialDirectories.MyDocuments
        Try
            ' Restore uses the same folder choice as backup, copying in the opposite direction and
            ' overwriting the installed file.
            If My.Computer.FileSystem.DirectoryExists(location & " (x86)\") Then
                My.Computer.FileSystem.CopyFile(location2 & "\BelroLio\Colour Matching\CMData.DLL", location & " (x86)\BelroLio\Colour Matching\CMData.DLL", True)
            Else
                My.Computer.FileSystem.CopyFile(location2 & "\BelroLio\Colour Matching\CMData.DLL", location & "\BelroLio\Colour Matching\CMData.DLL", True)
            End If
            MsgBox("Restore was successful.")
        Catch ex As Exception
            ' A missing backup and a refused write into the program-files folder both land in this
            ' one handler.
            MsgBox("Could not restore because the backup does not exist or you do not have permission to do this.", MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub Button8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button8.MouseHover
        ' mistakeCaused is set outside this file; this handler only shows Panel6 and never hides
        ' it.
        If mistakeCaused = True Then
            Panel6.Visible = True
        End If
    End Sub

    Private Sub btnRestoreAch1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRestoreAch1.MouseEnter
        btnRestoreAch1.BackgroundImage = My.Resources.button_hover
    End Sub

    Private Sub btnRestoreAch1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnRestoreAch1.MouseDown
        btnRestoreAch1.BackgroundImage = My.Resources.button_down
    End Sub

    Private Sub btnRestoreAch1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRestoreAch1.MouseLeave
        btnRestoreAch1.BackgroundImage = Nothing
        ' Resetting the caption on leave cancels a pending "Confirm?", so the next click asks
        ' again.
        btnRestoreAch1.Text = "Mistake Restore"
    End Sub

    Private Sub btnRestoreAch1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnRestoreAch1.MouseUp
        btnRestoreAch1.BackgroundImage = My.Resources.button_hover
    End Sub

    Private Sub btnRestoreAch2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnRestoreAch2.MouseDown
        btnRestoreAch2.BackgroundImage = My.Resources.button_down
    End Sub

    Private Sub btnRestoreAch2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRestoreAch2.MouseEnter
        btnRestoreAch2.BackgroundImage = My.Resources.button_hover
    End Sub

    Private Sub btnRestoreAch2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRestoreAch2.MouseLeave
        btnRestoreAch2.BackgroundImage = Nothing
        btnRestoreAch2.Text = "Current Level Restore"
    End Sub

    Private Sub btnRestoreAch2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnRestoreAch2.MouseUp
        btnRestoreAch2.BackgroundImage = My.Resources.button_hover
    End Sub

    Private Sub btnRestoreAch1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestoreAch1.Click
        ' The caption is the only confirmation state: the first click switches it to "Confirm?",
        ' and the second click performs the restore.
        If btnRestoreAch1.Text = "Mistake Restore" Then
            btnRestoreAch1.Text = "Confirm?"
        Else
            btnRestoreAch1.Text = "Mistake Restore"
            ' Rolls the level back to the value saved before the mistake and clears the flag, so
            ' hovering Button8 no longer reveals Panel6.
            levels.level = levelBeforeMistake
            mistakeCaused = False
        End If
    End Sub

    Private Sub btnRestoreAch2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestoreAch2.Click
        If btnRestoreAch2.Text = "Current Level Restore" Then
            btnRestoreAch2.Text = "Confirm?"
        Else
            btnRestoreAch2.Text = "Current Level Restore"
            mistakeCaused = False
            ' The Double product is narrowed to Integer by rounding to nearest, with halves going
            ' to even: 1000 gives 50 and 30 gives 1.5, which becomes 2.
            Dim amount As Integer = reservedExperience * 0.05
            ' The message is shown before the subtraction, so it reports the total as it was
            ' before the deduction.
            MsgBox(amount & " was negated from your previously " & reservedExperience & " reserved experience.")
            reservedExperience -= amount
        End If
    End Sub

End Class
