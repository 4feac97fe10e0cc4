' Shows a status form that moves each of three folders' contents up out of a same-named nested
' subfolder under the program data path, then records a saved version. Load fills the labels with
' fixed texts and shows a notice, then starts a background thread that runs CorrectData. That
' thread works through the Images, Documents and Data steps in order, then a fixed Files step, and
' pushes every label and progress change back to the form thread. countcomplete and errorcount are
' shared between those steps and the close logic: the progress value decides whether closing asks
' for confirmation, and errorcount decides whether the version is saved.
Imports System.Threading
Public Class VersionCheck
    ''' <summary>
    ''' Holds the worker that runs CorrectData; it is started from Actualload and never joined, so
    ''' closing does not wait for it.
    ''' </summary>
    Dim updateThread As Thread


    ''' <summary>
    ''' Set to 1 by any step's Catch and never reset; a nonzero value stops the version from being
    ''' saved at the end of CorrectData.
    ''' </summary>
    Dim errorcount As Integer = 0
    ''' <summary>
    ''' Progress start point. Each of the four steps that succeeds adds 10, so a clean run ends at
    ''' exactly 100, which ShutMeDown treats as finished; one failed step leaves it at 60+10+10+10 =
    ''' 90, and closing then asks for confirmation.
    ''' </summary>
    Dim countcomplete As Decimal = 60

    Private Sub VersionCheck_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Call Actualload()

    End Sub
    ''' <summary>
    ''' Sets the fixed texts, then blocks on a notice before starting the worker, so no folder is
    ''' touched until the notice is dismissed.
    ''' </summary>
    Private Sub Actualload()
        ' A maximum of 100 matches countcomplete's final value once all four steps have added 10
        ' to the starting 60.
        doneyet.Maximum = 100

        ' The six table labels all get the same fixed text and nothing is checked for them; only
        ' the folders are examined by CorrectData.
        Dim replacetext As String = "Verison V1.1 - No upgrade or restructure needed to database"
        Datasheetok.Text = replacetext
        Datasheetok.ForeColor = Color.Green
        Gamesok.Text = replacetext
        Gamesok.ForeColor = Color.Green
        Notesok.Text = replacetext
        Notesok.ForeColor = Color.Green
        Repairsok.Text = replacetext
        Repairsok.ForeColor = Color.Green
        romsok.Text = replacetext
        romsok.ForeColor = Color.Green
        Settingsok.Text = replacetext
        Settingsok.ForeColor = Color.Green

        ' Images and Documents start red and are later turned green or marked ERROR by
        ' CorrectData.
        imagestatus.Text = "PLEASE WAIT"
        imagestatus.ForeColor = Color.Red
        Imagesok.Text = "Awaiting Check ...................."
        Imagesok.ForeColor = Color.Red

        Docsok.Text = "Awaiting Check ...................."
        Docsok.ForeColor = Color.Red
        docsstatus.Text = "PLEASE WAIT"
        docsstatus.ForeColor = Color.Red

        filesok.Text = "Awaiting Check ...................."
        filesok.ForeColor = Color.Green
        filesstatus.Text = "OK"
        filesstatus.ForeColor = Color.Green

        ' TopMost keeps this form above other windows while the notice and the worker run.
        TopMost = True
        ' The notice has only an OK button, so it always proceeds; it just delays the worker until
        ' it is dismissed.
        MessageBox.Show(("The software version is different and changes need to be made - Click ok to continue and accept changes" & vbCrLf & vbCrLf & "Current Verion" & Form1.oldversion _
              & vbCrLf & "New Version" & Form1.version), "Database Changes")
        ' The work runs off the form thread so the labels can repaint while folders are copied.
        updateThread = New Thread(AddressOf CorrectData)
        updateThread.Start()
    End Sub
    ''' <summary>
    ''' Runs on updateThread. Each folder step has its own Try, so a failure marks that step ERROR
    ''' and the later steps still run. The controls belong to the form's thread, so every change
    ''' to them goes through Invoke.
    ''' </summary>
    Private Sub CorrectData()
        ' Shows the starting value of 60 before any step runs.
        Invoke(Sub() doneyet.Value = Convert.ToInt32(countcomplete))

        Try
            Invoke(Sub()
                       Imagesok.Text = "Checking / Correcting please wait ...................."
                       Imagesok.ForeColor = Color.Red
                   End Sub)

            ' When the nested folder exists, its contents are copied up one level and the nested
            ' folder is renamed OLD, so on the next run DirectoryExists is false and the step
            ' takes the no-action branch. CopyDirectory without the overwrite flag throws if a
            ' file already exists in the destination, and that lands in the Catch.
            If My.Computer.FileSystem.DirectoryExists("c:/programdata/syvovex arcadebase/Images/Images") Then
                Dim source As String = "c:/programdata/syvovex arcadebase/Images/Images"
                Dim destination As String = "c:/programdata/syvovex arcadebase/Images"
                My.Computer.FileSystem.CopyDirectory(source, destination)
                My.Computer.FileSystem.RenameDirectory("c:/programdata/syvovex arcadebase/Images/Images", "OLD")
                Invoke(Sub()
                           imagestatus.Text = "OK"
                           imagestatus.ForeColor = Color.Green
                           Imagesok.Text = "Images Folder Incorrect (Has Now Been Fixed !)"
                           Imagesok.ForeColor = Color.Green
                           ' countcomplete changes only inside Invoke delegates, so every read and
                           ' write of it happens on the form thread.
                           countcomplete = countcomplete + 10

                           doneyet.Value = Convert.ToInt32(countcomplete)
                       End Sub)
            Else

                Invoke(Sub()
                           Imagesok.Text = "Images Folder Correct No Action required"
                           Imagesok.ForeColor = Color.Green
                           imagestatus.Text = "OK"
                           imagestatus.ForeColor = Color.Green
                           countcomplete = countcomplete + 10

                           doneyet.Value = Convert.ToInt32(countcomplete)
                       End Sub)
            End If

        Catch ex As Exception
            ' A failure reports the message and sets errorcount but adds nothing to countcomplete,
            ' so the bar stops short of 100 and the version is not saved.
            Invoke(Sub()
                       Imagesok.Text = "ERROR"
                       Imagesok.ForeColor = Color.Red
                       imagestatus.Text = "ERROR"
                       imagestatus.ForeColor = Color.Red
                       errorcount = 1
                       ' This box runs on the form thread, and because Invoke waits for the
                       ' delegate, the worker stays paused until it is dismissed.
                       MsgBox("There was a major error and the upgrade could not be done !!" & vbCrLf & vbCrLf & "Please take a screen shot of this error and email support@helpdesk.example" & vbCrLf & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Sofwatre may not run correctly until this has been dealt with. This error should NOT have happened !")
                   End Sub)
        End Try



        ' Same pattern as the Images step, for the Documents folder.
        Try
            Invoke(Sub()
                       Docsok.Text = "Checking / Correcting please wait ...................."
                       Docsok.ForeColor = Color.Red
                   End Sub)
            If My.Computer.FileSystem.DirectoryExists("c:/programdata/syvovex arcadebase/Documents/Documents") Then
                Dim source As String = "c:/programdata/syvovex arcadebase/Documents/Documents"
                Dim destination As String = "c:/programdata/syvovex arcadebase/Documents"
                My.Computer.FileSystem.CopyDirectory(source, destination)
                My.Computer.FileSystem.RenameDirectory("c:/programdata/syvovex arcadebase/Documents/Documents", "OLD")
                Invoke(Sub()
                           docsstatus.Text = "OK"
                           docsstatus.ForeColor = Color.Green
                           Docsok.Text = "Documents Folder Incorrect (Has Now Been Fixed !)"
                           Docsok.ForeColor = Color.Green
                           countcomplete = countcomplete + 10
                           doneyet.Value = Convert.ToInt32(countcomplete)
                       End Sub)
            Else
                Invoke(Sub()
                           Docsok.Text = "Documents Folder Correct No Action required"
                           Docsok.ForeColor = Color.Green
                           docsstatus.Text = "OK"
                           docsstatus.ForeColor = Color.Green
                           countcomplete = countcomplete + 10
                           doneyet.Value = Convert.ToInt32(countcomplete)
                       End Sub)
            End If

        Catch ex As Exception
            Invoke(Sub()
                       Docsok.Text = "ERROR"
                       Docsok.ForeColor = Color.Red
                       docsstatus.Text = "ERROR"
                       docsstatus.ForeColor = Color.Red
                       errorcount = 1
                       MsgBox("There was a major error and the upgrade could not be done !!" & vbCrLf & vbCrLf & "Please take a screen shot of this error and email support@helpdesk.example" & vbCrLf & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Sofwatre may not run correctly until this has been dealt with. This error should NOT have happened !")
                   End Sub)
        End Try


        ' Same pattern again, for the Data folder.
        Try
            Invoke(Sub()
                       Dataok.Text = "Checking / Correcting please wait ...................."
                       Dataok.ForeColor = Color.Red
                   End Sub)
            If My.Computer.FileSystem.DirectoryExists("c:/programdata/syvovex arcadebase/Data/Data") Then
                Dim source As String = "c:/programdata/syvovex arcadebase/Data/Data"
                Dim destination As String = "c:/programdata/syvovex arcadebase/Data"
                My.Computer.FileSystem.CopyDirectory(source, destination)
                My.Computer.FileSystem.RenameDirectory("c:/programdata/syvovex arcadebase/Data/Data", "OLD")
                Invoke(Sub()
                           datastatus.Text = "OK"
                           datastatus.ForeColor = Color.Green
                           Dataok.Text = "Data Folder Incorrect (Has Now Been Fixed !)"
                           Dataok.ForeColor = Color.Green
                           countcomplete = countcomplete + 10
                           doneyet.Value = Convert.ToInt32(countcomplete)
                       End Sub)
            Else
                Invoke(Sub()
                           Dataok.Text = "Data Folder Correct No Action required"
                           Dataok.ForeColor = Color.Green
                           datastatus.Text = "OK"
                           datastatus.ForeColor = Color.Green
                           countcomplete = countcomplete + 10
                           doneyet.Value = Convert.ToInt32(countcomplete)
                       End Sub)
            End If

        Catch ex As Exception
            Invoke(Sub()
                       Dataok.Text = "ERROR"
                       Dataok.ForeColor = Color.Red
                       datastatus.Text = "ERROR"
                       datastatus.ForeColor = Color.Red
                       errorcount = 1
                       MsgBox("There was a major error and the upgrade could not be done !!" & vbCrLf & vbCrLf & "Please take a screen shot of this error and email support@helpdesk.example" & vbCrLf & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Sofwatre may not run correctly until this has been dealt with. This error should NOT have happened !")
                   End Sub)
        End Try

        ' The Files step examines nothing; it always reports OK and adds the last 10. The interim
        ' red text is overwritten within the same call, so only the green text is ever shown.
        Invoke(Sub()
                   filesok.Text = "Checking / Correcting please wait ...................."
                   filesok.ForeColor = Color.Red
                   filesok.Text = "Files Correct No Action required"
                   filesok.ForeColor = Color.Green
                   filesstatus.Text = "OK"
                   filesstatus.ForeColor = Color.Green
                   countcomplete = countcomplete + 10
                   doneyet.Value = Convert.ToInt32(countcomplete)
               End Sub)

        ' The version is saved only when every folder step worked, so a failed step runs again on
        ' the next start.
        If errorcount = 0 Then
            ' Invoke returns only after its delegate ends, so an errorcount set in any Catch is
            ' already visible to this check. The fixed value 1.2 is written, and Save persists it
            ' to the user settings.
            My.Settings.oldversion = "1.2"
            My.Settings.Save()
        End If

    End Sub

    Private Sub ExitButt_Click(sender As Object, e As EventArgs) Handles ExitButt.Click
        Call ShutMeDown()
    End Sub
    ''' <summary>
    ''' Closes Form1 rather than this form, since this form's own closing is always cancelled. At
    ''' 100 it only informs; below 100, whether the worker is still running or a step failed, it
    ''' asks OK or Cancel and does nothing on Cancel.
    ''' </summary>
    Private Sub ShutMeDown()
        If countcomplete = 100 Then
            MessageBox.Show("Software Will Now CLose - Please Restart So Changes Can Take Effect", "ArcadeBase")

            Form1.Close()
        Else
            Dim Result As MsgBoxResult = MsgBox("System is still running , Force close may cause sofwtare to malfunction." & vbNewLine & vbNewLine & "Are you sure ?", MsgBoxStyle.OkCancel)

            If Result = MsgBoxResult.Ok Then
                Form1.Close()
            End If

        End If
    End Sub

    Private Sub VersionCheck_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Cancelling every close request sends the window's close box through the same check as
        ' the Exit button; this handler never lets this form close by itself.
        e.Cancel = True
        Call ShutMeDown()
    End Sub
End Class
