' Placeholder: its job comes with a later issue.
Public Class DataFakturFrm
    Inherits Form

    Public Sub New()
        Text = "Data Faktur"
    End Sub
End Class
