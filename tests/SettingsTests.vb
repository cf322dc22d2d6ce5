''' <summary>
''' The connection-string settings and the names mod_global reads from them.
''' </summary>
Public Class SettingsTests

    ''' <summary>
    ''' Used as the override in the name tests; its port 1433 shows up in the server name.
    ''' </summary>
    Private Const other_database As String = "Data Source=127.0.0.1,1433;Initial Catalog=OtherCatalog;User ID=dorsavel;Password=dorsavel"

    <Fact>
    Public Sub With_no_saved_override_the_settings_read_the_config_files_connection_string()
        ' The current override is kept so the Finally block can restore and save it.
        Dim saved As String = My.Settings.vscConnectionString_UserOverride
        Dim config_file As String = IO.Path.GetTempFileName()
        ' A copy of the running config file with only the catalog renamed, so OtherCatalog in the
        ' result proves the value came from this file.
        IO.File.WriteAllText(config_file, IO.File.ReadAllText(AppDomain.CurrentDomain.SetupInformation.ConfigurationFile).Replace("Initial Catalog=VirtualStripChart", "Initial Catalog=OtherCatalog"))
        ' An AppDomain's config file is fixed when it is created, so reading a different file
        ' needs a new domain.
        Dim other As AppDomain = AppDomain.CreateDomain("other config", Nothing, New AppDomainSetup With {.ApplicationBase = AppDomain.CurrentDomain.BaseDirectory, .ConfigurationFile = config_file})
        Try
            ' The empty saved override is what lets the settings fall back to the config file's
            ' value.
            My.Settings.SetUserOverride("vscConnectionString", "")
            My.Settings.Save()
            ' read_settings runs inside the other domain and passes its two values back through
            ' SetData.
            other.DoCallBack(AddressOf read_settings)
            Assert.Equal({"Data Source=127.0.0.1;Initial Catalog=OtherCatalog;User ID=dorsavel;Password=dorsavel", "OtherCatalog"}, other.GetData("read"))
        Finally
            AppDomain.Unload(other)
            IO.File.Delete(config_file)
            My.Settings.SetUserOverride("vscConnectionString", saved)
            My.Settings.Save()
        End Try
    End Sub

    ''' <summary>Runs in a domain of its own config file: the connection string and database name the settings give there.</summary>
    Private Shared Sub read_settings()
        AppDomain.CurrentDomain.SetData("read", {CStr(My.Settings("vscConnectionString")), get_database_name()})
    End Sub

    <Fact>
    Public Sub Server_and_database_names_come_from_the_override_and_a_malformed_one_gives_none()
        Dim saved As String = My.Settings.vscConnectionString_UserOverride
        Try
            My.Settings.vscConnectionString_UserOverride = other_database
            ' The server name includes the port part, as written after Data Source.
            Assert.Equal("127.0.0.1,1433", get_server_name())
            Assert.Equal("OtherCatalog", get_database_name())

            ' No ";" after the catalog name: the pattern does not match.
            My.Settings.vscConnectionString_UserOverride = "Data Source=srv;Initial Catalog=db"
            ' With no match, both names come back empty.
            Assert.Equal("", get_server_name())
            Assert.Equal("", get_database_name())
        Finally
            My.Settings.vscConnectionString_UserOverride = saved
        End Try
    End Sub
End Class
