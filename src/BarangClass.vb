''' <summary>
''' Holds one item record from masterbrg and its list of items. Cari loads a row into the private
''' fields, and the properties read and set those fields. Insert and Update write the fields back,
''' and Hapus deletes by code. GrabBarang refills a shared DataTable from a stored procedure, and
''' SplitDiskon reads that table. Every query runs on MySqlKoneksi from Mysql_class.
''' </summary>
Public Class BarangClass
    Inherits Mysql_class

    'Barang
    Private kodeBrgC As String
    Private namaBrgC As String
    Private satuanC As String
    Private isiKemasanC As Double
    Private diskonC As String
    Private hargaBeliC As Decimal
    ''' <summary>
    ''' One table object is reused, so a caller holding BrgDataTable sees each refill made by
    ''' GrabBarang.
    ''' </summary>
    Private BrgDataTableC As New DataTable
    Private BrgDataRowC() As DataRow
    Private diskon_customerC As String
    Private idSupplierC As String
    Public Property kodeBarang() As String
        Get
            Return kodeBrgC
        End Get
        Set(Value As String)
            kodeBrgC = Value
        End Set
    End Property
    Public Property namaBarang() As String
        Get
            Return namaBrgC
        End Get
        Set(Value As String)
            namaBrgC = Value
        End Set
    End Property
    Public Property Satuan() As String
        Get
            Return satuanC
        End Get
        Set(Value As String)
            satuanC = Value
        End Set
    End Property
    Public Property isiKemasan() As Double
        Get
            Return isiKemasanC
        End Get
        Set(Value As Double)
            isiKemasanC = Value
        End Set
    End Property
    Public Property Diskon() As String
        Get
            Return diskonC
        End Get
        Set(Value As String)
            diskonC = Value
        End Set
    End Property
    Public Property HargaBeli() As Decimal
        Get
            Return hargaBeliC
        End Get
        Set(Value As Decimal)
            hargaBeliC = Value
        End Set
    End Property

    ''' <summary>
    ''' Replacing the table here redirects later GrabBarang fills and SplitDiskon reads to the new
    ''' table.
    ''' </summary>
    Public Property BrgDataTable() As DataTable
        Get
            Return BrgDataTableC
        End Get
        Set(Value As DataTable)
            BrgDataTableC = Value
        End Set
    End Property
    Public Property BrgDataRow() As DataRow()
        Get
            Return BrgDataRowC
        End Get
        Set(Value As DataRow())
            BrgDataRowC = Value
        End Set
    End Property

    Public Property Diskon_customer() As String
        Get
            Return diskon_customerC
        End Get
        Set(Value As String)
            diskon_customerC = Value
        End Set
    End Property
    Public Property IdSupplier() As String
        Get
            Return idSupplierC
        End Get
        Set(Value As String)
            idSupplierC = Value
        End Set
    End Property
    Public Sub GrabBarang()
        ' Clearing keeps the columns but drops old rows; without it, Fill would append a second
        ' copy of the list.
        BrgDataTableC.Rows.Clear()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        cmd.CommandText = "BarangPL"
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Connection = MySqlKoneksi
        Dim MySqlAdapter_Store As New MySql.Data.MySqlClient.MySqlDataAdapter(cmd)
        MySqlAdapter_Store.Fill(BrgDataTableC)
        cmd.Dispose()
        MySqlAdapter_Store.Dispose()

    End Sub
    Public Sub GrabBarang(ByVal CIdSupplier As String)
        Try
            BrgDataTableC.Rows.Clear()
            Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
            ' The supplier id is passed to BarangPL_copy as @para1. Errors are only shown, so the
            ' table can be left empty.
            cmd.CommandText = "BarangPL_copy"
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Parameters.AddWithValue("@para1", CIdSupplier)
            cmd.Connection = MySqlKoneksi
            Dim MySqlAdapter_Store As New MySql.Data.MySqlClient.MySqlDataAdapter(cmd)
            MySqlAdapter_Store.Fill(BrgDataTableC)
            cmd.Dispose()
            MySqlAdapter_Store.Dispose()
        Catch ex As Exception
            MessageBox.Show("Error" + ex.Message)
        End Try
    End Sub

    Public Function CekBarang(ByVal CariKode As String) As Boolean
        Dim MysqlCom As New MySql.Data.MySqlClient.MySqlCommand("Select count(*) from masterbrg where kodebrg=@kodebrg", MySqlKoneksi)
        MysqlCom.Parameters.AddWithValue("@kodebrg", CariKode)
        ' ExecuteScalar returns the count, so one or more matches gives True and 0 gives False.
        If MysqlCom.ExecuteScalar > 0 Then
            Return True
        Else
            Return False
        End If
    End Function
    Public Sub Cari(ByVal CariKode As String)
        Try
            Dim dsTemp As New DataTable
            Dim MySqlCom As New MySql.Data.MySqlClient.MySqlCommand("Select * From masterbrg Where kodebrg=@kodebrg", MySqlKoneksi)
            MySqlCom.Parameters.AddWithValue("@kodebrg", CariKode)
            Dim MySqlAdapter As New MySql.Data.MySqlClient.MySqlDataAdapter(MySqlCom)
            MySqlAdapter.Fill(dsTemp)
            ' With no match, this first read throws and every field keeps its old value. A DBNull
            ' column stops the method partway: if diskon is null, the code, name and unit are
            ' already updated and the rest stay old. HargaBeli is never loaded here.
            kodeBrgC = dsTemp(0).Item("kodebrg")
            namaBrgC = dsTemp(0).Item("namabrg")
            satuanC = dsTemp(0).Item("satuan")
            diskonC = dsTemp(0).Item("diskon")
            isiKemasanC = dsTemp(0).Item("isikemasan")
            idSupplierC = dsTemp(0).Item("idsupplier")
        Catch ex As Exception
            MessageBox.Show("Error" + ex.Message)
        End Try
    End Sub
    Public Function SplitDiskon() As String()
        ' Reads Diskon from the first row of the list table, not from the diskonC field, so
        ' GrabBarang must run first. An empty table throws. "10 5" splits into "10" and "5", and a
        ' double space gives an empty entry.
        Dim st As String = CStr(BrgDataTableC(0).Item("Diskon"))
        Return Split(st, " ")
    End Function
    Public Sub Insert()
        Dim MySqlInsert As String = "Insert Into masterbrg SET kodebrg=@kodebrg,namabrg=@namabrg,satuan=@satuan,
               isikemasan=@isikemasan,diskon=@diskon,idsupplier=@idsupplier"
        Dim MySqlCom As New MySql.Data.MySqlClient.MySqlCommand(MySqlInsert, MySqlKoneksi)
        With MySqlCom.Parameters
            ' Parameter names without @ still bind to the @ placeholders in the SQL.
            .AddWithValue("kodebrg", kodeBrgC)
            .AddWithValue("namabrg", namaBrgC)
            .AddWithValue("satuan", satuanC)
            .AddWithValue("isikemasan", isiKemasanC)
            .AddWithValue("diskon", diskonC)
            .AddWithValue("diskonC", diskon_customerC)
            .AddWithValue("idsupplier", idSupplierC)
        End With
        MySqlCom.ExecuteNonQuery()
    End Sub
    ''' <summary>
    ''' The old code locates the row, so the code itself can be changed. For example, Cari("A1"),
    ''' set kodeBarang to "A2", then call Update("A1").
    ''' </summary>
    Public Sub Update(ByVal KodeBarangUpdate As String)
        Dim MySqlUpdate As String = "Update masterbrg SET kodebrg=@kodebrg,namabrg=@namabrg,satuan=@satuan,
               isikemasan=@isikemasan,diskon=@diskon,idsupplier=@idsupplier
             where kodebrg=@kodebrglama"
        Dim MySqlCom As New MySql.Data.MySqlClient.MySqlCommand(MySqlUpdate, MySqlKoneksi)
        With MySqlCom.Parameters
            .AddWithValue("kodebrg", kodeBrgC)
            .AddWithValue("namabrg", namaBrgC)
            .AddWithValue("satuan", satuanC)
            .AddWithValue("isikemasan", isiKemasanC)
            .AddWithValue("diskon", diskonC)
            .AddWithValue("diskonC", diskon_customerC)
            .AddWithValue("idsupplier", idSupplierC)
            .AddWithValue("kodebrglama", KodeBarangUpdate)
        End With
        MySqlCom.ExecuteNonQuery()
    End Sub
    Public Sub Hapus(ByVal KodeBarangHapus)
        ' Every row with this code is deleted, and a code that matches nothing raises no error.
        Dim MySqlHapus As String = "delete From masterbrg Where kodebrg=@kodebrg"
        Dim MysqlCom As New MySql.Data.MySqlClient.MySqlCommand(MySqlHapus, MySqlKoneksi)
        MysqlCom.Parameters.AddWithValue("@kodebrg", KodeBarangHapus)
        MysqlCom.ExecuteNonQuery()
    End Sub
End Class
