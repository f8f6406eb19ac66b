''' <summary>
''' Clicking PictureBox2 closes this form and then shows the perjatim form.
''' </summary>
Public Class Yogja4

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        Me.Close()
        perjatim.Show()
    End Sub
End Class
