Option Strict On
Option Explicit On


Namespace My

    'Startup settings of the Windows Forms application model: Form1 is the main form, and
    'My.Settings is saved when the application shuts down.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ResistanceCalculator.Form1
        End Sub
    End Class
End Namespace
