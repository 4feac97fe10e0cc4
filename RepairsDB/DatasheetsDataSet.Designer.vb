'------------------------------------------------------------------------------
' Typed DataSet for Datasheets.accdb (table Main) and its TableAdapter, written as the DataSet
' designer generates them, with only the members the program calls. What the sets, tables
' and adapters share is in TableAdapterBase.vb.
'------------------------------------------------------------------------------

Option Strict Off
Option Explicit On


<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class DatasheetsDataSet
    Inherits Global.Repairs_DB.SingleTableDataSet

    Public Sub New()
        MyBase.New("DatasheetsDataSet", New MainDataTable())
    End Sub

    Public ReadOnly Property Main() As MainDataTable
        Get
            Return CType(Me.Tables("Main"), MainDataTable)
        End Get
    End Property

    Partial Public Class MainDataTable
        Inherits Global.Repairs_DB.KeyedDataTable

        Public Sub New()
            MyBase.New("Main", New String() {}, New String() { _
                    "Code", "Description", "DIP", "Type", "Spare1", "Spare2", "Spare3"})
        End Sub
    End Class
End Class

Namespace DatasheetsDataSetTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class MainTableAdapter
        Inherits Global.Repairs_DB.TableAdapterBase

        Public Sub New()
            MyBase.New("Main", "DatasheetsConnectionString")
        End Sub
    End Class
End Namespace
