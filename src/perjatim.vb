''' <summary>
''' Here Button2 calls nila(10) and ben(1) on utama.skor, hides this screen and shows ntt; Button1
''' only calls score(1).
''' </summary>
Public Class perjatim

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        utama.skor.score(1)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        utama.skor.nila(10)
        utama.skor.ben(1)
        Me.Hide()
        ntt.Show()
    End Sub
End Class
