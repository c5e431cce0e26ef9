Imports MySql.Data.MySqlClient
Imports Dapper
''' <summary>
''' Each lookup opens its own connection from cr.ConString inside Using, runs one parameterized
''' scalar query through Dapper and disposes the connection. Creating cr runs the Mysql_class
''' constructor, which reads server.txt.
''' </summary>
Public Class masterbrg
    Dim cr As Mysql_class
    Sub New()
        cr = New Mysql_class
    End Sub
    Public Function GetNamaBarang(kode As String) As String
        Dim SQL As String = "select namabrg from masterbrg where kodebrg=@kode"
        Using conn As New MySqlConnection(cr.ConString)
            ' Returns Nothing when no item has this code.
            Return conn.ExecuteScalar(Of String)(SQL, New With {.kode = kode})
        End Using
    End Function

    Public Function GetisiPerdos(kode As String) As String
        Dim SQL As String = "select isikemasan from masterbrg where kodebrg=@kode"
        Using conn As New MySqlConnection(cr.ConString)
            Return conn.ExecuteScalar(Of String)(SQL, New With {.kode = kode})
        End Using
    End Function
    Public Function GetHarga(kode As String, pricelist As String) As String
        ' The pricelist argument is compared with the tahun column.
        Dim SQL As String = "SELECT hargajual 
                FROM masterbrg_pricelist 
                WHERE kodebrg=@kode and masterbrg_pricelist.tahun=@pricelist"
        Using conn As New MySqlConnection(cr.ConString)
            Return conn.ExecuteScalar(Of String)(SQL, New With {.kode = kode, .pricelist = pricelist})
        End Using
    End Function
    ''' <summary>
    ''' With a Decimal result type, Dapper returns 0 when no row matches.
    ''' </summary>
    Public Function Getharga2(kode As String, idcustomer As String) As Decimal
        Dim SQL As String = "Select harga from customer_diskon where 
                        kodebrg=@kode and idcustomer=@idcustomer"
        Using conn As New MySqlConnection(cr.ConString)
            Return conn.ExecuteScalar(Of Decimal)(SQL, New With {.kode = kode, .idcustomer = idcustomer})
        End Using
    End Function
    ''' <summary>
    ''' No return type is declared, so the string comes back as Object.
    ''' </summary>
    Public Function GetDiskon(kode As String, idcustomer As String)
        Dim SQL As String = "Select diskon from customer_diskon where idcustomer=@idcustomer 
                        and kodebrg=@kode"
        Using conn As New MySqlConnection(cr.ConString)
            Return conn.ExecuteScalar(Of String)(SQL, New With {.idcustomer = idcustomer, .kode = kode})
        End Using
    End Function
End Class
