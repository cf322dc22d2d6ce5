<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_archive_data_2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_archive_data_2))
        Me.panel_loading = New System.Windows.Forms.Panel
        Me._progress_picture = New System.Windows.Forms.PictureBox
        Me.lbl_exporting = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.btn_ok = New System.Windows.Forms.Button
        Me.lbl_archive = New System.Windows.Forms.Label
        Me.dtp_delete_data_prior_to_date = New System.Windows.Forms.DateTimePicker
        Me.lbl_tester_name = New System.Windows.Forms.Label
        Me.lbl_file_end_date = New System.Windows.Forms.Label
        Me.lbl_file_start_date = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txt_file_end_date = New System.Windows.Forms.TextBox
        Me.txt_file_start_date = New System.Windows.Forms.TextBox
        Me.txt_tester_name = New System.Windows.Forms.TextBox
        Me.background_worker = New System.ComponentModel.BackgroundWorker
        Me.save_file_dialog = New System.Windows.Forms.SaveFileDialog
        Me.timer = New System.Windows.Forms.Timer(Me.components)
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.panel_loading.SuspendLayout()
        CType(Me._progress_picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'panel_loading
        '
        Me.panel_loading.Controls.Add(Me._progress_picture)
        Me.panel_loading.Controls.Add(Me.lbl_exporting)
        Me.panel_loading.Location = New System.Drawing.Point(159, 2)
        Me.panel_loading.Name = "panel_loading"
        Me.panel_loading.Size = New System.Drawing.Size(269, 134)
        Me.panel_loading.TabIndex = 27
        Me.panel_loading.Visible = False
        '
        '_progress_picture
        '
        Me._progress_picture.Image = CType(resources.GetObject("_progress_picture.Image"), System.Drawing.Image)
        Me._progress_picture.Location = New System.Drawing.Point(69, 62)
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
        Me.lbl_exporting.Location = New System.Drawing.Point(45, 40)
        Me.lbl_exporting.Name = "lbl_exporting"
        Me.lbl_exporting.Size = New System.Drawing.Size(203, 17)
        Me.lbl_exporting.TabIndex = 23
        Me.lbl_exporting.Text = "Archiving Data... Please Wait..."
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.images.export_128x128
        Me.PictureBox1.Location = New System.Drawing.Point(12, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(138, 134)
        Me.PictureBox1.TabIndex = 26
        Me.PictureBox1.TabStop = False
        '
        'btn_ok
        '
        Me.btn_ok.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_ok.Location = New System.Drawing.Point(350, 255)
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.Size = New System.Drawing.Size(75, 23)
        Me.btn_ok.TabIndex = 30
        Me.btn_ok.Text = "OK"
        Me.btn_ok.UseVisualStyleBackColor = True
        '
        'lbl_archive
        '
        Me.lbl_archive.AutoSize = True
        Me.lbl_archive.Location = New System.Drawing.Point(20, 260)
        Me.lbl_archive.Name = "lbl_archive"
        Me.lbl_archive.Size = New System.Drawing.Size(112, 13)
        Me.lbl_archive.TabIndex = 29
        Me.lbl_archive.Text = "Archive Data Prior To:"
        '
        'dtp_delete_data_prior_to_date
        '
        Me.dtp_delete_data_prior_to_date.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_delete_data_prior_to_date.Location = New System.Drawing.Point(140, 259)
        Me.dtp_delete_data_prior_to_date.Name = "dtp_delete_data_prior_to_date"
        Me.dtp_delete_data_prior_to_date.Size = New System.Drawing.Size(134, 20)
        Me.dtp_delete_data_prior_to_date.TabIndex = 28
        '
        'lbl_tester_name
        '
        Me.lbl_tester_name.AutoSize = True
        Me.lbl_tester_name.Location = New System.Drawing.Point(6, 25)
        Me.lbl_tester_name.Name = "lbl_tester_name"
        Me.lbl_tester_name.Size = New System.Drawing.Size(71, 13)
        Me.lbl_tester_name.TabIndex = 31
        Me.lbl_tester_name.Text = "Tester Name:"
        '
        'lbl_file_end_date
        '
        Me.lbl_file_end_date.AutoSize = True
        Me.lbl_file_end_date.Location = New System.Drawing.Point(6, 69)
        Me.lbl_file_end_date.Name = "lbl_file_end_date"
        Me.lbl_file_end_date.Size = New System.Drawing.Size(74, 13)
        Me.lbl_file_end_date.TabIndex = 32
        Me.lbl_file_end_date.Text = "File End Date:"
        '
        'lbl_file_start_date
        '
        Me.lbl_file_start_date.AutoSize = True
        Me.lbl_file_start_date.Location = New System.Drawing.Point(6, 47)
        Me.lbl_file_start_date.Name = "lbl_file_start_date"
        Me.lbl_file_start_date.Size = New System.Drawing.Size(77, 13)
        Me.lbl_file_start_date.TabIndex = 33
        Me.lbl_file_start_date.Text = "File Start Date:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txt_file_end_date)
        Me.GroupBox1.Controls.Add(Me.txt_file_start_date)
        Me.GroupBox1.Controls.Add(Me.txt_tester_name)
        Me.GroupBox1.Controls.Add(Me.lbl_tester_name)
        Me.GroupBox1.Controls.Add(Me.lbl_file_start_date)
        Me.GroupBox1.Controls.Add(Me.lbl_file_end_date)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 149)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(274, 100)
        Me.GroupBox1.TabIndex = 34
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tester Information"
        '
        'txt_file_end_date
        '
        Me.txt_file_end_date.Location = New System.Drawing.Point(96, 66)
        Me.txt_file_end_date.Name = "txt_file_end_date"
        Me.txt_file_end_date.ReadOnly = True
        Me.txt_file_end_date.Size = New System.Drawing.Size(164, 20)
        Me.txt_file_end_date.TabIndex = 36
        '
        'txt_file_start_date
        '
        Me.txt_file_start_date.Location = New System.Drawing.Point(96, 44)
        Me.txt_file_start_date.Name = "txt_file_start_date"
        Me.txt_file_start_date.ReadOnly = True
        Me.txt_file_start_date.Size = New System.Drawing.Size(164, 20)
        Me.txt_file_start_date.TabIndex = 35
        '
        'txt_tester_name
        '
        Me.txt_tester_name.Location = New System.Drawing.Point(96, 22)
        Me.txt_tester_name.Name = "txt_tester_name"
        Me.txt_tester_name.ReadOnly = True
        Me.txt_tester_name.Size = New System.Drawing.Size(164, 20)
        Me.txt_tester_name.TabIndex = 34
        '
        'background_worker
        '
        Me.background_worker.WorkerSupportsCancellation = True
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(176, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(212, 69)
        Me.Label3.TabIndex = 37
        Me.Label3.Text = "2. Choose the date for ""Archive Data Prior To"". All data before that date will be" & _
            " moved to the zip file."
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(156, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(266, 57)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "This screen allows you to remove data from the database && save it into a zip file" & _
            " as a historical archive. To archive data:"
        '
        'frm_archive_data_2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(434, 287)
        Me.Controls.Add(Me.panel_loading)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btn_ok)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbl_archive)
        Me.Controls.Add(Me.dtp_delete_data_prior_to_date)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_archive_data_2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Archive Data"
        Me.panel_loading.ResumeLayout(False)
        Me.panel_loading.PerformLayout()
        CType(Me._progress_picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents panel_loading As System.Windows.Forms.Panel
    Friend WithEvents _progress_picture As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_exporting As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btn_ok As System.Windows.Forms.Button
    Friend WithEvents lbl_archive As System.Windows.Forms.Label
    Friend WithEvents dtp_delete_data_prior_to_date As System.Windows.Forms.DateTimePicker
    Friend WithEvents lbl_tester_name As System.Windows.Forms.Label
    Friend WithEvents lbl_file_end_date As System.Windows.Forms.Label
    Friend WithEvents lbl_file_start_date As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_file_end_date As System.Windows.Forms.TextBox
    Friend WithEvents txt_file_start_date As System.Windows.Forms.TextBox
    Friend WithEvents txt_tester_name As System.Windows.Forms.TextBox
    Friend WithEvents background_worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents save_file_dialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents timer As System.Windows.Forms.Timer
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
