''' <summary>
''' Shows the current high score, level, reserved experience and skill each time it opens.
''' </summary>
Public Class High_Scores

    Private Sub High_Scores_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Values are read only when the form loads, so the labels stay fixed while it is open;
        ' each assignment relies on implicit conversion to text.
        Label3.Text = levels.highscore
        Label5.Text = levels.level
        Label7.Text = Form1.reservedExperience
        ' Skill is copied from the text of Form1's label, not from a field, so it matches whatever
        ' that label shows at this moment.
        Label9.Text = Form1.Label13.Text
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The four mouse handlers swap the background image to show pressed, hovering or plain states.
    ''' </summary>
    Private Sub Button1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseDown
        Button1.BackgroundImage = My.Resources.button_down
    End Sub

    Private Sub Button1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseEnter
        Button1.BackgroundImage = My.Resources.button_hover
    End Sub

    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.BackgroundImage = Nothing
    End Sub

    ''' <summary>
    ''' Releasing clears the image instead of restoring the hover image, so the button stays plain
    ''' until the pointer leaves and comes back.
    ''' </summary>
    Private Sub Button1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseUp
        Button1.BackgroundImage = Nothing
    End Sub
End Class
