Imports MySql.Data.MySqlClient

''' <summary>
''' Customer twin of HistoryBayarFrm over history_terima: "..." finds a payment (NorefPembayaran
''' writes its reference into NorefPembayaranTxt); a new amount in Perubahan, a Lunas tick, the
''' date or the bank account change it, and Hapus deletes it, each with its journal lines.
''' </summary>
Public Class HistoryTerimaFrm
    ''' <summary>
    ''' One connection serves the form until it closes, when it is disposed with the form. Every
    ''' query, the account lookup and the Pelunasan all use it.
    ''' </summary>
    Dim DCon As New Mysql_class
    Private Sub HistoryTerima_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        DCon.Dispose()
        Me.Dispose()
    End Sub

    Private Sub HistoryTerima_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Accounts for ComboAkun are debit-side accounts numbered under 1-1, 1-2 or 1-5, excluding
        ' any whose last character is 0.
        For Each r As DataRow In DCon.CustomDt("Select akun from ak_akun Where pos='D' and LEFT(no_akun,3)
            IN ('1-1','1-2','1-5') and right(no_akun,1)<>0 order by no_akun", DCon.MySqlKoneksi).Rows
            ComboAkun.Items.Add(r("akun"))
        Next
    End Sub

    ''' <summary>The invoices of the payment; a settled row shows what was paid (terimatagihan + selisih).</summary>
    Private Sub Tampil()
        ' Cleared first, so a reference with no rows leaves an empty grid rather than the previous
        ' payment's invoices.
        DGTagih.Rows.Clear()
        Dim cmd As New MySqlCommand("select nofaktur,tanggalinput,tanggalfaktur,jatuhtempo,totalorder,
            if(lunas=1,terimatagihan+selisih,terimatagihan) terimatagihan,selisih,lunas,idcustomer,namatoko,nojurnal,
            akunbank,bank from history_terima where idxhistory=@idx", DCon.MySqlKoneksi)
        cmd.Parameters.AddWithValue("idx", NorefPembayaranTxt.Text)
        Dim dt As New DataTable
        Dim da As New MySqlDataAdapter(cmd)
        da.Fill(dt)
        If dt.Rows.Count = 0 Then
            MessageBox.Show("Tidak Ada History Penerimaan ", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' All rows share one reference, so the header fields come from the first row.
        NamaCustomerLbl.Text = dt(0)("namatoko")
        DTInput.Value = dt(0)("tanggalinput")
        ' The bank name is set before the account number, so the stored akunbank overwrites
        ' whatever the selection handler writes into AKunBankTxt.
        ComboAkun.Text = dt(0)("bank")
        AKunBankTxt.Text = dt(0)("akunbank")
        For Each r As DataRow In dt.Rows
            ' Perubahan and its Selisih start at 0, so until a new amount is typed, totals and
            ' saving use the stored payment.
            DGTagih.Rows.Add(r("nofaktur"), r("tanggalfaktur"), r("totalorder"), r("terimatagihan"), r("selisih"), 0D, 0D,
                             r("lunas") = 1, r("nojurnal"), r("idcustomer"), r("jatuhtempo"))
        Next
        HitungTotal()
    End Sub

    ''' <summary>As HistoryBayarFrm: a row with a Perubahan counts it and its Selisih, any other its
    ''' stored payment and difference; differences only of rows ticked Lunas.</summary>
    Private Sub HitungTotal()
        Dim Total As Decimal = 0
        Dim Selisih As Decimal = 0
        For Each r As DataGridViewRow In DGTagih.Rows
            Dim Ubah As Boolean = Pelunasan.Nilai(r.Cells("CPerubahan").Value) > 0
            Total += Pelunasan.Nilai(r.Cells(If(Ubah, "CPerubahan", "CBayarTagihan")).Value)
            If r.Cells("CLunas").Value = True Then Selisih += Pelunasan.Nilai(r.Cells(If(Ubah, "CSelisih", "CAdaSelisih")).Value)
        Next
        TotalBayar.DecimalValue = Total
        SelisihBayar.DecimalValue = Selisih
    End Sub

    ''' <summary>What was open before the payment: the amount paid less its difference.</summary>
    Private Function Sisa(Baris As Integer) As Decimal
        ' For a settled row showing 1,050 with a difference of 50, this gives 1,000.
        Return Pelunasan.Nilai(DGTagih.Item("CBayarTagihan", Baris).Value) - Pelunasan.Nilai(DGTagih.Item("CAdaSelisih", Baris).Value)
    End Function

    Private Sub DGTagih_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DGTagih.CellValueChanged
        If e.RowIndex < 0 Then Exit Sub
        If e.ColumnIndex = CPerubahan.Index Then
            Dim Perubahan As Decimal = Pelunasan.Nilai(DGTagih.Item("CPerubahan", e.RowIndex).Value)
            ' With Sisa 1,000, a Perubahan of 1,100 gives a Selisih of 100. Clearing the Perubahan
            ' resets it to 0. Writing CSelisih raises this event again, but only for HitungTotal.
            DGTagih.Item("CSelisih", e.RowIndex).Value = If(Perubahan > 0, Perubahan - Sisa(e.RowIndex), 0D)
        End If
        HitungTotal()
    End Sub

    Private Sub ComboAkun_SelectedValueChanged(sender As Object, e As EventArgs) Handles ComboAkun.SelectedValueChanged
        Dim CariAkun1 As New CariAkun
        CariAkun1.MyCon = DCon.MySqlKoneksi
        ' Runs on every selection change, so choosing another bank also replaces the account
        ' number saved with the payment.
        AKunBankTxt.Text = CariAkun1.ge(ComboAkun.Text)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Tampil reloads whatever reference the box holds, even if the dialog was closed without a
        ' choice.
        NorefPembayaran.ShowDialog()
        Tampil()
    End Sub

    Private Function Pembayaran() As Pelunasan
        ' The journal number and customer are taken from row 0. Callers check that the grid has
        ' rows before building this.
        Return New Pelunasan With {.Con = DCon.MySqlKoneksi, .Noref = NorefPembayaranTxt.Text,
            .NoJurnal = DGTagih.Item("CNoJurnal", 0).Value, .Tanggal = DTInput.Value.Date, .Periode = DCon.PeriodeAkun.periode,
            .IdCustomer = DGTagih.Item("CIdCustomer", 0).Value, .NamaToko = NamaCustomerLbl.Text,
            .AkunBank = AKunBankTxt.Text, .Bank = ComboAkun.Text}
    End Function

    ''' <summary>The payment is written again under its reference and journal number.</summary>
    Private Sub CmdSimpan_Click(sender As Object, e As EventArgs) Handles CmdSimpan.Click
        ' Totals are recomputed first, so TotalBayar includes the latest edits.
        HitungTotal()
        If DGTagih.RowCount = 0 Then Exit Sub
        If MessageBox.Show("Simpan Perubahan Penerimaan " & NorefPembayaranTxt.Text,
            "Konfirmasi", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        Dim P As Pelunasan = Pembayaran()
        ' The existing records go before the rows are written again, so the payment is rebuilt
        ' from the grid alone.
        P.Hapus()
        Dim Selisih As Decimal = 0
        For x As Integer = 0 To DGTagih.RowCount - 1
            Dim Bayar As Decimal = Pelunasan.Nilai(DGTagih.Item("CPerubahan", x).Value)
            ' A row without a positive Perubahan is rewritten with its stored payment.
            If Not Bayar > 0 Then Bayar = Pelunasan.Nilai(DGTagih.Item("CBayarTagihan", x).Value)
            Selisih += P.Baris(DGTagih.Item("CNoFaktur", x).Value, DGTagih.Item("CTanggal", x).Value, DGTagih.Item("CJatuhTempo", x).Value,
                               DGTagih.Item("CNilaiJual", x).Value, Sisa(x), Bayar, DGTagih.Item("CLunas", x).Value = True)
        Next
        ' Bank and difference lines are written once, after every invoice row, from the grid total
        ' and the summed differences.
        P.BankDanSelisih(TotalBayar.DecimalValue, Selisih)
        MessageBox.Show("Edit Penerimaan Telah Tersimpan", "Tersimpan", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' Reloading shows the stored values with every Perubahan back at 0.
        Tampil()
    End Sub

    Private Sub HapusBtn_Click(sender As Object, e As EventArgs) Handles HapusBtn.Click
        If MessageBox.Show("Hapus Penerimaan Tagihan",
            "Konfirmasi", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        ' Checked after the confirmation, so confirming on an empty grid does nothing.
        If DGTagih.RowCount = 0 Then Exit Sub
        Pembayaran().Hapus()
        MessageBox.Show("Data Telah Dihapus", "Penerimaan Tagihan", MessageBoxButtons.OK, MessageBoxIcon.Information)
        NorefPembayaranTxt.Text = ""
        DGTagih.Rows.Clear()
        HitungTotal()
    End Sub
End Class
