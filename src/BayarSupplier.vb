''' <summary>
''' Records a payment to a supplier for its delivery notes under a PL number
''' (FakturPenjualanFrm.AutoTerimaPL): TerimaDariCustomer on the supplier side, in the shape
''' HistoryBayarFrm changes and deletes.
''' </summary>
Public Class BayarSupplier
    Public Sub New()
        InitializeComponent()
        Supplier = True
    End Sub
End Class
