' Keeps one TCP connection to a configured target: a background thread connects, a chain of
' asynchronous reads appends received bytes to the shared Gs_TCP_Inbound string, and callers poll
' GetInbound to take and clear it. TCP_Init("Init") runs TCP_Start on that thread, which connects
' directly for a numeric address or after a DNS lookup otherwise, and TCP_Connect then arms the
' first read. Each completed read arms the next one until the stream returns zero bytes or throws,
' which closes the socket objects so that Socket_Reconnect can rebuild them. Every send writes
' through the BinaryWriter made in SocketConect, and TCP_Send_Cmd lets one sender at a time
' through with the global Gb_CTS flag.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Public Class Comm
    Dim bConnect As Boolean = False

    Dim readCallBack As AsyncCallback

    Public tcpClient As TcpClient
    Private networkStream As NetworkStream
    Private streamReader As System.IO.BinaryReader
    Private streamWriter As System.IO.BinaryWriter
    ''' <summary>
    ''' Receive buffer shared by every read in the chain; it holds 65535 bytes, the first read may
    ''' fill up to 65534 of them and each later read up to 2048.
    ''' </summary>
    Dim bytDataRead(65534) As Byte
    Dim TCP_Thread As Thread

    Dim iRx As Integer
    ''' <summary>
    ''' Last Now.Second value seen by TCP_Send_Cmd, so that its countdown moves once per clock
    ''' second.
    ''' </summary>
    Dim idt_secs As Integer
    ''' <summary>
    ''' Consecutive Flush failures in TCP_Send_Cmd; a success resets it to 0 and more than 10 ends
    ''' the program.
    ''' </summary>
    Dim i2c_TCP_Rep As Integer
    ''' <summary>
    ''' Seconds left in the current TCP_Send_Cmd retry loop, loaded from Gi_TCP_Send_TimeOut.
    ''' </summary>
    Dim iCnt As Integer
    ' Guards Gs_TCP_Inbound between the read callback's append and GetInbound's read and clear.
    Shared ReadOnly oInbound_Lock As New Object

    Public Sub Write(ByVal sTemp As String)

        TCP_Send_Cmd(sTemp)

    End Sub

    ''' <summary>
    ''' Hands over everything received since the last call and clears it under the same lock the
    ''' read callback appends under, so no text is returned twice or lost between the two steps;
    ''' returns an empty string when nothing is waiting.
    ''' </summary>
    Public Function GetInbound() As String

        GetInbound = ""

        SyncLock oInbound_Lock
            If Gs_TCP_Inbound <> "" Then
                GetInbound = Gs_TCP_Inbound
                Gs_TCP_Inbound = ""
            End If
        End SyncLock

    End Function

    ''' <summary>
    ''' "Init" runs TCP_Start on a new background thread so the blocking connect and first read do
    ''' not stall the caller; any other value aborts that thread and ignores any error from doing
    ''' so.
    ''' </summary>
    Public Sub TCP_Init(ByVal sWhat2Do As Object)
        If sWhat2Do = "Init" Then

            Log_Events("Comm-TCP_Init")

            TCP_Thread = New Thread(AddressOf TCP_Start)
            TCP_Thread.Priority = ThreadPriority.AboveNormal
            TCP_Thread.IsBackground = True
            TCP_Thread.Start()
        Else
            'kill thread
            Try
                TCP_Thread.Abort()
            Catch ex As Exception

            End Try

        End If

    End Sub

    Public Sub TCP_Start()

        Dim hst As IPHostEntry

        Log_Events("Comm-TCP_Start")

        If (AscW(Left(Gs_CFG_Target_IP, 1)) > 48) And (AscW(Left(Gs_CFG_Target_IP, 1)) <= 57) Then

            'Valid IP Address is starting out with a number
            Log_Events("Comm-TCP_Start 1")

            TCP_Connect(Gs_CFG_Target_IP, Gs_CFG_Target_Port)

            Log_Events("Comm-TCP_Start 2")

        Else

            Try

                'Host name is entered
                hst = Dns.GetHostEntry(Gs_CFG_Target_IP)

                Log_Events("Comm-TCP_Start 1b")
                ' A failing lookup jumps to the handler below and ends the program; after a
                ' successful one TCP_Try_2_Connect connects using the configured string.
                TCP_Try_2_Connect()

                Log_Events("Comm-TCP_Start 2b")

            Catch ex As Exception

                'Dns.GetHostEntry fails !! cannot connect to TCP/IP Server

                If Not Gb_Program_End_Flag Then
                    ' Setting the flag first means only the first caller to fail shows the message
                    ' before End stops the process.
                    Gb_Program_End_Flag = True
                    MsgBox("(2)Unable to connect to: " & Gs_CFG_Target_IP & vbCrLf & "Program will end....")
                    End
                    Gb_Program_End_Flag = False
                End If

            End Try

        End If

    End Sub

    Public Sub TCP_Try_2_Connect()

        Dim sTemp As String

        ' TCP_Connect returns the trimmed site name on success or the literal "Unable to Connect",
        ' which is matched here.
        sTemp = TCP_Connect(Gs_CFG_Target_IP, Gs_CFG_Target_Port)

        If sTemp = "Unable to Connect" Then
            'Unable to Connect to the Server
            MsgBox("(3)TCP_Connect: Unable to Connect!")
        End If

    End Sub

    Public Function TCP_Connect(ByVal sTargetSite As String, ByVal sTargetPort As String) As String

        Dim nPort As Integer

        Try
            ' Val reads the leading number of the trimmed text, so " 5025 " gives 5025.
            nPort = Val(Trim(sTargetPort))
        Catch ex As Exception

            MsgBox("ERROR (Comm.TCP_Connect): sTargetPort is NOT a number")
            End

        End Try

        Log_Events("TCP_Connect:Comm-TCP_Connect")

        Try

            Log_Events("Comm-TCP_Connect: Start trying")
            Log_Events("Comm-TCP_Connect: sTargetSite = " & sTargetSite)
            Log_Events("Comm-TCP_Connect: LEN(sTargetSite) = " & CInt(Val(Len(sTargetSite))))

            sTargetSite = Trim(sTargetSite)

            ' The body always reaches Exit While, so the connect is tried once; a failure throws
            ' to the handler below and the result is "Unable to Connect".
            While True

                'Connect to the server
                SocketConect(sTargetSite, nPort)
                Application.DoEvents()

                If Gb_End Then End

                Exit While

            End While

            Log_Events("Comm-TCP_Connect: End trying")

            ' Instanciate an asynchronous read
            readCallBack = New AsyncCallback(AddressOf SocketIncomingMsg)

            Log_Events("Comm-TCP_Connect: Get IAsyncResult")
            ' Returns a stream for reading data
            ' From Async
            Dim res As IAsyncResult = tcpClient.GetStream.BeginRead(bytDataRead, 0, 65534, readCallBack, tcpClient.GetStream)

            ' WaitOne blocks this thread until the first read completes, so success is not
            ' returned until the server sends data or the read ends.
            Log_Events("Comm-TCP_Connect: Open handle")
            ' Open Handle
            res.AsyncWaitHandle.WaitOne()
            res.AsyncWaitHandle.Close()

        Catch ex As Exception

            Log_Events("Comm-TCP_Connect: Exception in trying to connect.")

            If Not Gb_Program_End_Flag Then
            End If

            TCP_Connect = "Unable to Connect"
            Exit Function

        End Try

        Log_Events("Comm-TCP_Connect: Good connection to " & sTargetSite)

        Return sTargetSite

    End Function

    ''' <summary>
    ''' Opens the connection synchronously and builds the reader and writer that all send methods
    ''' use; a refused or unresolvable target throws to the caller.
    ''' </summary>
    Public Sub SocketConect(ByVal sTargetSite As String, ByVal iTargetPort As Integer)

        Log_Events("Comm-SocketConnect")

        tcpClient = New TcpClient(sTargetSite, iTargetPort)  ' Connect to server

        networkStream = tcpClient.GetStream
        streamReader = New System.IO.BinaryReader(networkStream)
        streamWriter = New System.IO.BinaryWriter(networkStream)

    End Sub

    ''' <summary>
    ''' EndRead gives the byte count, each byte becomes one character with the same code (byte 200
    ''' becomes ChrW(200)), and the text is appended under the lock before the next read is armed. A
    ''' count of 0 means the peer closed the stream, so no further read starts.
    ''' </summary>
    Private Sub SocketIncomingMsg(ByVal arMsg As IAsyncResult)

        Dim sCh As String = ""

        Try

            ' Retrieve the number of characters that was gotten
            Gi_TCP_Inbound_Len = tcpClient.GetStream.EndRead(arMsg)

            If Gi_TCP_Inbound_Len > 0 Then

                For iRx = 0 To Gi_TCP_Inbound_Len - 1

                    ' Build up the final sCh
                    sCh += ChrW(CInt(bytDataRead(iRx)))
                Next

                SyncLock oInbound_Lock
                    Gs_TCP_Inbound += sCh
                End SyncLock

                ' Instanciate an asynchronous read
                tcpClient.GetStream.BeginRead(bytDataRead, 0, 2048, New AsyncCallback(AddressOf SocketIncomingMsg), tcpClient.GetStream)

            End If

        Catch ex As Exception
            ' Something went wrong that was probably expected like a closed
            '  stream, Server has been shutdown, Client disconnected etc.

            SocketDispost()

        End Try

    End Sub

    ''' <summary>
    ''' Closes the old socket objects, pauses, reconnects with TCP_Start on the calling thread, then
    ''' counts the reconnect in Gi_Stat_Socket_Reconnect.
    ''' </summary>
    Public Sub Socket_Reconnect()

        SocketDispost()

        '1/15/2020 introduce delay
        Dim d As New Delay
        d.T100ms(1)
        d = Nothing

        TCP_Start()

        Gi_Stat_Socket_Reconnect += 1

    End Sub

    Public Sub SocketDispost()

        'don't dispose of everything - just the target stuff
        Log_Events("Comm-SocketDispost")

        ' Nothing is closed when no connection was ever made; otherwise the client, stream, reader
        ' and writer are all closed, and sends then fail until SocketConect runs again.
        If Not tcpClient Is Nothing Then

            tcpClient.Close()
            networkStream.Close()
            streamReader.Close()
            streamWriter.Close()

        End If

    End Sub

    Public Sub TCP_Send_Byte(ByVal byt_Byte As Byte)

        Me.streamWriter.Write(byt_Byte)
        Me.streamWriter.Flush()

    End Sub

    Public Sub TCP_Send_Binary(ByRef Byt_Temp() As Byte, ByVal i_Send_Byte_Count As Integer)

        Dim i As Integer

        ' Sends the first i_Send_Byte_Count bytes one at a time and flushes once; a count of 0
        ' sends nothing.
        For i = 0 To (i_Send_Byte_Count - 1)

            Me.streamWriter.Write(Byt_Temp(i))

        Next

        Me.streamWriter.Flush()

    End Sub

    ''' <summary>
    ''' Writes each character's code as a byte without the Gb_CTS gate, timeout or retry that
    ''' TCP_Send_Cmd applies.
    ''' </summary>
    Public Sub TCP_Send_Cmd_Quick(ByVal sCommand As String)

        For iq As Integer = 1 To Len(sCommand)

            Me.streamWriter.Write(CByte(Val(Asc(Mid(sCommand, iq, 1)))))

        Next

        Me.streamWriter.Flush()

    End Sub

    Public Sub TCP_Send_Cmd(ByVal sCommand As String)

        ' Static, so it keeps its value across calls; once set, every later call returns at once.
        Static Gb_TCP_Recovering As Boolean = False

        Dim idt As Delay = New Delay

        Dim i As Integer
        Dim sFormat_Cmd As String

        'If in recover mode - skip this
        If Gb_TCP_Recovering Then Exit Sub

        'Only 1 process can use TCP/IP
        If Not Gb_CTS Then Exit Sub
        ' Gb_CTS acts as a single-holder gate: a call made while another send holds it returns
        ' without sending, and the holder releases it at the end.
        Gb_CTS = False

        'Reset timeout
        Gi_TCP_Send_TimeOut = 6 '5-7 second time out

        'v1.3.1497
        Try
            sFormat_Cmd = String.Format(sCommand)

        Catch ex As Exception

            sFormat_Cmd = sCommand
        End Try

        'v1.3.1497
        iCnt = Gi_TCP_Send_TimeOut

        Try

            ' A Flush failure here only counts toward the limit below; the send loop still runs.
            streamWriter.Flush()

            i2c_TCP_Rep = 0

        Catch ex As Exception

            i2c_TCP_Rep += 1

            If i2c_TCP_Rep > 10 Then
                Gb_TCP_Recovering = True

                MsgBox("Lost communication with the console.  Program will now END.")
                End
            End If

        End Try

        ' Retries the whole command until one pass writes and flushes without error. Each failed
        ' pass waits, pumps messages and spends one unit of iCnt when the clock second changes;
        ' starting from 6, the loop gives up at the seventh second change.
        Do While True

            Try
                For i = 1 To Len(sCommand)

                    'v1.3.1497
                    streamWriter.Write(CByte(Val(AscW(Mid(sCommand, i, 1)))))

                Next

                streamWriter.Flush()

                Exit Do

            Catch ex As Exception

                'v1.3.1497
                idt.T100ms(1)

            End Try

            'v1.3.1497
            System.Windows.Forms.Application.DoEvents()

            If Gb_End Then End

            'v1.3.1497
            If idt_secs <> Now.Second Then
                idt_secs = Now.Second

                If iCnt > 0 Then
                    iCnt -= 1
                Else
                    Exit Do
                End If
            End If
        Loop

        idt = Nothing

        'test if ok
        If iCnt = 0 Then

            ' A count of 0 is reported as a timeout, with the message suppressed while
            ' Gb_Lost_Comm_Active is set.
            If Not Gb_Lost_Comm_Active Then MsgBox("Unable to send  - TCP_Send_Cmd: Time out")

        Else
            ' Restores the full timeout for the next call.
            Gi_TCP_Send_TimeOut = 6
        End If

        ' Releases the gate taken above so the next sender can proceed.
        Gb_CTS = True

    End Sub

End Class
