<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TandaTerimaFrm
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
        Me.RekBanklbl = New System.Windows.Forms.Label()
        Me.ContactLbl = New System.Windows.Forms.Label()
        Me.AlamatLbl = New System.Windows.Forms.Label()
        Me.idCustomer = New System.Windows.Forms.Label()
        Me.TutupBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.AutoLabel3 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.AutoLabel4 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.DTAkhir = New Syncfusion.Windows.Forms.Tools.DateTimePickerAdv()
        Me.DtAwal = New Syncfusion.Windows.Forms.Tools.DateTimePickerAdv()
        Me.ButtonAdv1 = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.AutoLabel1 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.CusCombo = New Syncfusion.Windows.Forms.Tools.ComboBoxAdv()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.DTAkhir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtAwal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CusCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Margin = New System.Windows.Forms.Padding(4)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.RekBanklbl)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ContactLbl)
        Me.SplitContainer1.Panel1.Controls.Add(Me.AlamatLbl)
        Me.SplitContainer1.Panel1.Controls.Add(Me.idCustomer)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TutupBtn)
        Me.SplitContainer1.Panel1.Controls.Add(Me.AutoLabel3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.AutoLabel4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.DTAkhir)
        Me.SplitContainer1.Panel1.Controls.Add(Me.DtAwal)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ButtonAdv1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.AutoLabel1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.CusCombo)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.ReportViewer1)
        Me.SplitContainer1.Size = New System.Drawing.Size(1139, 594)
        Me.SplitContainer1.SplitterDistance = 93
        Me.SplitContainer1.SplitterWidth = 5
        Me.SplitContainer1.TabIndex = 1
        '
        'RekBanklbl
        '
        Me.RekBanklbl.AutoSize = True
        Me.RekBanklbl.Location = New System.Drawing.Point(236, 54)
        Me.RekBanklbl.Name = "RekBanklbl"
        Me.RekBanklbl.Size = New System.Drawing.Size(36, 17)
        Me.RekBanklbl.TabIndex = 79
        Me.RekBanklbl.Text = "Telp"
        Me.RekBanklbl.Visible = False
        '
        'ContactLbl
        '
        Me.ContactLbl.AutoSize = True
        Me.ContactLbl.Location = New System.Drawing.Point(236, 33)
        Me.ContactLbl.Name = "ContactLbl"
        Me.ContactLbl.Size = New System.Drawing.Size(56, 17)
        Me.ContactLbl.TabIndex = 78
        Me.ContactLbl.Text = "Contact"
        Me.ContactLbl.Visible = False
        '
        'AlamatLbl
        '
        Me.AlamatLbl.AutoSize = True
        Me.AlamatLbl.Location = New System.Drawing.Point(248, 47)
        Me.AlamatLbl.Name = "AlamatLbl"
        Me.AlamatLbl.Size = New System.Drawing.Size(51, 17)
        Me.AlamatLbl.TabIndex = 77
        Me.AlamatLbl.Text = "Alamat"
        Me.AlamatLbl.Visible = False
        '
        'idCustomer
        '
        Me.idCustomer.AutoSize = True
        Me.idCustomer.Location = New System.Drawing.Point(20, 68)
        Me.idCustomer.Name = "idCustomer"
        Me.idCustomer.Size = New System.Drawing.Size(51, 17)
        Me.idCustomer.TabIndex = 76
        Me.idCustomer.Text = "Label1"
        Me.idCustomer.Visible = False
        '
        'TutupBtn
        '
        Me.TutupBtn.BeforeTouchSize = New System.Drawing.Size(120, 38)
        Me.TutupBtn.Location = New System.Drawing.Point(1000, 26)
        Me.TutupBtn.Margin = New System.Windows.Forms.Padding(4)
        Me.TutupBtn.Name = "TutupBtn"
        Me.TutupBtn.Size = New System.Drawing.Size(120, 38)
        Me.TutupBtn.TabIndex = 75
        Me.TutupBtn.Text = "Tutup Form"
        '
        'AutoLabel3
        '
        Me.AutoLabel3.Location = New System.Drawing.Point(494, 12)
        Me.AutoLabel3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.AutoLabel3.Name = "AutoLabel3"
        Me.AutoLabel3.Position = Syncfusion.Windows.Forms.Tools.AutoLabelPosition.Top
        Me.AutoLabel3.Size = New System.Drawing.Size(94, 17)
        Me.AutoLabel3.TabIndex = 74
        Me.AutoLabel3.Text = "Tanggal Nota"
        '
        'AutoLabel4
        '
        Me.AutoLabel4.DX = -35
        Me.AutoLabel4.DY = 3
        Me.AutoLabel4.LabeledControl = Me.DTAkhir
        Me.AutoLabel4.Location = New System.Drawing.Point(651, 38)
        Me.AutoLabel4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.AutoLabel4.Name = "AutoLabel4"
        Me.AutoLabel4.Size = New System.Drawing.Size(31, 17)
        Me.AutoLabel4.TabIndex = 72
        Me.AutoLabel4.Text = "S/D"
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
        Me.DTAkhir.Location = New System.Drawing.Point(686, 35)
        Me.DTAkhir.Margin = New System.Windows.Forms.Padding(4)
        Me.DTAkhir.MetroColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DTAkhir.MinValue = New Date(CType(0, Long))
        Me.DTAkhir.Name = "DTAkhir"
        Me.DTAkhir.ShowCheckBox = False
        Me.DTAkhir.Size = New System.Drawing.Size(157, 24)
        Me.DTAkhir.Style = Syncfusion.Windows.Forms.VisualStyle.Metro
        Me.DTAkhir.TabIndex = 73
        Me.DTAkhir.Value = New Date(2018, 11, 8, 15, 48, 31, 699)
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
        Me.DtAwal.Location = New System.Drawing.Point(494, 37)
        Me.DtAwal.Margin = New System.Windows.Forms.Padding(4)
        Me.DtAwal.MetroColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DtAwal.MinValue = New Date(CType(0, Long))
        Me.DtAwal.Name = "DtAwal"
        Me.DtAwal.ShowCheckBox = False
        Me.DtAwal.Size = New System.Drawing.Size(157, 24)
        Me.DtAwal.Style = Syncfusion.Windows.Forms.VisualStyle.Metro
        Me.DtAwal.TabIndex = 71
        Me.DtAwal.Value = New Date(2018, 11, 8, 15, 48, 31, 699)
        '
        'ButtonAdv1
        '
        Me.ButtonAdv1.BeforeTouchSize = New System.Drawing.Size(120, 38)
        Me.ButtonAdv1.Location = New System.Drawing.Point(863, 26)
        Me.ButtonAdv1.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonAdv1.Name = "ButtonAdv1"
        Me.ButtonAdv1.Size = New System.Drawing.Size(120, 38)
        Me.ButtonAdv1.TabIndex = 5
        Me.ButtonAdv1.Text = "Tampilkan"
        '
        'AutoLabel1
        '
        Me.AutoLabel1.DY = -21
        Me.AutoLabel1.LabeledControl = Me.CusCombo
        Me.AutoLabel1.Location = New System.Drawing.Point(23, 20)
        Me.AutoLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.AutoLabel1.Name = "AutoLabel1"
        Me.AutoLabel1.Position = Syncfusion.Windows.Forms.Tools.AutoLabelPosition.Top
        Me.AutoLabel1.Size = New System.Drawing.Size(98, 17)
        Me.AutoLabel1.TabIndex = 4
        Me.AutoLabel1.Text = "Pilih Customer"
        '
        'CusCombo
        '
        Me.CusCombo.BackColor = System.Drawing.Color.White
        Me.CusCombo.BeforeTouchSize = New System.Drawing.Size(206, 23)
        Me.CusCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CusCombo.Location = New System.Drawing.Point(23, 41)
        Me.CusCombo.Margin = New System.Windows.Forms.Padding(4)
        Me.CusCombo.Name = "CusCombo"
        Me.CusCombo.Size = New System.Drawing.Size(206, 23)
        Me.CusCombo.Style = Syncfusion.Windows.Forms.VisualStyle.Metro
        Me.CusCombo.TabIndex = 3
        Me.CusCombo.ThemeName = "Metro"
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(1139, 496)
        Me.ReportViewer1.TabIndex = 0
        '
        'TandaTerimaFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1139, 594)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "TandaTerimaFrm"
        Me.Text = "Cetak Tanda Terima Invoice"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.DTAkhir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtAwal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CusCombo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents ButtonAdv1 As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents AutoLabel1 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents CusCombo As Syncfusion.Windows.Forms.Tools.ComboBoxAdv
    Friend WithEvents TutupBtn As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents AutoLabel3 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents AutoLabel4 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents DTAkhir As Syncfusion.Windows.Forms.Tools.DateTimePickerAdv
    Friend WithEvents DtAwal As Syncfusion.Windows.Forms.Tools.DateTimePickerAdv
    Friend WithEvents idCustomer As Label
    Friend WithEvents RekBanklbl As Label
    Friend WithEvents ContactLbl As Label
    Friend WithEvents AlamatLbl As Label
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
End Class
