' Stand-in for Microsoft.SqlServer.Management.Common.ServerConnection (SMO's ConnectionInfo assembly):
' only the constructor taking a System.Data.SqlClient connection and ExecuteNonQuery of a script
' with GO batch separators.
Imports System.Data.SqlClient
Imports System.Text.RegularExpressions

Namespace Microsoft.SqlServer.Management.Common

    Public Class ServerConnection

        Private _sql_connection As SqlConnection

        ' A line holding only GO, in any case, with optional spaces or tabs around it.
        Private Shared ReadOnly batch_separator As New Regex("^[ \t]*GO[ \t]*\r?$", RegexOptions.IgnoreCase Or RegexOptions.Multiline)

        Public Sub New(ByVal sql_connection As SqlConnection)
            _sql_connection = sql_connection
        End Sub

        ''' <summary>
        ''' Runs the script one GO batch at a time through the given connection, which it opens. The
        ''' first failing batch's SqlException is thrown and the batches after it are not run.
        ''' </summary>
        Public Sub ExecuteNonQuery(ByVal sqlCommand As String)
            _sql_connection.Open()
            For Each batch As String In batch_separator.Split(sqlCommand)
                If batch.Trim().Length > 0 Then
                    Using command As New SqlCommand(batch, _sql_connection)
                        command.ExecuteNonQuery()
                    End Using
                End If
            Next
        End Sub

    End Class

End Namespace
