Imports AutoUpdaterDotNET

''' <summary>
''' Each test creates its own MDI and disposes it in Finally, putting back any shared value it
''' changed: autobackup, InstalledVersion, Global_User or the BackupRestoreFrm default instance.
''' </summary>
Public Class SettingTests
    ''' <summary>Presses the first of the named buttons the dialog has, after the tick that found it (so dialogs it opens get answered too).</summary>
    Private Shared Sub Press(f As Form, ParamArray names() As String)
        ' The & is stripped so mnemonic captions such as "&Yes" still match one of the names.
        Dim b = f.Controls.OfType(Of Button).FirstOrDefault(Function(x) names.Contains(x.Text.Replace("&", "")))
        ' BeginInvoke lets the current handler return first, so the dialog is already running its
        ' modal loop when the click arrives.
        f.BeginInvoke(Sub() b.PerformClick())
    End Sub

    Private Shared Function Dumps(folder As String) As String()
        ' Only .sql files directly inside the folder are returned.
        Return IO.Directory.GetFiles(folder, "*.sql")
    End Function

    ''' <summary>Reset Data asks the user's password: a wrong one is refused, the right one (and Yes) empties the transaction tables only.</summary>
    <Fact>
    Public Sub ResetDataEmptiesTransactionsOnlyWithTheRightPassword()
        TestDb.Reset()
        ' The journal line and the order are transaction rows; the customer inserted next is
        ' master data that must survive the reset.
        TestDb.Exec("insert into ak_bukujurnal (no, no_akun, debit) values (1, '1-30-001', 10)")
        TestDb.Exec("insert into order_customer (no_order) values ('CS202401-00001')")
        TestDb.Exec("insert into customer (idcustomer, namatoko) values ('CS000001', 'Toko A')")
        ' Created outside Try so that Finally always has a window to dispose.
        Dim mdi As New MDI
        Try
            mdi.Show()
            ' The wrong password goes first, so the check that nothing was emptied runs before the
            ' right one is tried.
            For Each pw In {"salah", "admin"}
                Using d As New Dialogs With {.OnDialog = Sub(f)
                                                             ' Every TextBox of each dialog gets the password and
                                                             ' then OK or Yes is pressed. This answers both the
                                                             ' password prompt and the confirmations that follow
                                                             ' it.
                                                             f.Controls.OfType(Of TextBox).ToList().ForEach(Sub(t) t.Text = pw)
                                                             Press(f, "OK", "Yes")
                                                         End Sub}
                    mdi.ResetDataTS.PerformClick()
                    If pw = "salah" Then
                        ' Refused: only the prompt and the wrong-password message appear, and the
                        ' journal row is still there.
                        Assert.Equal({"Reset database", "Password Salah"}, d.Seen)
                        Assert.Equal(1L, TestDb.Scalar("select count(*) from ak_bukujurnal"))
                    Else
                        ' Accepted: the prompt is followed by two confirmations, both answered
                        ' Yes.
                        Assert.Equal({"Reset database", "Konfirmasi", "Konfirmasi"}, d.Seen)
                    End If
                End Using
            Next
            ' count(*) comes back as Long, hence 0L here and 1L elsewhere.
            Assert.Equal(0L, TestDb.Scalar("select (select count(*) from ak_bukujurnal) + (select count(*) from order_customer)"))
            Assert.Equal(1L, TestDb.Scalar("select count(*) from customer"))
        Finally
            mdi.Dispose()
        End Try
    End Sub

    ''' <summary>Backup Data: SetFolder stores the folder, the checkbox the autobackup setting; Backup Manual writes a dump there (its notice closes itself); Retore brings a deleted row back and leaves the main window usable.</summary>
    <Fact>
    Public Sub BackupToChosenFolderRestoresDeletedRow()
        TestDb.Reset()
        ' The doubled quote stores a name containing a single quote; after the restore that quote
        ' must come back unchanged.
        TestDb.Exec("insert into customer (idcustomer, namatoko) values ('CS000001', 'Toko ''A''')")
        ' A fresh temp folder per run, so Dumps sees only this test's file.
        Dim folder = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "evnovel_backup_" & Guid.NewGuid().ToString("N"))).FullName
        Dim mdi As New MDI
        ' These are filled inside the dialog callback and read after mdi.BackupDataTS.PerformClick
        ' returns.
        Dim settings As New List(Of Integer), written As String() = {}, notice As messageB = Nothing
        Try
            mdi.Show()
            Using d As New Dialogs
                d.OnDialog = Sub(f)
                                 Dim frm = TryCast(f, BackupRestoreFrm)
                                 ' Any other dialog (folder browser, open-file dialog, message) is
                                 ' answered with OK or Open.
                                 If frm Is Nothing Then
                                     Press(f, "OK", "Open")
                                     Return
                                 End If
                                 ' Queued so that the steps run once the backup form is showing.
                                 frm.BeginInvoke(Sub()
                                                     ' With SelectedPath preset, the folder browser
                                                     ' answered with OK hands back this folder.
                                                     frm.FolderBrowserDialog1.SelectedPath = folder
                                                     frm.ButtonAdv1.PerformClick()
                                                     ' Each state change is read back from
                                                     ' My.Settings.autobackup: checked should store 1,
                                                     ' unchecked 0.
                                                     frm.CheckBoxAdv1.CheckState = CheckState.Checked
                                                     settings.Add(Global.Evnovel.My.Settings.autobackup)
                                                     frm.CheckBoxAdv1.CheckState = CheckState.Unchecked
                                                     settings.Add(Global.Evnovel.My.Settings.autobackup)
                                                     frm.BtnBackup.PerformClick()
                                                     ' Captured right after the backup so its
                                                     ' self-closing can be checked later.
                                                     notice = Application.OpenForms.OfType(Of messageB).FirstOrDefault()
                                                     Dim sw = Stopwatch.StartNew()
                                                     ' Pumps messages for up to 3 seconds, or until the
                                                     ' notice has disposed itself.
                                                     While notice IsNot Nothing AndAlso Not notice.IsDisposed AndAlso sw.ElapsedMilliseconds < 3000
                                                         Application.DoEvents()
                                                     End While
                                                     written = Dumps(folder)
                                                     ' Deleting the customer gives the restore a row to
                                                     ' bring back.
                                                     TestDb.Exec("delete from customer")
                                                     ' Takes the first dump found; Assert.Single later
                                                     ' checks there was exactly one.
                                                     frm.OpenFileDialog1.FileName = written.FirstOrDefault()
                                                     frm.BtnRestore.PerformClick()
                                                 End Sub)
                             End Sub
                mdi.BackupDataTS.PerformClick()
                ' The exact order: backup form, folder browser, open-file dialog, then the restore
                ' result.
                Assert.Equal({"Backup Restore Database", "Browse For Folder", "Open", "Restore Berhasil"}, d.Seen)
            End Using
            Assert.Equal(folder, TestDb.Scalar("select folder from backup"))
            Assert.Equal({1, 0}, settings)
            Assert.Single(written)
            Assert.True(notice.IsDisposed)
            Assert.Equal("Toko 'A'", TestDb.Scalar("select namatoko from customer where idcustomer='CS000001'"))
            Assert.True(mdi.Enabled)
        Finally
            ' Clearing the default instance makes later uses of My.Forms build a new backup form
            ' instead of returning this disposed one.
            Global.Evnovel.My.MyProject.Forms.BackupRestoreFrm = Nothing
            mdi.Dispose()
            IO.Directory.Delete(folder, True)
        End Try
    End Sub

    ''' <summary>With autobackup = 1, closing the main window leaves a new dump in the backup folder.</summary>
    <Fact>
    Public Sub ClosingMainWindowWithAutobackupWritesDump()
        TestDb.Reset()
        Dim folder = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "evnovel_backup_" & Guid.NewGuid().ToString("N"))).FullName
        ' The backup table's folder is pointed at the temp folder before the window opens.
        TestDb.Exec("update backup set folder=@p0", folder)
        Dim mdi As New MDI
        Try
            mdi.Show()
            ' Set after Show, so the setting is on when Close runs.
            Global.Evnovel.My.Settings.autobackup = 1
            mdi.Close()
            ' One DoEvents lets work queued by closing run before the folder is checked.
            Application.DoEvents()
            Assert.Single(Dumps(folder))
        Finally
            ' Reset to 0 so later tests that close the main window write no dump.
            Global.Evnovel.My.Settings.autobackup = 0
            IO.Directory.Delete(folder, True)
        End Try
    End Sub

    ''' <summary>Update: the code's URL can't be reached here (unreachable-server message); a local XML gives "no update" or "update available".</summary>
    <Fact>
    Public Sub UpdateCheckShowsItsThreeAnswers()
        TestDb.Reset()
        Dim mdi As New MDI
        ' Kept to restore in Finally, because InstalledVersion is shared static state of
        ' AutoUpdater.
        Dim installed = AutoUpdater.InstalledVersion
        Try
            mdi.Show()
            Using d As New Dialogs With {.Answer = "OK"}
                ' The button checks the URL the app is configured with, which is unreachable here,
                ' so the failure message is expected.
                mdi.ToolStripButton1.PerformClick()
                Assert.Contains("Update Check Failed", d.Seen)
            End Using
            AutoUpdater.InstalledVersion = GetType(MDI).Assembly.GetName().Version
            ' Binding port 0 makes the OS pick a free port. The listener is stopped at once so
            ' that HttpListener can take that port.
            Dim free As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
            free.Start()
            Dim url = "http://127.0.0.1:" & CType(free.LocalEndpoint, Net.IPEndPoint).Port & "/"
            free.Stop()
            For Each c In {("1.0.0.0", "No update available"), ("9.0.0.0", "Update Available")}
                Using http As New Net.HttpListener, d As New Dialogs With {.Answer = "No"}
                    http.Prefixes.Add(url)
                    http.Start()
                    ' Serves exactly one request on a worker thread. GetContext blocks until
                    ' AutoUpdater asks, then the same XML is written whatever path was requested.
                    Dim serve = Threading.Tasks.Task.Run(Sub()
                                                             Dim ctx = http.GetContext()
                                                             Dim xml = Text.Encoding.UTF8.GetBytes("<item><version>" & c.Item1 & "</version><url>" & url & "setup.zip</url><mandatory>false</mandatory></item>")
                                                             ctx.Response.OutputStream.Write(xml, 0, xml.Length)
                                                             ctx.Response.Close()
                                                         End Sub)
                    AutoUpdater.Start(url & "app_updater.xml")
                    ' Waiting makes sure the request was served before the dialogs are checked.
                    serve.Wait()
                    Assert.Contains(c.Item2, d.Seen)
                    Assert.DoesNotContain("Update Check Failed", d.Seen)
                End Using
            Next
        Finally
            AutoUpdater.InstalledVersion = installed
            mdi.Dispose()
        End Try
    End Sub

    ''' <summary>Rubah Login (on the Setting Program strip): a wrong password is refused; the right one opens UserFrm, where a user added can then log in.</summary>
    <Fact>
    Public Sub RubahLoginOpensUserFrmWhereNewUserCanLogIn()
        TestDb.Reset()
        Dim mdi As New MDI
        Try
            mdi.Show()
            Assert.Same(mdi.ToolStripEx8, mdi.RubahTools.Owner)
            ' Each triple is user name, password and a user to add in UserFrm ("" adds none). The
            ' rounds are: a wrong password, the right one adding Kasir, then a login as that new
            ' user.
            For Each login In {({"Admin", "salah", ""}), ({"Admin", "admin", "Kasir"}), ({"Kasir", "kasir1", ""})}
                Using d As New Dialogs
                    d.OnDialog = Sub(f)
                                     Dim lf = TryCast(f, LoginFrm), uf = TryCast(f, UserFrm)
                                     If lf IsNot Nothing Then
                                         lf.user.Text = login(0)
                                         lf.pass.Text = login(1)
                                         ' If the form is still open after the login attempt, the
                                         ' login was refused, so Cancel closes it and ends its
                                         ' modal loop.
                                         lf.BeginInvoke(Sub()
                                                            lf.LoginBtn.PerformClick()
                                                            If Not lf.IsDisposed Then lf.CancelBtn.PerformClick()
                                                        End Sub)
                                     ElseIf uf IsNot Nothing Then
                                         uf.UserTxt.Text = login(2)
                                         ' kasir1 is the password the third round logs in with.
                                         uf.SandiTxt.Text = "kasir1"
                                         uf.BeginInvoke(Sub()
                                                            ' The user is saved only in the round that names
                                                            ' one; the form is closed either way.
                                                            If login(2) <> "" Then uf.SimpanBtn.PerformClick()
                                                            uf.Close()
                                                        End Sub)
                                     Else
                                         Press(f, "OK")
                                     End If
                                 End Sub
                    mdi.RubahTools.PerformClick()
                    ' Checked after every round: the main window must be enabled again.
                    Assert.True(mdi.Enabled)
                    Select Case login(1)
                        Case "salah" : Assert.Equal({"Rubah Login", "Cek Username dan Password"}, d.Seen)
                        Case "admin" : Assert.Equal({"Rubah Login", "User Login", "Simpan User"}, d.Seen)
                        Case Else : Assert.Equal({"Rubah Login", "User Login"}, d.Seen)
                    End Select
                End Using
            Next
            ' The last successful login leaves Global_User as the added user.
            Assert.Equal("Kasir", Global_User)
        Finally
            ' Put back so that later tests run as Admin.
            Global_User = "Admin"
            mdi.Dispose()
        End Try
    End Sub
End Class
