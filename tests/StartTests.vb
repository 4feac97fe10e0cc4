Imports System.IO

''' <summary>Repairs DB's start: VersionCheck, the main window filled behind Registration, colours and counts.</summary>
Public Class StartTests
    Implements IDisposable

    Sub New()
        NewData()
        ' One game for each Board_Status, so each status colour appears once and in insertion
        ' order.
        Sql("Games", "INSERT INTO Games (Item_Number, Game_Name, Board_Status) VALUES ('1', 'Pac-Man', 'Fully Working'), ('2', 'Galaxian', 'Part Working'), ('3', 'Defender', 'Not Working'), ('4', 'Scramble', 'Scrapped/Sold'), ('5', 'Frogger', 'Untested')")
        ' Repairs are for game 1 only, one in each status.
        Sql("Repairs", "INSERT INTO Repairs (Board_ID, Repair_ID, Current_Status) VALUES (1, 1, 'Awaiting Repair'), (1, 2, 'In Progress'), (1, 3, 'Complete')")
        Sql("Roms", "INSERT INTO Roms (Game_ID, Romname) VALUES (1, 'pacman.6e')")
        Sql("Notes", "INSERT INTO Notes (Repair_ID, Note) VALUES (1, 'No sound')")
        Sql("Datasheets", "INSERT INTO Main (Code, Type) VALUES ('Z80', 'CPU')")
    End Sub

    <Fact>
    Sub StartFillsTheGridsBehindRegistration()
        ' Start leaves Registration open, and the grids are filled behind it.
        Dim main = Start()

        Assert.True(Repairs_DB.My.MyProject.Forms.Registration.Visible)
        Assert.Equal(5, main.DataGridView1.Rows.Count)
        Assert.Equal(1, main.DataGridView2.Rows.Count)
        Assert.Equal(3, main.DataGridView3.Rows.Count)
        Assert.Equal(1, main.DataGridView5.Rows.Count)
        Assert.Equal(1, main.DataGridView4.Rows.Count)
        Assert.Equal("Pac-Man", main.B4.Text)
        Assert.Equal("There is currently 5 games according to your criteria", main.CountText.Text)
        ' Awaiting Repair and In Progress count as waiting and Complete does not, so 3 repairs
        ' give 2.
        Assert.Equal("This Board Currently Has 2 Repairs Waiting", main.needsrepairtext.Text)
    End Sub

    <Fact>
    Sub SettingsColourTheRowsByStatus()
        ' Both colour switches are on, unlike RepairTests, so the Boards grid is coloured too.
        File.WriteAllLines(Home & "settings.ini", {"Use Coloured Grids: True", "Fully Working: Green", "Part Working: Yellow", "Not Working: Red", "Scrapped/Sold: Purple", "Untested: Orange",
                                                   "Use Repair Coloured Grids: True", "Awaiting Repair: Red", "In Progress: Yellow", "Complete: Green"})
        Dim main = Start()

        Assert.Equal({"Green", "Yellow", "Red", "Purple", "Orange"}, main.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(row) row.DefaultCellStyle.BackColor.Name))
        Assert.Equal({"Red", "Yellow", "Green"}, main.DataGridView3.Rows.Cast(Of DataGridViewRow).Select(Function(row) row.DefaultCellStyle.BackColor.Name))
        ' The legend uses the same settings, so Scrapped/Sold is Purple there as well.
        Assert.Equal("Purple", main.refscrapped.BackColor.Name)
        Assert.True(main.refcolourpanel.Visible)
    End Sub

    <Fact>
    Sub VersionCheckFlattensTheNestedFolders()
        Directory.CreateDirectory(Home & "Images/Images/Pac-Man")
        File.WriteAllText(Home & "Images/Images/Pac-Man/board.png", "png")
        Directory.CreateDirectory(Home & "Documents/Documents")
        File.WriteAllText(Home & "Documents/Documents/doc1.pdf", "pdf")
        ' An older stored version makes VersionCheck run when Form1 is shown.
        Repairs_DB.My.Settings.oldversion = "1.1"
        Dim check = Repairs_DB.My.MyProject.Forms.VersionCheck
        Dim offThread = 0
        ' Counts TextChanged events raised off the UI thread, and the test expects none.
        AddHandler check.Imagesok.TextChanged, Sub() If check.InvokeRequired Then offThread += 1
        Dim texts = Answer("OK")
        Repairs_DB.My.MyProject.Forms.Form1.Show()
        Pump(1500)

        Assert.StartsWith("The software version is different", texts(0))
        Assert.Equal(0, offThread)
        ' The nested Images/Images and Documents/Documents contents move up one level.
        Assert.Equal("png", File.ReadAllText(Home & "Images/Pac-Man/board.png"))
        Assert.Equal("pdf", File.ReadAllText(Home & "Documents/doc1.pdf"))
        Assert.True(Directory.Exists(Home & "Images/OLD") AndAlso Directory.Exists(Home & "Documents/OLD"))
        ' After the check, the stored version is set to the current one.
        Assert.Equal("1.2", Repairs_DB.My.Settings.oldversion)
    End Sub

    <Fact>
    Sub RegistrationChecksTheSerialAndTheKey()
        Start()
        Dim registration = Repairs_DB.My.MyProject.Forms.Registration
        ' There are five answers for up to five boxes, and only the first four texts are checked.
        Dim texts = Answer("OK", "OK", "OK", "OK", "OK")
        registration.Serialbox.Text = "LAB12"
        ' LAB12 and ABC1234 are both rejected, and only LAB1234 yields a numeric request key.
        registration.Generatebutt.PerformClick()
        registration.Serialbox.Text = "ABC1234"
        registration.Generatebutt.PerformClick()
        registration.Serialbox.Text = "LAB1234"
        registration.Generatebutt.PerformClick()
        Dim request = registration.Keyreqbox.Text
        registration.actkeybox.Text = "key"
        registration.Activatebutt.PerformClick()
        ' A non-numeric key is refused first; the numeric key 1 is then checked and found wrong.
        registration.actkeybox.Text = "1"
        registration.Activatebutt.PerformClick()
        Pump()
        registration.Resetbutt.PerformClick()
        Pump()

        Assert.Equal("You have entered an invalid Serial Number", texts(0))
        Assert.Equal("You have entered an invalid Serial Number", texts(1))
        Assert.True(IsNumeric(request))
        Assert.Equal("Please input a activation key - This is numerical", texts(2))
        Assert.Equal("You have enetrered and incorrect key - Please try again", texts(3))
        Assert.Equal("", registration.Serialbox.Text)
        ' Reset clears the serial box and stores actkey as 0.
        Assert.Equal("0", Repairs_DB.My.Settings.actkey)
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        Finish()
    End Sub
End Class
