<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImporPL
    Inherits Syncfusion.Windows.Forms.MetroForm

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
        Me.TextBoxExt1 = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.AutoLabel1 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.xlsBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.idSupplier = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.Supplier = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.Suppl_combo = New Syncfusion.Windows.Forms.Tools.ComboBoxAdv()
        Me.AutoLabel2 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        CType(Me.TextBoxExt1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Suppl_combo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBoxExt1
        '
        Me.TextBoxExt1.BeforeTouchSize = New System.Drawing.Size(331, 20)
        Me.TextBoxExt1.Enabled = False
        Me.TextBoxExt1.Location = New System.Drawing.Point(12, 52)
        Me.TextBoxExt1.Name = "TextBoxExt1"
        Me.TextBoxExt1.Size = New System.Drawing.Size(331, 20)
        Me.TextBoxExt1.TabIndex = 0
        Me.TextBoxExt1.ThemeName = "Default"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "2007 Xls |*.Xls|2013 Keatas|*.Xlsx"
        '
        'AutoLabel1
        '
        Me.AutoLabel1.Location = New System.Drawing.Point(282, 36)
        Me.AutoLabel1.Name = "AutoLabel1"
        Me.AutoLabel1.Size = New System.Drawing.Size(58, 13)
        Me.AutoLabel1.TabIndex = 1
        Me.AutoLabel1.Text = "Ambil Data"
        '
        'xlsBtn
        '
        Me.xlsBtn.BeforeTouchSize = New System.Drawing.Size(83, 38)
        Me.xlsBtn.Location = New System.Drawing.Point(349, 46)
        Me.xlsBtn.Name = "xlsBtn"
        Me.xlsBtn.Size = New System.Drawing.Size(83, 38)
        Me.xlsBtn.TabIndex = 2
        Me.xlsBtn.Text = "Ambil File Xls"
        '
        'idSupplier
        '
        Me.idSupplier.Location = New System.Drawing.Point(12, 9)
        Me.idSupplier.Name = "idSupplier"
        Me.idSupplier.Size = New System.Drawing.Size(0, 13)
        Me.idSupplier.TabIndex = 3
        '
        'Supplier
        '
        Me.Supplier.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Supplier.Location = New System.Drawing.Point(12, 32)
        Me.Supplier.Name = "Supplier"
        Me.Supplier.Size = New System.Drawing.Size(0, 17)
        Me.Supplier.TabIndex = 4
        '
        'Suppl_combo
        '
        Me.Suppl_combo.BackColor = System.Drawing.Color.White
        Me.Suppl_combo.BeforeTouchSize = New System.Drawing.Size(319, 21)
        Me.Suppl_combo.Location = New System.Drawing.Point(113, 1)
        Me.Suppl_combo.Name = "Suppl_combo"
        Me.Suppl_combo.Size = New System.Drawing.Size(319, 21)
        Me.Suppl_combo.Style = Syncfusion.Windows.Forms.VisualStyle.Metro
        Me.Suppl_combo.TabIndex = 5
        Me.Suppl_combo.Text = "ComboBoxAdv1"
        Me.Suppl_combo.ThemeName = "Metro"
        '
        'AutoLabel2
        '
        Me.AutoLabel2.DX = -108
        Me.AutoLabel2.DY = 4
        Me.AutoLabel2.LabeledControl = Me.Suppl_combo
        Me.AutoLabel2.Location = New System.Drawing.Point(5, 5)
        Me.AutoLabel2.Name = "AutoLabel2"
        Me.AutoLabel2.Size = New System.Drawing.Size(104, 13)
        Me.AutoLabel2.TabIndex = 6
        Me.AutoLabel2.Text = "Pilih Supplier Barang"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Enabled = False
        Me.ProgressBar1.Location = New System.Drawing.Point(12, 92)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(420, 23)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.ProgressBar1.TabIndex = 7
        '
        'ImporPL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CaptionAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.CaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.ClientSize = New System.Drawing.Size(462, 150)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.AutoLabel2)
        Me.Controls.Add(Me.Suppl_combo)
        Me.Controls.Add(Me.Supplier)
        Me.Controls.Add(Me.idSupplier)
        Me.Controls.Add(Me.xlsBtn)
        Me.Controls.Add(Me.AutoLabel1)
        Me.Controls.Add(Me.TextBoxExt1)
        Me.Name = "ImporPL"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.ShowMaximizeBox = False
        Me.ShowMinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Impor PriceList"
        CType(Me.TextBoxExt1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Suppl_combo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TextBoxExt1 As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents AutoLabel1 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents xlsBtn As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents idSupplier As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents Supplier As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents Suppl_combo As Syncfusion.Windows.Forms.Tools.ComboBoxAdv
    Friend WithEvents AutoLabel2 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents ProgressBar1 As ProgressBar
End Class
