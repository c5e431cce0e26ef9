Imports MySql.Data.MySqlClient

''' <summary>
''' Records a customer's payment of open invoices under a TP number (FakturPenjualanFrm.AutoTerima):
''' the amount paid per invoice, Lunas to settle an invoice with a difference, and the bank account.
''' BayarSupplier is this form for a supplier's delivery notes under a PL number.
''' </summary>
Public Class TerimaDariCustomer
    Dim DCon As New Mysql_class
    ''' <summary>Set by BayarSupplier: suppliers, history_bayar and PL numbers.</summary>
    Protected Supplier As Boolean

    Private Sub TerimaDariCustomer_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        DCon.Dispose()
        Me.Dispose()
    End Sub

    Private Sub TerimaDariCustomer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The bank accounts are those HistoryBayarFrm offers.
        ComboAkun.DisplayMember = "akun"
        ComboAkun.ValueMember = "no_akun"
        ComboAkun.DataSource = DCon.CustomDt("Select no_akun,akun from ak_akun Where pos='D' and LEFT(no_akun,3)
            IN ('1-1','1-2','1-5') and right(no_akun,1)<>0 order by no_akun", DCon.MySqlKoneksi)
        DTInput.Value = Now.Date
        NoRefTxt.Text = If(Supplier, FakturPenjualanFrm.AutoTerimaPL(), FakturPenjualanFrm.AutoTerima())
        ' Binding the list selects its first name, which shows that one's open invoices.
        CusCombo.DisplayMember = "nama"
        CusCombo.ValueMember = "id"
        CusCombo.DataSource = DCon.CustomDt(If(Supplier, "select supplier nama,idsupplier id from supplier order by supplier",
            "select namatoko nama,idcustomer id from customer order by namatoko"), DCon.MySqlKoneksi)
    End Sub

    Private Sub CusCombo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CusCombo.SelectedIndexChanged
        Tampil()
    End Sub

    ''' <summary>
    ''' The open invoices (delivery notes) of the chosen name: none of their history rows is settled,
    ''' and what is open is the amount less all that was cleared so far.
    ''' </summary>
    Private Sub Tampil()
        DGTagih.Rows.Clear()
        Dim cmd As New MySqlCommand("select nofaktur,max(tanggalfaktur) tanggalfaktur,max(jatuhtempo) jatuhtempo,
            max(totalorder) totalorder,max(totalorder)-sum(terimatagihan) sisa from " &
            If(Supplier, "history_bayar", "history_terima") & " where idcustomer=@idcustomer group by nofaktur
            having max(lunas)=0 and max(totalorder)>sum(terimatagihan) order by nofaktur", DCon.MySqlKoneksi)
        cmd.Parameters.AddWithValue("idcustomer", CusCombo.SelectedValue)
        Dim dt As New DataTable
        Dim da As New MySqlDataAdapter(cmd)
        da.Fill(dt)
        For Each r As DataRow In dt.Rows
            DGTagih.Rows.Add(r("nofaktur"), r("tanggalfaktur"), r("jatuhtempo"), r("totalorder"), r("sisa"), 0D, 0D, False)
        Next
        HitungTotal()
    End Sub

    ''' <summary>The total paid, and the difference of the rows ticked Lunas.</summary>
    Private Sub HitungTotal()
        Dim Total As Decimal = 0
        Dim Selisih As Decimal = 0
        For Each r As DataGridViewRow In DGTagih.Rows
            Total += Pelunasan.Nilai(r.Cells("CBayar").Value)
            If r.Cells("CLunas").Value = True Then Selisih += Pelunasan.Nilai(r.Cells("CSelisih").Value)
        Next
        TotalBayar.DecimalValue = Total
        SelisihBayar.DecimalValue = Selisih
    End Sub

    Private Sub DGTagih_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DGTagih.CellValueChanged
        If e.RowIndex < 0 Then Exit Sub
        If e.ColumnIndex = CBayar.Index Then
            DGTagih.Item("CSelisih", e.RowIndex).Value = Pelunasan.Nilai(DGTagih.Item("CBayar", e.RowIndex).Value) -
                Pelunasan.Nilai(DGTagih.Item("CSisa", e.RowIndex).Value)
        End If
        HitungTotal()
    End Sub

    Private Sub CmdSimpan_Click(sender As Object, e As EventArgs) Handles CmdSimpan.Click
        HitungTotal()
        If Not TotalBayar.DecimalValue > 0 Then
            MessageBox.Show("Jumlah Pelunasan Masih 0", "Cek Jumlah Pelunasan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        If MessageBox.Show("Simpan Pembayaran " & NoRefTxt.Text & " " & CusCombo.Text,
            "Konfirmasi", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        Dim P As New Pelunasan With {.Con = DCon.MySqlKoneksi, .Supplier = Supplier, .Noref = NoRefTxt.Text,
            .NoJurnal = globalMod.NoJurnal, .Tanggal = DTInput.Value.Date, .Periode = DCon.PeriodeAkun.periode,
            .IdCustomer = CusCombo.SelectedValue, .NamaToko = CusCombo.Text, .AkunBank = ComboAkun.SelectedValue, .Bank = ComboAkun.Text}
        If P.NoJurnal = 0 Then
            MessageBox.Show("Gagal Membuat Jurnal", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Dim Selisih As Decimal = 0
        For Each r As DataGridViewRow In DGTagih.Rows
            Dim Bayar As Decimal = Pelunasan.Nilai(r.Cells("CBayar").Value)
            If Bayar > 0 Then
                Selisih += P.Baris(r.Cells("CNoFaktur").Value, r.Cells("CTanggal").Value, r.Cells("CJatuhTempo").Value,
                                   r.Cells("CNilai").Value, r.Cells("CSisa").Value, Bayar, r.Cells("CLunas").Value = True)
            End If
        Next
        P.BankDanSelisih(TotalBayar.DecimalValue, Selisih)
        MessageBox.Show("Pembayaran Telah Tersimpan", "Tersimpan", MessageBoxButtons.OK, MessageBoxIcon.Information)
        NoRefTxt.Text = If(Supplier, FakturPenjualanFrm.AutoTerimaPL(), FakturPenjualanFrm.AutoTerima())
        Tampil()
    End Sub
End Class
