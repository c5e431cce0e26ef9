''' <summary>
''' Checks the balance sheet, profit-and-loss and receipt reports against a journal seeded in the
''' constructor, which xUnit runs afresh before each test, so every test starts from the same reset
''' database. The journal holds opening capital, a sale dated three days before this month's first
''' day, and this month's credit sale, its cost and a return of part of it. Rows reduces a report
''' data source to "account=amount" strings, and each test compares those strings with sums traced
''' from the seeded entries. The receipt test adds its own customer and history_terima rows on top
''' of the journal.
''' </summary>
Public Class LaporanTests
    ''' <summary>
    ''' Opening capital 1,000,000 in cash (SALDOAWAL); last month a cash sale of 500; this month a
    ''' sale of 1,000 on credit costing 800 owed to the supplier, and a return of 100 of it.
    ''' </summary>
    Public Sub New()
        TestDb.Reset()
        TestDb.Exec("insert into ak_akun (no_akun,akun,kategori,pos,laporan,jenisakun) values
            ('4-10-001','Penjualan','PENDAPATAN','D','LABARUGI','K'),('5-10-001','HPP','HPP','D','LABARUGI','D')")
        ' Current-month entries are dated on awal; the 500 sale is three days earlier, in the
        ' previous month.
        Dim awal = FirstDayOfMonth(Now.Date)
        ' @p5 fills cors with SALDOAWAL, a customer or supplier id, or an empty string; periode is
        ' 0 for every line.
        Dim jurnal = "insert into ak_bukujurnal (no,tanggal,noreferensi,keterangan,no_akun,debit,kredit,periode,cors) values (@p0,@p1,'R','uji',@p2,@p3,@p4,0,@p5)"
        TestDb.Exec(jurnal, 1, awal, "1-10-001", 1000000, 0, "SALDOAWAL")
        TestDb.Exec(jurnal, 1, awal, "3-10-001", 0, 1000000, "SALDOAWAL")
        TestDb.Exec(jurnal, 2, awal.AddDays(-3), "1-10-001", 500, 0, "")
        TestDb.Exec(jurnal, 2, awal.AddDays(-3), "4-10-001", 0, 500, "")
        TestDb.Exec(jurnal, 3, awal, "1-30-001", 1000, 0, "CS000001")
        TestDb.Exec(jurnal, 3, awal, "4-10-001", 0, 1000, "CS000001")
        TestDb.Exec(jurnal, 4, awal, "5-10-001", 800, 0, "SP000001")
        TestDb.Exec(jurnal, 4, awal, "2-10-001", 0, 800, "SP000001")
        TestDb.Exec(jurnal, 5, awal, "4-10-001", 100, 0, "CS000001")
        TestDb.Exec(jurnal, 5, awal, "1-30-001", 0, 100, "CS000001")
    End Sub

    Private Shared Function Rows(viewer As Microsoft.Reporting.WinForms.ReportViewer, dataSet As String) As String()
        Dim table As DataTable = viewer.LocalReport.DataSources(dataSet).Value
        ' Each row becomes 'no_akun=amount', the amount taken from the table's last column and
        ' formatted whole, e.g. '1-10-001=1000500'.
        Return table.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("no_akun")) & "=" & CDec(r(r.Table.Columns.Count - 1)).ToString("0")).ToArray()
    End Function

    <Fact>
    Public Sub NeracaBalancesWithTheJournal()
        Using frm As New NeracaFrm
            frm.Show()
            frm.NeracaBtn.PerformClick()
            ' Cash is 1000000 + 500 = 1000500; 1-30-001 is 1000 − 100 = 900.
            Assert.Equal({"1-10-001=1000500", "1-30-001=900"}, Rows(frm.ReportViewer1, "DataSet1"))
            Assert.Equal({"2-10-001=800"}, Rows(frm.ReportViewer1, "DataSet2"))
            ' 3-10-002 is last month's 500 sale, 3-10-003 this month's 1000 − 100 − 800 = 100; so
            ' 1001400 of assets equals 800 + 1000000 + 500 + 100.
            Assert.Equal({"3-10-001=1000000", "3-10-002=500", "3-10-003=100"}, Rows(frm.ReportViewer1, "DataSet3"))
        End Using
    End Sub

    <Fact>
    Public Sub LabaRugiShowsTheMonthAndStoresTheProfit()
        Using frm As New lapkeuangan
            frm.Show()
            ' Only this month counts: 1000 − 100 = 900, without last month's 500.
            Assert.Equal({"4-10-001=900"}, Rows(frm.ReportViewer1, "DataSet2"))
            Assert.Equal({"5-10-001=800"}, Rows(frm.ReportViewer1, "DataSet3"))
            ' Stored under the open period on the first showing; no periode-0 row.
            Assert.Equal(Now.ToString("yyyyMM") & "=100.00", TestDb.Scalar("select group_concat(concat(periode,'=',laba)) from ak_labadtl where no_akun='3-10-003'"))
        End Using
    End Sub

    ''' <summary>The receipt lists the customer's open invoices; a customer deleted since the list was read lists none.</summary>
    <Fact>
    Public Sub TandaTerimaListsOpenInvoicesOfTheCustomer()
        TestDb.Exec("insert into customer (idcustomer,namatoko,bank,rekbank,anbank) values ('CS000001','Toko Uji','BCA','123','Uji')")
        Dim terima = "insert into history_terima (idxhistory,nofaktur,idcustomer,namatoko,sisa,tanggalfaktur) values ('0',@p0,'CS000001','Toko Uji',@p1,@p2)"
        ' Invoice 00001 has two rows with balances 1000 and 600 and 00002 a zero balance; the list
        ' must show 00001 once and leave out 00002.
        TestDb.Exec(terima, "SS202612-00001", 1000, Now.Date)
        TestDb.Exec(terima, "SS202612-00001", 600, Now.Date)
        TestDb.Exec(terima, "SS202612-00002", 0, Now.Date)
        Using frm As New TandaTerimaFrm
            frm.Show()
            frm.CusCombo.SelectedItem = "Toko Uji"
            Dim table As DataTable = frm.ReportViewer1.LocalReport.DataSources("DataSet1").Value
            Assert.Equal({"SS202612-00001"}, table.Rows.Cast(Of DataRow).Select(Function(r) r("nofaktur")).ToArray())
            Assert.Equal("NB:PEMBAYARAN KE BCA 123 a/n Uji", frm.RekBanklbl.Text)
            TestDb.Exec("delete from customer")
            ' Setting SelectedIndex to -1 first makes re-selecting the same item a real change, so
            ' the selection is processed again against the emptied customer table.
            frm.CusCombo.SelectedIndex = -1
            frm.CusCombo.SelectedItem = "Toko Uji"
            Assert.Equal("SEMUA", frm.idCustomer.Text)
            table = frm.ReportViewer1.LocalReport.DataSources("DataSet1").Value
            Assert.Equal(0, table.Rows.Count)
        End Using
    End Sub
End Class
