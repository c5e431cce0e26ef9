<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DataBarangForm
    Inherits Syncfusion.Windows.Forms.MetroForm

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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.kodeBrg = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.AutoLabel1 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.namaBrg = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.AutoLabel2 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.Satuan = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.AutoLabel3 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.isiKemasan = New Syncfusion.Windows.Forms.Tools.IntegerTextBox()
        Me.AutoLabel4 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.Diskon = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.AutoLabel5 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.SupplierCmb = New Syncfusion.Windows.Forms.Tools.ComboBoxAdv()
        Me.AutoLabel6 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.TambahBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.SimpanBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.HapusBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.DiskonBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.TutupBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DGBarang = New System.Windows.Forms.DataGridView()
        Me.FilterTxt = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.Panel1.SuspendLayout()
        CType(Me.kodeBrg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.namaBrg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Satuan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.isiKemasan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Diskon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupplierCmb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DGBarang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FilterTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel1.Controls.Add(Me.TambahBtn)
        Me.Panel1.Controls.Add(Me.SimpanBtn)
        Me.Panel1.Controls.Add(Me.HapusBtn)
        Me.Panel1.Controls.Add(Me.DiskonBtn)
        Me.Panel1.Controls.Add(Me.TutupBtn)
        Me.Panel1.Controls.Add(Me.AutoLabel1)
        Me.Panel1.Controls.Add(Me.kodeBrg)
        Me.Panel1.Controls.Add(Me.AutoLabel2)
        Me.Panel1.Controls.Add(Me.namaBrg)
        Me.Panel1.Controls.Add(Me.AutoLabel3)
        Me.Panel1.Controls.Add(Me.Satuan)
        Me.Panel1.Controls.Add(Me.AutoLabel4)
        Me.Panel1.Controls.Add(Me.isiKemasan)
        Me.Panel1.Controls.Add(Me.AutoLabel5)
        Me.Panel1.Controls.Add(Me.Diskon)
        Me.Panel1.Controls.Add(Me.AutoLabel6)
        Me.Panel1.Controls.Add(Me.SupplierCmb)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(330, 452)
        Me.Panel1.TabIndex = 0
        '
        'kodeBrg
        '
        Me.kodeBrg.BeforeTouchSize = New System.Drawing.Size(297, 21)
        Me.kodeBrg.Location = New System.Drawing.Point(20, 30)
        Me.kodeBrg.Name = "kodeBrg"
        Me.kodeBrg.Size = New System.Drawing.Size(297, 21)
        Me.kodeBrg.TabIndex = 1
        Me.kodeBrg.ThemeName = "Default"
        '
        'AutoLabel1
        '
        Me.AutoLabel1.DY = -19
        Me.AutoLabel1.LabeledControl = Me.kodeBrg
        Me.AutoLabel1.Location = New System.Drawing.Point(20, 11)
        Me.AutoLabel1.Name = "AutoLabel1"
        Me.AutoLabel1.Position = Syncfusion.Windows.Forms.Tools.AutoLabelPosition.Top
        Me.AutoLabel1.Size = New System.Drawing.Size(77, 15)
        Me.AutoLabel1.TabIndex = 20
        Me.AutoLabel1.Text = "Kode Barang"
        '
        'namaBrg
        '
        Me.namaBrg.BeforeTouchSize = New System.Drawing.Size(297, 21)
        Me.namaBrg.Location = New System.Drawing.Point(20, 80)
        Me.namaBrg.Name = "namaBrg"
        Me.namaBrg.Size = New System.Drawing.Size(297, 21)
        Me.namaBrg.TabIndex = 2
        Me.namaBrg.ThemeName = "Default"
        '
        'AutoLabel2
        '
        Me.AutoLabel2.DY = -19
        Me.AutoLabel2.LabeledControl = Me.namaBrg
        Me.AutoLabel2.Location = New System.Drawing.Point(20, 61)
        Me.AutoLabel2.Name = "AutoLabel2"
        Me.AutoLabel2.Position = Syncfusion.Windows.Forms.Tools.AutoLabelPosition.Top
        Me.AutoLabel2.Size = New System.Drawing.Size(77, 15)
        Me.AutoLabel2.TabIndex = 21
        Me.AutoLabel2.Text = "Nama Barang"
        '
        'Satuan
        '
        Me.Satuan.BeforeTouchSize = New System.Drawing.Size(297, 21)
        Me.Satuan.Location = New System.Drawing.Point(20, 130)
        Me.Satuan.Name = "Satuan"
        Me.Satuan.Size = New System.Drawing.Size(297, 21)
        Me.Satuan.TabIndex = 3
        Me.Satuan.ThemeName = "Default"
        '
        'AutoLabel3
        '
        Me.AutoLabel3.DY = -19
        Me.AutoLabel3.LabeledControl = Me.Satuan
        Me.AutoLabel3.Location = New System.Drawing.Point(20, 111)
        Me.AutoLabel3.Name = "AutoLabel3"
        Me.AutoLabel3.Position = Syncfusion.Windows.Forms.Tools.AutoLabelPosition.Top
        Me.AutoLabel3.Size = New System.Drawing.Size(42, 15)
        Me.AutoLabel3.TabIndex = 22
        Me.AutoLabel3.Text = "Satuan"
        '
        'isiKemasan
        '
        Me.isiKemasan.BeforeTouchSize = New System.Drawing.Size(297, 21)
        Me.isiKemasan.Location = New System.Drawing.Point(20, 180)
        Me.isiKemasan.Name = "isiKemasan"
        Me.isiKemasan.Size = New System.Drawing.Size(297, 21)
        Me.isiKemasan.TabIndex = 4
        Me.isiKemasan.ThemeName = "Default"
        '
        'AutoLabel4
        '
        Me.AutoLabel4.DY = -19
        Me.AutoLabel4.LabeledControl = Me.isiKemasan
        Me.AutoLabel4.Location = New System.Drawing.Point(20, 161)
        Me.AutoLabel4.Name = "AutoLabel4"
        Me.AutoLabel4.Position = Syncfusion.Windows.Forms.Tools.AutoLabelPosition.Top
        Me.AutoLabel4.Size = New System.Drawing.Size(77, 15)
        Me.AutoLabel4.TabIndex = 23
        Me.AutoLabel4.Text = "Isi Kemasan"
        '
        'Diskon
        '
        Me.Diskon.BeforeTouchSize = New System.Drawing.Size(297, 21)
        Me.Diskon.Location = New System.Drawing.Point(20, 230)
        Me.Diskon.Name = "Diskon"
        Me.Diskon.Size = New System.Drawing.Size(297, 21)
        Me.Diskon.TabIndex = 5
        Me.Diskon.ThemeName = "Default"
        '
        'AutoLabel5
        '
        Me.AutoLabel5.DY = -19
        Me.AutoLabel5.LabeledControl = Me.Diskon
        Me.AutoLabel5.Location = New System.Drawing.Point(20, 211)
        Me.AutoLabel5.Name = "AutoLabel5"
        Me.AutoLabel5.Position = Syncfusion.Windows.Forms.Tools.AutoLabelPosition.Top
        Me.AutoLabel5.Size = New System.Drawing.Size(105, 15)
        Me.AutoLabel5.TabIndex = 24
        Me.AutoLabel5.Text = "Diskon Supplier"
        '
        'SupplierCmb
        '
        Me.SupplierCmb.BeforeTouchSize = New System.Drawing.Size(297, 21)
        Me.SupplierCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SupplierCmb.Location = New System.Drawing.Point(20, 280)
        Me.SupplierCmb.Name = "SupplierCmb"
        Me.SupplierCmb.Size = New System.Drawing.Size(297, 21)
        Me.SupplierCmb.TabIndex = 6
        Me.SupplierCmb.ThemeName = "Default"
        '
        'AutoLabel6
        '
        Me.AutoLabel6.DY = -19
        Me.AutoLabel6.LabeledControl = Me.SupplierCmb
        Me.AutoLabel6.Location = New System.Drawing.Point(20, 261)
        Me.AutoLabel6.Name = "AutoLabel6"
        Me.AutoLabel6.Position = Syncfusion.Windows.Forms.Tools.AutoLabelPosition.Top
        Me.AutoLabel6.Size = New System.Drawing.Size(56, 15)
        Me.AutoLabel6.TabIndex = 25
        Me.AutoLabel6.Text = "Supplier"
        '
        'TambahBtn
        '
        Me.TambahBtn.BeforeTouchSize = New System.Drawing.Size(97, 35)
        Me.TambahBtn.Location = New System.Drawing.Point(10, 330)
        Me.TambahBtn.Name = "TambahBtn"
        Me.TambahBtn.Size = New System.Drawing.Size(97, 35)
        Me.TambahBtn.TabIndex = 7
        Me.TambahBtn.Text = "Tambah"
        '
        'SimpanBtn
        '
        Me.SimpanBtn.BeforeTouchSize = New System.Drawing.Size(97, 35)
        Me.SimpanBtn.Location = New System.Drawing.Point(115, 330)
        Me.SimpanBtn.Name = "SimpanBtn"
        Me.SimpanBtn.Size = New System.Drawing.Size(97, 35)
        Me.SimpanBtn.TabIndex = 8
        Me.SimpanBtn.Text = "Simpan"
        '
        'HapusBtn
        '
        Me.HapusBtn.BeforeTouchSize = New System.Drawing.Size(97, 35)
        Me.HapusBtn.Location = New System.Drawing.Point(220, 330)
        Me.HapusBtn.Name = "HapusBtn"
        Me.HapusBtn.Size = New System.Drawing.Size(97, 35)
        Me.HapusBtn.TabIndex = 9
        Me.HapusBtn.Text = "Hapus"
        '
        'DiskonBtn
        '
        Me.DiskonBtn.BeforeTouchSize = New System.Drawing.Size(202, 35)
        Me.DiskonBtn.Location = New System.Drawing.Point(10, 372)
        Me.DiskonBtn.Name = "DiskonBtn"
        Me.DiskonBtn.Size = New System.Drawing.Size(202, 35)
        Me.DiskonBtn.TabIndex = 10
        Me.DiskonBtn.Text = "Diskon Customer"
        '
        'TutupBtn
        '
        Me.TutupBtn.BeforeTouchSize = New System.Drawing.Size(97, 35)
        Me.TutupBtn.Location = New System.Drawing.Point(220, 372)
        Me.TutupBtn.Name = "TutupBtn"
        Me.TutupBtn.Size = New System.Drawing.Size(97, 35)
        Me.TutupBtn.TabIndex = 11
        Me.TutupBtn.Text = "Tutup Form"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DGBarang)
        Me.GroupBox2.Controls.Add(Me.FilterTxt)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Location = New System.Drawing.Point(330, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(700, 452)
        Me.GroupBox2.TabIndex = 12
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Pencarian"
        '
        'DGBarang
        '
        Me.DGBarang.AllowUserToAddRows = False
        Me.DGBarang.AllowUserToDeleteRows = False
        Me.DGBarang.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGBarang.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGBarang.Location = New System.Drawing.Point(3, 43)
        Me.DGBarang.MultiSelect = False
        Me.DGBarang.Name = "DGBarang"
        Me.DGBarang.ReadOnly = True
        Me.DGBarang.Size = New System.Drawing.Size(694, 406)
        Me.DGBarang.TabIndex = 14
        '
        'FilterTxt
        '
        Me.FilterTxt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FilterTxt.BeforeTouchSize = New System.Drawing.Size(694, 26)
        Me.FilterTxt.Dock = System.Windows.Forms.DockStyle.Top
        Me.FilterTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilterTxt.Location = New System.Drawing.Point(3, 17)
        Me.FilterTxt.Name = "FilterTxt"
        Me.FilterTxt.Size = New System.Drawing.Size(694, 26)
        Me.FilterTxt.TabIndex = 13
        Me.FilterTxt.ThemeName = "Default"
        '
        'DataBarangForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CaptionAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.CaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 20.0!)
        Me.ClientSize = New System.Drawing.Size(1030, 452)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "DataBarangForm"
        Me.ShowIcon = False
        Me.Text = "Data Barang"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.kodeBrg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.namaBrg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Satuan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.isiKemasan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Diskon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupplierCmb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DGBarang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FilterTxt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents kodeBrg As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents AutoLabel1 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents namaBrg As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents AutoLabel2 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents Satuan As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents AutoLabel3 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents isiKemasan As Syncfusion.Windows.Forms.Tools.IntegerTextBox
    Friend WithEvents AutoLabel4 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents Diskon As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents AutoLabel5 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents SupplierCmb As Syncfusion.Windows.Forms.Tools.ComboBoxAdv
    Friend WithEvents AutoLabel6 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents TambahBtn As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents SimpanBtn As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents HapusBtn As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents DiskonBtn As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents TutupBtn As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DGBarang As System.Windows.Forms.DataGridView
    Friend WithEvents FilterTxt As Syncfusion.Windows.Forms.Tools.TextBoxExt
End Class
