<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_configure_axis_values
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_configure_axis_values))
        Me.tbox_max_value = New System.Windows.Forms.TextBox
        Me.tbox_min_value = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btn_ok = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.de_max_date = New DevExpress.XtraEditors.DateEdit
        Me.de_min_date = New DevExpress.XtraEditors.DateEdit
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.de_max_date.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.de_max_date.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.de_min_date.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.de_min_date.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tbox_max_value
        '
        Me.tbox_max_value.Location = New System.Drawing.Point(114, 54)
        Me.tbox_max_value.Name = "tbox_max_value"
        Me.tbox_max_value.Size = New System.Drawing.Size(94, 20)
        Me.tbox_max_value.TabIndex = 12
        '
        'tbox_min_value
        '
        Me.tbox_min_value.Location = New System.Drawing.Point(114, 29)
        Me.tbox_min_value.Name = "tbox_min_value"
        Me.tbox_min_value.Size = New System.Drawing.Size(94, 20)
        Me.tbox_min_value.TabIndex = 11
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 54)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(84, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Maximum Value:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 32)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(81, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Minimum Value:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.tbox_max_value)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.tbox_min_value)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 97)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(216, 83)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Y Axis for Chart"
        '
        'btn_ok
        '
        Me.btn_ok.Location = New System.Drawing.Point(88, 186)
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.Size = New System.Drawing.Size(75, 23)
        Me.btn_ok.TabIndex = 13
        Me.btn_ok.Text = "OK"
        Me.btn_ok.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.de_max_date)
        Me.GroupBox2.Controls.Add(Me.de_min_date)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(216, 79)
        Me.GroupBox2.TabIndex = 15
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Date Range in Chart and Table"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "To:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "From:"
        '
        'de_max_date
        '
        Me.de_max_date.EditValue = Nothing
        Me.de_max_date.Location = New System.Drawing.Point(45, 45)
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
        Me.de_max_date.Size = New System.Drawing.Size(163, 22)
        Me.de_max_date.TabIndex = 5
        '
        'de_min_date
        '
        Me.de_min_date.EditValue = Nothing
        Me.de_min_date.Location = New System.Drawing.Point(45, 19)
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
        Me.de_min_date.Size = New System.Drawing.Size(163, 22)
        Me.de_min_date.TabIndex = 4
        '
        'frm_configure_axis_values
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(251, 215)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btn_ok)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_configure_axis_values"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Change View"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.de_max_date.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.de_max_date.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.de_min_date.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.de_min_date.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tbox_max_value As System.Windows.Forms.TextBox
    Friend WithEvents tbox_min_value As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_ok As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents de_max_date As DevExpress.XtraEditors.DateEdit
    Friend WithEvents de_min_date As DevExpress.XtraEditors.DateEdit
End Class
