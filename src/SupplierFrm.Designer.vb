<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SupplierFrm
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
        Me.components = New System.ComponentModel.Container()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DGBarang = New System.Windows.Forms.DataGridView()
        Me.DGSupplier = New System.Windows.Forms.DataGridView()
        Me.AutoLabel5 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.Telp = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.Supplier = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.AutoLabel4 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.Alamat = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.Contact = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.AutoLabel3 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.AutoLabel2 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.AutoLabel1 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.idSupplier = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.atasNama = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.AutoLabel8 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.Bank = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.AutoLabel7 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.AutoLabel6 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.Norek = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ButtonAdv1 = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.display = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.FilterTxt = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.AkunHPP = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.AutoLabel13 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.NoHPP = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.AutoLabel14 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.AkunPersediaan = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.AutoLabel11 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.NoPersediaan = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.AutoLabel12 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.JatuhTempoSup = New Syncfusion.Windows.Forms.Tools.IntegerTextBox()
        Me.AutoLabel15 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.NamaAkun = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.AutoLabel9 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.noPendapatan = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.AutoLabel10 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.HapusBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.TutupBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.SimpanBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.TambahBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DGBarang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGSupplier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Telp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Supplier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alamat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Contact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.idSupplier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.atasNama, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Norek, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.FilterTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.AkunHPP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NoHPP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.AkunPersediaan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NoPersediaan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.JatuhTempoSup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.NamaAkun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.noPendapatan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DGBarang)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(913, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(444, 547)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Data Barang"
        '
        'DGBarang
        '
        Me.DGBarang.AllowUserToAddRows = False
        Me.DGBarang.AllowUserToDeleteRows = False
        Me.DGBarang.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGBarang.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGBarang.Location = New System.Drawing.Point(3, 19)
        Me.DGBarang.Name = "DGBarang"
        Me.DGBarang.Size = New System.Drawing.Size(438, 525)
        Me.DGBarang.TabIndex = 0
        '
        'DGSupplier
        '
        Me.DGSupplier.AllowUserToAddRows = False
        Me.DGSupplier.AllowUserToDeleteRows = False
        Me.DGSupplier.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGSupplier.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGSupplier.Location = New System.Drawing.Point(0, 0)
        Me.DGSupplier.MultiSelect = False
        Me.DGSupplier.Name = "DGSupplier"
        Me.DGSupplier.ReadOnly = True
        Me.DGSupplier.Size = New System.Drawing.Size(897, 141)
        Me.DGSupplier.TabIndex = 12
        '
        'AutoLabel5
        '
        Me.AutoLabel5.DX = -35
        Me.AutoLabel5.DY = 3
        Me.AutoLabel5.LabeledControl = Me.Telp
        Me.AutoLabel5.Location = New System.Drawing.Point(48, 146)
        Me.AutoLabel5.Name = "AutoLabel5"
        Me.AutoLabel5.Size = New System.Drawing.Size(31, 15)
        Me.AutoLabel5.TabIndex = 10
        Me.AutoLabel5.Text = "Telp"
        '
        'Telp
        '
        Me.Telp.BeforeTouchSize = New System.Drawing.Size(236, 21)
        Me.Telp.Location = New System.Drawing.Point(83, 143)
        Me.Telp.Name = "Telp"
        Me.Telp.Size = New System.Drawing.Size(263, 21)
        Me.Telp.TabIndex = 4
        Me.Telp.ThemeName = "Default"
        '
        'Supplier
        '
        Me.Supplier.BeforeTouchSize = New System.Drawing.Size(236, 21)
        Me.Supplier.Location = New System.Drawing.Point(82, 62)
        Me.Supplier.Name = "Supplier"
        Me.Supplier.Size = New System.Drawing.Size(391, 21)
        Me.Supplier.TabIndex = 1
        Me.Supplier.ThemeName = "Default"
        '
        'AutoLabel4
        '
        Me.AutoLabel4.DX = -49
        Me.AutoLabel4.DY = 3
        Me.AutoLabel4.LabeledControl = Me.Alamat
        Me.AutoLabel4.Location = New System.Drawing.Point(33, 119)
        Me.AutoLabel4.Name = "AutoLabel4"
        Me.AutoLabel4.Size = New System.Drawing.Size(45, 15)
        Me.AutoLabel4.TabIndex = 9
        Me.AutoLabel4.Text = "Alamat"
        '
        'Alamat
        '
        Me.Alamat.BeforeTouchSize = New System.Drawing.Size(236, 21)
        Me.Alamat.Location = New System.Drawing.Point(82, 116)
        Me.Alamat.Name = "Alamat"
        Me.Alamat.Size = New System.Drawing.Size(390, 21)
        Me.Alamat.TabIndex = 3
        Me.Alamat.ThemeName = "Default"
        '
        'Contact
        '
        Me.Contact.BeforeTouchSize = New System.Drawing.Size(236, 21)
        Me.Contact.Location = New System.Drawing.Point(82, 89)
        Me.Contact.Name = "Contact"
        Me.Contact.Size = New System.Drawing.Size(261, 21)
        Me.Contact.TabIndex = 2
        Me.Contact.ThemeName = "Default"
        '
        'AutoLabel3
        '
        Me.AutoLabel3.DX = -52
        Me.AutoLabel3.DY = 3
        Me.AutoLabel3.LabeledControl = Me.Contact
        Me.AutoLabel3.Location = New System.Drawing.Point(30, 92)
        Me.AutoLabel3.Name = "AutoLabel3"
        Me.AutoLabel3.Size = New System.Drawing.Size(48, 15)
        Me.AutoLabel3.TabIndex = 8
        Me.AutoLabel3.Text = "Contact"
        '
        'AutoLabel2
        '
        Me.AutoLabel2.DX = -57
        Me.AutoLabel2.DY = 3
        Me.AutoLabel2.LabeledControl = Me.Supplier
        Me.AutoLabel2.Location = New System.Drawing.Point(25, 65)
        Me.AutoLabel2.Name = "AutoLabel2"
        Me.AutoLabel2.Size = New System.Drawing.Size(53, 15)
        Me.AutoLabel2.TabIndex = 7
        Me.AutoLabel2.Text = "Supplier"
        '
        'AutoLabel1
        '
        Me.AutoLabel1.DX = -72
        Me.AutoLabel1.DY = 3
        Me.AutoLabel1.LabeledControl = Me.idSupplier
        Me.AutoLabel1.Location = New System.Drawing.Point(11, 38)
        Me.AutoLabel1.Name = "AutoLabel1"
        Me.AutoLabel1.Size = New System.Drawing.Size(68, 15)
        Me.AutoLabel1.TabIndex = 6
        Me.AutoLabel1.Text = "ID Supplier"
        '
        'idSupplier
        '
        Me.idSupplier.BeforeTouchSize = New System.Drawing.Size(236, 21)
        Me.idSupplier.Enabled = False
        Me.idSupplier.Location = New System.Drawing.Point(83, 35)
        Me.idSupplier.Name = "idSupplier"
        Me.idSupplier.Size = New System.Drawing.Size(154, 21)
        Me.idSupplier.TabIndex = 0
        Me.idSupplier.ThemeName = "Default"
        '
        'atasNama
        '
        Me.atasNama.BeforeTouchSize = New System.Drawing.Size(236, 21)
        Me.atasNama.Location = New System.Drawing.Point(134, 76)
        Me.atasNama.Name = "atasNama"
        Me.atasNama.Size = New System.Drawing.Size(234, 21)
        Me.atasNama.TabIndex = 2
        Me.atasNama.ThemeName = "Default"
        '
        'AutoLabel8
        '
        Me.AutoLabel8.DX = -71
        Me.AutoLabel8.DY = 3
        Me.AutoLabel8.LabeledControl = Me.atasNama
        Me.AutoLabel8.Location = New System.Drawing.Point(63, 79)
        Me.AutoLabel8.Name = "AutoLabel8"
        Me.AutoLabel8.Size = New System.Drawing.Size(67, 15)
        Me.AutoLabel8.TabIndex = 12
        Me.AutoLabel8.Text = "Atas Nama"
        '
        'Bank
        '
        Me.Bank.BeforeTouchSize = New System.Drawing.Size(236, 21)
        Me.Bank.Location = New System.Drawing.Point(132, 49)
        Me.Bank.Name = "Bank"
        Me.Bank.Size = New System.Drawing.Size(234, 21)
        Me.Bank.TabIndex = 1
        Me.Bank.ThemeName = "Default"
        '
        'AutoLabel7
        '
        Me.AutoLabel7.DX = -39
        Me.AutoLabel7.DY = 3
        Me.AutoLabel7.LabeledControl = Me.Bank
        Me.AutoLabel7.Location = New System.Drawing.Point(93, 52)
        Me.AutoLabel7.Name = "AutoLabel7"
        Me.AutoLabel7.Size = New System.Drawing.Size(35, 15)
        Me.AutoLabel7.TabIndex = 10
        Me.AutoLabel7.Text = "Bank"
        '
        'AutoLabel6
        '
        Me.AutoLabel6.DX = -83
        Me.AutoLabel6.DY = 3
        Me.AutoLabel6.LabeledControl = Me.Norek
        Me.AutoLabel6.Location = New System.Drawing.Point(49, 25)
        Me.AutoLabel6.Name = "AutoLabel6"
        Me.AutoLabel6.Size = New System.Drawing.Size(79, 15)
        Me.AutoLabel6.TabIndex = 8
        Me.AutoLabel6.Text = "No.Rekening"
        '
        'Norek
        '
        Me.Norek.BeforeTouchSize = New System.Drawing.Size(236, 21)
        Me.Norek.Location = New System.Drawing.Point(132, 22)
        Me.Norek.Name = "Norek"
        Me.Norek.Size = New System.Drawing.Size(236, 21)
        Me.Norek.TabIndex = 0
        Me.Norek.ThemeName = "Default"
        '
        'Timer1
        '
        Me.Timer1.Interval = 750
        '
        'ButtonAdv1
        '
        Me.ButtonAdv1.BeforeTouchSize = New System.Drawing.Size(150, 32)
        Me.ButtonAdv1.Location = New System.Drawing.Point(368, 319)
        Me.ButtonAdv1.Name = "ButtonAdv1"
        Me.ButtonAdv1.Size = New System.Drawing.Size(150, 32)
        Me.ButtonAdv1.TabIndex = 19
        Me.ButtonAdv1.Text = "Impor Data Barang"
        '
        'display
        '
        Me.display.AutoSize = True
        Me.display.Dock = System.Windows.Forms.DockStyle.Right
        Me.display.Location = New System.Drawing.Point(897, 0)
        Me.display.Name = "display"
        Me.display.Size = New System.Drawing.Size(0, 15)
        Me.display.TabIndex = 16
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.atasNama)
        Me.GroupBox1.Controls.Add(Me.AutoLabel8)
        Me.GroupBox1.Controls.Add(Me.Bank)
        Me.GroupBox1.Controls.Add(Me.AutoLabel7)
        Me.GroupBox1.Controls.Add(Me.Norek)
        Me.GroupBox1.Controls.Add(Me.AutoLabel6)
        Me.GroupBox1.Location = New System.Drawing.Point(503, 19)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(374, 112)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Bank Info"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Left
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.FilterTxt)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox6)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox5)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ButtonAdv1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.display)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.HapusBtn)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TutupBtn)
        Me.SplitContainer1.Panel1.Controls.Add(Me.SimpanBtn)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TambahBtn)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.DGSupplier)
        Me.SplitContainer1.Size = New System.Drawing.Size(897, 547)
        Me.SplitContainer1.SplitterDistance = 400
        Me.SplitContainer1.SplitterWidth = 6
        Me.SplitContainer1.TabIndex = 2
        Me.SplitContainer1.TabStop = False
        '
        'FilterTxt
        '
        Me.FilterTxt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FilterTxt.BeforeTouchSize = New System.Drawing.Size(236, 21)
        Me.FilterTxt.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.FilterTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilterTxt.Location = New System.Drawing.Point(0, 374)
        Me.FilterTxt.Name = "FilterTxt"
        Me.FilterTxt.Size = New System.Drawing.Size(897, 26)
        Me.FilterTxt.TabIndex = 22
        Me.FilterTxt.ThemeName = "Default"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.AkunHPP)
        Me.GroupBox6.Controls.Add(Me.AutoLabel13)
        Me.GroupBox6.Controls.Add(Me.NoHPP)
        Me.GroupBox6.Controls.Add(Me.AutoLabel14)
        Me.GroupBox6.Location = New System.Drawing.Point(503, 232)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(374, 79)
        Me.GroupBox6.TabIndex = 21
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Akun HPP"
        '
        'AkunHPP
        '
        Me.AkunHPP.BeforeTouchSize = New System.Drawing.Size(236, 21)
        Me.AkunHPP.Location = New System.Drawing.Point(130, 47)
        Me.AkunHPP.Name = "AkunHPP"
        Me.AkunHPP.Size = New System.Drawing.Size(234, 21)
        Me.AkunHPP.TabIndex = 1
        Me.AkunHPP.ThemeName = "Default"
        '
        'AutoLabel13
        '
        Me.AutoLabel13.DX = -75
        Me.AutoLabel13.DY = 3
        Me.AutoLabel13.LabeledControl = Me.AkunHPP
        Me.AutoLabel13.Location = New System.Drawing.Point(55, 50)
        Me.AutoLabel13.Name = "AutoLabel13"
        Me.AutoLabel13.Size = New System.Drawing.Size(71, 15)
        Me.AutoLabel13.TabIndex = 14
        Me.AutoLabel13.Text = "Nama Akun"
        '
        'NoHPP
        '
        Me.NoHPP.BeforeTouchSize = New System.Drawing.Size(236, 21)
        Me.NoHPP.Enabled = False
        Me.NoHPP.Location = New System.Drawing.Point(130, 20)
        Me.NoHPP.Name = "NoHPP"
        Me.NoHPP.Size = New System.Drawing.Size(119, 21)
        Me.NoHPP.TabIndex = 0
        Me.NoHPP.ThemeName = "Default"
        '
        'AutoLabel14
        '
        Me.AutoLabel14.DX = -60
        Me.AutoLabel14.DY = 3
        Me.AutoLabel14.LabeledControl = Me.NoHPP
        Me.AutoLabel14.Location = New System.Drawing.Point(70, 23)
        Me.AutoLabel14.Name = "AutoLabel14"
        Me.AutoLabel14.Size = New System.Drawing.Size(56, 15)
        Me.AutoLabel14.TabIndex = 13
        Me.AutoLabel14.Text = "No. Akun"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.AkunPersediaan)
        Me.GroupBox5.Controls.Add(Me.AutoLabel11)
        Me.GroupBox5.Controls.Add(Me.NoPersediaan)
        Me.GroupBox5.Controls.Add(Me.AutoLabel12)
        Me.GroupBox5.Location = New System.Drawing.Point(19, 232)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(472, 79)
        Me.GroupBox5.TabIndex = 20
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Akun Persediaan"
        '
        'AkunPersediaan
        '
        Me.AkunPersediaan.BeforeTouchSize = New System.Drawing.Size(236, 21)
        Me.AkunPersediaan.Location = New System.Drawing.Point(130, 47)
        Me.AkunPersediaan.Name = "AkunPersediaan"
        Me.AkunPersediaan.Size = New System.Drawing.Size(234, 21)
        Me.AkunPersediaan.TabIndex = 1
        Me.AkunPersediaan.ThemeName = "Default"
        '
        'AutoLabel11
        '
        Me.AutoLabel11.DX = -75
        Me.AutoLabel11.DY = 3
        Me.AutoLabel11.LabeledControl = Me.AkunPersediaan
        Me.AutoLabel11.Location = New System.Drawing.Point(55, 50)
        Me.AutoLabel11.Name = "AutoLabel11"
        Me.AutoLabel11.Size = New System.Drawing.Size(71, 15)
        Me.AutoLabel11.TabIndex = 14
        Me.AutoLabel11.Text = "Nama Akun"
        '
        'NoPersediaan
        '
        Me.NoPersediaan.BeforeTouchSize = New System.Drawing.Size(236, 21)
        Me.NoPersediaan.Enabled = False
        Me.NoPersediaan.Location = New System.Drawing.Point(130, 20)
        Me.NoPersediaan.Name = "NoPersediaan"
        Me.NoPersediaan.Size = New System.Drawing.Size(119, 21)
        Me.NoPersediaan.TabIndex = 0
        Me.NoPersediaan.ThemeName = "Default"
        '
        'AutoLabel12
        '
        Me.AutoLabel12.DX = -60
        Me.AutoLabel12.DY = 3
        Me.AutoLabel12.LabeledControl = Me.NoPersediaan
        Me.AutoLabel12.Location = New System.Drawing.Point(70, 23)
        Me.AutoLabel12.Name = "AutoLabel12"
        Me.AutoLabel12.Size = New System.Drawing.Size(56, 15)
        Me.AutoLabel12.TabIndex = 13
        Me.AutoLabel12.Text = "No. Akun"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.JatuhTempoSup)
        Me.GroupBox4.Controls.Add(Me.AutoLabel15)
        Me.GroupBox4.Controls.Add(Me.idSupplier)
        Me.GroupBox4.Controls.Add(Me.AutoLabel1)
        Me.GroupBox4.Controls.Add(Me.AutoLabel2)
        Me.GroupBox4.Controls.Add(Me.Telp)
        Me.GroupBox4.Controls.Add(Me.Alamat)
        Me.GroupBox4.Controls.Add(Me.AutoLabel3)
        Me.GroupBox4.Controls.Add(Me.Contact)
        Me.GroupBox4.Controls.Add(Me.AutoLabel4)
        Me.GroupBox4.Controls.Add(Me.Supplier)
        Me.GroupBox4.Controls.Add(Me.AutoLabel5)
        Me.GroupBox4.Location = New System.Drawing.Point(19, 19)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(476, 207)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Identitas Supplier"
        '
        'JatuhTempoSup
        '
        Me.JatuhTempoSup.BeforeTouchSize = New System.Drawing.Size(236, 21)
        Me.JatuhTempoSup.IntegerValue = CType(1, Long)
        Me.JatuhTempoSup.Location = New System.Drawing.Point(83, 170)
        Me.JatuhTempoSup.Name = "JatuhTempoSup"
        Me.JatuhTempoSup.Size = New System.Drawing.Size(69, 21)
        Me.JatuhTempoSup.TabIndex = 5
        Me.JatuhTempoSup.Text = "1"
        Me.JatuhTempoSup.ThemeName = "Default"
        '
        'AutoLabel15
        '
        Me.AutoLabel15.Location = New System.Drawing.Point(6, 172)
        Me.AutoLabel15.Name = "AutoLabel15"
        Me.AutoLabel15.Size = New System.Drawing.Size(79, 15)
        Me.AutoLabel15.TabIndex = 12
        Me.AutoLabel15.Text = "Jatuh Tempo"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.NamaAkun)
        Me.GroupBox3.Controls.Add(Me.AutoLabel9)
        Me.GroupBox3.Controls.Add(Me.noPendapatan)
        Me.GroupBox3.Controls.Add(Me.AutoLabel10)
        Me.GroupBox3.Location = New System.Drawing.Point(503, 147)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(374, 79)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Akun Pendapatan"
        '
        'NamaAkun
        '
        Me.NamaAkun.BeforeTouchSize = New System.Drawing.Size(236, 21)
        Me.NamaAkun.Location = New System.Drawing.Point(130, 47)
        Me.NamaAkun.Name = "NamaAkun"
        Me.NamaAkun.Size = New System.Drawing.Size(234, 21)
        Me.NamaAkun.TabIndex = 1
        Me.NamaAkun.ThemeName = "Default"
        '
        'AutoLabel9
        '
        Me.AutoLabel9.DX = -75
        Me.AutoLabel9.DY = 3
        Me.AutoLabel9.LabeledControl = Me.NamaAkun
        Me.AutoLabel9.Location = New System.Drawing.Point(55, 50)
        Me.AutoLabel9.Name = "AutoLabel9"
        Me.AutoLabel9.Size = New System.Drawing.Size(71, 15)
        Me.AutoLabel9.TabIndex = 14
        Me.AutoLabel9.Text = "Nama Akun"
        '
        'noPendapatan
        '
        Me.noPendapatan.BeforeTouchSize = New System.Drawing.Size(236, 21)
        Me.noPendapatan.Enabled = False
        Me.noPendapatan.Location = New System.Drawing.Point(130, 20)
        Me.noPendapatan.Name = "noPendapatan"
        Me.noPendapatan.Size = New System.Drawing.Size(119, 21)
        Me.noPendapatan.TabIndex = 0
        Me.noPendapatan.ThemeName = "Default"
        '
        'AutoLabel10
        '
        Me.AutoLabel10.DX = -60
        Me.AutoLabel10.DY = 3
        Me.AutoLabel10.LabeledControl = Me.noPendapatan
        Me.AutoLabel10.Location = New System.Drawing.Point(70, 23)
        Me.AutoLabel10.Name = "AutoLabel10"
        Me.AutoLabel10.Size = New System.Drawing.Size(56, 15)
        Me.AutoLabel10.TabIndex = 13
        Me.AutoLabel10.Text = "No. Akun"
        '
        'HapusBtn
        '
        Me.HapusBtn.BeforeTouchSize = New System.Drawing.Size(150, 32)
        Me.HapusBtn.Location = New System.Drawing.Point(532, 319)
        Me.HapusBtn.Name = "HapusBtn"
        Me.HapusBtn.Size = New System.Drawing.Size(150, 32)
        Me.HapusBtn.TabIndex = 11
        Me.HapusBtn.Text = "Hapus Supplier"
        '
        'TutupBtn
        '
        Me.TutupBtn.BeforeTouchSize = New System.Drawing.Size(113, 32)
        Me.TutupBtn.Location = New System.Drawing.Point(690, 319)
        Me.TutupBtn.Name = "TutupBtn"
        Me.TutupBtn.Size = New System.Drawing.Size(113, 32)
        Me.TutupBtn.TabIndex = 10
        Me.TutupBtn.Text = "Tutup Form"
        '
        'SimpanBtn
        '
        Me.SimpanBtn.BeforeTouchSize = New System.Drawing.Size(113, 32)
        Me.SimpanBtn.Location = New System.Drawing.Point(248, 319)
        Me.SimpanBtn.Name = "SimpanBtn"
        Me.SimpanBtn.Size = New System.Drawing.Size(113, 32)
        Me.SimpanBtn.TabIndex = 7
        Me.SimpanBtn.Text = "Simpan"
        '
        'TambahBtn
        '
        Me.TambahBtn.BeforeTouchSize = New System.Drawing.Size(113, 32)
        Me.TambahBtn.Location = New System.Drawing.Point(128, 319)
        Me.TambahBtn.Name = "TambahBtn"
        Me.TambahBtn.Size = New System.Drawing.Size(113, 32)
        Me.TambahBtn.TabIndex = 8
        Me.TambahBtn.Text = "Tambah"
        '
        'SupplierFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1357, 547)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "SupplierFrm"
        Me.Text = "Form Data Supplier"
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.DGBarang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGSupplier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Telp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Supplier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alamat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Contact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.idSupplier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.atasNama, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Norek, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.FilterTxt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.AkunHPP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NoHPP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.AkunPersediaan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NoPersediaan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.JatuhTempoSup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.NamaAkun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.noPendapatan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DGSupplier As System.Windows.Forms.DataGridView
    Friend WithEvents DGBarang As System.Windows.Forms.DataGridView
    Friend WithEvents AutoLabel5 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents Telp As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents Supplier As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents AutoLabel4 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents Contact As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents AutoLabel3 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents AutoLabel2 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents AutoLabel1 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents idSupplier As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents atasNama As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents AutoLabel8 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents Bank As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents AutoLabel7 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents AutoLabel6 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents Norek As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ButtonAdv1 As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents display As System.Windows.Forms.Label
    Friend WithEvents Alamat As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents HapusBtn As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents TutupBtn As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents SimpanBtn As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents TambahBtn As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents NamaAkun As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents AutoLabel9 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents noPendapatan As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents AutoLabel10 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents AkunHPP As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents AutoLabel13 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents NoHPP As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents AutoLabel14 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents AkunPersediaan As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents AutoLabel11 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents NoPersediaan As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents AutoLabel12 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents JatuhTempoSup As Syncfusion.Windows.Forms.Tools.IntegerTextBox
    Friend WithEvents AutoLabel15 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents FilterTxt As Syncfusion.Windows.Forms.Tools.TextBoxExt
End Class
