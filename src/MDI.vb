Imports System.IO
Imports System.Security.AccessControl

Public Class MDI
    ''' <summary>
    ''' Set only in AutoUpdaterOnCheckForUpdateEvent, right before Application.Exit, so that
    ''' MDI_FormClosed can tell that the close comes from an update and skip the automatic backup.
    ''' </summary>
    Private _isClosingForUpdate As Boolean = False
    Private Sub BackupTools_Click(sender As Object, e As EventArgs) Handles BackupTools.Click
    End Sub

    ''' <summary>
    ''' Each toolbar handler of this shape shows the default instance of a form as an MDI child.
    ''' Show on a window that is already open does not make a second copy, and Focus brings that
    ''' existing window to the front.
    ''' </summary>
    Private Sub BarangTerkirimTools_Click(sender As Object, e As EventArgs) Handles BarangTerkirimTools.Click
        With FakturPenjualanFrm
            .MdiParent = Me
            .Show()
            .Focus()
        End With
    End Sub

    Private Sub BayHutangTol_Click(sender As Object, e As EventArgs) Handles BayHutangTol.Click
        With BayarSupplier
            .MdiParent = Me
            .Show()
            .Focus()
        End With
    End Sub

    ''' <summary>
    ''' BukuBesarTol and JurnalTools both open the same default JurnalFrm instance. Clicking either
    ''' one while the window is open just focuses it again.
    ''' </summary>
    Private Sub BukuBesarTol_Click(sender As Object, e As EventArgs) Handles BukuBesarTol.Click
        With JurnalFrm
            .MdiParent = Me
            .Show()
            .Focus()
        End With
    End Sub

    Private Sub CustomerTool_Click(sender As Object, e As EventArgs) Handles CustomerTool.Click
        With CustomerFrm
            .MdiParent = Me
            .Show()
            .Focus()
        End With
    End Sub

    Private Sub DataBarangTools_Click(sender As Object, e As EventArgs) Handles DataBarangTools.Click
        With DataBarangForm
            .MdiParent = Me
            .Show()
            .Focus()
        End With
    End Sub

    Private Sub DataOrderSupTools_Click(sender As Object, e As EventArgs) Handles DataOrderSupTools.Click
        With DataOrderSup
            .MdiParent = Me
            .Show()
            .Focus()
        End With

    End Sub

    Private Sub DataOrderTools_Click(sender As Object, e As EventArgs) Handles DataOrderTools.Click
        With OrderCustomerFrm
            .MdiParent = Me
            .Show()
            .Focus()
        End With
    End Sub

    Private Sub EdFT_Click(sender As Object, e As EventArgs) Handles EdFT.Click
        With DataFakturFrm
            .MdiParent = Me
            .Show()
            .Focus()
        End With
    End Sub
    Private Sub HistoryTerimaTools_Click(sender As Object, e As EventArgs) Handles HistoryTerimaTools.Click
        With HistoryTerimaFrm
            .MdiParent = Me
            .Show()
            .Focus()
        End With
    End Sub

    Private Sub JurnalTools_Click(sender As Object, e As EventArgs) Handles JurnalTools.Click
        With JurnalFrm
            .MdiParent = Me
            .Show()
            .Focus()
        End With
    End Sub

    Private Sub KartuPiutangTools_Click(sender As Object, e As EventArgs) Handles KartuPiutangTools.Click
        With KartuPiutangCustomer
            .MdiParent = Me
            .Show()
            .Focus()
        End With

    End Sub

    ''' <summary>
    ''' Despite the button name, this opens JurnalManualFrm as an MDI child.
    ''' </summary>
    Private Sub KasKeluarTools_Click(sender As Object, e As EventArgs) Handles KasKeluarTools.Click

        With JurnalManualFrm
            .MdiParent = Me
            .Show()
            .Focus()
        End With
    End Sub

    ''' <summary>
    ''' There is no Handles clause here, so this runs only if it is attached with AddHandler.
    ''' ShowDialog opens KasMasuk modally and outside the MDI container, blocking the parent until
    ''' it closes.
    ''' </summary>
    Private Sub KasMasukTools_Click(sender As Object, e As EventArgs)
        KasMasuk.ShowDialog()
    End Sub

    Private Sub KhTool_Click(sender As Object, e As EventArgs) Handles KhTool.Click
        With KartuHutang
            .MdiParent = Me
            .Show()
            .Focus()
        End With
    End Sub

    Private Sub LaporanKeuangan_Click(sender As Object, e As EventArgs) Handles LaporanKeuangan.Click
        With lapkeuangan
            .MdiParent = Me
            .Show()
            .Focus()
        End With
    End Sub
    ''' <summary>
    ''' An automatic backup runs on close only when the autobackup setting equals 1 and the close
    ''' was not started by an update download. The shared connection is disposed afterwards, and
    ''' Application.Exit ends the whole application, including any open child or modal forms.
    ''' </summary>
    Private Sub MDI_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If Not _isClosingForUpdate AndAlso My.Settings.autobackup = 1 Then
            BackupAll(True)
        End If
        ' After this point the shared Global_Connect.MySqlKoneksi is unusable, so any close-time
        ' work that needs the database has to run before this line.
        Global_Connect.MySqlKoneksi.Dispose()
        Application.Exit()
    End Sub
    Private Sub MDI_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The handler is subscribed before any update check can start. Results from
        ' AutoUpdater.Start, raised by ToolStripButton1_Click_1, therefore go to
        ' AutoUpdaterOnCheckForUpdateEvent, which shows its own messages instead of the library's
        ' dialogs.
        AddHandler AutoUpdaterDotNET.AutoUpdater.CheckForUpdateEvent, AddressOf AutoUpdaterOnCheckForUpdateEvent
        Try
            ' ReadAllText returns the whole file as it is, so any spaces or line break in
            ' server.txt become part of Server.
            Server = System.IO.File.ReadAllText(StartPath() + "\server.txt")
        Catch ex As Exception
            MessageBox.Show("File server.txt tidak ditemukan atau bermasalah. Pastikan file tersebut ada di folder aplikasi dan dapat dibaca.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Application.Exit()
        End Try
        Try

            'Folder Temp untuk Laporan 
            FolderTemp = StartPath() + "\ReportTemp\"
            ' The permission rule is written only when the folder is created here. A ReportTemp
            ' folder that already exists keeps whatever access rules it has.
            If Not IO.Directory.Exists(FolderTemp) Then
                System.IO.Directory.CreateDirectory(FolderTemp)
                Dim dr_path As String = globalMod.FolderTemp
                Dim users As String = "Everyone"
                Dim dirInfo As New System.IO.DirectoryInfo(dr_path)

                ' Build a new access control list (ACL) for the directory
                Dim dirAcl As New System.Security.AccessControl.DirectorySecurity()

                ' Grant modify rights to Everyone, inherited by subfolders and files
                dirAcl.AddAccessRule(New System.Security.AccessControl.FileSystemAccessRule(users, System.Security.AccessControl.FileSystemRights.Modify, System.Security.AccessControl.InheritanceFlags.ContainerInherit Or System.Security.AccessControl.InheritanceFlags.ObjectInherit, System.Security.AccessControl.PropagationFlags.None, System.Security.AccessControl.AccessControlType.Allow))

                ' Set the ACL for the directory
                dirInfo.SetAccessControl(dirAcl)
            End If
            ' Leftover .prn and .EMF report files are removed from the top level of ReportTemp on
            ' every start; subfolders are not searched. If one file is locked, Delete throws and
            ' the outer Catch shows the message. In that case HaloPeriode, the version label and
            ' the title are all skipped.
            Dim Files() As String
            Files = System.IO.Directory.GetFiles(globalMod.FolderTemp, "*.prn")
            For Each Temp As String In Files
                System.IO.File.Delete(Temp)
            Next
            Dim xs() As String
            xs = System.IO.Directory.GetFiles(globalMod.FolderTemp, "*.EMF")
            For Each x As String In xs
                System.IO.File.Delete(x)
            Next

            'musti disini agar jd urutan grid 
            RibbonControlAdv1.TabIndex = 1

            HaloPeriode()
            Ver_St.Text = Application.ProductName & Application.ProductVersion & "  Db:" & Database
            Me.Text = My.Application.NamaAplikasi
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' As shown, this always returns True, so HaloPeriode always takes its period-loading branch
    ''' and never opens PeriodeForm.
    ''' </summary>
    Private Function CekPeriode() As Boolean
        Return True
    End Function

    Private Sub MDI_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' HaloPeriode is public, so it can be called again to refresh Global_Periode and the status
    ''' labels. Global_User is set to the fixed value "Admin", and ResetDataTS_Click later checks
    ''' the reset password against that user id.
    ''' </summary>
    Public Sub HaloPeriode()
        If CekPeriode() Then
            Using mycls As New Mysql_class
                Global_Periode = mycls.PeriodeAkun.tglperiode
                Global_User = "Admin"
                mycls.Dispose()
                ' The date format is day-month-year, with each part zero-padded and separated by
                ' hyphens.
                StatusTanggal.Text = "Tanggal " & Now.Date.ToString("dd-MM-yyyy")
                StatusOperator.Text = "User :" & Global_User
            End Using

        Else
            Try
                ' Any exception thrown while the period dialog is open is swallowed, so a failure
                ' here leaves Global_Periode unchanged with no message.
                PeriodeForm.ShowDialog()
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub no_akunTool_Click(sender As Object, e As EventArgs) Handles no_akunTool.Click
        With NoAkun
            .MdiParent = Me
            .Show()
            .Focus()
        End With
    End Sub

    ''' <summary>
    ''' This has no Handles clause. When it is attached, it opens the default PeriodeForm modally
    ''' rather than as an MDI child.
    ''' </summary>
    Private Sub PeriodeAkTools_Click(sender As Object, e As EventArgs)
        With PeriodeForm
            .ShowDialog()
        End With
    End Sub

    Private Sub ResetTools_Click(sender As Object, e As EventArgs) Handles ResetTools.Click

    End Sub

    Private Sub SupplierTools_Click(sender As Object, e As EventArgs) Handles SupplierTools.Click
        With SupplierFrm
            .MdiParent = Me
            .Show()
            .Focus()
        End With
    End Sub

    Private Sub TambahOrderTools_Click(sender As Object, e As EventArgs) Handles TambahOrderTools.Click
        With OrderFormCus
            .MdiParent = Me
            .Show()
            .Focus()
        End With
    End Sub

    Private Sub TerimaBayarTools_Click(sender As Object, e As EventArgs) Handles TerimaBayarTools.Click
        With TerimaDariCustomer
            .MdiParent = Me
            .Show()
            .Focus()
        End With
    End Sub


    Private Sub HistoryPelunasanSup_Click(sender As Object, e As EventArgs) Handles HistoryPelunasanSup.Click
        With HistoryBayarFrm
            .MdiParent = Me
            .Show()
            .Focus()
        End With
    End Sub

    ''' <summary>
    ''' A new LoginFrm instance is used, so changing its caption does not affect the default
    ''' LoginFrm instance.
    ''' </summary>
    Private Sub RubahTools_Click(sender As Object, e As EventArgs) Handles RubahTools.Click
        Dim ubah As New LoginFrm
        ubah.Text = "Rubah Login"
        ubah.ShowDialog()

    End Sub

    Private Sub NeracaTools_Click(sender As Object, e As EventArgs) Handles NeracaTools.Click
        With NeracaFrm
            .MdiParent = Me
            .Show()
            .Focus()
        End With
    End Sub

    Private Sub CetakTandaTerimaTools_Click(sender As Object, e As EventArgs) Handles CetakTandaTerimaTools.Click

    End Sub

    Private Sub CetakInvoiceTools_Click(sender As Object, e As EventArgs) Handles CetakInvoiceTools.Click
    End Sub

    Private Sub hapusTS_Click(sender As Object, e As EventArgs) Handles hapusTS.Click
        HapusPriceList.ShowDialog()
    End Sub

    Private Sub impor_TS_Click(sender As Object, e As EventArgs) Handles impor_TS.Click
        ImporPL.ShowDialog()
    End Sub

    Private Sub FakturTS_Click(sender As Object, e As EventArgs) Handles FakturTS.Click

        With CetakFaktur
            .MdiParent = Me
            .Show()
            .Focus()
        End With
    End Sub

    Private Sub TandaTerimaTS_Click(sender As Object, e As EventArgs) Handles TandaTerimaTS.Click
        With TandaTerimaFrm
            .MdiParent = Me
            .Show()
            .Focus()
        End With
    End Sub

    ''' <summary>
    ''' Reset flow: read a password, check it against the operator row of Global_User, ask for
    ''' confirmation, then delete all rows from seven tables one statement at a time. InputBox
    ''' returns "" both on Cancel and on empty input, and both end the method with no message.
    ''' </summary>
    Private Sub ResetDataTS_Click(sender As Object, e As EventArgs) Handles ResetDataTS.Click
        Dim cek As String
        Dim passwordInput As String = InputBox("Masukkan Password", "Reset database") ' Mengambil input dari pengguna

        If passwordInput = "" Then
            Exit Sub ' Jika pengguna membatalkan input, keluar dari fungsi
        Else
            ' The typed text is sent as a parameter, and MySQL hashes it with md5 for comparison
            ' with the stored sandi. A count above zero means the user id and password match.
            cek = "select count(*) from operator where userid=@userid and sandi=md5(@sandi)"
            Dim sqlcommand As New MySql.Data.MySqlClient.MySqlCommand(cek, Global_Connect.MySqlKoneksi)
            sqlcommand.Parameters.AddWithValue("@userid", Global_User)
            sqlcommand.Parameters.AddWithValue("@sandi", passwordInput)
            ' This command runs on the shared connection, so it depends on that connection being
            ' open at this point.
            Dim hasil As Integer = CInt(sqlcommand.ExecuteScalar)
            If hasil > 0 Then
                Dim orderCus As String = ("delete from order_customer;")
                Dim orderSup As String = (" delete from order_sup;")
                Dim faktur As String = ("  delete from faktur_jual;")
                Dim historyTerima As String = ("   delete from history_terima;")
                Dim historyBayar As String = ("  delete from history_bayar;")
                Dim Kk As String = ("  delete from kk;")
                Dim akubukujurnal As String = ("  delete from ak_bukujurnal;")


                ' The Yes/No confirmation comes only after the password check. Answering No leaves
                ' every table untouched and shows no further message.
                If MessageBox.Show("Reset Data : Data Jurnal, Faktur, Order Supplier dan Order Customer", "Konfirmasi", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                    ' Each ExecSQL call runs one DELETE statement, in the order listed. If a later
                    ' statement fails, the tables emptied before it stay emptied.
                    Dim cls As New Mysql_class
                    cls.ExecSQL(orderCus)
                    cls.ExecSQL(orderSup)
                    cls.ExecSQL(faktur)
                    cls.ExecSQL(historyTerima)
                    cls.ExecSQL(historyBayar)
                    cls.ExecSQL(Kk)
                    cls.ExecSQL(akubukujurnal)
                    cls.Dispose()
                    MessageBox.Show("Database Telah Di RESET Ulang", "Konfirmasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If


            Else
                MessageBox.Show("Password Tidak Sesuai", "Password Salah", MessageBoxButtons.OK, MessageBoxIcon.Warning)

            End If
        End If
    End Sub


    Private Sub BackupDataTS_Click(sender As Object, e As EventArgs) Handles BackupDataTS.Click
        ' Backup and restore run in a modal dialog, blocking the main window until it closes.
        With BackupRestoreFrm
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' This has no Handles clause. It shows the default ImporOrderForm instance as an MDI child
    ''' without setting supplier.
    ''' </summary>
    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs)
        ImporOrderForm.MdiParent = Me
        ImporOrderForm.Show()
    End Sub

    ''' <summary>
    ''' Each import menu item creates a fresh ImporOrderForm and sets supplier before ShowDialog.
    ''' The form's Load, which runs inside ShowDialog, therefore already sees the value.
    ''' </summary>
    Private Sub ImporParamountToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImporParamountToolStripMenuItem.Click
        Dim impor As New ImporOrderForm
        impor.supplier = "Paramount"
        impor.ShowDialog()
    End Sub

    Private Sub ImporAlexisToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImporAlexisToolStripMenuItem.Click
        Dim impor As New ImporOrderForm
        impor.supplier = "Alexis"
        impor.ShowDialog()
    End Sub

    ''' <summary>
    ''' Handles the result of every update check. No error means the check succeeded. A mandatory
    ''' update offers only OK, while an optional one offers Yes/No; OK or Yes continues to the
    ''' download, and No does nothing.
    ''' </summary>
    Private Sub AutoUpdaterOnCheckForUpdateEvent(ByVal args As AutoUpdaterDotNET.UpdateInfoEventArgs)
        If args.Error Is Nothing Then
            If args.IsUpdateAvailable Then
                Dim result As DialogResult
                ' Mandatory is read through .Value, so the answer from the update server has to
                ' supply it whenever an update is reported.
                If args.Mandatory.Value Then
                    result = MessageBox.Show($"There is new version {args.CurrentVersion} available. You are using version {args.InstalledVersion}. This is required update. Press Ok to begin updating the application.", "Update Available", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    result = MessageBox.Show($"There is new version {args.CurrentVersion} available. You are using version {args.InstalledVersion}. Do you want to update the application now?", "Update Available", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                End If

                If result = DialogResult.Yes OrElse result = DialogResult.OK Then
                    Try
                        ' DownloadUpdate returns True when the download succeeded and the
                        ' installer can take over. The flag is set before Application.Exit because
                        ' Exit raises FormClosed, and MDI_FormClosed reads the flag there to skip
                        ' the automatic backup.
                        If AutoUpdaterDotNET.AutoUpdater.DownloadUpdate(args) Then
                            _isClosingForUpdate = True
                            Application.Exit()
                        End If
                    Catch exception As Exception
                        MessageBox.Show(exception.Message, exception.[GetType]().ToString(), MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                End If
            Else
                ' Checks are started only by the toolbar button, so this message confirms a manual
                ' check that found nothing.
                MessageBox.Show("There is no update available please try again later.", "No update available", MessageBoxButtons.OK,
                                MessageBoxIcon.Information)
            End If
        Else
            ' A WebException means the update server could not be reached. Any other error type is
            ' shown with its own type name and message.
            If TypeOf args.[Error] Is Net.WebException Then
                MessageBox.Show("There is a problem reaching update server. Please check your internet connection and try again later.", "Update Check Failed",
                                MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                MessageBox.Show(args.[Error].Message, args.[Error].[GetType]().ToString(), MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If
    End Sub

    Private Sub ToolStripButton1_Click_1(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        ' Starts an asynchronous check against the update descriptor. Its result arrives in
        ' AutoUpdaterOnCheckForUpdateEvent, which MDI_Load subscribed.
        AutoUpdaterDotNET.AutoUpdater.Start("http://update.example/updater/app_updater.xml")
    End Sub
End Class
