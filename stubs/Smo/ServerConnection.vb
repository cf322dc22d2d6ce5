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
        ''' Runs the script one GO batch at a time through the given connection, opening it if it is
        ''' closed. The first failing batch's SqlException is thrown and the batches after it are not
        ''' run. Returns the total of the rows affected.
        ''' </summary>
        Public Function ExecuteNonQuery(ByVal sqlCommand As String) As Integer
            Dim rows_affected As Integer = 0
            If _sql_connection.State = ConnectionState.Closed Then
                _sql_connection.Open()
            End If
            For Each batch As String In batch_separator.Split(sqlCommand)
                If batch.Trim().Length > 0 Then
                    Using command As New SqlCommand(batch, _sql_connection)
                        rows_affected += Math.Max(command.ExecuteNonQuery(), 0)
                    End Using
                End If
            Next
            Return rows_affected
        End Function

    End Class

End Namespace
