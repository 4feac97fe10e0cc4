Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ' The Boards tab. editmode tells what is open for an edit: 0 nothing, 1 a new game, 2 the
    ' current game, 3 a new rom, 4 the current rom.

    Private Sub New_Game_Click(sender As Object, e As EventArgs) Handles New_Game.Click
        GamesBindingSource.AddNew()
        GamesBindingSource.MoveLast()
        OpenGame(1)
    End Sub

    Private Sub Edit_Game_Click(sender As Object, e As EventArgs) Handles Edit_Game.Click
        If GamesBindingSource.Current Is Nothing Then Exit Sub
        OpenGame(2)
    End Sub

    Private Sub OpenGame(mode As Integer)
        editmode = mode
        LockBoxes(False, Gamebox)
        EditButtons()
    End Sub

    ''' <summary>
    ''' Writes the new or edited game to Games.accdb with its date, and reads the games again so a
    ''' new game gets its ID.
    ''' </summary>
    Private Sub Save_Game_Click(sender As Object, e As EventArgs) Handles Save_Game.Click
        If GamesBindingSource.Current Is Nothing Then Exit Sub
        Validate()
        GamesBindingSource.Current("1024gb") = B32.Text
        GamesBindingSource.EndEdit()
        If editmode = 1 Then
            GamesBindingSource.Current("Date_Added") = Now.ToString("dd/MM/yyyy")
        Else
            GamesBindingSource.Current("Date_Last_Edited") = Now.ToString("dd/MM/yyyy")
        End If
        Dim id As Object = GamesBindingSource.Current("ID")
        GamesTableAdapter.Update(GamesDataSet.Games)
        ReloadGames(id)
        If editmode = 1 Then GamesBindingSource.MoveLast()
        editmode = 0
        BoxesHide()
        EditButtons()
    End Sub

    Private Sub Delete_Game_Click(sender As Object, e As EventArgs) Handles Delete_Game.Click
        If GamesBindingSource.Current Is Nothing Then Exit Sub
        If MsgBox("Are you sure you want to delete " & B4.Text & " ?", MsgBoxStyle.YesNo, "Delete Game") = MsgBoxResult.Yes Then
            ' Mono moves the position one past the removed row; the grid keeps the row's place.
            Dim row As Integer = GamesBindingSource.Position
            GamesBindingSource.RemoveCurrent()
            GamesTableAdapter.Update(GamesDataSet.Games)
            GamesBindingSource.Position = Math.Min(row, GamesBindingSource.Count - 1)
            CountTheRows()
            colourgrids()
        End If
    End Sub

    ''' <summary>
    ''' Reads the games and roms again from their databases, keeping the game with this ID current.
    ''' </summary>
    Private Sub ReloadGames(id As Object)
        GamesTableAdapter.Fill(GamesDataSet.Games)
        RomsTableAdapter.Fill(RomsDataSet.Roms)
        If id IsNot Nothing Then GamesBindingSource.Position = GamesBindingSource.Find("ID", id)
        CountTheRows()
        colourgrids()
    End Sub

    Private Sub Refreshbutt_Click(sender As Object, e As EventArgs) Handles Refreshbutt.Click
        Dim id As Object = Nothing
        If GamesBindingSource.Current IsNot Nothing Then id = GamesBindingSource.Current("ID")
        ReloadGames(id)
    End Sub

    Private Sub SearchNone_Click(sender As Object, e As EventArgs) Handles SearchNone.Click
        Searchgames.Text = ""
        GameFilter()
    End Sub

    ''' <summary>
    ''' The game list shows the games of the status picked and with the name searched for.
    ''' </summary>
    Private Sub GameFilter()
        If editmode <> 0 Then Exit Sub
        Dim filter As String = ""
        If SearchFullyWorking.Checked Then filter = "Board_Status = 'Fully Working'"
        If SearchPartWorking.Checked Then filter = "Board_Status = 'Part Working'"
        If SearchNotWorking.Checked Then filter = "Board_Status = 'Not Working'"
        If SearchScrapped.Checked Then filter = "Board_Status = 'Scrapped/Sold'"
        If SearchUntested.Checked Then filter = "Board_Status = 'Untested'"
        If Searchgames.Text <> "" Then
            If filter <> "" Then filter = filter & " AND "
            filter = filter & "Game_Name LIKE '%" & Searchgames.Text.Replace("'", "''") & "%'"
        End If
        If GamesBindingSource.Filter <> filter Then
            FilterFromFirstRow(GamesBindingSource, filter)
            CountTheRows()
            colourgrids()
        End If
    End Sub

    ''' <summary>
    ''' Save_Game and Saverom show only while a game or a rom is open for an edit.
    ''' </summary>
    Private Sub EditButtons()
        Save_Game.Visible = editmode = 1 OrElse editmode = 2
        Saverom.Visible = editmode = 3 OrElse editmode = 4
    End Sub

    Private Sub Buttons_Tick(sender As Object, e As EventArgs) Handles Buttons.Tick
        EditButtons()
        GameFilter()
    End Sub

    Private Sub addinfobutt_Click(sender As Object, e As EventArgs) Handles addinfobutt.Click
        addinfopanel.Visible = True
    End Sub

    Private Sub Addinfoclose_Click(sender As Object, e As EventArgs) Handles Addinfoclose.Click
        addinfopanel.Visible = False
    End Sub

    Private Sub age_Tick(sender As Object, e As EventArgs) Handles age.Tick
        If IsNumeric(H8.Text) Then
            boardage.Text = "Board Age " & (Now.Year - Val(H8.Text)) & " Years"
        Else
            boardage.Text = "Board Age Unknown"
        End If
    End Sub

    ''' <summary>
    ''' The roms listed follow the current game, and the total of its rom amounts is kept.
    ''' </summary>
    Private Sub romscount_Tick(sender As Object, e As EventArgs) Handles romscount.Tick
        Dim romfilter As String = "Game_ID = 0"
        If GamesBindingSource.Current IsNot Nothing Then romfilter = "Game_ID = " & GamesBindingSource.Current("ID").ToString
        If RomsBindingSource.Filter <> romfilter Then
            FilterFromFirstRow(RomsBindingSource, romfilter)
            CountTheRows()
            ShowRomImage()
            If piccategory <> "" Then ShowPictures(piccategory)
        End If
        B32.Text = Val(B26.Text) + Val(B27.Text) + Val(B28.Text) + Val(B29.Text) + Val(B30.Text) + Val(B31.Text)
    End Sub

    ''' <summary>
    ''' With the rom image setting on, the game's Roms.jpg (a picture of its Rom category) covers
    ''' the rom details.
    ''' </summary>
    Private Function RomPicture() As String
        Return picdata & "Images/" & GameFolder() & "Rom/Roms.jpg"
    End Function

    Private Sub ShowRomImage()
        Dim romimage As String = ""
        If GamesBindingSource.Current IsNot Nothing Then romimage = RomPicture()
        PicRomBox.BackgroundImage = Nothing
        PicRomBox.Visible = showromimg = "True" AndAlso My.Computer.FileSystem.FileExists(romimage)
        dclickmsg.Visible = PicRomBox.Visible
        If PicRomBox.Visible Then
            PicRomBox.BackgroundImageLayout = ImageLayout.Zoom
            PicRomBox.BackgroundImage = PictureCopy(romimage)
        End If
    End Sub

    Private Sub showrombutt_Click(sender As Object, e As EventArgs) Handles showrombutt.Click
        romsbox.Visible = Not romsbox.Visible
    End Sub

    ''' <summary>
    ''' The value of the boards listed.
    ''' </summary>
    Private Sub calcbutton_Click(sender As Object, e As EventArgs) Handles calcbutton.Click
        Dim total As Decimal = 0
        For Each game As DataRowView In GamesBindingSource.List
            total += Val(game("Board_Value").ToString)
        Next
        MsgBox("The " & GamesBindingSource.Count & " boards listed are worth £" & total, MsgBoxStyle.Information, "Board Values")
    End Sub

    Private Sub Addrom_Click(sender As Object, e As EventArgs) Handles Addrom.Click
        If GamesBindingSource.Current Is Nothing Then Exit Sub
        RomsBindingSource.AddNew()
        RomsBindingSource.MoveLast()
        RomsBindingSource.Current("Game_ID") = GamesBindingSource.Current("ID")
        OpenRom(3)
    End Sub

    Private Sub Editrom_Click(sender As Object, e As EventArgs) Handles Editrom.Click
        If RomsBindingSource.Current Is Nothing Then Exit Sub
        OpenRom(4)
    End Sub

    Private Sub OpenRom(mode As Integer)
        editmode = mode
        LockBoxes(False, romsbox)
        EditButtons()
    End Sub

    Private Sub Saverom_Click(sender As Object, e As EventArgs) Handles Saverom.Click
        If RomsBindingSource.Current Is Nothing Then Exit Sub
        Validate()
        RomsBindingSource.EndEdit()
        SaveRoms()
        If editmode = 3 Then RomsBindingSource.MoveLast()
        editmode = 0
        BoxesHide()
        EditButtons()
    End Sub

    Private Sub Deleterom_Click(sender As Object, e As EventArgs) Handles Deleterom.Click
        If RomsBindingSource.Current Is Nothing Then Exit Sub
        If MsgBox("Are you sure you want to delete the rom " & R2.Text & " ?", MsgBoxStyle.YesNo, "Delete Rom") = MsgBoxResult.Yes Then
            RomsBindingSource.RemoveCurrent()
            SaveRoms()
        End If
    End Sub

    ''' <summary>
    ''' Writes the roms to Roms.accdb and reads them again, so a new rom gets its ID.
    ''' </summary>
    Private Sub SaveRoms()
        Dim id As Object = Nothing
        If RomsBindingSource.Current IsNot Nothing Then id = RomsBindingSource.Current("ID")
        RomsTableAdapter.Update(RomsDataSet.Roms)
        RomsTableAdapter.Fill(RomsDataSet.Roms)
        If id IsNot Nothing Then RomsBindingSource.Position = RomsBindingSource.Find("ID", id)
    End Sub

End Class
