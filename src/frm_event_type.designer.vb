<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_event_type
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_event_type))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Dset_vsc_presentation = New DorsaVel.dset_vsc_presentation
        Me.Qvscpr_event_typeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Qvscpr_event_typeTableAdapter = New DorsaVel.dset_vsc_presentationTableAdapters.qvscpr_event_typeTableAdapter
        Me.TableAdapterManager = New DorsaVel.dset_vsc_presentationTableAdapters.TableAdapterManager
        Me.Qvscpr_event_typeGridControl = New DevExpress.XtraGrid.GridControl
        Me.grd_event_type = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colevent_type_code = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldescription = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colactive = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.MenuStrip1.SuspendLayout()
        CType(Me.Dset_vsc_presentation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qvscpr_event_typeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qvscpr_event_typeGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd_event_type, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(613, 24)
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
        Me.TableAdapterManager.qvsca_statusTableAdapter = Nothing
        Me.TableAdapterManager.qvsca_tester_typeTableAdapter = Nothing
        Me.TableAdapterManager.qvscd_data_entryTableAdapter = Nothing
        Me.TableAdapterManager.qvscd_tester_fieldTableAdapter = Nothing
        Me.TableAdapterManager.qvscd_testerTableAdapter = Nothing
        Me.TableAdapterManager.qvscpr_event_typeTableAdapter = Me.Qvscpr_event_typeTableAdapter
        Me.TableAdapterManager.UpdateOrder = DorsaVel.dset_vsc_presentationTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Qvscpr_event_typeGridControl
        '
        Me.Qvscpr_event_typeGridControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Qvscpr_event_typeGridControl.DataSource = Me.Qvscpr_event_typeBindingSource
        Me.Qvscpr_event_typeGridControl.Location = New System.Drawing.Point(0, 27)
        Me.Qvscpr_event_typeGridControl.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.Qvscpr_event_typeGridControl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Qvscpr_event_typeGridControl.MainView = Me.grd_event_type
        Me.Qvscpr_event_typeGridControl.Name = "Qvscpr_event_typeGridControl"
        Me.Qvscpr_event_typeGridControl.Size = New System.Drawing.Size(609, 427)
        Me.Qvscpr_event_typeGridControl.TabIndex = 2
        Me.Qvscpr_event_typeGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grd_event_type, Me.GridView2})
        '
        'grd_event_type
        '
        Me.grd_event_type.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colevent_type_code, Me.coldescription, Me.colactive})
        Me.grd_event_type.GridControl = Me.Qvscpr_event_typeGridControl
        Me.grd_event_type.Name = "grd_event_type"
        Me.grd_event_type.OptionsDetail.EnableMasterViewMode = False
        Me.grd_event_type.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.grd_event_type.OptionsView.ShowGroupPanel = False
        '
        'colevent_type_code
        '
        Me.colevent_type_code.Caption = "Event Type Code"
        Me.colevent_type_code.FieldName = "event_type_code"
        Me.colevent_type_code.Name = "colevent_type_code"
        Me.colevent_type_code.Visible = True
        Me.colevent_type_code.VisibleIndex = 0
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
        'GridView2
        '
        Me.GridView2.GridControl = Me.Qvscpr_event_typeGridControl
        Me.GridView2.Name = "GridView2"
        '
        'frm_event_type
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(613, 455)
        Me.Controls.Add(Me.Qvscpr_event_typeGridControl)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frm_event_type"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Event Type Administration"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.Dset_vsc_presentation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qvscpr_event_typeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qvscpr_event_typeGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd_event_type, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Dset_vsc_presentation As DorsaVel.dset_vsc_presentation
    Friend WithEvents Qvscpr_event_typeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Qvscpr_event_typeTableAdapter As DorsaVel.dset_vsc_presentationTableAdapters.qvscpr_event_typeTableAdapter
    Friend WithEvents TableAdapterManager As DorsaVel.dset_vsc_presentationTableAdapters.TableAdapterManager
    Friend WithEvents Qvscpr_event_typeGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents grd_event_type As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colevent_type_code As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colactive As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
End Class
