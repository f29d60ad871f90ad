' Keeps this form docked at the right edge of the primary screen and polls a local database for
' due memos. Timer1 watches the mouse and hands off to Timer2 to fade the form in or Timer3 to
' fade it out; each of those turns itself off when done and turns Timer1 back on. Timer4
' separately reads bp_task_queue, compares each row's sn with the current Unix time, appends due
' content to Form5's TextBox1 and deletes handled rows. The Load handler makes one web request
' before placing the form.
Imports System.Data.OleDb
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form2.Show()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The cursor X is shifted 10 pixels left. The zone runs from one form width left of the
        ' form's left edge to the screen's right edge. With the form at X=1820 and width 100,
        ' zoneLeft is 1720, so a cursor at 1735 (x=1725) counts as inside.
        Dim x As Integer = Control.MousePosition.X - 10
        Dim y As Integer = Control.MousePosition.Y
        Dim zoneLeft As Integer = Me.Location.X - Me.Size.Width
        Dim zoneTop As Integer = Me.Location.Y
        Dim zoneBottom As Integer = Me.Location.Y + Me.Size.Height
        If x <= Screen.PrimaryScreen.Bounds.Width And x >= zoneLeft Then
            If y <= zoneBottom And y >= zoneTop Then
                ' Pins the form to the bottom-right corner, 130 pixels above the screen's bottom
                ' edge, before fading in.
                Me.SetDesktopLocation(Screen.PrimaryScreen.Bounds.Width - Me.Size.Width, Screen.PrimaryScreen.Bounds.Height - 130)

                Timer2.Enabled = True
                Timer1.Enabled = False
            Else
                ' A cursor outside the zone vertically or horizontally fades the form out.
                Timer3.Enabled = True
                Timer1.Enabled = False
            End If
        Else
            Timer3.Enabled = True
            Timer1.Enabled = False
        End If
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Me.Opacity = Me.Opacity + 0.2
        ' Adding 0.2 per tick takes roughly four ticks from 0. If the form is already at 0.8, one
        ' tick pushes it up to the maximum opacity and stops.
        If Me.Opacity >= 0.8 Then
            Timer2.Enabled = False
            Timer1.Enabled = True
        End If
    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Me.Opacity = Me.Opacity - 0.2
        If Me.Opacity <= 0 Then
            Timer1.Enabled = True
            Timer3.Enabled = False
            ' Once invisible, the form is parked with its left edge at the screen width. The next
            ' zoneLeft is then the screen width minus the form width, so the rightmost strip still
            ' triggers a fade-in.
            Me.SetDesktopLocation(Screen.PrimaryScreen.Bounds.Width, Screen.PrimaryScreen.Bounds.Height - 130)
        End If
    End Sub

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Dim d As DateTime = System.DateTime.UtcNow
        Dim dStart As New System.DateTime(1970, 1, 1, 0, 0, 0)
        ' Whole seconds since 1970-01-01 UTC, the same units as sn. CInt rounds any fractional
        ' second.
        Dim tUTC As Integer = CInt((d - dStart).TotalSeconds)
        Dim Myconnection As New OleDb.OleDbConnection
        Try
            Myconnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=Brain.mdb"

            Dim Mycommand As New OleDb.OleDbCommand
            Mycommand.CommandText = "select * from bp_task_queue"
            Mycommand.Connection = Myconnection
            Dim MyAdapter As New OleDb.OleDbDataAdapter
            MyAdapter.SelectCommand = Mycommand
            Dim MyDataSet As New DataSet
            Myconnection.Open()
            ' Each tick reloads the whole table, so a row that stays queued is checked again on
            ' later ticks.
            MyAdapter.Fill(MyDataSet, "bp_task_queue")
            If MyDataSet.Tables.Count > 0 Then

                Dim x As Integer
                For x = 0 To MyDataSet.Tables(0).Rows.Count - 1
                    Dim tmp_sn As Integer
                    tmp_sn = CInt(MyDataSet.Tables(0).Rows(x)("sn"))
                    ' An sn equal to the current second is due now, so it is shown and removed.
                    If tmp_sn = tUTC Then
                        Form5.TextBox1.Text &= CStr(MyDataSet.Tables(0).Rows(x)("content")) & vbCrLf
                        Form5.Show()
                        ' Deletes by sn, so every queued row sharing that sn is removed at once.
                        Dim sql As String = "delete * from bp_task_queue where sn=" & CStr(tmp_sn)
                        Dim Mycommand2 As New Data.OleDb.OleDbCommand(sql, Myconnection)
                        Mycommand2.ExecuteNonQuery()
                    Else
                        ' secondsLate is how many seconds ago the memo fell due. Memos less than an hour
                        ' late are shown and removed. Those more than 518400 seconds (six days)
                        ' late are removed without being shown. Memos in between, or still in the
                        ' future, stay queued.
                        Dim secondsLate As Integer = tUTC - tmp_sn
                        If secondsLate > 0 Then
                            If secondsLate < 3600 Then
                                Form5.TextBox1.Text &= CStr(MyDataSet.Tables(0).Rows(x)("content")) & vbCrLf
                                Form5.Show()
                                Dim sql As String = "delete * from bp_task_queue where sn=" & CStr(tmp_sn)
                                Dim Mycommand2 As New Data.OleDb.OleDbCommand(sql, Myconnection)
                                Mycommand2.ExecuteNonQuery()
                            ElseIf secondsLate > 518400 Then
                                Dim sql As String = "delete * from bp_task_queue where sn=" & CStr(tmp_sn)
                                Dim Mycommand2 As New Data.OleDb.OleDbCommand(sql, Myconnection)
                                Mycommand2.ExecuteNonQuery()
                            End If
                        End If
                    End If
                Next
            End If

        Catch ex As Exception
            ' Any database error is reported in a message box. Finally still closes the
            ' connection.
            MessageBox.Show(ex.Message)
        Finally
            Myconnection.Close()
        End Try

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Starts with only one pixel of the form on screen while the request below runs.
        Me.SetDesktopLocation(Screen.PrimaryScreen.Bounds.Width - 1, Screen.PrimaryScreen.Bounds.Height - 130)
        Dim httpURL As New Uri("http://stats.example/interface/software.php?pro=bp")


        Dim httpReq As System.Net.WebRequest = System.Net.WebRequest.Create(httpURL)
        Dim response As System.Net.WebResponse
        Try
            ' The response body is never read; only the request itself matters. A failure is shown
            ' and loading continues.
            response = httpReq.GetResponse()
            response.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Me.SetDesktopLocation(Screen.PrimaryScreen.Bounds.Width - Me.Size.Width, Screen.PrimaryScreen.Bounds.Height - 130)
        ' Leaves the form showing at its docked position, matching the opacity where Timer2 stops.
        Me.Opacity = 0.8

        Me.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form3.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Form4.Show()
    End Sub
End Class
