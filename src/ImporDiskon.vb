Imports Syncfusion.XlsIO
Imports MySql.Data.MySqlClient

''' <summary>
''' Counterpart of CustomerFrm's Ekspor Diskon: reads a sheet of that layout back into
''' customer_diskon for the customer in idcustomerlbl.
''' </summary>
Public Class ImporDiskon
    Private Sub xlsBtn_Click(sender As Object, e As EventArgs) Handles xlsBtn.Click
        If idcustomerlbl.Text = "" OrElse idcustomerlbl.Text = "(Otomatis)" Then
            MessageBox.Show("Pilih Customer Terlebih Dahulu", "Pilih Customer", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        OpenFileDialog1.FileName = ""
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        TextBoxExt1.Text = OpenFileDialog1.FileName
        If MessageBox.Show(String.Format("Impor Diskon {0} Sekarang?", Customer.Text), "Konfirmasi", MessageBoxButtons.YesNo,
                           MessageBoxIcon.Exclamation) = DialogResult.Yes Then
            Try
                ImporData()
                MessageBox.Show("Data Sudah Selesai Impor", "Data Selesai", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Close()
            Catch ex As Exception
                MessageBox.Show("Impor Error " & ex.Message, "Impor Diskon", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    Private Sub ImporDiskon_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        MyBase.Dispose()
    End Sub

    ''' <summary>
    ''' Row 1 holds the headers; from row 2, up to the first empty code: A Kode Barang, B Nama
    ''' Barang (not stored), C Diskon, D SP000001, E SP000002, F Harga. Update first; a code not
    ''' yet in customer_diskon for this customer is inserted.
    ''' </summary>
    Private Sub ImporData()
        Using MKoneksi As New Mysql_class, excelEngine As New ExcelEngine
            Dim WSheet As IWorksheet = excelEngine.Excel.Workbooks.OpenReadOnly(TextBoxExt1.Text).Worksheets(0)
            Dim baris As Integer = 2
            While WSheet(String.Format("A{0}", baris)).Value <> ""
                Dim harga As String = WSheet(String.Format("F{0}", baris)).Value
                Dim myparam() As MySqlParameter = {New MySqlParameter("idcustomer", idcustomerlbl.Text),
                    New MySqlParameter("kodebrg", WSheet(String.Format("A{0}", baris)).Value),
                    New MySqlParameter("diskon", WSheet(String.Format("C{0}", baris)).Value),
                    New MySqlParameter("SP000001", WSheet(String.Format("D{0}", baris)).Value),
                    New MySqlParameter("SP000002", WSheet(String.Format("E{0}", baris)).Value),
                    New MySqlParameter("harga", If(harga = "", 0D, CDec(harga)))}
                If MySqlHelper.ExecuteNonQuery(MKoneksi.MySqlKoneksi, "update customer_diskon set diskon=@diskon,SP000001=@SP000001,
                        SP000002=@SP000002,harga=@harga where idcustomer=@idcustomer and kodebrg=@kodebrg", myparam) = 0 Then
                    MySqlHelper.ExecuteNonQuery(MKoneksi.MySqlKoneksi, "insert into customer_diskon set idcustomer=@idcustomer,kodebrg=@kodebrg,
                        diskon=@diskon,SP000001=@SP000001,SP000002=@SP000002,harga=@harga", myparam)
                End If
                baris += 1
            End While
        End Using
    End Sub
End Class
