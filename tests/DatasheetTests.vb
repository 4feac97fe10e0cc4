Imports System.IO
Imports System.Reflection

''' <summary>The Datasheets tab: the list by type and search, the picture, add, edit, cancel and delete.</summary>
Public Class DatasheetTests
    Implements IDisposable

    ''' <summary>
    ''' Each test starts with empty databases, a Data folder for copied files, a picture and a small
    ''' file named sheet.pdf to attach.
    ''' </summary>
    Sub New()
        NewData()
        Directory.CreateDirectory(Home & "Data")
        ' The picture is 40 by 20, so a quarter turn shows as its width changing from 40 to 20.
        Using picture As New Bitmap(40, 20)
            picture.Save(Home & "pic.jpg", Imaging.ImageFormat.Jpeg)
        End Using
        File.WriteAllText(Home & "sheet.pdf", "pdf")
    End Sub

    ''' <summary>Types into a bound box as a user does, leaving it so its value goes to the record.</summary>
    Sub Type(box As Control, text As String)
        box.Text = text
        box.DataBindings(0).WriteValue()
    End Sub

    ''' <summary>The main window on the Datasheets tab, as a user opens it.</summary>
    Function StartOnDatasheets() As Repairs_DB.Form1
        ' Selecting the DataSheets tab and pumping briefly lets the tab fill its list before a
        ' test touches it.
        Dim main = Start()
        main.TabControl1.SelectTab("DataSheets")
        Pump(50)
        Return main
    End Function

    <Fact>
    Sub AddCopiesThePictureAndTheDatasheet()
        Dim main = StartOnDatasheets()
        main.AddNewData.PerformClick()
        Type(main.TypeDrop, "CPU")
        Type(main.CodeText, "Z80")
        Type(main.Descriptiontext, "8-bit CPU")
        ' The two paths are set as plain text, not through Type. Saving copies the files they
        ' name.
        main.newdataimgtext.Text = Home & "pic.jpg"
        main.datasheettext.Text = Home & "sheet.pdf"
        main.SaveDataButt.PerformClick()

        Assert.Equal({"Z80|8-bit CPU|CPU"}, Query("Datasheets", "SELECT Code || '|' || Description || '|' || Type FROM Main"))
        ' Both files are copied into Data and renamed after the code, Z80.jpg and Z80.pdf, with
        ' their contents unchanged.
        Assert.Equal(File.ReadAllBytes(Home & "pic.jpg"), File.ReadAllBytes(Home & "Data/Z80.jpg"))
        Assert.Equal("pdf", File.ReadAllText(Home & "Data/Z80.pdf"))
        Assert.False(main.Neweditpanel.Visible)
        ' After saving, the box shows the new picture at its full 40-pixel width, stretched.
        Assert.Equal(40, main.Datapicbox.BackgroundImage.Width)
        Assert.Equal(ImageLayout.Stretch, main.Datapicbox.BackgroundImageLayout)
    End Sub

    <Fact>
    Sub TypesAndSearchFilterTheList()
        ' Seven rows spread over six types: two Logic rows and one of each other type.
        Sql("Datasheets", "INSERT INTO Main (Code, Description, Type) VALUES ('7400', 'NAND', 'Logic'), ('7404', 'NOT', 'Logic'), ('Z80', 'CPU', 'CPU'), ('2114', 'SRAM', 'Ram'), ('2716', 'EPROM', 'Rom'), ('AY-3-8910', 'PSG', 'Audio'), ('LM7805', 'Regulator', 'Other')")
        Dim main = StartOnDatasheets()
        ' Opening and cancelling an add must leave all seven rows and the filters working.
        main.AddNewData.PerformClick()
        main.CancelDataButt.PerformClick()
        Dim counts As New List(Of Integer)
        ' Each radio filters at once, without a pump. The order matches the expected counts and
        ' ends with All, giving seven.
        For Each radio In {main.RadioButtonlogic, main.RadioButtoncpu, main.RadioButtonram, main.RadioButtonRom, main.RadioButtonAudio, main.RadioButtonOther, main.RadioButtonall}
            radio.Checked = True
            counts.Add(main.DataGridView4.Rows.Count)
        Next
        ' With All checked, "7" matches 7400, 7404, 2716 and LM7805, four rows. Z80, 2114 and
        ' AY-3-8910 contain no 7.
        main.datasearch.Text = "7"
        Dim all = main.DataGridView4.Rows.Count
        main.RadioButtonlogic.Checked = True
        ' Logic narrows the list to 7400 and 7404. Lower-case "nand" matches the description NAND,
        ' so only 7400 remains and is shown.
        main.datasearch.Text = "nand"

        Assert.Equal({2, 1, 1, 1, 1, 1, 7}, counts)
        Assert.Equal(4, all)
        Assert.Equal(1, main.DataGridView4.Rows.Count)
        Assert.Equal("7400", main.CodeText.Text)
    End Sub

    <Fact>
    Sub PictureOpensFullScreenAndRotates()
        Sql("Datasheets", "INSERT INTO Main (Code, Type) VALUES ('Z80', 'CPU')")
        File.Copy(Home & "pic.jpg", Home & "Data/Z80.jpg")
        Dim main = StartOnDatasheets()
        ' Unchecking stretch switches the layout to Zoom, as asserted below.
        main.datapicstretch.Checked = False
        Pump()
        ' Rotate turns the picture a quarter, taking its width from 40 to 20.
        main.Rotate.PerformClick()
        ' OnDoubleClick is protected, so it is called by reflection to raise the box's DoubleClick
        ' as a real double-click would.
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(main.Datapicbox, {EventArgs.Empty})
        Pump()

        Assert.Equal(ImageLayout.Zoom, main.Datapicbox.BackgroundImageLayout)
        Assert.Equal(20, main.Datapicbox.BackgroundImage.Width)
        Assert.True(Repairs_DB.My.MyProject.Forms.FullScreen.Visible)
        Assert.Equal(Home & "Data/Z80.jpg", Repairs_DB.My.MyProject.Forms.FullScreen.filename)
    End Sub

    <Fact>
    Sub EditAndSaveANewDatasheet()
        Dim main = StartOnDatasheets()
        main.AddNewData.PerformClick()
        Type(main.CodeText, "Z80")
        ' Saving, editing and saving again must update the same row, leaving one row with both the
        ' code and the description.
        main.SaveDataButt.PerformClick()
        main.EditDataButt.PerformClick()
        Type(main.Descriptiontext, "8-bit CPU")
        main.SaveDataButt.PerformClick()

        Assert.Equal({"Z80|8-bit CPU"}, Query("Datasheets", "SELECT Code || '|' || Description FROM Main"))
    End Sub

    <Fact>
    Sub CancelAndExitWriteNothing()
        Sql("Datasheets", "INSERT INTO Main (Code, Type) VALUES ('Z80', 'CPU')")
        Dim main = StartOnDatasheets()
        main.AddNewData.PerformClick()
        Type(main.CodeText, "6502")
        main.newdataimgtext.Text = Home & "pic.jpg"
        ' Cancelling drops the 6502 add and its picture, so neither a row nor a copied file
        ' remains.
        main.CancelDataButt.PerformClick()
        main.EditDataButt.PerformClick()
        Type(main.CodeText, "Z80A")
        ' Exitdata leaves the edit without saving. The box already shows Z80 again before any
        ' pump.
        main.Exitdata.PerformClick()
        Dim shown = main.CodeText.Text
        Pump()

        Assert.Equal({"Z80"}, Query("Datasheets", "SELECT Code FROM Main"))
        Assert.Equal("Z80", shown)
        Assert.Equal(1, main.DataGridView4.Rows.Count)
        Assert.False(File.Exists(Home & "Data/6502.jpg"))
    End Sub

    <Fact>
    Sub DeleteOnlyWhenTheUserAgrees()
        Sql("Datasheets", "INSERT INTO Main (Code, Type) VALUES ('Z80', 'CPU')")
        File.Copy(Home & "pic.jpg", Home & "Data/Z80.jpg")
        Dim main = StartOnDatasheets()
        ' No keeps Z80. Yes removes the row and its picture in Data. One confirmation box appears
        ' per click.
        Dim texts = Answer("No", "Yes")
        main.DeleteDataitem.PerformClick()
        Dim kept = Query("Datasheets", "SELECT Code FROM Main")
        main.DeleteDataitem.PerformClick()

        Assert.Equal({"Z80"}, kept)
        Assert.Empty(Query("Datasheets", "SELECT Code FROM Main"))
        Assert.False(File.Exists(Home & "Data/Z80.jpg"))
        Assert.Equal(2, texts.Count)
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        Finish()
    End Sub
End Class
