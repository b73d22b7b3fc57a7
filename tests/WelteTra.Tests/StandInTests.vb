''' <summary>
''' The console stand-in (stubs/ConsoleStandIn) started in-process on a free loopback port, with the
''' program's own Comm connecting to it as Comm_Config creates it and TCP_Init starts it.
''' </summary>
Public Class StandInTests
    <Fact>
    Public Sub CommReceivesAStatusFrameFromTheStandIn()
        Dim oServer As New ConsoleStandIn.StandInServer(0)
        oServer.Start()
        Dim sIP As String = Gs_CFG_Target_IP
        Dim sPort As String = Gs_CFG_Target_Port
        Dim oComm As Object = moComm
        Try
            UI.Run(Sub()
                       Gs_CFG_Target_IP = "127.0.0.1"
                       Gs_CFG_Target_Port = CStr(oServer.Port)
                       Gs_TCP_Inbound = ""
                       Comm_Config("")
                       moComm.TCP_Init("Init")
                       ' A type-2 status frame: start marker, type field 2xxx, fields, checksum, end marker.
                       Dim sFrame As String = "ú2\d{3},(\d{4},)+\d{4} ù\r\n"
                       Dim sIn As String = ""
                       Dim dtEnd As Date = Now.AddSeconds(5)
                       Do Until System.Text.RegularExpressions.Regex.IsMatch(sIn, sFrame) Or Now > dtEnd
                           System.Threading.Thread.Sleep(50)
                           sIn &= moComm.GetInbound()
                       Loop
                       moComm.SocketDispost()
                       Assert.Matches(sFrame, sIn)
                   End Sub)
        Finally
            oServer.Stop()
            Gs_CFG_Target_IP = sIP
            Gs_CFG_Target_Port = sPort
            Gs_TCP_Inbound = ""
            moComm = oComm
        End Try
    End Sub
End Class
