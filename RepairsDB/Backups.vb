''' <summary>
''' Copies the program's data files and folders into one dated backup folder, showing progress on
''' this form while the copying runs on a background thread. Backupnow_Click picks today's folder
''' name, offers to delete a backup already made today, starts the flashing notice and launches
''' DoTheBackup. DoTheBackup runs a fixed series of steps, each checking its source, copying it and
''' marking its own status label green or red, with every change to a control passed to the form's
''' thread through Invoke. The cantclose flag shared by the worker and FormClosing keeps the form
''' open until the run finishes, and the stored last-backup time is read back by Actualload the next
''' time the form loads.
''' </summary>
Public Class Backups

    Dim foldername As String
    Dim lastbackup As String
    ''' <summary>
    ''' Fixed program-data folder: Settings.ini and conn.djl are copied from here, and Actualload
    ''' checks conn.djl at the same path.
    ''' </summary>
    Dim folder As String = "c:/programdata/syvovex arcadebase/"
    ''' <summary>
    ''' Root under which each day's backup folder is made, copied from Form1 when this form instance
    ''' is created, so a later change in Form1 is not seen by this instance.
    ''' </summary>
    Dim selectedfolder As String = Form1.backupfolder
    ''' <summary>
    ''' Set once in Actualload, so every log line this form writes carries the time the form was
    ''' loaded, not the time of the event it reports.
    ''' </summary>
    Dim thedate As Date
    ''' <summary>
    ''' Number of failed steps in the current run; DoTheBackup resets it to zero at the start, and
    ''' zero at the end selects the "no errors" message.
    ''' </summary>
    Dim backuperror As Integer = 0
    ''' <summary>
    ''' Source paths are read from Form1 once, by the field initialisers, when this form instance is
    ''' constructed.
    ''' </summary>
    Dim datasheetdata As String = Form1.datasheetdata
    Dim gamesdata As String = Form1.gamesdata
    Dim notesdata As String = Form1.notesdata
    Dim repairdata As String = Form1.repairdata
    Dim romsdata As String = Form1.romsdata
    Dim settingsdata As String = Form1.settingsdata
    ''' <summary>
    ''' Each folder path is a Form1 prefix with a folder name added directly, so the prefix must end
    ''' in a separator for the result to name a child folder.
    ''' </summary>
    Dim imagesfolder As String = Form1.picdata & "Images"
    Dim documentsfolder As String = Form1.docdata & "Documents"
    Dim datafolder As String = Form1.dataloc & "Data"
    Dim maindir As String = Form1.localpath
    ''' <summary>
    ''' 1 while a backup is running; Backups_FormClosing cancels any close while it is 1.
    ''' </summary>
    Dim cantclose As Integer = 0
    ''' <summary>
    ''' The worker running DoTheBackup, kept so Backupnow_Click can tell whether a run is still
    ''' alive.
    ''' </summary>
    Dim thread As System.Threading.Thread
    ''' <summary>
    ''' Progress total; nine steps add 11.11 each, which reaches 99.99 and is shown as 100 on the
    ''' progress bar.
    ''' </summary>
    Dim countcomplete As Decimal = 0

    Private Sub Backups_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Actualload()
    End Sub

    ''' <summary>
    ''' Puts the form into its idle state: a progress range of 0 to 100, the last-backup text, two
    ''' opening log lines and every status label set to yellow "Awaiting Instruction".
    ''' </summary>
    Private Sub Actualload()
        ' Matches the nine 11.11 steps added to countcomplete in DoTheBackup.
        doneyet.Maximum = 100
        bepatient.Visible = False
        ' When no last-backup time is stored, a placeholder is used for both the log line and the
        ' label.
        If My.Settings.lastbackup = Nothing Then
            lastbackup = "Never Backed up !"
        Else
            lastbackup = My.Settings.lastbackup
        End If
        thedate = Now
        If My.Settings.lastbackup = Nothing Then
            Lastbackuptext.Text = "There has been no backups done"
        Else
            Lastbackuptext.Text = "The last backup was completeed on :- " & lastbackup
        End If
        Logbox.Items.Add(thedate & " - Last Good Backup Date = " & lastbackup)
        Logbox.Items.Add(thedate & " - Waiting for input")
        Datasheetok.Text = "Awaiting Instruction"
        Datasheetok.ForeColor = Color.Yellow
        Gamesok.Text = "Awaiting Instruction"
        Gamesok.ForeColor = Color.Yellow
        Notesok.Text = "Awaiting Instruction"
        Notesok.ForeColor = Color.Yellow
        Repairsok.Text = "Awaiting Instruction"
        Repairsok.ForeColor = Color.Yellow
        romsok.Text = "Awaiting Instruction"
        romsok.ForeColor = Color.Yellow
        Settingsok.Text = "Awaiting Instruction"
        Settingsok.ForeColor = Color.Yellow
        Imagesok.Text = "Awaiting Instruction"
        Imagesok.ForeColor = Color.Yellow
        Docsok.Text = "Awaiting Instruction"
        Docsok.ForeColor = Color.Yellow
        Dataok.Text = "Awaiting Instruction"
        Dataok.ForeColor = Color.Yellow
        filesok.Text = "Awaiting Instruction"
        filesok.ForeColor = Color.Yellow
        ' When conn.djl exists the Netuser label shows the network notice; otherwise the label is
        ' hidden.
        If My.Computer.FileSystem.FileExists("c:/programdata/syvovex arcadebase/conn.djl") = True Then
            Netuser.Text = "You are currently using a network so backup will be taken from there."
        Else
            Netuser.Visible = False
        End If
        ' Shows the backup root as Form1 holds it now; selectedfolder was read from the same
        ' source when the form was constructed.
        selfolder.Text = Form1.backupfolder
    End Sub

    ''' <summary>
    ''' Runs on its own thread. The controls belong to the form's thread, so every change to them
    ''' goes through Invoke.
    ''' </summary>
    Private Sub DoTheBackup()
        ' Invoke waits for the form's thread to run the block, so cantclose is 1 and the counters
        ' are zero before any copying starts.
        Invoke(Sub()
                   cantclose = 1
                   bepatient.Visible = True
                   backuperror = 0
                   countcomplete = 0
                   Logbox.Items.Add(thedate & " - Backup Started ")
               End Sub)
        Try
            ' Both "/" and "\" are accepted as separators on Windows; the directory is made under
            ' the backup root with today's name.
            My.Computer.FileSystem.CreateDirectory(selectedfolder & "/" & foldername)
            Invoke(Sub() Logbox.Items.Add(thedate & " - Created Dirctory " & selectedfolder & "\" & foldername))
        Catch ex As Exception
            ' If the day folder cannot be made, all ten status labels turn red and the run stops
            ' before any copy.
            Invoke(Sub()
                       MsgBox("Can Not Create The Required Directory - Oporation abborted")
                       Datasheetok.Text = "FAILED"
                       Datasheetok.ForeColor = Color.Red
                       Gamesok.Text = "FAILED"
                       Gamesok.ForeColor = Color.Red
                       Notesok.Text = "FAILED"
                       Notesok.ForeColor = Color.Red
                       Repairsok.Text = "FAILED"
                       Repairsok.ForeColor = Color.Red
                       romsok.Text = "FAILED"
                       romsok.ForeColor = Color.Red
                       Settingsok.Text = "FAILED"
                       Settingsok.ForeColor = Color.Red
                       Imagesok.Text = "FAILED"
                       Imagesok.ForeColor = Color.Red
                       Docsok.Text = "FAILED"
                       Docsok.ForeColor = Color.Red
                       Dataok.Text = "FAILED"
                       Dataok.ForeColor = Color.Red
                       filesok.Text = "FAILED"
                       filesok.ForeColor = Color.Red
                       ' Stops the flashing notice and clears cantclose before leaving early, so the
                       ' form can still be closed after a failed start.
                       Timer1.Stop()
                       Timer2.Stop()
                       bepatient.Visible = False
                       cantclose = 0
                   End Sub)
            ' Leaving here skips the final block, so the stored last-backup time is not updated
            ' after this failure.
            Exit Sub
        End Try
        ' Each of the nine counted steps has its own Try, so one missing or failing source adds to
        ' backuperror and turns its label red without stopping the steps after it.
        Try
            If My.Computer.FileSystem.FileExists(datasheetdata) = True Then
                Invoke(Sub()
                           Datasheetok.Text = "BACKING UP DATA NOW ..........."
                           Datasheetok.ForeColor = Color.Yellow
                       End Sub)
                ' CopyFile without the overwrite flag throws if the target exists; the day folder
                ' was just created here or deleted by Backupnow_Click, so the file names inside it
                ' start unused.
                My.Computer.FileSystem.CopyFile(datasheetdata, selectedfolder & "/" & foldername & "/Datasheets.bak")
                Invoke(Sub()
                           Datasheetok.Text = "STATUS - OK - File Has Been Backed up as requested"
                           Datasheetok.ForeColor = Color.Green
                           Logbox.Items.Add(thedate & " - Datasheets.accdb has been backed up to " & selectedfolder & "\" & foldername)
                       End Sub)
            Else
                ' A missing source is counted as an error, just like an exception during the copy.
                Invoke(Sub()
                           Logbox.Items.Add(thedate & " - Datasheets.accdb FAILED TO BACKUP - SEE ERROR BELOW")
                           Logbox.Items.Add(thedate & " - Datasheets.accdb FILE DOES NOT EXIST !")
                           backuperror = backuperror + 1
                           Datasheetok.Text = "FAILED - SEE NOTES FOR ERROR MESSASGE"
                           Datasheetok.ForeColor = Color.Red
                       End Sub)
            End If
        Catch ex As Exception
            Invoke(Sub()
                       Logbox.Items.Add(thedate & " - Datasheets.accdb FAILED TO BACKUP - SEE ERROR BELOW")
                       Logbox.Items.Add(thedate & " - " & ex.Message)
                       backuperror = backuperror + 1
                       Datasheetok.Text = "FAILED - SEE NOTES FOR ERROR MESSASGE"
                       Datasheetok.ForeColor = Color.Red
                   End Sub)
        End Try
        ' After step one countcomplete is 11.11 and the bar shows 11; after five steps 55.55
        ' rounds to 56, and after nine 99.99 rounds to 100.
        Invoke(Sub()
                   countcomplete = countcomplete + 11.11
                   doneyet.Value = Convert.ToInt32(countcomplete)
               End Sub)
        ' Same pattern as the datasheet step, copying the games file as Games.bak.
        Try
            If My.Computer.FileSystem.FileExists(gamesdata) = True Then
                Invoke(Sub()
                           Gamesok.Text = "BACKING UP DATA NOW ..........."
                           Gamesok.ForeColor = Color.Yellow
                       End Sub)
                My.Computer.FileSystem.CopyFile(gamesdata, selectedfolder & "/" & foldername & "/Games.bak")
                Invoke(Sub()
                           Gamesok.Text = "STATUS - OK - File Has Been Backed up as requested"
                           Gamesok.ForeColor = Color.Green
                           Logbox.Items.Add(thedate & " - Gamess.accdb has been backed up to " & selectedfolder & "\" & foldername)
                       End Sub)
            Else
                Invoke(Sub()
                           Logbox.Items.Add(thedate & " - Games.accdb FAILED TO BACKUP - SEE ERROR BELOW")
                           Logbox.Items.Add(thedate & " - Games.accdb FILE DOES NOT EXIST !")
                           backuperror = backuperror + 1
                           Gamesok.Text = "FAILED - SEE NOTES FOR ERROR MESSASGE"
                           Gamesok.ForeColor = Color.Red
                       End Sub)
            End If

        Catch ex As Exception
            Invoke(Sub()
                       Logbox.Items.Add(thedate & " - Games.accdb FAILED TO BACKUP - SEE ERROR BELOW")
                       Logbox.Items.Add(thedate & " - " & ex.Message)
                       backuperror = backuperror + 1
                       Gamesok.Text = "FAILED - SEE NOTES FOR ERROR MESSASGE"
                       Gamesok.ForeColor = Color.Red
                   End Sub)
        End Try
        Invoke(Sub()
                   countcomplete = countcomplete + 11.11
                   doneyet.Value = Convert.ToInt32(countcomplete)
               End Sub)
        ' Same pattern, copying the notes file as Notes.bak.
        Try
            If My.Computer.FileSystem.FileExists(notesdata) = True Then
                Invoke(Sub()
                           Notesok.Text = "BACKING UP DATA NOW ..........."
                           Notesok.ForeColor = Color.Yellow
                       End Sub)
                My.Computer.FileSystem.CopyFile(notesdata, selectedfolder & "/" & foldername & "/Notes.bak")
                Invoke(Sub()
                           Notesok.Text = "STATUS - OK - File Has Been Backed up as requested"
                           Notesok.ForeColor = Color.Green
                           Logbox.Items.Add(thedate & " - notess.accdb has been backed up to " & selectedfolder & "\" & foldername)
                       End Sub)
            Else
                Invoke(Sub()
                           Logbox.Items.Add(thedate & " - Notes.accdb FAILED TO BACKUP - SEE ERROR BELOW")
                           Logbox.Items.Add(thedate & " - Notes.accdb FILE DOES NOT EXIST !")
                           backuperror = backuperror + 1
                           Notesok.Text = "FAILED - SEE NOTES FOR ERROR MESSASGE"
                           Notesok.ForeColor = Color.Red
                       End Sub)
            End If
        Catch ex As Exception
            Invoke(Sub()
                       Logbox.Items.Add(thedate & " - notes.accdb FAILED TO BACKUP - SEE ERROR BELOW")
                       Logbox.Items.Add(thedate & " - " & ex.Message)
                       backuperror = backuperror + 1
                       Notesok.Text = "FAILED - SEE NOTES FOR ERROR MESSASGE"
                       Notesok.ForeColor = Color.Red
                   End Sub)
        End Try
        Invoke(Sub()
                   countcomplete = countcomplete + 11.11
                   doneyet.Value = Convert.ToInt32(countcomplete)
               End Sub)
        ' Same pattern, copying the repairs file as Repairs.bak.
        Try
            If My.Computer.FileSystem.FileExists(repairdata) = True Then
                Invoke(Sub()
                           Repairsok.Text = "BACKING UP DATA NOW ..........."
                           Repairsok.ForeColor = Color.Yellow
                       End Sub)
                My.Computer.FileSystem.CopyFile(repairdata, selectedfolder & "/" & foldername & "/Repairs.bak")
                Invoke(Sub()
                           Repairsok.Text = "STATUS - OK - File Has Been Backed up as requested"
                           Repairsok.ForeColor = Color.Green
                           Logbox.Items.Add(thedate & " - repairss.accdb has been backed up to " & selectedfolder & "\" & foldername)
                       End Sub)
            Else
                Invoke(Sub()
                           Logbox.Items.Add(thedate & " - Repairs.accdb FAILED TO BACKUP - SEE ERROR BELOW")
                           Logbox.Items.Add(thedate & " - Repairs.accdb FILE DOES NOT EXIST !")
                           backuperror = backuperror + 1
                           Repairsok.Text = "FAILED - SEE NOTES FOR ERROR MESSASGE"
                           Repairsok.ForeColor = Color.Red
                       End Sub)
            End If
        Catch ex As Exception
            Invoke(Sub()
                       Logbox.Items.Add(thedate & " - repairs.accdb FAILED TO BACKUP - SEE ERROR BELOW")
                       Logbox.Items.Add(thedate & " - " & ex.Message)
                       backuperror = backuperror + 1
                       Repairsok.Text = "FAILED - SEE NOTES FOR ERROR MESSASGE"
                       Repairsok.ForeColor = Color.Red
                   End Sub)
        End Try
        Invoke(Sub()
                   countcomplete = countcomplete + 11.11
                   doneyet.Value = Convert.ToInt32(countcomplete)
               End Sub)
        ' Same pattern, copying the roms file as Roms.bak.
        Try
            If My.Computer.FileSystem.FileExists(romsdata) = True Then
                Invoke(Sub()
                           romsok.Text = "BACKING UP DATA NOW ..........."
                           romsok.ForeColor = Color.Yellow
                       End Sub)
                My.Computer.FileSystem.CopyFile(romsdata, selectedfolder & "/" & foldername & "/Roms.bak")
                Invoke(Sub()
                           romsok.Text = "STATUS - OK - File Has Been Backed up as requested"
                           romsok.ForeColor = Color.Green
                           Logbox.Items.Add(thedate & " - romss.accdb has been backed up to " & selectedfolder & "\" & foldername)
                       End Sub)
            Else
                Invoke(Sub()
                           Logbox.Items.Add(thedate & " - Roms.accdb FAILED TO BACKUP - SEE ERROR BELOW")
                           Logbox.Items.Add(thedate & " - Roms.accdb FILE DOES NOT EXIST !")
                           backuperror = backuperror + 1
                           romsok.Text = "FAILED - SEE NOTES FOR ERROR MESSASGE"
                           romsok.ForeColor = Color.Red
                       End Sub)
            End If
        Catch ex As Exception
            Invoke(Sub()
                       Logbox.Items.Add(thedate & " - roms.accdb FAILED TO BACKUP - SEE ERROR BELOW")
                       Logbox.Items.Add(thedate & " - " & ex.Message)
                       backuperror = backuperror + 1
                       romsok.Text = "FAILED - SEE NOTES FOR ERROR MESSASGE"
                       romsok.ForeColor = Color.Red
                   End Sub)
        End Try
        Invoke(Sub()
                   countcomplete = countcomplete + 11.11
                   doneyet.Value = Convert.ToInt32(countcomplete)
               End Sub)
        ' Same pattern, copying the settings file as Settings.bak.
        Try
            If My.Computer.FileSystem.FileExists(settingsdata) = True Then
                Invoke(Sub()
                           Settingsok.Text = "BACKING UP DATA NOW ..........."
                           Settingsok.ForeColor = Color.Yellow
                       End Sub)
                My.Computer.FileSystem.CopyFile(settingsdata, selectedfolder & "/" & foldername & "/Settings.bak")
                Invoke(Sub()
                           Settingsok.Text = "STATUS - OK - File Has Been Backed up as requested"
                           Settingsok.ForeColor = Color.Green
                           Logbox.Items.Add(thedate & " - settingss.accdb has been backed up to " & selectedfolder & "\" & foldername)
                       End Sub)
            Else
                Invoke(Sub()
                           Logbox.Items.Add(thedate & " - setings.accdb FAILED TO BACKUP - SEE ERROR BELOW")
                           Logbox.Items.Add(thedate & " - setings.accdb FILE DOES NOT EXIST !")
                           backuperror = backuperror + 1
                           Settingsok.Text = "FAILED - SEE NOTES FOR ERROR MESSASGE"
                           Settingsok.ForeColor = Color.Red
                       End Sub)
            End If
        Catch ex As Exception
            Invoke(Sub()
                       Logbox.Items.Add(thedate & " - settings.accdb FAILED TO BACKUP - SEE ERROR BELOW")
                       Logbox.Items.Add(thedate & " - " & ex.Message)
                       backuperror = backuperror + 1
                       Settingsok.Text = "FAILED - SEE NOTES FOR ERROR MESSASGE"
                       Settingsok.ForeColor = Color.Red
                   End Sub)
        End Try
        Invoke(Sub()
                   countcomplete = countcomplete + 11.11
                   doneyet.Value = Convert.ToInt32(countcomplete)
               End Sub)
        ' The three folder steps check with DirectoryExists and copy the whole tree into a named
        ' subfolder of the day folder, here IMG.
        Try
            If My.Computer.FileSystem.DirectoryExists(imagesfolder) = True Then
                Invoke(Sub()
                           Imagesok.Text = "BACKING UP DATA NOW ..........."
                           Imagesok.ForeColor = Color.Yellow
                       End Sub)
                ' CopyDirectory creates the IMG folder inside the day folder and copies its
                ' contents into it.
                My.Computer.FileSystem.CopyDirectory(imagesfolder, selectedfolder & "/" & foldername & "/IMG")
                Invoke(Sub()
                           Imagesok.Text = "STATUS - OK - File Has Been Backed up as requested"
                           Imagesok.ForeColor = Color.Green
                           Logbox.Items.Add(thedate & " - Images Directory has been backed up to " & selectedfolder & "\" & foldername)
                       End Sub)
            Else
                Invoke(Sub()
                           Logbox.Items.Add(thedate & " - Images Directory FAILED TO BACKUP - SEE ERROR BELOW")
                           Logbox.Items.Add(thedate & " - Images Directory FOLDER DOES NOT EXIST !")
                           backuperror = backuperror + 1
                           Imagesok.Text = "FAILED - SEE NOTES FOR ERROR MESSASGE"
                           Imagesok.ForeColor = Color.Red
                       End Sub)
            End If
        Catch ex As Exception
            Invoke(Sub()
                       Logbox.Items.Add(thedate & " - Images Directory FAILED TO BACKUP - SEE ERROR BELOW")
                       Logbox.Items.Add(thedate & " - " & ex.Message)
                       backuperror = backuperror + 1
                       Imagesok.Text = "FAILED - SEE NOTES FOR ERROR MESSASGE"
                       Imagesok.ForeColor = Color.Red
                   End Sub)
        End Try
        Invoke(Sub()
                   countcomplete = countcomplete + 11.11
                   doneyet.Value = Convert.ToInt32(countcomplete)
               End Sub)
        ' Same folder pattern, copying the documents folder into DOC; its log lines use the same
        ' wording as the images step.
        Try
            If My.Computer.FileSystem.DirectoryExists(documentsfolder) = True Then
                Invoke(Sub()
                           Docsok.Text = "BACKING UP DATA NOW ..........."
                           Docsok.ForeColor = Color.Yellow
                       End Sub)
                My.Computer.FileSystem.CopyDirectory(documentsfolder, selectedfolder & "/" & foldername & "/DOC")
                Invoke(Sub()
                           Docsok.Text = "STATUS - OK - File Has Been Backed up as requested"
                           Docsok.ForeColor = Color.Green
                           Logbox.Items.Add(thedate & " - Images Directory has been backed up to " & selectedfolder & "\" & foldername)
                       End Sub)
            Else
                Invoke(Sub()
                           Logbox.Items.Add(thedate & " - Images Directory FAILED TO BACKUP - SEE ERROR BELOW")
                           Logbox.Items.Add(thedate & " - Images Directory FOLDER DOES NOT EXIST !")
                           backuperror = backuperror + 1
                           Docsok.Text = "FAILED - SEE NOTES FOR ERROR MESSASGE"
                           Docsok.ForeColor = Color.Red
                       End Sub)
            End If
        Catch ex As Exception
            Invoke(Sub()
                       Logbox.Items.Add(thedate & " - Images Directory FAILED TO BACKUP - SEE ERROR BELOW")
                       Logbox.Items.Add(thedate & " - " & ex.Message)
                       backuperror = backuperror + 1
                       Docsok.Text = "FAILED - SEE NOTES FOR ERROR MESSASGE"
                       Docsok.ForeColor = Color.Red
                   End Sub)
        End Try
        Invoke(Sub()
                   countcomplete = countcomplete + 11.11
                   doneyet.Value = Convert.ToInt32(countcomplete)
               End Sub)
        ' Same folder pattern, copying the data folder into DAT.
        Try
            If My.Computer.FileSystem.DirectoryExists(datafolder) = True Then
                Invoke(Sub()
                           Dataok.Text = "BACKING UP DATA NOW ..........."
                           Dataok.ForeColor = Color.Yellow
                       End Sub)
                My.Computer.FileSystem.CopyDirectory(datafolder, selectedfolder & "/" & foldername & "/DAT")
                Invoke(Sub()
                           Dataok.Text = "STATUS - OK - File Has Been Backed up as requested"
                           Dataok.ForeColor = Color.Green
                           Logbox.Items.Add(thedate & " - Images Directory has been backed up to " & selectedfolder & "\" & foldername)
                       End Sub)
            Else
                Invoke(Sub()
                           Logbox.Items.Add(thedate & " - Images Directory FAILED TO BACKUP - SEE ERROR BELOW")
                           Logbox.Items.Add(thedate & " - Images Directory FOLDER DOES NOT EXIST !")
                           backuperror = backuperror + 1
                           Dataok.Text = "FAILED - SEE NOTES FOR ERROR MESSASGE"
                           Dataok.ForeColor = Color.Red
                       End Sub)
            End If
        Catch ex As Exception
            Invoke(Sub()
                       Logbox.Items.Add(thedate & " - Images Directory FAILED TO BACKUP - SEE ERROR BELOW")
                       Logbox.Items.Add(thedate & " - " & ex.Message)
                       backuperror = backuperror + 1
                       Dataok.Text = "FAILED - SEE NOTES FOR ERROR MESSASGE"
                       Dataok.ForeColor = Color.Red
                   End Sub)
        End Try
        Invoke(Sub()
                   countcomplete = countcomplete + 11.11
                   doneyet.Value = Convert.ToInt32(countcomplete)
               End Sub)
        ' Settings.ini is not one of the nine progress steps, so the bar does not move for it, but
        ' a missing or failed copy still counts in backuperror.
        If My.Computer.FileSystem.FileExists(folder & "Settings.ini") = True Then
            Try
                Invoke(Sub()
                           filesok.Text = "BACKING UP DATA NOW ..........."
                           filesok.ForeColor = Color.Yellow
                       End Sub)
                ' The copy is stored in the day folder as settingsini.bak.
                My.Computer.FileSystem.CopyFile(folder & "settings.ini", selectedfolder & "/" & foldername & "/settingsini.bak")
                Invoke(Sub()
                           filesok.Text = "STATUS - OK - File Has Been Backed up as requested"
                           filesok.ForeColor = Color.Green
                           Logbox.Items.Add(thedate & " - Settings.ini has been backed up to " & selectedfolder & "\" & foldername)
                       End Sub)
            Catch ex As Exception
                Invoke(Sub()
                           Logbox.Items.Add(thedate & " - Settings File FAILED TO BACKUP - SEE ERROR BELOW")
                           Logbox.Items.Add(thedate & " - " & ex.Message)
                           backuperror = backuperror + 1
                           filesok.Text = "FAILED - SEE NOTES FOR ERROR MESSASGE"
                           filesok.ForeColor = Color.Red
                       End Sub)
            End Try
        Else
            Invoke(Sub()
                       Logbox.Items.Add(thedate & " - Settings File FAILED TO BACKUP - SEE ERROR BELOW")
                       Logbox.Items.Add(thedate & " - Settings File FDoes Not Exist !")
                       backuperror = backuperror + 1
                       filesok.Text = "FAILED - SEE NOTES FOR ERROR MESSASGE"
                       filesok.ForeColor = Color.Red
                   End Sub)
        End If
        ' conn.djl is optional: a missing file is logged as no issue, and a failed copy is logged
        ' without adding to backuperror, so it never changes the final message.
        If My.Computer.FileSystem.FileExists(folder & "conn.djl") = True Then
            Try
                My.Computer.FileSystem.CopyFile(folder & "conn.djl", selectedfolder & "/" & foldername & "/conn.bak")
            Catch ex As Exception
                Invoke(Sub() Logbox.Items.Add(thedate & " - Conn.djl File FAILED TO BACKUP - SEE ERROR BELOW"))
            End Try
        Else
            Invoke(Sub() Logbox.Items.Add(thedate & " - Conn File not available - No issues"))
        End If
        Try
            ' Saves the log lines written so far as LogBox.txt in the day folder; the completion
            ' lines added below come after this point and are not in the file.
            Dim objWriter As System.IO.StreamWriter = System.IO.File.CreateText(selectedfolder & "/" & foldername & "/LogBox.txt")
            For Each myitem As String In Logbox.Items
                objWriter.WriteLine(myitem)
            Next
            objWriter.Close()
        Catch ex As Exception

        End Try
        ' Hides the notice before the result message is shown; the timers keep toggling its colour
        ' until the final block stops them.
        Invoke(Sub() bepatient.Visible = False)
        ' backuperror is only changed inside Invoke blocks that have already finished, so its
        ' value here includes every step above.
        If backuperror = 0 Then
            Invoke(Sub()
                       Logbox.Items.Add(thedate & " - Backup complete with no errors")
                       cantclose = 0
                       ' The message box is shown inside Invoke, so the worker waits here until
                       ' the user dismisses it before running the final block.
                       MessageBox.Show("Backup Complete With No Errors !", "Backup Center")
                   End Sub)
        Else
            ' On errors cantclose stays 1 until the final block, so the form cannot be closed
            ' while the error message is open.
            Invoke(Sub()
                       Logbox.Items.Add(thedate & " - THERE WAS " & backuperror & " ERRORS WHILE ATTEMPTING TO BACK UP")
                       MessageBox.Show("Backup Complete WITH Errors - See log", "Backup Center")
                   End Sub)
        End If
        ' Runs after either result: the flashing stops, the completion time is stored for
        ' Actualload to show on the next load, and closing is allowed again.
        Invoke(Sub()
                   Timer1.Stop()
                   Timer2.Stop()
                   ' The time is stored whether or not any step failed, so the next load reports
                   ' this run as the last backup either way.
                   My.Settings.lastbackup = Now
                   cantclose = 0
                   ' The bar already shows 100 after nine steps; setting it here holds it at the
                   ' maximum whatever the rounding.
                   doneyet.Value = 100
               End Sub)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Starts a backup into a folder named for today, after confirming replacement if one already
    ''' exists.
    ''' </summary>
    Private Sub Backupnow_Click(sender As Object, e As EventArgs) Handles Backupnow.Click
        ' A click while a backup still runs is ignored: that run owns today's folder and counters.
        If thread IsNot Nothing AndAlso thread.IsAlive Then Exit Sub
        Logbox.Items.Add(thedate & " - Backup Button Clicked")
        ' Two-digit day, two-digit month and four-digit year, so every run on the same calendar
        ' day targets the same folder.
        foldername = Now.ToString("ddMMyyyy")
        ' An existing folder for today is taken to mean an earlier backup; the user must choose
        ' between replacing it and stopping.
        If My.Computer.FileSystem.DirectoryExists(selectedfolder & "/" & foldername) = True Then
            Logbox.Items.Add(thedate & " - Backup Folder Exists - Assume a backup has been done for today ??")
            Logbox.Items.Add(thedate & " - Requsting User Input")
            Dim result As DialogResult = MessageBox.Show("Backup already done today - Continue backup ??" & vbCrLf & vbCrLf & "Other Backup WILL be deleted", "Backup Exists", MessageBoxButtons.YesNo)
            If result = DialogResult.Yes Then
                Try
                    Logbox.Items.Add(thedate & " - Requested to delete existing backup")
                    ' DeleteAllContents removes the folder with everything in it, so the new run
                    ' starts from an empty target and its copies do not hit existing files.
                    My.Computer.FileSystem.DeleteDirectory(selectedfolder & "/" & foldername, FileIO.DeleteDirectoryOption.DeleteAllContents)
                    Logbox.Items.Add(thedate & " - Removed Dirctory " & selectedfolder & "\" & foldername)
                    ' Timer1 begins the flashing notice before the worker starts; DoTheBackup
                    ' stops both timers when it ends.
                    Timer1.Start()
                    thread = New System.Threading.Thread(AddressOf DoTheBackup)
                    thread.Start()
                Catch ex As Exception
                    ' If the old folder cannot be removed, all status labels are marked failed and
                    ' no worker is started, so cantclose stays 0.
                    MsgBox("Failed to delete directory - May be in use - Delete manually please and retry")
                    Datasheetok.Text = "FAILED"
                    Datasheetok.ForeColor = Color.Red
                    Gamesok.Text = "FAILED"
                    Gamesok.ForeColor = Color.Red
                    Notesok.Text = "FAILED"
                    Notesok.ForeColor = Color.Red
                    Repairsok.Text = "FAILED"
                    Repairsok.ForeColor = Color.Red
                    romsok.Text = "FAILED"
                    romsok.ForeColor = Color.Red
                    Settingsok.Text = "FAILED"
                    Settingsok.ForeColor = Color.Red
                    Imagesok.Text = "FAILED"
                    Imagesok.ForeColor = Color.Red
                    Docsok.Text = "FAILED"
                    Docsok.ForeColor = Color.Red
                    Dataok.Text = "FAILED"
                    Dataok.ForeColor = Color.Red
                    filesok.Text = "FAILED"
                    filesok.ForeColor = Color.Red
                    Exit Sub
                End Try
            Else
                ' Choosing No leaves the existing backup in place and starts nothing.
                Logbox.Items.Add(thedate & " - Oporation ABorted")
                Exit Sub
            End If
        Else
            ' No backup exists for today, so the worker starts straight away and DoTheBackup
            ' creates the folder.
            Timer1.Start()
            thread = New System.Threading.Thread(AddressOf DoTheBackup)
            thread.Start()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Timer1 and Timer2 hand control back and forth, so the notice switches between red and green
    ''' once per tick until DoTheBackup stops both.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        bepatient.ForeColor = Color.Red
        Timer2.Start()
        Timer1.Stop()
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        bepatient.ForeColor = Color.Green
        Timer1.Start()
        Timer2.Stop()
    End Sub

    ''' <summary>
    ''' While a run has cantclose set to 1, any attempt to close is cancelled and the user is told
    ''' the form is busy.
    ''' </summary>
    Private Sub Backups_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If cantclose = 1 Then
            e.Cancel = True
            MsgBox("Cant Close Working !")
        End If
    End Sub
End Class
