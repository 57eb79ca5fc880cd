''' <summary>
''' Stores the command line in pCommandArgs, then closes at once.
''' </summary>
Public NotInheritable Class Splash

    Private Sub SplashDummy_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pCommandArgs = Command()
        Me.Close()
    End Sub

End Class
