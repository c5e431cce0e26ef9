<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class JurnalManualFrm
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
        Me.NoAkun = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.AutoLabel1 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.AkunLabel = New System.Windows.Forms.Label()
        Me.AutoLabel2 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.Noreferensi = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.AutoLabel3 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.keterangan = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.Debit = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        Me.DebitLbl = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.AutoLabel4 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.Kredit = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        Me.TutupBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.SimpanBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.AutoLabel5 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.DTAkhir = New Syncfusion.Windows.Forms.Tools.DateTimePickerAdv()
        Me.ACAkun = New Syncfusion.Windows.Forms.Tools.AutoComplete(Me.components)
        CType(Me.NoAkun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Noreferensi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keterangan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Debit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kredit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DTAkhir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ACAkun, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NoAkun
        '
        Me.NoAkun.BeforeTouchSize = New System.Drawing.Size(146, 21)
        Me.NoAkun.Location = New System.Drawing.Point(12, 72)
        Me.NoAkun.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.NoAkun.Name = "NoAkun"
        Me.NoAkun.Size = New System.Drawing.Size(146, 21)
        Me.NoAkun.Style = CType(0, Syncfusion.Windows.Forms.Tools.TextBoxExt.theme)
        Me.NoAkun.TabIndex = 1
        '
        'AutoLabel1
        '
        Me.AutoLabel1.Location = New System.Drawing.Point(12, 54)
        Me.AutoLabel1.Name = "AutoLabel1"
        Me.AutoLabel1.Size = New System.Drawing.Size(83, 15)
        Me.AutoLabel1.TabIndex = 1
        Me.AutoLabel1.Text = "PIlih No. Akun"
        '
        'AkunLabel
        '
        Me.AkunLabel.AutoSize = True
        Me.AkunLabel.Location = New System.Drawing.Point(164, 72)
        Me.AkunLabel.Name = "AkunLabel"
        Me.AkunLabel.Size = New System.Drawing.Size(0, 15)
        Me.AkunLabel.TabIndex = 2
        '
        'AutoLabel2
        '
        Me.AutoLabel2.Location = New System.Drawing.Point(12, 97)
        Me.AutoLabel2.Name = "AutoLabel2"
        Me.AutoLabel2.Size = New System.Drawing.Size(82, 15)
        Me.AutoLabel2.TabIndex = 4
        Me.AutoLabel2.Text = "No. Referensi"
        '
        'Noreferensi
        '
        Me.Noreferensi.BeforeTouchSize = New System.Drawing.Size(146, 21)
        Me.Noreferensi.Location = New System.Drawing.Point(12, 115)
        Me.Noreferensi.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.Noreferensi.Name = "Noreferensi"
        Me.Noreferensi.Size = New System.Drawing.Size(146, 21)
        Me.Noreferensi.Style = CType(0, Syncfusion.Windows.Forms.Tools.TextBoxExt.theme)
        Me.Noreferensi.TabIndex = 2
        '
        'AutoLabel3
        '
        Me.AutoLabel3.Location = New System.Drawing.Point(12, 144)
        Me.AutoLabel3.Name = "AutoLabel3"
        Me.AutoLabel3.Size = New System.Drawing.Size(71, 15)
        Me.AutoLabel3.TabIndex = 6
        Me.AutoLabel3.Text = "Keterangan"
        '
        'keterangan
        '
        Me.keterangan.BeforeTouchSize = New System.Drawing.Size(146, 21)
        Me.keterangan.Location = New System.Drawing.Point(12, 162)
        Me.keterangan.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.keterangan.Name = "keterangan"
        Me.keterangan.Size = New System.Drawing.Size(480, 21)
        Me.keterangan.Style = CType(0, Syncfusion.Windows.Forms.Tools.TextBoxExt.theme)
        Me.keterangan.TabIndex = 3
        '
        'Debit
        '
        Me.Debit.BackGroundColor = System.Drawing.SystemColors.Window
        Me.Debit.BeforeTouchSize = New System.Drawing.Size(146, 21)
        Me.Debit.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Debit.Location = New System.Drawing.Point(12, 205)
        Me.Debit.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.Debit.Name = "Debit"
        Me.Debit.NullString = ""
        Me.Debit.Size = New System.Drawing.Size(146, 21)
        Me.Debit.Style = CType(0, Syncfusion.Windows.Forms.Tools.TextBoxExt.theme)
        Me.Debit.TabIndex = 4
        Me.Debit.Text = "Rp0"
        Me.Debit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DebitLbl
        '
        Me.DebitLbl.DY = -19
        Me.DebitLbl.LabeledControl = Me.Debit
        Me.DebitLbl.Location = New System.Drawing.Point(12, 186)
        Me.DebitLbl.Name = "DebitLbl"
        Me.DebitLbl.Position = CType(2, Syncfusion.Windows.Forms.Tools.AutoLabelPosition)
        Me.DebitLbl.Size = New System.Drawing.Size(36, 15)
        Me.DebitLbl.TabIndex = 8
        Me.DebitLbl.Text = "Debit"
        '
        'AutoLabel4
        '
        Me.AutoLabel4.DY = -19
        Me.AutoLabel4.LabeledControl = Me.Kredit
        Me.AutoLabel4.Location = New System.Drawing.Point(176, 186)
        Me.AutoLabel4.Name = "AutoLabel4"
        Me.AutoLabel4.Position = CType(2, Syncfusion.Windows.Forms.Tools.AutoLabelPosition)
        Me.AutoLabel4.Size = New System.Drawing.Size(39, 15)
        Me.AutoLabel4.TabIndex = 10
        Me.AutoLabel4.Text = "Kredit"
        '
        'Kredit
        '
        Me.Kredit.BackGroundColor = System.Drawing.SystemColors.Window
        Me.Kredit.BeforeTouchSize = New System.Drawing.Size(146, 21)
        Me.Kredit.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Kredit.Location = New System.Drawing.Point(176, 205)
        Me.Kredit.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.Kredit.Name = "Kredit"
        Me.Kredit.NullString = ""
        Me.Kredit.Size = New System.Drawing.Size(146, 21)
        Me.Kredit.Style = CType(0, Syncfusion.Windows.Forms.Tools.TextBoxExt.theme)
        Me.Kredit.TabIndex = 5
        Me.Kredit.Text = "Rp0"
        Me.Kredit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TutupBtn
        '
        Me.TutupBtn.BeforeTouchSize = New System.Drawing.Size(84, 37)
        Me.TutupBtn.IsBackStageButton = False
        Me.TutupBtn.Location = New System.Drawing.Point(408, 9)
        Me.TutupBtn.Name = "TutupBtn"
        Me.TutupBtn.Size = New System.Drawing.Size(84, 37)
        Me.TutupBtn.TabIndex = 11
        Me.TutupBtn.Text = "Tutup Form"
        '
        'SimpanBtn
        '
        Me.SimpanBtn.BeforeTouchSize = New System.Drawing.Size(130, 37)
        Me.SimpanBtn.IsBackStageButton = False
        Me.SimpanBtn.Location = New System.Drawing.Point(362, 193)
        Me.SimpanBtn.Name = "SimpanBtn"
        Me.SimpanBtn.Size = New System.Drawing.Size(130, 37)
        Me.SimpanBtn.TabIndex = 6
        Me.SimpanBtn.Text = "Simpan"
        '
        'AutoLabel5
        '
        Me.AutoLabel5.DY = -19
        Me.AutoLabel5.LabeledControl = Me.DTAkhir
        Me.AutoLabel5.Location = New System.Drawing.Point(12, 9)
        Me.AutoLabel5.Name = "AutoLabel5"
        Me.AutoLabel5.Position = CType(2, Syncfusion.Windows.Forms.Tools.AutoLabelPosition)
        Me.AutoLabel5.Size = New System.Drawing.Size(52, 15)
        Me.AutoLabel5.TabIndex = 14
        Me.AutoLabel5.Text = "Tanggal"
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
        Me.DTAkhir.Location = New System.Drawing.Point(12, 28)
        Me.DTAkhir.MetroColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DTAkhir.MinValue = New Date(CType(0, Long))
        Me.DTAkhir.Name = "DTAkhir"
        Me.DTAkhir.ShowCheckBox = False
        Me.DTAkhir.Size = New System.Drawing.Size(146, 23)
        Me.DTAkhir.Style = CType(8, Syncfusion.Windows.Forms.VisualStyle)
        Me.DTAkhir.TabIndex = 0
        Me.DTAkhir.Value = New Date(2018, 11, 8, 15, 48, 31, 699)
        '
        'ACAkun
        '
        Me.ACAkun.HeaderFont = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.ACAkun.ItemFont = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ACAkun.MetroColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.ACAkun.ParentForm = Me
        Me.ACAkun.Style = CType(0, Syncfusion.Windows.Forms.Tools.AutoCompleteStyle)
        '
        'JurnalManualFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(501, 259)
        Me.Controls.Add(Me.AutoLabel5)
        Me.Controls.Add(Me.DTAkhir)
        Me.Controls.Add(Me.SimpanBtn)
        Me.Controls.Add(Me.TutupBtn)
        Me.Controls.Add(Me.AutoLabel4)
        Me.Controls.Add(Me.Kredit)
        Me.Controls.Add(Me.DebitLbl)
        Me.Controls.Add(Me.Debit)
        Me.Controls.Add(Me.AutoLabel3)
        Me.Controls.Add(Me.keterangan)
        Me.Controls.Add(Me.AutoLabel2)
        Me.Controls.Add(Me.Noreferensi)
        Me.Controls.Add(Me.AkunLabel)
        Me.Controls.Add(Me.AutoLabel1)
        Me.Controls.Add(Me.NoAkun)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "JurnalManualFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Jurnal Manual"
        CType(Me.NoAkun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Noreferensi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keterangan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Debit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kredit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DTAkhir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ACAkun, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NoAkun As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents AutoLabel1 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents AkunLabel As System.Windows.Forms.Label
    Friend WithEvents AutoLabel2 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents Noreferensi As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents AutoLabel3 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents keterangan As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents Debit As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
    Friend WithEvents DebitLbl As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents AutoLabel4 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents Kredit As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
    Friend WithEvents TutupBtn As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents SimpanBtn As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents AutoLabel5 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents DTAkhir As Syncfusion.Windows.Forms.Tools.DateTimePickerAdv
    Friend WithEvents ACAkun As Syncfusion.Windows.Forms.Tools.AutoComplete
End Class
