Namespace My
    ''' <summary>
    ''' The application that starts the program: it opens the Monitor form and ends
    ''' when that form closes.
    ''' </summary>
    Partial Friend Class MyApplication
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Gavilan.Monitor
        End Sub
    End Class
End Namespace
