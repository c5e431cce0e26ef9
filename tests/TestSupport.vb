Imports MySql.Data.MySqlClient

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The test database: db/schema.sql loaded afresh into it, and the program pointed at it the way
''' My.Application.Main points it at the database of the start-up argument.
''' </summary>
Public Module TestDb
    Public ReadOnly Name As String = If(Environment.GetEnvironmentVariable("EVNOVEL_TEST_DB"), "evnovel_test")

    Public Sub Reset()
        GlobalFunction.Database = Name
        GlobalFunction._KodeTransaksi = "SS"
        Dim dir = New IO.DirectoryInfo(GlobalFunction.StartPath())
        While Not IO.File.Exists(IO.Path.Combine(dir.FullName, "db", "schema.sql"))
            dir = dir.Parent
        End While
        Using con As New MySqlConnection(Global_Connect.ConString)
            con.Open()
            Dim script As New MySqlScript(con, IO.File.ReadAllText(IO.Path.Combine(dir.FullName, "db", "schema.sql")))
            script.Execute()
        End Using
    End Sub

    Public Function Scalar(sql As String, ParamArray values() As Object) As Object
        Return MySqlHelper.ExecuteScalar(Global_Connect.ConString, sql, values.Select(Function(v, i) New MySqlParameter("p" & i, v)).ToArray())
    End Function

    Public Sub Exec(sql As String, ParamArray values() As Object)
        MySqlHelper.ExecuteNonQuery(Global_Connect.ConString, sql, values.Select(Function(v, i) New MySqlParameter("p" & i, v)).ToArray())
    End Sub
End Module

''' <summary>
''' Answers the message boxes and dialogs that open while it lives: clicks the button named in
''' Answer (or closes the window) and keeps each window's caption in Seen.
''' </summary>
Public Class Dialogs
    Implements IDisposable
    Public ReadOnly Seen As New List(Of String)
    Public Answer As String
    Public OnDialog As Action(Of Form)
    Private ReadOnly Before As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form))
    Private ReadOnly Handled As New HashSet(Of Form)
    Private WithEvents Tick As New Timer With {.Interval = 50, .Enabled = True}

    Private Sub Tick_Tick(sender As Object, e As EventArgs) Handles Tick.Tick
        Dim open = Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal AndAlso f.Visible).ToList()
        Handled.IntersectWith(open)
        For Each f In open
            If Before.Contains(f) OrElse Not Handled.Add(f) Then Continue For
            Seen.Add(f.Text)
            If OnDialog IsNot Nothing Then
                OnDialog(f)
                Continue For
            End If
            Dim button = f.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.Text.Replace("&", "") = Answer)
            If button IsNot Nothing Then button.PerformClick() Else f.Close()
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Tick.Dispose()
    End Sub
End Class
