' Builds a balance sheet for the month and year picked on the form and shows it in a local report
' viewer. A button click runs GenBukuBesar, which calls stored procedures over the shared
' Global_Connect connection and then hands off to TampilkanNeraca. TampilkanNeraca reads
' temp_buku_besar_final2 into asset, liability and equity tables. It also computes cumulative
' earnings up to two dates and writes them into ak_labadtl before the equity query reads them
' back. The steps must run in this order, because each stage reads what the previous one wrote.
Imports MySql.Data.MySqlClient
Imports Serilog

Public Class NeracaFrm

    Private Sub NeracaFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        For Each a As String In ArrBulan
            BulanCombo.Items.Add(a)
        Next
        TahunInt.IntegerValue = Now.Year
        BulanCombo.SelectedIndex = Now.Month - 1
        ReportViewer1.RefreshReport()

    End Sub
    ''' <summary>
    ''' Runs the posting steps in a fixed order: posting_buku_besar, then RunSaldoAwal, then
    ''' LapBukuBesarFinal once per pos='D' account, and finally the report. The date range always
    ''' starts at PeriodeAkun.tglPalingAwal, whatever month is chosen.
    ''' </summary>
    Private Sub GenBukuBesar()

        Dim dt_tglawal, dt_tglAkhir As Date
        Dim tgl_awal, tgl_akhir, norekId, kat, kelompok As String
        Dim cmd As MySqlCommand
        dt_tglawal = Global_Connect.PeriodeAkun.tglPalingAwal
        tgl_awal = Global_Connect.PeriodeAkun.tglPalingAwal.ToString("yyyy-MM-dd")
        ' For example, year 2024 with the second combo item gives 2024-02-01; tgl_akhir is then
        ' the LastDayOfMonth result for that date.
        dt_tglAkhir = New Date(TahunInt.IntegerValue, BulanCombo.SelectedIndex + 1, 1)
        tgl_akhir = LastDayOfMonth(dt_tglAkhir).ToString("yyyy-MM-dd")

        cmd = New MySqlCommand
        cmd.Connection = Global_Connect.MySqlKoneksi
        cmd.CommandText = "CALL `posting_buku_besar`(@periode, @tglawal, @tglakhir)"
        cmd.Parameters.AddWithValue("@periode", Global_Connect.PeriodeAkun.periode.ToString)
        cmd.Parameters.AddWithValue("@tglawal", tgl_awal)
        cmd.Parameters.AddWithValue("@tglakhir", tgl_akhir)
        With cmd

            .ExecuteNonQuery()
        End With
        ' Runs only after posting_buku_besar has finished, and uses the same start and end dates
        ' as that call.
        RunSaldoAwal(dt_tglawal.ToString("yyyy-MM-dd"), tgl_akhir)

        ' The reader uses the connection of a separate Mysql_class instance, while each
        ' per-account call goes through Global_Connect.MySqlKoneksi. A MySqlConnection cannot run
        ' another command while a reader is still open on it.
        Using mysql As New Mysql_class
            Dim datard As MySqlDataReader = MySqlHelper.ExecuteReader(mysql.MySqlKoneksi, "select no_akun,akun,jenisakun from ak_akun where pos='D'")
            While datard.Read
                norekId = datard("no_akun")
                kat = datard("akun")
                kelompok = datard("jenisakun")
                cmd = New MySqlCommand
                cmd.CommandText = "call LapBukuBesarFinal(@norek)"
                cmd.Parameters.AddWithValue("@norek", norekId)
                cmd.Connection = Global_Connect.MySqlKoneksi
                With cmd
                    .ExecuteNonQuery()
                End With
            End While
            datard.Close()
        End Using
        ' tgl_awal is passed here, but only tgl_akhir drives the dates used inside
        ' TampilkanNeraca.
        TampilkanNeraca(dt_tglawal, dt_tglAkhir)

    End Sub
    ''' <summary>
    ''' Fills the DSOrder tables Kewajiban, Neraca and NModal from temp_buku_besar_final2 as it
    ''' stands after GenBukuBesar's procedure calls. It then binds those tables to NeracaRpt.rdlc.
    ''' </summary>
    Private Sub TampilkanNeraca(ByVal tgl_awal As Date, ByVal tgl_akhir As Date)

        Dim dao As New DSOrder
        Dim kon As MySqlConnection
        Dim dt_tglAkhir, dt_akhirbulanini, dt_akhirBulanLalu As Date
        Dim strperiode As String
        Dim namaPeriode As String
        Dim sqlstr As String
        Dim dttrx As DataTable
        Dim mc As MySqlCommand
        Dim da As MySqlDataAdapter
        Dim dr As DataRow
        Dim n As Integer
        kon = Global_Connect.MySqlKoneksi
        dt_tglAkhir = tgl_akhir
        ' The previous month-end is found by stepping back one month and then taking
        ' LastDayOfMonth. Cumulative earnings to that date become retained earnings.
        dt_akhirBulanLalu = dt_tglAkhir.AddMonths(-1)
        dt_akhirBulanLalu = LastDayOfMonth(dt_akhirBulanLalu)
        dt_akhirbulanini = dt_tglAkhir
        dt_akhirbulanini = LastDayOfMonth(dt_akhirbulanini)
        strperiode = String.Format("Per {0}", dt_akhirbulanini.ToString("dd-MM-yyyy"))
        With Global_Connect.PeriodeAkun
            namaPeriode = .periode.ToString
        End With

        'tampilkan kewajiban
        sqlstr = "select kategori 'kelompok',a.no_akun,ak_akun.akun,
        sum((a.kredit-a.debit)) as 'saldoakhir' from temp_buku_besar_final2 a 
        inner join ak_akun on ak_akun.no_akun=a.no_akun  where laporan='NERACA' and kategori='KEWAJIBAN' and 
         pos='D' group by a.no_akun order by kelompok,a.no_akun"


        dttrx = New DataTable
        mc = New MySqlCommand(sqlstr, kon)
        da = New MySqlDataAdapter(mc)
        da.Fill(dttrx)
        For n = 0 To dttrx.Rows.Count - 1
            ' Accounts whose balance nets to zero are left out of the report.
            If dttrx(n)("saldoakhir") = 0 Then Continue For
            dr = dao.Tables("Kewajiban").NewRow
            dr(0) = dttrx(n)("kelompok")
            dr(1) = dttrx(n)("no_akun")
            dr(2) = dttrx(n)("akun")
            ' Liabilities are signed kredit minus debit, while the asset query below uses debit
            ' minus kredit. For example, debit 500 and kredit 200 gives -300 as a liability but
            ' 300 as an asset.
            dr(3) = dttrx(n)("saldoakhir")
            dao.Tables("Kewajiban").Rows.Add(dr)
        Next
        mc.Dispose()
        da.Dispose()
        'tampilkan aktiva lancar dan tetap
        sqlstr = "select kategori 'kelompok',a.no_akun,ak_akun.akun,
            sum(a.debit-a.kredit) as 'saldoakhir' from temp_buku_besar_final2 a
            inner join ak_akun on ak_akun.no_akun=a.no_akun  where  laporan='NERACA' and (kategori='AKTIVA LANCAR' OR kategori='AKTIVA TETAP') and 
             pos='D' group by a.no_akun order by kelompok,a.no_akun "
        dttrx = New DataTable
        mc = New MySqlCommand(sqlstr, kon)
        da = New MySqlDataAdapter(mc)
        da.Fill(dttrx)
        mc.Dispose()
        da.Dispose()

        For n = 0 To dttrx.Rows.Count - 1
            If dttrx(n)("saldoakhir") = 0 Then Continue For
            dr = dao.Tables("Neraca").NewRow
            dr(0) = dttrx(n)("kelompok")
            dr(1) = dttrx(n)("no_akun")
            dr(2) = dttrx(n)("akun")
            dr(3) = dttrx(n)("saldoakhir")
            dao.Tables("Neraca").Rows.Add(dr)
        Next

        'tampilkan modal
        Dim tglAwal As String = dt_akhirBulanLalu.ToString("yyyy-MM-dd")
        Dim tglAkhir As String = dt_akhirbulanini.ToString("yyyy-MM-dd")

        ' The cumulative earnings query: revenue, less cost of goods and expenses, plus other
        ' income, up to @tgl.
        Dim sqlLaba As String = "SELECT COALESCE((SELECT SUM(kredit) - SUM(debit) FROM ak_bukujurnal a JOIN ak_akun b ON a.no_akun = b.no_akun " &
                            "WHERE b.kategori = 'PENDAPATAN' AND a.tanggal <= @tgl), 0) " &
                            "- COALESCE((SELECT SUM(debit) - SUM(kredit) FROM ak_bukujurnal a JOIN ak_akun b ON a.no_akun = b.no_akun " &
                            "WHERE b.kategori = 'HPP' AND a.tanggal <= @tgl), 0) " &
                            "- COALESCE((SELECT SUM(debit) - SUM(kredit) FROM ak_bukujurnal a JOIN ak_akun b ON a.no_akun = b.no_akun " &
                            "WHERE b.kategori = 'BIAYA' AND a.tanggal <= @tgl), 0) " &
                            "+ COALESCE((SELECT SUM(kredit) - SUM(debit) FROM ak_bukujurnal a JOIN ak_akun b ON a.no_akun = b.no_akun " &
                            "WHERE b.kategori = 'PENDAPATAN/BIAYA LAIN-LAIN' AND a.tanggal <= @tgl), 0) AS laba"

        Dim labaAwal As Decimal = 0
        Dim labaAkhir As Decimal = 0

        Try
            ' This one is run up to the end of the selected month and the next up to the end of
            ' the previous month. On any error a message is shown and the report is not built.
            labaAkhir = MySqlHelper.ExecuteScalar(kon, sqlLaba, New MySqlParameter("@tgl", tglAkhir))
        Catch ex As Exception
            MessageBox.Show($"Gagal hitung laba: {ex.Message}", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        Try
            labaAwal = MySqlHelper.ExecuteScalar(kon, sqlLaba, New MySqlParameter("@tgl", tglAwal))
        Catch ex As Exception
            MessageBox.Show($"Gagal hitung laba: {ex.Message}", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        ' For example, if labaAkhir is 1,500 and labaAwal is 1,000, retained earnings are 1,000
        ' and current earnings are 500.
        Dim laba_ditahan, laba_berjalan As Decimal
        laba_ditahan = labaAwal
        laba_berjalan = labaAkhir - labaAwal
        'UPDATE DETAIL LABA DITAHAN
        Try
            ' Only the ak_labadtl row for the current periode and account 3-10-002 changes, so if
            ' that row does not exist nothing is written. A failure here shows a message but,
            ' unlike the earnings queries, does not stop the report.
            MySqlHelper.ExecuteNonQuery(kon, $"UPDATE ak_labadtl SET laba = {laba_ditahan.ToString(Globalization.CultureInfo.InvariantCulture)} " &
                                    "WHERE periode = @periode AND no_akun = '3-10-002'", New MySqlParameter("@periode", namaPeriode))
        Catch ex As Exception
            MessageBox.Show($"Gagal update laba ditahan: {ex.Message}", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' Update laba berjalan (3-10-003)
        Try
            ' Works like the update above, but for account 3-10-003. The equity query below reads
            ' both values back.
            MySqlHelper.ExecuteNonQuery(kon, $"UPDATE ak_labadtl SET laba = {laba_berjalan.ToString(Globalization.CultureInfo.InvariantCulture)} " &
                                    "WHERE periode = @periode AND no_akun = '3-10-003'", New MySqlParameter("@periode", namaPeriode))
        Catch ex As Exception
            MessageBox.Show($"Gagal update laba berjalan: {ex.Message}", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' For 3-10-002 and 3-10-003, the ak_labadtl figure just written is added to any ledger
        ' balance of that account. Other MODAL accounts show only their kredit-minus-debit ledger
        ' sum. Missing rows count as 0, so equity accounts appear even with zero balance.
        Dim sqsSaldoModal As String = "select ak_akun.kategori 'kelompok',ak_akun.no_akun,ak_akun.akun,
                           case 
                               when ak_akun.no_akun IN ('3-10-002','3-10-003') then coalesce(ak_labadtl.laba, 0) + coalesce(m.saldoakhir, 0)
                               else coalesce(m.saldoakhir, 0)
                           end as 'saldoakhir'
                           from ak_akun 
                           left join ak_labadtl on ak_akun.no_akun=ak_labadtl.no_akun and ak_labadtl.periode=@periode
                           left join (
                               select no_akun,sum(kredit-debit) as saldoakhir
                               from temp_buku_besar_final2
                               where no_akun like '3-%'
                               group by no_akun
                           ) m on ak_akun.no_akun=m.no_akun
                           where kategori='MODAL' and pos='D' order by ak_akun.no_akun"

        Dim DataTable As New DataTable
        mc = New MySqlCommand(sqsSaldoModal, kon)
        mc.Parameters.AddWithValue("@periode", namaPeriode)
        da = New MySqlDataAdapter(mc)
        da.Fill(DataTable)

        ' DataTable.Merge matches columns by name, so the aliases kelompok, no_akun, akun and
        ' saldoakhir must match the NModal column names.
        dao.Tables("NModal").Merge(DataTable)
        mc.Dispose()
        da.Dispose()

        'REPORT

        With ReportViewer1
            .ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local
            ' The report file is loaded from a Report folder under the application startup path.
            .LocalReport.ReportPath = Application.StartupPath & "\Report\NeracaRpt.rdlc"
            .LocalReport.DataSources.Clear()
            ' The names DataSet1, DataSet2 and DataSet3 must match the dataset names declared in
            ' NeracaRpt.rdlc.
            .LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", dao.Tables("Neraca")))
            .LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet2", dao.Tables("Kewajiban")))
            .LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet3", dao.Tables("NModal")))
            Dim param(0) As Microsoft.Reporting.WinForms.ReportParameter
            ' The only parameter is the caption, for example "Per 29-02-2024", built from the
            ' selected month-end.
            param(0) = New Microsoft.Reporting.WinForms.ReportParameter("periode", strperiode)
            .LocalReport.SetParameters(param)
            .DocumentMapCollapsed = True
            .SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        End With
        ReportViewer1.RefreshReport()

    End Sub

    ''' <summary>
    ''' Each click reruns the whole posting chain before the report is rebuilt.
    ''' </summary>
    Private Sub NeracaBtn_Click(sender As Object, e As EventArgs) Handles NeracaBtn.Click
        GenBukuBesar()

    End Sub
End Class
