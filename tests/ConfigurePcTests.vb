Imports System.Data.SqlClient
Imports System.IO
Imports DorsaVel.dset_vsc_presentationTableAdapters

''' <summary>
''' Configure PC as a user works it: the connection string chosen in the SQL dialog (tested, refused or
''' saved and used), and taking over data logging. The saved settings are put back after each test.
''' </summary>
Public Class ConfigurePcTests
    Implements IDisposable

    ''' <summary>
    ''' Names a catalog that the test database server does not have, so every connection attempt
    ''' with it fails.
    ''' </summary>
    Private Const gone_database As String = "Data Source=127.0.0.1;Initial Catalog=no_such_database;User ID=dorsavel;Password=dorsavel"
    ''' <summary>
    ''' These texts are compared exactly against the messages the forms show, so any wording change
    ''' in the forms breaks the tests.
    ''' </summary>
    Private Const cannot_connect As String = "The application can not connect to the database with the chosen connection string. Please verify that the configuration settings are correct."
    Private Const another_computer As String = "Warning: There is another computer that is currently collecting data. If you choose OK that computer will no longer collect data. Are you sure you want to do this?"
    ''' <summary>
    ''' A field initializer runs before the constructor body, so the override is captured from
    ''' storage before TestDatabase.Fresh or any test changes it. Dispose writes it back.
    ''' </summary>
    Private ReadOnly saved_override As String = New My.MySettings().vscConnectionString_UserOverride

    Public Sub New()
        TestDatabase.Fresh()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' xUnit creates and disposes one instance per test, so the saved connection string is
        ' restored and saved after every test, including failed ones.
        My.Settings.SetUserOverride("vscConnectionString", saved_override)
        My.Settings.Save()
    End Sub

    <Fact>
    Public Sub A_string_that_connects_is_saved_used_by_every_adapter_and_kept_after_a_restart()
        ' Not wrapped in Using, because the test closes configure_pc itself and then checks that
        ' main is still visible.
        Dim main As New frm_main
        main.Show()
        Dim configure_pc As New frm_configure_pc(main, True)
        configure_pc.Show()
        ' The data moves to another database while the program still points at the first one.
        Dim first_database As String = TestDatabase.ConnectionString
        TestDatabase.Fresh()
        ' The settings are pointed back at the first database, so only the chosen string can lead
        ' the program to the new one where the tester is added next.
        My.Settings.SetUserOverride("vscConnectionString", first_database)
        ' This tester exists only in the new database. Finding it in main's tester table later
        ' shows that main reloaded through the chosen string.
        TestRows.add_tester("Line 1")

        Dim dialog As frm_sql_dialog = Open_sql_dialog(configure_pc)
        dialog.ConnectionString = TestDatabase.ConnectionString
        ' The expected value is read back from the dialog rather than taken from TestDatabase, so
        ' the checks compare against the dialog's own form of the string.
        Dim chosen As String = dialog.ConnectionString
        ' A string that connects is accepted without any message, and pressing OK must close the
        ' dialog.
        Assert.Empty(Dialogs.Answering(AddressOf dialog.OK_Button.PerformClick))

        Assert.True(dialog.IsDisposed)
        Assert.Equal(chosen, configure_pc.tbox_connection_string.Text)
        ' A new MySettings instance loads from storage, so it stands in for a restart. The
        ' override property and the indexer must both return the chosen string.
        Dim restarted As New My.MySettings()
        Assert.Equal(chosen, restarted.vscConnectionString_UserOverride)
        Assert.Equal(chosen, restarted("vscConnectionString"))
        ' Adapters on both forms, and one built fresh afterwards, must all point at the new
        ' database. Comparing only Initial Catalog keeps differences in how each adapter formats
        ' the full string from mattering.
        Assert.All({main.Qvsca_settingsTableAdapter.Connection, main.Qvscd_testerTableAdapter.Connection, main.Qvscv_chartTableAdapter.Connection,
                    main.Qvscd_tester_field_preferenceTableAdapter.Connection, configure_pc.Qvsca_settingsTableAdapter.Connection,
                    New qvscd_testerTableAdapter().Connection},
                   Sub(connection) Assert.Equal(TestDatabase.Name, New SqlConnectionStringBuilder(connection.ConnectionString).InitialCatalog))
        ' Both the tester and the single settings row were loaded from the new database.
        Assert.Equal({"Line 1"}, TestRows.describe(main.Dset_vsc_presentation.qvscd_tester, "tester_name"))
        Assert.Equal(1, main.Dset_vsc_presentation.qvsca_settings.Count)

        ' Closing Configure PC must raise no message and must leave the main window open.
        Assert.Empty(Dialogs.Answering(AddressOf configure_pc.Close))
        Assert.True(main.Visible)
        main.Close()
    End Sub

    <Fact>
    Public Sub A_string_that_cannot_connect_fails_the_test_and_is_refused_while_the_dialog_stays()
        ' Both forms sit in Using, so they are disposed even when an assertion fails.
        Using main As New frm_main, configure_pc As New frm_configure_pc(main, True)
            configure_pc.Show()
            ' The override before anything is tried. The refused string must leave it unchanged.
            Dim current As String = My.Settings.vscConnectionString_UserOverride
            Dim dialog As frm_sql_dialog = Open_sql_dialog(configure_pc)
            ' The Test Connection button is found by its text among the dialog's buttons.
            Dim test_connection As Button = dialog.Controls.OfType(Of Button)().Single(Function(b) b.Text = "Test Connection")

            dialog.ConnectionString = gone_database
            ' Each message is answered OK. Test Connection only reports the failure, while OK
            ' itself refuses the string with the cannot_connect message.
            Assert.Equal({"Test connection failed."}, Dialogs.Answering(AddressOf test_connection.PerformClick, DialogResult.OK))
            Assert.Equal({cannot_connect}, Dialogs.Answering(AddressOf dialog.OK_Button.PerformClick, DialogResult.OK))
            ' After a refusal the dialog stays open, and neither the saved override nor the form's
            ' text box has taken the bad string.
            Assert.True(dialog.Visible)
            Assert.Equal(current, My.Settings.vscConnectionString_UserOverride)
            Assert.Equal(current, configure_pc.tbox_connection_string.Text)

            dialog.ConnectionString = TestDatabase.ConnectionString
            ' A working string tests successfully, but Cancel still discards it and closes the
            ' dialog.
            Assert.Equal({"Test connection succeeded."}, Dialogs.Answering(AddressOf test_connection.PerformClick, DialogResult.OK))
            dialog.Cancel_Button.PerformClick()
            Assert.True(dialog.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub A_free_data_logging_role_is_taken_at_once()
        Using main As New frm_main, configure_pc As New frm_configure_pc(main, True)
            configure_pc.Show()
            ' After the reset no computer is recorded as the data logger.
            Assert.Equal("This computer does not record any tester data.", configure_pc.lbl_datalogging_computer.Text)

            ' When no computer holds the role, it is taken at once with no question.
            Assert.Empty(Dialogs.Answering(AddressOf configure_pc.btn_take_over_datalogging.PerformClick))

            ' The settings row now holds this computer's address as get_mac_address_of_computer
            ' returns it.
            Assert.Equal(get_mac_address_of_computer(), TestDatabase.Scalar("SELECT datalogging_pc_mac_address FROM dbo.qvsca_settings"))
            Assert.Equal("This computer records all tester data.", configure_pc.lbl_datalogging_computer.Text)
            ' Once this computer logs, there is nothing left to take over, so the button is
            ' hidden.
            Assert.False(configure_pc.btn_take_over_datalogging.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Taking_over_from_another_computer_needs_both_questions_answered_Yes()
        ' Puts a different address in the settings row, so the form finds another computer
        ' logging.
        TestDatabase.Execute("UPDATE dbo.qvsca_settings SET datalogging_pc_mac_address = 'F0E1D2C3B4A5'")
        Using main As New frm_main, configure_pc As New frm_configure_pc(main, True)
            configure_pc.Show()
            Dim take_over As Action = AddressOf configure_pc.btn_take_over_datalogging.PerformClick

            ' Answering No to the first warning ends the attempt, so only one message is shown.
            Assert.Equal({another_computer}, Dialogs.Answering(take_over, DialogResult.No))
            ' Yes then No shows both questions and still changes nothing, as the next line checks.
            Assert.Equal({another_computer, "Warning: Are you really sure?"}, Dialogs.Answering(take_over, DialogResult.Yes, DialogResult.No))
            Assert.Equal("F0E1D2C3B4A5", TestDatabase.Scalar("SELECT datalogging_pc_mac_address FROM dbo.qvsca_settings"))

            ' Only two Yes answers take the role over.
            Dialogs.Answering(take_over, DialogResult.Yes, DialogResult.Yes)
            Assert.Equal(get_mac_address_of_computer(), TestDatabase.Scalar("SELECT datalogging_pc_mac_address FROM dbo.qvsca_settings"))
            Assert.Equal("This computer records all tester data.", configure_pc.lbl_datalogging_computer.Text)
        End Using
    End Sub

    ''' <summary>Presses Edit and returns the SQL dialog it opens.</summary>
    Private Shared Function Open_sql_dialog(ByVal configure_pc As frm_configure_pc) As frm_sql_dialog
        configure_pc.btn_edit_connection_string.PerformClick()
        ' Single fails if Edit opened no SQL dialog, or if another one is still open.
        Return Application.OpenForms.OfType(Of frm_sql_dialog)().Single()
    End Function
End Class

''' <summary>
''' Execute SQL Script (the upgrade wizard): a chosen .sql file run batch by batch against the database,
''' then the tester field preferences brought up to date.
''' </summary>
Public Class UpgradeWizardTests
    Implements IDisposable

    ''' <summary>
    ''' The wizard shows this warning first on every run, as texts.First() checks in both tests.
    ''' </summary>
    Private Const needs_admin As String = "This Windows user account must be an administrator to the database in order to perform the upgrade action. Please ensure that the proper permissions are granted."
    ''' <summary>
    ''' A new GUID for each test instance keeps the scripts apart, and Dispose deletes each one.
    ''' </summary>
    Private ReadOnly script As String = Path.Combine(Path.GetTempPath(), "dorsavel_upgrade_" & Guid.NewGuid().ToString("N") & ".sql")
    Private ReadOnly tester_id As Integer

    Public Sub New()
        TestDatabase.Fresh()
        ' The tester's id filters the preference query, so the new fields must gain preferences
        ' for this tester.
        tester_id = TestRows.add_tester("Line 1")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(script)
    End Sub

    <Fact>
    Public Sub A_script_of_two_batches_is_applied_and_the_testers_get_preferences_for_the_new_fields()
        ' Two batches with CRLF endings, split by GO and then by lower-case go. Both must apply,
        ' so the separator is matched regardless of case.
        File.WriteAllText(script, Field_insert("voltage") & vbCrLf & "GO" & vbCrLf & Field_insert("current") & vbCrLf & "go" & vbCrLf)

        Dim texts As List(Of String) = Run_wizard()

        Assert.Equal(needs_admin, texts.First())
        Assert.Equal("The script was executed successfully.", texts.Last())
        ' Both new fields, sorted by name, now have preferences for the tester.
        Assert.Equal({"current", "voltage"}, Preferred_fields())
    End Sub

    <Fact>
    Public Sub A_failing_batch_is_reported_and_the_batches_after_it_are_not_run()
        ' LF-only line endings, with a middle batch that refers to a table that does not exist.
        ' The third batch must not run.
        File.WriteAllText(script, Field_insert("voltage") & vbLf & "GO" & vbLf & "INSERT INTO dbo.no_such_table (a) VALUES (1)" & vbLf & "GO" & vbLf & Field_insert("current") & vbLf)

        Dim texts As List(Of String) = Run_wizard()

        ' The last message carries the database error, which names the missing table.
        Assert.Contains("no_such_table", texts.Last())
        Assert.DoesNotContain("The script was executed successfully.", texts)
        ' The batch before the failure stays, and the preferences are still brought up to date.
        Assert.Equal({"voltage"}, Preferred_fields())
    End Sub

    ''' <summary>Opens the wizard, presses Next, answers the warning, chooses the script and returns the messages shown.</summary>
    Private Function Run_wizard() As List(Of String)
        Dim wizard As New frm_upgrade_wizard
        wizard.Show()
        ' The answers go in order: OK to the administrator warning after Next, the open-file
        ' dialog with the script, then OK to the closing message. The wizard must close and
        ' dispose itself afterwards.
        Dim texts As List(Of String) = Dialogs.Answering(AddressOf wizard.btn_next.PerformClick, DialogResult.OK, Choosing_file(wizard.open_file_dialog, script), DialogResult.OK)
        Assert.True(wizard.IsDisposed)
        Return texts
    End Function

    Private Shared Function Field_insert(ByVal name As String) As String
        ' Adds one tester field of type T1 in group 2, version 1, with the given name as both name
        ' and description.
        Return "INSERT INTO [dbo].[qvscd_tester_field] ([tester_type_code], [field_name], [field_description], [order_precedence], [data_type_count], " &
               "[stream_data_type_code], [database_data_type_code], [group_version], [tester_field_type_code], [group_number]) " &
               "VALUES (N'T1', N'" & name & "', N'" & name & "', 10, 1, N'UNSIGNED', N'LONG', 1, N'NORMAL', 2)"
    End Function

    ''' <summary>The names of the fields the tester has preferences for.</summary>
    Private Function Preferred_fields() As String()
        ' Sorted by name, so the result can be compared to a fixed array.
        Return TestRows.describe(TestDatabase.Table("SELECT f.field_name FROM dbo.qvscd_tester_field_preference p " &
                                                    "JOIN dbo.qvscd_tester_field f ON f.tester_field_id = p.tester_field_id " &
                                                    "WHERE p.tester_id = " & tester_id & " ORDER BY f.field_name"))
    End Function
End Class
