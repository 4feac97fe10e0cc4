<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Screen1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Screen3))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.fullradio = New System.Windows.Forms.RadioButton()
        Me.upgraderadio = New System.Windows.Forms.RadioButton()
        Me.cancelbutt = New System.Windows.Forms.Button()
        Me.Nextbutt = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.install
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(198, 338)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(351, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(307, 39)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Welcome To The Syvovex ArcadeBase Installer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Please Choose The Type Of Install"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'fullradio
        '
        Me.fullradio.AutoSize = True
        Me.fullradio.Location = New System.Drawing.Point(354, 110)
        Me.fullradio.Name = "fullradio"
        Me.fullradio.Size = New System.Drawing.Size(79, 17)
        Me.fullradio.TabIndex = 2
        Me.fullradio.Text = "Full Install"
        Me.fullradio.UseVisualStyleBackColor = True
        '
        'upgraderadio
        '
        Me.upgraderadio.AutoSize = True
        Me.upgraderadio.Location = New System.Drawing.Point(354, 140)
        Me.upgraderadio.Name = "upgraderadio"
        Me.upgraderadio.Size = New System.Drawing.Size(176, 17)
        Me.upgraderadio.TabIndex = 3
        Me.upgraderadio.Text = "Upgrade An Existing Install"
        Me.upgraderadio.UseVisualStyleBackColor = True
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
        'Nextbutt
        '
        Me.Nextbutt.Location = New System.Drawing.Point(657, 326)
        Me.Nextbutt.Name = "Nextbutt"
        Me.Nextbutt.Size = New System.Drawing.Size(75, 23)
        Me.Nextbutt.TabIndex = 5
        Me.Nextbutt.Text = "Next"
        Me.Nextbutt.UseVisualStyleBackColor = True
        '
        'Screen1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(744, 361)
        Me.Controls.Add(Me.Nextbutt)
        Me.Controls.Add(Me.cancelbutt)
        Me.Controls.Add(Me.upgraderadio)
        Me.Controls.Add(Me.fullradio)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Screen1"
        Me.Text = "Screen1"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents fullradio As RadioButton
    Friend WithEvents upgraderadio As RadioButton
    Friend WithEvents cancelbutt As Button
    Friend WithEvents Nextbutt As Button
End Class
