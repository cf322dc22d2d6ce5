<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_tester_field_preferences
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_tester_field_preferences))
        Me.Dset_vsc_presentation = New DorsaVel.dset_vsc_presentation
        Me.Qvscd_testerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Qvscd_testerTableAdapter = New DorsaVel.dset_vsc_presentationTableAdapters.qvscd_testerTableAdapter
        Me.TableAdapterManager = New DorsaVel.dset_vsc_presentationTableAdapters.TableAdapterManager
        Me.Qvscd_tester_field_preferenceTableAdapter = New DorsaVel.dset_vsc_presentationTableAdapters.qvscd_tester_field_preferenceTableAdapter
        Me.Qvscd_testerGridControl = New DevExpress.XtraGrid.GridControl
        Me.grd_tester = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.coltester_id = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltester_name = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colip_address = New DevExpress.XtraGrid.Columns.GridColumn
        Me.Qvscd_tester_field_preferenceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Qvscd_tester_field_preferenceGridControl = New DevExpress.XtraGrid.GridControl
        Me.grd_tester_field_preference = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.coltester_field_preference_id = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltester_id1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltester_field_id = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colshow_on_graph = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colshow_on_table = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colcolor = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colline_thickness = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldash_style_code = New DevExpress.XtraGrid.Columns.GridColumn
        Me.lu_dash_style = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.QvscprdashstyleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.unbound_tester_field_description = New DevExpress.XtraGrid.Columns.GridColumn
        Me.unbound_order_precendence = New DevExpress.XtraGrid.Columns.GridColumn
        Me.unbound_database_data_type_code = New DevExpress.XtraGrid.Columns.GridColumn
        Me.Qvscpr_dash_styleTableAdapter = New DorsaVel.dset_vsc_presentationTableAdapters.qvscpr_dash_styleTableAdapter
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.color_dialog = New System.Windows.Forms.ColorDialog
        Me.Qvscd_tester_fieldBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Qvscd_tester_fieldTableAdapter = New DorsaVel.dset_vsc_presentationTableAdapters.qvscd_tester_fieldTableAdapter
        Me.btn_choose_color = New System.Windows.Forms.Button
        Me.lbl_tester_name = New System.Windows.Forms.Label
        CType(Me.Dset_vsc_presentation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qvscd_testerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qvscd_testerGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd_tester, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qvscd_tester_field_preferenceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qvscd_tester_field_preferenceGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd_tester_field_preference, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lu_dash_style, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QvscprdashstyleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.Qvscd_tester_fieldBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Dset_vsc_presentation
        '
        Me.Dset_vsc_presentation.DataSetName = "dset_vsc_presentation"
        Me.Dset_vsc_presentation.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Qvscd_testerBindingSource
        '
        Me.Qvscd_testerBindingSource.DataMember = "qvscd_tester"
        Me.Qvscd_testerBindingSource.DataSource = Me.Dset_vsc_presentation
        '
        'Qvscd_testerTableAdapter
        '
        Me.Qvscd_testerTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.qvsca_data_typeTableAdapter = Nothing
        Me.TableAdapterManager.qvsca_intervalTableAdapter = Nothing
        Me.TableAdapterManager.qvsca_settingsTableAdapter = Nothing
        Me.TableAdapterManager.qvsca_statusTableAdapter = Nothing
        Me.TableAdapterManager.qvsca_tester_typeTableAdapter = Nothing
        Me.TableAdapterManager.qvscd_data_entryTableAdapter = Nothing
        Me.TableAdapterManager.qvscd_tester_field_preferenceTableAdapter = Me.Qvscd_tester_field_preferenceTableAdapter
        Me.TableAdapterManager.qvscd_tester_fieldTableAdapter = Nothing
        Me.TableAdapterManager.qvscd_testerTableAdapter = Me.Qvscd_testerTableAdapter
        Me.TableAdapterManager.qvscpr_dash_styleTableAdapter = Nothing
        Me.TableAdapterManager.qvscpr_event_typeTableAdapter = Nothing
        Me.TableAdapterManager.qvscpr_tester_field_typeTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = DorsaVel.dset_vsc_presentationTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Qvscd_tester_field_preferenceTableAdapter
        '
        Me.Qvscd_tester_field_preferenceTableAdapter.ClearBeforeFill = True
        '
        'Qvscd_testerGridControl
        '
        Me.Qvscd_testerGridControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Qvscd_testerGridControl.DataSource = Me.Qvscd_testerBindingSource
        Me.Qvscd_testerGridControl.Location = New System.Drawing.Point(-1, 56)
        Me.Qvscd_testerGridControl.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.Qvscd_testerGridControl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Qvscd_testerGridControl.MainView = Me.grd_tester
        Me.Qvscd_testerGridControl.Name = "Qvscd_testerGridControl"
        Me.Qvscd_testerGridControl.Size = New System.Drawing.Size(317, 378)
        Me.Qvscd_testerGridControl.TabIndex = 1
        Me.Qvscd_testerGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grd_tester})
        '
        'grd_tester
        '
        Me.grd_tester.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coltester_id, Me.coltester_name, Me.colip_address})
        Me.grd_tester.GridControl = Me.Qvscd_testerGridControl
        Me.grd_tester.Name = "grd_tester"
        Me.grd_tester.OptionsBehavior.Editable = False
        Me.grd_tester.OptionsDetail.EnableMasterViewMode = False
        Me.grd_tester.OptionsView.ShowGroupPanel = False
        '
        'coltester_id
        '
        Me.coltester_id.FieldName = "tester_id"
        Me.coltester_id.Name = "coltester_id"
        Me.coltester_id.OptionsColumn.ReadOnly = True
        '
        'coltester_name
        '
        Me.coltester_name.Caption = "Tester Name"
        Me.coltester_name.FieldName = "tester_name"
        Me.coltester_name.Name = "coltester_name"
        Me.coltester_name.Visible = True
        Me.coltester_name.VisibleIndex = 0
        '
        'colip_address
        '
        Me.colip_address.Caption = "IP Address"
        Me.colip_address.FieldName = "ip_address"
        Me.colip_address.Name = "colip_address"
        Me.colip_address.Visible = True
        Me.colip_address.VisibleIndex = 1
        '
        'Qvscd_tester_field_preferenceBindingSource
        '
        Me.Qvscd_tester_field_preferenceBindingSource.DataSource = Me.Qvscd_testerBindingSource
        Me.Qvscd_tester_field_preferenceBindingSource.DataMember = "FK_qvscd_tester_field_preference_qvscd_tester"
        '
        'Qvscd_tester_field_preferenceGridControl
        '
        Me.Qvscd_tester_field_preferenceGridControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Qvscd_tester_field_preferenceGridControl.DataSource = Me.Qvscd_tester_field_preferenceBindingSource
        Me.Qvscd_tester_field_preferenceGridControl.Location = New System.Drawing.Point(-1, 56)
        Me.Qvscd_tester_field_preferenceGridControl.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.Qvscd_tester_field_preferenceGridControl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Qvscd_tester_field_preferenceGridControl.MainView = Me.grd_tester_field_preference
        Me.Qvscd_tester_field_preferenceGridControl.Name = "Qvscd_tester_field_preferenceGridControl"
        Me.Qvscd_tester_field_preferenceGridControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.lu_dash_style})
        Me.Qvscd_tester_field_preferenceGridControl.Size = New System.Drawing.Size(824, 378)
        Me.Qvscd_tester_field_preferenceGridControl.TabIndex = 1
        Me.Qvscd_tester_field_preferenceGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grd_tester_field_preference})
        '
        'grd_tester_field_preference
        '
        Me.grd_tester_field_preference.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.grd_tester_field_preference.Appearance.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.grd_tester_field_preference.ColumnPanelRowHeight = 32
        Me.grd_tester_field_preference.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coltester_field_preference_id, Me.coltester_id1, Me.coltester_field_id, Me.colshow_on_graph, Me.colshow_on_table, Me.colcolor, Me.colline_thickness, Me.coldash_style_code, Me.unbound_tester_field_description, Me.unbound_order_precendence, Me.unbound_database_data_type_code})
        Me.grd_tester_field_preference.GridControl = Me.Qvscd_tester_field_preferenceGridControl
        Me.grd_tester_field_preference.Name = "grd_tester_field_preference"
        Me.grd_tester_field_preference.OptionsDetail.EnableMasterViewMode = False
        Me.grd_tester_field_preference.OptionsView.ShowGroupPanel = False
        Me.grd_tester_field_preference.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.unbound_order_precendence, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'coltester_field_preference_id
        '
        Me.coltester_field_preference_id.FieldName = "tester_field_preference_id"
        Me.coltester_field_preference_id.Name = "coltester_field_preference_id"
        Me.coltester_field_preference_id.OptionsColumn.ReadOnly = True
        '
        'coltester_id1
        '
        Me.coltester_id1.FieldName = "tester_id"
        Me.coltester_id1.Name = "coltester_id1"
        '
        'coltester_field_id
        '
        Me.coltester_field_id.FieldName = "tester_field_id"
        Me.coltester_field_id.Name = "coltester_field_id"
        '
        'colshow_on_graph
        '
        Me.colshow_on_graph.AppearanceCell.Options.UseTextOptions = True
        Me.colshow_on_graph.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colshow_on_graph.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colshow_on_graph.AppearanceHeader.Options.UseTextOptions = True
        Me.colshow_on_graph.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colshow_on_graph.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colshow_on_graph.Caption = "Show on Chart"
        Me.colshow_on_graph.FieldName = "show_on_graph"
        Me.colshow_on_graph.Name = "colshow_on_graph"
        Me.colshow_on_graph.Visible = True
        Me.colshow_on_graph.VisibleIndex = 2
        '
        'colshow_on_table
        '
        Me.colshow_on_table.AppearanceCell.Options.UseTextOptions = True
        Me.colshow_on_table.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colshow_on_table.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colshow_on_table.AppearanceHeader.Options.UseTextOptions = True
        Me.colshow_on_table.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colshow_on_table.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colshow_on_table.Caption = "Show on Table"
        Me.colshow_on_table.FieldName = "show_on_table"
        Me.colshow_on_table.Name = "colshow_on_table"
        Me.colshow_on_table.Visible = True
        Me.colshow_on_table.VisibleIndex = 1
        '
        'colcolor
        '
        Me.colcolor.AppearanceHeader.Options.UseTextOptions = True
        Me.colcolor.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colcolor.Caption = "Color"
        Me.colcolor.FieldName = "color"
        Me.colcolor.Name = "colcolor"
        Me.colcolor.OptionsColumn.AllowEdit = False
        Me.colcolor.Visible = True
        Me.colcolor.VisibleIndex = 5
        Me.colcolor.Width = 81
        '
        'colline_thickness
        '
        Me.colline_thickness.AppearanceCell.Options.UseTextOptions = True
        Me.colline_thickness.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colline_thickness.AppearanceHeader.Options.UseTextOptions = True
        Me.colline_thickness.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colline_thickness.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colline_thickness.Caption = "Line Thickness"
        Me.colline_thickness.FieldName = "line_thickness"
        Me.colline_thickness.Name = "colline_thickness"
        Me.colline_thickness.Visible = True
        Me.colline_thickness.VisibleIndex = 3
        Me.colline_thickness.Width = 81
        '
        'coldash_style_code
        '
        Me.coldash_style_code.AppearanceCell.Options.UseTextOptions = True
        Me.coldash_style_code.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldash_style_code.AppearanceHeader.Options.UseTextOptions = True
        Me.coldash_style_code.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldash_style_code.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldash_style_code.Caption = "Dash Style"
        Me.coldash_style_code.ColumnEdit = Me.lu_dash_style
        Me.coldash_style_code.FieldName = "dash_style_code"
        Me.coldash_style_code.Name = "coldash_style_code"
        Me.coldash_style_code.Visible = True
        Me.coldash_style_code.VisibleIndex = 4
        Me.coldash_style_code.Width = 81
        '
        'lu_dash_style
        '
        Me.lu_dash_style.AutoHeight = False
        Me.lu_dash_style.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lu_dash_style.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("description", "Dash Style", 62, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.lu_dash_style.DataSource = Me.QvscprdashstyleBindingSource
        Me.lu_dash_style.DisplayMember = "description"
        Me.lu_dash_style.Name = "lu_dash_style"
        Me.lu_dash_style.NullText = ""
        Me.lu_dash_style.ValueMember = "dash_style_code"
        '
        'QvscprdashstyleBindingSource
        '
        Me.QvscprdashstyleBindingSource.DataMember = "qvscpr_dash_style"
        Me.QvscprdashstyleBindingSource.DataSource = Me.Dset_vsc_presentation
        '
        'unbound_tester_field_description
        '
        Me.unbound_tester_field_description.Caption = "Tester Field"
        Me.unbound_tester_field_description.FieldName = "unbound_tester_field_description"
        Me.unbound_tester_field_description.Name = "unbound_tester_field_description"
        Me.unbound_tester_field_description.OptionsColumn.AllowEdit = False
        Me.unbound_tester_field_description.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.unbound_tester_field_description.Visible = True
        Me.unbound_tester_field_description.VisibleIndex = 0
        Me.unbound_tester_field_description.Width = 241
        '
        'unbound_order_precendence
        '
        Me.unbound_order_precendence.Caption = "order precedence"
        Me.unbound_order_precendence.FieldName = "unbound_order_precendence"
        Me.unbound_order_precendence.Name = "unbound_order_precendence"
        Me.unbound_order_precendence.UnboundType = DevExpress.Data.UnboundColumnType.[Integer]
        '
        'unbound_database_data_type_code
        '
        Me.unbound_database_data_type_code.Caption = "unbound_database_data_type_code"
        Me.unbound_database_data_type_code.FieldName = "unbound_database_data_type_code"
        Me.unbound_database_data_type_code.Name = "unbound_database_data_type_code"
        Me.unbound_database_data_type_code.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'Qvscpr_dash_styleTableAdapter
        '
        Me.Qvscpr_dash_styleTableAdapter.ClearBeforeFill = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(826, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveToolStripMenuItem, Me.SaveExitToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'SaveExitToolStripMenuItem
        '
        Me.SaveExitToolStripMenuItem.Name = "SaveExitToolStripMenuItem"
        Me.SaveExitToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.SaveExitToolStripMenuItem.Text = "Save && Exit"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'Qvscd_tester_fieldBindingSource
        '
        Me.Qvscd_tester_fieldBindingSource.DataMember = "qvscd_tester_field"
        Me.Qvscd_tester_fieldBindingSource.DataSource = Me.Dset_vsc_presentation
        '
        'Qvscd_tester_fieldTableAdapter
        '
        Me.Qvscd_tester_fieldTableAdapter.ClearBeforeFill = True
        '
        'btn_choose_color
        '
        Me.btn_choose_color.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_choose_color.Location = New System.Drawing.Point(731, 27)
        Me.btn_choose_color.Name = "btn_choose_color"
        Me.btn_choose_color.Size = New System.Drawing.Size(92, 23)
        Me.btn_choose_color.TabIndex = 15
        Me.btn_choose_color.Text = "Choose Color"
        Me.btn_choose_color.UseVisualStyleBackColor = True
        Me.btn_choose_color.Visible = False
        '
        'lbl_tester_name
        '
        Me.lbl_tester_name.AutoSize = True
        Me.lbl_tester_name.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_tester_name.Location = New System.Drawing.Point(12, 32)
        Me.lbl_tester_name.Name = "lbl_tester_name"
        Me.lbl_tester_name.Size = New System.Drawing.Size(0, 20)
        Me.lbl_tester_name.TabIndex = 16
        '
        'frm_tester_field_preferences
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(826, 436)
        Me.Controls.Add(Me.lbl_tester_name)
        Me.Controls.Add(Me.btn_choose_color)
        Me.Controls.Add(Me.Qvscd_tester_field_preferenceGridControl)
        Me.Controls.Add(Me.Qvscd_testerGridControl)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frm_tester_field_preferences"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Select Fields"
        CType(Me.Dset_vsc_presentation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qvscd_testerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qvscd_testerGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd_tester, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qvscd_tester_field_preferenceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qvscd_tester_field_preferenceGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd_tester_field_preference, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lu_dash_style, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QvscprdashstyleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.Qvscd_tester_fieldBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Dset_vsc_presentation As DorsaVel.dset_vsc_presentation
    Friend WithEvents Qvscd_testerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Qvscd_testerTableAdapter As DorsaVel.dset_vsc_presentationTableAdapters.qvscd_testerTableAdapter
    Friend WithEvents TableAdapterManager As DorsaVel.dset_vsc_presentationTableAdapters.TableAdapterManager
    Friend WithEvents Qvscd_testerGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents grd_tester As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coltester_id As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltester_name As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colip_address As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Qvscd_tester_field_preferenceTableAdapter As DorsaVel.dset_vsc_presentationTableAdapters.qvscd_tester_field_preferenceTableAdapter
    Friend WithEvents Qvscd_tester_field_preferenceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Qvscd_tester_field_preferenceGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents grd_tester_field_preference As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coltester_field_preference_id As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltester_id1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltester_field_id As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcolor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colline_thickness As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldash_style_code As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lu_dash_style As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents QvscprdashstyleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Qvscpr_dash_styleTableAdapter As DorsaVel.dset_vsc_presentationTableAdapters.qvscpr_dash_styleTableAdapter
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents color_dialog As System.Windows.Forms.ColorDialog
    Friend WithEvents unbound_tester_field_description As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Qvscd_tester_fieldBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Qvscd_tester_fieldTableAdapter As DorsaVel.dset_vsc_presentationTableAdapters.qvscd_tester_fieldTableAdapter
    Friend WithEvents btn_choose_color As System.Windows.Forms.Button
    Friend WithEvents unbound_order_precendence As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colshow_on_graph As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colshow_on_table As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lbl_tester_name As System.Windows.Forms.Label
    Friend WithEvents unbound_database_data_type_code As DevExpress.XtraGrid.Columns.GridColumn
End Class
