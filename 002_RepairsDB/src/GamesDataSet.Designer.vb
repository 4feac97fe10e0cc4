'------------------------------------------------------------------------------
' Typed DataSet for Games.accdb (table Games) and its TableAdapter, written as the DataSet
' designer generates them, with only the members the program calls. The adapter's work is
' done in TableAdapterBase.
'------------------------------------------------------------------------------

Option Strict Off
Option Explicit On


<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class GamesDataSet
    Inherits Global.System.Data.DataSet

    Private tableGames As GamesDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property Games() As GamesDataTable
        Get
            Return Me.tableGames
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "GamesDataSet"
        Me.tableGames = New GamesDataTable()
        MyBase.Tables.Add(Me.tableGames)
    End Sub

    Partial Public Class GamesDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "Games"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            Dim columnID As New Global.System.Data.DataColumn("ID", GetType(Integer))
            columnID.AutoIncrement = True
            columnID.AutoIncrementSeed = -1
            columnID.AutoIncrementStep = -1
            columnID.AllowDBNull = False
            Me.Columns.Add(columnID)
            For Each name As String In New String() { _
                    "Item_Number", "Product_Code", "Serial_Number", "Game_Name", "Original", "Manufacturer", _
                    "Board_Revision", "Board_Year", "Board_Value", "Info", "Connector_Type", "Clock1", _
                    "Clock2", "Clock3", "Clock4", "Clock5", "CPU1", "CPU2", "CPU3", "Loc1", "Loc2", "Loc3", _
                    "Loc4", "Loc5", "Loc6", "Loc7", "Loc8", "Number_Boards", "Board_Status", "Date_Added", _
                    "Audio_Amp", "Rom_Name", "In_Mame", "16gb", "32gb", "64gb", "128gb", "256gb", "512gb", _
                    "1024gb", "Repair_Status", "Date_Last_Edited", "Spare1", "Spare2", "Spare3", "Spare4", _
                    "Spare5", "Spare6", "Spare8", "Spare9", "Spare10"}
                Me.Columns.Add(name, GetType(String))
            Next
            Me.PrimaryKey = New Global.System.Data.DataColumn() {columnID}
        End Sub
    End Class
End Class

Namespace GamesDataSetTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class GamesTableAdapter
        Inherits Global.Repairs_DB.TableAdapterBase

        Public Sub New()
            MyBase.New("Games", "GamesConnectionString")
        End Sub
    End Class
End Namespace
