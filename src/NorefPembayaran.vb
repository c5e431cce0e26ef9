' A lookup form for picking a payment reference. Load1 fills the AcHistory autocomplete with one
' row per idxhistory from history_terima within the DtAwal–DTAkhir range. Selecting an item puts
' its customer id in IdsupLbl, which tampilkan then uses to list that customer's payment
' references in DGPembayaran. Entering a row runs tampilDetail, which shows that reference's
' invoices in DGDetail. A double-click or InsertDataBtn copies the selected reference into
' HistoryTerimaFrm and closes this form.
Imports MySql.Data.MySqlClient
Imports Syncfusion.Windows.Forms
Imports Syncfusion.Windows.Forms.Tools

Public Class NorefPembayaran
    ''' <summary>
    ''' Every query in the form runs on Dcon.MySqlKoneksi, and Dcon is disposed when the form
    ''' closes.
    ''' </summary>
    Dim Dcon As New Mysql_class
    Private Sub CariNorefPembayaran_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Dcon.Dispose()
        Me.Dispose()
    End Sub
    Private Sub CariNorefPembayaran_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Load1 first runs with whatever the pickers hold. When the two assignments below change a
        ' picker's value, DtAwal_ValueChanged runs Load1 again, so the list ends up covering the
        ' current month.
        Load1()
        DtAwal.Value = FirstDayOfMonth(Now.Date)
        DTAkhir.Value = LastDayOfMonth(Now.Date)

    End Sub
    Private Sub Load1()
        Dim dt As New DataTable

        ' Column order matters: AcHistory_AutoCompleteItemSelected reads index 1 as idcustomer.
        ' Only rows with nojurnal above zero are offered, and grouping leaves one entry per
        ' reference.
        Dim qu As String = "Select namaToko,idcustomer,idxhistory 'Noref Pelunasan' from history_terima 
                                where nojurnal>0 and tanggalinput between @awal and @akhir 
                                  group by idxhistory"
        Dim sql As New MySqlCommand(qu, Dcon.MySqlKoneksi)
        sql.Parameters.AddWithValue("@awal", DtAwal.Value.ToString("yyyy-MM-dd"))
        sql.Parameters.AddWithValue("@akhir", DTAkhir.Value.ToString("yyyy-MM-dd"))
        Dim da As New MySqlDataAdapter(sql)
        da.Fill(dt)

        AcHistory.DataSource = dt
        AcHistory.ShowColumnHeader = True
        AcHistory.RefreshColumns()
        AcHistory.SetAutoComplete(CusCombo, CType(4, AutoCompleteModes))

    End Sub
    Private Sub tampilkan()
        ' Unlike Load1, this query has no nojurnal filter. Column 0 must stay the reference,
        ' because tampilDetail's callers and InsertData read cell 0.
        Dim qu As String = "select idxhistory  as 'Noref Pembayaran',a.terimatagihan 'Terima Tagihan',a.selisih 'Selisih',a.akunbank,bank  
                               from history_terima a  
                               where idcustomer=@idcustomer and 
                               tanggalinput between @awal and @akhir 
                               group by idxhistory"
        Dim sql As New MySqlCommand(qu, Dcon.MySqlKoneksi)
        sql.Parameters.AddWithValue("@idcustomer", IdsupLbl.Text)
        sql.Parameters.AddWithValue("@awal", DtAwal.Value.ToString("yyyy-MM-dd"))
        sql.Parameters.AddWithValue("@akhir", DTAkhir.Value.ToString("yyyy-MM-dd"))
        Dim dt As New DataTable
        Dim da As New MySqlDataAdapter(sql)

        da.Fill(dt)
        DGPembayaran.DataSource = dt
        ' If any rows came back, the detail grid is filled at once for the current row instead of
        ' waiting for a CellEnter.
        If DGPembayaran.RowCount > 0 Then
            tampilDetail(DGPembayaran(0, DGPembayaran.CurrentCell.RowIndex).Value)
        End If
    End Sub
    Private Sub tampilDetail(ByVal norefbayar As String)
        ' There is no grouping here, so each history_terima row under the reference appears, one
        ' line per invoice.
        Dim qu As String = "select a.nofaktur 'No. Faktur',a.tanggalfaktur 'Tanggal Faktur',a.jatuhtempo 'Jatuh Tempo',a.totalorder 'Nilai Penjualan' from history_terima a 
                              where idxhistory=@noref"
        Dim sql As New MySqlCommand(qu, Dcon.MySqlKoneksi)
        sql.Parameters.AddWithValue("@noref", norefbayar)
        Dim dt As New DataTable
        Dim da As New MySqlDataAdapter(sql)

        da.Fill(dt)
        DGDetail.DataSource = dt
    End Sub

    Private Sub AcHistory_AutoCompleteItemSelected(sender As Object, args As AutoCompleteItemEventArgs) Handles AcHistory.AutoCompleteItemSelected
        Dim itemArray = DirectCast(args.ItemArray, Object())
        ' Index 1 is idcustomer because of Load1's column order. tampilkan reads this label as its
        ' customer filter.
        IdsupLbl.Text = itemArray(1).ToString
    End Sub

    Private Sub TampilTagihanBtn_Click(sender As Object, e As EventArgs) Handles TampilTagihanBtn.Click
        tampilkan()
    End Sub

    ''' <summary>
    ''' The style is set on the whole column as soon as any cell value passes the test. A value that
    ''' passes both checks ends up right-aligned with two decimals, e.g. 1500 shows as 1,500.00
    ''' under an en-US culture.
    ''' </summary>
    Private Sub DGPembayaran_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DGPembayaran.CellFormatting
        If IsDate(e.Value) Then
            DGPembayaran.Columns(e.ColumnIndex).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            DGPembayaran.Columns(e.ColumnIndex).DefaultCellStyle.Format = "dd-MM-yyyy"
        End If
        If IsNumeric(e.Value) Then
            DGPembayaran.Columns(e.ColumnIndex).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            DGPembayaran.Columns(e.ColumnIndex).DefaultCellStyle.Format = "N2"
        End If
    End Sub

    Private Sub DGPembayaran_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGPembayaran.CellEnter
        Try
            tampilDetail(DGPembayaran(0, e.RowIndex).Value)
        Catch ex As Exception
            DGDetail.DataSource = Nothing
        End Try
    End Sub
    Private Sub DGDetail_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DGDetail.CellFormatting
        If IsDate(e.Value) Then
            DGDetail.Columns(e.ColumnIndex).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            DGDetail.Columns(e.ColumnIndex).DefaultCellStyle.Format = "dd-MM-yyyy"
        End If
        If IsNumeric(e.Value) Then
            DGDetail.Columns(e.ColumnIndex).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            DGDetail.Columns(e.ColumnIndex).DefaultCellStyle.Format = "N2"
        End If
    End Sub

    Private Sub InsertData()
        Dim FrmAgen As HistoryTerimaFrm
        ' HistoryTerimaFrm here is Visual Basic's default form instance, so the value goes into
        ' that shared instance of the form.
        FrmAgen = HistoryTerimaFrm
        Try

            FrmAgen.NorefPembayaranTxt.Text = DGPembayaran(0, DGPembayaran.CurrentCell.RowIndex).Value
        Catch ex As Exception
            ' When there is no current row, this returns early and leaves this form open.
            Exit Sub
        End Try
        FrmAgen = Nothing
        Me.Close()
    End Sub
    Private Sub InsertDataBtn_Click(sender As Object, e As EventArgs) Handles InsertDataBtn.Click
        InsertData()
    End Sub

    Private Sub DGPembayaran_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGPembayaran.CellContentClick

    End Sub

    Private Sub DGPembayaran_DoubleClick(sender As Object, e As EventArgs) Handles DGPembayaran.DoubleClick
        InsertData()
    End Sub

    ''' <summary>
    ''' Both pickers share this handler, so changing either date rebuilds the autocomplete list.
    ''' </summary>
    Private Sub DtAwal_ValueChanged(sender As Object, e As EventArgs) Handles DtAwal.ValueChanged, DTAkhir.ValueChanged
        Load1()
    End Sub
End Class
