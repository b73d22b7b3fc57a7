' Stand-in for the console (the hardware device the program drives over TCP).
' This file is its entry point: "ConsoleStandIn.exe [port]" listens on 127.0.0.1 at the port
' (default 5081) through StandInServer and runs until the process is ended.
Imports System.Threading

Module Program

    Sub Main(ByVal args() As String)
        Dim iPort As Integer = 5081
        If args.Length > 0 Then iPort = CInt(Val(args(0)))

        Dim oServer As New StandInServer(iPort)
        oServer.Start()
        Console.WriteLine("Console stand-in listening on 127.0.0.1:" & oServer.Port)
        Thread.Sleep(Timeout.Infinite)
    End Sub

End Module
