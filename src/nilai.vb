Public Class nilai
    Public nil As Integer = 0
    Public scor As Integer = 3
    Public benar As Integer = 0

    Public Sub nila(a As Integer)
        nil += a
    End Sub
    Public Sub score(b As Integer)
        scor -= b
        ' Lives start at three; reaching exactly zero shows the loss and closes utama.
        If scor = 0 Then
            MessageBox.Show("Anda Kalah")
            utama.Close()
        End If
    End Sub
    Public Sub ben(c As Integer)
        benar += c
    End Sub
End Class
