' Runs the install step of a multi-form installer. It shows the desktop and Start menu choices
' held on Screen2. On Install it either copies the whole program folder into ProgramData or
' upgrades single files there, based on the kind read from Screen1. Both routes call InstallIcons,
' which creates shortcuts through the Windows Script Host COM library and leaves only the Next
' button. A full install goes straight on to Screen4, while an upgrade waits for Next.
Imports IWshRuntimeLibrary

Public Class Screen3
    ''' <summary>
    ''' Field initializers run once, when the form is constructed, so changes made on Screen1
    ''' afterwards are not seen here.
    ''' </summary>
    Dim path As String = Screen1.appPath
    Dim [type] As String = Screen1.type

    Private Sub Screen3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        bepatient.Visible = False
        Nextbutt.Visible = False
        Me.Text = "Syvovex Installer - V1.0"
        Me.CenterToScreen()
        ' A maximum of 100 matches both routes: a full install uses two steps of 50, and an
        ' upgrade uses five steps of 20.
        doneyet.Maximum = 100

    End Sub


    Private Sub Backbutt_Click(sender As Object, e As EventArgs) Handles Backbutt.Click
        Me.Hide()
        Screen2.Visible = True

    End Sub

    ''' <summary>
    ''' Screen2's flags are re-read on each tick, so the messages follow choices changed after this
    ''' form loaded. A value of 1 means chosen, and any other value means not chosen.
    ''' </summary>
    Private Sub settingsfind_Tick(sender As Object, e As EventArgs) Handles settingsfind.Tick
        If Screen2.deskicon = 1 Then
            deskmsg.Text = "You Have Chosen To Create A Desktop Icon"
        Else
            deskmsg.Text = "You Have Not Chosen To Create A Desktop Icon"
        End If
        If Screen2.starticon = 1 Then
            startmsg.Text = "You Have Chosen To Create A Start Menu Icon"
        Else
            startmsg.Text = "You Have Not Chosen To Create A Start Menu Icon"
        End If
    End Sub

    Private Sub cancelbutt_Click(sender As Object, e As EventArgs) Handles cancelbutt.Click
        Screen1.Close()
    End Sub

    Private Sub Fullinstall()
        doneyet.Value = 50

        Try
            ' The last argument overwrites existing files. A failure later in this block,
            ' including in InstallIcons or Finish, also lands in the catch below.
            My.Computer.FileSystem.CopyDirectory(path & "/Syvovex ArcadeBase", "c:/programdata/Syvovex Arcadebase", True)
            doneyet.Value = 100

            InstallIcons()
            Finish()

        Catch ex As Exception
            ' Each Chr(13)+Chr(10) pair is a line break, so the two pairs leave a blank line
            ' before the exception message.
            MessageBox.Show("There has been an error during the installation - Please call support !" + Chr(13) + Chr(10) + Chr(13) + Chr(10) + ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Screen1.Close()
        End Try

    End Sub

    Private Sub Upgrade()

        ' The trailing slash is needed because the file names below are appended directly. The
        ' field stays as it was, so Install clicked again finds the same files.
        Dim path As String = Me.path + "/Syvovex arcadebase/"
        ' Each step adds its 20 before doing its work, so the bar rises even when the work fails.
        ' For example, it reads 40 after the second step even if both renames threw.
        doneyet.Value = 0
        Try
            doneyet.Value = doneyet.Value + 20
            If My.Computer.FileSystem.FileExists("c:/programdata/syvovex Arcadebase/Repairs DB.exe") Then
                ' The old database exe is kept under the .old name. Errors here are swallowed so
                ' that the upgrade continues.
                My.Computer.FileSystem.RenameFile("c:/programdata/syvovex arcadebase/Repairs DB.exe", "Repairs DB.old")
            End If
        Catch ex As Exception

        End Try

        Try
            doneyet.Value = doneyet.Value + 20

            If My.Computer.FileSystem.FileExists("c:/programdata/syvovex arcadebase/Arcade Base.exe") Then
                ' The previous .v11 backup is deleted first so that the rename below does not meet
                ' an existing file of that name.
                If My.Computer.FileSystem.FileExists("c:/programdata/syvovex arcadebase/Arcade Base.v11") Then
                    My.Computer.FileSystem.DeleteFile("c:/programdata/syvovex arcadebase/Arcade Base.v11")
                End If
                My.Computer.FileSystem.RenameFile("c:/programdata/syvovex arcadebase/Arcade Base.exe", "Arcade Base.v11")
            End If

        Catch ex As Exception

        End Try

        Try
            doneyet.Value = doneyet.Value + 20

            ' Only this copy stops the upgrade on failure; the pdf and remote copies below ignore
            ' their errors.
            My.Computer.FileSystem.CopyFile(path + "Arcade Base.exe", "c:/Programdata/Syvovex Arcadebase/Arcade Base.exe", True)

        Catch ex As Exception
            MessageBox.Show("There has been an error copying the main exe over - Cant continue - Sorry !" + Chr(13) + Chr(10) + Chr(13) + Chr(10) + ex.Message, "Upgrade Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Screen1.Close()
            Exit Sub
        End Try

        Try
            doneyet.Value = doneyet.Value + 20

            My.Computer.FileSystem.CopyFile(path + "Instructions.pdf", "c:/Programdata/Syvovex Arcadebase/Instructions.pdf", True)
        Catch ex As Exception

        End Try
        Try
            doneyet.Value = doneyet.Value + 20
            My.Computer.FileSystem.CopyFile(path + "Remote.exe", "c:/Programdata/Syvovex Arcadebase/Remote.exe", True)

        Catch ex As Exception

        End Try
        ' Unlike Fullinstall, Finish is not called here, so the user moves on with the Next button
        ' that InstallIcons reveals.
        InstallIcons()

    End Sub

    Private Sub InstallIcons()
        Try
            If Screen2.deskicon = 1 Then
                ' Each shortcut gets its own shell object, and both shortcuts point at the same
                ' fixed exe path.
                Dim shell As IWshRuntimeLibrary.WshShellClass = New IWshRuntimeLibrary.WshShellClass
                Dim lnk As IWshRuntimeLibrary.IWshShortcut
                Dim Usershortcutfolder As String = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
                lnk = CType(shell.CreateShortcut(Usershortcutfolder & "/" & "Arcade Base.lnk"), IWshRuntimeLibrary.IWshShortcut)
                lnk.TargetPath = "c:/programdata/Syvovex Arcadebase/Arcade Base.exe"
                lnk.Save()
            End If

            If Screen2.starticon = 1 Then
                Dim shell As IWshRuntimeLibrary.WshShellClass = New IWshRuntimeLibrary.WshShellClass
                Dim lnk As IWshRuntimeLibrary.IWshShortcut
                Dim Usershortcutfolder As String = Environment.GetFolderPath(Environment.SpecialFolder.StartMenu)
                lnk = CType(shell.CreateShortcut(Usershortcutfolder & "/" & "Arcade Base.lnk"), IWshRuntimeLibrary.IWshShortcut)
                lnk.TargetPath = "c:/programdata/Syvovex Arcadebase/Arcade Base.exe"
                lnk.Save()
            End If

            ' These button changes are reached only when both shortcut steps succeed. If either
            ' step throws, the buttons stay as they were.
            Backbutt.Visible = False
            cancelbutt.Visible = False
            installbutt.Visible = False
            Nextbutt.Visible = True
            bepatient.Visible = False
        Catch ex As Exception
            MsgBox("Icons" + ex.Message)

        End Try
    End Sub


    Private Sub installbutt_Click(sender As Object, e As EventArgs) Handles installbutt.Click
        bepatient.Visible = True
        ' Timer1 ticks once, turns the notice red and starts Timer2, which sets it to green.
        Timer1.Start()

        If [type] = "Full" Then
            Fullinstall()
        Else
            Upgrade()
        End If

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        bepatient.ForeColor = Color.Red
        Timer2.Start()
        Timer1.Stop()

    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        bepatient.ForeColor = Color.Green
        Timer2.Start()
        Timer1.Stop()
    End Sub

    Private Sub Finish()
        screen4.Show()
        Me.Hide()
    End Sub

    Private Sub Nextbutt_Click(sender As Object, e As EventArgs) Handles Nextbutt.Click
        Finish()
    End Sub

    Private Sub Screen3_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' A forceclose value of 0 means the user is asked first. Setting it to 1 before closing
        ' Screen1 makes later close events here skip the prompt.
        If Screen1.forceclose = 0 Then
            Dim result As DialogResult = MessageBox.Show("Are You Sure You Want To exit ?", "EXIT", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = DialogResult.Yes Then
                Screen1.forceclose = 1
                Screen1.Close()
            Else
                e.Cancel = True
            End If
        Else
            e.Cancel = False
        End If

    End Sub

End Class
