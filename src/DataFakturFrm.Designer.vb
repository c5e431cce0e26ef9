<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DataFakturFrm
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.AutoLabel1 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.CariTxt = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.TampilBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.BukaBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.DGFaktur = New System.Windows.Forms.DataGridView()
        Me.Panel1.SuspendLayout()
        CType(Me.CariTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGFaktur, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.AutoLabel1)
        Me.Panel1.Controls.Add(Me.CariTxt)
        Me.Panel1.Controls.Add(Me.TampilBtn)
        Me.Panel1.Controls.Add(Me.BukaBtn)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(984, 45)
        Me.Panel1.TabIndex = 0
        '
        'AutoLabel1
        '
        Me.AutoLabel1.DX = -137
        Me.AutoLabel1.DY = 3
        Me.AutoLabel1.LabeledControl = Me.CariTxt
        Me.AutoLabel1.Location = New System.Drawing.Point(11, 15)
        Me.AutoLabel1.Name = "AutoLabel1"
        Me.AutoLabel1.Size = New System.Drawing.Size(133, 15)
        Me.AutoLabel1.TabIndex = 0
        Me.AutoLabel1.Text = "No. Faktur / Nama Toko"
        '
        'CariTxt
        '
        Me.CariTxt.BeforeTouchSize = New System.Drawing.Size(250, 21)
        Me.CariTxt.Location = New System.Drawing.Point(148, 12)
        Me.CariTxt.Name = "CariTxt"
        Me.CariTxt.Size = New System.Drawing.Size(250, 21)
        Me.CariTxt.TabIndex = 1
        Me.CariTxt.ThemeName = "Default"
        '
        'TampilBtn
        '
        Me.TampilBtn.BeforeTouchSize = New System.Drawing.Size(90, 27)
        Me.TampilBtn.Location = New System.Drawing.Point(404, 9)
        Me.TampilBtn.Name = "TampilBtn"
        Me.TampilBtn.Size = New System.Drawing.Size(90, 27)
        Me.TampilBtn.TabIndex = 2
        Me.TampilBtn.Text = "Tampil"
        '
        'BukaBtn
        '
        Me.BukaBtn.BeforeTouchSize = New System.Drawing.Size(110, 27)
        Me.BukaBtn.Location = New System.Drawing.Point(500, 9)
        Me.BukaBtn.Name = "BukaBtn"
        Me.BukaBtn.Size = New System.Drawing.Size(110, 27)
        Me.BukaBtn.TabIndex = 3
        Me.BukaBtn.Text = "Edit Faktur"
        '
        'DGFaktur
        '
        Me.DGFaktur.AllowUserToAddRows = False
        Me.DGFaktur.AllowUserToDeleteRows = False
        Me.DGFaktur.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGFaktur.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGFaktur.Location = New System.Drawing.Point(0, 45)
        Me.DGFaktur.MultiSelect = False
        Me.DGFaktur.Name = "DGFaktur"
        Me.DGFaktur.ReadOnly = True
        Me.DGFaktur.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGFaktur.Size = New System.Drawing.Size(984, 416)
        Me.DGFaktur.TabIndex = 1
        '
        'DataFakturFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 461)
        Me.Controls.Add(Me.DGFaktur)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "DataFakturFrm"
        Me.Text = "Data Faktur"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.CariTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGFaktur, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents AutoLabel1 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents CariTxt As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents TampilBtn As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents BukaBtn As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents DGFaktur As DataGridView
End Class
