' Edits an existing invoice stored in MySQL. The form holds header fields and a grid of item
' lines, and it recalculates line amounts and totals whenever a cell changes. Saving runs
' SimpanBtn_Click, then SimpanFaktur, then Posting, then SimpanHis and SimpanHutang. All of them
' use the connection held by DCon and the one transaction opened in SimpanFaktur, so an exception
' anywhere rolls back every write. The grid's CellValueChanged handler and HitungTotal fill the
' two total controls that the save and the journal posting read. Deleting a line reverses its
' quantity on the order details and removes it from the invoice in a separate transaction.
Imports MySql.Data.MySqlClient
Imports Syncfusion.Windows.Forms.Tools

Public Class EditFaktur
    ''' <summary>
    ''' Every query in the form runs on this object's connection. The connection is opened on demand
    ''' in the save and delete paths, and it is disposed in both TutupBtn_Click and FormClosed.
    ''' </summary>
    Dim DCon As New Mysql_class
    Public ModeForm As Boolean = True
    ''' <summary>
    ''' While this is True, DGOrder_CellValueChanged returns at once. The handler sets it while it
    ''' writes cells and clears it at its end. Because it is Public, code outside the form can also
    ''' set it.
    ''' </summary>
    Public IsLoading As Boolean = False

    ''' <summary>
    ''' On first show, the totals are computed from whatever rows the grid already holds.
    ''' </summary>
    Private Sub OrderForm_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        HitungTotal()
    End Sub
    Private Sub mulai()
    End Sub

    ''' <summary>
    ''' Copies columns 1 to 4 of the chosen autocomplete row into the header fields and column 5
    ''' into the term in days. Column 5 must convert to a number, because CLng throws on DBNull.
    ''' </summary>
    Private Sub CusAuto_AutoCompleteItemSelected(sender As Object, args As AutoCompleteItemEventArgs) Handles CusAuto.AutoCompleteItemSelected
        namaToko.Text = args.ItemArray(1).ToString
        Contact.Text = args.ItemArray(2).ToString
        Telp.Text = args.ItemArray(3).ToString
        Alamat.Text = args.ItemArray(4).ToString
        JatuhTempo.IntegerValue = CLng(args.ItemArray(5))
        ' The due date is moved from TglJatuhTempo's current value, not from TglOrder as in
        ' JatuhTempo_TextChanged. A due date of 1 March with a term of 30 becomes 31 March.
        TglJatuhTempo.Value = TglJatuhTempo.Value.AddDays(JatuhTempo.IntegerValue)
    End Sub


    ''' <summary>
    ''' In these four controls, Enter moves focus to the next control, as Tab would.
    ''' </summary>
    Private Sub kodebrg_KeyDown(sender As Object, e As KeyEventArgs) Handles TglOrder.KeyDown, TglJatuhTempo.KeyDown, JatuhTempo.KeyDown, idcustomer.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")
        End If
    End Sub

    ''' <summary>
    ''' Sums the customer line amounts and the supplier line amounts over all grid rows. The two
    ''' results are what SimpanFaktur and Posting use as the sales total and the purchase total.
    ''' Rows of 10,000 and 15,000 in CJumlahCustomer give 25,000. Any exception is swallowed, which
    ''' leaves the totals holding the sums of the rows before the failing one.
    ''' </summary>
    Public Sub HitungTotal()
        Try
            ' Both totals are reset first, so repeated calls do not accumulate.
            TotalCustomer.DecimalValue = 0
            TotalHargaSup.DecimalValue = 0
            For i As Integer = 0 To DGOrder.Rows.Count - 1
                TotalCustomer.DecimalValue += DGOrder.Item("CJumlahCustomer", i).Value
                TotalHargaSup.DecimalValue += DGOrder.Item("CJumlahHargaSup", i).Value
            Next
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Each change to the term recomputes the due date from the order date. An order date of 1
    ''' January and a term of 30 give 31 January.
    ''' </summary>
    Private Sub JatuhTempo_TextChanged(sender As Object, e As EventArgs) Handles JatuhTempo.TextChanged
        TglJatuhTempo.Value = TglOrder.Value.AddDays(JatuhTempo.IntegerValue)
    End Sub


    ''' <summary>
    ''' For numeric cells, sets the whole column's default style rather than the single cell's
    ''' style. Quantity columns get three decimals and all others get two, so 2.5 in CQtyOrder shows
    ''' as 2.500.
    ''' </summary>
    Private Sub DGOrder_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DGOrder.CellFormatting
        If IsNumeric(e.Value) Then
            DGOrder.Columns(e.ColumnIndex).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            If e.ColumnIndex = CQtyOrder.Index Or e.ColumnIndex = CQtySisa.Index Or e.ColumnIndex = CQtyTerima.Index Or e.ColumnIndex = CInputQty.Index Then
                DGOrder.Columns(e.ColumnIndex).DefaultCellStyle.Format = "N3"
            Else
                DGOrder.Columns(e.ColumnIndex).DefaultCellStyle.Format = "N2"
            End If

        End If
    End Sub

    ''' <summary>
    ''' Rewrites the invoice in order. First it looks up the supplier order number outside any
    ''' transaction. Then, inside one transaction, it updates the header by no_faktur and deletes
    ''' and reinserts every detail row from the grid. For each row it also updates the customer and
    ''' supplier order lines, writes the discount back, and marks orders whose remaining quantity is
    ''' zero. Posting then runs, and the transaction is committed. Both catch blocks roll back and
    ''' show the message.
    ''' </summary>
    Private Sub SimpanFaktur()
        ' Buka koneksi jika belum terbuka
        Dim transaction As MySqlTransaction = Nothing
        Try
            ' The shared connection may be closed, so it is opened only when its state is not
            ' Open.
            If DCon.MySqlKoneksi.State <> ConnectionState.Open Then
                DCon.MySqlKoneksi.Open()
            End If

            ' Ambil no_ordersup dari order_sup berdasarkan no_order
            Dim noOrderSup As String = ""
            ' ExecuteScalar returns the first column of the first row, so if several order_sup
            ' rows share this no_order, only one of their numbers is used.
            Using cmd As New MySqlCommand("SELECT no_ordersup FROM order_sup WHERE no_order = @no_order", DCon.MySqlKoneksi)
                cmd.Parameters.AddWithValue("@no_order", NoOrderEdit.Text)
                Dim result = cmd.ExecuteScalar()
                If result Is Nothing OrElse IsDBNull(result) Then
                    MessageBox.Show("NoOrder Customer Belum Pernah Dibuatkan Order Ke Supplier",
                                "Cek No Order",
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Warning)
                    ' Returning here happens before BeginTransaction, so nothing has been written
                    ' and the Finally block sees no transaction.
                    Return
                Else
                    noOrderSup = result.ToString()
                End If
            End Using

            ' Mulai transaksi
            transaction = DCon.MySqlKoneksi.BeginTransaction()

            Dim Fqueri As String
            Dim Gqueri As String
            Dim Hqueri As String

            ' Perbaikan untuk query UPDATE
            Fqueri = "UPDATE faktur_jual SET no_suratjalan=@no_suratjalan,
                no_order=@no_order, tgl_order=@tgl_order,
                idcustomer=@idcustomer, namatoko=@namatoko, contact=@contact, alamat=@alamat,
                telp=@telp, total_order=@total_order, tgl_jatuhtempo=@tgl_jatuhtempo,
                term=@term, idsupplier=@idsupplier, supplier=@supplier, total_beli=@total_beli
                 WHERE no_faktur=@no_faktur"
            ' Perbaikan untuk bagian insert/update detail
            Using QFak As New MySqlCommand(Fqueri, DCon.MySqlKoneksi, transaction)
                ' Tambahkan semua parameter yang digunakan
                QFak.Parameters.AddWithValue("@no_faktur", NoFaktur.Text)
                ' The header row is matched by NoFaktur, and a missing row makes this UPDATE
                ' change nothing without raising an error. total_order and total_beli come from
                ' the totals HitungTotal last produced.
                QFak.Parameters.AddWithValue("@no_suratjalan", no_suratjalan.Text)
                QFak.Parameters.AddWithValue("@no_order", NoOrderEdit.Text)
                QFak.Parameters.AddWithValue("@tgl_order", TglOrder.Value)
                QFak.Parameters.AddWithValue("@idcustomer", idcustomer.Text)
                QFak.Parameters.AddWithValue("@namatoko", namaToko.Text)
                QFak.Parameters.AddWithValue("@contact", Contact.Text)
                QFak.Parameters.AddWithValue("@alamat", Alamat.Text)
                QFak.Parameters.AddWithValue("@telp", Telp.Text)
                QFak.Parameters.AddWithValue("@total_order", TotalCustomer.DecimalValue)
                QFak.Parameters.AddWithValue("@tgl_jatuhtempo", TglJatuhTempo.Value)
                QFak.Parameters.AddWithValue("@term", JatuhTempo.IntegerValue)
                QFak.Parameters.AddWithValue("@idsupplier", IdSupLbl.Text)
                QFak.Parameters.AddWithValue("@supplier", SupplCombo.Text)
                QFak.Parameters.AddWithValue("@total_beli", TotalHargaSup.DecimalValue)
                ' Eksekusi query
                QFak.ExecuteNonQuery()
            End Using


            ' Prepare commands sekali dengan parameter yang tepat
            Using Qdetail As New MySqlCommand("DELETE FROM faktur_jual_dtl WHERE no_faktur = @no_faktur", DCon.MySqlKoneksi, transaction)
                ' Every stored detail row of this invoice is deleted and rebuilt from the grid, so
                ' rows removed from the grid disappear on save. Because this runs inside the
                ' transaction, a rollback restores the deleted rows.
                Qdetail.Parameters.AddWithValue("@no_faktur", NoFaktur.Text)
                Qdetail.ExecuteNonQuery()
            End Using

            Gqueri = "INSERT INTO faktur_jual_dtl (no_faktur, kodebrg, namabrg, qtyorder, qtyterima, harga, diskon_customer, harga_stdiskon, diskonrp, subtotal, satuan, isiperdos, dno_order) VALUES (@no_faktur, @kodebrg, @namabrg, @qtyorder, @qtyterima, @harga, @diskon_customer, @harga_stdiskon, @diskonrp, @subtotal, @satuan, @isiperdos, @dno_order)"
            ' qtykirim is set to the row's input quantity as an absolute value, not added to the
            ' old one. An input of 8 with a grid remainder of 2 stores qtykirim 8 and qtysisa 2.
            Hqueri = "UPDATE order_customer_dtl SET qtykirim = @qtyterima, qtysisa = @qtysisa,harga_stdiskon=@harga_stdiskon WHERE no_order = @no_order AND kodebrg = @kodebrg"
            Dim Kqueri As String = "UPDATE order_sup_dtl SET qtykirim = @qtyterima, qtysisa = @qtysisa WHERE no_ordersup = @no_ordersup AND kodebrg = @kodebrg"
            ' The insert and the two order-line updates are joined with semicolons and sent as one
            ' command per row, and they share one parameter set.
            Using QInsert As New MySqlCommand(Gqueri & ";" & Hqueri & ";" & Kqueri, DCon.MySqlKoneksi, transaction)
                ' Tambahkan parameter SATU KALI sebelum loop
                QInsert.Parameters.Add("@no_faktur", MySqlDbType.VarString)
                QInsert.Parameters.Add("@no_order", MySqlDbType.VarString)
                QInsert.Parameters.Add("@no_ordersup", MySqlDbType.VarString)
                QInsert.Parameters.Add("@kodebrg", MySqlDbType.VarString)
                QInsert.Parameters.Add("@namabrg", MySqlDbType.VarString)
                QInsert.Parameters.Add("@qtyorder", MySqlDbType.Decimal)
                QInsert.Parameters.Add("@qtyterima", MySqlDbType.Decimal)
                QInsert.Parameters.Add("@qtysisa", MySqlDbType.Decimal)
                QInsert.Parameters.Add("@harga", MySqlDbType.Decimal)
                ' diskon_customer and diskonrp are typed as strings because the raw CDiskonCus and
                ' CHargaSup cell values are passed through unconverted.
                QInsert.Parameters.Add("@diskon_customer", MySqlDbType.String)
                QInsert.Parameters.Add("@harga_stdiskon", MySqlDbType.Decimal)
                QInsert.Parameters.Add("@diskonrp", MySqlDbType.String)
                QInsert.Parameters.Add("@subtotal", MySqlDbType.Decimal)
                QInsert.Parameters.Add("@satuan", MySqlDbType.VarString)
                QInsert.Parameters.Add("@isiperdos", MySqlDbType.Decimal)
                QInsert.Parameters.Add("@dno_order", MySqlDbType.VarString)

                ' Loop melalui setiap item dalam grid
                Dim NoOrderBaris As String = NoOrderEdit.Text
                For i As Integer = 0 To DGOrder.Rows.Count - 1
                    ' A row whose dno_order is set and is not "0" replaces NoOrderBaris. That
                    ' number is then used for this row and every later row's order updates,
                    ' remainder check and status change, until another row replaces it. The form's
                    ' NoOrderEdit and noOrderSup keep the values read before the loop.
                    If DGOrder.Item("dno_order", i).Value IsNot Nothing AndAlso DGOrder.Item("dno_order", i).Value.ToString() <> "0" Then
                        NoOrderBaris = DGOrder.Item("dno_order", i).Value.ToString()
                    End If

                    ' The item code is read from the first grid column by index, not by name, and
                    ' it keys every update for this row. A Nothing cell throws here and rolls back
                    ' the whole save.
                    Dim KodeBrg As String = DGOrder(0, i).Value.ToString

                    ' Convert.ToDecimal turns Nothing into 0 but throws on DBNull, and such a
                    ' throw rolls back the save.
                    Dim Qty = Convert.ToDecimal(DGOrder.Item("CQtyOrder", i).Value)
                    Dim QtyTerima = Convert.ToDecimal(DGOrder.Item("CInputQty", i).Value)
                    Dim QSisa = Convert.ToDecimal(DGOrder.Item("CQtySisa", i).Value)
                    ' Isi parameter dengan nilai baru untuk setiap item
                    QInsert.Parameters("@no_faktur").Value = NoFaktur.Text
                    QInsert.Parameters("@no_order").Value = NoOrderBaris
                    QInsert.Parameters("@no_ordersup").Value = noOrderSup
                    QInsert.Parameters("@kodebrg").Value = KodeBrg
                    QInsert.Parameters("@namabrg").Value = DGOrder.Item("CNamaBrg", i).Value.ToString
                    QInsert.Parameters("@qtyorder").Value = Qty
                    QInsert.Parameters("@qtyterima").Value = QtyTerima
                    QInsert.Parameters("@qtysisa").Value = QSisa
                    QInsert.Parameters("@harga").Value = Convert.ToDecimal(DGOrder.Item("CHargaBrg", i).Value)
                    QInsert.Parameters("@diskon_customer").Value = DGOrder.Item("CDiskonCus", i).Value
                    QInsert.Parameters("@harga_stdiskon").Value = Convert.ToDecimal(DGOrder.Item("CHargaDiskon", i).Value)
                    QInsert.Parameters("@diskonrp").Value = DGOrder.Item("CHargaSup", i).Value
                    QInsert.Parameters("@subtotal").Value = Convert.ToDecimal(DGOrder.Item("CJumlahCustomer", i).Value)
                    QInsert.Parameters("@satuan").Value = DGOrder.Item("CSatuan", i).Value.ToString
                    QInsert.Parameters("@isiperdos").Value = Convert.ToDecimal(DGOrder.Item("CIsiPerdos", i).Value)
                    ' Unlike the check at the top of the loop, this line needs the dno_order cell
                    ' to be non-Nothing; otherwise ToString throws and the whole save is rolled
                    ' back.
                    QInsert.Parameters("@dno_order").Value = DGOrder.Item("dno_order", i).Value.ToString
                    QInsert.ExecuteNonQuery()

                    ' Writes the edited customer discount back to the customer order line, keyed
                    ' by the current NoOrderBaris.
                    Using QUpdateDiskon As New MySqlCommand("UPDATE order_customer_dtl SET diskon_customer = @diskon_customer,harga_stdiskon = @harga_stdiskon WHERE no_order = @no_order AND kodebrg = @kodebrg", DCon.MySqlKoneksi, transaction)
                        QUpdateDiskon.Parameters.AddWithValue("@diskon_customer", DGOrder.Item("CDiskonCus", i).Value)
                        QUpdateDiskon.Parameters.AddWithValue("@harga_stdiskon", DGOrder.Item("CHargaDiskon", i).Value)
                        QUpdateDiskon.Parameters.AddWithValue("@no_order", NoOrderBaris)
                        QUpdateDiskon.Parameters.AddWithValue("@kodebrg", KodeBrg)
                        QUpdateDiskon.ExecuteNonQuery()
                    End Using

                    'Update Status order_customer ==> sudah terima
                    'sudah terima barang akan masuk ke log barang
                    'update qty di master barang
                    Using QSumSisa As New MySqlCommand("SELECT COALESCE(SUM(a.qtysisa), 0) FROM order_customer_dtl a WHERE a.no_order = @no_order", DCon.MySqlKoneksi, transaction)
                        QSumSisa.Parameters.AddWithValue("@no_order", NoOrderBaris)
                        Dim TotalSisa As Integer
                        ' Convert.ToInt32 rounds to the nearest whole number, so a remaining total
                        ' of 0.4 becomes 0 and counts as complete.
                        TotalSisa = Convert.ToInt32(QSumSisa.ExecuteScalar())

                        ' This check runs once per row, so the status and total updates repeat for
                        ' each later row of an order that is already complete. This method only
                        ' ever sets the status and never clears it.
                        If TotalSisa = 0 Then
                            ' order_sup is matched on its no_order column, not on no_ordersup.
                            Using QUpdateOrderCustSup As New MySqlCommand("UPDATE order_customer SET status_order = 'SUDAH TERIMA' WHERE no_order = @no_order;UPDATE order_sup SET status_order = 'SUDAH TERIMA' WHERE no_order = @no_order", DCon.MySqlKoneksi, transaction)
                                QUpdateOrderCustSup.Parameters.AddWithValue("@no_order", NoOrderBaris)
                                QUpdateOrderCustSup.ExecuteNonQuery()
                            End Using
                            Using QUpdateTotalCust As New MySqlCommand("UPDATE order_customer SET total_order = @total_order WHERE no_order = @no_order", DCon.MySqlKoneksi, transaction)
                                ' The whole invoice total is written, not only the lines belonging
                                ' to NoOrderBaris. If the grid mixes two orders that are both
                                ' complete, each order gets the full total.
                                QUpdateTotalCust.Parameters.AddWithValue("@total_order", TotalCustomer.DecimalValue)
                                QUpdateTotalCust.Parameters.AddWithValue("@no_order", NoOrderBaris)
                                QUpdateTotalCust.ExecuteNonQuery()
                            End Using

                        End If
                    End Using
                Next
            End Using
            ' Posting runs in the same transaction. Its exceptions reach the general Catch, which
            ' also undoes the detail rebuild above.
            Posting(IdSupLbl.Text, transaction)
            ' Commit transaksi
            transaction.Commit()
            ' This message appears only after the commit has succeeded.
            MessageBox.Show("Faktur Sudah Tersimpan",
                    "Faktur Tersimpan",
                    MessageBoxButtons.OK,
                    MessageBoxIcon.Information)

        Catch ex As MySqlException
            ' MySqlException is caught before the general Exception. The rollback is wrapped so
            ' that a failing rollback cannot hide the original error.
            If transaction IsNot Nothing Then
                Try : transaction.Rollback() : Catch : End Try
            End If
            MessageBox.Show("Gagal menyimpan faktur (Database Error):" & vbCrLf & ex.Message,
                        "Error Database", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Catch ex As Exception
            If transaction IsNot Nothing Then
                Try : transaction.Rollback() : Catch : End Try
            End If
            MessageBox.Show("Gagal menyimpan faktur:" & vbCrLf & ex.Message,
                        "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            ' Only the transaction is disposed here; the connection stays open for later queries
            ' on this form.
            If transaction IsNot Nothing Then transaction.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Reads the supplier's account numbers, checks the totals, takes a journal number and rewrites
    ''' the journal lines. The UPDATE is keyed by noreferensi and no_akun, so it changes only
    ''' existing lines and inserts none. The purchase group is keyed by the delivery note number and
    ''' the sales group by the invoice number. Afterwards it updates the two history tables.
    ''' </summary>
    Private Sub Posting(Fidsupplier As String, transaction As MySqlTransaction)
        ' ===== VALIDASI INPUT =====
        If String.IsNullOrEmpty(Fidsupplier) Then
            ' The method throws instead of showing a message so that SimpanFaktur rolls back.
            ' IdSupLbl is empty when SupplCombo_SelectedIndexChanged found no supplier.
            Throw New Exception("ID Supplier tidak boleh kosong")
        End If

        ' ===== AMBIL DATA SUPPLIER =====
        Dim akunpersediaan As String
        Dim akunpendapatan As String
        Dim akunhpp As String

        ' The reader sits in its own Using, so it is closed before the next command runs on the
        ' same connection.
        Using ambilnoakun As New MySqlCommand("SELECT no_akun_pendapatan, no_akun_persediaan, no_akun_hpp FROM supplier WHERE idsupplier = @idsupplier",
                DCon.MySqlKoneksi, transaction)
            ambilnoakun.Parameters.AddWithValue("@idsupplier", Fidsupplier)

            Using reader As MySqlDataReader = ambilnoakun.ExecuteReader()
                If Not reader.Read() Then
                    Throw New Exception("Supplier dengan ID '" & Fidsupplier & "' tidak ditemukan")
                End If

                ' DBNull.ToString returns an empty string, so NULL columns become empty text. The
                ' check below rejects an empty inventory or revenue account; an empty HPP account
                ' only skips its line.
                akunpersediaan = reader("no_akun_persediaan").ToString()
                akunpendapatan = reader("no_akun_pendapatan").ToString()
                akunhpp = reader("no_akun_hpp").ToString()

            End Using
        End Using

        ' ===== VALIDASI DATA AKUN =====
        If String.IsNullOrEmpty(akunpersediaan) OrElse String.IsNullOrEmpty(akunpendapatan) Then
            Throw New Exception("Data akun supplier tidak lengkap (no_akun_persediaan atau no_akun_pendapatan kosong)")
        End If

        ' ===== PERSIAPAN JURNAL =====
        Dim Periodeakun As String = CStr(DCon.PeriodeAkun.periode)

        Dim debit_persediaan As Decimal = TotalHargaSup.DecimalValue
        Dim kredit_pendapatan As Decimal = TotalCustomer.DecimalValue

        ' Only the case where both totals are zero or below is rejected. Sales of 50,000 with a
        ' purchase of 0 pass.
        If debit_persediaan <= 0 AndAlso kredit_pendapatan <= 0 Then
            Throw New Exception("Total harga tidak boleh 0 atau negatif")
        End If

        ' A journal number of 0 throws before any journal line or history row is touched, so the
        ' caller rolls the save back.
        Dim NomorJurnal As Integer = NoJurnal()
        If NomorJurnal = 0 Then
            Throw New Exception("Gagal Membuat Jurnal")
        End If
        ' ===== PROSES JURNAL =====
        Dim GQuery As String =
    "UPDATE ak_bukujurnal SET no = @no, tanggal = @tanggal, keterangan = @keterangan, debit = @debit, kredit = @kredit, periode = @periode, cors = @cors WHERE noreferensi = @noreferensi AND no_akun = @no_akun"


        ' One command serves every journal line. Parameters not reassigned keep their earlier
        ' values, so @no, @tanggal and @periode stay the same on every line.
        Dim CMD As New MySqlCommand(GQuery, DCon.MySqlKoneksi, transaction)


        ' These are placeholder values; each line overwrites them before it runs.
        CMD.Parameters.AddWithValue("@no", NomorJurnal)
        CMD.Parameters.AddWithValue("@tanggal", TglOrder.Value)
        CMD.Parameters.AddWithValue("@keterangan", "")
        CMD.Parameters.AddWithValue("@no_akun", "")
        CMD.Parameters.AddWithValue("@debit", 0.0)
        CMD.Parameters.AddWithValue("@kredit", 0.0)
        CMD.Parameters.AddWithValue("@periode", Periodeakun)
        CMD.Parameters.AddWithValue("@cors", "")
        CMD.Parameters.AddWithValue("@noreferensi", "")

        ' The purchase group uses the delivery note as its reference and the supplier id as cors.
        ' The inventory account is debited the purchase total.
        CMD.Parameters("@no").Value = NomorJurnal
        CMD.Parameters("@keterangan").Value = "Pembelian dari " & SupplCombo.Text
        CMD.Parameters("@no_akun").Value = akunpersediaan
        CMD.Parameters("@debit").Value = debit_persediaan
        CMD.Parameters("@kredit").Value = 0.0
        CMD.Parameters("@cors").Value = IdSupLbl.Text
        CMD.Parameters("@noreferensi").Value = no_suratjalan.Text
        CMD.ExecuteNonQuery()

        ' The same reference is credited the purchase total on 2-10-001, so a purchase of 80,000
        ' gives a debit and a credit of 80,000 each.
        CMD.Parameters("@no_akun").Value = "2-10-001"
        CMD.Parameters("@debit").Value = 0.0
        CMD.Parameters("@kredit").Value = debit_persediaan
        CMD.ExecuteNonQuery()
        ' The HPP line is written only when the supplier has an HPP account, and it debits the
        ' purchase total.
        If Not String.IsNullOrEmpty(akunhpp) Then
            CMD.Parameters("@no_akun").Value = akunhpp
            CMD.Parameters("@debit").Value = debit_persediaan
            CMD.Parameters("@kredit").Value = 0.0
            CMD.ExecuteNonQuery()
        End If

        ' From here on the lines use the invoice number as their reference and the customer id as
        ' cors.
        CMD.Parameters("@keterangan").Value = "Penjualan ke " & namaToko.Text
        CMD.Parameters("@noreferensi").Value = NoFaktur.Text
        CMD.Parameters("@cors").Value = idcustomer.Text

        ' With sales of 100,000 and a purchase of 80,000, inventory is credited 80,000 and
        ' 1-30-001 is debited 100,000.
        CMD.Parameters("@no_akun").Value = akunpersediaan
        CMD.Parameters("@debit").Value = 0.0
        CMD.Parameters("@kredit").Value = debit_persediaan
        CMD.ExecuteNonQuery()

        CMD.Parameters("@no_akun").Value = "1-30-001"
        CMD.Parameters("@debit").Value = kredit_pendapatan
        CMD.Parameters("@kredit").Value = 0.0
        CMD.ExecuteNonQuery()


        ' When the sales and purchase totals differ, 1-30-001 is set again to the same sales total
        ' as above.
        If kredit_pendapatan <> debit_persediaan Then
            CMD.Parameters("@no_akun").Value = "1-30-001"
            CMD.Parameters("@debit").Value = kredit_pendapatan
            CMD.Parameters("@kredit").Value = 0.0
            CMD.Parameters("@cors").Value = idcustomer.Text
            CMD.Parameters("@noreferensi").Value = NoFaktur.Text
            CMD.ExecuteNonQuery()
        End If


        ' The revenue account is credited the sales total, which pairs with the 1-30-001 debit.
        ' Sales of 100,000 give a debit and a credit of 100,000 each.
        CMD.Parameters("@no_akun").Value = akunpendapatan
        CMD.Parameters("@debit").Value = 0.0
        CMD.Parameters("@kredit").Value = kredit_pendapatan
        CMD.Parameters("@cors").Value = idcustomer.Text
        CMD.Parameters("@noreferensi").Value = NoFaktur.Text
        CMD.ExecuteNonQuery()
        CMD.Dispose()


        '========bukubesar hutang ke supllier
        SimpanHis(NoFaktur.Text, TglOrder.Value, 0D, 0, 0, idcustomer.Text, namaToko.Text, 0, "", TotalCustomer.DecimalValue, TglJatuhTempo.Value, TglOrder.Value, TotalCustomer.DecimalValue, transaction)
        ' SimpanHis, called just before, updates the history_terima row for this invoice with the
        ' sales total. This call updates the history_bayar row for the delivery note with the
        ' purchase total. Both calls pass zero for payment, difference, the paid flag and the
        ' journal number.
        SimpanHutang(no_suratjalan.Text, TglOrder.Value, 0D, 0, 0, IdSupLbl.Text, SupplCombo.Text, 0, "", TotalHargaSup.DecimalValue, TglJatuhTempo.Value, TglOrder.Value, TotalHargaSup.DecimalValue, transaction)

    End Sub

    Private Sub HargaSup()

    End Sub

    ''' <summary>
    ''' SimpanFaktur reports its own outcome and returns nothing, so the print button is enabled
    ''' after every attempt that passes these checks.
    ''' </summary>
    Private Sub SimpanBtn_Click(sender As Object, e As EventArgs) Handles SimpanBtn.Click
        ' Only empty text is rejected; a note number made only of spaces passes.
        If no_suratjalan.Text = "" Then
            MessageBox.Show("No. Surat Jalan Belum Terisi",
                "Cek Surat Jalan",
                MessageBoxButtons.OK,
                MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' With no rows there would be nothing to rebuild, so the save stops here.
        If DGOrder.Rows.Count = 0 Then
            MessageBox.Show("Item Barang Belum Terisi",
               "Cek Item Barang",
               MessageBoxButtons.OK,
                MessageBoxIcon.Warning)
            Exit Sub
        End If

        SimpanFaktur()
        CetakBtn.Enabled = True
    End Sub

    Private Sub TutupBtn_Click(sender As Object, e As EventArgs) Handles TutupBtn.Click
        ' Closing the form also raises FormClosed, which disposes DCon and the form again.
        DCon.Dispose()
        Me.Close()
    End Sub

    Private Sub OrderForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        DCon.Dispose()
        MyBase.Dispose()
    End Sub

    Private Sub CetakBtn_Click(sender As Object, e As EventArgs) Handles CetakBtn.Click
        ' Opens the print view modally and gives it the invoice number through FilterNoOrder.
        Dim Winform As New TampilOrder()
        With Winform
            .Text = "Nota Faktur"
            .FilterNoOrder = NoFaktur.Text
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Resolves the supplier id from the combo's text. When nothing matches, IdSupLbl is cleared,
    ''' and Posting then rejects it. This handler does not open the connection, so a closed
    ''' connection throws and lands in the warning, which leaves IdSupLbl unchanged.
    ''' </summary>
    Private Sub SupplCombo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SupplCombo.SelectedIndexChanged
        Using cmd As New MySqlCommand("SELECT idsupplier FROM supplier WHERE supplier = @supplier", DCon.MySqlKoneksi)
            cmd.Parameters.AddWithValue("@supplier", SupplCombo.Text)
            Try
                Dim result = cmd.ExecuteScalar()
                If result IsNot Nothing AndAlso Not IsDBNull(result) Then
                    IdSupLbl.Text = result.ToString()
                Else
                    IdSupLbl.Text = ""

                End If

            Catch ex As Exception
                MessageBox.Show("Supplier Tidak Ada di Database",
                                   "Cek Supplier",
                                       MessageBoxButtons.OK,
                                       MessageBoxIcon.Warning)
            End Try

        End Using
    End Sub

    Private Sub ButtonAdv1_Click(sender As Object, e As EventArgs)
        DGOrder.Rows.RemoveAt(DGOrder.CurrentCell.RowIndex)
    End Sub

    Private Sub LoadOrderBtn_Click(sender As Object, e As EventArgs) Handles LoadOrderBtn.Click
        ' CariOrder is shown modally; once it closes, focus moves to the delivery note field.
        With CariOrder
            .ShowDialog()

        End With


        no_suratjalan.Focus()

    End Sub

    Private Sub LoadBrgBtn_Click(sender As Object, e As EventArgs) Handles LoadBrgBtn.Click
        With CariItemEditFaktur
            ' The dialog receives the order number as its Text. The totals are recomputed after it
            ' closes so that they match the grid.
            .Text = NoOrderEdit.Text
            .ShowDialog()
        End With
        HitungTotal()
    End Sub

    ''' <summary>
    ''' Recalculates one row after certain cells change. It adjusts the remaining quantity from the
    ''' new input, then recomputes the customer amount, the supplier amount and the discounted
    ''' price, and finally refreshes the totals. Every exception is swallowed silently, which can
    ''' leave a row partly updated.
    ''' </summary>
    Private Sub DGOrder_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DGOrder.CellValueChanged
        ' Validasi awal
        If IsLoading Then Return
        Try
            If DGOrder.Rows.Count() = 0 Then
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try
        Try
            Dim col = DGOrder.Columns(e.ColumnIndex).Name
            ' Read plainly, this condition holds when the changed column is CDiskonCus, CInputQty,
            ' CQtyOrder, CQtyTerima or CQtySisa.
            If Not (col <> "CDiskonCus" AndAlso e.ColumnIndex <> CInputQty.Index AndAlso e.ColumnIndex <> CQtyOrder.Index AndAlso
               e.ColumnIndex <> CQtyTerima.Index) OrElse e.ColumnIndex = CQtySisa.Index Then
                ' The cell writes below raise this handler again; IsLoading keeps them from
                ' recalculating in turn (reset after the Try).
                IsLoading = True

                ' Convert turns Nothing into 0, so an empty quantity or price cell counts as zero.
                Dim InputQty = Convert.ToDouble(DGOrder.Item("CInputQty", e.RowIndex).Value)
                Dim HrgBrgCus = Convert.ToDecimal(DGOrder.Item("CHargaBrg", e.RowIndex).Value)
                Dim IsiPerdos As Double
                Dim QtyTerima = Convert.ToDouble(DGOrder.Item("CQtyTerima", e.RowIndex).Value)
                IsiPerdos = Convert.ToDouble(DGOrder.Item("CIsiPerdos", e.RowIndex).Value)

                If col <> "CDiskonCus" Then
                    ' Logic Qty Sisa Revisi: Meninjau pengurangan saat loading vs saat edit
                    If QtyTerima = 0 Then
                        DGOrder.Item("CQtySisa", e.RowIndex).Value = DGOrder.Item("CQtyOrder", e.RowIndex).Value - InputQty
                    Else
                        ' The remainder shifts by the difference from the previous input. With an
                        ' order of 10, a previous input of 4 and a remainder of 6, a new input of
                        ' 7 gives 3 and a new input of 2 gives 8. A negative input matches no
                        ' branch, so the remainder is left unchanged.
                        If InputQty > QtyTerima Then
                            DGOrder.Item("CQtySisa", e.RowIndex).Value = DGOrder.Item("CQtySisa", e.RowIndex).Value - (InputQty - QtyTerima)
                        ElseIf InputQty > 0 And InputQty < QtyTerima Then
                            DGOrder.Item("CQtySisa", e.RowIndex).Value = DGOrder.Item("CQtySisa", e.RowIndex).Value + (QtyTerima - InputQty)
                        ElseIf InputQty = QtyTerima Then
                            DGOrder.Item("CQtySisa", e.RowIndex).Value = DGOrder.Item("CQtyOrder", e.RowIndex).Value - DGOrder.Item("CQtyTerima", e.RowIndex).Value
                        ElseIf InputQty = 0 Then
                            DGOrder.Item("CQtySisa", e.RowIndex).Value = DGOrder.Item("CQtyOrder", e.RowIndex).Value - InputQty
                            DGOrder.Item("CQtyTerima", e.RowIndex).Value = 0
                        End If
                        ' The next edit of this row is measured from this input.
                        DGOrder.Item("CQtyTerima", e.RowIndex).Value = InputQty
                    End If
                End If

                ' The gross amount is quantity times price times the content per box. An input of
                ' 2 at 5,000 with 12 per box gives 120,000. The Double product is converted to
                ' Decimal.
                Dim TotalHargaCustomer = New Decimal(InputQty * HrgBrgCus * IsiPerdos)
                Dim TxtDisk = If(DGOrder.Item("CDiskonCus", e.RowIndex).Value Is Nothing, "", DGOrder.Item("CDiskonCus", e.RowIndex).Value.ToString())
                Dim DiskonItemCustomer = GlobalFunction.HitungDiskonFl(TxtDisk, TotalHargaCustomer)

                ' The discounted result is written both to the line amount and to CHargaDiskon.
                DGOrder.Item("CJumlahCustomer", e.RowIndex).Value = DiskonItemCustomer
                ' The CHargaSup text is applied to the same customer gross amount to give the
                ' supplier amount. CStr turns Nothing into an empty string.
                DGOrder.Item("CJumlahHargaSup", e.RowIndex).Value = GlobalFunction.HitungDiskonFl(CStr(DGOrder.Item("CHargaSup", e.RowIndex).Value), TotalHargaCustomer)
                DGOrder.Item("CHargaDiskon", e.RowIndex).Value = DiskonItemCustomer

                HitungTotal()
            End If
        Catch ex As Exception

        End Try
        ' This sits outside the Try, so the guard is cleared even after an error.
        IsLoading = False
    End Sub
    ''' <summary>
    ''' Updates the history_terima row matched by the invoice number, and writes empty text to
    ''' akunbank and bank. If no row matches, nothing changes and no error is raised.
    ''' </summary>
    Public Sub SimpanHis(ByVal Nofaktur As String, ByVal Tanggalinput As Date, ByVal TerimaTagihan As Decimal, selisih As Decimal, ByVal lunas As Integer, Xidcustomer As String, Xnamatoko As String, nojurnal As Long, norefbank As String, sisa As Decimal, jatuhtempo As Date, tanggalfaktur As Date, totalorder As Decimal, Optional transaction As MySqlTransaction = Nothing)
        Dim QUpdateHisto As String = "UPDATE history_terima SET selisih = @selisih, " &
  "terimatagihan = @terimatagihan, " &
  "lunas = @lunas, " &
  "idcustomer = @idcustomer, " &
  "namatoko = @namatoko, " &
  "nojurnal = @nojurnal, " &
  "sisa = @sisa, " &
  "jatuhtempo = @jatuhtempo, " &
  "tanggalfaktur = @tanggalfaktur, totalorder = @totalorder, " &
  "akunbank = @akunbank, bank = @bank " &
  "WHERE nofaktur = @nofaktur"
        Dim cmdhisto = New MySqlCommand(QUpdateHisto, DCon.MySqlKoneksi)
        ' Jika transaction disediakan, gunakan parameter ini
        If transaction IsNot Nothing Then
            cmdhisto.Transaction = transaction

        End If

        With cmdhisto.Parameters
            .AddWithValue("@nofaktur", Nofaktur)
            .AddWithValue("@selisih", selisih)
            .AddWithValue("@terimatagihan", TerimaTagihan)
            .AddWithValue("@lunas", lunas)
            .AddWithValue("@idcustomer", Xidcustomer)
            .AddWithValue("@namatoko", Xnamatoko)
            .AddWithValue("@nojurnal", nojurnal)
            .AddWithValue("@sisa", sisa)
            .AddWithValue("@jatuhtempo", jatuhtempo)
            .AddWithValue("@tanggalfaktur", tanggalfaktur)
            .AddWithValue("@totalorder", totalorder)
            .AddWithValue("@akunbank", "")
            .AddWithValue("@bank", "")

        End With

        cmdhisto.ExecuteNonQuery()
        cmdhisto.Dispose()
    End Sub

    ''' <summary>
    ''' Same shape as SimpanHis, but it targets history_bayar. The supplier id and name are stored
    ''' in the columns named idcustomer and namatoko.
    ''' </summary>
    Public Sub SimpanHutang(ByVal Nofaktur As String, ByVal Tanggalinput As Date, ByVal TerimaTagihan As Decimal, selisih As Decimal, ByVal lunas As Integer, Xidsupplier As String, Xsupplier As String, nojurnal As Long, norefbank As String, sisa As Decimal, jatuhtempo As Date, tanggalfaktur As Date, totalorder As Decimal, Optional transaction As MySqlTransaction = Nothing)
        Dim QUpdateHisto As String = "UPDATE history_bayar SET selisih = @selisih, " &
  "terimatagihan = @terimatagihan, " &
  "lunas = @lunas, " &
  "idcustomer = @idcustomer, " &
  "namatoko = @namatoko, " &
  "nojurnal = @nojurnal, " &
  "sisa = @sisa, " &
  "jatuhtempo = @jatuhtempo, " &
  "tanggalfaktur = @tanggalfaktur, totalorder = @totalorder, " &
  "akunbank = @akunbank, bank = @bank " &
  "WHERE nofaktur = @nofaktur"
        Dim cmdhisto = New MySqlCommand(QUpdateHisto, DCon.MySqlKoneksi)
        ' Jika transaction disediakan, gunakan parameter ini
        If transaction IsNot Nothing Then
            cmdhisto.Transaction = transaction

        End If

        With cmdhisto.Parameters
            .AddWithValue("@nofaktur", Nofaktur)
            .AddWithValue("@selisih", selisih)
            .AddWithValue("@terimatagihan", TerimaTagihan)
            .AddWithValue("@lunas", lunas)
            .AddWithValue("@idcustomer", Xidsupplier)
            .AddWithValue("@namatoko", Xsupplier)
            .AddWithValue("@nojurnal", nojurnal)
            .AddWithValue("@sisa", sisa)
            .AddWithValue("@jatuhtempo", jatuhtempo)
            .AddWithValue("@tanggalfaktur", tanggalfaktur)
            .AddWithValue("@totalorder", totalorder)
            .AddWithValue("@akunbank", "")
            .AddWithValue("@bank", "")

        End With

        cmdhisto.ExecuteNonQuery()
        cmdhisto.Dispose()
    End Sub

    ''' <summary>
    ''' The due date is the order date plus the term, or the order date itself when the term is zero
    ''' or less. A term of 0 keeps the same day.
    ''' </summary>
    Private Sub TglOrder_ValueChanged(sender As Object, e As EventArgs) Handles TglOrder.ValueChanged
        If JatuhTempo.IntegerValue > 0 Then
            TglJatuhTempo.Value = TglOrder.Value.AddDays(JatuhTempo.IntegerValue)
        Else
            TglJatuhTempo.Value = TglOrder.Value
        End If
    End Sub

    ''' <summary>
    ''' After confirmation, this runs in its own transaction. It reverses the current row's input
    ''' quantity on the customer and supplier order lines, then deletes that item's detail rows from
    ''' the invoice. The grid row is removed only after the commit. The customer order is taken from
    ''' NoOrderEdit, not from the row's dno_order.
    ''' </summary>
    Private Sub ButtonAdv1_Click_1(sender As Object, e As EventArgs) Handles ButtonAdv1.Click
        Try
            If MessageBox.Show("Hapus Item Barang",
                                "Konfirmasi",
                                 MessageBoxButtons.YesNo,
                                  MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

                Dim nosupp As String = ""
                ' A missing result and a failing query both show the same warning. Exit Sub inside
                ' the Using still disposes the command.
                Using ambilfj As New MySqlCommand("SELECT no_ordersup FROM order_sup WHERE no_order = @no_order", DCon.MySqlKoneksi)
                    ambilfj.Parameters.AddWithValue("@no_order", NoOrderEdit.Text)
                    Try
                        Dim hasil = ambilfj.ExecuteScalar()
                        If hasil Is Nothing OrElse IsDBNull(hasil) Then
                            MessageBox.Show("NoOrder Customer Belum Pernah Dibuatkan Order Ke Supplier",
                                            "Cek No Order",
                                            MessageBoxButtons.OK,
                                            MessageBoxIcon.Warning)
                            Exit Sub
                        Else
                            nosupp = hasil.ToString()

                        End If
                    Catch ex As Exception
                        MessageBox.Show("NoOrder Customer Belum Pernah Dibuatkan Order Ke Supplier",
                                            "Cek No Order",
                                            MessageBoxButtons.OK,
                                            MessageBoxIcon.Warning)
                        Exit Sub

                    End Try

                End Using



                ' Set transaction to Nothing initially
                Dim KoneksiTrans As MySqlTransaction = Nothing

                Try
                    If DCon.MySqlKoneksi.State <> ConnectionState.Open Then
                        DCon.MySqlKoneksi.Open()
                    End If

                    ' Begin transaction
                    KoneksiTrans = DCon.MySqlKoneksi.BeginTransaction()

                    ' The quantity reversed is the grid's input value, not the stored qtykirim. A
                    ' missing current row throws, and the Catch below rolls the transaction back.
                    Dim QtyTerima As Double = Convert.ToDouble(DGOrder.Item("CInputQty", DGOrder.CurrentRow.Index).Value)
                    Dim Kodebrg As String = DGOrder(0, DGOrder.CurrentRow.Index).Value.ToString
                    Using hapusItem As New MySqlCommand("UPDATE order_customer_dtl SET qtykirim = qtykirim - @terima, " &
                                            "qtysisa = qtysisa + @terima " &
                        "WHERE no_order = @no_order AND kodebrg = @kodebrg;" &
                        "UPDATE order_sup_dtl SET qtykirim = qtykirim - @terima, " &
                        "qtysisa = qtysisa + @terima WHERE no_ordersup = @no_ordersup AND kodebrg = @kodebrg;DELETE FROM faktur_jual_dtl WHERE kodebrg = @kodebrg AND no_faktur = @no_faktur", DCon.MySqlKoneksi, KoneksiTrans)
                        ' With an input of 5 and a stored qtykirim of 8 and qtysisa of 2, the
                        ' order line becomes 3 and 7.
                        hapusItem.Parameters.AddWithValue("@terima", QtyTerima)
                        hapusItem.Parameters.AddWithValue("@no_order", NoOrderEdit.Text)
                        hapusItem.Parameters.AddWithValue("@no_ordersup", nosupp)
                        hapusItem.Parameters.AddWithValue("@kodebrg", Kodebrg)
                        ' The DELETE removes every detail row of this invoice that carries this
                        ' item code.
                        hapusItem.Parameters.AddWithValue("@no_faktur", NoFaktur.Text)
                        hapusItem.ExecuteNonQuery()
                    End Using

                    KoneksiTrans.Commit()



                    ' CurrentCell's row is the same row that CurrentRow gave above. The stored
                    ' header totals change only on the next save.
                    DGOrder.Rows.RemoveAt(DGOrder.CurrentCell.RowIndex)
                    HitungTotal()
                    MessageBox.Show("Item Berhasil Dihapus",
                            "Info",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Information)
                Catch ex As Exception
                    ' Rollback transaction on error
                    If KoneksiTrans IsNot Nothing Then
                        Try
                            KoneksiTrans.Rollback()
                        Catch rollbackEx As Exception
                        End Try
                    End If

                    MessageBox.Show("Gagal Menghapus Item: " & ex.Message,
                           "Error",
                           MessageBoxButtons.OK,
                           MessageBoxIcon.Error)
                Finally
                    ' Cleanup transaction
                    If KoneksiTrans IsNot Nothing Then
                        KoneksiTrans.Dispose()
                    End If
                End Try
            End If
        Catch ex As Exception
            ' Errors thrown outside the inner transaction handling, such as from the confirmation
            ' step, end up here.
            MessageBox.Show("Gagal Menghapus " & ex.Message,
                           "Pilih Yg Mau Dihapus",
                           MessageBoxButtons.OK,
                           MessageBoxIcon.Warning)
        End Try
    End Sub

    Private Sub EditFaktur_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
