Imports System.Threading

Module Program

    Sub Main()
        Dim server As New SqlServerStandIn
        server.Start()
        Console.WriteLine("SQL server stand-in listening on 127.0.0.1:1433")
        Thread.Sleep(Timeout.Infinite)
    End Sub

End Module
