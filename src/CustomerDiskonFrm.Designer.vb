<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CustomerDiskonFrm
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
        Me.ButtonAdv1 = New Syncfusion.Windows.Forms.ButtonAdv()
        Me.AutoLabel4 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.Telp = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.AutoLabel3 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.Contact = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.AutoLabel2 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.NamaToko = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.AutoLabel1 = New Syncfusion.Windows.Forms.Tools.AutoLabel()
        Me.KodeCustomer = New Syncfusion.Windows.Forms.Tools.TextBoxExt()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.AcCustomer = New Syncfusion.Windows.Forms.Tools.AutoComplete(Me.components)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.Telp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Contact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NamaToko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KodeCustomer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcCustomer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.ButtonAdv1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.AutoLabel4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.AutoLabel3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.AutoLabel2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Telp)
        Me.SplitContainer1.Panel1.Controls.Add(Me.AutoLabel1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Contact)
        Me.SplitContainer1.Panel1.Controls.Add(Me.NamaToko)
        Me.SplitContainer1.Panel1.Controls.Add(Me.KodeCustomer)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.DataGridView1)
        Me.SplitContainer1.Size = New System.Drawing.Size(788, 474)
        Me.SplitContainer1.SplitterDistance = 262
        Me.SplitContainer1.TabIndex = 0
        Me.SplitContainer1.TabStop = False
        '
        'ButtonAdv1
        '
        Me.ButtonAdv1.BeforeTouchSize = New System.Drawing.Size(93, 36)
        Me.ButtonAdv1.IsBackStageButton = False
        Me.ButtonAdv1.Location = New System.Drawing.Point(137, 200)
        Me.ButtonAdv1.Name = "ButtonAdv1"
        Me.ButtonAdv1.Size = New System.Drawing.Size(93, 36)
        Me.ButtonAdv1.TabIndex = 1
        Me.ButtonAdv1.Text = "Tutup "
        '
        'AutoLabel4
        '
        Me.AutoLabel4.DY = -19
        Me.AutoLabel4.LabeledControl = Me.Telp
        Me.AutoLabel4.Location = New System.Drawing.Point(21, 154)
        Me.AutoLabel4.Name = "AutoLabel4"
        Me.AutoLabel4.Position = Syncfusion.Windows.Forms.Tools.AutoLabelPosition.Top
        Me.AutoLabel4.Size = New System.Drawing.Size(31, 15)
        Me.AutoLabel4.TabIndex = 8
        Me.AutoLabel4.Text = "Telp"
        '
        'Telp
        '
        Me.Telp.BeforeTouchSize = New System.Drawing.Size(209, 21)
        Me.Telp.Enabled = False
        Me.Telp.Location = New System.Drawing.Point(21, 173)
        Me.Telp.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.Telp.Name = "Telp"
        Me.Telp.Size = New System.Drawing.Size(209, 21)
        Me.Telp.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Default
        Me.Telp.TabIndex = 4
        '
        'AutoLabel3
        '
        Me.AutoLabel3.DY = -19
        Me.AutoLabel3.LabeledControl = Me.Contact
        Me.AutoLabel3.Location = New System.Drawing.Point(21, 106)
        Me.AutoLabel3.Name = "AutoLabel3"
        Me.AutoLabel3.Position = Syncfusion.Windows.Forms.Tools.AutoLabelPosition.Top
        Me.AutoLabel3.Size = New System.Drawing.Size(48, 15)
        Me.AutoLabel3.TabIndex = 2
        Me.AutoLabel3.Text = "Contact"
        '
        'Contact
        '
        Me.Contact.BeforeTouchSize = New System.Drawing.Size(209, 21)
        Me.Contact.Enabled = False
        Me.Contact.Location = New System.Drawing.Point(21, 125)
        Me.Contact.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.Contact.Name = "Contact"
        Me.Contact.Size = New System.Drawing.Size(209, 21)
        Me.Contact.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Default
        Me.Contact.TabIndex = 3
        '
        'AutoLabel2
        '
        Me.AutoLabel2.DY = -19
        Me.AutoLabel2.LabeledControl = Me.NamaToko
        Me.AutoLabel2.Location = New System.Drawing.Point(21, 60)
        Me.AutoLabel2.Name = "AutoLabel2"
        Me.AutoLabel2.Position = Syncfusion.Windows.Forms.Tools.AutoLabelPosition.Top
        Me.AutoLabel2.Size = New System.Drawing.Size(71, 15)
        Me.AutoLabel2.TabIndex = 6
        Me.AutoLabel2.Text = "Nama Toko"
        '
        'NamaToko
        '
        Me.NamaToko.BeforeTouchSize = New System.Drawing.Size(209, 21)
        Me.NamaToko.Enabled = False
        Me.NamaToko.Location = New System.Drawing.Point(21, 79)
        Me.NamaToko.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.NamaToko.Name = "NamaToko"
        Me.NamaToko.Size = New System.Drawing.Size(209, 21)
        Me.NamaToko.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Default
        Me.NamaToko.TabIndex = 1
        '
        'AutoLabel1
        '
        Me.AutoLabel1.DY = -19
        Me.AutoLabel1.LabeledControl = Me.KodeCustomer
        Me.AutoLabel1.Location = New System.Drawing.Point(21, 12)
        Me.AutoLabel1.Name = "AutoLabel1"
        Me.AutoLabel1.Position = Syncfusion.Windows.Forms.Tools.AutoLabelPosition.Top
        Me.AutoLabel1.Size = New System.Drawing.Size(85, 15)
        Me.AutoLabel1.TabIndex = 4
        Me.AutoLabel1.Text = "Cari Customer"
        '
        'KodeCustomer
        '
        Me.KodeCustomer.BeforeTouchSize = New System.Drawing.Size(209, 21)
        Me.KodeCustomer.Location = New System.Drawing.Point(21, 31)
        Me.KodeCustomer.Metrocolor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.KodeCustomer.Name = "KodeCustomer"
        Me.KodeCustomer.Size = New System.Drawing.Size(209, 21)
        Me.KodeCustomer.Style = Syncfusion.Windows.Forms.Tools.TextBoxExt.theme.Default
        Me.KodeCustomer.TabIndex = 0
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(522, 474)
        Me.DataGridView1.TabIndex = 0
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
        'CustomerDiskonFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(788, 474)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "CustomerDiskonFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Data Diskon Per Customer"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.Telp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Contact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NamaToko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KodeCustomer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcCustomer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents Contact As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents NamaToko As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents KodeCustomer As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents AutoLabel1 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents AutoLabel4 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents Telp As Syncfusion.Windows.Forms.Tools.TextBoxExt
    Friend WithEvents AutoLabel3 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents AutoLabel2 As Syncfusion.Windows.Forms.Tools.AutoLabel
    Friend WithEvents AcCustomer As Syncfusion.Windows.Forms.Tools.AutoComplete
    Friend WithEvents ButtonAdv1 As Syncfusion.Windows.Forms.ButtonAdv
End Class
