''' <summary>
''' Final installer step: Finish or closing the window sets Screen1.forceclose to 1 before closing
''' Screen1, so no exit confirmation is asked.
''' </summary>
Public Class screen4

    Private Sub screen4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Syvovex Installer - V1.0"
        Me.CenterToScreen()
    End Sub

    Private Sub Finishbutt_Click(sender As Object, e As EventArgs) Handles Finishbutt.Click
        Screen1.forceclose = 1
        Screen1.Close()
    End Sub

    Private Sub screen4_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' After Finish, forceclose is already 1, so nothing more runs here.
        If Screen1.forceclose = 0 Then
            Screen1.forceclose = 1
            Screen1.Close()
        End If
    End Sub

End Class
