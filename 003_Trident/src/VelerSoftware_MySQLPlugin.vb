Imports MySqlConnector

''' <summary>
''' Reads the update server's MySQL database: Connect_MySQL opens the connection that
''' GetSingleValueOfRow_MySQL reads through when it is handed none.
''' </summary>
Public Class VelerSoftware_MySQLPlugin
    Private Shared Connexion As MySqlConnection

    ''' <summary>Returns whether the connection is open; SSL False connects without SSL.</summary>
    Public Shared Function Connect_MySQL(ByVal Serveur As String, ByVal Port As String, ByVal Utilisateur As String, ByVal Mot_De_Passe As String, ByVal Base As String, ByVal SSL As Boolean)
        ' TRIDENT_MYSQL (host:port) points the connection at another server, such as a local one.
        Dim Reglage As String = Environment.GetEnvironmentVariable("TRIDENT_MYSQL")
        If Not String.IsNullOrEmpty(Reglage) Then
            Serveur = Reglage.Split(":"c)(0)
            Port = Reglage.Split(":"c)(1)
        End If
        If Connexion IsNot Nothing Then
            Connexion.Dispose()
        End If
        Dim Chaine As New MySqlConnectionStringBuilder With {.Server = Serveur, .Port = CUInt(Port), .UserID = Utilisateur, .Password = Mot_De_Passe, .Database = Base, .SslMode = If(SSL, MySqlSslMode.Required, MySqlSslMode.None)}
        Connexion = New MySqlConnection(Chaine.ConnectionString)
        Try
            Connexion.Open()
            Return True
        Catch ex As Exception
            Connexion = Nothing
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The value of the column in the row given (row 1 is the table's first), or Nothing when
    ''' there is no connection or no such row.
    ''' </summary>
    Public Shared Function GetSingleValueOfRow_MySQL(ByVal Table As String, ByVal Colonne As String, ByVal Ligne As Integer, ByVal Connexion_MySQL As MySqlConnection)
        If Connexion_MySQL Is Nothing Then
            Connexion_MySQL = Connexion
        End If
        If Connexion_MySQL Is Nothing Then
            Return Nothing
        End If
        Using Commande As New MySqlCommand("SELECT `" & Colonne & "` FROM `" & Table & "` LIMIT 1 OFFSET @Decalage", Connexion_MySQL)
            Commande.Parameters.AddWithValue("@Decalage", Ligne - 1)
            Try
                Return Commande.ExecuteScalar()
            Catch ex As MySqlException
                Return Nothing
            End Try
        End Using
    End Function
End Class
