' When the form loads, it connects to a MySQL database through the plugin and reads the version
' column of row 1 of the updator table. The label shows "A JOUR" only when that value equals "3".
Partial Public Class Fenêtre_Krypton1


    Sub KryptonForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Call VelerSoftware_MySQLPlugin.Connect_MySQL("https://mysql-t.sourceforge.net/", "443", "<DB_USER>", "<DB_PASSWORD>", "<DB_NAME>", False)

        varRED = VelerSoftware_MySQLPlugin.GetSingleValueOfRow_MySQL("updator", "version", 1, Nothing)

        If varRED = "3" Then
            label1.Text = "A JOUR"
        Else
            label1.Text = "PAS A JOUR"
        End If


    End Sub

End Class
