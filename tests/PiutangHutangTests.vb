Imports MySql.Data.MySqlClient

''' <summary>Receivables and payables (Transaksi > Piutang, Hutang): payments, their history, the cards.</summary>
Public Class PiutangHutangTests
    ''' <summary>
    ''' Read once from the clock. The TP and PL numbers expected below, and the Periode passed to
    ''' Pelunasan, are built from this year-month.
    ''' </summary>
    Private Shared ReadOnly Bulan As String = Now.ToString("yyyyMM")

    ''' <summary>Customer CS000001 and supplier SP000001, and each invoice as FakturPenjualanFrm leaves it (dated 10 days ago).</summary>
    Private Shared Sub Mulai(ParamArray faktur() As Object)
        TestDb.Reset()
        TestDb.Exec("insert into customer set idcustomer='CS000001',namatoko='Toko Delapan';
            insert into supplier set idsupplier='SP000001',supplier='Sup Delapan'")
        ' faktur comes in threes: invoice number, delivery note number and customer total. A count
        ' not divisible by three would read past the end of the array.
        For i = 0 To faktur.Length - 1 Step 3
            ' Each invoice is dated 10 days back and due in 20, so History's day column reads 10.
            ' The supplier side is 90% of the customer total (1000 gives 900), which is why the
            ' supplier tests pay against 900. The receivable is keyed by invoice number and the
            ' payable by delivery note, with the supplier id stored in history_bayar.idcustomer.
            ' idxhistory '0' is the unpaid state that deleting a payment returns a row to.
            TestDb.Exec("insert into faktur_jual set no_faktur=@p0,no_suratjalan=@p1,tgl_order=curdate()-interval 10 day,
                tgl_jatuhtempo=curdate()+interval 20 day,idcustomer='CS000001',namatoko='Toko Delapan',total_order=@p2,
                idsupplier='SP000001',supplier='Sup Delapan',total_beli=@p2*0.9;
                insert into history_terima set idxhistory='0',nofaktur=@p0,idcustomer='CS000001',namatoko='Toko Delapan',
                sisa=@p2,totalorder=@p2,jatuhtempo=curdate()+interval 20 day,tanggalfaktur=curdate()-interval 10 day;
                insert into history_bayar set idxhistory='0',nofaktur=@p1,idcustomer='SP000001',namatoko='Sup Delapan',
                sisa=@p2*0.9,totalorder=@p2*0.9,jatuhtempo=curdate()+interval 20 day,tanggalfaktur=curdate()-interval 10 day",
                faktur(i), faktur(i + 1), faktur(i + 2))
        Next
    End Sub

    ''' <summary>A payment made today to bank 1-11-001, settled or not, as the payment forms write it.</summary>
    Private Shared Sub Bayar(supplier As Boolean, noref As String, nofaktur As String, sisa As Decimal, bayar As Decimal, lunas As Boolean)
        ' Writes on its own connection, so no form is involved in seeding the payment.
        Using con As New MySqlConnection(Global_Connect.ConString)
            con.Open()
            ' Periode is the yyyyMM string as an integer. The customer or supplier id and name are
            ' chosen by the flag, matching what Mulai inserted.
            Dim p As New Pelunasan With {.Con = con, .Supplier = supplier, .Noref = noref, .NoJurnal = globalMod.NoJurnal,
                .Tanggal = Today, .Periode = CInt(Bulan), .IdCustomer = If(supplier, "SP000001", "CS000001"),
                .NamaToko = If(supplier, "Sup Delapan", "Toko Delapan"), .AkunBank = "1-11-001", .Bank = "Bank"}
            ' Baris builds the payment row from the same dates Mulai used, with the remaining
            ' amount passed twice. BankDanSelisih then posts the amount paid and any difference,
            ' e.g. 950 settled on 1000 leaves 50.
            p.BankDanSelisih(bayar, p.Baris(nofaktur, Today.AddDays(-10), Today.AddDays(20), sisa, sisa, bayar, lunas))
        End Using
    End Sub

    ''' <summary>
    ''' Lines come out as "account debit credit", sorted by account. coalesce turns an empty journal
    ''' into "", so a test can compare against an empty string.
    ''' </summary>
    Private Shared Function Jurnal() As String
        Return TestDb.Scalar("select coalesce(group_concat(concat(no_akun,' ',debit,' ',kredit) order by no_akun),'') from ak_bukujurnal")
    End Function

    ''' <summary>
    ''' One entry per history row: idxhistory, amount received, difference, settled flag, remainder
    ''' and days since the invoice date, sorted by invoice and idxhistory.
    ''' </summary>
    Private Shared Function History(tabel As String) As String
        Return TestDb.Scalar("select group_concat(concat(idxhistory,' ',terimatagihan,' ',selisih,' ',lunas,' ',sisa,' ',
            datediff(curdate(),tanggalfaktur)) order by nofaktur,idxhistory) from " & tabel)
    End Function

    ''' <summary>Terima Pembayaran: 950 received on an invoice of 1000, settled: the TP number, the
    ''' history row, bank against receivables and the 50 short to 7-10-002; the invoice is no longer open.</summary>
    <Fact>
    Public Sub TerimaPembayaranRecordsCustomerPayment()
        Mulai("SS202601-00001", "SJ-8", 1000D)
        Using mdi As New MDI, d As New Dialogs With {.Answer = "Yes"}
            mdi.Show()
            mdi.TerimaBayarTools.PerformClick()
            Dim f = Global.Evnovel.My.MyProject.Forms.TerimaDariCustomer
            ' The first TP number of the current month, since no payment exists yet.
            Assert.Equal("TP" & Bulan & "-00001", f.NoRefTxt.Text)
            Assert.Equal(1000D, CDec(f.DGTagih.Item("CSisa", 0).Value))
            f.ComboAkun.SelectedValue = "1-11-001"
            ' The grid takes the amount as text here.
            f.DGTagih.Item("CBayar", 0).Value = "950"
            f.DGTagih.Item("CLunas", 0).Value = True
            f.CmdSimpan.PerformClick()
            ' Traced: 1000 received against the invoice, difference 950 - 1000 = -50, settled,
            ' remainder 0, 10 days old.
            Assert.Equal("TP" & Bulan & "-00001 1000.00 -50.00 1 0.00 10", History("history_terima"))
            ' Debits of 950 to the bank and 50 to 7-10-002 balance the 1000 credited to 1-30-001.
            Assert.Equal("1-11-001 950.00 0.00,1-30-001 0.00 1000.00,7-10-002 50.00 0.00", Jurnal())
            Assert.Equal(0, f.DGTagih.RowCount)
            ' The counter advances only after a save.
            Assert.Equal("TP" & Bulan & "-00002", f.NoRefTxt.Text)
        End Using
    End Sub

    ''' <summary>Pelunasan Suppl.: nothing entered is refused; then 880 paid on a delivery note of 900,
    ''' settled: history_bayar, payables against bank, 20 to 7-10-002, faktur_jual.transfer and lunas_beli.</summary>
    <Fact>
    Public Sub BayarSupplierRecordsSupplierPayment()
        Mulai("SS202601-00001", "SJ-8", 1000D)
        Using mdi As New MDI, d As New Dialogs With {.Answer = "Yes"}
            mdi.Show()
            mdi.BayHutangTol.PerformClick()
            Dim f = Global.Evnovel.My.MyProject.Forms.BayarSupplier
            ' Saving with no amount entered shows one warning, writes nothing and leaves the PL
            ' number unused.
            f.CmdSimpan.PerformClick()
            Assert.Equal({"Cek Jumlah Pelunasan"}, d.Seen)
            Assert.Equal("", Jurnal())
            Assert.Equal("PL" & Bulan & "-00001", f.NoRefTxt.Text)
            f.ComboAkun.SelectedValue = "1-11-001"
            ' Here the amount is set as a Decimal rather than as text.
            f.DGTagih.Item("CBayar", 0).Value = 880D
            f.DGTagih.Item("CLunas", 0).Value = True
            f.CmdSimpan.PerformClick()
            ' 900 is the 90% supplier side from Mulai; paying 880 leaves -20.
            Assert.Equal("PL" & Bulan & "-00001 900.00 -20.00 1 0.00 10", History("history_bayar"))
            ' Mirror of the customer side: 900 debited to 2-10-001 against 880 credited to the
            ' bank and 20 to 7-10-002.
            Assert.Equal("1-11-001 0.00 880.00,2-10-001 900.00 0.00,7-10-002 0.00 20.00", Jurnal())
            ' transfer holds the amount actually paid, not the 900 owed, and lunas_beli is set to
            ' 1.
            Assert.Equal("880.00 1", TestDb.Scalar("select concat(transfer,' ',lunas_beli) from faktur_jual"))
        End Using
    End Sub

    ''' <summary>History Terima Pemb.: "..." finds the payment through NorefPembayaran; 950 settled is
    ''' changed to 1000 (no difference left), then deleted: the invoice is open again, no journal lines.</summary>
    <Fact>
    Public Sub HistoryTerimaChangesAndDeletesPayment()
        Mulai("SS202601-00001", "SJ-8", 1000D)
        ' The payment is seeded through Pelunasan so the history form has one to find.
        Bayar(False, "TP" & Bulan & "-00001", "SS202601-00001", 1000D, 950D, True)
        Using mdi As New MDI
            mdi.Show()
            mdi.HistoryTerimaTools.PerformClick()
            Dim f = Global.Evnovel.My.MyProject.Forms.HistoryTerimaFrm
            ' NorefPembayaran is handled inside its own dialog: the search text matches the seeded
            ' shop name, the first match is picked, its bills are shown and then inserted into the
            ' history form.
            Using d As New Dialogs With {.OnDialog = Sub(w)
                                                          Dim n = CType(w, NorefPembayaran)
                                                          n.AcHistory.SelectItem(n.AcHistory.FindMatches("Delapan")(0))
                                                          n.TampilTagihanBtn.PerformClick()
                                                          n.InsertDataBtn.PerformClick()
                                                      End Sub}
                f.Button1.PerformClick()
            End Using
            Assert.Equal("TP" & Bulan & "-00001", f.NorefPembayaranTxt.Text)
            Assert.Equal(950D, f.TotalBayar.DecimalValue)
            Assert.Equal(-50D, f.SelisihBayar.DecimalValue)
            Using d As New Dialogs With {.Answer = "Yes"}
                ' CPerubahan holds the corrected amount. 1000 on 1000 leaves no difference, so the
                ' 7-10-002 line disappears.
                f.DGTagih.Item("CPerubahan", 0).Value = "1000"
                f.CmdSimpan.PerformClick()
                Assert.Equal("TP" & Bulan & "-00001 1000.00 0.00 1 0.00 10", History("history_terima"))
                Assert.Equal("1-11-001 1000.00 0.00,1-30-001 0.00 1000.00", Jurnal())
                ' Deleting returns the history row to its seeded state (idxhistory 0, unsettled,
                ' remainder 1000) and removes every journal line.
                f.HapusBtn.PerformClick()
                Assert.Equal("0 0.00 0.00 0 1000.00 10", History("history_terima"))
                Assert.Equal("", Jurnal())
            End Using
        End Using
    End Sub

    ''' <summary>History Pel. Sup.: "..." finds the payment through NorefPelunasan; 880 settled is
    ''' changed to 900, then deleted, with faktur_jual.transfer following and the invoice date kept.</summary>
    <Fact>
    Public Sub HistoryBayarChangesAndDeletesSupplierPayment()
        Mulai("SS202601-00001", "SJ-8", 1000D)
        ' Paid against delivery note SJ-8, whose supplier side is 900.
        Bayar(True, "PL" & Bulan & "-00001", "SJ-8", 900D, 880D, True)
        Using mdi As New MDI
            mdi.Show()
            mdi.HistoryPelunasanSup.PerformClick()
            Dim f = Global.Evnovel.My.MyProject.Forms.HistoryBayarFrm
            Using d As New Dialogs With {.OnDialog = Sub(w)
                                                          Dim n = CType(w, NorefPelunasan)
                                                          n.AcHistory.SelectItem(n.AcHistory.FindMatches("Delapan")(0))
                                                          n.TampilTagihanBtn.PerformClick()
                                                          n.InsertDataBtn.PerformClick()
                                                      End Sub}
                f.Button1.PerformClick()
            End Using
            Assert.Equal(880D, f.TotalBayar.DecimalValue)
            Assert.Equal(-20D, f.SelisihBayar.DecimalValue)
            Using d As New Dialogs With {.Answer = "Yes"}
                ' Changing 880 to 900 clears the 20 difference, and transfer follows to 900.
                f.DGTagih.Item("CPerubahan", 0).Value = "900"
                f.CmdSimpan.PerformClick()
                Assert.Equal("PL" & Bulan & "-00001 900.00 0.00 1 0.00 10", History("history_bayar"))
                Assert.Equal("1-11-001 0.00 900.00,2-10-001 900.00 0.00", Jurnal())
                Assert.Equal("900.00 1", TestDb.Scalar("select concat(transfer,' ',lunas_beli) from faktur_jual"))
                ' After the delete, transfer and lunas_beli go back to zero. The day column still
                ' reads 10, so tanggalfaktur was left as it was.
                f.HapusBtn.PerformClick()
                Assert.Equal("0 0.00 0.00 0 900.00 10", History("history_bayar"))
                Assert.Equal("", Jurnal())
                Assert.Equal("0.00 0", TestDb.Scalar("select concat(transfer,' ',lunas_beli) from faktur_jual"))
            End Using
        End Using
    End Sub

    ''' <summary>Kartu Piutang: two invoices, one partly paid: its rows and the totals.</summary>
    <Fact>
    Public Sub KartuPiutangShowsInvoicesPaymentsAndBalance()
        Mulai("SS202601-00001", "SJ-8", 1000D, "SS202601-00002", "SJ-9", 500D)
        ' 400 is paid on the first invoice without settling it.
        Bayar(False, "TP" & Bulan & "-00001", "SS202601-00001", 1000D, 400D, False)
        Using mdi As New MDI
            mdi.Show()
            mdi.KartuPiutangTools.PerformClick()
            Dim p = Global.Evnovel.My.MyProject.Forms.KartuPiutangCustomer
            p.CusCombo.SelectedItem = "Toko Delapan"
            Assert.Equal(2, p.dgPiutang.RowCount)
            ' Remainder on the first row: 1000 - 400 = 600.
            Assert.Equal(600D, CDec(p.dgPiutang.Item("Sisa", 0).Value))
            ' Sales 1000 + 500 = 1500, received 400, left 1500 - 400 = 1100.
            Assert.Equal({1500D, 400D, 1100D}, {p.TotalPenjualanTxt.DecimalValue, p.TotalPenerimaanTxt.DecimalValue, p.TotalSisaTxt.DecimalValue})
        End Using
    End Sub

    ''' <summary>Kartu Hutang: two delivery notes, one partly paid: its rows and the totals.</summary>
    <Fact>
    Public Sub KartuHutangShowsDeliveryNotesPaymentsAndBalance()
        Mulai("SS202601-00001", "SJ-8", 1000D, "SS202601-00002", "SJ-9", 500D)
        ' The supplier side is 900 and 450 (90% of each); 300 is paid on SJ-8, not settled.
        Bayar(True, "PL" & Bulan & "-00001", "SJ-8", 900D, 300D, False)
        Using mdi As New MDI
            mdi.Show()
            mdi.KhTool.PerformClick()
            Dim h = Global.Evnovel.My.MyProject.Forms.KartuHutang
            h.SupCombo.SelectedItem = "Sup Delapan"
            Assert.Equal(2, h.dgHutang.RowCount)
            ' 900 - 300 = 600 left on the first note.
            Assert.Equal(600D, CDec(h.dgHutang.Item("Sisa", 0).Value))
            ' Bought 900 + 450 = 1350, paid 300, left 1350 - 300 = 1050.
            Assert.Equal({1350D, 300D, 1050D}, {h.TotalPembelianTxt.DecimalValue, h.TotalPembayaranTxt.DecimalValue, h.TotalSisaTxt.DecimalValue})
        End Using
    End Sub
End Class
