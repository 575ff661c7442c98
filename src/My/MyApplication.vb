' Configures the Visual Basic application framework so startup shows SplashScreen1, then makes
' Form1 the main form whose closing ends the program.
Namespace My


Partial Friend Class MyApplication

    <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Sub New()
        MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
        ' False lets each launch run as its own independent instance.
        Me.IsSingleInstance = False
        Me.EnableVisualStyles = True
        Me.SaveMySettingsOnExit = True
        ' Other forms left open do not keep the application running once Form1 closes.
        Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
    End Sub

    <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
    Protected Overrides Sub OnCreateMainForm()
        Me.MainForm = My.Forms.Form1
    End Sub

    <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
    Protected Overrides Sub OnCreateSplashScreen()
        Me.SplashScreen = My.Forms.SplashScreen1
    End Sub
End Class
End Namespace
