'------------------------------------------------------------------------------
' Typed DataSet for Settings.accdb (table Settings) and its TableAdapter, written as the DataSet
' designer generates them, with only the members the program calls. What the sets, tables
' and adapters share is in TableAdapterBase.vb.
'------------------------------------------------------------------------------

Option Strict Off
Option Explicit On


<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class SettingsDataSet
    Inherits Global.Repairs_DB.SingleTableDataSet

    Public Sub New()
        MyBase.New("SettingsDataSet", New SettingsDataTable())
    End Sub

    Public ReadOnly Property Settings() As SettingsDataTable
        Get
            Return CType(Me.Tables("Settings"), SettingsDataTable)
        End Get
    End Property

    Partial Public Class SettingsDataTable
        Inherits Global.Repairs_DB.KeyedDataTable

        Public Sub New()
            MyBase.New("Settings", New String() {}, New String() {})
        End Sub
    End Class
End Class

Namespace SettingsDataSetTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class SettingsTableAdapter
        Inherits Global.Repairs_DB.TableAdapterBase

        Public Sub New()
            MyBase.New("Settings", "SettingsConnectionString")
        End Sub
    End Class
End Namespace
