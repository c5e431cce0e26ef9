' Maintains supplier records, the three ledger accounts tied to each supplier (income, cost of
' goods and stock), and the list of that supplier's goods. SupplierClass holds the supplier fields
' and grid table, and BarangClass holds the goods table; their connections are also reused for
' direct ak_akun queries. Load creates both, fills the grids through Tampil, and has SetAkun
' propose the next account numbers. Picking a grid row loads that supplier through TampilCari, and
' Simpan inserts when idSupplier shows "(Otomatis)" and updates otherwise. Filter typing is
' delayed by Timer1 before Tampil reruns, and discount edits in the goods grid are written
' straight to masterbrg.
Imports MySql.Data.MySqlClient

Public Class SupplierFrm

    ''' <summary>
    ''' Created in Load and used by every data method for the supplier table and as the connection
    ''' for CariAkun and SetAkun; disposed in the Closed handler.
    ''' </summary>
    Private DSup As SupplierClass
    ''' <summary>
    ''' Holds the goods table for the shown supplier; its connection also carries the ak_akun insert
    ''' and update commands.
    ''' </summary>
    Private dBarang As BarangClass

    Private Sub SupplierFrm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The grids are bound to the class tables after Tampil first fills them, so they take the
    ''' tables' columns (Mono's grid adds no columns that appear after binding). "(Otomatis)" marks
    ''' the form as holding a new, unsaved supplier.
    ''' </summary>
    Private Sub SupplierFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DSup = New SupplierClass
        dBarang = New BarangClass
        idSupplier.Text = "(Otomatis)"
        Call Tampil()
        DGSupplier.DataSource = DSup.tbSupplier
        DGBarang.DataSource = dBarang.BrgDataTable
        Call SetAkun()
    End Sub

    ''' <summary>
    ''' Any exception from either load or the column resize is discarded, so a failed refresh leaves
    ''' the grids showing their previous rows.
    ''' </summary>
    Private Sub Tampil()
        Try
            DSup.GrabData(FilterTxt.Text)
            ' The goods list follows whatever idSupplier holds, including "(Otomatis)" for a new
            ' supplier.
            dBarang.GrabBarang(idSupplier.Text)
            ' Sets the second goods column to a fifth of the grid's current width.
            DGBarang.Columns(1).Width = DGBarang.Width * 0.2
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Clears ten fields but not NoPersediaan, NoHPP, AkunHPP, AkunPersediaan or JatuhTempoSup;
    ''' TambahBtn and Simpan follow it with SetAkun, which refills the account fields. After it,
    ''' idSupplier is empty, which HapusBtn and ButtonAdv1 treat as no supplier selected.
    ''' </summary>
    Private Sub Kosong()
        idSupplier.Text = ""
        Supplier.Text = ""
        Contact.Text = ""
        Alamat.Text = ""
        Telp.Text = ""
        Norek.Text = ""
        Bank.Text = ""
        atasNama.Text = ""
        noPendapatan.Text = ""
        NamaAkun.Text = ""
    End Sub

    Private Sub TambahBtn_Click(sender As Object, e As EventArgs) Handles TambahBtn.Click
        Call Kosong()
        Call SetAkun()
        idSupplier.Text = "(Otomatis)"
        Supplier.Focus()
    End Sub

    ''' <summary>
    ''' Shared by nine entry fields so Enter moves focus to the next control, like Tab.
    ''' </summary>
    Private Sub idSupplier_KeyDown(sender As Object, e As KeyEventArgs) Handles Norek.KeyDown, Supplier.KeyDown, Telp.KeyDown, idSupplier.KeyDown, Contact.KeyDown, Bank.KeyDown, atasNama.KeyDown, Alamat.KeyDown, JatuhTempoSup.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub Simpan()
        With DSup
            .Supplier = Supplier.Text
            .Contact = Contact.Text
            .alamat = Alamat.Text
            .Telp = Telp.Text
            .rekBank = Norek.Text
            .Bank = Bank.Text
            .anBank = atasNama.Text
            .noAkun_Pendapatan = noPendapatan.Text
            .noAkun_Persediaan = NoPersediaan.Text
            .noAkun_Hpp = NoHPP.Text
            .jatuhTempo = JatuhTempoSup.IntegerValue

            ' "(Otomatis)" is the new-supplier marker set by Load, TambahBtn and the insert branch
            ' below.
            If idSupplier.Text = "(Otomatis)" Then
                ' The three accounts are inserted before the supplier row, so an account insert
                ' that throws (for example a duplicate number) stops before .Insert runs.
                Call InsertAkun()
                .Insert()
                ' After a successful insert the form is reset and SetAkun proposes the next free
                ' numbers, ready for another new supplier.
                Call Kosong()
                Call SetAkun()
                idSupplier.Text = "(Otomatis)"
            Else
                .Update(idSupplier.Text)
                ' Only account names are changed; the update matches on the numbers currently in
                ' the fields, so editing a number here updates no existing row under the old
                ' number.
                Call UpdateAkun()
            End If
        End With
    End Sub

    Private Sub InsertAkun()
        Dim Str As String
        Str = "insert into ak_akun set no_akun=@no_akun,akun=@akun,kategori=@kategori,pos='D',laporan='NERACA',
                    jenisakun=@jenisakun,`default`=0"

        ' One prepared command is reused for the three accounts, changing only parameter values
        ' between executions.
        Dim Cmd As MySqlCommand = New MySqlCommand(Str, dBarang.MySqlKoneksi)
        With Cmd.Parameters
            .AddWithValue("no_akun", noPendapatan.Text)
            .AddWithValue("akun", NamaAkun.Text)
            .AddWithValue("kategori", "PENDAPATAN")
            .AddWithValue("laporan", "LABARUGI")
            .AddWithValue("jenisakun", "K")
        End With
        Cmd.Prepare()
        Cmd.ExecuteNonQuery()

        With Cmd
            .Parameters("no_akun").Value = NoHPP.Text
            .Parameters("akun").Value = AkunHPP.Text
            .Parameters("kategori").Value = "HPP"
            .Parameters("laporan").Value = "LABARUGI"
            .Parameters("jenisakun").Value = "D"
        End With
        Cmd.ExecuteNonQuery()

        With Cmd
            .Parameters("no_akun").Value = NoPersediaan.Text
            .Parameters("akun").Value = AkunPersediaan.Text
            .Parameters("kategori").Value = "AKTIVA LANCAR"
            .Parameters("laporan").Value = "NERACA"
            .Parameters("jenisakun").Value = "D"
        End With
        Cmd.ExecuteNonQuery()
        Cmd.Dispose()

    End Sub

    Private Sub UpdateAkun()
        Dim Str As String
        ' Renames the three accounts in turn, each keyed by the number shown on the form.
        Str = "update ak_akun set akun=@akun where no_akun=@no_akun"

        Dim Cmd As MySqlCommand = New MySqlCommand(Str, dBarang.MySqlKoneksi)
        With Cmd.Parameters
            .AddWithValue("no_akun", noPendapatan.Text)
            .AddWithValue("akun", NamaAkun.Text)
        End With
        Cmd.ExecuteNonQuery()

        With Cmd
            .Parameters("no_akun").Value = NoHPP.Text
            .Parameters("akun").Value = AkunHPP.Text
        End With
        Cmd.ExecuteNonQuery()

        With Cmd
            .Parameters("no_akun").Value = NoPersediaan.Text
            .Parameters("akun").Value = AkunPersediaan.Text
        End With
        Cmd.ExecuteNonQuery()
        Cmd.Dispose()
    End Sub

    Private Sub SimpanBtn_Click(sender As Object, e As EventArgs) Handles SimpanBtn.Click
        ' The supplier name is the only field checked before saving.
        If Supplier.Text = "" Then
            MessageBox.Show("Supplier Tidak Boleh Kosong",
                            "Supplier Diisi", MessageBoxButtons.OK,
                            MessageBoxIcon.Warning)
            Exit Sub
        End If

        If MessageBox.Show("Simpan Data Supplier ",
                           "Konfirmasi", MessageBoxButtons.YesNo,
                           MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

            Call Simpan()
            MessageBox.Show("Data Supplier Sudah Tersimpan",
                                   "Konfirmasi",
                                   MessageBoxButtons.OK,
                                   MessageBoxIcon.Information)
            ' Refreshes the supplier grid so a new or renamed supplier appears.
            Call Tampil()
        End If

    End Sub

    ''' <summary>
    ''' Copies the loaded supplier into the form, then looks up each account's name by number and
    ''' reloads that supplier's goods.
    ''' </summary>
    Private Sub TampilCari(ByVal CIdSupplier As String)
        DSup.Cari(CIdSupplier)
        With DSup
            idSupplier.Text = .idSupplier
            Supplier.Text = .Supplier
            Contact.Text = .Contact
            Alamat.Text = .alamat
            Telp.Text = .Telp
            Norek.Text = .rekBank
            Bank.Text = .Bank
            atasNama.Text = .anBank
            noPendapatan.Text = .noAkun_Pendapatan
            NoPersediaan.Text = .noAkun_Persediaan
            NoHPP.Text = .noAkun_Hpp
            NamaAkun.Text = CariAkun(noPendapatan.Text)
            AkunPersediaan.Text = CariAkun(NoPersediaan.Text)
            AkunHPP.Text = CariAkun(NoHPP.Text)
            JatuhTempoSup.IntegerValue = .jatuhTempo
        End With

        dBarang.GrabBarang(CIdSupplier)
    End Sub

    ''' <summary>
    ''' Returns the account name for a number, or "" when the stored value is DBNull.
    ''' </summary>
    Private Function CariAkun(ByVal noAkun As String) As String

        Dim Str As String = "Select akun from ak_akun where no_akun=@no_akun"
        Dim Cmd As MySqlCommand = New MySqlCommand(Str, DSup.MySqlKoneksi)
        Cmd.Parameters.AddWithValue("no_akun", noAkun)

        If IsDBNull(Cmd.ExecuteScalar) = False Then
            CariAkun = Cmd.ExecuteScalar
        Else
            CariAkun = ""
        End If
    End Function

    Private Sub DGSupplier_KeyDown(sender As Object, e As KeyEventArgs) Handles DGSupplier.KeyDown

        ' Enter shows the current row's supplier; e.Handled stops the grid's default move to the
        ' next row, so the row loaded is the one the user was on.
        If e.KeyCode = Keys.Enter Then
            Dim rowIndex As Integer = DGSupplier.CurrentCell.RowIndex
            Dim colIndex As Integer = DGSupplier.CurrentCell.ColumnIndex
            DGSupplier.CurrentCell = DGSupplier(colIndex, rowIndex)
            ' Column 0 of the supplier grid holds the supplier id.
            Call TampilCari(DGSupplier(0, DGSupplier.CurrentCell.RowIndex).Value)
            e.Handled = True
        End If
    End Sub

    Private Sub HapusBtn_Click(sender As Object, e As EventArgs) Handles HapusBtn.Click

        If MessageBox.Show($"Hapus Data Supplier: {Chr(13)} Menghapus Data Supplier dan Barang Supplier 
                            {Chr(13)} No Akun Dihapus MANUAL melalui Menu Akun di Bag. Akuntansi",
                           "Hapus Supplier", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then

            ' The delete confirmation comes first; the selection check only runs after Yes.
            If idSupplier.Text = "" OrElse idSupplier.Text = "(Otomatis)" Then
                MessageBox.Show("Pilih Supplier Terlebih Dahulu",
                                "Pilih Supplier", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            ' Account numbers are read before Kosong clears the fields and are passed to Hapus
            ' along with the id.
            Dim NoPersed As String = NoPersediaan.Text
            Dim NoPend As String = noPendapatan.Text
            Dim NoHppAkun As String = NoHPP.Text

            DSup.Hapus(idSupplier.Text, NoPersed, NoPend, NoHppAkun)

            MessageBox.Show("Data Supplier Sudah Berhasil DiHapus",
                           "Data Terhapus", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Call Kosong()
            Call Tampil()

        End If
    End Sub

    Private Sub DGSupplier_Click(sender As Object, e As EventArgs) Handles DGSupplier.Click
        Call TampilCari(DGSupplier(0, DGSupplier.CurrentCell.RowIndex).Value)
    End Sub

    Private Sub TutupBtn_Click(sender As Object, e As EventArgs) Handles TutupBtn.Click
        Me.Close()
    End Sub

    Private Sub FilterTxt_TextChanged(sender As Object, e As EventArgs) Handles FilterTxt.TextChanged
        ' Each keystroke restarts the timer, so Tampil runs only once typing pauses for a full
        ' interval.
        Timer1.Stop()
        display.Text = "Filter Data...."
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Call Tampil()
        display.Text = "Menampilkan Hasil Filter"
        ' Stopping here makes each pause run a single refresh.
        Timer1.Stop()
    End Sub

    Private Sub ButtonAdv1_Click(sender As Object, e As EventArgs) Handles ButtonAdv1.Click
        ' Only an empty id blocks the import dialog.
        If idSupplier.Text = "" Then
            MessageBox.Show("Pilih Terlebih Dahulu Data Supplier",
                            "Pilih Supplier", MessageBoxButtons.OK,
                            MessageBoxIcon.Warning)
            Exit Sub
        End If
        ImporPL.ShowDialog()
        Call Tampil()
    End Sub

    Private Sub SupplierFrm_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        dBarang.Dispose()
        DSup.Dispose()
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Proposes matching numbers for the three accounts from the highest stock account under
    ''' "1-40-". Example: max "1-40-007" gives Right = "007", plus 1 = 8, padded to "008", so the
    ''' fields get "4-10-008", "5-10-008" and "1-40-008". From "1-40-999" the count reaches 1000 and
    ''' the three-character cut gives "000".
    ''' </summary>
    Private Sub SetAkun()
        Dim MaxNoAkun As String
        Dim StrMax As String
        Dim NO As String
        StrMax = "select max(no_akun) from ak_akun where left(no_akun,5)='1-40-'"

        Dim CmdMax As MySqlCommand = New MySqlCommand(StrMax, DSup.MySqlKoneksi)
        MaxNoAkun = CmdMax.ExecuteScalar
        ' VB converts the three-character string to a number for the addition, and the result back
        ' to a string.
        NO = Microsoft.VisualBasic.Right(MaxNoAkun, 3) + 1
        ' Pads with zeros and keeps the last three characters, so 8 becomes "008" and 12 becomes
        ' "012".
        NO = Strings.Right("00" & NO, 3)
        noPendapatan.Text = "4-10-" & NO
        NamaAkun.Text = "Pendapatan "
        NoHPP.Text = "5-10-" & NO
        AkunHPP.Text = "HPP "
        NoPersediaan.Text = "1-40-" & NO
        AkunPersediaan.Text = "Persediaan "
    End Sub

    Private Sub TextBoxExt1_TextChanged(sender As Object, e As EventArgs) Handles AkunPersediaan.TextChanged

    End Sub

    Private Sub DGSupplier_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGSupplier.CellContentClick

    End Sub

    Private Sub Telp_TextChanged(sender As Object, e As EventArgs) Handles Telp.TextChanged

    End Sub

    Private Sub DGBarang_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DGBarang.CellFormatting
        ' Once a numeric value is seen, its whole column is right-aligned with two decimals, so
        ' the style is kept for later rows too.
        If IsNumeric(e.Value) Then
            DGBarang.Columns(e.ColumnIndex).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            DGBarang.Columns(e.ColumnIndex).DefaultCellStyle.Format = "N2"
        End If
    End Sub

    Private Sub DGBarang_KeyDown(sender As Object, e As KeyEventArgs) Handles DGBarang.KeyDown
        ' Handling Enter keeps the current cell instead of moving down a row.
        If e.KeyCode = Keys.Enter Then
            Dim rowIndex As Integer = DGBarang.CurrentCell.RowIndex
            Dim colIndex As Integer = DGBarang.CurrentCell.ColumnIndex
            DGBarang.CurrentCell = DGBarang(colIndex, rowIndex)
            e.Handled = True
        End If
    End Sub

    Private Sub DGBarang_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DGBarang.CellValueChanged
        ' Column 4 is the discount and column 0 the goods code; each edit in column 4 is saved at
        ' once.
        If e.ColumnIndex = 4 Then
            Dim Diskon As String = DGBarang(4, e.RowIndex).Value
            Dim KodeBarang As String = DGBarang(0, e.RowIndex).Value
            Dim Str As String
            Dim Param As MySqlParameter() = {
                        New MySqlParameter("diskon", Diskon),
                        New MySqlParameter("kodebrg", KodeBarang)}
            ' A separate Mysql_class is used for this single statement and disposed when the Using
            ' block ends.
            Using Conn As New Mysql_class
                Str = "update masterbrg set diskon=@diskon where kodebrg=@kodebrg"
                MySqlHelper.ExecuteNonQuery(Conn.MySqlKoneksi, Str, Param)
            End Using
        End If
    End Sub

End Class
