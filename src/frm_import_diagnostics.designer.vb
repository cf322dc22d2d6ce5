<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_import_diagnostics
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_import_diagnostics))
        Me.panel_loading = New System.Windows.Forms.Panel
        Me._progress_picture = New System.Windows.Forms.PictureBox
        Me.lbl_exporting = New System.Windows.Forms.Label
        Me.btn_cancel = New System.Windows.Forms.Button
        Me.timer = New System.Windows.Forms.Timer(Me.components)
        Me.background_worker = New System.ComponentModel.BackgroundWorker
        Me.panel_loading.SuspendLayout()
        CType(Me._progress_picture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'panel_loading
        '
        Me.panel_loading.Controls.Add(Me._progress_picture)
        Me.panel_loading.Controls.Add(Me.lbl_exporting)
        Me.panel_loading.Location = New System.Drawing.Point(10, 9)
        Me.panel_loading.Name = "panel_loading"
        Me.panel_loading.Size = New System.Drawing.Size(287, 81)
        Me.panel_loading.TabIndex = 25
        '
        '_progress_picture
        '
        Me._progress_picture.Image = CType(resources.GetObject("_progress_picture.Image"), System.Drawing.Image)
        Me._progress_picture.Location = New System.Drawing.Point(69, 38)
        Me._progress_picture.Name = "_progress_picture"
        Me._progress_picture.Size = New System.Drawing.Size(141, 37)
        Me._progress_picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me._progress_picture.TabIndex = 22
        Me._progress_picture.TabStop = False
        '
        'lbl_exporting
        '
        Me.lbl_exporting.AutoSize = True
        Me.lbl_exporting.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_exporting.Location = New System.Drawing.Point(45, 16)
        Me.lbl_exporting.Name = "lbl_exporting"
        Me.lbl_exporting.Size = New System.Drawing.Size(203, 17)
        Me.lbl_exporting.TabIndex = 23
        Me.lbl_exporting.Text = "Importing Data... Please Wait..."
        '
        'btn_cancel
        '
        Me.btn_cancel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_cancel.Location = New System.Drawing.Point(105, 96)
        Me.btn_cancel.Name = "btn_cancel"
        Me.btn_cancel.Size = New System.Drawing.Size(90, 23)
        Me.btn_cancel.TabIndex = 26
        Me.btn_cancel.Text = "Cancel"
        Me.btn_cancel.UseVisualStyleBackColor = True
        '
        'timer
        '
        Me.timer.Interval = 1000
        '
        'background_worker
        '
        Me.background_worker.WorkerSupportsCancellation = True
        '
        'frm_import_diagnostics
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(309, 131)
        Me.Controls.Add(Me.btn_cancel)
        Me.Controls.Add(Me.panel_loading)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_import_diagnostics"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Import Data"
        Me.panel_loading.ResumeLayout(False)
        Me.panel_loading.PerformLayout()
        CType(Me._progress_picture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents panel_loading As System.Windows.Forms.Panel
    Friend WithEvents _progress_picture As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_exporting As System.Windows.Forms.Label
    Friend WithEvents btn_cancel As System.Windows.Forms.Button
    Friend WithEvents timer As System.Windows.Forms.Timer
    Friend WithEvents background_worker As System.ComponentModel.BackgroundWorker
End Class
