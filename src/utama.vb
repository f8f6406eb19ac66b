''' <summary>
''' Start screen holding the shared nilai skor; Button1 opens sumbar2.
''' </summary>
Public Class utama
    Public skor As New nilai

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Hide()
        sumbar2.Show()
    End Sub
End Class
