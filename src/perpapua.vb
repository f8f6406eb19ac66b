''' <summary>
''' Button1 calls nila(10) and ben(1), hides this screen, reports skor.nil and skor.benar in a
''' message box, then closes utama; Button2 only calls score(1).
''' </summary>
Public Class perpapua

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        utama.skor.nila(10)
        utama.skor.ben(1)
        Me.Hide()
        MessageBox.Show("Anda Menang" & vbCrLf & "Poin: " & utama.skor.nil & vbCrLf & "Jawaban benar: " & utama.skor.benar)
        utama.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        utama.skor.score(1)
    End Sub
End Class
