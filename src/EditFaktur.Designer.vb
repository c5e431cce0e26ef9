<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class EditFaktur
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.NoOrderEdit = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.idcustomer = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.AutoLabel1 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.TglOrder = New Syncfusion.Windows.Forms.Tools.DateTimePickerAdv()
        Me.AutoLabel2 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.AutoLabel3 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.AutoLabel4 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.namaToko = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.AutoLabel5 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.Contact = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.AutoLabel6 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.Alamat = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.AutoLabel7 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.Telp = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.DGOrder = New System.Windows.Forms.DataGridView()
        Me.CKodeBrg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CNamaBrg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CHargaBrg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CDiskonCus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CHargaDiskon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CQtyOrder = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CQtySisa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CQtyTerima = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CInputQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CJumlahCustomer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CDiskon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CSatuan = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CHargaSup = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CJumlahHargaSup = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CIsiPerdos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CBruto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dno_order = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.TotalCustomer = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        Me.TotalHargaSup = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        Me.BaruBtn = New System.Windows.Forms.Button()
        Me.CetakBtn = New System.Windows.Forms.Button()
        Me.SimpanBtn = New System.Windows.Forms.Button()
        Me.TutupBtn = New System.Windows.Forms.Button()
        Me.AcBarang = New Syncfusion.Windows.Forms.Tools.AutoComplete(Me.components)
        Me.AutoLabel17 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.TglJatuhTempo = New Syncfusion.Windows.Forms.Tools.DateTimePickerAdv()
        Me.JatuhTempo = New Syncfusion.Windows.Forms.Tools.IntegerTextBox()
        Me.AutoLabel18 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CusAuto = New Syncfusion.Windows.Forms.Tools.AutoComplete(Me.components)
        Me.AutoLabel19 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.SupplCombo = New Syncfusion.Windows.Forms.Tools.ComboBoxAdv()
        Me.AutoLabel20 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.NoFaktur = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.AutoLabel14 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.no_suratjalan = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.IdSupLbl = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.LoadBrgBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.LoadOrderBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.AutoLabel8 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.OrderSup = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.ButtonAdv1 = New Syncfusion.Windows.Forms.ButtonAdv()
        CType(Me.NoOrderEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.idcustomer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TglOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TglOrder.Calendar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.namaToko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Contact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alamat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Telp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.DGOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.TotalCustomer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalHargaSup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcBarang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TglJatuhTempo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TglJatuhTempo.Calendar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JatuhTempo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CusAuto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupplCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NoFaktur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.no_suratjalan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderSup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NoOrderEdit
        '
        Me.NoOrderEdit.BeforeTouchSize = New System.Drawing.Size(132, 21)
        Me.NoOrderEdit.Location = New System.Drawing.Point(78, 27)
        Me.NoOrderEdit.Name = "NoOrderEdit"
        Me.NoOrderEdit.ReadOnly = True
        Me.NoOrderEdit.Size = New System.Drawing.Size(132, 21)
        Me.NoOrderEdit.TabIndex = 3
        Me.NoOrderEdit.ThemeName = "Default"
        '
        'idcustomer
        '
        Me.idcustomer.BeforeTouchSize = New System.Drawing.Size(132, 21)
        Me.idcustomer.Location = New System.Drawing.Point(375, 28)
        Me.idcustomer.Name = "idcustomer"
        Me.idcustomer.Size = New System.Drawing.Size(112, 21)
        Me.idcustomer.TabIndex = 4
        Me.idcustomer.ThemeName = "Default"
        '
        'AutoLabel1
        '
        Me.AutoLabel1.DX = -64
        Me.AutoLabel1.DY = 3
        Me.AutoLabel1.LabeledControl = Me.NoOrderEdit
        Me.AutoLabel1.Location = New System.Drawing.Point(14, 30)
        Me.AutoLabel1.Name = "AutoLabel1"
        Me.AutoLabel1.Size = New System.Drawing.Size(60, 15)
        Me.AutoLabel1.TabIndex = 3
        Me.AutoLabel1.Text = "No. Order"
        '
        'TglOrder
        '
        Me.TglOrder.Border3DStyle = System.Windows.Forms.Border3DStyle.Flat
        Me.TglOrder.BorderColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.TglOrder.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        '
        '
        Me.TglOrder.Calendar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TglOrder.Calendar.DayNamesFont = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TglOrder.Calendar.DaysFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TglOrder.Calendar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TglOrder.Calendar.GridLines = Syncfusion.Windows.Forms.Grid.GridBorderStyle.Solid
        Me.TglOrder.Calendar.HeaderEndColor = System.Drawing.Color.White
        Me.TglOrder.Calendar.HeaderFont = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TglOrder.Calendar.HeaderStartColor = System.Drawing.Color.White
        Me.TglOrder.Calendar.HighlightColor = System.Drawing.Color.Black
        Me.TglOrder.Calendar.Location = New System.Drawing.Point(0, 0)
        Me.TglOrder.Calendar.MetroColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.TglOrder.Calendar.Name = "monthCalendar"
        Me.TglOrder.Calendar.ScrollButtonSize = New System.Drawing.Size(28, 28)
        Me.TglOrder.Calendar.Style = Syncfusion.Windows.Forms.VisualStyle.Metro
        Me.TglOrder.Calendar.TabIndex = 0
        '
        '
        '
        Me.TglOrder.Calendar.TodayButton.AutoSize = True
        Me.TglOrder.Calendar.TodayButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.TglOrder.Calendar.TodayButton.ForeColor = System.Drawing.Color.White
        Me.TglOrder.Calendar.TodayButton.Location = New System.Drawing.Point(0, 0)
        Me.TglOrder.Calendar.TodayButton.Margin = New System.Windows.Forms.Padding(19, 3, 19, 3)
        Me.TglOrder.Calendar.TodayButton.ThemeName = "Metro"
        '
        '
        '
        Me.TglOrder.Calendar.NoneButton.AutoSize = True
        Me.TglOrder.Calendar.NoneButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.TglOrder.Calendar.NoneButton.ForeColor = System.Drawing.Color.White
        Me.TglOrder.Calendar.NoneButton.Location = New System.Drawing.Point(78, 0)
        Me.TglOrder.Calendar.NoneButton.Margin = New System.Windows.Forms.Padding(19, 3, 19, 3)
        Me.TglOrder.Calendar.NoneButton.ThemeName = "Metro"
        Me.TglOrder.CalendarSize = New System.Drawing.Size(189, 176)
        Me.TglOrder.CustomFormat = "dd-MM-yyyy"
        Me.TglOrder.DropDownImage = Nothing
        Me.TglOrder.DropDownNormalColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.TglOrder.DropDownPressedColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.TglOrder.DropDownSelectedColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.TglOrder.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TglOrder.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.TglOrder.Location = New System.Drawing.Point(78, 51)
        Me.TglOrder.MetroColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.TglOrder.MinValue = New Date(CType(0, Long))
        Me.TglOrder.Name = "TglOrder"
        Me.TglOrder.ShowCheckBox = False
        Me.TglOrder.Size = New System.Drawing.Size(132, 20)
        Me.TglOrder.Style = Syncfusion.Windows.Forms.VisualStyle.Metro
        Me.TglOrder.TabIndex = 0
        Me.TglOrder.Value = New Date(2018, 10, 19, 8, 51, 19, 72)
        '
        'AutoLabel2
        '
        Me.AutoLabel2.DX = -62
        Me.AutoLabel2.DY = 2
        Me.AutoLabel2.LabeledControl = Me.TglOrder
        Me.AutoLabel2.Location = New System.Drawing.Point(16, 53)
        Me.AutoLabel2.Name = "AutoLabel2"
        Me.AutoLabel2.Size = New System.Drawing.Size(58, 15)
        Me.AutoLabel2.TabIndex = 5
        Me.AutoLabel2.Text = "Tgl Order"
        '
        'AutoLabel3
        '
        Me.AutoLabel3.DX = -77
        Me.AutoLabel3.DY = 3
        Me.AutoLabel3.LabeledControl = Me.idcustomer
        Me.AutoLabel3.Location = New System.Drawing.Point(298, 31)
        Me.AutoLabel3.Name = "AutoLabel3"
        Me.AutoLabel3.Size = New System.Drawing.Size(73, 15)
        Me.AutoLabel3.TabIndex = 6
        Me.AutoLabel3.Text = "Id Customer"
        '
        'AutoLabel4
        '
        Me.AutoLabel4.DX = -38
        Me.AutoLabel4.DY = 3
        Me.AutoLabel4.LabeledControl = Me.namaToko
        Me.AutoLabel4.Location = New System.Drawing.Point(500, 31)
        Me.AutoLabel4.Name = "AutoLabel4"
        Me.AutoLabel4.Size = New System.Drawing.Size(34, 15)
        Me.AutoLabel4.TabIndex = 8
        Me.AutoLabel4.Text = "Toko"
        '
        'namaToko
        '
        Me.namaToko.BeforeTouchSize = New System.Drawing.Size(132, 21)
        Me.namaToko.Enabled = False
        Me.namaToko.Location = New System.Drawing.Point(538, 28)
        Me.namaToko.Name = "namaToko"
        Me.namaToko.Size = New System.Drawing.Size(131, 21)
        Me.namaToko.TabIndex = 5
        Me.namaToko.ThemeName = "Default"
        '
        'AutoLabel5
        '
        Me.AutoLabel5.DX = -52
        Me.AutoLabel5.DY = 3
        Me.AutoLabel5.LabeledControl = Me.Contact
        Me.AutoLabel5.Location = New System.Drawing.Point(323, 58)
        Me.AutoLabel5.Name = "AutoLabel5"
        Me.AutoLabel5.Size = New System.Drawing.Size(48, 15)
        Me.AutoLabel5.TabIndex = 10
        Me.AutoLabel5.Text = "Contact"
        '
        'Contact
        '
        Me.Contact.BeforeTouchSize = New System.Drawing.Size(132, 21)
        Me.Contact.Enabled = False
        Me.Contact.Location = New System.Drawing.Point(375, 55)
        Me.Contact.Name = "Contact"
        Me.Contact.Size = New System.Drawing.Size(112, 21)
        Me.Contact.TabIndex = 6
        Me.Contact.ThemeName = "Default"
        '
        'AutoLabel6
        '
        Me.AutoLabel6.DX = -49
        Me.AutoLabel6.DY = 3
        Me.AutoLabel6.LabeledControl = Me.Alamat
        Me.AutoLabel6.Location = New System.Drawing.Point(326, 85)
        Me.AutoLabel6.Name = "AutoLabel6"
        Me.AutoLabel6.Size = New System.Drawing.Size(45, 15)
        Me.AutoLabel6.TabIndex = 12
        Me.AutoLabel6.Text = "Alamat"
        '
        'Alamat
        '
        Me.Alamat.BeforeTouchSize = New System.Drawing.Size(132, 21)
        Me.Alamat.Enabled = False
        Me.Alamat.Location = New System.Drawing.Point(375, 82)
        Me.Alamat.Name = "Alamat"
        Me.Alamat.Size = New System.Drawing.Size(294, 21)
        Me.Alamat.TabIndex = 8
        Me.Alamat.ThemeName = "Default"
        '
        'AutoLabel7
        '
        Me.AutoLabel7.DX = -35
        Me.AutoLabel7.DY = 3
        Me.AutoLabel7.LabeledControl = Me.Telp
        Me.AutoLabel7.Location = New System.Drawing.Point(503, 58)
        Me.AutoLabel7.Name = "AutoLabel7"
        Me.AutoLabel7.Size = New System.Drawing.Size(31, 15)
        Me.AutoLabel7.TabIndex = 14
        Me.AutoLabel7.Text = "Telp"
        '
        'Telp
        '
        Me.Telp.BeforeTouchSize = New System.Drawing.Size(132, 21)
        Me.Telp.Enabled = False
        Me.Telp.Location = New System.Drawing.Point(538, 55)
        Me.Telp.Name = "Telp"
        Me.Telp.Size = New System.Drawing.Size(131, 21)
        Me.Telp.TabIndex = 7
        Me.Telp.ThemeName = "Default"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer1.Location = New System.Drawing.Point(12, 110)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.DGOrder)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(1323, 389)
        Me.SplitContainer1.SplitterDistance = 304
        Me.SplitContainer1.TabIndex = 35
        Me.SplitContainer1.TabStop = False
        '
        'DGOrder
        '
        Me.DGOrder.AllowUserToAddRows = False
        Me.DGOrder.AllowUserToDeleteRows = False
        Me.DGOrder.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGOrder.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CKodeBrg, Me.CNamaBrg, Me.CHargaBrg, Me.CDiskonCus, Me.CHargaDiskon, Me.CQtyOrder, Me.CQtySisa, Me.CQtyTerima, Me.CInputQty, Me.CJumlahCustomer, Me.CDiskon, Me.CSatuan, Me.CHargaSup, Me.CJumlahHargaSup, Me.CIsiPerdos, Me.CBruto, Me.dno_order})
        Me.DGOrder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGOrder.Location = New System.Drawing.Point(0, 0)
        Me.DGOrder.Name = "DGOrder"
        Me.DGOrder.Size = New System.Drawing.Size(1323, 304)
        Me.DGOrder.TabIndex = 0
        '
        'CKodeBrg
        '
        Me.CKodeBrg.HeaderText = "Kode Barang"
        Me.CKodeBrg.Name = "CKodeBrg"
        Me.CKodeBrg.ReadOnly = True
        Me.CKodeBrg.Width = 110
        '
        'CNamaBrg
        '
        Me.CNamaBrg.HeaderText = "Nama Barang"
        Me.CNamaBrg.Name = "CNamaBrg"
        Me.CNamaBrg.ReadOnly = True
        Me.CNamaBrg.Width = 200
        '
        'CHargaBrg
        '
        Me.CHargaBrg.HeaderText = "Harga Barang"
        Me.CHargaBrg.Name = "CHargaBrg"
        Me.CHargaBrg.ReadOnly = True
        Me.CHargaBrg.Width = 120
        '
        'CDiskonCus
        '
        Me.CDiskonCus.HeaderText = "Diskon"
        Me.CDiskonCus.Name = "CDiskonCus"
        '
        'CHargaDiskon
        '
        Me.CHargaDiskon.HeaderText = "Harga Stlh Diskon"
        Me.CHargaDiskon.Name = "CHargaDiskon"
        Me.CHargaDiskon.ReadOnly = True
        Me.CHargaDiskon.Width = 130
        '
        'CQtyOrder
        '
        Me.CQtyOrder.HeaderText = "Qty Order"
        Me.CQtyOrder.Name = "CQtyOrder"
        Me.CQtyOrder.ReadOnly = True
        '
        'CQtySisa
        '
        Me.CQtySisa.HeaderText = "Qty Sisa"
        Me.CQtySisa.Name = "CQtySisa"
        Me.CQtySisa.ReadOnly = True
        '
        'CQtyTerima
        '
        Me.CQtyTerima.HeaderText = "Qty Terima"
        Me.CQtyTerima.Name = "CQtyTerima"
        Me.CQtyTerima.ReadOnly = True
        Me.CQtyTerima.Visible = False
        '
        'CInputQty
        '
        Me.CInputQty.HeaderText = "QtyInput"
        Me.CInputQty.Name = "CInputQty"
        '
        'CJumlahCustomer
        '
        Me.CJumlahCustomer.HeaderText = "Jumlah"
        Me.CJumlahCustomer.Name = "CJumlahCustomer"
        Me.CJumlahCustomer.ReadOnly = True
        Me.CJumlahCustomer.Width = 200
        '
        'CDiskon
        '
        Me.CDiskon.HeaderText = "DiskonRp"
        Me.CDiskon.Name = "CDiskon"
        Me.CDiskon.ReadOnly = True
        Me.CDiskon.Visible = False
        '
        'CSatuan
        '
        Me.CSatuan.HeaderText = "Satuan"
        Me.CSatuan.Name = "CSatuan"
        Me.CSatuan.ReadOnly = True
        '
        'CHargaSup
        '
        Me.CHargaSup.HeaderText = "DiskonSup"
        Me.CHargaSup.Name = "CHargaSup"
        '
        'CJumlahHargaSup
        '
        Me.CJumlahHargaSup.HeaderText = "Jumlah Sup"
        Me.CJumlahHargaSup.Name = "CJumlahHargaSup"
        '
        'CIsiPerdos
        '
        Me.CIsiPerdos.HeaderText = "IsiPerDos"
        Me.CIsiPerdos.Name = "CIsiPerdos"
        '
        'CBruto
        '
        Me.CBruto.HeaderText = "Bruto"
        Me.CBruto.Name = "CBruto"
        Me.CBruto.Visible = False
        '
        'dno_order
        '
        Me.dno_order.HeaderText = "Dno_order"
        Me.dno_order.Name = "dno_order"
        Me.dno_order.ReadOnly = True
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.TotalCustomer)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.TotalHargaSup)
        Me.SplitContainer2.Panel2.Controls.Add(Me.BaruBtn)
        Me.SplitContainer2.Panel2.Controls.Add(Me.CetakBtn)
        Me.SplitContainer2.Panel2.Controls.Add(Me.SimpanBtn)
        Me.SplitContainer2.Size = New System.Drawing.Size(1323, 81)
        Me.SplitContainer2.SplitterDistance = 38
        Me.SplitContainer2.TabIndex = 35
        '
        'TotalCustomer
        '
        Me.TotalCustomer.AccessibilityEnabled = True
        Me.TotalCustomer.BackGroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.TotalCustomer.BeforeTouchSize = New System.Drawing.Size(132, 21)
        Me.TotalCustomer.DecimalValue = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.TotalCustomer.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TotalCustomer.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalCustomer.Location = New System.Drawing.Point(0, 8)
        Me.TotalCustomer.Name = "TotalCustomer"
        Me.TotalCustomer.Size = New System.Drawing.Size(1323, 30)
        Me.TotalCustomer.TabIndex = 35
        Me.TotalCustomer.Text = "Rp0,00"
        Me.TotalCustomer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TotalCustomer.ThemeName = "Default"
        '
        'TotalHargaSup
        '
        Me.TotalHargaSup.AccessibilityEnabled = True
        Me.TotalHargaSup.BeforeTouchSize = New System.Drawing.Size(132, 21)
        Me.TotalHargaSup.DecimalValue = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.TotalHargaSup.Location = New System.Drawing.Point(1041, 4)
        Me.TotalHargaSup.Name = "TotalHargaSup"
        Me.TotalHargaSup.Size = New System.Drawing.Size(279, 21)
        Me.TotalHargaSup.TabIndex = 5
        Me.TotalHargaSup.Text = "Rp0,00"
        Me.TotalHargaSup.ThemeName = "Default"
        Me.TotalHargaSup.Visible = False
        '
        'BaruBtn
        '
        Me.BaruBtn.Location = New System.Drawing.Point(10, 4)
        Me.BaruBtn.Name = "BaruBtn"
        Me.BaruBtn.Size = New System.Drawing.Size(90, 31)
        Me.BaruBtn.TabIndex = 4
        Me.BaruBtn.Text = "Baru"
        Me.BaruBtn.UseVisualStyleBackColor = True
        '
        'CetakBtn
        '
        Me.CetakBtn.Enabled = False
        Me.CetakBtn.Location = New System.Drawing.Point(202, 4)
        Me.CetakBtn.Name = "CetakBtn"
        Me.CetakBtn.Size = New System.Drawing.Size(90, 31)
        Me.CetakBtn.TabIndex = 1
        Me.CetakBtn.Text = "Cetak"
        Me.CetakBtn.UseVisualStyleBackColor = True
        '
        'SimpanBtn
        '
        Me.SimpanBtn.Location = New System.Drawing.Point(106, 4)
        Me.SimpanBtn.Name = "SimpanBtn"
        Me.SimpanBtn.Size = New System.Drawing.Size(90, 31)
        Me.SimpanBtn.TabIndex = 0
        Me.SimpanBtn.Text = "Simpan"
        Me.SimpanBtn.UseVisualStyleBackColor = True
        '
        'TutupBtn
        '
        Me.TutupBtn.Location = New System.Drawing.Point(1245, 72)
        Me.TutupBtn.Name = "TutupBtn"
        Me.TutupBtn.Size = New System.Drawing.Size(90, 31)
        Me.TutupBtn.TabIndex = 2
        Me.TutupBtn.Text = "Tutup Form"
        Me.TutupBtn.UseVisualStyleBackColor = True
        '
        'AcBarang
        '
        Me.AcBarang.HeaderFont = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.AcBarang.ItemFont = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.AcBarang.MetroColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.AcBarang.ParentForm = Me
        Me.AcBarang.ShowColumnHeader = True
        Me.AcBarang.ThemeName = "Default"
        '
        'AutoLabel17
        '
        Me.AutoLabel17.DY = -19
        Me.AutoLabel17.LabeledControl = Me.TglJatuhTempo
        Me.AutoLabel17.Location = New System.Drawing.Point(675, 65)
        Me.AutoLabel17.Name = "AutoLabel17"
        Me.AutoLabel17.Position = Syncfusion.Windows.Forms.Tools.AutoLabelPosition.Top
        Me.AutoLabel17.Size = New System.Drawing.Size(99, 15)
        Me.AutoLabel17.TabIndex = 39
        Me.AutoLabel17.Text = "Tgl Jatuh Tempo"
        '
        'TglJatuhTempo
        '
        Me.TglJatuhTempo.Border3DStyle = System.Windows.Forms.Border3DStyle.Flat
        Me.TglJatuhTempo.BorderColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.TglJatuhTempo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        '
        '
        Me.TglJatuhTempo.Calendar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TglJatuhTempo.Calendar.DayNamesFont = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TglJatuhTempo.Calendar.DaysFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TglJatuhTempo.Calendar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TglJatuhTempo.Calendar.GridLines = Syncfusion.Windows.Forms.Grid.GridBorderStyle.Solid
        Me.TglJatuhTempo.Calendar.HeaderEndColor = System.Drawing.Color.White
        Me.TglJatuhTempo.Calendar.HeaderFont = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TglJatuhTempo.Calendar.HeaderStartColor = System.Drawing.Color.White
        Me.TglJatuhTempo.Calendar.HighlightColor = System.Drawing.Color.Black
        Me.TglJatuhTempo.Calendar.Location = New System.Drawing.Point(0, 0)
        Me.TglJatuhTempo.Calendar.MetroColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.TglJatuhTempo.Calendar.Name = "monthCalendar"
        Me.TglJatuhTempo.Calendar.ScrollButtonSize = New System.Drawing.Size(28, 28)
        Me.TglJatuhTempo.Calendar.Style = Syncfusion.Windows.Forms.VisualStyle.Metro
        Me.TglJatuhTempo.Calendar.TabIndex = 0
        '
        '
        '
        Me.TglJatuhTempo.Calendar.TodayButton.AutoSize = True
        Me.TglJatuhTempo.Calendar.TodayButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.TglJatuhTempo.Calendar.TodayButton.ForeColor = System.Drawing.Color.White
        Me.TglJatuhTempo.Calendar.TodayButton.Location = New System.Drawing.Point(0, 0)
        Me.TglJatuhTempo.Calendar.TodayButton.Margin = New System.Windows.Forms.Padding(19, 3, 19, 3)
        Me.TglJatuhTempo.Calendar.TodayButton.ThemeName = "Metro"
        '
        '
        '
        Me.TglJatuhTempo.Calendar.NoneButton.AutoSize = True
        Me.TglJatuhTempo.Calendar.NoneButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.TglJatuhTempo.Calendar.NoneButton.ForeColor = System.Drawing.Color.White
        Me.TglJatuhTempo.Calendar.NoneButton.Location = New System.Drawing.Point(78, 0)
        Me.TglJatuhTempo.Calendar.NoneButton.Margin = New System.Windows.Forms.Padding(19, 3, 19, 3)
        Me.TglJatuhTempo.Calendar.NoneButton.ThemeName = "Metro"
        Me.TglJatuhTempo.CalendarSize = New System.Drawing.Size(189, 176)
        Me.TglJatuhTempo.CustomFormat = "dd-MM-yyyy"
        Me.TglJatuhTempo.DropDownImage = Nothing
        Me.TglJatuhTempo.DropDownNormalColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.TglJatuhTempo.DropDownPressedColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.TglJatuhTempo.DropDownSelectedColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.TglJatuhTempo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TglJatuhTempo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.TglJatuhTempo.Location = New System.Drawing.Point(675, 84)
        Me.TglJatuhTempo.MetroColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.TglJatuhTempo.MinValue = New Date(CType(0, Long))
        Me.TglJatuhTempo.Name = "TglJatuhTempo"
        Me.TglJatuhTempo.ShowCheckBox = False
        Me.TglJatuhTempo.Size = New System.Drawing.Size(125, 20)
        Me.TglJatuhTempo.Style = Syncfusion.Windows.Forms.VisualStyle.Metro
        Me.TglJatuhTempo.TabIndex = 10
        Me.TglJatuhTempo.Value = New Date(2018, 10, 19, 8, 51, 19, 72)
        '
        'JatuhTempo
        '
        Me.JatuhTempo.AccessibilityEnabled = True
        Me.JatuhTempo.BeforeTouchSize = New System.Drawing.Size(132, 21)
        Me.JatuhTempo.IntegerValue = CType(1, Long)
        Me.JatuhTempo.Location = New System.Drawing.Point(806, 82)
        Me.JatuhTempo.Name = "JatuhTempo"
        Me.JatuhTempo.Size = New System.Drawing.Size(84, 21)
        Me.JatuhTempo.TabIndex = 9
        Me.JatuhTempo.Text = "1"
        Me.JatuhTempo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.JatuhTempo.ThemeName = "Default"
        '
        'AutoLabel18
        '
        Me.AutoLabel18.Location = New System.Drawing.Point(806, 64)
        Me.AutoLabel18.Name = "AutoLabel18"
        Me.AutoLabel18.Size = New System.Drawing.Size(36, 15)
        Me.AutoLabel18.TabIndex = 41
        Me.AutoLabel18.Text = "Term"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(1053, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(294, 31)
        Me.Label1.TabIndex = 49
        Me.Label1.Text = "Edit Faktur Penjualan"
        '
        'CusAuto
        '
        Me.CusAuto.HeaderFont = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.CusAuto.ItemFont = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.CusAuto.MetroColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.CusAuto.ParentForm = Me
        Me.CusAuto.ThemeName = "Default"
        '
        'AutoLabel19
        '
        Me.AutoLabel19.DX = -57
        Me.AutoLabel19.DY = 4
        Me.AutoLabel19.LabeledControl = Me.SupplCombo
        Me.AutoLabel19.Location = New System.Drawing.Point(21, 79)
        Me.AutoLabel19.Name = "AutoLabel19"
        Me.AutoLabel19.Size = New System.Drawing.Size(53, 15)
        Me.AutoLabel19.TabIndex = 57
        Me.AutoLabel19.Text = "Supplier"
        '
        'SupplCombo
        '
        Me.SupplCombo.BackColor = System.Drawing.Color.White
        Me.SupplCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupplCombo.Height = 21
        Me.SupplCombo.Location = New System.Drawing.Point(78, 75)
        Me.SupplCombo.Name = "SupplCombo"
        Me.SupplCombo.Size = New System.Drawing.Size(242, 21)
        Me.SupplCombo.TabIndex = 5
        Me.SupplCombo.TextBoxHeight = 21
        Me.SupplCombo.ThemeName = "Metro"
        '
        'AutoLabel20
        '
        Me.AutoLabel20.DX = -67
        Me.AutoLabel20.DY = 3
        Me.AutoLabel20.LabeledControl = Me.NoFaktur
        Me.AutoLabel20.Location = New System.Drawing.Point(11, 6)
        Me.AutoLabel20.Name = "AutoLabel20"
        Me.AutoLabel20.Size = New System.Drawing.Size(63, 15)
        Me.AutoLabel20.TabIndex = 60
        Me.AutoLabel20.Text = "No. Faktur"
        '
        'NoFaktur
        '
        Me.NoFaktur.BeforeTouchSize = New System.Drawing.Size(132, 21)
        Me.NoFaktur.Enabled = False
        Me.NoFaktur.Location = New System.Drawing.Point(78, 3)
        Me.NoFaktur.Name = "NoFaktur"
        Me.NoFaktur.Size = New System.Drawing.Size(185, 21)
        Me.NoFaktur.TabIndex = 1
        Me.NoFaktur.ThemeName = "Default"
        '
        'AutoLabel14
        '
        Me.AutoLabel14.DX = -95
        Me.AutoLabel14.DY = 3
        Me.AutoLabel14.LabeledControl = Me.no_suratjalan
        Me.AutoLabel14.Location = New System.Drawing.Point(280, 6)
        Me.AutoLabel14.Name = "AutoLabel14"
        Me.AutoLabel14.Size = New System.Drawing.Size(91, 15)
        Me.AutoLabel14.TabIndex = 62
        Me.AutoLabel14.Text = "No. Surat Jalan"
        '
        'no_suratjalan
        '
        Me.no_suratjalan.BeforeTouchSize = New System.Drawing.Size(132, 21)
        Me.no_suratjalan.Location = New System.Drawing.Point(375, 3)
        Me.no_suratjalan.Name = "no_suratjalan"
        Me.no_suratjalan.Size = New System.Drawing.Size(294, 21)
        Me.no_suratjalan.TabIndex = 2
        Me.no_suratjalan.ThemeName = "Default"
        '
        'IdSupLbl
        '
        Me.IdSupLbl.Location = New System.Drawing.Point(216, 55)
        Me.IdSupLbl.Name = "IdSupLbl"
        Me.IdSupLbl.Size = New System.Drawing.Size(53, 15)
        Me.IdSupLbl.TabIndex = 63
        Me.IdSupLbl.Text = "Supplier"
        '
        'LoadBrgBtn
        '
        Me.LoadBrgBtn.BackColor = System.Drawing.Color.Cornsilk
        Me.LoadBrgBtn.BeforeTouchSize = New System.Drawing.Size(111, 29)
        Me.LoadBrgBtn.Location = New System.Drawing.Point(896, 75)
        Me.LoadBrgBtn.Name = "LoadBrgBtn"
        Me.LoadBrgBtn.Size = New System.Drawing.Size(111, 29)
        Me.LoadBrgBtn.TabIndex = 4
        Me.LoadBrgBtn.Text = "Load Item"
        '
        'LoadOrderBtn
        '
        Me.LoadOrderBtn.BeforeTouchSize = New System.Drawing.Size(53, 27)
        Me.LoadOrderBtn.Location = New System.Drawing.Point(216, 25)
        Me.LoadOrderBtn.Name = "LoadOrderBtn"
        Me.LoadOrderBtn.Size = New System.Drawing.Size(53, 27)
        Me.LoadOrderBtn.TabIndex = 3
        Me.LoadOrderBtn.Text = "Order"
        '
        'AutoLabel8
        '
        Me.AutoLabel8.DX = -113
        Me.AutoLabel8.DY = 3
        Me.AutoLabel8.LabeledControl = Me.OrderSup
        Me.AutoLabel8.Location = New System.Drawing.Point(674, 8)
        Me.AutoLabel8.Name = "AutoLabel8"
        Me.AutoLabel8.Size = New System.Drawing.Size(109, 15)
        Me.AutoLabel8.TabIndex = 67
        Me.AutoLabel8.Text = "No. Order Supplier"
        '
        'OrderSup
        '
        Me.OrderSup.BeforeTouchSize = New System.Drawing.Size(132, 21)
        Me.OrderSup.Location = New System.Drawing.Point(787, 5)
        Me.OrderSup.Name = "OrderSup"
        Me.OrderSup.ReadOnly = True
        Me.OrderSup.Size = New System.Drawing.Size(132, 21)
        Me.OrderSup.TabIndex = 66
        Me.OrderSup.ThemeName = "Default"
        '
        'ButtonAdv1
        '
        Me.ButtonAdv1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ButtonAdv1.BeforeTouchSize = New System.Drawing.Size(104, 29)
        Me.ButtonAdv1.Location = New System.Drawing.Point(1013, 74)
        Me.ButtonAdv1.Name = "ButtonAdv1"
        Me.ButtonAdv1.Size = New System.Drawing.Size(104, 29)
        Me.ButtonAdv1.TabIndex = 68
        Me.ButtonAdv1.Text = "Delete Item"
        '
        'EditFaktur
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1347, 511)
        Me.Controls.Add(Me.ButtonAdv1)
        Me.Controls.Add(Me.AutoLabel8)
        Me.Controls.Add(Me.OrderSup)
        Me.Controls.Add(Me.TutupBtn)
        Me.Controls.Add(Me.LoadOrderBtn)
        Me.Controls.Add(Me.LoadBrgBtn)
        Me.Controls.Add(Me.IdSupLbl)
        Me.Controls.Add(Me.AutoLabel14)
        Me.Controls.Add(Me.no_suratjalan)
        Me.Controls.Add(Me.AutoLabel20)
        Me.Controls.Add(Me.NoFaktur)
        Me.Controls.Add(Me.AutoLabel19)
        Me.Controls.Add(Me.SupplCombo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.AutoLabel18)
        Me.Controls.Add(Me.JatuhTempo)
        Me.Controls.Add(Me.AutoLabel17)
        Me.Controls.Add(Me.TglJatuhTempo)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.AutoLabel7)
        Me.Controls.Add(Me.Telp)
        Me.Controls.Add(Me.AutoLabel6)
        Me.Controls.Add(Me.Alamat)
        Me.Controls.Add(Me.AutoLabel5)
        Me.Controls.Add(Me.Contact)
        Me.Controls.Add(Me.AutoLabel4)
        Me.Controls.Add(Me.namaToko)
        Me.Controls.Add(Me.AutoLabel3)
        Me.Controls.Add(Me.AutoLabel2)
        Me.Controls.Add(Me.TglOrder)
        Me.Controls.Add(Me.AutoLabel1)
        Me.Controls.Add(Me.idcustomer)
        Me.Controls.Add(Me.NoOrderEdit)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "EditFaktur"
        Me.Text = "Edit Faktur Penjualan"
        CType(Me.NoOrderEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.idcustomer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TglOrder.Calendar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TglOrder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.namaToko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Contact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alamat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Telp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.DGOrder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.TotalCustomer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalHargaSup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcBarang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TglJatuhTempo.Calendar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TglJatuhTempo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JatuhTempo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CusAuto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupplCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NoFaktur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.no_suratjalan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderSup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NoOrderEdit As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents idcustomer As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents AutoLabel1 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents TglOrder As Syncfusion.Windows.Forms.Tools.DateTimePickerAdv
    Friend WithEvents AutoLabel2 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents AutoLabel3 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents AutoLabel4 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents namaToko As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents AutoLabel5 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents Contact As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents AutoLabel6 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents Alamat As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents AutoLabel7 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents Telp As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents DGOrder As DataGridView
    Friend WithEvents AcBarang As Syncfusion.Windows.Forms.Tools.AutoComplete
    Friend WithEvents AutoLabel17 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents TglJatuhTempo As Syncfusion.Windows.Forms.Tools.DateTimePickerAdv
    Friend WithEvents AutoLabel18 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents JatuhTempo As Syncfusion.Windows.Forms.Tools.IntegerTextBox
    Friend WithEvents SplitContainer2 As SplitContainer
    Friend WithEvents TotalCustomer As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
    Friend WithEvents SimpanBtn As Button
    Friend WithEvents CetakBtn As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents CusAuto As Syncfusion.Windows.Forms.Tools.AutoComplete
    Friend WithEvents TutupBtn As Button
    Friend WithEvents BaruBtn As Button
    Friend WithEvents AutoLabel19 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents SupplCombo As Syncfusion.Windows.Forms.Tools.ComboBoxAdv
    Friend WithEvents AutoLabel20 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents NoFaktur As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents AutoLabel14 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents no_suratjalan As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents IdSupLbl As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents LoadOrderBtn As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents LoadBrgBtn As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents TotalHargaSup As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
    Friend WithEvents AutoLabel8 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents OrderSup As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents ButtonAdv1 As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents CKodeBrg As DataGridViewTextBoxColumn
    Friend WithEvents CNamaBrg As DataGridViewTextBoxColumn
    Friend WithEvents CHargaBrg As DataGridViewTextBoxColumn
    Friend WithEvents CDiskonCus As DataGridViewTextBoxColumn
    Friend WithEvents CHargaDiskon As DataGridViewTextBoxColumn
    Friend WithEvents CQtyOrder As DataGridViewTextBoxColumn
    Friend WithEvents CQtySisa As DataGridViewTextBoxColumn
    Friend WithEvents CQtyTerima As DataGridViewTextBoxColumn
    Friend WithEvents CInputQty As DataGridViewTextBoxColumn
    Friend WithEvents CJumlahCustomer As DataGridViewTextBoxColumn
    Friend WithEvents CDiskon As DataGridViewTextBoxColumn
    Friend WithEvents CSatuan As DataGridViewTextBoxColumn
    Friend WithEvents CHargaSup As DataGridViewTextBoxColumn
    Friend WithEvents CJumlahHargaSup As DataGridViewTextBoxColumn
    Friend WithEvents CIsiPerdos As DataGridViewTextBoxColumn
    Friend WithEvents CBruto As DataGridViewTextBoxColumn
    Friend WithEvents dno_order As DataGridViewTextBoxColumn
End Class
