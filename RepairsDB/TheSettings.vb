' This settings dialog copies values held on Form1 into its controls when it loads. On save it
' rewrites settings.ini from those controls, then calls Form1.LoadSettings so Form1 picks up the
' new values. Form1 therefore holds the live settings, and this form only edits a copy until Save
' is pressed. The file is written as labelled lines in a fixed order.
Imports System.IO
Public Class TheSettings
    ''' <summary>
    ''' This fixed absolute path is the file that savethesettings overwrites.
    ''' </summary>
    Dim installloc As String = "C:/ProgramData/Syvovex ArcadeBase/settings.ini"

    Private Sub TheSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loadthesettings()

    End Sub

    Sub loadthesettings()

        ' This is a text comparison with "True", so any other value, including an empty one,
        ' leaves the box unchecked; showromimg below is tested as a Boolean instead.
        If Form1.showthecolours = "True" Then
            checkgridcolour.Checked = True
        Else
            checkgridcolour.Checked = False
        End If

        If Form1.showtherepaircolours = "True" Then
            checkgridrepaircolours.Checked = True
        Else
            checkgridrepaircolours.Checked = False
        End If


        If Form1.showromimg Then
            Checkimgroms.Checked = True
        Else
            Checkimgroms.Checked = False
        End If


        fullyworksel.Text = Form1.colfullwork
        partworksel.Text = Form1.colpartwork
        notworksel.Text = Form1.colnotwork
        scrapsel.Text = Form1.colscrapped
        untestedsel.Text = Form1.coluntested
        awaitingdrop.Text = Form1.colawaitingrepair
        inprogdrop.Text = Form1.colinprogress
        completedrop.Text = Form1.colcomplete
        backupfoldertext.Text = Form1.backupfolder

        ' The six data file paths are shown for reference only, and savethesettings never writes
        ' them back.
        G1.ReadOnly = True
        G2.ReadOnly = True
        G3.ReadOnly = True
        G4.ReadOnly = True
        G5.ReadOnly = True
        G6.ReadOnly = True

        G1.Text = Form1.gamesdata
        G2.Text = Form1.settingsdata
        G3.Text = Form1.romsdata
        G4.Text = Form1.notesdata
        G5.Text = Form1.repairdata
        G6.Text = Form1.datasheetdata


        ' The folder name is appended with no separator, so the shown path is only well formed
        ' when the base value already ends in one.
        G7.Text = Form1.picdata & ("Images")
        G8.Text = Form1.docdata & ("Documents")
        G9.Text = Form1.dataloc & ("Data")

    End Sub

    Private Sub SaveSettings_Click(sender As Object, e As EventArgs) Handles SaveSettings.Click

        ' The file must be written before LoadSettings runs, so that Form1 reads the new values
        ' rather than the old ones.
        savethesettings()

        Form1.LoadSettings()

        Me.Close()

    End Sub


    Private Sub savethesettings()

        Try

            ' Passing False overwrites rather than appends, so the whole file is rebuilt on every
            ' save.
            Dim replacementsettings As New StreamWriter(installloc, False)

            replacementsettings.WriteLine("Setting INI - SyvoVex ArcadeBase - BETA")
            replacementsettings.WriteLine("")
            replacementsettings.WriteLine("Changing settings maually may render software usueless !")
            replacementsettings.WriteLine("")
            replacementsettings.WriteLine("Main Settings")
            replacementsettings.WriteLine("")
            ' A Boolean joined to a string is written as "True" or "False", which matches the
            ' "True" comparisons made when the dialog loads.
            replacementsettings.WriteLine("Image For Roms: " & Checkimgroms.Checked)
            replacementsettings.WriteLine("")
            replacementsettings.WriteLine("Colum Colours")
            replacementsettings.WriteLine("")
            replacementsettings.WriteLine("Use Coloured Grids: " & checkgridcolour.Checked)
            replacementsettings.WriteLine("")
            replacementsettings.WriteLine("Main Grid Colours")
            replacementsettings.WriteLine("")
            replacementsettings.WriteLine("Fully Working: " & fullyworksel.Text)
            replacementsettings.WriteLine("Part Working: " & partworksel.Text)
            replacementsettings.WriteLine("Not Working: " & notworksel.Text)
            replacementsettings.WriteLine("Scrapped/Sold: " & scrapsel.Text)
            replacementsettings.WriteLine("Untested: " & untestedsel.Text)
            replacementsettings.WriteLine("")
            replacementsettings.WriteLine("Repair Grid Colours")
            replacementsettings.WriteLine("")
            replacementsettings.WriteLine("Use Repair Coloured Grids: " & checkgridrepaircolours.Checked)
            replacementsettings.WriteLine("")
            replacementsettings.WriteLine("Awaiting Repair: " & awaitingdrop.Text)
            replacementsettings.WriteLine("In Progress: " & inprogdrop.Text)
            replacementsettings.WriteLine("Complete: " & completedrop.Text)
            replacementsettings.WriteLine("")
            replacementsettings.WriteLine("Backup Folder: " & backupfoldertext.Text)
            replacementsettings.WriteLine("")
            replacementsettings.Close()

        Catch ex As Exception
            ' A failed write only shows this message, and the click handler still reloads Form1
            ' and closes the dialog.
            MsgBox("Unable to save settings.ini !!!" & vbCrLf & vbCrLf & ex.Message)
        End Try


    End Sub

    Private Sub Selbackfolder_Click(sender As Object, e As EventArgs) Handles Selbackfolder.Click
        ' Only an OK result changes the text box, and the chosen folder is not stored until Save
        ' is clicked.
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then

            backupfoldertext.Text = FolderBrowserDialog1.SelectedPath

        End If
    End Sub
End Class
