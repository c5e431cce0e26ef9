Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms

''' <summary>
''' Preview of one sales invoice: the faktur_jual header with its faktur_jual_dtl lines, where
''' no_faktur = FilterNoOrder, in DSOrder.OrderCustomer (no_order carries the invoice number, Qty1
''' the invoiced quantity and Qty2 the same in pieces), shown through Report\Faktur.rdlc.
''' </summary>
Public Class TampilOrder
    Public FilterNoOrder As String

    Private Sub TampilOrder_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim query As String = "select a.no_faktur 'no_order',a.tgl_order,a.namatoko,a.contact,a.alamat,a.telp,a.total_order,
                a.tgl_jatuhtempo,a.term,b.kodebrg,b.namabrg,
                trim(trailing '.' from trim(trailing '0' from b.qtyterima)) 'Qty1',
                trim(trailing '.' from trim(trailing '0' from b.qtyterima*b.isiperdos)) 'Qty2',
                b.harga,b.diskon_customer,b.subtotal,b.satuan
                from faktur_jual a inner join faktur_jual_dtl b on b.no_faktur=a.no_faktur
                where a.no_faktur=@no_faktur order by b.id"
        Dim ds As New DSOrder
        Using dcon As New Mysql_class
            Dim cmd As New MySqlCommand(query, dcon.MySqlKoneksi)
            cmd.Parameters.AddWithValue("@no_faktur", FilterNoOrder)
            Dim da As New MySqlDataAdapter(cmd)
            da.Fill(ds.Tables("OrderCustomer"))
        End Using
        With ReportViewer1
            .ProcessingMode = ProcessingMode.Local
            .LocalReport.ReportPath = Application.StartupPath & "\Report\Faktur.rdlc"
            .LocalReport.DataSources.Clear()
            ' "DataSet1" must match the dataset name inside Faktur.rdlc.
            .LocalReport.DataSources.Add(New ReportDataSource("DataSet1", ds.Tables("OrderCustomer")))
            .SetDisplayMode(DisplayMode.PrintLayout)
            .RefreshReport()
        End With
    End Sub
End Class
