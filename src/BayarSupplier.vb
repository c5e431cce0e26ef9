' Placeholder: its job comes with a later issue.
Public Class BayarSupplier
    Inherits Form

    Public Sub New()
        Text = "Pelunasan Supplier"
    End Sub
End Class
