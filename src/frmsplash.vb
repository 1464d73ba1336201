''' <summary>
''' Splash form whose labels, logo and banner are all laid out in its designer part.
''' </summary>
Public NotInheritable Class frmsplash

    Private Sub SplashScreen1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub ApplicationTitle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
