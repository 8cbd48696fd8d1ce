Option Strict On
Option Explicit On

Namespace My

    'REMARQUE : ce fichier est généré automatiquement ; ne le modifiez pas directement. Pour
    'apporter des modifications, ouvrez le Concepteur de projets (Propriétés du projet, onglet Application).
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterAllFormsClose
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.RalviLio.Form2
        End Sub
    End Class
End Namespace
