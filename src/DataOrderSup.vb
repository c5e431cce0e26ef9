' Placeholder: its job comes with a later issue.
Public Class DataOrderSup
    Inherits Form

    Public Sub New()
        Text = "Order Supplier"
    End Sub
End Class
