' Lists imported orders, shows the detail lines of whichever order row the user enters, and lets
' the user pick or delete an order. Picking copies the current order row's first four columns into
' dataimpor and every detail grid row into dataimpordtls, then closes the form, so the caller
' reads those public fields afterwards.
Imports System.Windows
Public Class ImporDbForm
    Public dataimpor As New order_customer_impor
    Public dataimpordtls As New List(Of order_customer_dtl_impor)
    Private Sub SplitContainer1_Panel1_Paint(sender As Object, e As PaintEventArgs) Handles SplitContainer1.Panel1.Paint

    End Sub

    Private Sub ImporDbForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim objimpor As New imporOrder
        DataGridView1.DataSource = objimpor.getOrder
    End Sub

    Private Sub DataGridView1_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEnter
        Dim objimpor As New imporOrder
        Dim str As String
        ' Column 0 holds the order number, which is the key for loading that order's detail rows.
        str = DataGridView1.Item(0, e.RowIndex).Value
        DataGridView2.DataSource = objimpor.getDtls(str)
    End Sub

    Private Sub SfButton1_Click(sender As Object, e As EventArgs) Handles SfButton1.Click
        Dim row As Integer
        If DataGridView1.CurrentCell Is Nothing Then Exit Sub
        row = DataGridView1.CurrentCell.RowIndex
        Dim data As New order_customer_impor
        data.no_order = DataGridView1.Item(0, row).Value
        data.tgl_order = DataGridView1.Item(1, row).Value
        data.idsupplier = DataGridView1.Item(2, row).Value
        data.idcustomer = DataGridView1.Item(3, row).Value
        ' The upper bound is the last row index; an empty detail grid gives -1, so the loop is
        ' skipped.
        Dim in1 As Integer = DataGridView2.Rows.Count - 1
        For i As Integer = 0 To in1
            Dim data_dtl As New order_customer_dtl_impor
            data_dtl.kodebrg = DataGridView2.Item(1, i).Value
            data_dtl.qty_order = DataGridView2.Item(2, i).Value
            data_dtl.pricelist = DataGridView2.Item(3, i).Value
            dataimpordtls.Add(data_dtl)
        Next
        Me.dataimpor = data
        Me.Close()
    End Sub

    Private Sub SfButton2_Click(sender As Object, e As EventArgs) Handles SfButton2.Click
        Dim imporb As New imporOrder
        Dim row As Integer = DataGridView1.CurrentCell.RowIndex
        ' The order number in column 0 identifies the order to remove; the list is then reloaded.
        imporb.HapusOrderImpor(DataGridView1.Item(0, row).Value)
        DataGridView1.DataSource = imporb.getOrder
    End Sub
End Class
