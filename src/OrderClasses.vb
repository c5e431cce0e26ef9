Imports MySql.Data.MySqlClient
Imports Dapper

''' <summary>
''' Header of one customer order (table order_customer), as imporOrder and OrderFormCus build it.
''' The caller sets Con/trans, no_order, the ids, tgl_order, pricelist and total_order. The supplier
''' name, the customer's namatoko, contact, alamat and telp, the term and the due date are read
''' through Con inside trans when they have not been set. Con must be open. Each lookup runs once
''' and is kept until its id is set again; a missing row gives empty text and a term of 0.
''' </summary>
Public Class tb_order
    Public Property Con As MySqlConnection
    Public Property trans As MySqlTransaction
    Public Property no_order As String
    Public Property tgl_order As Date
    Public Property pricelist As String
    Public Property total_order As Decimal
    ''' <summary>
    ''' New orders wait for the supplier; CariOrder lists only this status.
    ''' </summary>
    Public Property status_order As String = "ORDER SUPPLIER"

    Private _idsupplier As String
    Public Property idsupplier As String
        Get
            Return _idsupplier
        End Get
        Set(value As String)
            _idsupplier = value
            _supplierDb = Nothing
        End Set
    End Property

    Private _idcustomer As String
    Public Property idcustomer As String
        Get
            Return _idcustomer
        End Get
        Set(value As String)
            _idcustomer = value
            _customerDb = Nothing
        End Set
    End Property

    Private _supplier As String
    Private _supplierDb As String
    ''' <summary>
    ''' supplier.supplier of idsupplier, unless set.
    ''' </summary>
    Public Property supplier As String
        Get
            If _supplier IsNot Nothing Then Return _supplier
            If _supplierDb Is Nothing Then
                _supplierDb = If(Scalar(Of String)("select supplier from supplier where idsupplier=@id", New With {.id = _idsupplier}), "")
            End If
            Return _supplierDb
        End Get
        Set(value As String)
            _supplier = value
        End Set
    End Property

    Private _customerDb As customer
    ''' <summary>
    ''' The customer row of idcustomer, read once. An unknown id gives an empty customer.
    ''' </summary>
    Private Function CustomerRow() As customer
        If _customerDb Is Nothing Then
            If Con Is Nothing Then Throw New InvalidOperationException("tb_order: Con belum diisi")
            _customerDb = Con.QueryFirstOrDefault(Of customer)("select idcustomer,namatoko,contact,alamat,telp,jatuhtempo from customer where idcustomer=@id",
                                                                New With {.id = _idcustomer}, trans)
            If _customerDb Is Nothing Then _customerDb = New customer
        End If
        Return _customerDb
    End Function

    Private _namatoko As String
    Public Property namatoko As String
        Get
            Return If(_namatoko, If(CustomerRow().namatoko, ""))
        End Get
        Set(value As String)
            _namatoko = value
        End Set
    End Property

    Private _contact As String
    Public Property contact As String
        Get
            Return If(_contact, If(CustomerRow().contact, ""))
        End Get
        Set(value As String)
            _contact = value
        End Set
    End Property

    Private _alamat As String
    Public Property alamat As String
        Get
            Return If(_alamat, If(CustomerRow().alamat, ""))
        End Get
        Set(value As String)
            _alamat = value
        End Set
    End Property

    Private _telp As String
    Public Property telp As String
        Get
            Return If(_telp, If(CustomerRow().telp, ""))
        End Get
        Set(value As String)
            _telp = value
        End Set
    End Property

    Private _term As Integer?
    ''' <summary>
    ''' Payment term in days: customer.jatuhtempo, unless set.
    ''' </summary>
    Public Property term As Integer
        Get
            If _term.HasValue Then Return _term.Value
            Return CustomerRow().jatuhtempo
        End Get
        Set(value As Integer)
            _term = value
        End Set
    End Property

    Private _tgl_jatuhtempo As Date?
    ''' <summary>
    ''' Due date: tgl_order plus term days, unless set.
    ''' </summary>
    Public Property tgl_jatuhtempo As Date
        Get
            If _tgl_jatuhtempo.HasValue Then Return _tgl_jatuhtempo.Value
            Return tgl_order.AddDays(term)
        End Get
        Set(value As Date)
            _tgl_jatuhtempo = value
        End Set
    End Property

    Private Function Scalar(Of T)(sql As String, param As Object) As T
        If Con Is Nothing Then Throw New InvalidOperationException("tb_order: Con belum diisi")
        Return Con.ExecuteScalar(Of T)(sql, param, trans)
    End Function
End Class

