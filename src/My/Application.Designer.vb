Option Strict On
Option Explicit On


Namespace My
    
    'The application's options, and the form that it starts on: GameRace, or Game_image when the
    'command line holds Game_image.
    Partial Friend Class MyApplication
        
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = false
            Me.EnableVisualStyles = true
            Me.SaveMySettingsOnExit = true
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub
        
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Protected Overrides Sub OnCreateMainForm()
            If Me.CommandLineArgs.Contains("Game_image") Then
                Me.MainForm = Global.DwarfFortressInst.Game_image
            Else
                Me.MainForm = Global.DwarfFortressInst.GameRace
            End If
        End Sub
    End Class
End Namespace
