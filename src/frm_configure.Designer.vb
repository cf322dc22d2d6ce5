<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_configure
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_configure))
        Me.lu_interval = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.QvscaintervalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Dset_vsc_presentation = New DorsaVel.dset_vsc_presentation
        Me.Qvscd_testerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Qvscd_testerGridControl = New DevExpress.XtraGrid.GridControl
        Me.grd_tester = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.coltester_name = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colip_address = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colport = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colmac_address = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colactive = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ce_recording_enabled = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.unbound_testers_my_computer_is_logging = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colinterval_code = New DevExpress.XtraGrid.Columns.GridColumn
        Me.lu_interval_dup = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.coltester_id = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colis_connection_ok = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ce_is_connection_ok = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.colmax_deletion_date = New DevExpress.XtraGrid.Columns.GridColumn
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.btn_add = New System.Windows.Forms.Button
        Me.btn_remove = New System.Windows.Forms.Button
        Me.btn_help_guide = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Qvscd_testerTableAdapter = New DorsaVel.dset_vsc_presentationTableAdapters.qvscd_testerTableAdapter
        Me.Qvsca_intervalTableAdapter = New DorsaVel.dset_vsc_presentationTableAdapters.qvsca_intervalTableAdapter
        Me.Qvscd_tester_fieldTableAdapter = New DorsaVel.dset_vsc_presentationTableAdapters.qvscd_tester_fieldTableAdapter
        Me.TableAdapterManager = New DorsaVel.dset_vsc_presentationTableAdapters.TableAdapterManager
        Me.Qvsca_data_typeTableAdapter = New DorsaVel.dset_vsc_presentationTableAdapters.qvsca_data_typeTableAdapter
        Me.Qvsca_data_typeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btn_enable_recording = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        CType(Me.lu_interval, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QvscaintervalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dset_vsc_presentation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qvscd_testerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qvscd_testerGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd_tester, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ce_recording_enabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lu_interval_dup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ce_is_connection_ok, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.Qvsca_data_typeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lu_interval
        '
        Me.lu_interval.AutoHeight = False
        Me.lu_interval.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lu_interval.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("description", "Interval", 62, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.lu_interval.DataSource = Me.QvscaintervalBindingSource
        Me.lu_interval.DisplayMember = "description"
        Me.lu_interval.Name = "lu_interval"
        Me.lu_interval.NullText = ""
        Me.lu_interval.ValueMember = "interval_code"
        '
        'QvscaintervalBindingSource
        '
        Me.QvscaintervalBindingSource.DataMember = "qvsca_interval"
        Me.QvscaintervalBindingSource.DataSource = Me.Dset_vsc_presentation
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
        Me.Qvscd_testerBindingSource.Filter = "is_deleted=0 OR (is_deleted=1 AND max_deletion_date <> #1/1/2999#)"
        '
        'Qvscd_testerGridControl
        '
        Me.Qvscd_testerGridControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Qvscd_testerGridControl.DataSource = Me.Qvscd_testerBindingSource
        Me.Qvscd_testerGridControl.Location = New System.Drawing.Point(0, 86)
        Me.Qvscd_testerGridControl.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.Qvscd_testerGridControl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Qvscd_testerGridControl.MainView = Me.grd_tester
        Me.Qvscd_testerGridControl.Name = "Qvscd_testerGridControl"
        Me.Qvscd_testerGridControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ce_recording_enabled, Me.ce_is_connection_ok, Me.lu_interval_dup})
        Me.Qvscd_testerGridControl.Size = New System.Drawing.Size(892, 444)
        Me.Qvscd_testerGridControl.TabIndex = 1
        Me.Qvscd_testerGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grd_tester})
        '
        'grd_tester
        '
        Me.grd_tester.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.grd_tester.Appearance.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.grd_tester.ColumnPanelRowHeight = 50
        Me.grd_tester.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coltester_name, Me.colip_address, Me.colport, Me.colmac_address, Me.colactive, Me.unbound_testers_my_computer_is_logging, Me.colinterval_code, Me.coltester_id, Me.colis_connection_ok, Me.colmax_deletion_date})
        Me.grd_tester.GridControl = Me.Qvscd_testerGridControl
        Me.grd_tester.Name = "grd_tester"
        Me.grd_tester.OptionsDetail.EnableMasterViewMode = False
        Me.grd_tester.OptionsNavigation.AutoFocusNewRow = True
        Me.grd_tester.OptionsView.ShowAutoFilterRow = True
        Me.grd_tester.OptionsView.ShowGroupPanel = False
        '
        'coltester_name
        '
        Me.coltester_name.Caption = "Tester Name"
        Me.coltester_name.FieldName = "tester_name"
        Me.coltester_name.Name = "coltester_name"
        Me.coltester_name.OptionsColumn.AllowEdit = False
        Me.coltester_name.Visible = True
        Me.coltester_name.VisibleIndex = 0
        Me.coltester_name.Width = 311
        '
        'colip_address
        '
        Me.colip_address.Caption = "IP Address (found in tester menu P6)"
        Me.colip_address.FieldName = "ip_address"
        Me.colip_address.Name = "colip_address"
        Me.colip_address.Visible = True
        Me.colip_address.VisibleIndex = 1
        Me.colip_address.Width = 221
        '
        'colport
        '
        Me.colport.Caption = "Port"
        Me.colport.FieldName = "port"
        Me.colport.Name = "colport"
        Me.colport.Width = 44
        '
        'colmac_address
        '
        Me.colmac_address.Caption = "MAC Address"
        Me.colmac_address.FieldName = "mac_address"
        Me.colmac_address.Name = "colmac_address"
        Me.colmac_address.Width = 199
        '
        'colactive
        '
        Me.colactive.AppearanceCell.BackColor = System.Drawing.Color.White
        Me.colactive.AppearanceCell.Options.UseBackColor = True
        Me.colactive.AppearanceHeader.Options.UseTextOptions = True
        Me.colactive.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colactive.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colactive.Caption = "Recording Enabled"
        Me.colactive.ColumnEdit = Me.ce_recording_enabled
        Me.colactive.FieldName = "active"
        Me.colactive.Name = "colactive"
        Me.colactive.OptionsColumn.AllowEdit = False
        Me.colactive.Visible = True
        Me.colactive.VisibleIndex = 3
        Me.colactive.Width = 81
        '
        'ce_recording_enabled
        '
        Me.ce_recording_enabled.AutoHeight = False
        Me.ce_recording_enabled.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.ce_recording_enabled.Name = "ce_recording_enabled"
        Me.ce_recording_enabled.PictureChecked = Global.DorsaVel.My.Resources.images.preferences_16x16
        Me.ce_recording_enabled.PictureUnchecked = Global.DorsaVel.My.Resources.images.stop_16x16
        '
        'unbound_testers_my_computer_is_logging
        '
        Me.unbound_testers_my_computer_is_logging.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.unbound_testers_my_computer_is_logging.AppearanceCell.Options.UseBackColor = True
        Me.unbound_testers_my_computer_is_logging.Caption = "Testers This Computer is Logging"
        Me.unbound_testers_my_computer_is_logging.FieldName = "unbound_testers_my_computer_is_logging"
        Me.unbound_testers_my_computer_is_logging.Name = "unbound_testers_my_computer_is_logging"
        Me.unbound_testers_my_computer_is_logging.OptionsColumn.AllowEdit = False
        Me.unbound_testers_my_computer_is_logging.UnboundType = DevExpress.Data.UnboundColumnType.Boolean
        Me.unbound_testers_my_computer_is_logging.Width = 97
        '
        'colinterval_code
        '
        Me.colinterval_code.Caption = "Interval (time between data points)"
        Me.colinterval_code.ColumnEdit = Me.lu_interval_dup
        Me.colinterval_code.FieldName = "interval_code"
        Me.colinterval_code.Name = "colinterval_code"
        Me.colinterval_code.Visible = True
        Me.colinterval_code.VisibleIndex = 2
        Me.colinterval_code.Width = 184
        '
        'lu_interval_dup
        '
        Me.lu_interval_dup.AutoHeight = False
        Me.lu_interval_dup.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lu_interval_dup.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("description", "Interval", 62, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.lu_interval_dup.DataSource = Me.QvscaintervalBindingSource
        Me.lu_interval_dup.DisplayMember = "description"
        Me.lu_interval_dup.Name = "lu_interval_dup"
        Me.lu_interval_dup.NullText = ""
        Me.lu_interval_dup.ValueMember = "interval_code"
        '
        'coltester_id
        '
        Me.coltester_id.FieldName = "tester_id"
        Me.coltester_id.Name = "coltester_id"
        '
        'colis_connection_ok
        '
        Me.colis_connection_ok.AppearanceHeader.Options.UseTextOptions = True
        Me.colis_connection_ok.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colis_connection_ok.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colis_connection_ok.Caption = "Connection OK?"
        Me.colis_connection_ok.ColumnEdit = Me.ce_is_connection_ok
        Me.colis_connection_ok.FieldName = "is_connection_ok"
        Me.colis_connection_ok.Name = "colis_connection_ok"
        Me.colis_connection_ok.OptionsColumn.AllowEdit = False
        Me.colis_connection_ok.Visible = True
        Me.colis_connection_ok.VisibleIndex = 4
        Me.colis_connection_ok.Width = 78
        '
        'ce_is_connection_ok
        '
        Me.ce_is_connection_ok.AutoHeight = False
        Me.ce_is_connection_ok.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.ce_is_connection_ok.Name = "ce_is_connection_ok"
        Me.ce_is_connection_ok.PictureChecked = Global.DorsaVel.My.Resources.images.icon_mrgreen
        Me.ce_is_connection_ok.PictureUnchecked = Global.DorsaVel.My.Resources.images.icon_evil
        '
        'colmax_deletion_date
        '
        Me.colmax_deletion_date.FieldName = "max_deletion_date"
        Me.colmax_deletion_date.Name = "colmax_deletion_date"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(892, 24)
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
        'btn_add
        '
        Me.btn_add.Image = Global.DorsaVel.My.Resources.images.plus2_16
        Me.btn_add.Location = New System.Drawing.Point(12, 27)
        Me.btn_add.Name = "btn_add"
        Me.btn_add.Size = New System.Drawing.Size(31, 23)
        Me.btn_add.TabIndex = 3
        Me.btn_add.UseVisualStyleBackColor = True
        '
        'btn_remove
        '
        Me.btn_remove.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_remove.Image = Global.DorsaVel.My.Resources.images.delete2_16
        Me.btn_remove.Location = New System.Drawing.Point(691, 27)
        Me.btn_remove.Name = "btn_remove"
        Me.btn_remove.Size = New System.Drawing.Size(31, 23)
        Me.btn_remove.TabIndex = 4
        Me.btn_remove.UseVisualStyleBackColor = True
        '
        'btn_help_guide
        '
        Me.btn_help_guide.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btn_help_guide.Image = Global.DorsaVel.My.Resources.images.Test_Connection_16x16
        Me.btn_help_guide.Location = New System.Drawing.Point(351, 27)
        Me.btn_help_guide.Name = "btn_help_guide"
        Me.btn_help_guide.Size = New System.Drawing.Size(31, 23)
        Me.btn_help_guide.TabIndex = 6
        Me.btn_help_guide.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(49, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Add Tester"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(728, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(161, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Remove Tester and Delete Data"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(388, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Help Guide"
        '
        'Qvscd_testerTableAdapter
        '
        Me.Qvscd_testerTableAdapter.ClearBeforeFill = True
        '
        'Qvsca_intervalTableAdapter
        '
        Me.Qvsca_intervalTableAdapter.ClearBeforeFill = True
        '
        'Qvscd_tester_fieldTableAdapter
        '
        Me.Qvscd_tester_fieldTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.qvsca_data_typeTableAdapter = Me.Qvsca_data_typeTableAdapter
        Me.TableAdapterManager.qvsca_intervalTableAdapter = Me.Qvsca_intervalTableAdapter
        Me.TableAdapterManager.qvsca_settingsTableAdapter = Nothing
        Me.TableAdapterManager.qvsca_statusTableAdapter = Nothing
        Me.TableAdapterManager.qvsca_tester_typeTableAdapter = Nothing
        Me.TableAdapterManager.qvscd_data_entryTableAdapter = Nothing
        Me.TableAdapterManager.qvscd_tester_field_preferenceTableAdapter = Nothing
        Me.TableAdapterManager.qvscd_tester_fieldTableAdapter = Me.Qvscd_tester_fieldTableAdapter
        Me.TableAdapterManager.qvscd_testerTableAdapter = Me.Qvscd_testerTableAdapter
        Me.TableAdapterManager.qvscpr_dash_styleTableAdapter = Nothing
        Me.TableAdapterManager.qvscpr_event_typeTableAdapter = Nothing
        Me.TableAdapterManager.qvscpr_tester_field_typeTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = DorsaVel.dset_vsc_presentationTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Qvsca_data_typeTableAdapter
        '
        Me.Qvsca_data_typeTableAdapter.ClearBeforeFill = True
        '
        'Qvsca_data_typeBindingSource
        '
        Me.Qvsca_data_typeBindingSource.DataMember = "qvsca_data_type"
        Me.Qvsca_data_typeBindingSource.DataSource = Me.Dset_vsc_presentation
        '
        'btn_enable_recording
        '
        Me.btn_enable_recording.Image = Global.DorsaVel.My.Resources.images.record_16x16
        Me.btn_enable_recording.Location = New System.Drawing.Point(12, 57)
        Me.btn_enable_recording.Name = "btn_enable_recording"
        Me.btn_enable_recording.Size = New System.Drawing.Size(31, 23)
        Me.btn_enable_recording.TabIndex = 11
        Me.btn_enable_recording.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(49, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(132, 13)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Enable/Disable Recording"
        '
        'frm_configure
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 528)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btn_enable_recording)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btn_add)
        Me.Controls.Add(Me.btn_remove)
        Me.Controls.Add(Me.btn_help_guide)
        Me.Controls.Add(Me.Qvscd_testerGridControl)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frm_configure"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configure Testers"
        CType(Me.lu_interval, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QvscaintervalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dset_vsc_presentation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qvscd_testerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qvscd_testerGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd_tester, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ce_recording_enabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lu_interval_dup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ce_is_connection_ok, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.Qvsca_data_typeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Qvscd_testerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Qvscd_testerGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents grd_tester As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coltester_name As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colip_address As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colport As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colactive As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btn_add As System.Windows.Forms.Button
    Friend WithEvents btn_remove As System.Windows.Forms.Button
    Friend WithEvents btn_help_guide As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents colmac_address As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Dset_vsc_presentation As DorsaVel.dset_vsc_presentation
    Friend WithEvents Qvscd_testerTableAdapter As DorsaVel.dset_vsc_presentationTableAdapters.qvscd_testerTableAdapter
    Friend WithEvents unbound_testers_my_computer_is_logging As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colinterval_code As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents QvscaintervalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Qvsca_intervalTableAdapter As DorsaVel.dset_vsc_presentationTableAdapters.qvsca_intervalTableAdapter
    Friend WithEvents Qvscd_tester_fieldTableAdapter As DorsaVel.dset_vsc_presentationTableAdapters.qvscd_tester_fieldTableAdapter
    Friend WithEvents TableAdapterManager As DorsaVel.dset_vsc_presentationTableAdapters.TableAdapterManager
    Friend WithEvents Qvsca_data_typeTableAdapter As DorsaVel.dset_vsc_presentationTableAdapters.qvsca_data_typeTableAdapter
    Friend WithEvents Qvsca_data_typeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents coltester_id As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lu_interval As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents ce_recording_enabled As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colis_connection_ok As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ce_is_connection_ok As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colmax_deletion_date As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lu_interval_dup As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents btn_enable_recording As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
