Imports System.Net.NetworkInformation

' In the global namespace, so that "Imports VelerSoftware_GeneralPlugin" finds it in every part
' that compiles this file.
Namespace Global
Public Class VelerSoftware_GeneralPlugin
#Region "VelerSoftware_GeneralPlugin de VelerSoftware GeneralPlugin"
    Public Shared Function KillProc(ByVal Nom As String, ByVal Force As Boolean)
        Dim Processus As Process() = Process.GetProcessesByName(Nom)
        For Each Prcs As Process In Processus
            ' Force ends the processes at once; otherwise their main window is only asked to
            ' close.
            If Force = True Then
                Prcs.Kill()
                Prcs.Close()
            Else
                Prcs.CloseMainWindow()
                Prcs.Close()
            End If
        Next
    End Function

    Public Shared Function IsConnected() As Boolean
        Return NetworkInterface.GetIsNetworkAvailable()
    End Function

    ''' <summary>
    ''' The file's size in the unit named ("Octet", "Ko", "Mo" or "Go"), rounded to two decimals
    ''' when Arrondi is True, followed by the unit when Afficher_Unite is True.
    ''' </summary>
    Public Shared Function GetFileLen(ByVal Fichier As String, ByVal Arrondi As Boolean, ByVal Afficher_Unite As Boolean, ByVal Unite As String)
        Dim Taille As Double = FileLen(Fichier) / 1024 ^ Array.IndexOf({"Octet", "Ko", "Mo", "Go"}, Unite)
        If Arrondi = True Then
            Taille = Math.Round(Taille, 2)
        End If
        If Afficher_Unite = True Then
            Return Taille & " " & Unite
        End If
        Return Taille
    End Function

    ''' <summary>
    ''' Starts the file or address through the shell, and waits for it to end when Attendre is
    ''' True. Returns the process started.
    ''' </summary>
    Public Shared Function RunProcess(ByVal Fichier As String, ByVal Style As ProcessWindowStyle, ByVal Arguments As String, ByVal Attendre As Boolean)
        Dim Demarrage As New ProcessStartInfo(Fichier, Arguments) With {.WindowStyle = Style, .UseShellExecute = True}
        ' Mono's shell start reaches no opener: on Unix the desktop's opener, xdg-open, is given
        ' the file or address itself.
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            Demarrage = New ProcessStartInfo("xdg-open", """" & Fichier & """") With {.WindowStyle = Style}
        End If
        Dim Processus As Process = Process.Start(Demarrage)
        If Attendre = True AndAlso Processus IsNot Nothing Then
            Processus.WaitForExit()
        End If
        Return Processus
    End Function
#End Region
End Class
End Namespace
