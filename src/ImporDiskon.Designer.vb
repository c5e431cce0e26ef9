<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImporDiskon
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
        Me.TextBoxExt1 = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.AutoLabel1 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.xlsBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.idcustomerlbl = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.Customer = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        CType(Me.TextBoxExt1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBoxExt1
        '
        Me.TextBoxExt1.BeforeTouchSize = New System.Drawing.Size(331, 20)
        Me.TextBoxExt1.Enabled = False
        Me.TextBoxExt1.Location = New System.Drawing.Point(12, 72)
        Me.TextBoxExt1.Name = "TextBoxExt1"
        Me.TextBoxExt1.Size = New System.Drawing.Size(331, 20)
        Me.TextBoxExt1.TabIndex = 0
        Me.TextBoxExt1.ThemeName = "Default"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Excel Files|*.xlsx"
        Me.OpenFileDialog1.Title = "Pilih File Excel"
        '
        'AutoLabel1
        '
        Me.AutoLabel1.Location = New System.Drawing.Point(282, 56)
        Me.AutoLabel1.Name = "AutoLabel1"
        Me.AutoLabel1.Size = New System.Drawing.Size(58, 13)
        Me.AutoLabel1.TabIndex = 1
        Me.AutoLabel1.Text = "Ambil Data"
        '
        'xlsBtn
        '
        Me.xlsBtn.BeforeTouchSize = New System.Drawing.Size(83, 38)
        Me.xlsBtn.Location = New System.Drawing.Point(349, 62)
        Me.xlsBtn.Name = "xlsBtn"
        Me.xlsBtn.Size = New System.Drawing.Size(83, 38)
        Me.xlsBtn.TabIndex = 2
        Me.xlsBtn.Text = "Ambil File Xls"
        '
        'idcustomerlbl
        '
        Me.idcustomerlbl.Location = New System.Drawing.Point(12, 9)
        Me.idcustomerlbl.Name = "idcustomerlbl"
        Me.idcustomerlbl.Size = New System.Drawing.Size(0, 13)
        Me.idcustomerlbl.TabIndex = 3
        '
        'Customer
        '
        Me.Customer.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Customer.Location = New System.Drawing.Point(12, 32)
        Me.Customer.Name = "Customer"
        Me.Customer.Size = New System.Drawing.Size(0, 17)
        Me.Customer.TabIndex = 4
        '
        'ImporDiskon
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CaptionAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.CaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.ClientSize = New System.Drawing.Size(462, 120)
        Me.Controls.Add(Me.Customer)
        Me.Controls.Add(Me.idcustomerlbl)
        Me.Controls.Add(Me.xlsBtn)
        Me.Controls.Add(Me.AutoLabel1)
        Me.Controls.Add(Me.TextBoxExt1)
        Me.Name = "ImporDiskon"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.ShowMaximizeBox = False
        Me.ShowMinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Impor Diskon"
        CType(Me.TextBoxExt1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TextBoxExt1 As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents AutoLabel1 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents xlsBtn As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents idcustomerlbl As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents Customer As Syncfusion.Windows.Forms.Tools.AutoLabel
End Class
