Imports System.IO
Imports System.Reflection

''' <summary>The Pictures tab: a game's pictures by category, its documents, and FullScreen.</summary>
Public Class PictureTests
    Implements IDisposable

    ''' <summary>
    ''' Board folder of the game with Item_Number 1; the tests below expect each game's folders
    ''' under Images and Documents to be named DJL plus its item number, as the DJL2 paths for
    ''' Galaxian show.
    ''' </summary>
    ReadOnly board As String = Home & "Images/DJL1/Board/"

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts from NewData with only these
    ''' two games and runs Finish through Dispose at its end.
    ''' </summary>
    Sub New()
        NewData()
        Sql("Games", "INSERT INTO Games (Item_Number, Game_Name) VALUES ('1', 'Pac-Man'), ('2', 'Galaxian')")
    End Sub

    ''' <summary>A blank picture file of this size in the tests' folder, with its full path.</summary>
    Function Picture(name As String, width As Integer, height As Integer) As String
        ' The format follows the extension: a name ending in .jpg is saved as JPEG and any other
        ' name as PNG, so the rotate tests can check that a JPEG stays a JPEG.
        Using image As New Bitmap(width, height)
            image.Save(name, If(name.EndsWith(".jpg"), Imaging.ImageFormat.Jpeg, Imaging.ImageFormat.Png))
        End Using
        ' A relative name is saved into the current directory, and GetFullPath resolves against
        ' that same directory, so the returned path is the file just written.
        Return Path.GetFullPath(name)
    End Function

    ''' <summary>Form1 behind Registration, on the Pictures tab, with Board picked once the first game is current.</summary>
    Function PicturesTab() As Repairs_DB.Form1
        Dim main = Start()
        Pump(600)
        main.TabControl1.SelectTab("TabPage2")
        main.boardbutt.PerformClick()
        Return main
    End Function

    Function Names(files As IEnumerable) As IEnumerable(Of String)
        ' Takes an untyped IEnumerable so it accepts both the string arrays of Directory.GetFiles
        ' and ListBox item collections, and it sorts the bare names so listing order cannot
        ' matter; for example {"/x/b.png", "/x/a.png"} gives {"a.png", "b.png"}.
        Return files.Cast(Of String).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f)
    End Function

    <Fact>
    Sub ImportedPicturesAreListedForTheirGameAndCategory()
        Dim main = Start()
        main.TabControl1.SelectTab("TabPage2")
        ' Answer is armed before the click so the refusal box is answered and its text lands in
        ' texts(0).
        Dim texts = Answer("OK")
        main.Importimg.PerformClick()
        main.boardbutt.PerformClick()
        ' ImportPicture is called directly with a full path, with no file dialog; both pictures
        ' are 40 by 20.
        main.ImportPicture(Picture("a.png", 40, 20))
        main.ImportPicture(Picture("b.png", 40, 20))

        Assert.Equal("Please pick a picture category first.", texts(0))
        Assert.Equal({"a.png", "b.png"}, Names(Directory.GetFiles(board)))
        Assert.Equal({"a.png", "b.png"}, Names(main.piclist.Items))
        Assert.Equal("2", main.numberfiles.Text)
        Assert.Equal(board, main.picdir.Text)
        Assert.Equal("b.png", main.picfilename.Text)
        Assert.NotNull(main.picbox.BackgroundImage)
        ' Gallery for the same game has no files, so the count drops to 0.
        main.galbutt.PerformClick()
        Assert.Equal("0", main.numberfiles.Text)
        Directory.CreateDirectory(Home & "Images/DJL2/Gallery")
        Picture(Home & "Images/DJL2/Gallery/c.png", 4, 4)
        Directory.CreateDirectory(Home & "Documents/DJL2")
        File.WriteAllText(Home & "Documents/DJL2/d.pdf", "pdf")
        ' Position is zero-based, so 1 is Galaxian with item number 2, whose DJL2 folders were
        ' filled just above; the lists are read only after Pump(600).
        main.GamesBindingSource.Position = 1
        Pump(600)
        Assert.Equal({"c.png"}, Names(main.piclist.Items))
        Assert.Equal({"d.pdf"}, Names(main.Docbox.Items))
    End Sub

    <Fact>
    Sub NextPreviousRenameAndDelete()
        ' The pictures are put straight into the Board folder before the form starts, so they are
        ' listed when the tab is entered rather than through an import.
        Directory.CreateDirectory(board)
        File.Copy(Picture("a.png", 40, 20), board & "a.png")
        File.Copy(Picture("b.png", 40, 20), board & "b.png")
        Dim main = PicturesTab()
        main.nextimg.PerformClick()
        main.nextimg.PerformClick()
        ' picfilename is compared with a list item, so the ListBox holds bare file names.
        Assert.Equal(main.piclist.Items(1), main.picfilename.Text)
        main.prevpic.PerformClick()
        main.prevpic.PerformClick()
        Assert.Equal(main.piclist.Items(0), main.picfilename.Text)

        ' In order: OK for the failed rename, then No and Yes for the two delete questions.
        Dim texts = Answer("OK", "No", "Yes")
        main.piclist.SelectedItem = "a.png"
        ' Renaming a.png to b fails because b.png already exists; renaming it to c then works and
        ' keeps the .png extension.
        Rename("b")
        Rename("c")
        Assert.StartsWith("Unable to rename the picture.", texts(0))
        Assert.Equal({"b.png", "c.png"}, Names(Directory.GetFiles(board)))
        Assert.Equal("c.png", main.picfilename.Text)
        main.deletepicbutt.PerformClick()
        Assert.True(File.Exists(board & "c.png"))
        main.deletepicbutt.PerformClick()
        ' Both questions name c.png, so answering No leaves the same picture selected.
        Assert.Equal({"Are you sure you want to delete c.png ?", "Are you sure you want to delete c.png ?"}, texts.Skip(1))
        Assert.False(File.Exists(board & "c.png"))
        Assert.Equal({"b.png"}, Names(main.piclist.Items))
    End Sub

    ''' <summary>Clicks Rename and types this name into its input box.</summary>
    Sub Rename(name As String)
        ' The timer is started before the click because a modal dialog keeps PerformClick from
        ' returning until the box closes; its ticks poll every 50 ms while the box is open.
        Dim typing As New Timer With {.Interval = 50}
        AddHandler typing.Tick,
            Sub()
                Dim box = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Text = "Rename Picture")
                If box Is Nothing Then Exit Sub
                ' Disposed on the first match, so it types only once; each Rename call makes its
                ' own timer.
                typing.Dispose()
                box.Controls.OfType(Of TextBox).First().Text = name
                box.Controls.OfType(Of Button).First(Function(b) b.Text = "OK").PerformClick()
            End Sub
        typing.Start()
        ' This goes through the default Form1 instance, and the asserts on main show that
        ' PicturesTab's form is that instance.
        Repairs_DB.My.MyProject.Forms.Form1.RenameIMGbutt.PerformClick()
        Pump(100)
    End Sub

    ''' <summary>
    ''' Mono's X11 clipboard carries text but no pictures (an image put on it reads back as Nothing),
    ''' so here Paste can only be seen refusing.
    ''' </summary>
    <Fact>
    Sub RotateSavesThePictureAndPasteNeedsOne()
        Directory.CreateDirectory(board)
        File.Copy(Picture("a.jpg", 40, 20), board & "a.jpg")
        Dim main = PicturesTab()
        main.RotateBUTT.PerformClick()
        ' Using releases the file once the check is done; the 40 by 20 JPEG must come back turned
        ' to 20 by 40 and still in JPEG format.
        Using saved = Image.FromFile(board & "a.jpg")
            Assert.Equal(New Size(20, 40), saved.Size)
            Assert.Equal(Imaging.ImageFormat.Jpeg, saved.RawFormat)
        End Using
        Assert.Equal(New Size(20, 40), main.picbox.BackgroundImage.Size)

        Dim texts = Answer("OK")
        Clipboard.SetImage(New Bitmap(30, 10))
        main.Pastebutt.PerformClick()
        Assert.Equal("There is no picture on the clipboard.", texts(0))
        ' Only a.jpg remains, so the refused paste wrote nothing.
        Assert.Single(Directory.GetFiles(board))
    End Sub

    <Fact>
    Sub DocumentAddedAndDeleted()
        File.WriteAllText("manual.pdf", "pdf")
        Dim main = PicturesTab()
        ' The file is copied into the current game's Documents/DJL1 folder, keeping its name and
        ' content.
        main.AddDocument(Path.GetFullPath("manual.pdf"))
        Assert.Equal("pdf", File.ReadAllText(Home & "Documents/DJL1/manual.pdf"))
        Assert.Equal({"manual.pdf"}, Names(main.Docbox.Items))

        ' No keeps the document on the first click and Yes deletes it on the second; texts(1)
        ' holds the second question.
        Dim texts = Answer("No", "Yes")
        main.Docbox.SelectedIndex = 0
        main.Deletedocbutt.PerformClick()
        Assert.True(File.Exists(Home & "Documents/DJL1/manual.pdf"))
        main.Deletedocbutt.PerformClick()
        Assert.Equal("Are you sure you want to delete manual.pdf ?", texts(1))
        Assert.False(File.Exists(Home & "Documents/DJL1/manual.pdf"))
        Assert.Empty(main.Docbox.Items)
    End Sub

    <Fact>
    Sub DoubleClickShowsThePictureFullScreenAndRotateTurnsIt()
        Directory.CreateDirectory(Home & "Images/DJL1/Rom")
        File.Copy(Picture("rom.jpg", 30, 10), Home & "Images/DJL1/Rom/Roms.jpg")
        Directory.CreateDirectory(board)
        File.Copy(Picture("a.jpg", 40, 20), board & "a.jpg")
        Dim main = PicturesTab()
        ' OnDoubleClick is protected, so reflection raises DoubleClick as a user's double-click
        ' would, with no mouse.
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(main.picbox, {EventArgs.Empty})
        Pump()

        Dim full = Repairs_DB.My.MyProject.Forms.FullScreen
        Assert.True(full.Visible)
        Assert.Equal(board & "a.jpg", full.filename)
        Assert.Equal(New Size(40, 20), full.picbox.Image.Size)
        full.RotateBUTT.PerformClick()
        ' Rotate in FullScreen turns the shown image from 40 by 20 to 20 by 40.
        Assert.Equal(New Size(20, 40), full.picbox.Image.Size)

        main.TabControl1.SelectTab("TabPage1")
        ' On the Boards tab the ROM picture opens instead; its file is Roms.jpg in the Rom folder,
        ' whatever the source file was named.
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(main.PicRomBox, {EventArgs.Empty})
        Pump()
        ' The default FullScreen instance is read again here rather than through full, so
        ' whichever instance is current now must hold the ROM picture.
        Assert.Equal(Home & "Images/DJL1/Rom/Roms.jpg", Repairs_DB.My.MyProject.Forms.FullScreen.filename)
        Assert.Equal(New Size(30, 10), Repairs_DB.My.MyProject.Forms.FullScreen.picbox.Image.Size)
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        Finish()
    End Sub
End Class
