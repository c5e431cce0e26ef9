<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class lapkeuangan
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
        Me.AutoLabel2 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.TahunAwal = New Syncfusion.Windows.Forms.Tools.IntegerTextBox()
        Me.AutoLabel1 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.TahunInt = New Syncfusion.Windows.Forms.Tools.IntegerTextBox()
        Me.BlnAkhir = New Syncfusion.Windows.Forms.Tools.ComboBoxAdv()
        Me.BlnAwal = New Syncfusion.Windows.Forms.Tools.ComboBoxAdv()
        Me.TampilBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.TahunAwal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TahunInt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlnAkhir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlnAwal, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.AutoLabel2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TahunAwal)
        Me.SplitContainer1.Panel1.Controls.Add(Me.AutoLabel1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TahunInt)
        Me.SplitContainer1.Panel1.Controls.Add(Me.BlnAkhir)
        Me.SplitContainer1.Panel1.Controls.Add(Me.BlnAwal)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TampilBtn)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.ReportViewer1)
        Me.SplitContainer1.Size = New System.Drawing.Size(954, 549)
        Me.SplitContainer1.SplitterDistance = 76
        Me.SplitContainer1.SplitterWidth = 5
        Me.SplitContainer1.TabIndex = 1
        Me.SplitContainer1.TabStop = False
        '
        'AutoLabel2
        '
        Me.AutoLabel2.Location = New System.Drawing.Point(154, 18)
        Me.AutoLabel2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.AutoLabel2.Name = "AutoLabel2"
        Me.AutoLabel2.Position = Syncfusion.Windows.Forms.Tools.AutoLabelPosition.Left
        Me.AutoLabel2.Size = New System.Drawing.Size(71, 15)
        Me.AutoLabel2.TabIndex = 84
        Me.AutoLabel2.Text = "Tahun Awal"
        '
        'TahunAwal
        '
        Me.TahunAwal.BeforeTouchSize = New System.Drawing.Size(100, 21)
        Me.TahunAwal.IntegerValue = CType(1, Long)
        Me.TahunAwal.Location = New System.Drawing.Point(154, 39)
        Me.TahunAwal.Name = "TahunAwal"
        Me.TahunAwal.NumberGroupSeparator = ""
        Me.TahunAwal.Size = New System.Drawing.Size(100, 21)
        Me.TahunAwal.TabIndex = 1
        Me.TahunAwal.Text = "1"
        Me.TahunAwal.ThemeName = "Default"
        '
        'AutoLabel1
        '
        Me.AutoLabel1.Location = New System.Drawing.Point(423, 18)
        Me.AutoLabel1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.AutoLabel1.Name = "AutoLabel1"
        Me.AutoLabel1.Position = Syncfusion.Windows.Forms.Tools.AutoLabelPosition.Left
        Me.AutoLabel1.Size = New System.Drawing.Size(72, 15)
        Me.AutoLabel1.TabIndex = 82
        Me.AutoLabel1.Text = "Tahun Akhir"
        '
        'TahunInt
        '
        Me.TahunInt.BeforeTouchSize = New System.Drawing.Size(100, 21)
        Me.TahunInt.IntegerValue = CType(1, Long)
        Me.TahunInt.Location = New System.Drawing.Point(423, 39)
        Me.TahunInt.Name = "TahunInt"
        Me.TahunInt.NumberGroupSeparator = ""
        Me.TahunInt.Size = New System.Drawing.Size(100, 21)
        Me.TahunInt.TabIndex = 3
        Me.TahunInt.Text = "1"
        Me.TahunInt.ThemeName = "Default"
        '
        'BlnAkhir
        '
        Me.BlnAkhir.BackColor = System.Drawing.Color.White
        Me.BlnAkhir.BeforeTouchSize = New System.Drawing.Size(142, 24)
        Me.BlnAkhir.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BlnAkhir.Location = New System.Drawing.Point(275, 39)
        Me.BlnAkhir.Name = "BlnAkhir"
        Me.BlnAkhir.Size = New System.Drawing.Size(142, 24)
        Me.BlnAkhir.Style = Syncfusion.Windows.Forms.VisualStyle.Office2016Colorful
        Me.BlnAkhir.TabIndex = 2
        Me.BlnAkhir.ThemeName = "Metro"
        '
        'BlnAwal
        '
        Me.BlnAwal.BackColor = System.Drawing.Color.White
        Me.BlnAwal.BeforeTouchSize = New System.Drawing.Size(133, 24)
        Me.BlnAwal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BlnAwal.Location = New System.Drawing.Point(15, 39)
        Me.BlnAwal.Name = "BlnAwal"
        Me.BlnAwal.Size = New System.Drawing.Size(133, 24)
        Me.BlnAwal.Style = Syncfusion.Windows.Forms.VisualStyle.Office2016Colorful
        Me.BlnAwal.TabIndex = 0
        Me.BlnAwal.ThemeName = "Metro"
        '
        'TampilBtn
        '
        Me.TampilBtn.BeforeTouchSize = New System.Drawing.Size(115, 45)
        Me.TampilBtn.Location = New System.Drawing.Point(545, 18)
        Me.TampilBtn.Name = "TampilBtn"
        Me.TampilBtn.Size = New System.Drawing.Size(115, 45)
        Me.TampilBtn.TabIndex = 4
        Me.TampilBtn.Text = "Tampilkan"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(274, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 15)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Bulan Akhir"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Bulan Awal"
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(954, 468)
        Me.ReportViewer1.TabIndex = 0
        '
        'lapkeuangan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(954, 549)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "lapkeuangan"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Laporan Laba Rugi"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.TahunAwal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TahunInt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlnAkhir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlnAwal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TampilBtn As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents BlnAkhir As Syncfusion.Windows.Forms.Tools.ComboBoxAdv
    Friend WithEvents BlnAwal As Syncfusion.Windows.Forms.Tools.ComboBoxAdv
    Friend WithEvents AutoLabel1 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents TahunInt As Syncfusion.Windows.Forms.Tools.IntegerTextBox
    Friend WithEvents AutoLabel2 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents TahunAwal As Syncfusion.Windows.Forms.Tools.IntegerTextBox
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
End Class
