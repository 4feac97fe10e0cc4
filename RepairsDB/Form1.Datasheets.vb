Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The datasheets list: the checked type (All shows every type) and the search text, which is
    ''' looked for in Code and Description.
    ''' </summary>
    Private Sub datasearch_TextChanged(sender As Object, e As EventArgs) Handles datasearch.TextChanged, RadioButtonall.CheckedChanged, RadioButtonlogic.CheckedChanged, RadioButtoncpu.CheckedChanged, RadioButtonram.CheckedChanged, RadioButtonRom.CheckedChanged, RadioButtonAudio.CheckedChanged, RadioButtonOther.CheckedChanged
        Dim filter As String = ""
        Dim search As String = datasearch.Text.Replace("'", "''")
        If search <> "" Then
            filter = "(Code LIKE '%" & search & "%' OR Description LIKE '%" & search & "%')"
        End If
        For Each radio As RadioButton In {RadioButtonlogic, RadioButtoncpu, RadioButtonram, RadioButtonRom, RadioButtonAudio, RadioButtonOther}
            If radio.Checked Then
                If filter <> "" Then filter = filter & " AND "
                filter = filter & "Type = '" & radio.Text & "'"
            End If
        Next
        FilterFromFirstRow(MainBindingSource, filter)
    End Sub

    ''' <summary>
    ''' LSvalue follows the current datasheet's Code, so a new current datasheet shows its picture.
    ''' </summary>
    Private Sub LSvalue_TextChanged(sender As Object, e As EventArgs) Handles LSvalue.TextChanged, datapicstretch.CheckedChanged
        ShowDataPic()
    End Sub

    ''' <summary>
    ''' The current datasheet's picture, Data/code.jpg, stretched or zoomed as datapicstretch says.
    ''' </summary>
    Private Sub ShowDataPic()
        Datapicbox.BackgroundImage = Nothing
        If My.Computer.FileSystem.FileExists(dataloc & "Data/" & LSvalue.Text & ".jpg") Then
            Datapicbox.BackgroundImage = PictureCopy(dataloc & "Data/" & LSvalue.Text & ".jpg")
        End If
        If datapicstretch.Checked Then
            Datapicbox.BackgroundImageLayout = ImageLayout.Stretch
        Else
            Datapicbox.BackgroundImageLayout = ImageLayout.Zoom
        End If
    End Sub

    Private Sub Datapicbox_DoubleClick(sender As Object, e As EventArgs) Handles Datapicbox.DoubleClick
        ShowFullScreen(dataloc & "Data/" & LSvalue.Text & ".jpg")
    End Sub

    Private Sub Rotate_Click(sender As Object, e As EventArgs) Handles Rotate.Click
        If Datapicbox.BackgroundImage IsNot Nothing Then
            Datapicbox.BackgroundImage.RotateFlip(RotateFlipType.Rotate270FlipNone)
            Datapicbox.Refresh()
        End If
    End Sub

    Private Sub OpenWebButt_Click(sender As Object, e As EventArgs) Handles OpenWebButt.Click
        Try
            System.Diagnostics.Process.Start(dataloc & "Data/" & LSvalue.Text & ".pdf")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A new datasheet in Neweditpanel. newdataimgtext says NOIMAGE and datasheettext is empty until
    ''' a picture or a datasheet file is chosen.
    ''' </summary>
    Private Sub AddNewData_Click(sender As Object, e As EventArgs) Handles AddNewData.Click
        MainBindingSource.AddNew()
        MainBindingSource.MoveLast()
        DataAddPic.Image = Nothing
        newdataimgtext.Text = "NOIMAGE"
        datasheettext.Text = ""
        Neweditpanel.Visible = True
    End Sub

    Private Sub EditDataButt_Click(sender As Object, e As EventArgs) Handles EditDataButt.Click
        If MainBindingSource.Current Is Nothing Then Exit Sub
        DataAddPic.Image = Datapicbox.BackgroundImage
        newdataimgtext.Text = "NOIMAGE"
        datasheettext.Text = ""
        Neweditpanel.Visible = True
    End Sub

    Private Sub AddDataImage_Click(sender As Object, e As EventArgs) Handles AddDataImage.Click
        OpenFileDialog1.Filter = "Images|*.jpg;*.jpeg;*.png;*.bmp;*.gif"
        OpenFileDialog1.FileName = ""
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            newdataimgtext.Text = OpenFileDialog1.FileName
            DataAddPic.Image = PictureCopy(OpenFileDialog1.FileName)
        End If
    End Sub

    Private Sub adddatasheetbutt_Click(sender As Object, e As EventArgs) Handles adddatasheetbutt.Click
        OpenFileDialog1.Filter = "PDF Files|*.pdf"
        OpenFileDialog1.FileName = ""
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            datasheettext.Text = OpenFileDialog1.FileName
        End If
    End Sub

    ''' <summary>
    ''' Copies the chosen picture and datasheet file into the Data folder as Code.jpg and Code.pdf
    ''' and writes the datasheet. The table is filled again so a new row has its real ID before it
    ''' is edited or deleted.
    ''' </summary>
    Private Sub SaveDataButt_Click(sender As Object, e As EventArgs) Handles SaveDataButt.Click
        Dim code As String = CodeText.Text
        Dim datafile As String = dataloc & "Data/" & code
        My.Computer.FileSystem.CreateDirectory(dataloc & "Data")
        If newdataimgtext.Text <> "NOIMAGE" Then
            My.Computer.FileSystem.CopyFile(newdataimgtext.Text, datafile & ".jpg", True)
        End If
        If datasheettext.Text <> "" Then
            My.Computer.FileSystem.CopyFile(datasheettext.Text, datafile & ".pdf", True)
        End If
        Me.Validate()
        MainBindingSource.EndEdit()
        MainTableAdapter.Update(DatasheetsDataSet.Main)
        MainTableAdapter.Fill(DatasheetsDataSet.Main)
        MainBindingSource.Position = MainBindingSource.Find("Code", code)
        Neweditpanel.Visible = False
        ShowDataPic()
    End Sub

    Private Sub CancelDataButt_Click(sender As Object, e As EventArgs) Handles CancelDataButt.Click, Exitdata.Click
        MainBindingSource.CancelEdit()
        DatasheetsDataSet.Main.RejectChanges()
        MainBindingSource.ResetBindings(False)
        Neweditpanel.Visible = False
    End Sub

    ''' <summary>
    ''' Deletes the current datasheet and its picture and datasheet file once the user agrees.
    ''' </summary>
    Private Sub DeleteDataitem_Click(sender As Object, e As EventArgs) Handles DeleteDataitem.Click
        If MainBindingSource.Current Is Nothing Then Exit Sub
        If MsgBox("Are you sure you want to delete the datasheet " & CodeText.Text & " ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            If My.Computer.FileSystem.FileExists(dataloc & "Data/" & LSvalue.Text & ".jpg") Then IO.File.Delete(dataloc & "Data/" & LSvalue.Text & ".jpg")
            If My.Computer.FileSystem.FileExists(dataloc & "Data/" & LSvalue.Text & ".pdf") Then IO.File.Delete(dataloc & "Data/" & LSvalue.Text & ".pdf")
            MainBindingSource.RemoveCurrent()
            MainTableAdapter.Update(DatasheetsDataSet.Main)
        End If
    End Sub

End Class
