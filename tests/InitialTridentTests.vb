Imports System.Text
Imports System.Threading

''' <summary>
''' Runs InitialTrident.exe under mono in a pseudo-terminal, answers its prompts, and checks which
''' files the reset keeps, removes or rewrites.
''' </summary>
Public Class InitialTridentTests
    ''' <summary>
    ''' Lays out a folder as a user has it (InitialTrident.exe beside config\dver.bin, the
    ''' history, if historique, under its APPDATA) with a program named Trident running, then
    ''' answers the reset's prompts in a terminal.
    ''' </summary>
    Private Function Reinitialiser(ByVal reponse As String, Optional ByVal historique As Boolean = True) As (dossier As String, trident As Process)
        ' A random folder under temp serves as both working directory and APPDATA, so each run
        ' starts from its own files.
        Dim dossier As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(Path.Combine(dossier, "config"))
        Directory.CreateDirectory(Path.Combine(dossier, "DALBELIX Software"))
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "InitialTrident.exe"), Path.Combine(dossier, "InitialTrident.exe"))
        File.WriteAllText(Path.Combine(dossier, "config", "dver.bin"), "notes")
        File.WriteAllText(Path.Combine(dossier, "config", "old.bin"), "old")
        If historique Then
            File.WriteAllText(Path.Combine(dossier, "DALBELIX Software", "history.bin"), "http://example.org/")
        End If
        ' Copying sleep under the name Trident gives a process with that name that runs for 60
        ' seconds, which the reset is expected to end.
        File.Copy("/bin/sleep", Path.Combine(dossier, "Trident"))
        Dim trident As Process = Process.Start(Path.Combine(dossier, "Trident"), "60")

        ' script -qec runs the command in a pseudo-terminal and discards its transcript to
        ' /dev/null, so the program sees a console for its key prompts while its output still
        ' reaches the redirected stdout.
        Dim info As New ProcessStartInfo("script", "-qec ""mono InitialTrident.exe"" /dev/null") With {.WorkingDirectory = dossier, .UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True}
        info.EnvironmentVariables("APPDATA") = dossier
        ' MONO_IOMAP=all lets the program's backslash paths resolve on this file system.
        info.EnvironmentVariables("MONO_IOMAP") = "all"
        Dim sortie As New StringBuilder
        Using terminal As Process = Process.Start(info)
            ' Output arrives line by line on another thread; the lock guards the buffer that the
            ' step loop searches.
            AddHandler terminal.OutputDataReceived,
                Sub(s, e)
                    SyncLock sortie
                        sortie.AppendLine(e.Data)
                    End SyncLock
                End Sub
            terminal.BeginOutputReadLine()
            ' Each step waits for its prompt text, then types its keys: any key after "continuer",
            ' then the answer and Enter at the (O/N) question; only "O" leads to a "Termin" prompt
            ' that needs one more key.
            Dim etapes As New List(Of (attendu As String, touches As String)) From {("continuer", "x"), ("(O/N)", reponse & vbCr)}
            If reponse = "O" Then
                etapes.Add(("Termin", "x"))
            End If
            Dim debut As Integer = 0
            For Each etape In etapes
                Dim limite As Date = Date.Now.AddSeconds(30)
                Dim trouve As Integer = -1
                Do While trouve < 0 AndAlso Date.Now < limite
                    Thread.Sleep(100)
                    SyncLock sortie
                        trouve = sortie.ToString().IndexOf(etape.attendu, debut)
                    End SyncLock
                Loop
                ' The next search starts just past this match, so a prompt already seen can't
                ' satisfy a later step; if a step times out, trouve is -1 and the search restarts
                ' at 0.
                debut = trouve + 1
                ' The pause gives the program time to reach its key read before the keys arrive.
                Thread.Sleep(300)
                terminal.StandardInput.Write(etape.touches)
                terminal.StandardInput.Flush()
            Next
            ' The program must exit within 30 seconds; the captured output becomes the failure
            ' message, so a stuck prompt shows in the report.
            Dim fini As Boolean = terminal.WaitForExit(30000)
            SyncLock sortie
                Assert.True(fini, sortie.ToString())
            End SyncLock
        End Using
        Return (dossier, trident)
    End Function

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub ResetWithORebuildsConfigAndDeletesHistory(ByVal historique As Boolean)
        Dim resultat = Reinitialiser("O", historique)
        ' The Trident process must be gone within five seconds, which shows that the reset ended
        ' it.
        Assert.True(resultat.trident.WaitForExit(5000))
        Assert.False(File.Exists(Path.Combine(resultat.dossier, "DALBELIX Software", "history.bin")))
        Dim config As String = Path.Combine(resultat.dossier, "config")
        ' The config folder is rebuilt: old.bin is gone, home.bin and activemaj.bin are written,
        ' and dver.bin keeps its content, whether or not a history existed.
        Assert.Equal({"activemaj.bin", "dver.bin", "home.bin"}, Directory.GetFiles(config).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f))
        Assert.Equal("http://www.google.fr", File.ReadAllText(Path.Combine(config, "home.bin")))
        Assert.Equal("True", File.ReadAllText(Path.Combine(config, "activemaj.bin")))
        Assert.Equal("notes", File.ReadAllText(Path.Combine(config, "dver.bin")))
    End Sub

    <Fact>
    Public Sub ResetWithAnotherAnswerLeavesEveryFile()
        ' Lowercase "o" counts as a different answer, so the reset deletes nothing.
        Dim resultat = Reinitialiser("o")
        ' Trident is ended before the question, whatever the answer.
        Assert.True(resultat.trident.WaitForExit(5000))
        Assert.Equal("http://example.org/", File.ReadAllText(Path.Combine(resultat.dossier, "DALBELIX Software", "history.bin")))
        Dim config As String = Path.Combine(resultat.dossier, "config")
        Assert.Equal({"dver.bin", "old.bin"}, Directory.GetFiles(config).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f))
    End Sub
End Class
