' Builds a financial report for a range of months in a local RDLC report viewer. On load, the
' month lists are filled and set to the current month and year, then Tampil runs. Tampil takes the
' date range from the pickers and calls dcon.UpdateLaba. It then sums journal debits and credits
' per account for four account categories into a fresh DSOrder dataset and binds its tables to the
' report. The shared dcon connection and the two range fields are used by each call. Each caller
' must call RefreshReport after Tampil to render.
Imports Microsoft.Reporting.WinForms

Public Class lapkeuangan
    Dim dcon As New Mysql_class

    Private Sub lapkeuangan_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' The shared connection object is released first, then the form itself, once the window
        ' has closed.
        dcon.Dispose()
        Dispose()
    End Sub

    Private Sub lapkeuangan_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        For Each i As String In ArrBulan
            BlnAwal.Items.Add(i)
            BlnAkhir.Items.Add(i)
        Next

        ' The start year is TahunAwal and the end year is TahunInt. The range may therefore span
        ' years.
        TahunInt.IntegerValue = Now.Year
        TahunAwal.IntegerValue = Now.Year
        ' SelectedIndex is the month minus one, and Tampil reverses it with +1. For example, month
        ' 3 selects index 2.
        BlnAwal.SelectedIndex = Now.Month - 1
        BlnAkhir.SelectedIndex = Now.Month - 1

        Tampil()
        ReportViewer1.RefreshReport()
    End Sub
    Dim Tglawal As DateTime
    Dim tglakhir As DateTime
    Private Sub Tampil()
        ' The start is always day 1 of the chosen month. The end is day 1 of its month until
        ' LastDayOfMonth replaces it.
        Tglawal = New DateTime(TahunAwal.IntegerValue, BlnAwal.SelectedIndex + 1, 1)
        tglakhir = New DateTime(TahunInt.IntegerValue, BlnAkhir.SelectedIndex + 1, 1)
        tglakhir = LastDayOfMonth(tglakhir)
        Dim judulPeriode As String = $"Per {Tglawal.ToString("dd/MM/yyyy")} - {tglakhir.ToString("dd/MM/yyyy")}"
        ' A new dataset on every call keeps rows from an earlier range out of the report.
        Dim otr As New DSOrder

        'update laba rugi

        Dim periode As String = dcon.PeriodeAkun.periode
        ' The profit update runs for the same range and the current account period before the
        ' category queries.
        dcon.UpdateLaba(Tglawal, tglakhir, periode)
        'mencetak penjualan
        '**************************************************************************

        Dim cs1 As String = $" tanggal between '{Tglawal.ToString("yyyy-MM-dd")}' and '{tglakhir.ToString("yyyy-MM-dd")}'"
        ' Revenue uses credit minus debit, so normal credit balances come out positive.
        Dim sql = $"select a.no_akun,akun,sum(kredit)-sum(debit) as total from ak_bukujurnal a inner join
                                ak_akun b on a.no_akun=b.no_akun where kategori='PENDAPATAN' and {cs1} GROUP BY no_akun;"
        Dim qpendapat = New MySql.Data.MySqlClient.MySqlCommand(sql, dcon.MySqlKoneksi)
        Dim lapjual = New MySql.Data.MySqlClient.MySqlDataAdapter(qpendapat)

        Dim tlapjual As New DataTable
        lapjual.Fill(tlapjual)
        ' Merge copies the rows into the typed table the report's DataSet2 expects.
        otr.Tables("lapjual").Merge(tlapjual)

        ' Cost of goods and expenses use debit minus credit, so their normal balances are also
        ' positive.
        Dim sql2 = $"select a.no_akun,akun,sum(DEBIT)-sum(kredit) as total from ak_bukujurnal a inner join
            ak_akun b on a.no_akun=b.no_akun where kategori='HPP' and  {cs1} GROUP BY no_akun;"
        Dim qlaphpp = New MySql.Data.MySqlClient.MySqlCommand(sql2, dcon.MySqlKoneksi)
        Dim laphpp = New MySql.Data.MySqlClient.MySqlDataAdapter(qlaphpp)

        Dim tlaphpp As New DataTable
        laphpp.Fill(tlaphpp)
        otr.Tables("laphpp").Merge(tlaphpp)

        Dim sql3 = $"select a.no_akun,akun,sum(debit)-sum(kredit) as total from ak_bukujurnal a inner join
            ak_akun b on a.no_akun=b.no_akun where kategori='BIAYA' and  {cs1} GROUP BY no_akun;"
        Dim qlapbiaya = New MySql.Data.MySqlClient.MySqlCommand(sql3, dcon.MySqlKoneksi)
        Dim lapbiaya = New MySql.Data.MySqlClient.MySqlDataAdapter(qlapbiaya)

        Dim tlapbiaya As New DataTable
        lapbiaya.Fill(tlapbiaya)
        otr.Tables("lapbiaya").Merge(tlapbiaya)

        ' Credit minus debit makes other income positive and other expenses negative within one
        ' table.
        Dim sql4 = $"select a.no_akun,akun,sum(kredit)-sum(debit) as total from ak_bukujurnal a inner join
            ak_akun b on a.no_akun=b.no_akun where kategori='PENDAPATAN/BIAYA LAIN-LAIN' and {cs1} GROUP BY no_akun;"
        Dim qlapl2 = New MySql.Data.MySqlClient.MySqlCommand(sql4, dcon.MySqlKoneksi)
        Dim laplain2 = New MySql.Data.MySqlClient.MySqlDataAdapter(qlapl2)

        Dim tlapl2 As New DataTable
        laplain2.Fill(tlapl2)
        otr.Tables("laplain2").Merge(tlapl2)

        With ReportViewer1
            .ProcessingMode = ProcessingMode.Local
            .LocalReport.ReportPath = Application.StartupPath & "\Report\Keuangan.rdlc"
            ' Clearing first stops repeated Tampil calls from stacking duplicate DataSet names.
            .LocalReport.DataSources.Clear()

            .LocalReport.DataSources.Add(New ReportDataSource("DataSet1", otr.Tables("keuangan")))
            .LocalReport.DataSources.Add(New ReportDataSource("DataSet2", otr.Tables("lapjual")))
            .LocalReport.DataSources.Add(New ReportDataSource("DataSet3", otr.Tables("laphpp")))
            .LocalReport.DataSources.Add(New ReportDataSource("DataSet4", otr.Tables("lapbiaya")))
            .LocalReport.DataSources.Add(New ReportDataSource("DataSet5", otr.Tables("laplain2")))
            ' cperiode carries the title text, for example "Per 01/03/… - …", in dd/MM/yyyy form.
            .LocalReport.SetParameters(New ReportParameter() {
                                       New ReportParameter("cperiode", judulPeriode)
                                       })
            .DocumentMapCollapsed = True
            .SetDisplayMode(DisplayMode.PrintLayout)
        End With

    End Sub

    Private Sub TampilBtn_Click(sender As Object, e As EventArgs) Handles TampilBtn.Click
        Tampil()
        ' Tampil only configures the viewer. RefreshReport then renders it with the new data.
        ReportViewer1.RefreshReport()
    End Sub
End Class
