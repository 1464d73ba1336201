Namespace My
    ''' <summary>
    ''' Runs the expiry check, programmacode and the registration dialog (Mainplukscan) before the
    ''' main window opens.
    ''' </summary>
    Partial Friend Class MyApplication

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            Mainplukscan()
        End Sub
    End Class
End Namespace
