Imports MySql.Data.MySqlClient

''' <summary>
''' List of customer orders (MDI: Order Customer); the lines of the chosen order below.
''' DataOrderSup is this list over supplier orders.
''' </summary>
Public Class OrderCustomerFrm
    Dim DCon As New Mysql_class

    Private Sub OrderCustomerFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Tampil()
    End Sub

    Private Sub TampilBtn_Click(sender As Object, e As EventArgs) Handles TampilBtn.Click
        Tampil()
    End Sub

    Private Sub Tampil()
        DGOrder.DataSource = DCon.CustomDt(SqlDaftar(), DCon.MySqlKoneksi)
    End Sub

    ''' <summary>The orders listed; column 0 holds the order number, the key of its lines.</summary>
    Protected Overridable Function SqlDaftar() As String
        Return "SELECT no_order 'No Order',tgl_order 'Tgl Order',namatoko 'Nama Toko',supplier 'Supplier',
            total_order 'Total',tgl_jatuhtempo 'Jatuh Tempo',status_order 'Status Order' FROM order_customer ORDER BY no_order DESC"
    End Function

    ''' <summary>The lines of the order numbered @no.</summary>
    Protected Overridable Function SqlDetail() As String
        Return "SELECT kodebrg 'Kode Barang',namabrg 'Nama Barang',qtyorder 'Qty Order',qtykirim 'Qty Kirim',
            qtysisa 'Qty Sisa',isiperdos 'Isi/Dos',harga 'Harga',diskon_customer 'Diskon',harga_stdiskon 'Harga Stl Diskon',
            subtotal 'Subtotal' FROM order_customer_dtl WHERE no_order=@no"
    End Function

    Private Sub DGOrder_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGOrder.CellEnter
        Dim cmd As New MySqlCommand(SqlDetail(), DCon.MySqlKoneksi)
        cmd.Parameters.AddWithValue("@no", DGOrder.Item(0, e.RowIndex).Value)
        Dim dt As New DataTable
        Dim da As New MySqlDataAdapter(cmd)
        da.Fill(dt)
        DGDetail.DataSource = dt
    End Sub
End Class
