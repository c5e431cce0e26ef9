' Maintains one ak_akun row, keyed by the NoAkun prefix, a hyphen and NoAkunLengkap. Typing in
' NoAkunLengkap restarts Timer1, so the duplicate check in Cari runs only once typing pauses, and
' its result appears in cek. Simpan tries an update first and inserts only when the update reports
' no rows. On load, laporan and jenisakun are copied from one existing row with the form's
' kategori. Every query uses Dcon, which lives until the form closes.
Imports MySql.Data.MySqlClient
Public Class DetailAkunFrm
    Private Dcon As New Mysql_class
    Private Sub NoAkunLengkap_TextChanged(sender As Object, e As EventArgs) Handles NoAkunLengkap.TextChanged
        ' Stopping before starting resets the countdown, so each keystroke postpones the lookup
        ' instead of querying once per character.
        Timer1.Stop()
        cek.Text = "Cek Double No.Akun"
        Timer1.Start()
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The timer stops first, so the check runs once per pause rather than on every interval.
        Timer1.Stop()
        ' For prefix "1100" and entry "01", the number checked is "1100-01", the same key Simpan
        ' writes.
        cek.Text = Cari(Me.NoAkun.Text + "-" + Me.NoAkunLengkap.Text)
    End Sub

    Private Function Cari(ByVal CNoakun As String) As String
        Dim Sqlstr As String
        Dim Nilai As Integer

        Sqlstr = "Select  count(*) from ak_akun where no_akun=@no_akun "
        ' count(*) gives 0 when the number is unused and a higher value when a row already has it.
        Nilai = CInt(MySqlHelper.ExecuteScalar(Dcon.MySqlKoneksi, Sqlstr, New MySqlParameter("no_akun", CNoakun)))
        If Nilai = 0 Then
            Return "Bisa Digunakan"
        Else
            Return "Sudah Ada"
        End If
    End Function

    Private Sub EditBtn_Click(sender As Object, e As EventArgs) Handles EditBtn.Click
        ' Saving happens before the prompt, so the row is written whether the user continues or
        ' closes.
        Simpan()
        Try
            If MessageBox.Show("Buat No.Akun Lagi", "Buat Akun", MessageBoxButtons.YesNo,
                          MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                ' Only these two fields are cleared, so the prefix, kategori and copied values
                ' carry over to the next entry.
                Me.NoAkunLengkap.Text = ""
                Me.Akun.Text = ""
                Me.NoAkunLengkap.Focus()
            Else
                Me.Close()
            End If


        Catch ex As Exception

        End Try

    End Sub
    Private Sub Simpan()
        Dim Str_Insert As String
        Dim Str_Update As String
        Dim Jlh As Integer
        Dim CPos As String
        CPos = "D"
        ' Pos is "H" when RKepala is checked and "D" otherwise.
        If Me.RKepala.Checked = True Then CPos = "H"

        Dim ObjParam() As MySqlParameter = _
       {
       New MySqlParameter("no_akun", Me.NoAkun.Text + "-" + Me.NoAkunLengkap.Text),
       New MySqlParameter("akun", Me.Akun.Text),
       New MySqlParameter("kategori", Me.kategori.Text),
       New MySqlParameter("laporan", Me.LaporanTxt.Text),
       New MySqlParameter("jenisakun", Me.DebitKreditTxt.Text),
       New MySqlParameter("pos", CPos)
       }
        Str_Insert = "Insert Into ak_akun SET no_akun=@no_akun,akun=@akun,kategori=@kategori,laporan=@laporan,jenisakun=@jenisakun,pos=@pos"
        Str_Update = "Update ak_akun set akun=@akun,kategori=@kategori,laporan=@laporan,jenisakun=@jenisakun,pos=@pos where no_akun=@no_akun"

        Jlh = MySqlHelper.ExecuteNonQuery(Dcon.MySqlKoneksi, Str_Update, ObjParam)
        ' A count of zero from the update leads to the insert. The insert builds its own
        ' parameters with the same values as ObjParam.
        If Jlh = 0 Then
            Dim MyCom As New MySqlCommand(Str_Insert, Dcon.MySqlKoneksi)
            With MyCom.Parameters
                .AddWithValue("no_akun", Me.NoAkun.Text + "-" + Me.NoAkunLengkap.Text)
                .AddWithValue("akun", Me.Akun.Text)
                .AddWithValue("kategori", Me.kategori.Text)
                .AddWithValue("laporan", Me.LaporanTxt.Text)
                .AddWithValue("jenisakun", Me.DebitKreditTxt.Text)
                .AddWithValue("pos", CPos)
            End With
            MyCom.ExecuteNonQuery()
            MyCom.Dispose()
        End If

    End Sub
    Private Sub DetailAkunFrm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Dcon is released here because every query on this form runs through it.
        Dcon.Dispose()
        Me.Dispose()
    End Sub

    Private Sub TutupBtn_Click(sender As Object, e As EventArgs) Handles TutupBtn.Click
        Me.Close()
    End Sub
   
    Private Sub DetailAkunFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Str As String
        Dim Dcmd As MySqlCommand
        Dim Dt As DataTable
        Dim Dsql As MySqlDataAdapter
        ' limit 1 means only one existing account in the kategori supplies the defaults.
        Str = "select laporan,jenisakun from ak_akun Where kategori=@kategori limit 1"
        Dcmd = New MySqlCommand(Str, Dcon.MySqlKoneksi)
        Dcmd.Parameters.AddWithValue("kategori", Me.kategori.Text)
        Dsql = New MySqlDataAdapter(Dcmd)
        Dt = New DataTable
        Dsql.Fill(Dt)
        Me.DebitKreditTxt.Text = Dt(0)("jenisakun")
        Me.LaporanTxt.Text = Dt(0)("laporan")
    End Sub

End Class
