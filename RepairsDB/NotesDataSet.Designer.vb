'------------------------------------------------------------------------------
' Typed DataSet for Notes.accdb (table Notes) and its TableAdapter, written as the DataSet
' designer generates them, with only the members the program calls. What the sets, tables
' and adapters share is in TableAdapterBase.vb.
'------------------------------------------------------------------------------

Option Strict Off
Option Explicit On


<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class NotesDataSet
    Inherits Global.Repairs_DB.SingleTableDataSet

    Public Sub New()
        MyBase.New("NotesDataSet", New NotesDataTable())
    End Sub

    Public ReadOnly Property Notes() As NotesDataTable
        Get
            Return CType(Me.Tables("Notes"), NotesDataTable)
        End Get
    End Property

    Partial Public Class NotesDataTable
        Inherits Global.Repairs_DB.KeyedDataTable

        Public Sub New()
            MyBase.New("Notes", New String() {"Repair_ID"}, New String() { _
                    "Date_Time", "Note", "Spare1", "Spare2", "Spare3", "Spare4", "Spare5"})
        End Sub
    End Class
End Class

Namespace NotesDataSetTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class NotesTableAdapter
        Inherits Global.Repairs_DB.TableAdapterBase

        Public Sub New()
            MyBase.New("Notes", "NotesConnectionString")
        End Sub
    End Class
End Namespace
