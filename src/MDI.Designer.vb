<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MDI
    Inherits Syncfusion.Windows.Forms.Tools.RibbonForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDI))
        Me.RibbonControlAdv1 = New Syncfusion.Windows.Forms.Tools.RibbonControlAdv()
        Me.ToolStripTabItem1 = New Syncfusion.Windows.Forms.Tools.ToolStripTabItem()
        Me.ToolStripEx2 = New Syncfusion.Windows.Forms.Tools.ToolStripEx()
        Me.DataBarangTools = New System.Windows.Forms.ToolStripButton()
        Me.hapusTS = New System.Windows.Forms.ToolStripButton()
        Me.impor_TS = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripEx3 = New Syncfusion.Windows.Forms.Tools.ToolStripEx()
        Me.CustomerTool = New System.Windows.Forms.ToolStripButton()
        Me.SupplierTools = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripTabItem2 = New Syncfusion.Windows.Forms.Tools.ToolStripTabItem()
        Me.ToolStripEx4 = New Syncfusion.Windows.Forms.Tools.ToolStripEx()
        Me.TambahOrderTools = New System.Windows.Forms.ToolStripButton()
        Me.DataOrderTools = New System.Windows.Forms.ToolStripButton()
        Me.DataOrderSupTools = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ImporParamountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImporAlexisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripEx6 = New Syncfusion.Windows.Forms.Tools.ToolStripEx()
        Me.BarangTerkirimTools = New System.Windows.Forms.ToolStripButton()
        Me.EdFT = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripEx7 = New Syncfusion.Windows.Forms.Tools.ToolStripEx()
        Me.TerimaBayarTools = New System.Windows.Forms.ToolStripButton()
        Me.HistoryTerimaTools = New System.Windows.Forms.ToolStripButton()
        Me.KartuPiutangTools = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripEx10 = New Syncfusion.Windows.Forms.Tools.ToolStripEx()
        Me.BayHutangTol = New System.Windows.Forms.ToolStripButton()
        Me.HistoryPelunasanSup = New System.Windows.Forms.ToolStripButton()
        Me.KhTool = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripEx11 = New Syncfusion.Windows.Forms.Tools.ToolStripEx()
        Me.KasKeluarTools = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripTabItem3 = New Syncfusion.Windows.Forms.Tools.ToolStripTabItem()
        Me.ToolStripEx5 = New Syncfusion.Windows.Forms.Tools.ToolStripEx()
        Me.no_akunTool = New System.Windows.Forms.ToolStripButton()
        Me.JurnalTools = New System.Windows.Forms.ToolStripButton()
        Me.BukuBesarTol = New System.Windows.Forms.ToolStripButton()
        Me.NeracaTools = New System.Windows.Forms.ToolStripButton()
        Me.LaporanKeuangan = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripTabItem5 = New Syncfusion.Windows.Forms.Tools.ToolStripTabItem()
        Me.ToolStripEx1 = New Syncfusion.Windows.Forms.Tools.ToolStripEx()
        Me.FakturTS = New System.Windows.Forms.ToolStripButton()
        Me.TandaTerimaTS = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripTabItem4 = New Syncfusion.Windows.Forms.Tools.ToolStripTabItem()
        Me.ToolStripEx8 = New Syncfusion.Windows.Forms.Tools.ToolStripEx()
        Me.ResetDataTS = New System.Windows.Forms.ToolStripButton()
        Me.BackupDataTS = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.CetakInvoiceTools = New System.Windows.Forms.ToolStripButton()
        Me.CetakTandaTerimaTools = New System.Windows.Forms.ToolStripButton()
        Me.ResetTools = New System.Windows.Forms.ToolStripButton()
        Me.BackupTools = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.RubahTools = New System.Windows.Forms.ToolStripButton()
        Me.HapusTools = New System.Windows.Forms.ToolStripButton()
        Me.ImporTools = New System.Windows.Forms.ToolStripButton()
        Me.TabbedMDIManager1 = New Syncfusion.Windows.Forms.Tools.TabbedMDIManager(Me.components)
        Me.MDIStatusBar = New Syncfusion.Windows.Forms.Tools.StatusBarAdv()
        Me.Ver_St = New Syncfusion.Windows.Forms.Tools.StatusBarAdvPanel()
        Me.StatusTanggal = New Syncfusion.Windows.Forms.Tools.StatusBarAdvPanel()
        Me.StatusOperator = New Syncfusion.Windows.Forms.Tools.StatusBarAdvPanel()
        CType(Me.RibbonControlAdv1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RibbonControlAdv1.SuspendLayout()
        Me.ToolStripTabItem1.Panel.SuspendLayout()
        Me.ToolStripEx2.SuspendLayout()
        Me.ToolStripEx3.SuspendLayout()
        Me.ToolStripTabItem2.Panel.SuspendLayout()
        Me.ToolStripEx4.SuspendLayout()
        Me.ToolStripEx6.SuspendLayout()
        Me.ToolStripEx7.SuspendLayout()
        Me.ToolStripEx10.SuspendLayout()
        Me.ToolStripEx11.SuspendLayout()
        Me.ToolStripTabItem3.Panel.SuspendLayout()
        Me.ToolStripEx5.SuspendLayout()
        Me.ToolStripTabItem5.Panel.SuspendLayout()
        Me.ToolStripEx1.SuspendLayout()
        Me.ToolStripTabItem4.Panel.SuspendLayout()
        Me.ToolStripEx8.SuspendLayout()
        CType(Me.MDIStatusBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MDIStatusBar.SuspendLayout()
        CType(Me.Ver_St, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusTanggal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusOperator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControlAdv1
        '
        Me.RibbonControlAdv1.CaptionFont = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RibbonControlAdv1.Dock = Syncfusion.Windows.Forms.Tools.DockStyleEx.Top
        Me.RibbonControlAdv1.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.RibbonControlAdv1.Header.AddMainItem(Me.ToolStripTabItem1)
        Me.RibbonControlAdv1.Header.AddMainItem(Me.ToolStripTabItem2)
        Me.RibbonControlAdv1.Header.AddMainItem(Me.ToolStripTabItem3)
        Me.RibbonControlAdv1.Header.AddMainItem(Me.ToolStripTabItem5)
        Me.RibbonControlAdv1.Header.AddMainItem(Me.ToolStripTabItem4)
        Me.RibbonControlAdv1.Location = New System.Drawing.Point(1, 0)
        Me.RibbonControlAdv1.MenuButtonFont = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.RibbonControlAdv1.MenuButtonText = ""
        Me.RibbonControlAdv1.MenuButtonWidth = 56
        Me.RibbonControlAdv1.MenuColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.RibbonControlAdv1.Name = "RibbonControlAdv1"
        Me.RibbonControlAdv1.OfficeColorScheme = Syncfusion.Windows.Forms.Tools.ToolStripEx.ColorScheme.Silver
        '
        '
        '
        Me.RibbonControlAdv1.OfficeMenu.Name = "OfficeMenu"
        Me.RibbonControlAdv1.OfficeMenu.ShowItemToolTips = True
        Me.RibbonControlAdv1.OfficeMenu.Size = New System.Drawing.Size(12, 65)
        Me.RibbonControlAdv1.QuickPanelImageLayout = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RibbonControlAdv1.QuickPanelVisible = False
        Me.RibbonControlAdv1.RibbonHeaderImage = Syncfusion.Windows.Forms.Tools.RibbonHeaderImage.None
        Me.RibbonControlAdv1.RibbonStyle = Syncfusion.Windows.Forms.Tools.RibbonStyle.Office2016
        Me.RibbonControlAdv1.SelectedTab = Me.ToolStripTabItem2
        Me.RibbonControlAdv1.ShowLauncher = False
        Me.RibbonControlAdv1.ShowQuickPanelBelowRibbon = True
        Me.RibbonControlAdv1.ShowRibbonDisplayOptionButton = True
        Me.RibbonControlAdv1.Size = New System.Drawing.Size(1280, 135)
        Me.RibbonControlAdv1.SystemText.QuickAccessDialogDropDownName = "Start menu"
        Me.RibbonControlAdv1.SystemText.RenameDisplayLabelText = "&Display Name:"
        Me.RibbonControlAdv1.TabIndex = 7
        Me.RibbonControlAdv1.ThemeName = "Office2016"
        '
        'ToolStripTabItem1
        '
        Me.ToolStripTabItem1.Name = "ToolStripTabItem1"
        '
        'ToolStripTabItem1.Panel
        '
        Me.ToolStripTabItem1.Panel.Controls.Add(Me.ToolStripEx2)
        Me.ToolStripTabItem1.Panel.Controls.Add(Me.ToolStripEx3)
        Me.ToolStripTabItem1.Panel.Name = "RibbonPanel1"
        Me.ToolStripTabItem1.Panel.ScrollPosition = 0
        Me.ToolStripTabItem1.Panel.TabIndex = 2
        Me.ToolStripTabItem1.Panel.Text = "Master Data"
        Me.ToolStripTabItem1.Position = 0
        Me.ToolStripTabItem1.Size = New System.Drawing.Size(85, 30)
        Me.ToolStripTabItem1.Tag = "1"
        Me.ToolStripTabItem1.Text = "Master Data"
        '
        'ToolStripEx2
        '
        Me.ToolStripEx2.AutoSize = False
        Me.ToolStripEx2.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStripEx2.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ToolStripEx2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripEx2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripEx2.Image = Nothing
        Me.ToolStripEx2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DataBarangTools, Me.hapusTS, Me.impor_TS})
        Me.ToolStripEx2.Location = New System.Drawing.Point(0, 1)
        Me.ToolStripEx2.Name = "ToolStripEx2"
        Me.ToolStripEx2.Office12Mode = False
        Me.ToolStripEx2.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.ToolStripEx2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStripEx2.Size = New System.Drawing.Size(278, 66)
        Me.ToolStripEx2.TabIndex = 7
        Me.ToolStripEx2.Text = "Data Barang"
        '
        'DataBarangTools
        '
        Me.DataBarangTools.Image = CType(resources.GetObject("DataBarangTools.Image"), System.Drawing.Image)
        Me.DataBarangTools.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.DataBarangTools.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DataBarangTools.Name = "DataBarangTools"
        Me.DataBarangTools.Size = New System.Drawing.Size(75, 50)
        Me.DataBarangTools.Text = "Data Barang"
        Me.DataBarangTools.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'hapusTS
        '
        Me.hapusTS.Image = CType(resources.GetObject("hapusTS.Image"), System.Drawing.Image)
        Me.hapusTS.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.hapusTS.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.hapusTS.Name = "hapusTS"
        Me.hapusTS.Size = New System.Drawing.Size(91, 50)
        Me.hapusTS.Text = "Hapus Price List"
        Me.hapusTS.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'impor_TS
        '
        Me.impor_TS.Image = CType(resources.GetObject("impor_TS.Image"), System.Drawing.Image)
        Me.impor_TS.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.impor_TS.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.impor_TS.Name = "impor_TS"
        Me.impor_TS.Size = New System.Drawing.Size(88, 50)
        Me.impor_TS.Text = "Impor Price List"
        Me.impor_TS.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripEx3
        '
        Me.ToolStripEx3.AutoSize = False
        Me.ToolStripEx3.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStripEx3.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ToolStripEx3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripEx3.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripEx3.Image = Nothing
        Me.ToolStripEx3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CustomerTool, Me.SupplierTools})
        Me.ToolStripEx3.Location = New System.Drawing.Point(280, 1)
        Me.ToolStripEx3.Name = "ToolStripEx3"
        Me.ToolStripEx3.Office12Mode = False
        Me.ToolStripEx3.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.ToolStripEx3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStripEx3.Size = New System.Drawing.Size(140, 66)
        Me.ToolStripEx3.TabIndex = 8
        Me.ToolStripEx3.Text = "Customer / Supplier"
        '
        'CustomerTool
        '
        Me.CustomerTool.Image = CType(resources.GetObject("CustomerTool.Image"), System.Drawing.Image)
        Me.CustomerTool.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CustomerTool.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CustomerTool.Name = "CustomerTool"
        Me.CustomerTool.Size = New System.Drawing.Size(60, 50)
        Me.CustomerTool.Text = "Customer"
        Me.CustomerTool.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'SupplierTools
        '
        Me.SupplierTools.Image = CType(resources.GetObject("SupplierTools.Image"), System.Drawing.Image)
        Me.SupplierTools.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SupplierTools.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SupplierTools.Name = "SupplierTools"
        Me.SupplierTools.Size = New System.Drawing.Size(54, 50)
        Me.SupplierTools.Text = "Supplier"
        Me.SupplierTools.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripTabItem2
        '
        Me.ToolStripTabItem2.Name = "ToolStripTabItem2"
        '
        'ToolStripTabItem2.Panel
        '
        Me.ToolStripTabItem2.Panel.Controls.Add(Me.ToolStripEx4)
        Me.ToolStripTabItem2.Panel.Controls.Add(Me.ToolStripEx6)
        Me.ToolStripTabItem2.Panel.Controls.Add(Me.ToolStripEx7)
        Me.ToolStripTabItem2.Panel.Controls.Add(Me.ToolStripEx10)
        Me.ToolStripTabItem2.Panel.Controls.Add(Me.ToolStripEx11)
        Me.ToolStripTabItem2.Panel.Name = "RibbonPanel2"
        Me.ToolStripTabItem2.Panel.ScrollPosition = 0
        Me.ToolStripTabItem2.Panel.TabIndex = 3
        Me.ToolStripTabItem2.Panel.Text = "Transaksi"
        Me.ToolStripTabItem2.Position = 1
        Me.ToolStripTabItem2.Size = New System.Drawing.Size(69, 30)
        Me.ToolStripTabItem2.Tag = "2"
        Me.ToolStripTabItem2.Text = "Transaksi"
        '
        'ToolStripEx4
        '
        Me.ToolStripEx4.AutoSize = False
        Me.ToolStripEx4.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStripEx4.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ToolStripEx4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripEx4.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripEx4.Image = Nothing
        Me.ToolStripEx4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TambahOrderTools, Me.DataOrderTools, Me.DataOrderSupTools, Me.ToolStripDropDownButton1})
        Me.ToolStripEx4.Location = New System.Drawing.Point(0, 1)
        Me.ToolStripEx4.Name = "ToolStripEx4"
        Me.ToolStripEx4.Office12Mode = False
        Me.ToolStripEx4.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.ToolStripEx4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStripEx4.Size = New System.Drawing.Size(343, 66)
        Me.ToolStripEx4.TabIndex = 0
        Me.ToolStripEx4.Text = "Order"
        '
        'TambahOrderTools
        '
        Me.TambahOrderTools.Image = CType(resources.GetObject("TambahOrderTools.Image"), System.Drawing.Image)
        Me.TambahOrderTools.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TambahOrderTools.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TambahOrderTools.Name = "TambahOrderTools"
        Me.TambahOrderTools.Size = New System.Drawing.Size(68, 50)
        Me.TambahOrderTools.Text = "Order Baru"
        Me.TambahOrderTools.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'DataOrderTools
        '
        Me.DataOrderTools.Image = CType(resources.GetObject("DataOrderTools.Image"), System.Drawing.Image)
        Me.DataOrderTools.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.DataOrderTools.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DataOrderTools.Name = "DataOrderTools"
        Me.DataOrderTools.Size = New System.Drawing.Size(93, 50)
        Me.DataOrderTools.Text = "Order Customer"
        Me.DataOrderTools.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'DataOrderSupTools
        '
        Me.DataOrderSupTools.Image = CType(resources.GetObject("DataOrderSupTools.Image"), System.Drawing.Image)
        Me.DataOrderSupTools.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.DataOrderSupTools.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DataOrderSupTools.Name = "DataOrderSupTools"
        Me.DataOrderSupTools.Size = New System.Drawing.Size(87, 50)
        Me.DataOrderSupTools.Text = "Order Supplier"
        Me.DataOrderSupTools.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImporParamountToolStripMenuItem, Me.ImporAlexisToolStripMenuItem})
        Me.ToolStripDropDownButton1.Image = CType(resources.GetObject("ToolStripDropDownButton1.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(61, 50)
        Me.ToolStripDropDownButton1.Text = "impor Order"
        Me.ToolStripDropDownButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ImporParamountToolStripMenuItem
        '
        Me.ImporParamountToolStripMenuItem.Name = "ImporParamountToolStripMenuItem"
        Me.ImporParamountToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.ImporParamountToolStripMenuItem.Text = "Impor Paramount"
        '
        'ImporAlexisToolStripMenuItem
        '
        Me.ImporAlexisToolStripMenuItem.Name = "ImporAlexisToolStripMenuItem"
        Me.ImporAlexisToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.ImporAlexisToolStripMenuItem.Text = "Impor Alexis"
        '
        'ToolStripEx6
        '
        Me.ToolStripEx6.AutoSize = False
        Me.ToolStripEx6.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStripEx6.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ToolStripEx6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripEx6.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripEx6.Image = Nothing
        Me.ToolStripEx6.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BarangTerkirimTools, Me.EdFT})
        Me.ToolStripEx6.Location = New System.Drawing.Point(345, 1)
        Me.ToolStripEx6.Name = "ToolStripEx6"
        Me.ToolStripEx6.Office12Mode = False
        Me.ToolStripEx6.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.ToolStripEx6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStripEx6.Size = New System.Drawing.Size(132, 66)
        Me.ToolStripEx6.TabIndex = 2
        Me.ToolStripEx6.Text = "Penjualan"
        '
        'BarangTerkirimTools
        '
        Me.BarangTerkirimTools.Image = CType(resources.GetObject("BarangTerkirimTools.Image"), System.Drawing.Image)
        Me.BarangTerkirimTools.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BarangTerkirimTools.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BarangTerkirimTools.Name = "BarangTerkirimTools"
        Me.BarangTerkirimTools.Size = New System.Drawing.Size(44, 50)
        Me.BarangTerkirimTools.Text = "Faktur"
        Me.BarangTerkirimTools.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'EdFT
        '
        Me.EdFT.Image = CType(resources.GetObject("EdFT.Image"), System.Drawing.Image)
        Me.EdFT.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EdFT.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EdFT.Name = "EdFT"
        Me.EdFT.Size = New System.Drawing.Size(67, 50)
        Me.EdFT.Text = "Edit Faktur"
        Me.EdFT.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripEx7
        '
        Me.ToolStripEx7.AutoSize = False
        Me.ToolStripEx7.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStripEx7.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ToolStripEx7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripEx7.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripEx7.Image = Nothing
        Me.ToolStripEx7.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TerimaBayarTools, Me.HistoryTerimaTools, Me.KartuPiutangTools})
        Me.ToolStripEx7.Location = New System.Drawing.Point(479, 1)
        Me.ToolStripEx7.Name = "ToolStripEx7"
        Me.ToolStripEx7.Office12Mode = False
        Me.ToolStripEx7.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.ToolStripEx7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStripEx7.Size = New System.Drawing.Size(334, 66)
        Me.ToolStripEx7.TabIndex = 3
        Me.ToolStripEx7.Text = "Piutang"
        '
        'TerimaBayarTools
        '
        Me.TerimaBayarTools.Image = CType(resources.GetObject("TerimaBayarTools.Image"), System.Drawing.Image)
        Me.TerimaBayarTools.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TerimaBayarTools.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TerimaBayarTools.Name = "TerimaBayarTools"
        Me.TerimaBayarTools.Size = New System.Drawing.Size(108, 50)
        Me.TerimaBayarTools.Text = "Terima Pembayaran"
        Me.TerimaBayarTools.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'HistoryTerimaTools
        '
        Me.HistoryTerimaTools.Image = CType(resources.GetObject("HistoryTerimaTools.Image"), System.Drawing.Image)
        Me.HistoryTerimaTools.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HistoryTerimaTools.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HistoryTerimaTools.Name = "HistoryTerimaTools"
        Me.HistoryTerimaTools.Size = New System.Drawing.Size(116, 50)
        Me.HistoryTerimaTools.Text = "History Terima Pemb."
        Me.HistoryTerimaTools.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'KartuPiutangTools
        '
        Me.KartuPiutangTools.Image = CType(resources.GetObject("KartuPiutangTools.Image"), System.Drawing.Image)
        Me.KartuPiutangTools.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.KartuPiutangTools.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.KartuPiutangTools.Name = "KartuPiutangTools"
        Me.KartuPiutangTools.Size = New System.Drawing.Size(81, 50)
        Me.KartuPiutangTools.Text = "Kartu Piutang"
        Me.KartuPiutangTools.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripEx10
        '
        Me.ToolStripEx10.AutoSize = False
        Me.ToolStripEx10.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStripEx10.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ToolStripEx10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripEx10.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripEx10.Image = Nothing
        Me.ToolStripEx10.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BayHutangTol, Me.HistoryPelunasanSup, Me.KhTool})
        Me.ToolStripEx10.Location = New System.Drawing.Point(815, 1)
        Me.ToolStripEx10.Name = "ToolStripEx10"
        Me.ToolStripEx10.Office12Mode = False
        Me.ToolStripEx10.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.ToolStripEx10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStripEx10.Size = New System.Drawing.Size(298, 66)
        Me.ToolStripEx10.TabIndex = 5
        Me.ToolStripEx10.Text = "Hutang"
        '
        'BayHutangTol
        '
        Me.BayHutangTol.Image = CType(resources.GetObject("BayHutangTol.Image"), System.Drawing.Image)
        Me.BayHutangTol.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BayHutangTol.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BayHutangTol.Name = "BayHutangTol"
        Me.BayHutangTol.Size = New System.Drawing.Size(100, 50)
        Me.BayHutangTol.Text = "Pelunasan Suppl."
        Me.BayHutangTol.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'HistoryPelunasanSup
        '
        Me.HistoryPelunasanSup.Image = CType(resources.GetObject("HistoryPelunasanSup.Image"), System.Drawing.Image)
        Me.HistoryPelunasanSup.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HistoryPelunasanSup.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HistoryPelunasanSup.Name = "HistoryPelunasanSup"
        Me.HistoryPelunasanSup.Size = New System.Drawing.Size(94, 50)
        Me.HistoryPelunasanSup.Text = "History Pel. Sup."
        Me.HistoryPelunasanSup.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.HistoryPelunasanSup.ToolTipText = "History Pelunasan Supplier"
        '
        'KhTool
        '
        Me.KhTool.Image = CType(resources.GetObject("KhTool.Image"), System.Drawing.Image)
        Me.KhTool.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.KhTool.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.KhTool.Name = "KhTool"
        Me.KhTool.Size = New System.Drawing.Size(80, 50)
        Me.KhTool.Text = "Kartu Hutang"
        Me.KhTool.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripEx11
        '
        Me.ToolStripEx11.AutoSize = False
        Me.ToolStripEx11.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStripEx11.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ToolStripEx11.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripEx11.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripEx11.Image = Nothing
        Me.ToolStripEx11.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KasKeluarTools})
        Me.ToolStripEx11.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.ToolStripEx11.Location = New System.Drawing.Point(1115, 1)
        Me.ToolStripEx11.Name = "ToolStripEx11"
        Me.ToolStripEx11.Office12Mode = False
        Me.ToolStripEx11.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.ToolStripEx11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStripEx11.Size = New System.Drawing.Size(86, 66)
        Me.ToolStripEx11.TabIndex = 6
        Me.ToolStripEx11.Text = "Jurnal"
        '
        'KasKeluarTools
        '
        Me.KasKeluarTools.Image = CType(resources.GetObject("KasKeluarTools.Image"), System.Drawing.Image)
        Me.KasKeluarTools.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.KasKeluarTools.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.KasKeluarTools.Name = "KasKeluarTools"
        Me.KasKeluarTools.Size = New System.Drawing.Size(78, 49)
        Me.KasKeluarTools.Text = "Jurnal Umum"
        Me.KasKeluarTools.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripTabItem3
        '
        Me.ToolStripTabItem3.Name = "ToolStripTabItem3"
        '
        'ToolStripTabItem3.Panel
        '
        Me.ToolStripTabItem3.Panel.Controls.Add(Me.ToolStripEx5)
        Me.ToolStripTabItem3.Panel.Name = "RibbonPanel3"
        Me.ToolStripTabItem3.Panel.ScrollPosition = 0
        Me.ToolStripTabItem3.Panel.TabIndex = 4
        Me.ToolStripTabItem3.Panel.Text = "Akutansi"
        Me.ToolStripTabItem3.Position = 2
        Me.ToolStripTabItem3.Size = New System.Drawing.Size(68, 30)
        Me.ToolStripTabItem3.Tag = "3"
        Me.ToolStripTabItem3.Text = "Akutansi"
        '
        'ToolStripEx5
        '
        Me.ToolStripEx5.AutoSize = False
        Me.ToolStripEx5.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStripEx5.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ToolStripEx5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripEx5.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripEx5.Image = Nothing
        Me.ToolStripEx5.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.no_akunTool, Me.JurnalTools, Me.BukuBesarTol, Me.NeracaTools, Me.LaporanKeuangan})
        Me.ToolStripEx5.Location = New System.Drawing.Point(0, 1)
        Me.ToolStripEx5.Name = "ToolStripEx5"
        Me.ToolStripEx5.Office12Mode = False
        Me.ToolStripEx5.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.ToolStripEx5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStripEx5.Size = New System.Drawing.Size(324, 66)
        Me.ToolStripEx5.TabIndex = 5
        '
        'no_akunTool
        '
        Me.no_akunTool.Image = CType(resources.GetObject("no_akunTool.Image"), System.Drawing.Image)
        Me.no_akunTool.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.no_akunTool.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.no_akunTool.Name = "no_akunTool"
        Me.no_akunTool.Size = New System.Drawing.Size(59, 50)
        Me.no_akunTool.Text = "No. Akun"
        Me.no_akunTool.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'JurnalTools
        '
        Me.JurnalTools.Image = CType(resources.GetObject("JurnalTools.Image"), System.Drawing.Image)
        Me.JurnalTools.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.JurnalTools.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.JurnalTools.Name = "JurnalTools"
        Me.JurnalTools.Size = New System.Drawing.Size(42, 50)
        Me.JurnalTools.Text = "Jurnal"
        Me.JurnalTools.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'BukuBesarTol
        '
        Me.BukuBesarTol.Image = CType(resources.GetObject("BukuBesarTol.Image"), System.Drawing.Image)
        Me.BukuBesarTol.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BukuBesarTol.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BukuBesarTol.Name = "BukuBesarTol"
        Me.BukuBesarTol.Size = New System.Drawing.Size(69, 50)
        Me.BukuBesarTol.Text = "Buku Besar"
        Me.BukuBesarTol.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'NeracaTools
        '
        Me.NeracaTools.Image = CType(resources.GetObject("NeracaTools.Image"), System.Drawing.Image)
        Me.NeracaTools.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.NeracaTools.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NeracaTools.Name = "NeracaTools"
        Me.NeracaTools.Size = New System.Drawing.Size(46, 50)
        Me.NeracaTools.Text = "Neraca"
        Me.NeracaTools.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'LaporanKeuangan
        '
        Me.LaporanKeuangan.Image = CType(resources.GetObject("LaporanKeuangan.Image"), System.Drawing.Image)
        Me.LaporanKeuangan.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.LaporanKeuangan.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.LaporanKeuangan.Name = "LaporanKeuangan"
        Me.LaporanKeuangan.Size = New System.Drawing.Size(86, 50)
        Me.LaporanKeuangan.Text = "Lap. Laba Rugi"
        Me.LaporanKeuangan.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripTabItem5
        '
        Me.ToolStripTabItem5.Name = "ToolStripTabItem5"
        '
        'ToolStripTabItem5.Panel
        '
        Me.ToolStripTabItem5.Panel.Controls.Add(Me.ToolStripEx1)
        Me.ToolStripTabItem5.Panel.Name = "RibbonPanel4"
        Me.ToolStripTabItem5.Panel.ScrollPosition = 0
        Me.ToolStripTabItem5.Panel.TabIndex = 6
        Me.ToolStripTabItem5.Panel.Text = "Cetakan"
        Me.ToolStripTabItem5.Position = 3
        Me.ToolStripTabItem5.Size = New System.Drawing.Size(65, 30)
        Me.ToolStripTabItem5.Tag = "5"
        Me.ToolStripTabItem5.Text = "Cetakan"
        '
        'ToolStripEx1
        '
        Me.ToolStripEx1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStripEx1.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ToolStripEx1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripEx1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripEx1.Image = Nothing
        Me.ToolStripEx1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FakturTS, Me.TandaTerimaTS})
        Me.ToolStripEx1.Location = New System.Drawing.Point(0, 1)
        Me.ToolStripEx1.Name = "ToolStripEx1"
        Me.ToolStripEx1.Office12Mode = False
        Me.ToolStripEx1.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.ToolStripEx1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStripEx1.Size = New System.Drawing.Size(239, 66)
        Me.ToolStripEx1.TabIndex = 0
        '
        'FakturTS
        '
        Me.FakturTS.Image = CType(resources.GetObject("FakturTS.Image"), System.Drawing.Image)
        Me.FakturTS.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.FakturTS.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.FakturTS.Name = "FakturTS"
        Me.FakturTS.Size = New System.Drawing.Size(99, 50)
        Me.FakturTS.Text = "Cet. Faktur"
        '
        'TandaTerimaTS
        '
        Me.TandaTerimaTS.Image = CType(resources.GetObject("TandaTerimaTS.Image"), System.Drawing.Image)
        Me.TandaTerimaTS.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TandaTerimaTS.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TandaTerimaTS.Name = "TandaTerimaTS"
        Me.TandaTerimaTS.Size = New System.Drawing.Size(131, 50)
        Me.TandaTerimaTS.Text = "Cet. Tanda Terima"
        '
        'ToolStripTabItem4
        '
        Me.ToolStripTabItem4.Name = "ToolStripTabItem4"
        '
        'ToolStripTabItem4.Panel
        '
        Me.ToolStripTabItem4.Panel.Controls.Add(Me.ToolStripEx8)
        Me.ToolStripTabItem4.Panel.Name = "RibbonPanel5"
        Me.ToolStripTabItem4.Panel.ScrollPosition = 0
        Me.ToolStripTabItem4.Panel.TabIndex = 5
        Me.ToolStripTabItem4.Panel.Text = "Setting Program"
        Me.ToolStripTabItem4.Position = 4
        Me.ToolStripTabItem4.Size = New System.Drawing.Size(106, 30)
        Me.ToolStripTabItem4.Tag = "4"
        Me.ToolStripTabItem4.Text = "Setting Program"
        '
        'ToolStripEx8
        '
        Me.ToolStripEx8.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStripEx8.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ToolStripEx8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripEx8.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripEx8.Image = Nothing
        Me.ToolStripEx8.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ResetDataTS, Me.BackupDataTS, Me.ToolStripButton1, Me.RubahTools})
        Me.ToolStripEx8.Location = New System.Drawing.Point(0, 1)
        Me.ToolStripEx8.Name = "ToolStripEx8"
        Me.ToolStripEx8.Office12Mode = False
        Me.ToolStripEx8.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.ToolStripEx8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStripEx8.Size = New System.Drawing.Size(299, 66)
        Me.ToolStripEx8.TabIndex = 0
        '
        'ResetDataTS
        '
        Me.ResetDataTS.Image = CType(resources.GetObject("ResetDataTS.Image"), System.Drawing.Image)
        Me.ResetDataTS.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ResetDataTS.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ResetDataTS.Name = "ResetDataTS"
        Me.ResetDataTS.Size = New System.Drawing.Size(98, 50)
        Me.ResetDataTS.Text = "Reset Data"
        '
        'BackupDataTS
        '
        Me.BackupDataTS.Image = CType(resources.GetObject("BackupDataTS.Image"), System.Drawing.Image)
        Me.BackupDataTS.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BackupDataTS.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BackupDataTS.Name = "BackupDataTS"
        Me.BackupDataTS.Size = New System.Drawing.Size(108, 50)
        Me.BackupDataTS.Text = "Backup Data"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(84, 50)
        Me.ToolStripButton1.Text = "Update "
        '
        'CetakInvoiceTools
        '
        Me.CetakInvoiceTools.Image = CType(resources.GetObject("CetakInvoiceTools.Image"), System.Drawing.Image)
        Me.CetakInvoiceTools.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CetakInvoiceTools.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CetakInvoiceTools.Name = "CetakInvoiceTools"
        Me.CetakInvoiceTools.Size = New System.Drawing.Size(68, 22)
        Me.CetakInvoiceTools.Text = "Cet. Faktur"
        Me.CetakInvoiceTools.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'CetakTandaTerimaTools
        '
        Me.CetakTandaTerimaTools.Image = CType(resources.GetObject("CetakTandaTerimaTools.Image"), System.Drawing.Image)
        Me.CetakTandaTerimaTools.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CetakTandaTerimaTools.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CetakTandaTerimaTools.Name = "CetakTandaTerimaTools"
        Me.CetakTandaTerimaTools.Size = New System.Drawing.Size(101, 51)
        Me.CetakTandaTerimaTools.Text = "Cet. TandaTerima"
        Me.CetakTandaTerimaTools.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ResetTools
        '
        Me.ResetTools.Image = CType(resources.GetObject("ResetTools.Image"), System.Drawing.Image)
        Me.ResetTools.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ResetTools.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ResetTools.Name = "ResetTools"
        Me.ResetTools.Size = New System.Drawing.Size(66, 22)
        Me.ResetTools.Text = "Reset Data"
        Me.ResetTools.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'BackupTools
        '
        Me.BackupTools.Image = CType(resources.GetObject("BackupTools.Image"), System.Drawing.Image)
        Me.BackupTools.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BackupTools.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BackupTools.Name = "BackupTools"
        Me.BackupTools.Size = New System.Drawing.Size(77, 51)
        Me.BackupTools.Text = "Backup Data"
        Me.BackupTools.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 66)
        '
        'RubahTools
        '
        Me.RubahTools.Image = CType(resources.GetObject("RubahTools.Image"), System.Drawing.Image)
        Me.RubahTools.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.RubahTools.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.RubahTools.Name = "RubahTools"
        Me.RubahTools.Size = New System.Drawing.Size(78, 51)
        Me.RubahTools.Text = "Rubah Login"
        Me.RubahTools.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'HapusTools
        '
        Me.HapusTools.Image = CType(resources.GetObject("HapusTools.Image"), System.Drawing.Image)
        Me.HapusTools.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HapusTools.Name = "HapusTools"
        Me.HapusTools.Size = New System.Drawing.Size(108, 20)
        Me.HapusTools.Text = "Hapus PriceList"
        '
        'ImporTools
        '
        Me.ImporTools.Image = CType(resources.GetObject("ImporTools.Image"), System.Drawing.Image)
        Me.ImporTools.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImporTools.Name = "ImporTools"
        Me.ImporTools.Size = New System.Drawing.Size(103, 20)
        Me.ImporTools.Text = "Impor Pricelist"
        '
        'TabbedMDIManager1
        '
        Me.TabbedMDIManager1.AttachedTo = Me
        Me.TabbedMDIManager1.CloseButtonBackColor = System.Drawing.Color.White
        Me.TabbedMDIManager1.CloseButtonToolTip = ""
        Me.TabbedMDIManager1.DropDownButtonToolTip = ""
        Me.TabbedMDIManager1.ImageSize = New System.Drawing.Size(16, 16)
        Me.TabbedMDIManager1.NeedUpdateHostedForm = False
        Me.TabbedMDIManager1.ShowCloseButton = True
        Me.TabbedMDIManager1.TabStyle = GetType(Syncfusion.Windows.Forms.Tools.TabRendererMetro)
        Me.TabbedMDIManager1.ThemeName = "TabRendererMetro"
        Me.TabbedMDIManager1.ThemesEnabled = True
        Me.TabbedMDIManager1.UseIconsInTabs = False
        '
        'MDIStatusBar
        '
        Me.MDIStatusBar.BeforeTouchSize = New System.Drawing.Size(1280, 30)
        Me.MDIStatusBar.Controls.Add(Me.Ver_St)
        Me.MDIStatusBar.Controls.Add(Me.StatusTanggal)
        Me.MDIStatusBar.Controls.Add(Me.StatusOperator)
        Me.MDIStatusBar.CustomLayoutBounds = New System.Drawing.Rectangle(0, 0, 0, 0)
        Me.MDIStatusBar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MDIStatusBar.Location = New System.Drawing.Point(1, 450)
        Me.MDIStatusBar.Name = "MDIStatusBar"
        Me.MDIStatusBar.Padding = New System.Windows.Forms.Padding(3)
        Me.MDIStatusBar.Size = New System.Drawing.Size(1280, 30)
        Me.MDIStatusBar.Spacing = New System.Drawing.Size(2, 2)
        Me.MDIStatusBar.TabIndex = 9
        Me.MDIStatusBar.ThemesEnabled = True
        '
        'Ver_St
        '
        Me.Ver_St.AutoSize = True
        Me.Ver_St.BackColor = System.Drawing.SystemColors.Control
        Me.Ver_St.BeforeTouchSize = New System.Drawing.Size(276, 22)
        Me.Ver_St.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Ver_St.Location = New System.Drawing.Point(0, 2)
        Me.Ver_St.Margin = New System.Windows.Forms.Padding(0)
        Me.Ver_St.Name = "Ver_St"
        Me.Ver_St.Size = New System.Drawing.Size(276, 22)
        Me.Ver_St.TabIndex = 4
        Me.Ver_St.Text = "Periode"
        Me.Ver_St.ThemesEnabled = True
        '
        'StatusTanggal
        '
        Me.StatusTanggal.BackColor = System.Drawing.SystemColors.Control
        Me.StatusTanggal.BeforeTouchSize = New System.Drawing.Size(155, 22)
        Me.StatusTanggal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StatusTanggal.Location = New System.Drawing.Point(278, 2)
        Me.StatusTanggal.Margin = New System.Windows.Forms.Padding(0)
        Me.StatusTanggal.Name = "StatusTanggal"
        Me.StatusTanggal.Size = New System.Drawing.Size(155, 22)
        Me.StatusTanggal.TabIndex = 0
        Me.StatusTanggal.Text = "Tanggal"
        Me.StatusTanggal.ThemesEnabled = True
        '
        'StatusOperator
        '
        Me.StatusOperator.AutoSize = True
        Me.StatusOperator.BackColor = System.Drawing.SystemColors.Control
        Me.StatusOperator.BeforeTouchSize = New System.Drawing.Size(165, 22)
        Me.StatusOperator.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StatusOperator.Location = New System.Drawing.Point(435, 2)
        Me.StatusOperator.Margin = New System.Windows.Forms.Padding(0)
        Me.StatusOperator.Name = "StatusOperator"
        Me.StatusOperator.Size = New System.Drawing.Size(165, 22)
        Me.StatusOperator.TabIndex = 1
        Me.StatusOperator.Text = "Operator"
        Me.StatusOperator.ThemesEnabled = True
        '
        'MDI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1282, 479)
        Me.Controls.Add(Me.MDIStatusBar)
        Me.Controls.Add(Me.RibbonControlAdv1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.IsMdiContainer = True
        Me.Name = "MDI"
        Me.Padding = New System.Windows.Forms.Padding(1, 0, 1, 1)
        Me.ShowApplicationIcon = False
        Me.Text = "Paramount"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RibbonControlAdv1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RibbonControlAdv1.ResumeLayout(False)
        Me.RibbonControlAdv1.PerformLayout()
        Me.ToolStripTabItem1.Panel.ResumeLayout(False)
        Me.ToolStripEx2.ResumeLayout(False)
        Me.ToolStripEx2.PerformLayout()
        Me.ToolStripEx3.ResumeLayout(False)
        Me.ToolStripEx3.PerformLayout()
        Me.ToolStripTabItem2.Panel.ResumeLayout(False)
        Me.ToolStripEx4.ResumeLayout(False)
        Me.ToolStripEx4.PerformLayout()
        Me.ToolStripEx6.ResumeLayout(False)
        Me.ToolStripEx6.PerformLayout()
        Me.ToolStripEx7.ResumeLayout(False)
        Me.ToolStripEx7.PerformLayout()
        Me.ToolStripEx10.ResumeLayout(False)
        Me.ToolStripEx10.PerformLayout()
        Me.ToolStripEx11.ResumeLayout(False)
        Me.ToolStripEx11.PerformLayout()
        Me.ToolStripTabItem3.Panel.ResumeLayout(False)
        Me.ToolStripEx5.ResumeLayout(False)
        Me.ToolStripEx5.PerformLayout()
        Me.ToolStripTabItem5.Panel.ResumeLayout(False)
        Me.ToolStripTabItem5.Panel.PerformLayout()
        Me.ToolStripEx1.ResumeLayout(False)
        Me.ToolStripEx1.PerformLayout()
        Me.ToolStripTabItem4.Panel.ResumeLayout(False)
        Me.ToolStripTabItem4.Panel.PerformLayout()
        Me.ToolStripEx8.ResumeLayout(False)
        Me.ToolStripEx8.PerformLayout()
        CType(Me.MDIStatusBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MDIStatusBar.ResumeLayout(False)
        Me.MDIStatusBar.PerformLayout()
        CType(Me.Ver_St, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusTanggal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusOperator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RibbonControlAdv1 As Syncfusion.Windows.Forms.Tools.RibbonControlAdv
    Friend WithEvents ToolStripTabItem1 As Syncfusion.Windows.Forms.Tools.ToolStripTabItem
    Friend WithEvents ToolStripEx2 As Syncfusion.Windows.Forms.Tools.ToolStripEx
    Friend WithEvents DataBarangTools As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripPanelItem2 As Syncfusion.Windows.Forms.Tools.ToolStripPanelItem
    Friend WithEvents HapusTools As System.Windows.Forms.ToolStripButton
    Friend WithEvents ImporTools As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabbedMDIManager1 As Syncfusion.Windows.Forms.Tools.TabbedMDIManager
    Friend WithEvents ToolStripTabItem2 As Syncfusion.Windows.Forms.Tools.ToolStripTabItem
    Friend WithEvents ToolStripTabItem3 As Syncfusion.Windows.Forms.Tools.ToolStripTabItem
    Friend WithEvents MDIStatusBar As Syncfusion.Windows.Forms.Tools.StatusBarAdv
    Friend WithEvents StatusTanggal As Syncfusion.Windows.Forms.Tools.StatusBarAdvPanel
    Friend WithEvents StatusOperator As Syncfusion.Windows.Forms.Tools.StatusBarAdvPanel
    Friend WithEvents ToolStripEx3 As Syncfusion.Windows.Forms.Tools.ToolStripEx
    Friend WithEvents CustomerTool As System.Windows.Forms.ToolStripButton
    Friend WithEvents SupplierTools As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripEx4 As Syncfusion.Windows.Forms.Tools.ToolStripEx
    Friend WithEvents DataOrderTools As System.Windows.Forms.ToolStripButton
    Friend WithEvents TambahOrderTools As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripEx6 As Syncfusion.Windows.Forms.Tools.ToolStripEx
    Friend WithEvents DataOrderSupTools As System.Windows.Forms.ToolStripButton
    Friend WithEvents BarangTerkirimTools As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripEx5 As Syncfusion.Windows.Forms.Tools.ToolStripEx
    Friend WithEvents no_akunTool As System.Windows.Forms.ToolStripButton
    Friend WithEvents JurnalTools As System.Windows.Forms.ToolStripButton
    Friend WithEvents BukuBesarTol As System.Windows.Forms.ToolStripButton
    Friend WithEvents LaporanKeuangan As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripTabItem4 As Syncfusion.Windows.Forms.Tools.ToolStripTabItem
    Friend WithEvents ResetTools As System.Windows.Forms.ToolStripButton
    Friend WithEvents BackupTools As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripEx7 As Syncfusion.Windows.Forms.Tools.ToolStripEx
    Friend WithEvents TerimaBayarTools As System.Windows.Forms.ToolStripButton
    Friend WithEvents BayHutangTol As System.Windows.Forms.ToolStripButton
    Friend WithEvents KartuPiutangTools As System.Windows.Forms.ToolStripButton
    Friend WithEvents KhTool As System.Windows.Forms.ToolStripButton
    Friend WithEvents EdFT As System.Windows.Forms.ToolStripButton
    Friend WithEvents HistoryTerimaTools As System.Windows.Forms.ToolStripButton
    Friend WithEvents HistoryPelunasanSup As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RubahTools As System.Windows.Forms.ToolStripButton
    Friend WithEvents NeracaTools As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripEx10 As Syncfusion.Windows.Forms.Tools.ToolStripEx
    Friend WithEvents ToolStripTabItem5 As Syncfusion.Windows.Forms.Tools.ToolStripTabItem
    Friend WithEvents CetakTandaTerimaTools As System.Windows.Forms.ToolStripButton
    Friend WithEvents CetakInvoiceTools As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripEx11 As Syncfusion.Windows.Forms.Tools.ToolStripEx
    Friend WithEvents KasKeluarTools As System.Windows.Forms.ToolStripButton
    Friend WithEvents Ver_St As Syncfusion.Windows.Forms.Tools.StatusBarAdvPanel
    Friend WithEvents hapusTS As System.Windows.Forms.ToolStripButton
    Friend WithEvents impor_TS As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripEx1 As Syncfusion.Windows.Forms.Tools.ToolStripEx
    Friend WithEvents FakturTS As System.Windows.Forms.ToolStripButton
    Friend WithEvents TandaTerimaTS As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripEx8 As Syncfusion.Windows.Forms.Tools.ToolStripEx
    Friend WithEvents ResetDataTS As System.Windows.Forms.ToolStripButton
    Friend WithEvents BackupDataTS As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ImporParamountToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImporAlexisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
End Class
