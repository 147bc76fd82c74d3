Option Strict On
Option Explicit On

Namespace My

    'REMARQUE : ce fichier est généré automatiquement ; ne le modifiez pas directement.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = false
            Me.EnableVisualStyles = true
            Me.SaveMySettingsOnExit = true
            'L'assistant ouvre fenetre1 puis se ferme : l'application vit tant qu'une fenêtre est ouverte.
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterAllFormsClose
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.VelleZa.Form2
        End Sub
    End Class
End Namespace
