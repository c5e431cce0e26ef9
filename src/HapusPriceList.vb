' Lists the distinct years found in masterbrg_pricelist and, after confirmation, deletes every
' price list row of the selected year. The grid is then reloaded from the database. One database
' helper object and one DataTable are kept for the life of the form and are reused by each reload.
Imports MySql.Data
Imports MySql.Data.MySqlClient
Public Class HapusPriceList
    Dim MCOn As New Mysql_class
    ''' <summary>
    ''' Reused by every reload. Tampil empties it before refilling, so the grid stays bound to the
    ''' same table.
    ''' </summary>
    Dim TbTahun As New DataTable
    Private Sub HapusPriceList_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        MCOn.Dispose()
        Me.Dispose()
    End Sub

    Private Sub ButtonAdv1_Click(sender As Object, e As EventArgs) Handles ButtonAdv1.Click
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        If MessageBox.Show("Hapus Data Tahun", "Konfirmasi", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.Yes Then
            ' The first column holds the year, as it is the only column the query returns.
            Dim Mtahun As String = DataGridView1.Item(0, DataGridView1.CurrentRow.Index).Value
            Dim Del As String = "Delete From masterbrg_pricelist Where tahun=@tahun"
            Try
                ' Deletes all rows of that year across every product, not just one price list
                ' entry.
                MySqlHelper.ExecuteNonQuery(MCOn.MySqlKoneksi, Del, New MySqlParameter("@tahun", Mtahun))
                MessageBox.Show("Data Telah Berhasil Di Hapus", "Berhasil Hapus", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Catch ex As Exception
                MessageBox.Show("Data Tidak Terhapus Karena " & ex.Message, "Tidak Terhapus", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
            End Try
            ' Runs whether or not the delete succeeded, so the grid always reflects the database.
            Tampil()
        End If
    End Sub

    Private Sub HapusPriceList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Tampil()
    End Sub

    Private Sub ButtonAdv2_Click(sender As Object, e As EventArgs) Handles ButtonAdv2.Click
        Me.Close()
    End Sub

    Private Sub Tampil()
        ' Clearing rows keeps the columns, so Fill appends fresh rows instead of duplicating the
        ' earlier ones.
        TbTahun.Rows.Clear()
        Dim strTahun = "Select Tahun from masterbrg_pricelist group by tahun"
        Dim CmdTahun As MySqlCommand = New MySqlCommand(strTahun, MCOn.MySqlKoneksi)
        Dim dataTahun As MySqlDataAdapter = New MySqlDataAdapter(CmdTahun)
        dataTahun.Fill(TbTahun)

        DataGridView1.DataSource = TbTahun

        ' Stretches the single year column to nearly fill the grid, leaving 100 pixels spare.
        DataGridView1.Columns(0).Width = DataGridView1.Width - 100
    End Sub

End Class
