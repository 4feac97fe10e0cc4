'------------------------------------------------------------------------------
' What the seven TableAdapters (GamesTableAdapter, RepairsTableAdapter, ...) share: the
' connection from a named connection string in My.Settings, Fill, Update and ClearBeforeFill,
' as the DataSet designer writes them into each adapter. Each adapter names its table and
' its setting. The setting is read when the adapter first needs its connection, so the
' program can rewrite it after the form is built and before the first Fill.
'------------------------------------------------------------------------------

Option Strict Off
Option Explicit On

Imports System.Data.OleDb

' Public because the Public adapters inherit it; the Friend constructor keeps it to this program.
<Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public MustInherit Class TableAdapterBase
    Inherits Global.System.ComponentModel.Component

    Private ReadOnly _tableName As String

    Private ReadOnly _settingName As String

    Private _adapter As OleDbDataAdapter

    Private _clearBeforeFill As Boolean

    Friend Sub New(ByVal tableName As String, ByVal settingName As String)
        MyBase.New
        Me._tableName = tableName
        Me._settingName = settingName
        Me.ClearBeforeFill = true
    End Sub

    Private ReadOnly Property Adapter() As OleDbDataAdapter
        Get
            If (Me._adapter Is Nothing) Then
                Me.InitAdapter
            End If
            Return Me._adapter
        End Get
    End Property

    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set
            Me._clearBeforeFill = value
        End Set
    End Property

    Private Sub InitAdapter()
        Dim connection As New OleDbConnection()
        connection.ConnectionString = CType(Global.Repairs_DB.My.MySettings.Default(Me._settingName), String)
        Me._adapter = New OleDbDataAdapter()
        Me._adapter.SelectCommand = New OleDbCommand("SELECT * FROM [" & Me._tableName & "]", connection)
        ' The builder makes the INSERT, UPDATE and DELETE commands. Names are quoted because some
        ' start with a digit (16gb, 5V_PSU); rows are found by their key alone, as Access finds
        ' a WHERE clause over fifty columns too complex.
        Dim builder As New OleDbCommandBuilder(Me._adapter)
        builder.QuotePrefix = "["
        builder.QuoteSuffix = "]"
        builder.ConflictOption = Global.System.Data.ConflictOption.OverwriteChanges
    End Sub

    Public Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
        If (Me.ClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Return Me.Adapter.Fill(dataTable)
    End Function

    Public Function Update(ByVal dataTable As Global.System.Data.DataTable) As Integer
        Return Me.Adapter.Update(dataTable)
    End Function
End Class

' What the seven typed DataSets share: one table, added as the DataSet designer's InitClass adds it.
<Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public MustInherit Class SingleTableDataSet
    Inherits Global.System.Data.DataSet

    Friend Sub New(ByVal dataSetName As String, ByVal table As Global.System.Data.DataTable)
        MyBase.New
        Me.BeginInit
        Me.DataSetName = dataSetName
        MyBase.Tables.Add(table)
        Me.EndInit
    End Sub
End Class

' What the seven typed tables share: the key ID, an Integer that counts down from -1 for new rows as
' the designer writes it, then the table's Integer and text columns in their order.
Public MustInherit Class KeyedDataTable
    Inherits Global.System.Data.DataTable

    Friend Sub New(ByVal tableName As String, ByVal integerColumns() As String, ByVal textColumns() As String)
        MyBase.New(tableName)
        Me.BeginInit
        Dim columnID As New Global.System.Data.DataColumn("ID", GetType(Integer))
        columnID.AutoIncrement = true
        columnID.AutoIncrementSeed = -1
        columnID.AutoIncrementStep = -1
        columnID.AllowDBNull = false
        Me.Columns.Add(columnID)
        For Each name As String In integerColumns
            Me.Columns.Add(name, GetType(Integer))
        Next
        For Each name As String In textColumns
            Me.Columns.Add(name, GetType(String))
        Next
        Me.PrimaryKey = New Global.System.Data.DataColumn() {columnID}
        Me.EndInit
    End Sub
End Class
