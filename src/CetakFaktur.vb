''' <summary>Lists faktur_jual and shows the chosen invoice through TampilOrder.</summary>
Public Class CetakFaktur
    Private Sub CetakFaktur_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DGFaktur.DataSource = DataFakturFrm.DaftarFaktur(CariTxt.Text)
    End Sub

    Private Sub TampilBtn_Click(sender As Object, e As EventArgs) Handles TampilBtn.Click
        DGFaktur.DataSource = DataFakturFrm.DaftarFaktur(CariTxt.Text)
    End Sub

    Private Sub CetakBtn_Click(sender As Object, e As EventArgs) Handles CetakBtn.Click, DGFaktur.DoubleClick
        If DGFaktur.CurrentRow Is Nothing Then Exit Sub
        With New TampilOrder
            .Text = "Nota Faktur"
            .FilterNoOrder = DGFaktur.CurrentRow.Cells(0).Value
            .ShowDialog()
        End With
    End Sub
End Class
