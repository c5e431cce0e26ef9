''' <summary>
''' Edits customer records through one CustomerClass instance that is created on Load, shared by
''' every handler and disposed when the form closes. Choosing a row in the customer grid, by click
''' or Enter, runs TampilCari: it loads the record through Cari, copies it into the text boxes and
''' refills the discount grid with a direct MySQL query on DCustomer's connection. Saving goes
''' through Simpan, which picks Insert or Update from the "(Otomatis)" marker in kodeCustomer, and
''' deleting passes the same id to Hapus. Typing in the filter restarts Timer1, so the list is
''' fetched again only on its tick. Edits in the discount grid are written straight back to
''' customer_diskon, and that grid can be exported to an .xlsx file with Syncfusion XlsIO.
''' </summary>
Public Class CustomerFrm
    ''' <summary>
    ''' Holds the fields that pass between the text boxes and CustomerClass calls; it is Nothing
    ''' until Load runs, so no handler may use it earlier.
    ''' </summary>
    Dim DCustomer As CustomerClass
    '======================== Form Event ===============================>
    Private Sub CustomerFrm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        DCustomer.Dispose()
        Me.Dispose()
    End Sub

    Private Sub CustomerFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DCustomer = New CustomerClass
        ' With the marker set here, the first save after the form opens is an insert.
        kodeCustomer.Text = "(Otomatis)"
        Tampil()
        ' The grid is bound once to DCustomer's table. Tampil never touches the grid itself.
        ' Bound after the first fill: Mono's grid does not pick up columns added to a bound table.
        DGCustomer.DataSource = DCustomer.tbCustomer
    End Sub
    '=================================================================================================

    Private Sub Tampil()
        ' The refill uses the current filter text, so after a save or delete the list still shows
        ' only the rows the user had filtered to.
        DCustomer.GrabData(FilterTxt.Text)
    End Sub

    Private Sub Kosong()
        kodeCustomer.Text = ""
        namaToko.Text = ""
        Contact.Text = ""
        Alamat.Text = ""
        Telp.Text = ""
        Norek.Text = ""
        Bank.Text = ""
        atasNama.Text = ""
        ' Simpan later reads jatuhTempo.Text through CInt, so this reset leaves the box holding a
        ' number that converts.
        jatuhTempo.IntegerValue = 0
    End Sub

    Private Sub TambahBtn_Click(sender As Object, e As EventArgs) Handles TambahBtn.Click
        Kosong()
        ' Kosong blanks the id box, so the marker must be put back here or the next save would
        ' call Update with an empty id.
        kodeCustomer.Text = "(Otomatis)"
        namaToko.Focus()
    End Sub

    Private Sub kodeCustomer_KeyDown(sender As Object, e As KeyEventArgs) Handles kodeCustomer.KeyDown, namaToko.KeyDown, Contact.KeyDown, Alamat.KeyDown, Telp.KeyDown, Norek.KeyDown, Bank.KeyDown, atasNama.KeyDown, jatuhTempo.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter in any listed input sends a Tab, which moves focus to the next control in tab
            ' order for keyboard-only entry.
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub Simpan()
        With DCustomer
            .NamaToko = namaToko.Text
            .Contact = Contact.Text
            .alamat = Alamat.Text
            .Telp = Telp.Text
            .rekBank = Norek.Text
            .Bank = Bank.Text
            .anBank = atasNama.Text
            ' CInt throws if the box text does not convert to an integer, and neither Simpan nor
            ' SimpanBtn_Click catches it.
            .JatuhTemp = CInt(jatuhTempo.Text)
            ' "(Otomatis)" marks a new customer and leads to Insert. Any other text is treated as
            ' an existing id and leads to Update. Load, TambahBtn and a finished insert set this
            ' marker.
            If kodeCustomer.Text = "(Otomatis)" Then
                .Insert()
                ' The form is cleared and the marker restored after an insert, so pressing Save
                ' again inserts another customer instead of updating the one just added.
                Kosong()
                kodeCustomer.Text = "(Otomatis)"
            Else
                ' The id is whatever kodeCustomer holds, normally the idCustomer value copied in
                ' by TampilCari.
                .Update(kodeCustomer.Text)
            End If
        End With
    End Sub

    Private Sub SimpanBtn_Click(sender As Object, e As EventArgs) Handles SimpanBtn.Click
        ' Only the store name is required; every other field may be saved empty.
        If namaToko.Text = "" Then
            MessageBox.Show("Nama Toko Tidak Boleh Kosong", "Nama Toko Diisi", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        ' The same confirmation text appears whether the save turns out to be an insert or an
        ' update.
        Dim DialogResult As DialogResult = MessageBox.Show("Simpan Data Customer Baru", "Konfirmasi", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If DialogResult = Windows.Forms.DialogResult.Yes Then
            Simpan()
            MessageBox.Show("Data Customer Sudah Tersimpan", "Konfirmasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Tampil()
        End If
    End Sub

    Private Sub TampilCari(IDCustomer As String)
        ' Cari has to run before the copy below, because the box values are read from DCustomer's
        ' properties as Cari leaves them.
        DCustomer.Cari(IDCustomer)
        With DCustomer
            kodeCustomer.Text = .idCustomer
            namaToko.Text = .NamaToko
            Contact.Text = .Contact
            Alamat.Text = .alamat
            Telp.Text = .Telp
            Norek.Text = .rekBank
            Bank.Text = .Bank
            atasNama.Text = .anBank
            jatuhTempo.IntegerValue = .JatuhTemp
        End With

        ' The discount grid is loaded with the id that was passed in, not with the idCustomer
        ' value copied back from Cari.
        Call tampilDiskon(IDCustomer)
    End Sub

    Private Sub DGCustomer_KeyDown(sender As Object, e As KeyEventArgs) Handles DGCustomer.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' The position is read before anything else and put back on CurrentCell, so the
            ' selection stays on the row the user pressed Enter on.
            Dim aktifBaris As Integer = DGCustomer.CurrentCell.RowIndex
            Dim aktiflajur As Integer = DGCustomer.CurrentCell.ColumnIndex

            DGCustomer.CurrentCell = DGCustomer.Item(aktiflajur, aktifBaris)

            ' Column 0 of the current row is taken as the customer id; its Object value is
            ' converted to String when passed.
            TampilCari(DGCustomer.Item(0, DGCustomer.CurrentCell.RowIndex).Value)
            ' Marking the key handled stops the grid's own Enter handling, which would otherwise
            ' move the selection to the next row.
            e.Handled = True
        End If
    End Sub

    Private Sub HapusBtn_Click(sender As Object, e As EventArgs) Handles HapusBtn.Click
        Dim DialogResult As DialogResult = MessageBox.Show("Hapus Data Customer", "Hapus Customer", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
        If DialogResult = Windows.Forms.DialogResult.Yes Then
            ' The check runs only after the user has confirmed, so a blank or new form still shows
            ' the confirmation first.
            If kodeCustomer.Text = "" OrElse kodeCustomer.Text = "(Otomatis)" Then
                MessageBox.Show("Pilih Customer Terlebih Dahulu", "Pilih Customer", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            ' The boxes are not cleared afterwards, so they still show the deleted customer's
            ' data.
            DCustomer.Hapus(kodeCustomer.Text)
            MessageBox.Show("Data Customer Sudah Berhasil DiHapus", "Data Terhapus", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Tampil()
        End If
    End Sub

    Private Sub DGCustomer_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGCustomer.CellClick
        ' The row comes from CurrentCell rather than e.RowIndex, so the record loaded is the one
        ' the grid has selected after the click.
        TampilCari(DGCustomer.Item(0, DGCustomer.CurrentCell.RowIndex).Value)
    End Sub

    Private Sub TutupBtn_Click(sender As Object, e As EventArgs) Handles TutupBtn.Click
        Me.Close()
    End Sub

    Private Sub FilterTxt_TextChanged(sender As Object, e As EventArgs) Handles FilterTxt.TextChanged
        ' Each keystroke stops and restarts the timer, so Tampil runs once, one timer interval
        ' after the last keystroke, rather than on every character.
        Timer1.Stop()
        display.Text = "Filter Data...."
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Call Tampil()
        display.Text = "Menampilkan Hasil Filter"
        ' Stopping here makes each burst of typing cause only one refresh.
        Timer1.Stop()
    End Sub

    ''' <summary>
    ''' Copies every masterbrg row's kodebrg and diskon_customer into customer_diskon for the given
    ''' customer, with one insert per item.
    ''' </summary>
    Public Sub SimpanDiskon(C_IDCustomer As String)
        Me.Cursor = Cursors.WaitCursor

        Dim Perintah1 As String = "Select kodebrg,diskon_customer from masterbrg"
        Dim datatable1 As New DataTable
        ' DCommand2.ExecuteNonQuery below needs MySqlKoneksi to be open already when it runs.
        Dim DCommand1 As New MySql.Data.MySqlClient.MySqlCommand(Perintah1, DCustomer.MySqlKoneksi)
        Dim DAdapter1 As New MySql.Data.MySqlClient.MySqlDataAdapter(DCommand1)
        DAdapter1.Fill(datatable1)

        Dim Perintah2 As String = "Insert Into customer_diskon SET kodebrg=@kodebrg,idcustomer=@idcustomer,diskon=@diskon"
        Dim DCommand2 As New MySql.Data.MySqlClient.MySqlCommand(Perintah2, DCustomer.MySqlKoneksi)
        With DCommand2.Parameters
            ' Row 0 supplies the first values so that one command with named parameters can be
            ' reused; masterbrg must therefore return at least one row.
            .AddWithValue("kodebrg", datatable1(0)("kodebrg"))
            .AddWithValue("idcustomer", C_IDCustomer)
            .AddWithValue("diskon", datatable1(0)("diskon_customer"))
        End With

        DCommand2.ExecuteNonQuery()
        ' For three items, row 0 is inserted above and rows 1 and 2 here; with one item the loop
        ' runs zero times.
        For i = 1 To datatable1.Rows.Count - 1
            With DCommand2
                .Parameters("kodebrg").Value = datatable1(i)("kodebrg")
                .Parameters("idcustomer").Value = C_IDCustomer
                .Parameters("diskon").Value = datatable1(i)("diskon_customer")
                .ExecuteNonQuery()
            End With
        Next

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub tampilDiskon(KodeCus As String)
        Dim sql As String
        ' The column order here (code, name, Diskon, SP000001, SP000002, Harga) is what the
        ' index-based code in CellValueChanged and the export depends on, and the inner joins drop
        ' discount rows without a matching customer or item.
        sql = "SELECT
          customer_diskon.kodebrg as `Kode Barang`,
          masterbrg.namabrg as `Nama Barang`,
          customer_diskon.diskon as `Diskon`,
         customer_diskon.SP000001,
         customer_diskon.SP000002,
            harga 'Harga' 
          FROM customer_diskon
          INNER JOIN customer
            ON customer_diskon.idcustomer = customer.idcustomer
          INNER JOIN masterbrg
            ON masterbrg.kodebrg = customer_diskon.kodebrg 
          where customer_diskon.idcustomer=@idcustomer order by masterbrg.namabrg"
        Dim MSCMD As New MySql.Data.MySqlClient.MySqlCommand(sql, DCustomer.MySqlKoneksi)
        MSCMD.Parameters.AddWithValue("@idcustomer", KodeCus)
        Dim DTAdapter As New MySql.Data.MySqlClient.MySqlDataAdapter(MSCMD)
        Dim tbDiskon As New DataTable
        DTAdapter.Fill(tbDiskon)
        ' Each call binds a new table, so the grid rebuilds its columns and the width and
        ' read-only settings below must be set again every time.
        DGDiskon.DataSource = tbDiskon
        With DGDiskon
            ' For a 500-pixel grid the first three columns get 100, 225 and 100 pixels; the
            ' remaining columns keep their default width.
            .Columns(0).Width = .Width * 0.2
            .Columns(1).Width = .Width * 0.45
            .Columns(2).Width = .Width * 0.2
            ' Only code and name are locked; Diskon, SP000001, SP000002 and Harga stay editable,
            ' though only the first three are saved back.
            .Columns(0).ReadOnly = True
            .Columns(1).ReadOnly = True
        End With
    End Sub

    Private Sub DGDiskon_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DGDiskon.CellValueChanged
        Dim idbarang As String
        Dim jumlahDiskon As String
        idbarang = DGDiskon(0, e.RowIndex).Value
        ' Columns 2, 3 and 4 are saved together, whichever column was edited.
        jumlahDiskon = DGDiskon(2, e.RowIndex).Value
        ' The row is matched by item code and by the id currently in kodeCustomer, which
        ' TampilCari set when the grid was filled.
        MySql.Data.MySqlClient.MySqlHelper.ExecuteNonQuery(DCustomer.MySqlKoneksi,
                                                           "Update customer_diskon SET diskon=@diskon, SP000001=@sp1, SP000002=@sp2 where kodebrg=@kodebrg and idcustomer=@idcustomer",
                                                           New MySql.Data.MySqlClient.MySqlParameter("@diskon", jumlahDiskon),
                                                           New MySql.Data.MySqlClient.MySqlParameter("@sp1", DGDiskon(3, e.RowIndex).Value),
                                                           New MySql.Data.MySqlClient.MySqlParameter("@sp2", DGDiskon(4, e.RowIndex).Value),
                                                           New MySql.Data.MySqlClient.MySqlParameter("@kodebrg", idbarang),
                                                           New MySql.Data.MySqlClient.MySqlParameter("@idcustomer", kodeCustomer.Text))
    End Sub

    Private Sub ButtonAdv1_Click(sender As Object, e As EventArgs) Handles ButtonAdv1.Click
        ' The dialog receives the customer's id and name, and ShowDialog blocks until it is
        ' closed.
        With ImporDiskon
            .idcustomerlbl.Text = kodeCustomer.Text
            .Customer.Text = namaToko.Text
            .ShowDialog()
        End With
        ' Once the dialog closes, the selected grid customer is loaded again so the discount grid
        ' reflects any changes; this is skipped when the grid has no current cell.
        If DGCustomer.CurrentCell IsNot Nothing Then
            TampilCari(DGCustomer.Item(0, DGCustomer.CurrentCell.RowIndex).Value)
        End If
    End Sub

    Private Sub DGCustomer_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGCustomer.CellContentClick

    End Sub

    Private Sub ButtonAdv2_Click(sender As Object, e As EventArgs) Handles ButtonAdv2.Click
        If DGDiskon.Rows.Count = 0 Then
            MessageBox.Show("Tidak ada data diskon untuk diexport.", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        Dim dlgSimpan As New SaveFileDialog()
        dlgSimpan.Filter = "Excel Files|*.xlsx"
        ' The suggested name has the form DiskonCustomer_<id>_<yyyyMMdd>.xlsx, built from the
        ' current id and today's date.
        dlgSimpan.FileName = "DiskonCustomer_" & kodeCustomer.Text & "_" & DateTime.Now.ToString("yyyyMMdd") & ".xlsx"
        dlgSimpan.Title = "Simpan File Excel"

        If dlgSimpan.ShowDialog() = DialogResult.OK Then
            Me.Cursor = Cursors.WaitCursor
            Try
                Using engine As New Syncfusion.XlsIO.ExcelEngine()
                    Dim xlApp = engine.Excel
                    xlApp.DefaultVersion = Syncfusion.XlsIO.ExcelVersion.Excel2016
                    Dim workbook = xlApp.Workbooks.Create(1)
                    Dim sheet = workbook.Worksheets(0)
                    sheet.Name = "Diskon Customer"

                    ' These header texts match the aliases in tampilDiskon's query and fill sheet
                    ' row 1.
                    Dim headers = {"Kode Barang", "Nama Barang", "Diskon", "SP000001", "SP000002", "Harga"}
                    For i As Integer = 0 To headers.Length - 1
                        sheet.Range(1, i + 1).Value = headers(i)
                        sheet.Range(1, i + 1).CellStyle.Font.Bold = True
                        sheet.Range(1, i + 1).CellStyle.Color = Color.FromArgb(15, 161, 212)
                        sheet.Range(1, i + 1).CellStyle.Font.Color = Syncfusion.XlsIO.ExcelKnownColors.WhiteCustom
                    Next

                    ' Grid cell (col, row) lands at sheet row row+2 and column col+1, so grid cell
                    ' (0,0) goes to A2 under the header; Nothing and DBNull cells stay blank, and
                    ' values are written as text.
                    For row As Integer = 0 To DGDiskon.Rows.Count - 1
                        For col As Integer = 0 To DGDiskon.Columns.Count - 1
                            If DGDiskon.Item(col, row).Value IsNot Nothing AndAlso
                       DGDiskon.Item(col, row).Value IsNot DBNull.Value Then
                                sheet.Range(row + 2, col + 1).Value = DGDiskon.Item(col, row).Value.ToString()
                            End If
                        Next
                    Next

                    sheet.UsedRange.AutofitColumns()

                    workbook.SaveAs(dlgSimpan.FileName)
                    MessageBox.Show("Data berhasil diexport ke Excel.", "Sukses", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' UseShellExecute opens the saved file with whatever program the system
                    ' associates with .xlsx.
                    System.Diagnostics.Process.Start(New System.Diagnostics.ProcessStartInfo(dlgSimpan.FileName) With {.UseShellExecute = True})
                End Using
            Catch ex As Exception
                ' Any failure in building, saving or opening the file ends up here, and Finally
                ' restores the cursor in both cases.
                MessageBox.Show("Gagal export ke Excel: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                Me.Cursor = Cursors.Default
            End Try
        End If
    End Sub
End Class
