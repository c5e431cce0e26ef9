''' <summary>
''' CariItemFaktur for EditFaktur: lists the lines of the order whose number EditFaktur passes in
''' Text, and adds the selected ones to EditFaktur.DGOrder as new lines: nothing received on this
''' invoice yet, dno_order = that order.
''' </summary>
Public Class CariItemEditFaktur
    Inherits CariItemFaktur

    Public Sub New()
        Name = "CariItemEditFaktur"
    End Sub

    Protected Overrides Function NoOrderDicari() As String
        Return Me.Text
    End Function

    Protected Overrides Sub TambahTerpilih(r As DataGridViewRow)
        TambahItem(EditFaktur.DGOrder, r, 0)
    End Sub
End Class
