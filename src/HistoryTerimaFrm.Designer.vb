<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HistoryTerimaFrm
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
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.NamaCustomerLbl = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.AutoLabel7 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.NorefPembayaranTxt = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.AutoLabel6 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.DTInput = New Syncfusion.Windows.Forms.Tools.DateTimePickerAdv()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.DGTagih = New System.Windows.Forms.DataGridView()
        Me.CNoFaktur = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CTanggal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CNilaiJual = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CBayarTagihan = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CAdaSelisih = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CPerubahan = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CSelisih = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLunas = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CNoJurnal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CIdCustomer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CJatuhTempo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HapusBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.AKunBankTxt = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.CmdSimpan = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.AutoLabel5 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.SelisihBayar = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        Me.AutoLabel4 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.TotalBayar = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        Me.AutoLabel1 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.ComboAkun = New Syncfusion.Windows.Forms.Tools.ComboBoxAdv()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.NorefPembayaranTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DTInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.DGTagih, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AKunBankTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelisihBayar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalBayar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboAkun, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.NamaCustomerLbl)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.AutoLabel7)
        Me.SplitContainer1.Panel1.Controls.Add(Me.NorefPembayaranTxt)
        Me.SplitContainer1.Panel1.Controls.Add(Me.AutoLabel6)
        Me.SplitContainer1.Panel1.Controls.Add(Me.DTInput)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(1277, 476)
        Me.SplitContainer1.SplitterDistance = 91
        Me.SplitContainer1.SplitterWidth = 7
        Me.SplitContainer1.TabIndex = 1
        '
        'NamaCustomerLbl
        '
        Me.NamaCustomerLbl.AutoSize = True
        Me.NamaCustomerLbl.Location = New System.Drawing.Point(558, 20)
        Me.NamaCustomerLbl.Name = "NamaCustomerLbl"
        Me.NamaCustomerLbl.Size = New System.Drawing.Size(0, 18)
        Me.NamaCustomerLbl.TabIndex = 74
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(441, 15)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(59, 23)
        Me.Button1.TabIndex = 73
        Me.Button1.Text = "..."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'AutoLabel7
        '
        Me.AutoLabel7.LabeledControl = Me.NorefPembayaranTxt
        Me.AutoLabel7.Location = New System.Drawing.Point(20, 15)
        Me.AutoLabel7.Name = "AutoLabel7"
        Me.AutoLabel7.Size = New System.Drawing.Size(135, 18)
        Me.AutoLabel7.TabIndex = 72
        Me.AutoLabel7.Text = "Noref Pembayaran"
        '
        'NorefPembayaranTxt
        '
        Me.NorefPembayaranTxt.BeforeTouchSize = New System.Drawing.Size(289, 24)
        Me.NorefPembayaranTxt.Enabled = False
        Me.NorefPembayaranTxt.Location = New System.Drawing.Point(159, 14)
        Me.NorefPembayaranTxt.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.NorefPembayaranTxt.Name = "NorefPembayaranTxt"
        Me.NorefPembayaranTxt.Size = New System.Drawing.Size(273, 24)
        Me.NorefPembayaranTxt.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.[Default]
        Me.NorefPembayaranTxt.TabIndex = 71
        '
        'AutoLabel6
        '
        Me.AutoLabel6.LabeledControl = Me.DTInput
        Me.AutoLabel6.Location = New System.Drawing.Point(60, 48)
        Me.AutoLabel6.Name = "AutoLabel6"
        Me.AutoLabel6.Size = New System.Drawing.Size(95, 18)
        Me.AutoLabel6.TabIndex = 69
        Me.AutoLabel6.Text = "Tanggal Input"
        '
        'DTInput
        '
        Me.DTInput.BorderColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.DTInput.CustomFormat = "dd-MM-yyyy"
        Me.DTInput.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTInput.Location = New System.Drawing.Point(159, 45)
        Me.DTInput.MinValue = New Date(CType(0, Long))
        Me.DTInput.Name = "DTInput"
        Me.DTInput.Size = New System.Drawing.Size(151, 24)
        Me.DTInput.Style = Syncfusion.Windows.Forms.VisualStyle.Metro
        Me.DTInput.TabIndex = 68
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.DGTagih)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.HapusBtn)
        Me.SplitContainer2.Panel2.Controls.Add(Me.AKunBankTxt)
        Me.SplitContainer2.Panel2.Controls.Add(Me.CmdSimpan)
        Me.SplitContainer2.Panel2.Controls.Add(Me.AutoLabel5)
        Me.SplitContainer2.Panel2.Controls.Add(Me.SelisihBayar)
        Me.SplitContainer2.Panel2.Controls.Add(Me.AutoLabel4)
        Me.SplitContainer2.Panel2.Controls.Add(Me.TotalBayar)
        Me.SplitContainer2.Panel2.Controls.Add(Me.AutoLabel1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.ComboAkun)
        Me.SplitContainer2.Size = New System.Drawing.Size(1277, 378)
        Me.SplitContainer2.SplitterDistance = 299
        Me.SplitContainer2.TabIndex = 2
        '
        'DGTagih
        '
        Me.DGTagih.AllowUserToAddRows = False
        Me.DGTagih.AllowUserToDeleteRows = False
        Me.DGTagih.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGTagih.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CNoFaktur, Me.CTanggal, Me.CNilaiJual, Me.CBayarTagihan, Me.CAdaSelisih, Me.CPerubahan, Me.CSelisih, Me.CLunas, Me.CNoJurnal, Me.CIdCustomer, Me.CJatuhTempo})
        Me.DGTagih.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGTagih.Location = New System.Drawing.Point(0, 0)
        Me.DGTagih.Name = "DGTagih"
        Me.DGTagih.Size = New System.Drawing.Size(1277, 299)
        Me.DGTagih.TabIndex = 1
        '
        'CNoFaktur
        '
        Me.CNoFaktur.HeaderText = "No. Faktur"
        Me.CNoFaktur.Name = "CNoFaktur"
        Me.CNoFaktur.ReadOnly = True
        Me.CNoFaktur.Width = 150
        '
        'CTanggal
        '
        DataGridViewCellStyle1.Format = "dd-MM-yyyy"
        Me.CTanggal.DefaultCellStyle = DataGridViewCellStyle1
        Me.CTanggal.HeaderText = "Tanggal Faktur"
        Me.CTanggal.Name = "CTanggal"
        Me.CTanggal.ReadOnly = True
        Me.CTanggal.Width = 150
        '
        'CNilaiJual
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        Me.CNilaiJual.DefaultCellStyle = DataGridViewCellStyle2
        Me.CNilaiJual.HeaderText = "Nilai Penjualan"
        Me.CNilaiJual.Name = "CNilaiJual"
        Me.CNilaiJual.ReadOnly = True
        Me.CNilaiJual.Width = 150
        '
        'CBayarTagihan
        '
        Me.CBayarTagihan.DefaultCellStyle = DataGridViewCellStyle2
        Me.CBayarTagihan.HeaderText = "Penerimaan"
        Me.CBayarTagihan.Name = "CBayarTagihan"
        Me.CBayarTagihan.ReadOnly = True
        Me.CBayarTagihan.Width = 150
        '
        'CAdaSelisih
        '
        Me.CAdaSelisih.DefaultCellStyle = DataGridViewCellStyle2
        Me.CAdaSelisih.HeaderText = "Ada Selisih"
        Me.CAdaSelisih.Name = "CAdaSelisih"
        Me.CAdaSelisih.ReadOnly = True
        '
        'CPerubahan
        '
        Me.CPerubahan.DefaultCellStyle = DataGridViewCellStyle2
        Me.CPerubahan.HeaderText = "Perubahan"
        Me.CPerubahan.Name = "CPerubahan"
        Me.CPerubahan.Width = 150
        '
        'CSelisih
        '
        Me.CSelisih.DefaultCellStyle = DataGridViewCellStyle2
        Me.CSelisih.HeaderText = "Selisih"
        Me.CSelisih.Name = "CSelisih"
        Me.CSelisih.ReadOnly = True
        Me.CSelisih.Width = 150
        '
        'CLunas
        '
        Me.CLunas.HeaderText = "Lunas"
        Me.CLunas.Name = "CLunas"
        '
        'CNoJurnal
        '
        Me.CNoJurnal.HeaderText = "NoJurnal"
        Me.CNoJurnal.Name = "CNoJurnal"
        Me.CNoJurnal.Visible = False
        '
        'CIdCustomer
        '
        Me.CIdCustomer.HeaderText = "IdCustomer"
        Me.CIdCustomer.Name = "CIdCustomer"
        Me.CIdCustomer.Visible = False
        '
        'CJatuhTempo
        '
        Me.CJatuhTempo.HeaderText = "Tanggal Jatuh Tempo"
        Me.CJatuhTempo.Name = "CJatuhTempo"
        Me.CJatuhTempo.Visible = False
        '
        'HapusBtn
        '
        Me.HapusBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.HapusBtn.BeforeTouchSize = New System.Drawing.Size(151, 35)
        Me.HapusBtn.IsBackStageButton = False
        Me.HapusBtn.Location = New System.Drawing.Point(37, 28)
        Me.HapusBtn.Name = "HapusBtn"
        Me.HapusBtn.Size = New System.Drawing.Size(151, 35)
        Me.HapusBtn.TabIndex = 77
        Me.HapusBtn.Text = "Hapus"
        '
        'AKunBankTxt
        '
        Me.AKunBankTxt.BeforeTouchSize = New System.Drawing.Size(289, 24)
        Me.AKunBankTxt.Location = New System.Drawing.Point(354, 45)
        Me.AKunBankTxt.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.AKunBankTxt.Name = "AKunBankTxt"
        Me.AKunBankTxt.Size = New System.Drawing.Size(160, 24)
        Me.AKunBankTxt.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.[Default]
        Me.AKunBankTxt.TabIndex = 75
        '
        'CmdSimpan
        '
        Me.CmdSimpan.BeforeTouchSize = New System.Drawing.Size(151, 35)
        Me.CmdSimpan.IsBackStageButton = False
        Me.CmdSimpan.Location = New System.Drawing.Point(915, 28)
        Me.CmdSimpan.Name = "CmdSimpan"
        Me.CmdSimpan.Size = New System.Drawing.Size(151, 35)
        Me.CmdSimpan.TabIndex = 74
        Me.CmdSimpan.Text = "Simpan Perubahan"
        '
        'AutoLabel5
        '
        Me.AutoLabel5.LabeledControl = Me.SelisihBayar
        Me.AutoLabel5.Location = New System.Drawing.Point(551, 46)
        Me.AutoLabel5.Name = "AutoLabel5"
        Me.AutoLabel5.Size = New System.Drawing.Size(51, 18)
        Me.AutoLabel5.TabIndex = 73
        Me.AutoLabel5.Text = "Selisih"
        '
        'SelisihBayar
        '
        Me.SelisihBayar.BackGroundColor = System.Drawing.SystemColors.Window
        Me.SelisihBayar.BeforeTouchSize = New System.Drawing.Size(289, 24)
        Me.SelisihBayar.CurrencyDecimalDigits = 2
        Me.SelisihBayar.Location = New System.Drawing.Point(606, 45)
        Me.SelisihBayar.Name = "SelisihBayar"
        Me.SelisihBayar.Size = New System.Drawing.Size(289, 24)
        Me.SelisihBayar.TabIndex = 72
        Me.SelisihBayar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AutoLabel4
        '
        Me.AutoLabel4.LabeledControl = Me.TotalBayar
        Me.AutoLabel4.Location = New System.Drawing.Point(561, 16)
        Me.AutoLabel4.Name = "AutoLabel4"
        Me.AutoLabel4.Size = New System.Drawing.Size(41, 18)
        Me.AutoLabel4.TabIndex = 71
        Me.AutoLabel4.Text = "Total"
        '
        'TotalBayar
        '
        Me.TotalBayar.BackGroundColor = System.Drawing.SystemColors.Window
        Me.TotalBayar.BeforeTouchSize = New System.Drawing.Size(289, 24)
        Me.TotalBayar.CurrencyDecimalDigits = 2
        Me.TotalBayar.Location = New System.Drawing.Point(606, 15)
        Me.TotalBayar.Name = "TotalBayar"
        Me.TotalBayar.Size = New System.Drawing.Size(289, 24)
        Me.TotalBayar.TabIndex = 70
        Me.TotalBayar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AutoLabel1
        '
        Me.AutoLabel1.LabeledControl = Me.ComboAkun
        Me.AutoLabel1.Location = New System.Drawing.Point(281, 18)
        Me.AutoLabel1.Name = "AutoLabel1"
        Me.AutoLabel1.Size = New System.Drawing.Size(69, 18)
        Me.AutoLabel1.TabIndex = 69
        Me.AutoLabel1.Text = "No. Akun"
        '
        'ComboAkun
        '
        Me.ComboAkun.BackColor = System.Drawing.Color.White
        Me.ComboAkun.BeforeTouchSize = New System.Drawing.Size(160, 23)
        Me.ComboAkun.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboAkun.Location = New System.Drawing.Point(354, 16)
        Me.ComboAkun.Name = "ComboAkun"
        Me.ComboAkun.Size = New System.Drawing.Size(160, 23)
        Me.ComboAkun.Style = Syncfusion.Windows.Forms.VisualStyle.Metro
        Me.ComboAkun.TabIndex = 68
        '
        'HistoryTerimaFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1277, 476)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "HistoryTerimaFrm"
        Me.Text = "History Terima Pembayaran"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.NorefPembayaranTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DTInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.DGTagih, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AKunBankTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelisihBayar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalBayar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboAkun, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents NamaCustomerLbl As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents AutoLabel7 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents NorefPembayaranTxt As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents AutoLabel6 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents DTInput As Syncfusion.Windows.Forms.Tools.DateTimePickerAdv
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents DGTagih As System.Windows.Forms.DataGridView
    Friend WithEvents CNoFaktur As DataGridViewTextBoxColumn
    Friend WithEvents CTanggal As DataGridViewTextBoxColumn
    Friend WithEvents CNilaiJual As DataGridViewTextBoxColumn
    Friend WithEvents CBayarTagihan As DataGridViewTextBoxColumn
    Friend WithEvents CAdaSelisih As DataGridViewTextBoxColumn
    Friend WithEvents CPerubahan As DataGridViewTextBoxColumn
    Friend WithEvents CSelisih As DataGridViewTextBoxColumn
    Friend WithEvents CLunas As DataGridViewCheckBoxColumn
    Friend WithEvents CNoJurnal As DataGridViewTextBoxColumn
    Friend WithEvents CIdCustomer As DataGridViewTextBoxColumn
    Friend WithEvents CJatuhTempo As DataGridViewTextBoxColumn
    Friend WithEvents HapusBtn As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents AKunBankTxt As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents CmdSimpan As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents AutoLabel5 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents SelisihBayar As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
    Friend WithEvents AutoLabel4 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents TotalBayar As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
    Friend WithEvents AutoLabel1 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents ComboAkun As Syncfusion.Windows.Forms.Tools.ComboBoxAdv
End Class
