' Placeholder: its job comes with a later issue.
Public Class NoAkun
    Inherits Form

    Public Sub New()
        Text = "No. Akun"
    End Sub
End Class
