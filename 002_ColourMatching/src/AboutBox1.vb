''' <summary>
''' Shows an about dialog whose title and version labels are filled from the application's assembly
''' information when it loads, and which closes from its OK button. The button takes a hover image
''' when the pointer enters, a pressed image on mouse down, and loses its image on release or leave.
''' </summary>
Public Class AboutBox1

    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label2.Text = My.Application.Info.Title
        Label3.Text = "Version " & My.Application.Info.Version.ToString
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

    Private Sub OKButton_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles OKButton.MouseDown
        OKButton.BackgroundImage = My.Resources.button_down
    End Sub

    Private Sub OKButton_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles OKButton.MouseEnter
        OKButton.BackgroundImage = My.Resources.button_hover
    End Sub

    Private Sub OKButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles OKButton.MouseLeave
        OKButton.BackgroundImage = Nothing
    End Sub

    ''' <summary>
    ''' Release clears the image instead of restoring the hover image, so the button looks plain
    ''' even while the pointer is still over it.
    ''' </summary>
    Private Sub OKButton_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles OKButton.MouseUp
        OKButton.BackgroundImage = Nothing
    End Sub
End Class
