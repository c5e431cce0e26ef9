Imports Syncfusion.XlsIO

''' <summary>
''' Each test seeds its own rows after TestDb.Reset and drives the real forms on the test thread. It
''' checks the dialogs recorded in Seen, then the rows the forms wrote.
''' </summary>
Public Class OrderTests
    ''' <summary>Supplier SP000001 with its accounts, customer CS000001 (term 30), items B1 (12 per dos) and B2 (10 per dos) with 2026 prices and discounts.</summary>
    Private Shared Sub Seed()
        ' Reset runs first so the counts and sums asserted later see only the rows seeded here.
        TestDb.Reset()
        ' The supplier's own term of 45 days is never used: both the imported and the hand-made
        ' orders take their due date from the customer's 30.
        TestDb.Exec("insert into supplier set idsupplier='SP000001',supplier='Paramount',no_akun_pendapatan='4-10-001',no_akun_persediaan='1-40-001',no_akun_hpp='5-10-001',jatuhtempo=45")
        TestDb.Exec("insert into customer set idcustomer='CS000001',namatoko='Toko Sumber Rejeki',alamat='Jl. Pasar 1',jatuhtempo=30")
        ' isikemasan is the number of units per dos and multiplies the ordered qty. harga_beli is
        ' the per-unit price on the supplier side, e.g. B1 5000 less 20% x 2 dos x 12 = 96000.
        TestDb.Exec("insert into masterbrg (kodebrg,namabrg,satuan,isikemasan,harga_beli,idsupplier) values ('B1','Sabun','Dos',12,5000,'SP000001'),('B2','Sampo','Dos',10,6000,'SP000001')")
        ' Customer prices per unit under the seeded pricelist key, chosen by the pricelist column
        ' of the import or by the PriceList combo.
        TestDb.Exec("insert into masterbrg_pricelist values ('B1','2026',10000),('B2','2026',8000)")
        ' Only B1 has discounts: 10 on the customer price and, in the column named after the
        ' supplier id, 20 on the supplier price. B2 has no row and is priced at full list.
        TestDb.Exec("insert into customer_diskon set idcustomer='CS000001',kodebrg='B1',diskon='10',SP000001='20'")
    End Sub

    ''' <summary>
    ''' Polls done while pumping the message loop, since the form runs on this same thread. After 30
    ''' seconds the loop stops and the final assertion fails with "timed out" instead of hanging the
    ''' run.
    ''' </summary>
    Private Shared Sub WaitFor(done As Func(Of Boolean))
        Dim until = Now.AddSeconds(30)
        While Not done() AndAlso Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Assert.True(done(), "timed out")
    End Sub

    Private Shared Function Num(sql As String) As Decimal
        Return CDec(TestDb.Scalar(sql))
    End Function

    ''' <summary>
    ''' rows(0) is the header row. Each inner array fills one sheet row from column A, so a row can
    ''' hold at most the 11 columns the letters in cols cover.
    ''' </summary>
    Private Shared Function MakeXlsx(rows As String()()) As String
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "order6_" & Guid.NewGuid().ToString("N") & ".xlsx")
        Using engine As New ExcelEngine
            Dim book = engine.Excel.Workbooks.Create(1)
            Dim sheet = book.Worksheets(0)
            Dim cols = "ABCDEFGHIJK"
            For r = 0 To rows.Length - 1
                For c = 0 To rows(r).Length - 1
                    ' Row index 1 and column index 8 give address "I2": the letter comes from cols
                    ' and the row number is one-based.
                    sheet(cols(c) & (r + 1)).Value = rows(r)(c)
                Next
            Next
            ' Saved before the engine is disposed; the Guid makes the temp file name unique per
            ' call.
            book.SaveAs(file)
        End Using
        Return file
    End Function

    Private Shared Function Impor(file As String, d As Dialogs) As ImporOrderForm
        ' supplier is set before Show, and the form title checked by the import test is built from
        ' it.
        Dim f As New ImporOrderForm With {.supplier = "Paramount"}
        f.Show()
        f.TextBoxExt1.Text = file
        f.ImporBtn.PerformClick()
        ' The import counts as finished only once a dialog has been recorded and ImporBtn is
        ' enabled again.
        WaitFor(Function() d.Seen.Count > 0 AndAlso f.ImporBtn.Enabled)
        Return f
    End Function

    ''' <summary>Two POs import into orders, supplier orders, invoices, journal and history; the PO-1 row with qty 0 is left out.</summary>
    <Fact>
    Public Sub ImportTwoPOsWritesOrdersInvoicesJournalAndHistory()
        Seed()
        ' A header plus four rows: two PO-1 rows with a qty, one PO-1 row with qty 0 that must not
        ' become a line, and one PO-2 row with its own delivery note.
        Dim file = MakeXlsx({
            New String() {"idsupplier", "", "idcustomer", "namatoko", "tanggal", "PO", "kodebrg", "", "qty", "pricelist", "surat jalan"},
            New String() {"SP000001", "", "CS000001", "Toko Sumber Rejeki", "2026-08-03", "PO-1", "B1", "", "2", "2026", "SJX-1"},
            New String() {"SP000001", "", "CS000001", "Toko Sumber Rejeki", "2026-08-03", "PO-1", "B2", "", "0", "2026", "SJX-1"},
            New String() {"SP000001", "", "CS000001", "Toko Sumber Rejeki", "2026-08-03", "PO-1", "B2", "", "1", "2026", "SJX-1"},
            New String() {"SP000001", "", "CS000001", "Toko Sumber Rejeki", "2026-08-04", "PO-2", "B1", "", "3", "2026", "SJX-2"}})
        Using d As New Dialogs With {.Answer = "OK"}
            Dim f = Impor(file, d)
            Assert.Equal("Impor Paramount", f.Text)
            Assert.Equal({"Data Selesai"}, d.Seen)
            ' One order per PO, numbered CS plus the year and month of the PO date and a
            ' five-digit counter, in file order.
            Assert.Equal({"CS202608-00001", "CS202608-00002"}, f.HasilList.Items.Cast(Of String).ToArray())
            f.Dispose()
        End Using
        ' PO-1: B1 10000 less 10% x 2 dos x 12 = 216000, B2 8000 x 1 x 10 = 80000.
        Assert.Equal(296000D, Num("select total_order from order_customer where no_order='CS202608-00001'"))
        ' Two lines, not three, because the qty 0 row is dropped.
        Assert.Equal(2D, Num("select count(*) from order_customer_dtl where no_order='CS202608-00001'"))
        ' Imported orders go straight to SUDAH TERIMA, while the hand order in the last test stays
        ' at ORDER SUPPLIER.
        Assert.Equal("SUDAH TERIMA", TestDb.Scalar("select status_order from order_customer where no_order='CS202608-00001'"))
        ' Supplier side: B1 5000 less 20% x 24 = 96000, B2 6000 x 10 = 60000.
        Assert.Equal(156000D, Num("select total from order_sup where no_order='CS202608-00001'"))
        ' The invoice found by delivery note SJX-1 carries PO-1's supplier total as total_beli.
        Assert.Equal(156000D, Num("select total_beli from faktur_jual where no_suratjalan='SJX-1'"))
        ' One invoice per delivery note, so two.
        Assert.Equal(2D, Num("select count(*) from faktur_jual"))
        ' Detail lines: PO-1's two plus PO-2's one.
        Assert.Equal(3D, Num("select count(*) from faktur_jual_dtl"))
        ' Twelve journal lines for the two invoices, and total debit equals total credit.
        Assert.Equal(12D, Num("select count(*) from ak_bukujurnal"))
        Assert.Equal(0D, Num("select sum(debit)-sum(kredit) from ak_bukujurnal"))
        Assert.Equal(296000D, Num("select sisa from history_terima where idcustomer='CS000001' and tanggalfaktur='2026-08-03'"))
        ' The due date is the PO date plus the customer's 30 days, not the supplier's 45.
        Assert.Equal(#2026-09-02#, CDate(TestDb.Scalar("select jatuhtempo from history_terima where tanggalfaktur='2026-08-03'")))
        ' The payable is keyed by delivery note and starts at the supplier total.
        Assert.Equal(156000D, Num("select sisa from history_bayar where nofaktur='SJX-1'"))
        ' The import history keeps one detail row per imported non-zero row, three in all.
        Assert.Equal(3D, Num("select count(*) from history_impor_dtl d join history_impor h on h.id=d.parent_id"))
    End Sub
    ''' <summary>A PO that fails (unknown supplier) rolls the whole file back, the good PO before it included.</summary>
    <Fact>
    Public Sub ImportFailureRollsBackWholeFile()
        Seed()
        ' PO-2 names a supplier id that Seed never inserted, so PO-2 is the PO that fails.
        Dim file = MakeXlsx({
            New String() {"idsupplier", "", "idcustomer", "namatoko", "tanggal", "PO", "kodebrg", "", "qty", "pricelist", "surat jalan"},
            New String() {"SP000001", "", "CS000001", "Toko Sumber Rejeki", "2026-08-03", "PO-1", "B1", "", "2", "2026", "SJX-1"},
            New String() {"SP000009", "", "CS000001", "Toko Sumber Rejeki", "2026-08-03", "PO-2", "B1", "", "1", "2026", "SJX-2"}})
        Using d As New Dialogs With {.Answer = "OK"}
            Impor(file, d).Dispose()
            Assert.Equal({"Impor Gagal"}, d.Seen)
        End Using
        ' The four counts sum to zero, which shows PO-1, processed first, was undone as well.
        Assert.Equal(0D, Num("select (select count(*) from order_customer)+(select count(*) from faktur_jual)+(select count(*) from ak_bukujurnal)+(select count(*) from history_impor)"))
    End Sub

    ''' <summary>Order Baru: two items priced after the customer discount, saved with its supplier order (ORDER SUPPLIER, all still to deliver); both lists show it with its lines.</summary>
    <Fact>
    Public Sub HandOrderSavedWithSupplierOrderAndListed()
        Seed()
        Dim f = Global.Evnovel.My.MyProject.Forms.OrderFormCus
        f.Show()
        f.SupplCombo.SelectedValue = "SP000001"
        f.CustCombo.SelectedValue = "CS000001"
        f.PriceList.SelectedItem = "2026"
        f.TglOrder.Value = #2026-08-10#
        ' Choosing the customer and the order date is enough to fill the due date: the order date
        ' plus the customer's 30-day term.
        Assert.Equal(#2026-09-09#, f.TglJatuhTempo.Value.Date)
        For Each item In {("B1", 2), ("B2", 1)}
            f.BarangCombo.SelectedValue = item.Item1
            ' Each pass picks an item and a quantity in dos; TambahBtn then adds it as a line.
            f.QtyOrder.IntegerValue = item.Item2
            f.TambahBtn.PerformClick()
        Next
        ' Same total as imported PO-1: 216000 for B1 plus 80000 for B2.
        Assert.Equal(296000D, f.TotalOrder.DecimalValue)
        Using d As New Dialogs With {.Answer = "OK"}
            f.SimpanBtn.PerformClick()
            Assert.Equal({"Simpan Order"}, d.Seen)
        End Using
        Assert.Equal("CS202608-00001", f.NoOrder.Text)
        f.Close()
        ' The supplier order reuses the counter with an SS prefix and totals 156000, as in the
        ' import: 96000 + 60000.
        Assert.Equal("ORDER SUPPLIER|296000.00|2026-09-09|SS202608-00001|ORDER SUPPLIER|156000.00",
                     TestDb.Scalar("select concat_ws('|',c.status_order,c.total_order,c.tgl_jatuhtempo,s.no_ordersup,s.status_order,s.total) from order_customer c join order_sup s on s.no_order=c.no_order"))
        ' qtysisa is kept in dos (2 + 1 = 3), not in units, and still equals the ordered qty
        ' because nothing has been delivered.
        Assert.Equal(3D, Num("select sum(qtysisa) from order_customer_dtl where no_order='CS202608-00001'"))
        Assert.Equal(3D, Num("select sum(qtysisa) from order_sup_dtl where no_ordersup='SS202608-00001'"))

        For Each list As Form In {Global.Evnovel.My.MyProject.Forms.OrderCustomerFrm, Global.Evnovel.My.MyProject.Forms.DataOrderSup}
            list.Show()
            ' Controls.Find searches nested containers; the grids are reached by name because the
            ' two list forms are different types.
            Dim grid = CType(list.Controls.Find("DGOrder", True)(0), DataGridView)
            Dim detail = CType(list.Controls.Find("DGDetail", True)(0), DataGridView)
            Assert.Equal(1, grid.Rows.Count)
            ' Making the first row current is what loads its lines into DGDetail.
            grid.CurrentCell = grid(0, 0)
            Assert.Equal(2, detail.Rows.Count)
            list.Close()
        Next
    End Sub
End Class
