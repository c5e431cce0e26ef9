<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImporOrderForm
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
        Me.ImporBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.StatusLbl = New System.Windows.Forms.Label()
        Me.HasilList = New System.Windows.Forms.ListBox()
        CType(Me.TextBoxExt1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBoxExt1
        '
        Me.TextBoxExt1.BeforeTouchSize = New System.Drawing.Size(331, 20)
        Me.TextBoxExt1.Location = New System.Drawing.Point(12, 28)
        Me.TextBoxExt1.Name = "TextBoxExt1"
        Me.TextBoxExt1.Size = New System.Drawing.Size(331, 20)
        Me.TextBoxExt1.TabIndex = 0
        Me.TextBoxExt1.ThemeName = "Default"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "2013 Keatas|*.Xlsx|2007 Xls |*.Xls"
        '
        'AutoLabel1
        '
        Me.AutoLabel1.Location = New System.Drawing.Point(12, 9)
        Me.AutoLabel1.Name = "AutoLabel1"
        Me.AutoLabel1.Size = New System.Drawing.Size(58, 13)
        Me.AutoLabel1.TabIndex = 1
        Me.AutoLabel1.Text = "File Order"
        '
        'xlsBtn
        '
        Me.xlsBtn.BeforeTouchSize = New System.Drawing.Size(83, 38)
        Me.xlsBtn.Location = New System.Drawing.Point(349, 19)
        Me.xlsBtn.Name = "xlsBtn"
        Me.xlsBtn.Size = New System.Drawing.Size(83, 38)
        Me.xlsBtn.TabIndex = 2
        Me.xlsBtn.Text = "Ambil File Xls"
        '
        'ImporBtn
        '
        Me.ImporBtn.BeforeTouchSize = New System.Drawing.Size(83, 38)
        Me.ImporBtn.Location = New System.Drawing.Point(349, 63)
        Me.ImporBtn.Name = "ImporBtn"
        Me.ImporBtn.Size = New System.Drawing.Size(83, 38)
        Me.ImporBtn.TabIndex = 3
        Me.ImporBtn.Text = "Impor"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(12, 63)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(331, 23)
        Me.ProgressBar1.TabIndex = 4
        '
        'StatusLbl
        '
        Me.StatusLbl.Location = New System.Drawing.Point(12, 89)
        Me.StatusLbl.Name = "StatusLbl"
        Me.StatusLbl.Size = New System.Drawing.Size(331, 18)
        Me.StatusLbl.TabIndex = 5
        '
        'HasilList
        '
        Me.HasilList.Location = New System.Drawing.Point(12, 110)
        Me.HasilList.Name = "HasilList"
        Me.HasilList.Size = New System.Drawing.Size(420, 121)
        Me.HasilList.TabIndex = 6
        '
        'ImporOrderForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CaptionAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.CaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.ClientSize = New System.Drawing.Size(446, 243)
        Me.Controls.Add(Me.HasilList)
        Me.Controls.Add(Me.StatusLbl)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.ImporBtn)
        Me.Controls.Add(Me.xlsBtn)
        Me.Controls.Add(Me.AutoLabel1)
        Me.Controls.Add(Me.TextBoxExt1)
        Me.Name = "ImporOrderForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.ShowMaximizeBox = False
        Me.ShowMinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Impor Order"
        CType(Me.TextBoxExt1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TextBoxExt1 As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents AutoLabel1 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents xlsBtn As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents ImporBtn As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents StatusLbl As Label
    Friend WithEvents HasilList As ListBox
End Class
