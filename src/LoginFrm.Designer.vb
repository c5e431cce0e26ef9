<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LoginFrm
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
        Me.user = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.pass = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.LoginBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.CancelBtn = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.AutoLabel1 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.AutoLabel2 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        CType(Me.user, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pass, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'user
        '
        Me.user.BeforeTouchSize = New System.Drawing.Size(214, 21)
        Me.user.Location = New System.Drawing.Point(98, 35)
        Me.user.Name = "user"
        Me.user.Size = New System.Drawing.Size(214, 21)
        Me.user.TabIndex = 0
        Me.user.ThemeName = "Default"
        '
        'pass
        '
        Me.pass.BeforeTouchSize = New System.Drawing.Size(214, 21)
        Me.pass.Location = New System.Drawing.Point(98, 62)
        Me.pass.Name = "pass"
        Me.pass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.pass.Size = New System.Drawing.Size(214, 21)
        Me.pass.TabIndex = 1
        Me.pass.ThemeName = "Default"
        '
        'LoginBtn
        '
        Me.LoginBtn.BeforeTouchSize = New System.Drawing.Size(94, 35)
        Me.LoginBtn.Location = New System.Drawing.Point(118, 89)
        Me.LoginBtn.Name = "LoginBtn"
        Me.LoginBtn.Size = New System.Drawing.Size(94, 35)
        Me.LoginBtn.TabIndex = 2
        Me.LoginBtn.Text = "Login"
        '
        'CancelBtn
        '
        Me.CancelBtn.BeforeTouchSize = New System.Drawing.Size(94, 35)
        Me.CancelBtn.Location = New System.Drawing.Point(218, 89)
        Me.CancelBtn.Name = "CancelBtn"
        Me.CancelBtn.Size = New System.Drawing.Size(94, 35)
        Me.CancelBtn.TabIndex = 3
        Me.CancelBtn.Text = "Cancel"
        '
        'AutoLabel1
        '
        Me.AutoLabel1.DX = -69
        Me.AutoLabel1.DY = 2
        Me.AutoLabel1.LabeledControl = Me.user
        Me.AutoLabel1.Location = New System.Drawing.Point(29, 37)
        Me.AutoLabel1.Name = "AutoLabel1"
        Me.AutoLabel1.Size = New System.Drawing.Size(65, 15)
        Me.AutoLabel1.TabIndex = 4
        Me.AutoLabel1.Text = "Username"
        '
        'AutoLabel2
        '
        Me.AutoLabel2.DX = -65
        Me.AutoLabel2.DY = 2
        Me.AutoLabel2.LabeledControl = Me.pass
        Me.AutoLabel2.Location = New System.Drawing.Point(33, 64)
        Me.AutoLabel2.Name = "AutoLabel2"
        Me.AutoLabel2.Size = New System.Drawing.Size(61, 15)
        Me.AutoLabel2.TabIndex = 5
        Me.AutoLabel2.Text = "Password"
        '
        'LoginFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CaptionAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.CaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 17.0!)
        Me.ClientSize = New System.Drawing.Size(363, 171)
        Me.ControlBox = False
        Me.Controls.Add(Me.AutoLabel2)
        Me.Controls.Add(Me.AutoLabel1)
        Me.Controls.Add(Me.CancelBtn)
        Me.Controls.Add(Me.LoginBtn)
        Me.Controls.Add(Me.pass)
        Me.Controls.Add(Me.user)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "LoginFrm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.ShowMaximizeBox = False
        Me.ShowMinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Login Form"
        CType(Me.user, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pass, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents user As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents pass As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents LoginBtn As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents CancelBtn As Syncfusion.Windows.Forms.ButtonAdv
    Friend WithEvents AutoLabel1 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents AutoLabel2 As Syncfusion.Windows.Forms.Tools.AutoLabel
End Class
