' Loads a product's customer discount rows into a grid, writes every shown row back to
' customer_diskon, and lets the user save, discard or reset them. On load, a count of stored
' discounts for the product picks one of two queries. Empty discount cells are then filled from
' each customer's highest values across all products. The grid is upserted row by row, once on
' load and again on save. The reset button deletes the product's rows and reruns the load, so the
' grid is rebuilt from all customers.
Imports Dapper
Imports MySql.Data.MySqlClient
Public Class FormInsertDiskonCustomer
    Public Property KodeBrg As String
    Dim mysqlCon As New Mysql_class

    Private Sub FormInsertDiskonCustomer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Diskon Customer Barang " & KodeBrg
        Dim query As String
        Dim selectCountQuery As String = "select count(idcustomer) from customer_diskon where kodebrg=@kodebrg AND customer_diskon.diskon!=''"
        Dim JumlahCustomerInput As Integer

        ' Open connection
        Using connection As New MySqlConnection(mysqlCon.connection_string)
            ' The count decides which query fills the grid. Rows whose diskon is NULL are not
            ' counted, because NULL != '' is not true in SQL. Rows holding an empty string are not
            ' counted either.
            JumlahCustomerInput = connection.ExecuteScalar(Of Integer)(selectCountQuery, New With {.kodebrg = KodeBrg})

            Dim dt As New DataTable

            ' Menyiapkan query berdasarkan hasil JumlahCustomerInput
            If JumlahCustomerInput = 0 Then
                ' Picture All Customer
                query = "SELECT 
    customer.idcustomer,
    customer.namatoko,
    (SELECT MAX(cd.diskon) FROM customer_diskon cd WHERE cd.idcustomer = customer.idcustomer) AS diskon,
    (SELECT MAX(cd.SP000001) FROM customer_diskon cd WHERE cd.idcustomer = customer.idcustomer) AS SP000001,
    (SELECT MAX(cd.SP000002) FROM customer_diskon cd WHERE cd.idcustomer = customer.idcustomer) AS SP000002,
    IFNULL((SELECT MAX(cd.harga) FROM customer_diskon cd WHERE cd.idcustomer = customer.idcustomer AND cd.kodebrg = @kodebrg), 0) AS harga
