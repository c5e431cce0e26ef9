<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NeracaFrm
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
        SplitContainer1 = New SplitContainer()
        BulanCombo = New Syncfusion.Windows.Forms.Tools.ComboBoxAdv()
        AutoLabel1 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        TahunInt = New Syncfusion.Windows.Forms.Tools.IntegerTextBox()
        NeracaBtn = New Button()
        AutoLabel3 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        CType(SplitContainer1, ComponentModel.ISupportInitialize).BeginInit()
        SplitContainer1.Panel1.SuspendLayout()
        SplitContainer1.Panel2.SuspendLayout()
        SplitContainer1.SuspendLayout()
        CType(BulanCombo, ComponentModel.ISupportInitialize).BeginInit()
        CType(TahunInt, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' SplitContainer1
        ' 
        SplitContainer1.Dock = DockStyle.Fill
        SplitContainer1.Location = New Point(0, 0)
        SplitContainer1.Margin = New Padding(4)
        SplitContainer1.Name = "SplitContainer1"
        SplitContainer1.Orientation = Orientation.Horizontal
        ' 
        ' SplitContainer1.Panel1
        ' 
        SplitContainer1.Panel1.Controls.Add(BulanCombo)
        SplitContainer1.Panel1.Controls.Add(AutoLabel1)
        SplitContainer1.Panel1.Controls.Add(TahunInt)
        SplitContainer1.Panel1.Controls.Add(NeracaBtn)
        SplitContainer1.Panel1.Controls.Add(AutoLabel3)
        ' 
        ' SplitContainer1.Panel2
        ' 
        SplitContainer1.Panel2.Controls.Add(ReportViewer1)
        SplitContainer1.Size = New Size(1370, 623)
        SplitContainer1.SplitterDistance = 72
        SplitContainer1.SplitterWidth = 5
        SplitContainer1.TabIndex = 1
        ' 
        ' BulanCombo
        ' 
        CType(BulanCombo, Syncfusion.Windows.Forms.Tools.ComboDropDown).BackColor = Color.White
        CType(BulanCombo, Syncfusion.Windows.Forms.Tools.ComboDropDown).BeforeTouchSize = New Size(198, 24)
        BulanCombo.Font = New Font("Microsoft Sans Serif", 10F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        BulanCombo.Location = New Point(12, 34)
        BulanCombo.Name = "BulanCombo"
        BulanCombo.Size = New Size(198, 24)
        BulanCombo.Style = CType(8, Syncfusion.Windows.Forms.VisualStyle)
        BulanCombo.TabIndex = 78
        BulanCombo.ThemeName = "Metro"
        ' 
        ' AutoLabel1
        ' 
        AutoLabel1.Location = New Point(227, 12)
        AutoLabel1.Margin = New Padding(5, 0, 5, 0)
        AutoLabel1.Name = "AutoLabel1"
        AutoLabel1.Position = CType(2, Syncfusion.Windows.Forms.Tools.AutoLabelPosition)
        AutoLabel1.Size = New Size(49, 17)
        AutoLabel1.TabIndex = 77
        AutoLabel1.Text = "Tahun"
        ' 
        ' TahunInt
        ' 
        TahunInt.BeforeTouchSize = New Size(100, 23)
        TahunInt.IntegerValue = 1
        TahunInt.Location = New Point(227, 34)
        TahunInt.Name = "TahunInt"
        TahunInt.NumberGroupSeparator = ""
        TahunInt.Size = New Size(100, 23)
        TahunInt.TabIndex = 76
        TahunInt.Text = "1"
        TahunInt.ThemeName = "Default"
        ' 
        ' NeracaBtn
        ' 
        NeracaBtn.Location = New Point(374, 26)
        NeracaBtn.Name = "NeracaBtn"
        NeracaBtn.Size = New Size(120, 31)
        NeracaBtn.TabIndex = 75
        NeracaBtn.Text = "Tampil Neraca"
        NeracaBtn.UseVisualStyleBackColor = True
        ' 
        ' AutoLabel3
        ' 
        AutoLabel3.Location = New Point(11, 12)
        AutoLabel3.Margin = New Padding(5, 0, 5, 0)
        AutoLabel3.Name = "AutoLabel3"
        AutoLabel3.Position = CType(2, Syncfusion.Windows.Forms.Tools.AutoLabelPosition)
        AutoLabel3.Size = New Size(199, 17)
        AutoLabel3.TabIndex = 74
        AutoLabel3.Text = "Neraca Sampai Dengan Bulan"
        ' 
        ' ReportViewer1
        ' 
        ReportViewer1.Dock = DockStyle.Fill
        ReportViewer1.Location = New Point(0, 0)
        ReportViewer1.Name = "ReportViewer1"
        ReportViewer1.Size = New Size(1370, 546)
        ReportViewer1.TabIndex = 0
        ' 
        ' NeracaFrm
        ' 
        AutoScaleDimensions = New SizeF(8F, 16F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(1370, 623)
        Controls.Add(SplitContainer1)
        Font = New Font("Microsoft Sans Serif", 10F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Margin = New Padding(4)
        Name = "NeracaFrm"
        Text = "Laporan Neraca"
        SplitContainer1.Panel1.ResumeLayout(False)
        SplitContainer1.Panel1.PerformLayout()
        SplitContainer1.Panel2.ResumeLayout(False)
        CType(SplitContainer1, ComponentModel.ISupportInitialize).EndInit()
        SplitContainer1.ResumeLayout(False)
        CType(BulanCombo, ComponentModel.ISupportInitialize).EndInit()
        CType(TahunInt, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
    End Sub
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents AutoLabel3 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents NeracaBtn As Button
    Friend WithEvents AutoLabel1 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents TahunInt As Syncfusion.Windows.Forms.Tools.IntegerTextBox
    Friend WithEvents BulanCombo As Syncfusion.Windows.Forms.Tools.ComboBoxAdv
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
End Class
