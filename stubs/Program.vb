''' <summary>
''' Stand-in for the SMS web service, which can't be reached from here. Serves its SOAP operations
''' at http://localhost:PORT/api5/api.asmx (PORT from the command line, 8080 by default) from the
''' store in store.xml, until the process is ended.
''' </summary>
Module Program

    Sub Main(ByVal args() As String)
        Dim port As Integer = If(args.Length > 0, Integer.Parse(args(0)), 8080)
        Dim server As New StubServer(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "store.xml"))
        server.Start(port)
        Console.WriteLine("SMS web service stand-in at http://localhost:" & port & StubServer.ServicePath)
        Thread.Sleep(Timeout.Infinite)
    End Sub

End Module
