Imports System.Data.SqlClient
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Dim editmode As Integer = 0
    Private conn As String = "C:/ProgramData/Syvovex ArcadeBase/conn.djl"
    Public localpath As String = "c:/programdata/syvovex arcadebase/"
    Dim diagmode As Integer = 1
    Dim databaseversion As Decimal = 1.1D
    Public oldversion As Decimal = My.Settings.oldversion
    Public version As Decimal = 1.2D
    Public builddate As String = "12052020"
    ''' <summary>
    ''' Field initializers run in declaration order, so version must stay declared above this line;
    ''' otherwise the text would read V0.
    ''' </summary>
    Dim versiontext As String = "SyvoVex - Arcade Repair Database V" & version
    Dim dataineditmode As Integer = 0
    Dim imagechange As Integer = 0
    Dim installloc As String = "C:/ProgramData/Syvovex ArcadeBase/settings.ini"
    Dim actkey As String = My.Settings.actkey

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Load fires after New has run InitializeComponent, so controls already exist here.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Actuallload()

    End Sub

End Class
