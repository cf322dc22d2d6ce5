<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_tester_event_type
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_tester_event_type))
        Me.Dset_vsc_presentation = New DorsaVel.dset_vsc_presentation
        Me.Qvscpr_event_typeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Qvscpr_event_typeTableAdapter = New DorsaVel.dset_vsc_presentationTableAdapters.qvscpr_event_typeTableAdapter
        Me.TableAdapterManager = New DorsaVel.dset_vsc_presentationTableAdapters.TableAdapterManager
        Me.Qvscpr_event_typeGridControl = New DevExpress.XtraGrid.GridControl
        Me.grd_event_type = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colevent_type_code = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldescription = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colactive = New DevExpress.XtraGrid.Columns.GridColumn
        Me.custom_is_selected = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btn_ok = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        CType(Me.Dset_vsc_presentation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qvscpr_event_typeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qvscpr_event_typeGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd_event_type, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Dset_vsc_presentation
        '
        Me.Dset_vsc_presentation.DataSetName = "dset_vsc_presentation"
        Me.Dset_vsc_presentation.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Qvscpr_event_typeBindingSource
        '
        Me.Qvscpr_event_typeBindingSource.DataMember = "qvscpr_event_type"
        Me.Qvscpr_event_typeBindingSource.DataSource = Me.Dset_vsc_presentation
        '
        'Qvscpr_event_typeTableAdapter
        '
        Me.Qvscpr_event_typeTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.qvscd_tester_field_preferenceTableAdapter = Nothing
        Me.TableAdapterManager.qvscd_tester_fieldTableAdapter = Nothing
        Me.TableAdapterManager.qvscd_testerTableAdapter = Nothing
        Me.TableAdapterManager.qvscpr_dash_styleTableAdapter = Nothing
        Me.TableAdapterManager.qvscpr_event_typeTableAdapter = Me.Qvscpr_event_typeTableAdapter
        Me.TableAdapterManager.qvscpr_tester_field_typeTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = DorsaVel.dset_vsc_presentationTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Qvscpr_event_typeGridControl
        '
        Me.Qvscpr_event_typeGridControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Qvscpr_event_typeGridControl.DataSource = Me.Qvscpr_event_typeBindingSource
        Me.Qvscpr_event_typeGridControl.Location = New System.Drawing.Point(-2, 31)
        Me.Qvscpr_event_typeGridControl.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.Qvscpr_event_typeGridControl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Qvscpr_event_typeGridControl.MainView = Me.grd_event_type
        Me.Qvscpr_event_typeGridControl.Name = "Qvscpr_event_typeGridControl"
        Me.Qvscpr_event_typeGridControl.Size = New System.Drawing.Size(269, 168)
        Me.Qvscpr_event_typeGridControl.TabIndex = 1
        Me.Qvscpr_event_typeGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grd_event_type})
        '
        'grd_event_type
        '
        Me.grd_event_type.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colevent_type_code, Me.coldescription, Me.colactive, Me.custom_is_selected})
        Me.grd_event_type.GridControl = Me.Qvscpr_event_typeGridControl
        Me.grd_event_type.Name = "grd_event_type"
        Me.grd_event_type.OptionsDetail.EnableMasterViewMode = False
        Me.grd_event_type.OptionsSelection.MultiSelect = True
        Me.grd_event_type.OptionsView.ShowGroupPanel = False
        '
        'colevent_type_code
        '
        Me.colevent_type_code.FieldName = "event_type_code"
        Me.colevent_type_code.Name = "colevent_type_code"
        '
        'coldescription
        '
        Me.coldescription.AppearanceCell.Options.UseTextOptions = True
        Me.coldescription.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldescription.AppearanceHeader.Options.UseTextOptions = True
        Me.coldescription.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldescription.Caption = "Event"
        Me.coldescription.FieldName = "description"
        Me.coldescription.Name = "coldescription"
        Me.coldescription.OptionsColumn.AllowEdit = False
        Me.coldescription.Visible = True
        Me.coldescription.VisibleIndex = 0
        Me.coldescription.Width = 199
        '
        'colactive
        '
        Me.colactive.AppearanceHeader.Options.UseTextOptions = True
        Me.colactive.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colactive.Caption = "Show"
        Me.colactive.FieldName = "active"
        Me.colactive.Name = "colactive"
        Me.colactive.Width = 53
        '
        'custom_is_selected
        '
        Me.custom_is_selected.Caption = "Show"
        Me.custom_is_selected.FieldName = "custom_is_selected"
        Me.custom_is_selected.Name = "custom_is_selected"
        Me.custom_is_selected.UnboundType = DevExpress.Data.UnboundColumnType.[Boolean]
        Me.custom_is_selected.Visible = True
        Me.custom_is_selected.VisibleIndex = 1
        '
        'btn_ok
        '
        Me.btn_ok.Location = New System.Drawing.Point(95, 205)
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.Size = New System.Drawing.Size(75, 23)
        Me.btn_ok.TabIndex = 2
        Me.btn_ok.Text = "OK"
        Me.btn_ok.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(53, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(153, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Please select the rows to view."
        '
        'frm_tester_event_type
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(269, 229)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btn_ok)
        Me.Controls.Add(Me.Qvscpr_event_typeGridControl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_tester_event_type"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tester Event Types"
        CType(Me.Dset_vsc_presentation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qvscpr_event_typeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qvscpr_event_typeGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd_event_type, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Dset_vsc_presentation As DorsaVel.dset_vsc_presentation
    Friend WithEvents Qvscpr_event_typeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Qvscpr_event_typeTableAdapter As DorsaVel.dset_vsc_presentationTableAdapters.qvscpr_event_typeTableAdapter
    Friend WithEvents TableAdapterManager As DorsaVel.dset_vsc_presentationTableAdapters.TableAdapterManager
    Friend WithEvents Qvscpr_event_typeGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents grd_event_type As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colevent_type_code As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colactive As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btn_ok As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents custom_is_selected As DevExpress.XtraGrid.Columns.GridColumn
End Class
