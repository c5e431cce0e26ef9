<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BayarSupplier
    Inherits TerimaDariCustomer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'AutoLabel1
        '
        Me.AutoLabel1.Text = "Supplier"
        '
        'CNoFaktur
        '
        Me.CNoFaktur.HeaderText = "No. Surat Jalan"
        '
        'CNilai
        '
        Me.CNilai.HeaderText = "Nilai Pembelian"
        '
        'BayarSupplier
        '
        Me.Name = "BayarSupplier"
        Me.Text = "Pelunasan Supplier"
        Me.ResumeLayout(False)

    End Sub
End Class
