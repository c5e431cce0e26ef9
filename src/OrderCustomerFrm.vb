' Placeholder: its job comes with a later issue.
Public Class OrderCustomerFrm
    Inherits Form

    Public Sub New()
        Text = "Order Customer"
    End Sub
End Class
