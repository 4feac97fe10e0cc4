'------------------------------------------------------------------------------
' Typed DataSet for Roms.accdb (table Roms) and its TableAdapter, written as the DataSet
' designer generates them, with only the members the program calls. What the sets, tables
' and adapters share is in TableAdapterBase.vb.
'------------------------------------------------------------------------------

Option Strict Off
Option Explicit On


<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class RomsDataSet
    Inherits Global.Repairs_DB.SingleTableDataSet

    Public Sub New()
        MyBase.New("RomsDataSet", New RomsDataTable())
    End Sub

    Public ReadOnly Property Roms() As RomsDataTable
        Get
            Return CType(Me.Tables("Roms"), RomsDataTable)
        End Get
    End Property

    Partial Public Class RomsDataTable
        Inherits Global.Repairs_DB.KeyedDataTable

        Public Sub New()
            MyBase.New("Roms", New String() {"Game_ID"}, New String() { _
                    "Description", "Romname", "Region", "Location", "Offset", "CRC32", "CRC32B", "SHA1", _
                    "Fluke_Sig", "Checksum", "Add_Info", "IdentIMG", "Spare1", "Spare2", "Spare3", "Spare4", _
                    "Spare5", "SPare6"})
        End Sub
    End Class
End Class

Namespace RomsDataSetTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class RomsTableAdapter
        Inherits Global.Repairs_DB.TableAdapterBase

        Public Sub New()
            MyBase.New("Roms", "RomsConnectionString")
        End Sub
    End Class
End Namespace
