''' <summary>
''' Item master over BarangClass: the list comes from BarangPL, a row chosen in it is loaded by
''' Cari, and the chosen item's customer discounts open in FormInsertDiskonCustomer.
''' </summary>
Public Class DataBarangForm
    Dim dBarang As BarangClass
    ' Code of the item loaded by Cari; empty while a new item is entered. Update matches on it,
    ' so a changed code renames the item.
    Dim KodeLama As String = ""

    Private Sub DataBarangForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        dBarang.Dispose()
    End Sub

    Private Sub DataBarangForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dBarang = New BarangClass
        SupplierCmb.DataSource = dBarang.CustomDt("select idsupplier,supplier from supplier order by supplier", dBarang.MySqlKoneksi)
        SupplierCmb.DisplayMember = "supplier"
        SupplierCmb.ValueMember = "idsupplier"
        ' Bound after the first fill, so the grid takes the table's columns.
        Tampil()
        DGBarang.DataSource = dBarang.BrgDataTable
    End Sub

    Private Sub Tampil()
        dBarang.GrabBarang()
    End Sub

    Private Sub Kosong()
        KodeLama = ""
        kodeBrg.Text = ""
        namaBrg.Text = ""
        Satuan.Text = ""
        isiKemasan.IntegerValue = 0
        Diskon.Text = ""
    End Sub

    ''' <summary>
    ''' Narrows the listed rows to codes or names containing the typed text.
    ''' </summary>
    Private Sub FilterTxt_TextChanged(sender As Object, e As EventArgs) Handles FilterTxt.TextChanged
        Dim cari As String = FilterTxt.Text.Replace("'", "''")
        dBarang.BrgDataTable.DefaultView.RowFilter = String.Format("kodebrg LIKE '%{0}%' OR namabrg LIKE '%{0}%'", cari)
    End Sub

    Private Sub DGBarang_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGBarang.CellClick
        If e.RowIndex < 0 Then Exit Sub
        ' Column 0 of BarangPL is kodebrg.
        TampilCari(DGBarang.Item(0, e.RowIndex).Value)
    End Sub

    Private Sub TampilCari(kode As String)
        dBarang.Cari(kode)
        With dBarang
            KodeLama = .kodeBarang
            kodeBrg.Text = .kodeBarang
            namaBrg.Text = .namaBarang
            Satuan.Text = .Satuan
            isiKemasan.IntegerValue = .isiKemasan
            Diskon.Text = .Diskon
            SupplierCmb.SelectedValue = .IdSupplier
        End With
    End Sub

    Private Sub TambahBtn_Click(sender As Object, e As EventArgs) Handles TambahBtn.Click
        Kosong()
        kodeBrg.Focus()
    End Sub

    Private Sub SimpanBtn_Click(sender As Object, e As EventArgs) Handles SimpanBtn.Click
        If kodeBrg.Text = "" Or namaBrg.Text = "" Then
            MessageBox.Show("Kode dan Nama Barang Tidak Boleh Kosong", "Data Barang Diisi", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        If KodeLama = "" AndAlso dBarang.CekBarang(kodeBrg.Text) Then
            MessageBox.Show("Kode Barang " & kodeBrg.Text & " Sudah Ada", "Kode Barang", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        If MessageBox.Show("Simpan Data Barang", "Konfirmasi", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            With dBarang
                .kodeBarang = kodeBrg.Text
                .namaBarang = namaBrg.Text
                .Satuan = Satuan.Text
                .isiKemasan = isiKemasan.IntegerValue
                .Diskon = Diskon.Text
                .IdSupplier = SupplierCmb.SelectedValue
                If KodeLama = "" Then
                    .Insert()
                Else
                    .Update(KodeLama)
                End If
            End With
            KodeLama = kodeBrg.Text
            MessageBox.Show("Data Barang Sudah Tersimpan", "Konfirmasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Tampil()
        End If
    End Sub

    Private Sub HapusBtn_Click(sender As Object, e As EventArgs) Handles HapusBtn.Click
        If KodeLama = "" Then
            MessageBox.Show("Pilih Barang Terlebih Dahulu", "Pilih Barang", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        If MessageBox.Show("Hapus Data Barang " & KodeLama, "Hapus Barang", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.Yes Then
            dBarang.Hapus(KodeLama)
            Kosong()
            Tampil()
        End If
    End Sub

    Private Sub DiskonBtn_Click(sender As Object, e As EventArgs) Handles DiskonBtn.Click
        If KodeLama = "" Then
            MessageBox.Show("Pilih Barang Terlebih Dahulu", "Pilih Barang", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' Shown modeless: the form closes itself with Dispose, which under Mono leaves a modal
        ' loop running and every other window disabled.
        Dim frm As New FormInsertDiskonCustomer With {.KodeBrg = KodeLama}
        frm.Show()
    End Sub

    Private Sub TutupBtn_Click(sender As Object, e As EventArgs) Handles TutupBtn.Click
        Me.Close()
    End Sub
End Class
