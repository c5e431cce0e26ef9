' Placeholder: its job comes with a later issue.
Public Class OrderFormCus
    Inherits Form

    Public Sub New()
        Text = "Order Baru"
    End Sub
End Class
