<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserFrm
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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.UserTxt = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.SandiTxt = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.AutoLabel1 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.AutoLabel2 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.SimpanBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.HapusBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SandiTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(12, 12)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(180, 150)
        Me.DataGridView1.TabIndex = 0
        '
        'UserTxt
        '
        Me.UserTxt.BeforeTouchSize = New System.Drawing.Size(160, 21)
        Me.UserTxt.Location = New System.Drawing.Point(270, 12)
        Me.UserTxt.Name = "UserTxt"
        Me.UserTxt.Size = New System.Drawing.Size(160, 21)
        Me.UserTxt.TabIndex = 1
        Me.UserTxt.ThemeName = "Default"
        '
        'SandiTxt
        '
        Me.SandiTxt.BeforeTouchSize = New System.Drawing.Size(160, 21)
        Me.SandiTxt.Location = New System.Drawing.Point(270, 39)
        Me.SandiTxt.Name = "SandiTxt"
        Me.SandiTxt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.SandiTxt.Size = New System.Drawing.Size(160, 21)
        Me.SandiTxt.TabIndex = 2
        Me.SandiTxt.ThemeName = "Default"
        '
        'AutoLabel1
        '
        Me.AutoLabel1.DX = -69
        Me.AutoLabel1.DY = 2
        Me.AutoLabel1.LabeledControl = Me.UserTxt
        Me.AutoLabel1.Location = New System.Drawing.Point(201, 14)
        Me.AutoLabel1.Name = "AutoLabel1"
        Me.AutoLabel1.Size = New System.Drawing.Size(65, 15)
        Me.AutoLabel1.TabIndex = 5
        Me.AutoLabel1.Text = "Username"
        '
        'AutoLabel2
        '
        Me.AutoLabel2.DX = -65
        Me.AutoLabel2.DY = 2
        Me.AutoLabel2.LabeledControl = Me.SandiTxt
        Me.AutoLabel2.Location = New System.Drawing.Point(205, 41)
        Me.AutoLabel2.Name = "AutoLabel2"
        Me.AutoLabel2.Size = New System.Drawing.Size(61, 15)
        Me.AutoLabel2.TabIndex = 6
        Me.AutoLabel2.Text = "Password"
        '
        'SimpanBtn
        '
        Me.SimpanBtn.BeforeTouchSize = New System.Drawing.Size(77, 30)
        Me.SimpanBtn.Location = New System.Drawing.Point(270, 66)
        Me.SimpanBtn.Name = "SimpanBtn"
        Me.SimpanBtn.Size = New System.Drawing.Size(77, 30)
        Me.SimpanBtn.TabIndex = 3
        Me.SimpanBtn.Text = "Simpan"
        '
        'HapusBtn
        '
        Me.HapusBtn.BeforeTouchSize = New System.Drawing.Size(77, 30)
        Me.HapusBtn.Location = New System.Drawing.Point(353, 66)
        Me.HapusBtn.Name = "HapusBtn"
        Me.HapusBtn.Size = New System.Drawing.Size(77, 30)
        Me.HapusBtn.TabIndex = 4
        Me.HapusBtn.Text = "Hapus"
        '
        'UserFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CaptionAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.ClientSize = New System.Drawing.Size(444, 176)
        Me.Controls.Add(Me.HapusBtn)
        Me.Controls.Add(Me.SimpanBtn)
        Me.Controls.Add(Me.AutoLabel2)
        Me.Controls.Add(Me.AutoLabel1)
        Me.Controls.Add(Me.SandiTxt)
        Me.Controls.Add(Me.UserTxt)
        Me.Controls.Add(Me.DataGridView1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "UserFrm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.ShowMaximizeBox = False
        Me.ShowMinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "User Login"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SandiTxt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents UserTxt As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents SandiTxt As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents AutoLabel1 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents AutoLabel2 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents SimpanBtn As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents HapusBtn As Syncfusion.Windows.Forms.ButtonAdv
End Class
