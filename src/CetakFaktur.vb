' Placeholder: its job comes with a later issue.
Public Class CetakFaktur
    Inherits Form

    Public Sub New()
        Text = "Cetak Faktur"
    End Sub
End Class
