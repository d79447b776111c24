Option Strict On
Option Explicit On 

Namespace My
    
    Partial Friend Class MyApplication
        
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = true
            Me.EnableVisualStyles = true
            ' Lets the Shutdown handler in MySettings save settings when the application exits.
            Me.SaveMySettingsOnExit = true
            ' Closing the main form ends the application; closing dialogs like Talrovik_About does
            ' not.
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub
        
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ZalleNia.ZalleNia
        End Sub
    End Class
End Namespace
