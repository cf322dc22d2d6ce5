<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_tester_field_type_setup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_tester_field_type_setup))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Dset_vsc_presentation = New DorsaVel.dset_vsc_presentation
        Me.Qvscpr_tester_field_typeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Qvscpr_tester_field_typeTableAdapter = New DorsaVel.dset_vsc_presentationTableAdapters.qvscpr_tester_field_typeTableAdapter
        Me.TableAdapterManager = New DorsaVel.dset_vsc_presentationTableAdapters.TableAdapterManager
        Me.Qvscpr_tester_field_typeGridControl = New DevExpress.XtraGrid.GridControl
        Me.grd_tester_field_type = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.coltester_field_type_code = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldescription = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colactive = New DevExpress.XtraGrid.Columns.GridColumn
        Me.MenuStrip1.SuspendLayout()
        CType(Me.Dset_vsc_presentation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qvscpr_tester_field_typeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qvscpr_tester_field_typeGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd_tester_field_type, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(685, 24)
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
        'Dset_vsc_presentation
        '
        Me.Dset_vsc_presentation.DataSetName = "dset_vsc_presentation"
        Me.Dset_vsc_presentation.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Qvscpr_tester_field_typeBindingSource
        '
        Me.Qvscpr_tester_field_typeBindingSource.DataMember = "qvscpr_tester_field_type"
        Me.Qvscpr_tester_field_typeBindingSource.DataSource = Me.Dset_vsc_presentation
        '
        'Qvscpr_tester_field_typeTableAdapter
        '
        Me.Qvscpr_tester_field_typeTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.qvsca_data_typeTableAdapter = Nothing
        Me.TableAdapterManager.qvsca_intervalTableAdapter = Nothing
        Me.TableAdapterManager.qvsca_statusTableAdapter = Nothing
        Me.TableAdapterManager.qvsca_tester_typeTableAdapter = Nothing
        Me.TableAdapterManager.qvscd_data_entryTableAdapter = Nothing
        Me.TableAdapterManager.qvscd_tester_field_preferenceTableAdapter = Nothing
        Me.TableAdapterManager.qvscd_tester_fieldTableAdapter = Nothing
        Me.TableAdapterManager.qvscd_testerTableAdapter = Nothing
        Me.TableAdapterManager.qvscpr_dash_styleTableAdapter = Nothing
        Me.TableAdapterManager.qvscpr_event_typeTableAdapter = Nothing
        Me.TableAdapterManager.qvscpr_tester_field_typeTableAdapter = Me.Qvscpr_tester_field_typeTableAdapter
        Me.TableAdapterManager.UpdateOrder = DorsaVel.dset_vsc_presentationTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Qvscpr_tester_field_typeGridControl
        '
        Me.Qvscpr_tester_field_typeGridControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Qvscpr_tester_field_typeGridControl.DataSource = Me.Qvscpr_tester_field_typeBindingSource
        Me.Qvscpr_tester_field_typeGridControl.Location = New System.Drawing.Point(0, 27)
        Me.Qvscpr_tester_field_typeGridControl.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.Qvscpr_tester_field_typeGridControl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Qvscpr_tester_field_typeGridControl.MainView = Me.grd_tester_field_type
        Me.Qvscpr_tester_field_typeGridControl.Name = "Qvscpr_tester_field_typeGridControl"
        Me.Qvscpr_tester_field_typeGridControl.Size = New System.Drawing.Size(685, 385)
        Me.Qvscpr_tester_field_typeGridControl.TabIndex = 2
        Me.Qvscpr_tester_field_typeGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grd_tester_field_type})
        '
        'grd_tester_field_type
        '
        Me.grd_tester_field_type.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coltester_field_type_code, Me.coldescription, Me.colactive})
        Me.grd_tester_field_type.GridControl = Me.Qvscpr_tester_field_typeGridControl
        Me.grd_tester_field_type.Name = "grd_tester_field_type"
        Me.grd_tester_field_type.OptionsDetail.EnableMasterViewMode = False
        Me.grd_tester_field_type.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.grd_tester_field_type.OptionsView.ShowGroupPanel = False
        '
        'coltester_field_type_code
        '
        Me.coltester_field_type_code.Caption = "Tester Type Code"
        Me.coltester_field_type_code.FieldName = "tester_field_type_code"
        Me.coltester_field_type_code.Name = "coltester_field_type_code"
        Me.coltester_field_type_code.Visible = True
        Me.coltester_field_type_code.VisibleIndex = 0
        '
        'coldescription
        '
        Me.coldescription.Caption = "Description"
        Me.coldescription.FieldName = "description"
        Me.coldescription.Name = "coldescription"
        Me.coldescription.Visible = True
        Me.coldescription.VisibleIndex = 1
        '
        'colactive
        '
        Me.colactive.Caption = "Active"
        Me.colactive.FieldName = "active"
        Me.colactive.Name = "colactive"
        Me.colactive.Visible = True
        Me.colactive.VisibleIndex = 2
        '
        'frm_tester_field_type_setup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(685, 411)
        Me.Controls.Add(Me.Qvscpr_tester_field_typeGridControl)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frm_tester_field_type_setup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tester Field Type Setup"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.Dset_vsc_presentation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qvscpr_tester_field_typeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qvscpr_tester_field_typeGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd_tester_field_type, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Dset_vsc_presentation As DorsaVel.dset_vsc_presentation
    Friend WithEvents Qvscpr_tester_field_typeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Qvscpr_tester_field_typeTableAdapter As DorsaVel.dset_vsc_presentationTableAdapters.qvscpr_tester_field_typeTableAdapter
    Friend WithEvents TableAdapterManager As DorsaVel.dset_vsc_presentationTableAdapters.TableAdapterManager
    Friend WithEvents Qvscpr_tester_field_typeGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents grd_tester_field_type As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coltester_field_type_code As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colactive As DevExpress.XtraGrid.Columns.GridColumn
End Class
