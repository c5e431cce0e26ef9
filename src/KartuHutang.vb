Imports MySql.Data.MySqlClient
Imports Dapper

''' <summary>
''' Supplier twin of KartuPiutangCustomer: the delivery notes of history_bayar with their payments,
''' and the totals: purchases (faktur_jual.total_beli), payments and what is left.
''' </summary>
Public Class KartuHutang
    ''' <summary>
    ''' Dcon supplies the form's connection (MySqlKoneksi) and the connection string (varConString)
    ''' used for the totals, and it is disposed when the form closes.
    ''' </summary>
    Dim Dcon As New Mysql_class

    Private Sub KartuHutang_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Dcon.Dispose()
        MyBase.Dispose()
    End Sub

    Private Sub KartuHutang_Load(sender As Object, e As EventArgs) Handles Me.Load
        SupCombo.Items.Add("SEMUA")
        ' Supplier names are listed after "SEMUA", and SupCombo_SelectedIndexChanged turns the
        ' chosen name back into an id.
        For Each r As DataRow In Dcon.CustomDt("Select supplier From supplier order by supplier", Dcon.MySqlKoneksi).Rows
            SupCombo.Items.Add(r("supplier"))
        Next
        ' Selecting the first entry raises SelectedIndexChanged, which loads the grid and totals.
        SupCombo.SelectedIndex = 0
    End Sub

    ''' <summary>idSupplier holds a supplier id or "SEMUA", which means no filter.</summary>
    Private Sub Tampil()
        ' Semua goes to MySQL as a boolean parameter, so "where ... or @semua" is true for every
        ' row when "SEMUA" is chosen, and filters by supplier id otherwise.
        Dim Semua As Boolean = idSupplier.Text = "SEMUA"
        Dim Mycomm As New MySqlCommand("select a.namatoko 'Nama Supplier',a.tanggalfaktur 'Tgl Faktur',
                a.nofaktur 'No. Surat Jalan',a.totalorder 'Nilai Pembelian',a.tanggalinput 'Tanggal Pembayaran',
                a.terimatagihan 'Pembayaran',a.sisa 'Sisa',a.jatuhtempo 'Jatuh Tempo' from history_bayar a
                where a.idcustomer=@idsupplier or @semua Order By a.nofaktur", Dcon.MySqlKoneksi)
        Mycomm.Parameters.AddWithValue("idsupplier", idSupplier.Text)
        Mycomm.Parameters.AddWithValue("semua", Semua)
        Dim MyDa As New MySqlDataAdapter(Mycomm)
        Dim tbeli As New DataTable
        MyDa.Fill(tbeli)
        dgHutang.DataSource = tbeli

        Dim param = New With {.idsupplier = idSupplier.Text, .semua = Semua}
        ' Dapper runs both totals on this separate connection, opening it for each call when it is
        ' closed. The Using block disposes it afterwards.
        Using con As New MySqlConnection(Dcon.varConString)
            ' Purchases are summed from faktur_jual by idsupplier. Payments are summed from
            ' history_bayar, whose idcustomer column holds the supplier id here, just as in the
            ' grid query.
            TotalPembelianTxt.DecimalValue = con.ExecuteScalar(Of Decimal)("Select Sum(total_beli) from faktur_jual where idsupplier=@idsupplier or @semua", param)
            TotalPembayaranTxt.DecimalValue = con.ExecuteScalar(Of Decimal)("Select Sum(terimatagihan) from history_bayar where idcustomer=@idsupplier or @semua", param)
        End Using
        ' Sisa is worked out from the two displayed totals, not from history_bayar.sisa. For
        ' example, purchases of 1,500,000 less payments of 1,200,000 give 300,000.
        TotalSisaTxt.DecimalValue = TotalPembelianTxt.DecimalValue - TotalPembayaranTxt.DecimalValue
    End Sub

    Private Sub SupCombo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SupCombo.SelectedIndexChanged
        ' A name with no supplier row, such as "SEMUA", gives no id.
        idSupplier.Text = If(MySqlHelper.ExecuteScalar(Dcon.MySqlKoneksi, "select idsupplier from supplier where supplier=@supplier",
                                                       New MySqlParameter("supplier", SupCombo.Text)), "SEMUA")
        ' Each change of supplier reloads the grid and all three totals.
        Tampil()
    End Sub

    Private Sub ButtonAdv1_Click(sender As Object, e As EventArgs) Handles ButtonAdv1.Click
        ' Reloads with the current idSupplier, picking up rows written since the last load.
        Tampil()
    End Sub

    Private Sub dgHutang_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles dgHutang.CellFormatting
        ' The format is set on the whole column's default style as soon as one numeric value is
        ' seen. Any column holding number-like text therefore shows with two decimals and right
        ' alignment.
        If IsNumeric(e.Value) Then
            dgHutang.Columns(e.ColumnIndex).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            dgHutang.Columns(e.ColumnIndex).DefaultCellStyle.Format = "N2"
        End If
        ' Date columns such as the invoice, payment and due dates are shown as day-month-year,
        ' centred.
        If IsDate(e.Value) Then
            dgHutang.Columns(e.ColumnIndex).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            dgHutang.Columns(e.ColumnIndex).DefaultCellStyle.Format = "dd-MM-yyyy"
        End If
    End Sub
End Class