''' <summary>
''' One line of a customer order (table order_customer_dtl). qtyorder counts dos; harga is the
''' price per piece from the price list, so a line is worth harga * qtyorder * isiperdos before the
''' customer discount. The caller sets con/trans, no_order, kodebrg, idcustomer, pricelist and
''' qtyorder. Every other value can be set; when it is not, it is read through con inside trans
''' (namabrg, isiperdos, harga, diskon_customer) or worked out from the others (qtysisa, subtotal,
''' bruto, harga_stdiskon, diskonrp), the same way imporOrder works them out.
''' </summary>
Public Class tb_order_detail
    Public Property con As MySqlConnection
    Public Property trans As MySqlTransaction
    Public Property no_order As String
    Public Property qtyorder As Decimal
    Public Property qtykirim As Decimal
    Public Property satuan As String = "Dos"

    Private _kodebrg As String
    Public Property kodebrg As String
        Get
            Return _kodebrg
        End Get
        Set(value As String)
            _kodebrg = value
            _namabrgDb = Nothing
            _isiperdosDb = Nothing
            _hargaDb = Nothing
            _diskonDb = Nothing
        End Set
    End Property

    Private _idcustomer As String
    Public Property idcustomer As String
        Get
            Return _idcustomer
        End Get
        Set(value As String)
            _idcustomer = value
            _diskonDb = Nothing
        End Set
    End Property

    Private _pricelist As String
    Public Property pricelist As String
        Get
            Return _pricelist
        End Get
        Set(value As String)
            _pricelist = value
            _hargaDb = Nothing
        End Set
    End Property

    Private _namabrg As String
    Private _namabrgDb As String
    ''' <summary>
    ''' masterbrg.namabrg of kodebrg, unless set.
    ''' </summary>
    Public Property namabrg As String
        Get
            If _namabrg IsNot Nothing Then Return _namabrg
            If _namabrgDb Is Nothing Then
                _namabrgDb = If(Scalar(Of String)("select namabrg from masterbrg where kodebrg=@kode", New With {.kode = _kodebrg}), "")
            End If
            Return _namabrgDb
        End Get
        Set(value As String)
            _namabrg = value
        End Set
    End Property

    ''' <summary>
    ''' Pieces per dos of an item: masterbrg.isikemasan, 0 when the item is unknown.
    ''' </summary>
    Public Function GetIsiperdos(kode As String) As Decimal
        Return Scalar(Of Decimal)("select isikemasan from masterbrg where kodebrg=@kode", New With {.kode = kode})
    End Function

    Private _isiperdos As Decimal?
    Private _isiperdosDb As Decimal?
    ''' <summary>
    ''' GetIsiperdos(kodebrg), unless set.
    ''' </summary>
    Public Property isiperdos As Decimal
        Get
            If _isiperdos.HasValue Then Return _isiperdos.Value
            If Not _isiperdosDb.HasValue Then _isiperdosDb = GetIsiperdos(_kodebrg)
            Return _isiperdosDb.Value
        End Get
        Set(value As Decimal)
            _isiperdos = value
        End Set
    End Property

    Private _harga As Decimal?
    Private _hargaDb As Decimal?
    ''' <summary>
    ''' Price per piece: masterbrg_pricelist.hargajual of kodebrg in the pricelist year, unless set.
    ''' </summary>
    Public Property harga As Decimal
        Get
            If _harga.HasValue Then Return _harga.Value
            If Not _hargaDb.HasValue Then
                _hargaDb = Scalar(Of Decimal)("select hargajual from masterbrg_pricelist where kodebrg=@kode and tahun=@thn", New With {.kode = _kodebrg, .thn = _pricelist})
            End If
            Return _hargaDb.Value
        End Get
        Set(value As Decimal)
            _harga = value
        End Set
    End Property

    Private _diskon_customer As String
    Private _diskonDb As String
    ''' <summary>
    ''' customer_diskon.diskon of idcustomer and kodebrg (space-separated percentages), unless set.
    ''' Empty when the customer has no discount for the item.
    ''' </summary>
    Public Property diskon_customer As String
        Get
            If _diskon_customer IsNot Nothing Then Return _diskon_customer
            If _diskonDb Is Nothing Then
                _diskonDb = If(Scalar(Of String)("select diskon from customer_diskon where idcustomer=@id and kodebrg=@kode", New With {.id = _idcustomer, .kode = _kodebrg}), "")
            End If
            Return _diskonDb
        End Get
        Set(value As String)
            _diskon_customer = value
        End Set
    End Property

    Private _qtysisa As Decimal?
    ''' <summary>
    ''' Quantity still to deliver: qtyorder - qtykirim, unless set.
    ''' </summary>
    Public Property qtysisa As Decimal
        Get
            If _qtysisa.HasValue Then Return _qtysisa.Value
            Return qtyorder - qtykirim
        End Get
        Set(value As Decimal)
            _qtysisa = value
        End Set
    End Property

    Private _bruto As Decimal?
    ''' <summary>
    ''' Line value before the customer discount: harga * qtyorder * isiperdos, unless set.
    ''' </summary>
    Public Property bruto As Decimal
        Get
            If _bruto.HasValue Then Return _bruto.Value
            Return harga * qtyorder * isiperdos
        End Get
        Set(value As Decimal)
            _bruto = value
        End Set
    End Property

    Private _subtotal As Decimal?
    ''' <summary>
    ''' Line value after the customer discount: the discounted harga * qtyorder * isiperdos, unless set.
    ''' </summary>
    Public Property subtotal As Decimal
        Get
            If _subtotal.HasValue Then Return _subtotal.Value
            Return HitungDiskon(diskon_customer, harga) * qtyorder * isiperdos
        End Get
        Set(value As Decimal)
            _subtotal = value
        End Set
    End Property

    Private _harga_stdiskon As Decimal?
    ''' <summary>
    ''' Discounted price per dos: subtotal / qtyorder (0 when qtyorder is 0), unless set. This is
    ''' the value imporOrder stores in order_customer_dtl.harga_stdiskon.
    ''' </summary>
    Public Property harga_stdiskon As Decimal
        Get
            If _harga_stdiskon.HasValue Then Return _harga_stdiskon.Value
            If qtyorder = 0 Then Return 0
            Return subtotal / qtyorder
        End Get
        Set(value As Decimal)
            _harga_stdiskon = value
        End Set
    End Property

    Private _diskonrp As Decimal?
    ''' <summary>
    ''' harga - harga_stdiskon, as imporOrder computes it, unless set.
    ''' </summary>
    Public Property diskonrp As Decimal
        Get
            If _diskonrp.HasValue Then Return _diskonrp.Value
            Return harga - harga_stdiskon
        End Get
        Set(value As Decimal)
            _diskonrp = value
        End Set
    End Property

    Private Function Scalar(Of T)(sql As String, param As Object) As T
        If con Is Nothing Then Throw New InvalidOperationException("tb_order_detail: con belum diisi")
        Return con.ExecuteScalar(Of T)(sql, param, trans)
    End Function
End Class

''' <summary>
''' Header of one purchase order to the supplier (table order_sup), one per customer order.
''' </summary>
Public Class order_sup
    Public Property no_ordersup As String
    Public Property no_order As String
    Public Property idsupplier As String
    Public Property idcustomer As String
    Public Property supplier As String
    Public Property tgl As Date
    Public Property status_order As String
    Public Property total As Decimal
End Class

''' <summary>
''' One line of a supplier order (table order_sup_dtl). harga is masterbrg.harga_beli per piece,
''' diskon the supplier discount string, harga_stlhdiskon the price after it. jumlah is the line
''' value, filled in by OrderSup.InsertOrderSup.
''' </summary>
Public Class order_sup_dtl
    Public Property no_ordersup As String
    Public Property kodebrg As String
    Public Property namabrg As String
    Public Property qtyorder As Decimal
    Public Property qtykirim As Decimal
    Public Property qtysisa As Decimal
    Public Property jumlah As Decimal
    Public Property harga As Decimal
    Public Property isi_dos As Decimal
    Public Property diskon As String
    Public Property harga_stlhdiskon As Decimal
    Public Property diskonrp As Decimal
    Public Property pricelist As String
End Class

''' <summary>
''' Writes a supplier order inside the caller's transaction. con must be open.
''' </summary>
Public Class OrderSup
    Public Property con As MySqlConnection
    Public Property trans As MySqlTransaction

    ''' <summary>
    ''' Inserts the order_sup row and its order_sup_dtl rows. Each line's jumlah is set to
    ''' harga_stlhdiskon * qtyorder * isi_dos, rounded to 2 decimals; their sum is written as
    ''' order_sup.total (also set on header) and returned.
    ''' </summary>
    Public Function InsertOrderSup(header As order_sup, details As List(Of order_sup_dtl)) As Decimal
        Dim total As Decimal = 0
        For Each d In details
            d.jumlah = Math.Round(d.harga_stlhdiskon * d.qtyorder * d.isi_dos, 2)
            total += d.jumlah
        Next
        header.total = total

        Dim sql As String = "insert into order_sup set no_ordersup=@no_ordersup,no_order=@no_order,
                            idsupplier=@idsupplier,idcustomer=@idcustomer,supplier=@supplier,tgl=@tgl,
                            status_order=@status_order,total=@total"
        Dim sqldtl As String = "insert into order_sup_dtl set no_ordersup=@no_ordersup,kodebrg=@kodebrg,
                            namabrg=@namabrg,qtyorder=@qtyorder,qtykirim=@qtykirim,qtysisa=@qtysisa,
                            jumlah=@jumlah,harga=@harga,isi_dos=@isi_dos,diskon=@diskon,
                            harga_stlhdiskon=@harga_stlhdiskon,diskonrp=@diskonrp,pricelist=@pricelist"
        con.Execute(sql, header, trans)
        ' Given a list, Dapper runs the insert once for each line.
        con.Execute(sqldtl, details, trans)
        Return total
    End Function
End Class
