' Polls networked testers over TCP, parses each reply into field rows and saves them to the
' database, keeping each tester's connection status up to date. One shared typed dataset holds the
' settings, the admin lookup tables, the tester list and the field definitions, and the packet
' parser works against it. poll_testers is the main path: refresh the admin tables if the settings
' changed, choose which testers are due, read each one's byte stream, parse it field by field in
' order_precedence order, then save the entries and record success or failure.
' connect_to_and_create_tester fills a tester row from two reads, group 2 and group 3, and the
' same routine runs again when a poll reports a newer group version.
Imports System.Net.Sockets

Public Class cls_ethernet_communications
    ''' <summary>
    ''' These three values are what poll_testers returns, so the screen knows whether the viewed
    ''' tester's status flipped.
    ''' </summary>
    Public Const CONST_CONNECTION_OK As String = "CONNECTION_OK"
    Public Const CONST_CONNECTION_BAD As String = "CONNECTION_BAD"
    Public Const CONST_CONNECTION_NO_CHANGE As String = "CONNECTION_NO_CHANGE"
    Private vsc_dataset As New dset_vsc 'this dataset does all work for this class
    Private Qvsca_data_typeAdapter As New dset_vscTableAdapters.qvsca_data_typeTableAdapter
    Private Qvsca_interval_typeAdapter As New dset_vscTableAdapters.qvsca_intervalTableAdapter
    Private Qvsca_settingsAdapter As New dset_vscTableAdapters.qvsca_settingsTableAdapter
    Private Qvsca_tester_field_lookup_valueTableAdapter As New dset_vscTableAdapters.qvsca_tester_field_lookup_valueTableAdapter
    Private Qvscd_data_entryTableAdapter As New dset_vscTableAdapters.qvscd_data_entryTableAdapter
    Private Qvscd_tester_TableAdapter As New dset_vscTableAdapters.qvscd_testerTableAdapter
    Private Qvscd_tester_fieldTableAdapter As New dset_vscTableAdapters.qvscd_tester_fieldTableAdapter
    Private stored_procedures As New dset_vscTableAdapters.StoredProcedureTableAdapter
    ''' <summary>
    ''' Its CONST_group_number_2 and CONST_group_number_3 values select both the request header sent
    ''' to a tester and which stored packet size is used.
    ''' </summary>
    Private cls_packet_data_definitions As cls_packet_data_definitions
    Private cls_parser As cls_packet_parser

    ''' <summary>
    ''' The settings and admin tables are filled before the parser is built, because the parser is
    ''' given this same dataset instance to work against.
    ''' </summary>
    Public Sub New()
        populate_settings_table()
        populate_administration_tables()
        cls_packet_data_definitions = New cls_packet_data_definitions
        cls_parser = New cls_packet_parser(vsc_dataset)
    End Sub
    Private Sub populate_settings_table()
        Try
            ' Load failures are only logged, so the table can stay empty;
            ' check_and_update_admin_tables_if_needed then retries on the next poll.
            Me.Qvsca_settingsAdapter.Fill(vsc_dataset.qvsca_settings)
        Catch ex As Exception
            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)
        End Try
    End Sub
    Sub populate_administration_tables()
        Try
            Me.Qvsca_data_typeAdapter.Fill(vsc_dataset.qvsca_data_type)
            Me.Qvsca_interval_typeAdapter.Fill(vsc_dataset.qvsca_interval)
            Me.Qvsca_tester_field_lookup_valueTableAdapter.Fill(vsc_dataset.qvsca_tester_field_lookup_value)
            ' Only testers matched by FillBy_active_and_data_logging are loaded, so
            ' get_testers_to_poll can never pick any other tester.
            Me.Qvscd_tester_TableAdapter.FillBy_active_and_data_logging(vsc_dataset.qvscd_tester)
            Me.Qvscd_tester_fieldTableAdapter.Fill(vsc_dataset.qvscd_tester_field)
        Catch ex As Exception
            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub check_and_update_admin_tables_if_needed()
        ' With no settings row there is nothing to compare against, so both settings and admin
        ' tables are reloaded unconditionally.
        If vsc_dataset.qvsca_settings.Rows.Count > 0 Then
            Dim prev_updated_date As Date = vsc_dataset.qvsca_settings.Rows(0).Item("ethernet_data_updated_date")
            populate_settings_table()
            ' The admin tables are reloaded only when ethernet_data_updated_date changed since the
            ' last poll, which avoids a full reload on every poll cycle.
            If Not prev_updated_date.Equals(vsc_dataset.qvsca_settings.Rows(0).Item("ethernet_data_updated_date")) Then
                populate_administration_tables()
            End If
        Else
            populate_settings_table()
            populate_administration_tables()
        End If

    End Sub
    ''' <summary>
    ''' Returns an empty string when the settings row is missing, because the exception is
    ''' swallowed; an empty value then matches no computer MAC in get_testers_to_poll.
    ''' </summary>
    Private Function get_datalogging_mac_address() As String
        Dim mac As String = ""
        Try
            ' On ZALTADOR each PC acts as its own logger. Elsewhere the one MAC in settings
            ' decides which PC logs.
            If get_domain().Equals("ZALTADOR") Then
                mac = get_mac_address_of_computer()
            Else
                mac = vsc_dataset.qvsca_settings.Rows(0)("datalogging_pc_mac_address")
            End If
        Catch ex As Exception
            'data logger datarow may not be found yet. No big deal.
        End Try
        Return mac
    End Function
    ''' <summary>
    ''' Builds a DataTable filter from the dataset's tester rows, with no database call; the
    ''' interval filter picks testers whose interval divides the current minute count.
    ''' </summary>
    Private Function get_testers_to_poll(ByVal interval_iteration_in_minutes As Integer, ByVal tester_id As Integer, ByVal group_number As Integer) As dset_vsc.qvscd_testerRow()
        Dim drows_tester_to_poll As dset_vsc.qvscd_testerRow() = Nothing
        Dim tester_id_filter As String = ""

        ' For group 3 only the tester being viewed is polled, so a snapshot read goes to one
        ' tester rather than every due tester.
        If group_number = cls_packet_data_definitions.CONST_group_number_3 Then
            tester_id_filter = " AND tester_id = " & tester_id
        End If
        ' The ZALTADOR PC will log to all testers regardless of the mac address
        ' If you check mac address on all group_number testers, then if more than
        'one tech logs onto the SAME ZALTADOR, then... there will be a mac adress conflict
        'and they will take turns logging to the ZALTADOR. That is why the ZALTADOR
        'domain does not check the mac address when selecting the testers to poll.
        If get_domain.Equals("ZALTADOR") Then
            drows_tester_to_poll = vsc_dataset.qvscd_tester.Select("mac_address='" & get_mac_address_of_computer() & "' and interval_code in " & build_interval_string(interval_iteration_in_minutes) & " AND active=1 " & tester_id_filter)
        Else
            ' Outside the special domain a single PC polls all due active testers, and only when
            ' its MAC equals the datalogging MAC in settings.
            If get_mac_address_of_computer().Equals(get_datalogging_mac_address()) Then
                drows_tester_to_poll = vsc_dataset.qvscd_tester.Select("interval_code in " & build_interval_string(interval_iteration_in_minutes) & " AND active=1 " & tester_id_filter)
            Else
                ' Any other PC uses a filter on mac_address '-1' instead of the interval filter.
                drows_tester_to_poll = vsc_dataset.qvscd_tester.Select("mac_address='-1'")
            End If
        End If
        Return drows_tester_to_poll
    End Function

    ''' <summary>
    ''' Returns Nothing on success and the exception message on failure; the updated row comes back
    ''' through drow_tester, which is ByRef.
    ''' </summary>
    Public Function connect_to_and_create_tester(ByVal tester_ip_address As String, ByVal tester_port As Integer, ByRef drow_tester As DataRow) As String
        ' The admin tables are reloaded first, so the BASE field definitions used for parsing are
        ' current.
        populate_administration_tables() 'Ensure we have latest admin tester defs
        Dim exception_string As String = Nothing
        Try
            'connect and get group number and version
            drow_tester = get_tester_datarow_from_stream(tester_ip_address, tester_port, drow_tester)
        Catch ex As Exception
            exception_string = ex.Message
            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)
        End Try
        Return exception_string
    End Function
    ''' <summary>
    ''' The same row object passed in is changed and returned, which is why
    ''' check_and_update_tester_group_version can pass a tester row and then read the new values
    ''' from it.
    ''' </summary>
    Private Function get_tester_datarow_from_stream(ByVal tester_ip_address As String, ByVal tester_port As Integer, ByVal drow_tester As DataRow) As DataRow
        Dim cls_parser As New cls_packet_parser(vsc_dataset)
        Dim received_packet_size As Integer = 51 'used the last know version (8/21/2015)... saves a few clicks!
        Dim byte_stream1(received_packet_size) As Byte 'first in sequence
        Dim byte_stream2(received_packet_size) As Byte 'second in sequence
        ' A failed connect throws out of connect_to_tester_and_read_data_stream, so the group 3
        ' read and the parsing below run only after a successful group 2 read.
        byte_stream1 = connect_to_tester_and_read_data_stream(tester_ip_address, tester_port, received_packet_size, cls_packet_data_definitions.CONST_group_number_2)
        If Not IsNothing(byte_stream1) Then
            byte_stream2 = connect_to_tester_and_read_data_stream(tester_ip_address, tester_port, received_packet_size, cls_packet_data_definitions.CONST_group_number_3)
            ' The tester is stamped with the datalogging MAC, which get_testers_to_poll later
            ' matches against on the special domain.
            drow_tester.Item("mac_address") = get_datalogging_mac_address()
            Dim group_number1_drow As DataRow
            Dim group_number2_drow As DataRow
            'parse fields and build data rows
            Dim byte_start_point As Integer = 1
            Dim bytes_to_read As Integer = 0
            Dim data_acquired_date As Date = Date.Now
            ' Only BASE fields are read here, in order_precedence order; that order decides each
            ' field's byte offset, so reordering the definitions shifts every later field.
            For Each drow_field As DataRow In vsc_dataset.qvscd_tester_field.Select("tester_type_code = 'BASE'", "order_precedence ASC")
                bytes_to_read = cls_parser.get_number_of_bytes_to_read(drow_field.Item("stream_data_type_code"), drow_field.Item("data_type_count"))


                'all fields come from array 1 but just the extract int values from array2 if it is a RDT polling tester
                'and the field is to be polled for rdt data
                group_number1_drow = cls_parser.parse_byte_stream(byte_stream1, -1, drow_field, byte_start_point, bytes_to_read, data_acquired_date)
                ' Both streams are parsed at the same offset with tester_id -1, because these rows
                ' only supply values to copy and are never saved.
                group_number2_drow = cls_parser.parse_byte_stream(byte_stream2, -1, drow_field, byte_start_point, bytes_to_read, data_acquired_date)
                ' Parsed rows are matched by field id; only the field with id 75 takes a value
                ' from both streams, group 2 into received_packet_size and group 3 into
                ' snapshot_received_packet_size, which get_received_packet_size later chooses
                ' between.
                Select Case group_number1_drow.Item("tester_field_id")
                    Case Is = 75
                        drow_tester.Item("received_packet_size") = group_number1_drow.Item("numeric_value")
                        drow_tester.Item("snapshot_received_packet_size") = group_number2_drow.Item("numeric_value")
                    Case Is = 78
                        drow_tester.Item("group_number") = group_number1_drow.Item("numeric_value")
                    Case Is = 57
                        drow_tester.Item("group_version") = group_number1_drow.Item("numeric_value")
                    Case Is = 58
                        drow_tester.Item("tester_type_code") = group_number1_drow.Item("string_value")
                    Case Is = 60
                        drow_tester.Item("tester_name") = group_number1_drow.Item("string_value")
                End Select
                ' Example: a field starting at 1 that needs 2 bytes moves the next start point to
                ' 1 + 2*3 = 7.
                byte_start_point = byte_start_point + (bytes_to_read * 3) 'records have to be spaced by 3X because the actual byte array has spaces inserted between each value
            Next 'field
        End If
        Return drow_tester
    End Function
    ''' <summary>
    ''' Opens a new connection for each call, sends the group's header bytes, does one read into a
    ''' buffer of received_packet_size + 1 bytes, and always closes the client in Finally.
    ''' </summary>
    Public Function connect_to_tester_and_read_data_stream(ByVal tester_ip_address As String, ByVal tester_port As Integer, ByVal received_packet_size As Integer, ByVal group_number As Integer) As Byte()
        Dim nn_tcpclient As New TcpClient()
        Dim arr_packet_data(received_packet_size) As Byte
        Dim timeout_in_seconds As Integer = 5
        Dim starting_point_of_array As Integer = 0 '0-based array
        Dim myAsync As IAsyncResult = nn_tcpclient.BeginConnect(tester_ip_address, tester_port, Nothing, Nothing)
        ' The connect waits at most 5 seconds; the same limit is then applied to the stream's read
        ' and write timeouts.
        Dim connected As Boolean = myAsync.AsyncWaitHandle.WaitOne((timeout_in_seconds * 1000), True)
        Try
            If Not connected Then
                nn_tcpclient.Close()
                arr_packet_data = Nothing
                ' Timeouts surface as ApplicationException, which poll_testers treats as a
                ' connection failure without writing to the error log.
                Throw New ApplicationException("Failed to connect tester.")
            Else
                nn_tcpclient.EndConnect(myAsync)
                Dim netstream As System.IO.Stream = nn_tcpclient.GetStream()
                netstream.ReadTimeout = timeout_in_seconds * 1000
                netstream.WriteTimeout = timeout_in_seconds * 1000
                If netstream.CanRead Then

                    ' The header sent decides which group the tester replies with, so the same
                    ' address and port return different data for group 2 and group 3.
                    Dim int_arr_header_bytes() As Byte = cls_packet_data_definitions.get_header_bytes(group_number)
                    netstream.Write(int_arr_header_bytes, starting_point_of_array, int_arr_header_bytes.Length)

                    Dim iNoOfBytes As Int16
                    iNoOfBytes = netstream.Read(arr_packet_data, starting_point_of_array, received_packet_size)
                Else
                    Throw New ApplicationException("Cannot read data from tester. Please make sure no other computers are logging to the tester.")
                End If
            End If
        Finally
            nn_tcpclient.Close()
        End Try
        Return arr_packet_data

    End Function
    ''' <summary>
    ''' Returns CONST_CONNECTION_NO_CHANGE unless the viewed tester's status flips. Example: the
    ''' viewed tester shows CONNECTION_BAD and now polls cleanly, so CONNECTION_OK is returned; if
    ''' it shows CONNECTION_OK and fails, CONNECTION_BAD is returned.
    ''' </summary>
    Public Function poll_testers(ByVal interval_iteration_in_minutes As Integer, ByVal group_number As Integer, ByVal tester_id_being_viewed As Integer, ByVal status_of_tester_being_viewed As String) As String
        Dim result_of_poll As String = CONST_CONNECTION_NO_CHANGE
        Try
            check_and_update_admin_tables_if_needed()

            Dim tester_id As Integer = -1
            Dim drow_tester As dset_vsc.qvscd_testerRow

            ' Each tester has its own Try, so one tester failing marks only that tester and the
            ' loop moves on to the rest.
            For Each drow_tester In get_testers_to_poll(interval_iteration_in_minutes, tester_id_being_viewed, group_number)
                Try
                    ' data_entry is emptied before and after each tester, so Update saves only the
                    ' rows parsed for the current tester.
                    vsc_dataset.qvscd_data_entry.Rows.Clear()
                    'determine how much data to pull from ethernet
                    Dim received_packet_size As Integer = get_received_packet_size(drow_tester, group_number)
                    'read data stream from ethernet
                    Dim data_stream_array() As Byte = connect_to_tester_and_read_data_stream(drow_tester.Item("ip_address"), drow_tester.Item("port"), received_packet_size + 14, group_number)
                    'save tester id for parser
                    tester_id = drow_tester.Item("tester_id")

                    'parse fields and build data rows
                    Dim byte_start_point As Integer = 1
                    Dim bytes_to_read As Integer = 0
                    Dim parsed_field_drow As DataRow
                    Dim data_acquired_date As Date = Date.Now
                    Dim mode As String = ""
                    ' Fields are BASE plus the tester's own type, limited to versions up to its
                    ' stored group_version and to group 0 or the polled group; order_precedence
                    ' fixes the byte layout, so the offsets below depend on this sort.
                    For Each drow_field As DataRow In vsc_dataset.qvscd_tester_field.Select("tester_type_code in ('BASE', '" & drow_tester.Item("tester_type_code") & "') AND group_version <= " & drow_tester.Item("group_version") & " AND group_number in (0," & group_number & ")", "order_precedence ASC")
                        bytes_to_read = cls_parser.get_number_of_bytes_to_read(drow_field.Item("stream_data_type_code"), drow_field.Item("data_type_count"))

                        parsed_field_drow = cls_parser.parse_byte_stream(data_stream_array, tester_id, drow_field, byte_start_point, bytes_to_read, data_acquired_date)

                        ' A field that the parser returns as Nothing is skipped, but its bytes
                        ' still advance byte_start_point, so later offsets stay aligned.
                        If Not IsNothing(parsed_field_drow) Then
                            vsc_dataset.qvscd_data_entry.Rows.Add(parsed_field_drow)

                            If drow_field.Item("field_name").Equals("mode") Then
                                mode = parsed_field_drow.Item("string_value")
                            ElseIf drow_field.Item("field_name").Equals("group_version") Then
                                ' When the stream reports a higher group_version, the tester's
                                ' definition is refreshed through a second pair of reads during
                                ' this poll.
                                check_and_update_tester_group_version(drow_tester, parsed_field_drow.Item("numeric_value"))
                            End If
                        End If

                        byte_start_point = byte_start_point + (bytes_to_read * 3) 'records have to be spaced by 3X because the actual byte array has spaces inserted between each value
                    Next 'field

                    ' Saves the parsed entries, subject to the STOP-mode rule in update_entry_row.
                    update_entry_row(mode, drow_tester)

                    vsc_dataset.qvscd_data_entry.Rows.Clear()
                    ' Runs only after parsing and saving succeed; an exception before this point
                    ' sends the tester to a Catch that marks it not connected instead.
                    stored_procedures.qvscs_update_tester_is_connection_ok(drow_tester.Item("tester_id"), True)
                    'used to update the status of the tester if it is shown on the screen
                    If tester_id_being_viewed = drow_tester.Item("tester_id") And status_of_tester_being_viewed = CONST_CONNECTION_BAD Then
                        result_of_poll = CONST_CONNECTION_OK
                    End If
                Catch ex As ApplicationException

                    ' Connection-type failures mark the tester bad without an error-log entry,
                    ' unlike the general Exception branch below.
                    update_tester_is_connection_ok_to_false(drow_tester.Item("tester_id"), drow_tester.Item("tester_name"), ex)
                    'used to update the status of the tester if it is shown on the screen
                    If tester_id_being_viewed = drow_tester.Item("tester_id") And status_of_tester_being_viewed = CONST_CONNECTION_OK Then
                        result_of_poll = CONST_CONNECTION_BAD
                    End If
                Catch ex As Exception
                    error_logger.WriteErrorToFile("Tester ID: " & drow_tester.Item("tester_id") & ", Tester Name: " & drow_tester.Item("tester_name") & vbCr & vbLf & ex.Message, ex.StackTrace)
                    update_tester_is_connection_ok_to_false(drow_tester.Item("tester_id"), drow_tester.Item("tester_name"), ex)
                    'used to update the status of the tester if it is shown on the screen
                    If tester_id_being_viewed = drow_tester.Item("tester_id") And status_of_tester_being_viewed = CONST_CONNECTION_OK Then
                        result_of_poll = CONST_CONNECTION_BAD
                    End If
                End Try
            Next 'tester
        Catch ex As Exception
            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)
        End Try
        Return result_of_poll

    End Function
    ''' <summary>
    ''' A failure to record the status is caught here, so poll_testers keeps going; the tester's
    ''' original exception is what gets logged.
    ''' </summary>
    Private Sub update_tester_is_connection_ok_to_false(ByVal tester_id As Integer, ByVal tester_name As String, ByVal e As Exception)
        Try
            stored_procedures.qvscs_update_tester_is_connection_ok(tester_id, False)
        Catch ex As Exception
            error_logger.WriteErrorToFile("Tester ID: " & tester_id & ", Tester Name: " & tester_name & vbCr & vbLf & e.Message, e.StackTrace)
        End Try
    End Sub
    Private Sub check_and_update_tester_group_version(ByVal drow_tester As dset_vsc.qvscd_testerRow, ByVal stream_group_version As Integer)
        ' The refresh runs only when the stored version is older and the row is not flagged
        ' group_version_out_of_date.
        If drow_tester.Item("group_version") < stream_group_version And drow_tester.Item("group_version_out_of_date") = False Then
            Try
                ' The reads change the tester row in place, and the stored procedure then writes
                ' its type, version and both packet sizes to the database.
                drow_tester = get_tester_datarow_from_stream(drow_tester.Item("ip_address"), drow_tester.Item("port"), drow_tester)
                stored_procedures.qvscs_update_tester_group_version_and_receieved_packet_sizes(drow_tester.Item("tester_id"), drow_tester.Item("tester_type_code"), drow_tester.Item("group_version"), drow_tester.Item("received_packet_size"), drow_tester.Item("snapshot_received_packet_size"))
            Catch ex As Exception
                error_logger.WriteErrorToFile("Tester ID: " & drow_tester.Item("tester_id") & ", Tester Name: " & drow_tester.Item("tester_name") & vbCr & vbLf & ex.Message, ex.StackTrace)
            End Try

        End If
    End Sub
    Private Function get_last_mode_entry(ByVal tester_id As Integer) As String
        Dim last_mode_set_in_database As String = ""
        ' The stored procedure returns the mode through the ByRef argument, and an empty string
        ' remains when nothing is written to it.
        stored_procedures.qvscs_get_last_mode_entry(tester_id, last_mode_set_in_database)
        Return last_mode_set_in_database
    End Function
    Private Sub update_entry_row(ByVal mode As String, ByVal tester As dset_vsc.qvscd_testerRow)
        ' In STOP mode entries are saved only when the last stored mode is not STOP, so a run of
        ' STOP polls stores a single set of rows.
        If mode.Equals("STOP") Then
            If Not Me.get_last_mode_entry(tester.Item("tester_id")).Equals("STOP") Then
                Me.Qvscd_data_entryTableAdapter.Update(Me.vsc_dataset.qvscd_data_entry)
            End If
        Else
            Me.Qvscd_data_entryTableAdapter.Update(Me.vsc_dataset.qvscd_data_entry)
        End If
    End Sub
    ''' <summary>
    ''' Builds a SQL-style list of interval codes whose value divides the minute count. Example:
    ''' intervals coded 'A' with value 5 and 'B' with value 15; 15 minutes gives "('A','B')" and 10
    ''' minutes gives "('A')". When no value divides the count, the result is "()".
    ''' </summary>
    Private Function build_interval_string(ByVal interval_iteration_in_minutes) As String
        build_interval_string = "("

        For Each qvsca_interval_drow As dset_vsc.qvsca_intervalRow In vsc_dataset.qvsca_interval.Rows
            If (interval_iteration_in_minutes Mod qvsca_interval_drow("value")) = 0 Then
                If build_interval_string.Length > 1 Then
                    build_interval_string = build_interval_string & ","
                End If
                build_interval_string = build_interval_string & "'" & qvsca_interval_drow("interval_code") & "'"
            End If
        Next

        build_interval_string = build_interval_string & ")"
    End Function
    ''' <summary>
    ''' Group 2 uses received_packet_size; any other group number uses
    ''' snapshot_received_packet_size, both filled by get_tester_datarow_from_stream.
    ''' </summary>
    Private Function get_received_packet_size(ByVal drow_tester, ByVal group_number)
        If group_number = cls_packet_data_definitions.CONST_group_number_2 Then
            Return drow_tester("received_packet_size")
        Else
            Return drow_tester("snapshot_received_packet_size")
        End If
    End Function

End Class
