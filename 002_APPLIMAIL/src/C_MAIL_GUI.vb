' Collects a support request (name, first name, contact address, edition, subject, message and an
' optional attached file) and mails it through Envoyer_Email, reporting the outcome in message
' boxes. State passes through shared fields on Variables. The send handler first copies every
' control into them, then builds the mail body and the summary from those copies. The browse
' button fills the attachment path and ticks the checkbox, which is what steers sending into the
' attachment branch. Load only warns when no connection is found, so the form stays usable.
Imports ComponentFactory.Krypton.Toolkit
Imports VelerSoftware_GeneralPlugin
Imports Plugin

Partial Public Class Fenêtre_Krypton1
    Inherits KryptonForm

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' STAThread gives the entry thread the single-threaded apartment that Windows Forms, the file
    ''' dialog and the clipboard calls below require.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining Or System.Runtime.CompilerServices.MethodImplOptions.NoOptimization)>
    <STAThread()>
    Public Shared Sub Main()
        ' Startup is handed to _manager with the full command-line array, whose first element is
        ' the executable path.
        Variables._manager.Run(Environment.GetCommandLineArgs())
    End Sub

    Public Sub KryptonForm_Load(sender As Object, e As EventArgs)
        ' The connectivity result is kept in Variables.internet, but nothing here blocks sending
        ' when it is False; the user only sees a warning.
        Variables.internet = IsConnected()
        If Variables.internet = False Then
            MessageBox.Show("Aucun accès Internet ne semble disponible sur cet ordinateur." & Environment.NewLine & "Merci de Corriger ce Problème puis de Réessayer" & Environment.NewLine & "#0AI", "Support Assisté de Trident Navigator", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Public Sub kryptonButton1_Click(sender As Object, e As EventArgs) 'Annuler
        Application.Exit()
    End Sub

    Public Sub kryptonButton2_Click(sender As Object, e As EventArgs) 'Envoyer
        ' Snapshotting all six fields before branching means both mail bodies and the success
        ' summary read the same values.
        Variables.nom = kryptonTextBox1.Text
        Variables.prenom = kryptonTextBox2.Text
        Variables.mail = kryptonTextBox3.Text
        Variables.edition = kryptonComboBox1.Text
        Variables.sujet = kryptonComboBox2.Text
        Variables.message = kryptonRichTextBox1.Text

        ' The branch depends only on the checkbox, not on whether the path box is filled; ticked
        ' with an empty box, an empty path is passed as the attachment.
        Variables.determiner_pcsjointechecked = pcjointecheck.Checked
        If Variables.determiner_pcsjointechecked = True Then
            Variables.pcs_derniererecup = kryptonTextBox4.Text
            ' The size is requested with the byte unit label and is used only for the notice shown
            ' before sending.
            Variables.taille_fichierjoint = GetFileLen(Variables.pcs_derniererecup, True, False, "Octet")
            MessageBox.Show("L'envoi d'un fichier en pièce Jointe peut être long." & Environment.NewLine & "Veuillez laisser le processus travailler jusqu'à l'affichage du Message de Confirmation ou d'un éventuel Message d'Erreur." & Environment.NewLine & Environment.NewLine & "Fichier: " & Variables.pcs_derniererecup & Environment.NewLine & "Taille: " & Variables.taille_fichierjoint, "Support Assisté de Trident Navigator", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Unlike the plain branch, this body adds a line with the attachment path and passes
            ' that path as the attachment argument. The password comes from the Mot_De_Passe app
            ' setting.
            Variables.resultante = Envoyer_Email("support@helpdesk.example", "contact@helpdesk.example", "smtp.orange.fr", "TRIDENT NAVIGATOR [" & Variables.sujet & "]", "Généré par l'envoi des Mails au Support" & Environment.NewLine & "Nom: " & Variables.nom & " Prénom:  " & Variables.prenom & Environment.NewLine & "Contact: " & Variables.mail & Environment.NewLine & "Logiciel: Trident Navigator " & Variables.edition & Environment.NewLine & "Répertoire Hôte du Fichier Joint: " & Variables.pcs_derniererecup & Environment.NewLine & "Sujet: " & Variables.sujet & Environment.NewLine & Environment.NewLine & "Message: " & Variables.message & Environment.NewLine & "Fin du Message", Variables.pcs_derniererecup, "support@helpdesk.example", Configuration.ConfigurationManager.AppSettings("Mot_De_Passe"))
        Else
            Variables.resultante = Envoyer_Email("support@helpdesk.example", "contact@helpdesk.example", "smtp.orange.fr", "TRIDENT NAVIGATOR [" & Variables.sujet & "]", "Généré par l'envoi des Mails au Support" & Environment.NewLine & "Nom: " & Variables.nom & " Prénom:  " & Variables.prenom & Environment.NewLine & "Contact: " & Variables.mail & Environment.NewLine & "Logiciel: Trident Navigator " & Variables.edition & Environment.NewLine & "Sujet: " & Variables.sujet & Environment.NewLine & Environment.NewLine & "Message: " & Variables.message & Environment.NewLine & "Fin du Message", "", "support@helpdesk.example", Configuration.ConfigurationManager.AppSettings("Mot_De_Passe"))
        End If


        ' Success is exactly the string "1", which shows as "Code: 0x1". Any other returned text
        ' is displayed verbatim as the error description.
        If Variables.resultante = "1" Then
            MessageBox.Show("Le Message à bien été envoyé au support." & Environment.NewLine & Environment.NewLine & "Voici le Récapitulatif du Message:" & Environment.NewLine & Environment.NewLine & "Nom: " & Variables.nom & ", " & Variables.prenom & Environment.NewLine & "Logiciel: Trident Navigator " & Variables.edition & Environment.NewLine & "Email de Contact: " & Variables.mail & Environment.NewLine & "Sujet: " & Variables.sujet & Environment.NewLine & "Message: " & Variables.message & Environment.NewLine & Environment.NewLine & "Code: 0x" & Variables.resultante, "Envoi d'un Mail au support", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show("Echec de l'envoi du message." & Environment.NewLine & "Merci de ré-essayer ultérieurement et/ou de vérifier votre connexion à Internet" & Environment.NewLine & "Intitulé et code de l'erreur:" & Environment.NewLine & Variables.resultante, "Envoi d'un Mail au support", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Public Sub kryptonButton3_Click(sender As Object, e As EventArgs) 'Déclaration de Confidentialité
        ' Opens the privacy statement address through RunProcess in a normal window.
        RunProcess("http://support.example/dcf.html", ProcessWindowStyle.Normal, "", False)
    End Sub

    Public Sub copierToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ' Copy, cut and paste act only on the message box, not on the single-line fields.
        kryptonRichTextBox1.Copy()
    End Sub

    Public Sub couperToolStripMenuItem_Click(sender As Object, e As EventArgs)
        kryptonRichTextBox1.Cut()
    End Sub

    Public Sub collerToolStripMenuItem_Click(sender As Object, e As EventArgs)
        kryptonRichTextBox1.Paste()
    End Sub

    Public Sub kryptonButton4_Click(sender As Object, e As EventArgs)
        ' On OK, the chosen path is stored, shown in the path box and the checkbox is ticked.
        ' Cancel leaves all three untouched. Sending later reads the path box, so edits made there
        ' after browsing win.
        If openFileDialog1.ShowDialog() = DialogResult.OK Then
            Variables.recup_emplacementpcjointe = openFileDialog1.FileName
            kryptonTextBox4.Text = Variables.recup_emplacementpcjointe
            pcjointecheck.Checked = True
        End If
    End Sub

    Public Sub aProposToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ' Shows static credits only and changes no state.
        MessageBox.Show("Crédits" & Environment.NewLine & "Applimail est une application dédiée a l'envoi de message par Formulaire" & Environment.NewLine & "Icône par Mysitemyway Design Team <http://icons.mysitemyway.com/> Gratuite pour Utilisation Commerciale" & Environment.NewLine & "Par Jean DUPONT" & Environment.NewLine & "Société Exemple. Tous Droits Réservés", "Support Assisté de Trident Navigator", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

End Class
