Imports System.IO

''' <summary>
''' The wizard as the program joins it (Screen1 → Next → Screen2 → Next → Screen3 → Install), run from the
''' drive stand-in's folder (tests/run.sh), with a payload beside the installer (BrareLia.exe is copied here).
''' </summary>
Public Class InstallerTests
    Implements IDisposable

    ''' <summary>
    ''' installer is the folder of the assembly holding Screen1; the payload folders are made and
    ''' removed beside it.
    ''' </summary>
    ReadOnly installer As String = Path.GetDirectoryName(GetType(BrareLia.Screen1).Assembly.Location)
    ''' <summary>
    ''' Unlike the module's Home, this has no trailing slash, so the paths below add "/" themselves.
    ''' </summary>
    Const Home = "C:/ProgramData/Syvovex ArcadeBase"
    ReadOnly desktopIcon As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory), "Arcade Base.lnk")
    ' Built as Screen3 builds it; Mono gives "" for the start menu, so this is "/Arcade Base.lnk".
    ReadOnly startIcon As String = Environment.GetFolderPath(Environment.SpecialFolder.StartMenu) & "/" & "Arcade Base.lnk"

    Sub New()
        ' The runner starts in the tests' bin folder; tests/run.sh names the drive stand-in's folder.
        Directory.SetCurrentDirectory(Environment.GetEnvironmentVariable("DRIVE"))
        ' Both payload spellings are removed, so each test sees only the payload it makes. The
        ' full install uses one spelling and the upgrade the other.
        For Each payload In {"Syvovex ArcadeBase", "Syvovex arcadebase"}
            If Directory.Exists(Path.Combine(installer, payload)) Then Directory.Delete(Path.Combine(installer, payload), True)
        Next
        ' The desktop link is removed so its creation can be checked. File.Delete does nothing
        ' when the file is absent.
        File.Delete(desktopIcon)
    End Sub

    ''' <summary>
    ''' Drives the wizard through its first two pages: the upgrade choice on Screen1, then the
    ''' start-menu choice on Screen2, leaving Screen3 ready for installbutt. appPath is set before
    ''' Show so the payload is sought beside the installer.
    ''' </summary>
    Function Start(upgrade As Boolean, startMenuIcon As Boolean) As BrareLia.Screen1
        Dim s1 As BrareLia.Screen1 = Page("Screen1")
        s1.appPath = installer
        s1.Show()
        CType(s1.Controls("upgraderadio"), RadioButton).Checked = upgrade
        Click(s1, "Nextbutt")
        CType(Page("Screen2").Controls("startcheck"), CheckBox).Checked = startMenuIcon
        Click(Page("Screen2"), "Nextbutt")
        Return s1
    End Function

    <Fact>
    Sub FullInstallCopiesThePayloadAndMakesTheChosenIcons()
        Dim payload = Path.Combine(installer, "Syvovex ArcadeBase")
        Directory.CreateDirectory(Path.Combine(payload, "Images"))
        File.WriteAllText(Path.Combine(payload, "Arcade Base.exe"), "full")
        File.WriteAllText(Path.Combine(payload, "Images", "logo.png"), "logo")

        Start(upgrade:=False, startMenuIcon:=False)
        ' With no replies given, any message box is recorded, and a clean install must show none.
        Dim boxes = Answer()
        Click(Page("Screen3"), "installbutt")

        Assert.Empty(boxes)
        Assert.Equal("full", File.ReadAllText(Home & "/Arcade Base.exe"))
        Assert.Equal("logo", File.ReadAllText(Home & "/Images/logo.png"))
        Assert.True(File.Exists(desktopIcon))
        ' The start-menu icon was not chosen, so it must not be made.
        Assert.False(File.Exists(startIcon))
        ' A finished install moves the wizard on to screen4.
        Assert.True(Page("screen4").Visible)
    End Sub

    <Fact>
    Sub UpgradeKeepsTheOldProgramsAndCopiesTheNewFiles()
        Directory.CreateDirectory(Home)
        ' Clearing any old Repairs DB.old lets the upgrade move Repairs DB.exe there.
        File.Delete(Home & "/Repairs DB.old")
        File.WriteAllText(Home & "/Repairs DB.exe", "repairs")
        File.WriteAllText(Home & "/Arcade Base.exe", "old")
        ' Arcade Base.v11 is not in the payload and must survive untouched.
        File.WriteAllText(Home & "/Arcade Base.v11", "older")
        Dim payload = Path.Combine(installer, "Syvovex arcadebase")
        Directory.CreateDirectory(payload)
        For Each name In {"Arcade Base.exe", "Instructions.pdf", "Remote.exe"}
            File.WriteAllText(Path.Combine(payload, name), "new " & name)
        Next

        Start(upgrade:=True, startMenuIcon:=False)
        Dim boxes = Answer()
        Click(Page("Screen3"), "installbutt")

        Assert.Empty(boxes)
        Assert.False(File.Exists(Home & "/Repairs DB.exe"))
        Assert.Equal("repairs", File.ReadAllText(Home & "/Repairs DB.old"))
        Assert.Equal("old", File.ReadAllText(Home & "/Arcade Base.v11"))
        ' Every payload file replaces its old copy or is added to the program's folder.
        For Each name In {"Arcade Base.exe", "Instructions.pdf", "Remote.exe"}
            Assert.Equal("new " & name, File.ReadAllText(Home & "/" & name))
        Next
    End Sub

    <Fact>
    Sub FullInstallWithNoPayloadShowsTheErrorAndCloses()
        ' No payload folder exists here, so the install fails. The start-menu choice is on for
        ' this run.
        Dim s1 = Start(upgrade:=False, startMenuIcon:=True)
        ' OK dismisses the error and Yes confirms the exit, after which the first page is
        ' disposed.
        Dim texts = Answer("OK", "Yes")
        Click(Page("Screen3"), "installbutt")

        Assert.StartsWith("There has been an error during the installation - Please call support !", texts(0))
        Assert.Equal("Are You Sure You Want To exit ?", texts(1))
        Assert.True(s1.IsDisposed)
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        Reset()
    End Sub
End Class
