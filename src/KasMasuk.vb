' On load, fills two pickers from ak_akun: PilihK gets accounts numbered with the "1-10" prefix,
' and PilihD gets all others. The close button disposes the connection wrapper and then the form.
Imports MySql.Data.MySqlClient

Public Class KasMasuk
    Dim dcon As New Mysql_class

    Private Sub ButtonAdv1_Click(sender As Object, e As EventArgs) Handles ButtonAdv1.Click
        dcon.Dispose()
        Me.Dispose()
    End Sub

    Private Sub KasMasuk_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TampilAkunK()
    End Sub

    Private Sub TampilAkunK()
        ' Left(no_akun,4) keeps accounts such as "1-1001", whose first four characters are "1-10".
        Dim QueryCmd As String = "Select * from ak_akun where Left(no_akun,4)='1-10'"
        Dim MyCommand = New MySqlCommand(QueryCmd, dcon.MySqlKoneksi)
        Dim MyAdapter = New MySqlDataAdapter(MyCommand)
        Dim MyTable = New DataTable
        MyAdapter.Fill(MyTable)

        ' With no rows, total is -1, so the loop does not run.
        Dim total = MyTable.Rows.Count - 1
        For i As Integer = 0 To total
            PilihK.Items.Add(MyTable(i)("akun"))
        Next

        ' This is the complement of the first query. Rows with a NULL no_akun match neither query.
        Dim QueryCmd1 As String = "Select * from ak_akun where Left(no_akun,4)!='1-10'"
        Dim MyCommand1 = New MySqlCommand(QueryCmd1, dcon.MySqlKoneksi)
        Dim MyAdapter1 = New MySqlDataAdapter(MyCommand1)
        Dim MyTable1 = New DataTable
        MyAdapter1.Fill(MyTable1)

        Dim total1 = MyTable1.Rows.Count - 1
        For i As Integer = 0 To total1
            PilihD.Items.Add(MyTable1(i)("akun"))
        Next
    End Sub

End Class
