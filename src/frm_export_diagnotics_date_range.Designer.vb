<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_export_diagnotics_date_range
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_export_diagnotics_date_range))
        Me.group_box = New System.Windows.Forms.GroupBox()
        Me.panel_loading = New System.Windows.Forms.Panel()
        Me._progress_picture = New System.Windows.Forms.PictureBox()
        Me.lbl_exporting = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.de_max_date = New DevExpress.XtraEditors.DateEdit()
        Me.de_min_date = New DevExpress.XtraEditors.DateEdit()
        Me.btn_ok = New System.Windows.Forms.Button()
        Me.save_file_dialog = New System.Windows.Forms.SaveFileDialog()
        Me.background_worker = New System.ComponentModel.BackgroundWorker()
        Me.timer = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.group_box.SuspendLayout()
        Me.panel_loading.SuspendLayout()
        CType(Me._progress_picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.de_max_date.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.de_max_date.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.de_min_date.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.de_min_date.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'group_box
        '
        Me.group_box.Controls.Add(Me.panel_loading)
        Me.group_box.Controls.Add(Me.Label2)
        Me.group_box.Controls.Add(Me.Label1)
        Me.group_box.Controls.Add(Me.de_max_date)
        Me.group_box.Controls.Add(Me.de_min_date)
        Me.group_box.Location = New System.Drawing.Point(12, 94)
        Me.group_box.Name = "group_box"
        Me.group_box.Size = New System.Drawing.Size(287, 81)
        Me.group_box.TabIndex = 16
        Me.group_box.TabStop = False
        Me.group_box.Text = "Choose a Date Range"
        '
        'panel_loading
        '
        Me.panel_loading.Controls.Add(Me._progress_picture)
        Me.panel_loading.Controls.Add(Me.lbl_exporting)
        Me.panel_loading.Location = New System.Drawing.Point(0, 0)
        Me.panel_loading.Name = "panel_loading"
        Me.panel_loading.Size = New System.Drawing.Size(287, 81)
        Me.panel_loading.TabIndex = 24
        Me.panel_loading.Visible = False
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
        Me.lbl_exporting.Size = New System.Drawing.Size(204, 17)
        Me.lbl_exporting.TabIndex = 23
        Me.lbl_exporting.Text = "Exporting Data... Please Wait..."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "To:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "From:"
        '
        'de_max_date
        '
        Me.de_max_date.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.de_max_date.EditValue = Nothing
        Me.de_max_date.Location = New System.Drawing.Point(45, 46)
        Me.de_max_date.Name = "de_max_date"
        Me.de_max_date.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.de_max_date.Properties.DisplayFormat.FormatString = "g"
        Me.de_max_date.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.de_max_date.Properties.EditFormat.FormatString = "g"
        Me.de_max_date.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.de_max_date.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.de_max_date.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.de_max_date.Properties.Mask.EditMask = "g"
        Me.de_max_date.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.de_max_date.Size = New System.Drawing.Size(206, 22)
        Me.de_max_date.TabIndex = 5
        '
        'de_min_date
        '
        Me.de_min_date.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.de_min_date.EditValue = Nothing
        Me.de_min_date.Location = New System.Drawing.Point(45, 16)
        Me.de_min_date.Name = "de_min_date"
        Me.de_min_date.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.de_min_date.Properties.DisplayFormat.FormatString = "g"
        Me.de_min_date.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.de_min_date.Properties.EditFormat.FormatString = "g"
        Me.de_min_date.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.de_min_date.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.de_min_date.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.de_min_date.Properties.Mask.EditMask = "g"
        Me.de_min_date.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.de_min_date.Size = New System.Drawing.Size(206, 22)
        Me.de_min_date.TabIndex = 4
        '
        'btn_ok
        '
        Me.btn_ok.Location = New System.Drawing.Point(116, 182)
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.Size = New System.Drawing.Size(73, 23)
        Me.btn_ok.TabIndex = 17
        Me.btn_ok.Text = "OK"
        Me.btn_ok.UseVisualStyleBackColor = True
        '
        'background_worker
        '
        Me.background_worker.WorkerSupportsCancellation = True
        '
        'timer
        '
        Me.timer.Interval = 1000
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.images.configure_64x64
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(80, 73)
        Me.PictureBox1.TabIndex = 18
        Me.PictureBox1.TabStop = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(98, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(201, 76)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Diagnostics can be used to send DrameTro detailed tester settings and tester data in" & _
            " a zip file format. "
        '
        'frm_export_diagnotics_date_range
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(310, 213)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btn_ok)
        Me.Controls.Add(Me.group_box)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_export_diagnotics_date_range"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Diagnotics - Choose a Date Range"
        Me.group_box.ResumeLayout(False)
        Me.group_box.PerformLayout()
        Me.panel_loading.ResumeLayout(False)
        Me.panel_loading.PerformLayout()
        CType(Me._progress_picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.de_max_date.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.de_max_date.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.de_min_date.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.de_min_date.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents group_box As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents de_max_date As DevExpress.XtraEditors.DateEdit
    Friend WithEvents de_min_date As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btn_ok As System.Windows.Forms.Button
    Friend WithEvents save_file_dialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents background_worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents timer As System.Windows.Forms.Timer
    Friend WithEvents lbl_exporting As System.Windows.Forms.Label
    Friend WithEvents _progress_picture As System.Windows.Forms.PictureBox
    Friend WithEvents panel_loading As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
