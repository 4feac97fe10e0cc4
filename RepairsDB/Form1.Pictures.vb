Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The picture category last picked (Board, Gallery, Misc, Repair, Rom, Scope, Screen); each game
    ''' keeps its pictures in picdata/Images/DJL(game ID)/(category) and its documents in
    ''' docdata/Documents/DJL(game ID).
    ''' </summary>
    Dim piccategory As String = ""
    Dim docfolder As String

    Private Function GameFolder() As String
        Return "DJL" & GamesBindingSource.Current("ID").ToString & "/"
    End Function

    ''' <summary>
    ''' Lists the current game's pictures of a category and its documents, making the folders when
    ''' they are missing, and shows the first picture.
    ''' </summary>
    Private Sub ShowPictures(category As String, Optional selectname As String = "")
        If GamesBindingSource.Current Is Nothing Then Exit Sub
        piccategory = category
        picdir.Text = picdata & "Images/" & GameFolder() & category & "/"
        My.Computer.FileSystem.CreateDirectory(picdir.Text)

        picbox.BackgroundImage = Nothing
        lastimg = ""
        picfilename.Text = ""
        piclist.Items.Clear()
        For Each file As String In My.Computer.FileSystem.GetFiles(picdir.Text)
            piclist.Items.Add(System.IO.Path.GetFileName(file))
        Next
        numberfiles.Text = piclist.Items.Count
        If piclist.Items.Contains(selectname) Then
            piclist.SelectedItem = selectname
        ElseIf piclist.Items.Count > 0 Then
            piclist.SelectedIndex = 0
        End If

        ShowDocuments()
    End Sub

    Private Sub ShowDocuments()
        docfolder = docdata & "Documents/" & GameFolder()
        My.Computer.FileSystem.CreateDirectory(docfolder)
        Docbox.Items.Clear()
        For Each file As String In My.Computer.FileSystem.GetFiles(docfolder)
            Docbox.Items.Add(System.IO.Path.GetFileName(file))
        Next
    End Sub

    Private Sub boardbutt_Click(sender As Object, e As EventArgs) Handles boardbutt.Click
        ShowPictures("Board")
    End Sub

    Private Sub galbutt_Click(sender As Object, e As EventArgs) Handles galbutt.Click
        ShowPictures("Gallery")
    End Sub

    Private Sub miscbutt_Click(sender As Object, e As EventArgs) Handles miscbutt.Click
        ShowPictures("Misc")
    End Sub

    Private Sub repairbutt_Click(sender As Object, e As EventArgs) Handles repairbutt.Click
        ShowPictures("Repair")
    End Sub

    Private Sub rombutt_Click(sender As Object, e As EventArgs) Handles rombutt.Click
        ShowPictures("Rom")
    End Sub

    Private Sub scopebutt_Click(sender As Object, e As EventArgs) Handles scopebutt.Click
        ShowPictures("Scope")
    End Sub

    Private Sub screenbutt_Click(sender As Object, e As EventArgs) Handles screenbutt.Click
        ShowPictures("Screen")
    End Sub

    ''' <summary>
    ''' A picture file read into memory, so the file stays free to rename, rotate or delete, and
    ''' drawn into a 32-bit copy: libgdiplus frees a turned, drawn JPEG twice.
    ''' </summary>
    Private Function PictureCopy(file As String) As Image
        Return New Bitmap(System.Drawing.Image.FromStream(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(file))))
    End Function

    ''' <summary>
    ''' Shows the selected picture.
    ''' </summary>
    Private Sub piclist_SelectedIndexChanged(sender As Object, e As EventArgs) Handles piclist.SelectedIndexChanged
        If piclist.SelectedIndex < 0 Then Exit Sub
        lastimg = picdir.Text & piclist.SelectedItem
        picfilename.Text = piclist.SelectedItem
        Try
            picbox.BackgroundImage = PictureCopy(lastimg)
        Catch ex As Exception
            picbox.BackgroundImage = Nothing
        End Try
    End Sub

    Private Sub nextimg_Click(sender As Object, e As EventArgs) Handles nextimg.Click
        If piclist.SelectedIndex < piclist.Items.Count - 1 Then
            piclist.SelectedIndex = piclist.SelectedIndex + 1
        End If
    End Sub

    Private Sub prevpic_Click(sender As Object, e As EventArgs) Handles prevpic.Click
        If piclist.SelectedIndex > 0 Then
            piclist.SelectedIndex = piclist.SelectedIndex - 1
        End If
    End Sub

    Private Sub deletepicbutt_Click(sender As Object, e As EventArgs) Handles deletepicbutt.Click
        If piclist.SelectedIndex < 0 Then Exit Sub
        If MsgBox("Are you sure you want to delete " & piclist.SelectedItem & " ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            picbox.BackgroundImage = Nothing
            My.Computer.FileSystem.DeleteFile(lastimg)
            ShowPictures(piccategory)
        End If
    End Sub

    ''' <summary>
    ''' Renames the selected picture; it keeps its file extension.
    ''' </summary>
    Private Sub RenameIMGbutt_Click(sender As Object, e As EventArgs) Handles RenameIMGbutt.Click
        If piclist.SelectedIndex < 0 Then Exit Sub
        fileext = System.IO.Path.GetExtension(lastimg)
        Dim newname As String = InputBox("New name for the picture :-", "Rename Picture", System.IO.Path.GetFileNameWithoutExtension(lastimg))
        If newname = "" Then Exit Sub
        Try
            My.Computer.FileSystem.RenameFile(lastimg, newname & fileext)
            ShowPictures(piccategory, newname & fileext)
        Catch ex As Exception
            MsgBox("Unable to rename the picture." & vbCrLf & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub Importimg_Click(sender As Object, e As EventArgs) Handles Importimg.Click
        If piccategory = "" Then
            MsgBox("Please pick a picture category first.")
            Exit Sub
        End If
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "Pictures|*.jpg;*.jpeg;*.png;*.bmp;*.gif|All Files|*.*"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ImportPicture(OpenFileDialog1.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Copies a picture file into the current game's folder of the picked category.
    ''' </summary>
    Friend Sub ImportPicture(file As String)
        ShowPictures(piccategory)
        Try
            My.Computer.FileSystem.CopyFile(file, picdir.Text & System.IO.Path.GetFileName(file))
        Catch ex As Exception
            MsgBox("Unable to import the picture." & vbCrLf & vbCrLf & ex.Message)
        End Try
        ShowPictures(piccategory, System.IO.Path.GetFileName(file))
    End Sub

    ''' <summary>
    ''' Saves the picture on the clipboard into the picked category as a dated JPEG.
    ''' </summary>
    Private Sub Pastebutt_Click(sender As Object, e As EventArgs) Handles Pastebutt.Click
        If piccategory = "" Then
            MsgBox("Please pick a picture category first.")
            Exit Sub
        End If
        Dim pasted As Image = Clipboard.GetImage()
        If pasted Is Nothing Then
            MsgBox("There is no picture on the clipboard.")
            Exit Sub
        End If
        ShowPictures(piccategory)
        Dim name As String = "Pasted " & Date.Now.ToString("ddMMyyyy HHmmss") & ".jpg"
        pasted.Save(picdir.Text & name, System.Drawing.Imaging.ImageFormat.Jpeg)
        ShowPictures(piccategory, name)
    End Sub

    ''' <summary>
    ''' Turns the shown picture's file a quarter turn counter-clockwise, as FullScreen's Rotate does,
    ''' saves it in its own format and shows it again. The file is read into memory so that it can
    ''' be written back at once.
    ''' </summary>
    Private Sub RotateBUTT_Click(sender As Object, e As EventArgs) Handles RotateBUTT.Click
        If picbox.BackgroundImage Is Nothing Then Exit Sub
        Try
            Dim turned As Image = System.Drawing.Image.FromStream(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(lastimg)))
            turned.RotateFlip(RotateFlipType.Rotate270FlipNone)
            turned.Save(lastimg, turned.RawFormat)
        Catch ex As Exception
            MsgBox("Unable to save the turned picture." & vbCrLf & vbCrLf & ex.Message)
        End Try
        piclist_SelectedIndexChanged(sender, e)
    End Sub

    Private Sub OpenPicDIR_Click(sender As Object, e As EventArgs) Handles OpenPicDIR.Click
        If piccategory = "" Then Exit Sub
        Try
            Process.Start(picdir.Text)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Adddocbutt_Click(sender As Object, e As EventArgs) Handles Adddocbutt.Click
        If GamesBindingSource.Current Is Nothing Then Exit Sub
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "All Files|*.*"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            AddDocument(OpenFileDialog1.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Copies a document into the current game's Documents folder.
    ''' </summary>
    Friend Sub AddDocument(file As String)
        ShowDocuments()
        Try
            My.Computer.FileSystem.CopyFile(file, docfolder & System.IO.Path.GetFileName(file))
        Catch ex As Exception
            MsgBox("Unable to add the document." & vbCrLf & vbCrLf & ex.Message)
        End Try
        ShowDocuments()
    End Sub

    Private Sub Deletedocbutt_Click(sender As Object, e As EventArgs) Handles Deletedocbutt.Click
        If Docbox.SelectedIndex < 0 Then Exit Sub
        If MsgBox("Are you sure you want to delete " & Docbox.SelectedItem & " ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            My.Computer.FileSystem.DeleteFile(docfolder & Docbox.SelectedItem)
            ShowDocuments()
        End If
    End Sub

    Private Sub viewdocbutt_Click(sender As Object, e As EventArgs) Handles viewdocbutt.Click
        If Docbox.SelectedIndex < 0 Then Exit Sub
        Try
            Process.Start(docfolder & Docbox.SelectedItem)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' A double-click on the shown picture opens it in FullScreen; a window already open is closed
    ''' first so the new one loads this file.
    ''' </summary>
    Private Sub picbox_DoubleClick(sender As Object, e As EventArgs) Handles picbox.DoubleClick
        If lastimg = "" Then Exit Sub
        ShowFullScreen(lastimg)
    End Sub

    ''' <summary>
    ''' The rom picture (the game's Roms.jpg) opens in FullScreen the same way.
    ''' </summary>
    Private Sub PicRomBox_DoubleClick(sender As Object, e As EventArgs) Handles PicRomBox.DoubleClick
        ShowFullScreen(RomPicture())
    End Sub

    Private Sub ShowFullScreen(file As String)
        FullScreen.Close()
        FullScreen.filename = file
        FullScreen.Show()
    End Sub

End Class
