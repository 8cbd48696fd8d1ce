Partial Public Class ZENRETIX_ReportReader
    Inherits Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These buffers start as Nothing, so calling string methods on them throws until they are
    ''' assigned.
    ''' </summary>
    Private t1 As String = Nothing
    Private t2 As String = Nothing
    Private t3 As String = Nothing
    Private t4 As String = Nothing
    Private t5 As String = Nothing
    Private t6 As String = Nothing
    Private t7 As String = Nothing
    Private t8 As String = Nothing
    Private t9 As String = Nothing
    Private t10 As String = Nothing
    Private t11 As String = Nothing
    Private t12 As String = Nothing
    Private t13 As String = Nothing
    Private t14 As String = Nothing
    Private t15 As String = Nothing
    Private t16 As String = Nothing
    Private t17 As String = Nothing
    Private t18 As String = Nothing
    Private t19 As String = Nothing
    Private t20 As String = Nothing
    Private t21 As String = Nothing
    Private t22 As String = Nothing
    Private ck1s As String = Nothing
    Private ck2s As String = Nothing
    Private ck3s As String = Nothing
    Private ck4s As String = Nothing
    Private ck5s As String = Nothing
    Private ck6s As String = Nothing
    Private ck7s As String = Nothing
    Private tb1s As String = Nothing
    Private tb2s As String = Nothing
    Private tb3s As String = Nothing
    Private tb4s As String = Nothing
    Private tb5s As String = Nothing
    Private tb6s As String = Nothing
    Private tb7s As String = Nothing
    Private tb8s As String = Nothing
    Private tb9s As String = Nothing
    Private tb10s As String = Nothing
    Private tb11s As String = Nothing
    Private tb12s As String = Nothing
    Private tb13s As String = Nothing
    Private tb14s As String = Nothing
    Private tb15s As String = Nothing
    Private tb16s As String = Nothing
    Private tb17s As String = Nothing
    Private tb18s As String = Nothing
    Private tbcs As String = Nothing
    ''' <summary>
    ''' These flags are strings compared as text, not Booleans. autorisation_textbox alone starts at
    ''' "1".
    ''' </summary>
    Public premiere_ouverture As String = "0"
    Public premiere_ouverture_document_météo As String = "0"
    Public premiere_ouverture_chasse As String = "0"
    Public autorisation As String = "0"
    Public autorisation_textbox As String = "1"
    Public autorisation_textbox_ouverture As String = "0"
    Public version As String = ""
    Public global_doc_filename As String = ""
    ''' <summary>
    ''' The Integer 0 is implicitly converted, so these fields start as the string "0", the same as
    ''' the quoted flags above. This only compiles with Option Strict Off.
    ''' </summary>
    Public modification_fichier As String = 0
    Public modification_textbox As String = 0
    Public taille_fichier_météo As String = Nothing
    Public taille_fichier_chasse As String = Nothing
    Public location_fichier_météo As String = Nothing
    Public location_fichier_chasse As String = Nothing
    Public location_fichier_chasse_temporaire As String = Nothing
    Public location_fichier_météo_temporaire As String = Nothing
    Public modification_fichier_météo As String = 0
    Public modification_fichier_chasse As String = 0
    Public aucun_enregistrement As String = 0
    Public calc1 As String = 0
    Public calc2 As String = 0
    Public nom_fichier As String = Nothing
    Public nom_fichier_météo As String = Nothing
    Public nom_fichier_chasse As String = Nothing
    Public lien_enregistrement As String = Nothing
    Private texte_temporaire As String = Nothing

    ''' <summary>
    ''' Field initializers run before InitializeComponent.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block ensures the base Dispose still runs if disposing the components
        ' throws.
        Try
            ' The components field is Nothing when the form holds no designer components. When
            ' disposing is False, managed objects are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Friend Sub ouverture_document()
    End Sub

    Friend Sub enregistrement_direct()
    End Sub

    Friend Sub Enregistrement_chasse()
    End Sub

    Private Sub Effacement_chasse()
    End Sub

    Private Sub Affichage_des_icônes_correspondant()
    End Sub

End Class
