<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Extras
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Extras))
        Me.Joinbutt = New System.Windows.Forms.Button()
        Me.CompareButt = New System.Windows.Forms.Button()
        Me.DetailsButt = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Createdummybutt = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dummysizedrop = New System.Windows.Forms.ComboBox()
        Me.dummyfilelocation = New System.Windows.Forms.TextBox()
        Me.DummyButt = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Checksumtext = New System.Windows.Forms.TextBox()
        Me.SHA1Text = New System.Windows.Forms.TextBox()
        Me.CRC32btext = New System.Windows.Forms.TextBox()
        Me.selectdetailfile = New System.Windows.Forms.Button()
        Me.detailfiletext = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.joinfilename = New System.Windows.Forms.TextBox()
        Me.Joinoutputbutt = New System.Windows.Forms.Button()
        Me.joinoutputtext = New System.Windows.Forms.TextBox()
        Me.joininputbutt = New System.Windows.Forms.Button()
        Me.joininputtext = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.compfile2text = New System.Windows.Forms.TextBox()
        Me.compfile2 = New System.Windows.Forms.Button()
        Me.compfile1 = New System.Windows.Forms.Button()
        Me.compfile1text = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Splitsize = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.splitoutputname = New System.Windows.Forms.TextBox()
        Me.splitfileoutputbutt = New System.Windows.Forms.Button()
        Me.splitfileoutputtext = New System.Windows.Forms.TextBox()
        Me.splitfileinputbutt = New System.Windows.Forms.Button()
        Me.splitfiletext = New System.Windows.Forms.TextBox()
        Me.splitdrop = New System.Windows.Forms.ComboBox()
        Me.Splitbutt = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Joinbutt
        '
        Me.Joinbutt.BackgroundImage = My.Resources.Resources.rom_go
        Me.Joinbutt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Joinbutt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Joinbutt.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Joinbutt.Location = New System.Drawing.Point(136, 163)
        Me.Joinbutt.Name = "Joinbutt"
        Me.Joinbutt.Size = New System.Drawing.Size(100, 43)
        Me.Joinbutt.TabIndex = 1
        Me.Joinbutt.UseVisualStyleBackColor = True
        '
        'CompareButt
        '
        Me.CompareButt.BackgroundImage = My.Resources.Resources.rom_go
        Me.CompareButt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CompareButt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CompareButt.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CompareButt.Location = New System.Drawing.Point(135, 138)
        Me.CompareButt.Name = "CompareButt"
        Me.CompareButt.Size = New System.Drawing.Size(100, 43)
        Me.CompareButt.TabIndex = 2
        Me.CompareButt.UseVisualStyleBackColor = True
        '
        'DetailsButt
        '
        Me.DetailsButt.BackgroundImage = My.Resources.Resources.rom_go
        Me.DetailsButt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DetailsButt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DetailsButt.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DetailsButt.Location = New System.Drawing.Point(136, 77)
        Me.DetailsButt.Name = "DetailsButt"
        Me.DetailsButt.Size = New System.Drawing.Size(100, 43)
        Me.DetailsButt.TabIndex = 3
        Me.DetailsButt.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.GroupBox1.Controls.Add(Me.GroupBox6)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.GroupBox5)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(776, 616)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Createdummybutt)
        Me.GroupBox6.Controls.Add(Me.Label1)
        Me.GroupBox6.Controls.Add(Me.dummysizedrop)
        Me.GroupBox6.Controls.Add(Me.dummyfilelocation)
        Me.GroupBox6.Controls.Add(Me.DummyButt)
        Me.GroupBox6.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.GroupBox6.Location = New System.Drawing.Point(202, 463)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(372, 147)
        Me.GroupBox6.TabIndex = 3
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Create Dummy File"
        '
        'Createdummybutt
        '
        Me.Createdummybutt.BackgroundImage = My.Resources.Resources.rom_go
        Me.Createdummybutt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Createdummybutt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Createdummybutt.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Createdummybutt.Location = New System.Drawing.Point(136, 96)
        Me.Createdummybutt.Name = "Createdummybutt"
        Me.Createdummybutt.Size = New System.Drawing.Size(100, 43)
        Me.Createdummybutt.TabIndex = 18
        Me.Createdummybutt.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(212, 74)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(21, 13)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "KB"
        '
        'dummysizedrop
        '
        Me.dummysizedrop.FormattingEnabled = True
        Me.dummysizedrop.Items.AddRange(New Object() {"32", "64", "128", "256", "512", "1024", "2048", "4096"})
        Me.dummysizedrop.Location = New System.Drawing.Point(139, 69)
        Me.dummysizedrop.Name = "dummysizedrop"
        Me.dummysizedrop.Size = New System.Drawing.Size(67, 21)
        Me.dummysizedrop.TabIndex = 16
        Me.dummysizedrop.Text = "32"
        '
        'dummyfilelocation
        '
        Me.dummyfilelocation.Location = New System.Drawing.Point(6, 42)
        Me.dummyfilelocation.Name = "dummyfilelocation"
        Me.dummyfilelocation.Size = New System.Drawing.Size(360, 20)
        Me.dummyfilelocation.TabIndex = 15
        '
        'DummyButt
        '
        Me.DummyButt.BackgroundImage = My.Resources.Resources.rom_output
        Me.DummyButt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DummyButt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DummyButt.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DummyButt.Location = New System.Drawing.Point(136, 14)
        Me.DummyButt.Name = "DummyButt"
        Me.DummyButt.Size = New System.Drawing.Size(100, 23)
        Me.DummyButt.TabIndex = 1
        Me.DummyButt.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.Checksumtext)
        Me.GroupBox4.Controls.Add(Me.SHA1Text)
        Me.GroupBox4.Controls.Add(Me.CRC32btext)
        Me.GroupBox4.Controls.Add(Me.selectdetailfile)
        Me.GroupBox4.Controls.Add(Me.detailfiletext)
        Me.GroupBox4.Controls.Add(Me.DetailsButt)
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.GroupBox4.Location = New System.Drawing.Point(398, 241)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(372, 216)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Check Files Checksums"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 183)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 13)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "CHECKSUM"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(35, 157)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "SHA1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(22, 131)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "CRC32B"
        '
        'Checksumtext
        '
        Me.Checksumtext.Location = New System.Drawing.Point(72, 180)
        Me.Checksumtext.Name = "Checksumtext"
        Me.Checksumtext.Size = New System.Drawing.Size(296, 20)
        Me.Checksumtext.TabIndex = 10
        '
        'SHA1Text
        '
        Me.SHA1Text.Location = New System.Drawing.Point(72, 154)
        Me.SHA1Text.Name = "SHA1Text"
        Me.SHA1Text.Size = New System.Drawing.Size(296, 20)
        Me.SHA1Text.TabIndex = 9
        '
        'CRC32btext
        '
        Me.CRC32btext.Location = New System.Drawing.Point(72, 128)
        Me.CRC32btext.Name = "CRC32btext"
        Me.CRC32btext.Size = New System.Drawing.Size(296, 20)
        Me.CRC32btext.TabIndex = 7
        '
        'selectdetailfile
        '
        Me.selectdetailfile.BackgroundImage = My.Resources.Resources.rom_input
        Me.selectdetailfile.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.selectdetailfile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.selectdetailfile.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.selectdetailfile.Location = New System.Drawing.Point(136, 19)
        Me.selectdetailfile.Name = "selectdetailfile"
        Me.selectdetailfile.Size = New System.Drawing.Size(100, 25)
        Me.selectdetailfile.TabIndex = 6
        Me.selectdetailfile.UseVisualStyleBackColor = True
        '
        'detailfiletext
        '
        Me.detailfiletext.Location = New System.Drawing.Point(6, 49)
        Me.detailfiletext.Name = "detailfiletext"
        Me.detailfiletext.Size = New System.Drawing.Size(360, 20)
        Me.detailfiletext.TabIndex = 5
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Me.joinfilename)
        Me.GroupBox5.Controls.Add(Me.Joinoutputbutt)
        Me.GroupBox5.Controls.Add(Me.Joinbutt)
        Me.GroupBox5.Controls.Add(Me.joinoutputtext)
        Me.GroupBox5.Controls.Add(Me.joininputbutt)
        Me.GroupBox5.Controls.Add(Me.joininputtext)
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.GroupBox5.Location = New System.Drawing.Point(6, 241)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(372, 216)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Join Rom"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(91, 137)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(89, 13)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "Output File Name"
        '
        'joinfilename
        '
        Me.joinfilename.Location = New System.Drawing.Point(186, 134)
        Me.joinfilename.Name = "joinfilename"
        Me.joinfilename.Size = New System.Drawing.Size(96, 20)
        Me.joinfilename.TabIndex = 25
        Me.joinfilename.Text = "Join"
        '
        'Joinoutputbutt
        '
        Me.Joinoutputbutt.BackgroundImage = My.Resources.Resources.rom_output
        Me.Joinoutputbutt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Joinoutputbutt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Joinoutputbutt.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Joinoutputbutt.Location = New System.Drawing.Point(136, 74)
        Me.Joinoutputbutt.Name = "Joinoutputbutt"
        Me.Joinoutputbutt.Size = New System.Drawing.Size(100, 25)
        Me.Joinoutputbutt.TabIndex = 26
        Me.Joinoutputbutt.UseVisualStyleBackColor = True
        '
        'joinoutputtext
        '
        Me.joinoutputtext.Location = New System.Drawing.Point(6, 103)
        Me.joinoutputtext.Name = "joinoutputtext"
        Me.joinoutputtext.Size = New System.Drawing.Size(360, 20)
        Me.joinoutputtext.TabIndex = 27
        '
        'joininputbutt
        '
        Me.joininputbutt.BackgroundImage = My.Resources.Resources.rom_input
        Me.joininputbutt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.joininputbutt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.joininputbutt.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.joininputbutt.Location = New System.Drawing.Point(136, 14)
        Me.joininputbutt.Name = "joininputbutt"
        Me.joininputbutt.Size = New System.Drawing.Size(100, 25)
        Me.joininputbutt.TabIndex = 24
        Me.joininputbutt.UseVisualStyleBackColor = True
        '
        'joininputtext
        '
        Me.joininputtext.Location = New System.Drawing.Point(6, 48)
        Me.joininputtext.Name = "joininputtext"
        Me.joininputtext.Size = New System.Drawing.Size(360, 20)
        Me.joininputtext.TabIndex = 25
        Me.joininputtext.Text = "Please Select An Input File To Join"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.compfile2text)
        Me.GroupBox3.Controls.Add(Me.compfile2)
        Me.GroupBox3.Controls.Add(Me.compfile1)
        Me.GroupBox3.Controls.Add(Me.compfile1text)
        Me.GroupBox3.Controls.Add(Me.CompareButt)
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.GroupBox3.Location = New System.Drawing.Point(398, 19)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(372, 216)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Compare Roms"
        '
        'compfile2text
        '
        Me.compfile2text.Location = New System.Drawing.Point(6, 103)
        Me.compfile2text.Name = "compfile2text"
        Me.compfile2text.Size = New System.Drawing.Size(360, 20)
        Me.compfile2text.TabIndex = 6
        '
        'compfile2
        '
        Me.compfile2.BackgroundImage = My.Resources.Resources.rom_file2
        Me.compfile2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.compfile2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.compfile2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.compfile2.Location = New System.Drawing.Point(136, 71)
        Me.compfile2.Name = "compfile2"
        Me.compfile2.Size = New System.Drawing.Size(100, 25)
        Me.compfile2.TabIndex = 5
        Me.compfile2.UseVisualStyleBackColor = True
        '
        'compfile1
        '
        Me.compfile1.BackgroundImage = My.Resources.Resources.rom_file1
        Me.compfile1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.compfile1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.compfile1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.compfile1.Location = New System.Drawing.Point(136, 12)
        Me.compfile1.Name = "compfile1"
        Me.compfile1.Size = New System.Drawing.Size(100, 25)
        Me.compfile1.TabIndex = 4
        Me.compfile1.UseVisualStyleBackColor = True
        '
        'compfile1text
        '
        Me.compfile1text.Location = New System.Drawing.Point(6, 44)
        Me.compfile1text.Name = "compfile1text"
        Me.compfile1text.Size = New System.Drawing.Size(360, 20)
        Me.compfile1text.TabIndex = 3
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Splitsize)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.splitoutputname)
        Me.GroupBox2.Controls.Add(Me.splitfileoutputbutt)
        Me.GroupBox2.Controls.Add(Me.splitfileoutputtext)
        Me.GroupBox2.Controls.Add(Me.splitfileinputbutt)
        Me.GroupBox2.Controls.Add(Me.splitfiletext)
        Me.GroupBox2.Controls.Add(Me.splitdrop)
        Me.GroupBox2.Controls.Add(Me.Splitbutt)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.GroupBox2.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(372, 216)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Split Rom"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(81, 128)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(21, 13)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "KB"
        '
        'Splitsize
        '
        Me.Splitsize.AutoSize = True
        Me.Splitsize.Location = New System.Drawing.Point(34, 196)
        Me.Splitsize.Name = "Splitsize"
        Me.Splitsize.Size = New System.Drawing.Size(39, 13)
        Me.Splitsize.TabIndex = 23
        Me.Splitsize.Text = "Label6"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(113, 128)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(89, 13)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "Output File Name"
        '
        'splitoutputname
        '
        Me.splitoutputname.Location = New System.Drawing.Point(208, 124)
        Me.splitoutputname.Name = "splitoutputname"
        Me.splitoutputname.Size = New System.Drawing.Size(158, 20)
        Me.splitoutputname.TabIndex = 22
        Me.splitoutputname.Text = "Split"
        '
        'splitfileoutputbutt
        '
        Me.splitfileoutputbutt.BackgroundImage = My.Resources.Resources.rom_output
        Me.splitfileoutputbutt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.splitfileoutputbutt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.splitfileoutputbutt.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.splitfileoutputbutt.Location = New System.Drawing.Point(131, 65)
        Me.splitfileoutputbutt.Name = "splitfileoutputbutt"
        Me.splitfileoutputbutt.Size = New System.Drawing.Size(110, 25)
        Me.splitfileoutputbutt.TabIndex = 20
        Me.splitfileoutputbutt.UseVisualStyleBackColor = True
        '
        'splitfileoutputtext
        '
        Me.splitfileoutputtext.Location = New System.Drawing.Point(6, 94)
        Me.splitfileoutputtext.Name = "splitfileoutputtext"
        Me.splitfileoutputtext.Size = New System.Drawing.Size(360, 20)
        Me.splitfileoutputtext.TabIndex = 21
        '
        'splitfileinputbutt
        '
        Me.splitfileinputbutt.BackgroundImage = My.Resources.Resources.rom_input
        Me.splitfileinputbutt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.splitfileinputbutt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.splitfileinputbutt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.splitfileinputbutt.Location = New System.Drawing.Point(131, 12)
        Me.splitfileinputbutt.Name = "splitfileinputbutt"
        Me.splitfileinputbutt.Size = New System.Drawing.Size(110, 25)
        Me.splitfileinputbutt.TabIndex = 7
        Me.splitfileinputbutt.UseVisualStyleBackColor = True
        '
        'splitfiletext
        '
        Me.splitfiletext.Location = New System.Drawing.Point(6, 41)
        Me.splitfiletext.Name = "splitfiletext"
        Me.splitfiletext.Size = New System.Drawing.Size(360, 20)
        Me.splitfiletext.TabIndex = 7
        Me.splitfiletext.Text = "Please Select An Input File To Split" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'splitdrop
        '
        Me.splitdrop.FormattingEnabled = True
        Me.splitdrop.Items.AddRange(New Object() {"32", "64", "128", "256", "512", "1024", "2048", "4096"})
        Me.splitdrop.Location = New System.Drawing.Point(6, 123)
        Me.splitdrop.Name = "splitdrop"
        Me.splitdrop.Size = New System.Drawing.Size(73, 21)
        Me.splitdrop.TabIndex = 19
        Me.splitdrop.Text = "32"
        '
        'Splitbutt
        '
        Me.Splitbutt.BackgroundImage = My.Resources.Resources.rom_go
        Me.Splitbutt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Splitbutt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Splitbutt.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Splitbutt.Location = New System.Drawing.Point(125, 152)
        Me.Splitbutt.Name = "Splitbutt"
        Me.Splitbutt.Size = New System.Drawing.Size(100, 43)
        Me.Splitbutt.TabIndex = 0
        Me.Splitbutt.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Extras
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(800, 640)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Extras"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Rom Tools"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Splitbutt As Button
    Friend WithEvents Joinbutt As Button
    Friend WithEvents CompareButt As Button
    Friend WithEvents DetailsButt As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents compfile2text As TextBox
    Friend WithEvents compfile2 As Button
    Friend WithEvents compfile1 As Button
    Friend WithEvents compfile1text As TextBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents selectdetailfile As Button
    Friend WithEvents detailfiletext As TextBox
    Friend WithEvents CRC32btext As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Checksumtext As TextBox
    Friend WithEvents SHA1Text As TextBox
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents dummyfilelocation As TextBox
    Friend WithEvents DummyButt As Button
    Friend WithEvents Createdummybutt As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents dummysizedrop As ComboBox
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents splitfileinputbutt As Button
    Friend WithEvents splitfiletext As TextBox
    Friend WithEvents splitdrop As ComboBox
    Friend WithEvents splitfileoutputbutt As Button
    Friend WithEvents splitfileoutputtext As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents splitoutputname As TextBox
    Friend WithEvents Splitsize As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents joinfilename As TextBox
    Friend WithEvents Joinoutputbutt As Button
    Friend WithEvents joinoutputtext As TextBox
    Friend WithEvents joininputbutt As Button
    Friend WithEvents joininputtext As TextBox
End Class
