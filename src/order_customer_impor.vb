' Holds an imported customer order: order_customer_impor is the header and each
' order_customer_dtl_impor is one item line, linked through the details list. Most properties only
' store what the caller assigns. The read-only lookup properties instead open a new MySQL
' connection and run a Dapper query every time they are read, so each read reflects the database
' at that moment and costs one round trip. A detail line needs kodebrg, pricelist and idCustomer
' set before its lookups are read, because those values are the query parameters.
Imports MySql.Data.MySqlClient
Imports Dapper

Public Class order_customer_impor
    ''' <summary>
    ''' Per-instance helper whose connection_string feeds the supplier lookup below.
    ''' </summary>
    Dim cr As New Mysql_class
    Private _no_order As String
    Public Property no_order As String
        Get
            Return _no_order
        End Get
        Set(value As String)
            _no_order = value
        End Set
    End Property

    Private _tgl_order_date As Date
    ''' <summary>
    ''' Converts the tgl_order string to a Date on every read with Visual Basic's implicit
    ''' conversion, which uses the current culture. A string it cannot parse throws
    ''' InvalidCastException.
    ''' </summary>
    Public ReadOnly Property TglOrderDate() As Date
        Get
            _tgl_order_date = _tgl_order
            Return _tgl_order_date
        End Get
    End Property

    Private _tgl_order As String

    Public Property tgl_order As String
        Get
            Return _tgl_order
        End Get
        Set(value As String)
            _tgl_order = value
        End Set
    End Property

    Private _idsupplier As String
    Public Property idsupplier As String
        Get
            Return _idsupplier
        End Get
        Set(value As String)
            _idsupplier = value
        End Set
    End Property

    Private _supplier As String
    ''' <summary>
    ''' Queries the supplier name for the current idsupplier on every read rather than caching it.
    ''' Dapper yields Nothing when no supplier row matches.
    ''' </summary>
    Public ReadOnly Property supplier As String
        Get
            Dim strsql As String = "select a.supplier from supplier a where idsupplier=@id"
            Using conn As New MySqlConnection(cr.connection_string)
                _supplier = conn.ExecuteScalar(Of String)(strsql, New With {.id = _idsupplier})
            End Using
            Return _supplier
        End Get
    End Property

    Private _idcustomer As String
    Public Property idcustomer As String
        Get
            Return _idcustomer
        End Get
        Set(value As String)
            _idcustomer = value
        End Set
    End Property

    Private _namatoko As String
    Public Property namatoko As String
        Get
            Return _namatoko
        End Get
        Set(value As String)
            _namatoko = value
        End Set
    End Property

    Private _contact As String
    Public Property contact As String
        Get
            Return _contact
        End Get
        Set(value As String)
            _contact = value
        End Set
    End Property

    Private _alamat As String
    Public Property alamat As String
        Get
            Return _alamat
        End Get
        Set(value As String)
            _alamat = value
        End Set
    End Property

    Private _telp As String
    Public Property telp As String
        Get
            Return _telp
        End Get
        Set(value As String)
            _telp = value
        End Set
    End Property

    Private _total_order As Decimal
    Public Property total_order As Decimal
        Get
            Return _total_order
        End Get
        Set(value As Decimal)
            _total_order = value
        End Set
    End Property

    Private _tgl_jatuhtempo As Date
    Public Property tgl_jatuhtempo As Date
        Get
            Return _tgl_jatuhtempo
        End Get
        Set(value As Date)
            _tgl_jatuhtempo = value
        End Set
    End Property

    Private _status_order As String
    Public Property status_order As String
        Get
            Return _status_order
        End Get
        Set(value As String)
            _status_order = value
        End Set
    End Property

    Private _term As String
    Public Property term As String
        Get
            Return _term
        End Get
        Set(value As String)
            _term = value
        End Set
    End Property

    Private _pricelist As String
    Public Property pricelist As String
        Get
            Return _pricelist
        End Get
        Set(value As String)
            _pricelist = value
        End Set
    End Property

    ''' <summary>
    ''' The item lines of this order. This class never creates the list, so it stays Nothing until
    ''' the caller assigns one.
    ''' </summary>
    Private _details As List(Of order_customer_dtl_impor)
    Public Property details As List(Of order_customer_dtl_impor)
        Get
            Return _details
        End Get
        Set(value As List(Of order_customer_dtl_impor))
            _details = value
        End Set
    End Property

End Class

