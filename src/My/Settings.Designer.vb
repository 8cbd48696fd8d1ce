Option Strict On
Option Explicit On

Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "Fonction d'enregistrement automatique My.Settings"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("900000")>  _
        Public Property Interval_Timer() As Integer
            Get
                Return CType(Me("Interval_Timer"),Integer)
            End Get
            Set
                Me("Interval_Timer") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Timer2_Enabled() As Integer
            Get
                Return CType(Me("Timer2_Enabled"),Integer)
            End Get
            Set
                Me("Timer2_Enabled") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property TabControl1_SelectedIndex() As Integer
            Get
                Return CType(Me("TabControl1_SelectedIndex"),Integer)
            End Get
            Set
                Me("TabControl1_SelectedIndex") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ToolStrip1_Visible() As Integer
            Get
                Return CType(Me("ToolStrip1_Visible"),Integer)
            End Get
            Set
                Me("ToolStrip1_Visible") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ZENRETIX_SM_heure_Visible() As Integer
            Get
                Return CType(Me("ZENRETIX_SM_heure_Visible"),Integer)
            End Get
            Set
                Me("ZENRETIX_SM_heure_Visible") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ZENRETIX_SM_heure_picture_Visible() As Integer
            Get
                Return CType(Me("ZENRETIX_SM_heure_picture_Visible"),Integer)
            End Get
            Set
                Me("ZENRETIX_SM_heure_picture_Visible") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ZENRETIX_SM_Autorisation_audio_play() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_Autorisation_audio_play"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_Autorisation_audio_play") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ZENRETIX_SM_Autorisation_notification_reactualisation() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_Autorisation_notification_reactualisation"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_Autorisation_notification_reactualisation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ZENRETIX_SM_Utilisation_de_SmartNavigator() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_Utilisation_de_SmartNavigator"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_Utilisation_de_SmartNavigator") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ZENRETIX_SM_Explication_infobulles() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_Explication_infobulles"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_Explication_infobulles") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ZENRETIX_SM_Autorisation_affichage_infosbulles() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_Autorisation_affichage_infosbulles"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_Autorisation_affichage_infosbulles") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Aucune recherche effectuée.")>  _
        Public Property ZENRETIX_Update_Dernière_recherche_maj() As String
            Get
                Return CType(Me("ZENRETIX_Update_Dernière_recherche_maj"),String)
            End Get
            Set
                Me("ZENRETIX_Update_Dernière_recherche_maj") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("612")>  _
        Public Property ZENRETIX_Update_Autorisation_de_mise_à_jour() As String
            Get
                Return CType(Me("ZENRETIX_Update_Autorisation_de_mise_à_jour"),String)
            End Get
            Set
                Me("ZENRETIX_Update_Autorisation_de_mise_à_jour") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("OUI")>  _
        Public Property ZENRETIX_SM_Autorisation_messages_infos() As String
            Get
                Return CType(Me("ZENRETIX_SM_Autorisation_messages_infos"),String)
            End Get
            Set
                Me("ZENRETIX_SM_Autorisation_messages_infos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("OUI")>  _
        Public Property ZENRETIX_SM_Autorisation_messages_alerte() As String
            Get
                Return CType(Me("ZENRETIX_SM_Autorisation_messages_alerte"),String)
            End Get
            Set
                Me("ZENRETIX_SM_Autorisation_messages_alerte") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Démarrage Cloud")>  _
        Public Property ZENRETIX_SM_choix_logon() As String
            Get
                Return CType(Me("ZENRETIX_SM_choix_logon"),String)
            End Get
            Set
                Me("ZENRETIX_SM_choix_logon") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Arrêt Cloud")>  _
        Public Property ZENRETIX_SM_choix_logoff() As String
            Get
                Return CType(Me("ZENRETIX_SM_choix_logoff"),String)
            End Get
            Set
                Me("ZENRETIX_SM_choix_logoff") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Thème Cloud (Version 6)")>  _
        Public Property ZENRETIX_SM_choix_theme() As String
            Get
                Return CType(Me("ZENRETIX_SM_choix_theme"),String)
            End Get
            Set
                Me("ZENRETIX_SM_choix_theme") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Rechercher sur Google...")>  _
        Public Property ZENRETIX_SM_SmartNavigator_Moteur_recherche() As String
            Get
                Return CType(Me("ZENRETIX_SM_SmartNavigator_Moteur_recherche"),String)
            End Get
            Set
                Me("ZENRETIX_SM_SmartNavigator_Moteur_recherche") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Aucune carte visitée")>  _
        Public Property ZENRETIX_SM_historique_carte() As String
            Get
                Return CType(Me("ZENRETIX_SM_historique_carte"),String)
            End Get
            Set
                Me("ZENRETIX_SM_historique_carte") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ZENRETIX_Update_Dernière_heure_recherche_maj() As String
            Get
                Return CType(Me("ZENRETIX_Update_Dernière_heure_recherche_maj"),String)
            End Get
            Set
                Me("ZENRETIX_Update_Dernière_heure_recherche_maj") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZENRETIX_Total_Care_Inscription() As Boolean
            Get
                Return CType(Me("ZENRETIX_Total_Care_Inscription"),Boolean)
            End Get
            Set
                Me("ZENRETIX_Total_Care_Inscription") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ZENRETIX_Total_Care_Enregistrement_mail() As String
            Get
                Return CType(Me("ZENRETIX_Total_Care_Enregistrement_mail"),String)
            End Get
            Set
                Me("ZENRETIX_Total_Care_Enregistrement_mail") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ZENRETIX_Total_Care_Enregistrement_nom() As String
            Get
                Return CType(Me("ZENRETIX_Total_Care_Enregistrement_nom"),String)
            End Get
            Set
                Me("ZENRETIX_Total_Care_Enregistrement_nom") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ZENRETIX_Total_Care_Enregistrement_prénom() As String
            Get
                Return CType(Me("ZENRETIX_Total_Care_Enregistrement_prénom"),String)
            End Get
            Set
                Me("ZENRETIX_Total_Care_Enregistrement_prénom") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ZENRETIX_Total_Care_Ecriture_intuitive() As Boolean
            Get
                Return CType(Me("ZENRETIX_Total_Care_Ecriture_intuitive"),Boolean)
            End Get
            Set
                Me("ZENRETIX_Total_Care_Ecriture_intuitive") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ZENRETIX_Total_Care_Affichage_infobulle() As Boolean
            Get
                Return CType(Me("ZENRETIX_Total_Care_Affichage_infobulle"),Boolean)
            End Get
            Set
                Me("ZENRETIX_Total_Care_Affichage_infobulle") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZENRETIX_Update_Mise_à_jour_prête_à_installer() As Boolean
            Get
                Return CType(Me("ZENRETIX_Update_Mise_à_jour_prête_à_installer"),Boolean)
            End Get
            Set
                Me("ZENRETIX_Update_Mise_à_jour_prête_à_installer") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ZENRETIX_Update_Location_mise_à_jour() As String
            Get
                Return CType(Me("ZENRETIX_Update_Location_mise_à_jour"),String)
            End Get
            Set
                Me("ZENRETIX_Update_Location_mise_à_jour") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ZENRETIX_SM_Introduction_Tour_First_Start() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_Introduction_Tour_First_Start"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_Introduction_Tour_First_Start") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZENRETIX_SM_Arrêt_incorrect() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_Arrêt_incorrect"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_Arrêt_incorrect") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZENRETIX_Update_Vérification_téléchargement_effectuée() As Boolean
            Get
                Return CType(Me("ZENRETIX_Update_Vérification_téléchargement_effectuée"),Boolean)
            End Get
            Set
                Me("ZENRETIX_Update_Vérification_téléchargement_effectuée") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ZENRETIX_Update_Minimize() As Boolean
            Get
                Return CType(Me("ZENRETIX_Update_Minimize"),Boolean)
            End Get
            Set
                Me("ZENRETIX_Update_Minimize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZENRETIX_Update_Connexion_défaillante() As Boolean
            Get
                Return CType(Me("ZENRETIX_Update_Connexion_défaillante"),Boolean)
            End Get
            Set
                Me("ZENRETIX_Update_Connexion_défaillante") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZENRETIX_Update_Recherche_effectuée() As Boolean
            Get
                Return CType(Me("ZENRETIX_Update_Recherche_effectuée"),Boolean)
            End Get
            Set
                Me("ZENRETIX_Update_Recherche_effectuée") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZENRETIX_SM_Redémarrage_sans_confirmation_de_sortie() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_Redémarrage_sans_confirmation_de_sortie"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_Redémarrage_sans_confirmation_de_sortie") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZENRETIX_Update_Dossier_création_fichier_spécifié() As Boolean
            Get
                Return CType(Me("ZENRETIX_Update_Dossier_création_fichier_spécifié"),Boolean)
            End Get
            Set
                Me("ZENRETIX_Update_Dossier_création_fichier_spécifié") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZENRETIX_Update_Création_fichier_de_mise_à_jour() As Boolean
            Get
                Return CType(Me("ZENRETIX_Update_Création_fichier_de_mise_à_jour"),Boolean)
            End Get
            Set
                Me("ZENRETIX_Update_Création_fichier_de_mise_à_jour") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ZENRETIX_Update_Emplacement_fichier_non_choisi() As Boolean
            Get
                Return CType(Me("ZENRETIX_Update_Emplacement_fichier_non_choisi"),Boolean)
            End Get
            Set
                Me("ZENRETIX_Update_Emplacement_fichier_non_choisi") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZENRETIX_Update_Mise_à_jour_en_cours() As Boolean
            Get
                Return CType(Me("ZENRETIX_Update_Mise_à_jour_en_cours"),Boolean)
            End Get
            Set
                Me("ZENRETIX_Update_Mise_à_jour_en_cours") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("6")>  _
        Public Property ZENRETIX_Update_Autorisation_Update() As String
            Get
                Return CType(Me("ZENRETIX_Update_Autorisation_Update"),String)
            End Get
            Set
                Me("ZENRETIX_Update_Autorisation_Update") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ZENRETIX_SM_Réactualisation_des_données_infobulles_explication() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_Réactualisation_des_données_infobulles_explication"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_Réactualisation_des_données_infobulles_explication") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZENRETIX_SmartNavigator_Application_thèmes() As Boolean
            Get
                Return CType(Me("ZENRETIX_SmartNavigator_Application_thèmes"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SmartNavigator_Application_thèmes") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZENRETIX_SM_Changement_thème_visuel_enregistré() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_Changement_thème_visuel_enregistré"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_Changement_thème_visuel_enregistré") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ZENRETIX_SM_Gestion_arrêts_non_planifiés() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_Gestion_arrêts_non_planifiés"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_Gestion_arrêts_non_planifiés") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ZENRETIX_SmartBoost_Activation() As Boolean
            Get
                Return CType(Me("ZENRETIX_SmartBoost_Activation"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SmartBoost_Activation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZENRETIX_SM_Afficher_date() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_Afficher_date"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_Afficher_date") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ZENRETIX_SM_Afficher_heure() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_Afficher_heure"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_Afficher_heure") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ZENRETIX_SM_Date_dernier_arrêt_incorrect() As String
            Get
                Return CType(Me("ZENRETIX_SM_Date_dernier_arrêt_incorrect"),String)
            End Get
            Set
                Me("ZENRETIX_SM_Date_dernier_arrêt_incorrect") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ZENRETIX_SM_Heure_dernier_arrêt_incorrect() As String
            Get
                Return CType(Me("ZENRETIX_SM_Heure_dernier_arrêt_incorrect"),String)
            End Get
            Set
                Me("ZENRETIX_SM_Heure_dernier_arrêt_incorrect") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Aucune donnée")>  _
        Public Property ZENRETIX_SM_Heure_dernier_arrêt() As String
            Get
                Return CType(Me("ZENRETIX_SM_Heure_dernier_arrêt"),String)
            End Get
            Set
                Me("ZENRETIX_SM_Heure_dernier_arrêt") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Aucune donnée")>  _
        Public Property ZENRETIX_SM_Date_dernier_arrêt() As String
            Get
                Return CType(Me("ZENRETIX_SM_Date_dernier_arrêt"),String)
            End Get
            Set
                Me("ZENRETIX_SM_Date_dernier_arrêt") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZENRETIX_SM_Affichage_rapport_dernier_arrêt_incorrect() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_Affichage_rapport_dernier_arrêt_incorrect"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_Affichage_rapport_dernier_arrêt_incorrect") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Aucune date et heure disponible")>  _
        Public Property ZENRETIX_SM_Sauvegarde_date_dernier_arrêt_incorrect() As String
            Get
                Return CType(Me("ZENRETIX_SM_Sauvegarde_date_dernier_arrêt_incorrect"),String)
            End Get
            Set
                Me("ZENRETIX_SM_Sauvegarde_date_dernier_arrêt_incorrect") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("ce jour")>  _
        Public Property ZENRETIX_SM_Sauvegarde_heure_dernier_arrêt_incorrect() As String
            Get
                Return CType(Me("ZENRETIX_SM_Sauvegarde_heure_dernier_arrêt_incorrect"),String)
            End Get
            Set
                Me("ZENRETIX_SM_Sauvegarde_heure_dernier_arrêt_incorrect") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZENRETIX_SM_Connexion_internet_défaillante() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_Connexion_internet_défaillante"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_Connexion_internet_défaillante") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ZENRETIX_SM_Affichage_nouveauté() As String
            Get
                Return CType(Me("ZENRETIX_SM_Affichage_nouveauté"),String)
            End Get
            Set
                Me("ZENRETIX_SM_Affichage_nouveauté") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("9")>  _
        Public Property ZENRETIX_SM_Nombre_affichage_nouveauté() As String
            Get
                Return CType(Me("ZENRETIX_SM_Nombre_affichage_nouveauté"),String)
            End Get
            Set
                Me("ZENRETIX_SM_Nombre_affichage_nouveauté") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ZENRETIX_SM_Vérification_licence_produit() As String
            Get
                Return CType(Me("ZENRETIX_SM_Vérification_licence_produit"),String)
            End Get
            Set
                Me("ZENRETIX_SM_Vérification_licence_produit") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ZENRETIX_Total_Care_Ouverture_depuis() As String
            Get
                Return CType(Me("ZENRETIX_Total_Care_Ouverture_depuis"),String)
            End Get
            Set
                Me("ZENRETIX_Total_Care_Ouverture_depuis") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ZENRETIX_SM_pb_resolution() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_pb_resolution"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_pb_resolution") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ZENRETIX_Maps_position_itineraire() As String
            Get
                Return CType(Me("ZENRETIX_Maps_position_itineraire"),String)
            End Get
            Set
                Me("ZENRETIX_Maps_position_itineraire") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ZENRETIX_SM_Autorisation_sirène_alerte() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_Autorisation_sirène_alerte"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_Autorisation_sirène_alerte") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ZENRETIX_SM_Autorisation_animation_alerte() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_Autorisation_animation_alerte"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_Autorisation_animation_alerte") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ZENRETIX_Maps_liste_régions_alerte() As String
            Get
                Return CType(Me("ZENRETIX_Maps_liste_régions_alerte"),String)
            End Get
            Set
                Me("ZENRETIX_Maps_liste_régions_alerte") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://meteo.msn.com/local.aspx?wealocations=wc:FRXX0016")>  _
        Public Property ZENRETIX_SM_Lien_Ville() As String
            Get
                Return CType(Me("ZENRETIX_SM_Lien_Ville"),String)
            End Get
            Set
                Me("ZENRETIX_SM_Lien_Ville") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Bordeaux")>  _
        Public Property ZENRETIX_SM_Nom_Ville() As String
            Get
                Return CType(Me("ZENRETIX_SM_Nom_Ville"),String)
            End Get
            Set
                Me("ZENRETIX_SM_Nom_Ville") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ZENRETIX_SM_1er_demarrage() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_1er_demarrage"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_1er_demarrage") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ZENRETIX_Update_1ere_Notification_MAJ() As String
            Get
                Return CType(Me("ZENRETIX_Update_1ere_Notification_MAJ"),String)
            End Get
            Set
                Me("ZENRETIX_Update_1ere_Notification_MAJ") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ZENRETIX_Update_1ere_Notification_contenu() As String
            Get
                Return CType(Me("ZENRETIX_Update_1ere_Notification_contenu"),String)
            End Get
            Set
                Me("ZENRETIX_Update_1ere_Notification_contenu") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZENRETIX_SM_Finalisation_MAJ() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_Finalisation_MAJ"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_Finalisation_MAJ") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZENRETIX_SM_Clé_activation() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_Clé_activation"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_Clé_activation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZENRETIX_SM_Assistant_Inscription_TotalCare_Executee() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_Assistant_Inscription_TotalCare_Executee"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_Assistant_Inscription_TotalCare_Executee") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZENRETIX_SM_Assistant_Inscription_TotalCare_Modification() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_Assistant_Inscription_TotalCare_Modification"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_Assistant_Inscription_TotalCare_Modification") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZENRETIX_SM_Assistant_Inscription_Erreur() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_Assistant_Inscription_Erreur"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_Assistant_Inscription_Erreur") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZENRETIX_SM_Assistant_Inscription_Avertissement() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_Assistant_Inscription_Avertissement"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_Assistant_Inscription_Avertissement") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ZENRETIX_SM_Licence_utilisation() As String
            Get
                Return CType(Me("ZENRETIX_SM_Licence_utilisation"),String)
            End Get
            Set
                Me("ZENRETIX_SM_Licence_utilisation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ZENRETIX_SM_Licence_Q1() As String
            Get
                Return CType(Me("ZENRETIX_SM_Licence_Q1"),String)
            End Get
            Set
                Me("ZENRETIX_SM_Licence_Q1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ZENRETIX_SM_Licence_Q2() As String
            Get
                Return CType(Me("ZENRETIX_SM_Licence_Q2"),String)
            End Get
            Set
                Me("ZENRETIX_SM_Licence_Q2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ZENRETIX_SM_Licence_Q3() As String
            Get
                Return CType(Me("ZENRETIX_SM_Licence_Q3"),String)
            End Get
            Set
                Me("ZENRETIX_SM_Licence_Q3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ZENRETIX_SM_Licence_Q4() As String
            Get
                Return CType(Me("ZENRETIX_SM_Licence_Q4"),String)
            End Get
            Set
                Me("ZENRETIX_SM_Licence_Q4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ZENRETIX_SM_Licence_Q5() As String
            Get
                Return CType(Me("ZENRETIX_SM_Licence_Q5"),String)
            End Get
            Set
                Me("ZENRETIX_SM_Licence_Q5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ZENRETIX_SM_Assistant_play_music() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_Assistant_play_music"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_Assistant_play_music") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZENRETIX_SM_Clé_activation_modifiee_noactiv() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_Clé_activation_modifiee_noactiv"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_Clé_activation_modifiee_noactiv") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZENRETIX_SM_Activation_obligatoire() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_Activation_obligatoire"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_Activation_obligatoire") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZENRETIX_SM_Activation_obligatoire_control() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_Activation_obligatoire_control"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_Activation_obligatoire_control") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZENRETIX_FR_FilesExists() As Boolean
            Get
                Return CType(Me("ZENRETIX_FR_FilesExists"),Boolean)
            End Get
            Set
                Me("ZENRETIX_FR_FilesExists") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZENRETIX_SM_UpdateObligatoire() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_UpdateObligatoire"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_UpdateObligatoire") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZENRETIX_SM_Clé_produit_fausse() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_Clé_produit_fausse"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_Clé_produit_fausse") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZENRETIX_SM_Comparaison_cartes() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_Comparaison_cartes"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_Comparaison_cartes") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Choisir une carte...")>  _
        Public Property ZENRETIX_SM_Comparaison_choix_cartes1() As String
            Get
                Return CType(Me("ZENRETIX_SM_Comparaison_choix_cartes1"),String)
            End Get
            Set
                Me("ZENRETIX_SM_Comparaison_choix_cartes1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Choisir une carte...")>  _
        Public Property ZENRETIX_SM_Comparaison_choix_cartes2() As String
            Get
                Return CType(Me("ZENRETIX_SM_Comparaison_choix_cartes2"),String)
            End Get
            Set
                Me("ZENRETIX_SM_Comparaison_choix_cartes2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZENRETIX_SM_Comparaison_choix_carte1_fait() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_Comparaison_choix_carte1_fait"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_Comparaison_choix_carte1_fait") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZENRETIX_SM_Comparaison_choix_carte2_fait() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_Comparaison_choix_carte2_fait"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_Comparaison_choix_carte2_fait") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZENRETIX_SM_Autorisation_actualisation_météo_ville() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_Autorisation_actualisation_météo_ville"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_Autorisation_actualisation_météo_ville") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZENRETIX_SM_Commentaire_effectué() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_Commentaire_effectué"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_Commentaire_effectué") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZENRETIX_SM_Netbook_mode() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_Netbook_mode"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_Netbook_mode") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZENRETIX_IPConnector_Obtenue() As Boolean
            Get
                Return CType(Me("ZENRETIX_IPConnector_Obtenue"),Boolean)
            End Get
            Set
                Me("ZENRETIX_IPConnector_Obtenue") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ZENRETIX_IPConnector_IP_compléte() As String
            Get
                Return CType(Me("ZENRETIX_IPConnector_IP_compléte"),String)
            End Get
            Set
                Me("ZENRETIX_IPConnector_IP_compléte") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZENRETIX_SM_UploadFiles() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_UploadFiles"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_UploadFiles") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ZENRETIX_SM_Lien_UploadFiles() As String
            Get
                Return CType(Me("ZENRETIX_SM_Lien_UploadFiles"),String)
            End Get
            Set
                Me("ZENRETIX_SM_Lien_UploadFiles") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZENRETIX_SM_UploadFiles_effectué() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_UploadFiles_effectué"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_UploadFiles_effectué") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZENRETIX_SM_UploadFiles_effectué_message() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_UploadFiles_effectué_message"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_UploadFiles_effectué_message") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ZENRETIX_RR_Sauvegarde_automatique() As Boolean
            Get
                Return CType(Me("ZENRETIX_RR_Sauvegarde_automatique"),Boolean)
            End Get
            Set
                Me("ZENRETIX_RR_Sauvegarde_automatique") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("900000")>  _
        Public Property ZENRETIX_RR_Delai_sauvegarde_auto() As Integer
            Get
                Return CType(Me("ZENRETIX_RR_Delai_sauvegarde_auto"),Integer)
            End Get
            Set
                Me("ZENRETIX_RR_Delai_sauvegarde_auto") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZENRETIX_RR_lancement_bd_ouvrir() As Boolean
            Get
                Return CType(Me("ZENRETIX_RR_lancement_bd_ouvrir"),Boolean)
            End Get
            Set
                Me("ZENRETIX_RR_lancement_bd_ouvrir") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZENRETIX_SM_Application_Correctif() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_Application_Correctif"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_Application_Correctif") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ZENRETIX_SM_Nom_Lien_Synchronisation() As String
            Get
                Return CType(Me("ZENRETIX_SM_Nom_Lien_Synchronisation"),String)
            End Get
            Set
                Me("ZENRETIX_SM_Nom_Lien_Synchronisation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZENRETIX_SM_Precedente_MAJ() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_Precedente_MAJ"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_Precedente_MAJ") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ZENRETIX_Maps_Avertissement_1er_demarrage() As Boolean
            Get
                Return CType(Me("ZENRETIX_Maps_Avertissement_1er_demarrage"),Boolean)
            End Get
            Set
                Me("ZENRETIX_Maps_Avertissement_1er_demarrage") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://automation.whatismyip.com/n09230945.asp")>  _
        Public Property ZENRETIX_SM_Lien_site_obtention_IP() As String
            Get
                Return CType(Me("ZENRETIX_SM_Lien_site_obtention_IP"),String)
            End Get
            Set
                Me("ZENRETIX_SM_Lien_site_obtention_IP") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ZENRETIX_API_Vers_ZENRETIX_Update() As String
            Get
                Return CType(Me("ZENRETIX_API_Vers_ZENRETIX_Update"),String)
            End Get
            Set
                Me("ZENRETIX_API_Vers_ZENRETIX_Update") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ZENRETIX_API_Vers_ZENRETIX_MultiThreading() As String
            Get
                Return CType(Me("ZENRETIX_API_Vers_ZENRETIX_MultiThreading"),String)
            End Get
            Set
                Me("ZENRETIX_API_Vers_ZENRETIX_MultiThreading") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ZENRETIX_API_Vers_ZENRETIX_StartBoost() As String
            Get
                Return CType(Me("ZENRETIX_API_Vers_ZENRETIX_StartBoost"),String)
            End Get
            Set
                Me("ZENRETIX_API_Vers_ZENRETIX_StartBoost") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ZENRETIX_API_Vers_ZENRETIX_SmartNavigator() As String
            Get
                Return CType(Me("ZENRETIX_API_Vers_ZENRETIX_SmartNavigator"),String)
            End Get
            Set
                Me("ZENRETIX_API_Vers_ZENRETIX_SmartNavigator") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ZENRETIX_API_Vers_ZENRETIX_Maps() As String
            Get
                Return CType(Me("ZENRETIX_API_Vers_ZENRETIX_Maps"),String)
            End Get
            Set
                Me("ZENRETIX_API_Vers_ZENRETIX_Maps") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ZENRETIX_API_Vers_ZENRETIX_StormCalc() As String
            Get
                Return CType(Me("ZENRETIX_API_Vers_ZENRETIX_StormCalc"),String)
            End Get
            Set
                Me("ZENRETIX_API_Vers_ZENRETIX_StormCalc") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ZENRETIX_API_Vers_ZENRETIX_ReportReader() As String
            Get
                Return CType(Me("ZENRETIX_API_Vers_ZENRETIX_ReportReader"),String)
            End Get
            Set
                Me("ZENRETIX_API_Vers_ZENRETIX_ReportReader") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://weather.service.msn.com/data.aspx?&weadegreetype=C&culture=fr-fr&wealocations=wc:FRXX001"& _ 
            "6")>  _
        Public Property ZENRETIX_SM_Lien_Ville_Xml() As String
            Get
                Return CType(Me("ZENRETIX_SM_Lien_Ville_Xml"),String)
            End Get
            Set
                Me("ZENRETIX_SM_Lien_Ville_Xml") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ZENRETIX_SM_Ville_meteo_verif() As String
            Get
                Return CType(Me("ZENRETIX_SM_Ville_meteo_verif"),String)
            End Get
            Set
                Me("ZENRETIX_SM_Ville_meteo_verif") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ZENRETIX_Total_Care_Version_windows() As String
            Get
                Return CType(Me("ZENRETIX_Total_Care_Version_windows"),String)
            End Get
            Set
                Me("ZENRETIX_Total_Care_Version_windows") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ZENRETIX_Total_Care_Autorisation_e_mailling() As String
            Get
                Return CType(Me("ZENRETIX_Total_Care_Autorisation_e_mailling"),String)
            End Get
            Set
                Me("ZENRETIX_Total_Care_Autorisation_e_mailling") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ZENRETIX_Total_Care_Optique_utilisation() As String
            Get
                Return CType(Me("ZENRETIX_Total_Care_Optique_utilisation"),String)
            End Get
            Set
                Me("ZENRETIX_Total_Care_Optique_utilisation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ZENRETIX_Total_Care_Connu_de() As String
            Get
                Return CType(Me("ZENRETIX_Total_Care_Connu_de"),String)
            End Get
            Set
                Me("ZENRETIX_Total_Care_Connu_de") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ZENRETIX_Total_Care_Connu_de_précisément() As String
            Get
                Return CType(Me("ZENRETIX_Total_Care_Connu_de_précisément"),String)
            End Get
            Set
                Me("ZENRETIX_Total_Care_Connu_de_précisément") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ZENRETIX_RR_Nombre_de_modification() As String
            Get
                Return CType(Me("ZENRETIX_RR_Nombre_de_modification"),String)
            End Get
            Set
                Me("ZENRETIX_RR_Nombre_de_modification") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ZENRETIX_API_Vers_ZENRETIX_ReportReader_Titre() As String
            Get
                Return CType(Me("ZENRETIX_API_Vers_ZENRETIX_ReportReader_Titre"),String)
            End Get
            Set
                Me("ZENRETIX_API_Vers_ZENRETIX_ReportReader_Titre") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ZENRETIX_SM_Autorisation_son_météo_ville() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_Autorisation_son_météo_ville"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_Autorisation_son_météo_ville") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ZENRETIX_SM_Icônes_météo_3D() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_Icônes_météo_3D"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_Icônes_météo_3D") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://meteo.msn.com/local.aspx?wealocations=wc:")>  _
        Public Property ZENRETIX_SM_Lien_module_météo_HTML() As String
            Get
                Return CType(Me("ZENRETIX_SM_Lien_module_météo_HTML"),String)
            End Get
            Set
                Me("ZENRETIX_SM_Lien_module_météo_HTML") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://weather.service.msn.com/data.aspx?&weadegreetype=C&culture=fr-fr&wealocations=wc:")>  _
        Public Property ZENRETIX_SM_Lien_module_météo_XML() As String
            Get
                Return CType(Me("ZENRETIX_SM_Lien_module_météo_XML"),String)
            End Get
            Set
                Me("ZENRETIX_SM_Lien_module_météo_XML") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("FRXX0016")>  _
        Public Property ZENRETIX_SM_Ville_ID() As String
            Get
                Return CType(Me("ZENRETIX_SM_Ville_ID"),String)
            End Get
            Set
                Me("ZENRETIX_SM_Ville_ID") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZENRETIX_SM_Upload_Videos() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_Upload_Videos"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_Upload_Videos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZENRETIX_SM_Correctif_en_installation() As Boolean
            Get
                Return CType(Me("ZENRETIX_SM_Correctif_en_installation"),Boolean)
            End Get
            Set
                Me("ZENRETIX_SM_Correctif_en_installation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Non")>  _
        Public Property ZENRETIX_SM_Présence_fichier_settings() As String
            Get
                Return CType(Me("ZENRETIX_SM_Présence_fichier_settings"),String)
            End Get
            Set
                Me("ZENRETIX_SM_Présence_fichier_settings") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Non")>  _
        Public Property ZENRETIX_SM_Clé_entreprise() As String
            Get
                Return CType(Me("ZENRETIX_SM_Clé_entreprise"),String)
            End Get
            Set
                Me("ZENRETIX_SM_Clé_entreprise") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Déjà effectuée")>  _
        Public Property ZENRETIX_SM_Activation_effectuée_installation() As String
            Get
                Return CType(Me("ZENRETIX_SM_Activation_effectuée_installation"),String)
            End Get
            Set
                Me("ZENRETIX_SM_Activation_effectuée_installation") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.RalviLio.My.MySettings
            Get
                Return Global.RalviLio.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
