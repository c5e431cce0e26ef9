''' <summary>
''' Lets the user pick a payment reference from history_bayar records within a date range. On load
''' the range becomes the current month, and Load1 fills an autocomplete of store names over
''' CusCombo. Choosing a suggestion puts the customer id in IdsupLbl. The show button then runs
''' tampilkan to list that customer's payment references, and tampilDetail lists the invoice rows
''' behind the selected reference. Insert or double-click copies the chosen reference into
''' HistoryBayarFrm and closes this form; every query shares the Dcon connection, which is disposed
''' on close.
''' </summary>
Public Class NorefPelunasan

    ''' <summary>
    ''' One connection wrapper serves Load1, tampilkan and tampilDetail.
    ''' </summary>
    Dim Dcon As New Mysql_class
    Private Sub CariNorefPembayaran_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Dcon.Dispose()
        MyBase.Dispose()
    End Sub
    Private Sub CariNorefPembayaran_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Assigning these values can raise the ValueChanged handlers, each of which calls Load1,
        ' so the store list may be queried more than once while loading.
        DtAwal.Value = GlobalFunction.FirstDayOfMonth(Now.Date)
        DTAkhir.Value = GlobalFunction.LastDayOfMonth(Now.Date)
        Load1()
    End Sub
    Private Sub Load1()
        Dim dt As New DataTable
        ' Grouping by namatoko gives one suggestion per store. The column order matters because
        ' the selection handler reads idcustomer as item index 1.
        Dim sql As String = "Select namatoko,idcustomer from history_bayar 
                                   where tanggalinput BETWEEN @awal and @akhir 
                               group by namatoko
                                   "
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand(sql, Dcon.MySqlKoneksi)
        cmd.Parameters.AddWithValue("@awal", DtAwal.Value.ToString("yyyy-MM-dd"))
        cmd.Parameters.AddWithValue("@akhir", DTAkhir.Value.ToString("yyyy-MM-dd"))
        Dim da As New MySql.Data.MySqlClient.MySqlDataAdapter(cmd)
        da.Fill(dt)
        AcHistory.DataSource = dt
        AcHistory.ShowColumnHeader = True
        AcHistory.RefreshColumns()
        ' Suggestions appear in CusCombo, and a selected item raises AutoCompleteItemSelected with
        ' the row's values.
        AcHistory.SetAutoComplete(CusCombo, Syncfusion.Windows.Forms.Tools.AutoCompleteModes.MultiSuggestDefault)
    End Sub
    Private Sub tampilkan()
        ' Grouping by idxhistory yields one row per payment reference. Column 0 is the value that
        ' tampilDetail and InsertData read.
        Dim sql As String = "select idxhistory  as 'Noref Pembayaran',a.terimatagihan 'Terima Tagihan',a.selisih 'Selisih',a.akunbank,bank  
                               from history_bayar a  
                               where idcustomer=@idcustomer and
                               tanggalinput between @awal and @akhir 
                               group by idxhistory"
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand(sql, Dcon.MySqlKoneksi)
        ' The id comes from the last autocomplete selection; typing in CusCombo alone does not
        ' change it.
        cmd.Parameters.AddWithValue("@idcustomer", IdsupLbl.Text)
        cmd.Parameters.AddWithValue("@awal", DtAwal.Value.ToString("yyyy-MM-dd"))
        cmd.Parameters.AddWithValue("@akhir", DTAkhir.Value.ToString("yyyy-MM-dd"))
        Dim dt As New DataTable
        Dim da As New MySql.Data.MySqlClient.MySqlDataAdapter(cmd)
        da.Fill(dt)
        DGPembayaran.DataSource = dt
        ' Shows details for the current row right after rebinding. With no rows the detail grid
        ' keeps its previous contents.
        If DGPembayaran.RowCount > 0 Then
            tampilDetail(DGPembayaran.Item(0, DGPembayaran.CurrentCell.RowIndex).Value)
        End If

    End Sub
    Private Sub tampilDetail(norefbayar As String)
        Dim sql As String = "select a.nofaktur 'No. Faktur',a.tanggalfaktur 'Tanggal Faktur',a.jatuhtempo 'Jatuh Tempo',a.totalorder 'Nilai Penjualan' from history_bayar a 
                              where idxhistory=@norefbayar"
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand(sql, Dcon.MySqlKoneksi)
        cmd.Parameters.AddWithValue("@norefbayar", norefbayar)
        Dim dt As New DataTable
        Dim da As New MySql.Data.MySqlClient.MySqlDataAdapter(cmd)
        da.Fill(dt)
        DGDetail.DataSource = dt
    End Sub
    Private Sub AcHistory_AutoCompleteItemSelected(sender As Object, args As Syncfusion.Windows.Forms.Tools.AutoCompleteItemEventArgs) Handles AcHistory.AutoCompleteItemSelected
        ' Index 1 is idcustomer, the second column selected in Load1.
        IdsupLbl.Text = args.ItemArray(1).ToString
    End Sub

    Private Sub TampilTagihanBtn_Click(sender As Object, e As EventArgs) Handles TampilTagihanBtn.Click
        tampilkan()
    End Sub

    Private Sub DGPembayaran_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DGPembayaran.CellFormatting
        If IsDate(e.Value) Then
            ' The style is set on the whole column, so the last matching cell decides the column's
            ' alignment and format.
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
            ' Any failure reading the row, such as during rebinding, clears the detail grid
            ' instead of raising an error.
            tampilDetail(DGPembayaran.Item(0, e.RowIndex).Value)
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
        ' Uses the project's default instance of HistoryBayarFrm, so the text lands in the form
        ' the caller already has open.
        Dim frm = My.Forms.HistoryBayarFrm
        Try
            ' Without a current cell this throws, and the Return keeps this form open with nothing
            ' copied.
            frm.NorefPelunasanTxt.Text = Me.DGPembayaran.Item(0, DGPembayaran.CurrentCell.RowIndex).Value
        Catch ex As Exception
            Return
        End Try
        ' Only the local reference is cleared; the default form instance stays alive.
        frm = Nothing
        Me.Close()
    End Sub
    Private Sub InsertDataBtn_Click(sender As Object, e As EventArgs) Handles InsertDataBtn.Click
        InsertData()
    End Sub

    Private Sub DGPembayaran_DoubleClick(sender As Object, e As EventArgs) Handles DGPembayaran.DoubleClick
        InsertData()
    End Sub

    Private Sub DtAwal_ValueChanged(sender As Object, e As EventArgs) Handles DtAwal.ValueChanged
        ' Only the store list is refreshed here; the payment grid keeps old results until the show
        ' button is pressed.
        Load1()
    End Sub

    Private Sub DTAkhir_ValueChanged(sender As Object, e As EventArgs) Handles DTAkhir.ValueChanged
        Load1()
    End Sub

    Private Sub SplitContainer1_Panel1_Paint(sender As Object, e As PaintEventArgs) Handles SplitContainer1.Panel1.Paint

    End Sub
End Class
