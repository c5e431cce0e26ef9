<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PeriodeForm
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
        Me.DGPeriode = New System.Windows.Forms.DataGridView()
        Me.DtAwal = New Syncfusion.Windows.Forms.Tools.DateTimePickerAdv()
        Me.DTAkhir = New Syncfusion.Windows.Forms.Tools.DateTimePickerAdv()
        Me.AutoLabel1 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.AutoLabel2 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.TambahBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.BukaBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.TutupBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        CType(Me.DGPeriode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtAwal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DTAkhir, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DGPeriode
        '
        Me.DGPeriode.AllowUserToAddRows = False
        Me.DGPeriode.AllowUserToDeleteRows = False
        Me.DGPeriode.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGPeriode.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGPeriode.Location = New System.Drawing.Point(12, 70)
        Me.DGPeriode.MultiSelect = False
        Me.DGPeriode.Name = "DGPeriode"
        Me.DGPeriode.ReadOnly = True
        Me.DGPeriode.RowHeadersVisible = False
        Me.DGPeriode.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGPeriode.Size = New System.Drawing.Size(400, 200)
        Me.DGPeriode.TabIndex = 3
        '
        'DtAwal
        '
        Me.DtAwal.CustomFormat = "dd-MM-yyyy"
        Me.DtAwal.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtAwal.Location = New System.Drawing.Point(12, 31)
        Me.DtAwal.Name = "DtAwal"
        Me.DtAwal.Size = New System.Drawing.Size(130, 23)
        Me.DtAwal.TabIndex = 0
        '
        'DTAkhir
        '
        Me.DTAkhir.CustomFormat = "dd-MM-yyyy"
        Me.DTAkhir.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTAkhir.Location = New System.Drawing.Point(160, 31)
        Me.DTAkhir.Name = "DTAkhir"
        Me.DTAkhir.Size = New System.Drawing.Size(130, 23)
        Me.DTAkhir.TabIndex = 1
        '
        'AutoLabel1
        '
        Me.AutoLabel1.Location = New System.Drawing.Point(12, 12)
        Me.AutoLabel1.Name = "AutoLabel1"
        Me.AutoLabel1.Size = New System.Drawing.Size(40, 15)
        Me.AutoLabel1.TabIndex = 6
        Me.AutoLabel1.Text = "Awal"
        '
        'AutoLabel2
        '
        Me.AutoLabel2.Location = New System.Drawing.Point(160, 12)
        Me.AutoLabel2.Name = "AutoLabel2"
        Me.AutoLabel2.Size = New System.Drawing.Size(40, 15)
        Me.AutoLabel2.TabIndex = 7
        Me.AutoLabel2.Text = "Akhir"
        '
        'TambahBtn
        '
        Me.TambahBtn.BeforeTouchSize = New System.Drawing.Size(108, 31)
        Me.TambahBtn.IsBackStageButton = False
        Me.TambahBtn.Location = New System.Drawing.Point(304, 27)
        Me.TambahBtn.Name = "TambahBtn"
        Me.TambahBtn.Size = New System.Drawing.Size(108, 31)
        Me.TambahBtn.TabIndex = 2
        Me.TambahBtn.Text = "Tambah Periode"
        '
        'BukaBtn
        '
        Me.BukaBtn.BeforeTouchSize = New System.Drawing.Size(108, 31)
        Me.BukaBtn.IsBackStageButton = False
        Me.BukaBtn.Location = New System.Drawing.Point(190, 280)
        Me.BukaBtn.Name = "BukaBtn"
        Me.BukaBtn.Size = New System.Drawing.Size(108, 31)
        Me.BukaBtn.TabIndex = 4
        Me.BukaBtn.Text = "Buka Periode"
        '
        'TutupBtn
        '
        Me.TutupBtn.BeforeTouchSize = New System.Drawing.Size(108, 31)
        Me.TutupBtn.IsBackStageButton = False
        Me.TutupBtn.Location = New System.Drawing.Point(304, 280)
        Me.TutupBtn.Name = "TutupBtn"
        Me.TutupBtn.Size = New System.Drawing.Size(108, 31)
        Me.TutupBtn.TabIndex = 5
        Me.TutupBtn.Text = "Tutup"
        '
        'PeriodeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 323)
        Me.Controls.Add(Me.TutupBtn)
        Me.Controls.Add(Me.BukaBtn)
        Me.Controls.Add(Me.TambahBtn)
        Me.Controls.Add(Me.AutoLabel2)
        Me.Controls.Add(Me.AutoLabel1)
        Me.Controls.Add(Me.DTAkhir)
        Me.Controls.Add(Me.DtAwal)
        Me.Controls.Add(Me.DGPeriode)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "PeriodeForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Periode Akuntansi"
        CType(Me.DGPeriode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtAwal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DTAkhir, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DGPeriode As System.Windows.Forms.DataGridView
    Friend WithEvents DtAwal As Syncfusion.Windows.Forms.Tools.DateTimePickerAdv
    Friend WithEvents DTAkhir As Syncfusion.Windows.Forms.Tools.DateTimePickerAdv
    Friend WithEvents AutoLabel1 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents AutoLabel2 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents TambahBtn As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents BukaBtn As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents TutupBtn As Syncfusion.Windows.Forms.ButtonAdv
End Class
