''' <summary>
''' Clicking PictureBox2 hides this form, which stays loaded, then shows perjakarta.
''' </summary>
Public Class sumbar2

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        Me.Hide()
        perjakarta.Show()
    End Sub
End Class
