Imports MySql.Data.MySqlClient
Public Class LoginFrm

    Private Sub Cari()
        Dim sql As String
        ' Counts operator rows whose userid matches and whose stored sandi equals the MD5 of the
        ' typed text, hashed by MySQL itself.
        sql = "Select Count(*) From operator Where userid=@userid and sandi=md5(@sandi)"
        Dim c As New MySqlCommand(sql, Global_Connect.MySqlKoneksi)

        c.Parameters.AddWithValue("userid", user.Text)
        c.Parameters.AddWithValue("sandi", pass.Text)

        Dim d As Integer

        d = CInt(c.ExecuteScalar())

        ' Any count above zero means the credentials matched; zero shows the warning and leaves
        ' the form open for another try.
        If d > 0 Then

            If c.ExecuteScalar = 0 Then
                Global_User = user.Text
            Else
                Global_User = user.Text

            End If

            ' Before Close(): under Mono a dialog shown after it ends at once and this one's loop never does.
            If Me.Text = "Rubah Login" Then
                ' Only when the form is titled "Rubah Login" does UserFrm open modally before this
                ' form closes.
                UserFrm.ShowDialog()
            End If
            Close()

        Else
            MessageBox.Show("Username dan Password Tidak Sesuai", "Cek Username dan Password", MessageBoxButtons.OK, MessageBoxIcon.Warning)

        End If
        c.Dispose()

    End Sub


    Private Sub LoginBtn_Click(sender As Object, e As EventArgs) Handles LoginBtn.Click

        Try

            ' Errors from Cari, such as a closed connection after Shown failed to open it, appear
            ' here as a message box.
            Cari()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub LoginFrm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        MyBase.Dispose()
    End Sub

    Private Sub LoginFrm_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

        ' The shared connection is opened only if not already open; on failure the form stays
        ' usable but logins will fail.
        If Not Global_Connect.MySqlKoneksi.State = ConnectionState.Open Then
            Try

                Global_Connect.MySqlKoneksi.Open()

            Catch ex As Exception
                MessageBox.Show("Server / Database Tidak Terhubung", "Cek Server", MessageBoxButtons.OK, MessageBoxIcon.Error)


            End Try
        End If


    End Sub

    Private Sub CancelBtn_Click(sender As Object, e As EventArgs) Handles CancelBtn.Click
        ' Titled "Login Form", cancelling exits the whole application.
        If Me.Text = "Login Form" Then
            Application.Exit()
        Else
            ' Close, not Dispose: under Mono a dialog disposed while shown leaves MDI disabled.
            Close()

        End If

    End Sub

    Private Sub LoginFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub


End Class
