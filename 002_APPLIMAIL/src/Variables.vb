Imports Microsoft.VisualBasic.ApplicationServices

''' <summary>
''' The application that Fenêtre_Krypton1.Main runs: its main form is the support form, and
''' closing that form ends the program.
''' </summary>
Public Class ApplicationManager
    Inherits WindowsFormsApplicationBase

    Protected Overrides Sub OnCreateMainForm()
        Me.MainForm = New Fenêtre_Krypton1()
    End Sub
End Class

Module Variables
    Public Property _manager As ApplicationManager = New ApplicationManager()
    Public internet = New Object
    Public nom = New Object
    Public prenom = New Object
    Public mail = New Object
    Public edition = New Object
    Public sujet = New Object
    Public message = New Object
    Public determiner_pcsjointechecked = New Object
    Public pcs_derniererecup = New Object
    Public taille_fichierjoint = New Object
    Public resultante = New Object
    Public recup_emplacementpcjointe = New Object
End Module
