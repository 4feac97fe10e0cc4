''' <summary>
''' Second installer step: stores the desktop and start-menu icon choices as 1 or 0 for Screen3,
''' moves between Screen1 and Screen3 by hiding and showing forms, and sends Cancel and closing
''' through Screen1's exit confirmation.
''' </summary>
Public Class Screen2
    ''' <summary>
    ''' 1 when the icon is chosen, else 0; Screen3 reads both.
    ''' </summary>
    Public deskicon As Integer = 1
    Public starticon As Integer = 1

    Private Sub Screen2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Syvovex Installer - V1.0"
        Me.CenterToScreen()
    End Sub

    Private Sub Nextbutt_Click(sender As Object, e As EventArgs) Handles Nextbutt.Click
        deskicon = If(deskcheck.Checked, 1, 0)
        starticon = If(startcheck.Checked, 1, 0)
        Me.Hide()
        Screen3.Show()
    End Sub

    Private Sub Backbutt_Click(sender As Object, e As EventArgs) Handles Backbutt.Click
        Me.Hide()
        Screen1.Show()
    End Sub

    Private Sub cancelbutt_Click(sender As Object, e As EventArgs) Handles cancelbutt.Click
        Screen1.Close()
    End Sub

    Private Sub Screen2_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Screen1.forceclose = 0 Then
            Screen1.Close()
            ' Screen1.Close asks the user; Yes sets forceclose to 1 and lets this form close too,
            ' while No leaves it 0 and keeps this form open.
            e.Cancel = Screen1.forceclose = 0
        End If
    End Sub

End Class
