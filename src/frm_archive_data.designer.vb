<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_archive_data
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_archive_data))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btn_ok = New System.Windows.Forms.Button()
        Me.Dset_vsc_presentation = New DorsaVel.dset_vsc_presentation()
        Me.Qvscd_testerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Qvscd_testerTableAdapter = New DorsaVel.dset_vsc_presentationTableAdapters.qvscd_testerTableAdapter()
        Me.TableAdapterManager = New DorsaVel.dset_vsc_presentationTableAdapters.TableAdapterManager()
        Me.Qvscd_testerGridControl = New DevExpress.XtraGrid.GridControl()
        Me.grd_tester = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coltester_id = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltester_name = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colactive = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colis_deleted = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmax_deletion_date = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Qvscv_tester_min_max_entry_datesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Qvscv_tester_min_max_entry_datesTableAdapter = New DorsaVel.dset_vsc_presentationTableAdapters.qvscv_tester_min_max_entry_datesTableAdapter()
        Me.save_file_dialog = New System.Windows.Forms.SaveFileDialog()
        Me.timer = New System.Windows.Forms.Timer(Me.components)
        Me.background_worker = New System.ComponentModel.BackgroundWorker()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dset_vsc_presentation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qvscd_testerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qvscd_testerGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd_tester, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qvscv_tester_min_max_entry_datesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(156, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(262, 57)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "This screen allows you to remove data from the database && save it into a zip fil" & _
            "e as a historical archive. To archive data:"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.DorsaVel.My.Resources.images.export_128x128
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(138, 134)
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'btn_ok
        '
        Me.btn_ok.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_ok.Location = New System.Drawing.Point(323, 356)
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.Size = New System.Drawing.Size(75, 23)
        Me.btn_ok.TabIndex = 6
        Me.btn_ok.Text = "Next"
        Me.btn_ok.UseVisualStyleBackColor = True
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
        Me.TableAdapterManager.qvscd_tester_field_preferenceTableAdapter = Nothing
        Me.TableAdapterManager.qvscd_tester_fieldTableAdapter = Nothing
        Me.TableAdapterManager.qvscd_testerTableAdapter = Me.Qvscd_testerTableAdapter
        Me.TableAdapterManager.qvscpr_dash_styleTableAdapter = Nothing
        Me.TableAdapterManager.qvscpr_event_typeTableAdapter = Nothing
        Me.TableAdapterManager.qvscpr_tester_field_typeTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = DorsaVel.dset_vsc_presentationTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Qvscd_testerGridControl
        '
        Me.Qvscd_testerGridControl.DataSource = Me.Qvscd_testerBindingSource
        Me.Qvscd_testerGridControl.Location = New System.Drawing.Point(11, 156)
        Me.Qvscd_testerGridControl.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.Qvscd_testerGridControl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Qvscd_testerGridControl.MainView = Me.grd_tester
        Me.Qvscd_testerGridControl.Name = "Qvscd_testerGridControl"
        Me.Qvscd_testerGridControl.Size = New System.Drawing.Size(387, 194)
        Me.Qvscd_testerGridControl.TabIndex = 7
        Me.Qvscd_testerGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grd_tester})
        '
        'grd_tester
        '
        Me.grd_tester.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coltester_id, Me.coltester_name, Me.colactive, Me.colis_deleted, Me.colmax_deletion_date})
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
        Me.coltester_name.Width = 199
        '
        'colactive
        '
        Me.colactive.FieldName = "active"
        Me.colactive.Name = "colactive"
        '
        'colis_deleted
        '
        Me.colis_deleted.FieldName = "is_deleted"
        Me.colis_deleted.Name = "colis_deleted"
        '
        'colmax_deletion_date
        '
        Me.colmax_deletion_date.FieldName = "max_deletion_date"
        Me.colmax_deletion_date.Name = "colmax_deletion_date"
        '
        'Qvscv_tester_min_max_entry_datesBindingSource
        '
        Me.Qvscv_tester_min_max_entry_datesBindingSource.DataMember = "qvscv_tester_min_max_entry_dates"
        Me.Qvscv_tester_min_max_entry_datesBindingSource.DataSource = Me.Dset_vsc_presentation
        '
        'Qvscv_tester_min_max_entry_datesTableAdapter
        '
        Me.Qvscv_tester_min_max_entry_datesTableAdapter.ClearBeforeFill = True
        '
        'background_worker
        '
        Me.background_worker.WorkerSupportsCancellation = True
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(173, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(233, 21)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "1. Choose a tester below"
        '
        'frm_archive_data
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(415, 388)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Qvscd_testerGridControl)
        Me.Controls.Add(Me.btn_ok)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_archive_data"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Archive Data"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dset_vsc_presentation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qvscd_testerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qvscd_testerGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd_tester, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qvscv_tester_min_max_entry_datesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btn_ok As System.Windows.Forms.Button
    Friend WithEvents Dset_vsc_presentation As DorsaVel.dset_vsc_presentation
    Friend WithEvents Qvscd_testerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Qvscd_testerTableAdapter As DorsaVel.dset_vsc_presentationTableAdapters.qvscd_testerTableAdapter
    Friend WithEvents TableAdapterManager As DorsaVel.dset_vsc_presentationTableAdapters.TableAdapterManager
    Friend WithEvents Qvscd_testerGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents grd_tester As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coltester_id As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltester_name As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colactive As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colis_deleted As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Qvscv_tester_min_max_entry_datesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Qvscv_tester_min_max_entry_datesTableAdapter As DorsaVel.dset_vsc_presentationTableAdapters.qvscv_tester_min_max_entry_datesTableAdapter
    Friend WithEvents save_file_dialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents timer As System.Windows.Forms.Timer
    Friend WithEvents background_worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents colmax_deletion_date As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
