<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fenêtre_Krypton1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm
    Public kryptonRichTextBox1 As ComponentFactory.Krypton.Toolkit.KryptonRichTextBox
    Public kryptonComboBox2 As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Public kryptonComboBox1 As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Public kryptonTextBox1 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Public kryptonButton2 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public kryptonButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public kryptonTextBox2 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Public kryptonTextBox3 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Public kryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Public kryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Public kryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Public kryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Public kryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Public kryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Public kryptonButton3 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public kryptonLabel8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Public kryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Public contextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Public components As System.ComponentModel.IContainer
    Public copierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public couperToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public collerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public kryptonButton4 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public kryptonTextBox4 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Public pcjointecheck As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Public openFileDialog1 As System.Windows.Forms.OpenFileDialog
    Public aProposToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public kryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel

    Public Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fenêtre_Krypton1))
        Me.kryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.kryptonButton4 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kryptonTextBox4 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.pcjointecheck = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.kryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.kryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.kryptonButton3 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.kryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.kryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.kryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.kryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.kryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.kryptonRichTextBox1 = New ComponentFactory.Krypton.Toolkit.KryptonRichTextBox()
        Me.contextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.copierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.couperToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.collerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.aProposToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.kryptonComboBox2 = New ComponentFactory.Krypton.Toolkit.KryptonComboBox()
        Me.kryptonComboBox1 = New ComponentFactory.Krypton.Toolkit.KryptonComboBox()
        Me.kryptonTextBox1 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.kryptonButton2 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.kryptonTextBox2 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.kryptonTextBox3 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.openFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.kryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.kryptonPanel1.SuspendLayout()
        Me.contextMenuStrip1.SuspendLayout()
        CType(Me.kryptonComboBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kryptonComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'kryptonPanel1
        '
        Me.kryptonPanel1.Controls.Add(Me.kryptonButton4)
        Me.kryptonPanel1.Controls.Add(Me.kryptonTextBox4)
        Me.kryptonPanel1.Controls.Add(Me.pcjointecheck)
        Me.kryptonPanel1.Controls.Add(Me.kryptonLabel8)
        Me.kryptonPanel1.Controls.Add(Me.kryptonLabel7)
        Me.kryptonPanel1.Controls.Add(Me.kryptonButton3)
        Me.kryptonPanel1.Controls.Add(Me.kryptonLabel6)
        Me.kryptonPanel1.Controls.Add(Me.kryptonLabel5)
        Me.kryptonPanel1.Controls.Add(Me.kryptonLabel4)
        Me.kryptonPanel1.Controls.Add(Me.kryptonLabel3)
        Me.kryptonPanel1.Controls.Add(Me.kryptonLabel2)
        Me.kryptonPanel1.Controls.Add(Me.kryptonLabel1)
        Me.kryptonPanel1.Controls.Add(Me.kryptonRichTextBox1)
        Me.kryptonPanel1.Controls.Add(Me.kryptonComboBox2)
        Me.kryptonPanel1.Controls.Add(Me.kryptonComboBox1)
        Me.kryptonPanel1.Controls.Add(Me.kryptonTextBox1)
        Me.kryptonPanel1.Controls.Add(Me.kryptonButton2)
        Me.kryptonPanel1.Controls.Add(Me.kryptonButton1)
        Me.kryptonPanel1.Controls.Add(Me.kryptonTextBox2)
        Me.kryptonPanel1.Controls.Add(Me.kryptonTextBox3)
        Me.kryptonPanel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.kryptonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.kryptonPanel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.kryptonPanel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.kryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.kryptonPanel1.Name = "kryptonPanel1"
        Me.kryptonPanel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Black
        Me.kryptonPanel1.Size = New System.Drawing.Size(655, 522)
        Me.kryptonPanel1.TabIndex = 0
        '
        'kryptonButton4
        '
        Me.kryptonButton4.AutoSize = True
        Me.kryptonButton4.Cursor = System.Windows.Forms.Cursors.Default
        Me.kryptonButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.kryptonButton4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.kryptonButton4.Location = New System.Drawing.Point(466, 400)
        Me.kryptonButton4.MaximumSize = New System.Drawing.Size(93, 24)
        Me.kryptonButton4.Name = "kryptonButton4"
        Me.kryptonButton4.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Black
        Me.kryptonButton4.Size = New System.Drawing.Size(93, 24)
        Me.kryptonButton4.TabIndex = 20
        Me.kryptonButton4.Values.Text = "Parcourir"
        '
        'kryptonTextBox4
        '
        Me.kryptonTextBox4.Cursor = System.Windows.Forms.Cursors.Default
        Me.kryptonTextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.kryptonTextBox4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.kryptonTextBox4.Location = New System.Drawing.Point(114, 400)
        Me.kryptonTextBox4.Name = "kryptonTextBox4"
        Me.kryptonTextBox4.Size = New System.Drawing.Size(346, 20)
        Me.kryptonTextBox4.TabIndex = 19
        '
        'pcjointecheck
        '
        Me.pcjointecheck.Cursor = System.Windows.Forms.Cursors.Default
        Me.pcjointecheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.pcjointecheck.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pcjointecheck.Location = New System.Drawing.Point(14, 400)
        Me.pcjointecheck.Name = "pcjointecheck"
        Me.pcjointecheck.Size = New System.Drawing.Size(88, 20)
        Me.pcjointecheck.TabIndex = 18
        Me.pcjointecheck.Values.Text = "Pièce Jointe"
        '
        'kryptonLabel8
        '
        Me.kryptonLabel8.Cursor = System.Windows.Forms.Cursors.Default
        Me.kryptonLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.kryptonLabel8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.kryptonLabel8.Location = New System.Drawing.Point(12, 452)
        Me.kryptonLabel8.Name = "kryptonLabel8"
        Me.kryptonLabel8.Size = New System.Drawing.Size(448, 20)
        Me.kryptonLabel8.TabIndex = 16
        Me.kryptonLabel8.Values.Text = "En envoyant ce Message vous acceptez la déclaration de confidentialité associée"
        '
        'kryptonLabel7
        '
        Me.kryptonLabel7.Cursor = System.Windows.Forms.Cursors.Default
        Me.kryptonLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.kryptonLabel7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.kryptonLabel7.Location = New System.Drawing.Point(14, 12)
        Me.kryptonLabel7.Name = "kryptonLabel7"
        Me.kryptonLabel7.Size = New System.Drawing.Size(580, 36)
        Me.kryptonLabel7.TabIndex = 15
        Me.kryptonLabel7.Values.Text = "Pour envoyer un message au service support de Trident Navigator, Merci de remplir " & _
    "les champs suivants." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tout Message de Spam sera immédiate" & _
    "ment supprimé"
        '
        'kryptonButton3
        '
        Me.kryptonButton3.Cursor = System.Windows.Forms.Cursors.Default
        Me.kryptonButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.kryptonButton3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.kryptonButton3.Location = New System.Drawing.Point(432, 485)
        Me.kryptonButton3.Name = "kryptonButton3"
        Me.kryptonButton3.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Black
        Me.kryptonButton3.Size = New System.Drawing.Size(211, 25)
        Me.kryptonButton3.TabIndex = 14
        Me.kryptonButton3.Values.Text = "Declaration de Confidentialité"
        '
        'kryptonLabel6
        '
        Me.kryptonLabel6.Cursor = System.Windows.Forms.Cursors.Default
        Me.kryptonLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.kryptonLabel6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.kryptonLabel6.Location = New System.Drawing.Point(14, 244)
        Me.kryptonLabel6.Name = "kryptonLabel6"
        Me.kryptonLabel6.Size = New System.Drawing.Size(59, 20)
        Me.kryptonLabel6.TabIndex = 13
        Me.kryptonLabel6.Values.Text = "Message"
        '
        'kryptonLabel5
        '
        Me.kryptonLabel5.Cursor = System.Windows.Forms.Cursors.Default
        Me.kryptonLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.kryptonLabel5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.kryptonLabel5.Location = New System.Drawing.Point(14, 208)
        Me.kryptonLabel5.Name = "kryptonLabel5"
        Me.kryptonLabel5.Size = New System.Drawing.Size(38, 20)
        Me.kryptonLabel5.TabIndex = 12
        Me.kryptonLabel5.Values.Text = "Sujet"
        '
        'kryptonLabel4
        '
        Me.kryptonLabel4.Cursor = System.Windows.Forms.Cursors.Default
        Me.kryptonLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.kryptonLabel4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.kryptonLabel4.Location = New System.Drawing.Point(14, 173)
        Me.kryptonLabel4.Name = "kryptonLabel4"
        Me.kryptonLabel4.Size = New System.Drawing.Size(48, 20)
        Me.kryptonLabel4.TabIndex = 11
        Me.kryptonLabel4.Values.Text = "Edition"
        '
        'kryptonLabel3
        '
        Me.kryptonLabel3.Cursor = System.Windows.Forms.Cursors.Default
        Me.kryptonLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.kryptonLabel3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.kryptonLabel3.Location = New System.Drawing.Point(14, 136)
        Me.kryptonLabel3.Name = "kryptonLabel3"
        Me.kryptonLabel3.Size = New System.Drawing.Size(80, 20)
        Me.kryptonLabel3.TabIndex = 10
        Me.kryptonLabel3.Values.Text = "Adresse Mail"
        '
        'kryptonLabel2
        '
        Me.kryptonLabel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.kryptonLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.kryptonLabel2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.kryptonLabel2.Location = New System.Drawing.Point(14, 101)
        Me.kryptonLabel2.Name = "kryptonLabel2"
        Me.kryptonLabel2.Size = New System.Drawing.Size(53, 20)
        Me.kryptonLabel2.TabIndex = 9
        Me.kryptonLabel2.Values.Text = "Prénom"
        '
        'kryptonLabel1
        '
        Me.kryptonLabel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.kryptonLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.kryptonLabel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.kryptonLabel1.Location = New System.Drawing.Point(14, 66)
        Me.kryptonLabel1.Name = "kryptonLabel1"
        Me.kryptonLabel1.Size = New System.Drawing.Size(38, 20)
        Me.kryptonLabel1.TabIndex = 8
        Me.kryptonLabel1.Values.Text = "Nom"
        '
        'kryptonRichTextBox1
        '
        Me.kryptonRichTextBox1.ContextMenuStrip = Me.contextMenuStrip1
        Me.kryptonRichTextBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.kryptonRichTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.kryptonRichTextBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.kryptonRichTextBox1.Location = New System.Drawing.Point(115, 244)
        Me.kryptonRichTextBox1.Name = "kryptonRichTextBox1"
        Me.kryptonRichTextBox1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Black
        Me.kryptonRichTextBox1.Size = New System.Drawing.Size(462, 122)
        Me.kryptonRichTextBox1.TabIndex = 7
        Me.kryptonRichTextBox1.Text = ""
        '
        'contextMenuStrip1
        '
        Me.contextMenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.contextMenuStrip1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.contextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.copierToolStripMenuItem, Me.couperToolStripMenuItem, Me.collerToolStripMenuItem, Me.aProposToolStripMenuItem})
        Me.contextMenuStrip1.Name = "contextMenuStrip1"
        Me.contextMenuStrip1.Size = New System.Drawing.Size(153, 114)
        '
        'copierToolStripMenuItem
        '
        Me.copierToolStripMenuItem.Name = "copierToolStripMenuItem"
        Me.copierToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.copierToolStripMenuItem.Text = "Copier"
        '
        'couperToolStripMenuItem
        '
        Me.couperToolStripMenuItem.Name = "couperToolStripMenuItem"
        Me.couperToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.couperToolStripMenuItem.Text = "Couper"
        '
        'collerToolStripMenuItem
        '
        Me.collerToolStripMenuItem.Name = "collerToolStripMenuItem"
        Me.collerToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.collerToolStripMenuItem.Text = "Coller"
        '
        'aProposToolStripMenuItem
        '
        Me.aProposToolStripMenuItem.Name = "aProposToolStripMenuItem"
        Me.aProposToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.aProposToolStripMenuItem.Text = "A Propos"
        '
        'kryptonComboBox2
        '
        Me.kryptonComboBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.kryptonComboBox2.DropDownWidth = 248
        Me.kryptonComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.kryptonComboBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.kryptonComboBox2.Items.AddRange(New Object() {"Bug", "Suggestion", "Demande Administrative", "Autre (à préciser dans le Message)"})
        Me.kryptonComboBox2.Location = New System.Drawing.Point(115, 208)
        Me.kryptonComboBox2.Name = "kryptonComboBox2"
        Me.kryptonComboBox2.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Black
        Me.kryptonComboBox2.Size = New System.Drawing.Size(248, 21)
        Me.kryptonComboBox2.TabIndex = 6
        '
        'kryptonComboBox1
        '
        Me.kryptonComboBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.kryptonComboBox1.DropDownWidth = 248
        Me.kryptonComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.kryptonComboBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.kryptonComboBox1.Items.AddRange(New Object() {"Édition Professionnelle", "Édition Education"})
        Me.kryptonComboBox1.Location = New System.Drawing.Point(115, 172)
        Me.kryptonComboBox1.Name = "kryptonComboBox1"
        Me.kryptonComboBox1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Black
        Me.kryptonComboBox1.Size = New System.Drawing.Size(248, 21)
        Me.kryptonComboBox1.TabIndex = 5
        '
        'kryptonTextBox1
        '
        Me.kryptonTextBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.kryptonTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.kryptonTextBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.kryptonTextBox1.Location = New System.Drawing.Point(115, 66)
        Me.kryptonTextBox1.Name = "kryptonTextBox1"
        Me.kryptonTextBox1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Black
        Me.kryptonTextBox1.Size = New System.Drawing.Size(346, 20)
        Me.kryptonTextBox1.TabIndex = 2
        '
        'kryptonButton2
        '
        Me.kryptonButton2.Cursor = System.Windows.Forms.Cursors.Default
        Me.kryptonButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.kryptonButton2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.kryptonButton2.Location = New System.Drawing.Point(115, 485)
        Me.kryptonButton2.Name = "kryptonButton2"
        Me.kryptonButton2.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Black
        Me.kryptonButton2.Size = New System.Drawing.Size(90, 25)
        Me.kryptonButton2.TabIndex = 1
        Me.kryptonButton2.Values.Text = "Envoyer"
        '
        'kryptonButton1
        '
        Me.kryptonButton1.Cursor = System.Windows.Forms.Cursors.Default
        Me.kryptonButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.kryptonButton1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.kryptonButton1.Location = New System.Drawing.Point(12, 485)
        Me.kryptonButton1.Name = "kryptonButton1"
        Me.kryptonButton1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Black
        Me.kryptonButton1.Size = New System.Drawing.Size(90, 25)
        Me.kryptonButton1.TabIndex = 0
        Me.kryptonButton1.Values.Text = "Annuler"
        '
        'kryptonTextBox2
        '
        Me.kryptonTextBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.kryptonTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.kryptonTextBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.kryptonTextBox2.Location = New System.Drawing.Point(115, 101)
        Me.kryptonTextBox2.Name = "kryptonTextBox2"
        Me.kryptonTextBox2.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Black
        Me.kryptonTextBox2.Size = New System.Drawing.Size(346, 20)
        Me.kryptonTextBox2.TabIndex = 3
        '
        'kryptonTextBox3
        '
        Me.kryptonTextBox3.Cursor = System.Windows.Forms.Cursors.Default
        Me.kryptonTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.kryptonTextBox3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.kryptonTextBox3.Location = New System.Drawing.Point(115, 136)
        Me.kryptonTextBox3.Name = "kryptonTextBox3"
        Me.kryptonTextBox3.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Black
        Me.kryptonTextBox3.Size = New System.Drawing.Size(346, 20)
        Me.kryptonTextBox3.TabIndex = 4
        '
        'openFileDialog1
        '
        Me.openFileDialog1.Filter = "Tous les fichiers (*.*)|*.*"
        Me.openFileDialog1.Title = "Recherche de Pièce Jointe"
        '
        'Fenêtre_Krypton1
        '
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.ClientSize = New System.Drawing.Size(655, 522)
        Me.Controls.Add(Me.kryptonPanel1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MaximizeBox = False
        Me.Name = "Fenêtre_Krypton1"
        Me.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Black
        Me.Text = "Envoi d'un Message au Support"
        Me.TextExtra = "Trident Navigator"
        Me.TopMost = True
        CType(Me.kryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kryptonPanel1.ResumeLayout(False)
        Me.kryptonPanel1.PerformLayout()
        Me.contextMenuStrip1.ResumeLayout(False)
        CType(Me.kryptonComboBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kryptonComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        AddHandler Me.Load, AddressOf KryptonForm_Load
        AddHandler Me.kryptonButton1.Click, AddressOf kryptonButton1_Click
        AddHandler Me.kryptonButton2.Click, AddressOf kryptonButton2_Click
        AddHandler Me.kryptonButton3.Click, AddressOf kryptonButton3_Click
        AddHandler Me.copierToolStripMenuItem.Click, AddressOf copierToolStripMenuItem_Click
        AddHandler Me.couperToolStripMenuItem.Click, AddressOf couperToolStripMenuItem_Click
        AddHandler Me.collerToolStripMenuItem.Click, AddressOf collerToolStripMenuItem_Click
        AddHandler Me.kryptonButton4.Click, AddressOf kryptonButton4_Click
        AddHandler Me.aProposToolStripMenuItem.Click, AddressOf aProposToolStripMenuItem_Click
    End Sub
End Class
