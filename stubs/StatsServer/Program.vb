' Stats server stand-in: the program's start asks http://stats.example/interface/software.php?pro=bp,
' which cannot be reached here. Started on this machine and named as the program's http_proxy, this
' small server takes that request: it counts the requests per "pro", prints each, and answers 200.
' Usage: mono StatsServer.exe [port] (8080 by default)
Imports System.Net

Module Program
    Sub Main(ByVal args() As String)
        Dim listener As New HttpListener
        listener.Prefixes.Add("http://+:" & If(args.Length > 0, args(0), "8080") & "/")
        listener.Start()
        Dim counts As New Dictionary(Of String, Integer)
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Dim pro As String = context.Request.QueryString("pro") & ""
            counts(pro) = If(counts.ContainsKey(pro), counts(pro), 0) + 1
            Console.WriteLine(context.Request.RawUrl & " pro=" & pro & " count=" & counts(pro))
            context.Response.StatusCode = 200
            context.Response.Close()
        Loop
    End Sub
End Module
