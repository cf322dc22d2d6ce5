<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_tester_field_setup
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
        Dim Tester_typeLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_tester_field_setup))
        Me.Qvscd_tester_fieldBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Dset_vsc_presentation = New DorsaVel.dset_vsc_presentation
        Me.grd_tester_field = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.coltester_field_id = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltester_type_code = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colgroup_version = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colfield_description = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colfield_name = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colstream_data_type_code = New DevExpress.XtraGrid.Columns.GridColumn
        Me.lu_data_type = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.QvscadatatypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.coldatabase_data_type_code = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colorder_precedence = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldata_type_count = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colshow_on_graph = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colshow_on_table = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colcolor = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colis_lookup = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colevent_type_code = New DevExpress.XtraGrid.Columns.GridColumn
        Me.lu_event_type = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.QvscpreventtypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colis_constant_line = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colcalculation_formula = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colis_convert_minutes_to_hours_and_minutes_field = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltester_field_type_code = New DevExpress.XtraGrid.Columns.GridColumn
        Me.lu_tester_field_type = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.QvscprtesterfieldtypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Qvscd_tester_fieldGridControl = New DevExpress.XtraGrid.GridControl
        Me.Tester_typeComboBox = New System.Windows.Forms.ComboBox
        Me.QvscatestertypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btn_remove = New System.Windows.Forms.Button
        Me.btn_add = New System.Windows.Forms.Button
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.btn_choose_type = New System.Windows.Forms.Button
        Me.Qvscd_tester_fieldTableAdapter = New DorsaVel.dset_vsc_presentationTableAdapters.qvscd_tester_fieldTableAdapter
        Me.Qvsca_tester_typeTableAdapter = New DorsaVel.dset_vsc_presentationTableAdapters.qvsca_tester_typeTableAdapter
        Me.Qvsca_data_typeTableAdapter = New DorsaVel.dset_vsc_presentationTableAdapters.qvsca_data_typeTableAdapter
        Me.lbl_page = New System.Windows.Forms.Label
        Me.btn_back = New System.Windows.Forms.Button
        Me.btn_next = New System.Windows.Forms.Button
        Me.Qvscpr_event_typeTableAdapter = New DorsaVel.dset_vsc_presentationTableAdapters.qvscpr_event_typeTableAdapter
        Me.Qvscpr_tester_field_typeTableAdapter = New DorsaVel.dset_vsc_presentationTableAdapters.qvscpr_tester_field_typeTableAdapter
        Me.cbox_data_stream_type = New System.Windows.Forms.ComboBox
        Tester_typeLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        CType(Me.Qvscd_tester_fieldBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dset_vsc_presentation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd_tester_field, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lu_data_type, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QvscadatatypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lu_event_type, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QvscpreventtypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lu_tester_field_type, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QvscprtesterfieldtypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qvscd_tester_fieldGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QvscatestertypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tester_typeLabel
        '
        Tester_typeLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Tester_typeLabel.AutoSize = True
        Tester_typeLabel.Location = New System.Drawing.Point(111, 40)
        Tester_typeLabel.Name = "Tester_typeLabel"
        Tester_typeLabel.Size = New System.Drawing.Size(67, 13)
        Tester_typeLabel.TabIndex = 8
        Tester_typeLabel.Text = "Tester Type:"
        '
        'Label1
        '
        Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(311, 40)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(96, 13)
        Label1.TabIndex = 18
        Label1.Text = "Data Stream Type:"
        '
        'Qvscd_tester_fieldBindingSource
        '
        Me.Qvscd_tester_fieldBindingSource.DataMember = "qvscd_tester_field"
        Me.Qvscd_tester_fieldBindingSource.DataSource = Me.Dset_vsc_presentation
        '
        'Dset_vsc_presentation
        '
        Me.Dset_vsc_presentation.DataSetName = "dset_vsc_presentation"
        Me.Dset_vsc_presentation.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'grd_tester_field
        '
        Me.grd_tester_field.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.grd_tester_field.Appearance.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.grd_tester_field.ColumnPanelRowHeight = 32
        Me.grd_tester_field.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coltester_field_id, Me.coltester_type_code, Me.colgroup_version, Me.colfield_description, Me.colfield_name, Me.colstream_data_type_code, Me.coldatabase_data_type_code, Me.colorder_precedence, Me.coldata_type_count, Me.colshow_on_graph, Me.colshow_on_table, Me.colcolor, Me.colis_lookup, Me.colevent_type_code, Me.colis_constant_line, Me.colcalculation_formula, Me.colis_convert_minutes_to_hours_and_minutes_field, Me.coltester_field_type_code})
        Me.grd_tester_field.GridControl = Me.Qvscd_tester_fieldGridControl
        Me.grd_tester_field.Name = "grd_tester_field"
        Me.grd_tester_field.OptionsBehavior.EditorShowMode = DevExpress.Utils.EditorShowMode.MouseDown
        Me.grd_tester_field.OptionsCustomization.AllowSort = False
        Me.grd_tester_field.OptionsDetail.EnableMasterViewMode = False
        Me.grd_tester_field.OptionsNavigation.AutoFocusNewRow = True
        Me.grd_tester_field.OptionsView.ShowGroupPanel = False
        '
        'coltester_field_id
        '
        Me.coltester_field_id.FieldName = "tester_field_id"
        Me.coltester_field_id.Name = "coltester_field_id"
        '
        'coltester_type_code
        '
        Me.coltester_type_code.FieldName = "tester_type_code"
        Me.coltester_type_code.Name = "coltester_type_code"
        '
        'colgroup_version
        '
        Me.colgroup_version.AppearanceCell.Options.UseTextOptions = True
        Me.colgroup_version.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colgroup_version.AppearanceHeader.Options.UseTextOptions = True
        Me.colgroup_version.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colgroup_version.Caption = "Group Version"
        Me.colgroup_version.FieldName = "group_version"
        Me.colgroup_version.Name = "colgroup_version"
        Me.colgroup_version.Visible = True
        Me.colgroup_version.VisibleIndex = 1
        '
        'colfield_description
        '
        Me.colfield_description.Caption = "Field Description"
        Me.colfield_description.FieldName = "field_description"
        Me.colfield_description.Name = "colfield_description"
        Me.colfield_description.Width = 163
        '
        'colfield_name
        '
        Me.colfield_name.Caption = "Field Name"
        Me.colfield_name.FieldName = "field_name"
        Me.colfield_name.Name = "colfield_name"
        Me.colfield_name.Width = 133
        '
        'colstream_data_type_code
        '
        Me.colstream_data_type_code.Caption = "Stream Data Type"
        Me.colstream_data_type_code.ColumnEdit = Me.lu_data_type
        Me.colstream_data_type_code.FieldName = "stream_data_type_code"
        Me.colstream_data_type_code.Name = "colstream_data_type_code"
        Me.colstream_data_type_code.Visible = True
        Me.colstream_data_type_code.VisibleIndex = 2
        Me.colstream_data_type_code.Width = 74
        '
        'lu_data_type
        '
        Me.lu_data_type.AutoHeight = False
        Me.lu_data_type.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lu_data_type.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("description", "Data Type", 62, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.lu_data_type.DataSource = Me.QvscadatatypeBindingSource
        Me.lu_data_type.DisplayMember = "description"
        Me.lu_data_type.Name = "lu_data_type"
        Me.lu_data_type.NullText = ""
        Me.lu_data_type.ValueMember = "data_type_code"
        '
        'QvscadatatypeBindingSource
        '
        Me.QvscadatatypeBindingSource.DataMember = "qvsca_data_type"
        Me.QvscadatatypeBindingSource.DataSource = Me.Dset_vsc_presentation
        '
        'coldatabase_data_type_code
        '
        Me.coldatabase_data_type_code.Caption = "Database Data Type Code"
        Me.coldatabase_data_type_code.ColumnEdit = Me.lu_data_type
        Me.coldatabase_data_type_code.FieldName = "database_data_type_code"
        Me.coldatabase_data_type_code.Name = "coldatabase_data_type_code"
        Me.coldatabase_data_type_code.Visible = True
        Me.coldatabase_data_type_code.VisibleIndex = 4
        Me.coldatabase_data_type_code.Width = 77
        '
        'colorder_precedence
        '
        Me.colorder_precedence.Caption = "Order Precendence"
        Me.colorder_precedence.FieldName = "order_precedence"
        Me.colorder_precedence.Name = "colorder_precedence"
        Me.colorder_precedence.Visible = True
        Me.colorder_precedence.VisibleIndex = 0
        Me.colorder_precedence.Width = 69
        '
        'coldata_type_count
        '
        Me.coldata_type_count.Caption = "Data Type Count"
        Me.coldata_type_count.FieldName = "data_type_count"
        Me.coldata_type_count.Name = "coldata_type_count"
        Me.coldata_type_count.Visible = True
        Me.coldata_type_count.VisibleIndex = 3
        Me.coldata_type_count.Width = 69
        '
        'colshow_on_graph
        '
        Me.colshow_on_graph.Caption = "Show on Graph"
        Me.colshow_on_graph.FieldName = "show_on_graph"
        Me.colshow_on_graph.Name = "colshow_on_graph"
        Me.colshow_on_graph.Width = 69
        '
        'colshow_on_table
        '
        Me.colshow_on_table.Caption = "Show on Table"
        Me.colshow_on_table.FieldName = "show_on_table"
        Me.colshow_on_table.Name = "colshow_on_table"
        Me.colshow_on_table.Width = 64
        '
        'colcolor
        '
        Me.colcolor.Caption = "Color"
        Me.colcolor.FieldName = "color"
        Me.colcolor.Name = "colcolor"
        Me.colcolor.OptionsColumn.AllowEdit = False
        Me.colcolor.Width = 113
        '
        'colis_lookup
        '
        Me.colis_lookup.Caption = "Is Lookup"
        Me.colis_lookup.FieldName = "is_lookup"
        Me.colis_lookup.Name = "colis_lookup"
        Me.colis_lookup.Visible = True
        Me.colis_lookup.VisibleIndex = 5
        Me.colis_lookup.Width = 62
        '
        'colevent_type_code
        '
        Me.colevent_type_code.Caption = "Event Type"
        Me.colevent_type_code.ColumnEdit = Me.lu_event_type
        Me.colevent_type_code.FieldName = "event_type_code"
        Me.colevent_type_code.Name = "colevent_type_code"
        '
        'lu_event_type
        '
        Me.lu_event_type.AutoHeight = False
        Me.lu_event_type.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lu_event_type.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("description", "Event Type", 62, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.lu_event_type.DataSource = Me.QvscpreventtypeBindingSource
        Me.lu_event_type.DisplayMember = "description"
        Me.lu_event_type.Name = "lu_event_type"
        Me.lu_event_type.NullText = ""
        Me.lu_event_type.ValueMember = "event_type_code"
        '
        'QvscpreventtypeBindingSource
        '
        Me.QvscpreventtypeBindingSource.DataMember = "qvscpr_event_type"
        Me.QvscpreventtypeBindingSource.DataSource = Me.Dset_vsc_presentation
        '
        'colis_constant_line
        '
        Me.colis_constant_line.Caption = "Is Constant Line"
        Me.colis_constant_line.FieldName = "is_constant_line"
        Me.colis_constant_line.Name = "colis_constant_line"
        '
        'colcalculation_formula
        '
        Me.colcalculation_formula.Caption = "Calculation Formula"
        Me.colcalculation_formula.FieldName = "calculation_formula"
        Me.colcalculation_formula.Name = "colcalculation_formula"
        '
        'colis_convert_minutes_to_hours_and_minutes_field
        '
        Me.colis_convert_minutes_to_hours_and_minutes_field.Caption = "Convert to Hours and Minutes"
        Me.colis_convert_minutes_to_hours_and_minutes_field.FieldName = "is_convert_minutes_to_hours_and_minutes_field"
        Me.colis_convert_minutes_to_hours_and_minutes_field.Name = "colis_convert_minutes_to_hours_and_minutes_field"
        '
        'coltester_field_type_code
        '
        Me.coltester_field_type_code.Caption = "Field Type"
        Me.coltester_field_type_code.ColumnEdit = Me.lu_tester_field_type
        Me.coltester_field_type_code.FieldName = "tester_field_type_code"
        Me.coltester_field_type_code.Name = "coltester_field_type_code"
        Me.coltester_field_type_code.Visible = True
        Me.coltester_field_type_code.VisibleIndex = 6
        '
        'lu_tester_field_type
        '
        Me.lu_tester_field_type.AutoHeight = False
        Me.lu_tester_field_type.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lu_tester_field_type.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("description", "Tester Field Type", 62, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.lu_tester_field_type.DataSource = Me.QvscprtesterfieldtypeBindingSource
        Me.lu_tester_field_type.DisplayMember = "description"
        Me.lu_tester_field_type.Name = "lu_tester_field_type"
        Me.lu_tester_field_type.NullText = ""
        Me.lu_tester_field_type.ValueMember = "tester_field_type_code"
        '
        'QvscprtesterfieldtypeBindingSource
        '
        Me.QvscprtesterfieldtypeBindingSource.DataMember = "qvscpr_tester_field_type"
        Me.QvscprtesterfieldtypeBindingSource.DataSource = Me.Dset_vsc_presentation
        '
        'Qvscd_tester_fieldGridControl
        '
        Me.Qvscd_tester_fieldGridControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Qvscd_tester_fieldGridControl.DataSource = Me.Qvscd_tester_fieldBindingSource
        Me.Qvscd_tester_fieldGridControl.Location = New System.Drawing.Point(2, 64)
        Me.Qvscd_tester_fieldGridControl.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.Qvscd_tester_fieldGridControl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Qvscd_tester_fieldGridControl.MainView = Me.grd_tester_field
        Me.Qvscd_tester_fieldGridControl.Name = "Qvscd_tester_fieldGridControl"
        Me.Qvscd_tester_fieldGridControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.lu_data_type, Me.lu_event_type, Me.lu_tester_field_type})
        Me.Qvscd_tester_fieldGridControl.Size = New System.Drawing.Size(910, 456)
        Me.Qvscd_tester_fieldGridControl.TabIndex = 8
        Me.Qvscd_tester_fieldGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grd_tester_field})
        '
        'Tester_typeComboBox
        '
        Me.Tester_typeComboBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tester_typeComboBox.DataSource = Me.QvscatestertypeBindingSource
        Me.Tester_typeComboBox.DisplayMember = "description"
        Me.Tester_typeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Tester_typeComboBox.FormattingEnabled = True
        Me.Tester_typeComboBox.Location = New System.Drawing.Point(184, 35)
        Me.Tester_typeComboBox.Name = "Tester_typeComboBox"
        Me.Tester_typeComboBox.Size = New System.Drawing.Size(121, 21)
        Me.Tester_typeComboBox.TabIndex = 9
        Me.Tester_typeComboBox.ValueMember = "tester_type_code"
        '
        'QvscatestertypeBindingSource
        '
        Me.QvscatestertypeBindingSource.DataMember = "qvsca_tester_type"
        Me.QvscatestertypeBindingSource.DataSource = Me.Dset_vsc_presentation
        Me.QvscatestertypeBindingSource.Filter = "tester_type_code NOT IN ('BASE')"
        Me.QvscatestertypeBindingSource.Sort = ""
        '
        'btn_remove
        '
        Me.btn_remove.Image = My.Resources.images.delete2_16
        Me.btn_remove.Location = New System.Drawing.Point(39, 35)
        Me.btn_remove.Name = "btn_remove"
        Me.btn_remove.Size = New System.Drawing.Size(31, 23)
        Me.btn_remove.TabIndex = 11
        Me.btn_remove.UseVisualStyleBackColor = True
        '
        'btn_add
        '
        Me.btn_add.Image = My.Resources.images.plus2_16
        Me.btn_add.Location = New System.Drawing.Point(2, 35)
        Me.btn_add.Name = "btn_add"
        Me.btn_add.Size = New System.Drawing.Size(31, 23)
        Me.btn_add.TabIndex = 10
        Me.btn_add.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(912, 24)
        Me.MenuStrip1.TabIndex = 12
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
        'btn_choose_type
        '
        Me.btn_choose_type.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_choose_type.Location = New System.Drawing.Point(540, 35)
        Me.btn_choose_type.Name = "btn_choose_type"
        Me.btn_choose_type.Size = New System.Drawing.Size(61, 23)
        Me.btn_choose_type.TabIndex = 13
        Me.btn_choose_type.Text = "Choose"
        Me.btn_choose_type.UseVisualStyleBackColor = True
        '
        'Qvscd_tester_fieldTableAdapter
        '
        Me.Qvscd_tester_fieldTableAdapter.ClearBeforeFill = True
        '
        'Qvsca_tester_typeTableAdapter
        '
        Me.Qvsca_tester_typeTableAdapter.ClearBeforeFill = True
        '
        'Qvsca_data_typeTableAdapter
        '
        Me.Qvsca_data_typeTableAdapter.ClearBeforeFill = True
        '
        'lbl_page
        '
        Me.lbl_page.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_page.AutoSize = True
        Me.lbl_page.Location = New System.Drawing.Point(814, 38)
        Me.lbl_page.Name = "lbl_page"
        Me.lbl_page.Size = New System.Drawing.Size(32, 13)
        Me.lbl_page.TabIndex = 16
        Me.lbl_page.Text = "Page"
        '
        'btn_back
        '
        Me.btn_back.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_back.Image = My.Resources.images.back_16
        Me.btn_back.Location = New System.Drawing.Point(782, 35)
        Me.btn_back.Name = "btn_back"
        Me.btn_back.Size = New System.Drawing.Size(26, 23)
        Me.btn_back.TabIndex = 15
        Me.btn_back.UseVisualStyleBackColor = True
        '
        'btn_next
        '
        Me.btn_next.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_next.Image = My.Resources.images.next_16
        Me.btn_next.Location = New System.Drawing.Point(886, 35)
        Me.btn_next.Name = "btn_next"
        Me.btn_next.Size = New System.Drawing.Size(26, 23)
        Me.btn_next.TabIndex = 14
        Me.btn_next.UseVisualStyleBackColor = True
        '
        'Qvscpr_event_typeTableAdapter
        '
        Me.Qvscpr_event_typeTableAdapter.ClearBeforeFill = True
        '
        'Qvscpr_tester_field_typeTableAdapter
        '
        Me.Qvscpr_tester_field_typeTableAdapter.ClearBeforeFill = True
        '
        'cbox_data_stream_type
        '
        Me.cbox_data_stream_type.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbox_data_stream_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbox_data_stream_type.FormattingEnabled = True
        Me.cbox_data_stream_type.Items.AddRange(New Object() {"Operational", "Snapshot"})
        Me.cbox_data_stream_type.Location = New System.Drawing.Point(413, 35)
        Me.cbox_data_stream_type.Name = "cbox_data_stream_type"
        Me.cbox_data_stream_type.Size = New System.Drawing.Size(121, 21)
        Me.cbox_data_stream_type.TabIndex = 17
        '
        'frm_tester_field_setup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(912, 521)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.cbox_data_stream_type)
        Me.Controls.Add(Me.Qvscd_tester_fieldGridControl)
        Me.Controls.Add(Me.lbl_page)
        Me.Controls.Add(Me.btn_back)
        Me.Controls.Add(Me.btn_next)
        Me.Controls.Add(Me.btn_choose_type)
        Me.Controls.Add(Me.btn_remove)
        Me.Controls.Add(Me.btn_add)
        Me.Controls.Add(Tester_typeLabel)
        Me.Controls.Add(Me.Tester_typeComboBox)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frm_tester_field_setup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tester Field Setup"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Qvscd_tester_fieldBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dset_vsc_presentation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Qvscd_tester_fieldBindingSource.Sort = "order_precedence ASC"
        CType(Me.grd_tester_field, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lu_data_type, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QvscadatatypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lu_event_type, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QvscpreventtypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lu_tester_field_type, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QvscprtesterfieldtypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qvscd_tester_fieldGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QvscatestertypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Qvscd_tester_fieldBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents grd_tester_field As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coltester_field_id As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltester_type_code As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfield_name As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colorder_precedence As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldata_type_count As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colshow_on_graph As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colshow_on_table As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcolor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Qvscd_tester_fieldGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents Tester_typeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents btn_remove As System.Windows.Forms.Button
    Friend WithEvents btn_add As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btn_choose_type As System.Windows.Forms.Button
    Friend WithEvents QvscatestertypeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents lu_data_type As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents QvscadatatypeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colis_lookup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colstream_data_type_code As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldatabase_data_type_code As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfield_description As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Dset_vsc_presentation As DorsaVel.dset_vsc_presentation
    Friend WithEvents Qvscd_tester_fieldTableAdapter As DorsaVel.dset_vsc_presentationTableAdapters.qvscd_tester_fieldTableAdapter
    Friend WithEvents Qvsca_tester_typeTableAdapter As DorsaVel.dset_vsc_presentationTableAdapters.qvsca_tester_typeTableAdapter
    Friend WithEvents Qvsca_data_typeTableAdapter As DorsaVel.dset_vsc_presentationTableAdapters.qvsca_data_typeTableAdapter
    Friend WithEvents lbl_page As System.Windows.Forms.Label
    Friend WithEvents btn_back As System.Windows.Forms.Button
    Friend WithEvents btn_next As System.Windows.Forms.Button
    Friend WithEvents colevent_type_code As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colis_constant_line As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lu_event_type As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents QvscpreventtypeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Qvscpr_event_typeTableAdapter As DorsaVel.dset_vsc_presentationTableAdapters.qvscpr_event_typeTableAdapter
    Friend WithEvents colcalculation_formula As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colis_convert_minutes_to_hours_and_minutes_field As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colgroup_version As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltester_field_type_code As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lu_tester_field_type As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents QvscprtesterfieldtypeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Qvscpr_tester_field_typeTableAdapter As DorsaVel.dset_vsc_presentationTableAdapters.qvscpr_tester_field_typeTableAdapter
    Friend WithEvents cbox_data_stream_type As System.Windows.Forms.ComboBox
End Class
