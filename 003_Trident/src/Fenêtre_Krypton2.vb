' When the dialog loads, it copies the title, offline flag, document type and status text of
' BinXMain's web browser, plus its address box text, into labels. The offline flag becomes "En
' Ligne" or "Hors Ligne". The button closes the dialog with an OK result.
Partial Public Class Fenêtre_Krypton2
    

    Sub KryptonForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

        varPRI = BinXMain.webBrowser1.DocumentTitle
        varTITLE = BinXMain.webBrowser1.DocumentTitle
        varZONE = BinXMain.webBrowser1.IsOffline
        varTYPE = BinXMain.webBrowser1.DocumentType
        varSTATE = BinXMain.webBrowser1.StatusText
        URI_FINAL = BinXMain.TURLIB.Text

        label5.Text = URI_FINAL

        FPRINCIPALE.Text = "Propriétés de " & varPRI
        FTITLE.Text = varTITLE
        FSTATE.Text = varSTATE
        If varZONE = False Then
            FZONE.Text = "En Ligne"
        Else
            FZONE.Text = "Hors Ligne"
        End If

        FTYPE.Text = varTYPE

    End Sub


    Sub button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.DialogResult = DialogResult.OK
        Me.Close() 'fermeture de fenêtre


    End Sub

End Class
