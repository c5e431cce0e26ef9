' Imports a spreadsheet of customer purchase orders and turns each distinct PO number in column F
' into several records: a customer order, a supplier order, a sales invoice, journal entries, and
' receivable and payable history rows. ImporMultiOrderNew opens one connection and one transaction
' and passes them to every helper. It commits after the last PO, and on any exception it rolls
' back and rethrows. For each PO it calls Ordersup and then SimpanFaktur, in that order, because
' Ordersup stores the supplier order in tb_Order_sup and SimpanFaktur hands that property to
' Posting. Document numbers come from helpers that read the highest number for a prefix plus
' yyyyMM and add one to its last five digits. The remaining public methods read and delete rows in
' the order_customer_impor staging tables, each on its own connection.
Imports Dapper
Imports MySql.Data.MySqlClient
Imports Syncfusion.XlsIO
Public Class imporOrder
    ''' <summary>
    ''' Source of ConString for the methods that are not handed a connection and open their own.
    ''' </summary>
    Dim cr As New Mysql_class
    ''' <summary>
    ''' Ordersup replaces this with the supplier order of the PO being processed, and SimpanFaktur
    ''' passes it to Posting, which takes the purchase total and supplier name from it, so it always
    ''' reflects the latest order.
    ''' </summary>
    Public Property tb_Order_sup As New order_sup
    ''' <summary>
    ''' Ordersup replaces this with the supplier detail lines of the latest supplier order.
    ''' </summary>
    Public Property tb_Order_sup_dtl As New List(Of order_sup_dtl)
    ''' <summary>
    ''' Deletes a staged order's header and then its detail rows, both matched on no_order. The two
    ''' deletes run as separate Dapper calls without a transaction.
    ''' </summary>
    Public Sub Hapus(ByVal _norder As String)
        Dim sql As String = " delete from order_customer_impor where no_order=@no"
        Dim sql_dtl As String = " delete from order_customer_dtl_impor where no_order=@no"

        Using con As New MySqlConnection(cr.ConString)
            con.Execute(sql, New With {.no = _norder})
            con.Execute(sql_dtl, New With {.no = _norder})
        End Using
    End Sub
    ''' <summary>
    ''' Lists each price list year once, newest first; the import matches these values against
    ''' column J.
    ''' </summary>
    Public Function PriceList() As List(Of String)
        Dim sql As String = "SELECT tahun FROM masterbrg_pricelist GROUP BY tahun order by tahun DESC"

        Using con As New MySqlConnection(cr.ConString)
            Return con.Query(Of String)(sql).ToList
        End Using

    End Function
    ''' <summary>
    ''' Returns the next staged order number. Below 99 it is padded to two digits, so a maximum of 7
    ''' gives "08"; at 99 or more it is returned as is, so 99 gives "100".
    ''' </summary>
    Public Function NoOrder() As String
        Dim sql As String = "select max(no_order) from order_customer_impor"
        Using con As New MySqlConnection(cr.ConString)
            ' The maximum comes back as text and is converted to Integer by VB, so an empty table
            ' (null maximum) gives 0 and the first number is "01".
            Dim maxNo As Integer = con.ExecuteScalar(Of String)(sql)
            Dim nilai As String
            If maxNo < 99 Then
                maxNo = maxNo + 1
                nilai = Microsoft.VisualBasic.Right("0" & maxNo, 2)
            Else
                maxNo = maxNo + 1
                nilai = maxNo
            End If
            Return nilai
        End Using
    End Function

    ''' <summary>
    ''' Builds a customer order number of the form CS + yyyyMM + "-" + five digits, with the
    ''' eight-character prefix taken from the order date.
    ''' </summary>
    Public Function GetNoOrder(ByVal con As MySqlConnection, ByVal trans As MySqlTransaction, tglOrder As Date)

        Dim KodeTrans As String
        Dim SLMax, nomax As String
        Dim Nomaxs As String = ""

        KodeTrans = "CS" + tglOrder.ToString("yyyyMM")
        SLMax = "Select max(no_order) from order_customer where left(no_order,8)=@kode"

        ' Running the query inside the caller's transaction lets numbers inserted earlier in the
        ' same import count toward the maximum, so consecutive POs in one month get consecutive
        ' numbers.
        nomax = con.ExecuteScalar(Of String)(SLMax, New With {.kode = KodeTrans}, transaction:=trans)

        ' No order yet for that prefix and month, so the sequence starts at 00001.
        If String.IsNullOrEmpty(nomax) Then
            Nomaxs = KodeTrans + "-" + "00001"
        Else

            Dim NomaxInv As String = con.ExecuteScalar(Of String)(SLMax, New With {.kode = KodeTrans}, transaction:=trans)
            Dim leftNo = Microsoft.VisualBasic.Left(NomaxInv, 8)
            ' Example: a maximum ending in -00012 gives 12 + 1 = 13; "0000" & 13 is "000013", and
            ' Right(…, 5) gives "00013". After 99999 only the last five digits of 100000 are kept.
            Dim NoUrutAkhir = Microsoft.VisualBasic.Right("0000" & Convert.ToInt32(Microsoft.VisualBasic.Right(NomaxInv, 5)) + 1, 5)
            Nomaxs = leftNo + "-" + NoUrutAkhir
        End If

        Return Nomaxs
    End Function

    ''' <summary>
    ''' Returns the customer's discount text for one item, or Nothing when no customer_diskon row
    ''' matches.
    ''' </summary>
    Public Function GetDiskonCustomer(con As MySqlConnection, trans As MySqlTransaction, idCustomer As String, kodeBarang As String) As String
        Dim sql As String
        sql = "Select diskon from customer_diskon where idcustomer=@id and kodebrg=@kode"
        Return con.ExecuteScalar(Of String)(sql, New With {.id = idCustomer, .kode = kodeBarang}, transaction:=trans)
    End Function
    ''' <summary>
    ''' Applies space-separated percentages one after another, each to the price left by the
    ''' previous one. "10 5" on 100 gives 100 − 10 = 90, then 90 − 4.5 = 85.5.
    ''' </summary>
    Public Function HitungHargaStDiskon(ByVal Diskon As String, Optional hargab As Decimal = 0) As Decimal
        Dim stlhDiskon As Decimal
        Dim hargaD As Decimal
        Dim Diskons() As String
        hargaD = hargab
        ' A Nothing or empty discount splits into one empty token. CDbl on that token throws, the
        ' Catch swallows it, and the full price is returned.
        Diskons = Split(Diskon, " ")
        Try
            If Diskons.Length > 0 Then
                For Each hsl In Diskons
                    ' Each step is computed in Double and stored back into Decimal.
                    stlhDiskon = Convert.ToDouble(hargaD) * (CDbl(hsl) / 100)
                    hargaD = hargaD - stlhDiskon
                Next
            End If
        Catch ex As Exception

        End Try

        Return hargaD
    End Function
    ''' <summary>
    ''' Invoice number on faktur_jual.no_faktur with the prefix GlobalFunction._KodeTransaksi +
    ''' yyyyMM. The left(…, 8) match only finds rows when that prefix is eight characters long.
    ''' </summary>
    Private Function NoFakturExport(ByVal con As MySqlConnection, ByVal trans As MySqlTransaction, tglOrder As Date) As String
        Dim KodeTrans As String
        Dim SLMax As String
        KodeTrans = GlobalFunction._KodeTransaksi + tglOrder.ToString("yyyyMM")
        SLMax = "Select max(no_faktur) from faktur_jual where left(no_faktur,8)=@kode"
        Dim NomaxX As String = con.ExecuteScalar(Of String)(SLMax, New With {.kode = KodeTrans}, transaction:=trans)

        If String.IsNullOrEmpty(NomaxX) Then
            NomaxX = KodeTrans + "-" + "00001"
        Else
            Dim NomaxInv As String = con.ExecuteScalar(Of String)(SLMax, New With {.kode = KodeTrans}, transaction:=trans)
            Dim leftNo = Microsoft.VisualBasic.Left(NomaxInv, 8)
            Dim NoUrutAkhir = Microsoft.VisualBasic.Right("0000" & Convert.ToInt32(Microsoft.VisualBasic.Right(NomaxInv, 5)) + 1, 5)
            NomaxX = leftNo + "-" + NoUrutAkhir
        End If

        Return NomaxX
    End Function
    ''' <summary>
    ''' Same numbering scheme as GetNoOrder, with prefix SJ + yyyyMM applied to
    ''' faktur_jual.no_suratjalan.
    ''' </summary>
    Private Function NoSuratJalanExport(ByVal con As MySqlConnection, ByVal trans As MySqlTransaction, tglOrder As Date) As String
        Dim KodeTrans As String
        Dim SLMax As String
        KodeTrans = "SJ" + tglOrder.ToString("yyyyMM")
        SLMax = "Select max(no_suratjalan) from faktur_jual where left(no_suratjalan,8)=@kode"
        Dim NomaxX As String = con.ExecuteScalar(Of String)(SLMax, New With {.kode = KodeTrans}, transaction:=trans)

        If String.IsNullOrEmpty(NomaxX) Then
            NomaxX = KodeTrans + "-" + "00001"
        Else

            Dim NomaxInv As String = con.ExecuteScalar(Of String)(SLMax, New With {.kode = KodeTrans}, transaction:=trans)
            Dim leftNo = Microsoft.VisualBasic.Left(NomaxInv, 8)
            Dim NoUrutAkhir = Microsoft.VisualBasic.Right("0000" & Convert.ToInt32(Microsoft.VisualBasic.Right(NomaxInv, 5)) + 1, 5)
            NomaxX = leftNo + "-" + NoUrutAkhir
        End If

        Return NomaxX
    End Function
    ''' <summary>
    ''' Runs one statement on the shared transaction and logs the outcome with Serilog. On failure
    ''' it logs and rethrows, so the caller's Catch still rolls back; an empty orderNo is logged as
    ''' "-".
    ''' </summary>
    Private Sub ExecuteSqlWithLogging(ByVal con As MySqlConnection, ByVal trans As MySqlTransaction, ByVal sql As String, ByVal parameters As Object, ByVal operation As String, Optional ByVal orderNo As String = "")
        Try
            con.Execute(sql, parameters, transaction:=trans)
            Serilog.Log.Information("SQL {Operation} succeeded. Order: {OrderNo}. SQL: {Sql}", operation, If(String.IsNullOrEmpty(orderNo), "-", orderNo), sql)
        Catch ex As Exception
            Serilog.Log.Error(ex, "SQL {Operation} failed. Order: {OrderNo}. SQL: {Sql}. Error: {ErrorMessage}", operation, If(String.IsNullOrEmpty(orderNo), "-", orderNo), sql, ex.Message)
            Throw
        End Try
    End Sub

    Public Function ImporMultiOrderNew(ByVal fileXls As String, Optional skipOrdersup As Boolean = False, Optional progress As IProgress(Of String) = Nothing, Optional progressBar As IProgress(Of Integer) = Nothing) As List(Of String)

        Dim hasil As New List(Of String)
        ' Dapper fills these parameters by name from the tb_order object built further down.
        Dim sqlOrder As String = "INSERT INTO order_customer SET 
                        no_order=@no_order,
                        tgl_order=@tgl_order,
                        idsupplier=@idsupplier,
                        supplier=@supplier,
                        idcustomer=@idcustomer,
                        namatoko=@namatoko,
                        contact=@contact,
                        alamat=@alamat,
                        telp=@telp,
                        total_order=@total_order,
                        tgl_jatuhtempo=@tgl_jatuhtempo,
                        status_order=@status_order,
                        term=@term,
                        pricelist=@pricelist"
        ' harga_stdiskon is calculated by MySQL as subtotal / qtyorder. With a discounted subtotal
        ' of 21600 and a quantity of 2, it stores 10800 per ordered unit. qtykirim always starts
        ' at 0.
        Dim sqldtl As String = "insert into order_customer_dtl set 
                        no_order=@no_order,
                        kodebrg=@kodebrg,
                        namabrg=@namabrg,
                        qtyorder=@qtyorder,
                        qtysisa=@qtysisa,
                        qtykirim=0,
                        isiperdos=@isiperdos,
                        harga=@harga,
                        diskon_customer=@diskon_customer,
                        harga_stdiskon=@subtotal/@qtyorder,
                        diskonrp=@diskonrp,
                        subtotal=@subtotal,
                        satuan=@satuan,
                        bruto=@bruto,
                        pricelist=@pricelist"

        ' The engine is disposed at the end of the Using block, which releases the opened
        ' workbook. Only worksheet 0 is read.
        Using engine = New ExcelEngine

            Dim xls As IApplication = engine.Excel
            xls.DefaultVersion = ExcelVersion.Excel2016
            Dim xlsbook As IWorkbook = xls.Workbooks.Open(fileXls)
            Dim xlssheet As IWorksheet = xlsbook.Worksheets(0)


            Using con As New MySqlConnection(cr.ConString)
                con.Open()
                ' Every statement that receives trans joins this transaction, and a single Commit
                ' or Rollback at the end settles the whole file.
                Dim trans As MySqlTransaction = con.BeginTransaction()

                Try
                    Dim maxRow As Integer = xlssheet.UsedRange.LastRow
                    ' Row 1 is treated as a header.
                    Dim r As Integer = 2

                    ' Hitung total nomor PO unik untuk progress
                    Dim uniqueOrdersCount As Integer = 0
                    Dim uniquePOs As New HashSet(Of String)
                    ' A first pass over column F counts the distinct non-empty PO numbers, which
                    ' gives the progress bar its denominator.
                    For rowIdx As Integer = 2 To maxRow
                        Dim nomorPO As String = xlssheet($"F{rowIdx}").DisplayText
                        If Not String.IsNullOrEmpty(nomorPO) AndAlso Not uniquePOs.Contains(nomorPO) Then
                            uniqueOrdersCount += 1
                            uniquePOs.Add(nomorPO)
                        End If
                    Next
                    Dim processedOrders As Integer = 0
                    uniquePOs.Clear() ' Reset untuk loop proses
                    ' Only the file name is stored in history_impor, not the full path.
                    Dim fileName = System.IO.Path.GetFileName(fileXls)
                    ExecuteSqlWithLogging(con, trans, "insert into history_impor(tanggal,nama_file) values(@tgl,@file)", New With {.tgl = DateTime.Now, .file = fileName}, "INSERT history_impor")

                    ' LAST_INSERT_ID is per connection, so it returns the id of the history_impor
                    ' row just inserted. That id becomes parent_id of every history_impor_dtl row.
                    Dim idHistoryImpor As Long = con.ExecuteScalar(Of Long)("SELECT LAST_INSERT_ID()", transaction:=trans)
                    ' r always points at the first row of the next block of rows sharing a PO
                    ' number.
                    While r <= maxRow
                        Dim nomorPO As String = xlssheet($"F{r}").DisplayText
                        ' A PO number already handled is skipped, so the rows of one PO must be
                        ' contiguous. A later block with the same number is ignored.
                        If String.IsNullOrEmpty(nomorPO) OrElse uniquePOs.Contains(nomorPO) Then
                            r += 1
                            Continue While
                        End If
                        uniquePOs.Add(nomorPO)
                        processedOrders += 1
                        If uniqueOrdersCount > 0 Then
                            If progressBar Is Nothing Then
                            Else
                                ' Example: after 1 of 3 POs, 100 / 3 = 33.3, so 33 is reported.
                                ' Math.Min caps the value at 100.
                                progressBar.Report(Math.Min(100, CInt((processedOrders * 100) / uniqueOrdersCount)))
                            End If
                        End If

                        ' Header fields come from the first row of the block, and i then walks the
                        ' rest of the block.
                        Dim i As Integer = r
                        Dim no_order As String
                        Dim tgl_order As Date
                        Dim tglText As String
                        Dim sup, cus, pricelist As String
                        Dim kodeBarang As String
                        Dim namatoko As String
                        Dim nopo As String
                        Dim noDokumen As String

                        sup = xlssheet($"A{i}").DisplayText
                        cus = xlssheet($"C{i}").DisplayText
                        tglText = xlssheet($"E{i}").DisplayText
                        pricelist = xlssheet($"J{i}").DisplayText
                        namatoko = xlssheet($"D{i}").DisplayText
                        noDokumen = xlssheet($"K{i}").DisplayText
                        ' A date that cannot be parsed becomes now, and that date also sets the
                        ' month used in the order number.
                        If Not DateTime.TryParse(tglText, tgl_order) Then
                            tgl_order = DateTime.Now
                        End If
                        ' The order number is fixed before any lines are read, because each detail
                        ' row and log row needs it.
                        no_order = GetNoOrder(con, trans, tgl_order)
                        Dim listdetail As New List(Of tb_order_detail)

                        Dim orderCus As tb_order
                        Dim totalBeliCus As New Decimal
                        totalBeliCus = 0
                        ' The inner loop ends at the first row whose column F differs from the
                        ' current PO, or at the last row.
                        While i <= maxRow
                            nopo = xlssheet($"F{i}").DisplayText
                            If (nopo <> nomorPO) Then
                                Exit While
                            End If
                            kodeBarang = xlssheet($"G{i}").DisplayText
                            Dim qty As Double
                            ' A quantity that cannot be parsed stays 0, and the line is dropped by
                            ' the check below.
                            Double.TryParse(xlssheet($"I{i}").DisplayText, qty)

                            ' A line without an item code or with a quantity of 0 or less is
                            ' skipped, but it still belongs to the block, so i moves past it.
                            If String.IsNullOrEmpty(kodeBarang) OrElse qty <= 0 Then
                                i += 1
                                Continue While
                            End If

                            ' isikemasan is read as Double and narrowed to Integer. An unknown
                            ' item gives 0, which makes its subtotal 0.
                            Dim isiperdos As Integer = con.ExecuteScalar(Of Double)("Select isikemasan from masterbrg where kodebrg=@kode", New With {.kode = kodeBarang}, transaction:=trans)
                            ' Price for this item in the price list year from column J; no
                            ' matching row gives 0.
                            Dim hargapricelist As Decimal = con.ExecuteScalar(Of Decimal)("Select hargajual FROM masterbrg_pricelist WHERE kodebrg=@kode And tahun=@thn", New With {.kode = kodeBarang, .thn = pricelist}, transaction:=trans)
                            Dim diskonCus As String = GetDiskonCustomer(con, trans, cus, kodeBarang)
                            Dim hrgstlhdiskon As Decimal = HitungHargaStDiskon(diskonCus, hargapricelist)
                            ' Example: price 1000, quantity 2, 12 per carton gives 1000 × 2 × 12 =
                            ' 24000 before discount. With a 10% discount, 900 × 2 × 12 gives
                            ' subtotalDiskon = 21600.
                            Dim subtotal As Decimal = Convert.ToDouble(hargapricelist) * qty * isiperdos
                            Dim subtotalDiskon As Decimal = Convert.ToDouble(hrgstlhdiskon) * qty * isiperdos
                            ' From here on hrgstlhdiskon holds the discounted amount per ordered
                            ' unit: 21600 / 2 = 10800 in the example above.
                            hrgstlhdiskon = Convert.ToDouble(subtotalDiskon) / qty



                            Dim dtldtl As New tb_order_detail With {
                                    .con = con,
                                    .trans = trans,
                                    .no_order = no_order,
                                    .kodebrg = kodeBarang,
                                    .qtyorder = qty,
                                    .qtykirim = 0,
                                    .isiperdos = isiperdos,
                                    .pricelist = pricelist,
                                    .satuan = "Dos",
                                    .idcustomer = cus,
                                 .harga = hargapricelist,
                                    .diskonrp = hargapricelist - hrgstlhdiskon,
                                    .subtotal = subtotalDiskon
                                }

                            listdetail.Add(dtldtl)
                            ' The order total is the sum of the discounted subtotals of the
                            ' accepted lines.
                            totalBeliCus = totalBeliCus + subtotalDiskon
                            ' One log row is written for each accepted line, not one for each
                            ' order.
                            ExecuteSqlWithLogging(con, trans, "insert into history_impor_dtl(noOrder,pelanggan,parent_id) values(@noOrder,@pelanggan,@parent_id)", New With {.noOrder = no_order, .pelanggan = namatoko, .parent_id = idHistoryImpor}, "INSERT history_impor_dtl", no_order)


                            i += 1
                        End While

                        ' The header is built only after the loop, so total_order already includes
                        ' every line.
                        orderCus = New tb_order With {
                                .Con = con,
                                .trans = trans,
                                .no_order = no_order,
                                .idsupplier = sup,
                                .idcustomer = cus,
                                .tgl_order = tgl_order,
                                .pricelist = pricelist,
                                .total_order = totalBeliCus
                            }
                        ExecuteSqlWithLogging(con, trans, sqlOrder, orderCus, "INSERT order_customer", orderCus.no_order)
                        ' Given a list, Dapper runs sqldtl once per element. An empty list inserts
                        ' no details, but the header is still written with a total of 0.
                        ExecuteSqlWithLogging(con, trans, sqldtl, listdetail, "INSERT order_customer_dtl", orderCus.no_order)

                        ' Langsung proses Ordersup dan faktur untuk order ini
                        Dim noOrderSup As String

                        ' Must run before SimpanFaktur, because Posting reads the supplier order
                        ' that Ordersup leaves in tb_Order_sup.
                        noOrderSup = Ordersup(con, trans, orderCus, listdetail)
                        hasil.Add(no_order)
                        ' Moves r to the first row after this PO's block.
                        r = i
                        Dim faktur = New FakturPenjualanFrm
                        ' The column K value becomes the invoice's no_suratjalan and the reference
                        ' of the purchase journal rows.
                        SimpanFaktur(con, trans, orderCus, listdetail, noDokumen, noOrderSup)
                    End While

                    If progressBar Is Nothing Then
                    Else
                        progressBar.Report(100)
                    End If
                    ' The commit happens only after every PO is processed, so a failure on any PO
                    ' discards the whole file.
                    trans.Commit()

                    Return hasil
                Catch ex As Exception
                    ' The error text is reported before the rollback, and the exception is
                    ' rethrown to the caller.
                    If progress Is Nothing Then
                    Else
                        progress.Report("Error: " & ex.Message)
                    End If

                    trans.Rollback()
                    Throw
                End Try
            End Using
        End Using
    End Function
    ''' <summary>
    ''' Invoice number with the prefix GlobalFunction._KodeTransaksi + yyyyMM. MySqlHelper returns
    ''' DBNull for a null maximum, which starts the sequence at 00001; otherwise the last five
    ''' digits are incremented as in GetNoOrder.
    ''' </summary>
    Private Function NoFaktur_Auto(con As MySqlConnection, trans As MySqlTransaction, Tanggal As Date) As String
        Dim SLMax As String
        Dim NoFaktur As String
        Dim kode As String
        kode = GlobalFunction._KodeTransaksi + Tanggal.ToString("yyyyMM")
        SLMax = "Select max(no_faktur) from faktur_jual where left(no_faktur,8)=@kode"
        If IsDBNull(MySqlHelper.ExecuteScalar(con, SLMax, New MySqlParameter("@kode", kode))) Then
            NoFaktur = kode + "-" + "00001"
        Else
            Dim NomaxInv As String = MySqlHelper.ExecuteScalar(con, SLMax, New MySqlParameter("@kode", kode))
            Dim leftNo = Microsoft.VisualBasic.Left(NomaxInv, 8)
            Dim NoUrutAkhir = Microsoft.VisualBasic.Right("0000" & Convert.ToInt32(Microsoft.VisualBasic.Right(NomaxInv, 5)) + 1, 5)
            NoFaktur = leftNo + "-" + NoUrutAkhir

        End If
        Return NoFaktur
    End Function

    ''' <summary>
    ''' Writes the invoice header, then processes each order line. For each line it inserts the
    ''' invoice detail, moves the quantity from remaining to shipped on both the customer and
    ''' supplier detail rows, and marks both orders SUDAH TERIMA once nothing remains. Finally it
    ''' posts the journal entries.
    ''' </summary>
    Private Sub SimpanFaktur(con As MySqlConnection, trans As MySqlTransaction, tbOrderCus As tb_order, tbOrderDtl As List(Of tb_order_detail),
                             Optional suratJalan As String = "",
                             Optional noOrderSupp As String = "")
        Dim NoFaktur As String
        Dim noOrderSup As String
        NoFaktur = NoFaktur_Auto(con, trans, tbOrderCus.tgl_order)
        ' Supplier order total looked up by the number Ordersup returned; it is 0 if there is no
        ' row.
        Dim totalBeliSup As Decimal = con.ExecuteScalar(Of Decimal)("select total from order_sup where no_ordersup=@no", New With {.no = noOrderSupp}, transaction:=trans)
        ' The supplier order number and supplier id are looked up again through the customer order
        ' number.
        noOrderSup = con.ExecuteScalar(Of String)("select no_ordersup from order_sup where no_order=@no", New With {.no = tbOrderCus.no_order}, transaction:=trans)
        Dim supplier As String = con.ExecuteScalar(Of String)("select idsupplier from order_sup where no_order=@no", New With {.no = tbOrderCus.no_order}, transaction:=trans)
        Dim sqlFaktur_jual, sqlFaktur_jual_dtl As String
        sqlFaktur_jual = "insert into faktur_jual SET no_faktur=@no_faktur,no_suratjalan=@no_suratjalan,
            no_order=@no_order,tgl_order=@tgl_order,
            idcustomer=@idcustomer,namatoko=@namatoko,contact=@contact,alamat=@alamat,
            telp=@telp,total_order=@total_order,tgl_jatuhtempo=@tgl_jatuhtempo,
            term=@term,idsupplier=@idsupplier,supplier=@supplier,total_beli=@total_beli;"
        Dim faktur = New With {.no_faktur = NoFaktur, .no_suratjalan = suratJalan, .no_order = tbOrderCus.no_order,
                                    .tgl_order = tbOrderCus.tgl_order, .idcustomer = tbOrderCus.idcustomer,
                                    .namatoko = tbOrderCus.namatoko, .contact = tbOrderCus.contact, .alamat = tbOrderCus.alamat,
                                    .telp = tbOrderCus.telp, .total_order = tbOrderCus.total_order,
                                    .tgl_jatuhtempo = tbOrderCus.tgl_jatuhtempo, .term = tbOrderCus.term,
                                    .idsupplier = tbOrderCus.idsupplier, .supplier = tbOrderCus.supplier,
                                    .total_beli = totalBeliSup}
        con.Execute(sqlFaktur_jual, faktur, transaction:=trans)

        sqlFaktur_jual_dtl = "Insert Into faktur_jual_dtl set no_faktur=@no_faktur,kodebrg=@kodebrg,namabrg=@namabrg,
        qtyorder=@qtyorder,qtyterima=@qtyterima,harga=@harga,diskon_customer=@diskon_customer,harga_stdiskon=@harga_stdiskon,
        diskonrp=@diskonrp,subtotal=@subtotal,satuan=@satuan,isiperdos=@isiperdos,subtotalsup=@subtotalsup,dno_order=@dno_order;
        update order_customer_dtl SET qtykirim=qtykirim+@qtyterima,qtysisa=qtysisa-@qtyterima where 
           no_order=@no_order and kodebrg=@kodebrg;"
        Dim sqlUpdateOrderSup As String = "Update order_sup_dtl Set qtykirim=qtykirim+@qtyterima,qtysisa=qtysisa-@qtyterima where 
           no_ordersup=@no_ordersup and kodebrg=@kodebrg"

        Dim BarangClass As New BarangClass

        ' One command carries the invoice detail insert and both quantity updates, so they share
        ' the parameters set below by name.
        Dim cmd As New MySqlCommand(sqlFaktur_jual_dtl & sqlUpdateOrderSup, con)
        With cmd
            Dim i As Integer
            For i = 0 To tbOrderDtl.Count - 1
                ' Clearing the parameters stops a line from reusing the previous line's values.
                .Parameters.Clear()
                Dim qtyOrderSup As Decimal = con.ExecuteScalar(Of Decimal)("select jumlah from order_sup_dtl " &
                            "where no_ordersup=@no and kodebrg=@kode", New With {.no = tbOrderDtl(i).no_order,
                            .kode = tbOrderDtl(i).kodebrg})


                .Parameters.AddWithValue("no_faktur", NoFaktur)
                .Parameters.AddWithValue("no_order", tbOrderDtl(i).no_order)
                .Parameters.AddWithValue("kodebrg", tbOrderDtl(i).kodebrg)
                .Parameters.AddWithValue("namabrg", tbOrderDtl(i).namabrg)
                .Parameters.AddWithValue("qtyorder", tbOrderDtl(i).qtyorder)
                ' Received quantity equals ordered quantity, so each line counts as fully
                ' delivered and its qtysisa drops by the whole order.
                .Parameters.AddWithValue("qtyterima", tbOrderDtl(i).qtyorder)
                .Parameters.AddWithValue("harga", tbOrderDtl(i).harga)
                .Parameters.AddWithValue("diskon_customer", tbOrderDtl(i).diskon_customer)
                .Parameters.AddWithValue("harga_stdiskon", tbOrderDtl(i).harga_stdiskon)
                .Parameters.AddWithValue("diskonrp", tbOrderDtl(i).diskonrp)
                .Parameters.AddWithValue("satuan", tbOrderDtl(i).satuan)
                .Parameters.AddWithValue("isiperdos", tbOrderDtl(i).isiperdos)
                .Parameters.AddWithValue("subtotal", tbOrderDtl(i).subtotal)
                .Parameters.AddWithValue("subtotalsup", 0)
                .Parameters.AddWithValue("dno_order", "")
                .Parameters.AddWithValue("no_ordersup", noOrderSup)
                .ExecuteNonQuery()

                ' Sums the remaining quantity of the whole customer order after each line, so the
                ' status change happens as soon as the total reaches 0.
                Dim sqlCekSisa As String = "Select sum(a.qtysisa) from  order_customer_dtl a  where a.no_order=@no group by no_order"
                Dim cmdcek As New MySqlCommand(sqlCekSisa, con)
                cmdcek.Parameters.AddWithValue("no", tbOrderCus.no_order)
                Dim qtysisa As Integer = cmdcek.ExecuteScalar
                If qtysisa = 0 Then
                    Dim sqlcus As String = "UPDATE order_customer set status_order='SUDAH TERIMA' where no_order=@no;
                    UPDATE order_sup set status_order='SUDAH TERIMA' where no_order=@no"
                    Dim cmdcus As New MySqlCommand(sqlcus, con)
                    cmdcus.Parameters.AddWithValue("no", tbOrderCus.no_order)
                    cmdcus.ExecuteNonQuery()
                    cmdcus.Dispose()
                End If
                cmdcek.Dispose()

            Next
            BarangClass.Dispose()

            ' Posting runs once per invoice, after all lines, with the supplier order held in
            ' tb_Order_sup.
            Posting(con, trans, supplier, tbOrderCus, tb_Order_sup, suratJalan, NoFaktur)


        End With
    End Sub
    ''' <summary>
    ''' Writes two balanced journal entries under two journal numbers. The first is the purchase:
    ''' debit the supplier's inventory account and credit 2-10-001 with the supplier total. The
    ''' second is the sale: debit cost of goods and credit inventory with the supplier total, then
    ''' debit 1-30-001 and credit revenue with the customer total. After that it adds a receivable
    ''' row and a payable row.
    ''' </summary>
    Private Sub Posting(ByVal con As MySqlConnection, trans As MySqlTransaction, idsupplier As String, tbOrderCus As tb_order, tbOrderSup As order_sup, surat_jalan As String, NoFaktur As String)
        Dim sqlsup = "select no_akun_pendapatan,no_akun_persediaan,no_akun_hpp from supplier where 
                                    idsupplier=@idsupplier"
        Dim cmdAkun = New MySqlCommand(sqlsup, con)
        cmdAkun.Parameters.AddWithValue("idsupplier", idsupplier)
        Dim adapter As New MySqlDataAdapter(cmdAkun)
        Dim dt As New DataTable
        ' If no supplier row matches, dt(0) throws, and the import's Catch rolls everything back.
        adapter.Fill(dt)
        ' The supplier's persediaan account is debited on the purchase entry and credited on the
        ' sale entry.
        Dim akunPersediaan As String = dt(0)("no_akun_persediaan")
        Dim no_akun_pendapatan As String = dt(0)("no_akun_pendapatan")
        Dim no_akun_hpp As String = dt(0)("no_akun_hpp")
        ' periode is formatted into the SQL text as the literal 0, not passed as a parameter.
        Dim period As Integer = 0
        Dim sqlJurnal As String = String.Format("insert into ak_bukujurnal SET no=@no,tanggal=@tanggal,noreferensi=@noreferensi,keterangan=@keterangan,
             no_akun=@no_akun,debit=@debitX,kredit=@kreditX,periode={0},cors=@cors", period)
        Dim myNo = globalMod.NoJurnal()
        ' The purchase amount is the supplier order total that Ordersup took from InsertOrderSup.
        Dim totalBeliSup As Decimal = tbOrderSup.total
        Dim totalBayar As Decimal = tbOrderCus.total_order
        Dim bukujurnal As Object = New With {.no = myNo, .tanggal = tbOrderCus.tgl_order, .noreferensi = surat_jalan,
                                   .keterangan = "Pembelian dari " & tbOrderSup.supplier,
                                   .no_akun = akunPersediaan, .debitX = totalBeliSup, .kreditX = 0.0, .cors = tbOrderSup.idsupplier
                                  }
        con.Execute(sqlJurnal, bukujurnal, transaction:=trans)

        ' Same journal number and amount as the debit above, so the purchase entry balances.
        bukujurnal = New With {.no = myNo, .tanggal = tbOrderCus.tgl_order, .noreferensi = surat_jalan,
                                   .keterangan = "Pembelian dari " & tbOrderSup.supplier,
                                   .no_akun = "2-10-001", .debitX = 0.0, .kreditX = totalBeliSup, .cors = tbOrderSup.idsupplier
                                  }
        con.Execute(sqlJurnal, bukujurnal, transaction:=trans)
        ' The sale rows get a new journal number, separate from the purchase entry.
        myNo = globalMod.NoJurnal()
        ' When NoJurnal returns 0, the exception rolls the whole file back, the purchase pair
        ' included.
        If myNo = 0 Then
            Throw New Exception("Gagal Membuat Jurnal")
        Else
            bukujurnal = New With {.no = myNo, .tanggal = tbOrderCus.tgl_order, .noreferensi = surat_jalan,
                                   .keterangan = "Pembelian dari " & tbOrderSup.supplier,
                                   .no_akun = no_akun_hpp, .debitX = totalBeliSup, .kreditX = 0.0, .cors = tbOrderSup.idsupplier
                                  }
            ' Cost of goods is debited with the purchase amount, which balances the inventory
            ' credit below.
            con.Execute(sqlJurnal, bukujurnal, transaction:=trans)


            bukujurnal = New With {.no = myNo, .tanggal = tbOrderCus.tgl_order, .noreferensi = NoFaktur,
                       .keterangan = "Penjualan Ke " & tbOrderCus.namatoko,
                       .no_akun = akunPersediaan, .debitX = 0.0, .kreditX = totalBeliSup, .cors = tbOrderCus.idcustomer
                      }
            con.Execute(sqlJurnal, bukujurnal, transaction:=trans)

            ' The customer total is debited to 1-30-001 here and credited to the supplier's
            ' revenue account in the next row.
            bukujurnal = New With {.no = myNo, .tanggal = tbOrderCus.tgl_order, .noreferensi = NoFaktur,
                      .keterangan = "Penjualan Ke " & tbOrderCus.namatoko,
                      .no_akun = "1-30-001", .debitX = totalBayar, .kreditX = 0.0, .cors = tbOrderCus.idcustomer
                     }
            con.Execute(sqlJurnal, bukujurnal, transaction:=trans)

            bukujurnal = New With {.no = myNo, .tanggal = tbOrderCus.tgl_order, .noreferensi = NoFaktur,
                       .keterangan = "Penjualan Ke " & tbOrderCus.namatoko,
                       .no_akun = no_akun_pendapatan, .debitX = 0.0, .kreditX = totalBayar, .cors = tbOrderCus.idcustomer
                      }
            con.Execute(sqlJurnal, bukujurnal, transaction:=trans)
            ' The receivable row starts unpaid: lunas 0, received 0, and sisa equal to the order
            ' total. Its due date is tgl_jatuhtempo as stored on the order.
            SimpanHis(con, trans, NoFaktur, "", 0, 0, 0, tbOrderCus.idcustomer, tbOrderCus.namatoko, 0, 0, tbOrderCus.total_order, tbOrderCus.tgl_jatuhtempo.ToString("yyyy-MM-dd"), tbOrderCus.tgl_order.ToString("yyyy-MM-dd"), tbOrderCus.total_order)
            Dim jatuhtempo As Date
            ' The payable due date is order date + term days. term must convert to Int32,
            ' otherwise the exception rolls back the import.
            jatuhtempo = tbOrderCus.tgl_order.AddDays(Convert.ToInt32(tbOrderCus.term))
            ' The payable row is keyed by the delivery note number and stores the supplier id and
            ' name in the customer-named columns, with the whole purchase total outstanding.
            SimpanHutang(con, trans, surat_jalan, tbOrderCus.tgl_order.ToString("yyyy-MM-dd"), 0, 0, 0, tbOrderCus.idsupplier, tbOrderCus.supplier, 0, 0, totalBeliSup, jatuhtempo.ToString("yyyy-MM-dd"), tbOrderCus.tgl_order.ToString("yyyy-MM-dd"), totalBeliSup)
        End If
    End Sub

    ''' <summary>
    ''' Inserts one history_terima row inside the transaction. norefbank fills idxhistory, and
    ''' akunbank and bank are always empty.
    ''' </summary>
    Sub SimpanHis(con As MySqlConnection, trans As MySqlTransaction, Nofaktur As String, Tanggalinput As String, TerimaTagihan As Decimal, selisih As Decimal, lunas As Integer, Xidcustomer As String, Xnamatoko As String, nojurnal As Long, norefbank As String, sisa As Decimal, jatuhtempo As String, tanggalfaktur As String, totalorder As Decimal)
        Dim sql As String = "insert into history_terima set idxhistory=@idx,nofaktur=@nofaktur,selisih=@selisih,
                            terimatagihan=@terimatagihan,lunas=@lunas,
                            idcustomer=@idcustomer,namatoko=@namatoko,nojurnal=@nojurnal,
                            sisa=@sisa,jatuhtempo=@jatuhtempo,
                            tanggalfaktur=@tanggalfaktur,totalorder=@totalorder,akunbank=@akunbank,
                            bank=@bank"
        Dim cmd As New MySqlCommand(sql, con)
        cmd.Transaction = trans
        With cmd.Parameters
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
        cmd.ExecuteNonQuery()
        cmd.Dispose()
    End Sub
    ''' <summary>
    ''' Same column layout as SimpanHis, but written to history_bayar. When called from Posting, the
    ''' idcustomer and namatoko columns hold the supplier's id and name.
    ''' </summary>
    Sub SimpanHutang(con As MySqlConnection, trans As MySqlTransaction, Nofaktur As String, Tanggalinput As String, TerimaTagihan As Decimal, selisih As Decimal, lunas As Integer, Xidcustomer As String, Xnamatoko As String, nojurnal As Long, norefbank As String, sisa As Decimal, jatuhtempo As String, tanggalfaktur As String, totalorder As Decimal)
        Dim sql As String = "insert into history_bayar set idxhistory=@idx,nofaktur=@nofaktur,selisih=@selisih,
                            terimatagihan=@terimatagihan,lunas=@lunas,
                            idcustomer=@idcustomer,namatoko=@namatoko,nojurnal=@nojurnal,
                            sisa=@sisa,jatuhtempo=@jatuhtempo,
                            tanggalfaktur=@tanggalfaktur,totalorder=@totalorder,akunbank=@akunbank,
                            bank=@bank"
        Dim cmd As New MySqlCommand(sql, con)
        cmd.Transaction = trans
        With cmd.Parameters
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
        cmd.ExecuteNonQuery()
        cmd.Dispose()
    End Sub
    ''' <summary>
    ''' Builds one supplier detail line per customer line, using the purchase price from masterbrg
    ''' and a discount stored in a customer_diskon column named after the supplier id. It then
    ''' inserts the supplier order through OrderSup and keeps the result in tb_Order_sup.
    ''' </summary>
    Private Function Ordersup(con As MySqlConnection, tran As MySqlTransaction, od As tb_order, dtlcus As List(Of tb_order_detail)) As String

        Dim totalBeliSup As Decimal
        Dim dtl As New List(Of order_sup_dtl)
        Dim noOrdersup As String
        noOrdersup = GOrderSup(con, tran, od.tgl_order)

        Dim idSupplier As String
        idSupplier = od.idsupplier
        For Each k In dtlcus
            Dim BelisupDtl As New order_sup_dtl
            BelisupDtl.no_ordersup = noOrdersup
            BelisupDtl.kodebrg = k.kodebrg
            BelisupDtl.namabrg = k.namabrg
            BelisupDtl.qtyorder = k.qtyorder
            BelisupDtl.qtysisa = 0
            BelisupDtl.qtykirim = 0
            ' Unknown items give a purchase price of 0.
            BelisupDtl.harga = con.ExecuteScalar(Of Decimal)("select harga_beli from masterbrg where kodebrg=@kode", New With {.kode = k.kodebrg})
            BelisupDtl.isi_dos = k.GetIsiperdos(k.kodebrg)
            ' The supplier id is used as a column name. Doubling backticks keeps it inside one
            ' quoted identifier, so a`b becomes `a``b`, and a Nothing id becomes an empty name.
            BelisupDtl.diskon = con.ExecuteScalar(Of String)(String.Format("select `{0}` from customer_diskon where kodebrg=@kode and idcustomer=@idcus",
                                                                           If(idSupplier, "").Replace("`", "``")), New With {.kode = k.kodebrg, .idcus = k.idcustomer})
            BelisupDtl.harga_stlhdiskon = HitungDiskon(BelisupDtl.diskon, BelisupDtl.harga)
            ' diskonrp is the purchase price minus the value HitungDiskon returns for that
            ' discount and price.
            BelisupDtl.diskonrp = BelisupDtl.harga - BelisupDtl.harga_stlhdiskon
            BelisupDtl.pricelist = k.pricelist
            dtl.Add(BelisupDtl)


        Next
        Dim belisupdata As New order_sup With {
                        .no_ordersup = noOrdersup,
                        .no_order = od.no_order,
                        .idcustomer = od.idcustomer,
                        .idsupplier = od.idsupplier,
                        .status_order = "ORDER SUPPLIER",
                        .supplier = od.supplier,
                        .tgl = od.tgl_order,
                        .total = totalBeliSup
                    }

        Dim supOrder As New OrderSup
        supOrder.con = con
        supOrder.trans = tran
        Dim totalorder = supOrder.InsertOrderSup(belisupdata, dtl)
        belisupdata.total = totalorder
        ' Stored for SimpanFaktur and Posting, which run next for the same order.
        tb_Order_sup = belisupdata
        tb_Order_sup_dtl = dtl
        Return noOrdersup
    End Function
    ''' <summary>
    ''' Supplier order number SS + yyyyMM + "-" + five digits. Sorting the text descending works
    ''' because the numbers have a fixed width, so ...-00009 comes before ...-00010 and the top row
    ''' is the highest.
    ''' </summary>
    Public Function GOrderSup(ByVal cn As MySqlConnection, ByVal tr As MySqlTransaction, tglOrder As Date) As String
        Dim sqlX As String
        Dim noMaxSup As String
        Dim noLastSup, Nomaxs As String
        Dim leftNo As String
        Dim NoUrutSupp As String = ""
        Nomaxs = "SS" + tglOrder.ToString("yyyyMM")
        sqlX = "Select no_ordersup from order_sup where left(no_ordersup,8)=@kode order by no_ordersup DESC lIMIT 1 "
        noMaxSup = cn.ExecuteScalar(Of String)(sqlX, New With {.kode = Nomaxs}, transaction:=tr)
        If String.IsNullOrEmpty(noMaxSup) Then
            noMaxSup = Nomaxs + "-" + "00001"
        Else
            noLastSup = cn.ExecuteScalar(Of String)(sqlX, New With {.kode = Nomaxs}, transaction:=tr)
            leftNo = Microsoft.VisualBasic.Left(noLastSup, 8)
            NoUrutSupp = Microsoft.VisualBasic.Right("0000" & Convert.ToInt32(Microsoft.VisualBasic.Right(noLastSup, 5)) + 1, 5)
            noMaxSup = leftNo & "-" & NoUrutSupp
        End If
        Return noMaxSup
    End Function
    ''' <summary>
    ''' Same two deletes as Hapus, header first and then details, on a new connection.
    ''' </summary>
    Public Sub HapusOrderImpor(ByVal no_order As String)
        Using con As New MySqlConnection(cr.ConString)
            Dim sql As String = "delete from order_customer_impor where no_order=@no"
            Dim sqldtl As String = "delete from order_customer_dtl_impor where no_order=@no"
            con.Execute(sql, New With {.no = no_order})
            con.Execute(sqldtl, New With {.no = no_order})
        End Using
    End Sub
    ''' <summary>
    ''' Returns the headers of all staged orders. Fill opens and closes the connection itself.
    ''' </summary>
    Public Function getOrder() As DataTable
        Dim sql = "SELECT o.no_order,o.tgl_order,o.idsupplier,o.idcustomer  FROM order_customer_impor o"
        Dim cmd As New MySqlCommand
        Using con As New MySqlConnection(cr.ConString)
            cmd.Connection = con
            cmd.CommandText = sql

            Dim da As New MySqlDataAdapter(cmd)
            Dim dt As New DataTable
            da.Fill(dt)
            Return dt
        End Using

    End Function
    ''' <summary>
    ''' Returns the staged detail rows of one order as a DataTable; the declared return type is
    ''' Object.
    ''' </summary>
    Public Function getDtls(ByVal noorder As String)
        Dim sql = "SELECT d.no_order,d.kodebrg,d.qtyorder,d.pricelist  FROM order_customer_dtl_impor d WHERE d.no_order=@no"
        Dim cmd As New MySqlCommand
        Using con As New MySqlConnection(cr.ConString)
            cmd.Connection = con
            cmd.CommandText = sql
            cmd.Parameters.AddWithValue("no", noorder)

            Dim da As New MySqlDataAdapter(cmd)
            Dim dt As New DataTable
            da.Fill(dt)
            Return dt
        End Using

    End Function

End Class
