''' <summary>
''' Lists the order_customer_dtl lines of the order whose number EditFaktur passes in Text, all of
''' them selected, and adds the selected ones to EditFaktur.DGOrder as new lines: nothing received
''' on this invoice yet, dno_order = that order.
''' </summary>
Public Class CariItemEditFaktur
    Private Sub CariItemEditFaktur_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DGItem.DataSource = CariItemFaktur.ItemOrder(Me.Text)
    End Sub

    Private Sub CariItemEditFaktur_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        DGItem.SelectAll()
    End Sub

    Private Sub CariItemEditFaktur_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub PilihBtn_Click(sender As Object, e As EventArgs) Handles PilihBtn.Click
        For Each r As DataGridViewRow In DGItem.Rows
            If r.Selected Then CariItemFaktur.TambahItem(EditFaktur.DGOrder, r, 0)
        Next
        Me.Close()
    End Sub
End Class
