Namespace My

    'The start: frmLogin is the startup form, and the program ends when it closes.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
            ' An error that a screen meets is shown and the program goes on, as with the framework's
            ' own error dialog; Mono would otherwise end the program where it deems the session
            ' not interactive.
            AddHandler Global.System.Windows.Forms.Application.ThreadException, Sub(sender, e) Global.System.Windows.Forms.MessageBox.Show(e.Exception.Message, Global.System.Windows.Forms.Application.ProductName)
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            ' Every screen opens AppData.DataAccess.ConnectionString, so it takes the program's
            ' connection setting before the first form is made.
            AppData.DataAccess.ConnectionString = My.Settings.SMSConnectionString
            Me.MainForm = Global.SMS.frmLogin
        End Sub
    End Class

End Namespace
