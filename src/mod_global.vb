' Provides shared helpers: the global error logger, Windows identity lookups, a network adapter
' address, and the SQL connection string kept in user settings. get_server_name and
' get_database_name pull the server and the database out of the current override with one regex.
' set_database_string_based_on_users_site picks a connection string from the user's directory site
' and saves it as that override. is_connection_string_able_to_connect_to_db tests a connection
' string by opening it.
Imports System.Text.RegularExpressions
Module mod_global

    ''' <summary>
    ''' One logger instance is created with the module and shared by every caller.
    ''' </summary>
    Public Property error_logger As cls_drametro_error_logger = New cls_drametro_error_logger("\\fileserver1.example\data\data\Error Logs\dorsavel.txt")

    Public Const CONST_form_closing_message As String = "Do you want to save any changes?"
    Public Const event_viewer_source_name As String = "DrameTro Virtual Stripchart"
    Public Const drametro_domain_name As String = "ZALTADOR"

    Public Function get_domain()
        Dim windows_identity As String = Security.Principal.WindowsIdentity.GetCurrent().Name
        Dim domain As String = windows_identity.Split("\")(0)
        Return domain
    End Function

    ''' <summary>
    ''' Returns the part after the backslash. An account name with no backslash throws
    ''' IndexOutOfRangeException here.
    ''' </summary>
    Public Function get_user_name()
        Dim windows_identity As String = Security.Principal.WindowsIdentity.GetCurrent().Name
        Dim domain As String = windows_identity.Split("\")(1)
        Return domain
    End Function

    Public Function get_mac_address_of_computer() As String
        Dim nics() As System.Net.NetworkInformation.NetworkInterface = System.Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()
        Dim adapter As System.Net.NetworkInformation.NetworkInterface
        ' Returns the physical address of the first adapter in enumeration order whose status is
        ' Up, as hex digits without separators. Returns "" when no adapter is up.
        For Each adapter In nics
            If adapter.OperationalStatus = Net.NetworkInformation.OperationalStatus.Up Then
                Return adapter.GetPhysicalAddress().ToString()
            End If
        Next
        Return ""
    End Function

    ''' <summary>
    ''' The server is everything between the first "=" and ";Initial Catalog=", and the database is
    ''' the word characters that follow, which must end in ";". For example, "Data
    ''' Source=srv;Initial Catalog=db;Integrated Security=True" gives "srv" as group 1 and "db" as
    ''' group 2.
    ''' </summary>
    Private ConnectionString_Regex As New System.Text.RegularExpressions.Regex("=(?<sqlServerName>.+);Initial Catalog=(?<databaseName>\w+);", RegexOptions.IgnoreCase)
    Private Const CONNECTION_STRING_PATTERN As String = "=(?<sqlServerName>.+);Initial Catalog=(?<databaseName>\w+);"

    Private Function ParseConnectionString(ByVal inputString As String) As GroupCollection
        Dim m As Match = ConnectionString_Regex.Match(inputString)
        Return m.Groups
    End Function

    Public Function get_server_name() As String
        Dim sqlServerName As String
        Try
            Dim groups As GroupCollection = ParseConnectionString(My.Settings.vscConnectionString_UserOverride)
            sqlServerName = groups.Item(1).Value
        Catch ex As Exception
            'The connection string is most likely invalid
            sqlServerName = ""
        End Try
        Return sqlServerName
    End Function

    Public Function get_database_name() As String
        Dim databaseName As String
        Try
            Dim groups As GroupCollection = ParseConnectionString(My.Settings.vscConnectionString_UserOverride)
            databaseName = groups.Item(2).Value
        Catch ex As Exception
            databaseName = ""
        End Try
        Return databaseName
    End Function

    Public Function get_user_database_string_set_setting_value() As String
        Return My.Settings.vscDatabaseStringSet
    End Function

    Public Function get_user_site() As String
        Dim strUsr As String = CreateObject("ADSystemInfo").UserName
        ' Takes the text between the first and second ",OU=" of the distinguished name, e.g.
        ' "CN=name,OU=UK,OU=Staff,DC=corp" gives "UK". A name with no ",OU=" throws.
        Dim siteou As String = Split(strUsr, ",OU=")(1)
        Return siteou
    End Function

    Public Sub set_database_string_based_on_users_site()
        Try

            Dim connstr As String = ""
            Dim siteou As String = get_user_site()

            Select Case siteou
                Case "Westlake"
                    connstr = "Data Source=sql-hq.example;Initial Catalog=VirtualStripChart;Integrated Security=True"
                Case "UK"
                    connstr = "Data Source=sql-uk.example;Initial Catalog=VirtualStripChart;Integrated Security=True"
                Case "Florida"
                    connstr = "Data Source=sql-fl.example;Initial Catalog=VirtualStripChart;Integrated Security=True"
                Case "Germany"
                    connstr = "Data Source=sql-de.example;Initial Catalog=VirtualStripChart;Integrated Security=True"
                Case "Arizona"
                    connstr = "Data Source=sql-hq.example;Initial Catalog=VirtualStripChart;Integrated Security=True"
                Case Else
                    ' A site not listed above gets this string.
                    connstr = "Data Source=sql-hq.example;Initial Catalog=dev_VirtualStripChart;Integrated Security=True"
            End Select

            My.Settings.SetUserOverride("vscConnectionString", connstr)
            My.Settings.Save()


        Catch ex As Exception
            ' On any failure, including an exception from get_user_site, the error is shown and
            ' logged, and no new setting is saved.
            MsgBox(ex.Message)
            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)
        End Try
    End Sub

    Public Sub set_user_database_string_set_setting_value(ByVal is_database_string_set As String)
        My.Settings.vscDatabaseStringSet = is_database_string_set
    End Sub

    ''' <summary>
    ''' Check if the connection string is valid, if we are able to open the database with such connection string.
    ''' </summary>
    Public Function is_connection_string_able_to_connect_to_db(ByVal connstr As String)
        Dim connectionstring As Boolean = False
        'check if the connection string is able to open a connection to the database
        'set timeout to 1 second

        Dim sqlstringbuilder As New System.Data.SqlClient.SqlConnectionStringBuilder(connstr)
        ' The one-second timeout makes an unreachable server fail fast. Any exception from Open,
        ' including a failed login, returns False. A malformed string throws from the builder
        ' before the Try and reaches the caller.
        sqlstringbuilder.ConnectTimeout = 1 'limit to one second timeout
        Dim sqlConn As New Data.SqlClient.SqlConnection(sqlstringbuilder.ConnectionString)
        Try
            sqlConn.Open()
            sqlConn.Close()
            connectionstring = True
        Catch ex As Exception
        End Try
        Return connectionstring
    End Function
End Module
