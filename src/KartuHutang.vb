' Placeholder: its job comes with a later issue.
Public Class KartuHutang
    Inherits Form

    Public Sub New()
        Text = "Kartu Hutang"
    End Sub
End Class
