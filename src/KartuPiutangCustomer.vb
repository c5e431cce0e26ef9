' Shows a customer's receivables card: a combo lists "SEMUA" and every store name, and each
' selection looks up that store's idcustomer. Tampil then loads payment history rows into the grid
' and calls HitungTotal to fill three total boxes. The value "SEMUA" in idCustomer.Text means no
' customer filter in both methods, so it must be set before Tampil runs. The grid and lookup
' queries share Dcon's open connection, while the totals use Dapper on a separate connection built
' from Dcon.varConString.
Imports MySql.Data.MySqlClient
Imports Dapper
Public Class KartuPiutangCustomer

    ''' <summary>
    ''' Held for the form's whole life and disposed on close; the load, lookup and grid queries all
    ''' run on its MySqlKoneksi connection.
    ''' </summary>
    Dim Dcon As New Mysql_class

    Private Sub KartuPiutang_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Dcon.Dispose()
        MyBase.Dispose()
    End Sub

    Private Sub KartuPiutang_Load(sender As Object, e As EventArgs) Handles Me.Load
        DtAwal.Value = FirstDayOfMonth(Now.Date)
        DTAkhir.Value = LastDayOfMonth(Now.Date)
        Dim DTable As New DataTable
        Dim sql As String = "Select namaToko,idcustomer From customer order by namaToko"
        Dim MyComm As New MySqlCommand(sql, Dcon.MySqlKoneksi)
        Dim MyDA As New MySqlDataAdapter(MyComm)
        MyDA.Fill(DTable)
        ' "SEMUA" goes in first so that index 0 means all customers.
        CusCombo.Items.Add("SEMUA")
        For i = 0 To DTable.Rows.Count - 1
            CusCombo.Items.Add(DTable(i)("namaToko"))
        Next
        ' Moving from no selection to index 0 raises SelectedIndexChanged, which fills the grid
        ' for all customers; setting the same index again later raises no second event.
        CusCombo.SelectedIndex = 0
        PeriodeLabel.Text = Year(Now)
        CusCombo.SelectedIndex = 0
    End Sub

    Private Sub Tampil()
        Dim sql As String
        Dim SqlS As String = ""

        ' The "1=1" branch keeps the WHERE clause valid; the @idcustomer parameter is still added
        ' below but has no placeholder to bind to.
        If idCustomer.Text <> "SEMUA" Then
            SqlS = " a.idcustomer=@idcustomer"
        Else
            SqlS = " 1=1"
        End If

        sql = "select a.namatoko 'Nama Toko',a.tanggalfaktur 'Tgl Faktur',
                a.nofaktur 'No. Faktur',a.totalorder 'Nilai Penjualan',a.tanggalinput 'Tanggal Pembayaran',
                a.terimatagihan 'Terima Pembayaran',a.sisa 'Sisa',
                a.jatuhtempo 'Jatuh Tempo' from history_terima a where " + SqlS + " Order By a.nofaktur"

        Dim Mycomm As New MySqlCommand(sql, Dcon.MySqlKoneksi)
        Mycomm.Parameters.AddWithValue("@idcustomer", idCustomer.Text)
        Dim MyDa As New MySqlDataAdapter(Mycomm)
        Dim tjual As New DataTable
        MyDa.Fill(tjual)
        dgPiutang.DataSource = tjual

        ' The widths add up to 0.2 plus seven times 0.1, which is 0.9 of the grid; a 1000 px grid
        ' gives 200 px and then 100 px per column. This needs the eight columns the query returns.
        dgPiutang.Columns(0).Width = dgPiutang.Width * 0.2
        dgPiutang.Columns(1).Width = dgPiutang.Width * 0.1
        dgPiutang.Columns(2).Width = dgPiutang.Width * 0.1
        dgPiutang.Columns(3).Width = dgPiutang.Width * 0.1
        dgPiutang.Columns(4).Width = dgPiutang.Width * 0.1
        dgPiutang.Columns(5).Width = dgPiutang.Width * 0.1
        dgPiutang.Columns(6).Width = dgPiutang.Width * 0.1
        dgPiutang.Columns(7).Width = dgPiutang.Width * 0.1


        Mycomm.Dispose()
        MyDa.Dispose()
        HitungTotal()
    End Sub
    Private Sub HitungTotal()
        Dim sqlJualStr As String
        Dim sqlTerimaStr As String = ""
        Dim sqlSisaStr As String = ""
        Dim param As Object = Nothing

        Dim totalJual As Decimal = 0
        Dim totalTerima As Decimal = 0
        Dim totalSisa As Decimal = 0

        ' Sales are summed from faktur_jual, and receipts and remainders from history_terima;
        ' param stays Nothing for all customers, so no parameter is sent.
        If idCustomer.Text.Trim <> "SEMUA" Then
            sqlJualStr = "Select Sum(total_order) from faktur_jual where idcustomer=@idcustomer"
            sqlTerimaStr = "Select Sum(terimatagihan) from history_terima where idcustomer=@idcustomer"
            sqlSisaStr = "Select Sum(sisa) from history_terima where idcustomer=@idcustomer"
            param = New With {.idcustomer = idCustomer.Text}
        Else
            sqlJualStr = "Select Sum(total_order) from faktur_jual"
            sqlTerimaStr = "Select Sum(terimatagihan) from history_terima"
            sqlSisaStr = "Select Sum(sisa) from history_terima"
        End If

        Using con As New MySqlConnection(Dcon.varConString)
            ' A SUM over no rows returns NULL, which Dapper's ExecuteScalar(Of Decimal) returns as
            ' 0.
            totalJual = con.ExecuteScalar(Of Decimal)(sqlJualStr, param)
            totalTerima = con.ExecuteScalar(Of Decimal)(sqlTerimaStr, param)
            totalSisa = con.ExecuteScalar(Of Decimal)(sqlSisaStr, param)
        End Using
        TotalPenjualanTxt.DecimalValue = totalJual
        TotalPenerimaanTxt.DecimalValue = totalTerima
        ' The remainder shown is sales minus receipts rather than the summed sisa; 5,000,000 sold
        ' and 3,000,000 received shows 2,000,000.
        TotalSisaTxt.DecimalValue = totalJual - totalTerima

    End Sub

    Private Sub CusCombo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CusCombo.SelectedIndexChanged
        Dim sql As String = "select idcustomer from customer where namatoko=@namatoko"
        Dim MyComm As New MySqlCommand(sql, Dcon.MySqlKoneksi)
        MyComm.Parameters.AddWithValue("@namatoko", CusCombo.Text)
        Try
            ' If no store matches, for example "SEMUA", ExecuteScalar returns Nothing, which
            ' leaves an empty text that the check below turns into "SEMUA".
            idCustomer.Text = MyComm.ExecuteScalar

            If idCustomer.Text = "" Then
                idCustomer.Text = "SEMUA"
            End If

            Tampil()
        Catch ex As Exception
            ' On failure the filter falls back to all customers and the grid and totals are
            ' cleared, so no previous rows remain on screen.
            idCustomer.Text = "SEMUA"
            dgPiutang.DataSource = Nothing
            TotalPenjualanTxt.DecimalValue = 0
            TotalPenerimaanTxt.DecimalValue = 0
            TotalSisaTxt.DecimalValue = 0
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads using the current idCustomer without reading the combo again.
    ''' </summary>
    Private Sub ButtonAdv1_Click(sender As Object, e As EventArgs) Handles ButtonAdv1.Click
        Tampil()
    End Sub

    ''' <summary>
    ''' The first numeric or date value sets the style of its whole column, so every cell in that
    ''' column shows as currency with two decimals, or as day-month-year.
    ''' </summary>
    Private Sub dtPiutang_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles dgPiutang.CellFormatting

        If IsNumeric(e.Value) Then
            dgPiutang.Columns(e.ColumnIndex).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            dgPiutang.Columns(e.ColumnIndex).DefaultCellStyle.Format = "C2"
        End If

        If IsDate(e.Value) Then
            dgPiutang.Columns(e.ColumnIndex).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            dgPiutang.Columns(e.ColumnIndex).DefaultCellStyle.Format = "dd-MM-yyyy"
        End If
    End Sub

    Private Sub CusCombo_Click(sender As Object, e As EventArgs) Handles CusCombo.Click

    End Sub
End Class
