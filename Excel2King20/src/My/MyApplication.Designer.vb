Option Strict On
Option Explicit On


Namespace My
    
    Partial Friend Class MyApplication
        
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = false
            Me.EnableVisualStyles = true
            Me.SaveMySettingsOnExit = false
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub
        
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Excel2King20.MainForm
        End Sub

        Private Sub MyApplication_UnhandledException(ByVal sender As Object, ByVal e As Global.Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            Dim details As Exception = e.Exception
            If e.Exception.InnerException IsNot Nothing Then
                details = e.Exception.InnerException
            End If
            Global.System.Windows.Forms.MessageBox.Show("Er heeft zich een onbekende fout voorgedaan. Indien dit direct bij het starten van de applicatie gebeurde is mogelijk .net Framework 4.0 niet (goed) geïnstalleerd, is het user.config bestand beschadigd of zijn niet alle vereist bestanden aanwezig (zie handleiding). Druk op CTRL+C om de mededeling te kopiëren (of maak een screenshot) en plak deze in een e-mail gericht aan support@softwarehouse.example. De onderstaande informatie hebben wij nodig om het probleem te analyseren: " & vbCrLf & vbCrLf & details.ToString(), "Probleem bij opstarten", Global.System.Windows.Forms.MessageBoxButtons.OK, Global.System.Windows.Forms.MessageBoxIcon.Hand)
        End Sub
    End Class
End Namespace
