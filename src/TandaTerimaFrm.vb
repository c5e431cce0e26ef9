' Builds a receipt report of a customer's invoices that still have a balance, within a date range.
' Loading sets the date pickers and fills the combo with shop names. Picking a shop copies its id,
' contact, address and bank note into labels and then calls Tampil. Tampil queries history_terima
' and binds the rows to the local RDLC report. Every query shares the dcon connection, which is
' disposed when the form closes.
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms
Public Class TandaTerimaFrm
    Dim dcon As New Mysql_class
    Private Sub TandaTerimaFrm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        dcon.Dispose()
        Me.Dispose()
    End Sub
    Private Sub TandaTerimaFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DtAwal.Value = FirstDayOfMonth(Now.Date)
        DTAkhir.Value = LastDayOfMonth(Now.Date)
        'Cus
        Dim dt As New DataTable
        Dim query As String = "Select namaToko,idcustomer From customer order by namaToko"
        Dim cmd As New MySqlCommand(query, dcon.MySqlKoneksi)
        Dim da As New MySqlDataAdapter(cmd)
        da.Fill(dt)
        ' Only shop names are added, so the selection handler finds the id again by name and takes
        ' the first matching row.
        For a = 0 To dt.Rows.Count - 1
            CusCombo.Items.Add(dt(a).Item("namaToko"))
        Next
        ReportViewer1.RefreshReport()
        ReportViewer1.RefreshReport()
    End Sub
    Private Sub TutupBtn_Click(sender As Object, e As EventArgs) Handles TutupBtn.Click
        Me.Close()
    End Sub
    Private Sub Tampil()
        'Dsource
        Dim query As String = "select a.nofaktur,a.tanggalfaktur 'jatuhtempo',sisa from history_terima a where a.idcustomer=@idcustomer and 
                sisa >0 and sisa = (select min(b.sisa) from history_terima b where b.nofaktur=a.nofaktur) and tanggalfaktur 
                between @awal and @akhir"
        Dim ds As New DSOrder
        ' For each invoice, only the row with that invoice's lowest sisa is kept, and only if it
        ' is above zero. For example, rows of 500 and 200 keep 200, while adding a 0 row drops the
        ' invoice.
        Dim cmd As New MySqlCommand(query, dcon.MySqlKoneksi)
        cmd.Parameters.AddWithValue("@idcustomer", idCustomer.Text)
        ' The dates are sent as yyyy-MM-dd text, and BETWEEN includes both ends.
        cmd.Parameters.AddWithValue("@awal", DtAwal.Value.ToString("yyyy-MM-dd"))
        cmd.Parameters.AddWithValue("@akhir", DTAkhir.Value.ToString("yyyy-MM-dd"))
        Dim da As New MySqlDataAdapter(cmd)
        Dim dt As New DataTable
        da.Fill(dt)
        ' The rows go into the typed tandaterima table, which the report reads as DataSet1.
        ds.Tables("tandaterima").Merge(dt)
        With ReportViewer1
            .ProcessingMode = ProcessingMode.Local
            .LocalReport.ReportPath = Application.StartupPath & "\Report\TandaTerima.rdlc"
            ' Clearing first stops repeated calls from stacking data sources.
            .LocalReport.DataSources.Clear()
            .LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", ds.Tables("tandaterima")))

            ' The parameter names must match those defined in TandaTerima.rdlc.
            Dim rp(1) As ReportParameter
            rp(0) = New ReportParameter("namatoko", CusCombo.Text)
            rp(1) = New ReportParameter("rekbank", RekBanklbl.Text)
            .LocalReport.SetParameters(rp)
            .DocumentMapCollapsed = True
            .SetDisplayMode(DisplayMode.PrintLayout)
            .RefreshReport()
        End With
    End Sub
    Private Sub CusCombo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CusCombo.SelectedIndexChanged
        Dim dt As New DataTable
        Dim query As String = "select idcustomer,contact,alamat,telp,concat('NB:PEMBAYARAN KE ',bank,' ',rekbank,' a/n ',anbank) as rekbank from customer where namatoko=@namatoko"
        Dim cmd As New MySqlCommand(query, dcon.MySqlKoneksi)
        cmd.Parameters.AddWithValue("@namatoko", CusCombo.Text)
        Dim da As New MySqlDataAdapter(cmd)
        da.Fill(dt)
        ' If no row matches, dt(0) throws, so the id becomes SEMUA and the other labels keep their
        ' old values.
        Try
            idCustomer.Text = dt(0).Item("idcustomer")
            ContactLbl.Text = dt(0).Item("contact")
            AlamatLbl.Text = dt(0).Item("alamat")
            RekBanklbl.Text = dt(0).Item("rekbank")
        Catch ex As Exception
            idCustomer.Text = "SEMUA"
        End Try
        Tampil()
    End Sub

    Private Sub ButtonAdv1_Click(sender As Object, e As EventArgs) Handles ButtonAdv1.Click
        ' Rebuilds the report with the current dates and customer.
        Tampil()
    End Sub

    Private Sub CusCombo_Click(sender As Object, e As EventArgs) Handles CusCombo.Click
    End Sub
End Class
