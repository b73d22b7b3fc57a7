Imports System.IO
Imports System.Threading

''' <summary>
''' The console link: connecting and reading through the main form against the console stand-in,
''' then the framing, checksum and CRC rules of the wire and the settings file.
''' </summary>
Public Class ConsoleLinkTests

    ''' <summary>Stands for the Comm object: takes what the program sends, hands it what arrives.</summary>
    Public Class Wire
        ''' <summary>
        ''' Every string the program sends is appended here, so a test can count or match whole
        ''' frames.
        ''' </summary>
        Public sSent As String = ""
        ''' <summary>
        ''' Text set here is handed out by the next GetInbound call only, and then cleared.
        ''' </summary>
        Public sArriving As String = ""
        ''' <summary>Ticks of the 100 ms counter that pass with each read; reads past 100 fail, as a wait that never ends.</summary>
        Public iTicks_Per_Read As Integer = 0
        Public iReads As Integer = 0
        Public Sub TCP_Send_Cmd(ByVal s As String)
            sSent &= s
        End Sub
        Public Function GetInbound() As String
            ' Each read moves the shared 100 ms counter on, so the program's timeouts can run out
            ' without real waiting.
            Gl_100ms_Counter += iTicks_Per_Read
            iReads += 1
            ' This throws so that a loop that never stops reading ends the test instead of
            ' hanging.
            If iReads > 100 Then Throw New TimeoutException("Still reading after 100 reads")
            GetInbound = sArriving
            sArriving = ""
        End Function
    End Class

    <Fact>
    Public Sub ConnectReadsTheConsoleSavesToItAndAModeChangeComesBack()
        UI.Run(Sub() On_Stand_In(Sub(f)
                       ' Calibration string and the console's run profile (its unit is E, the settings file's M).
                       Assert.True(WaitFor(Function() Gi_Main_Version = 1300 And Gs_Run_Profile(PRO_UNIT_TYPE) = "E" And Not Gb_Busy_Msg_Active, 60000))
                       Load_All_Cal_Values_From_String(Gs_Cal_String)
                       Assert.Equal(720, Gi_Calibration_Val_(Gi_CAL_ENCODER_COUNTS_PER_REVOLUTION))
                       Dim sClock As String = f.Label_Now_Hidden.Text
                       ' A change of the hidden clock label shows that readings from the console
                       ' keep arriving after connect.
                       Assert.True(WaitFor(Function() f.Label_Now_Hidden.Text <> sClock, 5000))

                       Save2Console(Gi_SD_ADD_PRE_CONS_AUDIT, "Audit text", "", False)
                       Assert.True(WaitFor(Function() Not Gb_Still_Saving_2_Console, 20000))
                       ' The saved text is read back from the same SD address, and it must come
                       ' back framed by the start and end markers.
                       Assert.StartsWith(Gs_START_OF_TXT_MARKER & "Audit text" & Gs_END_OF_TXT_MARKER, Read_SD_Blocks(Gi_SD_ADD_PRE_CONS_AUDIT, 1))

                       f.Do_Button_Pause_Click()
                       ' The console's answer to the pause sets the mode, so this checks the round
                       ' trip to the console.
                       Assert.True(WaitFor(Function() Gs_Console_Mode = "MODE_PAUSED", 10000))
                   End Sub, Sub(f)
                                ' The second action connects only when Connect can be selected.
                                Assert.True(WaitFor(Function() f.Button_Connect.CanSelect, 10000))
                                f.Button_Connect.PerformClick()
                            End Sub))
    End Sub

    <Fact>
    Public Sub CommTakesALargeReplyInOneWriteWhole()
        Dim oListener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        oListener.Start()
        Dim sIP As String = Gs_CFG_Target_IP
        Dim sPort As String = Gs_CFG_Target_Port
        ' The Comm object is kept here and put back in Finally, because Comm_Config and TCP_Init
        ' work on the shared moComm.
        Dim oComm As Object = moComm
        Try
            Gs_CFG_Target_IP = "127.0.0.1"
            Gs_CFG_Target_Port = CStr(CType(oListener.LocalEndpoint, Net.IPEndPoint).Port)
            Gs_TCP_Inbound = ""
            Comm_Config("")
            moComm.TCP_Init("Init")
            Dim oConsole As Net.Sockets.TcpClient = oListener.AcceptTcpClient()
            ' 100 bytes that Comm's first read takes, then a 50,000-byte reply in one write.
            Dim ab(50099) As Byte
            For i As Integer = 0 To ab.Length - 1
                ' The bytes run 0 to 250 and repeat every 251, so a chunk that is lost, repeated
                ' or moved changes the string.
                ab(i) = CByte(i Mod 251)
            Next
            oConsole.GetStream().Write(ab, 0, 100)
            ' The pause lets Comm's first read take the 100 bytes alone, so the large write
            ' arrives as a separate read.
            Thread.Sleep(200)
            oConsole.GetStream().Write(ab, 100, ab.Length - 100)
            WaitFor(Function() Len(Gs_TCP_Inbound) >= ab.Length, 5000)
            ' Code page 28591 maps each byte 0 to 255 to the character of the same code, so the
            ' string must match the bytes one for one.
            Assert.Equal(Text.Encoding.GetEncoding(28591).GetString(ab), moComm.GetInbound())
            oConsole.Close()
        Finally
            moComm.SocketDispost()
            oListener.Stop()
            Gs_CFG_Target_IP = sIP : Gs_CFG_Target_Port = sPort
            Gs_TCP_Inbound = ""
            moComm = oComm
        End Try
    End Sub

    <Fact>
    Public Sub CommandFrameAndStreamAndLargeBlockChecksums()
        Dim oComm As Object = moComm
        Dim w As New Wire
        moComm = w
        Try
            UI.Run(Sub()
                       ' PC -> console: ú ú command, block number (last received + 1), sum of the chars (wrapping below 10000), " ù" CR LF.
                       Gi_Inbound(IB_RCVED_ID) = 4
                       ' The block number is 4 + 1 = 0005. The checksum is 71 for "G" plus 48 + 48
                       ' + 48 + 53 for "0005", which is 268, sent as 0268.
                       Send_String("G", INC_BLOCK_COUNTER)
                       Assert.Equal("úúG00050268 ù" & vbCrLf, w.sSent)
                       ' 100 times 122 for "z" is 12200, which wraps to 2200, followed by a space.
                       Assert.Equal("2200 ", Cal_CheckSum(New String("z"c, 100)))

                       Dim f As New Global.WelteTra.WelteTra
                       ' Stream frame: the fields, then 10000 less the sum of the chars after ú.
                       w.sArriving = "ú2000,0650,0651,7600,0000,0000,0000,0000,0000,7838 ù" & vbCrLf
                       Assert.True(f.Got_Inbounds(""))
                       Assert.Equal(7600, Gi_Inbound_RW(IB_TC_FILTER))
                       Dim iErr As Integer = Gi_Err_Stream_Data_CS
                       ' Changing one digit by 1 shifts the sum by 1, so the same checksum must
                       ' fail and the stream-checksum error count rises by one.
                       w.sArriving = "ú2000,0650,0651,7601,0000,0000,0000,0000,0000,7838 ù" & vbCrLf
                       Assert.False(f.Got_Inbounds(""))
                       Assert.Equal(iErr + 1, Gi_Err_Stream_Data_CS)

                       ' Large block: type, body, ÷, 4 hex of the char sum, ù. A "C" body is the calibration string.
                       Dim sCal As String = "FFFF0010" & New String("0"c, 794) & New String("2"c, 192) & "000000" & "31333030" & "ROM-0123456789AB" & New String("0"c, 98)
                       Dim iSum As Integer = AscW("C")
                       For Each c As Char In sCal
                           ' The sum covers the type letter and the body, kept below 65536 so it
                           ' fits the 4 hex digits.
                           iSum = (iSum + AscW(c)) Mod 65536
                       Next
                       w.sArriving = "úC" & sCal & "÷" & iSum.ToString("X4") & "ù" & vbCrLf
                       f.Got_Inbounds("")
                       Assert.Equal(1300, Gi_Main_Version)
                       Load_All_Cal_Values_From_String(Gs_Cal_String)
                       Assert.Equal(-1, Gi_Calibration_Val_(0))
                       Assert.Equal(16, Gi_Calibration_Val_(1))
                       iErr = Gi_Err_Large_Block_CS
                       Gs_Cal_String = ""
                       ' Flipping the low bit makes the checksum wrong. The error count must rise
                       ' and Gs_Cal_String must stay empty.
                       w.sArriving = "úC" & sCal & "÷" & (iSum Xor 1).ToString("X4") & "ù" & vbCrLf
                       f.Got_Inbounds("")
                       Assert.Equal(iErr + 1, Gi_Err_Large_Block_CS)
                       Assert.Equal("", Gs_Cal_String)

                       ' An SD dump read in block mode, a sub-block start in it: each read is added to the block once, in order.
                       Gb_Large_Block_Mode = True : Gs_Large_Block = ""
                       ' The block arrives in two reads. The "ú" inside the first read must not
                       ' start a new frame, and each piece is added once.
                       w.sArriving = "öøAú1" : f.Got_Inbounds("")
                       w.sArriving = "2õ" : f.Got_Inbounds("")
                       Assert.Equal("öøAú12õ", Gs_Large_Block)
                       f.Dispose()
                   End Sub)
        Finally
            moComm = oComm
            ' The inbound, calibration and block-mode globals this test sets are cleared, so later
            ' tests start from zero.
            Array.Clear(Gi_Inbound, 0, Gi_Inbound.Length) : Array.Clear(Gi_Inbound_RW, 0, Gi_Inbound_RW.Length)
            Array.Clear(Gi_Calibration_Val_, 0, Gi_Calibration_Val_.Length)
            Gi_Main_Version = 0 : Gs_Cal_String = ""
            Gb_Large_Block_Mode = False : Gb_EOB_Large_Block = False : Gs_Large_Block = ""
        End Try
    End Sub

    <Fact>
    Public Sub SdReadThatIsNeverAnsweredGivesUpAfterTenTriesEachAskingForEveryBlock()
        Dim oComm As Object = moComm
        ' With 101 ticks a read, each read alone passes the 100-tick wait, so every try times out
        ' on its first read.
        Dim w As New Wire With {.iTicks_Per_Read = 101}
        moComm = w
        Try
            UI.Run(Sub()
                       ' The console stays silent, so each try waits out its 100 ticks for the end marker.
                       Assert.Equal(Replace(Space(10), " ", "CRC Fail!"), Read_SD_Blocks(Gi_SD_ADD_TEST_RUN_PROFILE, 10))
                       Assert.Equal(10, Text.RegularExpressions.Regex.Matches(w.sSent, "úúT").Count)
                       ' In each try, "1111111111" asks for all 10 blocks again, not only the ones
                       ' still missing.
                       Assert.Equal(10, Text.RegularExpressions.Regex.Matches(w.sSent, "úúT00000101 010 1111111111\d{8} ù").Count)
                   End Sub)
        Finally
            moComm = oComm
        End Try
    End Sub

    <Fact>
    Public Sub SaveToConsoleBehindASaveThatNeverEndsReportsThatNothingWasSent()
        UI.Run(Sub()
                   ' The 100 ms counter runs fast, so the wait for the earlier save runs out at once.
                   Dim t As New System.Windows.Forms.Timer With {.Interval = 10}
                   ' The counter gains 100 every 10 ms, so any wait measured on it ends within a
                   ' tick or two.
                   AddHandler t.Tick, Sub() Gl_100ms_Counter += 100
                   ' This flag makes it look as if an earlier save is still running, so
                   ' Save2Console has to wait for it and then give up.
                   Gb_Still_Saving_2_Console = True
                   t.Start()
                   Try
                       Assert.False(Save2Console(Gi_SD_ADD_PRE_CONS_AUDIT, "Audit text", "", False))
                   Finally
                       t.Stop()
                       Gb_Still_Saving_2_Console = False : Gb_Launch_Busy_Msg = False
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub SdBlockCrc()
        ' CRC-16/CCITT-FALSE through the program's table: "123456789" gives 29B1h.
        Assert.Equal(&H29B1, Calculate_CRC16(Text.Encoding.ASCII.GetBytes("123456789"), 8))
        Dim sSector As String = ("ôProfile" & vbCrLf & "óò").PadRight(Gi_SECTOR_DATA_SIZE)
        Dim ab(Gi_SECTOR_DATA_SIZE - 1) As Byte
        For i As Integer = 0 To Gi_SECTOR_DATA_SIZE - 1
            ' Every character here has a code below 256, so AscW fits in a Byte.
            ab(i) = AscW(sSector(i))
        Next
        ' The block is the sector followed by its CRC as 4 hex digits, the form
        ' Validate_SD_Block_CRC checks.
        Dim sBlock As String = sSector & Calculate_CRC16(ab, Gi_SECTOR_DATA_SIZE - 1).ToString("X4")
        Assert.True(Validate_SD_Block_CRC(sBlock))
        ' Changing only the first character must make the CRC fail.
        Assert.False(Validate_SD_Block_CRC("X" & Mid(sBlock, 2)))
    End Sub

    <Fact>
    Public Sub SettingsFileKeepsDefaultsWhenAbsentAndReadsBackWhatIsWritten()
        UI.Run(Sub()
                   Get_Program_Config_From_File()
                   Assert.Equal("127.0.0.1:5081:5082", Gs_CFG_Target_IP & ":" & Gs_CFG_Target_Port & ":" & Gs_CFG_Listen_Port)
                   Dim sDir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
                   Directory.CreateDirectory(sDir)
                   ' The new empty folder has no settings file, so the next read must leave the
                   ' port set in memory as it is.
                   Environment.CurrentDirectory = sDir
                   Dim sUnit As String = Gs_Run_Profile(PRO_UNIT_TYPE)
                   Try
                       Gs_CFG_Target_Port = "6001"
                       Get_Program_Config_From_File()
                       Assert.Equal("6001", Gs_CFG_Target_Port)
                       Gs_Run_Profile(PRO_UNIT_TYPE) = "E"
                       Gb_dd_mm_yy = True
                       ' This writes the settings file in the new folder. The values are then
                       ' cleared, so the read that follows can only get them from that file.
                       Take_Care_of_Config_file()
                       Gs_CFG_Target_Port = "" : Gs_Run_Profile(PRO_UNIT_TYPE) = "M" : Gb_dd_mm_yy = False
                       Get_Program_Config_From_File()
                       Assert.Equal("6001", Gs_CFG_Target_Port)
                       Assert.Equal("E", Gs_Run_Profile(PRO_UNIT_TYPE))
                       ' Unit "E" read from the file must also set Gb_English_Unit.
                       Assert.True(Gb_English_Unit And Gb_dd_mm_yy)
                   Finally
                       ' The test goes back to the run folder and reads its settings again, so
                       ' later tests see the usual values.
                       Environment.CurrentDirectory = UI.RunFolder
                       Directory.Delete(sDir, True)
                       Gs_Run_Profile(PRO_UNIT_TYPE) = sUnit : Gb_dd_mm_yy = False
                       Get_Program_Config_From_File()
                   End Try
               End Sub)
    End Sub
End Class
