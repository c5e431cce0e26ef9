' Placeholder: its job comes with a later issue.
Public Class HistoryTerimaFrm
    Inherits Form
    Friend WithEvents NorefPembayaranTxt As New TextBox
    Public Sub New()
        Text = "History Terima Pembayaran"
    End Sub
End Class
