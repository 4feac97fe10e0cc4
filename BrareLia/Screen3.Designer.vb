<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Screen3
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Screen3))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.installbutt = New System.Windows.Forms.Button()
        Me.cancelbutt = New System.Windows.Forms.Button()
        Me.Backbutt = New System.Windows.Forms.Button()
        Me.doneyet = New System.Windows.Forms.ProgressBar()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.bepatient = New System.Windows.Forms.Label()
        Me.deskmsg = New System.Windows.Forms.Label()
        Me.startmsg = New System.Windows.Forms.Label()
        Me.settingsfind = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Nextbutt = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(351, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(307, 39)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Ok Almost There" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Software Directory Will Be c:\programdata" & _
    "\syvovex ArcadeBase"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'installbutt
        '
        Me.installbutt.Location = New System.Drawing.Point(657, 326)
        Me.installbutt.Name = "installbutt"
        Me.installbutt.Size = New System.Drawing.Size(75, 23)
        Me.installbutt.TabIndex = 3
        Me.installbutt.Text = "Install"
        Me.installbutt.UseVisualStyleBackColor = True
        '
        'cancelbutt
        '
        Me.cancelbutt.Location = New System.Drawing.Point(576, 327)
        Me.cancelbutt.Name = "cancelbutt"
        Me.cancelbutt.Size = New System.Drawing.Size(75, 23)
        Me.cancelbutt.TabIndex = 4
        Me.cancelbutt.Text = "Cancel"
        Me.cancelbutt.UseVisualStyleBackColor = True
        '
        'Backbutt
        '
        Me.Backbutt.Location = New System.Drawing.Point(495, 327)
        Me.Backbutt.Name = "Backbutt"
        Me.Backbutt.Size = New System.Drawing.Size(75, 23)
        Me.Backbutt.TabIndex = 5
        Me.Backbutt.Text = "Back"
        Me.Backbutt.UseVisualStyleBackColor = True
        '
        'doneyet
        '
        Me.doneyet.Location = New System.Drawing.Point(323, 201)
        Me.doneyet.Name = "doneyet"
        Me.doneyet.Size = New System.Drawing.Size(363, 23)
        Me.doneyet.Step = 1
        Me.doneyet.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(316, 227)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(21, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "0%"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(670, 227)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "100%"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(490, 227)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(27, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "50%"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(398, 227)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(27, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "25%"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(583, 227)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(27, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "75%"
        '
        'bepatient
        '
        Me.bepatient.AutoSize = True
        Me.bepatient.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bepatient.Location = New System.Drawing.Point(386, 162)
        Me.bepatient.Name = "bepatient"
        Me.bepatient.Size = New System.Drawing.Size(265, 18)
        Me.bepatient.TabIndex = 12
        Me.bepatient.Text = "Installing - Please Wait ................"
        '
        'deskmsg
        '
        Me.deskmsg.AutoSize = True
        Me.deskmsg.Location = New System.Drawing.Point(351, 78)
        Me.deskmsg.Name = "deskmsg"
        Me.deskmsg.Size = New System.Drawing.Size(221, 13)
        Me.deskmsg.TabIndex = 13
        Me.deskmsg.Text = "You Have Chosen To Create A Desktop Icon"
        '
        'startmsg
        '
        Me.startmsg.AutoSize = True
        Me.startmsg.Location = New System.Drawing.Point(351, 107)
        Me.startmsg.Name = "startmsg"
        Me.startmsg.Size = New System.Drawing.Size(232, 13)
        Me.startmsg.TabIndex = 14
        Me.startmsg.Text = "You Have Chosen To Create A Start menu Icon"
        '
        'settingsfind
        '
        Me.settingsfind.Enabled = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.install
        Me.PictureBox1.InitialImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(198, 338)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(213, 334)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(212, 16)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "support@installer.example"
        '
        'Timer1
        '
        '
        'Timer2
        '
        '
        'Nextbutt
        '
        Me.Nextbutt.Location = New System.Drawing.Point(657, 326)
        Me.Nextbutt.Name = "Nextbutt"
        Me.Nextbutt.Size = New System.Drawing.Size(75, 23)
        Me.Nextbutt.TabIndex = 16
        Me.Nextbutt.Text = "Next"
        Me.Nextbutt.UseVisualStyleBackColor = True
        '
        'Screen3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(744, 361)
        Me.Controls.Add(Me.Nextbutt)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.startmsg)
        Me.Controls.Add(Me.deskmsg)
        Me.Controls.Add(Me.bepatient)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.doneyet)
        Me.Controls.Add(Me.Backbutt)
        Me.Controls.Add(Me.cancelbutt)
        Me.Controls.Add(Me.installbutt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Screen3"
        Me.Text = "Screen3"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents installbutt As Button
    Friend WithEvents cancelbutt As Button
    Friend WithEvents Backbutt As Button
    Friend WithEvents doneyet As ProgressBar
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents bepatient As Label
    Friend WithEvents deskmsg As Label
    Friend WithEvents startmsg As Label
    Friend WithEvents settingsfind As Timer
    Friend WithEvents Label7 As Label
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Timer2 As Timer
    Friend WithEvents Nextbutt As Button
End Class
