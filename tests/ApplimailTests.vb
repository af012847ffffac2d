Imports APPLIMAIL

''' <summary>
''' These tests drive the APPLIMAIL support form through Boites and read the mailbox folder named by
''' APPLIMAIL_MAILDIR, where each successful send is expected to add exactly one file.
''' </summary>
Public Class ApplimailTests
    ''' <summary>The support form as the program builds it, shown with its load checks done.</summary>
    Private Function Formulaire() As Fenêtre_Krypton1
        Dim fenetre As New Fenêtre_Krypton1()
        ' Show runs inside Boites so that any message box raised while the form loads is closed
        ' rather than blocking the test thread.
        Boites(Sub() fenetre.Show())
        fenetre.kryptonTextBox1.Text = "Dupont"
        fenetre.kryptonTextBox2.Text = "Jean"
        fenetre.kryptonTextBox3.Text = "jean@example.org"
        ' The two selections supply the subject tag and the software line that
        ' EnvoyerMailsTheFieldsToTheSupport looks for in the mail.
        fenetre.kryptonComboBox1.SelectedIndex = 0
        fenetre.kryptonComboBox2.SelectedIndex = 1
        fenetre.kryptonRichTextBox1.Text = "Le bouton plante"
        Return fenetre
    End Function

    ''' <summary>The files of the messages that the mailbox holds.</summary>
    Private Function Messages() As String()
        ' Only the new subfolder is listed; each test takes a snapshot before sending and keeps
        ' the single file added afterwards, so earlier messages don't interfere.
        Return Directory.GetFiles(Path.Combine(Environment.GetEnvironmentVariable("APPLIMAIL_MAILDIR"), "new"))
    End Function

    <Fact>
    Public Sub StartOpensTheFormAndAnnulerEndsIt()
        Dim ouverte As Form = Nothing
        ' Main blocks while the form runs, so the check runs from the timer: once the form exists
        ' it clicks Annuler (kryptonButton1), which closes the form and lets Main return.
        Boites(Sub() Fenêtre_Krypton1.Main(),
               Function()
                   ouverte = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) TypeOf f Is Fenêtre_Krypton1)
                   If ouverte IsNot Nothing Then
                       CType(ouverte, Fenêtre_Krypton1).kryptonButton1.PerformClick()
                   End If
                   Return ouverte IsNot Nothing
               End Function)
        ' After Main returns, the form is hidden but still carries the icon the program gave it.
        Assert.NotNull(ouverte.Icon)
        Assert.False(ouverte.Visible)
    End Sub

    <Fact>
    Public Sub EnvoyerMailsTheFieldsToTheSupport()
        Dim avant = Messages()
        Dim fenetre = Formulaire()
        ' Exactly one message box is expected, the send report whose text holds Code: 0x1.
        Dim textes = Boites(Sub() fenetre.kryptonButton2.PerformClick())
        Dim message As String = File.ReadAllText(Messages().Except(avant).Single())
        Assert.Contains("Subject: TRIDENT NAVIGATOR [Suggestion]", message)
        Assert.Contains("To: contact@helpdesk.example", message)
        ' The body follows the first blank line (LF LF) and is base64-encoded UTF-8, so it is
        ' decoded before the field checks; the two spaces after Prénom: belong to the expected
        ' text.
        Dim corps As String = Text.Encoding.UTF8.GetString(Convert.FromBase64String(message.Substring(message.IndexOf(vbLf & vbLf)).Trim()))
        Assert.Contains("Nom: Dupont Prénom:  Jean", corps)
        Assert.Contains("Contact: jean@example.org", corps)
        Assert.Contains("Logiciel: Trident Navigator Édition Professionnelle", corps)
        Assert.Contains("Message: Le bouton plante", corps)
        Assert.Contains("Code: 0x1", Assert.Single(textes))
        fenetre.Close()
    End Sub

    <Fact>
    Public Sub EnvoyerWithTheBoxTickedAttachesTheFile()
        Dim piece As String = Path.GetTempFileName()
        File.WriteAllText(piece, "journal")
        Dim avant = Messages()
        Dim fenetre = Formulaire()
        ' With a path in kryptonTextBox4 and the box ticked, Envoyer first reports the file size:
        ' "journal" is 7 bytes, so the first box says Taille: 7 and the second holds the send
        ' code.
        fenetre.kryptonTextBox4.Text = piece
        fenetre.pcjointecheck.Checked = True
        Dim textes = Boites(Sub() fenetre.kryptonButton2.PerformClick())
        Assert.Contains("Taille: 7", textes(0))
        Assert.Contains("Code: 0x1", textes(1))
        Dim message As String = File.ReadAllText(Messages().Except(avant).Single())
        ' The attachment keeps the temporary file's name, and its content is carried
        ' base64-encoded.
        Assert.Contains("filename=" & Path.GetFileName(piece), message)
        Assert.Contains(Convert.ToBase64String(Text.Encoding.UTF8.GetBytes("journal")), message)
        fenetre.Close()
    End Sub

    <Fact>
    Public Sub ParcourirCancelledLeavesTheAttachmentUnticked()
        Dim fenetre = Formulaire()
        ' Parcourir opens a modal file dialog; the timer keeps polling until that modal form
        ' appears, then closes it without a choice.
        Boites(Sub() fenetre.kryptonButton4.PerformClick(),
               Function()
                   Dim dialogue = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal)
                   dialogue?.Close()
                   Return dialogue IsNot Nothing
               End Function)
        Assert.False(fenetre.pcjointecheck.Checked)
        Assert.Equal("", fenetre.kryptonTextBox4.Text)
        fenetre.Close()
    End Sub

    <Fact>
    Public Sub EnvoyerShowsTheErrorWhenTheServerIsUnreachable()
        Dim serveur As String = Environment.GetEnvironmentVariable("APPLIMAIL_SMTP")
        ' Port 1 on the loopback refuses connections, so Envoyer_Email returns the exception
        ' message instead of "1"; Finally restores the old value so later tests still reach the
        ' receiver.
        Environment.SetEnvironmentVariable("APPLIMAIL_SMTP", "127.0.0.1:1")
        Try
            Dim fenetre = Formulaire()
            Dim textes = Boites(Sub() fenetre.kryptonButton2.PerformClick())
            ' resultante holds what the send returned, and the single message box must end with
            ' that same error text.
            Assert.NotEqual("1", CStr(Variables.resultante))
            Assert.Contains("Echec de l'envoi du message.", textes.Single())
            Assert.EndsWith(CStr(Variables.resultante), textes.Single())
            fenetre.Close()
        Finally
            Environment.SetEnvironmentVariable("APPLIMAIL_SMTP", serveur)
        End Try
    End Sub

    <Fact>
    Public Sub PrivacyButtonHandsItsAddressToTheOpener()
        Dim journal As String = Path.GetTempFileName()
        ' The test relies on the opener writing the address it is handed into the file named by
        ' XDG_OPEN_LOG.
        Environment.SetEnvironmentVariable("XDG_OPEN_LOG", journal)
        Dim fenetre = Formulaire()
        fenetre.kryptonButton3.PerformClick()
        ' The opener runs as a separate process, so the log is polled every 100 ms for up to 10
        ' seconds.
        Dim limite As Date = Date.Now.AddSeconds(10)
        Do While File.ReadAllText(journal) = "" AndAlso Date.Now < limite
            Threading.Thread.Sleep(100)
        Loop
        Assert.Equal("http://support.example/dcf.html", File.ReadAllText(journal).Trim())
        fenetre.Close()
    End Sub

    <Fact>
    Public Sub MessageMenuCutsPastesCopiesAndShowsTheCredits()
        Dim fenetre = Formulaire()
        Dim boite = fenetre.kryptonRichTextBox1
        ' Cutting the first three characters of "Le bouton plante" removes "Le ", which the paste
        ' at the end then appends.
        boite.Select(0, 3)
        fenetre.couperToolStripMenuItem.PerformClick()
        Assert.Equal("bouton plante", boite.Text)
        boite.Select(boite.TextLength, 0)
        fenetre.collerToolStripMenuItem.PerformClick()
        Assert.StartsWith("bouton planteLe ", boite.Text)
        boite.Select(0, 6)
        fenetre.copierToolStripMenuItem.PerformClick()
        Assert.Equal("bouton", Clipboard.GetText())
        ' À propos raises one message box whose text starts with Crédits.
        Assert.StartsWith("Crédits", Boites(Sub() fenetre.aProposToolStripMenuItem.PerformClick()).Single())
        fenetre.Close()
    End Sub
End Class
