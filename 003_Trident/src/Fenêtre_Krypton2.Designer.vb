<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Fenêtre_Krypton2
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Public panel1 As System.Windows.Forms.Panel
    Public FZONE As System.Windows.Forms.Label
    Public FTITLE As System.Windows.Forms.Label
    Public label4 As System.Windows.Forms.Label
    Public label2 As System.Windows.Forms.Label
    Public FPRINCIPALE As System.Windows.Forms.Label
    Public FTYPE As System.Windows.Forms.Label
    Public label1 As System.Windows.Forms.Label
    Public FSTATE As System.Windows.Forms.Label
    Public label3 As System.Windows.Forms.Label
    Public button1 As System.Windows.Forms.Button
    Public label5 As System.Windows.Forms.Label
    Public label6 As System.Windows.Forms.Label
    Public kryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel

    Public Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fenêtre_Krypton2))
        Me.kryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.panel1 = New System.Windows.Forms.Panel
        Me.label6 = New System.Windows.Forms.Label
        Me.label5 = New System.Windows.Forms.Label
        Me.button1 = New System.Windows.Forms.Button
        Me.FSTATE = New System.Windows.Forms.Label
        Me.label3 = New System.Windows.Forms.Label
        Me.FTYPE = New System.Windows.Forms.Label
        Me.label1 = New System.Windows.Forms.Label
        Me.FZONE = New System.Windows.Forms.Label
        Me.FTITLE = New System.Windows.Forms.Label
        Me.label4 = New System.Windows.Forms.Label
        Me.label2 = New System.Windows.Forms.Label
        Me.FPRINCIPALE = New System.Windows.Forms.Label
        CType(Me.kryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.kryptonPanel1.SuspendLayout()
        Me.panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'kryptonPanel1
        '
        Me.kryptonPanel1.Controls.Add(Me.panel1)
        Me.kryptonPanel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.kryptonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.kryptonPanel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.kryptonPanel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.kryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.kryptonPanel1.Name = "kryptonPanel1"
        Me.kryptonPanel1.Size = New System.Drawing.Size(456, 292)
        Me.kryptonPanel1.TabIndex = 0
        '
        'panel1
        '
        Me.panel1.Controls.Add(Me.label6)
        Me.panel1.Controls.Add(Me.label5)
        Me.panel1.Controls.Add(Me.button1)
        Me.panel1.Controls.Add(Me.FSTATE)
        Me.panel1.Controls.Add(Me.label3)
        Me.panel1.Controls.Add(Me.FTYPE)
        Me.panel1.Controls.Add(Me.label1)
        Me.panel1.Controls.Add(Me.FZONE)
        Me.panel1.Controls.Add(Me.FTITLE)
        Me.panel1.Controls.Add(Me.label4)
        Me.panel1.Controls.Add(Me.label2)
        Me.panel1.Controls.Add(Me.FPRINCIPALE)
        Me.panel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.panel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.panel1.Location = New System.Drawing.Point(0, 0)
        Me.panel1.Name = "panel1"
        Me.panel1.Size = New System.Drawing.Size(456, 292)
        Me.panel1.TabIndex = 0
        '
        'label6
        '
        Me.label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.label6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.label6.Location = New System.Drawing.Point(12, 93)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(100, 23)
        Me.label6.TabIndex = 13
        Me.label6.Text = "URL"
        '
        'label5
        '
        Me.label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.label5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.label5.Location = New System.Drawing.Point(147, 93)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(309, 23)
        Me.label5.TabIndex = 12
        Me.label5.Text = "..."
        '
        'button1
        '
        Me.button1.Cursor = System.Windows.Forms.Cursors.Default
        Me.button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.button1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.button1.Location = New System.Drawing.Point(369, 257)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(75, 23)
        Me.button1.TabIndex = 11
        Me.button1.Text = "OK"
        Me.button1.UseVisualStyleBackColor = True
        '
        'FSTATE
        '
        Me.FSTATE.Cursor = System.Windows.Forms.Cursors.Default
        Me.FSTATE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.FSTATE.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.FSTATE.Location = New System.Drawing.Point(147, 211)
        Me.FSTATE.Name = "FSTATE"
        Me.FSTATE.Size = New System.Drawing.Size(100, 23)
        Me.FSTATE.TabIndex = 10
        Me.FSTATE.Text = "..."
        '
        'label3
        '
        Me.label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.label3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.label3.Location = New System.Drawing.Point(12, 211)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(100, 23)
        Me.label3.TabIndex = 9
        Me.label3.Text = "Statut"
        '
        'FTYPE
        '
        Me.FTYPE.Cursor = System.Windows.Forms.Cursors.Default
        Me.FTYPE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.FTYPE.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.FTYPE.Location = New System.Drawing.Point(147, 168)
        Me.FTYPE.Name = "FTYPE"
        Me.FTYPE.Size = New System.Drawing.Size(100, 23)
        Me.FTYPE.TabIndex = 8
        Me.FTYPE.Text = "..."
        '
        'label1
        '
        Me.label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.label1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.label1.Location = New System.Drawing.Point(12, 168)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(100, 23)
        Me.label1.TabIndex = 7
        Me.label1.Text = "Type de Document"
        '
        'FZONE
        '
        Me.FZONE.Cursor = System.Windows.Forms.Cursors.Default
        Me.FZONE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.FZONE.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.FZONE.Location = New System.Drawing.Point(147, 129)
        Me.FZONE.Name = "FZONE"
        Me.FZONE.Size = New System.Drawing.Size(100, 23)
        Me.FZONE.TabIndex = 6
        Me.FZONE.Text = "..."
        '
        'FTITLE
        '
        Me.FTITLE.Cursor = System.Windows.Forms.Cursors.Default
        Me.FTITLE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.FTITLE.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.FTITLE.Location = New System.Drawing.Point(147, 61)
        Me.FTITLE.Name = "FTITLE"
        Me.FTITLE.Size = New System.Drawing.Size(309, 43)
        Me.FTITLE.TabIndex = 4
        Me.FTITLE.Text = "..."
        '
        'label4
        '
        Me.label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.label4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.label4.Location = New System.Drawing.Point(12, 129)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(108, 23)
        Me.label4.TabIndex = 3
        Me.label4.Text = "Mode de Connexion"
        '
        'label2
        '
        Me.label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.label2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.label2.Location = New System.Drawing.Point(12, 61)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(100, 23)
        Me.label2.TabIndex = 1
        Me.label2.Text = "Nom de la Page"
        '
        'FPRINCIPALE
        '
        Me.FPRINCIPALE.Cursor = System.Windows.Forms.Cursors.Default
        Me.FPRINCIPALE.Font = New System.Drawing.Font("Segoe UI", 16.5!)
        Me.FPRINCIPALE.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.FPRINCIPALE.Location = New System.Drawing.Point(12, 9)
        Me.FPRINCIPALE.Name = "FPRINCIPALE"
        Me.FPRINCIPALE.Size = New System.Drawing.Size(444, 32)
        Me.FPRINCIPALE.TabIndex = 0
        Me.FPRINCIPALE.Text = "Propriétés de value"
        '
        'Fenêtre_Krypton2
        '
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.ClientSize = New System.Drawing.Size(456, 292)
        Me.Controls.Add(Me.kryptonPanel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Fenêtre_Krypton2"
        Me.ShowInTaskbar = False
        Me.Text = "Propriétés de la Page Web"
        Me.TextExtra = "Edition Professionnelle"
        CType(Me.kryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kryptonPanel1.ResumeLayout(False)
        Me.panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        AddHandler Me.Load, AddressOf Me.KryptonForm_Load
        AddHandler Me.button1.Click, AddressOf Me.button1_Click

    End Sub

End Class
