' Starts the node stand-in (see NodeServer.vb) on 127.0.0.1 at the port given, 8700 by default.
Module Program
    Sub Main(ByVal args() As String)
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 8700)
        Dim server As New NodeServer(port)
        server.Start()
        Console.WriteLine("Node stand-in listening on http://127.0.0.1:" & port & "/pmacs")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
