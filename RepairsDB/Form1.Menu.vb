Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ' File menu: closing the main window ends the program.
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ' The menu item and the Settings button open the same window; it reads Form1's values as it loads.
    Private Sub MainSettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MainSettingsToolStripMenuItem.Click, Settingsbutt.Click
        TheSettings.Show()
    End Sub

    Private Sub BackupDatabaseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BackupDatabaseToolStripMenuItem.Click
        Backups.Show()
    End Sub

    Private Sub RestoreDatabaseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RestoreDatabaseToolStripMenuItem.Click
        Restores.Show()
    End Sub

    ' Actualload runs VersionCheck when version is above the stored oldversion, so storing the
    ' earlier version makes the next start upgrade again.
    Private Sub ForceUpgradeOnStartToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ForceUpgradeOnStartToolStripMenuItem.Click
        My.Settings.oldversion = "1.1"
        My.Settings.Save()
        MsgBox("The upgrade will run the next time the software starts", MsgBoxStyle.Information, "ArcadeBase")
    End Sub

    Private Sub RomToolsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RomToolsToolStripMenuItem.Click
        Extras.Show()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        MsgBox(versiontext & vbCrLf & vbCrLf & "Build Date :- " & builddate, MsgBoxStyle.Information, "About")
    End Sub

    ' The installer copies Instructions.pdf and Remote.exe into the program's folder.
    Private Sub InstructionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InstructionsToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start(localpath + "Instructions.pdf")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub RemoteSupportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RemoteSupportToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start(localpath + "Remote.exe", remotesupportno)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SupportContactToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SupportContactToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("mailto:support@mail.example")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Label59_Click(sender As Object, e As EventArgs) Handles Label59.Click
        Try
            System.Diagnostics.Process.Start(Label59.Text)
        Catch ex As Exception

        End Try
    End Sub

    ' No address or file is named for these three items.
    Private Sub DonateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DonateToolStripMenuItem.Click, WebsiteToolStripMenuItem1.Click, ReleaseLogToolStripMenuItem.Click
        MsgBox(CType(sender, ToolStripMenuItem).Text & " is not available in this version", MsgBoxStyle.Information, "ArcadeBase")
    End Sub

End Class
