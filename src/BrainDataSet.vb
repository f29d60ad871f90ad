Imports System.Data.OleDb

' The memories of Brain.mdb: the table extract (id, title, content).
Public Class BrainDataSet
    Inherits DataSet

    ''' <summary>
    ''' The field initializer runs before the constructor body, so the table already exists and is
    ''' named extract when the columns below are added to it.
    ''' </summary>
    Public ReadOnly extract As DataTable = Tables.Add("extract")

    ''' <summary>
    ''' The column names match the adapter's select, so Fill puts each result column into the column
    ''' of the same name.
    ''' </summary>
    Public Sub New()
        extract.Columns.Add("id", GetType(Integer))
        extract.Columns.Add("title", GetType(String))
        extract.Columns.Add("content", GetType(String))
    End Sub
End Class

''' <summary>
''' DataSet1 adds nothing, so it is the same three-column dataset under a second name.
''' </summary>
Public Class DataSet1 : Inherits BrainDataSet : End Class

Namespace BrainDataSetTableAdapters

    ' Reads extract from Brain.mdb and writes the changed rows back.
    Public Class extractTableAdapter
        Inherits System.ComponentModel.Component

        Private ReadOnly Connection As New OleDbConnection
        Private ReadOnly Adapter As New OleDbDataAdapter
        ''' <summary>
        ''' It defaults to False, and extract has no primary key, so a second Fill adds the rows
        ''' again beside the ones already loaded instead of refreshing them.
        ''' </summary>
        Public Property ClearBeforeFill() As Boolean

        Public Sub New()
            Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=Brain.mdb"
            Adapter.SelectCommand = New OleDbCommand("select id, title, content from extract", Connection)
            ' The builder is not kept, but it stays attached to the adapter and derives the
            ' insert, update and delete commands from the select when Update runs, so the select
            ' must return the key column id.
            Dim builder As New OleDbCommandBuilder(Adapter)
        End Sub

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            If ClearBeforeFill Then dataTable.Clear()
            ' Each call opens and closes its own connection, and the Finally closes it even when
            ' Fill or Update throws.
            Connection.Open()
            Try
                Return Adapter.Fill(dataTable)
            Finally
                Connection.Close()
            End Try
        End Function

        Public Function Update(ByVal dataTable As DataTable) As Integer
            Connection.Open()
            Try
                ' Only rows whose RowState is Added, Modified or Deleted are sent. The return
                ' value is the number of rows written.
                Return Adapter.Update(dataTable)
            Finally
                Connection.Close()
            End Try
        End Function
    End Class

    Public Class TableAdapterManager
        Inherits System.ComponentModel.Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete
        End Enum

        Public Property BackupDataSetBeforeUpdate() As Boolean
        Public Property extractTableAdapter() As extractTableAdapter
        Public Property UpdateOrder() As UpdateOrderOption
    End Class
End Namespace
