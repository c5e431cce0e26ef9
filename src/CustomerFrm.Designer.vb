<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CustomerFrm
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
        Me.components = New System.ComponentModel.Container()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.HapusBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.TutupBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.SimpanBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.TambahBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.ButtonAdv2 = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.ButtonAdv1 = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.display = New System.Windows.Forms.Label()
        Me.Alamat = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.jatuhTempo = New Syncfusion.Windows.Forms.Tools.IntegerTextBox()
        Me.AutoLabel9 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.atasNama = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.AutoLabel8 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.Bank = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.AutoLabel7 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.Norek = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.AutoLabel6 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.kodeCustomer = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.AutoLabel5 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.Telp = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.namaToko = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.AutoLabel4 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.Contact = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.AutoLabel3 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.AutoLabel2 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.AutoLabel1 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.DGDiskon = New System.Windows.Forms.DataGridView()
        Me.FilterTxt = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.DGCustomer = New System.Windows.Forms.DataGridView()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.Alamat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jatuhTempo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.atasNama, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Norek, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kodeCustomer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Telp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.namaToko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Contact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGDiskon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FilterTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGCustomer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'HapusBtn
        '
        Me.HapusBtn.BeforeTouchSize = New System.Drawing.Size(129, 35)
        Me.HapusBtn.Location = New System.Drawing.Point(225, 188)
        Me.HapusBtn.Name = "HapusBtn"
        Me.HapusBtn.Size = New System.Drawing.Size(129, 35)
        Me.HapusBtn.TabIndex = 11
        Me.HapusBtn.Text = "Hapus Customer"
        '
        'TutupBtn
        '
        Me.TutupBtn.BeforeTouchSize = New System.Drawing.Size(97, 35)
        Me.TutupBtn.Location = New System.Drawing.Point(360, 188)
        Me.TutupBtn.Name = "TutupBtn"
        Me.TutupBtn.Size = New System.Drawing.Size(97, 35)
        Me.TutupBtn.TabIndex = 10
        Me.TutupBtn.Text = "Tutup Form"
        '
        'SimpanBtn
        '
        Me.SimpanBtn.BeforeTouchSize = New System.Drawing.Size(97, 35)
        Me.SimpanBtn.Location = New System.Drawing.Point(123, 188)
        Me.SimpanBtn.Name = "SimpanBtn"
        Me.SimpanBtn.Size = New System.Drawing.Size(97, 35)
        Me.SimpanBtn.TabIndex = 7
        Me.SimpanBtn.Text = "Simpan"
        '
        'TambahBtn
        '
        Me.TambahBtn.BeforeTouchSize = New System.Drawing.Size(97, 35)
        Me.TambahBtn.Location = New System.Drawing.Point(20, 188)
        Me.TambahBtn.Name = "TambahBtn"
        Me.TambahBtn.Size = New System.Drawing.Size(97, 35)
        Me.TambahBtn.TabIndex = 8
        Me.TambahBtn.Text = "Tambah"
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
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.SplitContainer1.Panel1.Controls.Add(Me.ButtonAdv2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ButtonAdv1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.display)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Alamat)
        Me.SplitContainer1.Panel1.Controls.Add(Me.jatuhTempo)
        Me.SplitContainer1.Panel1.Controls.Add(Me.AutoLabel9)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.HapusBtn)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TutupBtn)
        Me.SplitContainer1.Panel1.Controls.Add(Me.SimpanBtn)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TambahBtn)
        Me.SplitContainer1.Panel1.Controls.Add(Me.kodeCustomer)
        Me.SplitContainer1.Panel1.Controls.Add(Me.AutoLabel5)
        Me.SplitContainer1.Panel1.Controls.Add(Me.namaToko)
        Me.SplitContainer1.Panel1.Controls.Add(Me.AutoLabel4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Contact)
        Me.SplitContainer1.Panel1.Controls.Add(Me.AutoLabel3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Telp)
        Me.SplitContainer1.Panel1.Controls.Add(Me.AutoLabel2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.AutoLabel1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.DGDiskon)
        Me.SplitContainer1.Size = New System.Drawing.Size(842, 452)
        Me.SplitContainer1.SplitterDistance = 238
        Me.SplitContainer1.SplitterWidth = 5
        Me.SplitContainer1.TabIndex = 0
        Me.SplitContainer1.TabStop = False
        '
        'ButtonAdv2
        '
        Me.ButtonAdv2.BackColor = System.Drawing.Color.LightCoral
        Me.ButtonAdv2.BeforeTouchSize = New System.Drawing.Size(129, 35)
        Me.ButtonAdv2.Location = New System.Drawing.Point(598, 188)
        Me.ButtonAdv2.Name = "ButtonAdv2"
        Me.ButtonAdv2.Size = New System.Drawing.Size(129, 35)
        Me.ButtonAdv2.TabIndex = 20
        Me.ButtonAdv2.Text = "Ekspor Diskon"
        '
        'ButtonAdv1
        '
        Me.ButtonAdv1.BeforeTouchSize = New System.Drawing.Size(129, 35)
        Me.ButtonAdv1.Location = New System.Drawing.Point(463, 188)
        Me.ButtonAdv1.Name = "ButtonAdv1"
        Me.ButtonAdv1.Size = New System.Drawing.Size(129, 35)
        Me.ButtonAdv1.TabIndex = 19
        Me.ButtonAdv1.Text = "ImporDiskon"
        '
        'display
        '
        Me.display.AutoSize = True
        Me.display.Dock = System.Windows.Forms.DockStyle.Right
        Me.display.Location = New System.Drawing.Point(842, 0)
        Me.display.Name = "display"
        Me.display.Size = New System.Drawing.Size(0, 15)
        Me.display.TabIndex = 16
        '
        'Alamat
        '
        Me.Alamat.BeforeTouchSize = New System.Drawing.Size(116, 21)
        Me.Alamat.Location = New System.Drawing.Point(118, 102)
        Me.Alamat.Name = "Alamat"
        Me.Alamat.Size = New System.Drawing.Size(335, 21)
        Me.Alamat.TabIndex = 3
        Me.Alamat.ThemeName = "Default"
        '
        'jatuhTempo
        '
        Me.jatuhTempo.AccessibilityEnabled = True
        Me.jatuhTempo.BeforeTouchSize = New System.Drawing.Size(116, 21)
        Me.jatuhTempo.IntegerValue = CType(1, Long)
        Me.jatuhTempo.Location = New System.Drawing.Point(646, 141)
        Me.jatuhTempo.Name = "jatuhTempo"
        Me.jatuhTempo.Size = New System.Drawing.Size(153, 21)
        Me.jatuhTempo.TabIndex = 6
        Me.jatuhTempo.Text = "1"
        Me.jatuhTempo.ThemeName = "Default"
        '
        'AutoLabel9
        '
        Me.AutoLabel9.DX = -83
        Me.AutoLabel9.DY = 3
        Me.AutoLabel9.LabeledControl = Me.jatuhTempo
        Me.AutoLabel9.Location = New System.Drawing.Point(563, 144)
        Me.AutoLabel9.Name = "AutoLabel9"
        Me.AutoLabel9.Size = New System.Drawing.Size(79, 15)
        Me.AutoLabel9.TabIndex = 15
        Me.AutoLabel9.Text = "Jatuh Tempo"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.atasNama)
        Me.GroupBox1.Controls.Add(Me.AutoLabel8)
        Me.GroupBox1.Controls.Add(Me.Bank)
        Me.GroupBox1.Controls.Add(Me.AutoLabel7)
        Me.GroupBox1.Controls.Add(Me.Norek)
        Me.GroupBox1.Controls.Add(Me.AutoLabel6)
        Me.GroupBox1.Location = New System.Drawing.Point(486, 14)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(321, 121)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Bank Info"
        '
        'atasNama
        '
        Me.atasNama.BeforeTouchSize = New System.Drawing.Size(116, 21)
        Me.atasNama.Location = New System.Drawing.Point(112, 85)
        Me.atasNama.Name = "atasNama"
        Me.atasNama.Size = New System.Drawing.Size(201, 21)
        Me.atasNama.TabIndex = 2
        Me.atasNama.ThemeName = "Default"
        '
        'AutoLabel8
        '
        Me.AutoLabel8.DX = -71
        Me.AutoLabel8.DY = 3
        Me.AutoLabel8.LabeledControl = Me.atasNama
        Me.AutoLabel8.Location = New System.Drawing.Point(41, 88)
        Me.AutoLabel8.Name = "AutoLabel8"
        Me.AutoLabel8.Size = New System.Drawing.Size(67, 15)
        Me.AutoLabel8.TabIndex = 12
        Me.AutoLabel8.Text = "Atas Nama"
        '
        'Bank
        '
        Me.Bank.BeforeTouchSize = New System.Drawing.Size(116, 21)
        Me.Bank.Location = New System.Drawing.Point(112, 55)
        Me.Bank.Name = "Bank"
        Me.Bank.Size = New System.Drawing.Size(201, 21)
        Me.Bank.TabIndex = 1
        Me.Bank.ThemeName = "Default"
        '
        'AutoLabel7
        '
        Me.AutoLabel7.DX = -39
        Me.AutoLabel7.DY = 3
        Me.AutoLabel7.LabeledControl = Me.Bank
        Me.AutoLabel7.Location = New System.Drawing.Point(73, 58)
        Me.AutoLabel7.Name = "AutoLabel7"
        Me.AutoLabel7.Size = New System.Drawing.Size(35, 15)
        Me.AutoLabel7.TabIndex = 10
        Me.AutoLabel7.Text = "Bank"
        '
        'Norek
        '
        Me.Norek.BeforeTouchSize = New System.Drawing.Size(116, 21)
        Me.Norek.Location = New System.Drawing.Point(110, 25)
        Me.Norek.Name = "Norek"
        Me.Norek.Size = New System.Drawing.Size(203, 21)
        Me.Norek.TabIndex = 0
        Me.Norek.ThemeName = "Default"
        '
        'AutoLabel6
        '
        Me.AutoLabel6.DX = -83
        Me.AutoLabel6.DY = 3
        Me.AutoLabel6.LabeledControl = Me.Norek
        Me.AutoLabel6.Location = New System.Drawing.Point(27, 28)
        Me.AutoLabel6.Name = "AutoLabel6"
        Me.AutoLabel6.Size = New System.Drawing.Size(79, 15)
        Me.AutoLabel6.TabIndex = 8
        Me.AutoLabel6.Text = "No.Rekening"
        '
        'kodeCustomer
        '
        Me.kodeCustomer.BeforeTouchSize = New System.Drawing.Size(116, 21)
        Me.kodeCustomer.Enabled = False
        Me.kodeCustomer.Location = New System.Drawing.Point(119, 24)
        Me.kodeCustomer.Name = "kodeCustomer"
        Me.kodeCustomer.Size = New System.Drawing.Size(133, 21)
        Me.kodeCustomer.TabIndex = 0
        Me.kodeCustomer.ThemeName = "Default"
        '
        'AutoLabel5
        '
        Me.AutoLabel5.DX = -35
        Me.AutoLabel5.DY = 3
        Me.AutoLabel5.LabeledControl = Me.Telp
        Me.AutoLabel5.Location = New System.Drawing.Point(82, 132)
        Me.AutoLabel5.Name = "AutoLabel5"
        Me.AutoLabel5.Size = New System.Drawing.Size(31, 15)
        Me.AutoLabel5.TabIndex = 10
        Me.AutoLabel5.Text = "Telp"
        '
        'Telp
        '
        Me.Telp.BeforeTouchSize = New System.Drawing.Size(116, 21)
        Me.Telp.Location = New System.Drawing.Point(117, 129)
        Me.Telp.Name = "Telp"
        Me.Telp.Size = New System.Drawing.Size(226, 21)
        Me.Telp.TabIndex = 4
        Me.Telp.ThemeName = "Default"
        '
        'namaToko
        '
        Me.namaToko.BeforeTouchSize = New System.Drawing.Size(116, 21)
        Me.namaToko.Location = New System.Drawing.Point(118, 51)
        Me.namaToko.Name = "namaToko"
        Me.namaToko.Size = New System.Drawing.Size(336, 21)
        Me.namaToko.TabIndex = 1
        Me.namaToko.ThemeName = "Default"
        '
        'AutoLabel4
        '
        Me.AutoLabel4.DX = -49
        Me.AutoLabel4.DY = 3
        Me.AutoLabel4.LabeledControl = Me.Alamat
        Me.AutoLabel4.Location = New System.Drawing.Point(69, 105)
        Me.AutoLabel4.Name = "AutoLabel4"
        Me.AutoLabel4.Size = New System.Drawing.Size(45, 15)
        Me.AutoLabel4.TabIndex = 9
        Me.AutoLabel4.Text = "Alamat"
        '
        'Contact
        '
        Me.Contact.BeforeTouchSize = New System.Drawing.Size(116, 21)
        Me.Contact.Location = New System.Drawing.Point(119, 78)
        Me.Contact.Name = "Contact"
        Me.Contact.Size = New System.Drawing.Size(224, 21)
        Me.Contact.TabIndex = 2
        Me.Contact.ThemeName = "Default"
        '
        'AutoLabel3
        '
        Me.AutoLabel3.DX = -52
        Me.AutoLabel3.DY = 3
        Me.AutoLabel3.LabeledControl = Me.Contact
        Me.AutoLabel3.Location = New System.Drawing.Point(67, 81)
        Me.AutoLabel3.Name = "AutoLabel3"
        Me.AutoLabel3.Size = New System.Drawing.Size(48, 15)
        Me.AutoLabel3.TabIndex = 8
        Me.AutoLabel3.Text = "Contact"
        '
        'AutoLabel2
        '
        Me.AutoLabel2.DX = -75
        Me.AutoLabel2.DY = 3
        Me.AutoLabel2.LabeledControl = Me.namaToko
        Me.AutoLabel2.Location = New System.Drawing.Point(43, 54)
        Me.AutoLabel2.Name = "AutoLabel2"
        Me.AutoLabel2.Size = New System.Drawing.Size(71, 15)
        Me.AutoLabel2.TabIndex = 7
        Me.AutoLabel2.Text = "Nama Toko"
        '
        'AutoLabel1
        '
        Me.AutoLabel1.DX = -76
        Me.AutoLabel1.DY = 3
        Me.AutoLabel1.LabeledControl = Me.kodeCustomer
        Me.AutoLabel1.Location = New System.Drawing.Point(43, 27)
        Me.AutoLabel1.Name = "AutoLabel1"
        Me.AutoLabel1.Size = New System.Drawing.Size(72, 15)
        Me.AutoLabel1.TabIndex = 6
        Me.AutoLabel1.Text = "IDCustomer"
        '
        'DGDiskon
        '
        Me.DGDiskon.AllowUserToAddRows = False
        Me.DGDiskon.AllowUserToDeleteRows = False
        Me.DGDiskon.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGDiskon.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGDiskon.Location = New System.Drawing.Point(0, 0)
        Me.DGDiskon.Name = "DGDiskon"
        Me.DGDiskon.Size = New System.Drawing.Size(842, 209)
        Me.DGDiskon.TabIndex = 0
        '
        'FilterTxt
        '
        Me.FilterTxt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FilterTxt.BeforeTouchSize = New System.Drawing.Size(116, 21)
        Me.FilterTxt.Dock = System.Windows.Forms.DockStyle.Top
        Me.FilterTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilterTxt.Location = New System.Drawing.Point(3, 17)
        Me.FilterTxt.Name = "FilterTxt"
        Me.FilterTxt.Size = New System.Drawing.Size(451, 26)
        Me.FilterTxt.TabIndex = 11
        Me.FilterTxt.ThemeName = "Default"
        '
        'DGCustomer
        '
        Me.DGCustomer.AllowUserToAddRows = False
        Me.DGCustomer.AllowUserToDeleteRows = False
        Me.DGCustomer.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGCustomer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGCustomer.Location = New System.Drawing.Point(3, 43)
        Me.DGCustomer.MultiSelect = False
        Me.DGCustomer.Name = "DGCustomer"
        Me.DGCustomer.ReadOnly = True
        Me.DGCustomer.Size = New System.Drawing.Size(451, 406)
        Me.DGCustomer.TabIndex = 12
        '
        'Timer1
        '
        Me.Timer1.Interval = 750
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DGCustomer)
        Me.GroupBox2.Controls.Add(Me.FilterTxt)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupBox2.Location = New System.Drawing.Point(848, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(457, 452)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Pencarian"
        '
        'CustomerFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CaptionAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.CaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 20.0!)
        Me.ClientSize = New System.Drawing.Size(1305, 452)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "CustomerFrm"
        Me.ShowIcon = False
        Me.Text = "Data Customer"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.Alamat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jatuhTempo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.atasNama, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Norek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kodeCustomer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Telp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.namaToko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Contact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGDiskon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FilterTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGCustomer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents HapusBtn As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents TutupBtn As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents SimpanBtn As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents TambahBtn As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents FilterTxt As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents kodeCustomer As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents AutoLabel5 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents Telp As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents namaToko As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents AutoLabel4 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents Contact As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents AutoLabel3 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents AutoLabel2 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents AutoLabel1 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents DGCustomer As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents atasNama As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents AutoLabel8 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents Bank As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents AutoLabel7 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents Norek As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents AutoLabel6 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents jatuhTempo As Syncfusion.Windows.Forms.Tools.IntegerTextBox
    Friend WithEvents AutoLabel9 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents Alamat As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents display As System.Windows.Forms.Label
    Friend WithEvents ButtonAdv1 As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DGDiskon As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonAdv2 As Syncfusion.Windows.Forms.ButtonAdv
End Class
