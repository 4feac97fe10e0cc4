Imports System.IO
Imports Mono.Data.Sqlite

''' <summary>
''' Repairs DB as its start joins it: databases made afresh in the drive stand-in (tests/run.sh names
''' its folder), Form1 shown through My.Forms, and Registration over it, since actkey stays 0.
''' </summary>
Module Main
    Public Const Home As String = "C:/ProgramData/Syvovex ArcadeBase/"
    ReadOnly schema As String = Path.Combine(Path.GetDirectoryName(GetType(Main).Assembly.Location), "../../../../RepairsDB/Schema.sql")

    ''' <summary>Empties the program's folder and makes the seven databases from Schema.sql.</summary>
    Sub NewData()
        Directory.SetCurrentDirectory(Environment.GetEnvironmentVariable("DRIVE"))
        For Each folder In Directory.GetDirectories(Home)
            Directory.Delete(folder, True)
        Next
        For Each file In Directory.GetFiles(Home)
            IO.File.Delete(file)
        Next
        For Each db In {"Games", "Repairs", "Roms", "Settings", "Notes", "Datasheets", "Parts"}
            Sql(db, IO.File.ReadAllText(schema))
        Next
    End Sub

    Sub Sql(db As String, text As String)
        Using connection As New SqliteConnection("Data Source=" & Home & db & ".accdb")
            connection.Open()
            Using command = connection.CreateCommand()
                command.CommandText = text
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>The first column of a query's rows, as text.</summary>
    Function Query(db As String, text As String) As List(Of String)
        Dim values As New List(Of String)
        Using connection As New SqliteConnection("Data Source=" & Home & db & ".accdb")
            connection.Open()
            Using command = connection.CreateCommand()
                command.CommandText = text
                Using reader = command.ExecuteReader()
                    While reader.Read()
                        values.Add(reader(0).ToString())
                    End While
                End Using
            End Using
        End Using
        Return values
    End Function

    Function Start() As Repairs_DB.Form1
        Repairs_DB.My.Settings.oldversion = "1.2"
        Dim main = Repairs_DB.My.MyProject.Forms.Form1
        main.Show()
        Pump()
        Return main
    End Function

    ''' <summary>Lets the forms handle what is waiting: paints, timers, message boxes.</summary>
    Sub Pump(Optional milliseconds As Integer = 300)
        Dim until = Date.Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While Date.Now < until
    End Sub

    ''' <summary>Closes every window, so the next use of a form builds it afresh as at the start.</summary>
    Sub Finish()
        Dim forms = Repairs_DB.My.MyProject.Forms
        forms.Registration = Nothing
        forms.VersionCheck = Nothing
        forms.TheSettings = Nothing
        forms.Backups = Nothing
        forms.Restores = Nothing
        forms.Extras = Nothing
        forms.FullScreen = Nothing
        forms.Form1 = Nothing
        Pump(50)
    End Sub
End Module
