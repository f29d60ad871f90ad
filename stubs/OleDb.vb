' Jet stand-in: Mono has no OLE DB provider and no Jet engine, so where the program is not built on
' Windows, these classes take the place of System.Data.OleDb's, with only the members that the
' program calls, and hand the work on to SQLite through Mono.Data.Sqlite. The connection string's
' Data Source names the database file; a missing one is laid out from the .sql file of the same
' name beside it.
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Sqlite As New SqliteConnection
        Private File As String

        Public WriteOnly Property ConnectionString() As String
            Set(ByVal value As String)
                Dim jet As New Common.DbConnectionStringBuilder With {.ConnectionString = value}
                File = CStr(jet("Data Source"))
                Sqlite.ConnectionString = "Data Source=" & File
            End Set
        End Property

        Public Sub Open()
            Dim schema As String = Nothing
            If Not IO.File.Exists(File) Then schema = IO.File.ReadAllText(IO.Path.ChangeExtension(File, ".sql"))
            Sqlite.Open()
            If schema IsNot Nothing Then Call New SqliteCommand(schema, Sqlite).ExecuteNonQuery()
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Friend ReadOnly Sqlite As New SqliteCommand

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            Me.CommandText = cmdText
            Me.Connection = connection
        End Sub

        ' Jet's "delete * from" is plain "delete from" in SQLite.
        Public WriteOnly Property CommandText() As String
            Set(ByVal value As String)
                Sqlite.CommandText = Regex.Replace(value, "^\s*delete\s+\*\s+from", "delete from", RegexOptions.IgnoreCase)
            End Set
        End Property

        Public WriteOnly Property Connection() As OleDbConnection
            Set(ByVal value As OleDbConnection)
                Sqlite.Connection = value.Sqlite
            End Set
        End Property

        Public ReadOnly Property Parameters() As SqliteParameterCollection
            Get
                Return Sqlite.Parameters
            End Get
        End Property

        ' OLE DB binds parameters by position and ignores their names; so does SQLite's "?" when unnamed.
        Public Function ExecuteNonQuery() As Integer
            For Each p As SqliteParameter In Sqlite.Parameters
                p.ParameterName = Nothing
            Next
            Return Sqlite.ExecuteNonQuery()
        End Function
    End Class

    Public Class OleDbDataAdapter
        Friend ReadOnly Sqlite As New SqliteDataAdapter

        Public WriteOnly Property SelectCommand() As OleDbCommand
            Set(ByVal value As OleDbCommand)
                Sqlite.SelectCommand = value.Sqlite
            End Set
        End Property

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return Sqlite.Fill(dataSet, srcTable)
        End Function

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return Sqlite.Fill(dataTable)
        End Function

        Public Function Update(ByVal dataTable As DataTable) As Integer
            Return Sqlite.Update(dataTable)
        End Function
    End Class

    ' Makes the adapter's insert, update and delete commands from its select, as SQLite's own builder does.
    Public Class OleDbCommandBuilder
        Private ReadOnly Sqlite As SqliteCommandBuilder

        Public Sub New(ByVal adapter As OleDbDataAdapter)
            Sqlite = New SqliteCommandBuilder(adapter.Sqlite)
        End Sub
    End Class
End Namespace
