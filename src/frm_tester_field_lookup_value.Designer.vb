<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_tester_field_lookup_value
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_tester_field_lookup_value))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Dset_vsc = New DorsaVel.dset_vsc
        Me.Qvscd_tester_fieldBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Qvscd_tester_fieldTableAdapter = New DorsaVel.dset_vscTableAdapters.qvscd_tester_fieldTableAdapter
        Me.TableAdapterManager = New DorsaVel.dset_vscTableAdapters.TableAdapterManager
        Me.Qvsca_tester_field_lookup_valueTableAdapter = New DorsaVel.dset_vscTableAdapters.qvsca_tester_field_lookup_valueTableAdapter
        Me.Qvsca_tester_typeTableAdapter = New DorsaVel.dset_vscTableAdapters.qvsca_tester_typeTableAdapter
        Me.Qvscd_tester_fieldGridControl = New DevExpress.XtraGrid.GridControl
        Me.grd_tester_field = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.coltester_field_id = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltester_type_code = New DevExpress.XtraGrid.Columns.GridColumn
        Me.lu_tester_type = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.QvscatestertypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colfield_description = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.Qvsca_tester_field_lookup_valueBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Qvsca_tester_field_lookup_valueGridControl = New DevExpress.XtraGrid.GridControl
        Me.grd_tester_field_lookup_value = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.collookup_id = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltester_field_id1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.collookup_value = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colreturn_value = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.MenuStrip1.SuspendLayout()
        CType(Me.Dset_vsc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qvscd_tester_fieldBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qvscd_tester_fieldGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd_tester_field, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lu_tester_type, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QvscatestertypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qvsca_tester_field_lookup_valueBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qvsca_tester_field_lookup_valueGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd_tester_field_lookup_value, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(759, 24)
        Me.MenuStrip1.TabIndex = 2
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
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'SaveExitToolStripMenuItem
        '
        Me.SaveExitToolStripMenuItem.Name = "SaveExitToolStripMenuItem"
        Me.SaveExitToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.SaveExitToolStripMenuItem.Text = "Save && Exit"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'Dset_vsc
        '
        Me.Dset_vsc.DataSetName = "dset_vsc"
        Me.Dset_vsc.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Qvscd_tester_fieldBindingSource
        '
        Me.Qvscd_tester_fieldBindingSource.DataMember = "qvscd_tester_field"
        Me.Qvscd_tester_fieldBindingSource.DataSource = Me.Dset_vsc
        '
        'Qvscd_tester_fieldTableAdapter
        '
        Me.Qvscd_tester_fieldTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.qvsca_data_typeTableAdapter = Nothing
        Me.TableAdapterManager.qvsca_intervalTableAdapter = Nothing
        Me.TableAdapterManager.qvsca_settingsTableAdapter = Nothing
        Me.TableAdapterManager.qvsca_statusTableAdapter = Nothing
        Me.TableAdapterManager.qvsca_tester_field_lookup_valueTableAdapter = Me.Qvsca_tester_field_lookup_valueTableAdapter
        Me.TableAdapterManager.qvsca_tester_typeTableAdapter = Me.Qvsca_tester_typeTableAdapter
        Me.TableAdapterManager.qvscd_data_entryTableAdapter = Nothing
        Me.TableAdapterManager.qvscd_tester_fieldTableAdapter = Me.Qvscd_tester_fieldTableAdapter
        Me.TableAdapterManager.qvscd_testerTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = DorsaVel.dset_vscTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Qvsca_tester_field_lookup_valueTableAdapter
        '
        Me.Qvsca_tester_field_lookup_valueTableAdapter.ClearBeforeFill = True
        '
        'Qvsca_tester_typeTableAdapter
        '
        Me.Qvsca_tester_typeTableAdapter.ClearBeforeFill = True
        '
        'Qvscd_tester_fieldGridControl
        '
        Me.Qvscd_tester_fieldGridControl.DataSource = Me.Qvscd_tester_fieldBindingSource
        Me.Qvscd_tester_fieldGridControl.Location = New System.Drawing.Point(12, 27)
        Me.Qvscd_tester_fieldGridControl.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.Qvscd_tester_fieldGridControl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Qvscd_tester_fieldGridControl.MainView = Me.grd_tester_field
        Me.Qvscd_tester_fieldGridControl.Name = "Qvscd_tester_fieldGridControl"
        Me.Qvscd_tester_fieldGridControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.lu_tester_type})
        Me.Qvscd_tester_fieldGridControl.Size = New System.Drawing.Size(300, 446)
        Me.Qvscd_tester_fieldGridControl.TabIndex = 3
        Me.Qvscd_tester_fieldGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grd_tester_field, Me.GridView2})
        '
        'grd_tester_field
        '
        Me.grd_tester_field.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coltester_field_id, Me.coltester_type_code, Me.colfield_description})
        Me.grd_tester_field.GridControl = Me.Qvscd_tester_fieldGridControl
        Me.grd_tester_field.Name = "grd_tester_field"
        Me.grd_tester_field.OptionsBehavior.Editable = False
        Me.grd_tester_field.OptionsDetail.EnableMasterViewMode = False
        Me.grd_tester_field.OptionsView.ShowAutoFilterRow = True
        Me.grd_tester_field.OptionsView.ShowGroupPanel = False
        '
        'coltester_field_id
        '
        Me.coltester_field_id.FieldName = "tester_field_id"
        Me.coltester_field_id.Name = "coltester_field_id"
        '
        'coltester_type_code
        '
        Me.coltester_type_code.Caption = "Tester Type"
        Me.coltester_type_code.ColumnEdit = Me.lu_tester_type
        Me.coltester_type_code.FieldName = "tester_type_code"
        Me.coltester_type_code.Name = "coltester_type_code"
        Me.coltester_type_code.Visible = True
        Me.coltester_type_code.VisibleIndex = 0
        Me.coltester_type_code.Width = 105
        '
        'lu_tester_type
        '
        Me.lu_tester_type.AutoHeight = False
        Me.lu_tester_type.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lu_tester_type.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("description", "Tester Type", 62, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.lu_tester_type.DataSource = Me.QvscatestertypeBindingSource
        Me.lu_tester_type.DisplayMember = "description"
        Me.lu_tester_type.Name = "lu_tester_type"
        Me.lu_tester_type.NullText = ""
        Me.lu_tester_type.ValueMember = "tester_type_code"
        '
        'QvscatestertypeBindingSource
        '
        Me.QvscatestertypeBindingSource.DataMember = "qvsca_tester_type"
        Me.QvscatestertypeBindingSource.DataSource = Me.Dset_vsc
        '
        'colfield_description
        '
        Me.colfield_description.Caption = "Field Description"
        Me.colfield_description.FieldName = "field_description"
        Me.colfield_description.Name = "colfield_description"
        Me.colfield_description.Visible = True
        Me.colfield_description.VisibleIndex = 1
        Me.colfield_description.Width = 186
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.Qvscd_tester_fieldGridControl
        Me.GridView2.Name = "GridView2"
        '
        'Qvsca_tester_field_lookup_valueBindingSource
        '
        Me.Qvsca_tester_field_lookup_valueBindingSource.DataSource = Me.Qvscd_tester_fieldBindingSource
        Me.Qvsca_tester_field_lookup_valueBindingSource.DataMember = "FK_qvsca_tester_field_lookup_value_qvscd_tester_field"
        '
        'Qvsca_tester_field_lookup_valueGridControl
        '
        Me.Qvsca_tester_field_lookup_valueGridControl.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Qvsca_tester_field_lookup_valueGridControl.DataSource = Me.Qvsca_tester_field_lookup_valueBindingSource
        Me.Qvsca_tester_field_lookup_valueGridControl.Location = New System.Drawing.Point(318, 27)
        Me.Qvsca_tester_field_lookup_valueGridControl.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.Qvsca_tester_field_lookup_valueGridControl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Qvsca_tester_field_lookup_valueGridControl.MainView = Me.grd_tester_field_lookup_value
        Me.Qvsca_tester_field_lookup_valueGridControl.Name = "Qvsca_tester_field_lookup_valueGridControl"
        Me.Qvsca_tester_field_lookup_valueGridControl.Size = New System.Drawing.Size(429, 446)
        Me.Qvsca_tester_field_lookup_valueGridControl.TabIndex = 3
        Me.Qvsca_tester_field_lookup_valueGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grd_tester_field_lookup_value, Me.GridView3})
        '
        'grd_tester_field_lookup_value
        '
        Me.grd_tester_field_lookup_value.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.collookup_id, Me.coltester_field_id1, Me.collookup_value, Me.colreturn_value})
        Me.grd_tester_field_lookup_value.GridControl = Me.Qvsca_tester_field_lookup_valueGridControl
        Me.grd_tester_field_lookup_value.Name = "grd_tester_field_lookup_value"
        Me.grd_tester_field_lookup_value.OptionsDetail.EnableMasterViewMode = False
        Me.grd_tester_field_lookup_value.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.grd_tester_field_lookup_value.OptionsView.ShowGroupPanel = False
        '
        'collookup_id
        '
        Me.collookup_id.FieldName = "lookup_id"
        Me.collookup_id.Name = "collookup_id"
        '
        'coltester_field_id1
        '
        Me.coltester_field_id1.FieldName = "tester_field_id"
        Me.coltester_field_id1.Name = "coltester_field_id1"
        '
        'collookup_value
        '
        Me.collookup_value.Caption = "Lookup Value"
        Me.collookup_value.FieldName = "lookup_value"
        Me.collookup_value.Name = "collookup_value"
        Me.collookup_value.Visible = True
        Me.collookup_value.VisibleIndex = 0
        '
        'colreturn_value
        '
        Me.colreturn_value.Caption = "Return Value"
        Me.colreturn_value.FieldName = "return_value"
        Me.colreturn_value.Name = "colreturn_value"
        Me.colreturn_value.Visible = True
        Me.colreturn_value.VisibleIndex = 1
        '
        'GridView3
        '
        Me.GridView3.GridControl = Me.Qvsca_tester_field_lookup_valueGridControl
        Me.GridView3.Name = "GridView3"
        '
        'frm_tester_field_lookup_value
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(759, 478)
        Me.Controls.Add(Me.Qvsca_tester_field_lookup_valueGridControl)
        Me.Controls.Add(Me.Qvscd_tester_fieldGridControl)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frm_tester_field_lookup_value"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tester Field Lookup Value Administration"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.Dset_vsc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qvscd_tester_fieldBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qvscd_tester_fieldGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd_tester_field, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lu_tester_type, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QvscatestertypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qvsca_tester_field_lookup_valueBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qvsca_tester_field_lookup_valueGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd_tester_field_lookup_value, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Dset_vsc As DorsaVel.dset_vsc
    Friend WithEvents Qvscd_tester_fieldBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Qvscd_tester_fieldTableAdapter As DorsaVel.dset_vscTableAdapters.qvscd_tester_fieldTableAdapter
    Friend WithEvents TableAdapterManager As DorsaVel.dset_vscTableAdapters.TableAdapterManager
    Friend WithEvents Qvscd_tester_fieldGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents grd_tester_field As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coltester_field_id As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltester_type_code As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfield_description As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Qvsca_tester_typeTableAdapter As DorsaVel.dset_vscTableAdapters.qvsca_tester_typeTableAdapter
    Friend WithEvents lu_tester_type As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents QvscatestertypeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Qvsca_tester_field_lookup_valueTableAdapter As DorsaVel.dset_vscTableAdapters.qvsca_tester_field_lookup_valueTableAdapter
    Friend WithEvents Qvsca_tester_field_lookup_valueBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Qvsca_tester_field_lookup_valueGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents grd_tester_field_lookup_value As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents collookup_id As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltester_field_id1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents collookup_value As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colreturn_value As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
End Class
