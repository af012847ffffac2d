''' <summary>
''' The browser's main window: the page, its address field TURLIB and the menu that opens the
''' other windows.
''' </summary>
Public Class BinXMain
    Inherits Form

    Public webBrowser1 As New WebBrowser With {.Dock = DockStyle.Fill}
    Public TURLIB As New TextBox With {.Dock = DockStyle.Top}
    Public menuStrip1 As New MenuStrip

    Public Sub New()
        menuStrip1.Items.Add("Historique", Nothing, Sub() Call New Fenêtre1().Show())
        menuStrip1.Items.Add("Mise à jour", Nothing, Sub() Call New Fenêtre_Krypton1().Show())
        menuStrip1.Items.Add("Propriétés de la page", Nothing, Sub() Call New Fenêtre_Krypton2().ShowDialog(Me))
        menuStrip1.Items.Add("Nouveautés de la version", Nothing, Sub() Call New Fenêtre_Krypton4().ShowDialog(Me))
        Me.Controls.AddRange({webBrowser1, TURLIB, menuStrip1})
        Me.MainMenuStrip = menuStrip1
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Text = "Trident Navigator"
        AddHandler TURLIB.KeyDown, AddressOf TURLIB_KeyDown
    End Sub

    Public Sub TURLIB_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            webBrowser1.Navigate(TURLIB.Text)
            ' Each address browsed is a line of the history that Fenêtre1 shows.
            _computer.FileSystem.CreateDirectory(Environment.GetEnvironmentVariable("APPDATA") & "\DALBELIX Software")
            _computer.FileSystem.WriteAllText(Environment.GetEnvironmentVariable("APPDATA") & "\DALBELIX Software\history.bin", TURLIB.Text & Environment.NewLine, True, System.Text.Encoding.UTF8)
        End If
    End Sub
End Class
