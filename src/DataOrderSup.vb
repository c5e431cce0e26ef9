''' <summary>
''' List of supplier orders (MDI: Order Supplier); the lines of the chosen order below.
''' OrderCustomerFrm over order_sup.
''' </summary>
Public Class DataOrderSup
    Inherits OrderCustomerFrm

    Public Sub New()
        Name = "DataOrderSup"
        Text = "Order Supplier"
    End Sub

    ''' <summary>Column 0 holds the supplier order number, the key of its lines.</summary>
    Protected Overrides Function SqlDaftar() As String
        Return "SELECT no_ordersup 'No Order Sup',no_order 'No Order',tgl 'Tanggal',supplier 'Supplier',
            idcustomer 'Id Customer',total 'Total',status_order 'Status Order' FROM order_sup ORDER BY no_ordersup DESC"
    End Function

    Protected Overrides Function SqlDetail() As String
        Return "SELECT kodebrg 'Kode Barang',namabrg 'Nama Barang',qtyorder 'Qty Order',qtykirim 'Qty Kirim',
            qtysisa 'Qty Sisa',isi_dos 'Isi/Dos',harga 'Harga',diskon 'Diskon',harga_stlhdiskon 'Harga Stl Diskon',
            jumlah 'Jumlah' FROM order_sup_dtl WHERE no_ordersup=@no"
    End Function
End Class
