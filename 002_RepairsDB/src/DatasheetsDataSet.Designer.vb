'------------------------------------------------------------------------------
' Typed DataSet for Datasheets.accdb (table Main) and its TableAdapter, written as the DataSet
' designer generates them, with only the members the program calls. The adapter's work is
' done in TableAdapterBase.
'------------------------------------------------------------------------------

Option Strict Off
Option Explicit On


<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class DatasheetsDataSet
    Inherits Global.System.Data.DataSet

    Private tableMain As MainDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property Main() As MainDataTable
        Get
            Return Me.tableMain
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "DatasheetsDataSet"
        Me.tableMain = New MainDataTable()
        MyBase.Tables.Add(Me.tableMain)
    End Sub

    Partial Public Class MainDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "Main"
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
                    "Code", "Description", "DIP", "Type", "Spare1", "Spare2", "Spare3"}
                Me.Columns.Add(name, GetType(String))
            Next
            Me.PrimaryKey = New Global.System.Data.DataColumn() {columnID}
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
