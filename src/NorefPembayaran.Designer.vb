<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NorefPembayaran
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
        Me.InsertDataBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.TampilTagihanBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.AutoLabel3 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.DTAkhir = New Syncfusion.Windows.Forms.Tools.DateTimePickerAdv()
        Me.CusCombo = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.AutoLabel2 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.IdsupLbl = New System.Windows.Forms.Label()
        Me.DtAwal = New Syncfusion.Windows.Forms.Tools.DateTimePickerAdv()
        Me.AutoLabel19 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.DGPembayaran = New System.Windows.Forms.DataGridView()
        Me.DGDetail = New System.Windows.Forms.DataGridView()
        Me.AcHistory = New Syncfusion.Windows.Forms.Tools.AutoComplete(Me.components)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.DTAkhir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CusCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtAwal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.DGPembayaran, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcHistory, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.InsertDataBtn)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TampilTagihanBtn)
        Me.SplitContainer1.Panel1.Controls.Add(Me.AutoLabel3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.DTAkhir)
        Me.SplitContainer1.Panel1.Controls.Add(Me.CusCombo)
        Me.SplitContainer1.Panel1.Controls.Add(Me.AutoLabel2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.IdsupLbl)
        Me.SplitContainer1.Panel1.Controls.Add(Me.DtAwal)
        Me.SplitContainer1.Panel1.Controls.Add(Me.AutoLabel19)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(1023, 478)
        Me.SplitContainer1.SplitterDistance = 98
        Me.SplitContainer1.SplitterWidth = 5
        Me.SplitContainer1.TabIndex = 0
        '
        'InsertDataBtn
        '
        Me.InsertDataBtn.BeforeTouchSize = New System.Drawing.Size(102, 28)
        Me.InsertDataBtn.IsBackStageButton = False
        Me.InsertDataBtn.Location = New System.Drawing.Point(0, 68)
        Me.InsertDataBtn.Margin = New System.Windows.Forms.Padding(4)
        Me.InsertDataBtn.Name = "InsertDataBtn"
        Me.InsertDataBtn.Size = New System.Drawing.Size(102, 28)
        Me.InsertDataBtn.TabIndex = 78
        Me.InsertDataBtn.Text = "Form History"
        '
        'TampilTagihanBtn
        '
        Me.TampilTagihanBtn.BeforeTouchSize = New System.Drawing.Size(139, 28)
        Me.TampilTagihanBtn.IsBackStageButton = False
        Me.TampilTagihanBtn.Location = New System.Drawing.Point(346, 38)
        Me.TampilTagihanBtn.Margin = New System.Windows.Forms.Padding(4)
        Me.TampilTagihanBtn.Name = "TampilTagihanBtn"
        Me.TampilTagihanBtn.Size = New System.Drawing.Size(139, 28)
        Me.TampilTagihanBtn.TabIndex = 2
        Me.TampilTagihanBtn.Text = "Tampilkan History"
        '
        'AutoLabel3
        '
        Me.AutoLabel3.Location = New System.Drawing.Point(532, 15)
        Me.AutoLabel3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.AutoLabel3.Name = "AutoLabel3"
        Me.AutoLabel3.Position = CType(2, Syncfusion.Windows.Forms.Tools.AutoLabelPosition)
        Me.AutoLabel3.Size = New System.Drawing.Size(112, 15)
        Me.AutoLabel3.TabIndex = 70
        Me.AutoLabel3.Text = "Filter Tanggal Input"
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
        Me.DTAkhir.Location = New System.Drawing.Point(839, 13)
        Me.DTAkhir.Margin = New System.Windows.Forms.Padding(4)
        Me.DTAkhir.MetroColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DTAkhir.MinValue = New Date(CType(0, Long))
        Me.DTAkhir.Name = "DTAkhir"
        Me.DTAkhir.ShowCheckBox = False
        Me.DTAkhir.Size = New System.Drawing.Size(151, 20)
        Me.DTAkhir.Style = CType(8, Syncfusion.Windows.Forms.VisualStyle)
        Me.DTAkhir.TabIndex = 69
        Me.DTAkhir.Value = New Date(2018, 11, 8, 15, 48, 31, 699)
        '
        'CusCombo
        '
        Me.CusCombo.BeforeTouchSize = New System.Drawing.Size(320, 21)
        Me.CusCombo.Location = New System.Drawing.Point(165, 13)
        Me.CusCombo.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.CusCombo.Name = "CusCombo"
        Me.CusCombo.Size = New System.Drawing.Size(320, 21)
        Me.CusCombo.Style = CType(0, Syncfusion.Windows.Forms.Tools.TextBoxExt.theme)
        Me.CusCombo.TabIndex = 1
        '
        'AutoLabel2
        '
        Me.AutoLabel2.DX = -31
        Me.AutoLabel2.DY = 2
        Me.AutoLabel2.LabeledControl = Me.DTAkhir
        Me.AutoLabel2.Location = New System.Drawing.Point(808, 15)
        Me.AutoLabel2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.AutoLabel2.Name = "AutoLabel2"
        Me.AutoLabel2.Size = New System.Drawing.Size(27, 15)
        Me.AutoLabel2.TabIndex = 68
        Me.AutoLabel2.Text = "S/D"
        '
        'IdsupLbl
        '
        Me.IdsupLbl.AutoSize = True
        Me.IdsupLbl.Location = New System.Drawing.Point(15, 40)
        Me.IdsupLbl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.IdsupLbl.Name = "IdsupLbl"
        Me.IdsupLbl.Size = New System.Drawing.Size(0, 15)
        Me.IdsupLbl.TabIndex = 75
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
        Me.DtAwal.Location = New System.Drawing.Point(650, 13)
        Me.DtAwal.Margin = New System.Windows.Forms.Padding(4)
        Me.DtAwal.MetroColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DtAwal.MinValue = New Date(CType(0, Long))
        Me.DtAwal.Name = "DtAwal"
        Me.DtAwal.ShowCheckBox = False
        Me.DtAwal.Size = New System.Drawing.Size(151, 20)
        Me.DtAwal.Style = CType(8, Syncfusion.Windows.Forms.VisualStyle)
        Me.DtAwal.TabIndex = 67
        Me.DtAwal.Value = New Date(2018, 11, 8, 15, 48, 31, 699)
        '
        'AutoLabel19
        '
        Me.AutoLabel19.Location = New System.Drawing.Point(11, 15)
        Me.AutoLabel19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.AutoLabel19.Name = "AutoLabel19"
        Me.AutoLabel19.Size = New System.Drawing.Size(131, 15)
        Me.AutoLabel19.TabIndex = 0
        Me.AutoLabel19.Text = "Cari Data Pembayaran"
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.DGPembayaran)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.DGDetail)
        Me.SplitContainer2.Size = New System.Drawing.Size(1023, 375)
        Me.SplitContainer2.SplitterDistance = 341
        Me.SplitContainer2.TabIndex = 0
        '
        'DGPembayaran
        '
        Me.DGPembayaran.AllowUserToAddRows = False
        Me.DGPembayaran.AllowUserToDeleteRows = False
        Me.DGPembayaran.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGPembayaran.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGPembayaran.Location = New System.Drawing.Point(0, 0)
        Me.DGPembayaran.Name = "DGPembayaran"
        Me.DGPembayaran.ReadOnly = True
        Me.DGPembayaran.Size = New System.Drawing.Size(341, 375)
        Me.DGPembayaran.TabIndex = 0
        '
        'DGDetail
        '
        Me.DGDetail.AllowUserToAddRows = False
        Me.DGDetail.AllowUserToDeleteRows = False
        Me.DGDetail.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGDetail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGDetail.Location = New System.Drawing.Point(0, 0)
        Me.DGDetail.Name = "DGDetail"
        Me.DGDetail.ReadOnly = True
        Me.DGDetail.Size = New System.Drawing.Size(678, 375)
        Me.DGDetail.TabIndex = 0
        '
        'AcHistory
        '
        Me.AcHistory.HeaderFont = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.AcHistory.ItemFont = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.AcHistory.MetroColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.AcHistory.ParentForm = Me
        Me.AcHistory.Style = CType(0, Syncfusion.Windows.Forms.Tools.AutoCompleteStyle)
        '
        'NorefPembayaran
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1023, 478)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "NorefPembayaran"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cari No Referensi Pembayaran Customer"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.DTAkhir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CusCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtAwal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.DGPembayaran, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcHistory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents AutoLabel3 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents DTAkhir As Syncfusion.Windows.Forms.Tools.DateTimePickerAdv
    Friend WithEvents AutoLabel2 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents DtAwal As Syncfusion.Windows.Forms.Tools.DateTimePickerAdv
    Friend WithEvents SplitContainer2 As SplitContainer
    Friend WithEvents CusCombo As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents IdsupLbl As Label
    Friend WithEvents AutoLabel19 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents TampilTagihanBtn As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents DGPembayaran As DataGridView
    Friend WithEvents DGDetail As DataGridView
    Friend WithEvents AcHistory As Syncfusion.Windows.Forms.Tools.AutoComplete
    Friend WithEvents InsertDataBtn As Syncfusion.Windows.Forms.ButtonAdv
End Class
