''' <summary>
''' Chart of accounts: lists ak_akun and opens DetailAkunFrm to add an account in the chosen row's
''' kategori or to edit the chosen account.
''' </summary>
Public Class NoAkun
    Dim Dcon As New Mysql_class

    Private Sub NoAkun_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Tampil()
    End Sub

    Private Sub Tampil()
        DGAkun.DataSource = Dcon.CustomDt("select no_akun,akun,kategori,pos,laporan,jenisakun from ak_akun order by no_akun", Dcon.MySqlKoneksi)
    End Sub

    ''' <summary>
    ''' DetailAkunFrm's Load reads kategori, and its Simpan saves NoAkun & "-" & NoAkunLengkap, so
    ''' NoAkun gets the first digit group of the chosen number (e.g. "6" of 6-10-001).
    ''' </summary>
    Private Sub BukaDetail(ByVal Edit As Boolean)
        If DGAkun.CurrentRow Is Nothing Then Exit Sub
        Dim Baris = DGAkun.CurrentRow
        Dim Nomor As String = Baris.Cells("no_akun").Value
        With DetailAkunFrm
            .kategori.Text = Baris.Cells("kategori").Value
            .NoAkun.Text = Nomor.Split("-"c)(0)
            If Edit Then
                .NoAkunLengkap.Text = Nomor.Substring(.NoAkun.Text.Length + 1)
                .Akun.Text = Baris.Cells("akun").Value
                .RKepala.Checked = (Baris.Cells("pos").Value = "H")
                .RDetail.Checked = Not .RKepala.Checked
            End If
            .ShowDialog()
        End With
        Tampil()
    End Sub

    Private Sub TambahBtn_Click(sender As Object, e As EventArgs) Handles TambahBtn.Click
        BukaDetail(False)
    End Sub

    Private Sub EditBtn_Click(sender As Object, e As EventArgs) Handles EditBtn.Click
        BukaDetail(True)
    End Sub

    Private Sub TutupBtn_Click(sender As Object, e As EventArgs) Handles TutupBtn.Click
        Me.Close()
    End Sub

    Private Sub NoAkun_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Dcon.Dispose()
        MyBase.Dispose()
    End Sub
End Class
