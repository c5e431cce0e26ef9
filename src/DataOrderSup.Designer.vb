<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DataOrderSup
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
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.TampilBtn = New System.Windows.Forms.Button()
        Me.DGOrder = New System.Windows.Forms.DataGridView()
        Me.DGDetail = New System.Windows.Forms.DataGridView()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.DGOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGDetail, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.DGOrder)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TampilBtn)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.DGDetail)
        Me.SplitContainer1.Size = New System.Drawing.Size(900, 520)
        Me.SplitContainer1.SplitterDistance = 280
        Me.SplitContainer1.TabIndex = 0
        '
        'TampilBtn
        '
        Me.TampilBtn.Location = New System.Drawing.Point(3, 3)
        Me.TampilBtn.Name = "TampilBtn"
        Me.TampilBtn.Size = New System.Drawing.Size(100, 26)
        Me.TampilBtn.TabIndex = 0
        Me.TampilBtn.Text = "Tampil"
        '
        'DGOrder
        '
        Me.DGOrder.AllowUserToAddRows = False
        Me.DGOrder.AllowUserToDeleteRows = False
        Me.DGOrder.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGOrder.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGOrder.Location = New System.Drawing.Point(3, 33)
        Me.DGOrder.Name = "DGOrder"
        Me.DGOrder.ReadOnly = True
        Me.DGOrder.Size = New System.Drawing.Size(894, 244)
        Me.DGOrder.TabIndex = 1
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
        Me.DGDetail.Size = New System.Drawing.Size(900, 236)
        Me.DGDetail.TabIndex = 0
        '
        'DataOrderSup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 520)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "DataOrderSup"
        Me.Text = "Order Supplier"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.DGOrder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGDetail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents TampilBtn As Button
    Friend WithEvents DGOrder As DataGridView
    Friend WithEvents DGDetail As DataGridView
End Class
