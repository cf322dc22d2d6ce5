Imports System.IO
Imports Ionic.Zip

''' <summary>
''' Export Diagnostics, Import Data and Archive Data as the main window's menus run them: a tester's
''' rows written by bcp into a zip (one file per qvscr_diagnostics_table row), that zip loaded into
''' another database through the *_dat tables, and an archive marked for the five-minute delete.
''' </summary>
Public Class DiagnosticsTests
    Implements IDisposable

    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "dorsavel_diagnostics_" & Guid.NewGuid().ToString("N"))
    Private tester_id As Integer
    Private pressure As Integer
    Private serial As Integer

    Private Const readings As String = "SELECT tester_id, tester_field_id, numeric_value, string_value, entry_date, is_event FROM dbo.qvscd_data_entry "

    Public Sub New()
        TestDatabase.Fresh()
        Directory.CreateDirectory(folder)
        tester_id = add_tester("Line 1")
        Dim other As Integer = add_tester("Line 2")
        pressure = add_field("pressure")
        serial = add_field("serial", "group_number = 3")
        add_preferences(tester_id & ", " & pressure & ", '-16776961', 3, 'DASH', true, false", other & ", " & pressure & ", '-1', 2, 'SOLID', true, true")
        add_entries(tester_id & ", " & pressure & ", 10, null, '2024-04-30 23:00', false",
                    tester_id & ", " & pressure & ", 11, null, '2024-05-01 10:00', false",
                    other & ", " & pressure & ", 99, null, '2024-05-01 10:00', false",
                    tester_id & ", " & mode_field() & ", null, 'RUN', '2024-05-01 10:30', true",
                    tester_id & ", " & pressure & ", 12.5, null, '2024-05-01 11:00', false",
                    tester_id & ", " & serial & ", 4711, null, '2024-03-01 08:00', false",
                    tester_id & ", " & pressure & ", 13, null, '2024-05-03 09:00', false")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(folder, True)
    End Sub

    <Fact>
    Public Sub Export_Diagnostics_zips_one_file_per_diagnostics_table_with_the_open_testers_rows_in_the_range()
        Dim zip_file As String = Path.Combine(folder, "line1.zip")
        Using main As New frm_main
            Open_tester(main, 0)
            Assert.Equal({"Select the file location", "The tester has been exported successfully."}, export(main, zip_file))

            ' Cancel clicked as soon as the export starts: it stops before the next table and shows nothing.
            Dim cancelled As String = Path.Combine(folder, "cancelled.zip")
            Assert.Equal({"Select the file location"}, export(main, cancelled, True))
            Assert.True(Not File.Exists(cancelled) OrElse read_zip(cancelled).Count < 3)

            ' A diagnostics table that the database lacks: bcp fails, and its exit code is shown.
            TestDatabase.Execute("UPDATE dbo.qvscr_diagnostics_table SET table_name = 'qvscd_missing' WHERE diagnostics_table_id = 1")
            Assert.Equal("Error code 1" & vbLf & vbCr & Path.Combine(folder, "1. qvscd_missing.txt") & " failed to export.", export(main, Path.Combine(folder, "failed.zip")).Last())
            main.Close()
        End Using

        Dim files As Dictionary(Of String, DataTable) = read_zip(zip_file)
        Assert.Equal({"1. qvscd_tester.txt", "2. qvscd_tester_field_preference.txt", "3. qvscd_data_entry.txt"}, files.Keys.OrderBy(Function(k) k))
        Assert.Equal({tester_id & "|Line 1"}, describe(files("1. qvscd_tester.txt"), "tester_id", "tester_name"))
        Assert.Equal({tester_id & "|" & pressure & "|-16776961|3|DASH"}, describe(files("2. qvscd_tester_field_preference.txt"), "tester_id", "tester_field_id", "color", "line_thickness", "dash_style_code"))
        ' The range's readings and the tester's snapshot (group 3) readings, whatever their date.
        Assert.Equal({"2024-05-01 10:00|11|null", "2024-05-01 10:30|null|RUN", "2024-05-01 11:00|12.5|null", "2024-03-01 08:00|4711|null"},
                     describe(sorted(files("3. qvscd_data_entry.txt"), "data_entry_id"), "entry_date", "numeric_value", "string_value"))
    End Sub

    <Fact>
    Public Sub Import_Data_loads_an_exported_zip_into_another_database_in_passes_and_empties_the_staging_tables()
        Dim zip_file As String = Path.Combine(folder, "line1.zip")
        Assert.Equal("", New cls_drametro_diagnostics().export_diagnostics(tester_id, #4/1/2024#, #6/1/2024#, zip_file))
        Dim testers() As String = describe(TestDatabase.Table("SELECT * FROM dbo.qvscd_tester WHERE tester_id = " & tester_id))
        Dim preferences() As String = describe(TestDatabase.Table("SELECT tester_id, tester_field_id, color, line_thickness, dash_style_code, show_on_graph, show_on_table FROM dbo.qvscd_tester_field_preference WHERE tester_id = " & tester_id))
        Dim entries() As String = describe(TestDatabase.Table(readings & "WHERE tester_id = " & tester_id & " ORDER BY data_entry_id"))

        ' Another database with the same field definitions, taking two readings a pass: the exported ids
        ' 1-7 go in passes from 1, 3, 5 and 7.
        TestDatabase.Fresh()
        Assert.Equal(pressure, add_field("pressure"))
        Assert.Equal(serial, add_field("serial", "group_number = 3"))
        TestDatabase.Execute("UPDATE dbo.qvsca_settings SET number_of_data_entry_rows_to_import_per_pass = 2")

        ' Cancel clicked as soon as the import starts: the user is told, and the database is left as it was.
        Dim cancelled As New frm_import_diagnostics(zip_file)
        Assert.Equal({"The tester import has been canceled."}, Dialogs.Answering(Sub() run_until(Function() Not cancelled.background_worker.IsBusy,
                                                                                                  Sub()
                                                                                                      cancelled.Show()
                                                                                                      cancelled.btn_cancel.PerformClick()
                                                                                                  End Sub), DialogResult.OK))
        Assert.Equal(0, CInt(TestDatabase.Scalar("SELECT count(*) FROM dbo.qvscd_tester")))

        Using main As New frm_main
            main.Show()
            Dim texts As List(Of String) = Dialogs.Answering(Sub() run_until_closed(Of frm_import_diagnostics)(AddressOf main.ImportDataToolStripMenuItem.PerformClick),
                                                             Choosing_file(main.open_file_dialog, zip_file), DialogResult.OK)
            Assert.Equal({"Open", "The tester has been imported successfully."}, texts)
            main.Close()
        End Using

        Assert.Equal(testers, describe(TestDatabase.Table("SELECT * FROM dbo.qvscd_tester")))
        Assert.Equal(preferences, describe(TestDatabase.Table("SELECT tester_id, tester_field_id, color, line_thickness, dash_style_code, show_on_graph, show_on_table FROM dbo.qvscd_tester_field_preference")))
        Assert.Equal(entries, describe(TestDatabase.Table(readings & "ORDER BY data_entry_id")))
        Assert.Equal(0, CInt(TestDatabase.Scalar("SELECT (SELECT count(*) FROM dbo.qvscd_tester_dat) + (SELECT count(*) FROM dbo.qvscd_tester_field_preference_dat) + (SELECT count(*) FROM dbo.qvscd_data_entry_dat)")))
        Assert.False(Directory.Exists(Path.Combine(folder, "temp")))
    End Sub

    <Fact>
    Public Sub Import_Data_refuses_a_zip_without_three_files_or_with_one_that_bcp_cannot_load()
        Dim zip_file As String = Path.Combine(folder, "two.zip")
        Using zip As New ZipFile
            zip.AddEntry("1. qvscd_tester.txt", "")
            zip.AddEntry("2. qvscd_tester_field_preference.txt", "")
            zip.Save(zip_file)
        End Using
        Dim before() As String = describe(TestDatabase.Table(readings & "ORDER BY data_entry_id"))

        Dim texts As List(Of String) = Dialogs.Answering(Sub() run_until_closed(New frm_import_diagnostics(zip_file), Nothing), DialogResult.OK)

        Assert.Equal({"File format not recognized."}, texts)
        Assert.Equal(before, describe(TestDatabase.Table(readings & "ORDER BY data_entry_id")))
        Assert.False(Directory.Exists(Path.Combine(folder, "temp")))

        ' Three empty files: bcp fails on the first it loads, and its exit code is shown.
        Using zip As ZipFile = ZipFile.Read(zip_file)
            zip.AddEntry("3. qvscd_data_entry.txt", "")
            zip.Save()
        End Using
        texts = Dialogs.Answering(Sub() run_until_closed(New frm_import_diagnostics(zip_file), Nothing), DialogResult.OK)
        Assert.StartsWith("Error code 1" & vbLf & vbCr & "qvscd_", texts.Single())
        Assert.EndsWith("_dat failed to import.", texts.Single())
        Assert.Equal(before, describe(TestDatabase.Table(readings & "ORDER BY data_entry_id")))
    End Sub

    <Fact>
    Public Sub Archive_Data_exports_the_testers_rows_before_the_date_marks_them_and_the_five_minute_task_removes_them()
        Dim zip_file As String = Path.Combine(folder, "archive.zip")
        Using main As New frm_main
            main.Show()
            Dim texts As List(Of String) = archive(main, #5/2/2024#, zip_file)
            Assert.Equal({"Are you sure you want to archive data?", "Select the file location", "The tester has been archived successfully."}, texts)
            Assert.Equal({"True|2024-05-02 00:00"}, describe(TestDatabase.Table("SELECT is_deleted, max_deletion_date FROM dbo.qvscd_tester WHERE tester_id = " & tester_id)))
            Assert.Equal({"2024-04-30 23:00", "2024-05-01 10:00", "2024-05-01 10:30", "2024-05-01 11:00", "2024-03-01 08:00"},
                         describe(sorted(read_zip(zip_file)("3. qvscd_data_entry.txt"), "data_entry_id"), "entry_date"))

            main._background_worker_delete_testers.RunWorkerAsync()
            Do While main._background_worker_delete_testers.IsBusy
                Application.DoEvents()
            Loop
            main.Close()
        End Using

        Assert.Equal({"2024-05-01 10:00|99", "2024-05-03 09:00|13"}, describe(TestDatabase.Table(readings & "ORDER BY entry_date"), "entry_date", "numeric_value"))
        Assert.Equal({"False|null"}, describe(TestDatabase.Table("SELECT is_deleted, max_deletion_date FROM dbo.qvscd_tester WHERE tester_id = " & tester_id)))
    End Sub

    <Fact>
    Public Sub Archive_Data_marks_nothing_when_cancelled_or_when_bcp_fails()
        Dim zip_file As String = Path.Combine(folder, "archive.zip")
        Using main As New frm_main
            main.Show()
            ' Cancel clicked as soon as the archive starts: it stops before the next table and shows nothing.
            Assert.Equal({"Are you sure you want to archive data?", "Select the file location"}, archive(main, #5/2/2024#, Path.Combine(folder, "cancelled.zip"), True))

            ' The first diagnostics table is one the database lacks: bcp's query fails and writes no file.
            ' Every row is rewritten, so the tables are still read in the same order.
            TestDatabase.Execute("UPDATE dbo.qvscr_diagnostics_table SET table_name = CASE diagnostics_table_id WHEN 1 THEN 'qvscd_missing' ELSE table_name END")
            Dim texts As List(Of String) = archive(main, #5/2/2024#, zip_file)
            main.Close()
            Assert.Equal({"Are you sure you want to archive data?", "Select the file location",
                          "Error code 1" & vbLf & vbCr & Path.Combine(folder, "1. qvscd_missing.txt") & " failed to export."}, texts)
        End Using

        Assert.Equal({"False|null"}, describe(TestDatabase.Table("SELECT is_deleted, max_deletion_date FROM dbo.qvscd_tester WHERE tester_id = " & tester_id)))
        Assert.False(File.Exists(zip_file))
    End Sub

    ''' <summary>
    ''' Export Diagnostics for the open tester from 5/1/2024 to 5/2/2024, saved as zip_file (and cancelled
    ''' at once when cancel is set); returns the message texts (the save dialog, the result).
    ''' </summary>
    Private Function export(ByVal main As frm_main, ByVal zip_file As String, Optional ByVal cancel As Boolean = False) As List(Of String)
        Dialogs.Answering(Sub() main.ExportDiagnosticsToolStripMenuItem.PerformClick(), DialogResult.No)
        Dim export_form As frm_export_diagnotics_date_range = Application.OpenForms.OfType(Of frm_export_diagnotics_date_range)().Single()
        export_form.de_min_date.DateTime = #5/1/2024#
        export_form.de_max_date.DateTime = #5/2/2024#
        Return Dialogs.Answering(Sub() run_until_closed(export_form, Sub() click_ok(export_form.btn_ok, cancel)), Choosing_file(export_form.save_file_dialog, zip_file), DialogResult.OK)
    End Function

    ''' <summary>
    ''' Tools > Archive Data: the tester chosen on the first step, the date on the second, confirmed and
    ''' saved as zip_file (and cancelled at once when cancel is set); returns the message texts (the
    ''' confirmation, the save dialog, the result).
    ''' </summary>
    Private Function archive(ByVal main As frm_main, ByVal prior_to As Date, ByVal zip_file As String, Optional ByVal cancel As Boolean = False) As List(Of String)
        main.ArchiveDataToolStripMenuItem.PerformClick()
        Dim first As frm_archive_data = Application.OpenForms.OfType(Of frm_archive_data)().Single()
        first.Qvscd_testerBindingSource.Position = first.Qvscd_testerBindingSource.Find("tester_id", tester_id)
        first.btn_ok.PerformClick()
        Dim second As frm_archive_data_2 = Application.OpenForms.OfType(Of frm_archive_data_2)().Single()
        Assert.Equal("Line 1", second.txt_tester_name.Text)
        second.dtp_delete_data_prior_to_date.Value = prior_to
        Dim texts As List(Of String) = Dialogs.Answering(Sub() run_until(Function() Not second.background_worker.IsBusy AndAlso second.btn_ok.Text <> "Cancel" OrElse second.IsDisposed, Sub() click_ok(second.btn_ok, cancel)),
                                                         DialogResult.Yes, Choosing_file(second.save_file_dialog, zip_file), DialogResult.OK)
        If Not second.IsDisposed Then second.Close()
        Return texts
    End Function

    ''' <summary>Clicks OK, and when cancel is set clicks it again, as Cancel, once the work has started.</summary>
    Private Sub click_ok(ByVal ok As Button, ByVal cancel As Boolean)
        ok.PerformClick()
        If cancel Then ok.PerformClick()
    End Sub

    ''' <summary>Runs the step (when given, else shows the form), then pumps messages until the form has closed.</summary>
    Private Sub run_until_closed(ByVal form As Form, ByVal step_to_run As Action)
        run_until(Function() form.IsDisposed, If(step_to_run, New Action(AddressOf form.Show)))
    End Sub

    Private Sub run_until_closed(Of T As Form)(ByVal step_to_run As Action)
        run_until(Function() Not Application.OpenForms.OfType(Of T)().Any(), step_to_run)
    End Sub

    ''' <summary>
    ''' Runs the step and pumps messages until done. The step runs as under Application.Run, where a
    ''' background worker reports its completion on the window thread.
    ''' </summary>
    Private Sub run_until(ByVal done As Func(Of Boolean), ByVal step_to_run As Action)
        Threading.SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        step_to_run()
        Dim give_up As Date = Now.AddSeconds(60)
        Do Until done()
            If Now > give_up Then Throw New TimeoutException("The job did not finish within a minute.")
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>Each file of the zip, read back as the table bcp wrote to it.</summary>
    Private Function read_zip(ByVal zip_file As String) As Dictionary(Of String, DataTable)
        Dim files As New Dictionary(Of String, DataTable)
        Using zip As ZipFile = ZipFile.Read(zip_file)
            For Each entry As ZipEntry In zip
                Using stream As New MemoryStream
                    entry.Extract(stream)
                    stream.Position = 0
                    Dim table As New DataTable
                    table.ReadXml(stream)
                    files.Add(entry.FileName, table)
                End Using
            Next
        End Using
        Return files
    End Function

    Private Function sorted(ByVal table As DataTable, ByVal column As String) As DataTable
        table.DefaultView.Sort = column
        Return table.DefaultView.ToTable()
    End Function
End Class
