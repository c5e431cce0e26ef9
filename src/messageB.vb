''' <summary>
''' Disposes itself when Timer1 first ticks, so it lasts one timer interval.
''' </summary>
Public Class messageB

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        MyBase.Dispose()
    End Sub
End Class
