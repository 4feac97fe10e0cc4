'------------------------------------------------------------------------------
' Typed DataSet for Games.accdb (table Games) and its TableAdapter, written as the DataSet
' designer generates them, with only the members the program calls. What the sets, tables
' and adapters share is in TableAdapterBase.vb.
'------------------------------------------------------------------------------

Option Strict Off
Option Explicit On


<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class GamesDataSet
    Inherits Global.Repairs_DB.SingleTableDataSet

    Public Sub New()
        MyBase.New("GamesDataSet", New GamesDataTable())
    End Sub

    Public ReadOnly Property Games() As GamesDataTable
        Get
            Return CType(Me.Tables("Games"), GamesDataTable)
        End Get
    End Property

    Partial Public Class GamesDataTable
        Inherits Global.Repairs_DB.KeyedDataTable

        Public Sub New()
            MyBase.New("Games", New String() {}, New String() { _
                    "Item_Number", "Product_Code", "Serial_Number", "Game_Name", "Original", "Manufacturer", _
                    "Board_Revision", "Board_Year", "Board_Value", "Info", "Connector_Type", "Clock1", _
                    "Clock2", "Clock3", "Clock4", "Clock5", "CPU1", "CPU2", "CPU3", "Loc1", "Loc2", "Loc3", _
                    "Loc4", "Loc5", "Loc6", "Loc7", "Loc8", "Number_Boards", "Board_Status", "Date_Added", _
                    "Audio_Amp", "Rom_Name", "In_Mame", "16gb", "32gb", "64gb", "128gb", "256gb", "512gb", _
                    "1024gb", "Repair_Status", "Date_Last_Edited", "Spare1", "Spare2", "Spare3", "Spare4", _
                    "Spare5", "Spare6", "Spare8", "Spare9", "Spare10"})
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
