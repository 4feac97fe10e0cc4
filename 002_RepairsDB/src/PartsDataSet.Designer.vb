'------------------------------------------------------------------------------
' Typed DataSet for Parts.accdb (table Parts) and its TableAdapter, written as the DataSet
' designer generates them, with only the members the program calls. The adapter's work is
' done in TableAdapterBase.
'------------------------------------------------------------------------------

Option Strict Off
Option Explicit On


<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class PartsDataSet
    Inherits Global.System.Data.DataSet

    Private tableParts As PartsDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property Parts() As PartsDataTable
        Get
            Return Me.tableParts
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "PartsDataSet"
        Me.tableParts = New PartsDataTable()
        MyBase.Tables.Add(Me.tableParts)
    End Sub

    Partial Public Class PartsDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "Parts"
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
            Me.PrimaryKey = New Global.System.Data.DataColumn() {columnID}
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
