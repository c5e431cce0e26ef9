' Stand-in for Syncfusion.Licensing (SyncfusionLicenseProvider) from the Syncfusion.Licensing package.
' The licence check stays in force: no key is accepted or registered, and nothing stops the program.
Namespace Syncfusion.Licensing
    Public NotInheritable Class SyncfusionLicenseProvider
        Private Sub New()
        End Sub

        ''' <summary>Refuses every key: nothing is registered. Returns False.</summary>
        Public Shared Function RegisterLicense(licenseKey As String) As Boolean
            Return False
        End Function
    End Class
End Namespace
