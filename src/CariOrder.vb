' Lets the user pick a customer order in ORDER SUPPLIER status and copies its details onto
' FakturPenjualanFrm. On load, the customer list feeds an autocomplete attached to CariCustomer.
' Choosing a customer, or pressing TampilBtn, runs Tampil, which fills DgOrder with that
' customer's orders. Double-clicking a row or pressing Enter runs HasilCari. HasilCari reads the
' full order row, the supplier's term and the linked supplier order number, writes them onto
' FakturPenjualanFrm and closes this form. Each query opens its own Mysql_class inside a Using
' block.
Imports MySql.Data.MySqlClient
Imports Syncfusion.Windows.Forms.Tools

Public Class CariOrder
    Private Sub AcCustomer_AutoCompleteItemSelected(ByVal sender As Object, ByVal args As AutoCompleteItemEventArgs) _
        Handles AcCustomer.AutoCompleteItemSelected
        ' ItemArray follows the column order of the load query, so index 0 is idcustomer and index
        ' 1 is namatoko.
        NamaToko.Text = args.ItemArray.GetValue(1).ToString
        ' The id is passed without wildcards, so the Like in Tampil acts as an exact match here.
        Tampil(args.ItemArray.GetValue(0).ToString)
        DgOrder.Focus()
    End Sub

    Private Sub CariOrder_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Using DBX As New Mysql_class

            Dim vSql As String = "Select idcustomer,namatoko From Customer order by namatoko"
            Dim cmd1 = New MySqlCommand(vSql, DBX.MySqlKoneksi)
            Dim da1 = New MySqlDataAdapter(cmd1)
            Dim dt1 = New DataTable
            da1.Fill(dt1)
            AcCustomer.DataSource = dt1
            AcCustomer.ShowColumnHeader = True
            AcCustomer.RefreshColumns()
            ' Column 0, idcustomer, is set as the matching column for the typed text.
            AcCustomer.Columns(0).MatchingColumn = True
            Me.AcCustomer.SetAutoComplete(CariCustomer, AutoCompleteModes.SuggestAppend)
        End Using
    End Sub

    Private Sub Tampil(Xcari As String)
        Using DBX As New Mysql_class
            Dim vSql As String = "SELECT a.no_order 'No Order',a.tgl_order 'Tgl Order',a.tgl_jatuhtempo 'Jatuh Tempo' ,
            a.namatoko 'Nama Toko',a.total_order 'Total',a.status_order 'Status Order' 
            FROM order_customer a Where idcustomer Like @cari 
                        and status_order='ORDER SUPPLIER'"

            Dim cmd0 = New MySqlCommand(vSql, DBX.MySqlKoneksi)
            ' The caller supplies any wildcards; TampilBtn wraps the text in them for a partial
            ' match on the customer id, so "1" also matches "10" and "21", and empty text lists
            ' every customer's orders in ORDER SUPPLIER status.
            cmd0.Parameters.AddWithValue("@cari", Xcari)
            Dim da0 = New MySqlDataAdapter(cmd0)
            Dim dtx = New DataTable
            da0.Fill(dtx)
            DgOrder.DataSource = dtx
            With DgOrder
                ' Widths are fractions of the grid width and add up to 0.84, so on a 1000-pixel
                ' grid No Order gets 160 pixels. The sixth column, Status Order, keeps its default
                ' width.
                .Columns(0).Width = .Width * 0.16
                .Columns(1).Width = .Width * 0.11
                .Columns(2).Width = .Width * 0.11
                .Columns(3).Width = .Width * 0.3
                .Columns(4).Width = .Width * 0.16
            End With
        End Using
    End Sub

    Private Sub TampilBtn_Click(sender As Object, e As EventArgs) Handles TampilBtn.Click
        Tampil("%" & CariCustomer.Text & "%")
    End Sub

    Private Sub HasilCari()
        ' An empty grid has no current cell, so nothing is queried.
        If DgOrder.CurrentCell Is Nothing Then Exit Sub
        Using DBx As New Mysql_class
            ' Column 0 holds No Order from Tampil's select.
            Dim xOrderCus As String = DgOrder.Item(0, DgOrder.CurrentCell.RowIndex).Value

            Dim vSql As String = "SELECT * 
            FROM order_customer a Where no_order=@noorder"

            Dim cmd0 = New MySqlCommand(vSql, DBx.MySqlKoneksi)
            cmd0.Parameters.AddWithValue("@noorder", xOrderCus)
            Dim da0 = New MySqlDataAdapter(cmd0)
            Dim dtx = New DataTable
            da0.Fill(dtx)
            With FakturPenjualanFrm
                ' Only the first row is read, since no_order is expected to identify one order.
                .NoOrder.Text = dtx(0)("no_order")
                .IdSupLbl.Text = dtx(0)("idsupplier")
                .SupplCombo.Text = dtx(0)("supplier")
                ' The term is looked up with the id written to IdSupLbl on the line above, so that
                ' assignment must come first.
                .termSup.Text = MySqlHelper.ExecuteScalar(DBx.MySqlKoneksi, "Select jatuhtempo from supplier where idsupplier=@idsup", New MySqlParameter("@idsup", .IdSupLbl.Text))
                .idcustomer.Text = dtx(0)("idcustomer")
                .namaToko.Text = dtx(0)("namatoko")
                .Contact.Text = dtx(0)("contact")
                .Alamat.Text = dtx(0)("alamat")
                .Telp.Text = dtx(0)("telp")
                .JatuhTempo.IntegerValue = dtx(0)("term")
                ' OrderSup opens a second connection while this one is still open.
                .OrderSup.Text = OrderSup(dtx(0)("no_order"))
            End With
            ' The form closes inside the Using block, and the connection is disposed once the
            ' block ends.
            Me.Close()
        End Using
    End Sub

    Private Function OrderSup(xOrderCus As String) As String
        Using DBX As New Mysql_class
            Dim vSql As String = "select a.no_ordersup from order_sup a where a.no_order=@noorder"
            ' ExecuteScalar returns the first column of the first row, so only one no_ordersup
            ' comes back even if several match. It returns Nothing when none exist.
            Return MySqlHelper.ExecuteScalar(DBX.MySqlKoneksi, vSql, New MySqlParameter("@noorder", xOrderCus))
        End Using
    End Function

    Private Sub CariOrder_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

    End Sub

    Private Sub DgOrder_DoubleClick(sender As Object, e As EventArgs) Handles DgOrder.DoubleClick
        HasilCari()
    End Sub

    Private Sub DgOrder_KeyDown(sender As Object, e As KeyEventArgs) Handles DgOrder.KeyDown
        ' Enter triggers the same selection as a double-click.
        If e.KeyCode = Keys.Enter Then
            HasilCari()
        End If
    End Sub

    Private Sub DgOrder_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DgOrder.CellFormatting
        ' The style is set on the whole column, so once any cell in a column passes the test,
        ' every cell in that column is formatted that way.
        If IsNumeric(e.Value) Then
            DgOrder.Columns(e.ColumnIndex).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            DgOrder.Columns(e.ColumnIndex).DefaultCellStyle.Format = "N2"
        End If
        If IsDate(e.Value) Then
            ' Day and month are zero-padded, so the fifth of March shows as 05-03 followed by the
            ' four-digit year.
            DgOrder.Columns(e.ColumnIndex).DefaultCellStyle.Format = "dd-MM-yyyy"
        End If
    End Sub

    Private Sub DgOrder_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgOrder.CellContentClick

    End Sub
End Class
