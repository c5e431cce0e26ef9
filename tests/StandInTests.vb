''' <summary>The Syncfusion stand-ins as the forms use them: AutoComplete in CariOrder, CurrencyTextBox in Jurnal Umum.</summary>
Public Class StandInTests
    ''' <summary>
    ''' Calls a protected On... method of Control through reflection, raising the event as real
    ''' input would, e.g. OnKeyDown with a KeyEventArgs.
    ''' </summary>
    Private Shared Sub Raise(ctl As Control, method As String, e As EventArgs)
        GetType(Control).GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(ctl, {e})
    End Sub

    ''' <summary>Faktur's Order dialog: typing part of an id offers the matching customers; Down + Enter picks the second, whose order is listed and then taken into the invoice.</summary>
    <Fact>
    Public Sub AutoCompletePicksCustomerInCariOrder()
        TestDb.Reset()
        ' Two ids share the prefix typed below; CS000399 does not and must not be offered.
        TestDb.Exec("insert into customer (idcustomer,namatoko) values ('CS000301','Toko Anggrek'),('CS000302','Toko Bunga'),('CS000399','Toko Cempaka')")
        TestDb.Exec("insert into supplier (idsupplier,supplier) values ('SP000301','Supplier Uji')")
        ' Orders for the first two customers, with terms of 7 and 14 so the picked order can be
        ' told apart on the invoice.
        TestDb.Exec("insert into order_customer (no_order,tgl_order,idsupplier,supplier,idcustomer,namatoko,status_order,term)
                     values ('CS209901-00301',curdate(),'SP000301','Supplier Uji','CS000301','Toko Anggrek','ORDER SUPPLIER',7),
                            ('CS209901-00302',curdate(),'SP000301','Supplier Uji','CS000302','Toko Bunga','ORDER SUPPLIER',14)")
        Dim mdi As New MDI
        Try
            mdi.Show()
            mdi.BarangTerkirimTools.PerformClick()
            Dim offered As String() = Nothing, picked As String() = Nothing
            Using d As New Dialogs With {.OnDialog =
                Sub(f)
                    Dim c = DirectCast(f, CariOrder)
                    ' Typed in lower case, yet both upper-case ids are expected as suggestions.
                    c.CariCustomer.Text = "cs00030"
                    offered = c.Controls.OfType(Of ListView).Single().Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToArray()
                    ' Down moves to the second suggestion and Enter takes it, so the second
                    ' customer's id, name and only order fill the dialog.
                    Raise(c.CariCustomer, "OnKeyDown", New KeyEventArgs(Keys.Down))
                    Raise(c.CariCustomer, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                    picked = {c.CariCustomer.Text, c.NamaToko.Text, String.Join(",", c.DgOrder.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value))}
                    c.DgOrder.CurrentCell = c.DgOrder(0, 0)
                    ' Double-clicking the current order row takes that order into the invoice.
                    Raise(c.DgOrder, "OnDoubleClick", EventArgs.Empty)
                End Sub}
                ' LoadOrderBtn opens CariOrder, which the callback above handles.
                Global.Evnovel.My.MyProject.Forms.FakturPenjualanFrm.LoadOrderBtn.PerformClick()
            End Using
            Assert.Equal({"CS000301", "CS000302"}, offered)
            Assert.Equal({"CS000302", "Toko Bunga", "CS209901-00302"}, picked)
            Dim fj = Global.Evnovel.My.MyProject.Forms.FakturPenjualanFrm
            ' The 14-day term of the picked order, not the 7 of the other order, reaches
            ' JatuhTempo.
            Assert.Equal({"CS209901-00302", "CS000302", "Toko Bunga", "14"}, {fj.NoOrder.Text, fj.idcustomer.Text, fj.namaToko.Text, fj.JatuhTempo.IntegerValue.ToString()})
        Finally
            mdi.Dispose()
        End Try
    End Sub

    ''' <summary>Jurnal Umum: an amount set shows as currency text; typed text is read back, shown as currency on leaving, and saved to the journal.</summary>
    <Fact>
    Public Sub CurrencyTextBoxRoundTripInJurnalUmum()
        TestDb.Reset()
        Dim mdi As New MDI
        Try
            mdi.Show()
            mdi.KasKeluarTools.PerformClick()
            Dim jm = Global.Evnovel.My.MyProject.Forms.JurnalManualFrm
            jm.Debit.DecimalValue = 1234567.5D
            ' C2 follows the current culture, so the expected text matches whatever culture runs
            ' the test.
            Assert.Equal(1234567.5D.ToString("C2"), jm.Debit.Text)
            ' N2 text without a currency symbol is still parsed back to the decimal.
            jm.Debit.Text = 250000.75D.ToString("N2")
            Assert.Equal(250000.75D, jm.Debit.DecimalValue)
            ' Leaving the box reformats typed text as currency.
            Raise(jm.Debit, "OnLeave", EventArgs.Empty)
            Assert.Equal(250000.75D.ToString("C2"), jm.Debit.Text)
            jm.NoAkun.Text = "1-10-001"
            jm.keterangan.Text = "Uji kurs"
            Using d As New Dialogs With {.Answer = "Yes"}
                jm.SimpanBtn.PerformClick()
                ' The confirmation title is matched exactly as the form spells it.
                Assert.Contains("Konfimasi", d.Seen)
            End Using
            Assert.Equal(250000.75D, CDec(TestDb.Scalar("select debit from ak_bukujurnal where keterangan='Uji kurs' and no_akun='1-10-001' and kredit=0")))
            ' The box is cleared to zero after the save.
            Assert.Equal(0D.ToString("C2"), jm.Debit.Text)
        Finally
            mdi.Dispose()
        End Try
    End Sub
End Class
