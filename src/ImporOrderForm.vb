' Placeholder: its job comes with a later issue.
Public Class ImporOrderForm
    Inherits Form
    Public supplier As String
    Public Sub New()
        Text = "Impor Order"
    End Sub
End Class
