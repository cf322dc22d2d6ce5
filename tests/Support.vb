Imports System.Data.SqlClient

''' <summary>
''' A database of its own for each test: a copy of a template loaded once from db/, reached through the
''' SQL Server stand-in, and set as the settings' override so the program's adapters use it.
''' </summary>
Public Module TestDatabase

    Private ReadOnly prefix As String = If(Environment.GetEnvironmentVariable("TEST_DB_PREFIX"), "dorsavel_test")
    Private template_loaded As Boolean
    Private counter As Integer

    Public Property Name As String

    Public ReadOnly Property ConnectionString As String
        Get
            Return "Data Source=127.0.0.1;Initial Catalog=" & Name & ";User ID=dorsavel;Password=dorsavel"
        End Get
    End Property

    ''' <summary>Makes a fresh database from db/ and points the program's settings at it (not saved).</summary>
    Public Sub Fresh()
        SqlConnection.ClearAllPools()
        If Not template_loaded Then
            Psql("postgres", "DROP DATABASE IF EXISTS " & prefix & "_template WITH (FORCE)")
            Psql("postgres", "CREATE DATABASE " & prefix & "_template")
            For Each file As String In IO.Directory.GetFiles(IO.Path.Combine(RepositoryFolder(), "db"), "*.sql").OrderBy(Function(f) f)
                Psql(prefix & "_template", Nothing, file)
            Next
            template_loaded = True
        End If
        If Name IsNot Nothing Then Psql("postgres", "DROP DATABASE IF EXISTS " & Name & " WITH (FORCE)")
        counter += 1
        Name = prefix & "_" & counter
        Psql("postgres", "DROP DATABASE IF EXISTS " & Name & " WITH (FORCE)")
        Psql("postgres", "CREATE DATABASE " & Name & " TEMPLATE " & prefix & "_template")
        My.Settings.SetUserOverride("vscConnectionString", ConnectionString)
    End Sub

    Public Function RepositoryFolder() As String
        Dim folder As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until IO.Directory.Exists(IO.Path.Combine(folder, "db"))
            folder = IO.Path.GetDirectoryName(folder.TrimEnd("/"c))
        Loop
        Return folder
    End Function

    Public Function Execute(ByVal sql As String) As Integer
        Using connection As New SqlConnection(ConnectionString), command As New SqlCommand(sql, connection)
            connection.Open()
            Return command.ExecuteNonQuery()
        End Using
    End Function

    Public Function Scalar(ByVal sql As String) As Object
        Using connection As New SqlConnection(ConnectionString), command As New SqlCommand(sql, connection)
            connection.Open()
            Return command.ExecuteScalar()
        End Using
    End Function

    Public Function Table(ByVal sql As String) As DataTable
        Dim result As New DataTable
        Using adapter As New SqlDataAdapter(sql, ConnectionString)
            adapter.Fill(result)
        End Using
        Return result
    End Function

    Private Sub Psql(ByVal database As String, ByVal sql As String, Optional ByVal file As String = Nothing)
        Dim info As New ProcessStartInfo("psql", "-q -v ON_ERROR_STOP=1 -h 127.0.0.1 -U dorsavel -d " & database &
                                         If(file Is Nothing, " -c """ & sql & """", " -f """ & file & """"))
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        info.RedirectStandardError = True
        info.EnvironmentVariables("PGPASSWORD") = "dorsavel"
        info.EnvironmentVariables("PGOPTIONS") = "-c client_min_messages=warning"
        Using p As Process = Process.Start(info)
            Dim errors As String = p.StandardError.ReadToEnd()
            p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            If p.ExitCode <> 0 Then Throw New InvalidOperationException("psql: " & errors)
        End Using
    End Sub
End Module

''' <summary>
''' Answers the modal message boxes and dialogs a step of the program opens, as a user would, and keeps
''' the text of each message box.
''' </summary>
Public Module Dialogs

    ''' <summary>
    ''' Runs step; each modal form it opens is given the next answer: a DialogResult closes it with that
    ''' result, an Action(Of Form) works it (and must close it). Returns the message boxes' texts.
    ''' </summary>
    Public Function Answering(ByVal step_to_run As Action, ByVal ParamArray answers() As Object) As List(Of String)
        Dim pending As New Queue(Of Object)(answers)
        Dim texts As New List(Of String)
        Dim answered As New HashSet(Of Form)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In New ArrayList(Application.OpenForms)
                    If Not f.Modal OrElse answered.Contains(f) Then Continue For
                    answered.Add(f)
                    Dim field = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                    texts.Add(If(field Is Nothing, f.Text, CStr(field.GetValue(f))))
                    Dim answer As Object = If(pending.Count > 0, pending.Dequeue(), DialogResult.Cancel)
                    If TypeOf answer Is Action(Of Form) Then
                        CType(answer, Action(Of Form))(f)
                    Else
                        f.DialogResult = CType(answer, DialogResult)
                    End If
                Next
            End Sub
        timer.Start()
        Try
            step_to_run()
            Application.DoEvents()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return texts
    End Function
End Module
