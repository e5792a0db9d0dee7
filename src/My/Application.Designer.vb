Option Strict On
Option Explicit On


Namespace My

    ''' <summary>
    ''' The Visual Basic application framework's start: it runs WSBildirim as the main window and
    ''' ends the program when that window closes.
    ''' </summary>
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
            ' Under Mono a web service call made on the window thread now and then waits for a reply
            ' posted back to that same thread's synchronization context; the program needs none.
            Global.System.Windows.Forms.WindowsFormsSynchronizationContext.AutoInstall = False
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ELVEDOR.JALTAZO.Bildirim.TestApp.WSBildirim
        End Sub
    End Class
End Namespace
