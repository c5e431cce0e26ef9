Imports System.Reflection
Imports Syncfusion.XlsIO

''' <summary>
''' Drives the supplier, item, discount and price-list forms directly against the test database,
''' answering their dialogs through Dialogs and checking both the recorded captions and the rows
''' left in the tables.
''' </summary>
Public Class SupplierBarangTests
    ''' <summary>
    ''' Keeps the message loop running until the condition holds or the time runs out. It returns
    ''' silently on timeout, so the caller's next assertion is what fails. Forms that update from
    ''' timers or background work only progress while messages are pumped.
    ''' </summary>
    Private Shared Sub Pump(until As Func(Of Boolean), Optional seconds As Integer = 20)
        Dim stop_ = Now.AddSeconds(seconds)
        While Not until() AndAlso Now < stop_
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>Raises a grid event the way a mouse click on it does (OnClick / OnCellClick).</summary>
    Private Shared Sub Raise(grid As DataGridView, name As String, e As EventArgs)
        ' Protected On... methods are found by name and exact argument type, since DataGridView
        ' has no public way to raise these events. A mismatched name or type makes GetMethod
        ' return Nothing, and Invoke then throws.
        grid.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {e.GetType()}, Nothing).Invoke(grid, {e})
    End Sub

    ''' <summary>
    ''' Shared fixture: two suppliers with one item each, account rows only for the first supplier,
    ''' and three price rows so that BR1 has both a 2024 and a 2025 price.
    ''' </summary>
    Private Shared Sub TwoSuppliersWithItems()
        TestDb.Reset()
        TestDb.Exec("insert into supplier (idsupplier,supplier,contact,no_akun_pendapatan,no_akun_hpp,no_akun_persediaan) values
                     ('SP000001','Alfa Jaya','Budi','4-10-001','5-10-001','1-40-001'),('SP000002','Beta Niaga','Sari','4-10-002','5-10-002','1-40-002')")
        TestDb.Exec("insert into ak_akun (no_akun,akun,kategori,pos,laporan,jenisakun) values
                     ('4-10-001','Pendapatan Alfa','PENDAPATAN','D','NERACA','K'),('5-10-001','HPP Alfa','HPP','D','NERACA','D'),
                     ('1-40-001','Persediaan Alfa','AKTIVA LANCAR','D','NERACA','D')")
        TestDb.Exec("insert into masterbrg (kodebrg,namabrg,satuan,isikemasan,diskon,idsupplier) values
                     ('BR1','Sabun','Dos',12,'10','SP000001'),('BR2','Sikat','Pcs',6,'','SP000002')")
        TestDb.Exec("insert into masterbrg_pricelist (kodebrg,tahun,hargajual) values ('BR1','2024',1000),('BR1','2025',1200),('BR2','2025',2000)")
    End Sub

    ''' <summary>Supplier: an empty name is refused; a new one gets SP000001 and the three accounts SetAkun proposes.</summary>
    <Fact>
    Public Sub SupplierNewSavedWithProposedAccounts()
        ' An empty database is what makes the new supplier get SP000001 and the first number of
        ' each account series.
        TestDb.Reset()
        Dim f As New SupplierFrm
        Try
            f.Show()
            Using d As New Dialogs With {.Answer = "Yes"}
                ' With the name still empty, this click raises only the refusal dialog, which is
                ' why Seen starts with it and not with a confirmation.
                f.SimpanBtn.PerformClick()
                f.Supplier.Text = "Sumber Rejeki"
                f.NamaAkun.Text = "Pendapatan Sumber Rejeki"
                f.SimpanBtn.PerformClick()
                f.SimpanBtn.PerformClick()
                ' Seen records every caption from all three clicks in order, so an extra or
                ' missing dialog on any click changes this array.
                Assert.Equal({"Supplier Diisi", "Konfirmasi", "Konfirmasi", "Supplier Diisi"}, d.Seen)
            End Using
            Assert.Equal("Sumber Rejeki", TestDb.Scalar("select supplier from supplier where idsupplier='SP000001'
                          and no_akun_pendapatan='4-10-001' and no_akun_hpp='5-10-001' and no_akun_persediaan='1-40-001'"))
            Assert.Equal("Pendapatan Sumber Rejeki|PENDAPATAN", TestDb.Scalar("select concat(akun,'|',kategori) from ak_akun where no_akun='4-10-001'"))
            ' The HPP and inventory accounts must exist as well, although only the revenue account
            ' name was typed.
            Assert.Equal(2L, TestDb.Scalar("select count(*) from ak_akun where no_akun in ('5-10-001','1-40-001')"))
            Assert.Equal("SP000001", f.DGSupplier(0, 0).Value)
        Finally
            f.Dispose()
        End Try
    End Sub

    ''' <summary>Supplier: a row clicked in the list is changed (accounts renamed), then deleted with its items and accounts.</summary>
    <Fact>
    Public Sub SupplierChangedThenDeletedWithItemsAndAccounts()
        TwoSuppliersWithItems()
        Dim f As New SupplierFrm
        Try
            f.Show()
            ' Setting CurrentCell alone doesn't run the form's click handler, so OnClick is raised
            ' next to load the row's details, as a mouse click would.
            f.DGSupplier.CurrentCell = f.DGSupplier(0, 0)
            Raise(f.DGSupplier, "OnClick", EventArgs.Empty)
            ' This name comes from the ak_akun row matching the supplier's no_akun_hpp, so the
            ' supplier's accounts were loaded with it.
            Assert.Equal("HPP Alfa", f.AkunHPP.Text)
            f.Supplier.Text = "Alfa Jaya Abadi"
            f.AkunHPP.Text = "HPP Alfa Abadi"
            Using d As New Dialogs With {.Answer = "Yes"}
                f.SimpanBtn.PerformClick()
                Assert.Equal("Alfa Jaya Abadi", TestDb.Scalar("select supplier from supplier where idsupplier='SP000001'"))
                Assert.Equal("HPP Alfa Abadi", TestDb.Scalar("select akun from ak_akun where no_akun='5-10-001'"))
                ' Delete runs inside the same Dialogs scope, so Seen holds the save's confirmation
                ' followed by the delete's captions.
                f.HapusBtn.PerformClick()
                Assert.Equal({"Konfirmasi", "Konfirmasi", "Hapus Supplier", "Data Terhapus"}, d.Seen)
            End Using
            Assert.Equal(0L, TestDb.Scalar("select count(*) from supplier where idsupplier='SP000001'"))
            ' Only BR2 remains: deleting the first supplier also removed its item BR1.
            Assert.Equal("BR2", TestDb.Scalar("select group_concat(kodebrg) from masterbrg"))
            Assert.Equal(0L, TestDb.Scalar("select count(*) from ak_akun where no_akun in ('4-10-001','5-10-001','1-40-001')"))
        Finally
            f.Dispose()
        End Try
    End Sub

    ''' <summary>Supplier: the item grid (BarangPL_copy), its discount column written back, the filter box, and Impor Data Barang.</summary>
    <Fact>
    Public Sub SupplierItemGridDiscountFilterAndImporButton()
        TwoSuppliersWithItems()
        Dim f As New SupplierFrm
        Try
            f.Show()
            f.DGSupplier.CurrentCell = f.DGSupplier(0, 0)
            Raise(f.DGSupplier, "OnClick", EventArgs.Empty)
            ' Only the clicked supplier's items are listed, so there is one row although masterbrg
            ' holds two.
            Assert.Equal(1, f.DGBarang.Rows.Count)
            ' Cells are compared as text; the row shows the 2025 price of 1200.00, not 2024's
            ' 1000.
            Assert.Equal({"BR1", "Sabun", "Dos", "12.00", "10", "0.00", "2025", "1200.00", "SP000001"},
                         f.DGBarang.Rows(0).Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.Value.ToString())).ToArray())
            ' Editing the discount cell writes straight to masterbrg with no save click, and the
            ' free-text value is stored exactly as typed.
            f.DGBarang(4, 0).Value = "10 5"
            Assert.Equal("10 5", TestDb.Scalar("select diskon from masterbrg where kodebrg='BR1'"))

            f.FilterTxt.Text = "Sari"
            ' The filter result appears only once the status label changes, so Pump waits for that
            ' caption; the text matches the second supplier through its contact field.
            Pump(Function() f.display.Text = "Menampilkan Hasil Filter")
            Assert.Equal({"SP000002"}, f.DGSupplier.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value).ToArray())

            ' The import window is closed instead of answered, so the test only checks that the
            ' button opens it.
            Using d As New Dialogs With {.OnDialog = Sub(dlg) dlg.Close()}
                f.ButtonAdv1.PerformClick()
                Assert.Equal({"Impor PriceList"}, d.Seen)
            End Using
        Finally
            f.Dispose()
        End Try
    End Sub

    ''' <summary>Data Barang from the ribbon: empty name and a taken code refused; add, filter, edit (rename), delete.</summary>
    <Fact>
    Public Sub DataBarangAddEditDelete()
        TwoSuppliersWithItems()
        Dim mdi As New MDI
        Try
            mdi.Show()
            mdi.DataBarangTools.PerformClick()
            ' The ribbon button opens the default instance, so the test reads that instance from
            ' My.Forms rather than creating a new form.
            Dim f = Global.Evnovel.My.MyProject.Forms.DataBarangForm
            Assert.Equal(2, f.DGBarang.Rows.Count)
            Using d As New Dialogs With {.Answer = "Yes"}
                f.TambahBtn.PerformClick()
                f.kodeBrg.Text = "BR3"
                ' A code without a name is refused here, which is the first caption in Seen.
                f.SimpanBtn.PerformClick()
                f.namaBrg.Text = "Sampo"
                f.Satuan.Text = "Dos"
                f.isiKemasan.IntegerValue = 24
                f.Diskon.Text = "5"
                f.SupplierCmb.SelectedValue = "SP000002"
                f.SimpanBtn.PerformClick()
                Assert.Equal("Sampo|Dos|24.00|5|SP000002", TestDb.Scalar("select concat_ws('|',namabrg,satuan,isikemasan,diskon,idsupplier) from masterbrg where kodebrg='BR3'"))

                f.TambahBtn.PerformClick()
                f.kodeBrg.Text = "BR1"
                f.namaBrg.Text = "Lain"
                ' Reusing the existing code BR1 is refused, and BR1 keeps its old name.
                f.SimpanBtn.PerformClick()
                Assert.Equal("Sabun", TestDb.Scalar("select namabrg from masterbrg where kodebrg='BR1'"))

                f.FilterTxt.Text = "samp"
                ' Lowercase text still finds the capitalised name, so the filter ignores case.
                Assert.Equal(1, f.DGBarang.Rows.Count)
                Raise(f.DGBarang, "OnCellClick", New DataGridViewCellEventArgs(1, 0))
                Assert.Equal("Sampo", f.namaBrg.Text)
                f.kodeBrg.Text = "BR3A"
                f.namaBrg.Text = "Sampo Bayi"
                f.SimpanBtn.PerformClick()
                ' Changing the code of a loaded item renames that row in place: the query finds
                ' BR3A and no remaining BR3.
                Assert.Equal("BR3A", TestDb.Scalar("select group_concat(kodebrg) from masterbrg where namabrg='Sampo Bayi' or kodebrg='BR3'"))

                f.HapusBtn.PerformClick()
                Assert.Equal({"Data Barang Diisi", "Konfirmasi", "Konfirmasi", "Kode Barang", "Konfirmasi", "Konfirmasi", "Hapus Barang"}, d.Seen)
            End Using
            ' Only the edited item was deleted; both fixture items survive.
            Assert.Equal("BR1,BR2", TestDb.Scalar("select group_concat(kodebrg order by kodebrg) from masterbrg"))
        Finally
            mdi.Dispose()
        End Try
    End Sub

    ''' <summary>Data Barang opens FormInsertDiskonCustomer for the chosen item: every customer listed, an edited discount saved.</summary>
    <Fact>
    Public Sub DataBarangCustomerDiscountsSaved()
        TwoSuppliersWithItems()
        TestDb.Exec("insert into customer (idcustomer,namatoko) values ('CS000001','Toko Alam'),('CS000002','Toko Bumi')")
        ' Only the first customer has a discount row for BR2, yet the discount grid is expected to
        ' list both customers.
        TestDb.Exec("insert into customer_diskon (idcustomer,kodebrg,diskon,harga) values ('CS000001','BR2','',2500)")
        Dim f As New DataBarangForm
        Try
            f.Show()
            ' Row 1 is BR2, since the grid lists BR1 then BR2.
            Raise(f.DGBarang, "OnCellClick", New DataGridViewCellEventArgs(0, 1))
            f.DiskonBtn.PerformClick()
            ' DiskonBtn creates the discount form itself, so it is looked up among the open forms.
            Dim di = Application.OpenForms.OfType(Of FormInsertDiskonCustomer).Single()
            Assert.Equal("Diskon Customer Barang BR2", di.Text)
            ' The grid's blank new-entry row is left out of the count.
            Assert.Equal(2, di.DataGridView1.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
            di.DataGridView1("diskon", 1).Value = "7.5"
            Using d As New Dialogs With {.Answer = "OK"}
                di.Button1.PerformClick()
                Assert.Equal({"Info"}, d.Seen)
            End Using
            Assert.True(di.IsDisposed)
            ' The first customer keeps its empty discount and 2500 price, while the second gains a
            ' row with 7.5 and a zero price, so saving also inserts missing rows.
            Assert.Equal("CS000001::2500.00|CS000002:7.5:0.00", TestDb.Scalar("select group_concat(idcustomer,':',diskon,':',harga order by idcustomer separator '|') from customer_diskon where kodebrg='BR2'"))
        Finally
            f.Dispose()
        End Try
    End Sub

    ''' <summary>Hapus Price List deletes the rows of the year chosen in its list, and only those.</summary>
    <Fact>
    Public Sub HapusPriceListDeletesChosenYear()
        TwoSuppliersWithItems()
        Dim f As New HapusPriceList
        Try
            f.Show()
            ' The row index is looked up so the test doesn't depend on the order of the year list.
            Dim rowOf2025 = f.DataGridView1.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(0).Value = "2025").Index
            f.DataGridView1.CurrentCell = f.DataGridView1(0, rowOf2025)
            Using d As New Dialogs With {.Answer = "Yes"}
                f.ButtonAdv1.PerformClick()
                Assert.Equal({"Konfirmasi", "Berhasil Hapus"}, d.Seen)
            End Using
            ' BR1's and BR2's 2025 rows are both gone, and only BR1's 2024 row remains.
            Assert.Equal("BR1:2024", TestDb.Scalar("select group_concat(kodebrg,':',tahun) from masterbrg_pricelist"))
            Assert.Equal(1, f.DataGridView1.Rows.Count)
        Finally
            f.Dispose()
        End Try
    End Sub

    ''' <summary>Impor Price List reads an .xls outside the current folder: items into masterbrg, one price per year column.</summary>
    <Fact>
    Public Sub ImporPriceListReadsXls()
        TestDb.Reset()
        TestDb.Exec("insert into supplier (idsupplier,supplier) values ('SP000001','Alfa Jaya')")
        ' A fresh folder under the temp directory puts the file outside the current folder.
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "evnovel5-" & Guid.NewGuid().ToString("N"), "pricelist.xls")
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(file))
        Using engine As New ExcelEngine
            engine.Excel.DefaultVersion = ExcelVersion.Excel97to2003
            Dim book = engine.Excel.Workbooks.Create(1)
            ' The last two header cells are year columns, and each one becomes a separate price
            ' row for its item.
            Dim cells = {"No,Kode,Nama,Satuan,Isi,Diskon,2024,2025", "1,BR1,Sabun,Dos,12,10 5,1000,1100", "2,BR2,Sikat,Pcs,6,,2000,2200"}
            For r = 0 To 2
                Dim values = cells(r).Split(","c)
                For c = 0 To 7
                    ' Empty values are skipped, so BR2's discount cell stays truly blank.
                    If values(c) <> "" Then book.Worksheets(0).Range(r + 1, c + 1).Value = values(c)
                Next
            Next
            book.SaveAs(file)
        End Using
        Dim f As New ImporPL
        Try
            f.Show()
            Using d As New Dialogs With {.OnDialog = Sub(dlg)
                                                         If dlg.Text = "Pilih File Excel" Then
                                                             ' The file dialog is answered by typing the path
                                                             ' into its editable combo box and clicking Open; any
                                                             ' other dialog gets Yes if it has one, otherwise it
                                                             ' is closed.
                                                             dlg.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
                                                             dlg.Controls.OfType(Of Button).First(Function(b) b.Text = "Open").PerformClick()
                                                         Else
                                                             Dim yes = dlg.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.Text.Replace("&", "") = "Yes")
                                                             If yes IsNot Nothing Then yes.PerformClick() Else dlg.Close()
                                                         End If
                                                     End Sub}
                f.xlsBtn.PerformClick()
                ' The import finishes only while messages are pumped, so this waits up to 40
                ' seconds for the completion caption.
                Pump(Function() d.Seen.Contains("Data Selesai"), 40)
                Assert.Equal({"Pilih File Excel", "Konfirmasi", "Data Selesai"}, d.Seen)
            End Using
            ' harga_beli takes the first year column's value (1000 for 2024), and idsupplier is
            ' the only supplier in the table.
            Assert.Equal("Sabun|Dos|12.00|10 5|1000.00|SP000001", TestDb.Scalar("select concat_ws('|',namabrg,satuan,isikemasan,diskon,harga_beli,idsupplier) from masterbrg where kodebrg='BR1'"))
            Assert.Equal("BR1:2024:1000.00|BR1:2025:1100.00|BR2:2024:2000.00|BR2:2025:2200.00",
                         TestDb.Scalar("select group_concat(kodebrg,':',tahun,':',hargajual order by kodebrg,tahun separator '|') from masterbrg_pricelist"))
        Finally
            f.Dispose()
        End Try
    End Sub
End Class
