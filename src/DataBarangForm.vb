' Placeholder: its job comes with a later issue.
Public Class DataBarangForm
    Inherits Form

    Public Sub New()
        Text = "Data Barang"
    End Sub
End Class
