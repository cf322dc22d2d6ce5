Imports System.Data.SqlClient
Imports System.IO
Imports Ionic.Zip

Public Class cls_drametro_diagnostics
    Private _cls_database_data_transfer As New cls_database_data_transfer
    Private _dada_diagnostics_table As New dset_vsc_diagnosticsTableAdapters.qvscr_diagnostics_tableTableAdapter
    Private _dada_diagnostics_table_where_parameter As New dset_vsc_diagnosticsTableAdapters.qvscr_diagnostics_table_where_parameterTableAdapter
    Private _dset_vsc_diagnostics As New dset_vsc_diagnostics
    Private _dada_data_entry_dat_row_count As New dset_vsc_diagnosticsTableAdapters.qvscd_data_entry_dat_row_countTableAdapter
    Private _dtbl_data_entry_dat_row_count As New dset_vsc_diagnostics.qvscd_data_entry_dat_row_countDataTable
    Private _dada_data_entry_dat_min_max_id As New dset_vsc_diagnosticsTableAdapters.qvscd_data_entry_dat_minimum_and_maximum_idTableAdapter
    Private _dtbl_data_entry_dat_min_max_id As New dset_vsc_diagnostics.qvscd_data_entry_dat_minimum_and_maximum_idDataTable
    Private _dada_number_of_rows_to_parse As New dset_vsc_diagnosticsTableAdapters.qvsca_settingsTableAdapter
    Private _dtbl_number_of_rows_to_parse As New dset_vsc_diagnostics.qvsca_settingsDataTable
    Private _stored_procedures As New dset_vsc_diagnosticsTableAdapters.StoredProceduresTableAdapter

    ''' <summary>
    ''' Export all diagnostics tables into a zip file.
    ''' </summary>
    Public Function export_diagnostics(ByVal tester_id As Integer, ByVal from_date As Date, ByVal to_date As Date, ByVal export_file_location As String, Optional ByVal worker As System.ComponentModel.BackgroundWorker = Nothing) As String

        Dim error_message As String = ""
        Dim original_export_file As String = export_file_location
        Dim text_file As String = ""
        ' Keeps only the folder part, with its trailing separator, e.g. "C:\out\diag.zip" gives
        ' "C:\out\". The table text files go there, and original_export_file keeps the zip path.
        Dim pos As Integer = InStrRev(export_file_location, Path.DirectorySeparatorChar)
        export_file_location = Left(export_file_location, pos)

        Try
            ' If the table list cannot be read, nothing is exported and the exception message is
            ' returned.
            _dada_diagnostics_table.Fill(_dset_vsc_diagnostics.qvscr_diagnostics_table)
        Catch ex As Exception
            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)
            Return ex.Message
        End Try

        Using zip As New ZipFile
            For Each diagnostics_table_row As dset_vsc_diagnostics.qvscr_diagnostics_tableRow In _dset_vsc_diagnostics.qvscr_diagnostics_table.Rows
                ' A pending Cancel stops the export before the next table.
                If worker IsNot Nothing AndAlso worker.CancellationPending Then Exit For
                Try
                    ' The name has the form "<sort_order>. <table_name>.txt", e.g. "1.
                    ' qvscd_data_entry.txt". get_table_name depends on this shape when importing.
                    text_file = export_file_location & diagnostics_table_row("sort_order") & ". " & diagnostics_table_row("table_name") & ".txt"

                    ' export_data returns 0 on success. Any other code stops the export at this
                    ' table.
                    Dim where_clause As String = get_where_clause(diagnostics_table_row("diagnostics_table_id"), tester_id, from_date, to_date)
                    Dim success_code As Integer = _cls_database_data_transfer.export_data(get_server_name, get_select_statement(diagnostics_table_row) & If(where_clause = "", "", " where " & where_clause), text_file)
                    If success_code = 0 Then
                        'file exported, add to zip file and delete
                        zip.AddFile(text_file, "")
                        ' Saving after each file means the zip on disk holds every table exported
                        ' so far, even if a later table fails.
                        zip.Save(original_export_file)
                        ' The text file is deleted only after it has been saved into the zip.
                        File.Delete(text_file)
                    Else
                        error_message = "Error code " & success_code & vbLf & vbCr & text_file & " failed to export."
                        error_logger.WriteErrorToFile(error_message, "")
                        Return error_message
                    End If
                Catch ex As Exception
                    error_logger.WriteErrorToFile(text_file & " failed to export." & vbLf & vbCr & ex.Message, ex.StackTrace)
                    Return ex.Message
                End Try

            Next

        End Using

        ' An empty string means every table exported.
        Return error_message
    End Function

    ''' <summary>
    ''' Import the diagnostics zip file into the dat tables and transfer the data entry rows.
    ''' </summary>
    Public Function import_diagnostics(ByVal zip_file_name As String, Optional ByVal worker As System.ComponentModel.BackgroundWorker = Nothing) As String

        Dim error_message As String = ""
        Dim import_directory As String = ""

        Try

            import_directory = unpack_zip(zip_file_name)
            Dim import_files() As String = Directory.GetFiles(import_directory)

            ' Exactly three files are expected. Any other count imports nothing and returns "File
            ' format not recognized."
            If import_files.Length = 3 Then
                'file count passed
                For Each import_file As String In import_files

                    Dim file_name As String = ""
                    Dim pos As Integer = InStrRev(import_file, Path.DirectorySeparatorChar)
                    file_name = Right(import_file, import_file.Length - pos)

                    Dim table_name As String = get_table_name(file_name)

                    ' Each file loads into its matching "_dat" table. import_data returns a string
                    ' code, and "0" means success.
                    Dim success_code As String = _cls_database_data_transfer.import_data(get_server_name, get_database_name & ".dbo." & table_name, import_directory & "\" & file_name)
                    If success_code <> "0" Then
                        error_message = "Error code " & success_code & vbLf & vbCr & table_name & " failed to import."
                        error_logger.WriteErrorToFile(error_message, "")
                        Return error_message
                    End If
                Next

                ' These queries run only after all three dat tables are loaded.
                _dada_data_entry_dat_row_count.Fill_Row_Count(_dtbl_data_entry_dat_row_count)
                _dada_data_entry_dat_min_max_id.Fill_Minimum_and_Maximum_ID(_dtbl_data_entry_dat_min_max_id)
                _dada_number_of_rows_to_parse.Fill_By_number_of_data_entry_rows_to_import_per_pass(_dtbl_number_of_rows_to_parse)

                ' Each query must return at least one non-null row, or the conversion or Rows(0)
                ' throws and the Catch returns its message.
                Dim data_entry_dat_row_count As Integer = _dtbl_data_entry_dat_row_count.Rows(0)("row_count")
                Dim data_entry_dat_min_id As Integer = _dtbl_data_entry_dat_min_max_id.Rows(0)("minimum_id")
                Dim data_entry_dat_max_id As Integer = _dtbl_data_entry_dat_min_max_id.Rows(0)("maximum_id")
                Dim number_of_rows_to_parse As Integer = _dtbl_number_of_rows_to_parse.Rows(0)("number_of_data_entry_rows_to_import_per_pass")

                Dim temp_min_id As Integer = 0
                temp_min_id = data_entry_dat_min_id

                ' A pending Cancel stops the import here, before the cleanup changes the database's
                ' own tables. Once it has run, the passes run to the end.
                If worker IsNot Nothing AndAlso worker.CancellationPending Then Return error_message
                _stored_procedures.qvscs_data_import_cleanup()

                ' Passes start at the minimum id and step by the pass size, e.g. min 1, max 2500,
                ' pass 1000 calls with 1, 1001 and 2001, then stops at 3001. If min > max, no
                ' pass runs. The pass size must be positive for the loop to end.
                Do Until temp_min_id > data_entry_dat_max_id
                    'transfer the rows in passes and increment until we hit the maximum id
                    _stored_procedures.qvscs_data_import_data_entry_transfer(temp_min_id, number_of_rows_to_parse)
                    temp_min_id += number_of_rows_to_parse
                Loop
            Else
                error_message = "File format not recognized."
            End If

            ' The temp folder is removed when the import runs through, including the wrong file
            ' count. After an exception, a failed load or a Cancel it stays.
            Directory.Delete(import_directory, True)

        Catch ex As Exception
            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)
            Return ex.Message
        Finally
            ' This runs on every exit, including the early Return on a failed import, so the dat
            ' tables are cleared each time.
            _stored_procedures.qvscs_data_import_cleanup_delete_dat_tables()
        End Try

        Return error_message
    End Function

    ''' <summary>
    ''' Unzip the file to another local directory in the folder containing the zip file.
    ''' </summary>
    Private Function unpack_zip(ByVal zip_file_name As String) As String

        Dim unpack_directory As String = ""
        Dim pos As Integer = InStrRev(zip_file_name, Path.DirectorySeparatorChar)
        ' The unpack folder is "temp" beside the zip, e.g. "C:\in\diag.zip" gives "C:\in\temp".
        unpack_directory = Left(zip_file_name, pos)
        unpack_directory &= "temp"

        ' One trailing separator is forced so the StartsWith check cannot match a sibling folder
        ' such as "temp2".
        Dim unpack_root As String = Path.GetFullPath(unpack_directory).TrimEnd(Path.DirectorySeparatorChar) & Path.DirectorySeparatorChar

        Using zip As ZipFile = ZipFile.Read(zip_file_name)
            Dim e As ZipEntry
            For Each e In zip
                ' An entry resolving outside the folder, e.g. "..\x.txt", aborts the unpack before
                ' it is written. Earlier entries stay extracted.
                Dim entry_path As String = Path.GetFullPath(Path.Combine(unpack_root, e.FileName))
                If Not entry_path.StartsWith(unpack_root, StringComparison.OrdinalIgnoreCase) Then
                    Throw New IOException("Zip entry " & e.FileName & " lies outside the folder it is extracted to.")
                End If
                e.Extract(unpack_directory, ExtractExistingFileAction.OverwriteSilently)
            Next
        End Using

        Return unpack_directory

    End Function

    ''' <summary>
    ''' Get the select statement based off the row
    ''' </summary>
    Private Function get_select_statement(ByVal diagnostics_table_row As dset_vsc_diagnostics.qvscr_diagnostics_tableRow) As String

        Dim select_statement As String = ""

        Try
            ' "table_name.*" limits the columns to the exported table even when a join is added.
            select_statement = "select " & diagnostics_table_row("table_name") & ".* from " & get_database_name() & ".dbo." & diagnostics_table_row("table_name")

            ' qvscd_data_entry is joined to qvscd_tester_field on tester_field_id. Only data_entry
            ' columns are selected.
            If diagnostics_table_row("table_name").Equals("qvscd_data_entry") = True Then
                'special case for qvscd_data_entry
                select_statement = select_statement & " INNER JOIN " & get_database_name() & ".dbo.qvscd_tester_field ON " & get_database_name() & ".dbo.qvscd_data_entry.tester_field_id = " & get_database_name() & ".dbo.qvscd_tester_field.tester_field_id"
            End If

        Catch ex As Exception
            ' On error the statement built so far is returned and the export continues with it.
            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)
        End Try
        Return select_statement
    End Function

    ''' <summary>
    ''' Converts the file name without the directory into the dat table name
    ''' </summary>
    Private Function get_table_name(ByVal file_name_without_directory As String) As String

        ' Drops the first three characters and the ".txt", e.g. "1. qvscd_data_entry.txt" gives
        ' "qvscd_data_entry_dat". This assumes a one-digit sort order.
        file_name_without_directory = Right(file_name_without_directory, file_name_without_directory.Length - 3)
        Return Left(file_name_without_directory, file_name_without_directory.Length - 4) & "_dat"

    End Function

    ''' <summary>
    ''' Get the where clause for a specific diagnostics table
    ''' </summary>
    Private Function get_where_clause(ByVal diagnostics_table_id As Integer, ByVal tester_id As Integer, ByVal from_date As Date, ByVal to_date As Date) As String
        Dim where_clause As String = ""

        Dim additional_option_where_clause As String = ""

        Try

            _dada_diagnostics_table_where_parameter.FillBy_diagnostics_table_id(_dset_vsc_diagnostics.qvscr_diagnostics_table_where_parameter, diagnostics_table_id)

            If _dset_vsc_diagnostics.qvscr_diagnostics_table_where_parameter.Rows.Count > 0 Then

                For Each parameter_row As dset_vsc_diagnostics.qvscr_diagnostics_table_where_parameterRow In _dset_vsc_diagnostics.qvscr_diagnostics_table_where_parameter.Rows

                    Select Case parameter_row("field_name")
                        Case "entry_date"
                            ' Dates are inserted as text in the ISO 8601 format.
                            where_clause &= " " & parameter_row("field_name") & ">='" & from_date.ToString("yyyy-MM-dd'T'HH:mm:ss", Globalization.CultureInfo.InvariantCulture) & "'"
                            where_clause &= " AND"
                            where_clause &= " " & parameter_row("field_name") & "<='" & to_date.ToString("yyyy-MM-dd'T'HH:mm:ss", Globalization.CultureInfo.InvariantCulture) & "'"
                            where_clause &= " AND"
                        Case "group_number"
                            ' This OR is appended after the AND chain. Since AND binds tighter,
                            ' rows match either all AND conditions or group 3 for this tester.
                            additional_option_where_clause = " OR group_number=3 AND tester_id=" & tester_id
                        Case "tester_id"
                            where_clause &= " " & parameter_row("field_name") & "=" & tester_id
                            where_clause &= " AND"
                    End Select

                Next

                ' Drops the trailing " AND", e.g. " tester_id=5 AND" gives " tester_id=5".
                If where_clause <> "" Then
                    where_clause = Left(where_clause, Len(where_clause) - 4) 'remove AND
                    where_clause &= additional_option_where_clause
                End If

            End If

        Catch ex As Exception
            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)
        End Try
        Return where_clause
    End Function

End Class
