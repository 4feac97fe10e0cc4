Partial Class Form1
    Inherits System.Windows.Forms.Form

    ' The repair boxes' panel and the Boards tab: its games and roms grids and the colour keys.

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.Spare2DataGridViewTextBoxColumn3.Name = "Spare2DataGridViewTextBoxColumn3"
        Me.Spare3DataGridViewTextBoxColumn3.DataPropertyName = "Spare3"
        Me.Spare3DataGridViewTextBoxColumn3.HeaderText = "Spare3"
        Me.Spare3DataGridViewTextBoxColumn3.Name = "Spare3DataGridViewTextBoxColumn3"
        Me.Spare4DataGridViewTextBoxColumn3.DataPropertyName = "Spare4"
        Me.Spare4DataGridViewTextBoxColumn3.HeaderText = "Spare4"
        Me.Spare4DataGridViewTextBoxColumn3.Name = "Spare4DataGridViewTextBoxColumn3"
        Me.Spare5DataGridViewTextBoxColumn3.DataPropertyName = "Spare5"
        Me.Spare5DataGridViewTextBoxColumn3.HeaderText = "Spare5"
        Me.Spare5DataGridViewTextBoxColumn3.Name = "Spare5DataGridViewTextBoxColumn3"
        '
        'EditRepair
        '
        Me.EditRepair.BackColor = System.Drawing.Color.Black
        Me.EditRepair.BackgroundImage = My.Resources.Resources.editrepair
        Me.EditRepair.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.EditRepair.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EditRepair.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.EditRepair.Location = New System.Drawing.Point(101, 179)
        Me.EditRepair.Name = "EditRepair"
        Me.EditRepair.Size = New System.Drawing.Size(96, 43)
        Me.EditRepair.TabIndex = 3
        Me.EditRepair.UseVisualStyleBackColor = False
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label54.Location = New System.Drawing.Point(3, 9)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(89, 13)
        Me.Label54.TabIndex = 0
        Me.Label54.Text = "Selected Game :-"
        '
        'addrepairpanel
        '
        Me.addrepairpanel.Controls.Add(Me.RR50)
        Me.addrepairpanel.Controls.Add(Me.Label135)
        Me.addrepairpanel.Controls.Add(Me.RR51)
        Me.addrepairpanel.Controls.Add(Me.Label134)
        Me.addrepairpanel.Controls.Add(Me.RR3Front)
        Me.addrepairpanel.Controls.Add(Me.RR6Front)
        Me.addrepairpanel.Controls.Add(Me.Label61)
        Me.addrepairpanel.Controls.Add(Me.RR6)
        Me.addrepairpanel.Controls.Add(Me.RR5)
        Me.addrepairpanel.Controls.Add(Me.Label58)
        Me.addrepairpanel.Controls.Add(Me.RR4)
        Me.addrepairpanel.Controls.Add(Me.Label65)
        Me.addrepairpanel.Controls.Add(Me.Label55)
        Me.addrepairpanel.Controls.Add(Me.RR3)
        Me.addrepairpanel.Controls.Add(Me.RR1)
        Me.addrepairpanel.Controls.Add(Me.Label56)
        Me.addrepairpanel.Controls.Add(Me.RR2)
        Me.addrepairpanel.Controls.Add(Me.Label57)
        Me.addrepairpanel.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.addrepairpanel.Location = New System.Drawing.Point(6, 25)
        Me.addrepairpanel.Name = "addrepairpanel"
        Me.addrepairpanel.Size = New System.Drawing.Size(619, 145)
        Me.addrepairpanel.TabIndex = 18
        Me.addrepairpanel.TabStop = False
        Me.addrepairpanel.Text = "Add Repair"
        '
        'RR50
        '
        Me.RR50.Location = New System.Drawing.Point(91, 92)
        Me.RR50.Name = "RR50"
        Me.RR50.Size = New System.Drawing.Size(250, 45)
        Me.RR50.TabIndex = 30
        Me.RR50.Text = ""
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(345, 108)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(76, 13)
        Me.Label135.TabIndex = 28
        Me.Label135.Text = "Repair Costs £"
        '
        'RR51
        '
        Me.RR51.Location = New System.Drawing.Point(427, 104)
        Me.RR51.Name = "RR51"
        Me.RR51.Size = New System.Drawing.Size(154, 20)
        Me.RR51.TabIndex = 27
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(25, 91)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(59, 13)
        Me.Label134.TabIndex = 25
        Me.Label134.Text = "Parts Used"
        '
        'RR3Front
        '
        Me.RR3Front.Location = New System.Drawing.Point(427, 39)
        Me.RR3Front.Name = "RR3Front"
        Me.RR3Front.Size = New System.Drawing.Size(154, 20)
        Me.RR3Front.TabIndex = 24
        '
        'RR6Front
        '
        Me.RR6Front.Location = New System.Drawing.Point(427, 12)
        Me.RR6Front.Name = "RR6Front"
        Me.RR6Front.Size = New System.Drawing.Size(154, 20)
        Me.RR6Front.TabIndex = 23
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(364, 12)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(57, 13)
        Me.Label61.TabIndex = 22
        Me.Label61.Text = "Base Fault"
        '
        'RR6
        '
        Me.RR6.FormattingEnabled = True
        Me.RR6.Items.AddRange(New Object() {"Wont Boot", "No Audio", "Bad Audio", "No Picture", "Bad Background", "Bad Foreground", "Controlls Issue", "Conversion", "Mixed Video", "Mixed Audio", "Resetting / Watchdog", "Service / Clean"})
        Me.RR6.Location = New System.Drawing.Point(427, 11)
        Me.RR6.Name = "RR6"
        Me.RR6.Size = New System.Drawing.Size(154, 21)
        Me.RR6.TabIndex = 21
        '
        'RR5
        '
        Me.RR5.Location = New System.Drawing.Point(427, 65)
        Me.RR5.Name = "RR5"
        Me.RR5.Size = New System.Drawing.Size(154, 20)
        Me.RR5.TabIndex = 20
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(344, 68)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(77, 13)
        Me.Label58.TabIndex = 19
        Me.Label58.Text = "Parts On Order"
        '
        'RR4
        '
        Me.RR4.Location = New System.Drawing.Point(90, 38)
        Me.RR4.Multiline = True
        Me.RR4.Name = "RR4"
        Me.RR4.Size = New System.Drawing.Size(251, 47)
        Me.RR4.TabIndex = 2
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(347, 42)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(74, 13)
        Me.Label65.TabIndex = 17
        Me.Label65.Text = "Current Status"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(9, 41)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(77, 13)
        Me.Label55.TabIndex = 3
        Me.Label55.Text = "Reported Fault"
        '
        'RR3
        '
        Me.RR3.FormattingEnabled = True
        Me.RR3.Items.AddRange(New Object() {"Awaiting Repair", "In Progress", "Complete"})
        Me.RR3.Location = New System.Drawing.Point(427, 38)
        Me.RR3.Name = "RR3"
        Me.RR3.Size = New System.Drawing.Size(154, 21)
        Me.RR3.TabIndex = 16
        '
        'RR1
        '
        Me.RR1.Location = New System.Drawing.Point(90, 12)
        Me.RR1.Name = "RR1"
        Me.RR1.Size = New System.Drawing.Size(98, 20)
        Me.RR1.TabIndex = 4
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(2, 15)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(86, 13)
        Me.Label56.TabIndex = 5
        Me.Label56.Text = "Last Edited Date"
        '
        'RR2
        '
        Me.RR2.Location = New System.Drawing.Point(238, 12)
        Me.RR2.Name = "RR2"
        Me.RR2.Size = New System.Drawing.Size(103, 20)
        Me.RR2.TabIndex = 6
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(202, 15)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(30, 13)
        Me.Label57.TabIndex = 7
        Me.Label57.Text = "Time"
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Black
        Me.TabPage1.Controls.Add(Me.Refreshbutt)
        Me.TabPage1.Controls.Add(Me.calcbutton)
        Me.TabPage1.Controls.Add(Me.showrombutt)
        Me.TabPage1.Controls.Add(Me.refcolourpanel)
        Me.TabPage1.Controls.Add(Me.Settingsbutt)
        Me.TabPage1.Controls.Add(Me.romsbox)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.Gamebox)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1318, 720)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Boards"
        '
        'Refreshbutt
        '
        Me.Refreshbutt.BackgroundImage = My.Resources.Resources.refresh_square
        Me.Refreshbutt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Refreshbutt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Refreshbutt.Location = New System.Drawing.Point(675, 671)
        Me.Refreshbutt.Name = "Refreshbutt"
        Me.Refreshbutt.Size = New System.Drawing.Size(45, 45)
        Me.Refreshbutt.TabIndex = 82
        Me.Refreshbutt.UseVisualStyleBackColor = True
        '
        'calcbutton
        '
        Me.calcbutton.BackgroundImage = My.Resources.Resources.pricesbutt
        Me.calcbutton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.calcbutton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.calcbutton.Location = New System.Drawing.Point(394, 673)
        Me.calcbutton.Name = "calcbutton"
        Me.calcbutton.Size = New System.Drawing.Size(96, 43)
        Me.calcbutton.TabIndex = 81
        Me.calcbutton.UseVisualStyleBackColor = True
        '
        'showrombutt
        '
        Me.showrombutt.BackgroundImage = My.Resources.Resources.showhidebutton
        Me.showrombutt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.showrombutt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.showrombutt.Location = New System.Drawing.Point(1210, 673)
        Me.showrombutt.Name = "showrombutt"
        Me.showrombutt.Size = New System.Drawing.Size(96, 43)
        Me.showrombutt.TabIndex = 80
        Me.showrombutt.UseVisualStyleBackColor = True
        '
        'refcolourpanel
        '
        Me.refcolourpanel.Controls.Add(Me.refuntested)
        Me.refcolourpanel.Controls.Add(Me.Label125)
        Me.refcolourpanel.Controls.Add(Me.Reffullwork)
        Me.refcolourpanel.Controls.Add(Me.Label122)
        Me.refcolourpanel.Controls.Add(Me.label255)
        Me.refcolourpanel.Controls.Add(Me.refnotworking)
        Me.refcolourpanel.Controls.Add(Me.refscrapped)
        Me.refcolourpanel.Controls.Add(Me.Label123)
        Me.refcolourpanel.Controls.Add(Me.Label124)
        Me.refcolourpanel.Controls.Add(Me.refpartworking)
        Me.refcolourpanel.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.refcolourpanel.Location = New System.Drawing.Point(6, 678)
        Me.refcolourpanel.Name = "refcolourpanel"
        Me.refcolourpanel.Size = New System.Drawing.Size(376, 40)
        Me.refcolourpanel.TabIndex = 13
        '
        'refuntested
        '
        Me.refuntested.Location = New System.Drawing.Point(302, 2)
        Me.refuntested.Name = "refuntested"
        Me.refuntested.Size = New System.Drawing.Size(69, 20)
        Me.refuntested.TabIndex = 11
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(312, 25)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(50, 13)
        Me.Label125.TabIndex = 12
        Me.Label125.Text = "Untested"
        '
        'Reffullwork
        '
        Me.Reffullwork.Location = New System.Drawing.Point(3, 2)
        Me.Reffullwork.Name = "Reffullwork"
        Me.Reffullwork.Size = New System.Drawing.Size(69, 20)
        Me.Reffullwork.TabIndex = 3
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(1, 25)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(71, 13)
        Me.Label122.TabIndex = 4
        Me.Label122.Text = "Fully Working"
        '
        'label255
        '
        Me.label255.AutoSize = True
        Me.label255.Location = New System.Drawing.Point(223, 25)
        Me.label255.Name = "label255"
        Me.label255.Size = New System.Drawing.Size(79, 13)
        Me.label255.TabIndex = 10
        Me.label255.Text = "Scrapped/Sold"
        '
        'refnotworking
        '
        Me.refnotworking.Location = New System.Drawing.Point(152, 2)
        Me.refnotworking.Name = "refnotworking"
        Me.refnotworking.Size = New System.Drawing.Size(69, 20)
        Me.refnotworking.TabIndex = 5
        '
        'refscrapped
        '
        Me.refscrapped.Location = New System.Drawing.Point(227, 2)
        Me.refscrapped.Name = "refscrapped"
        Me.refscrapped.Size = New System.Drawing.Size(69, 20)
        Me.refscrapped.TabIndex = 9
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(153, 25)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(67, 13)
        Me.Label123.TabIndex = 6
        Me.Label123.Text = "Not Working"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(76, 25)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(69, 13)
        Me.Label124.TabIndex = 8
        Me.Label124.Text = "Part Working"
        '
        'refpartworking
        '
        Me.refpartworking.Location = New System.Drawing.Point(78, 2)
        Me.refpartworking.Name = "refpartworking"
        Me.refpartworking.Size = New System.Drawing.Size(69, 20)
        Me.refpartworking.TabIndex = 7
        '
        'Settingsbutt
        '
        Me.Settingsbutt.BackgroundImage = My.Resources.Resources.setingsbutton
        Me.Settingsbutt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Settingsbutt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Settingsbutt.Location = New System.Drawing.Point(731, 673)
        Me.Settingsbutt.Name = "Settingsbutt"
        Me.Settingsbutt.Size = New System.Drawing.Size(96, 43)
        Me.Settingsbutt.TabIndex = 27
        Me.Settingsbutt.UseVisualStyleBackColor = True
        '
        'romsbox
        '
        Me.romsbox.BackColor = System.Drawing.Color.Black
        Me.romsbox.Controls.Add(Me.dclickmsg)
        Me.romsbox.Controls.Add(Me.PicRomBox)
        Me.romsbox.Controls.Add(Me.Label59)
        Me.romsbox.Controls.Add(Me.Label42)
        Me.romsbox.Controls.Add(Me.R11)
        Me.romsbox.Controls.Add(Me.Label41)
        Me.romsbox.Controls.Add(Me.R4)
        Me.romsbox.Controls.Add(Me.Label40)
        Me.romsbox.Controls.Add(Me.Addrom)
        Me.romsbox.Controls.Add(Me.R10)
        Me.romsbox.Controls.Add(Me.Label39)
        Me.romsbox.Controls.Add(Me.R9)
        Me.romsbox.Controls.Add(Me.Label38)
        Me.romsbox.Controls.Add(Me.R8)
        Me.romsbox.Controls.Add(Me.Label37)
        Me.romsbox.Controls.Add(Me.R7)
        Me.romsbox.Controls.Add(Me.Label36)
        Me.romsbox.Controls.Add(Me.R6)
        Me.romsbox.Controls.Add(Me.Label35)
        Me.romsbox.Controls.Add(Me.R5)
        Me.romsbox.Controls.Add(Me.Label34)
        Me.romsbox.Controls.Add(Me.R3)
        Me.romsbox.Controls.Add(Me.Label33)
        Me.romsbox.Controls.Add(Me.R2)
        Me.romsbox.Controls.Add(Me.Label32)
        Me.romsbox.Controls.Add(Me.R1)
        Me.romsbox.Controls.Add(Me.Deleterom)
        Me.romsbox.Controls.Add(Me.Saverom)
        Me.romsbox.Controls.Add(Me.Editrom)
        Me.romsbox.Controls.Add(Me.DataGridView2)
        Me.romsbox.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.romsbox.Location = New System.Drawing.Point(731, -1)
        Me.romsbox.Name = "romsbox"
        Me.romsbox.Size = New System.Drawing.Size(581, 671)
        Me.romsbox.TabIndex = 79
        Me.romsbox.TabStop = False
        Me.romsbox.Text = "Game Roms"
        '
        'dclickmsg
        '
        Me.dclickmsg.AutoSize = True
        Me.dclickmsg.Location = New System.Drawing.Point(214, 636)
        Me.dclickmsg.Name = "dclickmsg"
        Me.dclickmsg.Size = New System.Drawing.Size(157, 13)
        Me.dclickmsg.TabIndex = 81
        Me.dclickmsg.Text = "Double Click Image To Enlarge."
        '
        'PicRomBox
        '
        Me.PicRomBox.Location = New System.Drawing.Point(6, 24)
        Me.PicRomBox.Name = "PicRomBox"
        Me.PicRomBox.Size = New System.Drawing.Size(569, 641)
        Me.PicRomBox.TabIndex = 27
        Me.PicRomBox.TabStop = False
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Black
        Me.Label59.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label59.Location = New System.Drawing.Point(215, 644)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(169, 13)
        Me.Label59.TabIndex = 80
        Me.Label59.Text = "http://romident.coinopflorida.com/"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label42.Location = New System.Drawing.Point(5, 535)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(50, 13)
        Me.Label42.TabIndex = 26
        Me.Label42.Text = "Add. Info"
        '
        'R11
        '
        Me.R11.Location = New System.Drawing.Point(79, 532)
        Me.R11.Multiline = True
        Me.R11.Name = "R11"
        Me.R11.Size = New System.Drawing.Size(496, 52)
        Me.R11.TabIndex = 25
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label41.Location = New System.Drawing.Point(363, 405)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(48, 13)
        Me.Label41.TabIndex = 24
        Me.Label41.Text = "Location"
        '
        'R4
        '
        Me.R4.Location = New System.Drawing.Point(417, 402)
        Me.R4.Name = "R4"
        Me.R4.Size = New System.Drawing.Size(157, 20)
        Me.R4.TabIndex = 23
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label40.Location = New System.Drawing.Point(293, 509)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(67, 13)
        Me.Label40.TabIndex = 22
        Me.Label40.Text = "CHECKSUM"
        '
        'Addrom
        '
        Me.Addrom.BackgroundImage = My.Resources.Resources.newrom
        Me.Addrom.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Addrom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Addrom.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Addrom.Location = New System.Drawing.Point(6, 591)
        Me.Addrom.Name = "Addrom"
        Me.Addrom.Size = New System.Drawing.Size(100, 45)
        Me.Addrom.TabIndex = 1
        Me.Addrom.UseVisualStyleBackColor = True
        '
        'R10
        '
        Me.R10.Location = New System.Drawing.Point(367, 506)
        Me.R10.Name = "R10"
        Me.R10.Size = New System.Drawing.Size(208, 20)
        Me.R10.TabIndex = 21
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label39.Location = New System.Drawing.Point(5, 509)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(62, 13)
        Me.Label39.TabIndex = 20
        Me.Label39.Text = "FLUKE SIG"
        '
        'R9
        '
        Me.R9.Location = New System.Drawing.Point(79, 506)
        Me.R9.Name = "R9"
        Me.R9.Size = New System.Drawing.Size(208, 20)
        Me.R9.TabIndex = 19
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label38.Location = New System.Drawing.Point(5, 483)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(35, 13)
        Me.Label38.TabIndex = 18
        Me.Label38.Text = "SHA1"
        '
        'R8
        '
        Me.R8.Location = New System.Drawing.Point(79, 480)
        Me.R8.Name = "R8"
        Me.R8.Size = New System.Drawing.Size(495, 20)
        Me.R8.TabIndex = 17
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label37.Location = New System.Drawing.Point(294, 457)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(48, 13)
        Me.Label37.TabIndex = 16
        Me.Label37.Text = "CRC32B"
        '
        'R7
        '
        Me.R7.Location = New System.Drawing.Point(368, 454)
        Me.R7.Name = "R7"
        Me.R7.Size = New System.Drawing.Size(206, 20)
        Me.R7.TabIndex = 15
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label36.Location = New System.Drawing.Point(7, 457)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(41, 13)
        Me.Label36.TabIndex = 14
        Me.Label36.Text = "CRC32"
        '
        'R6
        '
        Me.R6.Location = New System.Drawing.Point(81, 454)
        Me.R6.Name = "R6"
        Me.R6.Size = New System.Drawing.Size(206, 20)
        Me.R6.TabIndex = 13
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label35.Location = New System.Drawing.Point(5, 431)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(35, 13)
        Me.Label35.TabIndex = 12
        Me.Label35.Text = "Offset"
        '
        'R5
        '
        Me.R5.Location = New System.Drawing.Point(79, 428)
        Me.R5.Name = "R5"
        Me.R5.Size = New System.Drawing.Size(495, 20)
        Me.R5.TabIndex = 11
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label34.Location = New System.Drawing.Point(199, 405)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(41, 13)
        Me.Label34.TabIndex = 10
        Me.Label34.Text = "Region"
        '
        'R3
        '
        Me.R3.Location = New System.Drawing.Point(243, 402)
        Me.R3.Name = "R3"
        Me.R3.Size = New System.Drawing.Size(114, 20)
        Me.R3.TabIndex = 9
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label33.Location = New System.Drawing.Point(5, 405)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(60, 13)
        Me.Label33.TabIndex = 8
        Me.Label33.Text = "Rom Name"
        '
        'R2
        '
        Me.R2.Location = New System.Drawing.Point(79, 402)
        Me.R2.Name = "R2"
        Me.R2.Size = New System.Drawing.Size(114, 20)
        Me.R2.TabIndex = 7
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label32.Location = New System.Drawing.Point(5, 379)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(60, 13)
        Me.Label32.TabIndex = 6
        Me.Label32.Text = "Description"
        '
        'R1
        '
        Me.R1.Location = New System.Drawing.Point(79, 376)
        Me.R1.Name = "R1"
        Me.R1.Size = New System.Drawing.Size(495, 20)
        Me.R1.TabIndex = 5
        '
        'Deleterom
        '
        Me.Deleterom.BackgroundImage = My.Resources.Resources.deleterom
        Me.Deleterom.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Deleterom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Deleterom.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Deleterom.Location = New System.Drawing.Point(474, 591)
        Me.Deleterom.Name = "Deleterom"
        Me.Deleterom.Size = New System.Drawing.Size(100, 45)
        Me.Deleterom.TabIndex = 4
        Me.Deleterom.UseVisualStyleBackColor = True
        '
        'Saverom
        '
        Me.Saverom.BackgroundImage = My.Resources.Resources.saverom
        Me.Saverom.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Saverom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Saverom.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Saverom.Location = New System.Drawing.Point(284, 591)
        Me.Saverom.Name = "Saverom"
        Me.Saverom.Size = New System.Drawing.Size(100, 45)
        Me.Saverom.TabIndex = 3
        Me.Saverom.UseVisualStyleBackColor = True
        '
        'Editrom
        '
        Me.Editrom.BackgroundImage = My.Resources.Resources.editrom
        Me.Editrom.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Editrom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Editrom.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Editrom.Location = New System.Drawing.Point(112, 591)
        Me.Editrom.Name = "Editrom"
        Me.Editrom.Size = New System.Drawing.Size(100, 45)
        Me.Editrom.TabIndex = 2
        Me.Editrom.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn1, Me.GameIDDataGridViewTextBoxColumn, Me.DescriptionDataGridViewTextBoxColumn, Me.RomnameDataGridViewTextBoxColumn1, Me.RegionDataGridViewTextBoxColumn, Me.LocationDataGridViewTextBoxColumn, Me.OffsetDataGridViewTextBoxColumn, Me.CRC32DataGridViewTextBoxColumn, Me.CRC32BDataGridViewTextBoxColumn, Me.SHA1DataGridViewTextBoxColumn, Me.FlukeSigDataGridViewTextBoxColumn, Me.ChecksumDataGridViewTextBoxColumn, Me.AddInfoDataGridViewTextBoxColumn, Me.IdentIMGDataGridViewTextBoxColumn, Me.Spare1DataGridViewTextBoxColumn1, Me.Spare2DataGridViewTextBoxColumn1, Me.Spare3DataGridViewTextBoxColumn1, Me.Spare4DataGridViewTextBoxColumn1, Me.Spare5DataGridViewTextBoxColumn1, Me.SPare6DataGridViewTextBoxColumn1})
        Me.DataGridView2.DataSource = Me.RomsBindingSource
        Me.DataGridView2.Location = New System.Drawing.Point(6, 25)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(569, 338)
        Me.DataGridView2.TabIndex = 0
        '
        'IDDataGridViewTextBoxColumn1
        '
        Me.IDDataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn1.Name = "IDDataGridViewTextBoxColumn1"
        '
        'GameIDDataGridViewTextBoxColumn
        '
        Me.GameIDDataGridViewTextBoxColumn.DataPropertyName = "Game_ID"
        Me.GameIDDataGridViewTextBoxColumn.HeaderText = "Game_ID"
        Me.GameIDDataGridViewTextBoxColumn.Name = "GameIDDataGridViewTextBoxColumn"
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        '
        'RomnameDataGridViewTextBoxColumn1
        '
        Me.RomnameDataGridViewTextBoxColumn1.DataPropertyName = "Romname"
        Me.RomnameDataGridViewTextBoxColumn1.HeaderText = "Romname"
        Me.RomnameDataGridViewTextBoxColumn1.Name = "RomnameDataGridViewTextBoxColumn1"
        '
        'RegionDataGridViewTextBoxColumn
        '
        Me.RegionDataGridViewTextBoxColumn.DataPropertyName = "Region"
        Me.RegionDataGridViewTextBoxColumn.HeaderText = "Region"
        Me.RegionDataGridViewTextBoxColumn.Name = "RegionDataGridViewTextBoxColumn"
        '
        'LocationDataGridViewTextBoxColumn
        '
        Me.LocationDataGridViewTextBoxColumn.DataPropertyName = "Location"
        Me.LocationDataGridViewTextBoxColumn.HeaderText = "Location"
        Me.LocationDataGridViewTextBoxColumn.Name = "LocationDataGridViewTextBoxColumn"
        '
        'OffsetDataGridViewTextBoxColumn
        '
        Me.OffsetDataGridViewTextBoxColumn.DataPropertyName = "Offset"
        Me.OffsetDataGridViewTextBoxColumn.HeaderText = "Offset"
        Me.OffsetDataGridViewTextBoxColumn.Name = "OffsetDataGridViewTextBoxColumn"
        '
        'CRC32DataGridViewTextBoxColumn
        '
        Me.CRC32DataGridViewTextBoxColumn.DataPropertyName = "CRC32"
        Me.CRC32DataGridViewTextBoxColumn.HeaderText = "CRC32"
        Me.CRC32DataGridViewTextBoxColumn.Name = "CRC32DataGridViewTextBoxColumn"
        '
        'CRC32BDataGridViewTextBoxColumn
        '
        Me.CRC32BDataGridViewTextBoxColumn.DataPropertyName = "CRC32B"
        Me.CRC32BDataGridViewTextBoxColumn.HeaderText = "CRC32B"
        Me.CRC32BDataGridViewTextBoxColumn.Name = "CRC32BDataGridViewTextBoxColumn"
        '
        'SHA1DataGridViewTextBoxColumn
        '
        Me.SHA1DataGridViewTextBoxColumn.DataPropertyName = "SHA1"
        Me.SHA1DataGridViewTextBoxColumn.HeaderText = "SHA1"
        Me.SHA1DataGridViewTextBoxColumn.Name = "SHA1DataGridViewTextBoxColumn"
        '
        'FlukeSigDataGridViewTextBoxColumn
        '
        Me.FlukeSigDataGridViewTextBoxColumn.DataPropertyName = "Fluke_Sig"
        Me.FlukeSigDataGridViewTextBoxColumn.HeaderText = "Fluke_Sig"
        Me.FlukeSigDataGridViewTextBoxColumn.Name = "FlukeSigDataGridViewTextBoxColumn"
        '
        'ChecksumDataGridViewTextBoxColumn
        '
        Me.ChecksumDataGridViewTextBoxColumn.DataPropertyName = "Checksum"
        Me.ChecksumDataGridViewTextBoxColumn.HeaderText = "Checksum"
        Me.ChecksumDataGridViewTextBoxColumn.Name = "ChecksumDataGridViewTextBoxColumn"
        '
        'AddInfoDataGridViewTextBoxColumn
        '
        Me.AddInfoDataGridViewTextBoxColumn.DataPropertyName = "Add_Info"
        Me.AddInfoDataGridViewTextBoxColumn.HeaderText = "Add_Info"
        Me.AddInfoDataGridViewTextBoxColumn.Name = "AddInfoDataGridViewTextBoxColumn"
        '
        'IdentIMGDataGridViewTextBoxColumn
        '
        Me.IdentIMGDataGridViewTextBoxColumn.DataPropertyName = "IdentIMG"
        Me.IdentIMGDataGridViewTextBoxColumn.HeaderText = "IdentIMG"
        Me.IdentIMGDataGridViewTextBoxColumn.Name = "IdentIMGDataGridViewTextBoxColumn"
        '
        'Spare1DataGridViewTextBoxColumn1
        '
        Me.Spare1DataGridViewTextBoxColumn1.DataPropertyName = "Spare1"
        Me.Spare1DataGridViewTextBoxColumn1.HeaderText = "Spare1"
        Me.Spare1DataGridViewTextBoxColumn1.Name = "Spare1DataGridViewTextBoxColumn1"
        '
        'Spare2DataGridViewTextBoxColumn1
        '
        Me.Spare2DataGridViewTextBoxColumn1.DataPropertyName = "Spare2"
        Me.Spare2DataGridViewTextBoxColumn1.HeaderText = "Spare2"
        Me.Spare2DataGridViewTextBoxColumn1.Name = "Spare2DataGridViewTextBoxColumn1"
        '
        'Spare3DataGridViewTextBoxColumn1
        '
        Me.Spare3DataGridViewTextBoxColumn1.DataPropertyName = "Spare3"
        Me.Spare3DataGridViewTextBoxColumn1.HeaderText = "Spare3"
        Me.Spare3DataGridViewTextBoxColumn1.Name = "Spare3DataGridViewTextBoxColumn1"
        '
        'Spare4DataGridViewTextBoxColumn1
        '
        Me.Spare4DataGridViewTextBoxColumn1.DataPropertyName = "Spare4"
        Me.Spare4DataGridViewTextBoxColumn1.HeaderText = "Spare4"
        Me.Spare4DataGridViewTextBoxColumn1.Name = "Spare4DataGridViewTextBoxColumn1"
        '
        'Spare5DataGridViewTextBoxColumn1
        '
        Me.Spare5DataGridViewTextBoxColumn1.DataPropertyName = "Spare5"
        Me.Spare5DataGridViewTextBoxColumn1.HeaderText = "Spare5"
        Me.Spare5DataGridViewTextBoxColumn1.Name = "Spare5DataGridViewTextBoxColumn1"
        '
        'SPare6DataGridViewTextBoxColumn1
        '
        Me.SPare6DataGridViewTextBoxColumn1.DataPropertyName = "SPare6"
        Me.SPare6DataGridViewTextBoxColumn1.HeaderText = "SPare6"
        Me.SPare6DataGridViewTextBoxColumn1.Name = "SPare6DataGridViewTextBoxColumn1"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Black
        Me.GroupBox2.Controls.Add(Me.CountText)
        Me.GroupBox2.Controls.Add(Me.SearchNone)
        Me.GroupBox2.Controls.Add(Me.SearchScrapped)
        Me.GroupBox2.Controls.Add(Me.SearchUntested)
        Me.GroupBox2.Controls.Add(Me.SearchNotWorking)
        Me.GroupBox2.Controls.Add(Me.SearchPartWorking)
        Me.GroupBox2.Controls.Add(Me.SearchFullyWorking)
        Me.GroupBox2.Controls.Add(Me.Save_Game)
        Me.GroupBox2.Controls.Add(Me.Delete_Game)
        Me.GroupBox2.Controls.Add(Me.Edit_Game)
        Me.GroupBox2.Controls.Add(Me.New_Game)
        Me.GroupBox2.Controls.Add(Me.DataGridView1)
        Me.GroupBox2.Controls.Add(Me.Searchgames)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.GroupBox2.Location = New System.Drawing.Point(6, 228)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(719, 442)
        Me.GroupBox2.TabIndex = 78
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Game List"
        '
        'CountText
        '
        Me.CountText.AutoSize = True
        Me.CountText.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.CountText.Location = New System.Drawing.Point(228, 66)
        Me.CountText.Name = "CountText"
        Me.CountText.Size = New System.Drawing.Size(262, 13)
        Me.CountText.TabIndex = 81
        Me.CountText.Text = "There is currently 100 games according to your criteria"
        '
        'SearchNone
        '
        Me.SearchNone.AutoSize = True
        Me.SearchNone.Location = New System.Drawing.Point(113, 49)
        Me.SearchNone.Name = "SearchNone"
        Me.SearchNone.Size = New System.Drawing.Size(44, 17)
        Me.SearchNone.TabIndex = 87
        Me.SearchNone.TabStop = True
        Me.SearchNone.Text = "ALL"
        Me.SearchNone.UseVisualStyleBackColor = True
        '
        'SearchScrapped
        '
        Me.SearchScrapped.AutoSize = True
        Me.SearchScrapped.Location = New System.Drawing.Point(435, 49)
        Me.SearchScrapped.Name = "SearchScrapped"
        Me.SearchScrapped.Size = New System.Drawing.Size(97, 17)
        Me.SearchScrapped.TabIndex = 86
        Me.SearchScrapped.TabStop = True
        Me.SearchScrapped.Text = "Scrapped/Sold"
        Me.SearchScrapped.UseVisualStyleBackColor = True
        '
        'SearchUntested
        '
        Me.SearchUntested.AutoSize = True
        Me.SearchUntested.Location = New System.Drawing.Point(538, 49)
        Me.SearchUntested.Name = "SearchUntested"
        Me.SearchUntested.Size = New System.Drawing.Size(68, 17)
        Me.SearchUntested.TabIndex = 85
        Me.SearchUntested.TabStop = True
        Me.SearchUntested.Text = "Untested"
        Me.SearchUntested.UseVisualStyleBackColor = True
        '
        'SearchNotWorking
        '
        Me.SearchNotWorking.AutoSize = True
        Me.SearchNotWorking.Location = New System.Drawing.Point(344, 49)
        Me.SearchNotWorking.Name = "SearchNotWorking"
        Me.SearchNotWorking.Size = New System.Drawing.Size(85, 17)
        Me.SearchNotWorking.TabIndex = 84
        Me.SearchNotWorking.TabStop = True
        Me.SearchNotWorking.Text = "Not Working"
        Me.SearchNotWorking.UseVisualStyleBackColor = True
        '
        'SearchPartWorking
        '
        Me.SearchPartWorking.AutoSize = True
        Me.SearchPartWorking.Location = New System.Drawing.Point(251, 49)
        Me.SearchPartWorking.Name = "SearchPartWorking"
        Me.SearchPartWorking.Size = New System.Drawing.Size(87, 17)
        Me.SearchPartWorking.TabIndex = 83
        Me.SearchPartWorking.TabStop = True
        Me.SearchPartWorking.Text = "Part Working"
        Me.SearchPartWorking.UseVisualStyleBackColor = True
        '
        'SearchFullyWorking
        '
        Me.SearchFullyWorking.AutoSize = True
        Me.SearchFullyWorking.Location = New System.Drawing.Point(163, 49)
        Me.SearchFullyWorking.Name = "SearchFullyWorking"
        Me.SearchFullyWorking.Size = New System.Drawing.Size(89, 17)
        Me.SearchFullyWorking.TabIndex = 82
        Me.SearchFullyWorking.TabStop = True
        Me.SearchFullyWorking.Text = "Fully Working"
        Me.SearchFullyWorking.UseVisualStyleBackColor = True
        '
        'Save_Game
        '
        Me.Save_Game.BackgroundImage = My.Resources.Resources.savebutton
        Me.Save_Game.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Save_Game.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Save_Game.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Save_Game.Location = New System.Drawing.Point(616, 8)
        Me.Save_Game.Name = "Save_Game"
        Me.Save_Game.Size = New System.Drawing.Size(96, 43)
        Me.Save_Game.TabIndex = 80
        Me.Save_Game.UseVisualStyleBackColor = True
        '
        'Delete_Game
        '
        Me.Delete_Game.BackgroundImage = My.Resources.Resources.deletebutton
        Me.Delete_Game.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Delete_Game.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Delete_Game.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Delete_Game.Location = New System.Drawing.Point(514, 8)
        Me.Delete_Game.Name = "Delete_Game"
        Me.Delete_Game.Size = New System.Drawing.Size(96, 43)
        Me.Delete_Game.TabIndex = 79
        Me.Delete_Game.UseVisualStyleBackColor = True
        '
        'Edit_Game
        '
        Me.Edit_Game.BackgroundImage = My.Resources.Resources.editbutton
        Me.Edit_Game.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Edit_Game.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Edit_Game.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Edit_Game.Location = New System.Drawing.Point(412, 8)
        Me.Edit_Game.Name = "Edit_Game"
        Me.Edit_Game.Size = New System.Drawing.Size(96, 43)
        Me.Edit_Game.TabIndex = 78
        Me.Edit_Game.UseVisualStyleBackColor = True
        '
        'New_Game
        '
        Me.New_Game.BackColor = System.Drawing.Color.Transparent
        Me.New_Game.BackgroundImage = My.Resources.Resources.newgame
        Me.New_Game.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.New_Game.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.New_Game.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.New_Game.Location = New System.Drawing.Point(308, 8)
        Me.New_Game.Name = "New_Game"
        Me.New_Game.Size = New System.Drawing.Size(96, 43)
        Me.New_Game.TabIndex = 77
        Me.New_Game.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.ItemNumberDataGridViewTextBoxColumn, Me.ProductCodeDataGridViewTextBoxColumn, Me.SerialNumberDataGridViewTextBoxColumn, Me.GameNameDataGridViewTextBoxColumn, Me.OriginalDataGridViewTextBoxColumn, Me.ManufacturerDataGridViewTextBoxColumn, Me.BoardRevisionDataGridViewTextBoxColumn, Me.BoardYearDataGridViewTextBoxColumn, Me.BoardValueDataGridViewTextBoxColumn, Me.InfoDataGridViewTextBoxColumn, Me.ConnectorTypeDataGridViewTextBoxColumn, Me.Clock1DataGridViewTextBoxColumn, Me.Clock2DataGridViewTextBoxColumn, Me.Clock3DataGridViewTextBoxColumn, Me.Clock4DataGridViewTextBoxColumn, Me.Clock5DataGridViewTextBoxColumn, Me.CPU1DataGridViewTextBoxColumn, Me.CPU2DataGridViewTextBoxColumn, Me.CPU3DataGridViewTextBoxColumn, Me.Loc1DataGridViewTextBoxColumn, Me.Loc2DataGridViewTextBoxColumn, Me.Loc3DataGridViewTextBoxColumn, Me.Loc4DataGridViewTextBoxColumn, Me.Loc5DataGridViewTextBoxColumn, Me.Loc6DataGridViewTextBoxColumn, Me.Loc7DataGridViewTextBoxColumn, Me.Loc8DataGridViewTextBoxColumn, Me.NumberBoardsDataGridViewTextBoxColumn, Me.BoardStatusDataGridViewTextBoxColumn, Me.DateAddedDataGridViewTextBoxColumn, Me.AudioAmpDataGridViewTextBoxColumn, Me.RomNameDataGridViewTextBoxColumn, Me.InMameDataGridViewTextBoxColumn, Me.GbDataGridViewTextBoxColumn, Me.GbDataGridViewTextBoxColumn1, Me.GbDataGridViewTextBoxColumn2, Me.GbDataGridViewTextBoxColumn3, Me.GbDataGridViewTextBoxColumn4, Me.GbDataGridViewTextBoxColumn5, Me.GbDataGridViewTextBoxColumn6, Me.RepairStatusDataGridViewTextBoxColumn, Me.DateLastEditedDataGridViewTextBoxColumn, Me.Spare1DataGridViewTextBoxColumn, Me.Spare2DataGridViewTextBoxColumn, Me.Spare3DataGridViewTextBoxColumn, Me.Spare4DataGridViewTextBoxColumn, Me.Spare5DataGridViewTextBoxColumn, Me.Spare6DataGridViewTextBoxColumn, Me.Spare8DataGridViewTextBoxColumn, Me.Spare9DataGridViewTextBoxColumn, Me.Spare10DataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.GamesBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(5, 81)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(707, 353)
        Me.DataGridView1.TabIndex = 76
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        '
        'ItemNumberDataGridViewTextBoxColumn
        '
        Me.ItemNumberDataGridViewTextBoxColumn.DataPropertyName = "Item_Number"
        Me.ItemNumberDataGridViewTextBoxColumn.HeaderText = "Item_Number"
        Me.ItemNumberDataGridViewTextBoxColumn.Name = "ItemNumberDataGridViewTextBoxColumn"
        '
        'ProductCodeDataGridViewTextBoxColumn
        '
        Me.ProductCodeDataGridViewTextBoxColumn.DataPropertyName = "Product_Code"
        Me.ProductCodeDataGridViewTextBoxColumn.HeaderText = "Product_Code"
        Me.ProductCodeDataGridViewTextBoxColumn.Name = "ProductCodeDataGridViewTextBoxColumn"
        '
        'SerialNumberDataGridViewTextBoxColumn
        '
        Me.SerialNumberDataGridViewTextBoxColumn.DataPropertyName = "Serial_Number"
        Me.SerialNumberDataGridViewTextBoxColumn.HeaderText = "Serial_Number"
        Me.SerialNumberDataGridViewTextBoxColumn.Name = "SerialNumberDataGridViewTextBoxColumn"
        '
        'GameNameDataGridViewTextBoxColumn
        '
        Me.GameNameDataGridViewTextBoxColumn.DataPropertyName = "Game_Name"
        Me.GameNameDataGridViewTextBoxColumn.HeaderText = "Game_Name"
        Me.GameNameDataGridViewTextBoxColumn.Name = "GameNameDataGridViewTextBoxColumn"
        '
        'OriginalDataGridViewTextBoxColumn
        '
        Me.OriginalDataGridViewTextBoxColumn.DataPropertyName = "Original"
        Me.OriginalDataGridViewTextBoxColumn.HeaderText = "Original"
        Me.OriginalDataGridViewTextBoxColumn.Name = "OriginalDataGridViewTextBoxColumn"
        '
        'ManufacturerDataGridViewTextBoxColumn
        '
        Me.ManufacturerDataGridViewTextBoxColumn.DataPropertyName = "Manufacturer"
        Me.ManufacturerDataGridViewTextBoxColumn.HeaderText = "Manufacturer"
        Me.ManufacturerDataGridViewTextBoxColumn.Name = "ManufacturerDataGridViewTextBoxColumn"
        '
        'BoardRevisionDataGridViewTextBoxColumn
        '
        Me.BoardRevisionDataGridViewTextBoxColumn.DataPropertyName = "Board_Revision"
        Me.BoardRevisionDataGridViewTextBoxColumn.HeaderText = "Board_Revision"
        Me.BoardRevisionDataGridViewTextBoxColumn.Name = "BoardRevisionDataGridViewTextBoxColumn"
        '
        'BoardYearDataGridViewTextBoxColumn
        '
        Me.BoardYearDataGridViewTextBoxColumn.DataPropertyName = "Board_Year"
        Me.BoardYearDataGridViewTextBoxColumn.HeaderText = "Board_Year"
        Me.BoardYearDataGridViewTextBoxColumn.Name = "BoardYearDataGridViewTextBoxColumn"
        '
        'BoardValueDataGridViewTextBoxColumn
        '
        Me.BoardValueDataGridViewTextBoxColumn.DataPropertyName = "Board_Value"
        Me.BoardValueDataGridViewTextBoxColumn.HeaderText = "Board_Value"
        Me.BoardValueDataGridViewTextBoxColumn.Name = "BoardValueDataGridViewTextBoxColumn"
        '
        'InfoDataGridViewTextBoxColumn
        '
        Me.InfoDataGridViewTextBoxColumn.DataPropertyName = "Info"
        Me.InfoDataGridViewTextBoxColumn.HeaderText = "Info"
        Me.InfoDataGridViewTextBoxColumn.Name = "InfoDataGridViewTextBoxColumn"
        '
        'ConnectorTypeDataGridViewTextBoxColumn
        '
        Me.ConnectorTypeDataGridViewTextBoxColumn.DataPropertyName = "Connector_Type"
        Me.ConnectorTypeDataGridViewTextBoxColumn.HeaderText = "Connector_Type"
        Me.ConnectorTypeDataGridViewTextBoxColumn.Name = "ConnectorTypeDataGridViewTextBoxColumn"
        '
        'Clock1DataGridViewTextBoxColumn
        '
        Me.Clock1DataGridViewTextBoxColumn.DataPropertyName = "Clock1"
        Me.Clock1DataGridViewTextBoxColumn.HeaderText = "Clock1"
        Me.Clock1DataGridViewTextBoxColumn.Name = "Clock1DataGridViewTextBoxColumn"
        '
        'Clock2DataGridViewTextBoxColumn
        '
        Me.Clock2DataGridViewTextBoxColumn.DataPropertyName = "Clock2"
        Me.Clock2DataGridViewTextBoxColumn.HeaderText = "Clock2"
        Me.Clock2DataGridViewTextBoxColumn.Name = "Clock2DataGridViewTextBoxColumn"
        '
        'Clock3DataGridViewTextBoxColumn
        '
        Me.Clock3DataGridViewTextBoxColumn.DataPropertyName = "Clock3"
        Me.Clock3DataGridViewTextBoxColumn.HeaderText = "Clock3"
        Me.Clock3DataGridViewTextBoxColumn.Name = "Clock3DataGridViewTextBoxColumn"
        '
        'Clock4DataGridViewTextBoxColumn
        '
        Me.Clock4DataGridViewTextBoxColumn.DataPropertyName = "Clock4"
        Me.Clock4DataGridViewTextBoxColumn.HeaderText = "Clock4"
        Me.Clock4DataGridViewTextBoxColumn.Name = "Clock4DataGridViewTextBoxColumn"
        '
        'Clock5DataGridViewTextBoxColumn
        '
        Me.Clock5DataGridViewTextBoxColumn.DataPropertyName = "Clock5"
        Me.Clock5DataGridViewTextBoxColumn.HeaderText = "Clock5"
        Me.Clock5DataGridViewTextBoxColumn.Name = "Clock5DataGridViewTextBoxColumn"
        '
        'CPU1DataGridViewTextBoxColumn
        '
        Me.CPU1DataGridViewTextBoxColumn.DataPropertyName = "CPU1"
        Me.CPU1DataGridViewTextBoxColumn.HeaderText = "CPU1"
        Me.CPU1DataGridViewTextBoxColumn.Name = "CPU1DataGridViewTextBoxColumn"
        '
        'CPU2DataGridViewTextBoxColumn
        '
        Me.CPU2DataGridViewTextBoxColumn.DataPropertyName = "CPU2"
        Me.CPU2DataGridViewTextBoxColumn.HeaderText = "CPU2"
        Me.CPU2DataGridViewTextBoxColumn.Name = "CPU2DataGridViewTextBoxColumn"
        '
        'CPU3DataGridViewTextBoxColumn
        '
        Me.CPU3DataGridViewTextBoxColumn.DataPropertyName = "CPU3"
        Me.CPU3DataGridViewTextBoxColumn.HeaderText = "CPU3"
        Me.CPU3DataGridViewTextBoxColumn.Name = "CPU3DataGridViewTextBoxColumn"
        '
        'Loc1DataGridViewTextBoxColumn
        '
        Me.Loc1DataGridViewTextBoxColumn.DataPropertyName = "Loc1"
        Me.Loc1DataGridViewTextBoxColumn.HeaderText = "Loc1"
        Me.Loc1DataGridViewTextBoxColumn.Name = "Loc1DataGridViewTextBoxColumn"
        '
        'Loc2DataGridViewTextBoxColumn
        '
        Me.Loc2DataGridViewTextBoxColumn.DataPropertyName = "Loc2"
        Me.Loc2DataGridViewTextBoxColumn.HeaderText = "Loc2"
        Me.Loc2DataGridViewTextBoxColumn.Name = "Loc2DataGridViewTextBoxColumn"
        '
        'Loc3DataGridViewTextBoxColumn
        '
        Me.Loc3DataGridViewTextBoxColumn.DataPropertyName = "Loc3"
        Me.Loc3DataGridViewTextBoxColumn.HeaderText = "Loc3"
        Me.Loc3DataGridViewTextBoxColumn.Name = "Loc3DataGridViewTextBoxColumn"
        '
        'Loc4DataGridViewTextBoxColumn
        '
        Me.Loc4DataGridViewTextBoxColumn.DataPropertyName = "Loc4"
        Me.Loc4DataGridViewTextBoxColumn.HeaderText = "Loc4"
        Me.Loc4DataGridViewTextBoxColumn.Name = "Loc4DataGridViewTextBoxColumn"
        '
        'Loc5DataGridViewTextBoxColumn
        '
        Me.Loc5DataGridViewTextBoxColumn.DataPropertyName = "Loc5"
        Me.Loc5DataGridViewTextBoxColumn.HeaderText = "Loc5"
        Me.Loc5DataGridViewTextBoxColumn.Name = "Loc5DataGridViewTextBoxColumn"
        '
        'Loc6DataGridViewTextBoxColumn
        '
        Me.Loc6DataGridViewTextBoxColumn.DataPropertyName = "Loc6"
        Me.Loc6DataGridViewTextBoxColumn.HeaderText = "Loc6"
        Me.Loc6DataGridViewTextBoxColumn.Name = "Loc6DataGridViewTextBoxColumn"
        '
        'Loc7DataGridViewTextBoxColumn
        '
        Me.Loc7DataGridViewTextBoxColumn.DataPropertyName = "Loc7"
        Me.Loc7DataGridViewTextBoxColumn.HeaderText = "Loc7"
        Me.Loc7DataGridViewTextBoxColumn.Name = "Loc7DataGridViewTextBoxColumn"
        '
        'Loc8DataGridViewTextBoxColumn
        '
        Me.Loc8DataGridViewTextBoxColumn.DataPropertyName = "Loc8"
        Me.Loc8DataGridViewTextBoxColumn.HeaderText = "Loc8"
        Me.Loc8DataGridViewTextBoxColumn.Name = "Loc8DataGridViewTextBoxColumn"
        '
        'NumberBoardsDataGridViewTextBoxColumn
        '
        Me.NumberBoardsDataGridViewTextBoxColumn.DataPropertyName = "Number_Boards"
        Me.NumberBoardsDataGridViewTextBoxColumn.HeaderText = "Number_Boards"
        Me.NumberBoardsDataGridViewTextBoxColumn.Name = "NumberBoardsDataGridViewTextBoxColumn"
        '
        'BoardStatusDataGridViewTextBoxColumn
        '
        Me.BoardStatusDataGridViewTextBoxColumn.DataPropertyName = "Board_Status"
        Me.BoardStatusDataGridViewTextBoxColumn.HeaderText = "Board_Status"
        Me.BoardStatusDataGridViewTextBoxColumn.Name = "BoardStatusDataGridViewTextBoxColumn"
        '
        'DateAddedDataGridViewTextBoxColumn
        '
        Me.DateAddedDataGridViewTextBoxColumn.DataPropertyName = "Date_Added"
        Me.DateAddedDataGridViewTextBoxColumn.HeaderText = "Date_Added"
        Me.DateAddedDataGridViewTextBoxColumn.Name = "DateAddedDataGridViewTextBoxColumn"
        '
        'AudioAmpDataGridViewTextBoxColumn
        '
        Me.AudioAmpDataGridViewTextBoxColumn.DataPropertyName = "Audio_Amp"
        Me.AudioAmpDataGridViewTextBoxColumn.HeaderText = "Audio_Amp"
        Me.AudioAmpDataGridViewTextBoxColumn.Name = "AudioAmpDataGridViewTextBoxColumn"
        '
        'RomNameDataGridViewTextBoxColumn
        '
        Me.RomNameDataGridViewTextBoxColumn.DataPropertyName = "Rom_Name"
        Me.RomNameDataGridViewTextBoxColumn.HeaderText = "Rom_Name"
        Me.RomNameDataGridViewTextBoxColumn.Name = "RomNameDataGridViewTextBoxColumn"
        '
        'InMameDataGridViewTextBoxColumn
        '
        Me.InMameDataGridViewTextBoxColumn.DataPropertyName = "In_Mame"
        Me.InMameDataGridViewTextBoxColumn.HeaderText = "In_Mame"
        Me.InMameDataGridViewTextBoxColumn.Name = "InMameDataGridViewTextBoxColumn"
        '
        'GbDataGridViewTextBoxColumn
        '
        Me.GbDataGridViewTextBoxColumn.DataPropertyName = "16gb"
        Me.GbDataGridViewTextBoxColumn.HeaderText = "16gb"
        Me.GbDataGridViewTextBoxColumn.Name = "GbDataGridViewTextBoxColumn"
        '
        'GbDataGridViewTextBoxColumn1
        '
        Me.GbDataGridViewTextBoxColumn1.DataPropertyName = "32gb"
        Me.GbDataGridViewTextBoxColumn1.HeaderText = "32gb"
        Me.GbDataGridViewTextBoxColumn1.Name = "GbDataGridViewTextBoxColumn1"
        '
        'GbDataGridViewTextBoxColumn2
        '
        Me.GbDataGridViewTextBoxColumn2.DataPropertyName = "64gb"
        Me.GbDataGridViewTextBoxColumn2.HeaderText = "64gb"
        Me.GbDataGridViewTextBoxColumn2.Name = "GbDataGridViewTextBoxColumn2"
        '
        'GbDataGridViewTextBoxColumn3
        '
        Me.GbDataGridViewTextBoxColumn3.DataPropertyName = "128gb"
        Me.GbDataGridViewTextBoxColumn3.HeaderText = "128gb"
        Me.GbDataGridViewTextBoxColumn3.Name = "GbDataGridViewTextBoxColumn3"
        '
        'GbDataGridViewTextBoxColumn4
        '
        Me.GbDataGridViewTextBoxColumn4.DataPropertyName = "256gb"
        Me.GbDataGridViewTextBoxColumn4.HeaderText = "256gb"
        Me.GbDataGridViewTextBoxColumn4.Name = "GbDataGridViewTextBoxColumn4"
        '
        'GbDataGridViewTextBoxColumn5
        '
        Me.GbDataGridViewTextBoxColumn5.DataPropertyName = "512gb"
        Me.GbDataGridViewTextBoxColumn5.HeaderText = "512gb"
        Me.GbDataGridViewTextBoxColumn5.Name = "GbDataGridViewTextBoxColumn5"
        '
        'GbDataGridViewTextBoxColumn6
        '
        Me.GbDataGridViewTextBoxColumn6.DataPropertyName = "1024gb"
        Me.GbDataGridViewTextBoxColumn6.HeaderText = "1024gb"
        Me.GbDataGridViewTextBoxColumn6.Name = "GbDataGridViewTextBoxColumn6"
        '
        'RepairStatusDataGridViewTextBoxColumn
        '
        Me.RepairStatusDataGridViewTextBoxColumn.DataPropertyName = "Repair_Status"
        Me.RepairStatusDataGridViewTextBoxColumn.HeaderText = "Repair_Status"
        Me.RepairStatusDataGridViewTextBoxColumn.Name = "RepairStatusDataGridViewTextBoxColumn"
        '
        'DateLastEditedDataGridViewTextBoxColumn
        '
        Me.DateLastEditedDataGridViewTextBoxColumn.DataPropertyName = "Date_Last_Edited"
        Me.DateLastEditedDataGridViewTextBoxColumn.HeaderText = "Date_Last_Edited"
        Me.DateLastEditedDataGridViewTextBoxColumn.Name = "DateLastEditedDataGridViewTextBoxColumn"
        '
        'Spare1DataGridViewTextBoxColumn
        '
        Me.Spare1DataGridViewTextBoxColumn.DataPropertyName = "Spare1"
        Me.Spare1DataGridViewTextBoxColumn.HeaderText = "Spare1"
        Me.Spare1DataGridViewTextBoxColumn.Name = "Spare1DataGridViewTextBoxColumn"
        '
        'Spare2DataGridViewTextBoxColumn
        '
        Me.Spare2DataGridViewTextBoxColumn.DataPropertyName = "Spare2"
        Me.Spare2DataGridViewTextBoxColumn.HeaderText = "Spare2"
        Me.Spare2DataGridViewTextBoxColumn.Name = "Spare2DataGridViewTextBoxColumn"
        '
        'Spare3DataGridViewTextBoxColumn
        '
        Me.Spare3DataGridViewTextBoxColumn.DataPropertyName = "Spare3"
        Me.Spare3DataGridViewTextBoxColumn.HeaderText = "Spare3"
        Me.Spare3DataGridViewTextBoxColumn.Name = "Spare3DataGridViewTextBoxColumn"
        '
        'Spare4DataGridViewTextBoxColumn
        '
        Me.Spare4DataGridViewTextBoxColumn.DataPropertyName = "Spare4"
        Me.Spare4DataGridViewTextBoxColumn.HeaderText = "Spare4"
        Me.Spare4DataGridViewTextBoxColumn.Name = "Spare4DataGridViewTextBoxColumn"
        '
        'Spare5DataGridViewTextBoxColumn
        '
        Me.Spare5DataGridViewTextBoxColumn.DataPropertyName = "Spare5"
        Me.Spare5DataGridViewTextBoxColumn.HeaderText = "Spare5"
        Me.Spare5DataGridViewTextBoxColumn.Name = "Spare5DataGridViewTextBoxColumn"
        '
        'Spare6DataGridViewTextBoxColumn
        '
        Me.Spare6DataGridViewTextBoxColumn.DataPropertyName = "Spare6"
        Me.Spare6DataGridViewTextBoxColumn.HeaderText = "Spare6"
        Me.Spare6DataGridViewTextBoxColumn.Name = "Spare6DataGridViewTextBoxColumn"
        '
        'Spare8DataGridViewTextBoxColumn
        '
        Me.Spare8DataGridViewTextBoxColumn.DataPropertyName = "Spare8"
        Me.Spare8DataGridViewTextBoxColumn.HeaderText = "Spare8"
        Me.Spare8DataGridViewTextBoxColumn.Name = "Spare8DataGridViewTextBoxColumn"
        '
        'Spare9DataGridViewTextBoxColumn
        '
        Me.Spare9DataGridViewTextBoxColumn.DataPropertyName = "Spare9"
        Me.Spare9DataGridViewTextBoxColumn.HeaderText = "Spare9"
        Me.Spare9DataGridViewTextBoxColumn.Name = "Spare9DataGridViewTextBoxColumn"
        '
        'Spare10DataGridViewTextBoxColumn
        '
        Me.Spare10DataGridViewTextBoxColumn.DataPropertyName = "Spare10"
        Me.Spare10DataGridViewTextBoxColumn.HeaderText = "Spare10"
        Me.Spare10DataGridViewTextBoxColumn.Name = "Spare10DataGridViewTextBoxColumn"
        '
        'GamesBindingSource
        '
        Me.GamesBindingSource.DataMember = "Games"
        Me.GamesBindingSource.DataSource = Me.GamesDataSet
        '
        'GamesDataSet
        '
        Me.GamesDataSet.DataSetName = "GamesDataSet"
        Me.GamesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Searchgames
        '
        Me.Searchgames.Location = New System.Drawing.Point(105, 19)
        Me.Searchgames.Name = "Searchgames"
        Me.Searchgames.Size = New System.Drawing.Size(199, 20)
        Me.Searchgames.TabIndex = 75
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label31.Location = New System.Drawing.Point(9, 22)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(87, 13)
        Me.Label31.TabIndex = 74
        Me.Label31.Text = "Search By Name"
        '
        'Gamebox
        '
        Me.Gamebox.BackColor = System.Drawing.Color.Black
        Me.Gamebox.Controls.Add(Me.HideRepairStatus)
        Me.Gamebox.Controls.Add(Me.addinfopanel)
        Me.Gamebox.Controls.Add(Me.needsrepairtext)
        Me.Gamebox.Controls.Add(Me.boardage)
        Me.Gamebox.Controls.Add(Me.H25)
        Me.Gamebox.Controls.Add(Me.H23)
        Me.Gamebox.Controls.Add(Me.H20)
        Me.Gamebox.Controls.Add(Me.H21)
        Me.Gamebox.Controls.Add(Me.H11)
        Me.Gamebox.Controls.Add(Me.H6)
        Me.Gamebox.Controls.Add(Me.H5)
        Me.Gamebox.Controls.Add(Me.B6)
        Me.Gamebox.Controls.Add(Me.Label46)
        Me.Gamebox.Controls.Add(Me.B7)
        Me.Gamebox.Controls.Add(Me.Label45)
        Me.Gamebox.Controls.Add(Me.B9)
        Me.Gamebox.Controls.Add(Me.Label44)
        Me.Gamebox.Controls.Add(Me.B8)
        Me.Gamebox.Controls.Add(Me.Label43)
        Me.Gamebox.Controls.Add(Me.Label1)
        Me.Gamebox.Controls.Add(Me.B1)
        Me.Gamebox.Controls.Add(Me.Label2)
        Me.Gamebox.Controls.Add(Me.B2)
        Me.Gamebox.Controls.Add(Me.B34)
        Me.Gamebox.Controls.Add(Me.Label28)
        Me.Gamebox.Controls.Add(Me.B22)
        Me.Gamebox.Controls.Add(Me.Label27)
        Me.Gamebox.Controls.Add(Me.Label3)
        Me.Gamebox.Controls.Add(Me.B3)
        Me.Gamebox.Controls.Add(Me.B21)
        Me.Gamebox.Controls.Add(Me.Label29)
        Me.Gamebox.Controls.Add(Me.Label4)
        Me.Gamebox.Controls.Add(Me.B4)
        Me.Gamebox.Controls.Add(Me.Label5)
        Me.Gamebox.Controls.Add(Me.B10)
        Me.Gamebox.Controls.Add(Me.Label7)
        Me.Gamebox.Controls.Add(Me.B5)
        Me.Gamebox.Controls.Add(Me.Label20)
        Me.Gamebox.Controls.Add(Me.Label16)
        Me.Gamebox.Controls.Add(Me.B25)
        Me.Gamebox.Controls.Add(Me.B11)
        Me.Gamebox.Controls.Add(Me.Label19)
        Me.Gamebox.Controls.Add(Me.Label17)
        Me.Gamebox.Controls.Add(Me.B24)
        Me.Gamebox.Controls.Add(Me.B23)
        Me.Gamebox.Controls.Add(Me.Label18)
        Me.Gamebox.Controls.Add(Me.B20)
        Me.Gamebox.Controls.Add(Me.H8)
        Me.Gamebox.Controls.Add(Me.addinfobutt)
        Me.Gamebox.Controls.Add(Me.B2Drop)
        Me.Gamebox.Controls.Add(Me.Label136)
        Me.Gamebox.Controls.Add(Me.h37)
        Me.Gamebox.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Gamebox.Location = New System.Drawing.Point(6, 0)
        Me.Gamebox.Name = "Gamebox"
        Me.Gamebox.Size = New System.Drawing.Size(719, 225)
        Me.Gamebox.TabIndex = 77
        Me.Gamebox.TabStop = False
        Me.Gamebox.Text = "Game Data"
        '
        'HideRepairStatus
        '
        Me.HideRepairStatus.Controls.Add(Me.H33)
        Me.HideRepairStatus.Controls.Add(Me.Label30)
        Me.HideRepairStatus.Controls.Add(Me.B33)
        Me.HideRepairStatus.Location = New System.Drawing.Point(66, 165)
        Me.HideRepairStatus.Name = "HideRepairStatus"
        Me.HideRepairStatus.Size = New System.Drawing.Size(50, 51)
        Me.HideRepairStatus.TabIndex = 149
        '
        'H33
        '
        Me.H33.Location = New System.Drawing.Point(14, 24)
        Me.H33.Multiline = True
        Me.H33.Name = "H33"
        Me.H33.Size = New System.Drawing.Size(99, 21)
        Me.H33.TabIndex = 104
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label30.Location = New System.Drawing.Point(29, 6)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(71, 13)
        Me.Label30.TabIndex = 72
        Me.Label30.Text = "Repair Status"
        '
        'B33
        '
        Me.B33.FormattingEnabled = True
        Me.B33.Items.AddRange(New Object() {"Awaiting Work", "Being Worked On", "Too Hard Shelf", "Nothing To Repair"})
        Me.B33.Location = New System.Drawing.Point(14, 23)
        Me.B33.Name = "B33"
        Me.B33.Size = New System.Drawing.Size(99, 21)
        Me.B33.TabIndex = 73
        '
        'addinfopanel
        '
        Me.addinfopanel.Controls.Add(Me.romspanel)
        Me.addinfopanel.Controls.Add(Me.Label131)
        Me.addinfopanel.Controls.Add(Me.Label130)
        Me.addinfopanel.Controls.Add(Me.Addinfoclose)
        Me.addinfopanel.Controls.Add(Me.H12)
        Me.addinfopanel.Controls.Add(Me.Label117)
        Me.addinfopanel.Controls.Add(Me.Label116)
        Me.addinfopanel.Controls.Add(Me.Label115)
        Me.addinfopanel.Controls.Add(Me.Label114)
        Me.addinfopanel.Controls.Add(Me.B12)
        Me.addinfopanel.Controls.Add(Me.Label113)
        Me.addinfopanel.Controls.Add(Me.Label112)
        Me.addinfopanel.Controls.Add(Me.Label15)
        Me.addinfopanel.Controls.Add(Me.Label111)
        Me.addinfopanel.Controls.Add(Me.Label110)
        Me.addinfopanel.Controls.Add(Me.Label14)
        Me.addinfopanel.Controls.Add(Me.loc8)
        Me.addinfopanel.Controls.Add(Me.loc7)
        Me.addinfopanel.Controls.Add(Me.Label13)
        Me.addinfopanel.Controls.Add(Me.loc6)
        Me.addinfopanel.Controls.Add(Me.loc5)
        Me.addinfopanel.Controls.Add(Me.Label12)
        Me.addinfopanel.Controls.Add(Me.loc4)
        Me.addinfopanel.Controls.Add(Me.loc3)
        Me.addinfopanel.Controls.Add(Me.Label11)
        Me.addinfopanel.Controls.Add(Me.loc2)
        Me.addinfopanel.Controls.Add(Me.loc1)
        Me.addinfopanel.Controls.Add(Me.Label10)
        Me.addinfopanel.Controls.Add(Me.Label9)
        Me.addinfopanel.Controls.Add(Me.Label8)
        Me.addinfopanel.Controls.Add(Me.H13)
        Me.addinfopanel.Controls.Add(Me.H14)
        Me.addinfopanel.Controls.Add(Me.H15)
        Me.addinfopanel.Controls.Add(Me.H16)
        Me.addinfopanel.Controls.Add(Me.H17)
        Me.addinfopanel.Controls.Add(Me.H18)
        Me.addinfopanel.Controls.Add(Me.H19)
        Me.addinfopanel.Controls.Add(Me.B13)
        Me.addinfopanel.Controls.Add(Me.B14)
        Me.addinfopanel.Controls.Add(Me.B15)
        Me.addinfopanel.Controls.Add(Me.B16)
    End Sub

End Class
