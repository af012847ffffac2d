<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Fenêtre_Krypton1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Public label1 As System.Windows.Forms.Label
    Public kryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel

    Public Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fenêtre_Krypton1))
        Me.kryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.label1 = New System.Windows.Forms.Label
        CType(Me.kryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.kryptonPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'kryptonPanel1
        '
        Me.kryptonPanel1.Controls.Add(Me.label1)
        Me.kryptonPanel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.kryptonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.kryptonPanel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.kryptonPanel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.kryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.kryptonPanel1.Name = "kryptonPanel1"
        Me.kryptonPanel1.Size = New System.Drawing.Size(284, 262)
        Me.kryptonPanel1.TabIndex = 0
        '
        'label1
        '
        Me.label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.label1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.label1.Location = New System.Drawing.Point(119, 102)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(100, 23)
        Me.label1.TabIndex = 0
        Me.label1.Text = "EERR"
        '
        'Fenêtre_Krypton1
        '
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.ClientSize = New System.Drawing.Size(284, 262)
        Me.Controls.Add(Me.kryptonPanel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Fenêtre_Krypton1"
        Me.Text = "Fenêtre_Krypton1"
        CType(Me.kryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kryptonPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        AddHandler Me.Load, AddressOf Me.KryptonForm_Load

    End Sub

End Class
