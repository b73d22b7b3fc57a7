' Stand-in for the console (the hardware device the program drives over TCP).
' StandInServer listens on 127.0.0.1, takes a new connection at any time (dropping the old one)
' and speaks the console's frames as the program's own code writes and reads them: a type-2
' status frame about every 250 ms, checksummed command frames acknowledged in fields 44 and 48,
' the "C" calibration block, the SD sector store with its dump, a simulated test run that writes
' test-data sub-blocks from sector 200, the alarm word (field 42) from the profile's limits, the
' input relays and external inputs, and the boot-mode answers of a firmware upload.
' Bytes are Latin-1, one char per byte, as the program's Comm class reads and writes them.
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Public Class StandInServer

    Private Const FIELDS As Integer = 100               'status fields sent after the type field
    Private Const SECTOR As Integer = 508               'data chars per SD sector
    Private Const DATA_START As Integer = 200           'first sector of the test data area
    Private Const PROFILE_SECTOR As Integer = 101       'run profile (console copy)

    Private ReadOnly oLock As New Object
    Private ReadOnly iWant_Port As Integer
    Private oListener As TcpListener
    Private oClient As TcpClient
    Private oStream As NetworkStream
    Private bRunning As Boolean
    Private ReadOnly oClock As Diagnostics.Stopwatch = Diagnostics.Stopwatch.StartNew()
    Private ReadOnly oRnd As New Random()

    ' Link state
    Private sRx As String = ""
    Private ReadOnly qOut As New Queue(Of String)
    Private lLast_Frame, lLast_Sim, lQuiet_Until As Long
    Private bBoot_Mode As Boolean
    ''' <summary>The 69-byte firmware packets taken in boot mode, in order.</summary>
    Public ReadOnly Packets As New List(Of String)
    Private iPeriod As Integer = 250

    ' Console memory
    Private ReadOnly aF(FIELDS - 1) As Integer          'status fields, index as the program's Gi_Inbound_RW
    Private ReadOnly dSD As New Dictionary(Of Integer, String)
    Private sCal As String                              'calibration image, 1122 chars
    Private sData As String = ""                        'test data sub-blocks from sector 200
    Private tsClock As TimeSpan = TimeSpan.Zero         'console clock minus PC clock

    ' Simulation
    Private iMode As Integer = 1
    Private bPump, bRaw_ADC, bInit_Done, bTest_Started, bPause_At_Next_Pt As Boolean
    Private iMain, iBypass, iProbe_Target, iFilter_Target, iManual_DH, iSim_DP, iLeak_Valves As Integer
    Private iFlow_Code As Integer = 1500
    Private iRelays, iMem_Slot, iFrame_Count As Integer
    Private iPorts, iPoints, iSec_Per_Pt, iPort, iPoint As Integer
    Private dTest_Sec, dSample_Sec, dPt_Sec, dNext_Minute, dVac_Max As Double
    Private dDGM, dDGM_At_D, dDGM_At_M, dDGM_At_Start As Double
    Private dProbe, dFilter, dOven, dStack, dExit, dDGM_TC As Double
    Private dBaro As Double = 760
    Private dDP, dDH, dVac, dFlow, dZero_DP, dZero_DH, dZero_Vac, dK As Double
    Private ReadOnly qZero As New Queue(Of Integer())
    Private aZero_Report() As Integer
    Private iZero_Frames As Integer
    Private dOn_Sec, dPump_Sec As Double
    Private iJobs, iSD_Writes, iCS_Fails As Integer

    Public Sub New(ByVal iPort_No As Integer)
        iWant_Port = iPort_No
        iMem_Slot = 1
        dProbe = 22 : dFilter = 22 : dOven = 22 : dStack = 22 : dExit = 22 : dDGM_TC = 22
        Clear_Memories()
    End Sub

    ''' <summary>The port listened on (the free one picked when New was given 0).</summary>
    Public ReadOnly Property Port As Integer
        Get
            Return CType(oListener.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    Public Sub Start()
        oListener = New TcpListener(IPAddress.Loopback, iWant_Port)
        oListener.Start()
        bRunning = True
        Start_Thread(AddressOf Accept_Loop)
        Start_Thread(AddressOf Tick_Loop)
    End Sub

    Public Sub [Stop]()
        bRunning = False
        SyncLock oLock
            Try
                oListener.Stop()
                If oClient IsNot Nothing Then oClient.Close()
            Catch ex As Exception
            End Try
            oClient = Nothing
            oStream = Nothing
        End SyncLock
    End Sub

    Private Shared Sub Start_Thread(ByVal oWork As ThreadStart)
        Dim t As New Thread(oWork)
        t.IsBackground = True
        t.Start()
    End Sub

#Region "Link"

    Private Sub Accept_Loop()
        Do While bRunning
            Dim c As TcpClient
            Try
                c = oListener.AcceptTcpClient()
            Catch ex As Exception
                Exit Do
            End Try
            SyncLock oLock
                ' A new connection replaces the old one; the console starts streaming to it at once.
                If oClient IsNot Nothing Then oClient.Close()
                c.SendTimeout = 2000
                oClient = c
                oStream = c.GetStream()
                sRx = ""
                qOut.Clear()
                bBoot_Mode = False
                lLast_Frame = -iPeriod
            End SyncLock
            Dim oThis As TcpClient = c
            Start_Thread(Sub() Read_Loop(oThis))
        Loop
    End Sub

    Private Sub Read_Loop(ByVal c As TcpClient)
        Dim abBuf(4095) As Byte
        Dim n As Integer
        Do
            Try
                n = c.GetStream().Read(abBuf, 0, abBuf.Length)
            Catch ex As Exception
                n = 0
            End Try
            If n <= 0 Then Exit Do
            SyncLock oLock
                If c IsNot oClient Then Exit Do
                Dim sb As New StringBuilder(sRx)
                For i As Integer = 0 To n - 1
                    sb.Append(ChrW(abBuf(i)))
                Next
                sRx = sb.ToString()
                Take_Input()
            End SyncLock
        Loop
    End Sub

    Private Sub Tick_Loop()
        Do While bRunning
            Thread.Sleep(10)
            SyncLock oLock
                ' The console keeps running whether or not the program is connected.
                Dim lNow As Long = oClock.ElapsedMilliseconds
                If lNow - lLast_Sim >= iPeriod Then
                    Simulate((lNow - lLast_Sim) / 1000.0)
                    lLast_Sim = lNow
                End If
                If oStream Is Nothing Then Continue Do
                If qOut.Count > 0 Then
                    ' Replies go one write each; the stream waits a full period after a reply so a
                    ' large block is the last frame the program's 120 ms tick sees.
                    Send(qOut.Dequeue())
                    lLast_Frame = lNow
                ElseIf Not bBoot_Mode And lNow >= lQuiet_Until And lNow - lLast_Frame >= iPeriod Then
                    iFrame_Count += 1
                    If bRaw_ADC And iFrame_Count Mod 2 = 0 Then
                        Send(Status_Frame(1))
                    Else
                        Send(Status_Frame(2))
                    End If
                    lLast_Frame = lNow
                End If
            End SyncLock
        Loop
    End Sub

    Private Sub Send(ByVal s As String)
        Dim ab(s.Length - 1) As Byte
        For i As Integer = 0 To s.Length - 1
            ab(i) = CByte(AscW(s(i)) And 255)
        Next
        Try
            oStream.Write(ab, 0, ab.Length)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Takes what has arrived: command frames "ú[ú]" payload NNNN CCCC " ù" (the frame starts at
    ''' the last ú before its ù), the reset ">1Cmd", the boot request byte C1h, and in boot mode
    ''' the 69-byte firmware packets.
    ''' </summary>
    Private Sub Take_Input()
        If InStr(sRx, ">1Cmd") > 0 Then
            ' Reset: the console restarts, quiet for a moment, out of boot mode.
            sRx = Mid(sRx, InStr(sRx, ">1Cmd") + 5)
            bBoot_Mode = False
            qOut.Clear()
            lQuiet_Until = oClock.ElapsedMilliseconds + 1500
        End If

        If bBoot_Mode Then
            Do While sRx.Length >= 69
                Dim iSum As Integer = 0
                For i As Integer = 0 To 68
                    iSum += AscW(sRx(i)) And 255
                Next
                Packets.Add(sRx.Substring(0, 69))
                sRx = sRx.Substring(69)
                qOut.Enqueue(If(iSum Mod 256 = 0, "K", "N"))
            Loop
            Exit Sub
        End If

        Do
            Dim iEnd As Integer = InStr(sRx, "ù")
            If iEnd = 0 Then Exit Do
            Dim iStart As Integer = InStrRev(sRx, "ú", iEnd)
            If iStart > 0 Then Take_Frame(Mid(sRx, iStart + 1, iEnd - iStart - 1))
            sRx = Mid(sRx, iEnd + 1)
        Loop

        If InStr(sRx, "ú") = 0 Then
            If InStr(sRx, ChrW(&HC1)) > 0 Then
                ' Boot request: answer "J" (in boot mode) and take firmware packets from now on.
                sRx = Mid(sRx, InStr(sRx, ChrW(&HC1)) + 1)
                bBoot_Mode = True
                qOut.Clear()
                qOut.Enqueue("J")
            ElseIf InStr(sRx, "Cmd") > 0 Then
                sRx = Mid(sRx, InStr(sRx, "Cmd") + 3)
            ElseIf sRx.Length > 16 Then
                sRx = ""
            End If
        End If
    End Sub

    ''' <summary>Checks one frame body (between ú and ù) and acts on it.</summary>
    Private Sub Take_Frame(ByVal sBody As String)
        sBody = sBody.TrimEnd(" "c)
        If sBody.Length < 5 Then Exit Sub
        Dim sPayload As String = Left(sBody, sBody.Length - 4)
        Dim iSum As Integer = 0
        For Each c As Char In sPayload
            iSum += AscW(c)
            If iSum > 9999 Then iSum -= 10000
        Next
        If iSum.ToString("0000") <> Right(sBody, 4) Then
            iCS_Fails += 1
            Exit Sub
        End If

        ' Send_String appends the block number (4 digits) before the checksum; acknowledge it.
        Dim sNNNN As String = Right(sPayload, 4)
        If sPayload.Length >= 5 And sNNNN Like "####" Then
            sPayload = Left(sPayload, sPayload.Length - 4)
            aF(44) = CInt(sNNNN)
            aF(48) = aF(44)
        End If

        If Left(sPayload, 1) = "`" Then
            For Each sPart As String In sPayload.Split("`"c)
                If sPart <> "" Then Do_Command(sPart)
            Next
        Else
            Do_Command(sPayload)
        End If
    End Sub

#End Region

#Region "Commands"

    Private Sub Do_Command(ByVal s As String)
        Dim sArg As String = Mid(s, 2)
        Select Case Left(s, 1)
            Case "G"
                qOut.Enqueue(Large_Block("C", sCal))
            Case "C"
                sCal = Left(sArg, 994).PadRight(994, "0"c) & Mid(sCal, 995)
            Case "B"
                sCal = Left(sCal, 1024) & Left(sArg, 96).PadRight(96, "0"c) & Mid(sCal, 1121)
            Case "U"
                dSD(CInt(Val(Mid(s, 2, 8)))) = Mid(s, 13, SECTOR).PadRight(SECTOR)
                iSD_Writes += 1
            Case "t", "T"
                Dim iCount As Integer = CInt(Val(Mid(s, 11, 3)))
                Dim sMask As String = If(Left(s, 1) = "t", New String("1"c, iCount), Mid(s, 15))
                Queue_Dump(CInt(Val(Mid(s, 2, 8))), iCount, sMask)
            Case "v"
                Dim sSector As String = Get_Sector(CInt(Val(Mid(s, 2, 8))))
                qOut.Enqueue(Large_Block("S", sSector.Replace("÷"c, " "c) & Crc16(sSector).ToString("X4")))
            Case "M"
                Set_Mode(CInt(Val(sArg)))
            Case "P"
                Set_Mode(2)
            Case "p"
                bPause_At_Next_Pt = (sArg <> "0")
            Case "R"
                If Not bTest_Started Then Init_Run()
                bInit_Done = True
            Case "N"
                Set_Mode(1)
                sData = ""
                Dim aKeys As New List(Of Integer)(dSD.Keys)
                For Each k As Integer In aKeys
                    If k >= DATA_START Then dSD.Remove(k)
                Next
                Write_Data("")
            Case "u"
                If sArg <> "" Then Write_Data("ú" & Stamp() & Left(sArg, 1) & " " & Mid(sArg, 2))
            Case "S"
                Write_Sub_Block("U")
            Case "I"
                ' "I" pump probe oven " Val. M" main " B" bypass, padded with spaces.
                bPump = (Mid(s, 2, 1) = "1")
                iMain = Clamp(Val(Mid(s, InStr(s, "M") + 1)), 0, 1000)
                iBypass = Clamp(Val(Mid(s, InStr(s, " B") + 2)), 0, 1000)
            Case "D"
                dDGM = 0 : dDGM_At_D = 0 : dDGM_At_M = 0 : dDGM_At_Start = 0
            Case "L"
                iLeak_Valves = CInt(Val(sArg)) And 3
            Case "h"
                iManual_DH = CInt(Val(sArg))
                ' Outside a run (audit, calibration) the console runs its pump to hold the target.
                If iMode = 1 Then bPump = iManual_DH > 0
            Case "k"
                iSim_DP = CInt(Val(sArg))
            Case "H"
                iProbe_Target = CInt(Val(Left(sArg, InStr(sArg & ",", ",") - 1)))
                iFilter_Target = CInt(Val(Mid(sArg, InStr(sArg & ",", ",") + 1)))
            Case "c"
                Try
                    Dim dt As New DateTime(2000 + CInt(Mid(sArg, 1, 2)), CInt(Mid(sArg, 3, 2)), CInt(Mid(sArg, 5, 2)),
                                           CInt(Mid(sArg, 7, 2)), CInt(Mid(sArg, 9, 2)), CInt(Mid(sArg, 11, 2)))
                    tsClock = dt - DateTime.Now
                Catch ex As Exception
                End Try
            Case "f"
                iFlow_Code = CInt(Val(sArg))
            Case "b"
                ' Zero the chosen transducers (delta P, delta H, vacuum) and report each zero count
                ' through fields 87/88 into the program's calibration words 104, 110 and 116.
                If Mid(sArg, 1, 1) = "1" Then dZero_DP += dDP : Queue_Zero(103)
                If Mid(sArg, 2, 1) = "1" Then dZero_DH += dDH : Queue_Zero(109)
                If Mid(sArg, 3, 1) = "1" Then dZero_Vac += dVac : Queue_Zero(115)
            Case "A"
                iPeriod = If(sArg = "1", 400, 250)
            Case "Y"
                bRaw_ADC = True
            Case "X"
                bRaw_ADC = False
            Case "Q"
                aF(42) = 0
                Load_Alarm_Limits()
            Case "d"
                iMem_Slot = CInt(Val(sArg)) Mod 100
                sCal = Left(sCal, 1120) & iMem_Slot.ToString("X2")
            Case "r"
                iRelays = CInt(Val(Mid(sArg, 1, 1))) * 64 + CInt(Val(Mid(sArg, 2, 1))) * 32
            Case "a"
                aF(70) = 0
            Case "o"
                dOn_Sec = 0 : dPump_Sec = 0 : iJobs = 0 : iSD_Writes = 0 : iCS_Fails = 0
            Case "x"
                Clear_Memories()
            Case "y"
                lQuiet_Until = oClock.ElapsedMilliseconds + 1500
        End Select
        ' Any other command ("i", "J", "K", "n", "O", "s", "V", "Z", "z") is acknowledged only.
    End Sub

    Private Sub Queue_Zero(ByVal iSlot As Integer)
        Dim iCount As Integer = 2048 + oRnd.Next(-20, 21)
        qZero.Enqueue(New Integer() {iSlot, iCount})
        sCal = Left(sCal, (iSlot + 1) * 4) & (iCount And &HFFFF).ToString("X4") & Mid(sCal, (iSlot + 2) * 4 + 1)
    End Sub

    Private Sub Set_Mode(ByVal iNew As Integer)
        If iNew < 1 Or iNew > 4 Then Exit Sub
        Select Case iNew
            Case 1
                bTest_Started = False
                bInit_Done = False
                bPump = False
            Case 2
                If iMode = 3 And bTest_Started Then Write_Sub_Block("p")
                bPump = False
            Case 3
                If Not bTest_Started Then
                    If Not bInit_Done Then Init_Run()
                    bTest_Started = True
                    iJobs += 1
                    dDGM_At_Start = dDGM : dDGM_At_D = dDGM : dDGM_At_M = dDGM
                    Write_Sub_Block("S")
                ElseIf iMode = 2 Then
                    Write_Sub_Block("r")
                End If
                bPump = True
            Case 4
                If bTest_Started Then
                    Write_Sub_Block("E")
                    End_Run()
                End If
                bPump = False
        End Select
        iMode = iNew
    End Sub

    Private Sub End_Run()
        Write_Sub_Block("F")
        Write_Sub_Block("e")
        bTest_Started = False
        bInit_Done = False
    End Sub

    ''' <summary>Run init ("R"): takes ports, points and seconds per point from the stored profile.</summary>
    Private Sub Init_Run()
        Dim aProfile() As String = Read_Profile()
        iPorts = Clamp(Val(aProfile(18)), 1, 9)
        iPoints = Clamp(Val(aProfile(19)), 1, 99 \ iPorts)
        iSec_Per_Pt = Clamp(Val(aProfile(20)), 1, 99999)
        dK = Val(aProfile(93))
        If dK <= 0 Then dK = Val(aProfile(112))
        If dK <= 0 Then dK = 1
        aF(86) = If(Left(aProfile(138), 1) = "B", 2000, 1000) + Clamp(Val(aProfile(5)), 0, 999)
        iPort = 1 : iPoint = 1
        dTest_Sec = 0 : dSample_Sec = 0 : dPt_Sec = 0 : dNext_Minute = 60 : dVac_Max = 0
    End Sub

    ''' <summary>The profile lines between ô and ó of the sectors from 101, 5-char index cut off.</summary>
    Private Function Read_Profile() As String()
        Dim aProfile(172) As String
        Dim sb As New StringBuilder()
        For i As Integer = PROFILE_SECTOR To PROFILE_SECTOR + 28
            sb.Append(Get_Sector(i))
        Next
        Dim sText As String = sb.ToString()
        Dim iStart As Integer = InStr(sText, "ô")
        Dim iEnd As Integer = InStr(iStart + 1, sText, "ó")
        Dim aLines() As String = {}
        If iStart > 0 And iEnd > iStart Then aLines = Mid(sText, iStart + 1, iEnd - iStart - 1).Split(ChrW(10))
        For i As Integer = 0 To 172
            aProfile(i) = If(i < aLines.Length, Mid(aLines(i).TrimEnd(ChrW(13)), 6), "")
        Next
        Return aProfile
    End Function

    ' Alarm limits as the last "Q" loaded them, one per bit of field 42 (1 iso, 2 vacuum, 4 delta P,
    ' 8 delta H, 16 stack, 32 probe, 64 oven, 128 filter, 256 exit, 512 sample line, 1024 DGM,
    ' 2048 internal): low, high and delay in seconds, in the units of the reading; Nothing = off.
    Private ReadOnly aAlarm(11)() As Double
    Private ReadOnly aOut_Sec(11) As Double

    ''' <summary>
    ''' "Q" (Clear Alarm, and the alarm reload the program sends after a profile save) loads the
    ''' limits from the stored profile: slots 115-126 "low,high,delay,reset,action" as the Alerts tab
    ''' writes them (iso a tolerance in tenths of a %; vacuum a high only; vacuum, delta P and delta
    ''' H in tenths), 128 the master switch, 133 the units they were typed in ("0,.." English, "1,0,.."
    ''' metric in mm, "1,1,.." metric in Pa and kPa). A "D" (DISABLE) action leaves that one off.
    ''' </summary>
    Private Sub Load_Alarm_Limits()
        Dim aProfile() As String = Read_Profile()
        Dim aUnit() As String = (aProfile(133) & ",,").Split(","c)
        Dim bMetric As Boolean = aUnit(0) = "1"
        Dim dTo_mmHg As Double = If(Not bMetric, 25.4, If(aUnit(1) = "1", 1 / 0.1333223684, 10))
        Dim dTo_mmH2O As Double = If(Not bMetric, 25.4, If(aUnit(1) = "1", 1 / 9.80665, 1))
        Dim bAll_Off As Boolean = Left(Trim((aProfile(128) & ",,,,").Split(","c)(4)), 1) = "D"
        For i As Integer = 0 To 11
            Dim a() As String = (aProfile(115 + i) & ",,,,").Split(","c)
            Dim dLo As Double = Val(a(0)), dHi As Double = Val(a(1))
            aOut_Sec(i) = 0
            aAlarm(i) = Nothing
            If bAll_Off Or Left(Trim(a(4)), 1) = "D" Then Continue For
            Select Case i
                Case 0 : dHi = 100 + dLo / 10 : dLo = 100 - dLo / 10
                Case 1 : dHi = dHi / 10 * dTo_mmHg : dLo = Double.MinValue
                Case 2, 3 : dLo = dLo / 10 * dTo_mmH2O : dHi = dHi / 10 * dTo_mmH2O
                Case Else : If Not bMetric Then dLo = (dLo - 32) / 1.8 : dHi = (dHi - 32) / 1.8
            End Select
            aAlarm(i) = {dLo, dHi, Val(a(2))}
        Next
    End Sub

    ''' <summary>
    ''' Sets the bit of field 42 of each reading that has been out of its limits for its delay; the
    ''' bits stay until "Q". Iso is read only while sampling, and the sample line TC (aux) is not
    ''' connected.
    ''' </summary>
    Private Sub Check_Alarms(ByVal dt As Double)
        Dim aReading() As Double = {If(iMode = 3, aF(63) / 10, Double.NaN), dVac, dDP, dDH, dStack, dProbe, dOven,
                                    dFilter, dExit, Double.NaN, dDGM_TC, aF(31) / 10}
        For i As Integer = 0 To 11
            If aAlarm(i) IsNot Nothing AndAlso (aReading(i) < aAlarm(i)(0) Or aReading(i) > aAlarm(i)(1)) Then aOut_Sec(i) += dt Else aOut_Sec(i) = 0
            If aOut_Sec(i) > 0 AndAlso aOut_Sec(i) >= aAlarm(i)(2) Then aF(42) = aF(42) Or (1 << i)
        Next
    End Sub

#End Region

#Region "Simulation and frames"

    Private Sub Simulate(ByVal dt As Double)
        Dim bAuto As Boolean = iMode = 3 And iFlow_Code < 2000
        dOn_Sec += dt

        ' Readings
        If iSim_DP > 0 Then
            dDP = iSim_DP * 0.254
        ElseIf iMode = 2 Or iMode = 3 Then
            dDP = 12.7 + 2 * Math.Sin(iPort + iPoint) + Noise(0.2)
        Else
            dDP = 0.3 + Noise(0.2)
        End If
        dDP -= dZero_DP
        If bPump Then
            If bAuto Then
                iMain = Clamp(600 + Noise(5), 0, 1000)
                iBypass = 400
                dFlow = 14 + Noise(0.2)
            ElseIf iManual_DH > 0 Then
                dFlow = 14 * Math.Sqrt(iManual_DH / 380.0)
            Else
                dFlow = 20.0 * iMain / 1000
            End If
            dPump_Sec += dt
        Else
            dFlow = 0
        End If
        Dim dTarget As Double = If(iManual_DH > 0, iManual_DH / 10.0, dK * Math.Max(dDP, 0))
        If dFlow > 0 Then
            dDH = If(bAuto Or iManual_DH > 0, dTarget, 38 * (dFlow / 14) ^ 2) + Noise(0.2)
            dVac = 40 + dFlow * 1.5 + (1000 - iMain) * 0.15 + Noise(0.5)
        ElseIf iLeak_Valves <> 0 Then
            ' The leak-check valves shut in the pressure put on the train for the test (3.5 in H2O).
            dDH = 88.9 + Noise(0.2)
            dVac = Noise(0.3)
        Else
            dDH = 0.2 + Noise(0.2)
            dVac = Noise(0.3)
        End If
        dDH -= dZero_DH
        dVac -= dZero_Vac
        dDGM += dFlow * 1000 / 60 * dt
        dBaro = Math.Max(740, Math.Min(780, dBaro + Noise(0.1)))

        ' Temperatures move toward the heater targets, the stack with the probe in it.
        dProbe = Approach(dProbe, If(iProbe_Target > 0, iProbe_Target, 22), dt)
        dFilter = Approach(dFilter, If(iFilter_Target > 0, iFilter_Target, 22), dt)
        dOven = Approach(dOven, If(iFilter_Target > 0, iFilter_Target, 22), dt)
        dStack = Approach(dStack, If(iMode = 2 Or iMode = 3, 120, 22), dt)
        dExit = Approach(dExit, If(bPump, 12, 22), dt)
        dDGM_TC = Approach(dDGM_TC, If(bPump, 26, 22), dt)

        ' Test run: times, points, sub-blocks
        If bTest_Started And (iMode = 2 Or iMode = 3) Then dTest_Sec += dt
        If bTest_Started And iMode = 3 Then
            dSample_Sec += dt
            dPt_Sec += dt
            dVac_Max = Math.Max(dVac_Max, dVac)
            If dSample_Sec >= dNext_Minute Then
                dNext_Minute += 60
                Write_Sub_Block("M")
            End If
            If dPt_Sec >= iSec_Per_Pt Then
                Write_Sub_Block("D")
                dPt_Sec = 0
                If iPort = iPorts And iPoint = iPoints Then
                    End_Run()
                    iMode = 4
                    bPump = False
                Else
                    iPoint += 1
                    If iPoint > iPoints Then iPoint = 1 : iPort += 1
                    If bPause_At_Next_Pt Then
                        bPause_At_Next_Pt = False
                        Set_Mode(2)
                    End If
                End If
            End If
        End If

        Fill_Fields()
        Check_Alarms(dt)

        ' Zero counts after "b", each shown for a few frames.
        If iZero_Frames > 0 Then
            iZero_Frames -= 1
        ElseIf qZero.Count > 0 Then
            aZero_Report = qZero.Dequeue()
            iZero_Frames = 4
        Else
            aZero_Report = New Integer() {0, 0}
        End If
        aF(87) = aZero_Report(0) : aF(88) = aZero_Report(1)

        ' Console statistics, one id per frame (id*100 + top digits, then two 4-digit words).
        Dim iId As Integer = iFrame_Count Mod 10 + 1
        Dim aStat() As Long = {CLng(dOn_Sec), CLng(dSample_Sec), iJobs, 0, iSD_Writes, iCS_Fails, 0, CLng(dPump_Sec), 1, 1300}
        aF(89) = iId * 100 + CInt((aStat(iId - 1) \ 100000000) Mod 100)
        aF(90) = CInt((aStat(iId - 1) \ 10000) Mod 10000) : aF(91) = CInt(aStat(iId - 1) Mod 10000)
    End Sub

    Private Sub Fill_Fields()
        Dim iSample As Integer = CInt(Math.Floor(dSample_Sec))
        Dim iTest As Integer = CInt(Math.Floor(dTest_Sec))
        Dim iLeft As Integer = Math.Max(0, iSec_Per_Pt - CInt(Math.Floor(dPt_Sec)))
        Dim lDGM As Long = CLng(Math.Floor(dDGM))
        Dim iTotal As Integer = iPorts * iPoints
        Dim iNext_Port As Integer = If(iPoint >= iPoints, iPort + 1, iPort)
        Dim iNext_Point As Integer = If(iPoint >= iPoints, 1, iPoint + 1)
        Dim bRun As Boolean = bTest_Started Or iMode = 4

        Set_TC(0, dExit) : Set_TC(2, dFilter) : Set_TC(4, dOven) : Set_TC(6, dProbe)
        Set_TC(8, dStack) : Set_TC(12, dDGM_TC)
        aF(10) = 6666 : aF(11) = 6666 : aF(14) = 6666 : aF(15) = 6666   'aux and spare not connected
        ' External inputs, flow and moisture, in 12-bit counts: 0-10 V, or 4-20 mA while the input's relay is energised.
        Dim dFlow_In As Double = 0.5 + 0.2 * Math.Sin(dOn_Sec / 20) + Noise(0.002), dMAC_In As Double = 0.3 + 0.1 * Math.Sin(dOn_Sec / 30) + Noise(0.002)
        aF(16) = CInt(If((iRelays And 64) <> 0, 819 + 3276 * dFlow_In, 4095 * dFlow_In)) : aF(17) = aF(16)
        aF(18) = CInt(If((iRelays And 32) <> 0, 819 + 3276 * dMAC_In, 4095 * dMAC_In)) : aF(19) = aF(18)
        aF(21) = CInt(dBaro * 10) : aF(22) = aF(21)
        aF(23) = Signed(dDP * 10) : aF(24) = aF(23)
        aF(25) = Signed(dDH * 10) : aF(26) = aF(25)
        aF(27) = Signed(dVac) : aF(28) = aF(27)
        aF(29) = iTest \ 10000 : aF(30) = iTest Mod 10000
        aF(31) = 300 + CInt(Noise(3))
        aF(32) = 128 + iMode * 8
        aF(33) = iSec_Per_Pt \ 10000 : aF(34) = iSec_Per_Pt Mod 10000
        aF(35) = iLeft \ 10000 : aF(36) = iLeft Mod 10000
        aF(37) = CInt((lDGM \ 10000) Mod 10000) : aF(38) = CInt(lDGM Mod 10000) : aF(77) = CInt(lDGM \ 100000000)
        aF(39) = iMain : aF(40) = iBypass
        aF(41) = If(iMode = 3 And iFlow_Code < 2000, 4096 + 128, 0) + If(bPump, 2048, 0) +
                 If(iProbe_Target > dProbe, 1024, 0) + If(iFilter_Target > dOven, 512, 0) +
                 If(iMode = 2, 256, 0) + iRelays + If(bInit_Done, 16, 0)
        aF(43) = If(iManual_DH > 0, iManual_DH, Signed(dK * Math.Max(dDP, 0) * 10))
        aF(85) = aF(43)
        Dim dtNow As DateTime = DateTime.Now + tsClock
        aF(45) = (dtNow.Year Mod 100) * 100 + dtNow.Month
        aF(46) = dtNow.Day * 100 + dtNow.Hour
        aF(47) = dtNow.Minute * 100 + dtNow.Second
        aF(49) = CInt(dFlow * 1000) \ 10000 : aF(50) = CInt(dFlow * 1000) Mod 10000     'flow mL/min, hi/lo
        aF(52) = CInt(dVac_Max)
        aF(54) = iProbe_Target : aF(55) = iFilter_Target
        aF(56) = If(bRun, iPorts * 100 + iPoints, 0)
        aF(57) = If(bRun, iPort * 100 + iPoint, 0)
        aF(58) = If(bRun, iNext_Port * 100 + iNext_Point, 0)
        Dim lK As Long = CLng(dK * 1000000)
        aF(59) = CInt((lK \ 10000) Mod 10000) : aF(60) = CInt(lK Mod 10000)
        Dim iSector As Integer = DATA_START + sData.Length \ SECTOR
        aF(61) = iSector : aF(71) = iSector Mod 100
        aF(62) = If(bRun, ((iPort - 1) * iPoints + iPoint) * 100 + iTotal Mod 100, 0)
        Dim iIso As Integer = If(iMode = 3, 1000 + CInt(Noise(8)), 0)
        aF(63) = iIso : aF(64) = iIso : aF(65) = If(bRun, 1000, 0)
        aF(66) = If(iMode = 3, 60 - iSample Mod 60, 0)
        aF(67) = If(dFlow > 0, 9950 + CInt(Noise(10)), 0)
        aF(68) = CInt(dFlow * 10)
        aF(69) = If(bRun, 1000, 8880) : aF(74) = (iIso \ 10) Mod 100
        aF(72) = iLeak_Valves
        aF(73) = iManual_DH
        aF(75) = iSample \ 10000 : aF(76) = iSample Mod 10000
        aF(78) = iSim_DP
        aF(79) = iFlow_Code
        aF(80) = aF(23) : aF(81) = aF(43) : aF(84) = aF(23)
        aF(82) = CInt(Math.Floor(dPt_Sec)) \ 10000 : aF(83) = CInt(Math.Floor(dPt_Sec)) Mod 10000

    End Sub

    Private Sub Set_TC(ByVal i As Integer, ByVal dC As Double)
        aF(i) = CInt((dC + Noise(0.3)) * 10) + 400
        aF(i + 1) = aF(i)
    End Sub

    ''' <summary>
    ''' Stream frame: ú, the type field and the fields as 4 digits + ",", then 4 digits that make the
    ''' sum of the chars after ú (kept below 10000) come to 10000, a space, ù, CR LF.
    ''' Type 1 (raw ADC, after "Y") carries counts in fields 0-28 and the type-2 values after.
    ''' </summary>
    Private Function Status_Frame(ByVal iType As Integer) As String
        Do
            aF(20) = iMem_Slot * 100 + iFrame_Count Mod 100
            Dim sb As New StringBuilder((iType * 1000).ToString("0000") & ",")
            For i As Integer = 0 To FIELDS - 1
                Dim v As Integer = aF(i)
                If iType = 1 And i >= 16 And i <= 28 And i <> 20 Then v = 2048 + (v Mod 1000)
                sb.Append(Clamp(v, 0, 9999).ToString("0000")).Append(",")
            Next
            Dim iSum As Integer = 0
            For Each c As Char In sb.ToString()
                iSum += AscW(c)
                If iSum > 9999 Then iSum -= 10000
            Next
            If iSum <> 0 Then Return "ú" & sb.ToString() & (10000 - iSum).ToString("0000") & " ù" & vbCrLf
            iFrame_Count += 1
        Loop
    End Function

    ''' <summary>Large block: ú, type letter, body, ÷, 4 uppercase hex of the char sum, ù, CR LF.</summary>
    Private Shared Function Large_Block(ByVal sType As String, ByVal sBody As String) As String
        Dim iSum As Integer = 0
        For Each c As Char In sType & sBody
            iSum = (iSum + AscW(c)) And &HFFFF
        Next
        Return "ú" & sType & sBody & "÷" & iSum.ToString("X4") & "ù" & vbCrLf
    End Function

#End Region

#Region "SD card"

    Private Function Get_Sector(ByVal iAddress As Integer) As String
        Dim s As String = Nothing
        If dSD.TryGetValue(iAddress, s) Then Return s
        Return Space(SECTOR)
    End Function

    ''' <summary>
    ''' SD dump: ö, then per wanted sector ø, 508 chars, CRC16 as 4 hex, 2-digit index from the
    ''' start address, 5-digit char sum of the 512 chars, ÷; õ after the last. One write per sector.
    ''' </summary>
    Private Sub Queue_Dump(ByVal iAddress As Integer, ByVal iCount As Integer, ByVal sMask As String)
        Dim aParts As New List(Of String)
        Dim sLead As String = "ö"
        For k As Integer = 0 To iCount - 1
            If Mid(sMask, k + 1, 1) = "1" Then
                Dim s512 As String = Get_Sector(iAddress + k)
                s512 &= Crc16(s512).ToString("X4")
                Dim iSum As Integer = 0
                For Each c As Char In s512
                    iSum = (iSum + AscW(c)) And &HFFFF
                Next
                aParts.Add(sLead & "ø" & s512 & (k Mod 100).ToString("00") & iSum.ToString("00000") & "÷")
                sLead = ""
            End If
        Next
        If aParts.Count = 0 Then aParts.Add(sLead)
        aParts(aParts.Count - 1) &= "õ"
        For Each s As String In aParts
            qOut.Enqueue(s)
        Next
    End Sub

    ''' <summary>CRC-16/CCITT-FALSE (polynomial 1021h, init FFFFh, no final xor) of the chars as bytes.</summary>
    Public Shared Function Crc16(ByVal s As String) As Integer
        Dim iCrc As Integer = &HFFFF
        For Each c As Char In s
            iCrc = iCrc Xor ((AscW(c) And 255) << 8)
            For b As Integer = 1 To 8
                If (iCrc And &H8000) <> 0 Then
                    iCrc = ((iCrc << 1) Xor &H1021) And &HFFFF
                Else
                    iCrc = (iCrc << 1) And &HFFFF
                End If
            Next
        Next
        Return iCrc
    End Function

    Private Function Stamp() As String
        Return (DateTime.Now + tsClock).ToString("yyMMddHHmmss", Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Data sub-block: ú, YYMMDDhhmmss, type letter, space, 27 words of 4 uppercase hex in the
    ''' program's Gi_E_* order (exit, filter, oven, probe, stack, aux, DGM, spare TCs; ADC 1, 2;
    ''' baro; delta P; delta H; vac; delta H target; DGM mL hi/lo; interval mL hi/lo; internal temp;
    ''' valves main%*100+bypass%; iso %; port*100+point; sqrt delta P metric and English *100;
    ''' alarm bits; vac max).
    ''' </summary>
    Private Sub Write_Sub_Block(ByVal sType As String)
        Dim lDGM As Long = CLng(Math.Floor(dDGM))
        Dim lInterval As Long = 0
        Select Case sType
            Case "D" : lInterval = lDGM - CLng(dDGM_At_D) : dDGM_At_D = dDGM
            Case "M" : lInterval = lDGM - CLng(dDGM_At_M) : dDGM_At_M = dDGM
            Case "F" : lInterval = lDGM - CLng(dDGM_At_Start)
        End Select
        Fill_Fields()
        Dim dSqrt As Double = Math.Sqrt(Math.Max(dDP, 0))
        Dim aW() As Long = {aF(0), aF(2), aF(4), aF(6), aF(8), aF(10), aF(12), aF(14), aF(16), aF(18),
                            aF(21), Plus(dDP * 10), Plus(dDH * 10), Plus(dVac), aF(43), lDGM >> 16, lDGM And &HFFFF,
                            lInterval >> 16, lInterval And &HFFFF, aF(31),
                            Math.Min(iMain \ 10, 99) * 100 + Math.Min(iBypass \ 10, 99), aF(63),
                            iPort * 100 + iPoint, CLng(dSqrt * 100), CLng(dSqrt / Math.Sqrt(25.4) * 100),
                            aF(42), aF(52)}
        Dim sb As New StringBuilder("ú" & Stamp() & sType & " ")
        For Each w As Long In aW
            sb.Append((w And &HFFFF).ToString("X4"))
        Next
        Write_Data(sb.ToString())
    End Sub

    ''' <summary>Appends to the test data stream from sector 200 and ends it with ò, rest spaces.</summary>
    Private Sub Write_Data(ByVal sSub_Block As String)
        Dim iFirst As Integer = sData.Length \ SECTOR
        sData &= sSub_Block
        Dim sAll As String = sData & "ò"
        For k As Integer = iFirst To (sAll.Length - 1) \ SECTOR
            dSD(DATA_START + k) = Mid(sAll, k * SECTOR + 1, SECTOR).PadRight(SECTOR)
        Next
        iSD_Writes += 1
    End Sub

#End Region

#Region "Fresh console"

    ''' <summary>A new console: default calibration image, a run profile at 101, empty data area.</summary>
    Private Sub Clear_Memories()
        dSD.Clear()
        sData = ""
        Write_Data("")

        ' Calibration image (the program's Gs_Cal_String layout).
        Dim aCal(199) As Integer
        aCal(118) = 10 : aCal(119) = 0          'DGM gamma 1.00000 (H*10000+L)/1e5
        aCal(149) = 720                         'DGM encoder counts per revolution
        ' A calibrated console (index, value): TC points 89-99 (-40 kept as 9960), baro, delta P/H and vacuum points, cm3/pause 0.5, orifice rows.
        Dim aSet() As Integer = {89, 9960, 91, 50, 92, 100, 93, 150, 94, 200, 95, 300, 96, 400, 97, 500, 98, 600, 99, 700, 100, 2648, 101, 7600, 102, 3000, 103, 1000, 104, 2048, 106, 1000, 107, 500, 108, 3000, 109, 1000, 110, 2048, 114, 3000, 115, 500, 116, 2048, 120, 5, 124, 1000, 127, 400, 129, 800, 132, 400, 134, 600, 137, 400, 139, 400, 142, 400, 144, 200, 147, 400}
        For i As Integer = 0 To aSet.Length - 2 Step 2 : aCal(aSet(i)) = aSet(i + 1) : Next
        Dim sb As New StringBuilder()
        For i As Integer = 0 To 199
            sb.Append((aCal(i) And &HFFFF).ToString("X4"))
        Next
        sb.Append("00")
        sb.Append(Hex_Text("SN 0001", 16)).Append(Hex_Text("DGM 0001", 16)).Append(Hex_Text("Stand-in console", 64))
        sb.Append("000000").Append(Hex_Text("1300", 4)).Append("ROM-ID-000000001")
        For Each v As Integer In {2, 5, 10, 15, 25, 50, 80, 100, 10, 25, 40, 60, 65, 70, 80, 99,
                                  2, 5, 10, 15, 25, 50, 80, 100, 10, 25, 40, 60, 65, 70, 80, 99,
                                  2, 5, 10, 15, 25, 50, 80, 100, 10, 25, 40, 60, 65, 70, 80, 99}
            sb.Append(v.ToString("X2"))
        Next
        sb.Append(iMem_Slot.ToString("X2"))
        sCal = sb.ToString()

        ' Run profile as Run_Profile_Save writes the console copy: right-aligned "index: " + value.
        Dim aProfile(172) As String
        For i As Integer = 0 To 172
            aProfile(i) = ""
        Next
        For Each sPair As String In {"3=E", "4=29.92", "5=68", "10=29", "18=2", "19=3", "20=60", "21=10", "22=2",
                                     "23=N", "24=0.75", "75=85.48", "76=0.84", "78=29.92", "82=0.75", "84=90",
                                     "86=.01", "88=0.25", "89=T", "90=T", "95=0", "96=0", "109=T", "110=T",
                                     "112=1.0", "113=False", "136=TRUE", "138=A - Method 5", "139=FALSE"}
            aProfile(CInt(Left(sPair, InStr(sPair, "=") - 1))) = Mid(sPair, InStr(sPair, "=") + 1)
        Next
        For i As Integer = 97 To 107
            aProfile(i) = "F"
        Next
        For i As Integer = 115 To 127
            aProfile(i) = "0,0,0,0,D"
        Next
        aProfile(128) = "0,0,0,0,DISABLE"
        aProfile(134) = "0,0,0,0,ENABLE"
        Dim sbP As New StringBuilder("ô")
        For i As Integer = 0 To 172
            sbP.Append((i & ": ").PadLeft(5)).Append(aProfile(i)).Append(vbCrLf)
        Next
        Dim sText As String = sbP.ToString() & "ó "
        For k As Integer = 0 To (sText.Length - 1) \ SECTOR
            dSD(PROFILE_SECTOR + k) = Mid(sText, k * SECTOR + 1, SECTOR).PadRight(SECTOR)
        Next
    End Sub

    Private Shared Function Hex_Text(ByVal s As String, ByVal iBytes As Integer) As String
        Dim sb As New StringBuilder()
        For Each c As Char In Left(s, iBytes).PadRight(iBytes)
            sb.Append((AscW(c) And 255).ToString("X2"))
        Next
        Return sb.ToString()
    End Function

#End Region

    Private Function Noise(ByVal dSpan As Double) As Double
        Return (oRnd.NextDouble() * 2 - 1) * dSpan
    End Function

    Private Shared Function Approach(ByVal dNow As Double, ByVal dTarget As Double, ByVal dt As Double) As Double
        Return dNow + (dTarget - dNow) * Math.Min(1, dt * 0.05)
    End Function

    ''' <summary>Negative readings go as value + 10000, as the program decodes them.</summary>
    Private Shared Function Signed(ByVal d As Double) As Integer
        Dim i As Integer = CInt(Math.Round(d))
        Return If(i < 0, 10000 + i, i)
    End Function

    Private Shared Function Plus(ByVal d As Double) As Long
        Return CLng(Math.Max(0, Math.Round(d)))
    End Function

    Private Shared Function Clamp(ByVal d As Double, ByVal iLo As Integer, ByVal iHi As Integer) As Integer
        Return CInt(Math.Max(iLo, Math.Min(iHi, Math.Round(d))))
    End Function

End Class
