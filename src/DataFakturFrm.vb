Imports MySql.Data.MySqlClient

''' <summary>
''' Lists faktur_jual and opens the chosen invoice in EditFaktur: header fields, and its lines in
''' DGOrder in the grid's column order, filled with IsLoading set so that no line is repriced.
''' </summary>
Public Class DataFakturFrm
    Private Sub DataFakturFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DGFaktur.DataSource = DaftarFaktur(CariTxt.Text)
    End Sub

    Private Sub TampilBtn_Click(sender As Object, e As EventArgs) Handles TampilBtn.Click
        DGFaktur.DataSource = DaftarFaktur(CariTxt.Text)
    End Sub

    ''' <summary>Invoices whose number or store name contains the text; column 0 is no_faktur.</summary>
    Friend Shared Function DaftarFaktur(Xcari As String) As DataTable
        Dim vSql As String = "select no_faktur 'No Faktur',tgl_order 'Tgl Faktur',no_suratjalan 'No Surat Jalan',no_order 'No Order',
            namatoko 'Nama Toko',supplier 'Supplier',total_order 'Total' from faktur_jual
            where no_faktur like @cari or namatoko like @cari order by no_faktur desc"
        Dim dt As New DataTable
        Using DBX As New Mysql_class
            Dim cmd As New MySqlCommand(vSql, DBX.MySqlKoneksi)
            cmd.Parameters.AddWithValue("@cari", "%" & Xcari & "%")
            Dim da As New MySqlDataAdapter(cmd)
            da.Fill(dt)
        End Using
        Return dt
    End Function

    Private Sub BukaBtn_Click(sender As Object, e As EventArgs) Handles BukaBtn.Click, DGFaktur.DoubleClick
        If DGFaktur.CurrentRow Is Nothing Then Exit Sub
        BukaFaktur(DGFaktur.CurrentRow.Cells(0).Value)
    End Sub

    ''' <summary>The chosen invoice (BukaBtn or a double click) opens in EditFaktur; CetakFaktur shows it instead.</summary>
    Protected Overridable Sub BukaFaktur(NoFaktur As String)
        Dim hdr As New DataTable
        Dim dtl As New DataTable
        Using DBX As New Mysql_class
            Dim cmd As New MySqlCommand("select a.*,b.no_ordersup from faktur_jual a left join order_sup b on b.no_order=a.no_order
                where a.no_faktur=@no_faktur", DBX.MySqlKoneksi)
            cmd.Parameters.AddWithValue("@no_faktur", NoFaktur)
            Dim da As New MySqlDataAdapter(cmd)
            da.Fill(hdr)
            ' One value per DGOrder column: the invoice's quantity is both CQtyTerima and CInputQty,
            ' CQtySisa is what the order still lacks. CJumlahHargaSup is filled below.
            cmd.CommandText = "select a.kodebrg,a.namabrg,a.harga,a.diskon_customer,a.harga_stdiskon,a.qtyorder,coalesce(c.qtysisa,0),
                a.qtyterima,a.qtyterima,a.subtotal,null,a.satuan,a.diskonrp,null,a.isiperdos,null,a.dno_order
                from faktur_jual_dtl a inner join faktur_jual b on b.no_faktur=a.no_faktur
                left join order_customer_dtl c on c.no_order=b.no_order and c.kodebrg=a.kodebrg
                where a.no_faktur=@no_faktur order by a.id"
            da.Fill(dtl)
        End Using
        Dim h As DataRow = hdr(0)
        With EditFaktur
            .IsLoading = True
            .NoFaktur.Text = h("no_faktur")
            .no_suratjalan.Text = h("no_suratjalan").ToString
            .NoOrderEdit.Text = h("no_order")
            .OrderSup.Text = h("no_ordersup").ToString
            .TglOrder.Value = h("tgl_order")
            .idcustomer.Text = h("idcustomer")
            .namaToko.Text = h("namatoko")
            .Contact.Text = h("contact")
            .Alamat.Text = h("alamat")
            .Telp.Text = h("telp")
            .JatuhTempo.IntegerValue = h("term")
            .TglJatuhTempo.Value = h("tgl_jatuhtempo")
            .IdSupLbl.Text = h("idsupplier")
            .SupplCombo.Text = h("supplier")
            .DGOrder.Rows.Clear()
            For Each r As DataRow In dtl.Rows
                Dim i = .DGOrder.Rows.Add(r.ItemArray)
                ' As Faktur and Edit Faktur work it out: the supplier discount on qty x harga x isiperdos.
                .DGOrder.Item("CJumlahHargaSup", i).Value = HitungDiskonFl(r("diskonrp").ToString, r("qtyterima") * r("harga") * r("isiperdos"))
            Next
            .IsLoading = False
            .HitungTotal()
            .MdiParent = Me.MdiParent
            .Show()
            .Focus()
        End With
    End Sub
End Class
