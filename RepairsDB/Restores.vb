''' <summary>
''' Restores a chosen backup folder over the application's live data. It checks that the folder
''' holds the expected files and subfolders, renames the current databases, settings and data
''' folders aside as .old and -old, copies the backup in, and then either deletes the set-aside
''' copies or tries to rename them back. Control runs from Restorenow_Click through CheckBackup and
''' Backupupold on the form's thread, then hands off to CopyTheData on a worker thread, which ends
''' in TidyUp or revertchanges; those route every control change through Invoke and finish by
''' writing the log with Savelog. The flags cantexitout and backupdone decide what FormClosing does.
''' Timer3 keeps thedate current for every log line, and Timer1 and Timer2 alternate to flash the
''' bepatient label while work is running.
''' </summary>
Public Class Restores
    Dim lastfolder As String
    Dim backupfolder As String
    ''' <summary>
    ''' Time stamp put in front of every log line. Only Timer3_Tick assigns it, so each entry
    ''' carries the time of the most recent tick rather than the exact moment it was logged.
    ''' </summary>
    Dim thedate As Date
    ''' <summary>
    ''' Worker that runs CopyTheData. Backupupold assigns it and nothing joins it, so Backupupold
    ''' returns at once and the form stays responsive while files copy.
    ''' </summary>
    Dim thread As Threading.Thread
    '-- BORROWED FROM PARENT VARIABLES
    Dim datasheetdata As String = Form1.datasheetdata
    ''' <summary>
    ''' These initialisers run when this form is constructed, copying the path strings Form1 holds
    ''' at that moment. Later changes to Form1's fields are not seen here. TidyUp and revertchanges
    ''' build every path from these copies.
    ''' </summary>
    Dim gamesdata As String = Form1.gamesdata
    Dim notesdata As String = Form1.notesdata
    Dim repairdata As String = Form1.repairdata
    Dim romsdata As String = Form1.romsdata
    Dim settingsdata As String = Form1.settingsdata
    ''' <summary>
    ''' Base folder under which Backupupold renames Data, Images and Documents to their -old names,
    ''' and under which TidyUp and revertchanges look for Data-old.
    ''' </summary>
    Dim dataloc As String = Form1.dataloc
    Dim docdata As String = Form1.docdata
    Dim picdata As String = Form1.picdata
    ''' <summary>
    ''' Target of every copy in CopyTheData, and the folder holding settings.ini, conn.djl, their
    ''' .old copies and Restore.txt.
    ''' </summary>
    Dim localpath As String = Form1.localpath
    ''' <summary>
    ''' Set to 1 from the moment the user confirms until the restore either aborts or finishes.
    ''' While it is 1, FormClosing cancels every close attempt.
    ''' </summary>
    Dim cantexitout As Integer = 0
    ''' <summary>
    ''' Set to 1 once TidyUp or revertchanges has finished. FormClosing then closes Form1 as well,
    ''' because the live data has changed underneath it.
    ''' </summary>
    Dim backupdone As Integer = 0

    Private Sub Restores_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' All setup lives in Actualload. The Load handler only forwards to it.
        Actualload()
    End Sub

    Private Sub Actualload()
        ' The flashing warning stays hidden until the user confirms a restore.
        bepatient.Visible = False
        ' CopyTheData adds 10 ten times, so a full run lands exactly on this Maximum of 100. One
        ' more step of 10 would go past Maximum, and ProgressBar.Value throws on any value above
        ' Maximum.
        doneyet.Maximum = 100
        ' Starts the clock that refreshes thedate. Without it, every log line would carry Date's
        ' default value.
        Timer3.Start()
        lastfolder = Now.ToString("ddMMyyyy")
        ' Each of the ten status labels starts in yellow. CopyTheData later turns each one green
        ' or red for its own step; filesok is shared by the settings.ini and conn steps.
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

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The browser opens on Form1's backup folder, so the usual location is preselected.
        FolderBrowserDialog1.SelectedPath = Form1.backupfolder
        Dim result As DialogResult = FolderBrowserDialog1.ShowDialog()
        If result = DialogResult.OK Then
            ' GetFullPath normalises the chosen path before it is shown. CheckBackup and
            ' CopyTheData read this text box as the source of the restore. Cancelling the dialog
            ' leaves the previous text unchanged.
            selecteddir.Text = IO.Path.GetFullPath(FolderBrowserDialog1.SelectedPath)
        End If
    End Sub

    Private Sub Restorenow_Click(sender As Object, e As EventArgs) Handles Restorenow.Click
        ' The button only starts the check. CheckBackup decides whether anything is changed on
        ' disk.
        CheckBackup()
    End Sub

    Private Sub CheckBackup()
        '-- CHECK EXISTING BACKUP AND EVERYTHING IS THERE 
        Logbox.Items.Add(thedate & " ********************** CHECK BAKCUP STARTED *************************")
        Dim errorcount As Integer = 0
        ' The source folder is whatever the text box holds. An empty or mistyped entry fails the
        ' DirectoryExists test, and the method returns before anything is touched.
        Dim backupfolder As String = selecteddir.Text
        ' -- START CHECKING
        If My.Computer.FileSystem.DirectoryExists(backupfolder) = False Then
            MessageBox.Show("The folder selected soes not exist", "Restore Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' InputBox returns an empty string when cancelled. That fails the test below, so
        ' cancelling aborts just like typing anything other than yes.
        Dim response As String = InputBox("You are about to retore data from a previous backup" & vbCrLf & vbCrLf & "Any data enterered after the restore date will be lost" & vbCrLf & vbCrLf & "If you are sure type ' yes ' and click ok ? ", "CONFIRM", "")

        ' Only the exact text yes lets the restore go on.
        If response <> "yes" Then
            Exit Sub
        Else
            ' From here on, closing this form is refused. The main form is made invisible with
            ' Opacity 0, so the user cannot work with data that is about to be replaced.
            cantexitout = 1
            Form1.Opacity = 0
            ' Timer1 starts the red and green flashing of bepatient, which keeps swapping with
            ' Timer2 until a final step stops both timers.
            Timer1.Start()
            bepatient.Visible = True
            ' PROCEED
            If My.Computer.FileSystem.DirectoryExists(backupfolder + "/Dat") = False Then
                ' Ten presence checks run without stopping at the first gap: three subfolders and
                ' seven .bak files, each missing item adding 1 to errorcount. Conn.bak is not
                ' checked here because CopyTheData treats it as optional.
                Logbox.Items.Add(thedate & " Folder " + backupfolder + " Is MISSING \Dat folder")
                errorcount += 1
            Else
                Logbox.Items.Add(thedate & " Located " + backupfolder + " required \Dat folder")
            End If
            If My.Computer.FileSystem.DirectoryExists(backupfolder + "/Doc") = False Then
                Logbox.Items.Add(thedate & " Folder " + backupfolder + " Is MISSING \Doc folder")
                errorcount += 1
            Else
                Logbox.Items.Add(thedate & " Located " + backupfolder + " required \Dac folder")
            End If
            If My.Computer.FileSystem.DirectoryExists(backupfolder + "/Img") = False Then
                Logbox.Items.Add(thedate & " Folder " + backupfolder + " Is MISSING \Img folder")
                errorcount += 1
            Else
                Logbox.Items.Add(thedate & " Located " + backupfolder + " required \Img folder")
            End If
            If My.Computer.FileSystem.FileExists(backupfolder + "/Datasheets.bak") = False Then
                Logbox.Items.Add(thedate & " Folder " + backupfolder + " Is MISSING Datasheets.bak")
                errorcount += 1
            Else
                Logbox.Items.Add(thedate & " Located " + backupfolder + " required Datasheet.bak file")
            End If
            If My.Computer.FileSystem.FileExists(backupfolder + "/Games.bak") = False Then
                Logbox.Items.Add(thedate & " Folder " + backupfolder + " Is MISSING Games.bak")
                errorcount += 1
            Else
                Logbox.Items.Add(thedate & " Located " + backupfolder + " required Games.bak file")
            End If
            If My.Computer.FileSystem.FileExists(backupfolder + "/Notes.bak") = False Then
                Logbox.Items.Add(thedate & " Folder " + backupfolder + " Is MISSING Notes.bak")
                errorcount += 1
            Else
                Logbox.Items.Add(thedate & " Located " + backupfolder + " required Notes.bak file")
            End If
            If My.Computer.FileSystem.FileExists(backupfolder + "/Repairs.bak") = False Then
                Logbox.Items.Add(thedate & " Folder " + backupfolder + " Is MISSING Repairs.bak")
                errorcount += 1
            Else
                Logbox.Items.Add(thedate & " Located " + backupfolder + " required Repairs.bak file")
            End If
            If My.Computer.FileSystem.FileExists(backupfolder + "/Roms.bak") = False Then
                Logbox.Items.Add(thedate & " Folder " + backupfolder + " Is MISSING Roms.bak")
                errorcount += 1
            Else
                Logbox.Items.Add(thedate & " Located " + backupfolder + " required Roms.bak file")
            End If
            If My.Computer.FileSystem.FileExists(backupfolder + "/Settings.bak") = False Then
                Logbox.Items.Add(thedate & " Folder " + backupfolder + " Is MISSING Settings.bak")
                errorcount += 1
            Else
                Logbox.Items.Add(thedate & " Located " + backupfolder + " required Settings.bak file")
            End If
            If My.Computer.FileSystem.FileExists(backupfolder + "/Settingsini.bak") = False Then
                Logbox.Items.Add(thedate & " Folder " + backupfolder + " Is MISSING Settingsini.bak")
                errorcount += 1
            Else
                Logbox.Items.Add(thedate & " Located " + backupfolder + " required Settingsini.bak file")
            End If

            '-- RUN CHECK FOR ERRORS 
            If errorcount > 0 Then
                ' Any gap aborts before a single file is renamed. For example, if Img and Roms.bak
                ' are missing, errorcount is 2, both gaps are logged, and the user is told 2 items
                ' are missing.
                Logbox.Items.Add(thedate & " There was " & errorcount & " errors within the data structure - Restore aborted.")
                MessageBox.Show("There Is " & errorcount & " Missing files/folder required to restore" & vbCrLf & vbCrLf, "Restore Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Undoes the state set after confirmation. The flashing stops, closing is allowed
                ' again, and the main form becomes visible. Nothing on disk has changed at this
                ' point.
                Timer1.Stop()
                Timer2.Stop()
                cantexitout = 0
                backupdone = 0
                Form1.Opacity = 1
                Exit Sub
            Else
                Logbox.Items.Add(thedate & "All required Files and folder are present and correct - Continuing with restore")
                ' Backupupold is reached only when all ten checks passed.
                Backupupold()
            End If

        End If
    End Sub

    ' BACKUO CURRENT DATA SO WE CAN RECOVER
    Private Sub Backupupold()
        ' DO WE WANT TO COPY CURRENT DATA FOLDER ?????????
        Logbox.Items.Add(thedate & " ********************** BACKUP OLD FILES STARTED *************************")
        ' Renames the live data aside so CopyTheData can write fresh files under the original
        ' names. The .old and -old copies are the only way back if the copy fails.
        Dim errorcount As Integer = 0
        ' Each rename has its own Try, so one failure is logged and counted without skipping the
        ' rest. RenameFile takes a bare new name, so Games.old is created in the same folder as
        ' the live games file.
        Try
            ' MOVE THE EXISTING OVER THE TOP
            My.Computer.FileSystem.RenameFile(Form1.gamesdata, "Games.old")
            Logbox.Items.Add(thedate & " - Old Games Data Renamed to Games.old")
        Catch ex As Exception
            Logbox.Items.Add(thedate & " ERROR - GAMES DATA COULD NOT BE MODIFIED !!")
            Logbox.Items.Add(ex.Message)
            errorcount += 1
        End Try
        Try
            ' MOVE THE EXISTING OVER THE TOP
            My.Computer.FileSystem.RenameFile(Form1.datasheetdata, "Datasheets.old")
            Logbox.Items.Add(thedate & " - Old Datasheets Data Renamed to Datasheets.old")
        Catch ex As Exception
            Logbox.Items.Add(thedate & " ERROR - DATASHEETS DATA COULD NOT BE MODIFIED !!")
            Logbox.Items.Add(ex.Message)
            errorcount += 1
        End Try
        Try
            ' MOVE THE EXISTING OVER THE TOP
            My.Computer.FileSystem.RenameFile(Form1.notesdata, "Notes.old")
            Logbox.Items.Add(thedate & " - Old Notes Data Renamed to Notes.old")
        Catch ex As Exception
            Logbox.Items.Add(thedate & " ERROR - NOTES DATA COULD NOT BE MODIFIED !!")
            Logbox.Items.Add(ex.Message)
            errorcount += 1
        End Try
        Try
            ' MOVE THE EXISTING OVER THE TOP
            My.Computer.FileSystem.RenameFile(Form1.repairdata, "Repairs.old")
            Logbox.Items.Add(thedate & " - Old Datasheets Data Renamed to Repairs.old")
        Catch ex As Exception
            Logbox.Items.Add(thedate & " ERROR - REPAIRS DATA COULD NOT BE MODIFIED !!")
            Logbox.Items.Add(ex.Message)
            errorcount += 1
        End Try
        Try
            ' MOVE THE EXISTING OVER THE TOP
            My.Computer.FileSystem.RenameFile(Form1.romsdata, "Roms.old")
            Logbox.Items.Add(thedate & " - Old Datasheets Data Renamed to Roms.old")
        Catch ex As Exception
            Logbox.Items.Add(thedate & " ERROR - ROMS DATA COULD NOT BE MODIFIED !!")
            Logbox.Items.Add(ex.Message)
            errorcount += 1
        End Try
        Try
            ' MOVE THE EXISTING OVER THE TOP
            My.Computer.FileSystem.RenameFile(Form1.settingsdata, "Settings.old")
            Logbox.Items.Add(thedate & " - Old Datasheets Data Renamed to settings.old")
        Catch ex As Exception
            Logbox.Items.Add(thedate & " ERROR - SETTINGS DATA COULD NOT BE MODIFIED !!")
            Logbox.Items.Add(ex.Message)
            errorcount += 1
        End Try
        Try
            ' MOVE THE EXISTING OVER THE TOP
            My.Computer.FileSystem.RenameFile(Form1.localpath + "settings.ini", "settingsini.old")
            Logbox.Items.Add(thedate & " - Old settingsa Renamed to settingsini.old")
        Catch ex As Exception
            Logbox.Items.Add(thedate & " ERROR - SETTINGS.INI DATA COULD NOT BE MODIFIED !!")
            Logbox.Items.Add(ex.Message)
            errorcount += 1
        End Try
        ' conn.djl is optional. Its absence is logged as normal and not counted as an error; only
        ' an exception from the rename itself adds to errorcount.
        Try
            ' MOVE THE EXISTING OVER THE TOP
            If My.Computer.FileSystem.FileExists(Form1.localpath + "conn.djl") Then
                My.Computer.FileSystem.RenameFile(Form1.localpath + "conn.djl", "conn.old")
                Logbox.Items.Add(thedate & " - Old conn.djl Renamed to conn.old")
            Else
                Logbox.Items.Add(thedate & " - Conn file not found so this is not a network version - No worries not needed")
            End If
        Catch ex As Exception
            Logbox.Items.Add(thedate & " - ERROR - CONN COULD NOT BE MODIFIED !!")
            errorcount += 1
        End Try
        ' Folders are renamed under dataloc. revertchanges looks for the -old names under dataloc,
        ' and TidyUp looks for Data-old there too.
        Try
            ' MOVE THE EXISTING OVER THE TOP
            My.Computer.FileSystem.RenameDirectory(Form1.dataloc + "/Data", "Data-old")
            Logbox.Items.Add(thedate & " - Old Data Folder Renamed to data-old")
        Catch ex As Exception
            Logbox.Items.Add(thedate & " ERROR - DATA FOLDER COULD NOT BE MODIFIED !!")
            Logbox.Items.Add("Error includes :- " + ex.Message)
            errorcount += 1
        End Try
        Try
            ' MOVE THE EXISTING OVER THE TOP
            My.Computer.FileSystem.RenameDirectory(Form1.dataloc + "/Images", "Images-old")
            Logbox.Items.Add(thedate & " - Old Images Folder Renamed to images-old")
        Catch ex As Exception
            Logbox.Items.Add(thedate & " ERROR - IMAGES FOLDER COULD NOT BE MODIFIED !!")
            Logbox.Items.Add("Error includes :- " + ex.Message)
            errorcount += 1
        End Try
        Try
            ' MOVE THE EXISTING OVER THE TOP
            My.Computer.FileSystem.RenameDirectory(Form1.dataloc + "/Documents", "Documents-old")
            Logbox.Items.Add(thedate & " - Old Documents Folder Renamed to Documents-old")
        Catch ex As Exception
            Logbox.Items.Add(thedate & " ERROR - DOCUMENTS FOLDER COULD NOT BE MODIFIED !!")
            Logbox.Items.Add("Error includes :- " + ex.Message)
            errorcount += 1
        End Try

        '-- IF THERE ARE ERRORS THEN TALK TO USER 
        If errorcount > 0 Then
            ' Rename errors are shown to the user but are not fatal. This branch and the success
            ' path below both start the same worker, so the copy runs either way.
            MessageBox.Show("There has been errors whilst trying to backup current data - System will continue as normal to see if its ok", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' RUN NOMRAL AS NOT CRITICAL 
            thread = New Threading.Thread(AddressOf CopyTheData)
            thread.Start()
            Exit Sub
        End If

        ' ELSE OK THEN CONTINUE 
        Logbox.Items.Add(thedate & "Backup of current data complete successfully")
        ' From here the work continues on a background thread. cantexitout is still 1, so the form
        ' cannot be closed until TidyUp or revertchanges clears it.
        thread = New Threading.Thread(AddressOf CopyTheData)
        thread.Start()
    End Sub

    ''' <summary>
    ''' Runs on its own thread, as do TidyUp and revertchanges after it. The controls belong to the
    ''' form's thread, so every change to them goes through Invoke. Form1 on this thread would be
    ''' another, unloaded default instance, so the paths come from the fields borrowed above.
    ''' </summary>
    Private Sub CopyTheData()
        ' START TRANSFERINING
        Invoke(Sub() Logbox.Items.Add(thedate & " ********************** COPY DATA STARTED *************************"))
        ' errorcount is captured by the lambdas passed to Invoke. Invoke is synchronous and waits
        ' for the form's thread to run them, so every increment has happened before this thread
        ' reads errorcount at the end.
        Dim errorcount As Integer = 0
        ' Every source path below is built from this folder. The .bak and subfolder names must
        ' match the ones CheckBackup verified.
        Dim backupfolder As String = selecteddir.Text
        Try
            Invoke(Sub()
                       Datasheetok.Text = "RESTORING DATASHEETS NOW ..........."
                       Datasheetok.ForeColor = Color.Yellow
                   End Sub)
            ' Each .bak file is copied back under its live name in localpath, for example
            ' Datasheets.bak to Datasheets.accdb. This CopyFile overload does not overwrite, so it
            ' depends on the live file having been renamed away first; if the name is still taken
            ' it throws, and the step is marked red and counted.
            My.Computer.FileSystem.CopyFile(backupfolder + "/Datasheets.bak", localpath + "/Datasheets.accdb")
            Invoke(Sub()
                       Datasheetok.Text = "STATUS - OK - File Has Been restored as requested"
                       Datasheetok.ForeColor = Color.Green
                       Logbox.Items.Add(thedate & " - Datasheets.accdb has been restored")
                   End Sub)
        Catch ex As Exception
            Invoke(Sub()
                       Logbox.Items.Add(thedate & " - FAILED TO RESTORE DATASHEETS.ACCDB")
                       Logbox.Items.Add(ex.Message)
                       Datasheetok.Text = "FAILED - SEE NOTES FOR ERROR MESSASGE"
                       Datasheetok.ForeColor = Color.Red
                       ' A failed step does not stop the sequence. Every later step still runs,
                       ' and the decision between TidyUp and revertchanges waits until all of them
                       ' are done.
                       errorcount += 1
                   End Sub)
        End Try
        ' Ten increments of 10 in all: one after each of the nine database and folder steps, and
        ' one after the conn step. The settings.ini step has no increment of its own, so a clean
        ' run finishes at exactly 100.
        Invoke(Sub() doneyet.Value = doneyet.Value + 10)
        Try
            Invoke(Sub()
                       Gamesok.Text = "RESTORING DATA NOW ..........."
                       Gamesok.ForeColor = Color.Yellow
                   End Sub)
            My.Computer.FileSystem.CopyFile(backupfolder + "/Games.bak", localpath + "/Games.accdb")
            Invoke(Sub()
                       Gamesok.Text = "STATUS - OK - File Has Been restored as requested"
                       Gamesok.ForeColor = Color.Green
                       Logbox.Items.Add(thedate & " - Games.accdb file has been restored")
                   End Sub)
        Catch ex As Exception
            Invoke(Sub()
                       Logbox.Items.Add(thedate & " - FAILED TO RESTORE GAMES.ACCDB")
                       Logbox.Items.Add(ex.Message)
                       errorcount += 1
                       Gamesok.Text = "FAILED - SEE NOTES FOR ERROR MESSASGE"
                       Gamesok.ForeColor = Color.Red
                   End Sub)
        End Try
        Invoke(Sub() doneyet.Value = doneyet.Value + 10)
        Try
            Invoke(Sub()
                       Notesok.Text = "RESTORING DATA NOW ..........."
                       Notesok.ForeColor = Color.Yellow
                   End Sub)
            My.Computer.FileSystem.CopyFile(backupfolder + "/Notes.bak", localpath + "/Notes.accdb")
            Invoke(Sub()
                       Notesok.Text = "STATUS - OK - File Has Been restored as requested"
                       Notesok.ForeColor = Color.Green
                       Logbox.Items.Add(thedate & " - Notes.accdb file has been restored")
                   End Sub)
        Catch ex As Exception
            Invoke(Sub()
                       Logbox.Items.Add(thedate & " - FAILED TO RESTORE notes.ACCDB")
                       Logbox.Items.Add(ex.Message)
                       errorcount += 1
                       Notesok.Text = "FAILED - SEE NOTES FOR ERROR MESSASGE"
                       Notesok.ForeColor = Color.Red
                   End Sub)
        End Try
        Invoke(Sub() doneyet.Value = doneyet.Value + 10)
        Try
            Invoke(Sub()
                       Repairsok.Text = "RESTORING DATA NOW ..........."
                       Repairsok.ForeColor = Color.Yellow
                   End Sub)
            My.Computer.FileSystem.CopyFile(backupfolder + "/Repairs.bak", localpath + "/Repairs.accdb")
            Invoke(Sub()
                       Repairsok.Text = "STATUS - OK - File Has Been restored as requested"
                       Repairsok.ForeColor = Color.Green
                       Logbox.Items.Add(thedate & " - Repairs.accdb file has been restored")
                   End Sub)
        Catch ex As Exception
            Invoke(Sub()
                       Logbox.Items.Add(thedate & " - FAILED TO RESTORE REPAIRS.ACCDB")
                       Logbox.Items.Add(ex.Message)
                       errorcount += 1
                       Repairsok.Text = "FAILED - SEE repairs FOR ERROR MESSASGE"
                       Repairsok.ForeColor = Color.Red
                   End Sub)
        End Try
        Invoke(Sub() doneyet.Value = doneyet.Value + 10)
        Try
            Invoke(Sub()
                       romsok.Text = "RESTORING DATA NOW ..........."
                       romsok.ForeColor = Color.Yellow
                   End Sub)
            My.Computer.FileSystem.CopyFile(backupfolder + "/Roms.bak", localpath + "/Roms.accdb")
            Invoke(Sub()
                       romsok.Text = "STATUS - OK - File Has Been restored as requested"
                       romsok.ForeColor = Color.Green
                       Logbox.Items.Add(thedate & " - Roms.accdb file has been restored")
                   End Sub)
        Catch ex As Exception
            Invoke(Sub()
                       Logbox.Items.Add(thedate & " - FAILED TO RESTORE ROMS.ACCDB")
                       Logbox.Items.Add(ex.Message)
                       errorcount += 1
                       romsok.Text = "FAILED - SEE roms FOR ERROR MESSASGE"
                       romsok.ForeColor = Color.Red
                   End Sub)
        End Try
        Invoke(Sub() doneyet.Value = doneyet.Value + 10)
        Try
            Invoke(Sub()
                       Settingsok.Text = "RESTORING DATA NOW ..........."
                       Settingsok.ForeColor = Color.Yellow
                   End Sub)
            My.Computer.FileSystem.CopyFile(backupfolder + "/Settings.bak", localpath + "/Settings.accdb")
            Invoke(Sub()
                       Settingsok.Text = "STATUS - OK - File Has Been restored as requested"
                       Settingsok.ForeColor = Color.Green
                       Logbox.Items.Add(thedate & " - Settings.accdb file has been restored")
                   End Sub)
        Catch ex As Exception
            Invoke(Sub()
                       Logbox.Items.Add(thedate & " - FAILED TO RESTORE SETTINGS.ACCDB")
                       Logbox.Items.Add(ex.Message)
                       errorcount += 1
                       Settingsok.Text = "FAILED - SEE SETTINGS FOR ERROR MESSASGE"
                       Settingsok.ForeColor = Color.Red
                   End Sub)
        End Try
        Invoke(Sub() doneyet.Value = doneyet.Value + 10)
        Try
            Invoke(Sub()
                       Imagesok.Text = "RESTORING DATA NOW ..........."
                       Imagesok.ForeColor = Color.Yellow
                   End Sub)
            ' CopyDirectory with no overwrite argument throws if a file of the same name already
            ' exists in the target folder. Any such clash therefore shows as a red Images step
            ' rather than replacing files silently.
            My.Computer.FileSystem.CopyDirectory(backupfolder + "/IMG", localpath + "/Images")
            Invoke(Sub()
                       Imagesok.Text = "STATUS - OK - File Has Been restored as requested"
                       Imagesok.ForeColor = Color.Green
                       Logbox.Items.Add(thedate & " - Images Folder has been restored")
                   End Sub)
        Catch ex As Exception
            Invoke(Sub()
                       Logbox.Items.Add(thedate & " - FAILED TO TRANFER IMAGES FOLDER")
                       Logbox.Items.Add(ex.Message)
                       errorcount += 1
                       Imagesok.Text = "FAILED - SEE images FOR ERROR MESSASGE"
                       Imagesok.ForeColor = Color.Red
                   End Sub)
        End Try
        Invoke(Sub() doneyet.Value = doneyet.Value + 10)
        Try
            Invoke(Sub()
                       Docsok.Text = "RESTORING DATA NOW ..........."
                       Docsok.ForeColor = Color.Yellow
                   End Sub)
            My.Computer.FileSystem.CopyDirectory(backupfolder + "/DOC", localpath + "/Documents")
            Invoke(Sub()
                       Docsok.Text = "STATUS - OK - File Has Been restored as requested"
                       Docsok.ForeColor = Color.Green
                       Logbox.Items.Add(thedate & " - Documents Folder has been restored")
                   End Sub)
        Catch ex As Exception
            Invoke(Sub()
                       Logbox.Items.Add(thedate & " - FAILED TO TRANFER DOCUMENTS FOLDER")
                       Logbox.Items.Add(ex.Message)
                       errorcount += 1
                       Docsok.Text = "FAILED - SEE docs FOR ERROR MESSASGE"
                       Docsok.ForeColor = Color.Red
                   End Sub)
        End Try
        Invoke(Sub() doneyet.Value = doneyet.Value + 10)
        Try
            Invoke(Sub()
                       Dataok.Text = "RESTORING DATA NOW ..........."
                       Dataok.ForeColor = Color.Yellow
                   End Sub)
            My.Computer.FileSystem.CopyDirectory(backupfolder + "/DAT", localpath + "/Data")
            Invoke(Sub()
                       Dataok.Text = "STATUS - OK - File Has Been restored as requested"
                       Dataok.ForeColor = Color.Green
                       Logbox.Items.Add(thedate & " - Data Folder has been restored")
                   End Sub)
        Catch ex As Exception
            Invoke(Sub()
                       Logbox.Items.Add(thedate & " - FAILED TO TRANFER DATA FOLDER")
                       Logbox.Items.Add(ex.Message)
                       errorcount += 1
                       Dataok.Text = "FAILED - SEE data FOR ERROR MESSASGE"
                       Dataok.ForeColor = Color.Red
                   End Sub)
        End Try
        Invoke(Sub() doneyet.Value = doneyet.Value + 10)
        Try
            Invoke(Sub()
                       filesok.Text = "RESTORING DATA NOW ..........."
                       filesok.ForeColor = Color.Yellow
                   End Sub)
            ' settings.ini comes from settingsini.bak. This step and the conn step below both
            ' report through filesok.
            My.Computer.FileSystem.CopyFile(backupfolder + "/settingsini.bak", localpath + "/settings.ini")
            Invoke(Sub()
                       filesok.Text = "STATUS - OK - File Has Been restored as requested"
                       filesok.ForeColor = Color.Green
                       Logbox.Items.Add(thedate & " - Settings.ini file has been restored")
                   End Sub)
        Catch ex As Exception
            Invoke(Sub()
                       Logbox.Items.Add(thedate & " - FAILED TO RESTORE SETTINGS.INI")
                       Logbox.Items.Add(ex.Message)
                       errorcount += 1
                       filesok.Text = "FAILED - SEE images FOR ERROR MESSASGE"
                       filesok.ForeColor = Color.Red
                   End Sub)
        End Try
        Try
            ' If the backup has no conn.bak, only a log line records it, and errorcount is
            ' unchanged.
            If My.Computer.FileSystem.FileExists(backupfolder + "/Conn.bak") Then
                My.Computer.FileSystem.CopyFile(backupfolder + "/conn.bak", localpath + "/conn.djl")
                Invoke(Sub() Logbox.Items.Add(thedate & " - conn.djl file has been restored"))
            Else
                Invoke(Sub() Logbox.Items.Add(thedate & " - Conn file not found - NO big deal assume stand alone version"))
            End If

        Catch ex As Exception
            Invoke(Sub()
                       Logbox.Items.Add(thedate & " - FAILED TO RESTORE CONN.DJL")
                       Logbox.Items.Add(ex.Message)
                       errorcount += 1
                       filesok.Text = "FAILED - SEE images FOR ERROR MESSASGE"
                       filesok.ForeColor = Color.Red
                   End Sub)
        End Try
        ' After this tenth increment, a clean run shows a full progress bar.
        Invoke(Sub() doneyet.Value = doneyet.Value + 10)

        '--- DID ANYTHING FAIL ?????
        If errorcount > 0 Then
            ' The message box runs on the form's thread through Invoke, so this worker waits until
            ' the user dismisses it before reverting.
            Invoke(Sub() MessageBox.Show("There has been error whilst trying to copy data across - Going to try and revert changes", "Restore Error", MessageBoxButtons.OK, MessageBoxIcon.Error))
            ' revertchanges runs on this same worker thread, which is why it too updates controls
            ' only through Invoke.
            revertchanges()
        Else
            ' Reached only when every copy succeeded. TidyUp deletes the set-aside copies, after
            ' which the pre-restore data is gone.
            TidyUp()
        End If

    End Sub

    ''' <summary>
    ''' Deletes every .old file and -old folder made by Backupupold, each in its own Try so one
    ''' failure is logged and the rest are still attempted. Errors are counted but do not change the
    ''' outcome: the run is still reported as a success.
    ''' </summary>
    Private Sub TidyUp()
        ' OK THEN LETS DELETE OLD STUFF
        Invoke(Sub() Logbox.Items.Add(thedate & " ********************** BACKUP COMPLETE SUCCESSFULLY - TIDY UP STARTED *************************"))
        Dim oldfile As String
        Dim errorcount As Integer = 0
        ' settingsini.old is deleted from localpath. The other .old names are derived from the
        ' borrowed full paths.
        Dim seldir As String = localpath
        Try
            ' The .old path comes from swapping the file name inside the stored full path. For
            ' example, a stored path ending in \Datasheets.accdb becomes the same folder ending in
            ' \Datasheets.old. String.Replace is case-sensitive, so the stored path must contain
            ' Datasheets.accdb with exactly that casing.
            oldfile = datasheetdata.Replace("Datasheets.accdb", "Datasheets.old")
            My.Computer.FileSystem.DeleteFile(oldfile)
            Invoke(Sub() Logbox.Items.Add(thedate & " - Removed Our Backup of Datahseets.old"))
        Catch ex As Exception
            Invoke(Sub()
                       Logbox.Items.Add(thedate & " ERROR - COULD NOT REMOVE OLD DATASHEETS.OLD !!")
                       Logbox.Items.Add(ex.Message)
                       errorcount += 1
                   End Sub)
        End Try
        Try
            oldfile = gamesdata.Replace("Games.accdb", "Games.old")
            My.Computer.FileSystem.DeleteFile(oldfile)
            Invoke(Sub() Logbox.Items.Add(thedate & " - Removed Our Backup of Games.old"))
        Catch ex As Exception
            Invoke(Sub()
                       Logbox.Items.Add(thedate & " ERROR - COULD NOT REMOVE OLD GAMES.OLD !!")
                       Logbox.Items.Add(ex.Message)
                       errorcount += 1
                   End Sub)
        End Try
        Try
            oldfile = notesdata.Replace("Notes.accdb", "Notes.old")
            My.Computer.FileSystem.DeleteFile(oldfile)
            Invoke(Sub() Logbox.Items.Add(thedate & " - Removed Our Backup of Notes.old"))
        Catch ex As Exception
            Invoke(Sub()
                       Logbox.Items.Add(thedate & " ERROR - COULD NOT REMOVE OLD NOTES.OLD !!")
                       Logbox.Items.Add(ex.Message)
                       errorcount += 1
                   End Sub)
        End Try
        Try
            oldfile = repairdata.Replace("Repairs.accdb", "Repairs.old")
            My.Computer.FileSystem.DeleteFile(oldfile)
            Invoke(Sub() Logbox.Items.Add(thedate & " - Removed Our Backup of Repairs.old"))
        Catch ex As Exception
            Invoke(Sub()
                       Logbox.Items.Add(thedate & " ERROR - COULD NOT REMOVE OLD OLD REPAIRS.OLD !!")
                       Logbox.Items.Add(ex.Message)
                       errorcount += 1
                   End Sub)
        End Try
        Try
            oldfile = romsdata.Replace("Roms.accdb", "Roms.old")
            My.Computer.FileSystem.DeleteFile(oldfile)
            Invoke(Sub() Logbox.Items.Add(thedate & " - Removed Our Backup of Roms.old"))
        Catch ex As Exception
            Invoke(Sub()
                       Logbox.Items.Add(thedate & " ERROR - COULD NOT REMOVE OLD OLD Roms.OLD !!")
                       Logbox.Items.Add(ex.Message)
                       errorcount += 1
                   End Sub)
        End Try
        Try
            oldfile = settingsdata.Replace("Settings.accdb", "Settings.old")
            My.Computer.FileSystem.DeleteFile(oldfile)
            Invoke(Sub() Logbox.Items.Add(thedate & " - Removed Our Backup of Settings.old"))
        Catch ex As Exception
            Invoke(Sub()
                       Logbox.Items.Add(thedate & " ERROR - COULD NOT REMOVE OLD OLD Settings.OLD !!")
                       Logbox.Items.Add(ex.Message)
                       errorcount += 1
                   End Sub)
        End Try
        Try
            My.Computer.FileSystem.DeleteFile(seldir + "/settingsini.old")
            Invoke(Sub() Logbox.Items.Add(thedate & " - Removed Our Backup of Settingsini.old"))
        Catch ex As Exception
            Invoke(Sub()
                       Logbox.Items.Add(thedate & " ERROR - COULD NOT REMOVE OLD Settings.OLD !!")
                       Logbox.Items.Add(ex.Message)
                       errorcount += 1
                   End Sub)
        End Try
        Try
            ' DeleteAllContents removes the folder and everything inside it. From this point the
            ' old data folder cannot be recovered by this form.
            My.Computer.FileSystem.DeleteDirectory(dataloc + "/Data-old", FileIO.DeleteDirectoryOption.DeleteAllContents)
            Invoke(Sub() Logbox.Items.Add(thedate & " - Removed Our Backup of data folder"))
        Catch ex As Exception
            Invoke(Sub()
                       Logbox.Items.Add(thedate & " ERROR - COULD NOT REMOVE OLD DATA-OLD")
                       Logbox.Items.Add(ex.Message)
                       errorcount += 1
                   End Sub)
        End Try
        Try
            ' The Documents-old and Images-old folders are deleted under docdata and picdata, not
            ' under dataloc.
            My.Computer.FileSystem.DeleteDirectory(docdata + "/Documents-old", FileIO.DeleteDirectoryOption.DeleteAllContents)
            Invoke(Sub() Logbox.Items.Add(thedate & " - Removed Our Backup of documents folder"))
        Catch ex As Exception
            Invoke(Sub()
                       Logbox.Items.Add(thedate & " ERROR - COULD NOT REMOVE OLD Documents-OLD")
                       Logbox.Items.Add(ex.Message)
                       errorcount += 1
                   End Sub)
        End Try
        Try
            My.Computer.FileSystem.DeleteDirectory(picdata + "/Images-old", FileIO.DeleteDirectoryOption.DeleteAllContents)
            Invoke(Sub() Logbox.Items.Add(thedate & " - Removed Our Backup of Images folder"))
        Catch ex As Exception
            Invoke(Sub()
                       Logbox.Items.Add(thedate & " ERROR - COULD NOT REMOVE OLD IMAGES-OLD")
                       Logbox.Items.Add(ex.Message)
                       errorcount += 1
                   End Sub)
        End Try

        ' OK WE ARE DONE HERE 
        Invoke(Sub()
                   ' The closing steps run on the form's thread because they touch timers,
                   ' controls and message boxes.
                   Timer1.Stop()
                   Timer2.Stop()
                   bepatient.Visible = False
                   ' The log is written before the completion line and message are added, so
                   ' Restore.txt ends with the last tidy-up entry.
                   Savelog()
                   ' Scrolls the list to its newest entry, the same way Timer2_Tick does on each
                   ' flash.
                   If Logbox.Items.Count > 0 Then Logbox.SelectedIndex = Logbox.Items.Count - 1
                   ' TELL USER EVERYTHING IA OK AND COMPLETE
                   Logbox.Items.Add(thedate & " ********************** OPORATION COMPLETE *************************")
                   MessageBox.Show("Restore has been completed successfully", "Restore Console", MessageBoxButtons.OK, MessageBoxIcon.Information)
                   ' Restorenow is disabled, so this form instance cannot run a second restore.
                   ' The flags then allow closing, and closing will also close Form1.
                   Restorenow.Enabled = False
                   cantexitout = 0
                   backupdone = 1
               End Sub)
    End Sub

    ''' <summary>
    ''' Tries to rename each .old file and -old folder back to its live name, each in its own Try.
    ''' Failures are logged but not counted, and nothing here deletes any file.
    ''' </summary>
    Private Sub revertchanges()
        ' THIS ROUTINGE WILL SIMPLY REVERT ALL BACK TO HOW IT WAS
        Dim oldfile As String = ""
        Try
            oldfile = gamesdata.Replace("Games.accdb", "Games.old")
            ' RenameFile throws if the target name already exists. So for any item whose copy
            ' succeeded, the restored file keeps the name, the rename fails and is logged, and the
            ' .old file stays beside it.
            My.Computer.FileSystem.RenameFile(oldfile, "Games.accdb")
            Invoke(Sub() Logbox.Items.Add(thedate & " - REVERTED Games Data Renamed to Games.accdb"))
        Catch ex As Exception
            Invoke(Sub()
                       Logbox.Items.Add(thedate & " ERROR - GAMES DATA COULD NOT BE MODIFIED !!")
                       Logbox.Items.Add(ex.Message)
                   End Sub)
        End Try
        Try
            oldfile = datasheetdata.Replace("Datasheets.accdb", "Datasheets.old")
            My.Computer.FileSystem.RenameFile(oldfile, "Datasheets.accdb")
            Invoke(Sub() Logbox.Items.Add(thedate & " - REVERTED Datasheets Data Renamed to Datasheets.accdb"))
        Catch ex As Exception
            Invoke(Sub()
                       Logbox.Items.Add(thedate & " ERROR - DATASHEETS DATA COULD NOT BE MODIFIED !!")
                       Logbox.Items.Add(ex.Message)
                   End Sub)
        End Try
        Try
            oldfile = notesdata.Replace("Notes.accdb", "Notes.old")
            My.Computer.FileSystem.RenameFile(oldfile, "Notes.accdb")
            Invoke(Sub() Logbox.Items.Add(thedate & " - REVERTED Notes Data Renamed to notes.accdb"))
        Catch ex As Exception
            Invoke(Sub()
                       Logbox.Items.Add(thedate & " ERROR - NOTES DATA COULD NOT BE MODIFIED !!")
                       Logbox.Items.Add(ex.Message)
                   End Sub)
        End Try
        Try
            oldfile = repairdata.Replace("Repairs.accdb", "Repairs.old")
            My.Computer.FileSystem.RenameFile(oldfile, "Repairs.accdb")
            Invoke(Sub() Logbox.Items.Add(thedate & " - REVERTED Datasheets Data Renamed to Repairs.accdb"))
        Catch ex As Exception
            Invoke(Sub()
                       Logbox.Items.Add(thedate & " ERROR - REPAIRS DATA COULD NOT BE MODIFIED !!")
                       Logbox.Items.Add(ex.Message)
                   End Sub)
        End Try
        Try
            oldfile = romsdata.Replace("Roms.accdb", "Roms.old")
            My.Computer.FileSystem.RenameFile(oldfile, "Roms.accdb")
            Invoke(Sub() Logbox.Items.Add(thedate & " - REVERTED Datasheets Data Renamed to Roms.accdb"))
        Catch ex As Exception
            Invoke(Sub()
                       Logbox.Items.Add(thedate & " ERROR - ROMS DATA COULD NOT BE MODIFIED !!")
                       Logbox.Items.Add(ex.Message)
                   End Sub)
        End Try
        Try
            oldfile = settingsdata.Replace("Settings.accdb", "Settings.old")
            My.Computer.FileSystem.RenameFile(oldfile, "Settings.accdb")
            Invoke(Sub() Logbox.Items.Add(thedate & " - REVERTED Settings Data Renamed to Settings.accdb"))
        Catch ex As Exception
            Invoke(Sub()
                       Logbox.Items.Add(thedate & " ERROR - SETTINGS DATA COULD NOT BE MODIFIED !!")
                       Logbox.Items.Add(ex.Message)
                   End Sub)
        End Try
        Try
            ' Looks for settingsini.old in localpath, where Backupupold renamed settings.ini.
            My.Computer.FileSystem.RenameFile(localpath + "settingsini.old", "settings.ini")
            Invoke(Sub() Logbox.Items.Add(thedate & " - REVERTED settings Renamed to settings.ini"))
        Catch ex As Exception
            Invoke(Sub()
                       Logbox.Items.Add(thedate & " ERROR - SETTINGS.INI DATA COULD NOT BE MODIFIED !!")
                       Logbox.Items.Add(ex.Message)
                   End Sub)
        End Try
        Try
            ' PUT THE CONN FILE BACK
            If My.Computer.FileSystem.FileExists(localpath + "conn.old") Then
                ' Only renamed back if Backupupold actually created conn.old. A stand-alone
                ' install only gets a log line.
                My.Computer.FileSystem.RenameFile(localpath + "conn.old", "conn.djl")
                Invoke(Sub() Logbox.Items.Add(thedate & " - REVRETED conn.old Renamed to conn.djl"))
            Else
                Invoke(Sub() Logbox.Items.Add(thedate & " - Conn file not found so this is not a network version - No worries not needed"))
            End If
        Catch ex As Exception
            Invoke(Sub()
                       Logbox.Items.Add(thedate & " - ERROR - CONN COULD NOT BE MODIFIED !!")
                       Logbox.Items.Add(ex.Message)
                   End Sub)
        End Try
        Try
            ' The folders are renamed back under dataloc, matching where Backupupold renamed them.
            My.Computer.FileSystem.RenameDirectory(dataloc + "/Data-old", "Data")
            Invoke(Sub() Logbox.Items.Add(thedate & " - REVRETED Data Folder Renamed to data"))
        Catch ex As Exception
            Invoke(Sub()
                       Logbox.Items.Add(thedate & " ERROR - DATA FOLDER COULD NOT BE MODIFIED !!")
                       Logbox.Items.Add("Error includes :- " + ex.Message)
                   End Sub)
        End Try
        Try
            My.Computer.FileSystem.RenameDirectory(dataloc + "/Images-old", "Images")
            Invoke(Sub() Logbox.Items.Add(thedate & " - REVRETED Images Folder Renamed to images"))
        Catch ex As Exception
            Invoke(Sub()
                       Logbox.Items.Add(thedate & " ERROR - IMAGES FOLDER COULD NOT BE MODIFIED !!")
                       Logbox.Items.Add("Error includes :- " + ex.Message)
                   End Sub)
        End Try
        Try
            My.Computer.FileSystem.RenameDirectory(dataloc + "/Documents-old", "Documents")
            Invoke(Sub() Logbox.Items.Add(thedate & " - REVRETED Documents Folder Renamed to Documents"))
        Catch ex As Exception
            Invoke(Sub()
                       Logbox.Items.Add(thedate & " ERROR - DOCUMENTS FOLDER COULD NOT BE MODIFIED !!")
                       Logbox.Items.Add("Error includes :- " + ex.Message)
                   End Sub)
        End Try

        ' END OF ATTEMPTS - OK FINISH OFF 
        Invoke(Sub()
                   ' The closing steps run on the form's thread. Unlike TidyUp, this path shows no
                   ' message box; the outcome is reported only in the log.
                   Logbox.Items.Add(thedate & " There may be errors if the syetem did not restore correctly - Restart the sytem and check its ok")
                   Timer1.Stop()
                   Timer2.Stop()
                   bepatient.Visible = False
                   Savelog()
                   ' Whatever could not be renamed back stays as a .old file or -old folder, so no
                   ' data is deleted after a failed copy. The closing state is that of a finished run.
                   cantexitout = 0
                   backupdone = 1
                   Restorenow.Enabled = False
               End Sub)
    End Sub

    ''' <summary>
    ''' Writes every log line to Restore.txt in localpath. File.CreateText replaces any earlier log.
    ''' It is called only from inside Invoke blocks, so Logbox is read on its own thread.
    ''' </summary>
    Private Sub Savelog()
        Dim sw As IO.StreamWriter
        Try
            ' Any exception while writing is swallowed, so a log that cannot be written never
            ' interrupts the end of a restore.
            sw = IO.File.CreateText(localpath + "/Restore.txt")
            ' Each item is read as a String. Every entry added to Logbox in this class is a string
            ' built with & or +.
            For Each str As String In Logbox.Items
                sw.WriteLine(str)
            Next
            sw.Close()
        Catch ex As Exception
            ' LOOKS LIKE A NUMBER OF FILES ARE BEING USED AT THE MOMENT SO CANT SAVE LOG
        End Try
    End Sub

    ''' <summary>
    ''' Timer1 and Timer2 pass control back and forth. Each tick sets one colour, starts the other
    ''' timer and stops itself, so bepatient alternates red and green until something stops both
    ''' timers.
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
        ' Also keeps the log scrolled to its newest entry while the restore runs.
        If Logbox.Items.Count > 0 Then Logbox.SelectedIndex = Logbox.Items.Count - 1
    End Sub


    ''' <summary>
    ''' Refreshes thedate on every tick.
    ''' </summary>
    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        thedate = Now()
    End Sub

    Private Sub Restores_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' While a restore is running, closing is cancelled and the user is warned, whether the
        ' close comes from the user or from code.
        If cantexitout = 1 Then
            ' WE CANT CLOSE AS RESTORE IS WORKING 
            e.Cancel = True
            MessageBox.Show("Cant Close As Restoring Data And Will Be Corrupt !" + vbCrLf + vbCrLf + "Please Wait", "Restore Console", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            ' After a finished restore or revert, closing this form also closes Form1, so the rest
            ' of the program never keeps running on data that was replaced. If no restore was
            ' done, only this form closes.
            If backupdone = 1 Then
                MessageBox.Show("Software will now close - Please restart for changes to take effect", "Restore Console", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Form1.Close()
            End If
        End If
    End Sub
End Class
