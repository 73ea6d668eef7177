Namespace My

    ''' <summary>
    ''' Starts the program with the default instance of frmMain as its main form; the program ends
    ''' when that window closes, and My.Settings are saved then.
    ''' </summary>
    Partial Friend Class MyApplication

        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.SaveMySettingsOnExit = True
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.MuiPlay.frmMain
        End Sub

    End Class
End Namespace
