<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class konfigurasi_form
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
        Me.port_txt = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.server_txt = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.AutoLabel1 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.AutoLabel2 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.tutup_btn = New Syncfusion.Windows.Forms.ButtonAdv()
        CType(Me.port_txt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.server_txt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'port_txt
        '
        Me.port_txt.BeforeTouchSize = New System.Drawing.Size(94, 21)
        Me.port_txt.Location = New System.Drawing.Point(110, 84)
        Me.port_txt.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.port_txt.Name = "port_txt"
        Me.port_txt.Size = New System.Drawing.Size(94, 21)
        Me.port_txt.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.port_txt.TabIndex = 1
        '
        'server_txt
        '
        Me.server_txt.BeforeTouchSize = New System.Drawing.Size(94, 21)
        Me.server_txt.Location = New System.Drawing.Point(110, 57)
        Me.server_txt.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.server_txt.Name = "server_txt"
        Me.server_txt.Size = New System.Drawing.Size(188, 21)
        Me.server_txt.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Metro
        Me.server_txt.TabIndex = 0
        '
        'AutoLabel1
        '
        Me.AutoLabel1.DX = -46
        Me.AutoLabel1.DY = 3
        Me.AutoLabel1.LabeledControl = Me.server_txt
        Me.AutoLabel1.Location = New System.Drawing.Point(64, 60)
        Me.AutoLabel1.Name = "AutoLabel1"
        Me.AutoLabel1.Size = New System.Drawing.Size(42, 15)
        Me.AutoLabel1.TabIndex = 2
        Me.AutoLabel1.Text = "Server"
        '
        'AutoLabel2
        '
        Me.AutoLabel2.DX = -33
        Me.AutoLabel2.DY = 3
        Me.AutoLabel2.LabeledControl = Me.port_txt
        Me.AutoLabel2.Location = New System.Drawing.Point(77, 87)
        Me.AutoLabel2.Name = "AutoLabel2"
        Me.AutoLabel2.Size = New System.Drawing.Size(29, 15)
        Me.AutoLabel2.TabIndex = 3
        Me.AutoLabel2.Text = "Port"
        '
        'tutup_btn
        '
        Me.tutup_btn.BeforeTouchSize = New System.Drawing.Size(93, 29)
        Me.tutup_btn.IsBackStageButton = False
        Me.tutup_btn.Location = New System.Drawing.Point(248, 123)
        Me.tutup_btn.Name = "tutup_btn"
        Me.tutup_btn.Size = New System.Drawing.Size(93, 29)
        Me.tutup_btn.TabIndex = 2
        Me.tutup_btn.Text = "Simpan"
        '
        'konfigurasi_form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(375, 175)
        Me.Controls.Add(Me.tutup_btn)
        Me.Controls.Add(Me.AutoLabel2)
        Me.Controls.Add(Me.AutoLabel1)
        Me.Controls.Add(Me.server_txt)
        Me.Controls.Add(Me.port_txt)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "konfigurasi_form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Konfigurasi Server"
        Me.TopMost = True
        CType(Me.port_txt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.server_txt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents port_txt As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents server_txt As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents AutoLabel1 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents AutoLabel2 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents tutup_btn As Syncfusion.Windows.Forms.ButtonAdv
End Class
