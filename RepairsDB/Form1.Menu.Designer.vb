Partial Class Form1
    Inherits System.Windows.Forms.Form

    ' The rest of the Datasheets tab, the menu and the form itself.

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.RadioButtonRom.AutoSize = True
        Me.RadioButtonRom.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.RadioButtonRom.Location = New System.Drawing.Point(517, 14)
        Me.RadioButtonRom.Name = "RadioButtonRom"
        Me.RadioButtonRom.Size = New System.Drawing.Size(50, 17)
        Me.RadioButtonRom.TabIndex = 19
        Me.RadioButtonRom.TabStop = True
        Me.RadioButtonRom.Text = "ROM"
        Me.RadioButtonRom.UseVisualStyleBackColor = True
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label133.Location = New System.Drawing.Point(904, 700)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(255, 13)
        Me.Label133.TabIndex = 38
        Me.Label133.Text = "DOUBLE CLICK IMAGE TO SHOW FULL SCREEN."
        '
        'DeleteDataitem
        '
        Me.DeleteDataitem.BackgroundImage = My.Resources.Resources.deletedatasheet
        Me.DeleteDataitem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DeleteDataitem.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeleteDataitem.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DeleteDataitem.Location = New System.Drawing.Point(607, 642)
        Me.DeleteDataitem.Name = "DeleteDataitem"
        Me.DeleteDataitem.Size = New System.Drawing.Size(96, 43)
        Me.DeleteDataitem.TabIndex = 17
        Me.DeleteDataitem.UseVisualStyleBackColor = True
        '
        'EditDataButt
        '
        Me.EditDataButt.BackgroundImage = My.Resources.Resources.editdatasheet
        Me.EditDataButt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.EditDataButt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EditDataButt.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.EditDataButt.Location = New System.Drawing.Point(505, 642)
        Me.EditDataButt.Name = "EditDataButt"
        Me.EditDataButt.Size = New System.Drawing.Size(96, 43)
        Me.EditDataButt.TabIndex = 16
        Me.EditDataButt.UseVisualStyleBackColor = True
        '
        'AddNewData
        '
        Me.AddNewData.BackgroundImage = My.Resources.Resources.adddatasheet
        Me.AddNewData.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AddNewData.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddNewData.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.AddNewData.Location = New System.Drawing.Point(401, 642)
        Me.AddNewData.Name = "AddNewData"
        Me.AddNewData.Size = New System.Drawing.Size(96, 43)
        Me.AddNewData.TabIndex = 13
        Me.AddNewData.UseVisualStyleBackColor = True
        '
        'Rotate
        '
        Me.Rotate.BackgroundImage = My.Resources.Resources.rotatebutt
        Me.Rotate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Rotate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Rotate.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Rotate.Location = New System.Drawing.Point(1242, 6)
        Me.Rotate.Name = "Rotate"
        Me.Rotate.Size = New System.Drawing.Size(70, 70)
        Me.Rotate.TabIndex = 12
        Me.Rotate.UseVisualStyleBackColor = True
        '
        'OpenWebButt
        '
        Me.OpenWebButt.BackgroundImage = My.Resources.Resources.viewdoc
        Me.OpenWebButt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OpenWebButt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OpenWebButt.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OpenWebButt.Location = New System.Drawing.Point(862, 3)
        Me.OpenWebButt.Name = "OpenWebButt"
        Me.OpenWebButt.Size = New System.Drawing.Size(70, 70)
        Me.OpenWebButt.TabIndex = 2
        Me.OpenWebButt.UseVisualStyleBackColor = True
        '
        'Datapicbox
        '
        Me.Datapicbox.Location = New System.Drawing.Point(737, 79)
        Me.Datapicbox.Name = "Datapicbox"
        Me.Datapicbox.Size = New System.Drawing.Size(575, 614)
        Me.Datapicbox.TabIndex = 10
        Me.Datapicbox.TabStop = False
        '
        'SettingsDataSet
        '
        Me.SettingsDataSet.DataSetName = "SettingsDataSet"
        Me.SettingsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SettingsBindingSource
        '
        Me.SettingsBindingSource.DataMember = "Settings"
        Me.SettingsBindingSource.DataSource = Me.SettingsDataSet
        '
        'SettingsTableAdapter
        '
        Me.SettingsTableAdapter.ClearBeforeFill = True
        '
        'NotesTableAdapter
        '
        Me.NotesTableAdapter.ClearBeforeFill = True
        '
        'GamesTableAdapter
        '
        Me.GamesTableAdapter.ClearBeforeFill = True
        '
        'MainTableAdapter
        '
        Me.MainTableAdapter.ClearBeforeFill = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.SettingsToolStripMenuItem, Me.maintenanceToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1340, 24)
        Me.MenuStrip1.TabIndex = 3
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(93, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MainSettingsToolStripMenuItem})
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'MainSettingsToolStripMenuItem
        '
        Me.MainSettingsToolStripMenuItem.Name = "MainSettingsToolStripMenuItem"
        Me.MainSettingsToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.MainSettingsToolStripMenuItem.Text = "Main Settings"
        '
        'maintenanceToolStripMenuItem
        '
        Me.maintenanceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BackupDatabaseToolStripMenuItem, Me.RestoreDatabaseToolStripMenuItem, Me.ForceUpgradeOnStartToolStripMenuItem})
        Me.maintenanceToolStripMenuItem.Name = "maintenanceToolStripMenuItem"
        Me.maintenanceToolStripMenuItem.Size = New System.Drawing.Size(88, 20)
        Me.maintenanceToolStripMenuItem.Text = "Maintenance"
        '
        'BackupDatabaseToolStripMenuItem
        '
        Me.BackupDatabaseToolStripMenuItem.Name = "BackupDatabaseToolStripMenuItem"
        Me.BackupDatabaseToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.BackupDatabaseToolStripMenuItem.Text = "Backup Database"
        '
        'RestoreDatabaseToolStripMenuItem
        '
        Me.RestoreDatabaseToolStripMenuItem.Name = "RestoreDatabaseToolStripMenuItem"
        Me.RestoreDatabaseToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.RestoreDatabaseToolStripMenuItem.Text = "Restore Database"
        '
        'ForceUpgradeOnStartToolStripMenuItem
        '
        Me.ForceUpgradeOnStartToolStripMenuItem.Name = "ForceUpgradeOnStartToolStripMenuItem"
        Me.ForceUpgradeOnStartToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.ForceUpgradeOnStartToolStripMenuItem.Text = "Force Upgrdade On Start"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RomToolsToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'RomToolsToolStripMenuItem
        '
        Me.RomToolsToolStripMenuItem.Name = "RomToolsToolStripMenuItem"
        Me.RomToolsToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.RomToolsToolStripMenuItem.Text = "Rom Tools"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.InstructionsToolStripMenuItem, Me.DonateToolStripMenuItem, Me.WebsiteToolStripMenuItem1, Me.SupportContactToolStripMenuItem, Me.RemoteSupportToolStripMenuItem, Me.ReleaseLogToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'InstructionsToolStripMenuItem
        '
        Me.InstructionsToolStripMenuItem.Name = "InstructionsToolStripMenuItem"
        Me.InstructionsToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.InstructionsToolStripMenuItem.Text = "Instructions"
        '
        'DonateToolStripMenuItem
        '
        Me.DonateToolStripMenuItem.Name = "DonateToolStripMenuItem"
        Me.DonateToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.DonateToolStripMenuItem.Text = "Donate"
        '
        'WebsiteToolStripMenuItem1
        '
        Me.WebsiteToolStripMenuItem1.Name = "WebsiteToolStripMenuItem1"
        Me.WebsiteToolStripMenuItem1.Size = New System.Drawing.Size(167, 22)
        Me.WebsiteToolStripMenuItem1.Text = "Website"
        '
        'SupportContactToolStripMenuItem
        '
        Me.SupportContactToolStripMenuItem.Name = "SupportContactToolStripMenuItem"
        Me.SupportContactToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.SupportContactToolStripMenuItem.Text = "Support Contact"
        '
        'RemoteSupportToolStripMenuItem
        '
        Me.RemoteSupportToolStripMenuItem.Name = "RemoteSupportToolStripMenuItem"
        Me.RemoteSupportToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.RemoteSupportToolStripMenuItem.Text = "Reomote Support"
        '
        'ReleaseLogToolStripMenuItem
        '
        Me.ReleaseLogToolStripMenuItem.Name = "ReleaseLogToolStripMenuItem"
        Me.ReleaseLogToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.ReleaseLogToolStripMenuItem.Text = "ReleaseLog"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1340, 771)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Arcade Repairs"
        CType(Me.RepairsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepairsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PartsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PartsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RomsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RomsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.Docsbox.ResumeLayout(False)
        CType(Me.picbox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.Checkpanel.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.refrepaircolourpanel.ResumeLayout(False)
        Me.refrepaircolourpanel.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NotesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NotesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.addrepairpanel.ResumeLayout(False)
        Me.addrepairpanel.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.refcolourpanel.ResumeLayout(False)
        Me.refcolourpanel.PerformLayout()
        Me.romsbox.ResumeLayout(False)
        Me.romsbox.PerformLayout()
        CType(Me.PicRomBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GamesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GamesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gamebox.ResumeLayout(False)
        Me.Gamebox.PerformLayout()
        Me.HideRepairStatus.ResumeLayout(False)
        Me.HideRepairStatus.PerformLayout()
        Me.addinfopanel.ResumeLayout(False)
        Me.addinfopanel.PerformLayout()
        Me.romspanel.ResumeLayout(False)
        Me.romspanel.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.DataSheets.ResumeLayout(False)
        Me.DataSheets.PerformLayout()
        Me.Neweditpanel.ResumeLayout(False)
        Me.Neweditpanel.PerformLayout()
        CType(Me.DataAddPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatasheetsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Datapicbox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SettingsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SettingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
