' Placeholder: its job comes with a later issue.
Public Class ImporDiskon
    Inherits Form
    Friend WithEvents idcustomerlbl As New Label
    Friend WithEvents Customer As New TextBox
    Public Sub New()
        Text = "Impor Diskon"
    End Sub
End Class
