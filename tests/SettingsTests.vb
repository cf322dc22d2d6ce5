''' <summary>
''' The connection-string settings and the names mod_global reads from them.
''' </summary>
Public Class SettingsTests

    Private Const other_database As String = "Data Source=127.0.0.1,1433;Initial Catalog=OtherCatalog;User ID=dorsavel;Password=dorsavel"

    <Fact>
    Public Sub A_saved_override_is_what_a_fresh_settings_instance_reads()
        Dim saved As String = My.Settings.vscConnectionString_UserOverride
        Try
            My.Settings.SetUserOverride("vscConnectionString", other_database)
            My.Settings.Save()

            Dim fresh As New My.MySettings()
            Assert.Equal(other_database, fresh.vscConnectionString_UserOverride)
            Assert.Equal(other_database, fresh("vscConnectionString"))
            Assert.Equal(other_database, My.Settings("vscConnectionString"))
        Finally
            My.Settings.SetUserOverride("vscConnectionString", saved)
            My.Settings.Save()
        End Try
    End Sub

    <Fact>
    Public Sub Server_and_database_names_come_from_the_override_and_a_malformed_one_gives_none()
        Dim saved As String = My.Settings.vscConnectionString_UserOverride
        Try
            My.Settings.vscConnectionString_UserOverride = other_database
            Assert.Equal("127.0.0.1,1433", get_server_name())
            Assert.Equal("OtherCatalog", get_database_name())

            ' No ";" after the catalog name: the pattern does not match.
            My.Settings.vscConnectionString_UserOverride = "Data Source=srv;Initial Catalog=db"
            Assert.Equal("", get_server_name())
            Assert.Equal("", get_database_name())
        Finally
            My.Settings.vscConnectionString_UserOverride = saved
        End Try
    End Sub
End Class
