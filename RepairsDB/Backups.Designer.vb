<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Backups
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Backups))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.selfolder = New System.Windows.Forms.Label()
        Me.Netuser = New System.Windows.Forms.Label()
        Me.filesok = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Dataok = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Docsok = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Imagesok = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Settingsok = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.romsok = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Repairsok = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Notesok = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Gamesok = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Datasheetok = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Logbox = New System.Windows.Forms.ListBox()
        Me.Lastbackuptext = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.doneyet = New System.Windows.Forms.ProgressBar()
        Me.Backupnow = New System.Windows.Forms.Button()
        Me.bepatient = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(12, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Selected Folder :- "
        '
        'selfolder
        '
        Me.selfolder.AutoSize = True
        Me.selfolder.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.selfolder.Location = New System.Drawing.Point(111, 18)
        Me.selfolder.Name = "selfolder"
        Me.selfolder.Size = New System.Drawing.Size(39, 13)
        Me.selfolder.TabIndex = 2
        Me.selfolder.Text = "Label2"
        '
        'Netuser
        '
        Me.Netuser.AutoSize = True
        Me.Netuser.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Netuser.Location = New System.Drawing.Point(12, 61)
        Me.Netuser.Name = "Netuser"
        Me.Netuser.Size = New System.Drawing.Size(39, 13)
        Me.Netuser.TabIndex = 3
        Me.Netuser.Text = "Label2"
        '
        'filesok
        '
        Me.filesok.AutoSize = True
        Me.filesok.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.filesok.Location = New System.Drawing.Point(538, 255)
        Me.filesok.Name = "filesok"
        Me.filesok.Size = New System.Drawing.Size(39, 13)
        Me.filesok.TabIndex = 57
        Me.filesok.Text = "Label9"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label16.Location = New System.Drawing.Point(448, 255)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(80, 13)
        Me.Label16.TabIndex = 56
        Me.Label16.Text = "System Files  = "
        '
        'Dataok
        '
        Me.Dataok.AutoSize = True
        Me.Dataok.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Dataok.Location = New System.Drawing.Point(536, 209)
        Me.Dataok.Name = "Dataok"
        Me.Dataok.Size = New System.Drawing.Size(39, 13)
        Me.Dataok.TabIndex = 53
        Me.Dataok.Text = "Label9"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label14.Location = New System.Drawing.Point(453, 209)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(77, 13)
        Me.Label14.TabIndex = 52
        Me.Label14.Text = "Data Folder  = "
        '
        'Docsok
        '
        Me.Docsok.AutoSize = True
        Me.Docsok.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Docsok.Location = New System.Drawing.Point(536, 187)
        Me.Docsok.Name = "Docsok"
        Me.Docsok.Size = New System.Drawing.Size(39, 13)
        Me.Docsok.TabIndex = 49
        Me.Docsok.Text = "Label9"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label11.Location = New System.Drawing.Point(422, 187)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(108, 13)
        Me.Label11.TabIndex = 48
        Me.Label11.Text = "Documents Folder  = "
        '
        'Imagesok
        '
        Me.Imagesok.AutoSize = True
        Me.Imagesok.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Imagesok.Location = New System.Drawing.Point(536, 165)
        Me.Imagesok.Name = "Imagesok"
        Me.Imagesok.Size = New System.Drawing.Size(39, 13)
        Me.Imagesok.TabIndex = 45
        Me.Imagesok.Text = "Label9"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(442, 165)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 13)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "Images Folder  = "
        '
        'Settingsok
        '
        Me.Settingsok.AutoSize = True
        Me.Settingsok.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Settingsok.Location = New System.Drawing.Point(117, 289)
        Me.Settingsok.Name = "Settingsok"
        Me.Settingsok.Size = New System.Drawing.Size(39, 13)
        Me.Settingsok.TabIndex = 43
        Me.Settingsok.Text = "Label9"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label10.Location = New System.Drawing.Point(24, 289)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(90, 13)
        Me.Label10.TabIndex = 42
        Me.Label10.Text = "Settings.accdb = "
        '
        'romsok
        '
        Me.romsok.AutoSize = True
        Me.romsok.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.romsok.Location = New System.Drawing.Point(117, 265)
        Me.romsok.Name = "romsok"
        Me.romsok.Size = New System.Drawing.Size(45, 13)
        Me.romsok.TabIndex = 41
        Me.romsok.Text = "Label11"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label12.Location = New System.Drawing.Point(35, 265)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(76, 13)
        Me.Label12.TabIndex = 40
        Me.Label12.Text = "Roms.accdb ="
        '
        'Repairsok
        '
        Me.Repairsok.AutoSize = True
        Me.Repairsok.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Repairsok.Location = New System.Drawing.Point(117, 239)
        Me.Repairsok.Name = "Repairsok"
        Me.Repairsok.Size = New System.Drawing.Size(39, 13)
        Me.Repairsok.TabIndex = 39
        Me.Repairsok.Text = "Label5"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label6.Location = New System.Drawing.Point(27, 239)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 13)
        Me.Label6.TabIndex = 38
        Me.Label6.Text = "Repairs.accdb ="
        '
        'Notesok
        '
        Me.Notesok.AutoSize = True
        Me.Notesok.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Notesok.Location = New System.Drawing.Point(117, 215)
        Me.Notesok.Name = "Notesok"
        Me.Notesok.Size = New System.Drawing.Size(39, 13)
        Me.Notesok.TabIndex = 37
        Me.Notesok.Text = "Label7"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label8.Location = New System.Drawing.Point(35, 215)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(77, 13)
        Me.Label8.TabIndex = 36
        Me.Label8.Text = "Notes.accdb ="
        '
        'Gamesok
        '
        Me.Gamesok.AutoSize = True
        Me.Gamesok.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Gamesok.Location = New System.Drawing.Point(117, 189)
        Me.Gamesok.Name = "Gamesok"
        Me.Gamesok.Size = New System.Drawing.Size(39, 13)
        Me.Gamesok.TabIndex = 35
        Me.Gamesok.Text = "Label3"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Location = New System.Drawing.Point(30, 189)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 13)
        Me.Label4.TabIndex = 34
        Me.Label4.Text = "Games.accdb ="
        '
        'Datasheetok
        '
        Me.Datasheetok.AutoSize = True
        Me.Datasheetok.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Datasheetok.Location = New System.Drawing.Point(117, 165)
        Me.Datasheetok.Name = "Datasheetok"
        Me.Datasheetok.Size = New System.Drawing.Size(39, 13)
        Me.Datasheetok.TabIndex = 33
        Me.Datasheetok.Text = "Label2"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label13.Location = New System.Drawing.Point(9, 165)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(103, 13)
        Me.Label13.TabIndex = 32
        Me.Label13.Text = "Datasheets.accdb ="
        '
        'Logbox
        '
        Me.Logbox.FormattingEnabled = True
        Me.Logbox.Location = New System.Drawing.Point(42, 427)
        Me.Logbox.Name = "Logbox"
        Me.Logbox.Size = New System.Drawing.Size(820, 277)
        Me.Logbox.TabIndex = 58
        '
        'Lastbackuptext
        '
        Me.Lastbackuptext.AutoSize = True
        Me.Lastbackuptext.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Lastbackuptext.Location = New System.Drawing.Point(12, 38)
        Me.Lastbackuptext.Name = "Lastbackuptext"
        Me.Lastbackuptext.Size = New System.Drawing.Size(39, 13)
        Me.Lastbackuptext.TabIndex = 59
        Me.Lastbackuptext.Text = "Label2"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label21.Location = New System.Drawing.Point(532, 408)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(27, 13)
        Me.Label21.TabIndex = 67
        Me.Label21.Text = "75%"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label20.Location = New System.Drawing.Point(352, 408)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(27, 13)
        Me.Label20.TabIndex = 66
        Me.Label20.Text = "25%"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label19.Location = New System.Drawing.Point(614, 408)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(33, 13)
        Me.Label19.TabIndex = 65
        Me.Label19.Text = "100%"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label18.Location = New System.Drawing.Point(443, 408)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(27, 13)
        Me.Label18.TabIndex = 64
        Me.Label18.Text = "50%"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label17.Location = New System.Drawing.Point(258, 408)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(21, 13)
        Me.Label17.TabIndex = 63
        Me.Label17.Text = "0%"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label15.Location = New System.Drawing.Point(413, 366)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(86, 13)
        Me.Label15.TabIndex = 62
        Me.Label15.Text = "Update Progress"
        '
        'doneyet
        '
        Me.doneyet.Location = New System.Drawing.Point(261, 382)
        Me.doneyet.Name = "doneyet"
        Me.doneyet.Size = New System.Drawing.Size(385, 23)
        Me.doneyet.TabIndex = 61
        '
        'Backupnow
        '
        Me.Backupnow.BackgroundImage = My.Resources.Resources.BackupNow
        Me.Backupnow.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Backupnow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Backupnow.Location = New System.Drawing.Point(402, 95)
        Me.Backupnow.Name = "Backupnow"
        Me.Backupnow.Size = New System.Drawing.Size(100, 50)
        Me.Backupnow.TabIndex = 0
        Me.Backupnow.UseVisualStyleBackColor = True
        '
        'bepatient
        '
        Me.bepatient.AutoSize = True
        Me.bepatient.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.bepatient.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bepatient.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.bepatient.Location = New System.Drawing.Point(351, 337)
        Me.bepatient.Name = "bepatient"
        Me.bepatient.Size = New System.Drawing.Size(195, 20)
        Me.bepatient.TabIndex = 68
        Me.bepatient.Text = "PLEASE BE PATIENT !"
        '
        'Timer1
        '
        Me.Timer1.Interval = 350
        '
        'Timer2
        '
        Me.Timer2.Interval = 350
        '
        'Backups
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(904, 721)
        Me.Controls.Add(Me.bepatient)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.doneyet)
        Me.Controls.Add(Me.Lastbackuptext)
        Me.Controls.Add(Me.Logbox)
        Me.Controls.Add(Me.filesok)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Dataok)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Docsok)
        Me.Controls.Add(Me.Label11)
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
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Netuser)
        Me.Controls.Add(Me.selfolder)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Backupnow)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Backups"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Backup Center"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Backupnow As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents selfolder As System.Windows.Forms.Label
    Friend WithEvents Netuser As System.Windows.Forms.Label
    Friend WithEvents filesok As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Dataok As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Docsok As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Imagesok As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Settingsok As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents romsok As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Repairsok As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Notesok As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Gamesok As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Datasheetok As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Logbox As System.Windows.Forms.ListBox
    Friend WithEvents Lastbackuptext As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents doneyet As System.Windows.Forms.ProgressBar
    Friend WithEvents bepatient As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
End Class
