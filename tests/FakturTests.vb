''' <summary>Invoices: create (Faktur), edit (Edit Faktur) and print (Cet. Faktur), each opened from the ribbon.</summary>
Public Class FakturTests
    ''' <summary>
    ''' NoFakturUji is the same string as the order_sup number that SiapkanOrder inserts, and serves
    ''' as the seeded invoice number.
    ''' </summary>
    Private Const NoOrder = "CS209901-00701", NoFakturUji = "SS209901-00701"

    ''' <summary>An order of CS000701 from SP000701 in status ORDER SUPPLIER: BRG-A 5 dos of 12 at 1000, discounts 10 (customer) and 20 (supplier); BRG-B 2 dos of 6 at 500.</summary>
    Private Shared Sub SiapkanOrder()
        TestDb.Reset()
        ' These three supplier accounts are the ones EditFakturTanpaDiskonJurnalSeimbang seeds as
        ' Faktur's journal lines.
        TestDb.Exec("insert into supplier (idsupplier,supplier,no_akun_pendapatan,no_akun_persediaan,no_akun_hpp,jatuhtempo) values ('SP000701','Supplier Uji','4-10-001','1-40-001','5-10-001',30)")
        TestDb.Exec("insert into customer (idcustomer,namatoko,contact,alamat,telp,jatuhtempo) values ('CS000701','Toko Uji','Budi','Jl. Uji 1','0812',14)")
        TestDb.Exec("insert into order_customer (no_order,tgl_order,idsupplier,supplier,idcustomer,namatoko,contact,alamat,telp,total_order,tgl_jatuhtempo,status_order,term)
                     values (@p0,curdate(),'SP000701','Supplier Uji','CS000701','Toko Uji','Budi','Jl. Uji 1','0812',60000,curdate()+interval 14 day,'ORDER SUPPLIER',14)", NoOrder)
        ' harga_stdiskon 900 is 1000 less the customer's 10; BRG-A is 5 × 12 × 900 = 54000 and
        ' BRG-B 2 × 6 × 500 = 6000, together total_order 60000.
        TestDb.Exec("insert into order_customer_dtl (no_order,kodebrg,namabrg,qtyorder,qtysisa,isiperdos,harga,diskon_customer,harga_stdiskon)
                     values (@p0,'BRG-A','Barang A',5,5,12,1000,'10',900),(@p0,'BRG-B','Barang B',2,2,6,500,'',500)", NoOrder)
        TestDb.Exec("insert into order_sup (no_ordersup,no_order,idsupplier,status_order) values ('SS209901-00701',@p0,'SP000701','ORDER SUPPLIER')", NoOrder)
        ' The supplier's 20 on BRG-A puts its cost at 800 a piece, so 4 dos cost 4 × 12 × 800 =
        ' 38400.
        TestDb.Exec("insert into order_sup_dtl (no_ordersup,kodebrg,qtyorder,qtysisa,diskon) values ('SS209901-00701','BRG-A',5,5,'20'),('SS209901-00701','BRG-B',2,2,'')")
    End Sub

    ''' <summary>The order with an invoice for 4 dos of BRG-A, as Faktur writes it (one journal line and the receivable kept).</summary>
    Private Shared Sub SiapkanFaktur()
        SiapkanOrder()
        ' 43200 is 4 × 12 × 900 for the customer and 38400 is 4 × 12 × 800 for the supplier; the
        ' delivery note SJ-T7-1 keys the supplier side.
        TestDb.Exec("insert into faktur_jual (no_faktur,no_suratjalan,no_order,tgl_order,idcustomer,namatoko,contact,alamat,telp,total_order,tgl_jatuhtempo,term,idsupplier,supplier,total_beli)
                     values (@p1,'SJ-T7-1',@p0,curdate(),'CS000701','Toko Uji','Budi','Jl. Uji 1','0812',43200,curdate()+interval 14 day,14,'SP000701','Supplier Uji',38400)", NoOrder, NoFakturUji)
        TestDb.Exec("insert into faktur_jual_dtl (no_faktur,kodebrg,namabrg,qtyorder,qtyterima,harga,diskon_customer,harga_stdiskon,diskonrp,subtotal,satuan,isiperdos,subtotalsup,dno_order)
                     values (@p1,'BRG-A','Barang A',5,4,1000,'10',900,'20',43200,'Dos',12,38400,@p0)", NoOrder, NoFakturUji)
        ' BRG-A is marked 4 sent and 1 remaining on the customer order, matching the invoiced 4 of
        ' 5.
        TestDb.Exec("update order_customer_dtl set qtykirim=4,qtysisa=1 where kodebrg='BRG-A'")
        ' EditFakturTambahItemUbahQty later expects this same 2-10-001 credit on SJ-T7-1 to carry
        ' the rewritten supplier total.
        TestDb.Exec("insert into ak_bukujurnal (no,tanggal,noreferensi,no_akun,kredit) values (1,curdate(),'SJ-T7-1','2-10-001',38400)")
        TestDb.Exec("insert into history_terima (nofaktur,sisa,totalorder) values (@p0,43200,43200)", NoFakturUji)
    End Sub

    ''' <summary>Edit Faktur from the ribbon, through DataFakturFrm, with the invoice open.</summary>
    Private Shared Function BukaEditFaktur(mdi As MDI) As EditFaktur
        ' DataFakturFrm and EditFaktur are reached through My.Forms default instances, so the form
        ' clicked open by Buka is read back through the same property.
        mdi.EdFT.PerformClick()
        Dim df = Global.Evnovel.My.MyProject.Forms.DataFakturFrm
        df.CariTxt.Text = NoFakturUji
        df.TampilBtn.PerformClick()
        ' The search by invoice number leaves one row; it is made current before Buka so the form
        ' knows which invoice to open.
        df.DGFaktur.CurrentCell = df.DGFaktur(0, 0)
        df.BukaBtn.PerformClick()
        Return Global.Evnovel.My.MyProject.Forms.EditFaktur
    End Function

    Private Shared Sub Jawab(f As Form)
        ' Strips the '&' mnemonic marker; a form without OK or Yes is closed so no modal form
        ' waits forever.
        Dim b = f.Controls.OfType(Of Button).FirstOrDefault(Function(x) x.Text.Replace("&", "") = "OK" OrElse x.Text.Replace("&", "") = "Yes")
        If b IsNot Nothing Then b.PerformClick() Else f.Close()
    End Sub

    ''' <summary>Order picks the order, Load Item its lines; a quantity above what is due is refused, a smaller one reprices; Simpan writes invoice, order balances, six journal lines and both history rows.</summary>
    <Fact>
    Public Sub FakturDariOrder()
        SiapkanOrder()
        Dim mdi As New MDI
        Try
            mdi.Show()
            mdi.BarangTerkirimTools.PerformClick()
            Dim fj = Global.Evnovel.My.MyProject.Forms.FakturPenjualanFrm
            Using d As New Dialogs With {.OnDialog =
                Sub(f)
                    ' CariOrder is answered by searching the customer, taking the first order and
                    ' raising the grid's protected OnDoubleClick through reflection, as a mouse
                    ' double click would.
                    If TypeOf f Is CariOrder Then
                        Dim c = DirectCast(f, CariOrder)
                        c.CariCustomer.Text = "CS000701"
                        c.TampilBtn.PerformClick()
                        c.DgOrder.CurrentCell = c.DgOrder(0, 0)
                        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c.DgOrder, {EventArgs.Empty})
                    ElseIf TypeOf f Is CariItemFaktur Then
                        DirectCast(f, CariItemFaktur).PilihBtn.PerformClick()
                    Else
                        ' Every other dialog, such as the 'Cek Input' warning and save
                        ' confirmations, gets OK or Yes.
                        Jawab(f)
                    End If
                End Sub}
                fj.LoadOrderBtn.PerformClick()
                fj.ButtonAdv2.PerformClick()
                Assert.Equal(NoOrder, fj.NoOrder.Text)
                Assert.Equal({"BRG-A", "BRG-B"}, fj.DGOrder.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToArray())
                ' 60000 is the whole order: 54000 for BRG-A plus 6000 for BRG-B.
                Assert.Equal(60000D, fj.TotalCustomer.DecimalValue)
                ' 9 exceeds the 5 dos due, so the warning appears, the cell returns to 5 and the
                ' total stays 60000.
                fj.DGOrder("CInputQty", 0).Value = "9"
                Assert.Contains("Cek Input", d.Seen)
                Assert.Equal(5D, CDec(fj.DGOrder("CInputQty", 0).Value))
                Assert.Equal(60000D, fj.TotalCustomer.DecimalValue)
                ' 4 is accepted; the current cell is then put on BRG-B's row before ButtonAdv1,
                ' and the total 43200 = 4 × 12 × 900 shows BRG-B no longer counts.
                fj.DGOrder("CInputQty", 0).Value = "4"
                fj.DGOrder.CurrentCell = fj.DGOrder(0, 1)
                fj.ButtonAdv1.PerformClick()
                Assert.Equal(43200D, fj.TotalCustomer.DecimalValue)
                fj.no_suratjalan.Text = "SJ-T7-1"
                fj.SimpanBtn.PerformClick()
                Assert.Contains("Faktur Tersimpan", d.Seen)
            End Using
            ' The invoice number is made by the form, so it is read back after saving for the
            ' queries below.
            Dim NoFaktur = fj.NoFaktur.Text
            Assert.Equal("43200.00/38400.00/SJ-T7-1", TestDb.Scalar("select concat(total_order,'/',total_beli,'/',no_suratjalan) from faktur_jual where no_faktur=@p0 and no_order=@p1", NoFaktur, NoOrder))
            Assert.Equal("BRG-A/4.000/43200.00/38400.00", TestDb.Scalar("select group_concat(concat(kodebrg,'/',qtyterima,'/',subtotal,'/',subtotalsup)) from faktur_jual_dtl where no_faktur=@p0", NoFaktur))
            ' Customer and supplier order lines both drop from 5 to 1 remaining; with 1 still due
            ' the status stays ORDER SUPPLIER.
            Assert.Equal("4.000/1.000/1.000", TestDb.Scalar("select concat(a.qtykirim,'/',a.qtysisa,'/',b.qtysisa) from order_customer_dtl a, order_sup_dtl b where a.kodebrg='BRG-A' and b.kodebrg='BRG-A'"))
            Assert.Equal("ORDER SUPPLIER", TestDb.Scalar("select status_order from order_customer where no_order=@p0", NoOrder))
            ' Three lines on the delivery note and three on the invoice: debits 38400 + 38400 +
            ' 43200 = 120000, credits the same.
            Assert.Equal("6/120000.00/120000.00", TestDb.Scalar("select concat(count(*),'/',sum(debit),'/',sum(kredit)) from ak_bukujurnal where noreferensi in (@p0,'SJ-T7-1')", NoFaktur))
            ' history_terima is keyed by invoice with the customer total, history_bayar by
            ' delivery note with the supplier total.
            Assert.Equal(43200D, CDec(TestDb.Scalar("select sisa from history_terima where nofaktur=@p0", NoFaktur)))
            Assert.Equal(38400D, CDec(TestDb.Scalar("select sisa from history_bayar where nofaktur='SJ-T7-1'")))
        Finally
            mdi.Dispose()
        End Try
    End Sub

    ''' <summary>Edit Faktur opens the invoice, Load Brg adds the order's other line, a quantity is raised; Simpan rewrites lines, balances, status, journal and history.</summary>
    <Fact>
    Public Sub EditFakturTambahItemUbahQty()
        SiapkanFaktur()
        Dim mdi As New MDI
        Try
            mdi.Show()
            Dim ef = BukaEditFaktur(mdi)
            ' The form must have finished loading before any cell is edited.
            Assert.False(ef.IsLoading)
            Assert.Equal("SJ-T7-1", ef.no_suratjalan.Text)
            Assert.Equal(NoOrder, ef.DGOrder("dno_order", 0).Value)
            Assert.Equal(43200D, ef.TotalCustomer.DecimalValue)
            Using d As New Dialogs With {.OnDialog =
                Sub(f)
                    If TypeOf f Is CariItemEditFaktur Then
                        Dim c = DirectCast(f, CariItemEditFaktur)
                        ' Row 1 of the item list is chosen as BRG-B, the order line not yet on the
                        ' invoice.
                        c.DGItem.ClearSelection()
                        c.DGItem.Rows(1).Selected = True
                        c.PilihBtn.PerformClick()
                    Else
                        Jawab(f)
                    End If
                End Sub}
                ef.LoadBrgBtn.PerformClick()
                ' Two edits in a row: the remainder follows the last input (4 received, 1 left: 3 then 5 leaves 0).
                ef.DGOrder("CInputQty", 0).Value = "3"
                ef.DGOrder("CInputQty", 0).Value = "5"
                ' BRG-A 5 × 12 × 900 = 54000 plus BRG-B 6000 gives 60000.
                Assert.Equal(60000D, ef.TotalCustomer.DecimalValue)
                ef.SimpanBtn.PerformClick()
                Assert.Contains("Faktur Tersimpan", d.Seen)
            End Using
            Assert.Equal("BRG-A/5.000/54000.00,BRG-B/2.000/6000.00", TestDb.Scalar("select group_concat(concat(kodebrg,'/',qtyterima,'/',subtotal) order by kodebrg) from faktur_jual_dtl where no_faktur=@p0", NoFakturUji))
            Assert.Equal("5.000/0.000,2.000/0.000", TestDb.Scalar("select group_concat(concat(qtykirim,'/',qtysisa) order by kodebrg) from order_customer_dtl"))
            ' Nothing remains due on either line, so both order_customer and order_sup become
            ' SUDAH TERIMA.
            Assert.Equal("SUDAH TERIMA/SUDAH TERIMA", TestDb.Scalar("select concat(a.status_order,'/',b.status_order) from order_customer a, order_sup b"))
            ' total_beli 54000 is BRG-A 5 × 12 × 800 = 48000 plus BRG-B's 6000, which has no
            ' supplier discount.
            Assert.Equal("60000.00/54000.00", TestDb.Scalar("select concat(total_order,'/',total_beli) from faktur_jual where no_faktur=@p0", NoFakturUji))
            ' The seeded 2-10-001 credit on SJ-T7-1 must now read 54000 instead of 38400.
            Assert.Equal(54000D, CDec(TestDb.Scalar("select kredit from ak_bukujurnal where noreferensi='SJ-T7-1' and no_akun='2-10-001'")))
            Assert.Equal(60000D, CDec(TestDb.Scalar("select sisa from history_terima where nofaktur=@p0", NoFakturUji)))
            ' Opened and saved again unchanged, the supplier side keeps its total.
            ef = BukaEditFaktur(mdi)
            ' Reloading must show the stored 54000 on the supplier side, and an unchanged save
            ' must keep it in faktur_jual and the journal.
            Assert.Equal(54000D, ef.TotalHargaSup.DecimalValue)
            Using d As New Dialogs With {.OnDialog = AddressOf Jawab}
                ef.SimpanBtn.PerformClick()
            End Using
            Assert.Equal("54000.00/54000.00", TestDb.Scalar("select concat(a.total_beli,'/',b.kredit) from faktur_jual a, ak_bukujurnal b where b.noreferensi='SJ-T7-1' and b.no_akun='2-10-001'"))
        Finally
            mdi.Dispose()
        End Try
    End Sub

    ''' <summary>An invoice without discounts, its line from a second order, lowered in Edit Faktur: the receivable 1-30-001 follows the new amount, the journal stays balanced, and a second save keeps the invoice's own order.</summary>
    <Fact>
    Public Sub EditFakturTanpaDiskonJurnalSeimbang()
        SiapkanOrder()
        ' A 6000 invoice (2 × 6 × 500, no discount on either side) whose only line points through
        ' dno_order to a second order, CS209901-00702.
        TestDb.Exec("insert into faktur_jual (no_faktur,no_suratjalan,no_order,tgl_order,idcustomer,namatoko,contact,alamat,telp,total_order,tgl_jatuhtempo,term,idsupplier,supplier,total_beli)
                     values (@p1,'SJ-T7-2',@p0,curdate(),'CS000701','Toko Uji','Budi','Jl. Uji 1','0812',6000,curdate()+interval 14 day,14,'SP000701','Supplier Uji',6000)", NoOrder, NoFakturUji)
        TestDb.Exec("insert into faktur_jual_dtl (no_faktur,kodebrg,namabrg,qtyorder,qtyterima,harga,diskon_customer,harga_stdiskon,diskonrp,subtotal,satuan,isiperdos,subtotalsup,dno_order)
                     values (@p1,'BRG-B','Barang B',2,2,500,'',500,'',6000,'Dos',6,6000,'CS209901-00702')", NoOrder, NoFakturUji)
        TestDb.Exec("update order_customer_dtl set qtykirim=2,qtysisa=0 where kodebrg='BRG-B'")
        ' The second order exists only as this order_sup row.
        TestDb.Exec("insert into order_sup (no_ordersup,no_order,idsupplier,status_order) values ('SS209901-00702','CS209901-00702','SP000701','ORDER SUPPLIER')")
        ' The six lines Faktur posts: purchase on the delivery note, sale on the invoice.
        Dim jurnal = "insert into ak_bukujurnal (no,tanggal,noreferensi,no_akun,debit,kredit) values (1,curdate(),@p0,@p1,@p2,@p3)"
        ' Before the edit, debits and credits each total 18000.
        TestDb.Exec(jurnal, "SJ-T7-2", "1-40-001", 6000, 0)
        TestDb.Exec(jurnal, "SJ-T7-2", "2-10-001", 0, 6000)
        TestDb.Exec(jurnal, "SJ-T7-2", "5-10-001", 6000, 0)
        TestDb.Exec(jurnal, NoFakturUji, "1-40-001", 0, 6000)
        TestDb.Exec(jurnal, NoFakturUji, "1-30-001", 6000, 0)
        TestDb.Exec(jurnal, NoFakturUji, "4-10-001", 0, 6000)
        Dim mdi As New MDI
        Try
            mdi.Show()
            Dim ef = BukaEditFaktur(mdi)
            Using d As New Dialogs With {.OnDialog = AddressOf Jawab}
                ' 1 dos gives 1 × 6 × 500 = 3000; with each of the six lines at 3000, debits and
                ' credits each sum to 9000.
                ef.DGOrder("CInputQty", 0).Value = "1"
                Assert.Equal(3000D, ef.TotalCustomer.DecimalValue)
                ef.SimpanBtn.PerformClick()
                Assert.Contains("Faktur Tersimpan", d.Seen)
                ' A second save right after the first must keep the invoice's own no_order instead
                ' of the line's dno_order, checked on the form and in faktur_jual.
                ef.SimpanBtn.PerformClick()
            End Using
            Assert.Equal(NoOrder, ef.NoOrderEdit.Text)
            Assert.Equal(NoOrder, TestDb.Scalar("select no_order from faktur_jual where no_faktur=@p0", NoFakturUji))
            Assert.Equal(3000D, CDec(TestDb.Scalar("select debit from ak_bukujurnal where noreferensi=@p0 and no_akun='1-30-001'", NoFakturUji)))
            Assert.Equal("9000.00/9000.00", TestDb.Scalar("select concat(sum(debit),'/',sum(kredit)) from ak_bukujurnal"))
        Finally
            mdi.Dispose()
        End Try
    End Sub

    ''' <summary>Cet. Faktur: the chosen invoice's lines appear in the preview under DataSet1.</summary>
    <Fact>
    Public Sub CetakFakturTampilkanBaris()
        SiapkanFaktur()
        Dim mdi As New MDI
        Try
            mdi.Show()
            ' FakturTS opens CetakFaktur; searching the invoice number leaves the seeded invoice
            ' as row 0.
            mdi.FakturTS.PerformClick()
            Dim cf = Global.Evnovel.My.MyProject.Forms.CetakFaktur
            cf.CariTxt.Text = NoFakturUji
            cf.TampilBtn.PerformClick()
            cf.DGFaktur.CurrentCell = cf.DGFaktur(0, 0)
            Dim tampil As New List(Of String)
            Using d As New Dialogs With {.OnDialog =
                Sub(f)
                    ' The preview is read from the viewer's first child control: the texts of its
                    ' labels, then each row of its single grid joined with '|'.
                    Dim page = DirectCast(f, TampilOrder).ReportViewer1.Controls(0)
                    tampil.AddRange(page.Controls.OfType(Of Label).Select(Function(l) l.Text))
                    For Each r As DataGridViewRow In page.Controls.OfType(Of DataGridView).Single().Rows
                        tampil.Add(String.Join("|", r.Cells("no_order").Value, r.Cells("kodebrg").Value, r.Cells("Qty1").Value, r.Cells("Qty2").Value, r.Cells("subtotal").Value))
                    Next
                    ' The preview is closed here so Buka's click can finish.
                    f.Close()
                End Sub}
                cf.BukaBtn.PerformClick()
                ' 'Nota Faktur' must be the only dialog seen.
                Assert.Equal({"Nota Faktur"}, d.Seen)
            End Using
            ' Qty2 48 is 4 dos × 12 per dos, and the no_order column carries the invoice number.
            Assert.Equal({"Faktur", "DataSet1 (1 rows)", NoFakturUji & "|BRG-A|4|48|43200.00"}, tampil)
        Finally
            mdi.Dispose()
        End Try
    End Sub
End Class
