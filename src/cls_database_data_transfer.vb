''' <summary>
''' Runs the bcp utility from a binn folder under the application directory to copy query results
''' out to a file or load a file into the server, then waits with no timeout for the process to
''' exit. Export returns the exit code as an Integer, and import returns the same code as a string.
''' Both use Windows authentication (-T) and pass -E. Export writes Unicode native format (-N),
''' while import reads native format (-n).
''' </summary>
Public Class cls_database_data_transfer

    Public Function export_data(ByVal server_name As String, _
                                ByVal select_statement As String, _
                                ByVal export_file_location As String) As Integer

        Dim app_path As String = My.Application.Info.DirectoryPath
        ' Quoting keeps a query or path with spaces as one argument, e.g. server SRV1 and file
        ' C:\a b.dat give "<query>" queryout "C:\a b.dat" -S SRV1 -T -N -E.
        Dim cmdstr As String = """" _
             & select_statement & """ queryout """ & export_file_location _
             & """ -S " & server_name & " -T -N -E"

        ' Waits with no timeout until bcp exits and returns its exit code, 0 on success.
        Using bcp As Process = Process.Start(New ProcessStartInfo(app_path & "\binn\bcp", cmdstr) With {.UseShellExecute = False, .CreateNoWindow = True})
            bcp.WaitForExit()
            Return bcp.ExitCode
        End Using

    End Function

    Public Function import_data(ByVal server_name As String, _
                                ByVal select_statement As String, _
                                ByVal export_file_location As String) As String

        Dim app_path As String = My.Application.Info.DirectoryPath
        ' For the in direction, bcp treats the first quoted argument as the destination table, and
        ' the server name is quoted here as well.
        Dim cmdstr As String = """" _
             & select_statement & """ in """ & export_file_location _
             & """ -S """ & server_name & """ -T -n -E"

        Using bcp As Process = Process.Start(New ProcessStartInfo(app_path & "\binn\bcp", cmdstr) With {.UseShellExecute = False, .CreateNoWindow = True})
            bcp.WaitForExit()
            ' Success comes back as the string "0".
            Return CStr(bcp.ExitCode)
        End Using

    End Function

End Class
