''' <summary>DataFakturFrm's list of faktur_jual that shows the chosen invoice through TampilOrder.</summary>
Public Class CetakFaktur
    Inherits DataFakturFrm

    Public Sub New()
        Name = "CetakFaktur"
        Text = "Cetak Faktur"
        BukaBtn.Text = "Cetak"
    End Sub

    Protected Overrides Sub BukaFaktur(NoFaktur As String)
        With New TampilOrder
            .Text = "Nota Faktur"
            .FilterNoOrder = NoFaktur
            .ShowDialog()
        End With
    End Sub
End Class
