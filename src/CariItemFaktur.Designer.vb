<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CariItemFaktur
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
        Me.DGItem = New System.Windows.Forms.DataGridView()
        Me.PilihBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        CType(Me.DGItem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DGItem
        '
        Me.DGItem.AllowUserToAddRows = False
        Me.DGItem.AllowUserToDeleteRows = False
        Me.DGItem.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGItem.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGItem.Location = New System.Drawing.Point(0, 0)
        Me.DGItem.Name = "DGItem"
        Me.DGItem.ReadOnly = True
        Me.DGItem.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGItem.Size = New System.Drawing.Size(1063, 358)
        Me.DGItem.TabIndex = 0
        '
        'PilihBtn
        '
        Me.PilihBtn.BeforeTouchSize = New System.Drawing.Size(1063, 29)
        Me.PilihBtn.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PilihBtn.Location = New System.Drawing.Point(0, 358)
        Me.PilihBtn.Name = "PilihBtn"
        Me.PilihBtn.Size = New System.Drawing.Size(1063, 29)
        Me.PilihBtn.TabIndex = 1
        Me.PilihBtn.Text = "Masukkan Item Terpilih"
        '
        'CariItemFaktur
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1063, 387)
        Me.Controls.Add(Me.DGItem)
        Me.Controls.Add(Me.PilihBtn)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "CariItemFaktur"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cari Item"
        CType(Me.DGItem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DGItem As DataGridView
    Friend WithEvents PilihBtn As Syncfusion.Windows.Forms.ButtonAdv
End Class
