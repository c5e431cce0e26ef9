<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KasMasuk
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
        Me.PilihK = New Syncfusion.Windows.Forms.Tools.ComboBoxAdv()
        Me.PilihD = New Syncfusion.Windows.Forms.Tools.ComboBoxAdv()
        Me.ButtonAdv1 = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.TampilTagihanBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.AutoLabel6 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.jumlah = New Syncfusion.Windows.Forms.Tools.CurrencyTextBox()
        Me.AutoLabel5 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.AutoLabel4 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.keterangan = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.AutoLabel3 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.AutoLabel2 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.noreferensi = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.AutoLabel1 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.tanggal = New Syncfusion.Windows.Forms.Tools.DateTimePickerAdv()
        CType(Me.PilihK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PilihD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jumlah, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keterangan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.noreferensi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tanggal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PilihK
        '
        Me.PilihK.BackColor = System.Drawing.Color.White
        Me.PilihK.BeforeTouchSize = New System.Drawing.Size(188, 23)
        Me.PilihK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PilihK.Location = New System.Drawing.Point(97, 131)
        Me.PilihK.Name = "PilihK"
        Me.PilihK.Size = New System.Drawing.Size(188, 23)
        Me.PilihK.Style = Syncfusion.Windows.Forms.VisualStyle.Metro
        Me.PilihK.TabIndex = 93
        '
        'PilihD
        '
        Me.PilihD.BackColor = System.Drawing.Color.White
        Me.PilihD.BeforeTouchSize = New System.Drawing.Size(188, 23)
        Me.PilihD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PilihD.Location = New System.Drawing.Point(97, 75)
        Me.PilihD.Name = "PilihD"
        Me.PilihD.Size = New System.Drawing.Size(188, 23)
        Me.PilihD.Style = Syncfusion.Windows.Forms.VisualStyle.Metro
        Me.PilihD.TabIndex = 92
        '
        'ButtonAdv1
        '
        Me.ButtonAdv1.BeforeTouchSize = New System.Drawing.Size(101, 35)
        Me.ButtonAdv1.IsBackStageButton = False
        Me.ButtonAdv1.Location = New System.Drawing.Point(451, 218)
        Me.ButtonAdv1.Name = "ButtonAdv1"
        Me.ButtonAdv1.Size = New System.Drawing.Size(101, 35)
        Me.ButtonAdv1.TabIndex = 91
        Me.ButtonAdv1.Text = "Tutup Form"
        '
        'TampilTagihanBtn
        '
        Me.TampilTagihanBtn.BeforeTouchSize = New System.Drawing.Size(101, 35)
        Me.TampilTagihanBtn.IsBackStageButton = False
        Me.TampilTagihanBtn.Location = New System.Drawing.Point(344, 218)
        Me.TampilTagihanBtn.Name = "TampilTagihanBtn"
        Me.TampilTagihanBtn.Size = New System.Drawing.Size(101, 35)
        Me.TampilTagihanBtn.TabIndex = 90
        Me.TampilTagihanBtn.Text = "Simpan"
        '
        'AutoLabel6
        '
        Me.AutoLabel6.DX = -52
        Me.AutoLabel6.DY = 3
        Me.AutoLabel6.LabeledControl = Me.jumlah
        Me.AutoLabel6.Location = New System.Drawing.Point(45, 163)
        Me.AutoLabel6.Name = "AutoLabel6"
        Me.AutoLabel6.Size = New System.Drawing.Size(48, 15)
        Me.AutoLabel6.TabIndex = 89
        Me.AutoLabel6.Text = "Jumlah"
        '
        'jumlah
        '
        Me.jumlah.BackGroundColor = System.Drawing.SystemColors.Window
        Me.jumlah.BeforeTouchSize = New System.Drawing.Size(188, 21)
        Me.jumlah.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.jumlah.Location = New System.Drawing.Point(97, 160)
        Me.jumlah.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.jumlah.Name = "jumlah"
        Me.jumlah.NullString = ""
        Me.jumlah.Size = New System.Drawing.Size(188, 21)
        Me.jumlah.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Default
        Me.jumlah.TabIndex = 83
        Me.jumlah.Text = "Rp0"
        Me.jumlah.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AutoLabel5
        '
        Me.AutoLabel5.Location = New System.Drawing.Point(32, 135)
        Me.AutoLabel5.Name = "AutoLabel5"
        Me.AutoLabel5.Size = New System.Drawing.Size(61, 15)
        Me.AutoLabel5.TabIndex = 88
        Me.AutoLabel5.Text = "Pilih Akun"
        '
        'AutoLabel4
        '
        Me.AutoLabel4.DX = -75
        Me.AutoLabel4.DY = 3
        Me.AutoLabel4.LabeledControl = Me.keterangan
        Me.AutoLabel4.Location = New System.Drawing.Point(22, 107)
        Me.AutoLabel4.Name = "AutoLabel4"
        Me.AutoLabel4.Size = New System.Drawing.Size(71, 15)
        Me.AutoLabel4.TabIndex = 87
        Me.AutoLabel4.Text = "Keterangan"
        '
        'keterangan
        '
        Me.keterangan.BeforeTouchSize = New System.Drawing.Size(188, 21)
        Me.keterangan.Location = New System.Drawing.Point(97, 104)
        Me.keterangan.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.keterangan.Name = "keterangan"
        Me.keterangan.Size = New System.Drawing.Size(455, 21)
        Me.keterangan.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Default
        Me.keterangan.TabIndex = 82
        '
        'AutoLabel3
        '
        Me.AutoLabel3.Location = New System.Drawing.Point(32, 81)
        Me.AutoLabel3.Name = "AutoLabel3"
        Me.AutoLabel3.Size = New System.Drawing.Size(61, 15)
        Me.AutoLabel3.TabIndex = 86
        Me.AutoLabel3.Text = "Pilih Akun"
        '
        'AutoLabel2
        '
        Me.AutoLabel2.DX = -86
        Me.AutoLabel2.DY = 3
        Me.AutoLabel2.LabeledControl = Me.noreferensi
        Me.AutoLabel2.Location = New System.Drawing.Point(11, 53)
        Me.AutoLabel2.Name = "AutoLabel2"
        Me.AutoLabel2.Size = New System.Drawing.Size(82, 15)
        Me.AutoLabel2.TabIndex = 85
        Me.AutoLabel2.Text = "No. Referensi"
        '
        'noreferensi
        '
        Me.noreferensi.BeforeTouchSize = New System.Drawing.Size(188, 21)
        Me.noreferensi.Location = New System.Drawing.Point(97, 50)
        Me.noreferensi.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.noreferensi.Name = "noreferensi"
        Me.noreferensi.Size = New System.Drawing.Size(188, 21)
        Me.noreferensi.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Default
        Me.noreferensi.TabIndex = 81
        '
        'AutoLabel1
        '
        Me.AutoLabel1.DX = -56
        Me.AutoLabel1.DY = 4
        Me.AutoLabel1.LabeledControl = Me.tanggal
        Me.AutoLabel1.Location = New System.Drawing.Point(41, 25)
        Me.AutoLabel1.Name = "AutoLabel1"
        Me.AutoLabel1.Size = New System.Drawing.Size(52, 15)
        Me.AutoLabel1.TabIndex = 84
        Me.AutoLabel1.Text = "Tanggal"
        '
        'tanggal
        '
        Me.tanggal.Border3DStyle = System.Windows.Forms.Border3DStyle.Flat
        Me.tanggal.BorderColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.tanggal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tanggal.CalendarSize = New System.Drawing.Size(189, 176)
        Me.tanggal.Checked = False
        Me.tanggal.CustomFormat = "dd-MM-yyyy"
        Me.tanggal.DropDownImage = Nothing
        Me.tanggal.DropDownNormalColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.tanggal.DropDownPressedColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.tanggal.DropDownSelectedColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.tanggal.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tanggal.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.tanggal.Location = New System.Drawing.Point(97, 21)
        Me.tanggal.MetroColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.tanggal.MinValue = New Date(CType(0, Long))
        Me.tanggal.Name = "tanggal"
        Me.tanggal.ShowCheckBox = False
        Me.tanggal.Size = New System.Drawing.Size(137, 23)
        Me.tanggal.Style = Syncfusion.Windows.Forms.VisualStyle.Metro
        Me.tanggal.TabIndex = 80
        Me.tanggal.Value = New Date(2018, 11, 8, 15, 48, 31, 699)
        '
        'KasMasuk
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(581, 280)
        Me.Controls.Add(Me.PilihK)
        Me.Controls.Add(Me.PilihD)
        Me.Controls.Add(Me.ButtonAdv1)
        Me.Controls.Add(Me.TampilTagihanBtn)
        Me.Controls.Add(Me.AutoLabel6)
        Me.Controls.Add(Me.AutoLabel5)
        Me.Controls.Add(Me.AutoLabel4)
        Me.Controls.Add(Me.AutoLabel3)
        Me.Controls.Add(Me.AutoLabel2)
        Me.Controls.Add(Me.AutoLabel1)
        Me.Controls.Add(Me.jumlah)
        Me.Controls.Add(Me.keterangan)
        Me.Controls.Add(Me.noreferensi)
        Me.Controls.Add(Me.tanggal)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "KasMasuk"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kas Masuk"
        CType(Me.PilihK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PilihD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jumlah, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keterangan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.noreferensi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tanggal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PilihK As Syncfusion.Windows.Forms.Tools.ComboBoxAdv
    Friend WithEvents PilihD As Syncfusion.Windows.Forms.Tools.ComboBoxAdv
    Friend WithEvents ButtonAdv1 As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents TampilTagihanBtn As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents AutoLabel6 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents jumlah As Syncfusion.Windows.Forms.Tools.CurrencyTextBox
    Friend WithEvents AutoLabel5 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents AutoLabel4 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents keterangan As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents AutoLabel3 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents AutoLabel2 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents noreferensi As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents AutoLabel1 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents tanggal As Syncfusion.Windows.Forms.Tools.DateTimePickerAdv
End Class
