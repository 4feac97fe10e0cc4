Imports System.IO

''' <summary>The Repairs tab: the current game's repairs, their status, checklist and notes.</summary>
Public Class RepairTests
    Implements IDisposable

    ''' <summary>
    ''' Shared by Repairs and Type within one test; each test gets a new instance, so it starts as
    ''' Nothing.
    ''' </summary>
    Dim main As Repairs_DB.Form1

    Sub New()
        NewData()
        ' Galaxian is inserted second, so the tests treat it as Board_ID 2.
        Sql("Games", "INSERT INTO Games (Game_Name) VALUES ('Pac-Man'), ('Galaxian')")
        ' Pac-Man (Board_ID 1) gets repairs 1 and 2 and Galaxian gets repair 3, giving the counts
        ' of 2 and 1 used below.
        Sql("Repairs", "INSERT INTO Repairs (Board_ID, Repair_ID, Current_Status, Reported_Fault) VALUES (1, 1, 'Awaiting Repair', 'No sound'), (1, 2, 'In Progress', 'No picture'), (2, 3, 'Complete', 'Resets')")
        ' Repair 1 has one note and repair 2 has two; the next note inserted gets ID 4.
        Sql("Notes", "INSERT INTO Notes (Repair_ID, Note) VALUES (1, 'Amp hot'), (2, 'Sync missing'), (2, 'Check 74LS74')")
    End Sub

    Sub Colours()
        ' Only the repair colours are switched on here, since there is no Use Coloured Grids line;
        ' each test that uses them calls this before Repairs.
        File.WriteAllLines(Home & "settings.ini", {"Fully Working: Green", "Part Working: Yellow", "Not Working: Red", "Scrapped/Sold: Purple", "Untested: Orange",
                                                   "Use Repair Coloured Grids: True", "Awaiting Repair: Red", "In Progress: Yellow", "Complete: Green"})
    End Sub

    ''' <summary>Selects a game on the Boards tab and enters the Repairs tab.</summary>
    Function Repairs(game As Integer) As Repairs_DB.Form1
        ' Start runs only on the first call, and later calls reuse the same form.
        If main Is Nothing Then main = Start()
        main.TabControl1.SelectedTab = main.TabPage1
        ' The game is picked on the Boards tab and the Repairs tab is entered afterwards, because
        ' entering that tab is what the tests observe; position 0 is Pac-Man and 1 is Galaxian.
        main.GamesBindingSource.Position = game
        main.TabControl1.SelectedTab = main.TabPage3
        Return main
    End Function

    ''' <summary>Types into a box and leaves it, as the user does, so its binding takes the text.</summary>
    Sub Type(box As Control, text As String)
        box.Select()
        box.Text = text
        ' SaveRepair only serves as a place to move focus to, so that the edited box is left.
        main.SaveRepair.Select()
    End Sub

    <Fact>
    Sub EnteringTheTabShowsTheGamesRepairsColouredAndCounted()
        Colours()
        Repairs(0)

        Assert.Equal("Pac-Man", main.GameName.Text)
        ' Awaiting Repair shows Red and In Progress shows Yellow, in the order the repairs were
        ' inserted.
        Assert.Equal({"Red", "Yellow"}, main.DataGridView3.Rows.Cast(Of DataGridViewRow).Select(Function(row) row.DefaultCellStyle.BackColor.Name))
        Assert.Equal("Repairs Logged :- 2", main.numberloggedrepair.Text)
        Assert.True(main.refrepaircolourpanel.Visible)
        Assert.Equal({"Green"}, Repairs(1).DataGridView3.Rows.Cast(Of DataGridViewRow).Select(Function(row) row.DefaultCellStyle.BackColor.Name))
    End Sub

    <Fact>
    Sub NewRepairIsSavedUnderItsGameOnly()
        Repairs(0)
        main.NewRepair.PerformClick()
        Type(main.RR4, "Screen flickers")
        main.SaveRepair.PerformClick()

        ' Old rows have no dates, so ifnull turns both date fields into empty text; the new row is
        ' Repair_ID 4 on Board_ID 1, raised today in dd/MM/yyyy, and its last field is 1 because
        ' the edit date equals the raised date and an edit time was set.
        Assert.Equal({"1|1|Awaiting Repair|No sound||", "1|2|In Progress|No picture||", "2|3|Complete|Resets||", "1|4|Awaiting Repair|Screen flickers|" & Now.ToString("dd/MM/yyyy") & "|1"}, Query("Repairs", "SELECT Board_ID || '|' || Repair_ID || '|' || Current_Status || '|' || Reported_Fault || '|' || ifnull(Raised_Date, '') || '|' || ifnull(Laste_Edit_Date = Raised_Date AND Last_Edit_Time <> '', '') FROM Repairs"))
        Assert.Equal(3, main.DataGridView3.Rows.Count)
        Assert.False(main.SaveRepair.Visible)
        Assert.True(main.RR4.ReadOnly)
        ' Galaxian still shows only its own repair.
        Assert.Equal(1, Repairs(1).DataGridView3.Rows.Count)
    End Sub

    <Fact>
    Sub EditedRepairAndItsChecklistAreSaved()
        Repairs(0)
        main.EditRepair.PerformClick()
        main.Checklist.PerformClick()
        Assert.True(main.Checkpanel.Visible)
        ' RR7 is bound to Caps_OK, as the query below shows.
        Type(main.RR7, "Yes")
        main.CheckClosebutt.PerformClick()
        Assert.False(main.Checkpanel.Visible)
        Type(main.RR4, "Hum")
        main.SaveRepair.PerformClick()

        Assert.Equal({"Hum|Yes"}, Query("Repairs", "SELECT Reported_Fault || '|' || Caps_OK FROM Repairs WHERE Repair_ID = 1"))
        Assert.False(main.Checklist.Visible)
    End Sub

    <Fact>
    Sub DeleteRepairAsksFirstAndTakesItsNotes()
        Repairs(0)
        Dim texts = Answer("No", "Yes")
        main.DeleteRepair.PerformClick()
        ' The first click was answered No, so both rows remain.
        Assert.Equal(2, main.DataGridView3.Rows.Count)
        main.DeleteRepair.PerformClick()

        Assert.Equal("Delete this repair and its notes ?", texts(1))
        Assert.Equal({"2", "3"}, Query("Repairs", "SELECT Repair_ID FROM Repairs"))
        ' Repair 1's note was deleted with it, and only repair 2's two notes are left.
        Assert.Equal({"2", "2"}, Query("Notes", "SELECT Repair_ID FROM Notes"))
        Assert.Equal(2, main.DataGridView5.Rows.Count)
    End Sub

    <Fact>
    Sub EachMarkIsSavedWithItsColourAndCount()
        Colours()
        Repairs(0)
        For Each mark In {main.MarkCompleteButton, main.MarkProgressButt, main.MarkAwaitingButt}
            mark.PerformClick()
            ' The status is read back from the database on each pass, so the label, the colour and
            ' the count are all checked against what was saved.
            Dim status = Query("Repairs", "SELECT Current_Status FROM Repairs WHERE Repair_ID = 1")(0)
            Assert.Equal(status, main.RR3Front.Text)
            Assert.Equal(If(status = "Complete", "Green", If(status = "In Progress", "Yellow", "Red")), main.DataGridView3.Rows(0).DefaultCellStyle.BackColor.Name)
            ' Only Complete takes repair 1 out of the waiting count, leaving repair 2 alone as 1;
            ' the other two statuses give 2.
            Assert.Equal("This Board Currently Has " & If(status = "Complete", 1, 2) & " Repairs Waiting", main.needsrepairtext.Text)
        Next
        Assert.Equal("Awaiting Repair", main.RR3Front.Text)
    End Sub

    <Fact>
    Sub NotesFollowTheRepairAndAreAddedEditedDeleted()
        Repairs(0)
        Assert.Equal(1, main.DataGridView5.Rows.Count)
        ' Position 1 is repair 2, whose two notes replace repair 1's single note.
        main.RepairsBindingSource.Position = 1
        Assert.Equal(2, main.DataGridView5.Rows.Count)

        ' The text is queued before the click, because the input box is modal.
        TypeIn("Scope the sync")
        main.NewNoteButt.PerformClick()
        Assert.Equal({"2|Scope the sync|" & Now.ToString("dd/MM/yyyy")}, Query("Notes", "SELECT Repair_ID || '|' || Note || '|' || substr(Date_Time, 1, 10) FROM Notes WHERE ID = 4"))
        ' Position 2 is the third note of repair 2, which is the new note with ID 4.
        main.NotesBindingSource.Position = 2
        TypeIn("Sync fixed")
        main.editnotebutt.PerformClick()
        Assert.Equal({"Sync fixed"}, Query("Notes", "SELECT Note FROM Notes WHERE ID = 4"))
        main.NotesBindingSource.Position = 2
        Dim texts = Answer("Yes")
        main.DeleteNote.PerformClick()

        Assert.Equal("Delete this note ?", texts(0))
        Assert.Equal({"Sync missing", "Check 74LS74"}, Query("Notes", "SELECT Note FROM Notes WHERE Repair_ID = 2"))
        Assert.Equal(2, main.DataGridView5.Rows.Count)
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        Finish()
    End Sub
End Class
