' Runs the whole text of a SQL script file against the database named by the user-override
' connection string. The text goes through an SMO ServerConnection, which accepts scripts split
' into batches by GO lines. Returns the error message, or "" on success.
Imports System.IO
Imports Microsoft.SqlServer.Management.Common
Imports Microsoft.SqlServer.Management.Smo

Public Class cls_sql

    Public Overloads Function execute_sql_file(ByVal file_location As String) As String

        Dim error_message As String = ""

        Dim sql_connection As Data.SqlClient.SqlConnection = Nothing

        Dim file_info As FileInfo = Nothing
        Dim sr As StreamReader = Nothing

        Try
            file_info = New FileInfo(file_location)
            sr = file_info.OpenText()
            Dim readSql As String = sr.ReadToEnd()


            sql_connection = New Data.SqlClient.SqlConnection(My.Settings.vscConnectionString_UserOverride)

            Dim sql_server = New Server(New ServerConnection(sql_connection))

            sql_server.ConnectionContext.ExecuteNonQuery(readSql)

        Catch ex As Exception
            error_message = ex.Message
            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)
        Finally
            ' The cleanup has its own Try because sr or sql_connection is still Nothing when
            ' opening the file or building the connection fails.
            Try
                sr.Close()
                sr.Dispose()
                sql_connection.Close()
            Catch
            End Try
        End Try
        Return error_message
    End Function

End Class
