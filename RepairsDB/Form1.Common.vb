Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One item from a settings file of "Name: value" lines (conn.djl and settings.ini); an item
    ''' that is not there gives "".
    ''' </summary>
    Public Function getsettingitem(file As String, item As String) As String
        For Each line As String In System.IO.File.ReadAllLines(file)
            If line.StartsWith(item & ":", StringComparison.OrdinalIgnoreCase) Then
                Return line.Substring(item.Length + 1).Trim()
            End If
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Reads settings.ini as TheSettings writes it and shows the colour keys. With no file the
    ''' grids stay uncoloured and rom images hidden.
    ''' </summary>
    Public Sub LoadSettings()
        showromimg = "False"
        showthecolours = "False"
        showtherepaircolours = "False"
        If My.Computer.FileSystem.FileExists(installloc) Then
            showromimg = getsettingitem(installloc, "Image For Roms")
            showthecolours = getsettingitem(installloc, "Use Coloured Grids")
            colfullwork = getsettingitem(installloc, "Fully Working")
            colpartwork = getsettingitem(installloc, "Part Working")
            colnotwork = getsettingitem(installloc, "Not Working")
            colscrapped = getsettingitem(installloc, "Scrapped/Sold")
            coluntested = getsettingitem(installloc, "Untested")
            showtherepaircolours = getsettingitem(installloc, "Use Repair Coloured Grids")
            colawaitingrepair = getsettingitem(installloc, "Awaiting Repair")
            colinprogress = getsettingitem(installloc, "In Progress")
            colcomplete = getsettingitem(installloc, "Complete")
            backupfolder = getsettingitem(installloc, "Backup Folder")

        End If
        ' A colour left empty in the settings leaves its key box as it is: a text box takes no
        ' transparent colour.
        Dim keys As New Dictionary(Of TextBox, String) From {{Reffullwork, colfullwork}, {refpartworking, colpartwork}, {refnotworking, colnotwork}, {refscrapped, colscrapped},
            {refuntested, coluntested}, {refawaiting, colawaitingrepair}, {refinprogress, colinprogress}, {refcomplete, colcomplete}}
        For Each key In keys
            If key.Value <> "" AndAlso Color.FromName(key.Value).IsKnownColor Then key.Key.BackColor = Color.FromName(key.Value)
        Next
        refcolourpanel.Visible = showthecolours = "True"
        refrepaircolourpanel.Visible = showtherepaircolours = "True"
        colourgrids()
    End Sub

    ''' <summary>
    ''' The number of games the list shows, and the repairs of the current game not yet complete.
    ''' </summary>
    Private Sub CountTheRows()
        countrows = DataGridView1.Rows.Count
        CountText.Text = "There is currently " & countrows & " games according to your criteria"

        countrepairs = 0
        If GamesBindingSource.Current IsNot Nothing Then
            For Each repair As DataRow In RepairsDataSet.Repairs.Rows
                If repair.RowState <> DataRowState.Deleted AndAlso repair("Board_ID").ToString = GamesBindingSource.Current("ID").ToString AndAlso repair("Current_Status").ToString <> "Complete" Then
                    countrepairs += 1
                End If
            Next
        End If
        needsrepairtext.Text = "This Board Currently Has " & countrepairs & " Repairs Waiting"
    End Sub

    ''' <summary>
    ''' Colours the games rows by Board_Status and the repairs rows by Current_Status, each while
    ''' its colours are switched on in the settings; otherwise the rows stay white.
    ''' </summary>
    Private Sub colourgrids()
        For Each row As DataGridViewRow In DataGridView1.Rows
            row.DefaultCellStyle.BackColor = StatusColour(showthecolours, row.DataBoundItem("Board_Status").ToString)
        Next
        For Each row As DataGridViewRow In DataGridView3.Rows
            row.DefaultCellStyle.BackColor = StatusColour(showtherepaircolours, row.DataBoundItem("Current_Status").ToString)
        Next
    End Sub

    Private Function StatusColour(coloured As String, status As String) As Color
        If coloured <> "True" Then Return Color.White
        Select Case status
            Case "Fully Working" : Return Color.FromName(colfullwork)
            Case "Part Working" : Return Color.FromName(colpartwork)
            Case "Not Working" : Return Color.FromName(colnotwork)
            Case "Scrapped/Sold" : Return Color.FromName(colscrapped)
            Case "Untested" : Return Color.FromName(coluntested)
            Case "Awaiting Repair" : Return Color.FromName(colawaitingrepair)
            Case "In Progress" : Return Color.FromName(colinprogress)
            Case "Complete" : Return Color.FromName(colcomplete)
        End Select
        Return Color.White
    End Function

    ''' <summary>
    ''' Filters a list from its first row. Mono keeps a later position past the shorter list, and
    ''' then Current, a click on the grid or the grid's next filter fails.
    ''' </summary>
    Private Sub FilterFromFirstRow(source As BindingSource, filter As String)
        source.Position = 0
        source.Filter = filter
    End Sub

    ''' <summary>
    ''' A click on a column header must not re-sort a grid: the rows keep the database's order.
    ''' </summary>
    Private Sub StopReOrdering()
        For Each grid As DataGridView In {DataGridView1, DataGridView2, DataGridView3, DataGridView4, DataGridView5}
            For Each column As DataGridViewColumn In grid.Columns
                column.SortMode = DataGridViewColumnSortMode.NotSortable
            Next
        Next
    End Sub

    ''' <summary>
    ''' The games, roms and repairs boxes stay read-only until an edit starts.
    ''' </summary>
    Private Sub BoxesHide()
        LockBoxes(True, Gamebox, addinfopanel, romspanel, HideRepairStatus, romsbox, addrepairpanel, Checkpanel)
    End Sub

    ''' <summary>
    ''' Locks or unlocks the record boxes on these panels. A text box that lies over a drop-down or
    ''' number box mirrors its value: it shows while locked and steps aside for the edit.
    ''' </summary>
    Private Sub LockBoxes(locked As Boolean, ParamArray panels() As Control)
        For Each panel As Control In panels
            For Each box As Control In panel.Controls
                If TypeOf box Is TextBoxBase Then
                    CType(box, TextBoxBase).ReadOnly = locked
                    For Each other As Control In panel.Controls
                        If (TypeOf other Is ComboBox OrElse TypeOf other Is NumericUpDown) AndAlso Math.Abs(other.Left - box.Left) <= 3 AndAlso Math.Abs(other.Top - box.Top) <= 3 Then
                            box.Visible = locked
                        End If
                    Next
                ElseIf TypeOf box Is ComboBox OrElse TypeOf box Is NumericUpDown Then
                    box.Enabled = Not locked
                ElseIf TypeOf box Is GroupBox OrElse TypeOf box Is Panel Then
                    LockBoxes(locked, box)
                End If
            Next
        Next
    End Sub

End Class
