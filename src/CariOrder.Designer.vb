<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CariOrder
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
        Me.TampilBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.NamaToko = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.CariCustomer = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.AutoLabel1 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.DgOrder = New System.Windows.Forms.DataGridView()
        Me.AcCustomer = New Syncfusion.Windows.Forms.Tools.AutoComplete(Me.components)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.NamaToko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CariCustomer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DgOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcCustomer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.AutoLabel2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TampilBtn)
        Me.SplitContainer1.Panel1.Controls.Add(Me.NamaToko)
        Me.SplitContainer1.Panel1.Controls.Add(Me.CariCustomer)
        Me.SplitContainer1.Panel1.Controls.Add(Me.AutoLabel1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.DgOrder)
        Me.SplitContainer1.Size = New System.Drawing.Size(1063, 387)
        Me.SplitContainer1.SplitterDistance = 65
        Me.SplitContainer1.SplitterWidth = 5
        Me.SplitContainer1.TabIndex = 0
        Me.SplitContainer1.TabStop = False
        '
        'AutoLabel2
        '
        Me.AutoLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoLabel2.Location = New System.Drawing.Point(823, 16)
        Me.AutoLabel2.Name = "AutoLabel2"
        Me.AutoLabel2.Size = New System.Drawing.Size(228, 31)
        Me.AutoLabel2.TabIndex = 3
        Me.AutoLabel2.Text = "Cari Surat Order"
        '
        'TampilBtn
        '
        Me.TampilBtn.BeforeTouchSize = New System.Drawing.Size(126, 31)
        Me.TampilBtn.IsBackStageButton = False
        Me.TampilBtn.Location = New System.Drawing.Point(464, 30)
        Me.TampilBtn.Name = "TampilBtn"
        Me.TampilBtn.Size = New System.Drawing.Size(126, 31)
        Me.TampilBtn.TabIndex = 2
        Me.TampilBtn.Text = "Tampilkan Data"
        '
        'NamaToko
        '
        Me.NamaToko.BeforeTouchSize = New System.Drawing.Size(103, 21)
        Me.NamaToko.Enabled = False
        Me.NamaToko.Location = New System.Drawing.Point(124, 39)
        Me.NamaToko.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.NamaToko.Name = "NamaToko"
        Me.NamaToko.Size = New System.Drawing.Size(334, 21)
        Me.NamaToko.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.NamaToko.TabIndex = 12
        '
        'CariCustomer
        '
        Me.CariCustomer.BeforeTouchSize = New System.Drawing.Size(103, 21)
        Me.CariCustomer.Location = New System.Drawing.Point(13, 39)
        Me.CariCustomer.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.CariCustomer.Name = "CariCustomer"
        Me.CariCustomer.Size = New System.Drawing.Size(103, 21)
        Me.CariCustomer.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.CariCustomer.TabIndex = 1
        '
        'AutoLabel1
        '
        Me.AutoLabel1.Location = New System.Drawing.Point(13, 16)
        Me.AutoLabel1.Name = "AutoLabel1"
        Me.AutoLabel1.Position = Syncfusion.Windows.Forms.Tools.AutoLabelPosition.TopLeft
        Me.AutoLabel1.Size = New System.Drawing.Size(89, 15)
        Me.AutoLabel1.TabIndex = 0
        Me.AutoLabel1.Text = "Data Customer"
        '
        'DgOrder
        '
        Me.DgOrder.AllowUserToAddRows = False
        Me.DgOrder.AllowUserToDeleteRows = False
        Me.DgOrder.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgOrder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DgOrder.Location = New System.Drawing.Point(0, 0)
        Me.DgOrder.Name = "DgOrder"
        Me.DgOrder.ReadOnly = True
        Me.DgOrder.Size = New System.Drawing.Size(1063, 317)
        Me.DgOrder.TabIndex = 0
        '
        'AcCustomer
        '
        Me.AcCustomer.HeaderFont = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.AcCustomer.ItemFont = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.AcCustomer.MetroColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.AcCustomer.ParentForm = Me
        Me.AcCustomer.ShowColumnHeader = True
        Me.AcCustomer.Style = Syncfusion.Windows.Forms.Tools.AutoCompleteStyle.Metro
        '
        'CariOrder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1063, 387)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "CariOrder"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cari Data Order"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.NamaToko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CariCustomer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DgOrder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcCustomer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents DgOrder As DataGridView
    Friend WithEvents NamaToko As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents CariCustomer As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents AutoLabel1 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents AcCustomer As Syncfusion.Windows.Forms.Tools.AutoComplete
    Friend WithEvents TampilBtn As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents AutoLabel2 As Syncfusion.Windows.Forms.Tools.AutoLabel
End Class
