' When the form loads, it checks whether a history file exists in a folder under the user's
' APPDATA directory. If the file exists, its contents are read as UTF-8 and shown in the
' description text box. Otherwise the box gets a notice that no history is available, and an
' information message box shows a path under APPDATA.
Partial Public Class Fenêtre1



    Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)


        AVA_HISTORY = _computer.FileSystem.FileExists(System.Environment.GetEnvironmentVariable("APPDATA") & "\DALBELIX Software\history.bin")


        If AVA_HISTORY = True Then

            AFF_HISTORY = _computer.FileSystem.ReadAllText(System.Environment.GetEnvironmentVariable("APPDATA") & "\DALBELIX Software\history.bin", System.Text.Encoding.UTF8)
            Me.TextBoxDescription.Text = AFF_HISTORY
        Else
            Me.TextBoxDescription.Text = "Aucun Historique n'est Disponible." & Environment.NewLine
            MessageBox.Show("Aucun Historique n'est disponible." & System.Environment.NewLine & "Le Fichier Historique n'est pas présent dans le répertoire d'application:" & Environment.NewLine & System.Environment.GetEnvironmentVariable("APPDATA") & "\DALBELIX Software\Trident Navigator\history\history.bin" & System.Environment.NewLine, "Navigateur Internet Trident", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

End Class
