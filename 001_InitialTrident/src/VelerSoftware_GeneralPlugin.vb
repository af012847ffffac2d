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
#End Region
End Class
