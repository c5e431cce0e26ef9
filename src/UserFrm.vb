Imports MySql.Data.MySqlClient
''' <summary>
''' Operator users, opened by "Rubah Login" after a right login. Simpan adds the user or gives it a
''' new password, stored as MD5 (the logins compare sandi=md5(@sandi)); Hapus deletes the user.
''' </summary>
Public Class UserFrm

    Private Sub UserFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Tampil()
    End Sub

    ''' <summary>Disposed when closed, as LoginFrm is: LoginFrm shows the default instance each time.</summary>
    Private Sub UserFrm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        MyBase.Dispose()
    End Sub

    Private Sub Tampil()
        Dim dt As New DataTable
        Using da As New MySqlDataAdapter("select userid from operator order by userid", Global_Connect.MySqlKoneksi)
            da.Fill(dt)
        End Using
        DataGridView1.DataSource = dt
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex >= 0 Then UserTxt.Text = DataGridView1.Item(0, e.RowIndex).Value
    End Sub

    Private Sub SimpanBtn_Click(sender As Object, e As EventArgs) Handles SimpanBtn.Click
        If UserTxt.Text.Trim = "" Or SandiTxt.Text = "" Then
            MessageBox.Show("Isi User dan Password", "Cek User", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        MySqlHelper.ExecuteNonQuery(Global_Connect.MySqlKoneksi, "insert into operator (userid, sandi) values (@userid, md5(@sandi)) on duplicate key update sandi=md5(@sandi)",
                                    New MySqlParameter("userid", UserTxt.Text.Trim), New MySqlParameter("sandi", SandiTxt.Text))
        SandiTxt.Text = ""
        Tampil()
        MessageBox.Show("User " & UserTxt.Text.Trim & " Tersimpan", "Simpan User", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub HapusBtn_Click(sender As Object, e As EventArgs) Handles HapusBtn.Click
        If MessageBox.Show("Hapus User " & UserTxt.Text, "Konfirmasi", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.Yes Then
            MySqlHelper.ExecuteNonQuery(Global_Connect.MySqlKoneksi, "delete from operator where userid=@userid", New MySqlParameter("userid", UserTxt.Text))
            Tampil()
        End If
    End Sub
End Class
