Option Strict On
Option Explicit On


Namespace My

    'The compiler supplies Main for MyType WindowsForms; this part names the main form:
    'Form2 when the program is started with the argument Form2, else FrmXML.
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
            If Me.CommandLineArgs.Contains("Form2") Then
                Me.MainForm = Global.LendoArquivosXML.Form2
            Else
                Me.MainForm = Global.LendoArquivosXML.FrmXML
            End If
        End Sub
    End Class
End Namespace
