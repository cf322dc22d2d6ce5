Partial Class frm_main
    Inherits System.Windows.Forms.Form

#Region "Components"

    '   Tabulated events
    Friend WithEvents Qvscv_eventGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents grd_events As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colfield_description As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvalue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colentry_date As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents view_table As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ce_table As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents view_chart As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ce_chart As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents coltotal_time As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltest_time As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colstep_time As DevExpress.XtraGrid.Columns.GridColumn

    '   Preferences: dash style
    Friend WithEvents Qvscpr_dash_styleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Qvscpr_dash_styleTableAdapter As DorsaVel.dset_vsc_presentationTableAdapters.qvscpr_dash_styleTableAdapter

    Friend WithEvents Qvscd_tester_field_preferenceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Qvscd_tester_field_preferenceTableAdapter As DorsaVel.dset_vsc_presentationTableAdapters.qvscd_tester_field_preferenceTableAdapter

    Friend WithEvents btn_choose_event_types As System.Windows.Forms.Button
    Friend WithEvents lbl_event_type_filter As System.Windows.Forms.Label
    Friend WithEvents printing_system As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents de_entry_date As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents bound_time As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents col_entry_date_time As DevExpress.XtraGrid.Columns.GridColumn

    Friend WithEvents Qvscv_tester_informationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Qvscv_tester_informationTableAdapter As DorsaVel.dset_vsc_presentationTableAdapters.qvscv_tester_informationTableAdapter
    Friend WithEvents Qvscv_tester_informationGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents grd_tester As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coltester_id As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltester_name As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltester_type As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcommunication_to_tester_established As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colinterval As DevExpress.XtraGrid.Columns.GridColumn

    '   Chart zoom control
    Friend WithEvents btn_zoom_in As System.Windows.Forms.Button
    Friend WithEvents btn_zoom_out As System.Windows.Forms.Button
    Friend WithEvents lbl_zoom_out As System.Windows.Forms.Label
    Friend WithEvents TesterFieldTypeSetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents hideContainerRight As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend WithEvents lbl_refresh As System.Windows.Forms.Label
    Friend WithEvents btn_refresh As System.Windows.Forms.Button
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutDorsaVelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lbl_zoom_in As System.Windows.Forms.Label
    Friend WithEvents ConfigurePCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpGuideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents IntervalSetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DiagnosticsFieldSetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DiagnosticsTableSetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents open_file_dialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents colmin_entry_date As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmax_entry_date As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _background_worker_delete_testers As System.ComponentModel.BackgroundWorker
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator

#End Region

End Class
