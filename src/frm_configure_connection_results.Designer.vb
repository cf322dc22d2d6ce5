<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_configure_connection_results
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_configure_connection_results))
        Me.btn_OK = New System.Windows.Forms.Button
        Me.Dset_vsc = New DorsaVel.dset_vsc
        Me.Dtbl_connection_resultsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Dtbl_connection_resultsGridControl = New DevExpress.XtraGrid.GridControl
        Me.grd_connection_results = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.coltester_name = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colip_address = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colport = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colresult = New DevExpress.XtraGrid.Columns.GridColumn
        CType(Me.Dset_vsc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dtbl_connection_resultsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dtbl_connection_resultsGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd_connection_results, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_OK
        '
        Me.btn_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_OK.Location = New System.Drawing.Point(847, 89)
        Me.btn_OK.Name = "btn_OK"
        Me.btn_OK.Size = New System.Drawing.Size(75, 23)
        Me.btn_OK.TabIndex = 1
        Me.btn_OK.Text = "OK"
        Me.btn_OK.UseVisualStyleBackColor = True
        '
        'Dset_vsc
        '
        Me.Dset_vsc.DataSetName = "dset_vsc"
        Me.Dset_vsc.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Dtbl_connection_resultsBindingSource
        '
        Me.Dtbl_connection_resultsBindingSource.DataMember = "dtbl_connection_results"
        Me.Dtbl_connection_resultsBindingSource.DataSource = Me.Dset_vsc
        '
        'Dtbl_connection_resultsGridControl
        '
        Me.Dtbl_connection_resultsGridControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dtbl_connection_resultsGridControl.DataSource = Me.Dtbl_connection_resultsBindingSource
        Me.Dtbl_connection_resultsGridControl.Location = New System.Drawing.Point(6, 3)
        Me.Dtbl_connection_resultsGridControl.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.Dtbl_connection_resultsGridControl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Dtbl_connection_resultsGridControl.MainView = Me.grd_connection_results
        Me.Dtbl_connection_resultsGridControl.Name = "Dtbl_connection_resultsGridControl"
        Me.Dtbl_connection_resultsGridControl.Size = New System.Drawing.Size(916, 80)
        Me.Dtbl_connection_resultsGridControl.TabIndex = 2
        Me.Dtbl_connection_resultsGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grd_connection_results})
        '
        'grd_connection_results
        '
        Me.grd_connection_results.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coltester_name, Me.colip_address, Me.colport, Me.colresult})
        Me.grd_connection_results.GridControl = Me.Dtbl_connection_resultsGridControl
        Me.grd_connection_results.Name = "grd_connection_results"
        Me.grd_connection_results.OptionsDetail.EnableMasterViewMode = False
        Me.grd_connection_results.OptionsView.ShowGroupPanel = False
        '
        'coltester_name
        '
        Me.coltester_name.Caption = "Tester Name"
        Me.coltester_name.FieldName = "tester_name"
        Me.coltester_name.Name = "coltester_name"
        Me.coltester_name.Visible = True
        Me.coltester_name.VisibleIndex = 0
        Me.coltester_name.Width = 220
        '
        'colip_address
        '
        Me.colip_address.Caption = "IP Address"
        Me.colip_address.FieldName = "ip_address"
        Me.colip_address.Name = "colip_address"
        Me.colip_address.Visible = True
        Me.colip_address.VisibleIndex = 1
        Me.colip_address.Width = 85
        '
        'colport
        '
        Me.colport.Caption = "Port"
        Me.colport.FieldName = "port"
        Me.colport.Name = "colport"
        Me.colport.Visible = True
        Me.colport.VisibleIndex = 2
        Me.colport.Width = 71
        '
        'colresult
        '
        Me.colresult.Caption = "Result"
        Me.colresult.FieldName = "result"
        Me.colresult.Name = "colresult"
        Me.colresult.Visible = True
        Me.colresult.VisibleIndex = 3
        Me.colresult.Width = 523
        '
        'frm_configure_connection_results
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(927, 116)
        Me.ControlBox = False
        Me.Controls.Add(Me.Dtbl_connection_resultsGridControl)
        Me.Controls.Add(Me.btn_OK)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_configure_connection_results"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Connection Results"
        CType(Me.Dset_vsc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dtbl_connection_resultsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dtbl_connection_resultsGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd_connection_results, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btn_OK As System.Windows.Forms.Button
    Friend WithEvents Dset_vsc As DorsaVel.dset_vsc
    Friend WithEvents Dtbl_connection_resultsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Dtbl_connection_resultsGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents grd_connection_results As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coltester_name As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colip_address As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colport As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colresult As DevExpress.XtraGrid.Columns.GridColumn
End Class
