<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OrderFormCus
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.NoOrder = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.TglOrder = New Syncfusion.Windows.Forms.Tools.DateTimePickerAdv()
        Me.SupplCombo = New Syncfusion.Windows.Forms.Tools.ComboBoxAdv()
        Me.PriceList = New Syncfusion.Windows.Forms.Tools.ComboBoxAdv()
        Me.CustCombo = New Syncfusion.Windows.Forms.Tools.ComboBoxAdv()
        Me.Alamat = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.JatuhTempo = New Syncfusion.Windows.Forms.Tools.IntegerTextBox()
        Me.TglJatuhTempo = New Syncfusion.Windows.Forms.Tools.DateTimePickerAdv()
        Me.BarangCombo = New Syncfusion.Windows.Forms.Tools.ComboBoxAdv()
        Me.QtyOrder = New Syncfusion.Windows.Forms.Tools.IntegerTextBox()
        Me.TambahBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.HapusBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.DGOrder = New System.Windows.Forms.DataGridView()
        Me.TotalOrder = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        Me.SimpanBtn = New System.Windows.Forms.Button()
        Me.CKodeBrg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CNamaBrg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CQtyOrder = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CIsiPerdos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CHarga = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CDiskonCus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CHargaDiskon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CSubtotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AutoLabel1 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.AutoLabel2 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.AutoLabel3 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.AutoLabel4 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.AutoLabel5 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.AutoLabel6 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.AutoLabel7 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.AutoLabel8 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.AutoLabel9 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.AutoLabel10 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        CType(Me.NoOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TglOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupplCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PriceList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alamat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JatuhTempo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TglJatuhTempo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarangCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QtyOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NoOrder
        '
        Me.NoOrder.BeforeTouchSize = New System.Drawing.Size(200, 20)
        Me.NoOrder.Enabled = False
        Me.NoOrder.Location = New System.Drawing.Point(90, 9)
        Me.NoOrder.Name = "NoOrder"
        Me.NoOrder.Size = New System.Drawing.Size(200, 20)
        Me.NoOrder.ThemeName = "Default"
        Me.NoOrder.TabIndex = 0
        '
        'TglOrder
        '
        Me.TglOrder.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.TglOrder.CustomFormat = "dd-MM-yyyy"
        Me.TglOrder.Location = New System.Drawing.Point(90, 36)
        Me.TglOrder.Name = "TglOrder"
        Me.TglOrder.Size = New System.Drawing.Size(200, 20)
        Me.TglOrder.TabIndex = 1
        '
        'SupplCombo
        '
        Me.SupplCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SupplCombo.Location = New System.Drawing.Point(90, 63)
        Me.SupplCombo.Name = "SupplCombo"
        Me.SupplCombo.Size = New System.Drawing.Size(200, 21)
        Me.SupplCombo.Style = Syncfusion.Windows.Forms.VisualStyle.Metro
        Me.SupplCombo.TabIndex = 2
        '
        'PriceList
        '
        Me.PriceList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PriceList.Location = New System.Drawing.Point(90, 90)
        Me.PriceList.Name = "PriceList"
        Me.PriceList.Size = New System.Drawing.Size(200, 21)
        Me.PriceList.Style = Syncfusion.Windows.Forms.VisualStyle.Metro
        Me.PriceList.TabIndex = 3
        '
        'CustCombo
        '
        Me.CustCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CustCombo.Location = New System.Drawing.Point(410, 9)
        Me.CustCombo.Name = "CustCombo"
        Me.CustCombo.Size = New System.Drawing.Size(280, 21)
        Me.CustCombo.Style = Syncfusion.Windows.Forms.VisualStyle.Metro
        Me.CustCombo.TabIndex = 4
        '
        'Alamat
        '
        Me.Alamat.BeforeTouchSize = New System.Drawing.Size(280, 20)
        Me.Alamat.Location = New System.Drawing.Point(410, 36)
        Me.Alamat.Name = "Alamat"
        Me.Alamat.ReadOnly = True
        Me.Alamat.Size = New System.Drawing.Size(280, 20)
        Me.Alamat.ThemeName = "Default"
        Me.Alamat.TabIndex = 5
        '
        'JatuhTempo
        '
        Me.JatuhTempo.BeforeTouchSize = New System.Drawing.Size(60, 20)
        Me.JatuhTempo.Location = New System.Drawing.Point(410, 63)
        Me.JatuhTempo.Name = "JatuhTempo"
        Me.JatuhTempo.Size = New System.Drawing.Size(60, 20)
        Me.JatuhTempo.TabIndex = 6
        '
        'TglJatuhTempo
        '
        Me.TglJatuhTempo.Enabled = False
        Me.TglJatuhTempo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.TglJatuhTempo.CustomFormat = "dd-MM-yyyy"
        Me.TglJatuhTempo.Location = New System.Drawing.Point(480, 63)
        Me.TglJatuhTempo.Name = "TglJatuhTempo"
        Me.TglJatuhTempo.Size = New System.Drawing.Size(210, 20)
        Me.TglJatuhTempo.TabIndex = 7
        '
        'BarangCombo
        '
        Me.BarangCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BarangCombo.Location = New System.Drawing.Point(90, 127)
        Me.BarangCombo.Name = "BarangCombo"
        Me.BarangCombo.Size = New System.Drawing.Size(300, 21)
        Me.BarangCombo.Style = Syncfusion.Windows.Forms.VisualStyle.Metro
        Me.BarangCombo.TabIndex = 8
        '
        'QtyOrder
        '
        Me.QtyOrder.BeforeTouchSize = New System.Drawing.Size(60, 20)
        Me.QtyOrder.Location = New System.Drawing.Point(470, 127)
        Me.QtyOrder.Name = "QtyOrder"
        Me.QtyOrder.Size = New System.Drawing.Size(60, 20)
        Me.QtyOrder.TabIndex = 9
        '
        'TambahBtn
        '
        Me.TambahBtn.BeforeTouchSize = New System.Drawing.Size(75, 25)
        Me.TambahBtn.Location = New System.Drawing.Point(540, 124)
        Me.TambahBtn.Name = "TambahBtn"
        Me.TambahBtn.Size = New System.Drawing.Size(75, 25)
        Me.TambahBtn.Text = "Tambah"
        Me.TambahBtn.TabIndex = 10
        '
        'HapusBtn
        '
        Me.HapusBtn.BeforeTouchSize = New System.Drawing.Size(75, 25)
        Me.HapusBtn.Location = New System.Drawing.Point(621, 124)
        Me.HapusBtn.Name = "HapusBtn"
        Me.HapusBtn.Size = New System.Drawing.Size(75, 25)
        Me.HapusBtn.Text = "Hapus Item"
        Me.HapusBtn.TabIndex = 11
        '
        'DGOrder
        '
        Me.DGOrder.AllowUserToAddRows = False
        Me.DGOrder.AllowUserToDeleteRows = False
        Me.DGOrder.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGOrder.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGOrder.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CKodeBrg, Me.CNamaBrg, Me.CQtyOrder, Me.CIsiPerdos, Me.CHarga, Me.CDiskonCus, Me.CHargaDiskon, Me.CSubtotal})
        Me.DGOrder.Location = New System.Drawing.Point(12, 158)
        Me.DGOrder.Name = "DGOrder"
        Me.DGOrder.ReadOnly = True
        Me.DGOrder.Size = New System.Drawing.Size(876, 290)
        Me.DGOrder.TabIndex = 12
        '
        'TotalOrder
        '
        Me.TotalOrder.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TotalOrder.BeforeTouchSize = New System.Drawing.Size(160, 20)
        Me.TotalOrder.Location = New System.Drawing.Point(600, 456)
        Me.TotalOrder.Name = "TotalOrder"
        Me.TotalOrder.ReadOnly = True
        Me.TotalOrder.Size = New System.Drawing.Size(160, 20)
        Me.TotalOrder.TabIndex = 13
        '
        'SimpanBtn
        '
        Me.SimpanBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpanBtn.Location = New System.Drawing.Point(770, 452)
        Me.SimpanBtn.Name = "SimpanBtn"
        Me.SimpanBtn.Size = New System.Drawing.Size(118, 28)
        Me.SimpanBtn.Text = "Simpan"
        Me.SimpanBtn.TabIndex = 14
        '
        'CKodeBrg
        '
        Me.CKodeBrg.HeaderText = "Kode Barang"
        Me.CKodeBrg.Name = "CKodeBrg"
        Me.CKodeBrg.ReadOnly = True
        Me.CKodeBrg.Width = 90
        '
        'CNamaBrg
        '
        Me.CNamaBrg.HeaderText = "Nama Barang"
        Me.CNamaBrg.Name = "CNamaBrg"
        Me.CNamaBrg.ReadOnly = True
        Me.CNamaBrg.Width = 200
        '
        'CQtyOrder
        '
        Me.CQtyOrder.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.CQtyOrder.DefaultCellStyle.Format = "N3"
        Me.CQtyOrder.HeaderText = "Qty (Dos)"
        Me.CQtyOrder.Name = "CQtyOrder"
        Me.CQtyOrder.ReadOnly = True
        Me.CQtyOrder.Width = 70
        '
        'CIsiPerdos
        '
        Me.CIsiPerdos.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.CIsiPerdos.DefaultCellStyle.Format = "N2"
        Me.CIsiPerdos.HeaderText = "Isi/Dos"
        Me.CIsiPerdos.Name = "CIsiPerdos"
        Me.CIsiPerdos.ReadOnly = True
        Me.CIsiPerdos.Width = 60
        '
        'CHarga
        '
        Me.CHarga.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.CHarga.DefaultCellStyle.Format = "N2"
        Me.CHarga.HeaderText = "Harga"
        Me.CHarga.Name = "CHarga"
        Me.CHarga.ReadOnly = True
        Me.CHarga.Width = 90
        '
        'CDiskonCus
        '
        Me.CDiskonCus.HeaderText = "Diskon Customer"
        Me.CDiskonCus.Name = "CDiskonCus"
        Me.CDiskonCus.ReadOnly = True
        Me.CDiskonCus.Width = 80
        '
        'CHargaDiskon
        '
        Me.CHargaDiskon.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.CHargaDiskon.DefaultCellStyle.Format = "N2"
        Me.CHargaDiskon.HeaderText = "Harga Stl Diskon"
        Me.CHargaDiskon.Name = "CHargaDiskon"
        Me.CHargaDiskon.ReadOnly = True
        Me.CHargaDiskon.Width = 100
        '
        'CSubtotal
        '
        Me.CSubtotal.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.CSubtotal.DefaultCellStyle.Format = "N2"
        Me.CSubtotal.HeaderText = "Subtotal"
        Me.CSubtotal.Name = "CSubtotal"
        Me.CSubtotal.ReadOnly = True
        Me.CSubtotal.Width = 110
        '
        'AutoLabel1
        '
        Me.AutoLabel1.Location = New System.Drawing.Point(12, 15)
        Me.AutoLabel1.Name = "AutoLabel1"
        Me.AutoLabel1.TabIndex = 15
        Me.AutoLabel1.Text = "No Order"
        '
        'AutoLabel2
        '
        Me.AutoLabel2.Location = New System.Drawing.Point(12, 42)
        Me.AutoLabel2.Name = "AutoLabel2"
        Me.AutoLabel2.TabIndex = 16
        Me.AutoLabel2.Text = "Tgl Order"
        '
        'AutoLabel3
        '
        Me.AutoLabel3.Location = New System.Drawing.Point(12, 69)
        Me.AutoLabel3.Name = "AutoLabel3"
        Me.AutoLabel3.TabIndex = 17
        Me.AutoLabel3.Text = "Supplier"
        '
        'AutoLabel4
        '
        Me.AutoLabel4.Location = New System.Drawing.Point(330, 15)
        Me.AutoLabel4.Name = "AutoLabel4"
        Me.AutoLabel4.TabIndex = 18
        Me.AutoLabel4.Text = "Customer"
        '
        'AutoLabel5
        '
        Me.AutoLabel5.Location = New System.Drawing.Point(330, 42)
        Me.AutoLabel5.Name = "AutoLabel5"
        Me.AutoLabel5.TabIndex = 19
        Me.AutoLabel5.Text = "Alamat"
        '
        'AutoLabel6
        '
        Me.AutoLabel6.Location = New System.Drawing.Point(330, 69)
        Me.AutoLabel6.Name = "AutoLabel6"
        Me.AutoLabel6.TabIndex = 20
        Me.AutoLabel6.Text = "Jatuh Tempo"
        '
        'AutoLabel7
        '
        Me.AutoLabel7.Location = New System.Drawing.Point(12, 96)
        Me.AutoLabel7.Name = "AutoLabel7"
        Me.AutoLabel7.TabIndex = 21
        Me.AutoLabel7.Text = "Price List"
        '
        'AutoLabel8
        '
        Me.AutoLabel8.Location = New System.Drawing.Point(12, 133)
        Me.AutoLabel8.Name = "AutoLabel8"
        Me.AutoLabel8.TabIndex = 22
        Me.AutoLabel8.Text = "Barang"
        '
        'AutoLabel9
        '
        Me.AutoLabel9.Location = New System.Drawing.Point(400, 133)
        Me.AutoLabel9.Name = "AutoLabel9"
        Me.AutoLabel9.TabIndex = 23
        Me.AutoLabel9.Text = "Qty (Dos)"
        '
        'AutoLabel10
        '
        Me.AutoLabel10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AutoLabel10.Location = New System.Drawing.Point(560, 462)
        Me.AutoLabel10.Name = "AutoLabel10"
        Me.AutoLabel10.TabIndex = 24
        Me.AutoLabel10.Text = "Total"
        '
        'OrderFormCus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 490)
        Me.Controls.Add(Me.AutoLabel10)
        Me.Controls.Add(Me.AutoLabel9)
        Me.Controls.Add(Me.AutoLabel8)
        Me.Controls.Add(Me.AutoLabel7)
        Me.Controls.Add(Me.AutoLabel6)
        Me.Controls.Add(Me.AutoLabel5)
        Me.Controls.Add(Me.AutoLabel4)
        Me.Controls.Add(Me.AutoLabel3)
        Me.Controls.Add(Me.AutoLabel2)
        Me.Controls.Add(Me.AutoLabel1)
        Me.Controls.Add(Me.SimpanBtn)
        Me.Controls.Add(Me.TotalOrder)
        Me.Controls.Add(Me.DGOrder)
        Me.Controls.Add(Me.HapusBtn)
        Me.Controls.Add(Me.TambahBtn)
        Me.Controls.Add(Me.QtyOrder)
        Me.Controls.Add(Me.BarangCombo)
        Me.Controls.Add(Me.TglJatuhTempo)
        Me.Controls.Add(Me.JatuhTempo)
        Me.Controls.Add(Me.Alamat)
        Me.Controls.Add(Me.CustCombo)
        Me.Controls.Add(Me.PriceList)
        Me.Controls.Add(Me.SupplCombo)
        Me.Controls.Add(Me.TglOrder)
        Me.Controls.Add(Me.NoOrder)
        Me.Name = "OrderFormCus"
        Me.Text = "Order Baru"
        CType(Me.NoOrder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TglOrder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupplCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PriceList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alamat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JatuhTempo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TglJatuhTempo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarangCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QtyOrder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGOrder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalOrder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents NoOrder As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents TglOrder As Syncfusion.Windows.Forms.Tools.DateTimePickerAdv
    Friend WithEvents SupplCombo As Syncfusion.Windows.Forms.Tools.ComboBoxAdv
    Friend WithEvents PriceList As Syncfusion.Windows.Forms.Tools.ComboBoxAdv
    Friend WithEvents CustCombo As Syncfusion.Windows.Forms.Tools.ComboBoxAdv
    Friend WithEvents Alamat As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents JatuhTempo As Syncfusion.Windows.Forms.Tools.IntegerTextBox
    Friend WithEvents TglJatuhTempo As Syncfusion.Windows.Forms.Tools.DateTimePickerAdv
    Friend WithEvents BarangCombo As Syncfusion.Windows.Forms.Tools.ComboBoxAdv
    Friend WithEvents QtyOrder As Syncfusion.Windows.Forms.Tools.IntegerTextBox
    Friend WithEvents TambahBtn As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents HapusBtn As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents DGOrder As System.Windows.Forms.DataGridView
    Friend WithEvents TotalOrder As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
    Friend WithEvents SimpanBtn As System.Windows.Forms.Button
    Friend WithEvents CKodeBrg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CNamaBrg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CQtyOrder As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CIsiPerdos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CHarga As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CDiskonCus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CHargaDiskon As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CSubtotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AutoLabel1 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents AutoLabel2 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents AutoLabel3 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents AutoLabel4 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents AutoLabel5 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents AutoLabel6 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents AutoLabel7 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents AutoLabel8 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents AutoLabel9 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents AutoLabel10 As Syncfusion.Windows.Forms.Tools.AutoLabel
End Class
