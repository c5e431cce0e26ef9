<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class JurnalFrm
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
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.AutoLabel4 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.AutoLabel1 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.TotalDebit = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        Me.TotalKredit = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        Me.TampilBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.AutoLabel3 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.AutoLabel2 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.DTAkhir = New Syncfusion.Windows.Forms.Tools.DateTimePickerAdv()
        Me.DtAwal = New Syncfusion.Windows.Forms.Tools.DateTimePickerAdv()
        Me.DgJurnal = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ctanggal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CReferensi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CKeterangan = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CnoAkun = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CAkun = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CDebit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CKredit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.TotalDebit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalKredit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DTAkhir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtAwal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DgJurnal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.AutoLabel4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.AutoLabel1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TotalKredit)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TotalDebit)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TampilBtn)
        Me.SplitContainer1.Panel1.Controls.Add(Me.AutoLabel3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.AutoLabel2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.DTAkhir)
        Me.SplitContainer1.Panel1.Controls.Add(Me.DtAwal)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.DgJurnal)
        Me.SplitContainer1.Size = New System.Drawing.Size(1228, 470)
        Me.SplitContainer1.SplitterDistance = 60
        Me.SplitContainer1.SplitterWidth = 5
        Me.SplitContainer1.TabIndex = 0
        Me.SplitContainer1.TabStop = False
        '
        'AutoLabel4
        '
        Me.AutoLabel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AutoLabel4.Location = New System.Drawing.Point(1037, 15)
        Me.AutoLabel4.Name = "AutoLabel4"
        Me.AutoLabel4.Position = Syncfusion.Windows.Forms.Tools.AutoLabelPosition.Top
        Me.AutoLabel4.Size = New System.Drawing.Size(69, 15)
        Me.AutoLabel4.TabIndex = 15
        Me.AutoLabel4.Text = "Total Kredit"
        '
        'AutoLabel1
        '
        Me.AutoLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AutoLabel1.DY = -19
        Me.AutoLabel1.LabeledControl = Me.TotalDebit
        Me.AutoLabel1.Location = New System.Drawing.Point(847, 14)
        Me.AutoLabel1.Name = "AutoLabel1"
        Me.AutoLabel1.Position = Syncfusion.Windows.Forms.Tools.AutoLabelPosition.Top
        Me.AutoLabel1.Size = New System.Drawing.Size(66, 15)
        Me.AutoLabel1.TabIndex = 14
        Me.AutoLabel1.Text = "Total Debit"
        '
        'TotalDebit
        '
        Me.TotalDebit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TotalDebit.BackGroundColor = System.Drawing.SystemColors.Window
        Me.TotalDebit.BeforeTouchSize = New System.Drawing.Size(184, 21)
        Me.TotalDebit.CurrencyDecimalDigits = 2
        Me.TotalDebit.DecimalValue = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.TotalDebit.Location = New System.Drawing.Point(847, 33)
        Me.TotalDebit.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.TotalDebit.Name = "TotalDebit"
        Me.TotalDebit.NullString = ""
        Me.TotalDebit.Size = New System.Drawing.Size(184, 21)
        Me.TotalDebit.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.TotalDebit.TabIndex = 12
        Me.TotalDebit.Text = "Rp0,00"
        Me.TotalDebit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TotalKredit
        '
        Me.TotalKredit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TotalKredit.BackGroundColor = System.Drawing.SystemColors.Window
        Me.TotalKredit.BeforeTouchSize = New System.Drawing.Size(184, 21)
        Me.TotalKredit.CurrencyDecimalDigits = 2
        Me.TotalKredit.DecimalValue = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.TotalKredit.Location = New System.Drawing.Point(1037, 33)
        Me.TotalKredit.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.TotalKredit.Name = "TotalKredit"
        Me.TotalKredit.NullString = ""
        Me.TotalKredit.Size = New System.Drawing.Size(179, 21)
        Me.TotalKredit.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.TotalKredit.TabIndex = 13
        Me.TotalKredit.Text = "Rp0,00"
        Me.TotalKredit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TampilBtn
        '
        Me.TampilBtn.BeforeTouchSize = New System.Drawing.Size(107, 39)
        Me.TampilBtn.IsBackStageButton = False
        Me.TampilBtn.Location = New System.Drawing.Point(355, 15)
        Me.TampilBtn.Name = "TampilBtn"
        Me.TampilBtn.Size = New System.Drawing.Size(107, 39)
        Me.TampilBtn.TabIndex = 10
        Me.TampilBtn.Text = "Tampilkan Data"
        '
        'AutoLabel3
        '
        Me.AutoLabel3.Location = New System.Drawing.Point(20, 9)
        Me.AutoLabel3.Name = "AutoLabel3"
        Me.AutoLabel3.Position = Syncfusion.Windows.Forms.Tools.AutoLabelPosition.Top
        Me.AutoLabel3.Size = New System.Drawing.Size(108, 15)
        Me.AutoLabel3.TabIndex = 11
        Me.AutoLabel3.Text = "Tanggal Transaksi"
        '
        'AutoLabel2
        '
        Me.AutoLabel2.DX = -31
        Me.AutoLabel2.DY = 4
        Me.AutoLabel2.LabeledControl = Me.DTAkhir
        Me.AutoLabel2.Location = New System.Drawing.Point(170, 35)
        Me.AutoLabel2.Name = "AutoLabel2"
        Me.AutoLabel2.Size = New System.Drawing.Size(27, 15)
        Me.AutoLabel2.TabIndex = 8
        Me.AutoLabel2.Text = "S/D"
        '
        'DTAkhir
        '
        Me.DTAkhir.Border3DStyle = System.Windows.Forms.Border3DStyle.Flat
        Me.DTAkhir.BorderColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.DTAkhir.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DTAkhir.CalendarSize = New System.Drawing.Size(189, 176)
        Me.DTAkhir.Checked = False
        Me.DTAkhir.Culture = New System.Globalization.CultureInfo("id-ID")
        Me.DTAkhir.CustomFormat = "dd-MM-yyyy"
        Me.DTAkhir.DropDownImage = Nothing
        Me.DTAkhir.DropDownNormalColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DTAkhir.DropDownPressedColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DTAkhir.DropDownSelectedColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.DTAkhir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTAkhir.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTAkhir.Location = New System.Drawing.Point(201, 31)
        Me.DTAkhir.MetroColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DTAkhir.MinValue = New Date(CType(0, Long))
        Me.DTAkhir.Name = "DTAkhir"
        Me.DTAkhir.ShowCheckBox = False
        Me.DTAkhir.Size = New System.Drawing.Size(137, 23)
        Me.DTAkhir.Style = Syncfusion.Windows.Forms.VisualStyle.Office2010Black
        Me.DTAkhir.TabIndex = 9
        Me.DTAkhir.Value = New Date(2018, 11, 8, 15, 48, 31, 699)
        '
        'DtAwal
        '
        Me.DtAwal.Border3DStyle = System.Windows.Forms.Border3DStyle.Flat
        Me.DtAwal.BorderColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.DtAwal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DtAwal.CalendarSize = New System.Drawing.Size(189, 176)
        Me.DtAwal.Checked = False
        Me.DtAwal.Culture = New System.Globalization.CultureInfo("id-ID")
        Me.DtAwal.CustomFormat = "dd-MM-yyyy"
        Me.DtAwal.DropDownImage = Nothing
        Me.DtAwal.DropDownNormalColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DtAwal.DropDownPressedColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DtAwal.DropDownSelectedColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.DtAwal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtAwal.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtAwal.Location = New System.Drawing.Point(20, 31)
        Me.DtAwal.MetroColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DtAwal.MinValue = New Date(CType(0, Long))
        Me.DtAwal.Name = "DtAwal"
        Me.DtAwal.ShowCheckBox = False
        Me.DtAwal.Size = New System.Drawing.Size(137, 23)
        Me.DtAwal.Style = Syncfusion.Windows.Forms.VisualStyle.Office2010Black
        Me.DtAwal.TabIndex = 7
        Me.DtAwal.Value = New Date(2018, 11, 8, 15, 48, 31, 699)
        '
        'DgJurnal
        '
        Me.DgJurnal.AllowUserToAddRows = False
        Me.DgJurnal.AllowUserToDeleteRows = False
        Me.DgJurnal.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgJurnal.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.Ctanggal, Me.CReferensi, Me.CKeterangan, Me.CnoAkun, Me.CAkun, Me.CDebit, Me.CKredit})
        Me.DgJurnal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DgJurnal.Location = New System.Drawing.Point(0, 0)
        Me.DgJurnal.Name = "DgJurnal"
        Me.DgJurnal.ReadOnly = True
        Me.DgJurnal.Size = New System.Drawing.Size(1228, 405)
        Me.DgJurnal.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "No."
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'Ctanggal
        '
        Me.Ctanggal.HeaderText = "Tanggal"
        Me.Ctanggal.Name = "Ctanggal"
        Me.Ctanggal.ReadOnly = True
        Me.Ctanggal.Width = 110
        '
        'CReferensi
        '
        Me.CReferensi.HeaderText = "No. Referensi"
        Me.CReferensi.Name = "CReferensi"
        Me.CReferensi.ReadOnly = True
        Me.CReferensi.Width = 120
        '
        'CKeterangan
        '
        Me.CKeterangan.HeaderText = "Keterangan"
        Me.CKeterangan.Name = "CKeterangan"
        Me.CKeterangan.ReadOnly = True
        Me.CKeterangan.Width = 380
        '
        'CnoAkun
        '
        Me.CnoAkun.HeaderText = "No. Akun"
        Me.CnoAkun.Name = "CnoAkun"
        Me.CnoAkun.ReadOnly = True
        Me.CnoAkun.Width = 80
        '
        'CAkun
        '
        Me.CAkun.HeaderText = "Akun"
        Me.CAkun.Name = "CAkun"
        Me.CAkun.ReadOnly = True
        Me.CAkun.Width = 130
        '
        'CDebit
        '
        Me.CDebit.HeaderText = "Debit"
        Me.CDebit.Name = "CDebit"
        Me.CDebit.ReadOnly = True
        Me.CDebit.Width = 182
        '
        'CKredit
        '
        Me.CKredit.HeaderText = "Kredit"
        Me.CKredit.Name = "CKredit"
        Me.CKredit.ReadOnly = True
        Me.CKredit.Width = 182
        '
        'JurnalFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1228, 470)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "JurnalFrm"
        Me.Text = "Buku Jurnal"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.TotalDebit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalKredit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DTAkhir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtAwal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DgJurnal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents DgJurnal As System.Windows.Forms.DataGridView
    Friend WithEvents TampilBtn As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents AutoLabel3 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents AutoLabel2 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents DTAkhir As Syncfusion.Windows.Forms.Tools.DateTimePickerAdv
    Friend WithEvents DtAwal As Syncfusion.Windows.Forms.Tools.DateTimePickerAdv
    Friend WithEvents AutoLabel1 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents TotalKredit As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
    Friend WithEvents TotalDebit As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
    Friend WithEvents AutoLabel4 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents Ctanggal As DataGridViewTextBoxColumn
    Friend WithEvents CReferensi As DataGridViewTextBoxColumn
    Friend WithEvents CKeterangan As DataGridViewTextBoxColumn
    Friend WithEvents CnoAkun As DataGridViewTextBoxColumn
    Friend WithEvents CAkun As DataGridViewTextBoxColumn
    Friend WithEvents CDebit As DataGridViewTextBoxColumn
    Friend WithEvents CKredit As DataGridViewTextBoxColumn
End Class
