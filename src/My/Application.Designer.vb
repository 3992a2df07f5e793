Namespace My
    
    Partial Friend Class MyApplication
        
        Public Event ApplyHighDpiMode(ByVal sender As Object, ByVal e As ApplyHighDpiModeEventArgs)
        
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
            Me.MainForm = Global.BB_Availability_Check.frmMain
        End Sub
    End Class
    
    Public Class ApplyHighDpiModeEventArgs
        Inherits Global.System.EventArgs
        
        Public Property HighDpiMode As Integer
    End Class
End Namespace
