<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TerimaDariCustomer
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PanelAtas = New System.Windows.Forms.Panel()
        Me.AutoLabel1 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.CusCombo = New Syncfusion.Windows.Forms.Tools.ComboBoxAdv()
        Me.AutoLabel2 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.NoRefTxt = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.AutoLabel3 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.DTInput = New Syncfusion.Windows.Forms.Tools.DateTimePickerAdv()
        Me.DGTagih = New System.Windows.Forms.DataGridView()
        Me.CNoFaktur = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CTanggal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CJatuhTempo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CNilai = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CSisa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CBayar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CSelisih = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLunas = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PanelBawah = New System.Windows.Forms.Panel()
        Me.AutoLabel4 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.ComboAkun = New Syncfusion.Windows.Forms.Tools.ComboBoxAdv()
        Me.AutoLabel5 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.TotalBayar = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        Me.AutoLabel6 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.SelisihBayar = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        Me.CmdSimpan = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.PanelAtas.SuspendLayout()
        CType(Me.CusCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NoRefTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DTInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGTagih, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelBawah.SuspendLayout()
        CType(Me.ComboAkun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalBayar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelisihBayar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelAtas
        '
        Me.PanelAtas.Controls.Add(Me.AutoLabel1)
        Me.PanelAtas.Controls.Add(Me.CusCombo)
        Me.PanelAtas.Controls.Add(Me.AutoLabel2)
        Me.PanelAtas.Controls.Add(Me.NoRefTxt)
        Me.PanelAtas.Controls.Add(Me.AutoLabel3)
        Me.PanelAtas.Controls.Add(Me.DTInput)
        Me.PanelAtas.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelAtas.Location = New System.Drawing.Point(0, 0)
        Me.PanelAtas.Name = "PanelAtas"
        Me.PanelAtas.Size = New System.Drawing.Size(1100, 80)
        Me.PanelAtas.TabIndex = 0
        '
        'AutoLabel1
        '
        Me.AutoLabel1.LabeledControl = Me.CusCombo
        Me.AutoLabel1.Location = New System.Drawing.Point(50, 15)
        Me.AutoLabel1.Name = "AutoLabel1"
        Me.AutoLabel1.Size = New System.Drawing.Size(72, 18)
        Me.AutoLabel1.TabIndex = 0
        Me.AutoLabel1.Text = "Customer"
        '
        'CusCombo
        '
        Me.CusCombo.BackColor = System.Drawing.Color.White
        Me.CusCombo.BeforeTouchSize = New System.Drawing.Size(300, 26)
        Me.CusCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CusCombo.Location = New System.Drawing.Point(160, 12)
        Me.CusCombo.Name = "CusCombo"
        Me.CusCombo.Size = New System.Drawing.Size(300, 26)
        Me.CusCombo.Style = Syncfusion.Windows.Forms.VisualStyle.Metro
        Me.CusCombo.TabIndex = 1
        '
        'AutoLabel2
        '
        Me.AutoLabel2.LabeledControl = Me.NoRefTxt
        Me.AutoLabel2.Location = New System.Drawing.Point(520, 15)
        Me.AutoLabel2.Name = "AutoLabel2"
        Me.AutoLabel2.Size = New System.Drawing.Size(100, 18)
        Me.AutoLabel2.TabIndex = 2
        Me.AutoLabel2.Text = "No. Referensi"
        '
        'NoRefTxt
        '
        Me.NoRefTxt.BeforeTouchSize = New System.Drawing.Size(200, 24)
        Me.NoRefTxt.Location = New System.Drawing.Point(630, 12)
        Me.NoRefTxt.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.NoRefTxt.Name = "NoRefTxt"
        Me.NoRefTxt.ReadOnly = True
        Me.NoRefTxt.Size = New System.Drawing.Size(200, 24)
        Me.NoRefTxt.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.[Default]
        Me.NoRefTxt.TabIndex = 3
        '
        'AutoLabel3
        '
        Me.AutoLabel3.LabeledControl = Me.DTInput
        Me.AutoLabel3.Location = New System.Drawing.Point(90, 48)
        Me.AutoLabel3.Name = "AutoLabel3"
        Me.AutoLabel3.Size = New System.Drawing.Size(60, 18)
        Me.AutoLabel3.TabIndex = 4
        Me.AutoLabel3.Text = "Tanggal"
        '
        'DTInput
        '
        Me.DTInput.BorderColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.DTInput.CustomFormat = "dd-MM-yyyy"
        Me.DTInput.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTInput.Location = New System.Drawing.Point(160, 45)
        Me.DTInput.MinValue = New Date(CType(0, Long))
        Me.DTInput.Name = "DTInput"
        Me.DTInput.Size = New System.Drawing.Size(151, 24)
        Me.DTInput.Style = Syncfusion.Windows.Forms.VisualStyle.Metro
        Me.DTInput.TabIndex = 5
        '
        'DGTagih
        '
        Me.DGTagih.AllowUserToAddRows = False
        Me.DGTagih.AllowUserToDeleteRows = False
        Me.DGTagih.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGTagih.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CNoFaktur, Me.CTanggal, Me.CJatuhTempo, Me.CNilai, Me.CSisa, Me.CBayar, Me.CSelisih, Me.CLunas})
        Me.DGTagih.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGTagih.Location = New System.Drawing.Point(0, 80)
        Me.DGTagih.Name = "DGTagih"
        Me.DGTagih.Size = New System.Drawing.Size(1100, 300)
        Me.DGTagih.TabIndex = 1
        '
        'CNoFaktur
        '
        Me.CNoFaktur.HeaderText = "No. Faktur"
        Me.CNoFaktur.Name = "CNoFaktur"
        Me.CNoFaktur.ReadOnly = True
        Me.CNoFaktur.Width = 170
        '
        'CTanggal
        '
        DataGridViewCellStyle1.Format = "dd-MM-yyyy"
        Me.CTanggal.DefaultCellStyle = DataGridViewCellStyle1
        Me.CTanggal.HeaderText = "Tanggal Faktur"
        Me.CTanggal.Name = "CTanggal"
        Me.CTanggal.ReadOnly = True
        Me.CTanggal.Width = 120
        '
        'CJatuhTempo
        '
        Me.CJatuhTempo.DefaultCellStyle = DataGridViewCellStyle1
        Me.CJatuhTempo.HeaderText = "Jatuh Tempo"
        Me.CJatuhTempo.Name = "CJatuhTempo"
        Me.CJatuhTempo.ReadOnly = True
        Me.CJatuhTempo.Width = 120
        '
        'CNilai
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        Me.CNilai.DefaultCellStyle = DataGridViewCellStyle2
        Me.CNilai.HeaderText = "Nilai Penjualan"
        Me.CNilai.Name = "CNilai"
        Me.CNilai.ReadOnly = True
        Me.CNilai.Width = 150
        '
        'CSisa
        '
        Me.CSisa.DefaultCellStyle = DataGridViewCellStyle2
        Me.CSisa.HeaderText = "Sisa"
        Me.CSisa.Name = "CSisa"
        Me.CSisa.ReadOnly = True
        Me.CSisa.Width = 150
        '
        'CBayar
        '
        Me.CBayar.DefaultCellStyle = DataGridViewCellStyle2
        Me.CBayar.HeaderText = "Bayar"
        Me.CBayar.Name = "CBayar"
        Me.CBayar.Width = 150
        '
        'CSelisih
        '
        Me.CSelisih.DefaultCellStyle = DataGridViewCellStyle2
        Me.CSelisih.HeaderText = "Selisih"
        Me.CSelisih.Name = "CSelisih"
        Me.CSelisih.ReadOnly = True
        Me.CSelisih.Width = 120
        '
        'CLunas
        '
        Me.CLunas.HeaderText = "Lunas"
        Me.CLunas.Name = "CLunas"
        Me.CLunas.Width = 60
        '
        'PanelBawah
        '
        Me.PanelBawah.Controls.Add(Me.AutoLabel4)
        Me.PanelBawah.Controls.Add(Me.ComboAkun)
        Me.PanelBawah.Controls.Add(Me.AutoLabel5)
        Me.PanelBawah.Controls.Add(Me.TotalBayar)
        Me.PanelBawah.Controls.Add(Me.AutoLabel6)
        Me.PanelBawah.Controls.Add(Me.SelisihBayar)
        Me.PanelBawah.Controls.Add(Me.CmdSimpan)
        Me.PanelBawah.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelBawah.Location = New System.Drawing.Point(0, 380)
        Me.PanelBawah.Name = "PanelBawah"
        Me.PanelBawah.Size = New System.Drawing.Size(1100, 90)
        Me.PanelBawah.TabIndex = 2
        '
        'AutoLabel4
        '
        Me.AutoLabel4.LabeledControl = Me.ComboAkun
        Me.AutoLabel4.Location = New System.Drawing.Point(80, 18)
        Me.AutoLabel4.Name = "AutoLabel4"
        Me.AutoLabel4.Size = New System.Drawing.Size(69, 18)
        Me.AutoLabel4.TabIndex = 0
        Me.AutoLabel4.Text = "No. Akun"
        '
        'ComboAkun
        '
        Me.ComboAkun.BackColor = System.Drawing.Color.White
        Me.ComboAkun.BeforeTouchSize = New System.Drawing.Size(200, 26)
        Me.ComboAkun.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboAkun.Location = New System.Drawing.Point(160, 15)
        Me.ComboAkun.Name = "ComboAkun"
        Me.ComboAkun.Size = New System.Drawing.Size(200, 26)
        Me.ComboAkun.Style = Syncfusion.Windows.Forms.VisualStyle.Metro
        Me.ComboAkun.TabIndex = 1
        '
        'AutoLabel5
        '
        Me.AutoLabel5.LabeledControl = Me.TotalBayar
        Me.AutoLabel5.Location = New System.Drawing.Point(560, 18)
        Me.AutoLabel5.Name = "AutoLabel5"
        Me.AutoLabel5.Size = New System.Drawing.Size(41, 18)
        Me.AutoLabel5.TabIndex = 2
        Me.AutoLabel5.Text = "Total"
        '
        'TotalBayar
        '
        Me.TotalBayar.BackGroundColor = System.Drawing.SystemColors.Window
        Me.TotalBayar.BeforeTouchSize = New System.Drawing.Size(250, 24)
        Me.TotalBayar.CurrencyDecimalDigits = 2
        Me.TotalBayar.Location = New System.Drawing.Point(610, 15)
        Me.TotalBayar.Name = "TotalBayar"
        Me.TotalBayar.ReadOnly = True
        Me.TotalBayar.Size = New System.Drawing.Size(250, 24)
        Me.TotalBayar.TabIndex = 3
        Me.TotalBayar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AutoLabel6
        '
        Me.AutoLabel6.LabeledControl = Me.SelisihBayar
        Me.AutoLabel6.Location = New System.Drawing.Point(550, 48)
        Me.AutoLabel6.Name = "AutoLabel6"
        Me.AutoLabel6.Size = New System.Drawing.Size(51, 18)
        Me.AutoLabel6.TabIndex = 4
        Me.AutoLabel6.Text = "Selisih"
        '
        'SelisihBayar
        '
        Me.SelisihBayar.BackGroundColor = System.Drawing.SystemColors.Window
        Me.SelisihBayar.BeforeTouchSize = New System.Drawing.Size(250, 24)
        Me.SelisihBayar.CurrencyDecimalDigits = 2
        Me.SelisihBayar.Location = New System.Drawing.Point(610, 45)
        Me.SelisihBayar.Name = "SelisihBayar"
        Me.SelisihBayar.ReadOnly = True
        Me.SelisihBayar.Size = New System.Drawing.Size(250, 24)
        Me.SelisihBayar.TabIndex = 5
        Me.SelisihBayar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CmdSimpan
        '
        Me.CmdSimpan.BeforeTouchSize = New System.Drawing.Size(151, 35)
        Me.CmdSimpan.IsBackStageButton = False
        Me.CmdSimpan.Location = New System.Drawing.Point(910, 25)
        Me.CmdSimpan.Name = "CmdSimpan"
        Me.CmdSimpan.Size = New System.Drawing.Size(151, 35)
        Me.CmdSimpan.TabIndex = 6
        Me.CmdSimpan.Text = "Simpan"
        '
        'TerimaDariCustomer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1100, 470)
        Me.Controls.Add(Me.DGTagih)
        Me.Controls.Add(Me.PanelBawah)
        Me.Controls.Add(Me.PanelAtas)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "TerimaDariCustomer"
        Me.Text = "Terima Pembayaran"
        Me.PanelAtas.ResumeLayout(False)
        Me.PanelAtas.PerformLayout()
        CType(Me.CusCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NoRefTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DTInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGTagih, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelBawah.ResumeLayout(False)
        Me.PanelBawah.PerformLayout()
        CType(Me.ComboAkun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalBayar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelisihBayar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelAtas As System.Windows.Forms.Panel
    Friend WithEvents AutoLabel1 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents CusCombo As Syncfusion.Windows.Forms.Tools.ComboBoxAdv
    Friend WithEvents AutoLabel2 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents NoRefTxt As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents AutoLabel3 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents DTInput As Syncfusion.Windows.Forms.Tools.DateTimePickerAdv
    Friend WithEvents DGTagih As System.Windows.Forms.DataGridView
    Friend WithEvents CNoFaktur As DataGridViewTextBoxColumn
    Friend WithEvents CTanggal As DataGridViewTextBoxColumn
    Friend WithEvents CJatuhTempo As DataGridViewTextBoxColumn
    Friend WithEvents CNilai As DataGridViewTextBoxColumn
    Friend WithEvents CSisa As DataGridViewTextBoxColumn
    Friend WithEvents CBayar As DataGridViewTextBoxColumn
    Friend WithEvents CSelisih As DataGridViewTextBoxColumn
    Friend WithEvents CLunas As DataGridViewCheckBoxColumn
    Friend WithEvents PanelBawah As System.Windows.Forms.Panel
    Friend WithEvents AutoLabel4 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents ComboAkun As Syncfusion.Windows.Forms.Tools.ComboBoxAdv
    Friend WithEvents AutoLabel5 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents TotalBayar As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
    Friend WithEvents AutoLabel6 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents SelisihBayar As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
    Friend WithEvents CmdSimpan As Syncfusion.Windows.Forms.ButtonAdv
End Class
