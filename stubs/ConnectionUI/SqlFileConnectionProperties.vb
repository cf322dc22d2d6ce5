' Stand-in for Microsoft.Data.ConnectionUI.SqlFileConnectionProperties (Data Connection Dialog): the
' connection string being edited, held in a SqlConnectionStringBuilder. Shown in a PropertyGrid, it
' presents the builder's properties, so grid edits go into the builder.
Imports System.ComponentModel
Imports System.Data.SqlClient

Namespace Microsoft.Data.ConnectionUI

    Public Class SqlFileConnectionProperties
        Implements ICustomTypeDescriptor

        Private _connection_string_builder As New SqlConnectionStringBuilder()

        ''' <summary>
        ''' Starts like the SQL Server database file provider: the local server, a user instance and
        ''' Windows authentication.
        ''' </summary>
        Public Sub New()
            _connection_string_builder.DataSource = "."
            _connection_string_builder.UserInstance = True
            _connection_string_builder.IntegratedSecurity = True
        End Sub

        Public ReadOnly Property ConnectionStringBuilder() As SqlConnectionStringBuilder
            Get
                Return _connection_string_builder
            End Get
        End Property

        Public Sub Remove(ByVal propertyName As String)
            _connection_string_builder.Remove(propertyName)
        End Sub

#Region "ICustomTypeDescriptor: the builder's description"

        Public Function GetAttributes() As AttributeCollection Implements ICustomTypeDescriptor.GetAttributes
            Return TypeDescriptor.GetAttributes(_connection_string_builder)
        End Function

        Public Function GetClassName() As String Implements ICustomTypeDescriptor.GetClassName
            Return TypeDescriptor.GetClassName(_connection_string_builder)
        End Function

        Public Function GetComponentName() As String Implements ICustomTypeDescriptor.GetComponentName
            Return TypeDescriptor.GetComponentName(_connection_string_builder)
        End Function

        Public Function GetConverter() As TypeConverter Implements ICustomTypeDescriptor.GetConverter
            Return TypeDescriptor.GetConverter(_connection_string_builder)
        End Function

        Public Function GetDefaultEvent() As EventDescriptor Implements ICustomTypeDescriptor.GetDefaultEvent
            Return TypeDescriptor.GetDefaultEvent(_connection_string_builder)
        End Function

        Public Function GetDefaultProperty() As PropertyDescriptor Implements ICustomTypeDescriptor.GetDefaultProperty
            Return TypeDescriptor.GetDefaultProperty(_connection_string_builder)
        End Function

        Public Function GetEditor(ByVal editorBaseType As Type) As Object Implements ICustomTypeDescriptor.GetEditor
            Return TypeDescriptor.GetEditor(_connection_string_builder, editorBaseType)
        End Function

        Public Function GetEvents() As EventDescriptorCollection Implements ICustomTypeDescriptor.GetEvents
            Return TypeDescriptor.GetEvents(_connection_string_builder)
        End Function

        Public Function GetEvents(ByVal attributes() As Attribute) As EventDescriptorCollection Implements ICustomTypeDescriptor.GetEvents
            Return TypeDescriptor.GetEvents(_connection_string_builder, attributes)
        End Function

        Public Function GetProperties() As PropertyDescriptorCollection Implements ICustomTypeDescriptor.GetProperties
            Return TypeDescriptor.GetProperties(_connection_string_builder)
        End Function

        Public Function GetProperties(ByVal attributes() As Attribute) As PropertyDescriptorCollection Implements ICustomTypeDescriptor.GetProperties
            Return TypeDescriptor.GetProperties(_connection_string_builder, attributes)
        End Function

        Public Function GetPropertyOwner(ByVal pd As PropertyDescriptor) As Object Implements ICustomTypeDescriptor.GetPropertyOwner
            Return _connection_string_builder
        End Function

#End Region

    End Class

End Namespace
