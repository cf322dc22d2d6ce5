' Lets the user point the program at a database and choose which computer records tester data,
' using the single row of the qvsca_settings table. Load optionally fills that table, shows the
' datalogging status and shows the saved connection string. A new connection string goes to the
' user settings, the main form's adapters and this form's adapter, and then all data is reloaded.
' The take-over button writes this computer's MAC address into the settings row. Closing offers to
' save and then shows or closes the main form, depending on whether the connection string can
' reach the database.
Imports System.Data.SqlClient

Public Class frm_configure_pc
    ''' <summary>
    ''' The one settings row, assigned only when a fill returns exactly one row; after any other
    ''' fill it keeps its earlier value, possibly Nothing.
    ''' </summary>
    Private _drow_settings As dset_vsc_presentation.qvsca_settingsRow
    Private _frm_main As frm_main
    ''' <summary>
    ''' Decides whether Load fills the settings table or uses whatever the dataset already holds.
    ''' </summary>
    Private _populate_dataset As Boolean

    Public Sub New(ByVal frm_main As frm_main, ByVal populate_dataset As Boolean)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' For this one domain the datalogging controls start hidden, and
        ' set_datalogging_status_label repeats the domain check so they are never shown again
        ' there.
        Select Case get_domain()
            Case "ZALTADOR"
                lbl_datalogging_header.Visible = False
                lbl_datalogging_computer.Visible = False
                lbl_take_over_datalogging.Visible = False
                btn_take_over_datalogging.Visible = False
        End Select

        _frm_main = frm_main
        _populate_dataset = populate_dataset

    End Sub


    Private Sub populate_settings_data()
        ' Fill reloads the table from the database; with zero or several rows _drow_settings is
        ' not replaced.
        Me.Qvsca_settingsTableAdapter.Fill(Me.Dset_vsc_presentation.qvsca_settings)
        If Me.Dset_vsc_presentation.qvsca_settings.Rows.Count = 1 Then
            _drow_settings = Dset_vsc_presentation.qvsca_settings.Rows(0)
        End If
    End Sub


    Private Sub set_datalogging_status_label()
        '' if datalogging domain is set to a valid computer
        If Me.Dset_vsc_presentation.qvsca_settings.Rows.Count = 1 Then
            ' A DBNull cell never equals the MAC address, so a row with no logging computer takes
            ' the Else branch.
            If _drow_settings.Item("datalogging_pc_mac_address").Equals(get_mac_address_of_computer()) Then
                lbl_datalogging_computer.Text = "This computer records all tester data."

                '' there's no point in volunteering to take over datalogging at a computer that's already recording
                lbl_take_over_datalogging.Visible = False
                btn_take_over_datalogging.Visible = False
            Else
                lbl_datalogging_computer.Text = "This computer does not record any tester data."
                If get_domain() <> "ZALTADOR" Then
                    lbl_take_over_datalogging.Visible = True
                    btn_take_over_datalogging.Visible = True
                End If
            End If
        End If
    End Sub

    Private Sub set_sql_user_connection_string(ByVal connection_string As String)
        Try
            My.Settings.SetUserOverride("vscConnectionString", connection_string)
            My.Settings.Save()

            tbox_connection_string.Text = connection_string

            _frm_main.change_data_adapter_connection_strings()

            Me.Qvsca_settingsTableAdapter.Connection.ConnectionString = My.Settings.vscConnectionString_UserOverride

            _frm_main.populate_data_tables()
            populate_settings_data()
            set_datalogging_status_label()

        Catch ex As Exception
            ' A failure at any step is shown and logged, but the steps already done stay applied,
            ' for example the saved setting.
            MsgBox(ex.Message)
            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)
        End Try
    End Sub


    Private Sub save_data()
        Try
            ' Validate commits edits still held in controls and EndEdit pushes them into the row
            ' before UpdateAll writes every change; after a failure HasChanges stays true, which
            ' the closing code and Save and Exit rely on.
            Me.Validate()
            Me.Qvsca_settingsBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.Dset_vsc_presentation)
        Catch ex As Exception
            MsgBox(ex.Message)
            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)
        End Try
    End Sub


    ''' <summary>
    ''' Public wrapper that lets another form, such as the dialog given this form's reference, apply
    ''' a new connection string.
    ''' </summary>
    Public Sub set_sql_connection_string(ByVal connection_string As String)
        set_sql_user_connection_string(connection_string)
    End Sub


    Private Sub frm_configure_pc_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Ends any pending edit first so that it counts in HasChanges.
        Qvsca_settingsBindingSource.EndEdit()
        If Dset_vsc_presentation.HasChanges Then
            Select Case MsgBox("Do you want to save any changes?", MsgBoxStyle.YesNoCancel)
                Case MsgBoxResult.Yes
                    save_data()
                    ' Changes that are still pending mean the save failed, so the form stays open
                    ' rather than losing them.
                    If Dset_vsc_presentation.HasChanges Then
                        e.Cancel = True
                    End If
                Case MsgBoxResult.No
                Case MsgBoxResult.Cancel
                    e.Cancel = True
            End Select
        End If

        '' The connection string is how this program gets to the database.  So if the program cannot 
        '' connect to the database it should not be running at all.  Therefore it should close.
        If is_connection_string_able_to_connect_to_db(My.Settings.vscConnectionString_UserOverride) Then
            If Not _frm_main.Visible Then
                _frm_main.Visible = True
            End If
        Else
            _frm_main.Close()
        End If


    End Sub


    Private Sub frm_configure_pc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If _populate_dataset Then
                populate_settings_data()
            End If

            ' The label is updated only when exactly one settings row is loaded, whether the fill
            ' just happened or the dataset was filled before.
            If Dset_vsc_presentation.qvsca_settings.Rows.Count = 1 Then
                set_datalogging_status_label()
            End If

            ' Shows the value read by the name vscConnectionString, while the connection code uses
            ' vscConnectionString_UserOverride.
            tbox_connection_string.Text = My.Settings("vscConnectionString")

        Catch exi As InvalidOperationException
            ' Invalid-operation and SQL errors are only logged, without a message box, so Load
            ' still completes and the form opens.
            error_logger.WriteErrorToFile(exi.Message, exi.StackTrace)
        Catch ex_sql As SqlException
            error_logger.WriteErrorToFile(ex_sql.Message, ex_sql.StackTrace)
        Catch ex As Exception
            MsgBox(ex.Message)
            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)
        End Try

    End Sub

    Private Sub btn_assume_datalogging_responsibilities_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_take_over_datalogging.Click
        Try
            ' An empty box means no database has been configured, so nothing is filled or written.
            If tbox_connection_string.Text.Equals("") Then
                MsgBox("Please configure a connection string to a VIRTUAL STRIPCHART(TM) Software database.")
                Exit Sub
            End If

            ' Reloads so the check below uses the current database value rather than a stale row.
            populate_settings_data()

            '' if there's a row
            If Not IsNothing(_drow_settings) Then
                '' volunteer this computer to be the logging pc
                If IsDBNull(_drow_settings.Item("datalogging_pc_mac_address")) Then
                    ' No computer is assigned yet, so this one claims the role without asking.
                    _drow_settings.Item("datalogging_pc_mac_address") = get_mac_address_of_computer()

                    save_data()
                    set_datalogging_status_label()
                Else
                    '' display warning that this pc will take over as the logging pc and the other pc will no
                    '' longer be able to log data.
                    Select Case MsgBox("Warning: There is another computer that is currently collecting data. If you choose OK that computer will no longer collect data. Are you sure you want to do this?", MsgBoxStyle.YesNo)
                        Case MsgBoxResult.Yes
                            ' The row changes only after two Yes answers; any No leaves it
                            ' untouched.
                            Select Case MsgBox("Warning: Are you really sure?", MsgBoxStyle.YesNo)
                                Case MsgBoxResult.Yes
                                    _drow_settings.Item("datalogging_pc_mac_address") = get_mac_address_of_computer()

                                    save_data()
                                    set_datalogging_status_label()
                            End Select
                    End Select
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub btn_edit_connection_string_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_edit_connection_string.Click
        Dim dialog As New frm_sql_dialog(Me)
        ' Show is modeless, so this form stays usable while the dialog is open.
        dialog.Show()
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        save_data()
    End Sub

    Private Sub SaveExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveExitToolStripMenuItem.Click
        save_data()
        ' Closes only when the save left nothing pending, so a failed save keeps the form open.
        If Not Dset_vsc_presentation.HasChanges Then
            Me.Close()
        End If
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Close raises FormClosing, which handles the save prompt and the main form.
        Me.Close()
    End Sub

End Class
