<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_configure_pc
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_configure_pc))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.lbl_datalogging_computer = New System.Windows.Forms.Label
        Me.btn_take_over_datalogging = New System.Windows.Forms.Button
        Me.lbl_take_over_datalogging = New System.Windows.Forms.Label
        Me.tbox_connection_string = New System.Windows.Forms.TextBox
        Me.Dset_vsc_presentation = New DorsaVel.dset_vsc_presentation
        Me.Qvsca_settingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Qvsca_settingsTableAdapter = New DorsaVel.dset_vsc_presentationTableAdapters.qvsca_settingsTableAdapter
        Me.TableAdapterManager = New DorsaVel.dset_vsc_presentationTableAdapters.TableAdapterManager
        Me.btn_edit_connection_string = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.lbl_datalogging_header = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.How_often_to_remind_about_update_in_daysTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.MenuStrip1.SuspendLayout()
        CType(Me.Dset_vsc_presentation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qvsca_settingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(574, 24)
        Me.MenuStrip1.TabIndex = 3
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
        'lbl_datalogging_computer
        '
        Me.lbl_datalogging_computer.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_datalogging_computer.Location = New System.Drawing.Point(6, 65)
        Me.lbl_datalogging_computer.Name = "lbl_datalogging_computer"
        Me.lbl_datalogging_computer.Size = New System.Drawing.Size(502, 21)
        Me.lbl_datalogging_computer.TabIndex = 4
        Me.lbl_datalogging_computer.Text = "The computer you're sitting at now does not collect any tester data."
        '
        'btn_take_over_datalogging
        '
        Me.btn_take_over_datalogging.Location = New System.Drawing.Point(468, 91)
        Me.btn_take_over_datalogging.Name = "btn_take_over_datalogging"
        Me.btn_take_over_datalogging.Size = New System.Drawing.Size(75, 23)
        Me.btn_take_over_datalogging.TabIndex = 5
        Me.btn_take_over_datalogging.Text = "Yes"
        Me.btn_take_over_datalogging.UseVisualStyleBackColor = True
        '
        'lbl_take_over_datalogging
        '
        Me.lbl_take_over_datalogging.AutoSize = True
        Me.lbl_take_over_datalogging.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_take_over_datalogging.Location = New System.Drawing.Point(6, 94)
        Me.lbl_take_over_datalogging.Name = "lbl_take_over_datalogging"
        Me.lbl_take_over_datalogging.Size = New System.Drawing.Size(447, 17)
        Me.lbl_take_over_datalogging.TabIndex = 6
        Me.lbl_take_over_datalogging.Text = "Would you like this computer to be the only one to collect tester data?"
        '
        'tbox_connection_string
        '
        Me.tbox_connection_string.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbox_connection_string.Location = New System.Drawing.Point(9, 39)
        Me.tbox_connection_string.Name = "tbox_connection_string"
        Me.tbox_connection_string.ReadOnly = True
        Me.tbox_connection_string.Size = New System.Drawing.Size(534, 21)
        Me.tbox_connection_string.TabIndex = 7
        '
        'Dset_vsc_presentation
        '
        Me.Dset_vsc_presentation.DataSetName = "dset_vsc_presentation"
        Me.Dset_vsc_presentation.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Qvsca_settingsBindingSource
        '
        Me.Qvsca_settingsBindingSource.DataMember = "qvsca_settings"
        Me.Qvsca_settingsBindingSource.DataSource = Me.Dset_vsc_presentation
        '
        'Qvsca_settingsTableAdapter
        '
        Me.Qvsca_settingsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.qvsca_data_typeTableAdapter = Nothing
        Me.TableAdapterManager.qvsca_intervalTableAdapter = Nothing
        Me.TableAdapterManager.qvsca_settingsTableAdapter = Me.Qvsca_settingsTableAdapter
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
        'btn_edit_connection_string
        '
        Me.btn_edit_connection_string.Location = New System.Drawing.Point(468, 66)
        Me.btn_edit_connection_string.Name = "btn_edit_connection_string"
        Me.btn_edit_connection_string.Size = New System.Drawing.Size(75, 23)
        Me.btn_edit_connection_string.TabIndex = 8
        Me.btn_edit_connection_string.Text = "Edit"
        Me.btn_edit_connection_string.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(358, 17)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "SQL Connection String (this is where the data is stored)"
        '
        'lbl_datalogging_header
        '
        Me.lbl_datalogging_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_datalogging_header.Location = New System.Drawing.Point(6, 21)
        Me.lbl_datalogging_header.Name = "lbl_datalogging_header"
        Me.lbl_datalogging_header.Size = New System.Drawing.Size(523, 40)
        Me.lbl_datalogging_header.TabIndex = 10
        Me.lbl_datalogging_header.Text = "In the VIRTUAL STRIPCHART(TM) Software application many computers may view tester " & _
            "data but only one computer may collect data."
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lbl_datalogging_header)
        Me.GroupBox1.Controls.Add(Me.lbl_take_over_datalogging)
        Me.GroupBox1.Controls.Add(Me.btn_take_over_datalogging)
        Me.GroupBox1.Controls.Add(Me.lbl_datalogging_computer)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 148)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(549, 123)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Computer that COLLECTS data from all testers and sends it to storage"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(14, 250)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(488, 17)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "How often (in days) would you like to be reminded of new software versions?"
        Me.Label2.Visible = False
        '
        'How_often_to_remind_about_update_in_daysTextBox
        '
        Me.How_often_to_remind_about_update_in_daysTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Qvsca_settingsBindingSource, "how_often_to_remind_about_update_in_days", True))
        Me.How_often_to_remind_about_update_in_daysTextBox.Location = New System.Drawing.Point(54, 250)
        Me.How_often_to_remind_about_update_in_daysTextBox.Name = "How_often_to_remind_about_update_in_daysTextBox"
        Me.How_often_to_remind_about_update_in_daysTextBox.Size = New System.Drawing.Size(55, 20)
        Me.How_often_to_remind_about_update_in_daysTextBox.TabIndex = 13
        Me.How_often_to_remind_about_update_in_daysTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.How_often_to_remind_about_update_in_daysTextBox.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.tbox_connection_string)
        Me.GroupBox2.Controls.Add(Me.btn_edit_connection_string)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(12, 42)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(550, 100)
        Me.GroupBox2.TabIndex = 14
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Computer that STORES the data from all testers"
        '
        'frm_configure_pc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(574, 278)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.How_often_to_remind_about_update_in_daysTextBox)
        Me.Controls.Add(Me.Label2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frm_configure_pc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configure PC"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.Dset_vsc_presentation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qvsca_settingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Dset_vsc_presentation As DorsaVel.dset_vsc_presentation
    Friend WithEvents Qvsca_settingsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Qvsca_settingsTableAdapter As DorsaVel.dset_vsc_presentationTableAdapters.qvsca_settingsTableAdapter
    Friend WithEvents TableAdapterManager As DorsaVel.dset_vsc_presentationTableAdapters.TableAdapterManager
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lbl_datalogging_computer As System.Windows.Forms.Label
    Friend WithEvents btn_take_over_datalogging As System.Windows.Forms.Button
    Friend WithEvents lbl_take_over_datalogging As System.Windows.Forms.Label
    Friend WithEvents tbox_connection_string As System.Windows.Forms.TextBox
    Friend WithEvents btn_edit_connection_string As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl_datalogging_header As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents How_often_to_remind_about_update_in_daysTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
End Class
