''' <summary>
''' Confirmation dialog for a reset on Form1. OK runs Form1's Button8 handler, then stores
''' ComboBox1's current index as previousIndex. Cancel puts ComboBox1 back to that stored index.
''' Both buttons set Form1.resetEnabled to True before closing. The button handlers below only
''' change the background images.
''' </summary>
Public Class reset

    Private Sub OK_Button_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Form1's Button8 is clicked before previousIndex is updated, so the new selection becomes
        ' the one No restores only after that click has run. Mono disables the other forms while a
        ' dialog is open, and PerformClick skips a button on a disabled form.
        Form1.Enabled = True
        Form1.Button8.PerformClick()
        Form1.previousIndex = Form1.ComboBox1.SelectedIndex
        Form1.resetEnabled = True
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' The index restored here is the one recorded by the last confirmed reset, so a run of
        ' cancelled changes always returns to the same selection.
        Form1.ComboBox1.SelectedIndex = Form1.previousIndex
        Form1.resetEnabled = True
        Me.Close()
    End Sub
    ''' <summary>
    ''' Pressing shows button_down and entering shows button_hover. Leaving and releasing both clear
    ''' the image, so after a click the hover image does not come back until the pointer leaves and
    ''' re-enters.
    ''' </summary>
    Private Sub OK_Button_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles OK_Button.MouseDown
        OK_Button.BackgroundImage = My.Resources.button_down
    End Sub

    Private Sub OK_Button_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK_Button.MouseEnter
        OK_Button.BackgroundImage = My.Resources.button_hover
    End Sub

    Private Sub OK_Button_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK_Button.MouseLeave
        OK_Button.BackgroundImage = Nothing
    End Sub

    Private Sub OK_Button_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles OK_Button.MouseUp
        OK_Button.BackgroundImage = Nothing
    End Sub
    ''' <summary>
    ''' Cancel uses the same image states as OK.
    ''' </summary>
    Private Sub Cancel_Button_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Cancel_Button.MouseDown
        Cancel_Button.BackgroundImage = My.Resources.button_down
    End Sub

    Private Sub Cancel_Button_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel_Button.MouseEnter
        Cancel_Button.BackgroundImage = My.Resources.button_hover
    End Sub

    Private Sub Cancel_Button_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel_Button.MouseLeave
        Cancel_Button.BackgroundImage = Nothing
    End Sub

    Private Sub Cancel_Button_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Cancel_Button.MouseUp
        Cancel_Button.BackgroundImage = Nothing
    End Sub
End Class
