''' <summary>
''' Lets the user pick event types and hands a filter expression and a readable list of the choices
''' back to the main form. On load, the event type table is filled. When the settings table passed
''' in is empty, it is seeded with one selected row per event type. The grid's unbound checkbox
''' column reads and writes is_selected in that settings table, matched by event_type_code. Clicking
''' OK turns the settings into the two strings and sends them to the main form.
''' </summary>
Public Class frm_tester_event_type
    Private _frm_main As frm_main
    Private _dtbl_custom_events_settings As dset_vsc_presentation.custom_events_settingsDataTable

    Private _filter_string As String 'Required for filtering the strip chart results
    Private _display_string As String 'Required for displaying the results to the user.

    Public Sub New(ByVal frm_main As frm_main, ByVal dtbl_custom_events_settings As dset_vsc_presentation.custom_events_settingsDataTable)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _frm_main = frm_main
        _dtbl_custom_events_settings = dtbl_custom_events_settings

        ' The filter starts as the opening of an IN list, and build_filter_strings appends the
        ' quoted descriptions and the closing bracket to it.
        _filter_string = "description IN ("
        _display_string = "All"

    End Sub
    Private Sub build_filter_strings()
        Dim selected_count As Integer = 0

        ' Rows of both tables are matched by position, so this relies on the settings rows being
        ' in the same order as the event type rows, as populate_custom_events_settings adds them.
        ' Single quotes are doubled so each description is a valid quoted literal. For example,
        ' selecting only A and B out of three gives "description IN ('A', 'B')" and "A, B".
        For counter As Integer = 0 To Dset_vsc_presentation.qvscpr_event_type.Rows.Count - 1
            If _dtbl_custom_events_settings.Rows(counter)("is_selected") = True Then
                If selected_count = 0 Then
                    'If this is the first selected event, do not use a comma.
                    _filter_string = _filter_string & "'" & Replace(Dset_vsc_presentation.qvscpr_event_type.Rows(counter)("description").ToString(), "'", "''") & "'"
                    _display_string = Dset_vsc_presentation.qvscpr_event_type.Rows(counter)("description")
                Else
                    _filter_string = _filter_string & ", '" & Replace(Dset_vsc_presentation.qvscpr_event_type.Rows(counter)("description").ToString(), "'", "''") & "'"
                    _display_string = _display_string & ", " & Dset_vsc_presentation.qvscpr_event_type.Rows(counter)("description")
                End If
                selected_count = selected_count + 1
            End If
        Next

        'Add the closing bracket to our filter.
        _filter_string = _filter_string + ")"

        ' If every type is selected, the display becomes All and the filter is cleared. If none
        ' are selected, the display keeps its initial All, so the filter is also cleared.
        If Dset_vsc_presentation.qvscpr_event_type.Rows.Count = selected_count Then
            _display_string = "All"
        End If

        If _display_string.Equals("All") Then
            _filter_string = ""
        End If
    End Sub
    Private Sub populate_custom_events_settings()
        ' Seeding only an empty table keeps any selections already stored in it.
        If _dtbl_custom_events_settings.Rows.Count = 0 Then
            For Each row As dset_vsc_presentation.qvscpr_event_typeRow In Dset_vsc_presentation.qvscpr_event_type.Rows
                Dim custom_events_settings_row = _dtbl_custom_events_settings.Newcustom_events_settingsRow

                custom_events_settings_row("event_type_code") = row("event_type_code")
                custom_events_settings_row("description") = row("description")
                custom_events_settings_row("is_selected") = True

                _dtbl_custom_events_settings.Rows.Add(custom_events_settings_row)
            Next
        End If
    End Sub

    Private Sub frm_tester_event_type_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Binding is suspended while the tables are filled so the grid's unbound column, which
            ' looks up settings rows, is not queried before those rows exist.
            Qvscpr_event_typeBindingSource.SuspendBinding()
            Me.Qvscpr_event_typeTableAdapter.Fill(Me.Dset_vsc_presentation.qvscpr_event_type)

            populate_custom_events_settings()

            Qvscpr_event_typeBindingSource.ResumeBinding()
        Catch ex As Exception
            ' Errors are shown and logged, and the form stays open.
            MsgBox(ex.Message)
            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        build_filter_strings()
        _frm_main.set_event_type_filter(_filter_string, _display_string)
        Me.Close()
    End Sub

    Private Sub grd_event_type_CustomUnboundColumnData(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles grd_event_type.CustomUnboundColumnData
        ' The settings row is found by event_type_code with quotes doubled. rows(0) assumes the
        ' lookup returns at least one row.
        If e.Column.FieldName.Equals("custom_is_selected") And e.IsGetData Then
            Dim selected_row As System.Data.DataRow = Me.grd_event_type.GetDataRow(e.RowHandle)

            Dim criteria As String = "event_type_code = '" & Replace(selected_row.Item("event_type_code").ToString(), "'", "''") & "'"
            Dim rows() As System.Data.DataRow

            rows = _dtbl_custom_events_settings.Select(criteria)

            e.Value = rows(0).Item("is_selected")
        ElseIf e.Column.FieldName.Equals("custom_is_selected") And e.IsSetData Then
            Dim selected_row As System.Data.DataRow = Me.grd_event_type.GetDataRow(e.RowHandle)

            Dim criteria As String = "event_type_code = '" & Replace(selected_row.Item("event_type_code").ToString(), "'", "''") & "'"
            Dim rows() As System.Data.DataRow

            rows = _dtbl_custom_events_settings.Select(criteria)

            rows(0).Item("is_selected") = e.Value
        End If

    End Sub

End Class
