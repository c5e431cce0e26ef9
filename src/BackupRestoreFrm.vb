' Handles database restore and the settings for automatic backup. A restore loads a dump file
' chosen by the user into the database through MySqlBackup. The folder for automatic backups is
' kept in the backup table, and the autobackup flag is kept in user settings. Every database call
' uses the connection string fixed when the form is built.
Imports MySql.Data.MySqlClient
Imports Serilog

Public Class BackupRestoreFrm
    ''' <summary>
    ''' Built once when the form is created, so later changes to Server, Database, User, Password or Port
    ''' do not reach this form.
    ''' </summary>
    Private varConString As String = String.Format("Server={0};Database={1};uid={2};pwd={3};Port={4};charset=utf8;convertzerodatetime=true;SslMode=none", Server, Database, User, Password, Port)
    Private Sub BackupRestoreFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The folder comes from the first row of the backup table, and the checkbox starts from
        ' the saved autobackup setting.
        TextBoxExt1.Text = MySqlHelper.ExecuteScalar(varConString, "select folder from backup limit 1")
        CheckBoxAdv1.IntValue = My.Settings.autobackup

    End Sub

    Private Sub BtnBackup_Click(sender As Object, e As EventArgs) Handles BtnBackup.Click
        BackupAll(False)
    End Sub

    Private Sub BtnRestore_Click(sender As Object, e As EventArgs) Handles BtnRestore.Click
        OpenFileDialog1.ShowDialog()
        Dim fullpath As String = OpenFileDialog1.FileName
        ' The dialog result is not checked, so an empty FileName is what stops a restore when no
        ' file was chosen.
        If fullpath = "" Then
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        Try
            'untuk restore database
            Using ConRestore As New MySqlConnection(varConString)
                ConRestore.Open()
                Dim ComRestore As New MySqlCommand
                ComRestore.Connection = ConRestore
                ' MySqlBackup runs the statements of the dump through this command, so its
                ' connection must already be open; the Using block closes it afterwards.
                Dim MysqlRestore As New MySqlBackup(ComRestore)
                MysqlRestore.ImportFromFile(fullpath)
            End Using
        Catch ex As Exception
            Log.Error(ex, "Restore database gagal")
            MessageBox.Show(ex.Message, "Restore Gagal", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' On failure the error is logged and shown, and Exit Sub skips the success message and
            ' Close; Finally still resets the cursor.
            Exit Sub
        Finally
            Me.Cursor = Cursors.Default
        End Try
        MessageBox.Show("Database Telah Berhasil Di Restore", "Restore Berhasil", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' Close, not Dispose: under Mono a dialog disposed while shown leaves MDI disabled.
        Close()
    End Sub

    Private Sub ButtonAdv1_Click(sender As Object, e As EventArgs) Handles ButtonAdv1.Click
        'pilih lokasi backup untuk backup otomatis event tutup
        If FolderBrowserDialog1.ShowDialog() <> DialogResult.OK Then
            Exit Sub
        End If
        FolderBrowserDialog1.ShowNewFolderButton = True
        TextBoxExt1.Text = FolderBrowserDialog1.SelectedPath
        ' The path goes into the SQL text itself, so it is escaped first; the update has no WHERE,
        ' so every row of backup gets this folder.
        MySqlHelper.ExecuteScalar(varConString, String.Format("update backup set folder='{0}'", MySqlHelper.EscapeString(TextBoxExt1.Text)))
        My.Settings.Save()
    End Sub

    Private Sub CheckBoxAdv1_CheckStateChanged(sender As Object, e As EventArgs) Handles CheckBoxAdv1.CheckStateChanged
        ' Each change of the checkbox is saved at once, so the choice survives a restart.
        My.Settings.autobackup = CheckBoxAdv1.IntValue
        My.Settings.Save()
    End Sub

End Class
