Imports MySql.Data.MySqlClient
''' <summary>
''' Form that turns customer order lines into a sales invoice. It writes the header and detail rows,
''' moves delivered quantities on both the customer and supplier order lines, posts journal entries,
''' and records a receivable and a payable history row. The interactive path is SimpanBtn_Click and
''' the unattended path is AutoSimpanFaktur; both end in SimpanFaktur, which calls Posting, which
''' calls SimpanHis and SimpanHutang.
''' </summary>
Public Class FakturPenjualanFrm
	''' <summary>
	''' Shared connection helper used for lookups, journal posting and history inserts. SimpanFaktur
	''' opens a separate connection from DCon.connection_string for the invoice rows. DCon is
	''' disposed when the form closes.
	''' </summary>
	Dim DCon As New Mysql_class
	Public ModeForm As Boolean = True
	Private Sub OrderForm_Shown(sender As Object, e As EventArgs) Handles Me.Shown

	End Sub

	''' <summary>
	''' Entry point for both form load and the Baru button, so a new invoice always starts from the
	''' state LoadData sets.
	''' </summary>
	Private Sub mulai()
		LoadData()
	End Sub

	''' <summary>
	''' Resets the header fields, the totals and the grid for a new invoice, and fetches a fresh
	''' invoice number. The delivery note number, the supplier fields and TotalHargaSup are not
	''' cleared here and keep their previous values.
	''' </summary>
	Private Sub LoadData()
		' The number is only taken when the header row is inserted, so SimpanBtn_Click checks it
		' again with CariNoFaktur before saving.
		NoFaktur.Text = NoFaktur_Auto()
		NoOrder.Text = ""
		TglOrder.Value = Now.Date
		idcustomer.Text = ""
		Contact.Text = ""
		Alamat.Text = ""
		namaToko.Text = ""
		Telp.Text = ""
		JatuhTempo.IntegerValue = 0
		' Starts the due date equal to the order date because the term is reset to 0 just above.
		TglJatuhTempo.Value = Now.Date
		TotalCustomer.DecimalValue = 0
		DGOrder.Rows.Clear()
		TglOrder.Focus()
		Dim Dtabel As New DataTable
		Dim Dstring As String = "SELECT tahun FROM masterbrg_pricelist GROUP BY tahun order by tahun DESC"
		Dim DCmd As New MySqlCommand(Dstring, DCon.MySqlKoneksi)
		Dim DAdapter As New MySqlDataAdapter(DCmd)
		DAdapter.Fill(Dtabel)
	End Sub

	''' <summary>
	''' Builds invoice numbers as _KodeTransaksi plus the current yyyyMM, a dash and a five-digit
	''' sequence. The sequence continues from the highest existing number with the same first eight
	''' characters. A month with no invoices yet matches nothing, so the sequence restarts at 00001
	''' each month. The eight-character match only lines up with the prefix when _KodeTransaksi is
	''' two characters long.
	''' </summary>
	Private Function NoFaktur_Auto() As String
		Dim TL As String = _KodeTransaksi
		Dim OutPutKode, tmp, TmpUrutan, TmpNo, UrutanX As String
		OutPutKode = ""
		tmp = (TL + Now.Date.ToString("yyyyMM"))
		TmpUrutan = ""
		Dim InsCmd As String = String.Format("Select max(no_faktur) from faktur_jual where left(no_faktur,8)='{0}'", tmp)
		' MAX over no rows returns DBNull, which selects the first number of the month. Otherwise
		' the same query runs a second time to read the value.
		If IsDBNull(MySqlHelper.ExecuteScalar(DCon.MySqlKoneksi, InsCmd)) Then
			OutPutKode = tmp + "-" + "00001"
		Else
			TmpNo = CStr(MySqlHelper.ExecuteScalar(DCon.MySqlKoneksi, InsCmd))
			UrutanX = Microsoft.VisualBasic.Left(TmpNo, 8)
			' Adds one to the last five characters and left-pads by prepending zeros and keeping
			' the right five. For example, a maximum ending in -00041 gives 41 + 1 = 42, "000042"
			' becomes "00042", and the result ends in -00042. After 99999 the right five digits of
			' "0000100000" are "00000".
			TmpUrutan = Microsoft.VisualBasic.Right("0000" & CStr(Convert.ToInt32(Microsoft.VisualBasic.Right(TmpNo, 5)) + 1), 5)
			OutPutKode = UrutanX + "-" + TmpUrutan
		End If
		Return OutPutKode
	End Function

	''' <summary>
	''' Takes the columns of the chosen autocomplete item by position: 1 shop name, 2 contact, 3
	''' phone, 4 address, 5 term in days. Item 0 is not copied here. The due date is then order date
	''' plus term.
	''' </summary>
	Private Sub CusAuto_AutoCompleteItemSelected(sender As Object, args As Syncfusion.Windows.Forms.Tools.AutoCompleteItemEventArgs) Handles CusAuto.AutoCompleteItemSelected
		namaToko.Text = args.ItemArray(1).ToString
		Contact.Text = args.ItemArray(2).ToString
		Telp.Text = args.ItemArray(3).ToString
		Alamat.Text = args.ItemArray(4).ToString
		JatuhTempo.IntegerValue = args.ItemArray(5)
		TglJatuhTempo.Value = TglOrder.Value.AddDays(JatuhTempo.IntegerValue)
	End Sub

	Private Sub kodebrg_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
		Handles idcustomer.KeyDown, TglOrder.KeyDown, TglJatuhTempo.KeyDown, JatuhTempo.KeyDown

		' Turns Enter into Tab on the listed header controls so the user can move through the
		' fields with Enter.
		If e.KeyCode = Keys.Enter Then
			SendKeys.Send("{TAB}")
		End If
	End Sub

	''' <summary>
	''' Sums the customer amount and supplier amount columns over every grid row into the two total
	''' boxes. An empty grid gives 0 for both. SimpanFaktur and Posting read these boxes, so the
	''' totals must be current before saving.
	''' </summary>
	Public Sub HitungTotal()
		Dim TotalJmlCus, TotalJumlahHargaSup As Decimal
		Dim I As Integer
		For I = 0 To DGOrder.Rows.Count - 1
			TotalJmlCus += DGOrder.Item("CJumlahCustomer", I).Value
			TotalJumlahHargaSup += DGOrder.Item("CJumlahHargaSup", I).Value
		Next
		TotalCustomer.DecimalValue = TotalJmlCus
		TotalHargaSup.DecimalValue = TotalJumlahHargaSup
	End Sub

	Private Sub JatuhTempo_TextChanged(sender As Object, e As EventArgs) Handles JatuhTempo.TextChanged
		' Keeps the due date equal to order date plus term whenever the term changes.
		' TglOrder_ValueChanged covers the other direction.
		TglJatuhTempo.Value = TglOrder.Value.AddDays(JatuhTempo.IntegerValue)
	End Sub

	Private Sub DGOrder_CellFormatting(sender As Object, e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DGOrder.CellFormatting
		' Sets the style on the whole column the first time a numeric cell is formatted. Quantity
		' columns get three decimals and every other numeric column gets two.
		If IsNumeric(e.Value) Then
			DGOrder.Columns(e.ColumnIndex).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
			If (e.ColumnIndex = CQtyOrder.Index) Or (e.ColumnIndex = CQtySisa.Index) Or (e.ColumnIndex = CQtyTerima.Index) Or (e.ColumnIndex = CInputQty.Index) Then
				DGOrder.Columns(e.ColumnIndex).DefaultCellStyle.Format = "N3"
			Else
				DGOrder.Columns(e.ColumnIndex).DefaultCellStyle.Format = "N2"
			End If
		End If
	End Sub

	''' <summary>
	''' Saves the invoice shown on the form. With silent True, each failure throws an exception with
	''' the reason instead of showing a message box, which lets AutoSimpanFaktur report errors to
	''' its caller.
	''' </summary>
	Private Sub SimpanFaktur(Optional silent As Boolean = False)
		Dim NoOrderSup As String
		Try
			' Looks up the supplier order linked to the header order number. A missing row gives
			' Nothing, which CStr turns into an empty string and which the check below catches.
			' DBNull makes CStr throw and lands in the catch.
			NoOrderSup = CStr(MySqlHelper.ExecuteScalar(DCon.MySqlKoneksi, "Select no_ordersup from order_sup where no_order=@no_order", New MySqlParameter("@no_order", Me.NoOrder.Text)))
		Catch ex As Exception
			If silent Then Throw New Exception(String.Format("Order supplier untuk {0} belum dibuat: {1}", Me.NoOrder.Text, ex.Message), ex)
			MessageBox.Show("NoOrder Customer Belum Pernah Dibuatkan Order Ke Supplier", "Cek No Order", MessageBoxButtons.OK, MessageBoxIcon.Warning)
			Return
		End Try
		If String.IsNullOrEmpty(NoOrderSup) Then
			If silent Then Throw New Exception(String.Format("Order supplier untuk {0} belum dibuat", Me.NoOrder.Text))
			MessageBox.Show("NoOrder Customer Belum Pernah Dibuatkan Order Ke Supplier", "Cek No Order", MessageBoxButtons.OK, MessageBoxIcon.Warning)
			Return
		End If

		' Header insert. It uses the totals currently in TotalCustomer and TotalHargaSup, so those
		' must have been recalculated from the grid beforehand.
		Dim CmdText = "insert into faktur_jual SET no_faktur=@no_faktur,no_suratjalan=@no_suratjalan,
            no_order=@no_order,tgl_order=@tgl_order,
            idcustomer=@idcustomer,namatoko=@namatoko,contact=@contact,alamat=@alamat,
            telp=@telp,total_order=@total_order,tgl_jatuhtempo=@tgl_jatuhtempo,
            term=@term,idsupplier=@idsupplier,supplier=@supplier,total_beli=@total_beli;"
		' A dedicated connection holds the transaction for the header, the detail rows and the
		' quantity updates, committed together after the last grid row.
		Using cn As New MySqlConnection(DCon.connection_string)
			cn.Open()
			Dim Trans As MySqlTransaction = cn.BeginTransaction()
			Dim CMD1 As New MySqlCommand(CmdText, cn)
			With CMD1
				.Parameters.AddWithValue("no_faktur", NoFaktur.Text)
				.Parameters.AddWithValue("no_suratjalan", no_suratjalan.Text)
				.Parameters.AddWithValue("no_order", NoOrder.Text)
				.Parameters.AddWithValue("tgl_order", TglOrder.Value)
				.Parameters.AddWithValue("idcustomer", idcustomer.Text)
				.Parameters.AddWithValue("namatoko", namaToko.Text)
				.Parameters.AddWithValue("contact", Contact.Text)
				.Parameters.AddWithValue("alamat", Alamat.Text)
				.Parameters.AddWithValue("telp", Telp.Text)
				.Parameters.AddWithValue("total_order", TotalCustomer.DecimalValue)
				.Parameters.AddWithValue("tgl_jatuhtempo", TglJatuhTempo.Value)
				.Parameters.AddWithValue("term", JatuhTempo.IntegerValue)
				.Parameters.AddWithValue("idsupplier", IdSupLbl.Text)
				.Parameters.AddWithValue("supplier", SupplCombo.Text)
				.Parameters.AddWithValue("total_beli", TotalHargaSup.DecimalValue)
				Try
					' A failing header insert is reported as a duplicate invoice number. Returning
					' leaves the transaction uncommitted, and disposing the connection at the end
					' of the Using block discards it.
					.ExecuteNonQuery()
				Catch ex As Exception
					If silent Then Throw New Exception(String.Format("Gagal menyimpan faktur {0}: {1}", NoFaktur.Text, ex.Message), ex)
					MessageBox.Show("No Faktur Double", "Klik Tombol Baru", MessageBoxButtons.OK, MessageBoxIcon.Warning)
					Return
				End Try

			End With
			' Each execution of CMD2 runs three statements for one grid row: insert the invoice
			' line, add the received quantity to qtykirim and subtract it from qtysisa on the
			' customer order line, and then do the same on the supplier order line. The customer
			' and supplier lines are matched by kodebrg.
			Dim CmdText2 = "Insert Into faktur_jual_dtl set no_faktur=@no_faktur,kodebrg=@kodebrg,namabrg=@namabrg,
            qtyorder=@qtyorder,qtyterima=@qtyterima,harga=@harga,diskon_customer=@diskon_customer,harga_stdiskon=@harga_stdiskon,
            diskonrp=@diskonrp,subtotal=@subtotal,satuan=@satuan,isiperdos=@isiperdos,subtotalsup=@subtotalsup,dno_order=@dno_order;
            update order_customer_dtl SET qtykirim=qtykirim+@qtyterima,qtysisa=qtysisa-@qtyterima where 
               no_order=@no_order and kodebrg=@kodebrg;"

			Dim CmdText3 = "Update order_sup_dtl Set qtykirim=qtykirim+@qtyterima,qtysisa=qtysisa-@qtyterima where 
               no_ordersup=@no_ordersup and kodebrg=@kodebrg"
			Dim PDR As New BarangClass
			Dim CMD2 As New MySqlCommand(CmdText2 + CmdText3, cn)
			With CMD2
				Dim I As Integer
				' XZ marks whether the parameters exist yet. The first row adds them, and later
				' rows only overwrite their values. no_ordersup is added once, so every row
				' updates lines of the same supplier order.
				Dim XZ As Integer = 0
				Try
				For I = 0 To DGOrder.Rows.Count - 1
					' Each row carries its own order number, which replaces the header field. The
					' updates below use the row's order, and after the loop NoOrder.Text holds the
					' last row's order number.
					Me.NoOrder.Text = DGOrder("CNo_Order", I).Value
					'Update ke order customer diskon_customer
					Dim CmdTextx = "Update order_customer_dtl set diskon_customer=@diskon_customer 
                                where no_order=@no_order and kodebrg=@kodebrg"
					' Writes the discount as edited in the grid back to the customer order line
					' before the invoice line is inserted. The item code is always taken from grid
					' column 0.
					MySqlHelper.ExecuteNonQuery(cn, CmdTextx, New MySqlParameter("@diskon_customer", DGOrder("CDiskonCus", I).Value), New MySqlParameter("@no_order", Me.NoOrder.Text), New MySqlParameter("@kodebrg", DGOrder(0, I).Value))

					If XZ = 0 Then
						.Parameters.AddWithValue("no_faktur", NoFaktur.Text)
						.Parameters.AddWithValue("no_order", NoOrder.Text)
						.Parameters.AddWithValue("kodebrg", DGOrder(0, I).Value)
						.Parameters.AddWithValue("namabrg", DGOrder("CNamaBrg", I).Value)
						.Parameters.AddWithValue("qtyorder", DGOrder("CQtyOrder", I).Value)
						' The received quantity is parsed from the cell's text with the current
						' culture. A blank or non-numeric cell throws, and the whole save rolls
						' back.
						.Parameters.AddWithValue("qtyterima", Double.Parse(DGOrder("CInputQty", I).Value.ToString))
						.Parameters.AddWithValue("harga", DGOrder("CHargaBrg", I).Value)
						.Parameters.AddWithValue("diskon_customer", DGOrder("CDiskonCus", I).Value)
						.Parameters.AddWithValue("harga_stdiskon", DGOrder("CHargaDiskon", I).Value)
						' The supplier-discount grid column is stored in diskonrp.
						' AutoSimpanFaktur reads diskonrp back into the same column.
						.Parameters.AddWithValue("diskonrp", DGOrder("CHargaSup", I).Value)
						.Parameters.AddWithValue("satuan", DGOrder("CSatuan", I).Value)
						.Parameters.AddWithValue("isiperdos", DGOrder("CIsiPerdos", I).Value)
						.Parameters.AddWithValue("subtotal", DGOrder("CJumlahCustomer", I).Value)
						.Parameters.AddWithValue("subtotalsup", DGOrder("CJumlahHargaSup", I).Value)
						.Parameters.AddWithValue("dno_order", NoOrder.Text)
						.Parameters.AddWithValue("no_ordersup", NoOrderSup)
						XZ = 1
					Else
						.Parameters("no_faktur").Value = NoFaktur.Text
						.Parameters("no_order").Value = NoOrder.Text
						.Parameters("kodebrg").Value = DGOrder(0, I).Value
						.Parameters("namabrg").Value = DGOrder("CNamaBrg", I).Value
						.Parameters("qtyorder").Value = DGOrder("CQtyOrder", I).Value
						.Parameters("qtyterima").Value = Double.Parse(DGOrder("CInputQty", I).Value.ToString)
						.Parameters("harga").Value = DGOrder("CHargaBrg", I).Value
						.Parameters("diskon_customer").Value = DGOrder("CDiskonCus", I).Value
						.Parameters("harga_stdiskon").Value = DGOrder("CHargaDiskon", I).Value
						.Parameters("diskonrp").Value = DGOrder("CHargaSup", I).Value
						.Parameters("Isiperdos").Value = DGOrder("CIsiPerdos", I).Value
						.Parameters("satuan").Value = DGOrder("CSatuan", I).Value
						.Parameters("subtotal").Value = DGOrder("CJumlahCustomer", I).Value
						.Parameters("subtotalsup").Value = DGOrder("CJumlahHargaSup", I).Value
						.Parameters("dno_order").Value = NoOrder.Text
					End If
					' Runs the three statements for this row on the transaction's connection.
					.ExecuteNonQuery()
					'Cek semua barang yg di pesan Apakah sudah datang semua
					Dim sqlstring As String = "select sum(a.qtysisa) from  order_customer_dtl a  where a.no_order=@no_order group by no_order"
					Dim cmd As New MySqlCommand(sqlstring, cn)
					cmd.Parameters.AddWithValue("@no_order", Me.NoOrder.Text)
					' The sum is read as Decimal, so any fractional remainder keeps the order open.
					' An order with no detail rows yields Nothing, which reads as 0, and both
					' orders are then marked received.
					Dim CekOrder As Decimal = cmd.ExecuteScalar
					' Once no quantity remains open on any line of the order, both the customer
					' order and the supplier order with that no_order are marked as received.
					If CekOrder = 0 Then
						'Jika Semua sudah ada diupdate STATUS ORDER pada ORDER
						Dim str As String = "UPDATE order_customer set status_order='SUDAH TERIMA' where no_order=@no_order;
                        UPDATE order_sup set status_order='SUDAH TERIMA' where no_order=@no_order"
						Dim Xcmd As New MySqlCommand(str, cn)
						Xcmd.Parameters.AddWithValue("@no_order", NoOrder.Text)
						Xcmd.ExecuteNonQuery()
						Xcmd.Dispose()
					End If
					cmd.Dispose()
				Next
					' Commits only after every row succeeded, so the header, all invoice lines and
					' all quantity changes are saved together or not at all.
					Trans.Commit()
				Catch ex As Exception
					' Any failure inside the row loop undoes the header insert, the earlier rows
					' and their quantity updates.
					Trans.Rollback()
					If silent Then Throw New Exception(String.Format("Gagal menyimpan detail faktur {0}: {1}", NoFaktur.Text, ex.Message), ex)
					MessageBox.Show("Gagal Menyimpan Detail Faktur: " & ex.Message, "Simpan Faktur", MessageBoxButtons.OK, MessageBoxIcon.Warning)
					Return
				End Try
				PDR.Dispose()

				'Posting Jurnal
				Posting(IdSupLbl.Text, silent)

			End With
		End Using
		' In silent mode success is signalled only by returning without an exception.
		If Not silent Then MessageBox.Show("Faktur Sudah Tersimpan", "Faktur Tersimpan", MessageBoxButtons.OK, MessageBoxIcon.Information)

	End Sub

	''' <summary>
	''' Returns one of an item's account columns from masterbrg, chosen by jenisakun ("HPP", "Jual"
	''' or "Persediaan"). Any other value skips every query and returns 0.
	''' </summary>
	Private Function ambil_noakun(_kodebrg As String, jenisakun As String) As String
		Dim ak = 0
		Select Case jenisakun
			Case "HPP"
				ak = MySqlHelper.ExecuteScalar(DCon.MySqlKoneksi, "select akun_HPP from masterbrg where kodebrg=@kodebrg", New MySqlParameter("@kodebrg", _kodebrg))
			Case "Jual"
				ak = MySqlHelper.ExecuteScalar(DCon.MySqlKoneksi, "select akun_penjualan from masterbrg where kodebrg=@kodebrg", New MySqlParameter("@kodebrg", _kodebrg))
			Case "Persediaan"
				ak = MySqlHelper.ExecuteScalar(DCon.MySqlKoneksi, "select akun_persediaan from masterbrg where kodebrg=@kodebrg", New MySqlParameter("@kodebrg", _kodebrg))
		End Select
		Return ak
	End Function

	''' <summary>
	''' Writes two balanced journal entries and then the two history rows. The first entry, with one
	''' journal number, debits the supplier's inventory account and credits a fixed account with the
	''' supplier total. The second entry, with a newly read number, debits COGS and credits
	''' inventory with the supplier total, then debits a fixed account and credits revenue with the
	''' customer total. For example, with a supplier total of 800 and a customer total of 1000, the
	''' first entry is 800 against 800 and the second has 1800 in debits against 1800 in credits.
	''' </summary>
	Private Sub Posting(Fidsupplier As String, silent As Boolean)

		Dim qstring As String = "select no_akun_pendapatan,no_akun_persediaan,no_akun_hpp from supplier where 
                                    idsupplier=@idsupplier"
		Dim DCmd As New MySqlCommand(qstring, DCon.MySqlKoneksi)
		DCmd.Parameters.AddWithValue("@idsupplier", Fidsupplier)
		Dim DAdapter As New MySqlDataAdapter(DCmd)
		Dim DSet As New DataTable
		DAdapter.Fill(DSet)
		' If IdSupLbl matches no supplier, DSet(0) throws here before anything is posted, while
		' the invoice itself is already committed.
		Dim akunpersediaan As String = DSet(0).Item("no_akun_persediaan")
		Dim akunpendapatan As String = DSet(0).Item("no_akun_pendapatan")
		Dim akunhpp As String = DSet(0).Item("no_akun_hpp")

		' The accounting period is placed into the SQL text, so every journal line of this posting
		' carries the same period.
		Dim PD As Integer = DCon.PeriodeAkun.periode

		Dim Iquery = String.Format("insert into ak_bukujurnal SET no=@no,tanggal=@tanggal,noreferensi=@noreferensi,keterangan=@keterangan,
             no_akun=@no_akun,debit=@debitX,kredit=@kreditX,periode={0},cors=@cors", PD)

		' One number is shared by both lines of the purchase entry. A second read further down
		' gives the number used for the four sale lines.
		Dim NoJur = globalMod.NoJurnal
		Dim totalBeliSup As Decimal = TotalHargaSup.DecimalValue
		Dim totalJualCus As Decimal = TotalCustomer.DecimalValue
		' Purchase lines reference the delivery note number and carry the supplier id in cors. The
		' sale lines further down reference the invoice number and carry the customer id.
		Dim XSQLParam As MySqlParameter() = {New MySqlParameter("no", NoJur),
								New MySqlParameter("tanggal", TglOrder.Value),
								New MySqlParameter("noreferensi", no_suratjalan.Text),
								New MySqlParameter("keterangan", "Pembelian dari " & SupplCombo.Text),
								New MySqlParameter("no_akun", akunpersediaan),
								New MySqlParameter("debitX", totalBeliSup),
								New MySqlParameter("kreditX", 0.00),
								New MySqlParameter("cors", IdSupLbl.Text)}
		MySqlHelper.ExecuteNonQuery(DCon.MySqlKoneksi, Iquery, XSQLParam)

		Dim XSQLParam2 As MySqlParameter() = {New MySqlParameter("no", NoJur),
									New MySqlParameter("tanggal", TglOrder.Value),
									New MySqlParameter("noreferensi", no_suratjalan.Text),
									New MySqlParameter("keterangan", "Pembelian dari " & SupplCombo.Text),
									New MySqlParameter("no_akun", "2-10-001"),
									New MySqlParameter("debitX", 0.00),
									New MySqlParameter("kreditX", totalBeliSup),
									New MySqlParameter("cors", IdSupLbl.Text)}
		MySqlHelper.ExecuteNonQuery(DCon.MySqlKoneksi, Iquery, XSQLParam2)

		NoJur = globalMod.NoJurnal
		' Only the second journal number is checked. When it is 0, the purchase lines are already
		' written, and the sale lines and both history rows are skipped.
		If NoJur = 0 Then
			If silent Then Throw New Exception("Gagal Membuat Jurnal")
			MessageBox.Show("Gagal Membuat Jurnal", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
			Return
		End If
		Dim XSQLParam3 As MySqlParameter() = {New MySqlParameter("no", NoJur),
											 New MySqlParameter("tanggal", TglOrder.Value),
											 New MySqlParameter("noreferensi", no_suratjalan.Text),
											 New MySqlParameter("keterangan", "Pembelian dari " & SupplCombo.Text),
											 New MySqlParameter("no_akun", akunhpp),
											 New MySqlParameter("debitX", totalBeliSup),
											 New MySqlParameter("kreditX", 0.00),
											 New MySqlParameter("cors", IdSupLbl.Text)}
		MySqlHelper.ExecuteNonQuery(DCon.MySqlKoneksi, Iquery, XSQLParam3)

		Dim XSQLParam4 As MySqlParameter() = {New MySqlParameter("no", NoJur),
											 New MySqlParameter("tanggal", TglOrder.Value),
											 New MySqlParameter("noreferensi", NoFaktur.Text),
											 New MySqlParameter("keterangan", "Penjualan Ke " & namaToko.Text),
											 New MySqlParameter("no_akun", akunpersediaan),
											 New MySqlParameter("debitX", 0.00),
											 New MySqlParameter("kreditX", totalBeliSup),
											 New MySqlParameter("cors", idcustomer.Text)}
		MySqlHelper.ExecuteNonQuery(DCon.MySqlKoneksi, Iquery, XSQLParam4)

		Dim XSQLParam5 As MySqlParameter() = {New MySqlParameter("no", NoJur),
										 New MySqlParameter("tanggal", TglOrder.Value),
										 New MySqlParameter("noreferensi", NoFaktur.Text),
										 New MySqlParameter("keterangan", "Penjualan Ke " & namaToko.Text),
										 New MySqlParameter("no_akun", "1-30-001"),
										 New MySqlParameter("debitX", totalJualCus),
										 New MySqlParameter("kreditX", 0.00),
										 New MySqlParameter("cors", idcustomer.Text)}
		MySqlHelper.ExecuteNonQuery(DCon.MySqlKoneksi, Iquery, XSQLParam5)

		Dim XSQLParam6 As MySqlParameter() = {New MySqlParameter("no", NoJur),
									  New MySqlParameter("tanggal", TglOrder.Value),
									  New MySqlParameter("noreferensi", NoFaktur.Text),
									  New MySqlParameter("keterangan", "Penjualan Ke " & namaToko.Text),
									  New MySqlParameter("no_akun", akunpendapatan),
									  New MySqlParameter("debitX", 0.00),
									  New MySqlParameter("kreditX", totalJualCus),
									  New MySqlParameter("cors", idcustomer.Text)}
		MySqlHelper.ExecuteNonQuery(DCon.MySqlKoneksi, Iquery, XSQLParam6)

		'DONE POSTING.. SIMPAN KE HISTORY
		SimpanHis(NoFaktur.Text, "", 0, 0, 0, idcustomer.Text, namaToko.Text, 0, 0, TotalCustomer.DecimalValue,
				  TglJatuhTempo.Value.ToString("yyyy-MM-dd"), TglOrder.Value.ToString("yyyy-MM-dd"), TotalCustomer.DecimalValue)
		' The receivable history row written just before uses the customer total as both the
		' amount outstanding and the order total, with nothing received and an empty history id.
		' The payable due date is the order date plus the supplier term in days; for example, a
		' term of 30 gives order date + 30. Empty or non-numeric termSup text throws here after
		' all six journal lines exist.
		Dim JtSup As Date = TglOrder.Value.AddDays(Convert.ToInt32(termSup.Text))
		' The payable history row is keyed by the delivery note number, stores the supplier id and
		' name in the customer-named columns, and uses the supplier total as outstanding.
		SimpanHutang(no_suratjalan.Text, TglOrder.Value.ToString("yyyy-MM-dd"), 0, 0, 0,
				  IdSupLbl.Text, SupplCombo.Text, 0, 0, TotalHargaSup.DecimalValue,
				  JtSup.ToString("yyyy-MM-dd"), TglOrder.Value.ToString("yyyy-MM-dd"), TotalHargaSup.DecimalValue)


	End Sub

	''' <summary>
	''' True when any invoice already uses this delivery note number, judged by a count above zero.
	''' </summary>
	Private Function CariSuratJalan(CsuratJalan As String) As Boolean
		Dim strsql As String = "select count(*) from faktur_jual where no_suratjalan=@no_suratjalan"
		Dim Dcmd As New MySqlCommand(strsql, DCon.MySqlKoneksi)
		Dcmd.Parameters.AddWithValue("@no_suratjalan", CsuratJalan)
		Dim CekNoFaktur As Integer = Dcmd.ExecuteScalar
		If CekNoFaktur = 0 Then
			Return False
		Else
			Return True
		End If
	End Function

	''' <summary>
	''' True when an invoice with this number already exists. SimpanBtn_Click uses it both before
	''' saving and afterwards to decide whether printing is possible.
	''' </summary>
	Private Function CariNoFaktur(NoFaktur As String) As Boolean
		Dim strsql As String = "select count(*) from faktur_jual where no_faktur=@no_faktur"
		Dim Dcmd As New MySqlCommand(strsql, DCon.MySqlKoneksi)
		Dcmd.Parameters.AddWithValue("@no_faktur", NoFaktur)
		Dim CekNoFaktur As Integer = Dcmd.ExecuteScalar
		If CekNoFaktur = 0 Then
			Return False
		Else
			Return True
		End If
	End Function

	Private Sub SimpanBtn_Click(sender As Object, e As EventArgs) Handles SimpanBtn.Click
		' Checks run in this order: invoice number unused, delivery note unused, delivery note
		' filled in, grid not empty. The first failing check stops the save.
		If CariNoFaktur(NoFaktur.Text) Then
			MessageBox.Show("No Faktur Sudah Ada", "Cek Faktur")
			Return
		End If
		If CariSuratJalan(no_suratjalan.Text) Then
			MessageBox.Show("No. Surat Jalan Sudah Pernah DiMasukkan", "Cek Surat Jalan", MessageBoxButtons.OK, MessageBoxIcon.Warning)
			Return
		End If
		If no_suratjalan.Text = "" Then
			MessageBox.Show("No. Surat Jalan Belum Terisi", "Cek Surat Jalan", MessageBoxButtons.OK, MessageBoxIcon.Warning)
			Return
		End If
		'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''' PROSE SIMPAN HERE !!!!!
		If DGOrder.Rows.Count = 0 Then
			MessageBox.Show("Item Barang Belum Terisi", "Cek Item Barang", MessageBoxButtons.OK, MessageBoxIcon.Warning)
			Return
		End If
		SimpanFaktur(False)
		' SimpanFaktur shows its own messages and returns without a result, so the print button is
		' enabled by checking whether the invoice row now exists.
		CetakBtn.Enabled = CariNoFaktur(NoFaktur.Text)
	End Sub

	Private Sub BaruBtn_Click(sender As Object, e As EventArgs) Handles BaruBtn.Click
		mulai()
	End Sub

	Private Sub TutupBtn_Click(sender As Object, e As EventArgs) Handles TutupBtn.Click
		' Close raises FormClosed, which disposes DCon again and then the form.
		DCon.Dispose()
		Me.Close()
	End Sub

	Private Sub OrderForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
		DCon.Dispose()
		MyBase.Dispose()
	End Sub

	Private Sub OrderForm_Load(sender As Object, e As EventArgs) Handles Me.Load
		mulai()
	End Sub

	Private Sub CetakBtn_Click(sender As Object, e As EventArgs) Handles CetakBtn.Click
		' Opens the print view filtered to this invoice number.
		With New TampilOrder
			.Text = "Nota Faktur"
			.FilterNoOrder = NoFaktur.Text
			.ShowDialog()
		End With
	End Sub
	'Tambahan
	Private Sub SupplCombo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SupplCombo.SelectedIndexChanged
		' Resolves the chosen supplier name to its id for IdSupLbl, which SimpanFaktur and Posting
		' use. A name with no match makes the row lookup throw, which shows the warning and leaves
		' IdSupLbl unchanged.
		Dim StrSqlCus = "select idsupplier,jatuhtempo from supplier where supplier=@supplier"
		Dim CmdCus As New MySqlCommand(StrSqlCus, DCon.MySqlKoneksi)
		CmdCus.Parameters.AddWithValue("@supplier", SupplCombo.Text)
		Try
			Dim CadspCus As New MySqlDataAdapter(CmdCus)
			Dim DstSupp = New DataTable
			CadspCus.Fill(DstSupp)
			IdSupLbl.Text = DstSupp(0).Item("idsupplier")
		Catch ex As Exception
			MessageBox.Show("Supplier Tidak Ada di Database", "Cek Supplier", MessageBoxButtons.OK, MessageBoxIcon.Warning)
		End Try

	End Sub

	Private Sub ButtonAdv1_Click(sender As Object, e As EventArgs) Handles ButtonAdv1.Click
		Try
			' With no current cell the row index lookup throws, and the message is shown instead.
			' The totals are recalculated in both cases.
			DGOrder.Rows.RemoveAt(DGOrder.CurrentCell.RowIndex)
		Catch ex As Exception
			MessageBox.Show("Tidak Ada Item Yang Terhapus", "Tidak ada Yang Terhapus", MessageBoxButtons.OK, MessageBoxIcon.Information)
		End Try
		HitungTotal()
	End Sub

	''' <summary>
	''' After the order lookup dialog closes, focus moves to the delivery note field, the next value
	''' the user must enter before saving.
	''' </summary>
	Private Sub LoadOrderBtn_Click(sender As Object, e As EventArgs) Handles LoadOrderBtn.Click
		With CariOrder
			.ShowDialog()
		End With
		no_suratjalan.Focus()
	End Sub

	Private Sub ButtonAdv2_Click(sender As Object, e As EventArgs) Handles ButtonAdv2.Click
		With CariItemFaktur
			.ShowDialog()
		End With
	End Sub

	''' <summary>
	''' Recalculates a row's amounts when certain columns change. The line amount is quantity from
	''' column 8 times price times units per box; for example, 2 × 15000 × 12 = 360000.
	''' HitungDiskonFl then applies the customer discount for the customer amount and the supplier
	''' column for the supplier amount.
	''' </summary>
	Private Sub DGOrder_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DGOrder.CellValueChanged
		Try
			' The row-count check is wrapped because the event can fire while the grid is still
			' being built.
			If DGOrder.Rows.Count = 0 Then Exit Sub
		Catch ex As Exception
			Exit Sub
		End Try
		Try
			' Errors in this block are ignored, while errors in the quantity block below are
			' reported to the user.
			If e.ColumnIndex = 3 Or e.ColumnIndex = 14 Then
				Dim qty As Double = CDbl(DGOrder(8, e.RowIndex).Value)
				Dim Harga As Decimal = DGOrder.Item("CHargaBrg", e.RowIndex).Value
				Dim Isiperdos As Double = CDbl(DGOrder.Item("CIsiPerdos", e.RowIndex).Value)
				Dim Subtotal As Decimal = qty * Harga * Isiperdos
				DGOrder.Item("CJumlahCustomer", e.RowIndex).Value = HitungDiskonFl(DGOrder.Item("CDiskonCus", e.RowIndex).Value, Subtotal)
				DGOrder.Item("CJumlahHargaSup", e.RowIndex).Value = HitungDiskonFl(DGOrder.Item("CHargaSup", e.RowIndex).Value, Subtotal)
				HitungTotal()
			End If

		Catch ex As Exception
		End Try
		Try
			If e.ColumnIndex = 8 Then
				Dim qty As Double = CDbl(DGOrder(e.ColumnIndex, e.RowIndex).Value)
				Dim Harga As Decimal = DGOrder.Item("CHargaBrg", e.RowIndex).Value
				Dim Isiperdos As Double = CDbl(DGOrder.Item("CIsiPerdos", e.RowIndex).Value)
				' When the input exceeds the remaining quantity, the cell is set back to the
				' remaining quantity, and the amounts are recomputed for that value.
				If Not (qty > DGOrder.Item("CQtySisa", e.RowIndex).Value) Then
					Dim Subtotal As Decimal = qty * Harga * Isiperdos
					DGOrder.Item("CJumlahCustomer", e.RowIndex).Value = HitungDiskonFl(DGOrder.Item("CDiskonCus", e.RowIndex).Value, Subtotal)
					DGOrder.Item("CJumlahHargaSup", e.RowIndex).Value = HitungDiskonFl(DGOrder.Item("CHargaSup", e.RowIndex).Value, Subtotal)
					HitungTotal()
				Else
					MessageBox.Show("Qty Input Tidak Bisa Lebih Besar Dari Qty Sisa", "Cek Input", MessageBoxButtons.OK, MessageBoxIcon.Warning)
					DGOrder(e.ColumnIndex, e.RowIndex).Value = DGOrder.Item("CQtySisa", e.RowIndex).Value
				End If
			End If
		Catch ex As Exception
			MessageBox.Show("Cek Input Qty" & ex.Message, "Cek Input", MessageBoxButtons.OK, MessageBoxIcon.Warning)
		End Try
	End Sub

	Private Sub TglOrder_ValueChanged(sender As Object, e As EventArgs) Handles TglOrder.ValueChanged
		' A term of zero or less puts the due date on the order date itself.
		If JatuhTempo.IntegerValue > 0 Then
			TglJatuhTempo.Value = TglOrder.Value.AddDays(JatuhTempo.IntegerValue)
		Else
			TglJatuhTempo.Value = TglOrder.Value
		End If
	End Sub

	''' <summary>
	''' Inserts one receivable history row into history_terima, using norefbank as the history id.
	''' The bank fields are always written empty, and Tanggalinput is not written.
	''' </summary>
	Public Sub SimpanHis(Nofaktur As String, Tanggalinput As String, TerimaTagihan As Decimal, selisih As Decimal,
						 lunas As Integer, Xidcustomer As String, Xnamatoko As String, nojurnal As Long, norefbank As String,
						 sisa As Decimal, jatuhtempo As String, tanggalfaktur As String, totalorder As Decimal)

		Dim qstring As String = "insert into history_terima set idxhistory=@idx,nofaktur=@nofaktur,selisih=@selisih,
                            terimatagihan=@terimatagihan,lunas=@lunas,
                            idcustomer=@idcustomer,namatoko=@namatoko,nojurnal=@nojurnal,
                            sisa=@sisa,jatuhtempo=@jatuhtempo,
                            tanggalfaktur=@tanggalfaktur,totalorder=@totalorder,akunbank=@akunbank,
                            bank=@bank"
		Dim Cmd2 As New MySqlCommand(qstring, DCon.MySqlKoneksi)
		With Cmd2.Parameters
			.AddWithValue("idx", norefbank)
			.AddWithValue("nofaktur", Nofaktur)
			.AddWithValue("selisih", selisih)
			.AddWithValue("terimatagihan", TerimaTagihan)
			.AddWithValue("lunas", lunas)
			.AddWithValue("idcustomer", Xidcustomer)
			.AddWithValue("namatoko", Xnamatoko)
			.AddWithValue("nojurnal", nojurnal)
			.AddWithValue("sisa", sisa)
			.AddWithValue("jatuhtempo", jatuhtempo)
			.AddWithValue("tanggalfaktur", tanggalfaktur)
			.AddWithValue("totalorder", totalorder)
			.AddWithValue("akunbank", "")
			.AddWithValue("bank", "")
		End With
		Cmd2.ExecuteNonQuery()
		Cmd2.Dispose()
	End Sub

	''' <summary>
	''' Same insert as SimpanHis but into history_bayar. Posting passes the supplier id and name
	''' into the parameters named for the customer.
	''' </summary>
	Public Sub SimpanHutang(Nofaktur As String, Tanggalinput As String, TerimaTagihan As Decimal, selisih As Decimal,
						 lunas As Integer, Xidcustomer As String, Xnamatoko As String, nojurnal As Long, norefbank As String,
						 sisa As Decimal, jatuhtempo As String, tanggalfaktur As String, totalorder As Decimal)

		Dim qstring As String = "insert into history_bayar set idxhistory=@idx,nofaktur=@nofaktur,selisih=@selisih,
                            terimatagihan=@terimatagihan,lunas=@lunas,
                            idcustomer=@idcustomer,namatoko=@namatoko,nojurnal=@nojurnal,
                            sisa=@sisa,jatuhtempo=@jatuhtempo,
                            tanggalfaktur=@tanggalfaktur,totalorder=@totalorder,akunbank=@akunbank,
                            bank=@bank"
		Dim Cmd2 As New MySqlCommand(qstring, DCon.MySqlKoneksi)
		With Cmd2.Parameters
			.AddWithValue("idx", norefbank)
			.AddWithValue("nofaktur", Nofaktur)
			.AddWithValue("selisih", selisih)
			.AddWithValue("terimatagihan", TerimaTagihan)
			.AddWithValue("lunas", lunas)
			.AddWithValue("idcustomer", Xidcustomer)
			.AddWithValue("namatoko", Xnamatoko)
			.AddWithValue("nojurnal", nojurnal)
			.AddWithValue("sisa", sisa)
			.AddWithValue("jatuhtempo", jatuhtempo)
			.AddWithValue("tanggalfaktur", tanggalfaktur)
			.AddWithValue("totalorder", totalorder)
			.AddWithValue("akunbank", "")
			.AddWithValue("bank", "")
		End With
		Cmd2.ExecuteNonQuery()
		Cmd2.Dispose()
	End Sub

	''' <summary>
	''' Builds the next history_terima id as "TP" plus yyyyMM, a dash and a five-digit sequence. It
	''' reads the highest id in the whole table. If that id's first eight characters match the
	''' current prefix, the sequence is incremented; otherwise it restarts at 00001. For example, a
	''' maximum of TPyyyyMM-00007 in the current month gives -00008, and a maximum from an earlier
	''' month gives -00001.
	''' </summary>
	Friend Function AutoTerima() As String

		Dim TL As String = "TP"
		Dim OutPutKode, tmp, TmpUrutan, TmpNo, UrutanX As String
		OutPutKode = ""
		tmp = (TL + Now.Date.ToString("yyyyMM"))
		TmpUrutan = ""
		Dim InsCmd As String = "Select max(idxhistory) from history_terima"
		If IsDBNull(MySqlHelper.ExecuteScalar(DCon.MySqlKoneksi, InsCmd)) Then
			OutPutKode = tmp + "-" + "00001"
		Else
			TmpNo = CStr(MySqlHelper.ExecuteScalar(DCon.MySqlKoneksi, InsCmd))
			UrutanX = Microsoft.VisualBasic.Left(TmpNo, 8)
			If tmp = UrutanX Then
				TmpUrutan = Microsoft.VisualBasic.Right("0000" & CStr(Convert.ToInt32(Microsoft.VisualBasic.Right(TmpNo, 5)) + 1), 5)
			Else
				TmpUrutan = "00001"
			End If

			OutPutKode = tmp + "-" + TmpUrutan
		End If
		Return OutPutKode

	End Function
	''' <summary>
	''' Same scheme as AutoTerima with prefix "PL", reading the highest id in history_bayar.
	''' </summary>
	Friend Function AutoTerimaPL() As String

		Dim TL As String = "PL"
		Dim OutPutKode, tmp, TmpUrutan, TmpNo, UrutanX As String
		OutPutKode = ""
		tmp = (TL + Now.Date.ToString("yyyyMM"))
		TmpUrutan = ""
		Dim InsCmd As String = "Select max(idxhistory) from history_bayar"
		If IsDBNull(MySqlHelper.ExecuteScalar(DCon.MySqlKoneksi, InsCmd)) Then
			OutPutKode = tmp + "-" + "00001"
		Else
			TmpNo = CStr(MySqlHelper.ExecuteScalar(DCon.MySqlKoneksi, InsCmd))
			UrutanX = Microsoft.VisualBasic.Left(TmpNo, 8)
			If tmp = UrutanX Then
				TmpUrutan = Microsoft.VisualBasic.Right("0000" & CStr(Convert.ToInt32(Microsoft.VisualBasic.Right(TmpNo, 5)) + 1), 5)
			Else
				TmpUrutan = "00001"
			End If

			OutPutKode = tmp + "-" + TmpUrutan
		End If
		Return OutPutKode

	End Function

	Private Sub SupplCombo_Click(sender As Object, e As EventArgs) Handles SupplCombo.Click

	End Sub

	Private Sub DGOrder_CellValueNeeded(sender As Object, e As DataGridViewCellValueEventArgs) Handles DGOrder.CellValueNeeded

	End Sub

	Private Sub FakturPenjualanFrm_MarginChanged(sender As Object, e As EventArgs) Handles Me.MarginChanged

	End Sub

	' ── AUTO POSTING: simpan faktur jual langsung tanpa interaksi user ────
	' Throws exception bila gagal.
	Public Sub AutoSimpanFaktur(noOrderCus As String)
		' Fills the form from a saved customer order as a user would, then saves through
		' SimpanFaktur(True), so every failure reaches the caller as an exception. The duplicate
		' invoice and delivery note checks of SimpanBtn_Click are not run on this path.
		Dim dt As New DataTable
		Dim q = "SELECT * FROM order_customer WHERE no_order=@no"
		Using cmd As New MySqlCommand(q, DCon.MySqlKoneksi)
			cmd.Parameters.AddWithValue("@no", noOrderCus)
			Using adp As New MySqlDataAdapter(cmd)
				adp.Fill(dt)
			End Using
		End Using

		If dt.Rows.Count = 0 Then
			Throw New Exception($"Order customer {noOrderCus} tidak ditemukan")
		End If

		Dim r = dt(0)
		Dim tglOrderCus As Date = r("tgl_order")
		Dim idSup As String = r("idsupplier").ToString()
		Dim namaSup As String = r("supplier").ToString()
		Dim idCust As String = r("idcustomer").ToString()
		Dim namaTokoCus As String = r("namatoko").ToString()
		Dim contactCus As String = r("contact").ToString()
		Dim alamatCus As String = r("alamat").ToString()
		Dim telpCus As String = r("telp").ToString()
		' A null term becomes 0, which makes the due date equal to the order date.
		Dim term As Integer = If(IsDBNull(r("term")), 0, CInt(r("term")))
		Dim totalOrder As Decimal = If(IsDBNull(r("total_order")), 0D, CDec(r("total_order")))

		' Populate form fields
		NoFaktur.Text = NoFaktur_Auto()
		' The delivery note number is generated here, since no user is present to enter one.
		no_suratjalan.Text = NoSuratJalan_Auto()
		NoOrder.Text = noOrderCus
		TglOrder.Value = tglOrderCus
		IdSupLbl.Text = idSup
		SupplCombo.Text = namaSup
		idcustomer.Text = idCust
		namaToko.Text = namaTokoCus
		Contact.Text = contactCus
		Alamat.Text = alamatCus
		Telp.Text = telpCus
		JatuhTempo.IntegerValue = term
		' Set explicitly after the order date and term, because the change handlers of those two
		' controls fire in turn. This assignment makes the final due date order date plus term
		' whatever those handlers computed.
		TglJatuhTempo.Value = tglOrderCus.AddDays(term)

		' Load termSup dari supplier table
		Dim jatuhTempoSup = MySqlHelper.ExecuteScalar(DCon.MySqlKoneksi,
			"Select jatuhtempo from supplier where idsupplier=@idsupplier", New MySqlParameter("@idsupplier", idSup))
		' If the supplier has no term, termSup keeps its previous text, and Posting later converts
		' that text to a number of days.
		If Not IsDBNull(jatuhTempoSup) AndAlso jatuhTempoSup IsNot Nothing Then
			termSup.Text = jatuhTempoSup.ToString()
		End If

		' Verify OrderSup exists
		Try
			' A missing supplier order gives an empty string rather than an exception, and
			' SimpanFaktur then throws its own error for it. Only DBNull reaches this catch.
			OrderSup.Text = CStr(MySqlHelper.ExecuteScalar(DCon.MySqlKoneksi,
				"Select no_ordersup from order_sup where no_order=@no_order", New MySqlParameter("@no_order", noOrderCus)))
		Catch ex As Exception
			Throw New Exception($"Order supplier untuk {noOrderCus} belum dibuat. Jalankan OrderSupFrm.AutoSimpan terlebih dahulu.")
		End Try

		' Populate DGOrder dari order_customer_dtl
		Dim dtDtl As New DataTable
		Dim qDtl = "SELECT * FROM order_customer_dtl WHERE no_order=@no"
		Using cmd As New MySqlCommand(qDtl, DCon.MySqlKoneksi)
			cmd.Parameters.AddWithValue("@no", noOrderCus)
			Using adp As New MySqlDataAdapter(cmd)
				adp.Fill(dtDtl)
			End Using
		End Using

		' The grid is rebuilt from every line of the order. Each row is tagged with this order
		' number so SimpanFaktur updates the right order lines.
		DGOrder.Rows.Clear()
		Dim TotalJmlCus, TotalJumlahHargaSup As Decimal
		For i = 0 To dtDtl.Rows.Count - 1
			DGOrder.Rows.Add()
			Dim idx = DGOrder.Rows.Count - 1
			Dim dr = dtDtl(i)
			Dim kodeBrg = dr("kodebrg").ToString()
			' Null numeric columns default to zero, so such a line is invoiced with a zero amount
			' instead of failing.
			Dim qtyOrder = If(IsDBNull(dr("qtyorder")), 0R, CDbl(dr("qtyorder")))
			Dim hargaBrg = If(IsDBNull(dr("harga")), 0D, CDec(dr("harga")))
			' The discount is kept as text because it is passed to HitungDiskonFl the same way the
			' grid handler passes it.
			Dim diskonCus = If(IsDBNull(dr("diskon_customer")), "0", dr("diskon_customer").ToString())
			Dim hargaStDiskon = If(IsDBNull(dr("harga_stdiskon")), 0D, CDec(dr("harga_stdiskon")))
			Dim hargaSup = If(IsDBNull(dr("diskonrp")), 0D, CDec(dr("diskonrp")))
			Dim subtotal = If(IsDBNull(dr("subtotal")), 0D, CDec(dr("subtotal")))
			' A null unit defaults to "Dos".
			Dim satuan = If(IsDBNull(dr("satuan")), "Dos", dr("satuan").ToString())
			Dim isiPerdos = If(IsDBNull(dr("isiperdos")), 0R, CDbl(dr("isiperdos")))
			' A null remaining quantity is treated as the whole order quantity still open.
			Dim qtySisa = If(IsDBNull(dr("qtysisa")), qtyOrder, CDbl(dr("qtysisa")))

			DGOrder(0, idx).Value = kodeBrg
			DGOrder("Cnamabrg", idx).Value = dr("namabrg").ToString()
			DGOrder("CHargaBrg", idx).Value = hargaBrg
			DGOrder("CDiskonCus", idx).Value = diskonCus
			DGOrder("CHargaDiskon", idx).Value = hargaStDiskon
			DGOrder("CQtyOrder", idx).Value = qtyOrder
			DGOrder("CQtySisa", idx).Value = qtySisa
			' The received column shows the ordered quantity, while the quantity actually invoiced
			' is the remaining quantity below.
			DGOrder("CQtyTerima", idx).Value = qtyOrder
			' The remaining quantity from order_customer_dtl is invoiced as delivered, so any
			' delivery already recorded against this order is not billed again.
			DGOrder("CInputQty", idx).Value = qtySisa
			DGOrder("CSatuan", idx).Value = satuan
			DGOrder("CIsiperdos", idx).Value = isiPerdos
			DGOrder("CHargaSup", idx).Value = hargaSup
			DGOrder("CNo_order", idx).Value = noOrderCus

			' The amounts are computed here directly, not left to the grid's change handler. For
			' example, 3 remaining × 10000 price × 12 per box = 360000 before discounts.
			Dim NilaiSubtotal As Decimal = qtySisa * hargaBrg * isiPerdos
			DGOrder("CJumlahCustomer", idx).Value = HitungDiskonFl(diskonCus, NilaiSubtotal)
			DGOrder("CJumlahHargaSup", idx).Value = HitungDiskonFl(hargaSup.ToString(), NilaiSubtotal)
			' Totals are accumulated in the same way as HitungTotal, from the values just written
			' to the grid.
			TotalJmlCus += CDec(DGOrder("CJumlahCustomer", idx).Value)
			TotalJumlahHargaSup += CDec(DGOrder("CJumlahHargaSup", idx).Value)
		Next
		' Both totals must be in place before SimpanFaktur, because the header insert and Posting
		' read them from these boxes.
		TotalCustomer.DecimalValue = TotalJmlCus
		TotalHargaSup.DecimalValue = TotalJumlahHargaSup

		' Panggil simpan internal
		SimpanFaktur(True)
	End Sub

	' ── Generate Nomor Surat Jalan otomatis (SJyyyyMM-NNNNN) ────────────
	Private Function NoSuratJalan_Auto() As String
		' Same numbering scheme as NoFaktur_Auto, with the fixed prefix "SJ". The prefix plus
		' yyyyMM is therefore always eight characters and matches the left(no_suratjalan,8)
		' filter, and the sequence restarts each month.
		Dim TL As String = "SJ"
		Dim OutPutKode, tmp, TmpUrutan, TmpNo, UrutanX As String
		OutPutKode = ""
		tmp = (TL + Now.Date.ToString("yyyyMM"))
		TmpUrutan = ""
		' The filter text is built only from the fixed prefix and the current date.
		Dim InsCmd As String = $"Select max(no_suratjalan) from faktur_jual where left(no_suratjalan,8)='{tmp}'"
		If IsDBNull(MySqlHelper.ExecuteScalar(DCon.MySqlKoneksi, InsCmd)) Then
			OutPutKode = tmp + "-" + "00001"
		Else
			TmpNo = CStr(MySqlHelper.ExecuteScalar(DCon.MySqlKoneksi, InsCmd))
			UrutanX = Microsoft.VisualBasic.Left(TmpNo, 8)
			' Increments the last five digits with zero padding, so a maximum ending in -00009
			' gives -00010.
			TmpUrutan = Microsoft.VisualBasic.Right("0000" & CStr(Convert.ToInt32(Microsoft.VisualBasic.Right(TmpNo, 5)) + 1), 5)
			OutPutKode = UrutanX + "-" + TmpUrutan
		End If
		Return OutPutKode
	End Function

End Class
