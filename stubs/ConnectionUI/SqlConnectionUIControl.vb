' Stand-in for Microsoft.Data.ConnectionUI.SqlConnectionUIControl (Data Connection Dialog): the fields
' for a SQL Server connection string (server, authentication, user name, password, database), each
' edit written straight into the SqlFileConnectionProperties it was initialized with.
Namespace Microsoft.Data.ConnectionUI

    Public Class SqlConnectionUIControl

        Private _connection_properties As SqlFileConnectionProperties
        ' Set while LoadProperties fills the fields, so the fill writes nothing back.
        Private _loading As Boolean = False

        ''' <summary>
        ''' Scales MinimumSize with the control, as the dialog sizes itself by it. Mono's ScaleControl
        ''' leaves MinimumSize as designed while the fields grow with the font.
        ''' </summary>
        Protected Overrides Sub ScaleControl(ByVal factor As SizeF, ByVal specified As BoundsSpecified)
            Dim minimum_size As Size = MinimumSize
            MyBase.ScaleControl(factor, specified)
            If MinimumSize = minimum_size Then
                MinimumSize = New Size(CInt(minimum_size.Width * factor.Width), CInt(minimum_size.Height * factor.Height))
            End If
        End Sub

        Public Sub Initialize(ByVal connectionProperties As SqlFileConnectionProperties)
            _connection_properties = connectionProperties
        End Sub

        ''' <summary>
        ''' Shows the properties' current values; edits after this go into the properties.
        ''' </summary>
        Public Sub LoadProperties()
            _loading = True
            With _connection_properties.ConnectionStringBuilder
                txt_server_name.Text = .DataSource
                rdo_windows_authentication.Checked = .IntegratedSecurity
                rdo_sql_server_authentication.Checked = Not .IntegratedSecurity
                txt_user_name.Text = .UserID
                txt_password.Text = .Password
                txt_database_name.Text = .InitialCatalog
            End With
            set_log_on_fields_enabled()
            _loading = False
        End Sub

        ''' <summary>
        ''' Stores the value under the key, or removes the key when the value is empty.
        ''' </summary>
        Private Sub set_property(ByVal key As String, ByVal value As String)
            If _loading Then Return
            If value.Equals("") Then
                _connection_properties.Remove(key)
            Else
                _connection_properties.ConnectionStringBuilder(key) = value
            End If
        End Sub

        Private Sub set_log_on_fields_enabled()
            txt_user_name.Enabled = rdo_sql_server_authentication.Checked
            txt_password.Enabled = rdo_sql_server_authentication.Checked
        End Sub

        Private Sub txt_server_name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_server_name.TextChanged
            set_property("Data Source", txt_server_name.Text)
        End Sub

        Private Sub rdo_windows_authentication_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdo_windows_authentication.CheckedChanged
            set_log_on_fields_enabled()
            If _loading Then Return
            ' Windows authentication drops the SQL login; SQL Server authentication takes the fields'.
            If rdo_windows_authentication.Checked Then
                _connection_properties.ConnectionStringBuilder.IntegratedSecurity = True
                _connection_properties.Remove("User ID")
                _connection_properties.Remove("Password")
            Else
                _connection_properties.Remove("Integrated Security")
                set_property("User ID", txt_user_name.Text)
                set_property("Password", txt_password.Text)
            End If
        End Sub

        Private Sub txt_user_name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_user_name.TextChanged
            If rdo_sql_server_authentication.Checked Then set_property("User ID", txt_user_name.Text)
        End Sub

        Private Sub txt_password_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_password.TextChanged
            If rdo_sql_server_authentication.Checked Then set_property("Password", txt_password.Text)
        End Sub

        Private Sub txt_database_name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_database_name.TextChanged
            set_property("Initial Catalog", txt_database_name.Text)
        End Sub

    End Class

End Namespace
