Imports MySql.Data.MySqlClient

''' <summary>
''' Connection settings and small helpers shared by every form. Database and _KodeTransaksi are the
''' values that My.Application.Main chooses from the start-up argument.
''' </summary>
Public Module GlobalFunction
    Public Server As String = "127.0.0.1"
    Public User As String = "evnovel"
    Public Password As String = "evnovel"
    Public Port As String = "3307"

    Public Property Database As String
        Get
            Return My.Application.Database
        End Get
        Set(value As String)
            My.Application.Database = value
        End Set
    End Property

    Public Property _KodeTransaksi As String
        Get
            Return My.Application.KodeTransaksi
        End Get
        Set(value As String)
            My.Application.KodeTransaksi = value
        End Set
    End Property

    Public Function StartPath() As String
        Return Application.StartupPath
    End Function

    Public Function FirstDayOfMonth(ByVal tanggal As Date) As Date
        Return New Date(tanggal.Year, tanggal.Month, 1)
    End Function

    Public Function LastDayOfMonth(ByVal tanggal As Date) As Date
        Return FirstDayOfMonth(tanggal).AddMonths(1).AddDays(-1)
    End Function

    ''' <summary>
    ''' Space-separated percentages applied one after another: "10 5" on 100 gives 85.5. An empty or
    ''' invalid discount leaves the amount as reduced so far.
    ''' </summary>
    Public Function HitungDiskonFl(ByVal diskon As String, ByVal jumlah As Decimal) As Decimal
        Try
            For Each persen In Split(Trim(diskon), " ")
                jumlah -= jumlah * CDec(persen) / 100
            Next
        Catch ex As Exception
        End Try
        Return jumlah
    End Function

    Public Function HitungDiskon(ByVal diskon As String, ByVal harga As Decimal) As Decimal
        Return HitungDiskonFl(diskon, harga)
    End Function
End Module

Public Module globalMod
    Public FolderTemp As String
    Public Global_User As String
    Public Global_Periode As String
    Public ArrBulan() As String = {"Januari", "Februari", "Maret", "April", "Mei", "Juni", "Juli",
                                   "Agustus", "September", "Oktober", "November", "Desember"}
    Private _Global_Connect As Mysql_class
    Private _NoJurnalTerakhir As Integer

    ''' <summary>Made at first use, after the start-up has set the database and the account.</summary>
    Public ReadOnly Property Global_Connect As Mysql_class
        Get
            If _Global_Connect Is Nothing Then _Global_Connect = New Mysql_class
            Return _Global_Connect
        End Get
    End Property

    ''' <summary>
    ''' Next journal number: MAX(no)+1, and never one this program has already handed out, since
    ''' callers may still hold earlier numbers in an open transaction. 0 when it fails.
    ''' </summary>
    Public Function NoJurnal() As Integer
        Try
            Using con As New MySqlConnection(Global_Connect.ConString)
                con.Open()
                Dim maxNo = CInt(MySqlHelper.ExecuteScalar(con, "select coalesce(max(no),0) from ak_bukujurnal"))
                _NoJurnalTerakhir = Math.Max(maxNo, _NoJurnalTerakhir) + 1
            End Using
            Return _NoJurnalTerakhir
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>Adds the opening balances (journal lines with cors SALDOAWAL) to the ledger work table.</summary>
    Public Sub RunSaldoAwal(ByVal tglAwal As String, ByVal tglAkhir As String)
        MySqlHelper.ExecuteNonQuery(Global_Connect.MySqlKoneksi, "CALL posting_saldo_awal(@tglawal, @tglakhir)",
                                    New MySqlParameter("tglawal", tglAwal), New MySqlParameter("tglakhir", tglAkhir))
    End Sub

    ''' <summary>
    ''' Dumps the database into the folder stored in backup. auto is the closing backup of MDI, which
    ''' shows no notice. The notice is not modal: under Mono a modal form that disposes itself (its
    ''' timer does) leaves the forms it disabled disabled.
    ''' </summary>
    Public Sub BackupAll(ByVal auto As Boolean)
        Using con As New MySqlConnection(Global_Connect.ConString)
            con.Open()
            Dim folder = CStr(MySqlHelper.ExecuteScalar(con, "select folder from backup limit 1"))
            Dim file = IO.Path.Combine(folder, Database & "_" & Now.ToString("yyyyMMdd_HHmmss") & ".sql")
            Using cmd As New MySqlCommand With {.Connection = con}
                Dim dump As New MySqlBackup(cmd)
                dump.ExportToFile(file)
            End Using
        End Using
        If Not auto Then
            Dim notice As New messageB
            notice.Timer1.Start()
            notice.Show()
        End If
    End Sub
End Module
