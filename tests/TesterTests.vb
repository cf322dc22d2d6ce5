Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' The tester jobs against tester stand-ins of the tests' own (stubs/Tester, type DT100 from its
''' tester_type.sql): Configure Testers adding, enabling, disabling and removing a tester; the minute's
''' poll writing readings; a snapshot; and what happens when no tester answers, a tester reports a newer
''' group version or its interval is not due. This PC is the data-logging PC (off the domain).
''' </summary>
Public Class TesterTests
    Implements IDisposable

    ''' <summary>
    ''' Every process start_tester launches is kept here so that Dispose can stop it after the test.
    ''' </summary>
    Private ReadOnly testers As New List(Of Process)

    Public Sub New()
        TestDatabase.Fresh()
        ' The DT100 tester type and its fields come from tester_type.sql; the test expects
        ' execute_sql_file to return an empty string.
        Assert.Equal("", New cls_sql().execute_sql_file(IO.Path.Combine(TestDatabase.RepositoryFolder(), "stubs", "Tester", "tester_type.sql")))
        ' Setting the data-logging MAC address to this computer's own address is what lets
        ' poll_testers poll from here. A_tester_is_polled_only_by_the_data_logging_PC shows
        ' nothing is polled under another address.
        TestDatabase.Execute("UPDATE dbo.qvsca_settings SET datalogging_pc_mac_address = '" & get_mac_address_of_computer() & "'")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' A process that has already exited is not killed. Each one is still waited for before it
        ' is disposed.
        For Each tester As Process In testers
            If Not tester.HasExited Then tester.Kill()
            tester.WaitForExit()
            tester.Dispose()
        Next
    End Sub

    <Fact>
    Public Sub Configure_Testers_adds_a_tester_whose_Enable_Recording_reads_its_identity_and_saves_it()
        ' start_tester returns only after the process has printed its listening line, so the
        ' connection made below can succeed at once.
        Dim port As Integer = start_tester("Bench-7")
        Using main As New frm_main
            main.Show()
            Using configure As frm_configure = open_configure_testers(main)
                configure.btn_add.PerformClick()
                ' Only the address and port are typed in. The tester name and type in the saved
                ' row are expected to come from the tester itself when recording is enabled.
                configure.grd_tester.GetFocusedDataRow()("ip_address") = "127.0.0.1"
                configure.grd_tester.GetFocusedDataRow()("port") = port
                ' Dialogs.Answering gives the texts of the message boxes raised during the action,
                ' as the prompts expected in the other tests show. Empty means no message box
                ' appeared.
                Assert.Empty(Dialogs.Answering(Sub() configure.btn_enable_recording.PerformClick()))

                Using results As frm_configure_connection_results = Application.OpenForms.OfType(Of frm_configure_connection_results)().Single()
                    Assert.Equal("Bench-7", results.grd_connection_results.GetFocusedRowCellValue(results.coltester_name))
                    Assert.Equal("Connection attempt was successful.", results.grd_connection_results.GetFocusedRowCellValue(results.colresult))
                    results.btn_OK.PerformClick()
                End Using
                ' The saved row is expected to show the name and type the tester reported, an
                ' active and connected state, group 2 version 1, packet sizes 30 and 28, and no
                ' out-of-date flag.
                Assert.Equal({"Bench-7|DT100|127.0.0.1|" & port & "|True|True|2|1|30|28|False"},
                             describe(TestDatabase.Table("SELECT tester_name, tester_type_code, ip_address, port, active, is_connection_ok, group_number, group_version, " &
                                                         "received_packet_size, snapshot_received_packet_size, group_version_out_of_date FROM dbo.qvscd_tester")))
                Assert.Equal(8, TestDatabase.Scalar("SELECT count(*) FROM dbo.qvscd_tester_field_preference"))
                ' The form's own dataset also lists the saved tester, so the grid and the database
                ' agree after the save.
                Assert.Equal({"Bench-7"}, describe(configure.Dset_vsc_presentation.qvscd_tester, "tester_name"))

                ' Exiting raises no save prompt, because the tester was already saved when
                ' recording was enabled.
                Assert.Empty(Dialogs.Answering(Sub() configure.ExitToolStripMenuItem.PerformClick()))
                Assert.True(configure.IsDisposed)
            End Using
            main.Close()
        End Using
    End Sub

    <Fact>
    Public Sub Configure_Testers_disables_a_tester_saved_on_closing_and_removes_it_as_marked_for_deletion()
        ' A MAC address is preset so the test can see it cleared. The expected "False|" has an
        ' empty string after the bar, while describe writes a NULL as "null", so disabling stores
        ' an empty mac_address.
        Dim tester_id As Integer = add_tester(free_port(), "mac_address = 'AABBCCDDEEFF'")
        Using main As New frm_main
            main.Show()
            Using configure As frm_configure = open_configure_testers(main)
                ' The tester was inserted with active = true, so this click disables it.
                configure.btn_enable_recording.PerformClick()
                Assert.Equal({"Do you want to save any changes?"}, Dialogs.Answering(Sub() configure.ExitToolStripMenuItem.PerformClick(), DialogResult.Yes))
                Assert.Equal({"False|"}, describe(TestDatabase.Table("SELECT active, mac_address FROM dbo.qvscd_tester")))
            End Using
            Using configure As frm_configure = open_configure_testers(main)
                ' Remove keeps the row in the table: it sets is_deleted and a max_deletion_date of
                ' 2999-01-01, while the grid is left with no rows.
                Assert.Equal({"Are you sure you want to delete the selected row?"}, Dialogs.Answering(Sub() configure.btn_remove.PerformClick(), DialogResult.Yes))
                Assert.Equal(0, configure.grd_tester.RowCount)
                Assert.Equal({tester_id & "|True|2999-01-01 00:00"}, describe(TestDatabase.Table("SELECT tester_id, is_deleted, max_deletion_date FROM dbo.qvscd_tester")))
                configure.Close()
            End Using
            main.Close()
        End Using
    End Sub

    <Fact>
    Public Sub Two_polls_save_the_readings_with_formula_lookups_and_a_first_event_and_keep_the_connection_state()
        Dim tester_id As Integer = add_tester(start_tester("Bench-7"))
        Dim ethernet As New cls_ethernet_communications

        ' The last argument is the connection state reported before the poll. The first poll goes
        ' from BAD to OK and returns OK; the second, starting from OK, returns NO_CHANGE. As the
        ' interval test shows, the first argument acts as the minute count.
        Assert.Equal(cls_ethernet_communications.CONST_CONNECTION_OK, ethernet.poll_testers(1, 2, tester_id, cls_ethernet_communications.CONST_CONNECTION_BAD))
        Assert.Equal(cls_ethernet_communications.CONST_CONNECTION_NO_CHANGE, ethernet.poll_testers(2, 2, tester_id, cls_ethernet_communications.CONST_CONNECTION_OK))

        ' In the first poll, mode and step carry a * because there is no earlier reading to match.
        ' In the second poll the same RUN and CHARGE values are not events, while voltage
        ' 12.5→12.6, temperature 25→26 and test_time 0→1 change without a *.
        Assert.Equal({"group_number=2 group_version=1 received_packet_size=30 tester_type=DT100 tester_name=Bench-7 mode=RUN* voltage=12.5 current=45 temperature=25 step=CHARGE* discharge_time=0:00 test_time=0",
                      "group_number=2 group_version=1 received_packet_size=30 tester_type=DT100 tester_name=Bench-7 mode=RUN voltage=12.6 current=45 temperature=26 step=CHARGE discharge_time=0:00 test_time=1"},
                     readings(tester_id))
        Assert.Equal(True, TestDatabase.Scalar("SELECT is_connection_ok FROM dbo.qvscd_tester"))
    End Sub

    <Fact>
    Public Sub Without_a_tester_at_the_port_Enable_Recording_shows_the_failure_and_a_poll_marks_the_tester_not_connected()
        ' The port came from a listener that has since stopped and nothing was started on it, so
        ' the connection attempt is refused.
        Dim port As Integer = free_port()
        Using main As New frm_main
            main.Show()
            Using configure As frm_configure = open_configure_testers(main)
                configure.btn_add.PerformClick()
                configure.grd_tester.GetFocusedDataRow()("ip_address") = "127.0.0.1"
                configure.grd_tester.GetFocusedDataRow()("port") = port
                Assert.Empty(Dialogs.Answering(Sub() configure.btn_enable_recording.PerformClick()))

                Using results As frm_configure_connection_results = Application.OpenForms.OfType(Of frm_configure_connection_results)().Single()
                    Assert.Equal("Connection refused", results.grd_connection_results.GetFocusedRowCellValue(results.colresult))
                    results.btn_OK.PerformClick()
                End Using
                ' A failed connection leaves no tester row in the database.
                Assert.Equal(0, TestDatabase.Scalar("SELECT count(*) FROM dbo.qvscd_tester"))
                configure.Close()
            End Using
            main.Close()
        End Using

        ' The tester is inserted as connected so the poll has a state to change.
        Dim tester_id As Integer = add_tester(port, "is_connection_ok = true")
        Dim ethernet As New cls_ethernet_communications
        ' The previous state was OK and the tester cannot be reached, so the poll returns BAD and
        ' clears is_connection_ok.
        Assert.Equal(cls_ethernet_communications.CONST_CONNECTION_BAD, ethernet.poll_testers(1, 2, tester_id, cls_ethernet_communications.CONST_CONNECTION_OK))
        Assert.Equal(False, TestDatabase.Scalar("SELECT is_connection_ok FROM dbo.qvscd_tester"))
        Assert.Empty(readings(tester_id))
    End Sub

    <Fact>
    Public Sub A_tester_reporting_a_newer_group_version_is_read_again_and_marked_out_of_date()
        ' The database says version 1, but this tester reports version 2. Its snapshot packet size
        ' is cleared so the test can see it read again.
        Dim tester_id As Integer = add_tester(start_tester("Bench-7", 2), "snapshot_received_packet_size = NULL")
        Dim ethernet As New cls_ethernet_communications

        ethernet.poll_testers(1, 2, -1, cls_ethernet_communications.CONST_CONNECTION_NO_CHANGE)

        ' After one poll, the stored version is 2, both packet sizes are filled in again (30 and
        ' 28, the snapshot one from NULL), and group_version_out_of_date is set.
        Assert.Equal({"2|30|28|True"}, describe(TestDatabase.Table("SELECT group_version, received_packet_size, snapshot_received_packet_size, group_version_out_of_date FROM dbo.qvscd_tester")))
        Assert.Single(readings(tester_id))
    End Sub

    <Fact>
    Public Sub A_tester_is_polled_only_by_the_data_logging_PC_and_when_its_interval_is_due()
        Dim tester_id As Integer = add_tester(start_tester("Bench-7"), "interval_code = '5MINUTE'")
        ' Another computer's MAC address is stored, so even minute 5, which is due for a 5MINUTE
        ' interval, polls nothing.
        TestDatabase.Execute("UPDATE dbo.qvsca_settings SET datalogging_pc_mac_address = 'AABBCCDDEEFF'")
        Dim ethernet As New cls_ethernet_communications

        ethernet.poll_testers(5, 2, -1, cls_ethernet_communications.CONST_CONNECTION_NO_CHANGE)
        Assert.Empty(readings(tester_id))

        TestDatabase.Execute("UPDATE dbo.qvsca_settings SET datalogging_pc_mac_address = '" & get_mac_address_of_computer() & "'")
        ' The MAC address now matches this computer, but minute 4 is not due for a 5MINUTE
        ' interval. Minute 5 is due and saves one poll of readings.
        ethernet.poll_testers(4, 2, -1, cls_ethernet_communications.CONST_CONNECTION_NO_CHANGE)
        Assert.Empty(readings(tester_id))
        ethernet.poll_testers(5, 2, -1, cls_ethernet_communications.CONST_CONNECTION_NO_CHANGE)
        Assert.Single(readings(tester_id))
    End Sub

    <Fact>
    Public Sub The_snapshot_button_replaces_the_testers_snapshot_and_shows_its_values()
        Dim port As Integer = start_tester("Bench-7")
        Dim tester_id As Integer = add_tester(port)
        Using main As New frm_main
            Open_tester(main, 0)
            ' The button shows on the domain only (set_menu_items_enable).
            main.btn_snapshot.Visible = True

            ' The snapshot is taken twice, so the count below shows what a repeated snapshot
            ' leaves in the database.
            For Each snapshot_number As Integer In {1, 2}
                Assert.Equal({"Would you like to get a new snapshot?"}, Dialogs.Answering(Sub() main.btn_snapshot.PerformClick(), DialogResult.Yes))
                Using snapshot As frm_snapshot = Application.OpenForms.OfType(Of frm_snapshot)().Single()
                    ' The serial number is built from the port padded to six digits; for example,
                    ' port 40123 gives SN040123.
                    Assert.Equal({"Group Number|3", "Group Version|1", "Received Packet Size|28", "Tester Type|DT100", "Tester Name|Bench-7", "Mode|RUN",
                                  "Serial Number|SN" & port.ToString("000000"), "Cycle Count|1"},
                                 describe(snapshot.Dset_vsc_frm_snapshot.qvscv_snapshot, "field_description", "the_value"))
                    Assert.Equal("Tester Name: Bench-7", snapshot.lbl_tester_name.Text)
                    snapshot.ExitToolStripMenuItem.PerformClick()
                End Using
            Next
            Assert.Equal(2, TestDatabase.Scalar("SELECT count(*) FROM dbo.qvscd_data_entry d JOIN dbo.qvscd_tester_field f ON f.tester_field_id = d.tester_field_id " &
                                                "WHERE f.group_number = 3 AND d.tester_id = " & tester_id))
            main.Close()
        End Using
    End Sub

    ''' <summary>Opens Tools > Configure Testers of the main window.</summary>
    Private Function open_configure_testers(ByVal main As frm_main) As frm_configure
        main.ConfigureTestersToolStripMenuItem.PerformClick()
        Return Application.OpenForms.OfType(Of frm_configure)().Single()
    End Function

    ''' <summary>
    ''' Adds an active DT100 tester named Bench-7 on 127.0.0.1 at port as its identity read stores it, logged
    ''' every minute; settings are "column = value, ..." set after the insert. Returns its id.
    ''' </summary>
    Private Function add_tester(ByVal port As Integer, Optional ByVal settings As String = Nothing) As Integer
        ' The values match what an identity read stored in the Configure Testers test (group 2,
        ' version 1, sizes 30 and 28), and interval 1MINUTE makes every minute due.
        Dim id As Integer = CInt(TestDatabase.Scalar(
            "INSERT INTO dbo.qvscd_tester (tester_name, tester_type_code, ip_address, port, active, interval_code, group_number, group_version, " &
            "received_packet_size, snapshot_received_packet_size) VALUES ('Bench-7', 'DT100', '127.0.0.1', " & port & ", true, '1MINUTE', 2, 1, 30, 28) RETURNING tester_id"))
        If settings IsNot Nothing Then TestDatabase.Execute("UPDATE dbo.qvscd_tester SET " & settings & " WHERE tester_id = " & id)
        Return id
    End Function

    ''' <summary>The tester's saved readings, one line per poll: "field=value" in field order, * after an event.</summary>
    Private Function readings(ByVal tester_id As Integer) As String()
        ' dense_rank gives all readings of one poll, which share an entry_date, the same number;
        ' for example, readings at 10:00 get 1 and those at 10:01 get 2. Each line is a string
        ' value, or else the numeric value as text. A * is added only when is_event is true,
        ' because a NULL is_event falls to the ELSE branch.
        Dim rows() As String = describe(TestDatabase.Table(
            "SELECT dense_rank() OVER (ORDER BY d.entry_date), f.field_name || '=' || COALESCE(d.string_value, CAST(d.numeric_value AS varchar)) || CASE WHEN d.is_event THEN '*' ELSE '' END " &
            "FROM dbo.qvscd_data_entry d JOIN dbo.qvscd_tester_field f ON f.tester_field_id = d.tester_field_id " &
            "WHERE d.tester_id = " & tester_id & " ORDER BY d.entry_date, f.order_precedence"))
        ' describe joins the rank and the text with "|". Grouping uses the part before the first
        ' "|", and GroupBy keeps the first-seen order, which is entry_date order from the query.
        Return rows.GroupBy(Function(row) row.Substring(0, row.IndexOf("|"c))).
            Select(Function(poll) String.Join(" ", poll.Select(Function(row) row.Substring(row.IndexOf("|"c) + 1)))).ToArray()
    End Function

    ''' <summary>Starts a tester stand-in on a free port with that name and group version; returns the port.</summary>
    Private Function start_tester(ByVal name As String, Optional ByVal group_version As Integer = 1) As Integer
        Dim port As Integer = free_port()
        Dim exe As String = IO.Path.Combine(TestDatabase.RepositoryFolder(), "stubs", "Tester", "bin", "Debug", "net48", "Tester.exe")
        ' The executable is run with mono and one argument of the form address:port:name:group
        ' version.
        Dim info As New ProcessStartInfo("mono", """" & exe & """ 127.0.0.1:" & port & ":" & name & ":" & group_version)
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        Dim tester As Process = Process.Start(info)
        testers.Add(tester)
        ' ReadLine blocks until the process prints its listening line, so the port accepts
        ' connections once this returns.
        tester.StandardOutput.ReadLine() ' "tester <name> (DT100) listening on 127.0.0.1:<port>"
        Return port
    End Function

    Private Function free_port() As Integer
        ' Port 0 lets the operating system pick a free port. Stopping the listener frees that port
        ' again for a tester.
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim port As Integer = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        Return port
    End Function
End Class
