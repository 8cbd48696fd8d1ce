Imports System.IO

Module Program
    ''' <summary>WebStandIn [port]: serves www/ beside the program on 127.0.0.1.</summary>
    Sub Main(args As String())
        Dim server As New Server(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "www"))
        server.Start(If(args.Length > 0, Integer.Parse(args(0)), 8642))
        Console.WriteLine("WebStandIn on http://127.0.0.1:" & server.Port & "/")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
