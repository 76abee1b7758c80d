' Hooks the Visual Basic application framework's Startup and Shutdown events through Handles
' clauses on this partial application class.
Namespace My

    Partial Friend Class MyApplication

        Private Sub MyApplication_Shutdown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shutdown

        End Sub

        ''' <summary>
        ''' Startup is raised before the main form is created.
        ''' </summary>
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup

        End Sub
    End Class
End Namespace
