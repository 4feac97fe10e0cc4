' Holds the form's state and starts it up. It keeps String fields for data locations, status
' colours and display switches, and WithEvents control references that let handlers bind with
' Handles clauses. Fixed paths sit under one ProgramData folder. Field initializers run first,
' including reads of saved user settings, and then the constructor builds the controls through
' InitializeComponent. When the form loads, all further setup is passed to Actualload, so any
' state it needs must already be set by that point.
Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Drawing.Imaging
Imports System.Net.Mail

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private fileext As String
    Private lastimg As String
    ''' <summary>
    ''' Public String fields start as Nothing until code assigns them, so anything reading them
    ''' before Actualload runs sees Nothing.
    ''' </summary>
    Public gamesdata As String
    Public repairdata As String
    Public romsdata As String
    Public settingsdata As String
    Public notesdata As String
    Public datasheetdata As String
    Public picdata As String
    Public docdata As String
    Public pdfloc As String
    Public dataloc As String
    Private newdataimageloc As String
    Public backupfolder As String
    ''' <summary>
    ''' Colour and on/off settings are kept as text rather than Color or Boolean, so any conversion
    ''' or comparison happens where they are read.
    ''' </summary>
    Public showthecolours As String
    Public showtherepaircolours As String
    Public colfullwork As String
    Public colpartwork As String
    Public colnotwork As String
    Public colscrapped As String
    Public coluntested As String
    Public colawaitingrepair As String
    Public colinprogress As String
    Public colcomplete As String
    Public showromimg As String

    Private countrows As Integer

    ''' <summary>
    ''' Declared Long, unlike the Integer row counter beside it, so this count can pass Integer's
    ''' 2,147,483,647 limit.
    ''' </summary>
    Private countrepairs As Long
    Private remotesupportno As String

    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets methods attach to these controls' events through Handles clauses, and
    ''' assigning a new object to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents SaveDataButt As Button
    Friend WithEvents AddDataImage As Button
    Friend WithEvents DataAddPic As PictureBox
    Friend WithEvents EditDataButt As Button
    Friend WithEvents newdataimgtext As Label
    Friend WithEvents Exitdata As Button
    Friend WithEvents DeleteDataitem As Button
    Friend WithEvents adddatasheetbutt As Button
    Friend WithEvents datasheettext As Label
    Friend WithEvents Settingsbutt As Button
    Friend WithEvents Reffullwork As TextBox
    Friend WithEvents Label122 As Label
    Friend WithEvents Label123 As Label
    Friend WithEvents refnotworking As TextBox
    Friend WithEvents Label124 As Label
    Friend WithEvents refpartworking As TextBox
    Friend WithEvents label255 As Label
    Friend WithEvents refscrapped As TextBox
    Friend WithEvents Label125 As Label
    Friend WithEvents refuntested As TextBox
    Friend WithEvents refcolourpanel As Panel
    Friend WithEvents PicRomBox As PictureBox
    Friend WithEvents showrombutt As Button
    Friend WithEvents dclickmsg As Label
    Friend WithEvents refrepaircolourpanel As Panel
    Friend WithEvents Label128 As Label
    Friend WithEvents refcomplete As TextBox
    Friend WithEvents Label127 As Label
    Friend WithEvents refinprogress As TextBox
    Friend WithEvents Label126 As Label
    Friend WithEvents refawaiting As TextBox
    Friend WithEvents addinfopanel As Panel
    Friend WithEvents Addinfoclose As Button
    Friend WithEvents addinfobutt As Button
    Friend WithEvents SearchPartWorking As RadioButton
    Friend WithEvents SearchFullyWorking As RadioButton
    Friend WithEvents SearchNone As RadioButton
    Friend WithEvents SearchScrapped As RadioButton
    Friend WithEvents SearchUntested As RadioButton
    Friend WithEvents SearchNotWorking As RadioButton
    Friend WithEvents CountText As Label
    Friend WithEvents needsrepairtext As Label
    Friend WithEvents RotateBUTT As Button
    Friend WithEvents calcbutton As Button
    Friend WithEvents Label129 As Label
    Friend WithEvents notestext2 As RichTextBox
    Friend WithEvents Label121 As Label
    Friend WithEvents notestext1 As RichTextBox
    Friend WithEvents RR3Front As TextBox
    Friend WithEvents RR6Front As TextBox
    Friend WithEvents RadioButtonOther As RadioButton
    Friend WithEvents RadioButtonRom As RadioButton
    Friend WithEvents Label132 As Label
    Friend WithEvents Label131 As Label
    Friend WithEvents Label130 As Label
    Friend WithEvents Refreshbutt As Button
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents maintenanceToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MainSettingsToolStripMenuItem As ToolStripMenuItem

    ''' <summary>
    ''' editmode, dataineditmode and imagechange are Integer flags that start at 0 each time the
    ''' form is built.
    ''' </summary>
    Dim editmode As Integer = 0
    ''' <summary>
    ''' A fixed absolute path with forward slashes, which Windows file APIs accept as separators, so
    ''' this file does not depend on where the program is installed.
    ''' </summary>
    Private conn As String = "C:/ProgramData/Syvovex ArcadeBase/conn.djl"
    ''' <summary>
    ''' Ends with a slash so a file name can be appended directly, as in localpath &amp; "x.ini".
    ''' </summary>
    Public localpath As String = "c:/programdata/syvovex arcadebase/"
    Dim diagmode As Integer = 1
    Dim databaseversion As Decimal = 1.1D
    ''' <summary>
    ''' Field initializers run before the constructor body, so this saved setting is read before
    ''' InitializeComponent builds any controls.
    ''' </summary>
    Public oldversion As Decimal = My.Settings.oldversion
    Public version As Decimal = 1.2D
    Public builddate As String = "12052020"
    ''' <summary>
    ''' Built once at construction, where &amp; turns the Decimal 1.2D into text with the current
    ''' culture, giving "V1.2" with a period separator or "V1,2" with a comma.
    ''' </summary>
    Dim versiontext As String = "SyvoVex - Arcade Repair Database V" & version
    Dim dataineditmode As Integer = 0
    Dim imagechange As Integer = 0
    Dim installloc As String = "C:/ProgramData/Syvovex ArcadeBase/settings.ini"
    Dim actkey As String = My.Settings.actkey

    ''' <summary>
    ''' Controls exist only after InitializeComponent returns, so code that touches them belongs
    ''' after this call or in the Load handler.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Load fires once, after construction and before the form is first shown, so the startup work
    ''' in Actualload runs with every control already built.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Actualload()

    End Sub

End Class
