' Imports product and price-list rows from the first worksheet of a chosen .xls workbook into the
' MySQL tables masterbrg and masterbrg_pricelist. DoImpor asks for the file, stores its path in
' TextBoxExt1, and picks an import by the form caption. The price-list caption runs ImporData, and
' the product caption runs ImporDataBarang followed by ImporDataPL. Each import walks rows from
' row 2 down until column B is empty, updating an existing record or inserting a new one. LoadSupp
' fills the supplier combo when the form loads, and ImporData takes the supplier id from that
' combo's text.
Imports Syncfusion.XlsIO
Imports MySql.Data.MySqlClient

Public Class ImporPL
    ''' <summary>
    ''' Each combo item shows "idsupplier|supplier" from one concatenated column, and ImporData
    ''' later cuts the id back out of this text.
    ''' </summary>
    Private Sub LoadSupp()
        Dim MKoneksi As New Mysql_class
        Dim tabel As New DataTable

        tabel.Load(MySqlHelper.ExecuteReader(MKoneksi.MySqlKoneksi, "Select Concat(idsupplier,'|',supplier) 'sup' from supplier"))
        Suppl_combo.DataSource = tabel
        Suppl_combo.DisplayMember = "sup"
        MKoneksi.Dispose()
    End Sub
    Private Sub xlsBtn_Click(sender As Object, e As EventArgs) Handles xlsBtn.Click
        DoImpor()
    End Sub
    ''' <summary>
    ''' Reads the period from G1 and the selling price from column F of each row, then writes one
    ''' masterbrg_pricelist row per code and period. A count of zero leads to an insert; otherwise
    ''' the existing row is updated.
    ''' </summary>
    Private Sub ImporDataPL()
        Dim MKoneksi As New Mysql_class


        ' A failing statement ends the import and the error goes back to the caller.
        Using excelEngine As New ExcelEngine
            Dim app As IApplication = excelEngine.Excel

            app.DefaultVersion = ExcelVersion.Excel2013

            Dim workbook As IWorkbook = app.Workbooks.OpenReadOnly(TextBoxExt1.Text)

            Dim WSheet As IWorksheet = workbook.Worksheets(0)
            Dim kodebrg As String = ""
            Dim periode As String
            Dim hargajual As Decimal
            Dim baris As Integer = 1
            ' G1 holds the period for every row of this sheet, so all prices land under one tahun
            ' value.
            periode = WSheet("G1").Value

            While 1 = 1
                baris += 1
                kodebrg = WSheet(String.Format("B{0}", baris)).Text
                ' An empty column B ends the loop before anything is written.
                If kodebrg = "" Then
                    Exit While
                End If
                hargajual = WSheet(String.Format("F{0}", baris)).Value
                If MySqlHelper.ExecuteScalar(MKoneksi.MySqlKoneksi, String.Format("Select Count(*) From masterbrg_pricelist 
                                             Where kodebrg='{0}' and  tahun='{1}'", MySqlHelper.EscapeString(kodebrg), MySqlHelper.EscapeString(periode))) = 0 Then
                    ' Prices are formatted with the invariant culture so the decimal separator is
                    ' always a dot. For example, 12500.5 goes into the SQL as 12500.5 rather than
                    ' 12500,5 under a comma locale.
                    MySqlHelper.ExecuteNonQuery(MKoneksi.MySqlKoneksi, String.Format("Insert Into masterbrg_pricelist SET kodebrg='{0}',
                                            tahun='{1}',hargajual={2}", MySqlHelper.EscapeString(kodebrg), MySqlHelper.EscapeString(periode), hargajual.ToString(System.Globalization.CultureInfo.InvariantCulture)))
                Else
                    MySqlHelper.ExecuteNonQuery(MKoneksi.MySqlKoneksi, String.Format("Update masterbrg_pricelist SET hargajual={0} where 
                                            kodebrg='{1}' and tahun='{2}'", hargajual.ToString(System.Globalization.CultureInfo.InvariantCulture), MySqlHelper.EscapeString(kodebrg),
                                                MySqlHelper.EscapeString(periode)))
                End If
            End While
        End Using

        MKoneksi.Dispose()

    End Sub
    ''' <summary>
    ''' Reads code, name, unit, pack content, discount and purchase price from columns B to G, with
    ''' the supplier id from idSupplier.Text. Each row goes to BarangClass, which updates when
    ''' masterbrg already has the code and inserts otherwise. After the last row it runs ImporDataPL
    ''' on the same file, where column F is read as a selling price.
    ''' </summary>
    Private Sub ImporDataBarang()
        Dim mclass As New BarangClass
        Using excelEngine As New ExcelEngine
            Dim app As IApplication = excelEngine.Excel

            app.DefaultVersion = ExcelVersion.Excel2013

            Dim workbook As IWorkbook = app.Workbooks.OpenReadOnly(TextBoxExt1.Text)

            Dim WSheet As IWorksheet = workbook.Worksheets(0)
            Dim kodebrg As String = ""
            Dim namabhn As String
            Dim satuan As String
            Dim isikemasan As Double
            Dim diskon As String
            Dim harga_beli As Decimal
            Dim idSupp As String
            Dim baris As Integer = 1
            Dim baru As Integer = 0
            idSupp = idSupplier.Text
            'Proses ini dengan menambahkan Id Supplier dengan yang sudah dipiilih oleh user
            While 1 = 1
                baris += 1
                kodebrg = WSheet(String.Format("B{0}", baris)).Text
                namabhn = WSheet(String.Format("C{0}", baris)).Text
                satuan = WSheet(String.Format("D{0}", baris)).Text
                isikemasan = WSheet(String.Format("E{0}", baris)).Value 'Isi Bakul
                diskon = WSheet(String.Format("F{0}", baris)).Text
                harga_beli = WSheet(String.Format("G{0}", baris)).Value
                ' One BarangClass instance serves every row, and the seven properties are set
                ' again before each Update or Insert.
                With mclass
                    .kodeBarang = kodebrg
                    .namaBarang = namabhn
                    .Satuan = satuan
                    .isiKemasan = isikemasan
                    .Diskon = diskon
                    .IdSupplier = idSupp
                    .HargaBeli = harga_beli
                    Try
                        ' An empty code in column B ends the import. A row whose database call
                        ' throws ends the import, and the error goes back to the caller.
                        If kodebrg = "" Then
                            Exit While
                        Else
                            If MySqlHelper.ExecuteScalar(mclass.MySqlKoneksi, String.Format("select Count(*) from masterbrg Where 
                                                      kodebrg='{0}'", MySqlHelper.EscapeString(kodebrg))) > 0 Then
                                .Update(kodebrg)
                            Else
                                .Insert()
                            End If
                        End If
                        ' baru counts the rows passed to Update or Insert; the empty row leaves
                        ' the loop before reaching this line.
                        baru += 1
                    Catch ex As Exception
                        Throw
                    End Try
                End With


            End While

        End Using
        ' These two calls run only when the loop ends on an empty code; a rethrown error skips
        ' both.
        mclass.Dispose()
        ImporDataPL()
    End Sub
    Private Sub ImporPL_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Closing the form disposes it.
        MyBase.Dispose()
    End Sub
    ''' <summary>
    ''' Stops the marquee and returns the progress bar to a static style.
    ''' </summary>
    Private Sub NoGO()
        ProgressBar1.Style = ProgressBarStyle.Continuous
        ProgressBar1.MarqueeAnimationSpeed = 0
    End Sub
    ''' <summary>
    ''' Switches the progress bar to a moving marquee while the price-list import runs.
    ''' </summary>
    Private Sub Go()
        ProgressBar1.Style = ProgressBarStyle.Marquee
        ProgressBar1.MarqueeAnimationSpeed = 30
    End Sub
    Private Sub ImporPL_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadSupp()
        NoGO()

    End Sub

    ''' <summary>
    ''' An Async Sub so the price-list import can be awaited from the click handler. The caption in
    ''' Me.Text decides which import runs, and an exception from either import is caught here and
    ''' shown in a message box.
    ''' </summary>
    Private Async Sub DoImpor()
        Dim filPilih As String
        OpenFileDialog1.Title = "Pilih File Excel"
        OpenFileDialog1.Filter = "Xls|*.xls"
        ' Cancelling the dialog or getting an empty file name leaves the form as it was.
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK OrElse OpenFileDialog1.FileName = "" Then
        Else
            filPilih = OpenFileDialog1.FileName
            ' Every import opens TextBoxExt1.Text, so it keeps the full path.
            TextBoxExt1.Text = filPilih
            Try
                If MessageBox.Show(String.Format("Impor {0} Sekarang?", Me.Text), "Konfirmasi", MessageBoxButtons.YesNo,
        MessageBoxIcon.Exclamation) = vbYes Then
                    If Me.Text = "Impor PriceList" Then
                        Go()
                        ' ImporData returns a Task, so this await ends when every row has been written.
                        Await ImporData()
                        ' This ten-second pause comes before NoGO stops the marquee.
                        Threading.Thread.Sleep(10000)
                        NoGO()
                    End If
                    If Me.Text = "Impor DataBarang" Then
                        ImporDataBarang()
                    End If


                    MessageBox.Show("Data Sudah Selesai Impor", "Data Selesai", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Catch ex As Exception
                Cursor = Cursors.Default
                MessageBox.Show("Impor Error " & ex.Message, "Data Selesai", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try
        End If


    End Sub

    ''' <summary>
    ''' Runs two passes over the sheet. The first writes masterbrg from columns B to G of each row.
    ''' The second treats each header in row 1, starting at column G, as a period and writes that
    ''' column's values as selling prices for the codes in column B.
    ''' </summary>
    Private Async Function ImporData() As Task
        Dim MKoneksi As New Mysql_class

        Using excelEngine As New ExcelEngine
            Dim app As IApplication = excelEngine.Excel

            app.DefaultVersion = ExcelVersion.Excel2013

            Dim workbook As IWorkbook = app.Workbooks.OpenReadOnly(TextBoxExt1.Text)

            Dim WSheet As IWorksheet = workbook.Worksheets(0)
            Dim kodebrg As String = ""
            Dim namabhn As String
            Dim satuan As String
            Dim isikemasan As Integer 'Isi Bakul
            Dim diskon As String
            Dim harga_beli As Decimal
            Dim CabIDrecord As String
            Dim baris As Integer = 1
            'Proses Masukan Data Barang ke tabel barang
            kodebrg = WSheet(String.Format("B{0}", baris)).Value
            While kodebrg <> ""
                baris += 1
                kodebrg = WSheet(String.Format("B{0}", baris)).Value
                If kodebrg = "" Then
                    Exit While
                End If
                namabhn = WSheet(String.Format("C{0}", baris)).Value
                satuan = WSheet(String.Format("D{0}", baris)).Value
                isikemasan = WSheet(String.Format("E{0}", baris)).Value
                diskon = WSheet(String.Format("F{0}", baris)).Value
                harga_beli = WSheet(String.Format("G{0}", baris)).Value
                ' Takes the first eight characters of the combo text that LoadSupp built as
                ' "idsupplier|supplier". This equals the id alone only when the id is exactly
                ' eight characters long.
                CabIDrecord = Strings.Left(Suppl_combo.Text, 8)

                ' The values travel as parameters, so the same array serves both the update and
                ' the insert.
                Dim myparam() As MySqlParameter = {New MySqlParameter("kodebrg", kodebrg),
                    New MySqlParameter("namabrg", namabhn), New MySqlParameter("satuan", satuan),
                    New MySqlParameter("isikemasan", isikemasan), New MySqlParameter("diskon", diskon),
                    New MySqlParameter("harga_beli", harga_beli),
                    New MySqlParameter("idsupplier", CabIDrecord)}
                Dim usuccess As Integer = Await MySqlHelper.ExecuteNonQueryAsync(MKoneksi.MySqlKoneksi, "update masterbrg set namabrg=@namabrg,
                                                                satuan=@satuan,isikemasan=@isikemasan,diskon=@diskon,harga_beli=@harga_beli,
                                                                 idsupplier=@idsupplier where kodebrg=@kodebrg", myparam)
                ' An update that reports zero affected rows is followed by an insert of the same
                ' values.
                If usuccess = 0 Then
                    Await MySqlHelper.ExecuteNonQueryAsync(MKoneksi.MySqlKoneksi, "insert into masterbrg set namabrg=@namabrg,
                                                                satuan=@satuan,isikemasan=@isikemasan,diskon=@diskon,harga_beli=@harga_beli,
                                                                 idsupplier=@idsupplier,kodebrg=@kodebrg", myparam)
                End If

            End While

            Dim mycolom As Integer = 71
            Dim myperiode As String
            Dim hargajual As Decimal
            Dim barispl As Integer = 1
            ' A blank header in row 1 ends the price pass; with G1 blank, no price rows are
            ' written.
            myperiode = WSheet(String.Format("{0}1", Chr(mycolom))).Value
            While myperiode <> ""
                myperiode = WSheet(String.Format("{0}1", Chr(mycolom))).Value
                ' Each period column restarts at row 2 and runs down to the first empty code in
                ' column B.
                barispl = 1
                While 1 = 1

                    barispl += 1
                    kodebrg = WSheet(String.Format("B{0}", barispl)).Text
                    If kodebrg = "" Then
                        Exit While
                    End If
                    Try
                        hargajual = WSheet(String.Format("{0}{1}", Chr(mycolom), barispl)).Value
                    Catch ex As Exception
                        ' A cell that can't convert to Decimal ends this column's rows, and the
                        ' outer loop moves on to the next period column.
                        Exit While
                    End Try

                    ' Updates first and inserts when no row matched, keyed by period and code.
                    Dim cekUpdate As Integer = Await MySqlHelper.ExecuteNonQueryAsync(MKoneksi.MySqlKoneksi,
                            String.Format("Update masterbrg_pricelist SET hargajual={0}  where 
                                            tahun='{1}' and kodebrg='{2}'", hargajual.ToString(System.Globalization.CultureInfo.InvariantCulture), MySqlHelper.EscapeString(myperiode),
                                                MySqlHelper.EscapeString(kodebrg)))
                    If cekUpdate = 0 Then
                        Await MySqlHelper.ExecuteNonQueryAsync(MKoneksi.MySqlKoneksi,
                                            String.Format("Insert Into masterbrg_pricelist SET kodebrg='{0}',
                                            tahun='{1}',hargajual={2}", MySqlHelper.EscapeString(kodebrg), MySqlHelper.EscapeString(myperiode),
                                                        hargajual.ToString(System.Globalization.CultureInfo.InvariantCulture)))
                    End If
                End While
                ' Advancing the column and reading its header here sets up the test for the outer
                ' loop.
                mycolom += 1
                myperiode = WSheet(String.Format("{0}1", Chr(mycolom))).Value

            End While
        End Using

        MKoneksi.Dispose()
    End Function

End Class
