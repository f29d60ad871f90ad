''' <summary>
''' Lets the user enter a memory and save it. Button2 closes the window without saving. Button1
''' stops with a message and leaves the window open when TextBox2 is empty. Otherwise it converts
''' DateTimePicker1's local value to UTC and counts its whole seconds since 1970 into the Integer
''' sn; CInt throws if that count falls outside Integer's range. Over one connection it then inserts
''' the title and content into extract, and sn with "title CRLF content" into bp_task_queue. It
''' closes the window only after both inserts succeed; any failure shows the exception text instead,
''' and Finally always closes the connection.
''' </summary>
Public Class Form2

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ' Saves the memory into extract and queues its memo for Timer4 in Form1.
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox2.Text = "" Then
            MsgBox("请填写记忆的内容")
            Exit Sub
        End If
        Dim d As DateTime = DateTimePicker1.Value.ToUniversalTime()
        Dim dStart As New System.DateTime(1970, 1, 1, 0, 0, 0)
        ' sn uses Timer4's clock: whole seconds since 1970 UTC.
        Dim sn As Integer = CInt((d - dStart).TotalSeconds)
        Dim Myconnection As New OleDb.OleDbConnection
        Try
            Myconnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=Brain.mdb"

            Dim Mycommand As New OleDb.OleDbCommand("insert into extract (title, content) values (?, ?)", Myconnection)
            Mycommand.Parameters.AddWithValue("title", TextBox1.Text)
            Mycommand.Parameters.AddWithValue("content", TextBox2.Text)
            Dim Mycommand2 As New OleDb.OleDbCommand("insert into bp_task_queue (sn, content) values (?, ?)", Myconnection)
            Mycommand2.Parameters.AddWithValue("sn", sn)
            Mycommand2.Parameters.AddWithValue("content", TextBox1.Text & vbCrLf & TextBox2.Text)
            Myconnection.Open()
            Mycommand.ExecuteNonQuery()
            Mycommand2.ExecuteNonQuery()
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            Myconnection.Close()
        End Try
    End Sub
End Class
