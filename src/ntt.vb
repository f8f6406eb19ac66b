''' <summary>
''' Clicking PictureBox2 hides this form and shows perpapua instead.
''' </summary>
Public Class ntt

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        Me.Hide()
        perpapua.Show()
    End Sub

End Class
