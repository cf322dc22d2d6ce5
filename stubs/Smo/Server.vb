' Stand-in for Microsoft.SqlServer.Management.Smo.Server (SMO): only the constructor taking a
' ServerConnection and ConnectionContext.
Imports Microsoft.SqlServer.Management.Common

Namespace Microsoft.SqlServer.Management.Smo

    Public Class Server

        Private _connection_context As ServerConnection

        Public Sub New(ByVal server_connection As ServerConnection)
            _connection_context = server_connection
        End Sub

        Public ReadOnly Property ConnectionContext() As ServerConnection
            Get
                Return _connection_context
            End Get
        End Property

    End Class

End Namespace
