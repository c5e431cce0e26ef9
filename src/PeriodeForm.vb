' Placeholder: its job comes with a later issue.
Public Class PeriodeForm
    Inherits Form

    Public Sub New()
        Text = "Periode Akuntansi"
    End Sub
End Class
