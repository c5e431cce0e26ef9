Imports MySql.Data.MySqlClient
''' <summary>
''' Accounting periods: lists ak_periode, adds a period (numbered yyyyMM from its first day, as the
''' seed period is) and opens the chosen one, the only row with openclose=1.
''' </summary>
Public Class PeriodeForm
    ''' <summary>
    ''' Dcon holds the connection that every query of the form runs on, and it is disposed when the
    ''' form closes.
    ''' </summary>
    Dim Dcon As New Mysql_class

    Private Sub PeriodeForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' With the pickers left as they are, Tambah adds the current month as a period.
        DtAwal.Value = FirstDayOfMonth(Now.Date)
        DTAkhir.Value = LastDayOfMonth(Now.Date)
        Tampil()
    End Sub

    Private Sub Tampil()
        DGPeriode.DataSource = Dcon.CustomDt("select periode,awal,akhir,openclose from ak_periode order by periode", Dcon.MySqlKoneksi)
    End Sub

    Private Sub TambahBtn_Click(sender As Object, e As EventArgs) Handles TambahBtn.Click
        ' periode comes only from the year and month of DtAwal, whatever its day, so a start
        ' anywhere in a month gives that month's yyyyMM. DTAkhir is not checked against DtAwal.
        MySqlHelper.ExecuteNonQuery(Dcon.MySqlKoneksi, "insert into ak_periode set periode=@periode,awal=@awal,akhir=@akhir,openclose=0",
                                    New MySqlParameter("periode", CInt(DtAwal.Value.ToString("yyyyMM"))),
                                    New MySqlParameter("awal", DtAwal.Value.Date), New MySqlParameter("akhir", DTAkhir.Value.Date))
        Tampil()
    End Sub

    Private Sub BukaBtn_Click(sender As Object, e As EventArgs) Handles BukaBtn.Click
        If DGPeriode.CurrentRow Is Nothing Then Exit Sub
        ' MySQL evaluates periode=@periode to 1 or 0 for each row, so this one statement opens the
        ' chosen period and closes every other. A value that matches no row closes them all.
        MySqlHelper.ExecuteNonQuery(Dcon.MySqlKoneksi, "update ak_periode set openclose=(periode=@periode)",
                                    New MySqlParameter("periode", DGPeriode.CurrentRow.Cells("periode").Value))
        Tampil()
    End Sub

    Private Sub TutupBtn_Click(sender As Object, e As EventArgs) Handles TutupBtn.Click
        Me.Close()
    End Sub

    Private Sub PeriodeForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Dcon.Dispose()
        MyBase.Dispose()
    End Sub
End Class
