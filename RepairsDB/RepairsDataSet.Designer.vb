'------------------------------------------------------------------------------
' Typed DataSet for Repairs.accdb (table Repairs) and its TableAdapter, written as the DataSet
' designer generates them, with only the members the program calls. What the sets, tables
' and adapters share is in TableAdapterBase.vb.
'------------------------------------------------------------------------------

Option Strict Off
Option Explicit On


<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class RepairsDataSet
    Inherits Global.Repairs_DB.SingleTableDataSet

    Public Sub New()
        MyBase.New("RepairsDataSet", New RepairsDataTable())
    End Sub

    Public ReadOnly Property Repairs() As RepairsDataTable
        Get
            Return CType(Me.Tables("Repairs"), RepairsDataTable)
        End Get
    End Property

    Partial Public Class RepairsDataTable
        Inherits Global.Repairs_DB.KeyedDataTable

        Public Sub New()
            MyBase.New("Repairs", New String() {"Board_ID", "Repair_ID"}, New String() { _
                    "Raised_Date", "Laste_Edit_Date", "Last_Edit_Time", "Current_Status", "Reported_Fault", _
                    "Base_Fault", "Part_On_Order", "Repair_Time1", "Repair_Time2", "Repair_Description", _
                    "Caps_OK", "Roms_Seated", "Tracks_Ok", "Shorted_Pins", "5V_PSU", "5V_Board", _
                    "Minus5V_Board", "12V_Board", "Clock1", "Clock2", "Clock3", "Clock4", "Clock5", "Reset", _
                    "Wait", "Halt", "RW", "Refresh", "Video_OK", "Video_MHZ", "Audio_Ok", "GFX_Verify", _
                    "GFX_Voltage", "GFX_Address", "CPU_Verify", "CPU_Voltage", "CPU_Address", "AUDIO_Verify", _
                    "AUDIO_Voltage", "AUDIO_Address", "CPU_ROMS_Address", "Spare1", "Spare2", "Spare3", _
                    "Spare4", "Spare5"})
        End Sub
    End Class
End Class

Namespace RepairsDataSetTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class RepairsTableAdapter
        Inherits Global.Repairs_DB.TableAdapterBase

        Public Sub New()
            MyBase.New("Repairs", "RepairsConnectionString")
        End Sub
    End Class
End Namespace
