' Lists journal entries from a MySQL ledger in a grid for a chosen date range and totals their
' debit and credit. Tampil first collects the journal numbers dated within the range. It then
' loads each number's lines, leaving out opening-balance rows, and writes them to DgJurnal.
' HitungTotal sums the grid's debit and credit columns into the two total controls. The date
' pickers default to the current month on load, and the connection wrapper Dcon is shared by every
' query and disposed when the form closes.
Imports MySql.Data.MySqlClient
Imports MySql.Data
Public Class JurnalFrm
    Dim Dcon As New Mysql_class

    Private Sub Tampil()
        DgJurnal.Rows.Clear()
        Dim StrCmd = "SELECT no FROM ak_bukujurnal 
            inner join ak_akun on ak_bukujurnal.no_akun=ak_akun.no_akun 
            where tanggal between @awal and @akhir 
            group by no order by tanggal"
        Dim MyCmd As New MySqlCommand(StrCmd, Dcon.MySqlKoneksi)
        ' The bounds span from midnight of the start day to the last microsecond of the end day,
        ' so entries stamped late on the end day still fall inside the BETWEEN range.
        MyCmd.Parameters.AddWithValue("@awal", DtAwal.Value.ToString("yyyy-MM-dd") & " 00:00")
        MyCmd.Parameters.AddWithValue("@akhir", DTAkhir.Value.ToString("yyyy-MM-dd") & " 23:59:59.999999")
        Dim MyDa As New MySqlDataAdapter(MyCmd)
        Dim Tbl As New DataTable

        MyDa.Fill(Tbl)
        For i = 0 To Tbl.Rows.Count - 1
            ' The range applies only to the first query; this one fetches every line of a journal
            ' number regardless of date.
            Dim StrCmd1 = "SELECT no,noreferensi ,tanggal ,
            keterangan, ak_bukujurnal.no_akun,
            ak_akun.akun,Debit,Kredit FROM ak_bukujurnal 
            inner join ak_akun on ak_bukujurnal.no_akun=ak_akun.no_akun 
            where no=@no and cors!='SALDOAWAL'"

            Dim MyCmd1 As New MySqlCommand(StrCmd1, Dcon.MySqlKoneksi)
            MyCmd1.Parameters.AddWithValue("@no", Tbl(i).Item("no"))
            Dim MyDa1 As New MySqlDataAdapter(MyCmd1)
            Dim Tbl1 As New DataTable

            MyDa1.Fill(Tbl1)
            ' A number whose lines are all SALDOAWAL rows returns nothing here and adds no grid
            ' row.
            If Tbl1.Rows.Count = 0 Then Continue For
            Dim No = CInt(Tbl1(0).Item("no"))
            ' The first line of a group carries the journal number in column 0; the loop below
            ' leaves that cell empty on the group's further lines.
            DgJurnal.Rows.Add()
            DgJurnal(0, DgJurnal.RowCount - 1).Value = No.ToString
            DgJurnal(2, DgJurnal.RowCount - 1).Value = Tbl1(0).Item("noreferensi")
            DgJurnal(1, DgJurnal.RowCount - 1).Value = Tbl1(0).Item("tanggal")
            DgJurnal(3, DgJurnal.RowCount - 1).Value = Tbl1(0).Item("keterangan")
            DgJurnal(4, DgJurnal.RowCount - 1).Value = Tbl1(0).Item("no_akun")
            DgJurnal(5, DgJurnal.RowCount - 1).Value = Tbl1(0).Item("akun")
            DgJurnal(6, DgJurnal.RowCount - 1).Value = Tbl1(0).Item("debit")
            DgJurnal(7, DgJurnal.RowCount - 1).Value = Tbl1(0).Item("kredit")

            For j = 1 To Tbl1.Rows.Count - 1
                DgJurnal.Rows.Add()
                DgJurnal(0, DgJurnal.RowCount - 1).Value = ""
                DgJurnal(2, DgJurnal.RowCount - 1).Value = Tbl1(j).Item("noreferensi")
                DgJurnal(1, DgJurnal.RowCount - 1).Value = Tbl1(j).Item("tanggal")
                DgJurnal(3, DgJurnal.RowCount - 1).Value = Tbl1(j).Item("keterangan")
                DgJurnal(4, DgJurnal.RowCount - 1).Value = Tbl1(j).Item("no_akun")
                DgJurnal(5, DgJurnal.RowCount - 1).Value = Tbl1(j).Item("akun")
                DgJurnal(6, DgJurnal.RowCount - 1).Value = Tbl1(j).Item("debit")
                DgJurnal(7, DgJurnal.RowCount - 1).Value = Tbl1(j).Item("kredit")
            Next
            ' Runs after each group and re-sums every row added so far, so the last call gives the
            ' totals for the whole grid.
            HitungTotal()

        Next

    End Sub

    Private Sub HitungTotal()
        Dim jumlahDebit = 0D
        Dim jumlahKredit = 0D
        For i = 0 To DgJurnal.RowCount - 1

            ' Columns 6 and 7 hold the debit and credit values copied in by Tampil.
            jumlahDebit += DgJurnal.Item(6, i).Value
            jumlahKredit += DgJurnal.Item(7, i).Value
        Next
        TotalDebit.DecimalValue = jumlahDebit
        TotalKredit.DecimalValue = jumlahKredit
    End Sub

    Private Sub BukuJurnalFrm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Disposes the connection wrapper first, then the form itself.
        Dcon.Dispose()
        MyBase.Dispose()
    End Sub

    Private Sub BukuJurnalFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DtAwal.Value = FirstDayOfMonth(Now.Date)
        DTAkhir.Value = LastDayOfMonth(Now.Date)
        Tampil()
    End Sub

    Private Sub DgJurnal_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DgJurnal.CellFormatting
        ' The format is set on the whole column once any of its cells holds a date or number, so
        ' it applies to every row of that column.
        If IsDate(e.Value) Then
            DgJurnal.Columns(e.ColumnIndex).DefaultCellStyle.Format = "dd-MM-yyyy"
        End If
        If IsNumeric(e.Value) Then
            DgJurnal.Columns(e.ColumnIndex).DefaultCellStyle.Format = "C2"
            DgJurnal.Columns(e.ColumnIndex).DefaultCellStyle.Alignment =
                            DataGridViewContentAlignment.MiddleRight
        End If
    End Sub

    Private Sub TampilBtn_Click(sender As Object, e As EventArgs) Handles TampilBtn.Click
        Tampil()
    End Sub

    Private Sub ButtonAdv1_Click(sender As Object, e As EventArgs)
        ' The dialog blocks until it closes, so the reload that follows shows entries made in it.
        With JurnalManualFrm
            .ShowDialog()
        End With
        Tampil()
    End Sub
End Class
