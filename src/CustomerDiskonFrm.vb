' Shows and edits per-item discounts for one customer. The customer picker is filled from the
' customer table, and choosing a customer copies its details into the text boxes and calls
' tampilDiskon. tampilDiskon loads that customer's discount rows into the grid and remembers the
' customer id in idCustomerTampil. Each grid cell change then writes the row's discount back to
' customer_diskon under that remembered id.
Imports Syncfusion.Windows.Forms
Public Class CustomerDiskonFrm
    Dim Dcustomer As New CustomerClass
    ''' <summary>
    ''' Empty until tampilDiskon first runs; the grid update uses it, so edits always go to the
    ''' customer shown last.
    ''' </summary>
    Dim idCustomerTampil As String = ""
    Private Sub AcCustomer_AutoCompleteItemSelected(sender As Object, args As Tools.AutoCompleteItemEventArgs) Handles AcCustomer.AutoCompleteItemSelected
        ' ItemArray follows the column order of the Load query: 0 idcustomer, 1 namatoko, 2
        ' contact, 3 telp.
        NamaToko.Text = args.ItemArray(1).ToString
        Contact.Text = args.ItemArray(2).ToString
        Telp.Text = args.ItemArray(3).ToString
        tampilDiskon(args.ItemArray(0).ToString)
    End Sub
    Private Sub CustomerDiskonFrm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Dcustomer.Dispose()
        MyBase.Dispose()
    End Sub
    Private Sub CustomerDiskonFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The column order here fixes the ItemArray indexes read in
        ' AcCustomer_AutoCompleteItemSelected.
        AcCustomer.DataSource = Dcustomer.CustomDt("select idcustomer,namatoko,contact,telp from customer", Dcustomer.MySqlKoneksi)
        AcCustomer.RefreshColumns()
        ' Matching on idcustomer means the code box holds the customer id, which tampilDiskon
        ' relies on.
        AcCustomer.Columns(0).MatchingColumn = True
        AcCustomer.SetAutoComplete(KodeCustomer, Tools.AutoCompleteModes.AutoSuggest)
        ' A code already in the box at load shows its discounts without waiting for a selection.
        If KodeCustomer.Text <> "" Then
            tampilDiskon(KodeCustomer.Text)
        End If
    End Sub
    Private Sub DataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit

    End Sub
    Private Sub DataGridView1_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        ' Indexes 0 and 2 are Kode Barang and Diskon from tampilDiskon's SELECT order.
        Dim kodebrg As String = Convert.ToString(DataGridView1(0, e.RowIndex).Value)
        Dim diskon As String = Convert.ToString(DataGridView1(2, e.RowIndex).Value)
        ' This only updates existing customer_diskon rows matching item and customer; no row is
        ' inserted.
        MySql.Data.MySqlClient.MySqlHelper.ExecuteNonQuery(Dcustomer.MySqlKoneksi,
                                                            "Update customer_diskon SET diskon=@diskon where kodebrg=@kodebrg and idcustomer=@idcustomer",
                                                            New MySql.Data.MySqlClient.MySqlParameter("@diskon", diskon),
                                                            New MySql.Data.MySqlClient.MySqlParameter("@kodebrg", kodebrg),
                                                            New MySql.Data.MySqlClient.MySqlParameter("@idcustomer", idCustomerTampil))
        MsgBox("ok" + kodebrg + diskon)
    End Sub
    Private Sub tampilDiskon(KodeCus As String)
        idCustomerTampil = KodeCus
        Dim str As String = "SELECT
          customer_diskon.kodebrg as `Kode Barang`,
          masterbrg.namabrg as `Nama Barang`,
          customer_diskon.diskon as `Diskon`  
          FROM customer_diskon
          INNER JOIN customer
            ON customer_diskon.idcustomer = customer.idcustomer
          INNER JOIN masterbrg
            ON masterbrg.kodebrg = customer_diskon.kodebrg 
          where customer_diskon.idcustomer=@idcustomer"
        Dim cmd As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand(str, Dcustomer.MySqlKoneksi)
        cmd.Parameters.AddWithValue("@idcustomer", KodeCus)
        Dim da As MySql.Data.MySqlClient.MySqlDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(cmd)
        Dim dt As DataTable = New DataTable()
        da.Fill(dt)
        Me.DataGridView1.DataSource = dt
        With DataGridView1
            ' For a 500 px grid the widths are 100, 225 and 100.
            .Columns(0).Width = CInt(.Width * 0.2)
            .Columns(1).Width = CInt(.Width * 0.45)
            .Columns(2).Width = CInt(.Width * 0.2)
            ' Leaving only Diskon editable means cell edits change nothing but the discount.
            .Columns(0).ReadOnly = True
            .Columns(1).ReadOnly = True
        End With
    End Sub
End Class
