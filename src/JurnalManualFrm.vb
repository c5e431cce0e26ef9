' Records one manual journal line. On load, the form clears its inputs and fills an account
' autocomplete from ak_akun. On save, it asks for confirmation and validates the inputs. It then
' reads the open period, gets a journal number from NoJurnal and inserts one row into
' ak_bukujurnal before clearing the inputs again. Every query runs on the connection exposed by
' the shared dcon instance.
Imports Syncfusion.Windows.Forms.Tools

Public Class JurnalManualFrm
    ''' <summary>
    ''' Shared by AutoAkun and SimpanJurnal; each command they build uses its MySqlKoneksi.
    ''' </summary>
    Dim dcon As New Mysql_class
    Private Sub TutupBtn_Click(sender As Object, e As EventArgs) Handles TutupBtn.Click
        Me.Close()
    End Sub
    Private Sub JurnalManualFrm_Load(sender As Object, e As EventArgs) Handles Me.Load
        Kosong()
        AutoAkun()
    End Sub
    ''' <summary>
    ''' Runs on load and after each save; zeroing both amounts means a save is rejected until a
    ''' debit or credit is entered again.
    ''' </summary>
    Private Sub Kosong()
        NoAkun.Text = ""
        AkunLabel.Text = ""
        Noreferensi.Text = ""
        keterangan.Text = ""
        Debit.DecimalValue = 0
        Kredit.DecimalValue = 0
    End Sub
    ''' <summary>
    ''' Column 0 (no_akun) is the matching column, so text typed into NoAkun is matched against
    ''' account numbers, while column 1 supplies the name shown on selection.
    ''' </summary>
    Private Sub AutoAkun()
        Dim dt As New DataTable
        Dim query As String = "Select no_akun,akun from ak_akun"
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand(query, dcon.MySqlKoneksi)
        Dim adapter As New MySql.Data.MySqlClient.MySqlDataAdapter(cmd)
        adapter.Fill(dt)
        ACAkun.DataSource = dt
        ACAkun.ShowColumnHeader = True
        ACAkun.RefreshColumns()
        ACAkun.Columns(0).MatchingColumn = True

        ACAkun.SetAutoComplete(NoAkun, CType(4, AutoCompleteModes))
        cmd.Dispose()
        adapter.Dispose()
    End Sub
    Private Sub SimpanJurnal()
        Dim cmd As MySql.Data.MySqlClient.MySqlCommand
        Dim Sqls As String
        Dim SqlPeriode As String
        Dim Periode As String
        Dim NoJur As Integer
        ' The period saved with the journal is taken from the ak_periode row flagged openclose=1.
        SqlPeriode = "select periode from ak_periode where openclose=1"
        cmd = New MySql.Data.MySqlClient.MySqlCommand(SqlPeriode, dcon.MySqlKoneksi)
        Periode = CStr(cmd.ExecuteScalar)
        NoJur = NoJurnal()
        ' A journal number of 0 is treated as failure, so no row is inserted in that case.
        If NoJur = 0 Then
            MessageBox.Show("Gagal Membuat Jurnal", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Sqls = "Insert Into ak_bukujurnal set no=@no,tanggal=@tanggal,noreferensi=@noreferensi,
                    keterangan=@keterangan,no_akun=@no_akun,debit=@debit,kredit=@kredit,periode=@periode"
            cmd = New MySql.Data.MySqlClient.MySqlCommand(Sqls)
            cmd.Connection = dcon.MySqlKoneksi
            With cmd
                .Parameters.AddWithValue("no", NoJur)
                ' The journal date comes from the DTAkhir picker.
                .Parameters.AddWithValue("tanggal", DTAkhir.Value)
                .Parameters.AddWithValue("noreferensi", Noreferensi.Text)
                .Parameters.AddWithValue("keterangan", keterangan.Text)
                .Parameters.AddWithValue("no_akun", NoAkun.Text)
                .Parameters.AddWithValue("debit", Debit.DecimalValue)
                .Parameters.AddWithValue("kredit", Kredit.DecimalValue)
                .Parameters.AddWithValue("periode", Periode)
                .ExecuteNonQuery()
            End With
            MessageBox.Show("Jurnal Sudah Tersimpan", "Konfimasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    Private Sub ACAkun_AutoCompleteItemSelected(sender As Object, args As AutoCompleteItemEventArgs) Handles ACAkun.AutoCompleteItemSelected
        ' ItemArray(1) is the akun column of the chosen row, so the label shows the account name
        ' for the selected number.
        AkunLabel.Text = args.ItemArray(1).ToString
    End Sub

    Private Sub SimpanBtn_Click(sender As Object, e As EventArgs) Handles SimpanBtn.Click
        Dim response As DialogResult
        response = MessageBox.Show("Simpan Jurnal", "Konfirmasi", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If response = DialogResult.Yes Then
            ' Confirmation is asked before validation. An account number, a description and at
            ' least one nonzero amount are required; debit 0 with credit 0 is rejected, while
            ' debit 0 with credit 500 is saved.
            If NoAkun.Text = "" Or keterangan.Text = "" Or (Debit.DecimalValue = 0 And Kredit.DecimalValue = 0) Then
                MessageBox.Show("Cek Input Jurnal", "Cek Input", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            Else
                SimpanJurnal()
                Kosong()
            End If
        End If
    End Sub

    Private Sub JurnalManualFrm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Disposes the form once closed, so a new instance is needed to show it again.
        Me.Dispose()
    End Sub
End Class