''' <summary>
''' One item line of an imported order. It holds no link back to its header, so its own idCustomer
''' and pricelist must be set for the discount and price lookups.
''' </summary>
Public Class order_customer_dtl_impor
    Public Property idCustomer As String
    Dim cr As New Mysql_class

    Private _no_order As String
    Public Property no_order As String
        Get
            Return _no_order
        End Get
        Set(value As String)
            _no_order = value
        End Set
    End Property

    Private _kodebrg As String
    Public Property kodebrg As String
        Get
            Return _kodebrg
        End Get
        Set(value As String)
            _kodebrg = value
        End Set
    End Property

    Private _namabrg As String
    Public Property namabrg As String
        Get
            Return _namabrg
        End Get
        Set(value As String)
            _namabrg = value
        End Set
    End Property

    Private _qtyorder As Double
    Public Property qty_order As Double
        Get
            Return _qtyorder
        End Get
        Set(value As Double)
            _qtyorder = value
        End Set
    End Property

    Private _qtysisa As Double
    Public ReadOnly Property qtysisa As Double
        Get
            ' Returns whatever qty_order holds at read time. For example, qty_order 10 with
            ' qtykirim 4 gives 10.
            _qtysisa = _qtyorder
            Return _qtysisa
        End Get
    End Property

    Private _qtykirim As Double
    Public Property qtykirim As Double
        Get
            Return _qtykirim
        End Get
        Set(value As Double)
            _qtykirim = value
        End Set
    End Property

    Private _isiperdos As Double
    Public ReadOnly Property isiperdos As Double
        Get
            ' Fetches isikemasan as a string for the trimmed kodebrg, then converts it to Double
            ' implicitly. kodebrg must be set first, since Trim on Nothing throws, and a
            ' non-numeric value fails in the conversion.
            Using conn As New MySqlConnection(cr.ConString)
                _isiperdos = conn.ExecuteScalar(Of String)("select isikemasan from masterbrg where kodebrg=@kode", New With {.kode = _kodebrg.Trim})
            End Using
            Return _isiperdos
        End Get
    End Property

    Private _hargabruto As Decimal
    Public ReadOnly Property hargabruto As Decimal
        Get
            Dim strsql As String = "SELECT hargajual 
                FROM masterbrg_pricelist 
                WHERE kodebrg=@kode and masterbrg_pricelist.tahun=@tahun"
            ' The price depends on both kodebrg and this line's pricelist, which is matched
            ' against the tahun column. Unlike isiperdos, kodebrg is not trimmed here. Dapper
            ' returns 0 when no price row matches.
            Using conn As New MySqlConnection(cr.ConString)
                _hargabruto = conn.ExecuteScalar(Of Decimal)(strsql, New With {.kode = _kodebrg, .tahun = _pricelist})
            End Using
            Return _hargabruto
        End Get
    End Property

    Private _diskon_customer As String
    Public ReadOnly Property diskon_customer As String
        Get
            ' The discount is specific to each customer-and-item pair and comes back as raw text.
            ' It is Nothing when the customer has no entry for the item.
            Using conn As New MySqlConnection(cr.ConString)
                _diskon_customer = conn.ExecuteScalar(Of String)("Select diskon from customer_diskon where idcustomer=@idcust 
                        And kodebrg=@kode", New With {.idcust = idCustomer, .kode = _kodebrg})
            End Using
            Return _diskon_customer
        End Get
    End Property

    Private _harga_stdiskon As Decimal
    Public ReadOnly Property harga_stdiskon As Decimal
        Get
            harga_stdiskon = Nothing
            Return harga_stdiskon
        End Get
    End Property

    ''' <summary>
    ''' diskonrp, subtotal and bruto hold only what the caller assigns. Nothing here derives them
    ''' from hargabruto, diskon_customer or the quantities.
    ''' </summary>
    Private _diskonrp As Decimal
    Public Property diskonrp As Decimal
        Get
            Return _diskonrp
        End Get
        Set(value As Decimal)
            _diskonrp = value
        End Set
    End Property

    Private _subtotal As Decimal
    Public Property subtotal As Decimal
        Get
            Return _subtotal
        End Get
        Set(value As Decimal)
            _subtotal = value
        End Set
    End Property

    Private _satuan As String
    Public Property satuan As String
        Get
            Return _satuan
        End Get
        Set(value As String)
            _satuan = value
        End Set
    End Property

    Private _bruto As Decimal
    Public Property bruto As Decimal
        Get
            Return _bruto
        End Get
        Set(value As Decimal)
            _bruto = value
        End Set
    End Property

    Private _pricelist As String
    Public Property pricelist As String
        Get
            Return _pricelist
        End Get
        Set(value As String)
            _pricelist = value
        End Set
    End Property

End Class
