Imports System.Net
Imports System.Net.Mail

Namespace Global
    Public Class Plugin
        ''' <summary>
        ''' Sends the message over SMTP, with the file attached when its path is not empty.
        ''' Returns "1" when it is sent, else the error's message.
        ''' </summary>
        Public Shared Function Envoyer_Email(ByVal Expediteur As String, ByVal Destinataire As String, ByVal Serveur As String, ByVal Sujet As String, ByVal Message As String, ByVal Piece_Jointe As String, ByVal Identifiant As String, ByVal Mot_De_Passe As String) As String
            Dim Port As Integer = 25
            ' APPLIMAIL_SMTP (host:port) points the send at another server, such as a local one.
            Dim Reglage As String = Environment.GetEnvironmentVariable("APPLIMAIL_SMTP")
            If Not String.IsNullOrEmpty(Reglage) Then
                Serveur = Reglage.Split(":"c)(0)
                Port = CInt(Reglage.Split(":"c)(1))
            End If
            Try
                Using Mail As New MailMessage(Expediteur, Destinataire, Sujet, Message)
                    If Piece_Jointe <> "" Then
                        Mail.Attachments.Add(New Attachment(Piece_Jointe))
                    End If
                    Using Client As New SmtpClient(Serveur, Port)
                        Client.Credentials = New NetworkCredential(Identifiant, Mot_De_Passe)
                        Client.Send(Mail)
                    End Using
                End Using
                Return "1"
            Catch ex As Exception
                Return ex.Message
            End Try
        End Function
    End Class
End Namespace
