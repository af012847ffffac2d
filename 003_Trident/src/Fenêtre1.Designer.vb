<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Fenêtre1
    Inherits System.Windows.Forms.Form

    Public TextBoxDescription As System.Windows.Forms.TextBox
    Public Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fenêtre1))
        Me.TextBoxDescription = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'TextBoxDescription
        '
        Me.TextBoxDescription.Cursor = System.Windows.Forms.Cursors.Help
        Me.TextBoxDescription.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBoxDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TextBoxDescription.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBoxDescription.Location = New System.Drawing.Point(0, 0)
        Me.TextBoxDescription.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.TextBoxDescription.Multiline = True
        Me.TextBoxDescription.Name = "TextBoxDescription"
        Me.TextBoxDescription.ReadOnly = True
        Me.TextBoxDescription.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxDescription.Size = New System.Drawing.Size(581, 308)
        Me.TextBoxDescription.TabIndex = 2
        Me.TextBoxDescription.TabStop = False
        Me.TextBoxDescription.Text = "Chargement de l'historique"
        '
        'Fenêtre1
        '
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.ClientSize = New System.Drawing.Size(581, 308)
        Me.Controls.Add(Me.TextBoxDescription)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Fenêtre1"
        Me.Text = "Historique de Navigation"
        Me.ResumeLayout(False)
        Me.PerformLayout()
        AddHandler Me.Load, AddressOf Me.Form_Load

    End Sub

End Class
