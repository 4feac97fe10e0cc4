<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class TheSettings
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TheSettings))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.fullyworksel = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.partworksel = New System.Windows.Forms.ComboBox()
        Me.notworksel = New System.Windows.Forms.ComboBox()
        Me.scrapsel = New System.Windows.Forms.ComboBox()
        Me.untestedsel = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.checkgridcolour = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Checkimgroms = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.G9 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.G8 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.G7 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.G6 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.G5 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.G4 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.G3 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.G2 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.G1 = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.checkgridrepaircolours = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.completedrop = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.inprogdrop = New System.Windows.Forms.ComboBox()
        Me.awaitingdrop = New System.Windows.Forms.ComboBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Selbackfolder = New System.Windows.Forms.Button()
        Me.backupfoldertext = New System.Windows.Forms.TextBox()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.SaveSettings = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(27, 75)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Fully Working"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(29, 106)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Part Working"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(31, 135)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Not Working"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(19, 164)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(79, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Scrapped/Sold"
        '
        'fullyworksel
        '
        Me.fullyworksel.FormattingEnabled = True
        Me.fullyworksel.Items.AddRange(New Object() {"Red", "Yellow", "Pink", "Green", "Orange", "Purple", "Blue", "White"})
        Me.fullyworksel.Location = New System.Drawing.Point(104, 72)
        Me.fullyworksel.Name = "fullyworksel"
        Me.fullyworksel.Size = New System.Drawing.Size(110, 21)
        Me.fullyworksel.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(48, 191)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Untested"
        '
        'partworksel
        '
        Me.partworksel.FormattingEnabled = True
        Me.partworksel.Items.AddRange(New Object() {"Red", "Yellow", "Pink", "Green", "Orange", "Purple", "Blue", "White"})
        Me.partworksel.Location = New System.Drawing.Point(104, 103)
        Me.partworksel.Name = "partworksel"
        Me.partworksel.Size = New System.Drawing.Size(110, 21)
        Me.partworksel.TabIndex = 6
        '
        'notworksel
        '
        Me.notworksel.FormattingEnabled = True
        Me.notworksel.Items.AddRange(New Object() {"Red", "Yellow", "Pink", "Green", "Orange", "Purple", "Blue", "White"})
        Me.notworksel.Location = New System.Drawing.Point(104, 132)
        Me.notworksel.Name = "notworksel"
        Me.notworksel.Size = New System.Drawing.Size(110, 21)
        Me.notworksel.TabIndex = 7
        '
        'scrapsel
        '
        Me.scrapsel.FormattingEnabled = True
        Me.scrapsel.Items.AddRange(New Object() {"Red", "Yellow", "Pink", "Green", "Orange", "Purple", "Blue", "White"})
        Me.scrapsel.Location = New System.Drawing.Point(104, 161)
        Me.scrapsel.Name = "scrapsel"
        Me.scrapsel.Size = New System.Drawing.Size(110, 21)
        Me.scrapsel.TabIndex = 8
        '
        'untestedsel
        '
        Me.untestedsel.FormattingEnabled = True
        Me.untestedsel.Items.AddRange(New Object() {"Red", "Yellow", "Pink", "Green", "Orange", "Purple", "Blue", "White"})
        Me.untestedsel.Location = New System.Drawing.Point(104, 188)
        Me.untestedsel.Name = "untestedsel"
        Me.untestedsel.Size = New System.Drawing.Size(110, 21)
        Me.untestedsel.TabIndex = 9
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.checkgridcolour)
        Me.GroupBox1.Controls.Add(Me.untestedsel)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.scrapsel)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.notworksel)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.partworksel)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.fullyworksel)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.GroupBox1.Location = New System.Drawing.Point(316, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(225, 236)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Grid Colours - Games"
        '
        'checkgridcolour
        '
        Me.checkgridcolour.AutoSize = True
        Me.checkgridcolour.Location = New System.Drawing.Point(22, 30)
        Me.checkgridcolour.Name = "checkgridcolour"
        Me.checkgridcolour.Size = New System.Drawing.Size(105, 17)
        Me.checkgridcolour.TabIndex = 2
        Me.checkgridcolour.Text = "Use Grid Colours"
        Me.checkgridcolour.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Checkimgroms)
        Me.GroupBox2.Controls.Add(Me.CheckBox1)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(298, 236)
        Me.GroupBox2.TabIndex = 11
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        '
        'Checkimgroms
        '
        Me.Checkimgroms.AutoSize = True
        Me.Checkimgroms.Location = New System.Drawing.Point(23, 42)
        Me.Checkimgroms.Name = "Checkimgroms"
        Me.Checkimgroms.Size = New System.Drawing.Size(242, 17)
        Me.Checkimgroms.TabIndex = 1
        Me.Checkimgroms.Text = "Use Image For Roms (Only is Roms.jpg Exists)"
        Me.Checkimgroms.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(23, 19)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(178, 17)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "Auto Resize Image (Datasheets)"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.G9)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.G8)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.G7)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.G6)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.G5)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.G4)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.G3)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.G2)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.G1)
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.GroupBox3.Location = New System.Drawing.Point(12, 306)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(767, 293)
        Me.GroupBox3.TabIndex = 13
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Locations (Information only !)"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(43, 263)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(100, 13)
        Me.Label16.TabIndex = 20
        Me.Label16.Text = "Main Data Location"
        '
        'G9
        '
        Me.G9.Location = New System.Drawing.Point(149, 260)
        Me.G9.Name = "G9"
        Me.G9.Size = New System.Drawing.Size(567, 20)
        Me.G9.TabIndex = 19
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(19, 237)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(126, 13)
        Me.Label15.TabIndex = 18
        Me.Label15.Text = "Document Data Location"
        '
        'G8
        '
        Me.G8.Location = New System.Drawing.Point(149, 234)
        Me.G8.Name = "G8"
        Me.G8.Size = New System.Drawing.Size(567, 20)
        Me.G8.TabIndex = 17
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(381, 189)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(92, 13)
        Me.Label14.TabIndex = 16
        Me.Label14.Text = "Dirctory Locations"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(71, 211)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 13)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "Picture Folder"
        '
        'G7
        '
        Me.G7.Location = New System.Drawing.Point(149, 208)
        Me.G7.Name = "G7"
        Me.G7.Size = New System.Drawing.Size(567, 20)
        Me.G7.TabIndex = 14
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(381, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(102, 13)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "Database Locations"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(82, 168)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(61, 13)
        Me.Label11.TabIndex = 12
        Me.Label11.Text = "Datasheets"
        '
        'G6
        '
        Me.G6.Location = New System.Drawing.Point(149, 165)
        Me.G6.Name = "G6"
        Me.G6.Size = New System.Drawing.Size(567, 20)
        Me.G6.TabIndex = 11
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(100, 142)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(43, 13)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "Repairs"
        '
        'G5
        '
        Me.G5.Location = New System.Drawing.Point(149, 139)
        Me.G5.Name = "G5"
        Me.G5.Size = New System.Drawing.Size(567, 20)
        Me.G5.TabIndex = 9
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(108, 116)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(35, 13)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Notes"
        '
        'G4
        '
        Me.G4.Location = New System.Drawing.Point(149, 113)
        Me.G4.Name = "G4"
        Me.G4.Size = New System.Drawing.Size(567, 20)
        Me.G4.TabIndex = 7
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(109, 90)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(34, 13)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Roms"
        '
        'G3
        '
        Me.G3.Location = New System.Drawing.Point(149, 87)
        Me.G3.Name = "G3"
        Me.G3.Size = New System.Drawing.Size(567, 20)
        Me.G3.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(100, 64)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(45, 13)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Settings"
        '
        'G2
        '
        Me.G2.Location = New System.Drawing.Point(149, 61)
        Me.G2.Name = "G2"
        Me.G2.Size = New System.Drawing.Size(567, 20)
        Me.G2.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(105, 38)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 13)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Games"
        '
        'G1
        '
        Me.G1.Location = New System.Drawing.Point(149, 35)
        Me.G1.Name = "G1"
        Me.G1.Size = New System.Drawing.Size(567, 20)
        Me.G1.TabIndex = 1
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.checkgridrepaircolours)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.completedrop)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.inprogdrop)
        Me.GroupBox4.Controls.Add(Me.awaitingdrop)
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.GroupBox4.Location = New System.Drawing.Point(547, 12)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(232, 236)
        Me.GroupBox4.TabIndex = 11
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Grid Colours - Repairs"
        '
        'checkgridrepaircolours
        '
        Me.checkgridrepaircolours.AutoSize = True
        Me.checkgridrepaircolours.Location = New System.Drawing.Point(22, 30)
        Me.checkgridrepaircolours.Name = "checkgridrepaircolours"
        Me.checkgridrepaircolours.Size = New System.Drawing.Size(139, 17)
        Me.checkgridrepaircolours.TabIndex = 2
        Me.checkgridrepaircolours.Text = "Use Repair Grid Colours"
        Me.checkgridrepaircolours.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(17, 75)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(81, 13)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Awaiting Repair"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(38, 106)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(60, 13)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "In Progress"
        '
        'completedrop
        '
        Me.completedrop.FormattingEnabled = True
        Me.completedrop.Items.AddRange(New Object() {"Red", "Yellow", "Pink", "Green", "Orange", "Purple", "Blue", "White"})
        Me.completedrop.Location = New System.Drawing.Point(104, 132)
        Me.completedrop.Name = "completedrop"
        Me.completedrop.Size = New System.Drawing.Size(110, 21)
        Me.completedrop.TabIndex = 7
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(47, 135)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(51, 13)
        Me.Label19.TabIndex = 2
        Me.Label19.Text = "Complete"
        '
        'inprogdrop
        '
        Me.inprogdrop.FormattingEnabled = True
        Me.inprogdrop.Items.AddRange(New Object() {"Red", "Yellow", "Pink", "Green", "Orange", "Purple", "Blue", "White"})
        Me.inprogdrop.Location = New System.Drawing.Point(104, 103)
        Me.inprogdrop.Name = "inprogdrop"
        Me.inprogdrop.Size = New System.Drawing.Size(110, 21)
        Me.inprogdrop.TabIndex = 6
        '
        'awaitingdrop
        '
        Me.awaitingdrop.FormattingEnabled = True
        Me.awaitingdrop.Items.AddRange(New Object() {"Red", "Yellow", "Pink", "Green", "Orange", "Purple", "Blue", "White"})
        Me.awaitingdrop.Location = New System.Drawing.Point(104, 72)
        Me.awaitingdrop.Name = "awaitingdrop"
        Me.awaitingdrop.Size = New System.Drawing.Size(110, 21)
        Me.awaitingdrop.TabIndex = 4
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.GroupBox5.Controls.Add(Me.Selbackfolder)
        Me.GroupBox5.Controls.Add(Me.backupfoldertext)
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.GroupBox5.Location = New System.Drawing.Point(12, 255)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(767, 45)
        Me.GroupBox5.TabIndex = 14
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Backup Folder"
        '
        'Selbackfolder
        '
        Me.Selbackfolder.BackgroundImage = My.Resources.Resources.selectfolder
        Me.Selbackfolder.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Selbackfolder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Selbackfolder.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Selbackfolder.Location = New System.Drawing.Point(30, 15)
        Me.Selbackfolder.Name = "Selbackfolder"
        Me.Selbackfolder.Size = New System.Drawing.Size(75, 25)
        Me.Selbackfolder.TabIndex = 1
        Me.Selbackfolder.UseVisualStyleBackColor = True
        '
        'backupfoldertext
        '
        Me.backupfoldertext.Location = New System.Drawing.Point(149, 15)
        Me.backupfoldertext.Name = "backupfoldertext"
        Me.backupfoldertext.Size = New System.Drawing.Size(567, 20)
        Me.backupfoldertext.TabIndex = 0
        '
        'SaveSettings
        '
        Me.SaveSettings.BackgroundImage = My.Resources.Resources.saveigbutton
        Me.SaveSettings.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SaveSettings.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveSettings.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.SaveSettings.Location = New System.Drawing.Point(710, 605)
        Me.SaveSettings.Name = "SaveSettings"
        Me.SaveSettings.Size = New System.Drawing.Size(70, 70)
        Me.SaveSettings.TabIndex = 12
        Me.SaveSettings.UseVisualStyleBackColor = True
        '
        'TheSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(792, 687)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.SaveSettings)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "TheSettings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Main Settings"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents fullyworksel As ComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents partworksel As ComboBox
    Friend WithEvents notworksel As ComboBox
    Friend WithEvents scrapsel As ComboBox
    Friend WithEvents untestedsel As ComboBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents Checkimgroms As CheckBox
    Friend WithEvents checkgridcolour As CheckBox
    Friend WithEvents SaveSettings As Button
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents G1 As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents G5 As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents G4 As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents G3 As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents G2 As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents G6 As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents G9 As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents G8 As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents G7 As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents checkgridrepaircolours As CheckBox
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents completedrop As ComboBox
    Friend WithEvents Label19 As Label
    Friend WithEvents inprogdrop As ComboBox
    Friend WithEvents awaitingdrop As ComboBox
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents Selbackfolder As Button
    Friend WithEvents backupfoldertext As TextBox
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
End Class
