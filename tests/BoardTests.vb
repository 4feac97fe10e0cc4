''' <summary>The Boards tab: the game list and its filters, the game records and their roms.</summary>
Public Class BoardTests
    Implements IDisposable

    ''' <summary>
    ''' Every test starts from freshly made databases holding the same six games. The tests rely on
    ''' IDs following insertion order: Galaxian is read back as ID 2, and the first game added is ID
    ''' 7.
    ''' </summary>
    Sub New()
        NewData()
        ' Only Pac-Man has a year (1980) and extra figures (2 and 3), and only Pac-Man and
        ' Galaxian have values (50 and 30). Frogger and Pac-Land share Untested, so that status
        ' counts 2.
        Sql("Games", "INSERT INTO Games (Game_Name, Board_Status, Board_Year, Board_Value, [16gb], [32gb]) VALUES ('Pac-Man', 'Fully Working', '1980', '50', '2', '3'), ('Galaxian', 'Part Working', '', '30', '', ''), ('Defender', 'Not Working', '', '', '', ''), ('Scramble', 'Scrapped/Sold', '', '', '', ''), ('Frogger', 'Untested', '', '', '', ''), ('Pac-Land', 'Untested', '', '', '', '')")
        ' Roms point at their game by Game_ID: Pac-Man (1) has two roms, Galaxian (2) has one, and
        ' every other game has none.
        Sql("Roms", "INSERT INTO Roms (Game_ID, Romname) VALUES (1, 'pacman.6e'), (1, 'pacman.6f'), (2, 'galmidw.u')")
    End Sub

    ''' <summary>Types into a bound box and leaves it, as the user does: the box then writes its record.</summary>
    Sub Type(box As Control, text As String)
        box.Text = text
        ' Setting Text alone does not reach the data source; WriteValue pushes it through the
        ' box's first binding, as leaving the box would. The box must have at least one binding.
        box.DataBindings(0).WriteValue()
    End Sub

    <Fact>
    Sub NewGameIsSavedWithItsDateAndListed()
        Dim main = Start()
        ' New_Game puts the form into editing: the save button shows and the box unlocks. Saving
        ' reverses both, as the last asserts check.
        main.New_Game.PerformClick()
        Assert.True(main.Save_Game.Visible)
        Assert.False(main.B4.ReadOnly)
        Type(main.B4, "Galaga")
        Type(main.B21, "Untested")
        main.Save_Game.PerformClick()

        ' The record is read from the database with its fields joined into one string. One
        ' comparison then checks the name, the status and the day the save stamped.
        Assert.Equal({"Galaga|Untested|" & Now.ToString("dd/MM/yyyy")}, Query("Games", "SELECT Game_Name || '|' || Board_Status || '|' || Date_Added FROM Games WHERE ID = 7"))
        ' Seven is the six seeded games plus the new one, so the list was reloaded after the save.
        Assert.Equal("There is currently 7 games according to your criteria", main.CountText.Text)
        Assert.Equal("Galaga", main.B4.Text)
        Assert.False(main.Save_Game.Visible)
        Assert.True(main.B4.ReadOnly)
    End Sub

    <Fact>
    Sub EditedGameIsSavedWithItsDate()
        Dim main = Start()
        ' Position 1 selects Galaxian, the record with ID 2 that the query below reads back.
        main.GamesBindingSource.Position = 1
        main.Edit_Game.PerformClick()
        Type(main.B4, "Galaxians")
        main.Save_Game.PerformClick()

        Assert.Equal({"Galaxians|Part Working|" & Now.ToString("dd/MM/yyyy")}, Query("Games", "SELECT Game_Name || '|' || Board_Status || '|' || Date_Last_Edited FROM Games WHERE ID = 2"))
        Assert.Equal("Galaxians", main.B4.Text)
    End Sub

    <Fact>
    Sub GameIsDeletedOnlyWhenTheUserAgrees()
        Dim main = Start()
        ' Position 2 selects Defender, the name the confirmation quotes.
        main.GamesBindingSource.Position = 2
        ' The replies are given in the order the boxes will appear. The first delete gets No and
        ' must leave all six games; the second gets Yes.
        Dim texts = Answer("No", "Yes")
        main.Delete_Game.PerformClick()
        Assert.Equal({"6"}, Query("Games", "SELECT COUNT(*) FROM Games"))
        main.Delete_Game.PerformClick()
        ' Pumping lets the work that follows the deletion run before the count and grid are
        ' checked.
        Pump()

        Assert.Equal("Are you sure you want to delete Defender ?", texts(0))
        Assert.Equal({"0"}, Query("Games", "SELECT COUNT(*) FROM Games WHERE Game_Name = 'Defender'"))
        Assert.Equal("There is currently 5 games according to your criteria", main.CountText.Text)
        ' After a delete, the record shown and the grid's selected row must still agree.
        Assert.Equal(main.B4.Text, main.DataGridView1.SelectedRows(0).Cells("GameNameDataGridViewTextBoxColumn").Value)
    End Sub

    <Fact>
    Sub StatusFiltersAndSearchCountTheGames()
        Dim main = Start()
        main.GamesBindingSource.Position = 5
        ' Each pair is a status radio and how many seeded games have that status.
        For Each search In {(main.SearchFullyWorking, 1), (main.SearchPartWorking, 1), (main.SearchNotWorking, 1), (main.SearchScrapped, 1), (main.SearchUntested, 2)}
            search.Item1.Checked = True
            ' The pump gives the form time to apply the filter before the count is read.
            Pump(600)
            Assert.Equal("There is currently " & search.Item2 & " games according to your criteria", main.CountText.Text)
        Next
        ' The search combines with the Untested filter still checked. Of Frogger and Pac-Land only
        ' Pac-Land contains "Pac", so it is the record shown.
        main.Searchgames.Text = "Pac"
        Pump(600)
        Assert.Equal("Pac-Land", main.B4.Text)
        main.SearchNone.PerformClick()

        ' The count back at 6 shows that both the status filter and the Pac search were dropped.
        Assert.Equal("There is currently 6 games according to your criteria", main.CountText.Text)
    End Sub

    <Fact>
    Sub RomsFollowTheirGame()
        Dim main = Start()
        ' Column 3 holds the rom name. The rows are read afresh at each call, so each result
        ' reflects the grid as it is then.
        Dim romnames = Function() main.DataGridView2.Rows.Cast(Of DataGridViewRow).Select(Function(row) row.Cells(3).Value.ToString)
        Pump(600)
        main.RomsBindingSource.Position = 1
        main.GamesBindingSource.Position = 1
        Pump(600)
        Assert.Equal({"galmidw.u"}, romnames())
        main.Addrom.PerformClick()
        Type(main.R2, "galmidw.v")
        ' The new rom gets Game_ID 2, the game selected, without the ID being typed.
        main.Saverom.PerformClick()

        Assert.Equal({"2"}, Query("Roms", "SELECT Game_ID FROM Roms WHERE Romname = 'galmidw.v'"))
        Assert.Equal(2, main.DataGridView2.Rows.Count)
        ' Moving back to Pac-Man (ID 1) must show its two roms and not Galaxian's.
        main.GamesBindingSource.Position = 0
        Pump(600)
        Assert.Equal({"pacman.6e", "pacman.6f"}, romnames())
    End Sub

    <Fact>
    Sub RomImageFollowsTheSettingAndTheGame()
        ' The first line switches rom pictures on. Every colour is White, so only that setting
        ' differs.
        IO.File.WriteAllLines(Home & "settings.ini", {"Image For Roms: True", "Fully Working: White", "Part Working: White", "Not Working: White", "Scrapped/Sold: White", "Untested: White", "Awaiting Repair: White", "In Progress: White", "Complete: White"})
        ' With just this one picture on disk, the first game shows it, and Galaxian, selected
        ' below, shows none.
        IO.Directory.CreateDirectory(Home & "Images/DJL1/Rom")
        Using picture As New Drawing.Bitmap(4, 4)
            picture.Save(Home & "Images/DJL1/Rom/Roms.jpg", Drawing.Imaging.ImageFormat.Jpeg)
        End Using
        Dim main = Start()
        Pump(600)
        Assert.True(main.PicRomBox.Visible AndAlso main.PicRomBox.BackgroundImage IsNot Nothing)
        main.GamesBindingSource.Position = 1
        Pump(600)
        Assert.False(main.PicRomBox.Visible)
        main.showrombutt.PerformClick()
        Assert.False(main.romsbox.Visible)
    End Sub

    <Fact>
    Sub ExtraInfoAgeTotalAndValueOfTheBoards()
        Dim main = Start()
        Dim texts = Answer("OK")
        main.addinfobutt.PerformClick()
        Assert.True(main.addinfopanel.Visible)
        ' The close button must lie inside the panel's client area so the user can reach it.
        Assert.True(main.addinfopanel.ClientRectangle.Contains(main.Addinfoclose.Bounds))
        main.Addinfoclose.PerformClick()
        Assert.False(main.addinfopanel.Visible)
        Pump(600)
        main.calcbutton.PerformClick()
        Pump()

        ' The age is the current year minus 1980, the year of Pac-Man, the record shown.
        Assert.Equal("Board Age " & (Now.Year - 1980) & " Years", main.boardage.Text)
        ' The expected 5 is Pac-Man's 16gb and 32gb figures added: 2 + 3.
        Assert.Equal("5", main.B32.Text)
        ' All six boards are counted, but only the values present are added: 50 + 30 = 80, with
        ' blanks adding nothing.
        Assert.Equal({"The 6 boards listed are worth £80"}, texts)
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        ' Finish drops every form, so the next test builds them afresh.
        Finish()
    End Sub
End Class
