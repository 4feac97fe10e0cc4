Partial Class Form1
    Inherits System.Windows.Forms.Form

    ' The board info panels, the tab control and the Datasheets tab.

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        addinfopanel.Controls.Add(B17)
        addinfopanel.Controls.Add(B18)
        addinfopanel.Controls.Add(B19)

        addinfopanel.Location = New System.Drawing.Point(3, 12)
        addinfopanel.Name = "addinfopanel"
        addinfopanel.Size = New System.Drawing.Size(48, 28)
        addinfopanel.TabIndex = 143
        '
        'romspanel
        '
        romspanel.Controls.Add(Label132)
        romspanel.Controls.Add(H26)
        romspanel.Controls.Add(H27)
        romspanel.Controls.Add(H28)
        romspanel.Controls.Add(H29)
        romspanel.Controls.Add(H30)
        romspanel.Controls.Add(B32)
        romspanel.Controls.Add(TextBox1)
        romspanel.Controls.Add(H31)
        romspanel.Controls.Add(Label26)
        romspanel.Controls.Add(NumericUpDown1)
        romspanel.Controls.Add(B31)
        romspanel.Controls.Add(Label6)
        romspanel.Controls.Add(Label25)
        romspanel.Controls.Add(Label120)
        romspanel.Controls.Add(B30)
        romspanel.Controls.Add(Label24)
        romspanel.Controls.Add(h36)
        romspanel.Controls.Add(B29)
        romspanel.Controls.Add(B26)
        romspanel.Controls.Add(Label23)
        romspanel.Controls.Add(b36)
        romspanel.Controls.Add(B28)
        romspanel.Controls.Add(Label22)
        romspanel.Controls.Add(Label119)
        romspanel.Controls.Add(Label53)
        romspanel.Controls.Add(Label21)
        romspanel.Controls.Add(B27)
        romspanel.Controls.Add(h35)
        romspanel.Controls.Add(b35)

        romspanel.Location = New System.Drawing.Point(469, 8)
        romspanel.Name = "romspanel"
        romspanel.Size = New System.Drawing.Size(200, 163)
        romspanel.TabIndex = 148
        '
        'Label132
        '
        Label132.AutoSize = True
        Label132.Location = New System.Drawing.Point(81, 9)
        Label132.Name = "Label132"
        Label132.Size = New System.Drawing.Size(73, 13)
        Label132.TabIndex = 147
        Label132.Text = "Rom Amounts"
        '
        'H26
        '
        H26.Location = New System.Drawing.Point(42, 31)
        H26.Multiline = True
        H26.Name = "H26"
        H26.Size = New System.Drawing.Size(41, 21)
        H26.TabIndex = 98
        '
        'H27
        '
        H27.Location = New System.Drawing.Point(42, 58)
        H27.Multiline = True
        H27.Name = "H27"
        H27.Size = New System.Drawing.Size(41, 21)
        H27.TabIndex = 99
        '
        'H28
        '
        H28.Location = New System.Drawing.Point(42, 85)
        H28.Multiline = True
        H28.Name = "H28"
        H28.Size = New System.Drawing.Size(41, 21)
        H28.TabIndex = 100
        '
        'H29
        '
        H29.Location = New System.Drawing.Point(42, 112)
        H29.Multiline = True
        H29.Name = "H29"
        H29.Size = New System.Drawing.Size(41, 21)
        H29.TabIndex = 101
        '
        'H30
        '
        H30.Location = New System.Drawing.Point(154, 31)
        H30.Multiline = True
        H30.Name = "H30"
        H30.Size = New System.Drawing.Size(41, 21)
        H30.TabIndex = 102
        '
        'B32
        '
        B32.Location = New System.Drawing.Point(154, 140)
        B32.Name = "B32"
        B32.Size = New System.Drawing.Size(41, 20)
        B32.TabIndex = 65
        '
        'TextBox1
        '
        TextBox1.Location = New System.Drawing.Point(42, 139)
        TextBox1.Multiline = True
        TextBox1.Name = "TextBox1"
        TextBox1.Size = New System.Drawing.Size(41, 21)
        TextBox1.TabIndex = 141
        '
        'H31
        '
        H31.Location = New System.Drawing.Point(154, 58)
        H31.Multiline = True
        H31.Name = "H31"
        H31.Size = New System.Drawing.Size(41, 21)
        H31.TabIndex = 103
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label26.Location = New System.Drawing.Point(115, 145)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(31, 13)
        Label26.TabIndex = 64
        Label26.Text = "Total"
        '
        'NumericUpDown1
        '
        NumericUpDown1.Location = New System.Drawing.Point(42, 139)
        NumericUpDown1.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        NumericUpDown1.Name = "NumericUpDown1"
        NumericUpDown1.Size = New System.Drawing.Size(41, 20)
        NumericUpDown1.TabIndex = 140
        '
        'B31
        '
        B31.Location = New System.Drawing.Point(154, 59)
        B31.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        B31.Name = "B31"
        B31.Size = New System.Drawing.Size(41, 20)
        B31.TabIndex = 63
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label6.Location = New System.Drawing.Point(3, 35)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(33, 13)
        Label6.TabIndex = 52
        Label6.Text = "16mb"
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label25.Location = New System.Drawing.Point(103, 61)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(45, 13)
        Label25.TabIndex = 62
        Label25.Text = "1024mb"
        '
        'Label120
        '
        Label120.AutoSize = True
        Label120.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label120.Location = New System.Drawing.Point(-2, 143)
        Label120.Name = "Label120"
        Label120.Size = New System.Drawing.Size(39, 13)
        Label120.TabIndex = 139
        Label120.Text = "256mb"
        '
        'B30
        '
        B30.Location = New System.Drawing.Point(154, 31)
        B30.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        B30.Name = "B30"
        B30.Size = New System.Drawing.Size(41, 20)
        B30.TabIndex = 61
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label24.Location = New System.Drawing.Point(109, 35)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(39, 13)
        Label24.TabIndex = 60
        Label24.Text = "512mb"
        '
        'h36
        '
        h36.Location = New System.Drawing.Point(154, 112)
        h36.Multiline = True
        h36.Name = "h36"
        h36.Size = New System.Drawing.Size(41, 21)
        h36.TabIndex = 138
        '
        'B29
        '
        B29.Location = New System.Drawing.Point(42, 112)
        B29.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        B29.Name = "B29"
        B29.Size = New System.Drawing.Size(41, 20)
        B29.TabIndex = 59
        '
        'B26
        '
        B26.Location = New System.Drawing.Point(42, 32)
        B26.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        B26.Name = "B26"
        B26.Size = New System.Drawing.Size(41, 20)
        B26.TabIndex = 53
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label23.Location = New System.Drawing.Point(-3, 116)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(39, 13)
        Label23.TabIndex = 58
        Label23.Text = "128mb"
        '
        'b36
        '
        b36.Location = New System.Drawing.Point(154, 112)
        b36.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        b36.Name = "b36"
        b36.Size = New System.Drawing.Size(41, 20)
        b36.TabIndex = 137
        '
        'B28
        '
        B28.Location = New System.Drawing.Point(42, 85)
        B28.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        B28.Name = "B28"
        B28.Size = New System.Drawing.Size(41, 20)
        B28.TabIndex = 57
        '
        'Label22
        '
        Label22.AutoSize = True
        Label22.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label22.Location = New System.Drawing.Point(3, 89)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(33, 13)
        Label22.TabIndex = 56
        Label22.Text = "64mb"
        '
        'Label119
        '
        Label119.AutoSize = True
        Label119.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label119.Location = New System.Drawing.Point(103, 115)
        Label119.Name = "Label119"
        Label119.Size = New System.Drawing.Size(45, 13)
        Label119.TabIndex = 136
        Label119.Text = "8192mb"
        '
        'Label53
        '
        Label53.AutoSize = True
        Label53.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label53.Location = New System.Drawing.Point(103, 88)
        Label53.Name = "Label53"
        Label53.Size = New System.Drawing.Size(45, 13)
        Label53.TabIndex = 133
        Label53.Text = "4096mb"
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label21.Location = New System.Drawing.Point(4, 63)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(33, 13)
        Label21.TabIndex = 54
        Label21.Text = "32mb"
        '
        'B27
        '
        B27.Location = New System.Drawing.Point(42, 58)
        B27.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        B27.Name = "B27"
        B27.Size = New System.Drawing.Size(41, 20)
        B27.TabIndex = 55
        '
        'h35
        '
        h35.Location = New System.Drawing.Point(154, 85)
        h35.Multiline = True
        h35.Name = "h35"
        h35.Size = New System.Drawing.Size(41, 21)
        h35.TabIndex = 135
        '
        'b35
        '
        b35.Location = New System.Drawing.Point(154, 86)
        b35.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        b35.Name = "b35"
        b35.Size = New System.Drawing.Size(41, 20)
        b35.TabIndex = 134
        '
        'Label131
        '
        Label131.AutoSize = True
        Label131.Location = New System.Drawing.Point(293, 5)
        Label131.Name = "Label131"
        Label131.Size = New System.Drawing.Size(127, 13)
        Label131.TabIndex = 146
        Label131.Text = "CPU Type And Locations"
        '
        'Label130
        '
        Label130.AutoSize = True
        Label130.Location = New System.Drawing.Point(102, 5)
        Label130.Name = "Label130"
        Label130.Size = New System.Drawing.Size(110, 13)
        Label130.TabIndex = 145
        Label130.Text = "Clocks And Locations"
        '
        'Addinfoclose
        '
        Addinfoclose.BackgroundImage = My.Resources.Resources.close
        Addinfoclose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Addinfoclose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Addinfoclose.ForeColor = System.Drawing.SystemColors.ControlText
        Addinfoclose.Location = New System.Drawing.Point(627, 179)
        Addinfoclose.Name = "Addinfoclose"
        Addinfoclose.Size = New System.Drawing.Size(75, 23)
        Addinfoclose.TabIndex = 144
        Addinfoclose.UseVisualStyleBackColor = True
        '
        'H12
        '
        H12.Location = New System.Drawing.Point(84, 29)
        H12.Multiline = True
        H12.Name = "H12"
        H12.Size = New System.Drawing.Size(80, 21)
        H12.TabIndex = 86
        '
        'Label117
        '
        Label117.AutoSize = True
        Label117.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label117.Location = New System.Drawing.Point(374, 86)
        Label117.Name = "Label117"
        Label117.Size = New System.Drawing.Size(18, 13)
        Label117.TabIndex = 132
        Label117.Text = "@"
        '
        'Label116
        '
        Label116.AutoSize = True
        Label116.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label116.Location = New System.Drawing.Point(374, 62)
        Label116.Name = "Label116"
        Label116.Size = New System.Drawing.Size(18, 13)
        Label116.TabIndex = 131
        Label116.Text = "@"
        '
        'Label115
        '
        Label115.AutoSize = True
        Label115.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label115.Location = New System.Drawing.Point(374, 34)
        Label115.Name = "Label115"
        Label115.Size = New System.Drawing.Size(18, 13)
        Label115.TabIndex = 130
        Label115.Text = "@"
        '
        'Label114
        '
        Label114.AutoSize = True
        Label114.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label114.Location = New System.Drawing.Point(170, 142)
        Label114.Name = "Label114"
        Label114.Size = New System.Drawing.Size(18, 13)
        Label114.TabIndex = 129
        Label114.Text = "@"
        '
        'B12
        '
        B12.FormattingEnabled = True
        B12.Location = New System.Drawing.Point(84, 28)
        B12.Name = "B12"
        B12.Size = New System.Drawing.Size(80, 21)
        B12.TabIndex = 30
        '
        'Label113
        '
        Label113.AutoSize = True
        Label113.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label113.Location = New System.Drawing.Point(170, 116)
        Label113.Name = "Label113"
        Label113.Size = New System.Drawing.Size(18, 13)
        Label113.TabIndex = 128
        Label113.Text = "@"
        '
        'Label112
        '
        Label112.AutoSize = True
        Label112.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label112.Location = New System.Drawing.Point(170, 87)
        Label112.Name = "Label112"
        Label112.Size = New System.Drawing.Size(18, 13)
        Label112.TabIndex = 127
        Label112.Text = "@"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label15.Location = New System.Drawing.Point(244, 86)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(38, 13)
        Label15.TabIndex = 28
        Label15.Text = "CPU 3"
        '
        'Label111
        '
        Label111.AutoSize = True
        Label111.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label111.Location = New System.Drawing.Point(170, 60)
        Label111.Name = "Label111"
        Label111.Size = New System.Drawing.Size(18, 13)
        Label111.TabIndex = 126
        Label111.Text = "@"
        '
        'Label110
        '
        Label110.AutoSize = True
        Label110.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label110.Location = New System.Drawing.Point(170, 36)
        Label110.Name = "Label110"
        Label110.Size = New System.Drawing.Size(18, 13)
        Label110.TabIndex = 125
        Label110.Text = "@"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label14.Location = New System.Drawing.Point(244, 60)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(38, 13)
        Label14.TabIndex = 26
        Label14.Text = "CPU 2"
        '
        'loc8
        '
        loc8.Location = New System.Drawing.Point(398, 80)
        loc8.Multiline = True
        loc8.Name = "loc8"
        loc8.Size = New System.Drawing.Size(43, 21)
        loc8.TabIndex = 124
        '
        'loc7
        '
        loc7.Location = New System.Drawing.Point(398, 53)
        loc7.Multiline = True
        loc7.Name = "loc7"
        loc7.Size = New System.Drawing.Size(43, 21)
        loc7.TabIndex = 123
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label13.Location = New System.Drawing.Point(244, 34)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(38, 13)
        Label13.TabIndex = 24
        Label13.Text = "CPU 1"
        '
        'loc6
        '
        loc6.Location = New System.Drawing.Point(398, 26)
        loc6.Multiline = True
        loc6.Name = "loc6"
        loc6.Size = New System.Drawing.Size(43, 21)
        loc6.TabIndex = 122
        '
        'loc5
        '
        loc5.Location = New System.Drawing.Point(194, 133)
        loc5.Multiline = True
        loc5.Name = "loc5"
        loc5.Size = New System.Drawing.Size(43, 21)
        loc5.TabIndex = 121
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label12.Location = New System.Drawing.Point(35, 140)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(43, 13)
        Label12.TabIndex = 22
        Label12.Text = "Clock 5"
        '
        'loc4
        '
        loc4.Location = New System.Drawing.Point(194, 106)
        loc4.Multiline = True
        loc4.Name = "loc4"
        loc4.Size = New System.Drawing.Size(43, 21)
        loc4.TabIndex = 120
        '
        'loc3
        '
        loc3.Location = New System.Drawing.Point(194, 79)
        loc3.Multiline = True
        loc3.Name = "loc3"
        loc3.Size = New System.Drawing.Size(43, 21)
        loc3.TabIndex = 119
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label11.Location = New System.Drawing.Point(35, 113)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(43, 13)
        Label11.TabIndex = 20
        Label11.Text = "Clock 4"
        '
        'loc2
        '
        loc2.Location = New System.Drawing.Point(194, 53)
        loc2.Multiline = True
        loc2.Name = "loc2"
        loc2.Size = New System.Drawing.Size(43, 21)
        loc2.TabIndex = 118
        '
        'loc1
        '
        loc1.Location = New System.Drawing.Point(194, 27)
        loc1.Multiline = True
        loc1.Name = "loc1"
        loc1.Size = New System.Drawing.Size(43, 21)
        loc1.TabIndex = 117
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label10.Location = New System.Drawing.Point(35, 86)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(43, 13)
        Label10.TabIndex = 18
        Label10.Text = "Clock 3"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label9.Location = New System.Drawing.Point(35, 60)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(43, 13)
        Label9.TabIndex = 16
        Label9.Text = "Clock 2"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label8.Location = New System.Drawing.Point(35, 34)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(43, 13)
        Label8.TabIndex = 14
        Label8.Text = "Clock 1"
        '
        'H13
        '
        H13.Location = New System.Drawing.Point(84, 54)
        H13.Multiline = True
        H13.Name = "H13"
        H13.Size = New System.Drawing.Size(80, 21)
        H13.TabIndex = 87
        '
        'H14
        '
        H14.Location = New System.Drawing.Point(84, 80)
        H14.Multiline = True
        H14.Name = "H14"
        H14.Size = New System.Drawing.Size(80, 21)
        H14.TabIndex = 88
        '
        'H15
        '
        H15.Location = New System.Drawing.Point(84, 107)
        H15.Multiline = True
        H15.Name = "H15"
        H15.Size = New System.Drawing.Size(80, 21)
        H15.TabIndex = 89
        '
        'H16
        '
        H16.Location = New System.Drawing.Point(84, 134)
        H16.Multiline = True
        H16.Name = "H16"
        H16.Size = New System.Drawing.Size(80, 21)
        H16.TabIndex = 90
        '
        'H17
        '
        H17.Location = New System.Drawing.Point(288, 28)
        H17.Multiline = True
        H17.Name = "H17"
        H17.Size = New System.Drawing.Size(80, 21)
        H17.TabIndex = 91
        '
        'H18
        '
        H18.Location = New System.Drawing.Point(288, 55)
        H18.Multiline = True
        H18.Name = "H18"
        H18.Size = New System.Drawing.Size(80, 21)
        H18.TabIndex = 92
        '
        'H19
        '
        H19.Location = New System.Drawing.Point(288, 81)
        H19.Multiline = True
        H19.Name = "H19"
        H19.Size = New System.Drawing.Size(80, 21)
        H19.TabIndex = 93
        '
        'B13
        '
        B13.FormattingEnabled = True
        B13.Location = New System.Drawing.Point(84, 55)
        B13.Name = "B13"
        B13.Size = New System.Drawing.Size(80, 21)
        B13.TabIndex = 31
        '
        'B14
        '
        B14.FormattingEnabled = True
        B14.Location = New System.Drawing.Point(84, 80)
        B14.Name = "B14"
        B14.Size = New System.Drawing.Size(80, 21)
        B14.TabIndex = 32
        '
        'B15
        '
        B15.FormattingEnabled = True
        B15.Location = New System.Drawing.Point(84, 107)
        B15.Name = "B15"
        B15.Size = New System.Drawing.Size(80, 21)
        B15.TabIndex = 33
        '
        'B16
        '
        B16.FormattingEnabled = True
        B16.Location = New System.Drawing.Point(84, 134)
        B16.Name = "B16"
        B16.Size = New System.Drawing.Size(80, 21)
        B16.TabIndex = 34
        '
        'B17
        '
        B17.FormattingEnabled = True
        B17.Location = New System.Drawing.Point(288, 28)
        B17.Name = "B17"
        B17.Size = New System.Drawing.Size(80, 21)
        B17.TabIndex = 35
        '
        'B18
        '
        B18.FormattingEnabled = True
        B18.Location = New System.Drawing.Point(288, 55)
        B18.Name = "B18"
        B18.Size = New System.Drawing.Size(80, 21)
        B18.TabIndex = 36
        '
        'B19
        '
        B19.FormattingEnabled = True
        B19.Location = New System.Drawing.Point(288, 81)
        B19.Name = "B19"
        B19.Size = New System.Drawing.Size(80, 21)
        B19.TabIndex = 37
        '
        'needsrepairtext
        '
        needsrepairtext.AutoSize = True
        needsrepairtext.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        needsrepairtext.ForeColor = System.Drawing.Color.Red
        needsrepairtext.Location = New System.Drawing.Point(435, 178)
        needsrepairtext.Name = "needsrepairtext"
        needsrepairtext.Size = New System.Drawing.Size(260, 13)
        needsrepairtext.TabIndex = 145
        needsrepairtext.Text = "This Board Currently Has 99 Repairs Waiting"
        '
        'boardage
        '
        boardage.AutoSize = True
        boardage.ForeColor = System.Drawing.SystemColors.ControlLightLight
        boardage.Location = New System.Drawing.Point(3, 202)
        boardage.Name = "boardage"
        boardage.Size = New System.Drawing.Size(57, 13)
        boardage.TabIndex = 105
        boardage.Text = "Board Age"
        '
        'H25
        '
        H25.Location = New System.Drawing.Point(327, 120)
        H25.Multiline = True
        H25.Name = "H25"
        H25.Size = New System.Drawing.Size(80, 21)
        H25.TabIndex = 97
        '
        'H23
        '
        H23.Location = New System.Drawing.Point(327, 92)
        H23.Multiline = True
        H23.Name = "H23"
        H23.Size = New System.Drawing.Size(80, 21)
        H23.TabIndex = 96
        '
        'H20
        '
        H20.Location = New System.Drawing.Point(326, 174)
        H20.Multiline = True
        H20.Name = "H20"
        H20.Size = New System.Drawing.Size(80, 21)
        H20.TabIndex = 95
        '
        'H21
        '
        H21.Location = New System.Drawing.Point(536, 149)
        H21.Multiline = True
        H21.Name = "H21"
        H21.Size = New System.Drawing.Size(99, 21)
        H21.TabIndex = 94
        '
        'H11
        '
        H11.Location = New System.Drawing.Point(327, 65)
        H11.Multiline = True
        H11.Name = "H11"
        H11.Size = New System.Drawing.Size(80, 21)
        H11.TabIndex = 85
        '
        'H6
        '
        H6.Location = New System.Drawing.Point(83, 147)
        H6.Multiline = True
        H6.Name = "H6"
        H6.Size = New System.Drawing.Size(179, 21)
        H6.TabIndex = 84
        '
        'H5
        '
        H5.Location = New System.Drawing.Point(83, 118)
        H5.Multiline = True
        H5.Name = "H5"
        H5.Size = New System.Drawing.Size(179, 21)
        H5.TabIndex = 83
        '
        'B6
        '
        B6.FormattingEnabled = True
        B6.Items.AddRange(New Object() {"Sega", "Capcom", "Atari", "Data East", "Namco", "Nintendo", "Konami", "Taito", "Art & Magic", "Midas", "Irem", "Midway", "Williams", "Centuri", "Gotilab", "Unknown", "Tecmo"})
        B6.Location = New System.Drawing.Point(83, 147)
        B6.Name = "B6"
        B6.Size = New System.Drawing.Size(179, 21)
        B6.TabIndex = 82
        '
        'Label46
        '
        Label46.AutoSize = True
        Label46.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label46.Location = New System.Drawing.Point(2, 176)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(79, 13)
        Label46.TabIndex = 80
        Label46.Text = "Board Revision"
        '
        'B7
        '
        B7.Location = New System.Drawing.Point(83, 175)
        B7.Name = "B7"
        B7.Size = New System.Drawing.Size(179, 20)
        B7.TabIndex = 81
        '
        'Label45
        '
        Label45.AutoSize = True
        Label45.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label45.Location = New System.Drawing.Point(280, 44)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(43, 13)
        Label45.TabIndex = 78
        Label45.Text = "Value £"
        '
        'B9
        '
        B9.Location = New System.Drawing.Point(326, 39)
        B9.Name = "B9"
        B9.Size = New System.Drawing.Size(80, 20)
        B9.TabIndex = 79
        '
        'Label44
        '
        Label44.AutoSize = True
        Label44.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label44.Location = New System.Drawing.Point(293, 16)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(29, 13)
        Label44.TabIndex = 76
        Label44.Text = "Year"
        '
        'B8
        '
        B8.Location = New System.Drawing.Point(326, 13)
        B8.Multiline = True
        B8.Name = "B8"
        B8.Size = New System.Drawing.Size(80, 21)
        B8.TabIndex = 77
        '
        'Label43
        '
        Label43.AutoSize = True
        Label43.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label43.Location = New System.Drawing.Point(10, 150)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(70, 13)
        Label43.TabIndex = 74
        Label43.Text = "Manufacturer"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label1.Location = New System.Drawing.Point(30, 18)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(47, 13)
        Label1.TabIndex = 0
        Label1.Text = "Item No."
        '
        'B1
        '
        B1.Location = New System.Drawing.Point(83, 15)
        B1.Name = "B1"
        B1.Size = New System.Drawing.Size(179, 20)
        B1.TabIndex = 1
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label2.Location = New System.Drawing.Point(27, 70)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(53, 13)
        Label2.TabIndex = 2
        Label2.Text = "Serial No."
        '
        'B2
        '
        B2.Location = New System.Drawing.Point(83, 42)
        B2.Name = "B2"
        B2.Size = New System.Drawing.Size(179, 20)
        B2.TabIndex = 3
        '
        'B34
        '
        B34.Location = New System.Drawing.Point(634, 118)
        B34.Name = "B34"
        B34.Size = New System.Drawing.Size(78, 20)
        B34.TabIndex = 69
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label28.Location = New System.Drawing.Point(565, 122)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(63, 13)
        Label28.TabIndex = 68
        Label28.Text = "Date Edited"
        '
        'B22
        '
        B22.Location = New System.Drawing.Point(483, 119)
        B22.Name = "B22"
        B22.Size = New System.Drawing.Size(78, 20)
        B22.TabIndex = 67
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label27.Location = New System.Drawing.Point(414, 121)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(64, 13)
        Label27.TabIndex = 66
        Label27.Text = "Date Added"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label3.Location = New System.Drawing.Point(8, 44)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(71, 13)
        Label3.TabIndex = 4
        Label3.Text = "Product Type"
        '
        'B3
        '
        B3.Location = New System.Drawing.Point(83, 67)
        B3.Name = "B3"
        B3.Size = New System.Drawing.Size(179, 20)
        B3.TabIndex = 5
        '
        'B21
        '
        B21.FormattingEnabled = True
        B21.Items.AddRange(New Object() {"Fully Working", "Part Working", "Not Working", "Scrapped/Sold", "Untested"})
        B21.Location = New System.Drawing.Point(536, 148)
        B21.Name = "B21"
        B21.Size = New System.Drawing.Size(99, 21)
        B21.TabIndex = 71
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label29.Location = New System.Drawing.Point(458, 154)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(68, 13)
        Label29.TabIndex = 70
        Label29.Text = "Board Status"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label4.Location = New System.Drawing.Point(11, 96)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(66, 13)
        Label4.TabIndex = 6
        Label4.Text = "Game Name"
        '
        'B4
        '
        B4.Location = New System.Drawing.Point(83, 92)
        B4.Name = "B4"
        B4.Size = New System.Drawing.Size(179, 20)
        B4.TabIndex = 7
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label5.Location = New System.Drawing.Point(535, 13)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(59, 13)
        Label5.TabIndex = 8
        Label5.Text = "Information"
        '
        'B10
        '
        B10.Location = New System.Drawing.Point(412, 27)
        B10.Multiline = True
        B10.Name = "B10"
        B10.Size = New System.Drawing.Size(300, 86)
        B10.TabIndex = 9
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label7.Location = New System.Drawing.Point(268, 68)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(56, 13)
        Label7.TabIndex = 12
        Label7.Text = "Connector"
        '
        'B5
        '
        B5.FormattingEnabled = True
        B5.Items.AddRange(New Object() {"Original", "Bootleg", "Unknown", "Mixed"})
        B5.Location = New System.Drawing.Point(83, 119)
        B5.Name = "B5"
        B5.Size = New System.Drawing.Size(179, 21)
        B5.TabIndex = 51
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label20.Location = New System.Drawing.Point(26, 124)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(51, 13)
        Label20.TabIndex = 50
        Label20.Text = "Original ?"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label16.Location = New System.Drawing.Point(263, 177)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(60, 13)
        Label16.TabIndex = 38
        Label16.Text = "No. Boards"
        '
        'B25
        '
        B25.FormattingEnabled = True
        B25.Items.AddRange(New Object() {"Yes", "No"})
        B25.Location = New System.Drawing.Point(326, 120)
        B25.Name = "B25"
        B25.Size = New System.Drawing.Size(81, 21)
        B25.TabIndex = 49
        '
        'B11
        '
        B11.FormattingEnabled = True
        B11.Location = New System.Drawing.Point(326, 65)
        B11.Name = "B11"
        B11.Size = New System.Drawing.Size(80, 21)
        B11.TabIndex = 40
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label19.Location = New System.Drawing.Point(264, 125)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(57, 13)
        Label19.TabIndex = 48
        Label19.Text = "In Mame ?"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label17.Location = New System.Drawing.Point(265, 96)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(58, 13)
        Label17.TabIndex = 41
        Label17.Text = "Audio Amp"
        '
        'B24
        '
        B24.Location = New System.Drawing.Point(327, 148)
        B24.Name = "B24"
        B24.Size = New System.Drawing.Size(80, 20)
        B24.TabIndex = 47
        '
        'B23
        '
        B23.FormattingEnabled = True
        B23.Location = New System.Drawing.Point(327, 92)
        B23.Name = "B23"
        B23.Size = New System.Drawing.Size(80, 21)
        B23.TabIndex = 42
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label18.Location = New System.Drawing.Point(262, 151)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(60, 13)
        Label18.TabIndex = 46
        Label18.Text = "Rom Name"
        '
        'B20
        '
        B20.Location = New System.Drawing.Point(327, 174)
        B20.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        B20.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        B20.Name = "B20"
        B20.Size = New System.Drawing.Size(78, 20)
        B20.TabIndex = 45
        B20.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'H8
        '
        H8.FormattingEnabled = True
        H8.Items.AddRange(New Object() {"Unknown", "1979", "1980", "1981", "1982", "1983", "1984", "1985", "1986", "1987", "1988", "1989", "1990", "1991", "1992", "1993", "1994", "1995", "1996", "1997", "1998", "1999", "2000", "2001", "2002", "2003", "2004", "2005", "2006", "2007", "2008", "2009", "2010", "2011", "2012", "2013", "2014", "2015", "2016", "2017", "2018"})
        H8.Location = New System.Drawing.Point(327, 13)
        H8.Name = "H8"
        H8.Size = New System.Drawing.Size(80, 21)
        H8.TabIndex = 106
        '
        'addinfobutt
        '
        addinfobutt.BackgroundImage = My.Resources.Resources.moreinfo
        addinfobutt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        addinfobutt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        addinfobutt.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        addinfobutt.Location = New System.Drawing.Point(294, 198)
        addinfobutt.Name = "addinfobutt"
        addinfobutt.Size = New System.Drawing.Size(110, 25)
        addinfobutt.TabIndex = 144
        addinfobutt.UseVisualStyleBackColor = True
        '
        'B2Drop
        '
        B2Drop.FormattingEnabled = True
        B2Drop.Items.AddRange(New Object() {"PCB", "MVS Cart", "Playchoice 10 Cart", "IGS Cart", "Monitor", "Cabinet", "Other"})
        B2Drop.Location = New System.Drawing.Point(84, 41)
        B2Drop.Name = "B2Drop"
        B2Drop.Size = New System.Drawing.Size(177, 21)
        B2Drop.TabIndex = 146
        '
        'Label136
        '
        Label136.AutoSize = True
        Label136.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label136.Location = New System.Drawing.Point(407, 203)
        Label136.Name = "Label136"
        Label136.Size = New System.Drawing.Size(85, 13)
        Label136.TabIndex = 148
        Label136.Text = "Current Location"
        '
        'h37
        '
        h37.Location = New System.Drawing.Point(497, 199)
        h37.Name = "h37"
        h37.Size = New System.Drawing.Size(215, 20)
        h37.TabIndex = 147
        '
        'TabControl1
        '
        TabControl1.Controls.Add(TabPage1)
        TabControl1.Controls.Add(TabPage3)
        TabControl1.Controls.Add(TabPage2)
        TabControl1.Controls.Add(DataSheets)
        TabControl1.Location = New System.Drawing.Point(12, 27)
        TabControl1.Name = "TabControl1"
        TabControl1.SelectedIndex = 0
        TabControl1.Size = New System.Drawing.Size(1326, 746)
        TabControl1.TabIndex = 2
        '
        'DataSheets
        '
        DataSheets.BackColor = System.Drawing.Color.Black
        DataSheets.Controls.Add(Neweditpanel)
        DataSheets.Controls.Add(RadioButtonAudio)
        DataSheets.Controls.Add(datapicstretch)
        DataSheets.Controls.Add(Label60)
        DataSheets.Controls.Add(datasearch)
        DataSheets.Controls.Add(RadioButtonram)
        DataSheets.Controls.Add(RadioButtoncpu)
        DataSheets.Controls.Add(RadioButtonlogic)
        DataSheets.Controls.Add(RadioButtonall)
        DataSheets.Controls.Add(DataGridView4)
        DataSheets.Controls.Add(LSvalue)
        DataSheets.Controls.Add(notestext2)
        DataSheets.Controls.Add(Label129)
        DataSheets.Controls.Add(RadioButtonOther)
        DataSheets.Controls.Add(RadioButtonRom)
        DataSheets.Controls.Add(Label133)
        DataSheets.Controls.Add(DeleteDataitem)
        DataSheets.Controls.Add(EditDataButt)
        DataSheets.Controls.Add(AddNewData)
        DataSheets.Controls.Add(Rotate)
        DataSheets.Controls.Add(OpenWebButt)
        DataSheets.Controls.Add(Datapicbox)
        DataSheets.ForeColor = System.Drawing.SystemColors.ControlLightLight
        DataSheets.Location = New System.Drawing.Point(4, 22)
        DataSheets.Name = "DataSheets"
        DataSheets.Padding = New System.Windows.Forms.Padding(3)
        DataSheets.Size = New System.Drawing.Size(1318, 720)
        DataSheets.TabIndex = 3
        DataSheets.Text = "Datasheets"
        '
        'Neweditpanel
        '
        Neweditpanel.Controls.Add(Label121)
        Neweditpanel.Controls.Add(notestext1)
        Neweditpanel.Controls.Add(datasheettext)
        Neweditpanel.Controls.Add(adddatasheetbutt)
        Neweditpanel.Controls.Add(Exitdata)
        Neweditpanel.Controls.Add(newdataimgtext)
        Neweditpanel.Controls.Add(AddDataImage)
        Neweditpanel.Controls.Add(DataAddPic)
        Neweditpanel.Controls.Add(Label64)
        Neweditpanel.Controls.Add(Label63)
        Neweditpanel.Controls.Add(Label62)
        Neweditpanel.Controls.Add(Label50)
        Neweditpanel.Controls.Add(TypeDrop)
        Neweditpanel.Controls.Add(DipText)
        Neweditpanel.Controls.Add(Descriptiontext)
        Neweditpanel.Controls.Add(CodeText)
        Neweditpanel.Controls.Add(CancelDataButt)
        Neweditpanel.Controls.Add(SaveDataButt)
        Neweditpanel.Location = New System.Drawing.Point(3, 3)
        Neweditpanel.Name = "Neweditpanel"
        Neweditpanel.Size = New System.Drawing.Size(1309, 714)
        Neweditpanel.TabIndex = 15
        '
        'Label121
        '
        Label121.AutoSize = True
        Label121.Location = New System.Drawing.Point(99, 227)
        Label121.Name = "Label121"
        Label121.Size = New System.Drawing.Size(30, 13)
        Label121.TabIndex = 17
        Label121.Text = "Note"
        '
        'notestext1
        '
        notestext1.Location = New System.Drawing.Point(136, 224)
        notestext1.Name = "notestext1"
        notestext1.Size = New System.Drawing.Size(290, 118)
        notestext1.TabIndex = 16
        notestext1.Text = ""
        '
        'datasheettext
        '
        datasheettext.AutoSize = True
        datasheettext.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        datasheettext.Location = New System.Drawing.Point(96, 385)
        datasheettext.Name = "datasheettext"
        datasheettext.Size = New System.Drawing.Size(71, 16)
        datasheettext.TabIndex = 15
        datasheettext.Text = "Label122"
        '
        'adddatasheetbutt
        '
        adddatasheetbutt.BackgroundImage = My.Resources.Resources.adddoc
        adddatasheetbutt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        adddatasheetbutt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        adddatasheetbutt.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        adddatasheetbutt.Location = New System.Drawing.Point(10, 358)
        adddatasheetbutt.Name = "adddatasheetbutt"
        adddatasheetbutt.Size = New System.Drawing.Size(70, 70)
        adddatasheetbutt.TabIndex = 14
        adddatasheetbutt.UseVisualStyleBackColor = True
        '
        'Exitdata
        '
        Exitdata.BackgroundImage = My.Resources.Resources.close
        Exitdata.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Exitdata.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Exitdata.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Exitdata.Location = New System.Drawing.Point(1226, 680)
        Exitdata.Name = "Exitdata"
        Exitdata.Size = New System.Drawing.Size(80, 30)
        Exitdata.TabIndex = 13
        Exitdata.UseVisualStyleBackColor = True
        '
        'newdataimgtext
        '
        newdataimgtext.AutoSize = True
        newdataimgtext.Location = New System.Drawing.Point(576, 622)
        newdataimgtext.Name = "newdataimgtext"
        newdataimgtext.Size = New System.Drawing.Size(57, 13)
        newdataimgtext.TabIndex = 12
        newdataimgtext.Text = "NOIMAGE"
        '
        'AddDataImage
        '
        AddDataImage.BackgroundImage = My.Resources.Resources.addimage
        AddDataImage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        AddDataImage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        AddDataImage.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        AddDataImage.Location = New System.Drawing.Point(573, 640)
        AddDataImage.Name = "AddDataImage"
        AddDataImage.Size = New System.Drawing.Size(70, 70)
        AddDataImage.TabIndex = 11
        AddDataImage.UseVisualStyleBackColor = True
        '
        'DataAddPic
        '
        DataAddPic.Location = New System.Drawing.Point(573, 30)
        DataAddPic.Name = "DataAddPic"
        DataAddPic.Size = New System.Drawing.Size(710, 583)
        DataAddPic.TabIndex = 10
        DataAddPic.TabStop = False
        '
        'Label64
        '
        Label64.AutoSize = True
        Label64.Location = New System.Drawing.Point(99, 45)
        Label64.Name = "Label64"
        Label64.Size = New System.Drawing.Size(31, 13)
        Label64.TabIndex = 9
        Label64.Text = "Type"
        '
        'Label63
        '
        Label63.AutoSize = True
        Label63.Location = New System.Drawing.Point(104, 187)
        Label63.Name = "Label63"
        Label63.Size = New System.Drawing.Size(25, 13)
        Label63.TabIndex = 8
        Label63.Text = "DIP"
        '
        'Label62
        '
        Label62.AutoSize = True
        Label62.Location = New System.Drawing.Point(72, 141)
        Label62.Name = "Label62"
        Label62.Size = New System.Drawing.Size(60, 13)
        Label62.TabIndex = 7
        Label62.Text = "Description"
        '
        'Label50
        '
        Label50.AutoSize = True
        Label50.Location = New System.Drawing.Point(98, 95)
        Label50.Name = "Label50"
        Label50.Size = New System.Drawing.Size(32, 13)
        Label50.TabIndex = 6
        Label50.Text = "Code"
        '
        'TypeDrop
        '
        TypeDrop.FormattingEnabled = True
        TypeDrop.Items.AddRange(New Object() {"Logic", "CPU", "Ram", "Rom", "Audio", "Other"})
        TypeDrop.Location = New System.Drawing.Point(136, 42)
        TypeDrop.Name = "TypeDrop"
        TypeDrop.Size = New System.Drawing.Size(161, 21)
        TypeDrop.TabIndex = 5
        '
        'DipText
        '
        DipText.Location = New System.Drawing.Point(136, 184)
        DipText.Name = "DipText"
        DipText.Size = New System.Drawing.Size(290, 20)
        DipText.TabIndex = 4
        '
        'Descriptiontext
        '
        Descriptiontext.Location = New System.Drawing.Point(136, 138)
        Descriptiontext.Name = "Descriptiontext"
        Descriptiontext.Size = New System.Drawing.Size(290, 20)
        Descriptiontext.TabIndex = 3
        '
        'CodeText
        '
        CodeText.Location = New System.Drawing.Point(136, 92)
        CodeText.Name = "CodeText"
        CodeText.Size = New System.Drawing.Size(290, 20)
        CodeText.TabIndex = 2
        '
        'CancelDataButt
        '
        CancelDataButt.BackgroundImage = My.Resources.Resources.cancelbutt
        CancelDataButt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        CancelDataButt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CancelDataButt.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        CancelDataButt.Location = New System.Drawing.Point(102, 640)
        CancelDataButt.Name = "CancelDataButt"
        CancelDataButt.Size = New System.Drawing.Size(70, 70)
        CancelDataButt.TabIndex = 1
        CancelDataButt.UseVisualStyleBackColor = True
        '
        'SaveDataButt
        '
        SaveDataButt.BackgroundImage = My.Resources.Resources.saveigbutton1
        SaveDataButt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        SaveDataButt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SaveDataButt.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        SaveDataButt.Location = New System.Drawing.Point(10, 640)
        SaveDataButt.Name = "SaveDataButt"
        SaveDataButt.Size = New System.Drawing.Size(70, 70)
        SaveDataButt.TabIndex = 0
        SaveDataButt.UseVisualStyleBackColor = True
        '
        'RadioButtonAudio
        '
        RadioButtonAudio.AutoSize = True
        RadioButtonAudio.ForeColor = System.Drawing.SystemColors.ControlLightLight
        RadioButtonAudio.Location = New System.Drawing.Point(573, 14)
        RadioButtonAudio.Name = "RadioButtonAudio"
        RadioButtonAudio.Size = New System.Drawing.Size(52, 17)
        RadioButtonAudio.TabIndex = 14
        RadioButtonAudio.TabStop = True
        RadioButtonAudio.Text = "Audio"
        RadioButtonAudio.UseVisualStyleBackColor = True
        '
        'datapicstretch
        '
        datapicstretch.AutoSize = True
        datapicstretch.ForeColor = System.Drawing.SystemColors.ControlLightLight
        datapicstretch.Location = New System.Drawing.Point(1042, 34)
        datapicstretch.Name = "datapicstretch"
        datapicstretch.Size = New System.Drawing.Size(92, 17)
        datapicstretch.TabIndex = 11
        datapicstretch.Text = "Stretch Image"
        datapicstretch.UseVisualStyleBackColor = True
        '
        'Label60
        '
        Label60.AutoSize = True
        Label60.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Label60.Location = New System.Drawing.Point(10, 16)
        Label60.Name = "Label60"
        Label60.Size = New System.Drawing.Size(50, 13)
        Label60.TabIndex = 9
        Label60.Text = "Search :-"
        '
        'datasearch
        '
        datasearch.Location = New System.Drawing.Point(62, 14)
        datasearch.Name = "datasearch"
        datasearch.Size = New System.Drawing.Size(238, 20)
        datasearch.TabIndex = 8
        '
        'RadioButtonram
        '
        RadioButtonram.AutoSize = True
        RadioButtonram.ForeColor = System.Drawing.SystemColors.ControlLightLight
        RadioButtonram.Location = New System.Drawing.Point(462, 15)
        RadioButtonram.Name = "RadioButtonram"
        RadioButtonram.Size = New System.Drawing.Size(49, 17)
        RadioButtonram.TabIndex = 7
        RadioButtonram.TabStop = True
        RadioButtonram.Text = "RAM"
        RadioButtonram.UseVisualStyleBackColor = True
        '
        'RadioButtoncpu
        '
        RadioButtoncpu.AutoSize = True
        RadioButtoncpu.ForeColor = System.Drawing.SystemColors.ControlLightLight
        RadioButtoncpu.Location = New System.Drawing.Point(409, 15)
        RadioButtoncpu.Name = "RadioButtoncpu"
        RadioButtoncpu.Size = New System.Drawing.Size(47, 17)
        RadioButtoncpu.TabIndex = 6
        RadioButtoncpu.TabStop = True
        RadioButtoncpu.Text = "CPU"
        RadioButtoncpu.UseVisualStyleBackColor = True
        '
        'RadioButtonlogic
        '
        RadioButtonlogic.AutoSize = True
        RadioButtonlogic.ForeColor = System.Drawing.SystemColors.ControlLightLight
        RadioButtonlogic.Location = New System.Drawing.Point(352, 15)
        RadioButtonlogic.Name = "RadioButtonlogic"
        RadioButtonlogic.Size = New System.Drawing.Size(51, 17)
        RadioButtonlogic.TabIndex = 5
        RadioButtonlogic.TabStop = True
        RadioButtonlogic.Text = "Logic"
        RadioButtonlogic.UseVisualStyleBackColor = True
        '
        'RadioButtonall
        '
        RadioButtonall.AutoSize = True
        RadioButtonall.ForeColor = System.Drawing.SystemColors.ControlLightLight
        RadioButtonall.Location = New System.Drawing.Point(310, 15)
        RadioButtonall.Name = "RadioButtonall"
        RadioButtonall.Size = New System.Drawing.Size(36, 17)
        RadioButtonall.TabIndex = 4
        RadioButtonall.TabStop = True
        RadioButtonall.Text = "All"
        RadioButtonall.UseVisualStyleBackColor = True
        '
        'DataGridView4
        '
        DataGridView4.AutoGenerateColumns = False
        DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {IDDataGridViewTextBoxColumn2, CodeDataGridViewTextBoxColumn, DescriptionDataGridViewTextBoxColumn1, DIPDataGridViewTextBoxColumn, TypeDataGridViewTextBoxColumn, Spare1DataGridViewTextBoxColumn2, Spare2DataGridViewTextBoxColumn2, Spare3DataGridViewTextBoxColumn2})
        DataGridView4.DataSource = MainBindingSource
        DataGridView4.Location = New System.Drawing.Point(6, 46)
        DataGridView4.Name = "DataGridView4"
        DataGridView4.Size = New System.Drawing.Size(700, 552)
        DataGridView4.TabIndex = 3
        '
        'IDDataGridViewTextBoxColumn2
        '
        IDDataGridViewTextBoxColumn2.DataPropertyName = "ID"
        IDDataGridViewTextBoxColumn2.HeaderText = "ID"
        IDDataGridViewTextBoxColumn2.Name = "IDDataGridViewTextBoxColumn2"
        '
        'CodeDataGridViewTextBoxColumn
        '
        CodeDataGridViewTextBoxColumn.DataPropertyName = "Code"
        CodeDataGridViewTextBoxColumn.HeaderText = "Code"
        CodeDataGridViewTextBoxColumn.Name = "CodeDataGridViewTextBoxColumn"
        '
        'DescriptionDataGridViewTextBoxColumn1
        '
        DescriptionDataGridViewTextBoxColumn1.DataPropertyName = "Description"
        DescriptionDataGridViewTextBoxColumn1.HeaderText = "Description"
        DescriptionDataGridViewTextBoxColumn1.Name = "DescriptionDataGridViewTextBoxColumn1"
        '
        'DIPDataGridViewTextBoxColumn
        '
        DIPDataGridViewTextBoxColumn.DataPropertyName = "DIP"
        DIPDataGridViewTextBoxColumn.HeaderText = "DIP"
        DIPDataGridViewTextBoxColumn.Name = "DIPDataGridViewTextBoxColumn"
        '
        'TypeDataGridViewTextBoxColumn
        '
        TypeDataGridViewTextBoxColumn.DataPropertyName = "Type"
        TypeDataGridViewTextBoxColumn.HeaderText = "Type"
        TypeDataGridViewTextBoxColumn.Name = "TypeDataGridViewTextBoxColumn"
        '
        'Spare1DataGridViewTextBoxColumn2
        '
        Spare1DataGridViewTextBoxColumn2.DataPropertyName = "Spare1"
        Spare1DataGridViewTextBoxColumn2.HeaderText = "Spare1"
        Spare1DataGridViewTextBoxColumn2.Name = "Spare1DataGridViewTextBoxColumn2"
        '
        'Spare2DataGridViewTextBoxColumn2
        '
        Spare2DataGridViewTextBoxColumn2.DataPropertyName = "Spare2"
        Spare2DataGridViewTextBoxColumn2.HeaderText = "Spare2"
        Spare2DataGridViewTextBoxColumn2.Name = "Spare2DataGridViewTextBoxColumn2"
        '
        'Spare3DataGridViewTextBoxColumn2
        '
        Spare3DataGridViewTextBoxColumn2.DataPropertyName = "Spare3"
        Spare3DataGridViewTextBoxColumn2.HeaderText = "Spare3"
        Spare3DataGridViewTextBoxColumn2.Name = "Spare3DataGridViewTextBoxColumn2"
        '
        'MainBindingSource
        '
        MainBindingSource.DataMember = "Main"
        MainBindingSource.DataSource = Me.DatasheetsDataSet
        '
        'DatasheetsDataSet
        '
        Me.DatasheetsDataSet.DataSetName = "DatasheetsDataSet"
        Me.DatasheetsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LSvalue
        '
        LSvalue.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        LSvalue.Location = New System.Drawing.Point(737, 29)
        LSvalue.Name = "LSvalue"
        LSvalue.Size = New System.Drawing.Size(119, 20)
        LSvalue.TabIndex = 0
        '
        'notestext2
        '
        notestext2.Location = New System.Drawing.Point(10, 618)
        notestext2.Name = "notestext2"
        notestext2.Size = New System.Drawing.Size(351, 92)
        notestext2.TabIndex = 18
        notestext2.Text = ""
        '
        'Label129
        '
        Label129.AutoSize = True
        Label129.Location = New System.Drawing.Point(178, 602)
        Label129.Name = "Label129"
        Label129.Size = New System.Drawing.Size(30, 13)
        Label129.TabIndex = 18
        Label129.Text = "Note"
        '
        'RadioButtonOther
        '
        RadioButtonOther.AutoSize = True
        RadioButtonOther.ForeColor = System.Drawing.SystemColors.ControlLightLight
        RadioButtonOther.Location = New System.Drawing.Point(631, 14)
        RadioButtonOther.Name = "RadioButtonOther"
        RadioButtonOther.Size = New System.Drawing.Size(51, 17)
        RadioButtonOther.TabIndex = 20
        RadioButtonOther.TabStop = True
        RadioButtonOther.Text = "Other"
        RadioButtonOther.UseVisualStyleBackColor = True
    End Sub

End Class
