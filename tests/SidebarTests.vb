Imports System.Net
Imports System.Threading.Tasks

Public Class SidebarTests
    Inherits BrainTest

    ''' <summary>
    ''' Every expected position is measured from the primary screen's width and height.
    ''' </summary>
    Private ReadOnly Bounds As Rectangle = Screen.PrimaryScreen.Bounds

    <Fact>
    Public Sub StartAsksTheStatsServerAndShowsTheBarAtTheBottomRight()
        Dim listener As New HttpListener
        listener.Prefixes.Add("http://+:18080/")
        listener.Start()
        Dim asked As Task(Of String) = Task.Run(Function()
                                                    Dim context As HttpListenerContext = listener.GetContext()
                                                    context.Response.Close()
                                                    Return context.Request.RawUrl
                                                End Function)
        ' Any WebRequest without a proxy of its own now goes to the listener on port 18080.
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:18080/")
        Dim bar As New Form1
        bar.Show()
        listener.Stop()
        ' Result blocks until the task has received the request.
        Assert.Equal("http://stats.example/interface/software.php?pro=bp", asked.Result)
        ' At rest the bar's right edge is flush with the screen's edge and its top is 130 pixels
        ' above the bottom.
        Assert.Equal(New Point(Bounds.Width - bar.Width, Bounds.Height - 130), bar.Location)
        Assert.Equal(0.8, bar.Opacity, 2)
    End Sub

    <Fact>
    Public Sub TheBarFadesOutAwayFromTheEdgeAndComesBackAtIt()
        Dim bar As New Form1 With {.Opacity = 0.8}
        bar.SetDesktopLocation(Bounds.Width - bar.Width, Bounds.Height - 130)
        ' The cursor is far from the bar, so the test expects a Timer1 tick to hand over to the
        ' fading Timer3.
        Cursor.Position = New Point(100, 100)
        Tick(bar.Timer1)
        Assert.True(bar.Timer3.Enabled)
        Assert.False(bar.Timer1.Enabled)
        For i As Integer = 1 To 5
            Tick(bar.Timer3)
        Next
        Assert.Equal(0.0, bar.Opacity)
        ' When faded out, the bar sits just past the right edge, and Timer1 resumes watching the
        ' cursor.
        Assert.Equal(New Point(Bounds.Width, Bounds.Height - 130), bar.Location)
        Assert.False(bar.Timer3.Enabled)
        Assert.True(bar.Timer1.Enabled)

        ' The cursor is 5 pixels from the right edge and 100 pixels above the bottom. One Timer1
        ' tick puts the bar back at rest at once and starts Timer2.
        Cursor.Position = New Point(Bounds.Width - 5, Bounds.Height - 100)
        Tick(bar.Timer1)
        Assert.True(bar.Timer2.Enabled)
        Assert.Equal(New Point(Bounds.Width - bar.Width, Bounds.Height - 130), bar.Location)
        ' Three Timer2 ticks leave it running. The fourth restores an opacity of 0.8, which is
        ' compared to two decimal places, and hands back to Timer1.
        For i As Integer = 1 To 3
            Tick(bar.Timer2)
        Next
        Assert.True(bar.Timer2.Enabled)
        Tick(bar.Timer2)
        Assert.Equal(0.8, bar.Opacity, 2)
        Assert.False(bar.Timer2.Enabled)
        Assert.True(bar.Timer1.Enabled)
    End Sub
End Class
