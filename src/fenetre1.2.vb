Imports Microsoft.WindowsAPICodePack.Dialogs
Imports System.Media

Partial Public Class fenetre1
    Inherits System.Windows.Forms.Form

    ' Variables, constantes, tableaux
    Public SkyCode1 As Integer = 0
    Dim skycode_form2 As String = 0
    ''' <summary>
    ''' Read once when the form is built; later changes to the saved setting are not seen here.
    ''' </summary>
    Public Ville_ID As String = My.Settings.ZENRETIX_SM_Ville_ID

    ' Icônes
    Dim B1Icon As Icon = My.Resources.Thumbnail_maps ' Bouton Cartes
    Dim B2Icon As Icon = My.Resources.Thumbnail_storm ' Bouton TEMPETE
    Dim B3Icon As Icon = My.Resources.Thumbnail_navigator ' Bouton Navigateur
    Dim B4Icon As Icon = My.Resources.Thumbnail_rr ' Bouton Observations

    ' Variables de retour (Affichage) (Taille)
    Dim affichage As String = 0
    Dim taille As String = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Only on an explicit Dispose; the finalizer path leaves managed components alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally so the base form is still released even if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
