' Looks up rows in ak_akun over one shared MySQL connection, turning an account name into its
' number or a number into its name. The connection must already be open before either lookup runs.
Imports System
Imports MySql.Data.MySqlClient
Public Class CariAkun

    Private _MyCon As New MySqlConnection

    Public Property MyCon() As MySqlConnection
        Get
            Return _MyCon
        End Get
        Set(ByVal value As MySqlConnection)
            _MyCon = value
        End Set
    End Property

    Public Function ge(ByVal XCariakun As String) As String
        Dim str As String = "Select no_akun from ak_akun where akun=@akun"

        Dim perintah As New MySqlCommand(str, _MyCon)
        perintah.Parameters.AddWithValue("@akun", XCariakun)
        ' The query runs twice, once for this check and once for the value; an empty string comes
        ' back only when the stored column is NULL.
        If IsDBNull(perintah.ExecuteScalar) Then
            Return ""
        Else
            Return perintah.ExecuteScalar
        End If
    End Function

    Public Function CariNamaAkun(ByVal XCariakun As String) As String
        Dim str As String = "Select akun from ak_akun where no_akun=@no_akun"

        Dim perintah As New MySqlCommand(str, _MyCon)
        perintah.Parameters.AddWithValue("@no_akun", XCariakun)
        ' Same double query as the name-to-number lookup, here keyed on no_akun.
        If IsDBNull(perintah.ExecuteScalar) Then
            Return ""
        Else
            Return perintah.ExecuteScalar
        End If
    End Function
End Class
