<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NoAkun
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
        Me.DGAkun = New System.Windows.Forms.DataGridView()
        Me.TambahBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.EditBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.TutupBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        CType(Me.DGAkun, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DGAkun
        '
        Me.DGAkun.AllowUserToAddRows = False
        Me.DGAkun.AllowUserToDeleteRows = False
        Me.DGAkun.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGAkun.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGAkun.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGAkun.Location = New System.Drawing.Point(12, 12)
        Me.DGAkun.MultiSelect = False
        Me.DGAkun.Name = "DGAkun"
        Me.DGAkun.ReadOnly = True
        Me.DGAkun.RowHeadersVisible = False
        Me.DGAkun.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGAkun.Size = New System.Drawing.Size(640, 400)
        Me.DGAkun.TabIndex = 0
        '
        'TambahBtn
        '
        Me.TambahBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TambahBtn.BeforeTouchSize = New System.Drawing.Size(108, 31)
        Me.TambahBtn.IsBackStageButton = False
        Me.TambahBtn.Location = New System.Drawing.Point(664, 12)
        Me.TambahBtn.Name = "TambahBtn"
        Me.TambahBtn.Size = New System.Drawing.Size(108, 31)
        Me.TambahBtn.TabIndex = 1
        Me.TambahBtn.Text = "Tambah Akun"
        '
        'EditBtn
        '
        Me.EditBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EditBtn.BeforeTouchSize = New System.Drawing.Size(108, 31)
        Me.EditBtn.IsBackStageButton = False
        Me.EditBtn.Location = New System.Drawing.Point(664, 49)
        Me.EditBtn.Name = "EditBtn"
        Me.EditBtn.Size = New System.Drawing.Size(108, 31)
        Me.EditBtn.TabIndex = 2
        Me.EditBtn.Text = "Edit Akun"
        '
        'TutupBtn
        '
        Me.TutupBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TutupBtn.BeforeTouchSize = New System.Drawing.Size(108, 31)
        Me.TutupBtn.IsBackStageButton = False
        Me.TutupBtn.Location = New System.Drawing.Point(664, 86)
        Me.TutupBtn.Name = "TutupBtn"
        Me.TutupBtn.Size = New System.Drawing.Size(108, 31)
        Me.TutupBtn.TabIndex = 3
        Me.TutupBtn.Text = "Tutup"
        '
        'NoAkun
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 424)
        Me.Controls.Add(Me.TutupBtn)
        Me.Controls.Add(Me.EditBtn)
        Me.Controls.Add(Me.TambahBtn)
        Me.Controls.Add(Me.DGAkun)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "NoAkun"
        Me.Text = "No. Akun"
        CType(Me.DGAkun, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DGAkun As System.Windows.Forms.DataGridView
    Friend WithEvents TambahBtn As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents EditBtn As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents TutupBtn As Syncfusion.Windows.Forms.ButtonAdv
End Class
