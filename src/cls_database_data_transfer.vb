Public Class cls_database_data_transfer

    Public Function export_data(ByVal server_name As String, _
                                ByVal select_statement As String, _
                                ByVal export_file_location As String) As Integer

        Dim app_path As String = My.Application.Info.DirectoryPath
        ' Expects bcp in a binn folder beside the executable; -T signs in with the current Windows
        ' account.
        Dim cmdstr As String = """" & app_path & "\binn\bcp"" """ _
             & select_statement & """ queryout """ & export_file_location _
             & """ -S " & server_name & " -T -N -E"

        ' Waits with no timeout until bcp exits; Shell then returns zero, not the exit code of
        ' bcp.
        Return Shell(cmdstr, vbHide, True, -1)

    End Function

    Public Function import_data(ByVal server_name As String, _
                                ByVal select_statement As String, _
                                ByVal export_file_location As String) As String

        Dim app_path As String = My.Application.Info.DirectoryPath
        Dim cmdstr As String = """" & app_path & "\binn\bcp"" """ _
             & select_statement & """ in """ & export_file_location _
             & """ -S """ & server_name & """ -T -n -E"

        Return CStr(Shell(cmdstr, vbHide, True, -1))

    End Function

End Class
