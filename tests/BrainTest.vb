Imports System.Reflection

' The forms share one display and one Brain.mdb, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each test starts on a new Brain.mdb laid out from Brain.sql, and ends with its windows closed.
Public MustInherit Class BrainTest
    Implements IDisposable

    Protected Sub New()
        IO.File.Delete("Brain.mdb")
        Query(IO.File.ReadAllText("Brain.sql"))
    End Sub

    ' Reads or writes Brain.mdb beside the program, which keeps it as a SQLite file here.
    Protected Shared Function Query(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        Using connection As New SqliteConnection("Data Source=Brain.mdb"), command As New SqliteCommand(sql, connection)
            For Each value As Object In values
                command.Parameters.Add(New SqliteParameter With {.Value = value})
            Next
            connection.Open()
            Dim table As New DataTable
            table.Load(command.ExecuteReader())
            Return table
        End Using
    End Function

    ' Timer4's clock: whole seconds since 1970 UTC.
    Protected Shared Function Now1970() As Integer
        Return CInt((DateTime.UtcNow - New DateTime(1970, 1, 1)).TotalSeconds)
    End Function

    ' Runs a timer's tick through the form's own handler.
    Protected Shared Sub Tick(ByVal timer As Timer)
        GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(timer, {EventArgs.Empty})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
            form.Close()
        Next
    End Sub
End Class
