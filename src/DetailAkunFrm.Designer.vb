<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DetailAkunFrm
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
        Me.Akun = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.lbl1 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.AutoLabel1 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.AutoLabel2 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.kategori = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.TutupBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.EditBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.AutoLabel3 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.NoAkunLengkap = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.cek = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.DebitKreditLbl = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.DebitKreditTxt = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.LaporanTxt = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.RKepala = New Syncfusion.Windows.Forms.Tools.RadioButtonAdv()
        Me.RDetail = New Syncfusion.Windows.Forms.Tools.RadioButtonAdv()
        CType(Me.NoAkun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Akun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kategori, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NoAkunLengkap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DebitKreditTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LaporanTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RKepala, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NoAkun
        '
        Me.NoAkun.BeforeTouchSize = New System.Drawing.Size(17, 21)
        Me.NoAkun.Enabled = False
        Me.NoAkun.Location = New System.Drawing.Point(91, 68)
        Me.NoAkun.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.NoAkun.Name = "NoAkun"
        Me.NoAkun.Size = New System.Drawing.Size(17, 21)
        Me.NoAkun.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.NoAkun.TabIndex = 2
        '
        'Akun
        '
        Me.Akun.BeforeTouchSize = New System.Drawing.Size(17, 21)
        Me.Akun.Location = New System.Drawing.Point(91, 98)
        Me.Akun.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.Akun.Name = "Akun"
        Me.Akun.Size = New System.Drawing.Size(372, 21)
        Me.Akun.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.Akun.TabIndex = 4
        '
        'lbl1
        '
        Me.lbl1.DX = -60
        Me.lbl1.DY = 2
        Me.lbl1.LabeledControl = Me.NoAkun
        Me.lbl1.Location = New System.Drawing.Point(31, 70)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(56, 15)
        Me.lbl1.TabIndex = 2
        Me.lbl1.Text = "No. Akun"
        '
        'AutoLabel1
        '
        Me.AutoLabel1.DX = -38
        Me.AutoLabel1.DY = 2
        Me.AutoLabel1.LabeledControl = Me.Akun
        Me.AutoLabel1.Location = New System.Drawing.Point(53, 100)
        Me.AutoLabel1.Name = "AutoLabel1"
        Me.AutoLabel1.Size = New System.Drawing.Size(34, 15)
        Me.AutoLabel1.TabIndex = 3
        Me.AutoLabel1.Text = "Akun"
        '
        'AutoLabel2
        '
        Me.AutoLabel2.DX = -57
        Me.AutoLabel2.DY = 2
        Me.AutoLabel2.LabeledControl = Me.kategori
        Me.AutoLabel2.Location = New System.Drawing.Point(34, 14)
        Me.AutoLabel2.Name = "AutoLabel2"
        Me.AutoLabel2.Size = New System.Drawing.Size(53, 15)
        Me.AutoLabel2.TabIndex = 5
        Me.AutoLabel2.Text = "Kategori"
        '
        'kategori
        '
        Me.kategori.BeforeTouchSize = New System.Drawing.Size(17, 21)
        Me.kategori.Enabled = False
        Me.kategori.Location = New System.Drawing.Point(91, 12)
        Me.kategori.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.kategori.Name = "kategori"
        Me.kategori.Size = New System.Drawing.Size(369, 21)
        Me.kategori.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.kategori.TabIndex = 0
        '
        'TutupBtn
        '
        Me.TutupBtn.BeforeTouchSize = New System.Drawing.Size(108, 31)
        Me.TutupBtn.IsBackStageButton = False
        Me.TutupBtn.Location = New System.Drawing.Point(355, 166)
        Me.TutupBtn.Name = "TutupBtn"
        Me.TutupBtn.Size = New System.Drawing.Size(108, 31)
        Me.TutupBtn.TabIndex = 8
        Me.TutupBtn.Text = "Tutup"
        '
        'EditBtn
        '
        Me.EditBtn.BeforeTouchSize = New System.Drawing.Size(108, 31)
        Me.EditBtn.IsBackStageButton = False
        Me.EditBtn.Location = New System.Drawing.Point(241, 166)
        Me.EditBtn.Name = "EditBtn"
        Me.EditBtn.Size = New System.Drawing.Size(108, 31)
        Me.EditBtn.TabIndex = 7
        Me.EditBtn.Text = "Simpan"
        '
        'AutoLabel3
        '
        Me.AutoLabel3.Location = New System.Drawing.Point(114, 71)
        Me.AutoLabel3.Name = "AutoLabel3"
        Me.AutoLabel3.Size = New System.Drawing.Size(11, 15)
        Me.AutoLabel3.TabIndex = 8
        Me.AutoLabel3.Text = "-"
        '
        'NoAkunLengkap
        '
        Me.NoAkunLengkap.BeforeTouchSize = New System.Drawing.Size(17, 21)
        Me.NoAkunLengkap.Location = New System.Drawing.Point(129, 68)
        Me.NoAkunLengkap.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.NoAkunLengkap.Name = "NoAkunLengkap"
        Me.NoAkunLengkap.Size = New System.Drawing.Size(102, 21)
        Me.NoAkunLengkap.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.NoAkunLengkap.TabIndex = 3
        '
        'Timer1
        '
        Me.Timer1.Interval = 750
        '
        'cek
        '
        Me.cek.Location = New System.Drawing.Point(241, 71)
        Me.cek.Name = "cek"
        Me.cek.Size = New System.Drawing.Size(0, 15)
        Me.cek.TabIndex = 9
        '
        'DebitKreditLbl
        '
        Me.DebitKreditLbl.DX = -75
        Me.DebitKreditLbl.DY = 3
        Me.DebitKreditLbl.LabeledControl = Me.DebitKreditTxt
        Me.DebitKreditLbl.Location = New System.Drawing.Point(16, 45)
        Me.DebitKreditLbl.Name = "DebitKreditLbl"
        Me.DebitKreditLbl.Size = New System.Drawing.Size(71, 15)
        Me.DebitKreditLbl.TabIndex = 11
        Me.DebitKreditLbl.Text = "Debit/Kredit"
        '
        'DebitKreditTxt
        '
        Me.DebitKreditTxt.BeforeTouchSize = New System.Drawing.Size(17, 21)
        Me.DebitKreditTxt.Enabled = False
        Me.DebitKreditTxt.Location = New System.Drawing.Point(91, 42)
        Me.DebitKreditTxt.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.DebitKreditTxt.Name = "DebitKreditTxt"
        Me.DebitKreditTxt.Size = New System.Drawing.Size(80, 21)
        Me.DebitKreditTxt.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.DebitKreditTxt.TabIndex = 1
        '
        'LaporanTxt
        '
        Me.LaporanTxt.BeforeTouchSize = New System.Drawing.Size(17, 21)
        Me.LaporanTxt.Enabled = False
        Me.LaporanTxt.Location = New System.Drawing.Point(380, 45)
        Me.LaporanTxt.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.LaporanTxt.Name = "LaporanTxt"
        Me.LaporanTxt.Size = New System.Drawing.Size(80, 21)
        Me.LaporanTxt.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.LaporanTxt.TabIndex = 13
        '
        'RKepala
        '
        Me.RKepala.BeforeTouchSize = New System.Drawing.Size(150, 21)
        Me.RKepala.Location = New System.Drawing.Point(92, 132)
        Me.RKepala.MetroColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.RKepala.Name = "RKepala"
        Me.RKepala.Size = New System.Drawing.Size(150, 21)
        Me.RKepala.Style = Syncfusion.Windows.Forms.Tools.RadioButtonAdvStyle.Metro
        Me.RKepala.TabIndex = 5
        Me.RKepala.Text = "Kelompok Akun"
        Me.RKepala.ThemesEnabled = True
        '
        'RDetail
        '
        Me.RDetail.BeforeTouchSize = New System.Drawing.Size(123, 21)
        Me.RDetail.Location = New System.Drawing.Point(209, 132)
        Me.RDetail.MetroColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.RDetail.Name = "RDetail"
        Me.RDetail.Size = New System.Drawing.Size(123, 21)
        Me.RDetail.Style = Syncfusion.Windows.Forms.Tools.RadioButtonAdvStyle.Metro
        Me.RDetail.TabIndex = 6
        Me.RDetail.Text = "Detail Akun"
        Me.RDetail.ThemesEnabled = True
        '
        'DetailAkunFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(488, 218)
        Me.Controls.Add(Me.RDetail)
        Me.Controls.Add(Me.RKepala)
        Me.Controls.Add(Me.LaporanTxt)
        Me.Controls.Add(Me.DebitKreditTxt)
        Me.Controls.Add(Me.DebitKreditLbl)
        Me.Controls.Add(Me.cek)
        Me.Controls.Add(Me.NoAkunLengkap)
        Me.Controls.Add(Me.AutoLabel3)
        Me.Controls.Add(Me.TutupBtn)
        Me.Controls.Add(Me.EditBtn)
        Me.Controls.Add(Me.AutoLabel2)
        Me.Controls.Add(Me.kategori)
        Me.Controls.Add(Me.AutoLabel1)
        Me.Controls.Add(Me.lbl1)
        Me.Controls.Add(Me.Akun)
        Me.Controls.Add(Me.NoAkun)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "DetailAkunFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tambah / Edit Akun"
        CType(Me.NoAkun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Akun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kategori, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NoAkunLengkap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DebitKreditTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LaporanTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RKepala, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RDetail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NoAkun As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents Akun As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents lbl1 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents AutoLabel1 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents AutoLabel2 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents kategori As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents TutupBtn As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents EditBtn As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents AutoLabel3 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents NoAkunLengkap As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents Timer1 As Timer
    Friend WithEvents cek As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents DebitKreditLbl As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents DebitKreditTxt As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents LaporanTxt As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents RKepala As Syncfusion.Windows.Forms.Tools.RadioButtonAdv
    Friend WithEvents RDetail As Syncfusion.Windows.Forms.Tools.RadioButtonAdv
End Class
