' Placeholder: its job comes with a later issue.
Public Class TampilOrder
    Inherits Form
    Public FilterNoOrder As String
    Public Sub New()
        Text = "Nota Faktur"
    End Sub
End Class
