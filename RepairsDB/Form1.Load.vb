' Prepares the main form at startup in one method, Actualload, which runs top to bottom with early
' exits. It sets the starting visibility and enabled state of panels and buttons, picks where each
' database file lives, fills the table adapters, configures five read-only grids, and binds form
' controls to the Games, Roms, Datasheets and Repairs binding sources. A newer-version flag exits
' before any data is touched, and a failed fill of a required database closes the form and exits.
' Database paths come from fixed names under localpath, or from getsettingitem lookups when the
' file named by conn exists. Because it adds data bindings, it must run only once per form
' instance: binding a control's Text a second time throws ArgumentException.
Imports System.ComponentModel
Imports System.Data.OleDb

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole startup sequence. Everything after the first Try depends on passing the
    ''' version check, and everything after the fills depends on the required databases opening.
    ''' </summary>
    Private Sub Actualload()
        ' Sorting is switched on here, before any Text bindings are added further down.
        RR6.Sorted = True
        B6.Sorted = True
        ' These panels start hidden so nothing extra shows while the version and registration
        ' checks run.
        romspanel.Visible = False
        HideRepairStatus.Visible = False
        ' The panel is sized here but stays hidden until something else shows it.
        addinfopanel.Size = New System.Drawing.Size(711, 210)
        ' Any exception from the checks below only shows its message, and loading then carries on
        ' with the rest of the method.
        Try


            ' A newer version ends Actualload here in both branches, so no database is filled, no
            ' grid is set up and no binding is added on this path.
            If version > oldversion Then

                If My.Computer.FileSystem.DirectoryExists(localpath + "Images/DJL100") Then
                    MsgBox("Yeh")
                Else
                    ' Opacity 0 makes the main form invisible while its Visible property stays
                    ' True, so the form stays open behind the window shown next.
                    Opacity = 0
                    VersionCheck.Show()
                End If

                Exit Sub
            End If

            ' Unlike the version check, there is no Exit Sub here. The form turns invisible and
            ' shows Registration, while the rest of the loading still runs behind it.
            If actkey = 0 Then
                Opacity = 0
                Registration.Show()
            End If

        Catch EX As Exception

            MsgBox(EX.Message)
        End Try



        ' These controls start hidden or disabled, and nothing later in this method turns them
        ' back on.
        Save_Game.Visible = False
        SaveRepair.Visible = False
        SearchNone.Checked = True
        dclickmsg.Visible = False
        addinfopanel.Visible = False
        Reffullwork.Enabled = False
        refpartworking.Enabled = False
        refnotworking.Enabled = False
        refscrapped.Enabled = False
        refuntested.Enabled = False
        refawaiting.Enabled = False
        refinprogress.Enabled = False
        refcomplete.Enabled = False

        Checklist.Visible = False
        RadioButtonall.Checked = True
        datapicstretch.Checked = True
        DataAddPic.SizeMode = PictureBoxSizeMode.Zoom
        Text = versiontext
        Checkpanel.Visible = False
        ' This literal is only a starting value. The binding added further down replaces it with
        ' the current Code of MainBindingSource once that source has a row.
        LSvalue.Text = 2
        ' Double buffering paints the form off-screen first, which cuts flicker while the grids
        ' and panels redraw.
        DoubleBuffered = True
        LSvalue.Enabled = False
        ' Foreground and background are both white, so whatever text this control holds is not
        ' visible.
        LSvalue.ForeColor = Color.White
        LSvalue.BackColor = Color.White
        ' conn names a settings file. When it is missing, every path falls back to defaults, and
        ' the My.Settings connection strings are left as they were, because only the Else branch
        ' writes them.
        If My.Computer.FileSystem.FileExists(conn) = False Then
            ' In the fallback case the picture, document and data folders all point at one fixed
            ' ProgramData folder, while the databases sit under localpath.
            picdata = "C:/ProgramData/Syvovex ArcadeBase/"
            docdata = "C:/ProgramData/Syvovex ArcadeBase/"
            dataloc = "C:/ProgramData/Syvovex ArcadeBase/"

            gamesdata = localpath + "Games.accdb"
            repairdata = localpath + "Repairs.accdb"
            romsdata = localpath + "Roms.accdb"
            settingsdata = localpath + "Settings.accdb"
            notesdata = localpath + "Notes.accdb"
            datasheetdata = localpath + "Datasheets.accdb"
        Else
            ' getsettingitem returns a folder, and the file name is appended with no separator
            ' added. A stored value of "D:/Data/" gives "D:/Data/Games.accdb", while "D:/Data"
            ' would give "D:/DataGames.accdb", so stored folders must end with a slash.
            gamesdata = getsettingitem(conn, "GAMES")
            gamesdata = gamesdata + "Games.accdb"
            ' The connection string is written before the Fill calls below, so any adapter that
            ' reads this setting when it opens its connection picks up the new path.
            My.Settings("GamesConnectionString") = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + gamesdata
            repairdata = getsettingitem(conn, "REPAIRS")
            repairdata = repairdata + "repairs.accdb"
            My.Settings("RepairsConnectionString") = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + repairdata
            romsdata = getsettingitem(conn, "ROMS")
            romsdata = romsdata + "roms.accdb"
            My.Settings("RomsConnectionString") = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + romsdata
            settingsdata = getsettingitem(conn, "SETTINGS")
            settingsdata = settingsdata + "settings.accdb"
            My.Settings("SettingsConnectionString") = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + settingsdata
            notesdata = getsettingitem(conn, "NOTES")
            notesdata = notesdata + "notes.accdb"
            My.Settings("NotesConnectionString") = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + notesdata
            datasheetdata = getsettingitem(conn, "DATASHEETS")
            datasheetdata = datasheetdata + "datasheets.accdb"
            My.Settings("DatasheetsConnectionString") = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + datasheetdata

            ' These three folder settings are used exactly as stored, with no file name appended.
            picdata = getsettingitem(conn, "PICDATA")

            docdata = getsettingitem(conn, "DOCDATA")
            dataloc = getsettingitem(conn, "DATALOC")
        End If

        ' Zoom scales a background image to fit the box while keeping its aspect ratio.
        picbox.BackgroundImageLayout = ImageLayout.Zoom
        picbox.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        Datapicbox.BackgroundImageLayout = ImageLayout.Zoom
        Datapicbox.BorderStyle = Windows.Forms.BorderStyle.Fixed3D

        DataAddPic.BackgroundImageLayout = ImageLayout.Zoom
        DataAddPic.BorderStyle = Windows.Forms.BorderStyle.Fixed3D

        ' Games, Settings, Notes and Datasheets are treated as required and close the form if they
        ' cannot be filled, with no setup after them. Repairs and Roms only warn and leave their
        ' tables empty.
        Try
            ' Fills run in a fixed order, and each required failure exits at once. If Games fails,
            ' none of Repairs, Settings, Roms, Notes or Datasheets is filled.
            Me.GamesTableAdapter.Fill(Me.GamesDataSet.Games)
        Catch ex As Exception
            MsgBox("There was an issue connecting to Games.accdb" + vbNewLine + "Database Open In access ??" + vbNewLine + vbNewLine + "Cant continue - Check Database.")
            ' Close is called while the form is still loading, and Exit Sub is needed so none of
            ' the grid or binding setup below runs against unfilled tables.
            Me.Close()
            Exit Sub
        End Try

        Try
            ' A failure here leaves RepairsDataSet.Repairs empty, and loading continues to the
            ' Settings fill.
            Me.RepairsTableAdapter.Fill(Me.RepairsDataSet.Repairs)
        Catch ex As Exception
            MsgBox("There was an issue connecting to Repairs.accdb" + vbNewLine + "Database Open In access ??" + vbNewLine + vbNewLine + "Will Continue with No Roms Info.")
        End Try


        Try
            Me.SettingsTableAdapter.Fill(Me.SettingsDataSet.Settings)
        Catch ex As Exception
            MsgBox("There was an issue connecting to Settings.accdb" + vbNewLine + "Database Open In access ??" + vbNewLine + vbNewLine + "Cant continue - Check Database.")
            Me.Close()
            Exit Sub
        End Try

        Try
            Me.RomsTableAdapter.Fill(Me.RomsDataSet.Roms)
        Catch ex As Exception
            MsgBox("There was an issue connecting to Roms.accdb" + vbNewLine + "Database Open In access ??" + vbNewLine + vbNewLine + "Will Continue with No Roms Info.")
        End Try

        Try
            Me.NotesTableAdapter.Fill(Me.NotesDataSet.Notes)
        Catch ex As Exception
            MsgBox("There was an issue connecting to Notes.accdb" + vbNewLine + "Database Open In access ??" + vbNewLine + vbNewLine + "Cant continue - Check Database.")
            Me.Close()
            Exit Sub
        End Try

        Try
            ' This is the only fill whose failure also shows the exception's own message before
            ' closing.
            Me.MainTableAdapter.Fill(Me.DatasheetsDataSet.Main)
        Catch ex As Exception
            MsgBox("There was an issue connecting to DataSheets.accdb" + vbNewLine + "Database Open In access ??" + vbNewLine + vbNewLine + "Cant continue - Check Database.")
            MsgBox(ex.Message)
            Me.Close()
            Exit Sub
        End Try


        ' Reached only when all four required tables filled, and called before any grid columns
        ' are hidden or controls bound.
        BoxesHide()



        ' The same settings are applied to all five grids. Because AllowUserToAddRows is False, an
        ' empty table gives zero rows rather than one blank new row, which the Rows(0) selection
        ' near the end relies on.
        DataGridView1.MultiSelect = False
        DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DataGridView1.AllowUserToAddRows = False
        DataGridView1.AllowUserToDeleteRows = False
        DataGridView1.AllowUserToOrderColumns = False
        DataGridView1.AllowUserToResizeRows = False
        DataGridView1.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomCenter
        DataGridView1.DefaultCellStyle.BackColor = Color.White
        DataGridView1.DefaultCellStyle.ForeColor = Color.Black
        ' With ReadOnly True, the grids cannot be used to edit cells directly.
        DataGridView1.ReadOnly = True
        DataGridView1.RowHeadersVisible = False


        DataGridView2.MultiSelect = False
        DataGridView2.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DataGridView2.AllowUserToAddRows = False
        DataGridView2.AllowUserToDeleteRows = False
        DataGridView2.AllowUserToOrderColumns = False
        DataGridView2.AllowUserToResizeRows = False
        DataGridView2.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomCenter
        DataGridView2.ReadOnly = True
        DataGridView2.RowHeadersVisible = False
        DataGridView2.DefaultCellStyle.BackColor = Color.White
        DataGridView2.DefaultCellStyle.ForeColor = Color.Black

        DataGridView3.MultiSelect = False
        DataGridView3.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DataGridView3.AllowUserToAddRows = False
        DataGridView3.AllowUserToDeleteRows = False
        DataGridView3.AllowUserToOrderColumns = False
        DataGridView3.AllowUserToResizeRows = False
        DataGridView3.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomCenter
        DataGridView3.ReadOnly = True
        DataGridView3.RowHeadersVisible = False
        DataGridView3.DefaultCellStyle.BackColor = Color.White
        DataGridView3.DefaultCellStyle.ForeColor = Color.Black


        DataGridView4.MultiSelect = False
        DataGridView4.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DataGridView4.AllowUserToAddRows = False
        DataGridView4.AllowUserToDeleteRows = False
        DataGridView4.AllowUserToOrderColumns = False
        DataGridView4.AllowUserToResizeRows = False
        DataGridView4.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomCenter
        DataGridView4.ReadOnly = True
        DataGridView4.RowHeadersVisible = False
        DataGridView4.DefaultCellStyle.BackColor = Color.White
        DataGridView4.DefaultCellStyle.ForeColor = Color.Black

        DataGridView5.MultiSelect = False
        DataGridView5.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DataGridView5.AllowUserToAddRows = False
        DataGridView5.AllowUserToDeleteRows = False
        DataGridView5.AllowUserToOrderColumns = False
        DataGridView5.AllowUserToResizeRows = False
        DataGridView5.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomCenter
        DataGridView5.ReadOnly = True
        DataGridView5.RowHeadersVisible = False
        DataGridView5.DefaultCellStyle.BackColor = Color.White
        DataGridView5.DefaultCellStyle.ForeColor = Color.Black

        ' Every binding to GamesBindingSource follows that source's current row, so moving its
        ' position refreshes all these controls together.
        B1.DataBindings.Add("Text", GamesBindingSource, "Item_Number")
        B2.DataBindings.Add("Text", GamesBindingSource, "Product_Code")
        ' Product_Code is bound twice, to B2 and B2Drop. Both show the same value because they
        ' share GamesBindingSource's current row.
        B2Drop.DataBindings.Add("Text", GamesBindingSource, "Product_Code")
        B3.DataBindings.Add("Text", GamesBindingSource, "Serial_Number")
        B4.DataBindings.Add("Text", GamesBindingSource, "Game_Name")
        B5.DataBindings.Add("Text", GamesBindingSource, "Original")
        B6.DataBindings.Add("Text", GamesBindingSource, "Manufacturer")
        B7.DataBindings.Add("Text", GamesBindingSource, "Board_Revision")
        B8.DataBindings.Add("Text", GamesBindingSource, "Board_Year")
        ' Board_Year, Original, Manufacturer and most of the later Games columns are each bound to
        ' two controls that share the same binding source.
        H8.DataBindings.Add("Text", GamesBindingSource, "Board_Year")
        B9.DataBindings.Add("Text", GamesBindingSource, "Board_Value")
        B10.DataBindings.Add("Text", GamesBindingSource, "Info")
        H5.DataBindings.Add("Text", GamesBindingSource, "Original")
        H6.DataBindings.Add("Text", GamesBindingSource, "Manufacturer")
        B11.DataBindings.Add("Text", GamesBindingSource, "Connector_Type")
        B12.DataBindings.Add("Text", GamesBindingSource, "Clock1")
        B13.DataBindings.Add("Text", GamesBindingSource, "Clock2")
        B14.DataBindings.Add("Text", GamesBindingSource, "Clock3")
        B15.DataBindings.Add("Text", GamesBindingSource, "Clock4")
        B16.DataBindings.Add("Text", GamesBindingSource, "Clock5")
        B17.DataBindings.Add("Text", GamesBindingSource, "CPU1")
        B18.DataBindings.Add("Text", GamesBindingSource, "CPU2")
        B19.DataBindings.Add("Text", GamesBindingSource, "CPU3")
        B20.DataBindings.Add("Text", GamesBindingSource, "Number_Boards")
        B21.DataBindings.Add("Text", GamesBindingSource, "Board_Status")
        B22.DataBindings.Add("Text", GamesBindingSource, "Date_Added")

        H11.DataBindings.Add("Text", GamesBindingSource, "Connector_Type")
        H12.DataBindings.Add("Text", GamesBindingSource, "Clock1")
        H13.DataBindings.Add("Text", GamesBindingSource, "Clock2")
        H14.DataBindings.Add("Text", GamesBindingSource, "Clock3")
        H15.DataBindings.Add("Text", GamesBindingSource, "Clock4")
        H16.DataBindings.Add("Text", GamesBindingSource, "Clock5")
        H17.DataBindings.Add("Text", GamesBindingSource, "CPU1")
        H18.DataBindings.Add("Text", GamesBindingSource, "CPU2")
        H19.DataBindings.Add("Text", GamesBindingSource, "CPU3")
        H20.DataBindings.Add("Text", GamesBindingSource, "Number_Boards")
        H21.DataBindings.Add("Text", GamesBindingSource, "Board_Status")

        B23.DataBindings.Add("Text", GamesBindingSource, "Audio_Amp")
        B24.DataBindings.Add("Text", GamesBindingSource, "Rom_Name")
        B25.DataBindings.Add("Text", GamesBindingSource, "In_Mame")
        ' Column names that start with a digit are fine here, because the data member is passed as
        ' a plain string.
        B26.DataBindings.Add("Text", GamesBindingSource, "16gb")
        B27.DataBindings.Add("Text", GamesBindingSource, "32gb")
        B28.DataBindings.Add("Text", GamesBindingSource, "64gb")
        B29.DataBindings.Add("Text", GamesBindingSource, "128gb")
        B30.DataBindings.Add("Text", GamesBindingSource, "256gb")
        B31.DataBindings.Add("Text", GamesBindingSource, "512gb")
        B32.DataBindings.Add("Text", GamesBindingSource, "1024gb")
        B33.DataBindings.Add("Text", GamesBindingSource, "Repair_Status")
        B34.DataBindings.Add("Text", GamesBindingSource, "Date_Last_Edited")


        loc1.DataBindings.Add("Text", GamesBindingSource, "Loc1")
        loc2.DataBindings.Add("Text", GamesBindingSource, "Loc2")
        loc3.DataBindings.Add("Text", GamesBindingSource, "Loc3")
        loc4.DataBindings.Add("Text", GamesBindingSource, "Loc4")
        loc5.DataBindings.Add("Text", GamesBindingSource, "Loc5")
        loc6.DataBindings.Add("Text", GamesBindingSource, "Loc6")
        loc7.DataBindings.Add("Text", GamesBindingSource, "Loc7")
        loc8.DataBindings.Add("Text", GamesBindingSource, "Loc8")


        H23.DataBindings.Add("Text", GamesBindingSource, "Audio_Amp")
        H25.DataBindings.Add("Text", GamesBindingSource, "In_Mame")
        H26.DataBindings.Add("Text", GamesBindingSource, "16gb")
        H27.DataBindings.Add("Text", GamesBindingSource, "32gb")
        H28.DataBindings.Add("Text", GamesBindingSource, "64gb")
        H29.DataBindings.Add("Text", GamesBindingSource, "128gb")
        H30.DataBindings.Add("Text", GamesBindingSource, "256gb")
        H31.DataBindings.Add("Text", GamesBindingSource, "512gb")
        h35.DataBindings.Add("Text", GamesBindingSource, "1024gb")
        H33.DataBindings.Add("Text", GamesBindingSource, "Repair_Status")
        h37.DataBindings.Add("Text", GamesBindingSource, "Spare2")

        ' These Roms bindings sit outside any Try, so an exception while adding one would stop
        ' Actualload at this point.
        R1.DataBindings.Add("Text", RomsBindingSource, "Description")
        R2.DataBindings.Add("Text", RomsBindingSource, "Romname")
        R3.DataBindings.Add("Text", RomsBindingSource, "Region")
        R4.DataBindings.Add("Text", RomsBindingSource, "Location")
        R5.DataBindings.Add("Text", RomsBindingSource, "Offset")
        R6.DataBindings.Add("Text", RomsBindingSource, "CRC32")
        R7.DataBindings.Add("Text", RomsBindingSource, "CRC32B")
        R8.DataBindings.Add("Text", RomsBindingSource, "SHA1")
        R9.DataBindings.Add("Text", RomsBindingSource, "Fluke_Sig")
        R10.DataBindings.Add("Text", RomsBindingSource, "Checksum")

        R11.DataBindings.Add("Text", RomsBindingSource, "Add_Info")

        GameName.DataBindings.Add("Text", GamesBindingSource, "Game_Name")
        gamename2.DataBindings.Add("Text", GamesBindingSource, "Game_Name")


        ' These bindings track MainBindingSource, which is separate from GamesBindingSource, so
        ' moving through the games list does not move them.
        TypeDrop.DataBindings.Add("Text", MainBindingSource, "Type")
        CodeText.DataBindings.Add("Text", MainBindingSource, "Code")
        Descriptiontext.DataBindings.Add("Text", MainBindingSource, "Description")
        DipText.DataBindings.Add("Text", MainBindingSource, "DIP")
        ' notestext1 and notestext2 both show Spare1 from the same current row of
        ' MainBindingSource.
        notestext1.DataBindings.Add("Text", MainBindingSource, "Spare1")
        notestext2.DataBindings.Add("Text", MainBindingSource, "Spare1")

        ' One Try covers every Repairs binding. If any Add throws, the bindings listed after it
        ' are skipped without a message, and loading continues.
        Try
            DateRaised.DataBindings.Add("Text", RepairsBindingSource, "Raised_Date")
            repairid.DataBindings.Add("Text", RepairsBindingSource, "Repair_ID")

            RR1.DataBindings.Add("Text", RepairsBindingSource, "Laste_Edit_Date")
            RR2.DataBindings.Add("Text", RepairsBindingSource, "Last_Edit_Time")
            RR3.DataBindings.Add("Text", RepairsBindingSource, "Current_Status")
            ' Current_Status is bound to both RR3 and RR3Front, so both show the same value for
            ' the current repair row.
            RR3Front.DataBindings.Add("Text", RepairsBindingSource, "Current_Status")
            RR4.DataBindings.Add("Text", RepairsBindingSource, "Reported_Fault")
            RR5.DataBindings.Add("Text", RepairsBindingSource, "Part_On_Order")
            RR7.DataBindings.Add("Text", RepairsBindingSource, "Caps_OK")
            RR8.DataBindings.Add("Text", RepairsBindingSource, "Roms_Seated")
            RR9.DataBindings.Add("Text", RepairsBindingSource, "Tracks_OK")
            RR10.DataBindings.Add("Text", RepairsBindingSource, "Shorted_Pins")
            RR11.DataBindings.Add("Text", RepairsBindingSource, "5V_PSU")
            RR12.DataBindings.Add("Text", RepairsBindingSource, "5V_Board")
            RR13.DataBindings.Add("Text", RepairsBindingSource, "Minus5V_Board")
            RR14.DataBindings.Add("Text", RepairsBindingSource, "12v_Board")
            RR15.DataBindings.Add("Text", RepairsBindingSource, "Clock1")
            RR16.DataBindings.Add("Text", RepairsBindingSource, "Clock2")
            RR17.DataBindings.Add("Text", RepairsBindingSource, "Clock3")
            RR18.DataBindings.Add("Text", RepairsBindingSource, "Clock4")
            RR19.DataBindings.Add("Text", RepairsBindingSource, "Clock5")
            RR25.DataBindings.Add("Text", RepairsBindingSource, "Reset")
            RR26.DataBindings.Add("Text", RepairsBindingSource, "Wait")
            RR27.DataBindings.Add("Text", RepairsBindingSource, "Halt")
            RR28.DataBindings.Add("Text", RepairsBindingSource, "RW")
            RR29.DataBindings.Add("Text", RepairsBindingSource, "Refresh")
            RR30.DataBindings.Add("Text", RepairsBindingSource, "Video_Ok")
            RR31.DataBindings.Add("Text", RepairsBindingSource, "Video_MHZ")
            RR32.DataBindings.Add("Text", RepairsBindingSource, "Audio_OK")
            RR33.DataBindings.Add("Text", RepairsBindingSource, "GFX_Verify")
            RR34.DataBindings.Add("Text", RepairsBindingSource, "GFX_Voltage")
            RR35.DataBindings.Add("Text", RepairsBindingSource, "GFX_Address")
            RR36.DataBindings.Add("Text", RepairsBindingSource, "CPU_Verify")
            RR37.DataBindings.Add("Text", RepairsBindingSource, "CPU_Voltage")
            RR38.DataBindings.Add("Text", RepairsBindingSource, "CPU_Address")
            RR39.DataBindings.Add("Text", RepairsBindingSource, "AUDIO_Verify")
            RR40.DataBindings.Add("Text", RepairsBindingSource, "AUDIO_Voltage")
            RR41.DataBindings.Add("Text", RepairsBindingSource, "AUDIO_Address")
            RR42.DataBindings.Add("Text", RepairsBindingSource, "CPU_ROMS_Address")
            ' Base_Fault is bound here, after Sorted was set to True at the top of the method.
            RR6.DataBindings.Add("Text", RepairsBindingSource, "Base_Fault")
            RR6Front.DataBindings.Add("Text", RepairsBindingSource, "Base_Fault")
            RR50.DataBindings.Add("Text", RepairsBindingSource, "Spare1")
            RR51.DataBindings.Add("Text", RepairsBindingSource, "Spare2")
        Catch ex As Exception
        End Try



        ' Columns are hidden by position, so these indexes depend on the column order of the
        ' grid's source. If the grid has fewer than 52 columns, Columns(51) throws, and no Try
        ' surrounds this block.
        DataGridView1.Columns(0).Visible = False
        DataGridView1.Columns(5).Visible = False
        DataGridView1.Columns(6).Visible = False
        DataGridView1.Columns(7).Visible = False
        DataGridView1.Columns(8).Visible = False
        DataGridView1.Columns(9).Visible = False
        DataGridView1.Columns(10).Visible = False
        DataGridView1.Columns(11).Visible = False
        DataGridView1.Columns(12).Visible = False
        DataGridView1.Columns(13).Visible = False
        DataGridView1.Columns(14).Visible = False
        DataGridView1.Columns(15).Visible = False
        DataGridView1.Columns(16).Visible = False
        DataGridView1.Columns(17).Visible = False
        DataGridView1.Columns(18).Visible = False
        DataGridView1.Columns(19).Visible = False
        DataGridView1.Columns(20).Visible = False
        DataGridView1.Columns(21).Visible = False
        DataGridView1.Columns(22).Visible = False
        DataGridView1.Columns(23).Visible = False
        DataGridView1.Columns(24).Visible = False
        DataGridView1.Columns(25).Visible = False
        DataGridView1.Columns(26).Visible = False
        DataGridView1.Columns(27).Visible = False
        DataGridView1.Columns(28).Visible = False
        DataGridView1.Columns(29).Visible = False
        DataGridView1.Columns(30).Visible = False
        DataGridView1.Columns(31).Visible = False
        DataGridView1.Columns(32).Visible = False
        DataGridView1.Columns(33).Visible = False
        DataGridView1.Columns(34).Visible = False
        DataGridView1.Columns(35).Visible = False
        DataGridView1.Columns(36).Visible = False
        DataGridView1.Columns(37).Visible = False
        DataGridView1.Columns(38).Visible = False
        DataGridView1.Columns(39).Visible = False
        DataGridView1.Columns(40).Visible = False
        DataGridView1.Columns(41).Visible = False
        DataGridView1.Columns(42).Visible = False
        DataGridView1.Columns(43).Visible = False
        DataGridView1.Columns(44).Visible = False
        DataGridView1.Columns(45).Visible = False
        DataGridView1.Columns(46).Visible = False
        DataGridView1.Columns(47).Visible = False
        DataGridView1.Columns(48).Visible = False
        DataGridView1.Columns(49).Visible = False
        DataGridView1.Columns(50).Visible = False
        DataGridView1.Columns(51).Visible = False

        ' Columns 1 to 4 stay visible. Column 4 gets a fixed width of 385 and the others keep
        ' their default width.
        DataGridView1.Columns(4).Width = 385
        DataGridView1.Columns(1).HeaderText = "Item Number"
        DataGridView1.Columns(2).HeaderText = "Product Type"
        DataGridView1.Columns(3).HeaderText = "Serial Number"
        DataGridView1.Columns(4).HeaderText = "Game Name"
        DataGridView1.Columns(5).HeaderText = "Date Added"




        ' Columns 2 to 5 of DataGridView2 stay visible, and the two set to 175 below are the first
        ' two of them.
        DataGridView2.Columns(0).Visible = False
        DataGridView2.Columns(1).Visible = False
        DataGridView2.Columns(6).Visible = False
        DataGridView2.Columns(7).Visible = False
        DataGridView2.Columns(8).Visible = False
        DataGridView2.Columns(9).Visible = False
        DataGridView2.Columns(10).Visible = False
        DataGridView2.Columns(11).Visible = False
        DataGridView2.Columns(12).Visible = False
        DataGridView2.Columns(13).Visible = False
        DataGridView2.Columns(14).Visible = False
        DataGridView2.Columns(15).Visible = False
        DataGridView2.Columns(16).Visible = False
        DataGridView2.Columns(17).Visible = False
        DataGridView2.Columns(18).Visible = False
        DataGridView2.Columns(19).Visible = False
        DataGridView2.Columns(2).Width = 175
        DataGridView2.Columns(3).Width = 175

        ' In DataGridView3, columns 1 to 4, 6 and 8 are the only ones left visible.
        DataGridView3.Columns(0).Visible = False
        DataGridView3.Columns(5).Visible = False
        DataGridView3.Columns(7).Visible = False
        DataGridView3.Columns(9).Visible = False
        DataGridView3.Columns(10).Visible = False
        DataGridView3.Columns(11).Visible = False
        DataGridView3.Columns(12).Visible = False
        DataGridView3.Columns(13).Visible = False
        DataGridView3.Columns(14).Visible = False
        DataGridView3.Columns(15).Visible = False
        DataGridView3.Columns(16).Visible = False
        DataGridView3.Columns(17).Visible = False
        DataGridView3.Columns(18).Visible = False
        DataGridView3.Columns(19).Visible = False
        DataGridView3.Columns(20).Visible = False
        DataGridView3.Columns(21).Visible = False
        DataGridView3.Columns(22).Visible = False
        DataGridView3.Columns(23).Visible = False
        DataGridView3.Columns(24).Visible = False
        DataGridView3.Columns(25).Visible = False
        DataGridView3.Columns(26).Visible = False
        DataGridView3.Columns(27).Visible = False
        DataGridView3.Columns(28).Visible = False
        DataGridView3.Columns(29).Visible = False
        DataGridView3.Columns(30).Visible = False
        DataGridView3.Columns(31).Visible = False
        DataGridView3.Columns(32).Visible = False
        DataGridView3.Columns(33).Visible = False
        DataGridView3.Columns(34).Visible = False
        DataGridView3.Columns(35).Visible = False
        DataGridView3.Columns(36).Visible = False
        DataGridView3.Columns(37).Visible = False
        DataGridView3.Columns(38).Visible = False
        DataGridView3.Columns(39).Visible = False
        DataGridView3.Columns(40).Visible = False
        DataGridView3.Columns(41).Visible = False
        DataGridView3.Columns(42).Visible = False
        DataGridView3.Columns(43).Visible = False
        DataGridView3.Columns(44).Visible = False
        DataGridView3.Columns(45).Visible = False
        DataGridView3.Columns(46).Visible = False
        DataGridView3.Columns(47).Visible = False
        DataGridView3.Columns(48).Visible = False

        ' Only columns 2 and 3 stay visible. Column 3 is 500 wide and wraps its text.
        DataGridView5.Columns(0).Visible = False
        DataGridView5.Columns(1).Visible = False
        DataGridView5.Columns(4).Visible = False
        DataGridView5.Columns(5).Visible = False
        DataGridView5.Columns(6).Visible = False
        DataGridView5.Columns(7).Visible = False
        DataGridView5.Columns(8).Visible = False
        DataGridView5.Columns(2).Width = 130
        DataGridView5.Columns(3).Width = 500
        ' Wrapping, together with AllCells row sizing, lets each row grow tall enough to show all
        ' of its wrapped text instead of cutting it off.
        DataGridView5.RowsDefaultCellStyle.WrapMode = DataGridViewTriState.True
        DataGridView5.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
        ' This binding replaces the literal 2 set earlier, as long as MainBindingSource has a
        ' current row.
        LSvalue.DataBindings.Add("Text", MainBindingSource, "Code")


        ' In DataGridView4, columns 1 to 4 stay visible, and column 2 is widened to 380.
        DataGridView4.Columns(0).Visible = False
        DataGridView4.Columns(5).Visible = False
        DataGridView4.Columns(6).Visible = False
        DataGridView4.Columns(7).Visible = False
        DataGridView4.Columns(2).Width = 380

        ' Cell 2 is used because column 0 is hidden, and making a cell in a hidden column current
        ' throws InvalidOperationException. With an empty games table, Rows(0) throws instead, and
        ' the empty Catch lets loading continue.
        Try
            DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(2)
        Catch ex As Exception
        End Try

        Neweditpanel.Visible = False

        ' Runs only after every required table filled and all bindings are in place, because each
        ' failure path above exits before reaching this point.
        LoadSettings()

        ' Called after LoadSettings and before the tab switch, with all tables already filled.
        CountTheRows()

        ' TabPage3 is selected once during load, and TabPage1 is then selected, so the form opens
        ' on TabPage1.
        TabControl1.SelectTab("TabPage3")
        TabControl1.SelectTab("TabPage1")

        ' Called after the tab switch, so it runs with TabPage1 selected.
        colourgrids()

        ' This runs after colourgrids and leaves the games grid with no selected cell at start,
        ' even though row 0 was made current above.
        DataGridView1.CurrentCell = Nothing


        ' This is the last step of loading, after the games grid's current cell has been cleared.
        StopReOrdering()

    End Sub

End Class
