' Loads one customer row by id from MySQL through Dapper, which fills the customer class by
' matching column names to property names.
Imports MySql.Data.MySqlClient
Imports Dapper

Public Class customer
    Public Property idcustomer As String
    Public Property namatoko As String
    Public Property contact As String
    Public Property telp As String
    Public Property rekbank As String
    Public Property alamat As String
    Public Property bank As String
    Public Property anbank As String
    Public Property jatuhtempo As Integer
End Class

Public Class _Customer
    Dim cr As New Mysql_class
    Public Function getCustomer(idcustomer As String) As customer
        Dim Strsql As String = "select * from customer where idcustomer=@id"
        Using connc As New MySqlConnection(cr.ConString)
            ' QueryFirst throws when no row matches the id, so callers must pass an id that
            ' exists.
            Return connc.QueryFirst(Of customer)(Strsql, New With {.id = idcustomer})
        End Using
    End Function


End Class
