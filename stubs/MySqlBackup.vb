' Stand-in for MySqlBackup (MySqlBackup.NET package, class MySql.Data.MySqlClient.MySqlBackup), whose
' published build needs another connector. Own small version over MySql.Data, working through the
' open connection of the command it is given. Export writes tables (DROP + SHOW CREATE + INSERTs),
' then views, procedures, functions and triggers (between DELIMITER lines); import runs the file
' with MySqlScript.
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions

Namespace MySql.Data.MySqlClient

    Public Class MySqlBackup
        Implements IDisposable

        Public ReadOnly Property Command As MySqlCommand

        Public Sub New(cmd As MySqlCommand)
            Command = cmd
        End Sub

        Private ReadOnly Property Connection As MySqlConnection
            Get
                Return Command.Connection
            End Get
        End Property

        Private Function Column(sql As String, col As Object) As List(Of String)
            Dim res As New List(Of String)
            Using r = New MySqlCommand(sql, Connection).ExecuteReader()
                While r.Read()
                    res.Add(Convert.ToString(r(col)))
                End While
            End Using
            Return res
        End Function

        Private Shared Function Q(name As String) As String
            Return "`" & name.Replace("`", "``") & "`"
        End Function

        ''' <summary>A value as an SQL literal.</summary>
        Private Shared Function Literal(v As Object) As String
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return "NULL"
            Select Case True
                Case TypeOf v Is Byte()
                    Dim b = DirectCast(v, Byte())
                    Return If(b.Length = 0, "''", "0x" & BitConverter.ToString(b).Replace("-", ""))
                Case TypeOf v Is Boolean
                    Return If(CBool(v), "1", "0")
                Case TypeOf v Is Global.MySql.Data.Types.MySqlDateTime
                    Dim d = DirectCast(v, Global.MySql.Data.Types.MySqlDateTime)
                    Return Literal(If(d.IsValidDateTime, d.GetDateTime(), DateTime.MinValue))
                Case TypeOf v Is DateTime
                    ' Zero dates are read as MinValue (ConvertZeroDateTime) and written back as zero dates.
                    If CDate(v) = DateTime.MinValue Then Return "'0000-00-00 00:00:00'"
                    Return "'" & CDate(v).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) & "'"
                Case TypeOf v Is TimeSpan
                    Dim t = DirectCast(v, TimeSpan)
                    Return "'" & If(t < TimeSpan.Zero, "-", "") & CInt(Math.Floor(Math.Abs(t.TotalHours))) & t.ToString("\:mm\:ss") & "'"
                Case TypeOf v Is Double OrElse TypeOf v Is Single
                    Return DirectCast(v, IFormattable).ToString("R", CultureInfo.InvariantCulture)
                Case Type.GetTypeCode(v.GetType()) >= TypeCode.SByte AndAlso Type.GetTypeCode(v.GetType()) <= TypeCode.Decimal
                    Return DirectCast(v, IFormattable).ToString(Nothing, CultureInfo.InvariantCulture)
                Case Else
                    ' Line breaks and NUL escaped too, so every value stays on one line of the script.
                    Return "'" & MySqlHelper.EscapeString(v.ToString()).Replace(vbCr, "\r").Replace(vbLf, "\n").Replace(ChrW(0), "\0") & "'"
            End Select
        End Function

        ''' <summary>Writes a script that rebuilds the connection's current database.</summary>
        Public Sub ExportToFile(filePath As String)
            Dim definer As New Regex("DEFINER\s*=\s*(`[^`]*`|'[^']*'|[^\s@]+)(@(`[^`]*`|'[^']*'|\S+))?\s*", RegexOptions.IgnoreCase)
            Dim db = Convert.ToString(New MySqlCommand("SELECT DATABASE()", Connection).ExecuteScalar())
            Using w As New StreamWriter(filePath, False, New UTF8Encoding(False))
                w.WriteLine("-- Dump of database " & Q(db) & ", " & DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture))
                w.WriteLine("SET FOREIGN_KEY_CHECKS=0;")
                w.WriteLine("SET SQL_MODE='NO_AUTO_VALUE_ON_ZERO';")
                For Each t In Column("SHOW FULL TABLES WHERE Table_type='BASE TABLE'", 0)
                    w.WriteLine()
                    w.WriteLine("DROP TABLE IF EXISTS " & Q(t) & ";")
                    w.WriteLine(Column("SHOW CREATE TABLE " & Q(t), 1)(0) & ";")
                    Using r = New MySqlCommand("SELECT * FROM " & Q(t), Connection).ExecuteReader()
                        Dim vals(r.FieldCount - 1) As Object
                        While r.Read()
                            r.GetValues(vals)
                            w.WriteLine("INSERT INTO " & Q(t) & " VALUES(" & String.Join(",", vals.Select(AddressOf Literal)) & ");")
                        End While
                    End Using
                Next
                ' Routines and views: create text without DEFINER, so the restoring account owns them.
                Dim kinds = {({"VIEW", "SHOW FULL TABLES WHERE Table_type='VIEW'", "0", "Create View"}),
                             ({"PROCEDURE", "SHOW PROCEDURE STATUS WHERE Db=DATABASE()", "Name", "Create Procedure"}),
                             ({"FUNCTION", "SHOW FUNCTION STATUS WHERE Db=DATABASE()", "Name", "Create Function"}),
                             ({"TRIGGER", "SHOW TRIGGERS", "Trigger", "SQL Original Statement"})}
                For Each k In kinds
                    For Each n In Column(k(1), If(k(2) = "0", CObj(0), k(2)))
                        Dim show = "SHOW CREATE " & k(0) & " " & Q(n)
                        Dim text = Column(show, k(3))(0)
                        w.WriteLine()
                        w.WriteLine("DROP " & k(0) & " IF EXISTS " & Q(n) & ";")
                        ' A routine keeps the sql_mode it was created under.
                        If k(0) <> "VIEW" Then w.WriteLine("SET SESSION sql_mode='" & MySqlHelper.EscapeString(Column(show, "sql_mode")(0)) & "';")
                        w.WriteLine("DELIMITER $$")
                        w.WriteLine(definer.Replace(text, "", 1) & "$$")
                        w.WriteLine("DELIMITER ;")
                    Next
                Next
                w.WriteLine()
                w.WriteLine("SET FOREIGN_KEY_CHECKS=1;")
            End Using
        End Sub

        ''' <summary>Runs a script (as written by ExportToFile; DELIMITER lines allowed) on the connection.</summary>
        Public Sub ImportFromFile(filePath As String)
            Dim mode = Convert.ToString(New MySqlCommand("SELECT @@SESSION.sql_mode", Connection).ExecuteScalar())
            Try
                Dim script As New MySqlScript(Connection, File.ReadAllText(filePath))
                script.Execute()
            Finally
                ' The script changes these session settings; the connection gets its own back.
                Call New MySqlCommand("SET FOREIGN_KEY_CHECKS=1, SESSION sql_mode='" & MySqlHelper.EscapeString(mode) & "'", Connection).ExecuteNonQuery()
            End Try
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class
End Namespace
