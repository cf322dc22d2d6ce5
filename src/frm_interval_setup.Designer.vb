<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_interval_setup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_interval_setup))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Dset_vsc_presentation = New DorsaVel.dset_vsc_presentation
        Me.Qvsca_intervalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Qvsca_intervalTableAdapter = New DorsaVel.dset_vsc_presentationTableAdapters.qvsca_intervalTableAdapter
        Me.TableAdapterManager = New DorsaVel.dset_vsc_presentationTableAdapters.TableAdapterManager
        Me.Qvsca_intervalGridControl = New DevExpress.XtraGrid.GridControl
        Me.grd_interval = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colinterval_code = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldescription = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colvalue = New DevExpress.XtraGrid.Columns.GridColumn
        Me.MenuStrip1.SuspendLayout()
        CType(Me.Dset_vsc_presentation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qvsca_intervalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qvsca_intervalGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd_interval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(437, 24)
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
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'SaveExitToolStripMenuItem
        '
        Me.SaveExitToolStripMenuItem.Image = Global.DorsaVel.My.Resources.images.save_exit_16
        Me.SaveExitToolStripMenuItem.Name = "SaveExitToolStripMenuItem"
        Me.SaveExitToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SaveExitToolStripMenuItem.Text = "Save && Exit"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = Global.DorsaVel.My.Resources.images.exit_16
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'Dset_vsc_presentation
        '
        Me.Dset_vsc_presentation.DataSetName = "dset_vsc_presentation"
        Me.Dset_vsc_presentation.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Qvsca_intervalBindingSource
        '
        Me.Qvsca_intervalBindingSource.DataMember = "qvsca_interval"
        Me.Qvsca_intervalBindingSource.DataSource = Me.Dset_vsc_presentation
        '
        'Qvsca_intervalTableAdapter
        '
        Me.Qvsca_intervalTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.qvsca_data_typeTableAdapter = Nothing
        Me.TableAdapterManager.qvsca_intervalTableAdapter = Me.Qvsca_intervalTableAdapter
        Me.TableAdapterManager.qvsca_settingsTableAdapter = Nothing
        Me.TableAdapterManager.qvsca_statusTableAdapter = Nothing
        Me.TableAdapterManager.qvsca_tester_typeTableAdapter = Nothing
        Me.TableAdapterManager.qvscd_data_entryTableAdapter = Nothing
        Me.TableAdapterManager.qvscd_tester_field_preferenceTableAdapter = Nothing
        Me.TableAdapterManager.qvscd_tester_fieldTableAdapter = Nothing
        Me.TableAdapterManager.qvscd_testerTableAdapter = Nothing
        Me.TableAdapterManager.qvscpr_dash_styleTableAdapter = Nothing
        Me.TableAdapterManager.qvscpr_event_typeTableAdapter = Nothing
        Me.TableAdapterManager.qvscpr_tester_field_typeTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = DorsaVel.dset_vsc_presentationTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Qvsca_intervalGridControl
        '
        Me.Qvsca_intervalGridControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Qvsca_intervalGridControl.DataSource = Me.Qvsca_intervalBindingSource
        Me.Qvsca_intervalGridControl.Location = New System.Drawing.Point(0, 27)
        Me.Qvsca_intervalGridControl.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.Qvsca_intervalGridControl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Qvsca_intervalGridControl.MainView = Me.grd_interval
        Me.Qvsca_intervalGridControl.Name = "Qvsca_intervalGridControl"
        Me.Qvsca_intervalGridControl.Size = New System.Drawing.Size(437, 310)
        Me.Qvsca_intervalGridControl.TabIndex = 2
        Me.Qvsca_intervalGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grd_interval})
        '
        'grd_interval
        '
        Me.grd_interval.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colinterval_code, Me.coldescription, Me.colvalue})
        Me.grd_interval.GridControl = Me.Qvsca_intervalGridControl
        Me.grd_interval.Name = "grd_interval"
        Me.grd_interval.OptionsDetail.EnableMasterViewMode = False
        Me.grd_interval.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.grd_interval.OptionsView.ShowGroupPanel = False
        '
        'colinterval_code
        '
        Me.colinterval_code.Caption = "Interval Code"
        Me.colinterval_code.FieldName = "interval_code"
        Me.colinterval_code.Name = "colinterval_code"
        Me.colinterval_code.Visible = True
        Me.colinterval_code.VisibleIndex = 0
        '
        'coldescription
        '
        Me.coldescription.Caption = "Description"
        Me.coldescription.FieldName = "description"
        Me.coldescription.Name = "coldescription"
        Me.coldescription.Visible = True
        Me.coldescription.VisibleIndex = 1
        '
        'colvalue
        '
        Me.colvalue.Caption = "Value"
        Me.colvalue.FieldName = "value"
        Me.colvalue.Name = "colvalue"
        Me.colvalue.Visible = True
        Me.colvalue.VisibleIndex = 2
        '
        'frm_interval_setup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(437, 336)
        Me.Controls.Add(Me.Qvsca_intervalGridControl)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frm_interval_setup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Interval Setup"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.Dset_vsc_presentation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qvsca_intervalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qvsca_intervalGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd_interval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Dset_vsc_presentation As DorsaVel.dset_vsc_presentation
    Friend WithEvents Qvsca_intervalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Qvsca_intervalTableAdapter As DorsaVel.dset_vsc_presentationTableAdapters.qvsca_intervalTableAdapter
    Friend WithEvents TableAdapterManager As DorsaVel.dset_vsc_presentationTableAdapters.TableAdapterManager
    Friend WithEvents Qvsca_intervalGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents grd_interval As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colinterval_code As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvalue As DevExpress.XtraGrid.Columns.GridColumn
End Class
