Public Class Screen1
    ''' <summary>
    ''' The folder the installer runs from; the payload folders are looked for under it.
    ''' </summary>
    Public appPath As String = Application.StartupPath
    ''' <summary>
    ''' "Full" for a full install; any other value runs an upgrade.
    ''' </summary>
    Public [type] As String = "Full"
    ''' <summary>
    ''' 0 until the installer closes on purpose, then no closing check asks again.
    ''' </summary>
    Public forceclose As Integer = 0

    Private Sub Screen1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Syvovex Installer - V1.0"
        Me.CenterToScreen()
        fullradio.Checked = True
    End Sub

    Private Sub Nextbutt_Click(sender As Object, e As EventArgs) Handles Nextbutt.Click
        If fullradio.Checked Then
            [type] = "Full"
        Else
            [type] = "Upgrade"
        End If
        Me.Hide()
        Screen2.Show()
    End Sub

    Private Sub cancelbutt_Click(sender As Object, e As EventArgs) Handles cancelbutt.Click
        Me.Close()
    End Sub

    Private Sub Screen1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If forceclose = 0 Then
            Dim result As DialogResult = MessageBox.Show("Are You Sure You Want To exit ?", "EXIT", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = DialogResult.Yes Then
                forceclose = 1
            Else
                e.Cancel = True
            End If
        End If
    End Sub

End Class
