' Placeholder: its job comes with a later issue.
Public Class CariItemEditFaktur
    Inherits Form

    Public Sub New()
        Text = "Cari Item"
    End Sub
End Class
