Namespace My

    Partial Friend Class MyApplication

        ''' <summary>The database is opened before the first window uses it.</summary>
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            Call LoadSettings()
            Call OpenDatabase()
        End Sub
    End Class

End Namespace
