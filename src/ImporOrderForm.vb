''' <summary>
''' Imports the customer orders of one Excel file (MDI: Impor Paramount / Impor Alexis) through
''' imporOrder.ImporMultiOrderNew, showing its progress and the order numbers it returns.
''' </summary>
Public Class ImporOrderForm
    ''' <summary>
    ''' Set by the caller before the form is shown; here it only names the window.
    ''' </summary>
    Public supplier As String

    Private Sub ImporOrderForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Impor " & supplier
    End Sub

    Private Sub xlsBtn_Click(sender As Object, e As EventArgs) Handles xlsBtn.Click
        OpenFileDialog1.Title = "Pilih File Excel"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            TextBoxExt1.Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Async Sub ImporBtn_Click(sender As Object, e As EventArgs) Handles ImporBtn.Click
        ' The path is read on the UI thread, before the work moves to another thread.
        Dim fileXls As String = TextBoxExt1.Text
        ' Both Progress objects are created on the UI thread, so their callbacks run there and may
        ' update the label and bar.
        Dim progress As New Progress(Of String)(Sub(pesan) StatusLbl.Text = pesan)
        Dim progressBar As New Progress(Of Integer)(Sub(nilai) ProgressBar1.Value = nilai)
        ImporBtn.Enabled = False
        HasilList.Items.Clear()
        ProgressBar1.Value = 0
        StatusLbl.Text = "Proses Impor..."
        Try
            Dim impor As New imporOrder
            ' The import runs on a pool thread; its second argument is left at its default.
            Dim hasil As List(Of String) = Await Task.Run(Function() impor.ImporMultiOrderNew(fileXls, , progress, progressBar))
            HasilList.Items.AddRange(hasil.ToArray())
            StatusLbl.Text = String.Format("{0} Order Diimpor", hasil.Count)
            MessageBox.Show(String.Format("{0} Order Sudah Selesai Impor", hasil.Count), "Data Selesai", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show("Impor Error " & ex.Message, "Impor Gagal", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' Reached after success or error, so the button is always enabled again.
        ImporBtn.Enabled = True
    End Sub
End Class
