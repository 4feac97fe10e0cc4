<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Screen2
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
        Me.deskcheck = New System.Windows.Forms.CheckBox()
        Me.startcheck = New System.Windows.Forms.CheckBox()
        Me.Backbutt = New System.Windows.Forms.Button()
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
        Me.Label1.Size = New System.Drawing.Size(307, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Please Choose Which Icons To Create"
        '
        'deskcheck
        '
        Me.deskcheck.AutoSize = True
        Me.deskcheck.Checked = True
        Me.deskcheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.deskcheck.Location = New System.Drawing.Point(354, 80)
        Me.deskcheck.Name = "deskcheck"
        Me.deskcheck.Size = New System.Drawing.Size(130, 17)
        Me.deskcheck.TabIndex = 2
        Me.deskcheck.Text = "Create A Desktop Icon"
        Me.deskcheck.UseVisualStyleBackColor = True
        '
        'startcheck
        '
        Me.startcheck.AutoSize = True
        Me.startcheck.Checked = True
        Me.startcheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.startcheck.Location = New System.Drawing.Point(354, 110)
        Me.startcheck.Name = "startcheck"
        Me.startcheck.Size = New System.Drawing.Size(145, 17)
        Me.startcheck.TabIndex = 3
        Me.startcheck.Text = "Create A Start Menu Icon"
        Me.startcheck.UseVisualStyleBackColor = True
        '
        'Backbutt
        '
        Me.Backbutt.Location = New System.Drawing.Point(495, 327)
        Me.Backbutt.Name = "Backbutt"
        Me.Backbutt.Size = New System.Drawing.Size(75, 23)
        Me.Backbutt.TabIndex = 4
        Me.Backbutt.Text = "Back"
        Me.Backbutt.UseVisualStyleBackColor = True
        '
        'cancelbutt
        '
        Me.cancelbutt.Location = New System.Drawing.Point(576, 327)
        Me.cancelbutt.Name = "cancelbutt"
        Me.cancelbutt.Size = New System.Drawing.Size(75, 23)
        Me.cancelbutt.TabIndex = 5
        Me.cancelbutt.Text = "Cancel"
        Me.cancelbutt.UseVisualStyleBackColor = True
        '
        'Nextbutt
        '
        Me.Nextbutt.Location = New System.Drawing.Point(657, 326)
        Me.Nextbutt.Name = "Nextbutt"
        Me.Nextbutt.Size = New System.Drawing.Size(75, 23)
        Me.Nextbutt.TabIndex = 6
        Me.Nextbutt.Text = "Next"
        Me.Nextbutt.UseVisualStyleBackColor = True
        '
        'Screen2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(744, 361)
        Me.Controls.Add(Me.Nextbutt)
        Me.Controls.Add(Me.cancelbutt)
        Me.Controls.Add(Me.Backbutt)
        Me.Controls.Add(Me.startcheck)
        Me.Controls.Add(Me.deskcheck)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Screen2"
        Me.Text = "Screen2"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents deskcheck As CheckBox
    Friend WithEvents startcheck As CheckBox
    Friend WithEvents Backbutt As Button
    Friend WithEvents cancelbutt As Button
    Friend WithEvents Nextbutt As Button
End Class
