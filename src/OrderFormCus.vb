Imports MySql.Data.MySqlClient
Imports Dapper

''' <summary>
''' New customer order (MDI: Order Baru): header and item lines priced from the price list after the
''' customer's discount. Simpan writes order_customer(+_dtl) through tb_order/tb_order_detail and its
''' supplier order through OrderSup (status ORDER SUPPLIER, which CariOrder lists), in one transaction.
''' </summary>
Public Class OrderFormCus
    ''' <summary>
    ''' DCon serves the lookups and the preview pricing of grid lines. Saving opens its own
    ''' connection from DCon.ConString.
    ''' </summary>
    Dim DCon As New Mysql_class

    Private Sub OrderFormCus_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SupplCombo.DisplayMember = "supplier"
        SupplCombo.ValueMember = "idsupplier"
        ' ValueMember makes SelectedValue the idsupplier. That id filters BarangCombo, becomes
        ' order.idsupplier, and names the customer_diskon column used for the supplier discount.
        SupplCombo.DataSource = DCon.CustomDt("select idsupplier,supplier from supplier order by supplier", DCon.MySqlKoneksi)
        CustCombo.DisplayMember = "namatoko"
        CustCombo.ValueMember = "idcustomer"
        ' alamat and jatuhtempo are loaded here because CustCombo_SelectedIndexChanged reads them
        ' from the selected DataRowView.
        CustCombo.DataSource = DCon.CustomDt("select idcustomer,namatoko,alamat,jatuhtempo from customer order by namatoko", DCon.MySqlKoneksi)
        PriceList.DataSource = New imporOrder().PriceList()
        ' Setting TglOrder raises ValueChanged, which recomputes TglJatuhTempo.
        TglOrder.Value = Now.Date
    End Sub

    Private Sub SupplCombo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SupplCombo.SelectedIndexChanged
        Dim cmd As New MySqlCommand("select kodebrg,concat(kodebrg,' - ',namabrg) nama from masterbrg where idsupplier=@id order by kodebrg", DCon.MySqlKoneksi)
        ' With no supplier selected, the id is empty text, so the item list comes back empty.
        cmd.Parameters.AddWithValue("@id", If(SupplCombo.SelectedValue, "").ToString)
        Dim dt As New DataTable
        Dim da As New MySqlDataAdapter(cmd)
        da.Fill(dt)
        BarangCombo.DisplayMember = "nama"
        BarangCombo.ValueMember = "kodebrg"
        BarangCombo.DataSource = dt
    End Sub

    Private Sub CustCombo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CustCombo.SelectedIndexChanged
        Dim row = TryCast(CustCombo.SelectedItem, DataRowView)
        ' SelectedItem may not be a DataRowView (for example while binding), so nothing is filled
        ' then.
        If row Is Nothing Then Exit Sub
        Alamat.Text = row("alamat").ToString
        JatuhTempo.IntegerValue = row("jatuhtempo")
    End Sub

    Private Sub JatuhTempo_TextChanged(sender As Object, e As EventArgs) Handles JatuhTempo.TextChanged, TglOrder.ValueChanged
        ' The time of day is dropped before adding the term. A term of 30 gives a due date thirty
        ' days after the order date.
        TglJatuhTempo.Value = TglOrder.Value.Date.AddDays(JatuhTempo.IntegerValue)
    End Sub

    ''' <summary>
    ''' One order line of kodebrg, priced through tb_order_detail (lookups on con, inside trans).
    ''' </summary>
    Private Function Baris(con As MySqlConnection, trans As MySqlTransaction, kodebrg As String, qty As Decimal) As tb_order_detail
        ' Nothing is queried here. namabrg, isiperdos, harga and diskon_customer are read through
        ' con when first used, and kodebrg, idcustomer and pricelist each clear their cached
        ' lookups.
        Return New tb_order_detail With {.con = con, .trans = trans, .kodebrg = kodebrg, .idcustomer = CustCombo.SelectedValue,
                                         .pricelist = PriceList.Text, .qtyorder = qty}
    End Function

    Private Sub TambahBtn_Click(sender As Object, e As EventArgs) Handles TambahBtn.Click
        ' The preview line is priced on the form's connection with no transaction, so its values
        ' reflect the database at the moment of adding.
        Dim brg = Baris(DCon.MySqlKoneksi, Nothing, BarangCombo.SelectedValue, QtyOrder.IntegerValue)
        ' The values must follow the grid's column order. For example, if the discount brings
        ' harga from 1,000 to 900, then 5 dos of 12 pieces give a subtotal of 900*5*12 = 54,000
        ' and harga_stdiskon = 54,000/5 = 10,800.
        DGOrder.Rows.Add(brg.kodebrg, brg.namabrg, brg.qtyorder, brg.isiperdos, brg.harga, brg.diskon_customer, brg.harga_stdiskon, brg.subtotal)
        HitungTotal()
    End Sub

    Private Sub HapusBtn_Click(sender As Object, e As EventArgs) Handles HapusBtn.Click
        If DGOrder.CurrentRow IsNot Nothing Then DGOrder.Rows.Remove(DGOrder.CurrentRow)
        HitungTotal()
    End Sub

    Private Sub HitungTotal()
        Dim total As Decimal
        For Each r As DataGridViewRow In DGOrder.Rows
            total += r.Cells("CSubtotal").Value
        Next
        TotalOrder.DecimalValue = total
    End Sub

    Private Sub SimpanBtn_Click(sender As Object, e As EventArgs) Handles SimpanBtn.Click
        Dim sqlOrder As String = "INSERT INTO order_customer SET no_order=@no_order,tgl_order=@tgl_order,idsupplier=@idsupplier,
                        supplier=@supplier,idcustomer=@idcustomer,namatoko=@namatoko,contact=@contact,alamat=@alamat,telp=@telp,
                        total_order=@total_order,tgl_jatuhtempo=@tgl_jatuhtempo,status_order=@status_order,term=@term,pricelist=@pricelist"
        Dim sqldtl As String = "insert into order_customer_dtl set no_order=@no_order,kodebrg=@kodebrg,namabrg=@namabrg,
                        qtyorder=@qtyorder,qtysisa=@qtysisa,qtykirim=@qtykirim,isiperdos=@isiperdos,harga=@harga,
                        diskon_customer=@diskon_customer,harga_stdiskon=@harga_stdiskon,diskonrp=@diskonrp,subtotal=@subtotal,
                        satuan=@satuan,bruto=@bruto,pricelist=@pricelist"
        ' A fresh connection carries the transaction, so every insert below commits or rolls back
        ' together.
        Using con As New MySqlConnection(DCon.ConString)
            con.Open()
            Dim trans As MySqlTransaction = con.BeginTransaction()
            Try
                Dim impor As New imporOrder
                ' term is set from the form, so tb_order does not take customer.jatuhtempo.
                ' tgl_jatuhtempo then becomes tgl_order plus this term.
                Dim order As New tb_order With {.Con = con, .trans = trans, .idsupplier = SupplCombo.SelectedValue,
                    .idcustomer = CustCombo.SelectedValue, .tgl_order = TglOrder.Value.Date, .pricelist = PriceList.Text,
                    .term = JatuhTempo.IntegerValue}
                order.no_order = impor.GetNoOrder(con, trans, order.tgl_order)
                Dim lines As New List(Of tb_order_detail)
                For Each r As DataGridViewRow In DGOrder.Rows
                    ' Only the code and quantity are taken from the grid. Prices are looked up
                    ' again inside the transaction, so saved values can differ from the preview.
                    Dim brg = Baris(con, trans, r.Cells("CKodeBrg").Value, r.Cells("CQtyOrder").Value)
                    brg.no_order = order.no_order
                    lines.Add(brg)
                    order.total_order += brg.subtotal
                Next
                ' Dapper reads order's properties here, which runs the supplier and customer
                ' lookups through con inside trans.
                con.Execute(sqlOrder, order, trans)
                ' Given a list, Dapper runs the detail insert once for each line.
                con.Execute(sqldtl, lines, trans)

                ' Supplier order: harga_beli less the supplier's discount column of customer_diskon,
                ' as imporOrder prices it; nothing is delivered yet, so qtysisa = qtyorder.
                Dim sup As New order_sup With {.no_ordersup = impor.GOrderSup(con, trans, order.tgl_order), .no_order = order.no_order,
                    .idcustomer = order.idcustomer, .idsupplier = order.idsupplier, .supplier = order.supplier,
                    .tgl = order.tgl_order, .status_order = "ORDER SUPPLIER"}
                Dim supLines As New List(Of order_sup_dtl)
                For Each brg In lines
                    ' The discount column is named after idsupplier, with backticks doubled so the
                    ' name stays quoted. No matching row gives a null diskon. qtykirim stays 0.
                    Dim d As New order_sup_dtl With {.no_ordersup = sup.no_ordersup, .kodebrg = brg.kodebrg, .namabrg = brg.namabrg,
                        .qtyorder = brg.qtyorder, .qtysisa = brg.qtyorder, .isi_dos = brg.isiperdos, .pricelist = brg.pricelist,
                        .harga = con.ExecuteScalar(Of Decimal)("select harga_beli from masterbrg where kodebrg=@kode", New With {.kode = brg.kodebrg}, trans),
                        .diskon = con.ExecuteScalar(Of String)(String.Format("select `{0}` from customer_diskon where kodebrg=@kode and idcustomer=@idcus",
                                                   If(order.idsupplier, "").Replace("`", "``")), New With {.kode = brg.kodebrg, .idcus = order.idcustomer}, trans)}
                    ' The supplier discount is applied per piece. InsertOrderSup later multiplies
                    ' by qtyorder and isi_dos to get jumlah.
                    d.harga_stlhdiskon = HitungDiskon(d.diskon, d.harga)
                    d.diskonrp = d.harga - d.harga_stlhdiskon
                    supLines.Add(d)
                Next
                Dim supOrder As New OrderSup With {.con = con, .trans = trans}
                supOrder.InsertOrderSup(sup, supLines)
                ' Commit comes only after both orders are written. Any exception before it reaches
                ' the Catch block and undoes the whole save.
                trans.Commit()
                NoOrder.Text = order.no_order
                ' The grid is cleared only after a successful commit, and HitungTotal then resets
                ' TotalOrder to 0.
                DGOrder.Rows.Clear()
                HitungTotal()
                MessageBox.Show(String.Format("Order {0} dan Order Supplier {1} Tersimpan", order.no_order, sup.no_ordersup), "Simpan Order", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Catch ex As Exception
                ' Rolling back leaves nothing from this save, and the grid keeps its lines so the
                ' save can be tried again.
                trans.Rollback()
                MessageBox.Show("Order Gagal Disimpan " & ex.Message, "Simpan Order", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try
        End Using
    End Sub
End Class
