Imports System.IO

''' <summary>The menus and the windows they open: Settings, Backup, Restore, Rom Tools, Force Upgrade, Help and Exit.</summary>
Public Class MenuTests
    Implements IDisposable

    ''' <summary>
    ''' Flags for reaching private fields and protected methods by reflection.
    ''' </summary>
    Const Hidden = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
    ''' <summary>
    ''' ddMMyyyy matches the name of the dated folder each backup makes.
    ''' </summary>
    ReadOnly today As String = Now.ToString("ddMMyyyy")

    Sub New()
        NewData()
        ' A single game, Pac-Man, so grid row 0 and the restore checks both look at it.
        Sql("Games", "INSERT INTO Games (Item_Number, Game_Name, Board_Status) VALUES ('1', 'Pac-Man', 'Fully Working')")
        ' Every colour line is written along with the backup folder C:/Backups/menus, which the
        ' tests read and change.
        File.WriteAllLines(Home & "settings.ini", {"Image For Roms: False", "Use Coloured Grids: False", "Fully Working: White", "Part Working: White", "Not Working: White", "Scrapped/Sold: White", "Untested: White",
                                               "Use Repair Coloured Grids: False", "Awaiting Repair: White", "In Progress: White", "Complete: White", "Backup Folder: C:/Backups/menus"})
        ' Each folder gets a text file holding its own name, so copies can be checked by content.
        For Each folder In {"Images", "Documents", "Data"}
            Directory.CreateDirectory(Home & folder)
            File.WriteAllText(Home & folder & "/" & folder & ".txt", folder)
        Next
        ' The backup folder is cleared, so each test sees only its own backups.
        If Directory.Exists("C:/Backups/menus") Then Directory.Delete("C:/Backups/menus", True)
    End Sub

    ''' <summary>
    ''' Pumps in 100 ms steps until done is true, giving up after 30 seconds so a stuck thread ends
    ''' the wait instead of hanging the run.
    ''' </summary>
    Sub PumpUntil(done As Func(Of Boolean))
        Dim until = Date.Now.AddSeconds(30)
        Do
            Pump(100)
        Loop Until done() OrElse Date.Now > until
    End Sub

    ''' <summary>
    ''' Opens the backup window, queues the answers, starts the backup, and waits until every
    ''' expected box has appeared and the backup's thread has ended.
    ''' </summary>
    Function Backup(main As Repairs_DB.Form1, ParamArray answers() As String) As List(Of String)
        main.BackupDatabaseToolStripMenuItem.PerformClick()
        Dim texts = Answer(answers)
        Repairs_DB.My.MyProject.Forms.Backups.Backupnow.PerformClick()
        ' Both conditions are needed: a box can appear before the thread ends, and the thread can
        ' end before the last box is answered.
        PumpUntil(Function() texts.Count = answers.Length AndAlso Not Running(Repairs_DB.My.MyProject.Forms.Backups))
        Return texts
    End Function

    ''' <summary>Whether the backup's own thread is still at work.</summary>
    Function Running(backups As Repairs_DB.Backups) As Boolean
        ' Reads the private field thread. A null field counts as not running.
        Dim thread As Threading.Thread = GetType(Repairs_DB.Backups).GetField("thread", Hidden).GetValue(backups)
        Return thread IsNot Nothing AndAlso thread.IsAlive
    End Function

    <Fact>
    Sub SettingsSaveColoursTheRows()
        Dim main = Start()
        main.Settingsbutt.PerformClick()
        Dim settings = Repairs_DB.My.MyProject.Forms.TheSettings
        Assert.Equal("C:/Backups/menus", settings.backupfoldertext.Text)
        Assert.False(settings.checkgridcolour.Checked)
        ' Pac-Man is Fully Working, so turning coloured grids on and making that status Green
        ' should colour row 0 green.
        settings.checkgridcolour.Checked = True
        settings.fullyworksel.Text = "Green"
        settings.backupfoldertext.Text = "C:/Backups/other"
        ' Saving writes settings.ini and applies it to the open main window at once: row colour,
        ' legend and backup folder.
        settings.SaveSettings.PerformClick()

        Assert.True(File.ReadAllLines(Home & "settings.ini").Contains("Fully Working: Green"))
        Assert.Equal("Green", main.DataGridView1.Rows(0).DefaultCellStyle.BackColor.Name)
        Assert.Equal("Green", main.Reffullwork.BackColor.Name)
        Assert.True(main.refcolourpanel.Visible)
        Assert.Equal("C:/Backups/other", main.backupfolder)
    End Sub

    <Fact>
    Sub BackupCopiesTheDataIntoTheDatedFolder()
        Start().BackupDatabaseToolStripMenuItem.PerformClick()
        Dim backups = Repairs_DB.My.MyProject.Forms.Backups
        Dim offThread = 0
        ' The handler counts Gamesok changes made off the form's thread. Zero means the backup
        ' thread routes its updates through the form's thread.
        AddHandler backups.Gamesok.TextChanged, Sub() If backups.InvokeRequired Then offThread += 1
        Dim texts = Answer("OK")
        backups.Backupnow.PerformClick()
        ' A second click while the backup runs starts nothing.
        backups.Backupnow.PerformClick()
        PumpUntil(Function() texts.Count = 1 AndAlso Not Running(backups))
        ' An extra second lets any late updates arrive before the off-thread count is checked.
        Pump(1000)

        Dim folder = "C:/Backups/menus/" & today & "/"
        Assert.Equal({"Backup Complete With No Errors !"}, texts)
        Assert.Equal(0, offThread)
        ' Each database listed must be copied byte for byte as name.bak.
        For Each name In {"Games", "Repairs", "Roms", "Settings", "Notes", "Datasheets"}
            Assert.Equal(File.ReadAllBytes(Home & name & ".accdb"), File.ReadAllBytes(folder & name & ".bak"))
        Next
        ' The Images, Documents and Data folders go into IMG, DOC and DAT.
        Assert.Equal("Images", File.ReadAllText(folder & "IMG/Images.txt"))
        Assert.Equal("Documents", File.ReadAllText(folder & "DOC/Documents.txt"))
        Assert.Equal("Data", File.ReadAllText(folder & "DAT/Data.txt"))
        Assert.True(File.Exists(folder & "settingsini.bak"))
        Assert.True(File.ReadAllText(folder & "LogBox.txt").Contains("Conn File not available - No issues"))
    End Sub

    <Fact>
    Sub SameDayBackupAsksFirstAndCountsAMissingItem()
        ' A folder for today that already holds a file makes this the second backup of the day.
        Directory.CreateDirectory("C:/Backups/menus/" & today)
        File.WriteAllText("C:/Backups/menus/" & today & "/old.txt", "old")
        ' Removing Data leaves one item to fail, which the backup counts as one error.
        Directory.Delete(Home & "Data", True)
        Dim main = Start()

        ' No to the same-day question stops the backup and leaves old.txt in place.
        Dim texts = Backup(main, "No")
        Assert.StartsWith("Backup already done today", texts(0))
        Assert.True(File.Exists("C:/Backups/menus/" & today & "/old.txt"))
        ' Dropping the form makes the next Backup build a fresh window.
        Repairs_DB.My.MyProject.Forms.Backups = Nothing

        ' Yes replaces today's folder, removing old.txt, and OK answers the result box.
        texts = Backup(main, "Yes", "OK")
        Assert.Equal("Backup Complete WITH Errors - See log", texts(1))
        Assert.False(File.Exists("C:/Backups/menus/" & today & "/old.txt"))
        Assert.True(File.ReadAllText("C:/Backups/menus/" & today & "/LogBox.txt").Contains("Images Directory FOLDER DOES NOT EXIST !"))
        Assert.EndsWith("THERE WAS 1 ERRORS WHILE ATTEMPTING TO BACK UP", Repairs_DB.My.MyProject.Forms.Backups.Logbox.Items.Cast(Of String).Last())
    End Sub

    <Fact>
    Sub RestorePutsTheBackupBack()
        Dim main = Start()
        ' The backup is taken while Pac-Man and Images.txt are present, so removing them
        ' afterwards makes the restore's effect visible.
        Backup(main, "OK")
        Repairs_DB.My.MyProject.Forms.Backups = Nothing
        Sql("Games", "DELETE FROM Games")
        File.Delete(Home & "Images/Images.txt")

        main.RestoreDatabaseToolStripMenuItem.PerformClick()
        Dim restores = Repairs_DB.My.MyProject.Forms.Restores
        Dim offThread = 0
        AddHandler restores.Gamesok.TextChanged, Sub() If restores.InvokeRequired Then offThread += 1
        ' The folder is set directly, as picking one would set it.
        restores.selecteddir.Text = "C:/Backups/menus/" & today
        Dim texts = Answer("OK", "OK")
        ' TypeIn answers "yes" to the prompt that confirms the restore.
        TypeIn("yes")
        restores.Restorenow.PerformClick()
        ' The restore runs on its own thread; the wait ends at its first box.
        PumpUntil(Function() texts.Count > 0)
        Pump()

        Assert.Equal({"Restore has been completed successfully"}, texts)
        Assert.Equal(0, offThread)
        Assert.Equal({"Pac-Man"}, Query("Games", "SELECT Game_Name FROM Games"))
        Assert.Equal("Images", File.ReadAllText(Home & "Images/Images.txt"))
        ' No .old file remains, and the three folders are back: the data moved aside is removed
        ' after a successful restore.
        Assert.Empty(Directory.GetFiles(Home, "*.old"))
        Assert.Equal(3, Directory.GetDirectories(Home).Length)
    End Sub

    <Fact>
    Sub RestoreThatFailsKeepsTheDataItMovedAside()
        Dim main = Start()
        Backup(main, "OK")
        Repairs_DB.My.MyProject.Forms.Backups = Nothing
        ' Galaga is added after the backup, so Games.old must contain it to show the current data
        ' was moved aside.
        Sql("Games", "INSERT INTO Games (Item_Number, Game_Name, Board_Status) VALUES ('2', 'Galaga', 'Untested')")
        ' Left by an earlier restore: Settings.accdb can't be moved aside, so its copy fails.
        File.WriteAllText(Home & "Settings.old", "")

        main.RestoreDatabaseToolStripMenuItem.PerformClick()
        Dim restores = Repairs_DB.My.MyProject.Forms.Restores
        restores.selecteddir.Text = "C:/Backups/menus/" & today
        ' Three replies are allowed although two boxes are expected.
        Dim texts = Answer("OK", "OK", "OK")
        TypeIn("yes")
        restores.Restorenow.PerformClick()
        ' The wait needs both boxes and the restore button disabled, so the failing run has
        ' finished.
        PumpUntil(Function() texts.Count >= 2 AndAlso Not restores.Restorenow.Enabled)
        Pump()

        Assert.Equal({"There has been errors whilst trying to backup current data - System will continue as normal to see if its ok", "There has been error whilst trying to copy data across - Going to try and revert changes"}, texts)
        Assert.True(File.ReadAllText(Home & "Games.old").Contains("Galaga"))
        Assert.False(File.ReadAllText(Home & "Restore.txt").Contains("'/Data-old'"))
    End Sub

    <Fact>
    Sub RestoreRefusesAnIncompleteFolder()
        ' A backup folder holding only Games.bak.
        Directory.CreateDirectory("C:/Backups/menus/part")
        File.WriteAllText("C:/Backups/menus/part/Games.bak", "")
        Dim main = Start()
        main.RestoreDatabaseToolStripMenuItem.PerformClick()
        Dim restores = Repairs_DB.My.MyProject.Forms.Restores
        Dim texts = Answer("OK", "OK")
        ' A folder that does not exist is refused first, with the first box.
        restores.selecteddir.Text = "C:/Backups/menus/none"
        restores.Restorenow.PerformClick()
        restores.selecteddir.Text = "C:/Backups/menus/part"
        TypeIn("yes")
        restores.Restorenow.PerformClick()
        Pump()

        Assert.Equal("The folder selected soes not exist", texts(0))
        ' The part folder is refused for its missing items, so the Games database keeps Pac-Man
        ' and nothing is moved aside.
        Assert.StartsWith("There Is 9 Missing files/folder", texts(1))
        Assert.Equal({"Pac-Man"}, Query("Games", "SELECT Game_Name FROM Games"))
        Assert.Empty(Directory.GetFiles(Home, "*.old"))
    End Sub

    <Fact>
    Sub RomToolsCompareAndDescribeFiles()
        ' Two files with the same 9 bytes.
        Dim folder = Directory.CreateDirectory("C:/Backups/menus/roms").FullName
        File.WriteAllText(folder & "/a.bin", "123456789")
        File.WriteAllText(folder & "/b.bin", "123456789")
        Start().RomToolsToolStripMenuItem.PerformClick()
        Dim extras = Repairs_DB.My.MyProject.Forms.Extras
        Dim texts = Answer("OK", "OK", "OK")
        ' Comparing with no files chosen gives "Nothing to compare".
        extras.CompareButt.PerformClick()
        extras.dummyfilelocation.Text = folder
        ' Size "1" makes a 1 KB file of zeros named DUMMY - 1KB.
        extras.dummysizedrop.Text = "1"
        extras.Createdummybutt.PerformClick()
        extras.compfile1text.Text = folder & "/a.bin"
        extras.compfile2text.Text = folder & "/b.bin"
        ' a.bin and b.bin hold the same bytes, so they match; a.bin and the dummy differ.
        extras.CompareButt.PerformClick()
        extras.compfile2text.Text = folder & "/DUMMY - 1KB"
        extras.CompareButt.PerformClick()
        extras.detailfiletext.Text = folder & "/a.bin"
        ' Another program has the file open for reading only.
        Using File.Open(folder & "/a.bin", FileMode.Open, FileAccess.Read, FileShare.Read)
            extras.DetailsButt.PerformClick()
        End Using

        Assert.Equal(New Byte(1023) {}, File.ReadAllBytes(folder & "/DUMMY - 1KB"))
        Assert.Equal({"Nothing to compare", "These Files Are Exact And Match", "These File Are Differebt And Do Not Match"}, texts)
        ' The three expected sums are those of a.bin's contents.
        Assert.Equal("25F9E794323B453885F5181F1B624D0B", extras.Checksumtext.Text)
        Assert.Equal("F7C3BC1D808E04732ADF679965CCC34CA7AE3441", extras.SHA1Text.Text)
        Assert.Equal("CBF43926", extras.CRC32btext.Text)
    End Sub

    <Fact>
    Sub RomToolsReportBadInput()
        Start().RomToolsToolStripMenuItem.PerformClick()
        Dim extras = Repairs_DB.My.MyProject.Forms.Extras
        Dim texts = Answer("OK", "OK")
        extras.dummyfilelocation.Text = "C:/Backups"
        ' A blank size makes the dummy fail, and splitting a file that does not exist fails too.
        ' Each failure shows one box.
        extras.dummysizedrop.Text = ""
        extras.Createdummybutt.PerformClick()
        extras.splitfiletext.Text = "C:/Backups/none.bin"
        extras.splitfileoutputtext.Text = "C:/Backups"
        extras.splitoutputname.Text = "none.bin"
        extras.Splitbutt.PerformClick()
        Pump()

        Assert.StartsWith("There was an error trying to create the dummy file", texts(0))
        Assert.StartsWith("There was an error splitting the file", texts(1))
    End Sub

    <Fact>
    Sub RomToolsSplitAndJoinAFile()
        Dim folder = Directory.CreateDirectory("C:/Backups/menus/split").FullName
        ' 100 KB of random bytes. The fixed seed gives the same data on every run.
        Dim data(102399) As Byte
        Call New Random(4).NextBytes(data)
        File.WriteAllBytes(folder & "/game.bin", data)
        Start().RomToolsToolStripMenuItem.PerformClick()
        Dim extras = Repairs_DB.My.MyProject.Forms.Extras
        Dim texts = Answer("OK", "OK")
        extras.splitfiletext.Text = folder & "/game.bin"
        extras.splitfileoutputtext.Text = folder
        extras.splitoutputname.Text = "game.bin"
        ' 32 KB parts: 102400 bytes make three full parts of 32768 and 4096 left over, four files
        ' from .001 to .004.
        extras.splitdrop.Text = "32"
        extras.Splitbutt.PerformClick()
        ' What joininputbutt takes from the dialog when game.bin.001 is picked.
        extras.joininputtext.Text = folder & "/game.bin.001"
        extras.joinoutputtext.Text = folder
        extras.joinfilename.Text = "JOIN-game.bin"
        ' joinfolder and joinname are private fields that the file picker would fill, so
        ' reflection sets them.
        extras.GetType().GetField("joinfolder", Hidden).SetValue(extras, folder)
        extras.GetType().GetField("joinname", Hidden).SetValue(extras, "game.bin")
        extras.Joinbutt.PerformClick()

        Assert.EndsWith("Into 4 Seperate files at 32KB Per file", texts(0))
        Assert.Equal({32768L, 32768L, 32768L, 4096L}, Directory.GetFiles(folder, "game.bin.0*").OrderBy(Function(f) f).Select(Function(f) New FileInfo(f).Length))
        Assert.StartsWith("The oporation has been completed", texts(1))
        ' The joined file must equal the original byte for byte.
        Assert.Equal(data, File.ReadAllBytes(folder & "/JOIN-game.bin"))
    End Sub

    <Fact>
    Sub ForceUpgradeRunsVersionCheckOnTheNextStart()
        ' Two OKs cover the box from the force-upgrade click and the one shown on the next start.
        Dim texts = Answer("OK", "OK")
        Start().ForceUpgradeOnStartToolStripMenuItem.PerformClick()
        ' Start had set 1.2; the menu item lowers it to 1.1, so the next start sees a different
        ' version.
        Assert.Equal("1.1", Repairs_DB.My.Settings.oldversion)
        ' Finish drops the forms, so the Form1 shown next is built anew, as on a restart, while
        ' the setting keeps its value.
        Finish()

        ' Start is not used here because it would set oldversion back to 1.2.
        Repairs_DB.My.MyProject.Forms.Form1.Show()
        ' 1500 ms gives the version check time to open on the new start.
        Pump(1500)
        Assert.True(Repairs_DB.My.MyProject.Forms.VersionCheck.Visible)
        Assert.StartsWith("The software version is different", texts(1))
    End Sub

    <Fact>
    Sub HelpItemsAndExit()
        Dim main = Start()
        Dim texts = Answer("OK", "OK")
        main.AboutToolStripMenuItem.PerformClick()
        main.ReleaseLogToolStripMenuItem.PerformClick()
        main.InstructionsToolStripMenuItem.PerformClick()
        main.SupportContactToolStripMenuItem.PerformClick()
        main.RemoteSupportToolStripMenuItem.PerformClick()
        ' OnClick is protected, so the label's click is raised by reflection.
        GetType(Control).GetMethod("OnClick", Hidden).Invoke(main.Label59, {EventArgs.Empty})
        Pump()
        main.ExitToolStripMenuItem.PerformClick()
        Pump()

        ' Only About and Release Log show message boxes among the items clicked.
        Assert.Equal({"SyvoVex - Arcade Repair Database V1.2" & vbCrLf & vbCrLf & "Build Date :- 12052020", "ReleaseLog is not available in this version"}, texts)
        ' Exit closes and disposes the main window.
        Assert.True(main.IsDisposed)
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        ' Finish drops every form, so later tests start from new windows.
        Finish()
    End Sub
End Class
