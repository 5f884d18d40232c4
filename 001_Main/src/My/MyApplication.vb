' Sets how the application framework starts and stops. It uses Windows authentication, enables
' visual styles and saves My.Settings on exit. OnCreateMainForm picks MainMenu as the main form,
' and the application shuts down when that form closes.
Option Strict On
Option Explicit On

Namespace My
    
    Partial Friend Class MyApplication
        
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            ' With IsSingleInstance false, each launch runs as its own separate application with
            ' its own MainMenu window.
            Me.IsSingleInstance = false
            Me.EnableVisualStyles = true
            Me.SaveMySettingsOnExit = true
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub
        
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Main.MainMenu
        End Sub
    End Class
End Namespace
