Imports MySql.Data.MySqlClient

''' <summary>
''' Lists the order_customer_dtl lines of FakturPenjualanFrm.NoOrder, all of them selected, and adds
''' the selected ones to FakturPenjualanFrm.DGOrder.
''' </summary>
Public Class CariItemFaktur
    Private Sub CariItemFaktur_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DGItem.DataSource = ItemOrder(NoOrderDicari())
    End Sub

    ''' <summary>The order whose lines are listed: FakturPenjualanFrm's (CariItemEditFaktur: its own Text).</summary>
    Protected Overridable Function NoOrderDicari() As String
        Return FakturPenjualanFrm.NoOrder.Text
    End Function

    Private Sub CariItemFaktur_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        DGItem.SelectAll()
    End Sub

    Private Sub CariItemFaktur_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub PilihBtn_Click(sender As Object, e As EventArgs) Handles PilihBtn.Click
        For Each r As DataGridViewRow In DGItem.Rows
            If r.Selected Then TambahTerpilih(r)
        Next
        Me.Close()
    End Sub

    ''' <summary>One selected line onto FakturPenjualanFrm.DGOrder, its qty terima the order line's qty kirim.</summary>
    Protected Overridable Sub TambahTerpilih(r As DataGridViewRow)
        TambahItem(FakturPenjualanFrm.DGOrder, r, r.Cells(7).Value)
    End Sub

    ''' <summary>
    ''' The lines of one order, each with the supplier discount of its order_sup_dtl line. Columns:
    ''' 0 kodebrg, 1 namabrg, 2 harga, 3 diskon, 4 harga_stdiskon, 5 qtyorder, 6 qtysisa, 7 qtykirim,
    ''' 8 satuan, 9 supplier discount, 10 isiperdos, 11 no_order.
    ''' </summary>
    Friend Shared Function ItemOrder(NoOrder As String) As DataTable
        Dim vSql As String = "select a.kodebrg 'Kode Barang',a.namabrg 'Nama Barang',a.harga 'Harga',coalesce(a.diskon_customer,'') 'Diskon',
            a.harga_stdiskon 'Harga Stlh Diskon',a.qtyorder 'Qty Order',a.qtysisa 'Qty Sisa',a.qtykirim 'Qty Terima',a.satuan 'Satuan',
            coalesce(d.diskon,'') 'DiskonSup',a.isiperdos 'IsiPerDos',a.no_order 'No Order'
            from order_customer_dtl a left join order_sup s on s.no_order=a.no_order
            left join order_sup_dtl d on d.no_ordersup=s.no_ordersup and d.kodebrg=a.kodebrg
            where a.no_order=@no_order order by a.id"
        Dim dt As New DataTable
        Using DBX As New Mysql_class
            Dim cmd As New MySqlCommand(vSql, DBX.MySqlKoneksi)
            cmd.Parameters.AddWithValue("@no_order", NoOrder)
            Dim da As New MySqlDataAdapter(cmd)
            da.Fill(dt)
        End Using
        Return dt
    End Function

    ''' <summary>
    ''' Adds one listed line to an invoice grid in that grid's column order: kode, nama, harga,
    ''' diskon, harga stlh diskon, qty order, qty sisa, qty terima, input, jumlah, diskonrp, satuan,
    ''' diskon sup, jumlah sup, isi per dos, bruto, no order. The input quantity (the remaining
    ''' quantity) is set last, so that the grid's own change handler prices the line and the totals.
    ''' </summary>
    Friend Shared Sub TambahItem(DGOrder As DataGridView, r As DataGridViewRow, QtyTerima As Object)
        Dim i As Integer = DGOrder.Rows.Add(r.Cells(0).Value, r.Cells(1).Value, r.Cells(2).Value, r.Cells(3).Value,
            r.Cells(4).Value, r.Cells(5).Value, r.Cells(6).Value, QtyTerima, Nothing, Nothing, Nothing,
            r.Cells(8).Value, r.Cells(9).Value, Nothing, r.Cells(10).Value, Nothing, r.Cells(11).Value)
        DGOrder.Item("CInputQty", i).Value = r.Cells(6).Value
    End Sub
End Class
