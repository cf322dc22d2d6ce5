<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_diagnostics_table_setup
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_diagnostics_table_setup))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Dset_vsc_diagnostics = New DorsaVel.dset_vsc_diagnostics()
        Me.Qvscr_diagnostics_tableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Qvscr_diagnostics_tableTableAdapter = New DorsaVel.dset_vsc_diagnosticsTableAdapters.qvscr_diagnostics_tableTableAdapter()
        Me.TableAdapterManager = New DorsaVel.dset_vsc_diagnosticsTableAdapters.TableAdapterManager()
        Me.Qvscr_diagnostics_tableGridControl = New DevExpress.XtraGrid.GridControl()
        Me.grd_diagnostics_table = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coldiagnostics_table_id = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsort_order = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltable_name = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.Dset_vsc_diagnostics, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qvscr_diagnostics_tableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qvscr_diagnostics_tableGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd_diagnostics_table, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(375, 24)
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
        Me.SaveToolStripMenuItem.Image = Global.DorsaVel.My.Resources.images.save_16
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'SaveExitToolStripMenuItem
        '
        Me.SaveExitToolStripMenuItem.Image = Global.DorsaVel.My.Resources.images.save_exit_16
        Me.SaveExitToolStripMenuItem.Name = "SaveExitToolStripMenuItem"
        Me.SaveExitToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.SaveExitToolStripMenuItem.Text = "Save && Exit"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = Global.DorsaVel.My.Resources.images.exit_16
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'Dset_vsc_diagnostics
        '
        Me.Dset_vsc_diagnostics.DataSetName = "dset_vsc_diagnostics"
        Me.Dset_vsc_diagnostics.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Qvscr_diagnostics_tableBindingSource
        '
        Me.Qvscr_diagnostics_tableBindingSource.DataMember = "qvscr_diagnostics_table"
        Me.Qvscr_diagnostics_tableBindingSource.DataSource = Me.Dset_vsc_diagnostics
        '
        'Qvscr_diagnostics_tableTableAdapter
        '
        Me.Qvscr_diagnostics_tableTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.qvscr_diagnostics_table_where_parameterTableAdapter = Nothing
        Me.TableAdapterManager.qvscr_diagnostics_tableTableAdapter = Me.Qvscr_diagnostics_tableTableAdapter
        Me.TableAdapterManager.UpdateOrder = DorsaVel.dset_vsc_diagnosticsTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Qvscr_diagnostics_tableGridControl
        '
        Me.Qvscr_diagnostics_tableGridControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Qvscr_diagnostics_tableGridControl.DataSource = Me.Qvscr_diagnostics_tableBindingSource
        Me.Qvscr_diagnostics_tableGridControl.Location = New System.Drawing.Point(0, 27)
        Me.Qvscr_diagnostics_tableGridControl.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.Qvscr_diagnostics_tableGridControl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Qvscr_diagnostics_tableGridControl.MainView = Me.grd_diagnostics_table
        Me.Qvscr_diagnostics_tableGridControl.Name = "Qvscr_diagnostics_tableGridControl"
        Me.Qvscr_diagnostics_tableGridControl.Size = New System.Drawing.Size(374, 391)
        Me.Qvscr_diagnostics_tableGridControl.TabIndex = 2
        Me.Qvscr_diagnostics_tableGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grd_diagnostics_table, Me.GridView2})
        '
        'grd_diagnostics_table
        '
        Me.grd_diagnostics_table.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldiagnostics_table_id, Me.colsort_order, Me.coltable_name})
        Me.grd_diagnostics_table.GridControl = Me.Qvscr_diagnostics_tableGridControl
        Me.grd_diagnostics_table.Name = "grd_diagnostics_table"
        Me.grd_diagnostics_table.OptionsDetail.EnableMasterViewMode = False
        Me.grd_diagnostics_table.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.grd_diagnostics_table.OptionsView.ShowGroupPanel = False
        '
        'coldiagnostics_table_id
        '
        Me.coldiagnostics_table_id.FieldName = "diagnostics_table_id"
        Me.coldiagnostics_table_id.Name = "coldiagnostics_table_id"
        Me.coldiagnostics_table_id.OptionsColumn.ReadOnly = True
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
        Me.colsort_order.Width = 78
        '
        'coltable_name
        '
        Me.coltable_name.Caption = "Table Name"
        Me.coltable_name.FieldName = "table_name"
        Me.coltable_name.Name = "coltable_name"
        Me.coltable_name.Visible = True
        Me.coltable_name.VisibleIndex = 1
        Me.coltable_name.Width = 279
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.Qvscr_diagnostics_tableGridControl
        Me.GridView2.Name = "GridView2"
        '
        'frm_diagnostics_table_setup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(375, 418)
        Me.Controls.Add(Me.Qvscr_diagnostics_tableGridControl)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frm_diagnostics_table_setup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Diagnostics Table Setup"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.Dset_vsc_diagnostics, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qvscr_diagnostics_tableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qvscr_diagnostics_tableGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd_diagnostics_table, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Dset_vsc_diagnostics As DorsaVel.dset_vsc_diagnostics
    Friend WithEvents Qvscr_diagnostics_tableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Qvscr_diagnostics_tableTableAdapter As DorsaVel.dset_vsc_diagnosticsTableAdapters.qvscr_diagnostics_tableTableAdapter
    Friend WithEvents TableAdapterManager As DorsaVel.dset_vsc_diagnosticsTableAdapters.TableAdapterManager
    Friend WithEvents Qvscr_diagnostics_tableGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents grd_diagnostics_table As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coldiagnostics_table_id As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltable_name As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colsort_order As DevExpress.XtraGrid.Columns.GridColumn
End Class
