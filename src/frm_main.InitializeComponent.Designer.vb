Partial Class frm_main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim SwiftPlotDiagram1 As DevExpress.XtraCharts.SwiftPlotDiagram = New DevExpress.XtraCharts.SwiftPlotDiagram
        Dim SwiftPlotSeriesView1 As DevExpress.XtraCharts.SwiftPlotSeriesView = New DevExpress.XtraCharts.SwiftPlotSeriesView
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ExportTableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintGraphToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConfigureTestersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConfigurePCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.ExportDiagnosticsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImportDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.ArchiveDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AdminToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TesterTypeSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TesterFieldSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TesterFieldTypeSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.TesterFieldLookupValuesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DefaultTesterFieldPreferencesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.EventTypeSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IntervalSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.DiagnosticsTableSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DiagnosticsFieldSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.ExecuteSQLScriptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpGuideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.AboutDorsaVelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Dset_vsc_presentation = New DorsaVel.dset_vsc_presentation
        Me.Qvscv_tester_informationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Qvscv_tester_informationGridControl = New DevExpress.XtraGrid.GridControl
        Me.grd_tester = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.coltester_id = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltester_name = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltester_type = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colinterval = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colcommunication_to_tester_established = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ce_recording_enabled = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.colis_connection_ok = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ce_is_connection_ok = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.colmin_entry_date = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colmax_entry_date = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btn_refresh = New System.Windows.Forms.Button
        Me.lbl_refresh = New System.Windows.Forms.Label
        Me.btn_change_view = New System.Windows.Forms.Button
        Me.lbl_change_view = New System.Windows.Forms.Label
        Me.btn_tester_field_preferences = New System.Windows.Forms.Button
        Me.lbl_tester_field_preferences = New System.Windows.Forms.Label
        Me.btn_snapshot = New System.Windows.Forms.Button
        Me.lbl_snapshot = New System.Windows.Forms.Label
        Me.btn_zoom_in = New System.Windows.Forms.Button
        Me.lbl_zoom_in = New System.Windows.Forms.Label
        Me.btn_zoom_out = New System.Windows.Forms.Button
        Me.lbl_zoom_out = New System.Windows.Forms.Label
        Me.tab_control = New System.Windows.Forms.TabControl
        Me.tp_graph = New System.Windows.Forms.TabPage
        Me.lbl_no_data = New System.Windows.Forms.Label
        Me.chart = New DevExpress.XtraCharts.ChartControl
        Me.Qvscv_chartBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tp_table = New System.Windows.Forms.TabPage
        Me.pivot_grid_control = New DevExpress.XtraPivotGrid.PivotGridControl
        Me.QvscvpivottableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.fieldtesterid = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldentrydate = New DevExpress.XtraPivotGrid.PivotGridField
        Me.bound_time = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldfieldname = New DevExpress.XtraPivotGrid.PivotGridField
        Me.fieldfieldvalue = New DevExpress.XtraPivotGrid.PivotGridField
        Me.tp_events = New System.Windows.Forms.TabPage
        Me.btn_choose_event_types = New System.Windows.Forms.Button
        Me.lbl_event_type_filter = New System.Windows.Forms.Label
        Me.Qvscv_eventGridControl = New DevExpress.XtraGrid.GridControl
        Me.Qvscv_eventBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.grd_events = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.col_entry_date_time = New DevExpress.XtraGrid.Columns.GridColumn
        Me.de_entry_date = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
        Me.colfield_description = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldescription = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colvalue = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltotal_time = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltest_time = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colstep_time = New DevExpress.XtraGrid.Columns.GridColumn
        Me.view_chart = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ce_chart = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.view_table = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ce_table = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.Qvsca_settingsTableAdapter = New DorsaVel.dset_vsc_presentationTableAdapters.qvsca_settingsTableAdapter
        Me.Qvsca_data_typeTableAdapter = New DorsaVel.dset_vsc_presentationTableAdapters.qvsca_data_typeTableAdapter
        Me.Qvsca_tester_typeTableAdapter = New DorsaVel.dset_vsc_presentationTableAdapters.qvsca_tester_typeTableAdapter
        Me.Qvscpr_dash_styleTableAdapter = New DorsaVel.dset_vsc_presentationTableAdapters.qvscpr_dash_styleTableAdapter
        Me.Qvscd_testerTableAdapter = New DorsaVel.dset_vsc_presentationTableAdapters.qvscd_testerTableAdapter
        Me.Qvscd_tester_fieldTableAdapter = New DorsaVel.dset_vsc_presentationTableAdapters.qvscd_tester_fieldTableAdapter
        Me.Qvscd_tester_field_preferenceTableAdapter = New DorsaVel.dset_vsc_presentationTableAdapters.qvscd_tester_field_preferenceTableAdapter
        Me.Qvscv_tester_informationTableAdapter = New DorsaVel.dset_vsc_presentationTableAdapters.qvscv_tester_informationTableAdapter
        Me.Qvscv_chartTableAdapter = New DorsaVel.dset_vsc_presentationTableAdapters.qvscv_chartTableAdapter
        Me.Qvscv_base_alarms_by_testerTableAdapter = New DorsaVel.dset_vsc_presentationTableAdapters.qvscv_base_alarms_by_testerTableAdapter
        Me.Qvscv_pivot_tableTableAdapter = New DorsaVel.dset_vsc_presentationTableAdapters.qvscv_pivot_tableTableAdapter
        Me.Qvscv_eventTableAdapter = New DorsaVel.dset_vsc_presentationTableAdapters.qvscv_eventTableAdapter
        Me.tmr_log_data = New System.Windows.Forms.Timer(Me.components)
        Me._background_worker_log_data = New System.ComponentModel.BackgroundWorker
        Me._background_worker_delete_testers = New System.ComponentModel.BackgroundWorker
        Me.save_file_dialog = New System.Windows.Forms.SaveFileDialog
        Me.open_file_dialog = New System.Windows.Forms.OpenFileDialog
        Me.printing_system = New DevExpress.XtraPrinting.PrintingSystem
        Me.MenuStrip1.SuspendLayout()
        CType(Me.Dset_vsc_presentation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qvscv_tester_informationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qvscv_tester_informationGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd_tester, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ce_recording_enabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ce_is_connection_ok, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tab_control.SuspendLayout()
        Me.tp_graph.SuspendLayout()
        CType(Me.chart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SwiftPlotDiagram1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SwiftPlotSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qvscv_chartBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tp_table.SuspendLayout()
        CType(Me.pivot_grid_control, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QvscvpivottableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tp_events.SuspendLayout()
        CType(Me.Qvscv_eventGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qvscv_eventBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd_events, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.de_entry_date, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ce_chart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ce_table, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.AdminToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1008, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.CloseToolStripMenuItem, Me.ToolStripSeparator2, Me.ExportTableToolStripMenuItem, Me.PrintGraphToolStripMenuItem, Me.ToolStripSeparator3, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Enabled = False
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(149, 6)
        '
        'ExportTableToolStripMenuItem
        '
        Me.ExportTableToolStripMenuItem.Enabled = False
        Me.ExportTableToolStripMenuItem.Name = "ExportTableToolStripMenuItem"
        Me.ExportTableToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ExportTableToolStripMenuItem.Text = "Export Table"
        '
        'PrintGraphToolStripMenuItem
        '
        Me.PrintGraphToolStripMenuItem.Enabled = False
        Me.PrintGraphToolStripMenuItem.Name = "PrintGraphToolStripMenuItem"
        Me.PrintGraphToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.PrintGraphToolStripMenuItem.Text = "Print Graph"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(149, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConfigureTestersToolStripMenuItem, Me.ConfigurePCToolStripMenuItem, Me.ToolStripSeparator7, Me.ExportDiagnosticsToolStripMenuItem, Me.ImportDataToolStripMenuItem, Me.ToolStripSeparator11, Me.ArchiveDataToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'ConfigureTestersToolStripMenuItem
        '
        Me.ConfigureTestersToolStripMenuItem.Name = "ConfigureTestersToolStripMenuItem"
        Me.ConfigureTestersToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.ConfigureTestersToolStripMenuItem.Text = "Configure Testers"
        '
        'ConfigurePCToolStripMenuItem
        '
        Me.ConfigurePCToolStripMenuItem.Name = "ConfigurePCToolStripMenuItem"
        Me.ConfigurePCToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.ConfigurePCToolStripMenuItem.Text = "Configure PC"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(171, 6)
        '
        'ExportDiagnosticsToolStripMenuItem
        '
        Me.ExportDiagnosticsToolStripMenuItem.Enabled = False
        Me.ExportDiagnosticsToolStripMenuItem.Name = "ExportDiagnosticsToolStripMenuItem"
        Me.ExportDiagnosticsToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.ExportDiagnosticsToolStripMenuItem.Text = "Export Diagnostics"
        '
        'ImportDataToolStripMenuItem
        '
        Me.ImportDataToolStripMenuItem.Name = "ImportDataToolStripMenuItem"
        Me.ImportDataToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.ImportDataToolStripMenuItem.Text = "Import Data"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(171, 6)
        '
        'ArchiveDataToolStripMenuItem
        '
        Me.ArchiveDataToolStripMenuItem.Name = "ArchiveDataToolStripMenuItem"
        Me.ArchiveDataToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.ArchiveDataToolStripMenuItem.Text = "Archive Data"
        '
        'AdminToolStripMenuItem
        '
        Me.AdminToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TesterTypeSetupToolStripMenuItem, Me.TesterFieldSetupToolStripMenuItem, Me.TesterFieldTypeSetupToolStripMenuItem, Me.ToolStripSeparator1, Me.TesterFieldLookupValuesToolStripMenuItem, Me.DefaultTesterFieldPreferencesToolStripMenuItem, Me.ToolStripSeparator5, Me.EventTypeSetupToolStripMenuItem, Me.IntervalSetupToolStripMenuItem, Me.ToolStripSeparator6, Me.DiagnosticsTableSetupToolStripMenuItem, Me.DiagnosticsFieldSetupToolStripMenuItem, Me.ToolStripSeparator10, Me.ExecuteSQLScriptToolStripMenuItem})
        Me.AdminToolStripMenuItem.Name = "AdminToolStripMenuItem"
        Me.AdminToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.AdminToolStripMenuItem.Text = "Admin"
        '
        'TesterTypeSetupToolStripMenuItem
        '
        Me.TesterTypeSetupToolStripMenuItem.Name = "TesterTypeSetupToolStripMenuItem"
        Me.TesterTypeSetupToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.TesterTypeSetupToolStripMenuItem.Text = "Tester Type Setup"
        '
        'TesterFieldSetupToolStripMenuItem
        '
        Me.TesterFieldSetupToolStripMenuItem.Name = "TesterFieldSetupToolStripMenuItem"
        Me.TesterFieldSetupToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.TesterFieldSetupToolStripMenuItem.Text = "Tester Field Setup"
        '
        'TesterFieldTypeSetupToolStripMenuItem
        '
        Me.TesterFieldTypeSetupToolStripMenuItem.Name = "TesterFieldTypeSetupToolStripMenuItem"
        Me.TesterFieldTypeSetupToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.TesterFieldTypeSetupToolStripMenuItem.Text = "Tester Field Type Setup"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(243, 6)
        '
        'TesterFieldLookupValuesToolStripMenuItem
        '
        Me.TesterFieldLookupValuesToolStripMenuItem.Name = "TesterFieldLookupValuesToolStripMenuItem"
        Me.TesterFieldLookupValuesToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.TesterFieldLookupValuesToolStripMenuItem.Text = "Tester Field Lookup Values"
        '
        'DefaultTesterFieldPreferencesToolStripMenuItem
        '
        Me.DefaultTesterFieldPreferencesToolStripMenuItem.Name = "DefaultTesterFieldPreferencesToolStripMenuItem"
        Me.DefaultTesterFieldPreferencesToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.DefaultTesterFieldPreferencesToolStripMenuItem.Text = "Default Tester Field Preferences"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(243, 6)
        '
        'EventTypeSetupToolStripMenuItem
        '
        Me.EventTypeSetupToolStripMenuItem.Name = "EventTypeSetupToolStripMenuItem"
        Me.EventTypeSetupToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.EventTypeSetupToolStripMenuItem.Text = "Event Type Setup"
        '
        'IntervalSetupToolStripMenuItem
        '
        Me.IntervalSetupToolStripMenuItem.Name = "IntervalSetupToolStripMenuItem"
        Me.IntervalSetupToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.IntervalSetupToolStripMenuItem.Text = "Interval Setup"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(243, 6)
        '
        'DiagnosticsTableSetupToolStripMenuItem
        '
        Me.DiagnosticsTableSetupToolStripMenuItem.Name = "DiagnosticsTableSetupToolStripMenuItem"
        Me.DiagnosticsTableSetupToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.DiagnosticsTableSetupToolStripMenuItem.Text = "Diagnostics Table Setup"
        '
        'DiagnosticsFieldSetupToolStripMenuItem
        '
        Me.DiagnosticsFieldSetupToolStripMenuItem.Name = "DiagnosticsFieldSetupToolStripMenuItem"
        Me.DiagnosticsFieldSetupToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.DiagnosticsFieldSetupToolStripMenuItem.Text = "Diagnostics Field Setup"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(243, 6)
        '
        'ExecuteSQLScriptToolStripMenuItem
        '
        Me.ExecuteSQLScriptToolStripMenuItem.Name = "ExecuteSQLScriptToolStripMenuItem"
        Me.ExecuteSQLScriptToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.ExecuteSQLScriptToolStripMenuItem.Text = "Execute SQL Script"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpGuideToolStripMenuItem, Me.ToolStripSeparator9, Me.AboutDorsaVelToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'HelpGuideToolStripMenuItem
        '
        Me.HelpGuideToolStripMenuItem.Name = "HelpGuideToolStripMenuItem"
        Me.HelpGuideToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.HelpGuideToolStripMenuItem.Text = "Help Guide"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(156, 6)
        '
        'AboutDorsaVelToolStripMenuItem
        '
        Me.AboutDorsaVelToolStripMenuItem.Name = "AboutDorsaVelToolStripMenuItem"
        Me.AboutDorsaVelToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.AboutDorsaVelToolStripMenuItem.Text = "About DorsaVel"
        '
        'Dset_vsc_presentation
        '
        Me.Dset_vsc_presentation.DataSetName = "dset_vsc_presentation"
        Me.Dset_vsc_presentation.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Qvscv_tester_informationBindingSource
        '
        Me.Qvscv_tester_informationBindingSource.DataMember = "qvscv_tester_information"
        Me.Qvscv_tester_informationBindingSource.DataSource = Me.Dset_vsc_presentation
        '
        'Qvscv_tester_informationGridControl
        '
        Me.Qvscv_tester_informationGridControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Qvscv_tester_informationGridControl.DataSource = Me.Qvscv_tester_informationBindingSource
        Me.Qvscv_tester_informationGridControl.Location = New System.Drawing.Point(0, 27)
        Me.Qvscv_tester_informationGridControl.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.Qvscv_tester_informationGridControl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Qvscv_tester_informationGridControl.MainView = Me.grd_tester
        Me.Qvscv_tester_informationGridControl.Name = "Qvscv_tester_informationGridControl"
        Me.Qvscv_tester_informationGridControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ce_recording_enabled, Me.ce_is_connection_ok})
        Me.Qvscv_tester_informationGridControl.Size = New System.Drawing.Size(1008, 72)
        Me.Qvscv_tester_informationGridControl.TabIndex = 1
        Me.Qvscv_tester_informationGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grd_tester})
        '
        'grd_tester
        '
        Me.grd_tester.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coltester_id, Me.coltester_name, Me.coltester_type, Me.colinterval, Me.colcommunication_to_tester_established, Me.colis_connection_ok, Me.colmin_entry_date, Me.colmax_entry_date})
        Me.grd_tester.GridControl = Me.Qvscv_tester_informationGridControl
        Me.grd_tester.Name = "grd_tester"
        Me.grd_tester.OptionsBehavior.Editable = False
        Me.grd_tester.OptionsDetail.EnableMasterViewMode = False
        Me.grd_tester.OptionsMenu.EnableColumnMenu = False
        Me.grd_tester.OptionsMenu.EnableFooterMenu = False
        Me.grd_tester.OptionsMenu.EnableGroupPanelMenu = False
        Me.grd_tester.OptionsMenu.ShowDateTimeGroupIntervalItems = False
        Me.grd_tester.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.grd_tester.OptionsView.ShowGroupPanel = False
        '
        'coltester_id
        '
        Me.coltester_id.FieldName = "tester_id"
        Me.coltester_id.Name = "coltester_id"
        '
        'coltester_name
        '
        Me.coltester_name.Caption = "Tester Name"
        Me.coltester_name.FieldName = "tester_name"
        Me.coltester_name.Name = "coltester_name"
        Me.coltester_name.Visible = True
        Me.coltester_name.VisibleIndex = 0
        Me.coltester_name.Width = 200
        '
        'coltester_type
        '
        Me.coltester_type.Caption = "Tester Type"
        Me.coltester_type.FieldName = "tester_type"
        Me.coltester_type.Name = "coltester_type"
        Me.coltester_type.Visible = True
        Me.coltester_type.VisibleIndex = 1
        Me.coltester_type.Width = 150
        '
        'colinterval
        '
        Me.colinterval.Caption = "Interval"
        Me.colinterval.FieldName = "interval"
        Me.colinterval.Name = "colinterval"
        Me.colinterval.Visible = True
        Me.colinterval.VisibleIndex = 2
        Me.colinterval.Width = 120
        '
        'colcommunication_to_tester_established
        '
        Me.colcommunication_to_tester_established.AppearanceHeader.Options.UseTextOptions = True
        Me.colcommunication_to_tester_established.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colcommunication_to_tester_established.Caption = "Recording Enabled"
        Me.colcommunication_to_tester_established.ColumnEdit = Me.ce_recording_enabled
        Me.colcommunication_to_tester_established.FieldName = "communication_to_tester_established"
        Me.colcommunication_to_tester_established.Name = "colcommunication_to_tester_established"
        Me.colcommunication_to_tester_established.Visible = True
        Me.colcommunication_to_tester_established.VisibleIndex = 3
        Me.colcommunication_to_tester_established.Width = 110
        '
        'ce_recording_enabled
        '
        Me.ce_recording_enabled.AutoHeight = False
        Me.ce_recording_enabled.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.ce_recording_enabled.Name = "ce_recording_enabled"
        Me.ce_recording_enabled.PictureChecked = Global.DorsaVel.My.Resources.images.preferences_16x16
        Me.ce_recording_enabled.PictureUnchecked = Global.DorsaVel.My.Resources.images.stop_16x16
        '
        'colis_connection_ok
        '
        Me.colis_connection_ok.AppearanceHeader.Options.UseTextOptions = True
        Me.colis_connection_ok.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colis_connection_ok.Caption = "Connection OK?"
        Me.colis_connection_ok.ColumnEdit = Me.ce_is_connection_ok
        Me.colis_connection_ok.FieldName = "is_connection_ok"
        Me.colis_connection_ok.Name = "is_connection_ok"
        Me.colis_connection_ok.Visible = True
        Me.colis_connection_ok.VisibleIndex = 4
        Me.colis_connection_ok.Width = 100
        '
        'ce_is_connection_ok
        '
        Me.ce_is_connection_ok.AutoHeight = False
        Me.ce_is_connection_ok.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.ce_is_connection_ok.Name = "ce_is_connection_ok"
        Me.ce_is_connection_ok.PictureChecked = Global.DorsaVel.My.Resources.images.icon_mrgreen
        Me.ce_is_connection_ok.PictureUnchecked = Global.DorsaVel.My.Resources.images.icon_evil
        '
        'colmin_entry_date
        '
        Me.colmin_entry_date.Caption = "First Entry Date"
        Me.colmin_entry_date.FieldName = "colmin_entry_date"
        Me.colmin_entry_date.Name = "colmin_entry_date"
        Me.colmin_entry_date.UnboundType = DevExpress.Data.UnboundColumnType.DateTime
        Me.colmin_entry_date.Visible = True
        Me.colmin_entry_date.VisibleIndex = 5
        Me.colmin_entry_date.Width = 150
        '
        'colmax_entry_date
        '
        Me.colmax_entry_date.Caption = "Last Entry Date"
        Me.colmax_entry_date.FieldName = "colmax_entry_date"
        Me.colmax_entry_date.Name = "colmax_entry_date"
        Me.colmax_entry_date.UnboundType = DevExpress.Data.UnboundColumnType.DateTime
        Me.colmax_entry_date.Visible = True
        Me.colmax_entry_date.VisibleIndex = 6
        Me.colmax_entry_date.Width = 150
        '
        'btn_refresh
        '
        Me.btn_refresh.Location = New System.Drawing.Point(12, 105)
        Me.btn_refresh.Name = "btn_refresh"
        Me.btn_refresh.Size = New System.Drawing.Size(31, 23)
        Me.btn_refresh.TabIndex = 2
        Me.btn_refresh.Text = "↻"
        Me.btn_refresh.UseVisualStyleBackColor = True
        Me.btn_refresh.Visible = False
        '
        'lbl_refresh
        '
        Me.lbl_refresh.AutoSize = True
        Me.lbl_refresh.Location = New System.Drawing.Point(49, 110)
        Me.lbl_refresh.Name = "lbl_refresh"
        Me.lbl_refresh.Size = New System.Drawing.Size(79, 13)
        Me.lbl_refresh.TabIndex = 3
        Me.lbl_refresh.Text = "Refresh Screen"
        Me.lbl_refresh.Visible = False
        '
        'btn_change_view
        '
        Me.btn_change_view.Location = New System.Drawing.Point(162, 105)
        Me.btn_change_view.Name = "btn_change_view"
        Me.btn_change_view.Size = New System.Drawing.Size(31, 23)
        Me.btn_change_view.TabIndex = 4
        Me.btn_change_view.Text = "..."
        Me.btn_change_view.UseVisualStyleBackColor = True
        Me.btn_change_view.Visible = False
        '
        'lbl_change_view
        '
        Me.lbl_change_view.AutoSize = True
        Me.lbl_change_view.Location = New System.Drawing.Point(199, 110)
        Me.lbl_change_view.Name = "lbl_change_view"
        Me.lbl_change_view.Size = New System.Drawing.Size(67, 13)
        Me.lbl_change_view.TabIndex = 5
        Me.lbl_change_view.Text = "Change View"
        Me.lbl_change_view.Visible = False
        '
        'btn_tester_field_preferences
        '
        Me.btn_tester_field_preferences.Image = Global.DorsaVel.My.Resources.images.preferences_16x16
        Me.btn_tester_field_preferences.Location = New System.Drawing.Point(312, 105)
        Me.btn_tester_field_preferences.Name = "btn_tester_field_preferences"
        Me.btn_tester_field_preferences.Size = New System.Drawing.Size(31, 23)
        Me.btn_tester_field_preferences.TabIndex = 6
        Me.btn_tester_field_preferences.UseVisualStyleBackColor = True
        Me.btn_tester_field_preferences.Visible = False
        '
        'lbl_tester_field_preferences
        '
        Me.lbl_tester_field_preferences.AutoSize = True
        Me.lbl_tester_field_preferences.Location = New System.Drawing.Point(349, 110)
        Me.lbl_tester_field_preferences.Name = "lbl_tester_field_preferences"
        Me.lbl_tester_field_preferences.Size = New System.Drawing.Size(90, 13)
        Me.lbl_tester_field_preferences.TabIndex = 7
        Me.lbl_tester_field_preferences.Text = "Field Preferences"
        Me.lbl_tester_field_preferences.Visible = False
        '
        'btn_snapshot
        '
        Me.btn_snapshot.Image = Global.DorsaVel.My.Resources.images.record_16x16
        Me.btn_snapshot.Location = New System.Drawing.Point(462, 105)
        Me.btn_snapshot.Name = "btn_snapshot"
        Me.btn_snapshot.Size = New System.Drawing.Size(31, 23)
        Me.btn_snapshot.TabIndex = 8
        Me.btn_snapshot.UseVisualStyleBackColor = True
        Me.btn_snapshot.Visible = False
        '
        'lbl_snapshot
        '
        Me.lbl_snapshot.AutoSize = True
        Me.lbl_snapshot.Location = New System.Drawing.Point(499, 110)
        Me.lbl_snapshot.Name = "lbl_snapshot"
        Me.lbl_snapshot.Size = New System.Drawing.Size(52, 13)
        Me.lbl_snapshot.TabIndex = 9
        Me.lbl_snapshot.Text = "Snapshot"
        Me.lbl_snapshot.Visible = False
        '
        'btn_zoom_in
        '
        Me.btn_zoom_in.Location = New System.Drawing.Point(612, 105)
        Me.btn_zoom_in.Name = "btn_zoom_in"
        Me.btn_zoom_in.Size = New System.Drawing.Size(31, 23)
        Me.btn_zoom_in.TabIndex = 10
        Me.btn_zoom_in.Text = "+"
        Me.btn_zoom_in.UseVisualStyleBackColor = True
        Me.btn_zoom_in.Visible = False
        '
        'lbl_zoom_in
        '
        Me.lbl_zoom_in.AutoSize = True
        Me.lbl_zoom_in.Location = New System.Drawing.Point(649, 110)
        Me.lbl_zoom_in.Name = "lbl_zoom_in"
        Me.lbl_zoom_in.Size = New System.Drawing.Size(44, 13)
        Me.lbl_zoom_in.TabIndex = 11
        Me.lbl_zoom_in.Text = "Zoom In"
        Me.lbl_zoom_in.Visible = False
        '
        'btn_zoom_out
        '
        Me.btn_zoom_out.Location = New System.Drawing.Point(762, 105)
        Me.btn_zoom_out.Name = "btn_zoom_out"
        Me.btn_zoom_out.Size = New System.Drawing.Size(31, 23)
        Me.btn_zoom_out.TabIndex = 12
        Me.btn_zoom_out.Text = "-"
        Me.btn_zoom_out.UseVisualStyleBackColor = True
        Me.btn_zoom_out.Visible = False
        '
        'lbl_zoom_out
        '
        Me.lbl_zoom_out.AutoSize = True
        Me.lbl_zoom_out.Location = New System.Drawing.Point(799, 110)
        Me.lbl_zoom_out.Name = "lbl_zoom_out"
        Me.lbl_zoom_out.Size = New System.Drawing.Size(54, 13)
        Me.lbl_zoom_out.TabIndex = 13
        Me.lbl_zoom_out.Text = "Zoom Out"
        Me.lbl_zoom_out.Visible = False
        '
        'tab_control
        '
        Me.tab_control.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tab_control.Controls.Add(Me.tp_graph)
        Me.tab_control.Controls.Add(Me.tp_table)
        Me.tab_control.Controls.Add(Me.tp_events)
        Me.tab_control.Location = New System.Drawing.Point(0, 134)
        Me.tab_control.Name = "tab_control"
        Me.tab_control.SelectedIndex = 0
        Me.tab_control.Size = New System.Drawing.Size(1008, 596)
        Me.tab_control.TabIndex = 14
        '
        'tp_graph
        '
        Me.tp_graph.Controls.Add(Me.lbl_no_data)
        Me.tp_graph.Controls.Add(Me.chart)
        Me.tp_graph.Location = New System.Drawing.Point(4, 22)
        Me.tp_graph.Name = "tp_graph"
        Me.tp_graph.Padding = New System.Windows.Forms.Padding(3)
        Me.tp_graph.Size = New System.Drawing.Size(1000, 570)
        Me.tp_graph.TabIndex = 0
        Me.tp_graph.Text = "Graph"
        Me.tp_graph.UseVisualStyleBackColor = True
        '
        'lbl_no_data
        '
        Me.lbl_no_data.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbl_no_data.AutoSize = True
        Me.lbl_no_data.BackColor = System.Drawing.Color.White
        Me.lbl_no_data.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_no_data.Location = New System.Drawing.Point(330, 270)
        Me.lbl_no_data.Name = "lbl_no_data"
        Me.lbl_no_data.Size = New System.Drawing.Size(340, 20)
        Me.lbl_no_data.TabIndex = 1
        Me.lbl_no_data.Text = "There is no data in the selected date range."
        Me.lbl_no_data.Visible = False
        '
        'chart
        '
        Me.chart.DataSource = Me.Qvscv_chartBindingSource
        SwiftPlotDiagram1.AxisX.DateTimeMeasureUnit = DevExpress.XtraCharts.DateTimeMeasurementUnit.Minute
        SwiftPlotDiagram1.AxisX.DateTimeGridAlignment = DevExpress.XtraCharts.DateTimeMeasurementUnit.Minute
        SwiftPlotDiagram1.AxisY.Range.MinValue = 0
        SwiftPlotDiagram1.AxisY.Range.MaxValue = 100
        Me.chart.Diagram = SwiftPlotDiagram1
        Me.chart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chart.Location = New System.Drawing.Point(3, 3)
        Me.chart.Name = "chart"
        Me.chart.SeriesDataMember = "field_description"
        Me.chart.SeriesTemplate.ArgumentDataMember = "entry_date"
        Me.chart.SeriesTemplate.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.DateTime
        Me.chart.SeriesTemplate.ValueDataMembers.AddRange(New String() {"numeric_value"})
        Me.chart.SeriesTemplate.ValueScaleType = DevExpress.XtraCharts.ScaleType.Numerical
        Me.chart.SeriesTemplate.View = SwiftPlotSeriesView1
        Me.chart.Size = New System.Drawing.Size(994, 564)
        Me.chart.TabIndex = 0
        '
        'Qvscv_chartBindingSource
        '
        Me.Qvscv_chartBindingSource.DataMember = "qvscv_chart"
        Me.Qvscv_chartBindingSource.DataSource = Me.Dset_vsc_presentation
        '
        'tp_table
        '
        Me.tp_table.Controls.Add(Me.pivot_grid_control)
        Me.tp_table.Location = New System.Drawing.Point(4, 22)
        Me.tp_table.Name = "tp_table"
        Me.tp_table.Padding = New System.Windows.Forms.Padding(3)
        Me.tp_table.Size = New System.Drawing.Size(1000, 570)
        Me.tp_table.TabIndex = 1
        Me.tp_table.Text = "Table"
        Me.tp_table.UseVisualStyleBackColor = True
        '
        'pivot_grid_control
        '
        Me.pivot_grid_control.DataSource = Me.QvscvpivottableBindingSource
        Me.pivot_grid_control.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pivot_grid_control.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.fieldtesterid, Me.fieldentrydate, Me.bound_time, Me.fieldfieldname, Me.fieldfieldvalue})
        Me.pivot_grid_control.Location = New System.Drawing.Point(3, 3)
        Me.pivot_grid_control.Name = "pivot_grid_control"
        Me.pivot_grid_control.Size = New System.Drawing.Size(994, 564)
        Me.pivot_grid_control.TabIndex = 0
        Me.pivot_grid_control.Visible = False
        '
        'QvscvpivottableBindingSource
        '
        Me.QvscvpivottableBindingSource.DataMember = "qvscv_pivot_table"
        Me.QvscvpivottableBindingSource.DataSource = Me.Dset_vsc_presentation
        '
        'fieldtesterid
        '
        Me.fieldtesterid.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.fieldtesterid.AreaIndex = 0
        Me.fieldtesterid.Caption = "Tester ID"
        Me.fieldtesterid.FieldName = "tester_id"
        Me.fieldtesterid.Name = "fieldtesterid"
        Me.fieldtesterid.Visible = False
        '
        'fieldentrydate
        '
        Me.fieldentrydate.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldentrydate.AreaIndex = 0
        Me.fieldentrydate.Caption = "Entry Date"
        Me.fieldentrydate.FieldName = "entry_date"
        Me.fieldentrydate.Name = "fieldentrydate"
        '
        'bound_time
        '
        Me.bound_time.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.bound_time.AreaIndex = 1
        Me.bound_time.Caption = "Time"
        Me.bound_time.FieldName = "entry_date"
        Me.bound_time.Name = "bound_time"
        Me.bound_time.Visible = False
        '
        'fieldfieldname
        '
        Me.fieldfieldname.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldfieldname.AreaIndex = 0
        Me.fieldfieldname.Caption = "Field"
        Me.fieldfieldname.FieldName = "field_name"
        Me.fieldfieldname.Name = "fieldfieldname"
        '
        'fieldfieldvalue
        '
        Me.fieldfieldvalue.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldfieldvalue.AreaIndex = 0
        Me.fieldfieldvalue.Caption = "Value"
        Me.fieldfieldvalue.FieldName = "field_value"
        Me.fieldfieldvalue.Name = "fieldfieldvalue"
        '
        'tp_events
        '
        Me.tp_events.Controls.Add(Me.btn_choose_event_types)
        Me.tp_events.Controls.Add(Me.lbl_event_type_filter)
        Me.tp_events.Controls.Add(Me.Qvscv_eventGridControl)
        Me.tp_events.Location = New System.Drawing.Point(4, 22)
        Me.tp_events.Name = "tp_events"
        Me.tp_events.Padding = New System.Windows.Forms.Padding(3)
        Me.tp_events.Size = New System.Drawing.Size(1000, 570)
        Me.tp_events.TabIndex = 2
        Me.tp_events.Text = "Events"
        Me.tp_events.UseVisualStyleBackColor = True
        '
        'btn_choose_event_types
        '
        Me.btn_choose_event_types.Location = New System.Drawing.Point(6, 6)
        Me.btn_choose_event_types.Name = "btn_choose_event_types"
        Me.btn_choose_event_types.Size = New System.Drawing.Size(130, 23)
        Me.btn_choose_event_types.TabIndex = 0
        Me.btn_choose_event_types.Text = "Choose Event Types"
        Me.btn_choose_event_types.UseVisualStyleBackColor = True
        '
        'lbl_event_type_filter
        '
        Me.lbl_event_type_filter.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_event_type_filter.AutoEllipsis = True
        Me.lbl_event_type_filter.Location = New System.Drawing.Point(142, 11)
        Me.lbl_event_type_filter.Name = "lbl_event_type_filter"
        Me.lbl_event_type_filter.Size = New System.Drawing.Size(852, 13)
        Me.lbl_event_type_filter.TabIndex = 1
        Me.lbl_event_type_filter.Text = "Event Types: All"
        '
        'Qvscv_eventGridControl
        '
        Me.Qvscv_eventGridControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Qvscv_eventGridControl.DataSource = Me.Qvscv_eventBindingSource
        Me.Qvscv_eventGridControl.Location = New System.Drawing.Point(3, 35)
        Me.Qvscv_eventGridControl.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.Qvscv_eventGridControl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Qvscv_eventGridControl.MainView = Me.grd_events
        Me.Qvscv_eventGridControl.Name = "Qvscv_eventGridControl"
        Me.Qvscv_eventGridControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.de_entry_date, Me.ce_chart, Me.ce_table})
        Me.Qvscv_eventGridControl.Size = New System.Drawing.Size(994, 532)
        Me.Qvscv_eventGridControl.TabIndex = 2
        Me.Qvscv_eventGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grd_events})
        '
        'Qvscv_eventBindingSource
        '
        Me.Qvscv_eventBindingSource.DataMember = "qvscv_event"
        Me.Qvscv_eventBindingSource.DataSource = Me.Dset_vsc_presentation
        '
        'grd_events
        '
        Me.grd_events.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col_entry_date_time, Me.colfield_description, Me.coldescription, Me.colvalue, Me.coltotal_time, Me.coltest_time, Me.colstep_time, Me.view_chart, Me.view_table})
        Me.grd_events.GridControl = Me.Qvscv_eventGridControl
        Me.grd_events.Name = "grd_events"
        Me.grd_events.OptionsBehavior.Editable = False
        Me.grd_events.OptionsDetail.EnableMasterViewMode = False
        Me.grd_events.OptionsView.ShowGroupPanel = False
        '
        'col_entry_date_time
        '
        Me.col_entry_date_time.Caption = "Entry Date"
        Me.col_entry_date_time.ColumnEdit = Me.de_entry_date
        Me.col_entry_date_time.FieldName = "entry_date"
        Me.col_entry_date_time.Name = "col_entry_date_time"
        Me.col_entry_date_time.Visible = True
        Me.col_entry_date_time.VisibleIndex = 0
        Me.col_entry_date_time.Width = 150
        '
        'de_entry_date
        '
        Me.de_entry_date.AutoHeight = False
        Me.de_entry_date.DisplayFormat.FormatString = "g"
        Me.de_entry_date.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.de_entry_date.Name = "de_entry_date"
        '
        'colfield_description
        '
        Me.colfield_description.Caption = "Field"
        Me.colfield_description.FieldName = "field_description"
        Me.colfield_description.Name = "colfield_description"
        Me.colfield_description.Visible = True
        Me.colfield_description.VisibleIndex = 1
        Me.colfield_description.Width = 180
        '
        'coldescription
        '
        Me.coldescription.Caption = "Event Type"
        Me.coldescription.FieldName = "description"
        Me.coldescription.Name = "coldescription"
        Me.coldescription.Visible = True
        Me.coldescription.VisibleIndex = 2
        Me.coldescription.Width = 150
        '
        'colvalue
        '
        Me.colvalue.Caption = "Value"
        Me.colvalue.FieldName = "value"
        Me.colvalue.Name = "colvalue"
        Me.colvalue.Visible = True
        Me.colvalue.VisibleIndex = 3
        Me.colvalue.Width = 120
        '
        'coltotal_time
        '
        Me.coltotal_time.Caption = "Total Time"
        Me.coltotal_time.FieldName = "total_time"
        Me.coltotal_time.Name = "coltotal_time"
        Me.coltotal_time.Visible = True
        Me.coltotal_time.VisibleIndex = 4
        Me.coltotal_time.Width = 80
        '
        'coltest_time
        '
        Me.coltest_time.Caption = "Test Time"
        Me.coltest_time.FieldName = "test_time"
        Me.coltest_time.Name = "coltest_time"
        Me.coltest_time.Visible = True
        Me.coltest_time.VisibleIndex = 5
        Me.coltest_time.Width = 80
        '
        'colstep_time
        '
        Me.colstep_time.Caption = "Step Time"
        Me.colstep_time.FieldName = "step_time"
        Me.colstep_time.Name = "colstep_time"
        Me.colstep_time.Visible = True
        Me.colstep_time.VisibleIndex = 6
        Me.colstep_time.Width = 80
        '
        'view_chart
        '
        Me.view_chart.AppearanceHeader.Options.UseTextOptions = True
        Me.view_chart.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.view_chart.Caption = "View on Graph"
        Me.view_chart.ColumnEdit = Me.ce_chart
        Me.view_chart.FieldName = "view_chart"
        Me.view_chart.Name = "view_chart"
        Me.view_chart.UnboundType = DevExpress.Data.UnboundColumnType.[Boolean]
        Me.view_chart.Visible = True
        Me.view_chart.VisibleIndex = 7
        Me.view_chart.Width = 80
        '
        'ce_chart
        '
        Me.ce_chart.AutoHeight = False
        Me.ce_chart.Name = "ce_chart"
        '
        'view_table
        '
        Me.view_table.AppearanceHeader.Options.UseTextOptions = True
        Me.view_table.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.view_table.Caption = "View in Table"
        Me.view_table.ColumnEdit = Me.ce_table
        Me.view_table.FieldName = "view_table"
        Me.view_table.Name = "view_table"
        Me.view_table.UnboundType = DevExpress.Data.UnboundColumnType.[Boolean]
        Me.view_table.Visible = True
        Me.view_table.VisibleIndex = 8
        Me.view_table.Width = 80
        '
        'ce_table
        '
        Me.ce_table.AutoHeight = False
        Me.ce_table.Name = "ce_table"
        '
        'Qvsca_settingsTableAdapter
        '
        Me.Qvsca_settingsTableAdapter.ClearBeforeFill = True
        '
        'Qvsca_data_typeTableAdapter
        '
        Me.Qvsca_data_typeTableAdapter.ClearBeforeFill = True
        '
        'Qvsca_tester_typeTableAdapter
        '
        Me.Qvsca_tester_typeTableAdapter.ClearBeforeFill = True
        '
        'Qvscpr_dash_styleTableAdapter
        '
        Me.Qvscpr_dash_styleTableAdapter.ClearBeforeFill = True
        '
        'Qvscd_testerTableAdapter
        '
        Me.Qvscd_testerTableAdapter.ClearBeforeFill = True
        '
        'Qvscd_tester_fieldTableAdapter
        '
        Me.Qvscd_tester_fieldTableAdapter.ClearBeforeFill = True
        '
        'Qvscd_tester_field_preferenceTableAdapter
        '
        Me.Qvscd_tester_field_preferenceTableAdapter.ClearBeforeFill = True
        '
        'Qvscv_tester_informationTableAdapter
        '
        Me.Qvscv_tester_informationTableAdapter.ClearBeforeFill = True
        '
        'Qvscv_chartTableAdapter
        '
        Me.Qvscv_chartTableAdapter.ClearBeforeFill = True
        '
        'Qvscv_base_alarms_by_testerTableAdapter
        '
        Me.Qvscv_base_alarms_by_testerTableAdapter.ClearBeforeFill = True
        '
        'Qvscv_pivot_tableTableAdapter
        '
        Me.Qvscv_pivot_tableTableAdapter.ClearBeforeFill = True
        '
        'Qvscv_eventTableAdapter
        '
        Me.Qvscv_eventTableAdapter.ClearBeforeFill = True
        '
        'tmr_log_data
        '
        Me.tmr_log_data.Interval = 60000
        '
        'frm_main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.tab_control)
        Me.Controls.Add(Me.lbl_zoom_out)
        Me.Controls.Add(Me.btn_zoom_out)
        Me.Controls.Add(Me.lbl_zoom_in)
        Me.Controls.Add(Me.btn_zoom_in)
        Me.Controls.Add(Me.lbl_snapshot)
        Me.Controls.Add(Me.btn_snapshot)
        Me.Controls.Add(Me.lbl_tester_field_preferences)
        Me.Controls.Add(Me.btn_tester_field_preferences)
        Me.Controls.Add(Me.lbl_change_view)
        Me.Controls.Add(Me.btn_change_view)
        Me.Controls.Add(Me.lbl_refresh)
        Me.Controls.Add(Me.btn_refresh)
        Me.Controls.Add(Me.Qvscv_tester_informationGridControl)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frm_main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DorsaVel - VIRTUAL STRIPCHART(TM) Software"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.Dset_vsc_presentation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qvscv_tester_informationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qvscv_tester_informationGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd_tester, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ce_recording_enabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ce_is_connection_ok, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tab_control.ResumeLayout(False)
        Me.tp_graph.ResumeLayout(False)
        Me.tp_graph.PerformLayout()
        CType(SwiftPlotDiagram1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SwiftPlotSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qvscv_chartBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tp_table.ResumeLayout(False)
        CType(Me.pivot_grid_control, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QvscvpivottableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tp_events.ResumeLayout(False)
        CType(Me.Qvscv_eventGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qvscv_eventBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd_events, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.de_entry_date, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ce_chart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ce_table, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
