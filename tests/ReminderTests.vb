''' <summary>
''' Checks Form1's reminder timer, Timer4, by running one tick on a new Form1 that is never shown.
''' Before the tick, it seeds bp_task_queue with sn values set relative to Now1970. After the tick,
''' it reads the Form5 window the tick opened and the rows left in the queue.
''' </summary>
Public Class ReminderTests
    Inherits BrainTest

    Private Shared Function Reminder() As Form5
        ' Single throws unless exactly one Form5 is open, so several memos due in one tick must
        ' share one window.
        Return Application.OpenForms.OfType(Of Form5).Single()
    End Function

    <Fact>
    Public Sub MemosDueInOneTickAreAllShownAndLeaveTheQueue()
        ' The memos are 60 and 120 seconds late, and the test expects each on its own line ending
        ' in CRLF, in insert order.
        Query("insert into bp_task_queue values (?, 'Greek'), (?, 'Latin')", Now1970() - 60, Now1970() - 120)
        Tick(New Form1().Timer4)
        Assert.Equal("Greek" & vbCrLf & "Latin" & vbCrLf, Reminder().TextBox1.Text)
        Assert.Equal(0, Query("select * from bp_task_queue").Rows.Count)
    End Sub

    <Fact>
    Public Sub TheQueueShowsWhatIsDueKeepsLateAndComingMemosAndDropsStaleOnes()
        Dim now As Integer = Now1970()
        ' The rows are due now, 7,200 seconds late, 604,800 seconds late, and 3,600 seconds ahead.
        ' The test expects only the first to be shown, the last to be dropped, and the middle two
        ' to be kept.
        Query("insert into bp_task_queue values (?, 'now'), (?, 'two hours late'), (?, 'seven days late'), (?, 'to come')",
              now, now - 7200, now - 7 * 86400, now + 3600)
        Tick(New Form1().Timer4)
        Assert.Equal("now" & vbCrLf, Reminder().TextBox1.Text)
        ' Ordering by sn puts the late memo, whose sn is smaller, before the coming one.
        Assert.Equal({"two hours late", "to come"}, Query("select content from bp_task_queue order by sn").Rows.Cast(Of DataRow).Select(Function(row) CStr(row(0))))
    End Sub
End Class
