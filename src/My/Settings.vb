Namespace My

    'This class allows you to handle specific events on the settings class:
    ' The SettingsLoaded event is raised after the setting values are loaded.
    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Saves value as this user's override of the named application setting. The application
        ''' setting reads the override from then on, so every adapter built after it reaches the same database.
        ''' </summary>
        Public Sub SetUserOverride(ByVal name As String, ByVal value As String)
            Me(name & "_UserOverride") = value
            Me(name) = value
        End Sub

        ''' <summary>
        ''' The config file's connection string, where it holds one, is the application setting (Mono's settings
        ''' provider reads only the compiled default). A saved override replaces it; with none the override reads
        ''' the application setting.
        ''' </summary>
        Private Sub MySettings_SettingsLoaded(ByVal sender As Object, ByVal e As System.Configuration.SettingsLoadedEventArgs) Handles Me.SettingsLoaded
            Dim configured As System.Configuration.ConnectionStringSettings = System.Configuration.ConfigurationManager.ConnectionStrings("DorsaVel.My.MySettings.vscConnectionString")
            If configured IsNot Nothing Then Me("vscConnectionString") = configured.ConnectionString
            If String.IsNullOrEmpty(vscConnectionString_UserOverride) Then
                vscConnectionString_UserOverride = vscConnectionString
            Else
                Me("vscConnectionString") = vscConnectionString_UserOverride
            End If
        End Sub
    End Class
End Namespace