FROM customer
ORDER BY customer.idcustomer;"

                ' With nothing stored for this product, every customer is listed. Diskon, SP000001
                ' and SP000002 are the customer's maxima over all products, while harga comes only
                ' from this product. It falls back to 0 through IFNULL.
                dt.Load(connection.ExecuteReader(query, New With {.kodebrg = KodeBrg}))
            Else
                ' Picture customer input
                query = "SELECT customer_diskon.idcustomer, customer.namatoko, customer_diskon.diskon,customer_diskon.SP000001,
                        customer_diskon.SP000002, customer_diskon.harga  
                                FROM customer_diskon 
                                INNER JOIN customer 
                               ON customer_diskon.idcustomer = customer.idcustomer
                               WHERE customer_diskon.kodebrg = @kodebrg  
                               ORDER BY customer.idcustomer"
                ' With stored rows, only customers that have a row for this product appear,
                ' because of the inner join. Their own values for this product are shown as
                ' stored.
                dt.Load(connection.ExecuteReader(query, New With {.kodebrg = KodeBrg}))

            End If
            ' Isi DataGridView terlebih dahulu
            DataGridView1.DataSource = dt
            Dim dt2 As New DataTable()

            ' Holds one row per customer with the highest value of each column across every
            ' product. It serves as the fallback source for empty cells.
            dt2.Load(connection.ExecuteReader("SELECT idcustomer, MAX(diskon) AS diskon, MAX(SP000001) AS SP000001, MAX(SP000002) AS SP000002 FROM customer_diskon GROUP BY idcustomer"))

            ' Gabungkan dt dan dt2 menggunakan idcustomer
            For Each row1 As DataRow In dt.Rows
                Dim idcustomer = row1("idcustomer")
                ' Select takes a filter expression, so single quotes in the id are doubled to keep
                ' the string literal intact.
                Dim matchingRows = dt2.Select("idcustomer = '" & idcustomer.ToString().Replace("'", "''") & "'")

                If matchingRows.Length > 0 Then
                    ' The grouping in dt2 allows at most one match per idcustomer.
                    Dim row2 = matchingRows(0)
                    ' Periksa dan isi nilai null atau kosong pada diskon, SP000001, SP000002
                    If row1.IsNull("diskon") OrElse String.IsNullOrEmpty(row1("diskon")?.ToString()) Then
                        ' Example: a customer's row for this product has an empty diskon and their
                        ' grouped maximum is 5, so the cell becomes 5. If the maximum is NULL, the
                        ' empty string is replaced by DBNull instead.
                        row1("diskon") = If(row2.IsNull("diskon"), DBNull.Value, row2("diskon"))
                    End If
                    If row1.IsNull("SP000001") OrElse String.IsNullOrEmpty(row1("SP000001")?.ToString()) Then
                        row1("SP000001") = If(row2.IsNull("SP000001"), DBNull.Value, row2("SP000001"))
                    End If
                    If row1.IsNull("SP000002") OrElse String.IsNullOrEmpty(row1("SP000002")?.ToString()) Then
                        row1("SP000002") = If(row2.IsNull("SP000002"), DBNull.Value, row2("SP000002"))
                    End If

                End If


            Next
        End Using
        ' Format kolom harga dengan pemisah ribuan
        If DataGridView1.Columns("harga") IsNot Nothing Then
            ' N2 shows two decimals with the current culture's group separators. For example,
            ' 15000 appears as 15,000.00 under en-US.
            DataGridView1.Columns("harga").DefaultCellStyle.Format = "N2"
        End If

        ' Isi DataGridView terlebih dahulu, lalu lakukan operasi UPSERT
        Using connection As New MySqlConnection(mysqlCon.connection_string)
            ' Opening the form already writes every shown row, including filled-in values and
            ' the stored harga (0 where none is stored), for this product.
            For Each r As DataGridViewRow In DataGridView1.Rows
                ' Pastikan baris yang akan diproses bukan baris baru (AllowUserToAddRows = False)
                If r.IsNewRow Then
                    Continue For
                End If

                ' Ambil nilai idcustomer, diskon, dan harga dari datagridview
                Dim idCustomer As String = r.Cells("idcustomer").Value?.ToString()
                Dim diskon As String = r.Cells("diskon").Value?.ToString()
                ' Kept as Object so the stored numeric value, or 0 from IFNULL, is passed to the
                ' query unconverted.
                Dim valueHarga = r.Cells("harga").Value

                ' Periksa apakah idcustomer kosong atau null
                If String.IsNullOrEmpty(idCustomer) Then
                    Continue For
                End If

                ' Langkah pertama: Update data
                Dim rowsAffected As Integer = connection.Execute("UPDATE customer_diskon SET diskon = @diskon, SP000001 = @SP000001, SP000002 = @SP000002, harga = @harga WHERE kodebrg = @kodebrg AND idcustomer = @idcustomer",
                                         New With {.kodebrg = KodeBrg,
                                                   .idcustomer = idCustomer,
                                                   .diskon = diskon,
                                                   .SP000001 = r.Cells("SP000001").Value,
                                                   .SP000002 = r.Cells("SP000002").Value,
                                                   .harga = valueHarga})

                ' Langkah kedua: Insert jika tidak ada baris yang diupdate
                If rowsAffected = 0 Then
                    ' The UPDATE runs first, so a product and customer pair that already has a row
                    ' is overwritten rather than inserted again. The INSERT runs only when the
                    ' UPDATE reports zero rows.
                    connection.Execute("INSERT INTO customer_diskon (kodebrg, idcustomer, diskon, SP000001, SP000002, harga) VALUES (@kodebrg, @idcustomer, @diskon, @SP000001, @SP000002, @harga)",
                       New With {.kodebrg = KodeBrg, .idcustomer = idCustomer, .diskon = diskon, .SP000001 = r.Cells("SP000001").Value,
                                                   .SP000002 = r.Cells("SP000002").Value,
                                                   .harga = valueHarga})
                End If
            Next
        End Using


    End Sub


    ''' <summary>
    ''' Saves the grid with the same update-then-insert sequence used on load, but it reads any
    ''' edits the user made in the cells. It then confirms and closes the form.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Menggunakan Dapper untuk koneksi dan eksekusi query
        Using connection As New MySqlConnection(mysqlCon.connection_string)
            For Each r As DataGridViewRow In DataGridView1.Rows
                ' Pastikan baris yang akan diproses bukan baris baru (AllowUserToAddRows = False)
                If r.IsNewRow Then
                    Continue For
                End If

                ' Ambil nilai idcustomer, diskon, dan harga dari datagridview
                Dim idCustomer As String = r.Cells("idcustomer").Value?.ToString()
                Dim diskon As String = r.Cells("diskon").Value?.ToString()
                Dim valueHarga = r.Cells("harga").Value

                ' Periksa apakah idcustomer kosong atau null
                If String.IsNullOrEmpty(idCustomer) Then
                    Continue For
                End If

                ' Langkah pertama: Update data
                Dim rowsAffected As Integer = connection.Execute("UPDATE customer_diskon SET diskon = @diskon, SP000001 = @SP000001, SP000002 = @SP000002, harga = @harga WHERE kodebrg = @kodebrg AND idcustomer = @idcustomer",
                                         New With {.kodebrg = KodeBrg,
                                                   .idcustomer = idCustomer,
                                                   .diskon = diskon,
                                                   .SP000001 = r.Cells("SP000001").Value,
                                                   .SP000002 = r.Cells("SP000002").Value,
                                                   .harga = valueHarga})

                ' Langkah kedua: Insert jika tidak ada baris yang diupdate
                If rowsAffected = 0 Then
                    connection.Execute("INSERT INTO customer_diskon (kodebrg, idcustomer, diskon, SP000001, SP000002, harga) VALUES (@kodebrg, @idcustomer, @diskon, @SP000001, @SP000002, @harga)",
                       New With {.kodebrg = KodeBrg, .idcustomer = idCustomer, .diskon = diskon, .SP000001 = r.Cells("SP000001").Value,
                                                   .SP000002 = r.Cells("SP000002").Value,
                                                   .harga = valueHarga})
                End If
            Next
        End Using

        MessageBox.Show("Data Diskon Customer Tersimpan", "Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' Disposing the form closes it, so the message box must come first.
        Me.Dispose()
    End Sub


    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Rows were already written when the form loaded, so closing here leaves those writes in
        ' place.
        Me.Dispose()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Collect DataGridView data into a List of strings
        Dim dataToSerialize As New List(Of String)
        For Each row As DataGridViewRow In DataGridView1.Rows
            If Not row.IsNewRow Then
                dataToSerialize.Add(row.Cells(0).Value.ToString())
            End If
        Next
        Using connection As New MySqlConnection(mysqlCon.connection_string)
            ' Removes every customer_diskon row for this product, whatever the customer.
            connection.Execute("DELETE FROM customer_diskon WHERE kodebrg = @kodebrg", New With {.kodebrg = KodeBrg})
        End Using
        ' After the delete, the count on load is 0. The load therefore lists all customers with
        ' harga 0 and inserts a fresh row for each of them.
        FormInsertDiskonCustomer_Load(Me, EventArgs.Empty)
    End Sub
End Class
