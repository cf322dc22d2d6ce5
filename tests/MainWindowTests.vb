Imports System.Reflection

''' <summary>
''' The main window as the application framework starts it (constructed, then shown so Load runs):
''' loaded against the database, or giving way to Configure PC when the database cannot be reached;
''' the menu items that follow an open tester; About; Exit.
''' </summary>
Public Class MainWindowTests

    ''' <summary>
    ''' Each test gets a fresh database and an override pointing at it.
    ''' </summary>
    Public Sub New()
        TestDatabase.Fresh()
    End Sub

    <Fact>
    Public Sub Start_fills_the_reference_tables_and_starts_the_one_minute_timer_and_Exit_closes_the_window()
        add_tester("Line 1")
        Dim main As New frm_main
        main.Show()

        Dim dset As dset_vsc_presentation = main.Dset_vsc_presentation
        ' The settings table is expected to load exactly one row.
        Assert.Equal(1, dset.qvsca_settings.Count)
        ' Counts are taken from the database itself, so this test does not depend on how many rows
        ' the template holds.
        Assert.Equal(CInt(TestDatabase.Scalar("SELECT count(*) FROM dbo.qvsca_data_type")), dset.qvsca_data_type.Count)
        Assert.Contains("T1", describe(dset.qvsca_tester_type, "tester_type_code"))
        Assert.Equal(CInt(TestDatabase.Scalar("SELECT count(*) FROM dbo.qvscpr_dash_style")), dset.qvscpr_dash_style.Count)
        Assert.Equal({"Line 1"}, describe(dset.qvscd_tester, "tester_name"))
        Assert.NotEmpty(dset.qvscd_tester_field)
        Assert.True(main.tmr_log_data.Enabled)
        ' 60000 ms is the one-minute interval.
        Assert.Equal(60000, main.tmr_log_data.Interval)

        main.ExitToolStripMenuItem.PerformClick()
        Assert.True(main.IsDisposed)
        ' Exit disposes the window and also stops the logging timer.
        Assert.False(main.tmr_log_data.Enabled)
    End Sub

    <Fact>
    Public Sub Without_a_reachable_database_the_start_opens_Configure_PC_whose_Exit_closes_the_main_window()
        ' The test relies on port 1 refusing the connection, so loading fails at once.
        Const closed_port As String = "Data Source=127.0.0.1,1;Initial Catalog=VirtualStripChart;User ID=dorsavel;Password=dorsavel"
        My.Settings.SetUserOverride("vscConnectionString", closed_port)
        Dim main As New frm_main
        main.Show()

        Dim configure_pc As frm_configure_pc = Application.OpenForms.OfType(Of frm_configure_pc)().Single()
        ' The data load failed and left the settings empty, yet the timer was still started.
        Assert.Empty(main.Dset_vsc_presentation.qvsca_settings)
        Assert.True(main.tmr_log_data.Enabled)
        ' Configure PC opens holding the connection string that failed.
        Assert.Equal(closed_port, configure_pc.tbox_connection_string.Text)

        configure_pc.ExitToolStripMenuItem.PerformClick()
        Assert.True(configure_pc.IsDisposed)
        ' Exit from Configure PC closes the main window as well.
        Assert.True(main.IsDisposed)
    End Sub

    <Fact>
    Public Sub Opening_a_tester_enables_its_menu_items_and_Close_disables_them()
        Dim tester_id As Integer = add_tester("Line 1")
        add_entries(tester_id & ", " & add_field("pressure") & ", 12, null, '2024-05-01 10:00', false")
        Using main As New frm_main
            main.Show()
            Dim items() As ToolStripMenuItem = {main.CloseToolStripMenuItem, main.ExportTableToolStripMenuItem,
                                                main.PrintGraphToolStripMenuItem, main.ExportDiagnosticsToolStripMenuItem}
            ' The four tester items start disabled, because no tester is open yet.
            Assert.All(items, Sub(item) Assert.False(item.Enabled))

            main.OpenToolStripMenuItem.PerformClick()
            Dim open As frm_open = Application.OpenForms.OfType(Of frm_open)().Single()
            ' The open form lists one tester, so Open is clicked without choosing a row, and it
            ' must show no message.
            Assert.Empty(Dialogs.Answering(Sub() open.OpenToolStripMenuItem.PerformClick()))
            Assert.True(open.IsDisposed)
            Assert.Equal(tester_id, main.drow_to_view.tester_id)
            Assert.All(items, Sub(item) Assert.True(item.Enabled))
            Assert.True(main.btn_refresh.Visible)

            main.CloseToolStripMenuItem.PerformClick()
            Assert.Null(main.drow_to_view)
            Assert.All(items, Sub(item) Assert.False(item.Enabled))
            ' Close clears the viewed tester, disables the items again and hides Refresh.
            Assert.False(main.btn_refresh.Visible)
            main.Close()
        End Using
    End Sub

    <Fact>
    Public Sub About_shows_the_programs_product_version_and_copyright()
        Dim program As Assembly = GetType(frm_main).Assembly
        Using main As New frm_main
            main.Show()
            main.AboutDorsaVelToolStripMenuItem.PerformClick()

            Dim about As frm_about = Application.OpenForms.OfType(Of frm_about)().Single()
            ' Each label is checked against the assembly's own attributes, so the test follows
            ' whatever the build declares.
            Assert.Equal(program.GetCustomAttribute(Of AssemblyProductAttribute)().Product, about.lbl_product_name.Text)
            Assert.Equal("Version " & program.GetName().Version.ToString(), about.lbl_version.Text)
            Assert.Equal(program.GetCustomAttribute(Of AssemblyCopyrightAttribute)().Copyright, about.lbl_copyright.Text)
            Assert.Equal(program.GetCustomAttribute(Of AssemblyDescriptionAttribute)().Description, about.tbox_description.Text)
            about.btn_ok.PerformClick()
            Assert.True(about.IsDisposed)
            main.Close()
        End Using
    End Sub
End Class
