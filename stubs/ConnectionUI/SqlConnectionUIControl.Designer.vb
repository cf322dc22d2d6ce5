' Stand-in for Microsoft.Data.ConnectionUI.SqlConnectionUIControl (Data Connection Dialog): its layout.
Namespace Microsoft.Data.ConnectionUI

    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class SqlConnectionUIControl
        Inherits System.Windows.Forms.UserControl

        'UserControl overrides dispose to clean up the component list.
        <System.Diagnostics.DebuggerNonUserCode()> _
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            Try
                If disposing AndAlso components IsNot Nothing Then
                    components.Dispose()
                End If
            Finally
                MyBase.Dispose(disposing)
            End Try
        End Sub

        'Required by the Windows Form Designer
        Private components As System.ComponentModel.IContainer

        'NOTE: The following procedure is required by the Windows Form Designer
        'It can be modified using the Windows Form Designer.  
        'Do not modify it using the code editor.
        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me.lbl_server_name = New System.Windows.Forms.Label
            Me.txt_server_name = New System.Windows.Forms.TextBox
            Me.grp_log_on = New System.Windows.Forms.GroupBox
            Me.rdo_windows_authentication = New System.Windows.Forms.RadioButton
            Me.rdo_sql_server_authentication = New System.Windows.Forms.RadioButton
            Me.lbl_user_name = New System.Windows.Forms.Label
            Me.txt_user_name = New System.Windows.Forms.TextBox
            Me.lbl_password = New System.Windows.Forms.Label
            Me.txt_password = New System.Windows.Forms.TextBox
            Me.grp_database = New System.Windows.Forms.GroupBox
            Me.lbl_database_name = New System.Windows.Forms.Label
            Me.txt_database_name = New System.Windows.Forms.TextBox
            Me.grp_log_on.SuspendLayout()
            Me.grp_database.SuspendLayout()
            Me.SuspendLayout()
            '
            'lbl_server_name
            '
            Me.lbl_server_name.AutoSize = True
            Me.lbl_server_name.Location = New System.Drawing.Point(3, 6)
            Me.lbl_server_name.Name = "lbl_server_name"
            Me.lbl_server_name.Size = New System.Drawing.Size(70, 13)
            Me.lbl_server_name.TabIndex = 0
            Me.lbl_server_name.Text = "Server name:"
            '
            'txt_server_name
            '
            Me.txt_server_name.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.txt_server_name.Location = New System.Drawing.Point(3, 22)
            Me.txt_server_name.Name = "txt_server_name"
            Me.txt_server_name.Size = New System.Drawing.Size(354, 20)
            Me.txt_server_name.TabIndex = 1
            '
            'grp_log_on
            '
            Me.grp_log_on.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.grp_log_on.Controls.Add(Me.rdo_windows_authentication)
            Me.grp_log_on.Controls.Add(Me.rdo_sql_server_authentication)
            Me.grp_log_on.Controls.Add(Me.lbl_user_name)
            Me.grp_log_on.Controls.Add(Me.txt_user_name)
            Me.grp_log_on.Controls.Add(Me.lbl_password)
            Me.grp_log_on.Controls.Add(Me.txt_password)
            Me.grp_log_on.Location = New System.Drawing.Point(3, 52)
            Me.grp_log_on.Name = "grp_log_on"
            Me.grp_log_on.Size = New System.Drawing.Size(354, 118)
            Me.grp_log_on.TabIndex = 2
            Me.grp_log_on.TabStop = False
            Me.grp_log_on.Text = "Log on to the server"
            '
            'rdo_windows_authentication
            '
            Me.rdo_windows_authentication.AutoSize = True
            Me.rdo_windows_authentication.Location = New System.Drawing.Point(9, 19)
            Me.rdo_windows_authentication.Name = "rdo_windows_authentication"
            Me.rdo_windows_authentication.Size = New System.Drawing.Size(162, 17)
            Me.rdo_windows_authentication.TabIndex = 0
            Me.rdo_windows_authentication.Text = "Use Windows Authentication"
            '
            'rdo_sql_server_authentication
            '
            Me.rdo_sql_server_authentication.AutoSize = True
            Me.rdo_sql_server_authentication.Location = New System.Drawing.Point(9, 42)
            Me.rdo_sql_server_authentication.Name = "rdo_sql_server_authentication"
            Me.rdo_sql_server_authentication.Size = New System.Drawing.Size(173, 17)
            Me.rdo_sql_server_authentication.TabIndex = 1
            Me.rdo_sql_server_authentication.Text = "Use SQL Server Authentication"
            '
            'lbl_user_name
            '
            Me.lbl_user_name.AutoSize = True
            Me.lbl_user_name.Location = New System.Drawing.Point(27, 68)
            Me.lbl_user_name.Name = "lbl_user_name"
            Me.lbl_user_name.Size = New System.Drawing.Size(61, 13)
            Me.lbl_user_name.TabIndex = 2
            Me.lbl_user_name.Text = "User name:"
            '
            'txt_user_name
            '
            Me.txt_user_name.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.txt_user_name.Location = New System.Drawing.Point(110, 65)
            Me.txt_user_name.Name = "txt_user_name"
            Me.txt_user_name.Size = New System.Drawing.Size(232, 20)
            Me.txt_user_name.TabIndex = 3
            '
            'lbl_password
            '
            Me.lbl_password.AutoSize = True
            Me.lbl_password.Location = New System.Drawing.Point(27, 94)
            Me.lbl_password.Name = "lbl_password"
            Me.lbl_password.Size = New System.Drawing.Size(56, 13)
            Me.lbl_password.TabIndex = 4
            Me.lbl_password.Text = "Password:"
            '
            'txt_password
            '
            Me.txt_password.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.txt_password.Location = New System.Drawing.Point(110, 91)
            Me.txt_password.Name = "txt_password"
            Me.txt_password.Size = New System.Drawing.Size(232, 20)
            Me.txt_password.TabIndex = 5
            Me.txt_password.UseSystemPasswordChar = True
            '
            'grp_database
            '
            Me.grp_database.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.grp_database.Controls.Add(Me.lbl_database_name)
            Me.grp_database.Controls.Add(Me.txt_database_name)
            Me.grp_database.Location = New System.Drawing.Point(3, 176)
            Me.grp_database.Name = "grp_database"
            Me.grp_database.Size = New System.Drawing.Size(354, 50)
            Me.grp_database.TabIndex = 3
            Me.grp_database.TabStop = False
            Me.grp_database.Text = "Connect to a database"
            '
            'lbl_database_name
            '
            Me.lbl_database_name.AutoSize = True
            Me.lbl_database_name.Location = New System.Drawing.Point(9, 22)
            Me.lbl_database_name.Name = "lbl_database_name"
            Me.lbl_database_name.Size = New System.Drawing.Size(85, 13)
            Me.lbl_database_name.TabIndex = 0
            Me.lbl_database_name.Text = "Database name:"
            '
            'txt_database_name
            '
            Me.txt_database_name.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.txt_database_name.Location = New System.Drawing.Point(110, 19)
            Me.txt_database_name.Name = "txt_database_name"
            Me.txt_database_name.Size = New System.Drawing.Size(232, 20)
            Me.txt_database_name.TabIndex = 1
            '
            'SqlConnectionUIControl
            '
            Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
            Me.Controls.Add(Me.lbl_server_name)
            Me.Controls.Add(Me.txt_server_name)
            Me.Controls.Add(Me.grp_log_on)
            Me.Controls.Add(Me.grp_database)
            Me.MinimumSize = New System.Drawing.Size(360, 230)
            Me.Name = "SqlConnectionUIControl"
            Me.Size = New System.Drawing.Size(360, 230)
            Me.grp_log_on.ResumeLayout(False)
            Me.grp_log_on.PerformLayout()
            Me.grp_database.ResumeLayout(False)
            Me.grp_database.PerformLayout()
            Me.ResumeLayout(False)
            Me.PerformLayout()

        End Sub
        Friend WithEvents lbl_server_name As System.Windows.Forms.Label
        Friend WithEvents txt_server_name As System.Windows.Forms.TextBox
        Friend WithEvents grp_log_on As System.Windows.Forms.GroupBox
        Friend WithEvents rdo_windows_authentication As System.Windows.Forms.RadioButton
        Friend WithEvents rdo_sql_server_authentication As System.Windows.Forms.RadioButton
        Friend WithEvents lbl_user_name As System.Windows.Forms.Label
        Friend WithEvents txt_user_name As System.Windows.Forms.TextBox
        Friend WithEvents lbl_password As System.Windows.Forms.Label
        Friend WithEvents txt_password As System.Windows.Forms.TextBox
        Friend WithEvents grp_database As System.Windows.Forms.GroupBox
        Friend WithEvents lbl_database_name As System.Windows.Forms.Label
        Friend WithEvents txt_database_name As System.Windows.Forms.TextBox

    End Class

End Namespace
