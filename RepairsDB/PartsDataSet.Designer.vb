'------------------------------------------------------------------------------
' Typed DataSet for Parts.accdb (table Parts) and its TableAdapter, written as the DataSet
' designer generates them, with only the members the program calls. What the sets, tables
' and adapters share is in TableAdapterBase.vb.
'------------------------------------------------------------------------------

Option Strict Off
Option Explicit On


<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class PartsDataSet
    Inherits Global.Repairs_DB.SingleTableDataSet

    Public Sub New()
        MyBase.New("PartsDataSet", New PartsDataTable())
    End Sub

    Public ReadOnly Property Parts() As PartsDataTable
        Get
            Return CType(Me.Tables("Parts"), PartsDataTable)
        End Get
    End Property

    Partial Public Class PartsDataTable
        Inherits Global.Repairs_DB.KeyedDataTable

        Public Sub New()
            MyBase.New("Parts", New String() {}, New String() {})
        End Sub
    End Class
End Class

Namespace PartsDataSetTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class PartsTableAdapter
        Inherits Global.Repairs_DB.TableAdapterBase

        Public Sub New()
            MyBase.New("Parts", "PartsConnectionString")
        End Sub
    End Class
End Namespace
