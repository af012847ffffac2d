Imports MySqlConnector
Imports Trident

''' <summary>
''' These tests check the Trident windows, each against its own APPDATA folder and, for the update
''' check, against the MySQL server named by TRIDENT_MYSQL.
''' </summary>
Public Class TridentTests
    ''' <summary>A new APPDATA folder for the program, holding the history given.</summary>
    Private Function Donnees(Optional ByVal historique As String = Nothing) As String
        Dim dossier As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(Path.Combine(dossier, "DALBELIX Software"))
        If historique IsNot Nothing Then
            File.WriteAllText(Path.Combine(dossier, "DALBELIX Software", "history.bin"), historique)
        End If
        ' APPDATA is changed for the whole test process, so the history path that the windows
        ' build from it points into this folder.
        Environment.SetEnvironmentVariable("APPDATA", dossier)
        ' The path is returned even when no history file was written, so callers can check its
        ' absence or its later content.
        Return Path.Combine(dossier, "DALBELIX Software", "history.bin")
    End Function

    ''' <summary>Shows the window as a dialog and clicks its OK once it is open.</summary>
    Private Function Dialogue(ByVal fenetre As Form, ByVal ok As Button) As DialogResult
        Dim resultat As DialogResult
        ' ShowDialog blocks until the window closes, so the OK click runs from the timer;
        ' returning True stops the timer after that first tick.
        Boites(Sub() resultat = fenetre.ShowDialog(),
               Function()
                   ok.PerformClick()
                   Return True
               End Function)
        Return resultat
    End Function

    <Fact>
    Public Sub StartOpensBinXMainWhichRecordsTheAddressesBrowsed()
        Dim historique As String = Donnees()
        ' Deleting the DALBELIX Software folder checks that BinXMain creates it again before
        ' appending to the history.
        Directory.Delete(Path.GetDirectoryName(historique))
        Dim principale As BinXMain = Nothing
        ' Run blocks while BinXMain is open; the timer finds it, simulates Enter in the address
        ' field, then closes it so Run returns.
        Boites(Sub() Call New Trident.My.MyApplication().Run({}),
               Function()
                   principale = Application.OpenForms.OfType(Of BinXMain).FirstOrDefault()
                   If principale IsNot Nothing Then
                       principale.TURLIB.Text = "http://example.org/"
                       principale.TURLIB_KeyDown(principale.TURLIB, New KeyEventArgs(Keys.Enter))
                       principale.Close()
                   End If
                   Return principale IsNot Nothing
               End Function)
        Assert.NotNull(principale)
        ' The history receives the address followed by a newline, one line for each Enter.
        Assert.Equal("http://example.org/" & Environment.NewLine, File.ReadAllText(historique))
    End Sub

    <Fact>
    Public Sub HistoryWindowShowsTheFileOrSaysThereIsNone()
        Donnees()
        Dim fenetre As New Fenêtre1()
        ' With no history file, a message box says so and the text box holds a similar notice; the
        ' two texts differ only in the case of disponible.
        Assert.StartsWith("Aucun Historique n'est disponible.", Boites(Sub() fenetre.Show()).Single())
        Assert.StartsWith("Aucun Historique n'est Disponible.", fenetre.TextBoxDescription.Text)
        fenetre.Close()

        Donnees("http://example.org/" & vbLf)
        fenetre = New Fenêtre1()
        ' With a history present, no box appears and the file's content is shown unchanged.
        Assert.Empty(Boites(Sub() fenetre.Show()))
        Assert.Equal("http://example.org/" & vbLf, fenetre.TextBoxDescription.Text)
        fenetre.Close()
    End Sub

    <Theory>
    <InlineData("3", "A JOUR")>
    <InlineData("2", "PAS A JOUR")>
    <InlineData(Nothing, "PAS A JOUR")>
    Public Sub UpdateWindowSaysWhetherTheServersVersionIs3(ByVal version As String, ByVal attendu As String)
        Dim serveur As String = Environment.GetEnvironmentVariable("TRIDENT_MYSQL")
        ' The test connects directly to the server to set updator.version, the value the update
        ' window compares with 3.
        Using connexion As New MySqlConnection($"Server={serveur.Split(":"c)(0)};Port={serveur.Split(":"c)(1)};User ID=<DB_USER>;Password=<DB_PASSWORD>;Database=<DB_NAME>")
            connexion.Open()
            Dim commande As New MySqlCommand("UPDATE updator SET version = @version", connexion)
            ' In the unreachable case the row is still written as 3, so only the failed connection
            ' can make the window say PAS A JOUR.
            commande.Parameters.AddWithValue("@version", If(version, "3"))
            commande.ExecuteNonQuery()
            ' No version given: the server can't be reached.
            If version Is Nothing Then
                ' Port 1 on the loopback refuses the connection, so Connect_MySQL returns False.
                Environment.SetEnvironmentVariable("TRIDENT_MYSQL", "127.0.0.1:1")
            End If
            Try
                Dim fenetre As New Fenêtre_Krypton1()
                fenetre.Show()
                Assert.Equal(attendu, fenetre.label1.Text)
                fenetre.Close()
            Finally
                ' Restoring TRIDENT_MYSQL and version 3 keeps each case independent of the others.
                Environment.SetEnvironmentVariable("TRIDENT_MYSQL", serveur)
                commande.Parameters("@version").Value = "3"
                commande.ExecuteNonQuery()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub PropertiesWindowShowsTheAddressAndOkReturnsOk()
        ' Fenêtre_Krypton2 reads the address from the default BinXMain instance, so the address is
        ' set there first.
        Trident.My.MyProject.Forms.BinXMain.TURLIB.Text = "http://example.org/"
        Dim fenetre As New Fenêtre_Krypton2()
        Assert.Equal(DialogResult.OK, Dialogue(fenetre, fenetre.button1))
        Assert.Equal("http://example.org/", fenetre.label5.Text)
        Assert.Equal("En Ligne", fenetre.FZONE.Text)
    End Sub

    <Fact>
    Public Sub VersionWindowShowsTheVersionAndTheNotes()
        Dim fenetre As New Fenêtre_Krypton4()
        Assert.Equal(DialogResult.OK, Dialogue(fenetre, fenetre.button1))
        ' The title carries the assembly version of Trident itself.
        Assert.Equal("Nouvelles Fonctions de la Version " & GetType(BinXMain).Assembly.GetName().Version.ToString(), fenetre.Text)
        Assert.StartsWith("Nouveautés de la version de Trident Navigator", fenetre.TextBoxDescription.Text)
    End Sub
End Class
