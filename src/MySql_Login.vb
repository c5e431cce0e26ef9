Imports MySql.Data.MySqlClient
''' <summary>
''' Holds a single MySQL connection and its connection string, built from GlobalFunction settings
''' plus the host read from server.txt. OpenKoneksi creates the connection, but only the
''' MySqlKoneksi getter opens it. On its first use that getter also loads the open accounting period
''' through PeriodeAktif, and PeriodeAkun triggers the same load. Other members build SQL text by
''' string formatting, run scripts, fill DataTables, post a period's profit into ak_labadtl and read
''' the company row. MySql_Login derives from it and reports through StatusKetemu whether an
''' operator row matched.
''' </summary>
Public Class Mysql_class
    Implements IDisposable
    Public Structure PeriodeAk
        Public periode As Integer
        ''' <summary>
        ''' Start date of the lowest-numbered period, not of the open one.
        ''' </summary>
        Public tglPalingAwal As Date
        Public tglAwal As Date
        Public tglAkhir As Date
        ''' <summary>
        ''' Holds both bounds as text in the pattern dd-MM-yyyy S/D dd-MM-yyyy.
        ''' </summary>
        Public tglperiode As String
    End Structure
    Public Structure SoftwareCompany
        Public nama As String
        Public alamat As String
        Public telp As String
        ''' <summary>
        ''' Taken from the company table's id column by GetCompany.
        ''' </summary>
        Public idToko As Integer
    End Structure
    Public varConString As String
    Private Koneksi As MySqlConnection
    Private _PeriodeAkun As PeriodeAk
    ''' <summary>
    ''' Guards the one-time period load; OpenKoneksi does not reset it, so a rebuilt connection
    ''' keeps the period loaded first.
    ''' </summary>
    Private _periodeLoaded As Boolean

    Public ReadOnly Property PeriodeAkun() As PeriodeAk
        Get
            ' Read before any other use of the connection, the open period is loaded here.
            If Not _periodeLoaded Then
                ' Set before calling PeriodeAktif because that method reads MySqlKoneksi, whose
                ' getter tests this same flag; setting it afterwards would recurse without end.
                _periodeLoaded = True
                PeriodeAktif()
            End If
            Return _PeriodeAkun
        End Get
    End Property

    Public ReadOnly Property connection_string() As String
        Get
            Return varConString
        End Get
    End Property

    ''' <summary>
    ''' Uses the first row with openclose=1. The outer Catch swallows every error, so after a failed
    ''' query the fields keep whatever was set before the failure and callers cannot tell.
    ''' </summary>
    Private Sub PeriodeAktif()
        Dim dt As DataTable
        Try
            dt = New DataTable
            Dim SQL As String = "Select * from ak_periode where openclose=1"

            Dim listData As New MySqlCommand(SQL, MySqlKoneksi)
            Dim adapter As New MySqlDataAdapter(listData)
            adapter.Fill(dt)

            If dt.Rows.Count > 0 Then
                _PeriodeAkun.periode = CInt(dt(0)("periode"))
                _PeriodeAkun.tglAwal = CDate(dt(0)("awal"))
                _PeriodeAkun.tglAkhir = CDate(dt(0)("akhir"))
                _PeriodeAkun.tglperiode = _PeriodeAkun.tglAwal.ToString("dd-MM-yyyy") & " S/D " & _PeriodeAkun.tglAkhir.ToString("dd-MM-yyyy")
                Try
                    ' If this query or its date conversion throws, the fallback of 9999-01-01
                    ' makes a missing start date sort after any real date.
                    _PeriodeAkun.tglPalingAwal = CDate(MySqlHelper.ExecuteScalar(MySqlKoneksi, "SELECT a.awal from ak_periode a WHERE a.periode IN(SELECT MIN(periode) FROM ak_periode)"))
                Catch ex As Exception
                    _PeriodeAkun.tglPalingAwal = CDate("9999-01-01")
                End Try
            Else
                ' With no open period, periode is 0 and both dates are Date.MinValue;
                ' tglPalingAwal is left as it was.
                _PeriodeAkun.periode = 0
                _PeriodeAkun.tglAwal = Date.MinValue
                _PeriodeAkun.tglAkhir = Date.MinValue
                _PeriodeAkun.tglperiode = ""
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs against the connection passed in, not this object's. Fill opens a closed connection and
    ''' closes it again afterwards, while an open one stays open; exceptions from Fill reach the
    ''' caller.
    ''' </summary>
    Public Function CustomDt(ByVal SQL As String, ByVal Koneksi As MySqlConnection) As DataTable
        Dim dt As DataTable
        Dim DaComm As MySqlCommand
        DaComm = New MySqlCommand()
        dt = New DataTable
        DaComm.Connection = Koneksi
        DaComm.CommandText = SQL
        Dim objAdapter1 As MySqlDataAdapter
        objAdapter1 = New MySqlDataAdapter(DaComm)
        objAdapter1.Fill(dt)
        DaComm.Dispose()
        objAdapter1.Dispose()
        Return dt
    End Function

    Public Sub New()
        ' OpenKoneksi replaces this string right away, taking the host from server.txt and adding
        ' a connection lifetime.
        varConString = String.Format("Server={0};Database={1};uid={2};pwd={3};Port={4};charset=utf8;convertzerodatetime=true;sslMode=none", GlobalFunction.Server, GlobalFunction.Database, GlobalFunction.User, GlobalFunction.Password, GlobalFunction.Port)
        _periodeLoaded = False
        ' Any failure here, such as an unreadable server.txt, shows the message and asks the
        ' application to exit, and Koneksi stays Nothing.
        Try
            OpenKoneksi()
        Catch ex As Exception
            MessageBox.Show("Database Tidak Dapat DiAkses " & ex.Message, "Database Akses Gagal", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Application.Exit()
        End Try
    End Sub
    ''' <summary>
    ''' Clauses go in the order Where, GroupBy, OrderBy, whatever the parameter order. Only Where
    ''' gets its keyword added, so GroupBy and OrderBy must carry their own. Example: SelectSQL("*",
    ''' "t", , , "id=1") gives "Select * From t Where id=1" followed by two spaces.
    ''' </summary>
    Public Function SelectSQL(ByVal [Field] As String, ByVal [From] As String, Optional ByVal GroupBy As String = "", Optional ByVal OrderBy As String = "", Optional ByVal Where As String = "") As String
        If [Where] <> "" Then
            [Where] = String.Format("Where {0}", [Where])
        End If

        ' Masukkan Sql
        Return String.Format("Select {0} From {1} {2} {3} {4}", [Field], [From], [Where], GroupBy, OrderBy)
    End Function
    Public Function DeleteSQL(ByVal [From] As String, ByVal [Where] As String) As String
        ' The Where keyword is always written, so a condition is expected.
        Return String.Format("Delete From {0} Where {1}", [From], [Where])
    End Function
    Public Function UpdateSQL(ByVal [Field] As String, ByVal [Table] As String, ByVal [Where] As String) As String
        Return String.Format("Update {0} SET {1} Where {2}", [Table], [Field], [Where])
    End Function
    Public Function InsertSQL(ByVal [Field] As String, ByVal [Table] As String) As String
        ' Uses MySQL's INSERT ... SET form, so Field is an assignment list such as "a=1, b=2".
        Return String.Format("Insert Into {0} SET {1} ", [Table], [Field])
    End Function

    ''' <summary>
    ''' Wraps the public field Ierror.
    ''' </summary>
    Public Property Errorinsert As Boolean
        Get
            Return Ierror
        End Get
        Set(value As Boolean)
            Ierror = value
        End Set
    End Property
    ''' <summary>
    ''' MySqlScript splits the text on its delimiter, so several statements can run in one call. Any
    ''' exception becomes False, and its message is discarded.
    ''' </summary>
    Public Function ExecSQL(ByVal [SQL] As String) As Boolean
        Dim myscript As New MySqlScript(MySqlKoneksi, SQL)
        Try
            myscript.Execute()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Ierror As Boolean
    Sub OpenKoneksi()
        Dim Baca As String
        ' The trimmed file content becomes GlobalFunction.Server, which ServerName then reports.
        Baca = IO.File.ReadAllText(GlobalFunction.StartPath() & "\server.txt").Trim()
        GlobalFunction.Server = Baca
        varConString = String.Format("Server={0};Database={1};uid={2};pwd={3};
                Port={4};charset=utf8;convertzerodatetime=true;SslMode=none;Connection Lifetime=300", GlobalFunction.Server, GlobalFunction.Database, GlobalFunction.User, GlobalFunction.Password, GlobalFunction.Port)
        ' The previous connection is closed and disposed before the field is replaced; the new one
        ' is not opened here.
        CloseKoneksi()
        Koneksi = New MySqlConnection(varConString)
    End Sub
    ''' <summary>
    ''' Computes profit for TglAwal through tglAkhir from journal entries and stores it in
    ''' ak_labadtl under account 3-10-003 for CPERIODE.
    ''' </summary>
    Public Sub UpdateLaba(TglAwal As Date, tglAkhir As Date, CPERIODE As String)
        Dim dateFrom As String = TglAwal.ToString("yyyy-MM-dd")
        Dim dateTo As String = tglAkhir.ToString("yyyy-MM-dd")

        Dim sql As String = ""

        ' Profit is revenue (credit minus debit) minus HPP and BIAYA (debit minus credit) plus
        ' other income and expense (credit minus debit). COALESCE counts a category with no
        ' entries as 0. Example: 1000 - 600 - 150 + 50 = 300. BETWEEN includes both end dates.
        sql &= "SELECT COALESCE((SELECT SUM(kredit) - SUM(debit) " &
                   "FROM ak_bukujurnal a JOIN ak_akun b ON a.no_akun = b.no_akun " &
                   $"WHERE b.kategori = 'PENDAPATAN' AND a.tanggal BETWEEN '{dateFrom}' AND '{dateTo}'), 0) "

        sql &= "- COALESCE((SELECT SUM(debit) - SUM(kredit) " &
                   "FROM ak_bukujurnal a JOIN ak_akun b ON a.no_akun = b.no_akun " &
                   $"WHERE b.kategori = 'HPP' AND a.tanggal BETWEEN '{dateFrom}' AND '{dateTo}'), 0) "

        sql &= "- COALESCE((SELECT SUM(debit) - SUM(kredit) " &
                   "FROM ak_bukujurnal a JOIN ak_akun b ON a.no_akun = b.no_akun " &
                   $"WHERE b.kategori = 'BIAYA' AND a.tanggal BETWEEN '{dateFrom}' AND '{dateTo}'), 0) "

        sql &= "+ COALESCE((SELECT SUM(kredit) - SUM(debit) " &
                   "FROM ak_bukujurnal a JOIN ak_akun b ON a.no_akun = b.no_akun " &
                   $"WHERE b.kategori = 'PENDAPATAN/BIAYA LAIN-LAIN' AND a.tanggal BETWEEN '{dateFrom}' AND '{dateTo}'), 0) AS laba"
        Dim laba As Decimal = 0
        laba = CDec(MySqlHelper.ExecuteScalar(MySqlKoneksi, sql))
        ' The UPDATE changes an existing row, and the INSERT adds one only when none exists for
        ' the period and account, so rerunning updates rather than adds.
        sql = "UPDATE ak_labadtl SET laba = @laba WHERE periode = @periode AND no_akun = '3-10-003';" &
              "INSERT INTO ak_labadtl (idlaba, no_akun, periode, laba) " &
              "SELECT @idlaba, '3-10-003', @periode, @laba " &
              "WHERE NOT EXISTS (SELECT 1 FROM ak_labadtl WHERE periode = @periode AND no_akun = '3-10-003');"
        ' For example, CPERIODE "5" gives idlaba "3-10-0035".
        Dim idlaba As String = "3-10-003" & CPERIODE
        Dim parameter() As MySqlParameter = {
            New MySqlParameter("laba", laba),
            New MySqlParameter("periode", CPERIODE),
            New MySqlParameter("idlaba", idlaba)}

        MySqlHelper.ExecuteNonQuery(MySqlKoneksi, sql, parameter)
    End Sub

    ''' <summary>
    ''' Afterwards the field still holds the disposed object until OpenKoneksi assigns a new one.
    ''' </summary>
    Sub CloseKoneksi()
        If Koneksi IsNot Nothing Then
            If Koneksi.State <> ConnectionState.Closed Then
                Koneksi.Close()
            End If
            Koneksi.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Every query path goes through here, so a closed connection is reopened on access; if
    ''' construction failed, Nothing is returned as is.
    ''' </summary>
    Public ReadOnly Property MySqlKoneksi() As MySqlConnection
        Get
            If Koneksi IsNot Nothing AndAlso Koneksi.State = ConnectionState.Closed Then
                Koneksi.Open()
            End If

            If Not _periodeLoaded Then
                _periodeLoaded = True
                PeriodeAktif()
            End If
            Return Koneksi

        End Get
    End Property
    Public ReadOnly Property StatusKoneksi() As String
        Get
            ' Any state other than Closed, including Connecting or Broken, reports "Buka".
            If Koneksi.State = ConnectionState.Closed Then
                Return "Tutup"
            Else
                Return "Buka"
            End If
        End Get
    End Property

    Dim Company As SoftwareCompany
    Public ReadOnly Property ICompany() As SoftwareCompany
        Get
            Return Company
        End Get
    End Property
    ''' <summary>
    ''' Loads the first company row into Company; ICompany returns default values until this runs.
    ''' An empty table makes Rows(0) throw, and column values are converted implicitly to the field
    ''' types.
    ''' </summary>
    Public Sub GetCompany()

        Dim listData As New MySqlCommand("Select * from company", MySqlKoneksi)
        Dim adapter As New MySqlDataAdapter(listData)
        Dim dt As New DataTable
        adapter.Fill(dt)
        Company.nama = dt.Rows(0)("nama")
        Company.alamat = dt.Rows(0)("alamat")
        Company.telp = dt.Rows(0)("telp")
        Company.idToko = dt.Rows(0)("id")
    End Sub
    Public ReadOnly Property ConString As String
        Get
            Return varConString
        End Get
    End Property
    Public ReadOnly Property ServerName As String
        Get
            Return GlobalFunction.Server
        End Get
    End Property


    Private disposedValue As Boolean

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        ' Calls after the first do nothing, since disposedValue is set on the way out.
        If Not Me.disposedValue Then
            If disposing Then
                If Koneksi IsNot Nothing Then
                    If Koneksi.State <> ConnectionState.Closed Then
                        Koneksi.Close()
                    End If
                    Koneksi.Dispose()
                End If
            End If

            Me.Company = Nothing

        End If
        Me.disposedValue = True
    End Sub


    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(disposing As Boolean) above.
        Dispose(True)
    End Sub
End Class
''' <summary>
''' Checks operator logins on top of Mysql_class; each overload rebuilds the connection with
''' OpenKoneksi before querying.
''' </summary>
Public Class MySql_Login
    Inherits Mysql_class
    Private OperatorKetemu As Boolean = False

    Public Sub New()
        MyBase.New()
    End Sub
    ''' <summary>
    ''' The database applies MD5 to the given password and compares the result with the sandi
    ''' column. On Error Resume Next skips each failing statement: if the query fails, drd stays
    ''' Nothing, the Else branch runs and StatusKetemu reads False. The connection is disposed at
    ''' the end.
    ''' </summary>
    Public Sub Login_Operator(login_operator As String, password As String)
        'Membuka Koneksi
        On Error Resume Next
        Dim listData As MySqlCommand
        Dim drd As MySqlDataReader = Nothing
        OpenKoneksi()
        listData = New MySqlCommand("Select * From operator where userid=@userid and sandi=MD5(@sandi)", MySqlKoneksi)
        listData.Parameters.AddWithValue("@userid", login_operator)
        listData.Parameters.AddWithValue("@sandi", password)
        drd = listData.ExecuteReader()
        ' HasRows reports whether the result had any row; this Read does not change it.
        drd.Read()

        If drd IsNot Nothing AndAlso drd.HasRows Then
            OperatorKetemu = True
        Else
            OperatorKetemu = False
        End If
        drd.Close()
        CloseKoneksi()
    End Sub
    ''' <summary>
    ''' Matches on userid alone. Unlike the other overload, errors propagate, OperatorKetemu keeps
    ''' its earlier value, and the connection is left open.
    ''' </summary>
    Public Sub Login_Operator(login_operator)
        Dim Perintah As MySqlCommand
        Dim drd As MySqlDataReader = Nothing
        OpenKoneksi()
        Perintah = New MySqlCommand("Select * From operator where userid=@userid", MySqlKoneksi)
        Perintah.Parameters.AddWithValue("@userid", Convert.ToString(login_operator))
        drd = Perintah.ExecuteReader()
        drd.Read()

        If drd.HasRows Then
            OperatorKetemu = True
        Else
            OperatorKetemu = False
        End If

        drd.Close()
        Perintah.Dispose()
        drd.Dispose()
    End Sub
    Public ReadOnly Property StatusKetemu() As Boolean

        Get
            Return OperatorKetemu
        End Get

    End Property


End Class
