<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Fenêtre_Krypton4
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Public TextBoxDescription As System.Windows.Forms.TextBox
    Public button1 As System.Windows.Forms.Button
    Public kryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel

    Public Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fenêtre_Krypton4))
        Me.kryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.button1 = New System.Windows.Forms.Button
        Me.TextBoxDescription = New System.Windows.Forms.TextBox
        CType(Me.kryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.kryptonPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'kryptonPanel1
        '
        Me.kryptonPanel1.Controls.Add(Me.button1)
        Me.kryptonPanel1.Controls.Add(Me.TextBoxDescription)
        Me.kryptonPanel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.kryptonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.kryptonPanel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.kryptonPanel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.kryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.kryptonPanel1.Name = "kryptonPanel1"
        Me.kryptonPanel1.Size = New System.Drawing.Size(497, 316)
        Me.kryptonPanel1.TabIndex = 0
        '
        'button1
        '
        Me.button1.Cursor = System.Windows.Forms.Cursors.Default
        Me.button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.button1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.button1.Location = New System.Drawing.Point(422, 290)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(75, 23)
        Me.button1.TabIndex = 3
        Me.button1.Text = "OK"
        Me.button1.UseVisualStyleBackColor = True
        '
        'TextBoxDescription
        '
        Me.TextBoxDescription.Cursor = System.Windows.Forms.Cursors.Help
        Me.TextBoxDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBoxDescription.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBoxDescription.Location = New System.Drawing.Point(0, 0)
        Me.TextBoxDescription.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.TextBoxDescription.Multiline = True
        Me.TextBoxDescription.Name = "TextBoxDescription"
        Me.TextBoxDescription.ReadOnly = True
        Me.TextBoxDescription.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxDescription.Size = New System.Drawing.Size(497, 289)
        Me.TextBoxDescription.TabIndex = 2
        Me.TextBoxDescription.TabStop = False
        Me.TextBoxDescription.Text = "Chargement du Fichier Database"
        '
        'Fenêtre_Krypton4
        '
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.ClientSize = New System.Drawing.Size(497, 316)
        Me.Controls.Add(Me.kryptonPanel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Fenêtre_Krypton4"
        Me.ShowInTaskbar = False
        Me.Text = "Nouvelles Fonctions de la Version (valuever)"
        Me.TextExtra = "Edition Professionnelle"
        CType(Me.kryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kryptonPanel1.ResumeLayout(False)
        Me.kryptonPanel1.PerformLayout()
        Me.ResumeLayout(False)
        AddHandler Me.Load, AddressOf Me.KryptonForm_Load
        AddHandler Me.button1.Click, AddressOf Me.button1_Click

    End Sub

End Class
