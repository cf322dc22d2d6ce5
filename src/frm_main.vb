' Designer half of the main window: it disposes the form's component container and declares the
' event-bound menu items, grid columns, check editors, buttons and labels, plus private state for
' the charting and Ethernet helpers, the tester row being viewed, its date and y-axis bounds, and
' the paging and zoom intervals.
Imports System.Runtime.InteropServices
Imports DevExpress.XtraCharts
Imports System.Data.SqlClient
Imports DevExpress.XtraCharts.Native
Imports System.ComponentModel
Imports DevExpress.XtraCharts.Localization
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraPivotGrid.Data

Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports Microsoft.SqlServer.Management.Smo
Imports Microsoft.SqlServer.Management.Common
Imports Ionic.Zip
Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_main
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes the base form's Dispose run even if disposing the component
        ' container throws.
        Try
            ' When disposing is False the call comes from finalization, so the managed components
            ' are left alone and only the base class cleans up.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods declared with Handles bind to these fields, and rebinds them
    ''' whenever a field is assigned a new control.
    ''' </summary>
    Friend WithEvents ExecuteSQLScriptToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Qvsca_settingsTableAdapter As DorsaVel.dset_vsc_presentationTableAdapters.qvsca_settingsTableAdapter
    Friend WithEvents lbl_change_view As System.Windows.Forms.Label
    Friend WithEvents colis_connection_ok As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ce_is_connection_ok As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents btn_change_view As System.Windows.Forms.Button
    Friend WithEvents ArchiveDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btn_tester_field_preferences As System.Windows.Forms.Button
    Friend WithEvents lbl_tester_field_preferences As System.Windows.Forms.Label
    Friend WithEvents btn_snapshot As System.Windows.Forms.Button
    Friend WithEvents lbl_snapshot As System.Windows.Forms.Label
    Friend WithEvents ImportDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ce_recording_enabled As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents ExportDiagnosticsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

#Region "Declarations"

    Private cls_graph As cls_graph
    Private cls_ethernet As cls_ethernet_communications

    ''' <summary>
    ''' Holds Nothing until a tester row is assigned, so code reading it must allow for that.
    ''' </summary>
    Private _drow_to_view As dset_vsc_presentation.qvscd_testerRow
    Private _tester_min_date As Date                                 ' date of the first record from the tester
    Private _tester_max_date As Date
    Private _min_y_axis_value As Integer
    Private _max_y_axis_value As Integer
    ''' <summary>
    ''' DateInterval is the Visual Basic enum taken by DateAdd and DateDiff, so these two fields
    ''' hold a unit such as Day or Month rather than a length of time.
    ''' </summary>
    Private _page_by_date_interval As DateInterval
    Private _zoom_by_date_interval As DateInterval
    Private _frm_software_out_of_date As frm_software_out_of_date
#End Region

End Class
