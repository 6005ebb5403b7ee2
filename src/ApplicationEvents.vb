Namespace My
    Partial Friend Class MyApplication
        ''' <summary>
        ''' Every screen reads ConnStr, so it is set from the settings before the login form loads its users.
        ''' </summary>
        Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            ConnStr = My.Settings.eXactConnectionString
        End Sub
    End Class
End Namespace
