Imports MySql.Data.MySqlClient

''' <summary>
''' List of supplier orders (MDI: Order Supplier); the lines of the chosen order below.
''' </summary>
Public Class DataOrderSup
    Dim DCon As New Mysql_class

    Private Sub DataOrderSup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Tampil()
    End Sub

    Private Sub TampilBtn_Click(sender As Object, e As EventArgs) Handles TampilBtn.Click
        Tampil()
    End Sub

    Private Sub Tampil()
        DGOrder.DataSource = DCon.CustomDt("SELECT no_ordersup 'No Order Sup',no_order 'No Order',tgl 'Tanggal',supplier 'Supplier',
            idcustomer 'Id Customer',total 'Total',status_order 'Status Order' FROM order_sup ORDER BY no_ordersup DESC", DCon.MySqlKoneksi)
    End Sub

    Private Sub DGOrder_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGOrder.CellEnter
        ' Column 0 holds the supplier order number, the key of its lines.
        Dim cmd As New MySqlCommand("SELECT kodebrg 'Kode Barang',namabrg 'Nama Barang',qtyorder 'Qty Order',qtykirim 'Qty Kirim',
            qtysisa 'Qty Sisa',isi_dos 'Isi/Dos',harga 'Harga',diskon 'Diskon',harga_stlhdiskon 'Harga Stl Diskon',
            jumlah 'Jumlah' FROM order_sup_dtl WHERE no_ordersup=@no", DCon.MySqlKoneksi)
        cmd.Parameters.AddWithValue("@no", DGOrder.Item(0, e.RowIndex).Value)
        Dim dt As New DataTable
        Dim da As New MySqlDataAdapter(cmd)
        da.Fill(dt)
        DGDetail.DataSource = dt
    End Sub
End Class
