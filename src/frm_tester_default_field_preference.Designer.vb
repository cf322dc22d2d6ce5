<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_tester_default_field_preference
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_tester_default_field_preference))
        Dim Tester_typeLabel As System.Windows.Forms.Label
        Me.Qvscd_tester_fieldBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Dset_vsc_presentation = New DorsaVel.dset_vsc_presentation
        Me.Qvscd_tester_fieldGridControl = New DevExpress.XtraGrid.GridControl
        Me.grd_tester_field = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.coltester_field_id = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colfield_description = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colorder_precedence = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colshow_on_graph = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colshow_on_table = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colcolor = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colline_thickness = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldash_style_code = New DevExpress.XtraGrid.Columns.GridColumn
        Me.lu_dash_style = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.QvscprdashstyleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.coldatabase_data_type_code = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.btn_choose_type = New System.Windows.Forms.Button
        Me.Tester_typeComboBox = New System.Windows.Forms.ComboBox
        Me.QvscatestertypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btn_choose_color = New System.Windows.Forms.Button
        Me.color_dialog = New System.Windows.Forms.ColorDialog
        Me.Qvscd_tester_fieldTableAdapter = New DorsaVel.dset_vsc_presentationTableAdapters.qvscd_tester_fieldTableAdapter
        Me.Qvsca_tester_typeTableAdapter = New DorsaVel.dset_vsc_presentationTableAdapters.qvsca_tester_typeTableAdapter
        Me.Qvscpr_dash_styleTableAdapter = New DorsaVel.dset_vsc_presentationTableAdapters.qvscpr_dash_styleTableAdapter
        Tester_typeLabel = New System.Windows.Forms.Label
        CType(Me.Qvscd_tester_fieldBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dset_vsc_presentation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qvscd_tester_fieldGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd_tester_field, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lu_dash_style, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QvscprdashstyleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.QvscatestertypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Tester_typeLabel
        '
        Tester_typeLabel.AutoSize = True
        Tester_typeLabel.Location = New System.Drawing.Point(4, 38)
        Tester_typeLabel.Name = "Tester_typeLabel"
        Tester_typeLabel.Size = New System.Drawing.Size(67, 13)
        Tester_typeLabel.TabIndex = 15
        Tester_typeLabel.Text = "Tester Type:"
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
        'Qvscd_tester_fieldGridControl
        '
        Me.Qvscd_tester_fieldGridControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Qvscd_tester_fieldGridControl.DataSource = Me.Qvscd_tester_fieldBindingSource
        Me.Qvscd_tester_fieldGridControl.Location = New System.Drawing.Point(0, 60)
        Me.Qvscd_tester_fieldGridControl.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.Qvscd_tester_fieldGridControl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Qvscd_tester_fieldGridControl.MainView = Me.grd_tester_field
        Me.Qvscd_tester_fieldGridControl.Name = "Qvscd_tester_fieldGridControl"
        Me.Qvscd_tester_fieldGridControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.lu_dash_style})
        Me.Qvscd_tester_fieldGridControl.Size = New System.Drawing.Size(813, 542)
        Me.Qvscd_tester_fieldGridControl.TabIndex = 1
        Me.Qvscd_tester_fieldGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grd_tester_field, Me.GridView2})
        '
        'grd_tester_field
        '
        Me.grd_tester_field.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.grd_tester_field.Appearance.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.grd_tester_field.ColumnPanelRowHeight = 32
        Me.grd_tester_field.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coltester_field_id, Me.colfield_description, Me.colorder_precedence, Me.colshow_on_graph, Me.colshow_on_table, Me.colcolor, Me.colline_thickness, Me.coldash_style_code, Me.coldatabase_data_type_code})
        Me.grd_tester_field.GridControl = Me.Qvscd_tester_fieldGridControl
        Me.grd_tester_field.Name = "grd_tester_field"
        Me.grd_tester_field.OptionsDetail.EnableMasterViewMode = False
        Me.grd_tester_field.OptionsView.ShowGroupPanel = False
        '
        'coltester_field_id
        '
        Me.coltester_field_id.FieldName = "tester_field_id"
        Me.coltester_field_id.Name = "coltester_field_id"
        '
        'colfield_description
        '
        Me.colfield_description.Caption = "Field Description"
        Me.colfield_description.FieldName = "field_description"
        Me.colfield_description.Name = "colfield_description"
        Me.colfield_description.OptionsColumn.AllowEdit = False
        Me.colfield_description.Visible = True
        Me.colfield_description.VisibleIndex = 1
        Me.colfield_description.Width = 342
        '
        'colorder_precedence
        '
        Me.colorder_precedence.Caption = "Order Precedence"
        Me.colorder_precedence.FieldName = "order_precedence"
        Me.colorder_precedence.Name = "colorder_precedence"
        Me.colorder_precedence.OptionsColumn.AllowEdit = False
        Me.colorder_precedence.Visible = True
        Me.colorder_precedence.VisibleIndex = 0
        Me.colorder_precedence.Width = 85
        '
        'colshow_on_graph
        '
        Me.colshow_on_graph.Caption = "Show on Graph"
        Me.colshow_on_graph.FieldName = "show_on_graph"
        Me.colshow_on_graph.Name = "colshow_on_graph"
        Me.colshow_on_graph.Visible = True
        Me.colshow_on_graph.VisibleIndex = 2
        Me.colshow_on_graph.Width = 65
        '
        'colshow_on_table
        '
        Me.colshow_on_table.Caption = "Show on Table"
        Me.colshow_on_table.FieldName = "show_on_table"
        Me.colshow_on_table.Name = "colshow_on_table"
        Me.colshow_on_table.Visible = True
        Me.colshow_on_table.VisibleIndex = 3
        Me.colshow_on_table.Width = 63
        '
        'colcolor
        '
        Me.colcolor.Caption = "Color"
        Me.colcolor.FieldName = "color"
        Me.colcolor.Name = "colcolor"
        Me.colcolor.OptionsColumn.AllowEdit = False
        Me.colcolor.Visible = True
        Me.colcolor.VisibleIndex = 6
        Me.colcolor.Width = 84
        '
        'colline_thickness
        '
        Me.colline_thickness.Caption = "Line Thickness"
        Me.colline_thickness.FieldName = "line_thickness"
        Me.colline_thickness.Name = "colline_thickness"
        Me.colline_thickness.Visible = True
        Me.colline_thickness.VisibleIndex = 4
        Me.colline_thickness.Width = 72
        '
        'coldash_style_code
        '
        Me.coldash_style_code.Caption = "Dash Style"
        Me.coldash_style_code.ColumnEdit = Me.lu_dash_style
        Me.coldash_style_code.FieldName = "dash_style_code"
        Me.coldash_style_code.Name = "coldash_style_code"
        Me.coldash_style_code.Visible = True
        Me.coldash_style_code.VisibleIndex = 5
        Me.coldash_style_code.Width = 85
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
        'coldatabase_data_type_code
        '
        Me.coldatabase_data_type_code.FieldName = "database_data_type_code"
        Me.coldatabase_data_type_code.Name = "coldatabase_data_type_code"
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.Qvscd_tester_fieldGridControl
        Me.GridView2.Name = "GridView2"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(813, 24)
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
        Me.btn_choose_type.Location = New System.Drawing.Point(204, 33)
        Me.btn_choose_type.Name = "btn_choose_type"
        Me.btn_choose_type.Size = New System.Drawing.Size(92, 23)
        Me.btn_choose_type.TabIndex = 17
        Me.btn_choose_type.Text = "Choose Type"
        Me.btn_choose_type.UseVisualStyleBackColor = True
        '
        'Tester_typeComboBox
        '
        Me.Tester_typeComboBox.DataSource = Me.QvscatestertypeBindingSource
        Me.Tester_typeComboBox.DisplayMember = "description"
        Me.Tester_typeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Tester_typeComboBox.FormattingEnabled = True
        Me.Tester_typeComboBox.Location = New System.Drawing.Point(77, 33)
        Me.Tester_typeComboBox.Name = "Tester_typeComboBox"
        Me.Tester_typeComboBox.Size = New System.Drawing.Size(121, 21)
        Me.Tester_typeComboBox.TabIndex = 16
        Me.Tester_typeComboBox.ValueMember = "tester_type_code"
        '
        'QvscatestertypeBindingSource
        '
        Me.QvscatestertypeBindingSource.DataMember = "qvsca_tester_type"
        Me.QvscatestertypeBindingSource.DataSource = Me.Dset_vsc_presentation
        Me.QvscatestertypeBindingSource.Filter = "tester_type_code NOT IN ('BASE')"
        '
        'btn_choose_color
        '
        Me.btn_choose_color.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_choose_color.Location = New System.Drawing.Point(720, 33)
        Me.btn_choose_color.Name = "btn_choose_color"
        Me.btn_choose_color.Size = New System.Drawing.Size(92, 23)
        Me.btn_choose_color.TabIndex = 14
        Me.btn_choose_color.Text = "Choose Color"
        Me.btn_choose_color.UseVisualStyleBackColor = True
        '
        'Qvscd_tester_fieldTableAdapter
        '
        Me.Qvscd_tester_fieldTableAdapter.ClearBeforeFill = True
        '
        'Qvsca_tester_typeTableAdapter
        '
        Me.Qvsca_tester_typeTableAdapter.ClearBeforeFill = True
        '
        'Qvscpr_dash_styleTableAdapter
        '
        Me.Qvscpr_dash_styleTableAdapter.ClearBeforeFill = True
        '
        'frm_tester_default_field_preference
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(813, 604)
        Me.Controls.Add(Me.btn_choose_type)
        Me.Controls.Add(Tester_typeLabel)
        Me.Controls.Add(Me.Tester_typeComboBox)
        Me.Controls.Add(Me.btn_choose_color)
        Me.Controls.Add(Me.Qvscd_tester_fieldGridControl)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frm_tester_default_field_preference"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tester Field Default Preferences Administration"
        CType(Me.Qvscd_tester_fieldBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dset_vsc_presentation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qvscd_tester_fieldGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd_tester_field, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lu_dash_style, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QvscprdashstyleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.QvscatestertypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Qvscd_tester_fieldBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Qvscd_tester_fieldGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents grd_tester_field As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coltester_field_id As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfield_description As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colorder_precedence As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colshow_on_graph As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colshow_on_table As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcolor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btn_choose_type As System.Windows.Forms.Button
    Friend WithEvents Tester_typeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents btn_choose_color As System.Windows.Forms.Button
    Friend WithEvents color_dialog As System.Windows.Forms.ColorDialog
    Friend WithEvents QvscatestertypeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents coldatabase_data_type_code As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Dset_vsc_presentation As DorsaVel.dset_vsc_presentation
    Friend WithEvents Qvscd_tester_fieldTableAdapter As DorsaVel.dset_vsc_presentationTableAdapters.qvscd_tester_fieldTableAdapter
    Friend WithEvents Qvsca_tester_typeTableAdapter As DorsaVel.dset_vsc_presentationTableAdapters.qvsca_tester_typeTableAdapter
    Friend WithEvents colline_thickness As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lu_dash_style As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents QvscprdashstyleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Qvscpr_dash_styleTableAdapter As DorsaVel.dset_vsc_presentationTableAdapters.qvscpr_dash_styleTableAdapter
    Friend WithEvents coldash_style_code As DevExpress.XtraGrid.Columns.GridColumn
End Class
