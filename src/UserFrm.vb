' Placeholder: its job comes with a later issue.
Public Class UserFrm
    Inherits Form

    Public Sub New()
        Text = "User"
    End Sub
End Class
