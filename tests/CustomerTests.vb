Imports NPOI.XSSF.UserModel

Public Class CustomerTests
    ''' <summary>Two customers, two items and the first customer's discounts, entered as the other forms would.</summary>
    Private Shared Function Open() As CustomerFrm
        ' Reset comes first so each test sees only the rows inserted here; CS000002 is the highest
        ' id, so the next new customer is expected to be CS000003.
        TestDb.Reset()
        TestDb.Exec("insert into customer (idcustomer,namatoko,contact,jatuhtempo) values ('CS000001','Toko Sumber Rejeki','Budi',30),('CS000002','Toko Maju','Sari',14)")
        TestDb.Exec("insert into masterbrg (kodebrg,namabrg) values ('BR-01','Sabun Cair'),('BR-02','Pasta Gigi')")
        ' Only CS000001 gets discount rows: BR-01 carries '10 5' with '2' in SP000001 and price
        ' 12500, BR-02 carries '7' and price 8000; CS000002 has none.
        TestDb.Exec("insert into customer_diskon (idcustomer,kodebrg,diskon,SP000001,harga) values ('CS000001','BR-01','10 5','2',12500),('CS000001','BR-02','7','',8000)")
        Dim frm As New CustomerFrm
        frm.Show()
        ' DoEvents lets window messages queued by Show be processed before the tests read the
        ' grids.
        Application.DoEvents()
        Return frm
    End Function

    ''' <summary>Picks a row of the customer grid as a mouse click does: current cell, then CellClick.</summary>
    Private Shared Sub Pick(frm As CustomerFrm, row As Integer)
        ' Setting CurrentCell alone raises no CellClick, so the protected OnCellClick is invoked
        ' through reflection to run whatever the form attaches to that event.
        frm.DGCustomer.CurrentCell = frm.DGCustomer(0, row)
        GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(frm.DGCustomer, {New DataGridViewCellEventArgs(0, row)})
    End Sub

    ''' <summary>A file dialog gets the path and its Save/Open button; a message box its Yes or OK button.</summary>
    Private Shared Sub Answer(f As Form, path As String)
        ' Only a plain ComboBox with DropDown style matches (GetType Is excludes subclasses),
        ' which is the file-name box of a file dialog; a message box has none, so this step is
        ' skipped there.
        Dim fileName = f.Controls.OfType(Of ComboBox).FirstOrDefault(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown)
        If fileName IsNot Nothing Then fileName.Text = path
        ' The '&' mnemonic marker is stripped before comparing, so '&Yes' matches; a form with
        ' none of the four buttons is closed, so an unexpected dialog cannot stall the test.
        Dim b = f.Controls.OfType(Of Button).FirstOrDefault(Function(x) {"Save", "Open", "Yes", "OK"}.Contains(x.Text.Replace("&", "")))
        If b IsNot Nothing Then b.PerformClick() Else f.Close()
    End Sub

    <Fact>
    Public Sub FilterListsMatchesAndPickShowsCustomerWithDiscounts()
        Dim frm = Open()
        Try
            Assert.Equal(2, frm.DGCustomer.Rows.Count)
            frm.FilterTxt.Text = "rejeki"
            ' Polls with DoEvents until the display label reports the filter result, for at most 5
            ' seconds; on timeout the loop just ends and the row-count assertion fails instead of
            ' hanging.
            Dim until = Now.AddSeconds(5)
            While frm.display.Text <> "Menampilkan Hasil Filter" AndAlso Now < until
                Application.DoEvents()
            End While
            ' The lowercase 'rejeki' must still match 'Toko Sumber Rejeki', leaving exactly one
            ' row.
            Assert.Equal(1, frm.DGCustomer.Rows.Count)
            Pick(frm, 0)
            Assert.Equal("CS000001", frm.kodeCustomer.Text)
            Assert.Equal("Toko Sumber Rejeki", frm.namaToko.Text)
            Assert.Equal(30, frm.jatuhTempo.IntegerValue)
            ' Discount rows are expected in item-name order, so Pasta Gigi (BR-02) is row 0 and
            ' Sabun Cair (BR-01) row 1; column 2 of row 1 is therefore BR-01's '10 5'.
            Assert.Equal({"Pasta Gigi", "Sabun Cair"}, frm.DGDiskon.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(1).Value.ToString()).ToArray())
            Assert.Equal("10 5", frm.DGDiskon(2, 1).Value)
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SaveRefusesEmptyNameInsertsNextIdAndUpdates()
        Dim frm = Open()
        Try
            ' After Tambah, saving with the name still empty must show only 'Nama Toko Diisi' and
            ' write nothing, as the unchanged count of 2 shows.
            frm.TambahBtn.PerformClick()
            Using d As New Dialogs With {.Answer = "OK"}
                frm.SimpanBtn.PerformClick()
                Assert.Equal({"Nama Toko Diisi"}, d.Seen)
            End Using
            Assert.Equal(2L, TestDb.Scalar("select count(*) from customer"))
            frm.namaToko.Text = "Toko Baru Jaya"
            frm.Telp.Text = "0311"
            frm.jatuhTempo.IntegerValue = 45
            Using d As New Dialogs With {.Answer = "Yes"}
                ' Two Simpan clicks with every question answered Yes must still produce one new
                ' row; the count of 3 asserted after the later update covers both saves.
                frm.SimpanBtn.PerformClick()
                frm.SimpanBtn.PerformClick()
            End Using
            Assert.Equal("Toko Baru Jaya|0311|45", TestDb.Scalar("select concat(namatoko,'|',telp,'|',jatuhtempo) from customer where idcustomer='CS000003'"))
            ' Row 2 is the new CS000003, listed after the two seeded customers; the next Simpan
            ' must change its telp in place, as the unchanged count of 3 confirms.
            Pick(frm, 2)
            frm.Telp.Text = "0312"
            Using d As New Dialogs With {.Answer = "Yes"}
                frm.SimpanBtn.PerformClick()
            End Using
            Assert.Equal("0312", TestDb.Scalar("select telp from customer where idcustomer='CS000003'"))
            Assert.Equal(3L, TestDb.Scalar("select count(*) from customer"))
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub DeleteRemovesPickedCustomer()
        Dim frm = Open()
        Try
            ' Row 1 is CS000002; after the Yes answer it must be gone from both the table and the
            ' grid, leaving one row.
            Pick(frm, 1)
            Using d As New Dialogs With {.Answer = "Yes"}
                frm.HapusBtn.PerformClick()
            End Using
            Assert.Equal(0L, TestDb.Scalar("select count(*) from customer where idcustomer='CS000002'"))
            Assert.Equal(1, frm.DGCustomer.Rows.Count)
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub EditedDiscountCellIsSaved()
        Dim frm = Open()
        Try
            Pick(frm, 0)
            ' No save button is pressed: assigning the cell value alone must already have reached
            ' customer_diskon when the next line reads it.
            frm.DGDiskon(2, 1).Value = "12 3"
            Assert.Equal("12 3", TestDb.Scalar("select diskon from customer_diskon where idcustomer='CS000001' and kodebrg='BR-01'"))
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ExportWritesGridWithStyledHeader()
        ' Deleting first (File.Delete does nothing when the file is absent) stops a workbook from
        ' an earlier run from satisfying the checks.
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "evnovel4-diskon.xlsx")
        IO.File.Delete(file)
        Dim frm = Open()
        Try
            Pick(frm, 0)
            ' Every dialog gets the temp path: the save dialog takes it as the file name, the
            ' message is answered, and 'Sukses' must be among the seen texts.
            Using d As New Dialogs With {.OnDialog = Sub(f) Answer(f, file)}
                frm.ButtonAdv2.PerformClick()
                Assert.Contains("Sukses", d.Seen)
            End Using
        Finally
            frm.Close()
        End Try
        Using fs = IO.File.OpenRead(file)
            Dim sheet = New XSSFWorkbook(fs).GetSheetAt(0)
            Dim head = sheet.GetRow(0)
            ' SP000002 is expected as a header column even though no seeded row gives it a value.
            Assert.Equal({"Kode Barang", "Nama Barang", "Diskon", "SP000001", "SP000002", "Harga"}, head.Cells.Select(Function(c) c.StringCellValue).ToArray())
            Assert.True(head.GetCell(0).CellStyle.GetFont(sheet.Workbook).IsBold)
            ' The header fill must equal exactly this RGB byte triple, read through the XSSF
            ' style.
            Assert.Equal(New Byte() {15, 161, 212}, DirectCast(head.GetCell(0).CellStyle, XSSFCellStyle).FillForegroundXSSFColor.RGB)
            ' Row 2 is BR-01 because row 1 holds Pasta Gigi in name order; cells that are missing
            ' read as '' through ?. and If, and the price is text '12500.00'.
            Assert.Equal({"BR-01", "Sabun Cair", "10 5", "2", "", "12500.00"}, Enumerable.Range(0, 6).Select(Function(i) If(sheet.GetRow(2).GetCell(i)?.StringCellValue, "")).ToArray())
            ' NPOI widths are in 1/256 of a character, so column 1 must be wider than 12
            ' characters.
            Assert.True(sheet.GetColumnWidth(1) > 12 * 256)
        End Using
    End Sub

    <Fact>
    Public Sub ImportUpdatesAndAddsDiscountsAndRerunDoesNotDuplicate()
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "evnovel4-impor.xlsx")
        ' XlsIO ranges are 1-based, hence r + 1 and c + 1; BR-01 changes every field, BR-02 is
        ' left out and BR-03 is new.
        Using engine As New Syncfusion.XlsIO.ExcelEngine
            Dim book = engine.Excel.Workbooks.Create(1)
            Dim rows = {({"Kode Barang", "Nama Barang", "Diskon", "SP000001", "SP000002", "Harga"}),
                        ({"BR-01", "Sabun Cair", "20", "3", "1", "13000"}),
                        ({"BR-03", "Sikat Gigi", "5 5", "", "", "4500"})}
            For r = 0 To 2
                For c = 0 To 5
                    book.Worksheets(0).Range(r + 1, c + 1).Value = rows(r)(c)
                Next
            Next
            book.SaveAs(file)
        End Using
        Dim frm = Open()
        ' BR-03 enters masterbrg only after the form has loaded, yet the import must still accept
        ' it.
        TestDb.Exec("insert into masterbrg (kodebrg,namabrg) values ('BR-03','Sikat Gigi')")
        Try
            Pick(frm, 0)
            ' The same file is imported twice; three final rows prove the second run updates in
            ' place instead of adding duplicates.
            For run = 1 To 2
                Using d As New Dialogs With {.OnDialog = Sub(f)
                                                             If TypeOf f Is ImporDiskon Then
                                                                 Assert.Equal("CS000001", DirectCast(f, ImporDiskon).idcustomerlbl.Text)
                                                                 ' The click is queued with BeginInvoke rather than
                                                                 ' made inside OnDialog, so it runs from the message
                                                                 ' loop after this callback returns.
                                                                 f.BeginInvoke(New Action(AddressOf DirectCast(f, ImporDiskon).xlsBtn.PerformClick))
                                                             Else
                                                                 Answer(f, file)
                                                             End If
                                                         End Sub}
                    frm.ButtonAdv1.PerformClick()
                    Assert.Contains("Data Selesai", d.Seen)
                End Using
            Next
            ' BR-02, absent from the file, must survive unchanged; BR-01 takes the file's values
            ' and BR-03 is added with empty supplier columns.
            Assert.Equal("BR-01 20 3 1 13000.00|BR-02 7   8000.00|BR-03 5 5   4500.00",
                         TestDb.Scalar("select group_concat(concat_ws(' ',kodebrg,diskon,SP000001,SP000002,harga) order by kodebrg separator '|') from customer_diskon where idcustomer='CS000001'"))
            Assert.Equal(3, frm.DGDiskon.Rows.Count)
        Finally
            frm.Close()
        End Try
    End Sub
End Class
