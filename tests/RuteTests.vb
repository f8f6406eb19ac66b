' My.Forms keeps one instance of each form per thread: the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class RuteTests
    Private Const Tersembunyi As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    ' Each test starts a new game: no screen open, a new utama with a new nilai.
    Public Sub New()
        ' ToArray takes a copy first, because disposing a form removes it from OpenForms during
        ' the loop.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            f.Dispose()
        Next
        ' utama can exist without being shown, so it may survive the loop with its old skor.
        Forms.utama = Nothing
    End Sub

    Private Shared Sub Klik(c As Control)
        ' Raises Click through the protected OnClick, so each Handles-bound handler runs even on a
        ' form that was never shown.
        GetType(Control).GetMethod("OnClick", Tersembunyi).Invoke(c, {EventArgs.Empty})
    End Sub

    ' Runs aksi, closes the MessageBox that it shows and returns the box's text
    ' (under Mono a MessageBox is a form of its own, holding its text in msgbox_text).
    Private Shared Function Pesan(aksi As Action) As String
        Dim teks As String = Nothing
        ' A Windows Forms timer ticks on this thread, so Tick only runs while aksi waits inside
        ' the modal MessageBox loop.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim kotak = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                If kotak Is Nothing Then Return
                timer.Stop()
                teks = CStr(kotak.GetType().GetField("msgbox_text", Tersembunyi).GetValue(kotak))
                ' Closing lets MessageBox.Show return, so aksi can finish and Pesan can return
                ' teks.
                kotak.Close()
            End Sub
        timer.Start()
        aksi()
        timer.Dispose()
        Return teks
    End Function

    <Fact>
    Public Sub Mulai_dari_utama_membuka_sumbar2()
        Dim app As New MyApplication()
        ' Calling OnCreateMainForm instead of Run sets the main form without starting a message
        ' loop that would block the test.
        app.GetType().GetMethod("OnCreateMainForm", Tersembunyi).Invoke(app, Nothing)
        Dim utama = Forms.utama
        Assert.Same(utama, app.GetType().GetProperty("MainForm", Tersembunyi).GetValue(app))
        utama.Show()
        Klik(utama.Button1)
        Assert.False(utama.Visible)
        Assert.True(Forms.sumbar2.Visible)
    End Sub

    <Fact>
    Public Sub Layar_daerah_membuka_pertanyaannya()
        Klik(Forms.sumbar2.PictureBox2)
        Assert.True(Forms.perjakarta.Visible)
        Klik(Forms.Yogja4.PictureBox2)
        Assert.True(Forms.perjatim.Visible)
        Klik(Forms.ntt.PictureBox2)
        Assert.True(Forms.perpapua.Visible)
    End Sub

    <Fact>
    Public Sub Jawaban_salah_mengurangi_nyawa_jawaban_benar_lanjut()
        Dim skor = Forms.utama.skor
        Dim soal = Forms.perjakarta
        soal.Show()
        Klik(soal.Button2)
        ' A wrong answer changes only scor; three of them end in the loss checked by
        ' Tiga_jawaban_salah_Anda_Kalah.
        Assert.Equal({0, 0, 2}, {skor.nil, skor.benar, skor.scor})
        Assert.True(soal.Visible)
        Klik(soal.Button1)
        Assert.Equal({10, 1, 2}, {skor.nil, skor.benar, skor.scor})
        Assert.False(soal.Visible)
        Assert.True(Forms.Yogja4.Visible)
    End Sub

    <Fact>
    Public Sub Tiga_jawaban_salah_Anda_Kalah()
        Dim utama = Forms.utama
        ' Only the third wrong answer shows a box, so only it runs inside Pesan.
        Klik(Forms.perjakarta.Button2)
        Klik(Forms.perjatim.Button1)
        Assert.Equal("Anda Kalah", Pesan(Sub() Klik(Forms.perpapua.Button2)))
        Assert.True(utama.IsDisposed)
    End Sub

    <Fact>
    Public Sub Rute_lengkap_Anda_Menang()
        Dim utama = Forms.utama
        utama.Show()
        For Each c As Control In {utama.Button1, Forms.sumbar2.PictureBox2, Forms.perjakarta.Button1,
                                  Forms.Yogja4.PictureBox2, Forms.perjatim.Button2, Forms.ntt.PictureBox2}
            Klik(c)
        Next
        Assert.True(Forms.perpapua.Visible)
        ' Three answers at nila(10) each give 30 points, with lines joined by vbCrLf as perpapua
        ' builds the text.
        Assert.Equal("Anda Menang" & vbCrLf & "Poin: 30" & vbCrLf & "Jawaban benar: 3",
                     Pesan(Sub() Klik(Forms.perpapua.Button1)))
        Assert.True(utama.IsDisposed)
    End Sub
End Class
