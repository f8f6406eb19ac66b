''' <summary>
''' Keeps running totals for points, lives and correct answers; lives start at three and drop
''' through score.
''' </summary>
Public Class nilai
    Public nil As Integer = 0
    Public scor As Integer = 3
    Public benar As Integer = 0

    Public Sub nila(poin As Integer)
        nil += poin
    End Sub
    Public Sub score(nyawa As Integer)
        scor -= nyawa
        ' Only an exact zero ends the game, so a life count of 1 reduced by 2 reaches -1 and play
        ' continues.
        If scor = 0 Then
            MessageBox.Show("Anda Kalah")
            utama.Close()
        End If
    End Sub
    Public Sub ben(jumlah As Integer)
        benar += jumlah
    End Sub
End Class
