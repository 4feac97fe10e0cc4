Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Repairs tab works on the game that is current on the Boards tab.
    ''' </summary>
    Private Sub TabPage3_Enter(sender As Object, e As EventArgs) Handles TabPage3.Enter
        ShowRepairs()
    End Sub

    ''' <summary>
    ''' Only the current game's repairs (Board_ID), their number and colours.
    ''' </summary>
    Private Sub ShowRepairs()
        Dim boardid As String = "-1"
        If GamesBindingSource.Current IsNot Nothing Then boardid = GamesBindingSource.Current("ID").ToString
        ' Enter comes again whenever the focus comes back into the tab, even during an edit, so the
        ' list is only filtered again for another game.
        If RepairsBindingSource.Filter <> "Board_ID = " & boardid Then
            FilterFromFirstRow(RepairsBindingSource, "Board_ID = " & boardid)
        End If
        numberloggedrepair.Text = "Repairs Logged :- " & RepairsBindingSource.Count

        Dim cost As Decimal = 0
        For Each repair As DataRowView In RepairsBindingSource.List
            cost += Val(repair("Spare2").ToString)
        Next
        TotalCost.Text = "Total Cost £" & cost

        colourgrids()
        ShowNotes()
    End Sub

    ''' <summary>
    ''' The notes follow the current repair: the repairid label shows its Repair_ID through
    ''' RepairsBindingSource, and the notes grid shows the notes with that Repair_ID.
    ''' </summary>
    Private Sub RepairsBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles RepairsBindingSource.CurrentChanged
        ShowNotes()
    End Sub

    Private Sub ShowNotes()
        Dim id As String = "-1"
        If RepairsBindingSource.Current IsNot Nothing Then id = RepairsBindingSource.Current("Repair_ID").ToString
        NotesBindingSource.Filter = "Repair_ID = " & Val(id)
    End Sub

    Private Sub NewRepair_Click(sender As Object, e As EventArgs) Handles NewRepair.Click
        If GamesBindingSource.Current Is Nothing Then Exit Sub

        ' Repair_ID is the next number over all repairs, so the notes can join the repair before
        ' it is saved and its ID is known.
        Dim newid As Integer = 0
        For Each repair As DataRow In RepairsDataSet.Repairs.Rows
            If repair.RowState <> DataRowState.Deleted AndAlso Val(repair("Repair_ID").ToString) > newid Then newid = Val(repair("Repair_ID").ToString)
        Next

        Dim newrepair As DataRowView = RepairsBindingSource.AddNew()
        newrepair("Board_ID") = GamesBindingSource.Current("ID")
        newrepair("Repair_ID") = newid + 1
        newrepair("Raised_Date") = Now.ToString("dd/MM/yyyy")
        newrepair("Current_Status") = "Awaiting Repair"
        RepairsBindingSource.Position = RepairsBindingSource.IndexOf(newrepair)
        RepairsBindingSource.ResetCurrentItem()
        OpenRepair()
    End Sub

    Private Sub EditRepair_Click(sender As Object, e As EventArgs) Handles EditRepair.Click
        If RepairsBindingSource.Current Is Nothing Then Exit Sub
        OpenRepair()
    End Sub

    ''' <summary>
    ''' Opens the repair's boxes and its checklist for an edit.
    ''' </summary>
    Private Sub OpenRepair()
        LockBoxes(False, addrepairpanel, Checkpanel)
        SaveRepair.Visible = True
        Checklist.Visible = True
    End Sub

    Private Sub SaveRepair_Click(sender As Object, e As EventArgs) Handles SaveRepair.Click
        If RepairsBindingSource.Current Is Nothing Then Exit Sub
        RepairsBindingSource.EndEdit()
        RepairsBindingSource.Current.Row("Laste_Edit_Date") = Now.ToString("dd/MM/yyyy")
        RepairsBindingSource.Current.Row("Last_Edit_Time") = Now.ToString("HH:mm")
        SaveRepairs()

        BoxesHide()
        SaveRepair.Visible = False
        Checklist.Visible = False
        Checkpanel.Visible = False
    End Sub

    ''' <summary>
    ''' Writes the repairs to Repairs.accdb and fills them again, so a new repair gets its ID,
    ''' keeping the same repair current.
    ''' </summary>
    Private Sub SaveRepairs()
        Dim id As Object = Nothing
        If RepairsBindingSource.Current IsNot Nothing Then id = RepairsBindingSource.Current("Repair_ID")
        RepairsBindingSource.EndEdit()
        RepairsTableAdapter.Update(RepairsDataSet.Repairs)
        RepairsTableAdapter.Fill(RepairsDataSet.Repairs)
        ShowRepairs()
        If id IsNot Nothing Then RepairsBindingSource.Position = RepairsBindingSource.Find("Repair_ID", id)
        CountTheRows()
    End Sub

    Private Sub DeleteRepair_Click(sender As Object, e As EventArgs) Handles DeleteRepair.Click
        If RepairsBindingSource.Current Is Nothing Then Exit Sub
        If MsgBox("Delete this repair and its notes ?", MsgBoxStyle.YesNo, "Delete Repair") = MsgBoxResult.Yes Then
            For Each note As DataRow In NotesDataSet.Notes.Select("Repair_ID = " & Val(RepairsBindingSource.Current("Repair_ID").ToString))
                note.Delete()
            Next
            SaveNotes()
            RepairsBindingSource.RemoveCurrent()
            SaveRepairs()
        End If
    End Sub

    Private Sub MarkAwaitingButt_Click(sender As Object, e As EventArgs) Handles MarkAwaitingButt.Click
        MarkRepair("Awaiting Repair")
    End Sub

    Private Sub MarkProgressButt_Click(sender As Object, e As EventArgs) Handles MarkProgressButt.Click
        MarkRepair("In Progress")
    End Sub

    Private Sub MarkCompleteButton_Click(sender As Object, e As EventArgs) Handles MarkCompleteButton.Click
        MarkRepair("Complete")
    End Sub

    Private Sub MarkRepair(status As String)
        If RepairsBindingSource.Current Is Nothing Then Exit Sub
        RepairsBindingSource.Current("Current_Status") = status
        SaveRepairs()
    End Sub

    Private Sub Checklist_Click(sender As Object, e As EventArgs) Handles Checklist.Click
        Checkpanel.Dock = DockStyle.Fill
        Checkpanel.Visible = True
        Checkpanel.BringToFront()
    End Sub

    Private Sub CheckClosebutt_Click(sender As Object, e As EventArgs) Handles CheckClosebutt.Click
        Checkpanel.Visible = False
    End Sub

    Private Sub NewNoteButt_Click(sender As Object, e As EventArgs) Handles NewNoteButt.Click
        If RepairsBindingSource.Current Is Nothing Then Exit Sub
        Dim note As String = InputBox("Enter the note for this repair", "New Note", "")
        If note = "" Then Exit Sub

        Dim row As DataRow = NotesDataSet.Notes.NewRow()
        row("Repair_ID") = RepairsBindingSource.Current("Repair_ID")
        row("Date_Time") = Now.ToString("dd/MM/yyyy HH:mm")
        row("Note") = note
        NotesDataSet.Notes.Rows.Add(row)
        SaveNotes()
    End Sub

    Private Sub editnotebutt_Click(sender As Object, e As EventArgs) Handles editnotebutt.Click
        If NotesBindingSource.Current Is Nothing Then Exit Sub
        Dim note As String = InputBox("Edit the note", "Edit Note", NotesBindingSource.Current("Note").ToString)
        If note = "" Then Exit Sub

        NotesBindingSource.Current.Row("Note") = note
        SaveNotes()
    End Sub

    Private Sub DeleteNote_Click(sender As Object, e As EventArgs) Handles DeleteNote.Click
        If NotesBindingSource.Current Is Nothing Then Exit Sub
        If MsgBox("Delete this note ?", MsgBoxStyle.YesNo, "Delete Note") = MsgBoxResult.Yes Then
            NotesBindingSource.RemoveCurrent()
            SaveNotes()
        End If
    End Sub

    ''' <summary>
    ''' Writes the notes to Notes.accdb and fills them again, so a new note gets its ID.
    ''' </summary>
    Private Sub SaveNotes()
        NotesTableAdapter.Update(NotesDataSet.Notes)
        NotesTableAdapter.Fill(NotesDataSet.Notes)
    End Sub

End Class
