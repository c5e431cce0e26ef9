<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KartuHutang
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
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.AutoLabel5 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.TotalPembayaranTxt = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        Me.AutoLabel2 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.TotalSisaTxt = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        Me.Saldo = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.TotalPembelianTxt = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        Me.idSupplier = New System.Windows.Forms.Label()
        Me.ButtonAdv1 = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.AutoLabel1 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.SupCombo = New Syncfusion.Windows.Forms.Tools.ComboBoxAdv()
        Me.dgHutang = New System.Windows.Forms.DataGridView()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.TotalPembayaranTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalSisaTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalPembelianTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgHutang, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.AutoLabel5)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TotalPembayaranTxt)
        Me.SplitContainer1.Panel1.Controls.Add(Me.AutoLabel2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TotalSisaTxt)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Saldo)
        Me.SplitContainer1.Panel1.Controls.Add(Me.idSupplier)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TotalPembelianTxt)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ButtonAdv1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.AutoLabel1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.SupCombo)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.dgHutang)
        Me.SplitContainer1.Size = New System.Drawing.Size(1046, 449)
        Me.SplitContainer1.SplitterDistance = 109
        Me.SplitContainer1.SplitterWidth = 5
        Me.SplitContainer1.TabIndex = 0
        Me.SplitContainer1.TabStop = False
        '
        'AutoLabel5
        '
        Me.AutoLabel5.LabeledControl = Me.TotalPembayaranTxt
        Me.AutoLabel5.Location = New System.Drawing.Point(578, 61)
        Me.AutoLabel5.Name = "AutoLabel5"
        Me.AutoLabel5.Position = Syncfusion.Windows.Forms.Tools.AutoLabelPosition.Top
        Me.AutoLabel5.Size = New System.Drawing.Size(149, 15)
        Me.AutoLabel5.TabIndex = 72
        Me.AutoLabel5.Text = "Total Pembayaran"
        '
        'TotalPembayaranTxt
        '
        Me.TotalPembayaranTxt.BackGroundColor = System.Drawing.SystemColors.Window
        Me.TotalPembayaranTxt.BeforeTouchSize = New System.Drawing.Size(205, 21)
        Me.TotalPembayaranTxt.CurrencyDecimalDigits = 2
        Me.TotalPembayaranTxt.Enabled = False
        Me.TotalPembayaranTxt.Location = New System.Drawing.Point(578, 80)
        Me.TotalPembayaranTxt.Name = "TotalPembayaranTxt"
        Me.TotalPembayaranTxt.Size = New System.Drawing.Size(205, 21)
        Me.TotalPembayaranTxt.TabIndex = 71
        Me.TotalPembayaranTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AutoLabel2
        '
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
        Me.TotalSisaTxt.Enabled = False
        Me.TotalSisaTxt.Location = New System.Drawing.Point(807, 29)
        Me.TotalSisaTxt.Name = "TotalSisaTxt"
        Me.TotalSisaTxt.Size = New System.Drawing.Size(205, 21)
        Me.TotalSisaTxt.TabIndex = 7
        Me.TotalSisaTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Saldo
        '
        Me.Saldo.LabeledControl = Me.TotalPembelianTxt
        Me.Saldo.Location = New System.Drawing.Point(578, 11)
        Me.Saldo.Name = "Saldo"
        Me.Saldo.Position = Syncfusion.Windows.Forms.Tools.AutoLabelPosition.Top
        Me.Saldo.Size = New System.Drawing.Size(121, 15)
        Me.Saldo.TabIndex = 6
        Me.Saldo.Text = "Total Nilai Pembelian"
        '
        'TotalPembelianTxt
        '
        Me.TotalPembelianTxt.BackGroundColor = System.Drawing.SystemColors.Window
        Me.TotalPembelianTxt.BeforeTouchSize = New System.Drawing.Size(205, 21)
        Me.TotalPembelianTxt.CurrencyDecimalDigits = 2
        Me.TotalPembelianTxt.Enabled = False
        Me.TotalPembelianTxt.Location = New System.Drawing.Point(578, 30)
        Me.TotalPembelianTxt.Name = "TotalPembelianTxt"
        Me.TotalPembelianTxt.Size = New System.Drawing.Size(205, 21)
        Me.TotalPembelianTxt.TabIndex = 4
        Me.TotalPembelianTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'idSupplier
        '
        Me.idSupplier.AutoSize = True
        Me.idSupplier.Location = New System.Drawing.Point(105, 10)
        Me.idSupplier.Name = "idSupplier"
        Me.idSupplier.Size = New System.Drawing.Size(50, 15)
        Me.idSupplier.TabIndex = 5
        Me.idSupplier.Text = "SEMUA"
        Me.idSupplier.Visible = False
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
        Me.AutoLabel1.LabeledControl = Me.SupCombo
        Me.AutoLabel1.Location = New System.Drawing.Point(12, 8)
        Me.AutoLabel1.Name = "AutoLabel1"
        Me.AutoLabel1.Position = Syncfusion.Windows.Forms.Tools.AutoLabelPosition.Top
        Me.AutoLabel1.Size = New System.Drawing.Size(87, 15)
        Me.AutoLabel1.TabIndex = 1
        Me.AutoLabel1.Text = "Pilih Supplier"
        '
        'SupCombo
        '
        Me.SupCombo.BackColor = System.Drawing.Color.White
        Me.SupCombo.BeforeTouchSize = New System.Drawing.Size(155, 23)
        Me.SupCombo.Location = New System.Drawing.Point(12, 27)
        Me.SupCombo.Name = "SupCombo"
        Me.SupCombo.Size = New System.Drawing.Size(155, 23)
        Me.SupCombo.Style = Syncfusion.Windows.Forms.VisualStyle.Metro
        Me.SupCombo.TabIndex = 0
        '
        'dgHutang
        '
        Me.dgHutang.AllowUserToAddRows = False
        Me.dgHutang.AllowUserToDeleteRows = False
        Me.dgHutang.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgHutang.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgHutang.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgHutang.Location = New System.Drawing.Point(0, 0)
        Me.dgHutang.Name = "dgHutang"
        Me.dgHutang.ReadOnly = True
        Me.dgHutang.Size = New System.Drawing.Size(1046, 335)
        Me.dgHutang.TabIndex = 0
        '
        'KartuHutang
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1046, 449)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "KartuHutang"
        Me.Text = "Kartu Hutang"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.TotalPembayaranTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalSisaTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalPembelianTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgHutang, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SplitContainer1 As Windows.Forms.SplitContainer
    Friend WithEvents AutoLabel1 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents SupCombo As Syncfusion.Windows.Forms.Tools.ComboBoxAdv
    Friend WithEvents ButtonAdv1 As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents TotalPembelianTxt As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
    Friend WithEvents idSupplier As Windows.Forms.Label
    Friend WithEvents dgHutang As Windows.Forms.DataGridView
    Friend WithEvents Saldo As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents AutoLabel2 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents TotalSisaTxt As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
    Friend WithEvents AutoLabel5 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents TotalPembayaranTxt As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
End Class
