<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KartuPiutangCustomer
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
        Me.AutoLabel5 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.TotalPenerimaanTxt = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        Me.AutoLabel3 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.AutoLabel4 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.DTAkhir = New Syncfusion.Windows.Forms.Tools.DateTimePickerAdv()
        Me.DtAwal = New Syncfusion.Windows.Forms.Tools.DateTimePickerAdv()
        Me.AutoLabel2 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.TotalSisaTxt = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        Me.Saldo = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.TotalPenjualanTxt = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        Me.idCustomer = New System.Windows.Forms.Label()
        Me.PeriodeLabel = New System.Windows.Forms.Label()
        Me.ButtonAdv1 = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.AutoLabel1 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.CusCombo = New Syncfusion.Windows.Forms.Tools.ComboBoxAdv()
        Me.dgPiutang = New System.Windows.Forms.DataGridView()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.TotalPenerimaanTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DTAkhir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtAwal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalSisaTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalPenjualanTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CusCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgPiutang, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.AutoLabel5)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TotalPenerimaanTxt)
        Me.SplitContainer1.Panel1.Controls.Add(Me.AutoLabel3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.AutoLabel4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.DTAkhir)
        Me.SplitContainer1.Panel1.Controls.Add(Me.DtAwal)
        Me.SplitContainer1.Panel1.Controls.Add(Me.AutoLabel2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TotalSisaTxt)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Saldo)
        Me.SplitContainer1.Panel1.Controls.Add(Me.idCustomer)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TotalPenjualanTxt)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PeriodeLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ButtonAdv1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.AutoLabel1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.CusCombo)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.dgPiutang)
        Me.SplitContainer1.Size = New System.Drawing.Size(1046, 449)
        Me.SplitContainer1.SplitterDistance = 109
        Me.SplitContainer1.SplitterWidth = 5
        Me.SplitContainer1.TabIndex = 0
        Me.SplitContainer1.TabStop = False
        '
        'AutoLabel5
        '
        Me.AutoLabel5.DY = -19
        Me.AutoLabel5.LabeledControl = Me.TotalPenerimaanTxt
        Me.AutoLabel5.Location = New System.Drawing.Point(578, 61)
        Me.AutoLabel5.Name = "AutoLabel5"
        Me.AutoLabel5.Position = Syncfusion.Windows.Forms.Tools.AutoLabelPosition.Top
        Me.AutoLabel5.Size = New System.Drawing.Size(149, 15)
        Me.AutoLabel5.TabIndex = 72
        Me.AutoLabel5.Text = "Total Terima Pembayaran"
        '
        'TotalPenerimaanTxt
        '
        Me.TotalPenerimaanTxt.BackGroundColor = System.Drawing.SystemColors.Window
        Me.TotalPenerimaanTxt.BeforeTouchSize = New System.Drawing.Size(205, 21)
        Me.TotalPenerimaanTxt.CurrencyDecimalDigits = 2
        Me.TotalPenerimaanTxt.DecimalValue = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.TotalPenerimaanTxt.Enabled = False
        Me.TotalPenerimaanTxt.Location = New System.Drawing.Point(578, 80)
        Me.TotalPenerimaanTxt.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.TotalPenerimaanTxt.Name = "TotalPenerimaanTxt"
        Me.TotalPenerimaanTxt.NullString = ""
        Me.TotalPenerimaanTxt.Size = New System.Drawing.Size(205, 21)
        Me.TotalPenerimaanTxt.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.[Default]
        Me.TotalPenerimaanTxt.TabIndex = 71
        Me.TotalPenerimaanTxt.Text = "Rp0,00"
        Me.TotalPenerimaanTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AutoLabel3
        '
        Me.AutoLabel3.Location = New System.Drawing.Point(39, 59)
        Me.AutoLabel3.Name = "AutoLabel3"
        Me.AutoLabel3.Position = Syncfusion.Windows.Forms.Tools.AutoLabelPosition.Top
        Me.AutoLabel3.Size = New System.Drawing.Size(127, 15)
        Me.AutoLabel3.TabIndex = 70
        Me.AutoLabel3.Text = "Tanggal Jatuh Tempo"
        Me.AutoLabel3.Visible = False
        '
        'AutoLabel4
        '
        Me.AutoLabel4.DX = -31
        Me.AutoLabel4.DY = 2
        Me.AutoLabel4.LabeledControl = Me.DTAkhir
        Me.AutoLabel4.Location = New System.Drawing.Point(161, 83)
        Me.AutoLabel4.Name = "AutoLabel4"
        Me.AutoLabel4.Size = New System.Drawing.Size(27, 15)
        Me.AutoLabel4.TabIndex = 68
        Me.AutoLabel4.Text = "S/D"
        Me.AutoLabel4.Visible = False
        '
        'DTAkhir
        '
        Me.DTAkhir.Border3DStyle = System.Windows.Forms.Border3DStyle.Flat
        Me.DTAkhir.BorderColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.DTAkhir.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DTAkhir.CalendarSize = New System.Drawing.Size(189, 176)
        Me.DTAkhir.Checked = False
        Me.DTAkhir.CustomFormat = "dd-MM-yyyy"
        Me.DTAkhir.DropDownImage = Nothing
        Me.DTAkhir.DropDownNormalColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DTAkhir.DropDownPressedColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DTAkhir.DropDownSelectedColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.DTAkhir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTAkhir.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTAkhir.Location = New System.Drawing.Point(192, 81)
        Me.DTAkhir.MetroColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DTAkhir.MinValue = New Date(CType(0, Long))
        Me.DTAkhir.Name = "DTAkhir"
        Me.DTAkhir.ShowCheckBox = False
        Me.DTAkhir.Size = New System.Drawing.Size(118, 20)
        Me.DTAkhir.Style = Syncfusion.Windows.Forms.VisualStyle.Metro
        Me.DTAkhir.TabIndex = 69
        Me.DTAkhir.Value = New Date(2018, 11, 8, 15, 48, 31, 699)
        Me.DTAkhir.Visible = False
        '
        'DtAwal
        '
        Me.DtAwal.Border3DStyle = System.Windows.Forms.Border3DStyle.Flat
        Me.DtAwal.BorderColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.DtAwal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DtAwal.CalendarSize = New System.Drawing.Size(189, 176)
        Me.DtAwal.Checked = False
        Me.DtAwal.CustomFormat = "dd-MM-yyyy"
        Me.DtAwal.DropDownImage = Nothing
        Me.DtAwal.DropDownNormalColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DtAwal.DropDownPressedColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DtAwal.DropDownSelectedColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.DtAwal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtAwal.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtAwal.Location = New System.Drawing.Point(39, 79)
        Me.DtAwal.MetroColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DtAwal.MinValue = New Date(CType(0, Long))
        Me.DtAwal.Name = "DtAwal"
        Me.DtAwal.ShowCheckBox = False
        Me.DtAwal.Size = New System.Drawing.Size(118, 20)
        Me.DtAwal.Style = Syncfusion.Windows.Forms.VisualStyle.Metro
        Me.DtAwal.TabIndex = 67
        Me.DtAwal.Value = New Date(2018, 11, 8, 15, 48, 31, 699)
        Me.DtAwal.Visible = False
        '
        'AutoLabel2
        '
        Me.AutoLabel2.DY = -19
        Me.AutoLabel2.LabeledControl = Me.TotalSisaTxt
        Me.AutoLabel2.Location = New System.Drawing.Point(807, 10)
        Me.AutoLabel2.Name = "AutoLabel2"
        Me.AutoLabel2.Position = Syncfusion.Windows.Forms.Tools.AutoLabelPosition.Top
        Me.AutoLabel2.Size = New System.Drawing.Size(61, 15)
        Me.AutoLabel2.TabIndex = 8
        Me.AutoLabel2.Text = "Total Sisa"
        '
        'TotalSisaTxt
        '
        Me.TotalSisaTxt.BackGroundColor = System.Drawing.SystemColors.Window
        Me.TotalSisaTxt.BeforeTouchSize = New System.Drawing.Size(205, 21)
        Me.TotalSisaTxt.CurrencyDecimalDigits = 2
        Me.TotalSisaTxt.DecimalValue = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.TotalSisaTxt.Enabled = False
        Me.TotalSisaTxt.Location = New System.Drawing.Point(807, 29)
        Me.TotalSisaTxt.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.TotalSisaTxt.Name = "TotalSisaTxt"
        Me.TotalSisaTxt.NullString = ""
        Me.TotalSisaTxt.Size = New System.Drawing.Size(205, 21)
        Me.TotalSisaTxt.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.[Default]
        Me.TotalSisaTxt.TabIndex = 7
        Me.TotalSisaTxt.Text = "Rp0,00"
        Me.TotalSisaTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Saldo
        '
        Me.Saldo.DY = -19
        Me.Saldo.LabeledControl = Me.TotalPenjualanTxt
        Me.Saldo.Location = New System.Drawing.Point(578, 11)
        Me.Saldo.Name = "Saldo"
        Me.Saldo.Position = Syncfusion.Windows.Forms.Tools.AutoLabelPosition.Top
        Me.Saldo.Size = New System.Drawing.Size(121, 15)
        Me.Saldo.TabIndex = 6
        Me.Saldo.Text = "Total Nilai Penjualan"
        '
        'TotalPenjualanTxt
        '
        Me.TotalPenjualanTxt.BackGroundColor = System.Drawing.SystemColors.Window
        Me.TotalPenjualanTxt.BeforeTouchSize = New System.Drawing.Size(205, 21)
        Me.TotalPenjualanTxt.CurrencyDecimalDigits = 2
        Me.TotalPenjualanTxt.DecimalValue = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.TotalPenjualanTxt.Enabled = False
        Me.TotalPenjualanTxt.Location = New System.Drawing.Point(578, 30)
        Me.TotalPenjualanTxt.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.TotalPenjualanTxt.Name = "TotalPenjualanTxt"
        Me.TotalPenjualanTxt.NullString = ""
        Me.TotalPenjualanTxt.Size = New System.Drawing.Size(205, 21)
        Me.TotalPenjualanTxt.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.[Default]
        Me.TotalPenjualanTxt.TabIndex = 4
        Me.TotalPenjualanTxt.Text = "Rp0,00"
        Me.TotalPenjualanTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'idCustomer
        '
        Me.idCustomer.AutoSize = True
        Me.idCustomer.Location = New System.Drawing.Point(105, 10)
        Me.idCustomer.Name = "idCustomer"
        Me.idCustomer.Size = New System.Drawing.Size(50, 15)
        Me.idCustomer.TabIndex = 5
        Me.idCustomer.Text = "SEMUA"
        Me.idCustomer.Visible = False
        '
        'PeriodeLabel
        '
        Me.PeriodeLabel.AutoSize = True
        Me.PeriodeLabel.Location = New System.Drawing.Point(322, 30)
        Me.PeriodeLabel.Name = "PeriodeLabel"
        Me.PeriodeLabel.Size = New System.Drawing.Size(45, 15)
        Me.PeriodeLabel.TabIndex = 3
        Me.PeriodeLabel.Text = "Label1"
        '
        'ButtonAdv1
        '
        Me.ButtonAdv1.BeforeTouchSize = New System.Drawing.Size(90, 31)
        Me.ButtonAdv1.IsBackStageButton = False
        Me.ButtonAdv1.Location = New System.Drawing.Point(173, 20)
        Me.ButtonAdv1.Name = "ButtonAdv1"
        Me.ButtonAdv1.Size = New System.Drawing.Size(90, 31)
        Me.ButtonAdv1.TabIndex = 2
        Me.ButtonAdv1.Text = "Tampilkan"
        '
        'AutoLabel1
        '
        Me.AutoLabel1.DY = -19
        Me.AutoLabel1.LabeledControl = Me.CusCombo
        Me.AutoLabel1.Location = New System.Drawing.Point(12, 8)
        Me.AutoLabel1.Name = "AutoLabel1"
        Me.AutoLabel1.Position = Syncfusion.Windows.Forms.Tools.AutoLabelPosition.Top
        Me.AutoLabel1.Size = New System.Drawing.Size(87, 15)
        Me.AutoLabel1.TabIndex = 1
        Me.AutoLabel1.Text = "Pilih Customer"
        '
        'CusCombo
        '
        Me.CusCombo.BackColor = System.Drawing.Color.White
        Me.CusCombo.BeforeTouchSize = New System.Drawing.Size(155, 23)
        Me.CusCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CusCombo.Location = New System.Drawing.Point(12, 27)
        Me.CusCombo.Name = "CusCombo"
        Me.CusCombo.Size = New System.Drawing.Size(155, 23)
        Me.CusCombo.Style = Syncfusion.Windows.Forms.VisualStyle.Metro
        Me.CusCombo.TabIndex = 0
        '
        'dgPiutang
        '
        Me.dgPiutang.AllowUserToAddRows = False
        Me.dgPiutang.AllowUserToDeleteRows = False
        Me.dgPiutang.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgPiutang.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgPiutang.Location = New System.Drawing.Point(0, 0)
        Me.dgPiutang.Name = "dgPiutang"
        Me.dgPiutang.ReadOnly = True
        Me.dgPiutang.Size = New System.Drawing.Size(1046, 335)
        Me.dgPiutang.TabIndex = 0
        '
        'KartuPiutangCustomer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1046, 449)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "KartuPiutangCustomer"
        Me.Text = "Kartu Piutang"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.TotalPenerimaanTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DTAkhir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtAwal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalSisaTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalPenjualanTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CusCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgPiutang, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SplitContainer1 As Windows.Forms.SplitContainer
    Friend WithEvents AutoLabel1 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents CusCombo As Syncfusion.Windows.Forms.Tools.ComboBoxAdv
    Friend WithEvents ButtonAdv1 As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents PeriodeLabel As Windows.Forms.Label
    Friend WithEvents TotalPenjualanTxt As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
    Friend WithEvents idCustomer As Windows.Forms.Label
    Friend WithEvents dgPiutang As Windows.Forms.DataGridView
    Friend WithEvents Saldo As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents AutoLabel2 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents TotalSisaTxt As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
    Friend WithEvents AutoLabel3 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents AutoLabel4 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents DTAkhir As Syncfusion.Windows.Forms.Tools.DateTimePickerAdv
    Friend WithEvents DtAwal As Syncfusion.Windows.Forms.Tools.DateTimePickerAdv
    Friend WithEvents AutoLabel5 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents TotalPenerimaanTxt As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
End Class
