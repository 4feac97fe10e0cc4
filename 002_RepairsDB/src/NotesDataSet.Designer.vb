'------------------------------------------------------------------------------
' Typed DataSet for Notes.accdb (table Notes) and its TableAdapter, written as the DataSet
' designer generates them, with only the members the program calls. The adapter's work is
' done in TableAdapterBase.
'------------------------------------------------------------------------------

Option Strict Off
Option Explicit On


<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class NotesDataSet
    Inherits Global.System.Data.DataSet

    Private tableNotes As NotesDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property Notes() As NotesDataTable
        Get
            Return Me.tableNotes
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "NotesDataSet"
        Me.tableNotes = New NotesDataTable()
        MyBase.Tables.Add(Me.tableNotes)
    End Sub

    Partial Public Class NotesDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "Notes"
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
            Me.Columns.Add("Repair_ID", GetType(Integer))
            For Each name As String In New String() { _
                    "Date_Time", "Note", "Spare1", "Spare2", "Spare3", "Spare4", "Spare5"}
                Me.Columns.Add(name, GetType(String))
            Next
            Me.PrimaryKey = New Global.System.Data.DataColumn() {columnID}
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
