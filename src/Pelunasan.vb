Imports MySql.Data.MySqlClient

''' <summary>
''' Writes and removes one payment: its history rows and its journal lines, all under one journal
''' number. Customer side (TerimaDariCustomer, HistoryTerimaFrm): history_terima per invoice, bank
''' debit against 1-30-001. Supplier side (BayarSupplier): history_bayar per delivery note,
''' 2-10-001 against bank, and faktur_jual.transfer/lunas_beli, in the shape HistoryBayarFrm
''' changes and deletes. The difference of the rows settled (lunas) goes to 7-10-002.
''' </summary>
Public Class Pelunasan
    Public Con As MySqlConnection
    Public Supplier As Boolean
    Public Noref, IdCustomer, NamaToko, AkunBank, Bank As String
    Public NoJurnal, Periode As Integer
    Public Tanggal As Date

    Private ReadOnly Property Tabel As String
        Get
            Return If(Supplier, "history_bayar", "history_terima")
        End Get
    End Property

    ''' <summary>
    ''' One invoice (delivery note) with sisa open before this payment and bayar paid now; its open
    ''' row (idxhistory '0') gives way to the payment row. selisih = bayar - sisa. A row settled
    ''' (lunas) clears all of sisa and returns that difference; any other clears bayar and keeps
    ''' sisa - bayar open. So a settled 1000 paid with 950 stores terimatagihan 1000, selisih -50.
    ''' </summary>
    Public Function Baris(nofaktur As String, tanggalfaktur As Date, jatuhtempo As Date, totalorder As Decimal,
                          sisa As Decimal, bayar As Decimal, lunas As Boolean) As Decimal
        Dim terima As Decimal = If(lunas, sisa, bayar)
        Dim cmd As New MySqlCommand("delete from " & Tabel & " where nofaktur=@nofaktur and idxhistory='0';
            insert into " & Tabel & " set idxhistory=@idx,nofaktur=@nofaktur,tanggalinput=@tanggal,terimatagihan=@terima,
            selisih=@selisih,lunas=@lunas,idcustomer=@idcustomer,namatoko=@namatoko,nojurnal=@no,sisa=@sisa,
            jatuhtempo=@jatuhtempo,tanggalfaktur=@tanggalfaktur,totalorder=@totalorder,akunbank=@akunbank,bank=@bank" &
            If(Supplier, ";update faktur_jual set transfer=transfer+@bayar,lunas_beli=@lunas where no_suratjalan=@nofaktur", ""), Con)
        With cmd.Parameters
            .AddWithValue("idx", Noref)
            .AddWithValue("nofaktur", nofaktur)
            .AddWithValue("tanggal", Tanggal.ToString("yyyy-MM-dd"))
            .AddWithValue("terima", terima)
            .AddWithValue("selisih", bayar - sisa)
            .AddWithValue("lunas", If(lunas, 1, 0))
            .AddWithValue("idcustomer", IdCustomer)
            .AddWithValue("namatoko", NamaToko)
            .AddWithValue("no", NoJurnal)
            .AddWithValue("sisa", sisa - terima)
            .AddWithValue("jatuhtempo", jatuhtempo.ToString("yyyy-MM-dd"))
            .AddWithValue("tanggalfaktur", tanggalfaktur.ToString("yyyy-MM-dd"))
            .AddWithValue("totalorder", totalorder)
            .AddWithValue("akunbank", AkunBank)
            .AddWithValue("bank", Bank)
            .AddWithValue("bayar", bayar)
        End With
        cmd.ExecuteNonQuery()
        cmd.Dispose()
        Jurnal(nofaktur, If(Supplier, "Pelunasan Pembelian No SuratJalan ", "Pelunasan Penjualan No Faktur ") & nofaktur,
               If(Supplier, "2-10-001", "1-30-001"), terima, 0)
        Return If(lunas, bayar - sisa, 0)
    End Function

    ''' <summary>The bank line of the whole payment and, when there is one, the difference line.</summary>
    Public Sub BankDanSelisih(jumlah As Decimal, selisih As Decimal)
        Jurnal(Noref, If(Supplier, "Pelunasan Hutang ", "Pelunasan Piutang ") & NamaToko, AkunBank, 0, jumlah)
        If selisih <> 0 Then
            Jurnal(Noref, If(Supplier, "Selisih Pelunasan Hutang", "Selisih Pelunasan Piutang"), "7-10-002",
                   Math.Max(selisih, 0), Math.Max(-selisih, 0))
        End If
    End Sub

    ''' <summary>
    ''' Lines are given as the supplier side books them (payables debit, bank credit, a payment
    ''' above the debt debit 7-10-002); the customer side books the mirror image.
    ''' </summary>
    Private Sub Jurnal(noreferensi As String, keterangan As String, akun As String, debit As Decimal, kredit As Decimal)
        Dim cmd As New MySqlCommand("insert into ak_bukujurnal set no=@no,tanggal=@tanggal,noreferensi=@noreferensi,
            keterangan=@keterangan,no_akun=@no_akun,debit=@debit,kredit=@kredit,periode=@periode,cors=@cors", Con)
        With cmd.Parameters
            .AddWithValue("no", NoJurnal)
            .AddWithValue("tanggal", Tanggal)
            .AddWithValue("noreferensi", noreferensi)
            .AddWithValue("keterangan", keterangan)
            .AddWithValue("no_akun", akun)
            .AddWithValue("debit", If(Supplier, debit, kredit))
            .AddWithValue("kredit", If(Supplier, kredit, debit))
            .AddWithValue("periode", Periode)
            .AddWithValue("cors", IdCustomer)
        End With
        cmd.ExecuteNonQuery()
        cmd.Dispose()
    End Sub

    ''' <summary>
    ''' Removes a customer payment (HistoryTerimaFrm): its journal lines and history rows; each
    ''' invoice gets its open row back with its whole amount, as HistoryBayarFrm does for a supplier.
    ''' </summary>
    Public Sub Hapus()
        MySqlHelper.ExecuteNonQuery(Con, "delete from ak_bukujurnal where no=@no;
            insert into " & Tabel & " (idxhistory,nofaktur,idcustomer,namatoko,jatuhtempo,tanggalfaktur,totalorder,sisa)
            select '0',nofaktur,idcustomer,namatoko,jatuhtempo,tanggalfaktur,totalorder,totalorder from " & Tabel & " where idxhistory=@idx;
            delete from " & Tabel & " where idxhistory=@idx",
            New MySqlParameter("no", NoJurnal), New MySqlParameter("idx", Noref))
    End Sub

    ''' <summary>A grid cell as an amount; empty or not a number counts 0.</summary>
    Public Shared Function Nilai(v As Object) As Decimal
        Return If(IsNumeric(v), CDec(v), 0D)
    End Function
End Class
