''' <summary>
''' Shows every history_bayar row that shares one idxhistory value in the DGTagih grid, lets the
''' user edit amounts and the bank account, and then rewrites the matching ak_bukujurnal journal
''' lines and faktur_jual totals, or reverses the whole batch. Tampil loads the grid, and edits
''' raise CellValueChanged, which recomputes CSelisih and calls HitungTotal to refresh TotalBayar
''' and SelisihBayar. Simpan reads those totals and each grid row to issue its deletes, updates and
''' inserts, then reloads through Tampil. Every statement runs on the one connection held by DCon.
''' The journal number and customer id always come from grid row 0, so Tampil must have filled the
''' grid before Simpan or HapusBayarTagihan run.
''' </summary>
Public Class HistoryBayarFrm
    ''' <summary>
    ''' Lives as long as the form. Every query here goes through its MySqlKoneksi, and FormClosed
    ''' disposes it.
    ''' </summary>
    Dim DCon As New Mysql_class
    Private Sub HistoryTerima_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Releases the connection wrapper before the form disposes itself.
        DCon.Dispose()
        Me.Dispose()
    End Sub

    Private Sub HistoryTerima_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Load1()
    End Sub
    ''' <summary>
    ''' Rebuilds the ComboAkun list from ak_akun. It keeps accounts with pos 'D' whose first three
    ''' characters of no_akun are one of the three listed prefixes and whose last character is not
    ''' 0, sorted by no_akun. Both Load and every GotFocus of the combo call it.
    ''' </summary>
    Private Sub Load1()
        Dim DTabel As New DataTable
        DTabel = DCon.CustomDt("Select akun from ak_akun Where pos='D' and LEFT(no_akun,3) 
        IN ('1-1','1-2','1-5') and right(no_akun,1)<>0 order by no_akun", DCon.MySqlKoneksi)
        ' Clearing first keeps the repeated GotFocus reloads from piling up duplicate entries.
        ComboAkun.Items.Clear()

        For x As Integer = 0 To DTabel.Rows.Count - 1
            ComboAkun.Items.Add(DTabel(x).Item("akun"))
        Next
    End Sub
    ''' <summary>
    ''' Reads all history_bayar rows whose idxhistory equals NorefPelunasanTxt. With no rows it
    ''' shows a notice and leaves the grid empty. Otherwise it fills the header controls from the
    ''' first row and adds one grid row per record. For paid rows (lunas=1) the query returns
    ''' terimatagihan minus (selisih * -1), so terimatagihan 1000 with selisih -50 shows 950; unpaid
    ''' rows show the stored value.
    ''' </summary>
    Private Sub Tampil()
        ' Cleared up front, so a reload after saving or deleting replaces the rows instead of
        ' appending to them.
        DGTagih.Rows.Clear()
        Dim Query As String
        Query = "select a.nofaktur,a.tanggalinput,a.tanggalfaktur,
            if(a.lunas=1,a.terimatagihan-(a.selisih*-1),terimatagihan) as terimatagihan,selisih,
            Idcustomer,namatoko,idxhistory,nojurnal,lunas,akunbank,bank,totalorder,jatuhtempo From history_bayar a   
            where idxhistory =@idx"

        Dim DCmd As New MySql.Data.MySqlClient.MySqlCommand(Query, DCon.MySqlKoneksi)
        DCmd.Parameters.AddWithValue("idx", NorefPelunasanTxt.Text)
        Dim DaTagih As New MySql.Data.MySqlClient.MySqlDataAdapter(DCmd)
        Dim DTTagih As New DataTable
        DaTagih.Fill(DTTagih)
        If DTTagih.Rows.Count = 0 Then
            MessageBox.Show("Tidak Ada History Pelunasan ", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            ' Zeroed so that the totals shown come only from HitungTotal at the end of the fill.
            TotalBayar.DecimalValue = 0
            SelisihBayar.DecimalValue = 0

            NamaSupplierLbl.Text = DTTagih(0).Item("namatoko")
            IdsupLbl.Text = DTTagih(0).Item("idcustomer")
            DTInput.Value = DTTagih(0).Item("tanggalinput")
            For x As Integer = 0 To DTTagih.Rows.Count - 1
                NamaSupplierLbl.Text = DTTagih(0).Item("namatoko")
                ' These controls are overwritten on every pass, so the bank and account of the
                ' last record are the ones left shown.
                ComboAkun.Text = DTTagih(x).Item("bank")
                AKunBankTxt.Text = DTTagih(x).Item("akunbank")
                With DGTagih
                    .Rows.Add()
                    ' Baris is both the new grid row index and the DTTagih row index it reads
                    ' from, so the code relies on grid rows and table rows lining up one to one
                    ' after the clear.
                    Dim Baris As Integer = .RowCount - 1
                    DGTagih.Item("CNo", Baris).Value = DTTagih(Baris).Item("idxhistory")
                    DGTagih.Item("CNoSJ", Baris).Value = DTTagih(Baris).Item("nofaktur")
                    DGTagih.Item("CTanggal", Baris).Value = DTTagih(Baris).Item("tanggalfaktur")
                    DGTagih.Item("CNilaiBeli", Baris).Value = DTTagih(Baris).Item("totalorder")
                    DGTagih.Item("CBayarTagihan", Baris).Value = DTTagih(Baris).Item("terimatagihan")
                    If DTTagih(Baris).Item("lunas") = 1 Then
                        DGTagih.Item("CLunas", Baris).Value = True
                    Else
                        DGTagih.Item("CLunas", Baris).Value = False
                    End If
                    DGTagih.Item("CAdaSelisih", Baris).Value = DTTagih(Baris).Item("selisih")
                    ' Zero in CPerubahan marks a row as unchanged. HitungTotal and Simpan then use
                    ' the stored CBayarTagihan and CAdaSelisih values for it.
                    DGTagih.Item("CPerubahan", Baris).Value = 0
                    DGTagih.Item("CSelisih", Baris).Value = 0

                    DGTagih.Item("CNoJurnal", Baris).Value = DTTagih(Baris).Item("nojurnal")
                    ' CIdCustomer receives the shop name and CIdCustomerBenar receives the id.
                    ' Simpan reads the name from the first and the id from the second.
                    DGTagih.Item("CIdCustomer", Baris).Value = DTTagih(Baris).Item("namatoko")
                    DGTagih.Item("CIdCustomerBenar", Baris).Value = DTTagih(Baris).Item("idCustomer")
                    DGTagih.Item("CJatuhTempo", Baris).Value = DTTagih(Baris).Item("jatuhtempo")
                End With
            Next
            HitungTotal()
        End If
    End Sub
    ''' <summary>
    ''' Sums the grid into TotalBayar and SelisihBayar. A row with CPerubahan above 0 contributes
    ''' CPerubahan, plus CSelisih when CLunas is checked. Any other row contributes CBayarTagihan,
    ''' plus CAdaSelisih when checked. Example: an unchanged paid row of 500 with CAdaSelisih -20
    ''' and an edited paid row with CPerubahan 300 and CSelisih 10 give a total of 800 and a
    ''' difference of -10.
    ''' </summary>
    Private Sub HitungTotal()
        Dim GTotalBayar As Decimal = 0
        Dim GSelisih As Decimal = 0

        For x As Integer = 0 To DGTagih.RowCount - 1
            If DGTagih.Item("CPerubahan", x).Value > 0 Then
                GTotalBayar = GTotalBayar + DGTagih.Item("CPerubahan", x).Value
                If DGTagih.Item("CLunas", x).Value = True Then
                    GSelisih = GSelisih + DGTagih.Item("CSelisih", x).Value
                End If
            Else
                GTotalBayar = GTotalBayar + DGTagih.Item("CBayarTagihan", x).Value
                If DGTagih.Item("CLunas", x).Value = True Then
                    GSelisih = GSelisih + DGTagih.Item("CAdaSelisih", x).Value
                End If
            End If
        Next
        TotalBayar.DecimalValue = GTotalBayar
        SelisihBayar.DecimalValue = GSelisih
    End Sub
    ''' <summary>
    ''' The format is set on the column's DefaultCellStyle, so the first date or number seen styles
    ''' the whole column from then on. Column indexes 3 to 7 get two-decimal, right-aligned
    ''' formatting when the value is numeric.
    ''' </summary>
    Private Sub DGTagih_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) _
    Handles DGTagih.CellFormatting
        If IsDate(e.Value) Then
            DGTagih.Columns(e.ColumnIndex).DefaultCellStyle.Format = "dd-MM-yyyy"
        End If
        If e.ColumnIndex >= 3 And e.ColumnIndex <= 7 Then
            If IsNumeric(e.Value) Then
                DGTagih.Columns(e.ColumnIndex).DefaultCellStyle.Format = "N2"
                DGTagih.Columns(e.ColumnIndex).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            End If
        End If
    End Sub
    Private Sub TampilTagihanBtn_Click(sender As Object, e As EventArgs)
        Tampil()
    End Sub
    ''' <summary>
    ''' Writes the edited batch back to the database. It recomputes totals first so that TotalBayar
    ''' and SelisihBayar match the grid, and it stops quietly on an empty grid. The journal number
    ''' and customer id read from row 0 are applied to every row.
    ''' </summary>
    Private Sub Simpan()
        HitungTotal()
        If DGTagih.RowCount = 0 Then
            Exit Sub
        End If

        Dim Norefbank As String = NorefPelunasanTxt.Text
        Dim nojurnal As Integer = DGTagih.Item("CNoJurnal", 0).Value
        Dim Periode As String = DCon.PeriodeAkun.Periode
        Dim Tanggal As Date = DTInput.Value
        Dim noSuratjalan As String = ""
        Dim Keterangan As String = ""
        Dim selisihpelunasan As Decimal = 0

        Dim JatuhTempoLama As Date
        Dim TanggalFaktur As Date
        Dim TotalOrderLama As Decimal = 0
        ' This warning does not return. Only the Yes/No confirmation below decides whether saving
        ' goes on.
        If Not TotalBayar.DecimalValue > 0 Then
            MessageBox.Show("Jumlah Pelunasan Masih 0", "Cek Jumlah Pelunasan", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        End If
        If MessageBox.Show("Jumlah Pelunasan pembayaran",
            "Konfirmasi", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        Dim akunbanktag = AKunBankTxt.Text
        Dim idcustomer As String = DGTagih.Item("CIdCustomerBenar", 0).Value
        'Simpan Tabel History_bayar
        Dim sqlubah As String = "update history_bayar set tanggalinput=@tanggalinput where idxhistory=@idx;
                                                          update ak_bukujurnal set no_akun=@no_akun,tanggal=@tanggalinput 
                                                        where  no=@no 
                                                        and noreferensi=@noref and no_akun<>'7-10-002'"

        ' One batch of two statements. It moves the batch's history_bayar input date, then points
        ' every journal line with this journal number and reference, except account '7-10-002', at
        ' the account in AKunBankTxt with the new date. The date is sent as a yyyy-MM-dd string.
        MySql.Data.MySqlClient.MySqlHelper.ExecuteNonQuery(DCon.MySqlKoneksi, sqlubah,
                                                           New MySql.Data.MySqlClient.MySqlParameter("@tanggalinput", Tanggal.ToString("yyyy-MM-dd")),
                                                           New MySql.Data.MySqlClient.MySqlParameter("@idx", Norefbank),
                                                           New MySql.Data.MySqlClient.MySqlParameter("@no_akun", AKunBankTxt.Text),
                                                           New MySql.Data.MySqlClient.MySqlParameter("@no", nojurnal),
                                                           New MySql.Data.MySqlClient.MySqlParameter("@noref", NorefPelunasanTxt.Text))


        Tanggal = DTInput.Value
        Keterangan = String.Format("Pelunasan Hutang {0}", NamaSupplierLbl.Text)
        Dim jumlah As Decimal = 0
        jumlah = TotalBayar.DecimalValue
        ' The keterangan parameter appears in both SET and WHERE. Only a line whose description
        ' already equals "Pelunasan Hutang <name>" for the current label is changed, and its
        ' kredit becomes the recomputed TotalBayar.
        Dim QLAwan = "Update ak_bukujurnal set tanggal=@tanggal,keterangan=@keterangan,
                                    debit=0,kredit=@jumlah, no_akun=@no_akun where noreferensi=@no_faktur and 
                                    periode=@periode and no=@no and cors=@cors and keterangan=@keterangan;"

        Dim CmdLw As New MySql.Data.MySqlClient.MySqlCommand(QLAwan, DCon.MySqlKoneksi)
        CmdLw.Parameters.AddWithValue("tanggal", Tanggal)
        CmdLw.Parameters.AddWithValue("no_faktur", Norefbank)
        CmdLw.Parameters.AddWithValue("keterangan", Keterangan)
        CmdLw.Parameters.AddWithValue("jumlah", jumlah)
        CmdLw.Parameters.AddWithValue("no_akun", akunbanktag)
        CmdLw.Parameters.AddWithValue("periode", Periode)
        CmdLw.Parameters.AddWithValue("no", nojurnal)
        CmdLw.Parameters.AddWithValue("cors", idcustomer)
        CmdLw.ExecuteNonQuery()
        CmdLw.Dispose()
        '--Hapus Bukujurnal Selisih=7-10-002------------->>
        MySql.Data.MySqlClient.MySqlHelper.ExecuteNonQuery(DCon.MySqlKoneksi, "Delete From ak_bukujurnal where 
        no=@no  and no_akun='7-10-002' and noreferensi=@noref",
                                                           New MySql.Data.MySqlClient.MySqlParameter("@no", nojurnal.ToString()),
                                                           New MySql.Data.MySqlClient.MySqlParameter("@noref", NorefPelunasanTxt.Text))
        If SelisihBayar.DecimalValue <> 0 Then
            Dim QSelisih As String = ""
            Dim nilaiselisih As Decimal = SelisihBayar.DecimalValue
            Dim selisihD As Decimal = 0
            Dim selisihk As Decimal = 0
            ' The sign picks the side. -25 becomes kredit 25 with debit 0, and +25 becomes debit
            ' 25 with kredit 0.
            If nilaiselisih < 0 Then
                selisihk = nilaiselisih * -1
            ElseIf nilaiselisih > 0 Then
                selisihD = nilaiselisih
            End If

            '------BukuJurnal Selisih
            QSelisih = "Insert Into ak_bukujurnal set tanggal=@tanggal,noreferensi=@no_faktur,keterangan=@keterangan,
                                    debit=@selisihd,kredit=@selisihk, no_akun='7-10-002', no=@no,periode=@periode,cors=@cors;"
            Dim CmdLw3 As New MySql.Data.MySqlClient.MySqlCommand(QSelisih, DCon.MySqlKoneksi)
            CmdLw3.Parameters.AddWithValue("tanggal", Tanggal)
            CmdLw3.Parameters.AddWithValue("no_faktur", Norefbank)
            CmdLw3.Parameters.AddWithValue("keterangan", "Selisih Pelunasan Hutang")
            CmdLw3.Parameters.AddWithValue("selisihd", selisihD)
            CmdLw3.Parameters.AddWithValue("selisihk", selisihk)
            CmdLw3.Parameters.AddWithValue("no", nojurnal)
            CmdLw3.Parameters.AddWithValue("periode", Periode)
            CmdLw3.Parameters.AddWithValue("cors", idcustomer)
            CmdLw3.ExecuteNonQuery()
            CmdLw3.Dispose()
        End If

        ' Edited rows (CPerubahan above 0) have their journal line, faktur_jual totals and history
        ' row replaced. The else branch only updates bank fields, and its WHERE on idxhistory
        ' touches every row of the batch.
        For x As Integer = 0 To DGTagih.RowCount - 1
            noSuratjalan = DGTagih.Item("CNoSJ", x).Value
            If DGTagih.Item("CPerubahan", x).Value > 0 Then
                '----Jika Terjadi Perubahan penambahan nilai Pelunasan
                Dim lunas As Integer = 0
                If DGTagih.Item("CLunas", x).Value = True Then
                    lunas = 1
                End If
                JatuhTempoLama = DGTagih.Item("CJatuhTempo", x).Value
                TanggalFaktur = DGTagih.Item("CTanggal", x).Value
                TotalOrderLama = DGTagih.Item("CNilaiBeli", x).Value

                '--Hapus BukuJurnal Lama no_akun 2-10-001
                MySql.Data.MySqlClient.MySqlHelper.ExecuteNonQuery(DCon.MySqlKoneksi, "Delete From ak_bukujurnal where 
                noreferensi=@noref and no=@no and cors=@cors and no_akun='2-10-001'",
                                                                   New MySql.Data.MySqlClient.MySqlParameter("@noref", noSuratjalan),
                                                                   New MySql.Data.MySqlClient.MySqlParameter("@no", nojurnal),
                                                                   New MySql.Data.MySqlClient.MySqlParameter("@cors", idcustomer))
                '----Simpan BukuJurnal Faktur
                Dim Selisihmain As Decimal = 0
                ' Selisihmain keeps the absolute difference and selisihdummy keeps its sign.
                ' selisihdummy is also what is stored as the history row's selisih.
                Selisihmain = DGTagih.Item("CSelisih", x).Value
                Dim selisihdummy As Decimal = Selisihmain
                If Selisihmain < 0 Then
                    Selisihmain = Selisihmain * -1
                End If
                ' lunas is set again here from the checkbox. selisihpelunasan starts at 0 for paid
                ' rows and at CSelisih for unpaid ones, and the unpaid case is replaced with
                ' -CSelisih a few lines below.
                If DGTagih.Item("CLunas", x).Value = True Then
                    lunas = 1
                    selisihpelunasan = 0
                Else
                    lunas = 0
                    selisihpelunasan = DGTagih.Item("CSelisih", x).Value
                End If
                Dim perubahan2 As Decimal = DGTagih.Item("CPerubahan", x).Value
                Dim perubahan3 As Decimal = DGTagih.Item("CPerubahan", x).Value
                '----------Perhitungan Nilai Tagihan Dengan Perubahan
                If lunas = 1 Then
                    If selisihdummy < 0 Then
                        perubahan2 = perubahan2 + Selisihmain
                        selisihpelunasan = 0
                    Else
                        perubahan2 = perubahan2 - Selisihmain
                    End If
                Else
                    selisihpelunasan = DGTagih.Item("CSelisih", x).Value * -1
                End If
                '----End perhitungan Perubahan
                Keterangan = String.Format("Pelunasan Pembelian No SuratJalan {0}", noSuratjalan)
                ' Inserts the new '2-10-001' debit of perubahan2. It then swaps the old paid
                ' amount in faktur_jual.transfer for the raw new one: transfer 5000 with old 1000
                ' and new 1200 becomes 5200. lunas_beli is set from the checkbox.
                Dim querylawan As String = "Insert Into ak_bukujurnal set no=@no,tanggal=@tanggal,noreferensi=@no_faktur,keterangan=@keterangan,
                                    no_akun='2-10-001',debit=@jumlah,kredit=0,periode=@periode,cors=@cors;
                                    Update faktur_jual set transfer=(transfer+@bayarbaru)-@bayarlama,lunas_beli=@lunas where no_suratjalan=@no_faktur"
                Dim cmdlawan3 As New MySql.Data.MySqlClient.MySqlCommand(querylawan, DCon.MySqlKoneksi)
                cmdlawan3.Parameters.AddWithValue("tanggal", Tanggal)
                cmdlawan3.Parameters.AddWithValue("no_faktur", noSuratjalan)
                cmdlawan3.Parameters.AddWithValue("keterangan", Keterangan)
                cmdlawan3.Parameters.AddWithValue("jumlah", perubahan2)
                cmdlawan3.Parameters.AddWithValue("bayarlama", DGTagih.Item("CBayarTagihan", x).Value)
                cmdlawan3.Parameters.AddWithValue("bayarbaru", perubahan3)
                cmdlawan3.Parameters.AddWithValue("lunas", lunas)
                cmdlawan3.Parameters.AddWithValue("no", nojurnal)
                cmdlawan3.Parameters.AddWithValue("periode", Periode)
                cmdlawan3.Parameters.AddWithValue("cors", idcustomer)
                cmdlawan3.ExecuteNonQuery()
                cmdlawan3.Dispose()

                '------------------Hapus DetailBayar------------------------------------------------------------------------------------------------------->>
                Dim namatoko As String = DGTagih.Item("CIdCustomer", x).Value
                ' The existing history row for this faktur in this batch is deleted before
                ' SimpanHutang inserts its replacement, so the row is replaced rather than added
                ' to.
                MySql.Data.MySqlClient.MySqlHelper.ExecuteNonQuery(DCon.MySqlKoneksi, "delete from history_bayar where nofaktur=@nofaktur and idxhistory=@idx",
                                                                   New MySql.Data.MySqlClient.MySqlParameter("@nofaktur", noSuratjalan),
                                                                   New MySql.Data.MySqlClient.MySqlParameter("@idx", Norefbank))

                ' Stores perubahan2 as terimatagihan, the signed difference as selisih and
                ' selisihpelunasan as sisa. Dates are passed as yyyy-MM-dd strings.
                SimpanHutang(noSuratjalan, DTInput.Value.ToString("yyyy-MM-dd"), perubahan2, selisihdummy,
                             lunas, idcustomer, namatoko, nojurnal, NorefPelunasanTxt.Text, selisihpelunasan,
                             JatuhTempoLama.ToString("yyyy-MM-dd"), TanggalFaktur.ToString("yyyy-MM-dd"), TotalOrderLama)
            Else
                MySql.Data.MySqlClient.MySqlHelper.ExecuteNonQuery(DCon.MySqlKoneksi, "Update history_bayar SET akunbank=@akunbank,
                                            bank=@bank where idxhistory=@idx",
                                                                   New MySql.Data.MySqlClient.MySqlParameter("@akunbank", AKunBankTxt.Text),
                                                                   New MySql.Data.MySqlClient.MySqlParameter("@bank", ComboAkun.Text),
                                                                   New MySql.Data.MySqlClient.MySqlParameter("@idx", Norefbank))
            End If
        Next x
        MessageBox.Show("Edit Pelunasan Telah Tersimpan", "Tersimpan", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' Reloads from the database, which resets every CPerubahan to 0. The zeroed totals that
        ' follow are recomputed by the HitungTotal call in CmdSimpan_Click.
        Tampil()
        TotalBayar.DecimalValue = 0
        SelisihBayar.DecimalValue = 0
    End Sub
    ''' <summary>
    ''' Inserts one history_bayar row from the given values. The bank fields come straight from
    ''' AKunBankTxt and ComboAkun rather than from parameters, so they must hold the intended bank
    ''' when this is called.
    ''' </summary>
    Sub SimpanHutang(ByVal Nofaktur As String, ByVal Tanggalinput As String, ByVal TerimaTagihan As Decimal, ByVal selisih As Decimal,
                     ByVal lunas As Integer, ByVal Xidcustomer As String, ByVal Xnamatoko As String, ByVal nojurnal As Long,
                     ByVal norefbank As String, sisa As Decimal, jatuhtempo As String, tanggalfaktur As String,
                     totalorder As Decimal)
        Dim SQLtambah As String = "insert into history_bayar set idxhistory=@idx,nofaktur=@nofaktur,selisih=@selisih,
                            terimatagihan=@terimatagihan,lunas=@lunas,tanggalinput=@tanggalinput,
                            idcustomer=@idcustomer,namatoko=@namatoko,nojurnal=@nojurnal,
                            sisa=@sisa,jatuhtempo=@jatuhtempo,
                            tanggalfaktur=@tanggalfaktur,totalorder=@totalorder,akunbank=@akunbank,
                            bank=@bank"
        Dim CmdTambah As New MySql.Data.MySqlClient.MySqlCommand(SQLtambah, DCon.MySqlKoneksi)
        With CmdTambah.Parameters
            .AddWithValue("idx", norefbank)
            .AddWithValue("nofaktur", Nofaktur)
            .AddWithValue("selisih", selisih)
            .AddWithValue("terimatagihan", TerimaTagihan)
            .AddWithValue("lunas", lunas)
            .AddWithValue("idcustomer", Xidcustomer)
            .AddWithValue("namatoko", Xnamatoko)
            .AddWithValue("nojurnal", nojurnal)
            .AddWithValue("sisa", sisa)
            .AddWithValue("jatuhtempo", jatuhtempo)
            .AddWithValue("tanggalfaktur", tanggalfaktur)
            .AddWithValue("tanggalinput", Tanggalinput)
            .AddWithValue("totalorder", totalorder)
            .AddWithValue("akunbank", AKunBankTxt.Text)
            .AddWithValue("bank", ComboAkun.Text)
        End With
        CmdTambah.ExecuteNonQuery()
        CmdTambah.Dispose()
    End Sub

    ''' <summary>
    ''' Runs on every cell edit and reacts only to column index 6 and column index 8. For index 6
    ''' the base is CBayarTagihan minus CAdaSelisih, written as two branches that give the same
    ''' result. CSelisih becomes CPerubahan minus that base: CBayarTagihan 950, CAdaSelisih -50 and
    ''' CPerubahan 1020 give a base of 1000 and a CSelisih of 20. Any exception, such as one from a
    ''' value that will not convert to a number, is ignored and the totals stay as they were.
    ''' </summary>
    Private Sub DGTagih_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DGTagih.CellValueChanged
        Try
            If e.ColumnIndex = 6 Then
                Dim selisih As Decimal
                If DGTagih.Item("CAdaSelisih", e.RowIndex).Value >= 0 Then
                    selisih = DGTagih.Item("CBayarTagihan", e.RowIndex).Value - DGTagih.Item("CAdaSelisih", e.RowIndex).Value
                Else
                    selisih = DGTagih.Item("CBayarTagihan", e.RowIndex).Value + ((DGTagih.Item("CAdaSelisih", e.RowIndex).Value) * -1)
                End If
                DGTagih.Item("CSelisih", e.RowIndex).Value = DGTagih.Item("CPerubahan", e.RowIndex).Value - selisih
                HitungTotal()
            End If
            ' Column index 8 needs no per-row recalculation, only fresh totals.
            If e.ColumnIndex = 8 Then
                HitungTotal()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CmdSimpan_Click(sender As Object, e As EventArgs) Handles CmdSimpan.Click
        Simpan()
        ' Runs after Simpan's reload and overrides the zeros Simpan left in the total fields.
        HitungTotal()
    End Sub

    ''' <summary>
    ''' Passes the combo text, together with the form's connection, to CariAkun's ge and shows the
    ''' result in AKunBankTxt. Simpan writes that text as the journal account.
    ''' </summary>
    Private Sub ComboAkun_SelectedValueChanged(sender As Object, e As EventArgs) Handles ComboAkun.SelectedValueChanged
        Dim CariAkun1 As New CariAkun
        CariAkun1.MyCon = DCon.MySqlKoneksi
        AKunBankTxt.Text = CariAkun1.ge(ComboAkun.Text)
    End Sub

    ''' <summary>
    ''' Copies items 1, 3 and 4 of the chosen autocomplete row into the reference box, supplier
    ''' label and date. It does not reload the grid.
    ''' </summary>
    Private Sub AcHistory_AutoCompleteItemSelected(sender As Object, args As Syncfusion.Windows.Forms.Tools.AutoCompleteItemEventArgs) Handles AcHistory.AutoCompleteItemSelected
        NorefPelunasanTxt.Text = CType(args.ItemArray, Object())(1).ToString
        IdsupLbl.Text = CType(args.ItemArray, Object())(3).ToString
        DTInput.Value = CType(args.ItemArray, Object())(4)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' After the dialog closes, the grid is reloaded with whatever NorefPelunasanTxt holds at
        ' that point.
        NorefPelunasan.ShowDialog()
        Tampil()
    End Sub

    Private Sub HapusBtn_Click(sender As Object, e As EventArgs) Handles HapusBtn.Click
        If MessageBox.Show("Hapus Penerimaan Tagihan",
            "Konfirmasi", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            HapusBayarTagihan()
        End If
    End Sub
    ''' <summary>
    ''' Reverses the batch one grid row at a time. It takes CBayarTagihan plus (-CSelisih) back out
    ''' of faktur_jual.transfer and clears lunas_beli, reads the faktur's supplier and order data,
    ''' then deletes journal and history rows and adds a fresh unpaid history row. With
    ''' CBayarTagihan 950 and CSelisih 0, 950 is subtracted.
    ''' </summary>
    Private Sub HapusBayarTagihan()
        If DGTagih.RowCount = 0 Then
            Exit Sub
        End If
        Dim Periode As String = DCon.PeriodeAkun.Periode
        Dim noref As String
        Dim BayarTagihan As Decimal = 0
        Dim sel As Decimal = 0
        noref = NorefPelunasanTxt.Text
        ' The journal number from the first row is used for all rows, as in Simpan.
        Dim NoJurnalImport As String = DGTagih.Item("CNoJurnal", 0).Value
        Dim idcustomer As String = ""
        Dim namacustomer As String = ""

        Dim nosuratjalan As String = ""
        Dim totalorder As Decimal
        Dim jatuhtempo As Date
        Dim tanggal1 As Date
        Dim nofaktur As String = ""
        Dim Querytambah As MySql.Data.MySqlClient.MySqlCommand

        For x As Integer = 0 To DGTagih.Rows.Count - 1
            nosuratjalan = DGTagih.Item("CNoSJ", x).Value
            BayarTagihan = DGTagih.Item("CBayarTagihan", x).Value
            sel = DGTagih.Item("CSelisih", x).Value * -1

            Querytambah = New MySql.Data.MySqlClient.MySqlCommand("Update faktur_jual set transfer=transfer-@bayar,lunas_beli=0  
                         where no_suratjalan=@no_suratjalan", DCon.MySqlKoneksi)
            Querytambah.Parameters.AddWithValue("bayar", (BayarTagihan + sel))
            Querytambah.Parameters.AddWithValue("no_suratjalan", nosuratjalan)

            ' This update runs before the faktur lookup below. If no faktur_jual row matches,
            ' dtPembelian(0) throws after transfer has already been reduced.
            Querytambah.ExecuteNonQuery()

            Dim querycustomer2 As New MySql.Data.MySqlClient.MySqlCommand("Select idsupplier,supplier,no_order,tgl_jatuhtempo,tgl_order,total_beli  
            from faktur_jual where no_suratjalan=@no_suratjalan", DCon.MySqlKoneksi)
            querycustomer2.Parameters.AddWithValue("no_suratjalan", nosuratjalan)
            Dim daPembelian2 As New MySql.Data.MySqlClient.MySqlDataAdapter(querycustomer2)
            Dim dtPembelian As New DataTable
            daPembelian2.Fill(dtPembelian)
            daPembelian2.Dispose()
            ' Disposing a DataTable does not clear its rows, so the reads below still see the
            ' fetched data.
            dtPembelian.Dispose()
            idcustomer = dtPembelian(0).Item("idsupplier")
            namacustomer = dtPembelian(0).Item("supplier")
            nofaktur = dtPembelian(0).Item("no_order")
            totalorder = dtPembelian(0).Item("total_beli")
            jatuhtempo = dtPembelian(0).Item("tgl_jatuhtempo")
            tanggal1 = dtPembelian(0).Item("tgl_order")
            '-->Hapus Tabel History_Bayar
            Dim QueryHapusbayar As New MySql.Data.MySqlClient.MySqlCommand("Delete From ak_bukujurnal where no=@nojurnal and (LEFT(keterangan,33)='Pelunasan Pembelian No SuratJalan' or 
                                                    LEFT(keterangan,16)='Pelunasan Hutang' and noreferensi=@nosuratjalan);
                                                  delete from ak_bukujurnal where no=@nojurnal AND no_akun='7-10-002' and noreferensi=@noref;
                                                  DELETE from ak_bukujurnal where noreferensi=@noref and `no`=@nojurnal ; 
                                               Delete From history_bayar  where idxhistory=@noref and nojurnal=@nojurnal;
                                               insert into history_bayar set idcustomer=@idcustomer,namatoko=@namatoko,idxhistory='0',
                                               totalorder=@totalorder,jatuhtempo=@jatuhtempo,tanggalfaktur=@tanggalfaktur,selisih=0,terimatagihan=0,lunas=0,
                                               sisa=@totalorder,akunbank='',bank='',nofaktur=@nosuratjalan,nojurnal=0; ", DCon.MySqlKoneksi)
            QueryHapusbayar.Parameters.AddWithValue("idcustomer", idcustomer)
            QueryHapusbayar.Parameters.AddWithValue("namatoko", namacustomer)
            QueryHapusbayar.Parameters.AddWithValue("totalorder", totalorder)
            QueryHapusbayar.Parameters.AddWithValue("jatuhtempo", jatuhtempo)
            QueryHapusbayar.Parameters.AddWithValue("tanggalfaktur", tanggal1)
            QueryHapusbayar.Parameters.AddWithValue("nojurnal", NoJurnalImport)
            QueryHapusbayar.Parameters.AddWithValue("nosuratjalan", nosuratjalan)
            QueryHapusbayar.Parameters.AddWithValue("noref", noref)
            QueryHapusbayar.ExecuteNonQuery()
            QueryHapusbayar.Dispose()
        Next
        MessageBox.Show("Data Telah Dihapus", "Pelunasan Tagihan", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' Clearing the reference makes the reload find no rows, so the grid ends up empty and the
        ' no-history notice appears.
        NorefPelunasanTxt.Text = ""
        Tampil()

    End Sub

    Private Sub HistoryBayarFrm_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
    End Sub

    Private Sub ComboAkun_Click(sender As Object, e As EventArgs) Handles ComboAkun.Click
    End Sub

    Private Sub ComboAkun_GotFocus(sender As Object, e As EventArgs) Handles ComboAkun.GotFocus
        ' Reloads the account list from the database each time the combo gains focus.
        Load1()
    End Sub
End Class
