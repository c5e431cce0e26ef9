' Placeholder: its job comes with a later issue.
Public Class TerimaDariCustomer
    Inherits Form

    Public Sub New()
        Text = "Terima Pembayaran"
    End Sub
End Class
