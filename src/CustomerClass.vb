' Maps rows of the MySQL customer table to and from one in-memory customer record, using the
' MySqlKoneksi connection inherited from Mysql_class. The private fields hold the current record.
' Insert and Update send those fields to the database, and Cari reloads them from one row chosen
' by id. Insert gets its key from idOtomatis, which derives the next "CS" code from the highest id
' already stored. GrabData runs a separate search that fills tbCustomer for display and leaves the
' record fields unchanged.
Imports MySql.Data.MySqlClient

Public Class CustomerClass
    Inherits Mysql_class

    ''' <summary>
    ''' Created once per instance and reused, so callers that bind to tbCustomer keep the same
    ''' object while GrabData replaces its rows.
    ''' </summary>
    Private tbCustomerC As New DataTable
    Public ReadOnly Property tbCustomer As DataTable
        Get
            Return tbCustomerC
        End Get
    End Property

    ''' <summary>
    ''' Backing fields like this one are what Insert and Update read and what Cari overwrites.
    ''' </summary>
    Private idcustomerC As String
    Public Property idCustomer As String
        Get
            Return idcustomerC
        End Get
        Set(ByVal value As String)
            idcustomerC = value
        End Set
    End Property

    Private namaTokoC As String
    Public Property NamaToko As String
        Get
            Return namaTokoC
        End Get
        Set(ByVal value As String)
            namaTokoC = value
        End Set
    End Property

    Private contactC As String
    Public Property Contact As String
        Get
            Return contactC
        End Get
        Set(ByVal value As String)
            contactC = value
        End Set
    End Property

    Private telpC As String
    Public Property Telp As String
        Get
            Return telpC
        End Get
        Set(ByVal value As String)
            telpC = value
        End Set
    End Property

    Private rekBankC As String
    Public Property rekBank As String
        Get
            Return rekBankC
        End Get
        Set(ByVal value As String)
            rekBankC = value
        End Set
    End Property

    Private bankC As String
    Public Property Bank As String
        Get
            Return bankC
        End Get
        Set(ByVal value As String)
            bankC = value
        End Set
    End Property

    Private anBankC As String
    Public Property anBank As String
        Get
            Return anBankC
        End Get
        Set(ByVal value As String)
            anBankC = value
        End Set
    End Property

    Private jatuhTempoC As Integer
    Public Property JatuhTemp As Integer
        Get
            Return jatuhTempoC
        End Get
        Set(ByVal value As Integer)
            jatuhTempoC = value
        End Set
    End Property

    Private alamatC As String
    Public Property alamat As String
        Get
            Return alamatC
        End Get
        Set(ByVal value As String)
            alamatC = value
        End Set
    End Property

    ''' <summary>
    ''' Builds the next id from the highest stored one. For example, a maximum of "CS000041" gives
    ''' Right 6 = "000041", which becomes 41 + 1 = 42. Padding gives "0000042", and taking its right
    ''' 6 characters yields "CS000042". An empty table makes MAX return NULL, so the id starts at
    ''' "CS000001".
    ''' </summary>
    Private Function idOtomatis()
        Dim kodeawal As String = "CS"
        Dim q As MySqlCommand

        ' MAX compares the ids as strings, which matches numeric order only because every id is
        ' zero-padded to the same width.
        Dim sqlIdOto As String = "select max(idcustomer) as Maks from customer"
        q = New MySqlCommand(sqlIdOto, MySqlKoneksi)
        Dim kode As String
        If IsDBNull(q.ExecuteScalar) Then
            kode = "CS" & "000001"
        Else
            ' The scalar query is executed a second time here to read the value that the NULL
            ' check above already fetched.
            kode = q.ExecuteScalar
            kode = kodeawal & Microsoft.VisualBasic.Right("00000" & (CDbl(Microsoft.VisualBasic.Right(kode, 6)) + 1), 6)
        End If
        q.Dispose()
        Return kode
    End Function

    ''' <summary>
    ''' Any id the caller set is replaced by a newly generated one, so after the call idCustomer
    ''' holds the key that was actually stored.
    ''' </summary>
    Public Sub Insert()
        idcustomerC = idOtomatis()
        Dim sqlInsert As String = "Insert Into customer SET idcustomer=@idcustomer,namatoko=@namatoko,contact=@contact,
                telp=@telp,rekbank=@rekbank,bank=@bank,anbank=@anbank,jatuhtempo=@jatuhtempo,alamat=@alamat"
        Dim q As MySqlCommand = New MySqlCommand(sqlInsert, MySqlKoneksi)
        With q.Parameters
            .AddWithValue("idcustomer", idcustomerC)
            .AddWithValue("namatoko", namaTokoC)
            .AddWithValue("contact", contactC)
            .AddWithValue("telp", telpC)
            .AddWithValue("rekbank", rekBankC)
            .AddWithValue("bank", bankC)
            .AddWithValue("anbank", anBankC)
            .AddWithValue("jatuhtempo", jatuhTempoC)
            .AddWithValue("alamat", alamatC)
        End With

        q.ExecuteNonQuery()
        q.Dispose()
    End Sub

    ''' <summary>
    ''' The row is matched by idCustomerCari rather than by the idcustomer field, so the key column
    ''' is never changed and the field is left untouched.
    ''' </summary>
    Public Sub Update(idCustomerCari As String)
        Dim sqlUpdate As String = "Update customer SET namatoko=@namatoko,contact=@contact,
                telp=@telp,rekbank=@rekbank,bank=@bank,anbank=@anbank,jatuhtempo=@jatuhtempo,alamat=@alamat  
                where idcustomer=@idcustomer"
        Dim q As MySqlCommand = New MySqlCommand(sqlUpdate, MySqlKoneksi)
        With q.Parameters
            .AddWithValue("idcustomer", idCustomerCari)
            .AddWithValue("namatoko", namaTokoC)
            .AddWithValue("contact", contactC)
            .AddWithValue("telp", telpC)
            .AddWithValue("rekbank", rekBankC)
            .AddWithValue("bank", bankC)
            .AddWithValue("anbank", anBankC)
            .AddWithValue("jatuhtempo", jatuhTempoC)
            .AddWithValue("alamat", alamatC)
        End With
        q.ExecuteNonQuery()
        q.Dispose()

    End Sub

    ''' <summary>
    ''' Deletes every row whose idcustomer equals the argument. An unknown id simply affects no
    ''' rows.
    ''' </summary>
    Public Sub Hapus(idCustomerHapus As String)
        Dim sqlHapus As String = "Delete From Customer Where idcustomer=@idcustomer"
        Dim q As MySqlCommand = New MySqlCommand(sqlHapus, MySqlKoneksi)
        q.Parameters.AddWithValue("idcustomer", idCustomerHapus)
        q.ExecuteNonQuery()
        q.Dispose()
    End Sub

    ''' <summary>
    ''' Fills tbCustomer with customers whose shop name or contact contains CariData. The aliased
    ''' column names are the headings the table exposes.
    ''' </summary>
    Public Sub GrabData(ByVal CariData As String)
        Dim sqlGrabData As String
        ' Clearing only the rows keeps the columns from the first Fill, so repeated searches
        ' replace results instead of appending to them.
        tbCustomerC.Rows.Clear()
        sqlGrabData = "SELECT
  customer.idcustomer AS `ID Customer`,
  customer.namatoko AS Toko,
  customer.contact AS Contact,
  customer.alamat AS Alamat,
  customer.telp AS Telp,
  customer.rekbank AS `Rek. Bank`,
  customer.bank AS Bank,
  customer.anbank AS `Atas Nama`,
  customer.jatuhtempo AS `Jatuh Tempo`
  FROM customer
where namatoko like @cari0 or contact like @cari1"
        Dim sqlAdapter As New MySqlCommand(sqlGrabData, MySqlKoneksi)
        ' The same pattern is bound twice, once per placeholder. An empty CariData gives "%%",
        ' which matches every row whose namatoko or contact is not NULL.
        sqlAdapter.Parameters.AddWithValue("cari0", "%" & CariData & "%")
        sqlAdapter.Parameters.AddWithValue("cari1", "%" & CariData & "%")
        Dim Da As New MySqlDataAdapter(sqlAdapter)
        Da.Fill(tbCustomerC)
    End Sub

    ''' <summary>
    ''' Loads one customer into the record fields. It expects at least one row to match
    ''' IDCustomerCari, because every following read goes through dtCari(0).
    ''' </summary>
    Public Sub Cari(IDCustomerCari As String)
        Dim sqlCari As String
        Dim dtCari As New DataTable
        sqlCari = "SELECT
  customer.idcustomer,
  customer.namatoko,
  customer.contact,
  customer.alamat,
  customer.telp,
  customer.rekbank,
  customer.bank,
  customer.anbank,
  customer.jatuhtempo 
FROM customer where customer.IdCustomer=@idcustomer"
        Dim sqlAdapter As New MySqlCommand(sqlCari, MySqlKoneksi)
        sqlAdapter.Parameters.AddWithValue("idcustomer", IDCustomerCari)
        Dim Da As New MySqlDataAdapter(sqlAdapter)
        Da.Fill(dtCari)

        idcustomerC = dtCari(0)("idcustomer")
        ' Database NULLs become Nothing for the string fields, so a later Update or Insert sends
        ' them back as NULL.
        namaTokoC = If(IsDBNull(dtCari(0)("namatoko")), Nothing, dtCari(0)("namatoko"))
        contactC = If(IsDBNull(dtCari(0)("contact")), Nothing, dtCari(0)("contact"))
        telpC = If(IsDBNull(dtCari(0)("telp")), Nothing, dtCari(0)("telp"))
        rekBankC = If(IsDBNull(dtCari(0)("rekbank")), Nothing, dtCari(0)("rekbank"))
        bankC = If(IsDBNull(dtCari(0)("bank")), Nothing, dtCari(0)("bank"))
        anBankC = If(IsDBNull(dtCari(0)("anbank")), Nothing, dtCari(0)("anbank"))
        ' A NULL due period becomes 0, because the Integer field cannot hold Nothing as a separate
        ' value.
        jatuhTempoC = If(IsDBNull(dtCari(0)("jatuhtempo")), 0, dtCari(0)("jatuhtempo"))
        alamatC = If(IsDBNull(dtCari(0)("alamat")), Nothing, dtCari(0)("alamat"))
        sqlAdapter.Dispose()
        Da.Dispose()
    End Sub
End Class
