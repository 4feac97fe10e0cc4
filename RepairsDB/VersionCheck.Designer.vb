<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VersionCheck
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VersionCheck))
        Me.ExitButt = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Datasheetok = New System.Windows.Forms.Label()
        Me.Gamesok = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Repairsok = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Notesok = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Settingsok = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.romsok = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Imagesok = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.imagestatus = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.docsstatus = New System.Windows.Forms.Label()
        Me.Docsok = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.doneyet = New System.Windows.Forms.ProgressBar()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.datastatus = New System.Windows.Forms.Label()
        Me.Dataok = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.filesstatus = New System.Windows.Forms.Label()
        Me.filesok = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'ExitButt
        '
        Me.ExitButt.Location = New System.Drawing.Point(352, 505)
        Me.ExitButt.Name = "ExitButt"
        Me.ExitButt.Size = New System.Drawing.Size(75, 23)
        Me.ExitButt.TabIndex = 0
        Me.ExitButt.Text = "Exit"
        Me.ExitButt.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(58, 55)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Datasheets.accdb ="
        '
        'Datasheetok
        '
        Me.Datasheetok.AutoSize = True
        Me.Datasheetok.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Datasheetok.Location = New System.Drawing.Point(166, 55)
        Me.Datasheetok.Name = "Datasheetok"
        Me.Datasheetok.Size = New System.Drawing.Size(39, 13)
        Me.Datasheetok.TabIndex = 3
        Me.Datasheetok.Text = "Label2"
        '
        'Gamesok
        '
        Me.Gamesok.AutoSize = True
        Me.Gamesok.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Gamesok.Location = New System.Drawing.Point(166, 79)
        Me.Gamesok.Name = "Gamesok"
        Me.Gamesok.Size = New System.Drawing.Size(39, 13)
        Me.Gamesok.TabIndex = 5
        Me.Gamesok.Text = "Label3"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Location = New System.Drawing.Point(79, 79)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Games.accdb ="
        '
        'Repairsok
        '
        Me.Repairsok.AutoSize = True
        Me.Repairsok.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Repairsok.Location = New System.Drawing.Point(166, 129)
        Me.Repairsok.Name = "Repairsok"
        Me.Repairsok.Size = New System.Drawing.Size(39, 13)
        Me.Repairsok.TabIndex = 9
        Me.Repairsok.Text = "Label5"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label6.Location = New System.Drawing.Point(76, 129)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Repairs.accdb ="
        '
        'Notesok
        '
        Me.Notesok.AutoSize = True
        Me.Notesok.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Notesok.Location = New System.Drawing.Point(166, 105)
        Me.Notesok.Name = "Notesok"
        Me.Notesok.Size = New System.Drawing.Size(39, 13)
        Me.Notesok.TabIndex = 7
        Me.Notesok.Text = "Label7"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label8.Location = New System.Drawing.Point(84, 105)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(77, 13)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Notes.accdb ="
        '
        'Settingsok
        '
        Me.Settingsok.AutoSize = True
        Me.Settingsok.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Settingsok.Location = New System.Drawing.Point(166, 179)
        Me.Settingsok.Name = "Settingsok"
        Me.Settingsok.Size = New System.Drawing.Size(39, 13)
        Me.Settingsok.TabIndex = 13
        Me.Settingsok.Text = "Label9"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label10.Location = New System.Drawing.Point(73, 179)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(90, 13)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "Settings.accdb = "
        '
        'romsok
        '
        Me.romsok.AutoSize = True
        Me.romsok.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.romsok.Location = New System.Drawing.Point(166, 155)
        Me.romsok.Name = "romsok"
        Me.romsok.Size = New System.Drawing.Size(45, 13)
        Me.romsok.TabIndex = 11
        Me.romsok.Text = "Label11"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label12.Location = New System.Drawing.Point(84, 155)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(76, 13)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "Roms.accdb ="
        '
        'Imagesok
        '
        Me.Imagesok.AutoSize = True
        Me.Imagesok.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Imagesok.Location = New System.Drawing.Point(169, 214)
        Me.Imagesok.Name = "Imagesok"
        Me.Imagesok.Size = New System.Drawing.Size(39, 13)
        Me.Imagesok.TabIndex = 15
        Me.Imagesok.Text = "Label9"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(27, 214)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(136, 13)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Checking Images Folder  = "
        '
        'imagestatus
        '
        Me.imagestatus.AutoSize = True
        Me.imagestatus.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.imagestatus.Location = New System.Drawing.Point(169, 233)
        Me.imagestatus.Name = "imagestatus"
        Me.imagestatus.Size = New System.Drawing.Size(39, 13)
        Me.imagestatus.TabIndex = 16
        Me.imagestatus.Text = "Label9"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label5.Location = New System.Drawing.Point(111, 233)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(52, 13)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "Status  = "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(111, 282)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 13)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "Status  = "
        '
        'docsstatus
        '
        Me.docsstatus.AutoSize = True
        Me.docsstatus.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.docsstatus.Location = New System.Drawing.Point(169, 282)
        Me.docsstatus.Name = "docsstatus"
        Me.docsstatus.Size = New System.Drawing.Size(39, 13)
        Me.docsstatus.TabIndex = 21
        Me.docsstatus.Text = "Label9"
        '
        'Docsok
        '
        Me.Docsok.AutoSize = True
        Me.Docsok.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Docsok.Location = New System.Drawing.Point(169, 263)
        Me.Docsok.Name = "Docsok"
        Me.Docsok.Size = New System.Drawing.Size(39, 13)
        Me.Docsok.TabIndex = 20
        Me.Docsok.Text = "Label9"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label11.Location = New System.Drawing.Point(7, 263)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(156, 13)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "Checking Documents Folder  = "
        '
        'doneyet
        '
        Me.doneyet.Location = New System.Drawing.Point(194, 443)
        Me.doneyet.Name = "doneyet"
        Me.doneyet.Size = New System.Drawing.Size(385, 23)
        Me.doneyet.TabIndex = 23
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label7.Location = New System.Drawing.Point(111, 330)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(52, 13)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "Status  = "
        '
        'datastatus
        '
        Me.datastatus.AutoSize = True
        Me.datastatus.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.datastatus.Location = New System.Drawing.Point(171, 330)
        Me.datastatus.Name = "datastatus"
        Me.datastatus.Size = New System.Drawing.Size(39, 13)
        Me.datastatus.TabIndex = 26
        Me.datastatus.Text = "Label9"
        '
        'Dataok
        '
        Me.Dataok.AutoSize = True
        Me.Dataok.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Dataok.Location = New System.Drawing.Point(171, 311)
        Me.Dataok.Name = "Dataok"
        Me.Dataok.Size = New System.Drawing.Size(39, 13)
        Me.Dataok.TabIndex = 25
        Me.Dataok.Text = "Label9"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label14.Location = New System.Drawing.Point(38, 311)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(125, 13)
        Me.Label14.TabIndex = 24
        Me.Label14.Text = "Checking Data Folder  = "
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label9.Location = New System.Drawing.Point(111, 373)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(52, 13)
        Me.Label9.TabIndex = 31
        Me.Label9.Text = "Status  = "
        '
        'filesstatus
        '
        Me.filesstatus.AutoSize = True
        Me.filesstatus.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.filesstatus.Location = New System.Drawing.Point(171, 373)
        Me.filesstatus.Name = "filesstatus"
        Me.filesstatus.Size = New System.Drawing.Size(39, 13)
        Me.filesstatus.TabIndex = 30
        Me.filesstatus.Text = "Label9"
        '
        'filesok
        '
        Me.filesok.AutoSize = True
        Me.filesok.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.filesok.Location = New System.Drawing.Point(171, 352)
        Me.filesok.Name = "filesok"
        Me.filesok.Size = New System.Drawing.Size(39, 13)
        Me.filesok.TabIndex = 29
        Me.filesok.Text = "Label9"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label16.Location = New System.Drawing.Point(36, 352)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(127, 13)
        Me.Label16.TabIndex = 28
        Me.Label16.Text = "Updated Files (INI inc)  = "
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label13.Location = New System.Drawing.Point(329, 9)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(120, 16)
        Me.Label13.TabIndex = 32
        Me.Label13.Text = "Update Console"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label15.Location = New System.Drawing.Point(346, 427)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(86, 13)
        Me.Label15.TabIndex = 33
        Me.Label15.Text = "Update Progress"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label17.Location = New System.Drawing.Point(191, 469)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(21, 13)
        Me.Label17.TabIndex = 34
        Me.Label17.Text = "0%"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label18.Location = New System.Drawing.Point(376, 469)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(27, 13)
        Me.Label18.TabIndex = 35
        Me.Label18.Text = "50%"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label19.Location = New System.Drawing.Point(547, 469)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(33, 13)
        Me.Label19.TabIndex = 36
        Me.Label19.Text = "100%"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label20.Location = New System.Drawing.Point(285, 469)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(27, 13)
        Me.Label20.TabIndex = 37
        Me.Label20.Text = "25%"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label21.Location = New System.Drawing.Point(465, 469)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(27, 13)
        Me.Label21.TabIndex = 38
        Me.Label21.Text = "75%"
        '
        'VersionCheck
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(779, 537)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.filesstatus)
        Me.Controls.Add(Me.filesok)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.datastatus)
        Me.Controls.Add(Me.Dataok)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.doneyet)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.docsstatus)
        Me.Controls.Add(Me.Docsok)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.imagestatus)
        Me.Controls.Add(Me.Imagesok)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Settingsok)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.romsok)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Repairsok)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Notesok)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Gamesok)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Datasheetok)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ExitButt)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "VersionCheck"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Update Console"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ExitButt As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Datasheetok As System.Windows.Forms.Label
    Friend WithEvents Gamesok As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Repairsok As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Notesok As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Settingsok As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents romsok As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Imagesok As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents imagestatus As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents docsstatus As System.Windows.Forms.Label
    Friend WithEvents Docsok As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents doneyet As System.Windows.Forms.ProgressBar
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents datastatus As System.Windows.Forms.Label
    Friend WithEvents Dataok As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents filesstatus As System.Windows.Forms.Label
    Friend WithEvents filesok As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
End Class
