<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_snapshot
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_snapshot))
        Me.Dset_vsc_frm_snapshot = New DorsaVel.dset_vsc_frm_snapshot
        Me.Qvscv_snapshotBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Qvscv_snapshotTableAdapter = New DorsaVel.dset_vsc_frm_snapshotTableAdapters.qvscv_snapshotTableAdapter
        Me.TableAdapterManager = New DorsaVel.dset_vsc_frm_snapshotTableAdapters.TableAdapterManager
        Me.Qvscv_snapshotGridControl = New DevExpress.XtraGrid.GridControl
        Me.grd_snapshot = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colfield_description = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colthe_value = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.lbl_tester_name = New System.Windows.Forms.Label
        CType(Me.Dset_vsc_frm_snapshot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qvscv_snapshotBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qvscv_snapshotGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd_snapshot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Dset_vsc_frm_snapshot
        '
        Me.Dset_vsc_frm_snapshot.DataSetName = "dset_vsc_frm_snapshot"
        Me.Dset_vsc_frm_snapshot.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Qvscv_snapshotBindingSource
        '
        Me.Qvscv_snapshotBindingSource.DataMember = "qvscv_snapshot"
        Me.Qvscv_snapshotBindingSource.DataSource = Me.Dset_vsc_frm_snapshot
        '
        'Qvscv_snapshotTableAdapter
        '
        Me.Qvscv_snapshotTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.UpdateOrder = DorsaVel.dset_vsc_frm_snapshotTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Qvscv_snapshotGridControl
        '
        Me.Qvscv_snapshotGridControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Qvscv_snapshotGridControl.DataSource = Me.Qvscv_snapshotBindingSource
        Me.Qvscv_snapshotGridControl.Location = New System.Drawing.Point(0, 62)
        Me.Qvscv_snapshotGridControl.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.Qvscv_snapshotGridControl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Qvscv_snapshotGridControl.MainView = Me.grd_snapshot
        Me.Qvscv_snapshotGridControl.Name = "Qvscv_snapshotGridControl"
        Me.Qvscv_snapshotGridControl.Size = New System.Drawing.Size(510, 475)
        Me.Qvscv_snapshotGridControl.TabIndex = 2
        Me.Qvscv_snapshotGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grd_snapshot, Me.GridView2})
        '
        'grd_snapshot
        '
        Me.grd_snapshot.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colfield_description, Me.colthe_value})
        Me.grd_snapshot.GridControl = Me.Qvscv_snapshotGridControl
        Me.grd_snapshot.Name = "grd_snapshot"
        Me.grd_snapshot.OptionsBehavior.Editable = False
        Me.grd_snapshot.OptionsDetail.EnableMasterViewMode = False
        Me.grd_snapshot.OptionsMenu.EnableColumnMenu = False
        Me.grd_snapshot.OptionsMenu.EnableFooterMenu = False
        Me.grd_snapshot.OptionsMenu.EnableGroupPanelMenu = False
        Me.grd_snapshot.OptionsMenu.ShowDateTimeGroupIntervalItems = False
        Me.grd_snapshot.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.grd_snapshot.OptionsSelection.MultiSelect = True
        Me.grd_snapshot.OptionsView.ShowGroupPanel = False
        '
        'colfield_description
        '
        Me.colfield_description.Caption = "Field Name"
        Me.colfield_description.FieldName = "field_description"
        Me.colfield_description.Name = "colfield_description"
        Me.colfield_description.Visible = True
        Me.colfield_description.VisibleIndex = 0
        '
        'colthe_value
        '
        Me.colthe_value.Caption = "Value"
        Me.colthe_value.FieldName = "the_value"
        Me.colthe_value.Name = "colthe_value"
        Me.colthe_value.OptionsColumn.ReadOnly = True
        Me.colthe_value.Visible = True
        Me.colthe_value.VisibleIndex = 1
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.Qvscv_snapshotGridControl
        Me.GridView2.Name = "GridView2"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(510, 24)
        Me.MenuStrip1.TabIndex = 3
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(92, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'lbl_tester_name
        '
        Me.lbl_tester_name.AutoSize = True
        Me.lbl_tester_name.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_tester_name.Location = New System.Drawing.Point(12, 35)
        Me.lbl_tester_name.Name = "lbl_tester_name"
        Me.lbl_tester_name.Size = New System.Drawing.Size(111, 17)
        Me.lbl_tester_name.TabIndex = 4
        Me.lbl_tester_name.Text = "Tester Name: "
        '
        'frm_snapshot
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(510, 537)
        Me.Controls.Add(Me.lbl_tester_name)
        Me.Controls.Add(Me.Qvscv_snapshotGridControl)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_snapshot"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "View Snapshot"
        CType(Me.Dset_vsc_frm_snapshot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qvscv_snapshotBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qvscv_snapshotGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd_snapshot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Dset_vsc_frm_snapshot As DorsaVel.dset_vsc_frm_snapshot
    Friend WithEvents Qvscv_snapshotBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Qvscv_snapshotTableAdapter As DorsaVel.dset_vsc_frm_snapshotTableAdapters.qvscv_snapshotTableAdapter
    Friend WithEvents TableAdapterManager As DorsaVel.dset_vsc_frm_snapshotTableAdapters.TableAdapterManager
    Friend WithEvents Qvscv_snapshotGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents grd_snapshot As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colfield_description As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colthe_value As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lbl_tester_name As System.Windows.Forms.Label
End Class
