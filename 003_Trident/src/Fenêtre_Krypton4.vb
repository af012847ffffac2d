' When the window loads, it takes its title from _manager's version string. The description box
' gets UTF-8 text read from config\dver.bin under the startup folder. The button closes the window
' with an OK result.
Partial Public Class Fenêtre_Krypton4


    Sub KryptonForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

        varVERSIONR = _manager.Info.Version.ToString()
        Me.Text = "Nouvelles Fonctions de la Version " & varVERSIONR

        varNEW = _computer.FileSystem.ReadAllText(Application.StartupPath & "\config\dver.bin", System.Text.Encoding.UTF8)

        TextBoxDescription.Text = varNEW


    End Sub


    Sub button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.DialogResult = DialogResult.OK
        Me.Close() 'fermeture de fenêtre


    End Sub

End Class
