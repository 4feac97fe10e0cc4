<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Registration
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Registration))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.actkeybox = New System.Windows.Forms.TextBox()
        Me.Keyreqbox = New System.Windows.Forms.TextBox()
        Me.Serialbox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Info = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.HelpButt = New System.Windows.Forms.Button()
        Me.Resetbutt = New System.Windows.Forms.Button()
        Me.Activatebutt = New System.Windows.Forms.Button()
        Me.Generatebutt = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(48, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Serial Number"
        '
        'actkeybox
        '
        Me.actkeybox.Location = New System.Drawing.Point(127, 126)
        Me.actkeybox.Name = "actkeybox"
        Me.actkeybox.Size = New System.Drawing.Size(230, 20)
        Me.actkeybox.TabIndex = 1
        '
        'Keyreqbox
        '
        Me.Keyreqbox.Location = New System.Drawing.Point(127, 89)
        Me.Keyreqbox.Name = "Keyreqbox"
        Me.Keyreqbox.Size = New System.Drawing.Size(230, 20)
        Me.Keyreqbox.TabIndex = 2
        '
        'Serialbox
        '
        Me.Serialbox.Location = New System.Drawing.Point(127, 50)
        Me.Serialbox.Name = "Serialbox"
        Me.Serialbox.Size = New System.Drawing.Size(230, 20)
        Me.Serialbox.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(53, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Key Request"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(46, 129)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Activation Key"
        '
        'Info
        '
        Me.Info.AutoSize = True
        Me.Info.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Info.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Info.Location = New System.Drawing.Point(49, 13)
        Me.Info.Name = "Info"
        Me.Info.Size = New System.Drawing.Size(408, 15)
        Me.Info.TabIndex = 7
        Me.Info.Text = "Welcome - Please enter your serial number and click Generate"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Location = New System.Drawing.Point(165, 163)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(151, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "support@mail.example"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'HelpButt
        '
        Me.HelpButt.BackgroundImage = My.Resources.Resources.helpbutt
        Me.HelpButt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HelpButt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HelpButt.Location = New System.Drawing.Point(426, 162)
        Me.HelpButt.Name = "HelpButt"
        Me.HelpButt.Size = New System.Drawing.Size(70, 70)
        Me.HelpButt.TabIndex = 11
        Me.HelpButt.UseVisualStyleBackColor = True
        '
        'Resetbutt
        '
        Me.Resetbutt.BackgroundImage = My.Resources.Resources.reg_resetformbutt
        Me.Resetbutt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Resetbutt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Resetbutt.Location = New System.Drawing.Point(187, 194)
        Me.Resetbutt.Name = "Resetbutt"
        Me.Resetbutt.Size = New System.Drawing.Size(100, 25)
        Me.Resetbutt.TabIndex = 9
        Me.Resetbutt.UseVisualStyleBackColor = True
        '
        'Activatebutt
        '
        Me.Activatebutt.BackgroundImage = My.Resources.Resources.REG_activatebutt
        Me.Activatebutt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Activatebutt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Activatebutt.Location = New System.Drawing.Point(363, 125)
        Me.Activatebutt.Name = "Activatebutt"
        Me.Activatebutt.Size = New System.Drawing.Size(100, 25)
        Me.Activatebutt.TabIndex = 8
        Me.Activatebutt.UseVisualStyleBackColor = True
        '
        'Generatebutt
        '
        Me.Generatebutt.BackgroundImage = My.Resources.Resources.reg_Generatbutt
        Me.Generatebutt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Generatebutt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Generatebutt.Location = New System.Drawing.Point(363, 47)
        Me.Generatebutt.Name = "Generatebutt"
        Me.Generatebutt.Size = New System.Drawing.Size(100, 25)
        Me.Generatebutt.TabIndex = 6
        Me.Generatebutt.UseVisualStyleBackColor = True
        '
        'Registration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(508, 245)
        Me.Controls.Add(Me.HelpButt)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Resetbutt)
        Me.Controls.Add(Me.Activatebutt)
        Me.Controls.Add(Me.Info)
        Me.Controls.Add(Me.Generatebutt)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Serialbox)
        Me.Controls.Add(Me.Keyreqbox)
        Me.Controls.Add(Me.actkeybox)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Registration"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Registration"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents actkeybox As TextBox
    Friend WithEvents Keyreqbox As TextBox
    Friend WithEvents Serialbox As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Generatebutt As Button
    Friend WithEvents Info As Label
    Friend WithEvents Activatebutt As Button
    Friend WithEvents Resetbutt As Button
    Friend WithEvents Label4 As Label
    Friend WithEvents HelpButt As Button
End Class
