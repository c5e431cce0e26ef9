' Placeholder: its job comes with a later issue.
Public Class CariItemFaktur
    Inherits Form

    Public Sub New()
        Text = "Cari Item"
    End Sub
End Class
