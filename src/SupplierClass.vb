' Holds one supplier record in fields that callers fill through properties, and writes it to the
' MySQL supplier table with Insert or Update, loads it back with Cari, or removes it with Hapus.
' Insert picks the id itself from the highest id already stored, so callers set only the other
' properties first. Both GrabData overloads fill the shared tbSupplier table for display, either
' with every supplier or with those whose name or contact matches a search text. All commands run
' on the MySqlKoneksi connection inherited from Mysql_class, and the ExecuteScalar and
' ExecuteNonQuery calls need that connection already open.
Imports MySql.Data.MySqlClient
Imports Dapper
Public Class SupplierClass
    Inherits Mysql_class
    ''' <summary>
    ''' Both GrabData overloads reuse this one table and only clear its rows, so a grid bound to
    ''' tbSupplier sees the new result without being rebound.
    ''' </summary>
    Dim tbSupplierC As New DataTable
    Public ReadOnly Property tbSupplier As DataTable
        Get
            Return tbSupplierC
        End Get
    End Property
    Dim idsupplierC As String
    Public Property idSupplier As String
        Get
            Return idsupplierC
        End Get
        Set(value As String)
            idsupplierC = value
        End Set
    End Property

    Dim supplierC As String
    Public Property Supplier As String
        Get
            Return supplierC
        End Get
        Set(value As String)
            supplierC = value
        End Set
    End Property

    Dim contactC As String
    Public Property Contact As String
        Get
            Return contactC
        End Get
        Set(value As String)
            contactC = value
        End Set
    End Property

    Dim telpC As String
    Public Property Telp As String
        Get
            Return telpC
        End Get
        Set(value As String)
            telpC = value
        End Set
    End Property
    ''' <summary>
    ''' Stored as a whole number; Cari fills it from the jatuhtempo column, and Insert and Update
    ''' write it back unchanged.
    ''' </summary>
    Dim _jatuhtempo As Int32
    Public Property jatuhTempo As Int32
        Get
            Return _jatuhtempo
        End Get
        Set(value As Int32)
            _jatuhtempo = value
        End Set
    End Property

    Dim rekBankC As String
    Public Property rekBank As String
        Get
            Return rekBankC
        End Get
        Set(value As String)
            rekBankC = value
        End Set
    End Property

    Dim bankC As String
    Public Property Bank As String
        Get
            Return bankC
        End Get
        Set(value As String)
            bankC = value
        End Set
    End Property

    Dim anBankC As String
    Public Property anBank As String
        Get
            Return anBankC
        End Get
        Set(value As String)
            anBankC = value
        End Set
    End Property

    
    Dim alamatC As String
    Public Property alamat As String
        Get
            Return alamatC
        End Get
        Set(value As String)
            alamatC = value
        End Set
    End Property

    Dim _noAkun_pendapatan As String
    Public Property noAkun_Pendapatan As String
        Get
            Return _noAkun_pendapatan
        End Get
        Set(value As String)
            _noAkun_pendapatan = value
        End Set
    End Property

    Dim _noAkun_persediaan As String
    Public Property noAkun_Persediaan As String
        Get
            Return _noAkun_persediaan
        End Get
        Set(value As String)
            _noAkun_persediaan = value
        End Set
    End Property

    Dim _noAkun_hpp As String
    Public Property noAkun_Hpp As String
        Get
            Return _noAkun_hpp
        End Get
        Set(value As String)
            _noAkun_hpp = value
        End Set
    End Property

    ''' <summary>
    ''' Builds the next id as "SP" plus six digits. MAX works on the stored text, so the highest id
    ''' is found correctly only while every id keeps this fixed width. For example, if the maximum
    ''' is SP000041, the last six characters "000041" plus 1 give 42. Because + binds tighter than
    ''' &amp;, that becomes "0000042", and the rightmost six characters give SP000042.
    ''' </summary>
    Private Function idOtomatis()
        Dim kodeawal As String = "SP"
        Dim query As String
        Dim cmd As MySqlCommand
        Dim kode As String

        query = "select max(idsupplier) as Maks from supplier"
        cmd = New MySqlCommand(query, MySqlKoneksi)

        'gunakan function IsDBNull
        If IsDBNull(cmd.ExecuteScalar) Then
            kode = "SP000001"
        Else
            kode = cmd.ExecuteScalar
            kode = kodeawal + Microsoft.VisualBasic.Right("00000" & Microsoft.VisualBasic.Right(kode, 6) + 1, 6)
        End If
        cmd.Dispose()
        Return kode
    End Function
    Public Sub Insert()
        ' Any id set earlier through idSupplier is replaced here, so a caller cannot choose the id
        ' of a new supplier.
        idsupplierC = idOtomatis()

        ' Only insert sets the three account-number columns. Update leaves them untouched, so they
        ' keep the values they were first saved with.
        Dim query As String = "Insert Into supplier SET idsupplier=@idsupplier,supplier=@supplier,contact=@contact,
                telp=@telp,rekbank=@rekbank,bank=@bank,anbank=@anbank,alamat=@alamat,no_akun_pendapatan=@no_akun_pendapatan,
                no_akun_persediaan=@no_akun_persediaan,no_akun_hpp=@no_akun_hpp,jatuhtempo=@jatuhtempo"
        Dim cmd As New MySqlCommand(query, MySqlKoneksi)

        With cmd.Parameters
            .AddWithValue("idsupplier", idsupplierC)
            .AddWithValue("supplier", supplierC)
            .AddWithValue("contact", contactC)
            .AddWithValue("telp", telpC)
            .AddWithValue("rekbank", rekBankC)
            .AddWithValue("bank", bankC)
            .AddWithValue("anbank", anBankC)
            .AddWithValue("alamat", alamatC)
            .AddWithValue("no_akun_pendapatan", _noAkun_pendapatan)
            .AddWithValue("no_akun_persediaan", _noAkun_persediaan)
            .AddWithValue("no_akun_hpp", _noAkun_hpp)
            .AddWithValue("jatuhtempo", _jatuhtempo)
        End With
        cmd.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' The row is matched on the current idSupplier property, which is also written as the new id.
    ''' Run Cari, or set idSupplier, before calling this so the right row changes. The
    ''' account-number columns are not part of the statement.
    ''' </summary>
    Public Sub Update(idSupplierCari As String)
        Dim query = "Update supplier SET idsupplier=@idsupplier,supplier=@supplier,contact=@contact,
                telp=@telp,rekbank=@rekbank,bank=@bank,anbank=@anbank,alamat=@alamat,jatuhtempo=@jatuhtempo     
                where idsupplier=@idsupplier"
        Dim cmd = New MySqlCommand(query, MySqlKoneksi)

        With cmd.Parameters
            .AddWithValue("idsupplier", idsupplierC)
            .AddWithValue("supplier", supplierC)
            .AddWithValue("contact", contactC)
            .AddWithValue("telp", telpC)
            .AddWithValue("rekbank", rekBankC)
            .AddWithValue("bank", bankC)
            .AddWithValue("anbank", anBankC)
            .AddWithValue("alamat", alamatC)
            .AddWithValue("jatuhtempo", _jatuhtempo)
        End With
        cmd.ExecuteNonQuery()
        cmd.Dispose()
    End Sub
    ''' <summary>
    ''' Two Dapper calls run in order. The first batch removes the supplier and every masterbrg row
    ''' that points to it. The second removes the ak_akun rows whose numbers match the three given
    ''' account numbers. Dapper binds each anonymous-object property to the @ parameter of the same
    ''' name.
    ''' </summary>
    Public Sub Hapus(idSupplierHapus As String, persediaan As String, pendapatan As String, hpp As String)
        Dim Query = "Delete From Supplier Where idsupplier=@idsupplier;
              Delete from masterbrg where idsupplier=@idsupplier"

        Dim Query2 = "DELETE from ak_akun where no_akun IN(@persediaan,@pendapatan,@hpp) "


        MySqlKoneksi.Execute(Query, New With {.idsupplier = idSupplierHapus})
        MySqlKoneksi.Execute(Query2, New With {.persediaan = persediaan, .pendapatan = pendapatan, .hpp = hpp})
    End Sub


    Public Sub GrabData()

        ' Clearing rows first stops a repeated call from appending duplicates. The column set
        ' built by the first fill stays in place.
        tbSupplierC.Rows.Clear()
        ' The column aliases are the headers a bound grid shows, and they match the aliases in the
        ' search overload so both fills share one column set.
        Dim query As String = "SELECT
              supplier.idsupplier AS `ID Supplier`,
              supplier.supplier AS Supplier,
              supplier.contact AS Contact,
              supplier.alamat AS Alamat,
              supplier.telp AS Telp,
              supplier.rekbank AS `Rek. Bank`,
              supplier.bank AS Bank,
              supplier.anbank AS `Atas Nama`,
              supplier.jatuhtempo AS `Jatuh Tempo`  
              FROM supplier"

        Dim cmd = New MySqlCommand(query, MySqlKoneksi)
        Dim da = New MySqlDataAdapter(cmd)
        da.Fill(tbSupplierC)
    End Sub

    Public Sub GrabData(CariData As String)

        tbSupplierC.Rows.Clear()
        Dim query = "SELECT
              supplier.idsupplier AS `ID Supplier`,
              supplier.supplier AS Supplier,
              supplier.contact AS Contact,
              supplier.alamat AS Alamat,
              supplier.telp AS Telp,
              supplier.rekbank AS `Rek. Bank`,
              supplier.bank AS Bank,
              supplier.anbank AS `Atas Nama`,
              supplier.jatuhtempo AS `Jatuh Tempo`  
              FROM supplier 
              where supplier like @cari0 or contact like @cari1"

        Dim cmd = New MySqlCommand(query, MySqlKoneksi)
        ' The same wrapped text goes into both parameters. For example, "ab" becomes "%ab%", which
        ' matches any supplier whose name or contact contains "ab" anywhere.
        cmd.Parameters.AddWithValue("cari0", "%" & CariData & "%")
        cmd.Parameters.AddWithValue("cari1", "%" & CariData & "%")
        Dim da = New MySqlDataAdapter(cmd)
        da.Fill(tbSupplierC)
    End Sub

    ''' <summary>
    ''' Copies the first row returned for the given id into every field, including the account
    ''' numbers that GrabData does not select. This prepares the object for Update or for showing a
    ''' single supplier.
    ''' </summary>
    Public Sub Cari(CidSupplier As String)

        Dim query As String
        ' A fresh local table is used so the lookup does not disturb the rows GrabData placed in
        ' tbSupplier.
        Dim tbSupplierTmp As New DataTable
        query = "SELECT
              supplier.idsupplier,
              supplier.supplier,
              supplier.contact,
              supplier.alamat,
              supplier.telp,
              supplier.rekbank,
              supplier.bank,
              supplier.anbank,
              supplier.jatuhtempo,
              no_akun_pendapatan,
              no_akun_persediaan,
              no_akun_hpp 
            FROM supplier where supplier.Idsupplier=@idsupplier"

        Dim cmd = New MySqlCommand(query, MySqlKoneksi)
        cmd.Parameters.AddWithValue("idsupplier", CidSupplier)
        Dim da = New MySqlDataAdapter(cmd)
        da.Fill(tbSupplierTmp)
        idsupplierC = tbSupplierTmp(0)("idsupplier")
        supplierC = tbSupplierTmp(0)("supplier")
        ' ToString turns a NULL column into an empty string, so optional columns such as contact
        ' or bank come through as "" rather than DBNull.
        contactC = tbSupplierTmp(0)("contact").ToString()
        telpC = tbSupplierTmp(0)("telp").ToString()
        rekBankC = tbSupplierTmp(0)("rekbank").ToString()
        bankC = tbSupplierTmp(0)("bank").ToString()
        anBankC = tbSupplierTmp(0)("anbank").ToString()
        alamatC = tbSupplierTmp(0)("alamat").ToString()
        _noAkun_pendapatan = tbSupplierTmp(0)("no_akun_pendapatan").ToString()
        _noAkun_persediaan = tbSupplierTmp(0)("no_akun_persediaan").ToString()
        _noAkun_hpp = tbSupplierTmp(0)("no_akun_hpp").ToString()
        ' The column value is converted implicitly to Int32 when it is assigned to the integer
        ' field.
        _jatuhtempo = tbSupplierTmp(0)("jatuhtempo")
        cmd.Dispose()
        da.Dispose()
    End Sub


End Class
