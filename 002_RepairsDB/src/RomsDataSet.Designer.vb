'------------------------------------------------------------------------------
' Typed DataSet for Roms.accdb (table Roms) and its TableAdapter, written as the DataSet
' designer generates them, with only the members the program calls. The adapter's work is
' done in TableAdapterBase.
'------------------------------------------------------------------------------

Option Strict Off
Option Explicit On


<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class RomsDataSet
    Inherits Global.System.Data.DataSet

    Private tableRoms As RomsDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property Roms() As RomsDataTable
        Get
            Return Me.tableRoms
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "RomsDataSet"
        Me.tableRoms = New RomsDataTable()
        MyBase.Tables.Add(Me.tableRoms)
    End Sub

    Partial Public Class RomsDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "Roms"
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
            Me.Columns.Add("Game_ID", GetType(Integer))
            For Each name As String In New String() { _
                    "Description", "Romname", "Region", "Location", "Offset", "CRC32", "CRC32B", "SHA1", _
                    "Fluke_Sig", "Checksum", "Add_Info", "IdentIMG", "Spare1", "Spare2", "Spare3", "Spare4", _
                    "Spare5", "SPare6"}
                Me.Columns.Add(name, GetType(String))
            Next
            Me.PrimaryKey = New Global.System.Data.DataColumn() {columnID}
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
