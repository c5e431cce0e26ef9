''' <summary>
''' UI tests that drive the account, journal and period forms against a test database that
''' TestDb.Reset restores at the start of each test. Dialogs hooks the forms opened during a step:
''' OnDialog fills in or answers each one, or Answer gives a fixed reply, and Seen records what
''' appeared. Each test then checks the database through TestDb.Scalar, and usually the form's grid
''' or totals too. Forms are closed in Finally blocks, so a failed assertion does not leave a window
''' open for the next test.
''' </summary>
Public Class AkuntansiTests
    ''' <summary>
    ''' First throws if no row's first cell equals noAkun, so a missing account fails the test here.
    ''' </summary>
    Private Shared Sub Pilih(grid As DataGridView, noAkun As String)
        grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = noAkun).Cells(0)
    End Sub

    ''' <summary>No. Akun: Tambah adds an account in the chosen row's kategori, Edit renames the chosen one.</summary>
    <Fact>
    Public Sub NoAkunAddsAndEditsAccounts()
        TestDb.Reset()
        Dim frm = Global.Evnovel.My.MyProject.Forms.NoAkun
        frm.Show()
        Try
            Using d As New Dialogs With {.OnDialog =
                Sub(f)
                    ' The same callback serves every dialog: a DetailAkunFrm is filled in, and any
                    ' other form, such as a question box, gets its No button.
                    Dim detail = TryCast(f, DetailAkunFrm)
                    If detail Is Nothing Then
                        f.Controls.OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = "No").PerformClick()
                    Else
                        ' An empty number means the Tambah dialog, which gets 10-002 and the name
                        ' Biaya Sewa; the Edit dialog keeps its number and its name becomes Kas
                        ' Kecil.
                        If detail.NoAkunLengkap.Text = "" Then detail.NoAkunLengkap.Text = "10-002"
                        detail.Akun.Text = If(detail.Akun.Text = "", "Biaya Sewa", "Kas Kecil")
                        detail.RDetail.Checked = True
                        ' BeginInvoke queues the save click on the dialog's message loop, so it
                        ' runs after this callback has returned.
                        detail.BeginInvoke(New MethodInvoker(AddressOf detail.EditBtn.PerformClick))
                    End If
                End Sub}
                Pilih(frm.DGAkun, "6-10-001")
                frm.TambahBtn.PerformClick()
                Pilih(frm.DGAkun, "1-10-001")
                frm.EditBtn.PerformClick()
            End Using
            ' The new account 6-10-002 takes its prefix from the chosen row 6-10-001, and these
            ' four fields must match that row's kategori.
            Assert.Equal("BIAYA|LABARUGI|D|D", TestDb.Scalar("select concat_ws('|',kategori,laporan,jenisakun,pos) from ak_akun where no_akun='6-10-002' and akun='Biaya Sewa'"))
            Assert.Equal("Kas Kecil", TestDb.Scalar("select akun from ak_akun where no_akun='1-10-001'"))
            Assert.Contains(frm.DGAkun.Rows.Cast(Of DataGridViewRow), Function(r) CStr(r.Cells(0).Value) = "6-10-002")
        Finally
            frm.Close()
        End Try
    End Sub

    ''' <summary>DetailAkunFrm, opened from No. Akun, reports an account number already in use.</summary>
    <Fact>
    Public Sub DetailAkunReportsDuplicateNumber()
        TestDb.Reset()
        Dim frm As New NoAkun
        frm.Show()
        Dim cek = ""
        Using d As New Dialogs With {.OnDialog =
            Sub(f)
                Dim detail = CType(f, DetailAkunFrm)
                detail.NoAkunLengkap.Text = "10-001"
                ' Polls for up to five seconds with DoEvents so the form can update cek after the
                ' number changes. If the wait times out, cek is read anyway and the assertion
                ' below fails.
                Dim until = Now.AddSeconds(5)
                While detail.cek.Text <> "Sudah Ada" AndAlso Now < until
                    Application.DoEvents()
                End While
                cek = detail.cek.Text
                detail.TutupBtn.PerformClick()
            End Sub}
            Pilih(frm.DGAkun, "1-10-001")
            frm.TambahBtn.PerformClick()
        End Using
        frm.Close()
        Assert.Equal("Sudah Ada", cek)
        ' A single row means nothing was saved under the duplicate number.
        Assert.Equal(1L, TestDb.Scalar("select count(*) from ak_akun where no_akun='1-10-001'"))
    End Sub

    ''' <summary>Jurnal Umum: two lines saved under consecutive journal numbers in the open period show in Jurnal with their totals.</summary>
    <Fact>
    Public Sub JurnalUmumLinesShowInJurnal()
        TestDb.Reset()
        Dim jm = Global.Evnovel.My.MyProject.Forms.JurnalManualFrm
        jm.Show()
        jm.DTAkhir.Value = Now.Date
        ' Answer "Yes" confirms each save prompt without a callback.
        Using d As New Dialogs With {.Answer = "Yes"}
            For Each line In {New With {.Akun = "6-10-001", .D = 150000D, .K = 0D}, New With {.Akun = "1-10-001", .D = 0D, .K = 150000D}}
                jm.NoAkun.Text = line.Akun
                ' OnKeyDown is Protected, so it is called through reflection to simulate Enter in
                ' NoAkun, which must fill AkunLabel.
                GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                    Invoke(jm.NoAkun, {New KeyEventArgs(Keys.Enter)})
                Assert.NotEqual("", jm.AkunLabel.Text)
                jm.Noreferensi.Text = "JU-01"
                jm.keterangan.Text = "Biaya listrik"
                jm.Debit.DecimalValue = line.D
                jm.Kredit.DecimalValue = line.K
                jm.SimpanBtn.PerformClick()
            Next
            ' Two saves each show two boxes, captioned Konfirmasi and then Konfimasi, so four
            ' captions are expected in this order.
            Assert.Equal({"Konfirmasi", "Konfimasi", "Konfirmasi", "Konfimasi"}, d.Seen)
        End Using
        jm.Close()
        ' A difference of 1 between the highest and lowest no means the two lines got consecutive
        ' journal numbers, for example 5 and 6.
        Assert.Equal(1L, TestDb.Scalar("select max(no)-min(no) from ak_bukujurnal"))
        Assert.Equal(2L, TestDb.Scalar("select count(*) from ak_bukujurnal a join ak_periode p on a.periode=p.periode and p.openclose=1 where a.tanggal=curdate()"))
        Dim jf As New JurnalFrm
        jf.Show()
        Try
            Assert.Equal(2, jf.DgJurnal.RowCount)
            ' The two accounts appear under the names Biaya Operasional and Kas. The names are
            ' sorted so the test does not depend on row order.
            Assert.Equal({"Biaya Operasional", "Kas"}, jf.DgJurnal.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(5).Value)).OrderBy(Function(a) a).ToArray())
            Assert.Equal(150000D, jf.TotalDebit.DecimalValue)
            Assert.Equal(150000D, jf.TotalKredit.DecimalValue)
        Finally
            jf.Close()
        End Try
    End Sub

    ''' <summary>Jurnal: lines in the range grouped under their journal number; opening balances and other dates left out of lines and totals.</summary>
    <Fact>
    Public Sub JurnalGroupsLinesWithoutOpeningBalances()
        TestDb.Reset()
        ' Journal 7 is a balanced pair inside the range, journal 8 is an opening balance (cors
        ' SALDOAWAL), and journal 9 falls a month after the range.
        Dim sql = "insert into ak_bukujurnal (no,tanggal,noreferensi,no_akun,debit,kredit,cors) values (@p0,@p1,'R',@p2,@p3,@p4,@p5)"
        Dim tgl = New Date(2025, 3, 10)
        TestDb.Exec(sql, 7, tgl, "1-10-001", 500, 0, "")
        TestDb.Exec(sql, 7, tgl, "3-10-001", 0, 500, "")
        TestDb.Exec(sql, 8, tgl, "1-10-001", 900, 0, "SALDOAWAL")
        TestDb.Exec(sql, 9, tgl.AddMonths(1), "1-10-001", 40, 0, "")
        Dim jf As New JurnalFrm
        jf.Show()
        Try
            jf.DtAwal.Value = New Date(2025, 3, 1)
            jf.DTAkhir.Value = tgl
            jf.TampilBtn.PerformClick()
            ' Only journal 7 shows: its number appears on its first row and is blank on the
            ' second. Totals of 500 rather than 1400 or 540 show that journals 8 and 9 are left
            ' out.
            Assert.Equal({"7", ""}, jf.DgJurnal.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToArray())
            Assert.Equal(500D, jf.TotalDebit.DecimalValue)
            Assert.Equal(500D, jf.TotalKredit.DecimalValue)
        Finally
            jf.Close()
        End Try
    End Sub

    ''' <summary>PeriodeForm: a period is added, then opened as the only open one.</summary>
    <Fact>
    Public Sub PeriodeFormAddsAndOpensPeriod()
        TestDb.Reset()
        Dim pf As New PeriodeForm
        pf.Show()
        Try
            pf.DtAwal.Value = New Date(2030, 1, 1)
            pf.DTAkhir.Value = New Date(2030, 1, 31)
            pf.TambahBtn.PerformClick()
            ' The new period has the code 203001 (year then month) and ends on 2030-01-31, as the
            ' final assertion checks.
            pf.DGPeriode.CurrentCell = pf.DGPeriode.Rows.Cast(Of DataGridViewRow).First(Function(r) CInt(r.Cells(0).Value) = 203001).Cells(0)
            pf.BukaBtn.PerformClick()
        Finally
            pf.Close()
        End Try
        Assert.Equal("203001 2030-01-31", TestDb.Scalar("select concat(periode,' ',akhir) from ak_periode where openclose=1"))
        ' Two periods means the one added here plus the single one the reset database holds.
        Assert.Equal(2L, TestDb.Scalar("select count(*) from ak_periode"))
    End Sub
End Class
