' Resets a browser's saved session data from a console window. The module's Main hands control to
' TridentInitializer.Main. That method warns the user, force-ends the processes named "Trident"
' and then asks for confirmation. On "O" it rebuilds the config folder beside the executable,
' keeping dver.bin, and deletes the history file under APPDATA. The answer is kept in the
' module-level reponse field.
Imports System.Windows.Forms

Public Class TridentInitializer
    Sub Main()
        Console.BackgroundColor = ConsoleColor.DarkRed
        Console.Clear()
        Console.Title = "Trident Initial by DALBELIX Software"
        Console.WriteLine("Trident Navigator Initialisation")
        Console.WriteLine("DALBELIX Software Tous Droits Réservés")
        Console.WriteLine("")
        Console.WriteLine("Assurez vous de bien avoir sauvegardé votre travail sur Trident Navigator. Après que vous ayez appuyé sur une touche le navigateur se fermera automatiquement")
        Console.WriteLine("Appuyez sur une touche pour continuer.")
        Console.ReadKey(False)
        ' This runs after the key press, so the browser is closed before its files change. True
        ' kills each process instead of asking its windows to close.
        VelerSoftware_GeneralPlugin.KillProc("Trident", True)
        Console.WriteLine("Ce processus va effacer toutes les données personnelles qu'a enregistré trident a propos de votre session. Souhaitez vous vraiment continuer ? (O/N)")
        reponse = Console.ReadLine
        ' The match is exact, so "o", "oui" or an empty line skip the whole reset.
        If reponse = "O" Then
            Console.WriteLine("Opération en Cours...")
            ' dver.bin is parked in tmp because the config folder is deleted next, and the final
            ' move restores it.
            My.Computer.FileSystem.MoveFile(Application.StartupPath + "\config\dver.bin", Application.StartupPath + "\tmp\dver.bin", True)
            If FileIO.FileSystem.FileExists(Environment.GetEnvironmentVariable("APPDATA") + "\DALBELIX Software\history.bin") Then FileIO.FileSystem.DeleteFile(Environment.GetEnvironmentVariable("APPDATA") + "\DALBELIX Software\history.bin", FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently)
            My.Computer.FileSystem.DeleteDirectory(Application.StartupPath + "\config", FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently)
            My.Computer.FileSystem.CreateDirectory(Application.StartupPath + "\config")
            My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\config\home.bin", "http://www.google.fr", False, System.Text.Encoding.UTF8)
            My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\config\activemaj.bin", "True", False, System.Text.Encoding.UTF8)
            My.Computer.FileSystem.MoveFile(Application.StartupPath + "\tmp\dver.bin", Application.StartupPath + "\config\dver.bin", True)
            Console.WriteLine("Opération Terminée !!")
            Console.WriteLine("Appuyez sur une touche pour continuer.")
            Console.ReadKey(False)
        End If
    End Sub
End Class

Module Variables
    Public reponse = New Object
    Public Property Initializer As TridentInitializer = New TridentInitializer()

    <STAThread()>
    Public Sub Main()
        Initializer.Main()
    End Sub
End Module
