<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_open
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_open))
        Me.Qvscd_testerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Dset_vsc_presentation = New DorsaVel.dset_vsc_presentation()
        Me.Qvscd_testerGridControl = New DevExpress.XtraGrid.GridControl()
        Me.grd_tester = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coltester_id = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltester_name = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colip_address = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colport = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltester_type = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lu_tester_type = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.QvscatestertypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colactive = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Qvscd_testerTableAdapter = New DorsaVel.dset_vsc_presentationTableAdapters.qvscd_testerTableAdapter()
        Me.Qvsca_tester_typeTableAdapter = New DorsaVel.dset_vsc_presentationTableAdapters.qvsca_tester_typeTableAdapter()
        CType(Me.Qvscd_testerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dset_vsc_presentation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qvscd_testerGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd_tester, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lu_tester_type, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QvscatestertypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Qvscd_testerBindingSource
        '
        Me.Qvscd_testerBindingSource.DataMember = "qvscd_tester"
        Me.Qvscd_testerBindingSource.DataSource = Me.Dset_vsc_presentation
        '
        'Dset_vsc_presentation
        '
        Me.Dset_vsc_presentation.DataSetName = "dset_vsc_presentation"
        Me.Dset_vsc_presentation.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Qvscd_testerGridControl
        '
        Me.Qvscd_testerGridControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Qvscd_testerGridControl.DataSource = Me.Qvscd_testerBindingSource
        Me.Qvscd_testerGridControl.Location = New System.Drawing.Point(0, 27)
        Me.Qvscd_testerGridControl.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.Qvscd_testerGridControl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Qvscd_testerGridControl.MainView = Me.grd_tester
        Me.Qvscd_testerGridControl.Name = "Qvscd_testerGridControl"
        Me.Qvscd_testerGridControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.lu_tester_type})
        Me.Qvscd_testerGridControl.Size = New System.Drawing.Size(758, 491)
        Me.Qvscd_testerGridControl.TabIndex = 2
        Me.Qvscd_testerGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grd_tester, Me.GridView2})
        '
        'grd_tester
        '
        Me.grd_tester.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.grd_tester.Appearance.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.grd_tester.ColumnPanelRowHeight = 41
        Me.grd_tester.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coltester_id, Me.coltester_name, Me.colip_address, Me.colport, Me.coltester_type, Me.colactive})
        Me.grd_tester.GridControl = Me.Qvscd_testerGridControl
        Me.grd_tester.Name = "grd_tester"
        Me.grd_tester.OptionsBehavior.Editable = False
        Me.grd_tester.OptionsDetail.EnableMasterViewMode = False
        Me.grd_tester.OptionsView.ShowAutoFilterRow = True
        Me.grd_tester.OptionsView.ShowGroupPanel = False
        '
        'coltester_id
        '
        Me.coltester_id.FieldName = "tester_id"
        Me.coltester_id.Name = "coltester_id"
        '
        'coltester_name
        '
        Me.coltester_name.Caption = "Tester Name"
        Me.coltester_name.FieldName = "tester_name"
        Me.coltester_name.Name = "coltester_name"
        Me.coltester_name.Visible = True
        Me.coltester_name.VisibleIndex = 0
        Me.coltester_name.Width = 257
        '
        'colip_address
        '
        Me.colip_address.Caption = "IP Address"
        Me.colip_address.FieldName = "ip_address"
        Me.colip_address.Name = "colip_address"
        Me.colip_address.Visible = True
        Me.colip_address.VisibleIndex = 1
        Me.colip_address.Width = 186
        '
        'colport
        '
        Me.colport.AppearanceCell.Options.UseTextOptions = True
        Me.colport.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colport.Caption = "Port"
        Me.colport.FieldName = "port"
        Me.colport.Name = "colport"
        Me.colport.Width = 76
        '
        'coltester_type
        '
        Me.coltester_type.Caption = "Tester Type"
        Me.coltester_type.ColumnEdit = Me.lu_tester_type
        Me.coltester_type.FieldName = "tester_type_code"
        Me.coltester_type.Name = "coltester_type"
        Me.coltester_type.Visible = True
        Me.coltester_type.VisibleIndex = 2
        Me.coltester_type.Width = 111
        '
        'lu_tester_type
        '
        Me.lu_tester_type.AutoHeight = False
        Me.lu_tester_type.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lu_tester_type.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("description", "Tester Type", 62, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.lu_tester_type.DataSource = Me.QvscatestertypeBindingSource
        Me.lu_tester_type.DisplayMember = "description"
        Me.lu_tester_type.Name = "lu_tester_type"
        Me.lu_tester_type.NullText = ""
        Me.lu_tester_type.ValueMember = "tester_type_code"
        '
        'QvscatestertypeBindingSource
        '
        Me.QvscatestertypeBindingSource.DataMember = "qvsca_tester_type"
        Me.QvscatestertypeBindingSource.DataSource = Me.Dset_vsc_presentation
        '
        'colactive
        '
        Me.colactive.Caption = "Tester Connected"
        Me.colactive.FieldName = "active"
        Me.colactive.Name = "colactive"
        Me.colactive.Width = 111
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.Qvscd_testerGridControl
        Me.GridView2.Name = "GridView2"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(758, 24)
        Me.MenuStrip1.TabIndex = 3
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = Global.DorsaVel.My.Resources.images.exit_16
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'Qvscd_testerTableAdapter
        '
        Me.Qvscd_testerTableAdapter.ClearBeforeFill = True
        '
        'Qvsca_tester_typeTableAdapter
        '
        Me.Qvsca_tester_typeTableAdapter.ClearBeforeFill = True
        '
        'frm_open
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(758, 519)
        Me.Controls.Add(Me.Qvscd_testerGridControl)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frm_open"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Open a Tester Log"
        CType(Me.Qvscd_testerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dset_vsc_presentation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qvscd_testerGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd_tester, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lu_tester_type, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QvscatestertypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Qvscd_testerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Qvscd_testerGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents grd_tester As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coltester_id As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltester_name As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colip_address As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colport As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltester_type As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colactive As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Dset_vsc_presentation As DorsaVel.dset_vsc_presentation
    Friend WithEvents Qvscd_testerTableAdapter As DorsaVel.dset_vsc_presentationTableAdapters.qvscd_testerTableAdapter
    Friend WithEvents lu_tester_type As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents QvscatestertypeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Qvsca_tester_typeTableAdapter As DorsaVel.dset_vsc_presentationTableAdapters.qvsca_tester_typeTableAdapter
End Class
