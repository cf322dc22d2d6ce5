<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_diagnostics_field_setup
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_diagnostics_field_setup))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Dset_vsc_diagnostics = New DorsaVel.dset_vsc_diagnostics
        Me.Qvscr_diagnostics_table_where_parameterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Qvscr_diagnostics_table_where_parameterTableAdapter = New DorsaVel.dset_vsc_diagnosticsTableAdapters.qvscr_diagnostics_table_where_parameterTableAdapter
        Me.TableAdapterManager = New DorsaVel.dset_vsc_diagnosticsTableAdapters.TableAdapterManager
        Me.Qvscr_diagnostics_table_where_parameterGridControl = New DevExpress.XtraGrid.GridControl
        Me.grd_diagnostics_table_where_parameter = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.coldiagnostics_table_where_parameter_id = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldiagnostics_table_id = New DevExpress.XtraGrid.Columns.GridColumn
        Me.lu_diagnostics_table = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.QvscrdiagnosticstableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colfield_name = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colsort_order = New DevExpress.XtraGrid.Columns.GridColumn
        Me.Qvscr_diagnostics_tableTableAdapter = New DorsaVel.dset_vsc_diagnosticsTableAdapters.qvscr_diagnostics_tableTableAdapter
        Me.MenuStrip1.SuspendLayout()
        CType(Me.Dset_vsc_diagnostics, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qvscr_diagnostics_table_where_parameterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qvscr_diagnostics_table_where_parameterGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd_diagnostics_table_where_parameter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lu_diagnostics_table, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QvscrdiagnosticstableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(620, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveToolStripMenuItem, Me.SaveExitToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Image = My.Resources.images.save_16
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'SaveExitToolStripMenuItem
        '
        Me.SaveExitToolStripMenuItem.Image = My.Resources.images.save_exit_16
        Me.SaveExitToolStripMenuItem.Name = "SaveExitToolStripMenuItem"
        Me.SaveExitToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.SaveExitToolStripMenuItem.Text = "Save && Exit"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = My.Resources.images.exit_16
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'Dset_vsc_diagnostics
        '
        Me.Dset_vsc_diagnostics.DataSetName = "dset_vsc_diagnostics"
        Me.Dset_vsc_diagnostics.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Qvscr_diagnostics_table_where_parameterBindingSource
        '
        Me.Qvscr_diagnostics_table_where_parameterBindingSource.DataMember = "qvscr_diagnostics_table_where_parameter"
        Me.Qvscr_diagnostics_table_where_parameterBindingSource.DataSource = Me.Dset_vsc_diagnostics
        '
        'Qvscr_diagnostics_table_where_parameterTableAdapter
        '
        Me.Qvscr_diagnostics_table_where_parameterTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.qvscr_diagnostics_table_where_parameterTableAdapter = Me.Qvscr_diagnostics_table_where_parameterTableAdapter
        Me.TableAdapterManager.qvscr_diagnostics_tableTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = DorsaVel.dset_vsc_diagnosticsTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Qvscr_diagnostics_table_where_parameterGridControl
        '
        Me.Qvscr_diagnostics_table_where_parameterGridControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Qvscr_diagnostics_table_where_parameterGridControl.DataSource = Me.Qvscr_diagnostics_table_where_parameterBindingSource
        Me.Qvscr_diagnostics_table_where_parameterGridControl.Location = New System.Drawing.Point(0, 27)
        Me.Qvscr_diagnostics_table_where_parameterGridControl.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.Qvscr_diagnostics_table_where_parameterGridControl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Qvscr_diagnostics_table_where_parameterGridControl.MainView = Me.grd_diagnostics_table_where_parameter
        Me.Qvscr_diagnostics_table_where_parameterGridControl.Name = "Qvscr_diagnostics_table_where_parameterGridControl"
        Me.Qvscr_diagnostics_table_where_parameterGridControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.lu_diagnostics_table})
        Me.Qvscr_diagnostics_table_where_parameterGridControl.Size = New System.Drawing.Size(620, 343)
        Me.Qvscr_diagnostics_table_where_parameterGridControl.TabIndex = 2
        Me.Qvscr_diagnostics_table_where_parameterGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grd_diagnostics_table_where_parameter})
        '
        'grd_diagnostics_table_where_parameter
        '
        Me.grd_diagnostics_table_where_parameter.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldiagnostics_table_where_parameter_id, Me.coldiagnostics_table_id, Me.colfield_name, Me.colsort_order})
        Me.grd_diagnostics_table_where_parameter.GridControl = Me.Qvscr_diagnostics_table_where_parameterGridControl
        Me.grd_diagnostics_table_where_parameter.Name = "grd_diagnostics_table_where_parameter"
        Me.grd_diagnostics_table_where_parameter.OptionsDetail.EnableMasterViewMode = False
        Me.grd_diagnostics_table_where_parameter.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.grd_diagnostics_table_where_parameter.OptionsView.ShowAutoFilterRow = True
        Me.grd_diagnostics_table_where_parameter.OptionsView.ShowGroupPanel = False
        '
        'coldiagnostics_table_where_parameter_id
        '
        Me.coldiagnostics_table_where_parameter_id.FieldName = "diagnostics_table_where_parameter_id"
        Me.coldiagnostics_table_where_parameter_id.Name = "coldiagnostics_table_where_parameter_id"
        Me.coldiagnostics_table_where_parameter_id.OptionsColumn.ReadOnly = True
        '
        'coldiagnostics_table_id
        '
        Me.coldiagnostics_table_id.Caption = "Diagnostics Table"
        Me.coldiagnostics_table_id.ColumnEdit = Me.lu_diagnostics_table
        Me.coldiagnostics_table_id.FieldName = "diagnostics_table_id"
        Me.coldiagnostics_table_id.Name = "coldiagnostics_table_id"
        Me.coldiagnostics_table_id.Visible = True
        Me.coldiagnostics_table_id.VisibleIndex = 1
        Me.coldiagnostics_table_id.Width = 262
        '
        'lu_diagnostics_table
        '
        Me.lu_diagnostics_table.AutoHeight = False
        Me.lu_diagnostics_table.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lu_diagnostics_table.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("table_name", "Table Name", 66, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.lu_diagnostics_table.DataSource = Me.QvscrdiagnosticstableBindingSource
        Me.lu_diagnostics_table.DisplayMember = "table_name"
        Me.lu_diagnostics_table.Name = "lu_diagnostics_table"
        Me.lu_diagnostics_table.NullText = ""
        Me.lu_diagnostics_table.ValueMember = "diagnostics_table_id"
        '
        'QvscrdiagnosticstableBindingSource
        '
        Me.QvscrdiagnosticstableBindingSource.DataMember = "qvscr_diagnostics_table"
        Me.QvscrdiagnosticstableBindingSource.DataSource = Me.Dset_vsc_diagnostics
        '
        'colfield_name
        '
        Me.colfield_name.Caption = "Field Name"
        Me.colfield_name.FieldName = "field_name"
        Me.colfield_name.Name = "colfield_name"
        Me.colfield_name.Visible = True
        Me.colfield_name.VisibleIndex = 2
        Me.colfield_name.Width = 265
        '
        'colsort_order
        '
        Me.colsort_order.AppearanceCell.Options.UseTextOptions = True
        Me.colsort_order.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colsort_order.AppearanceHeader.Options.UseTextOptions = True
        Me.colsort_order.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colsort_order.Caption = "Sort Order"
        Me.colsort_order.FieldName = "sort_order"
        Me.colsort_order.Name = "colsort_order"
        Me.colsort_order.Visible = True
        Me.colsort_order.VisibleIndex = 0
        Me.colsort_order.Width = 76
        '
        'Qvscr_diagnostics_tableTableAdapter
        '
        Me.Qvscr_diagnostics_tableTableAdapter.ClearBeforeFill = True
        '
        'frm_diagnostics_field_setup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(620, 370)
        Me.Controls.Add(Me.Qvscr_diagnostics_table_where_parameterGridControl)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frm_diagnostics_field_setup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Diagnostics Field Setup"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.Dset_vsc_diagnostics, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qvscr_diagnostics_table_where_parameterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qvscr_diagnostics_table_where_parameterGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd_diagnostics_table_where_parameter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lu_diagnostics_table, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QvscrdiagnosticstableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Dset_vsc_diagnostics As DorsaVel.dset_vsc_diagnostics
    Friend WithEvents Qvscr_diagnostics_table_where_parameterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Qvscr_diagnostics_table_where_parameterTableAdapter As DorsaVel.dset_vsc_diagnosticsTableAdapters.qvscr_diagnostics_table_where_parameterTableAdapter
    Friend WithEvents TableAdapterManager As DorsaVel.dset_vsc_diagnosticsTableAdapters.TableAdapterManager
    Friend WithEvents Qvscr_diagnostics_table_where_parameterGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents grd_diagnostics_table_where_parameter As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coldiagnostics_table_where_parameter_id As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldiagnostics_table_id As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfield_name As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsort_order As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lu_diagnostics_table As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents QvscrdiagnosticstableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Qvscr_diagnostics_tableTableAdapter As DorsaVel.dset_vsc_diagnosticsTableAdapters.qvscr_diagnostics_tableTableAdapter
End Class
