' Reads numbered data blocks from a connected console and parses text fetched that way.
' Read_SD_Blocks queues a read request and pumps the transmit queue and DoEvents. It gathers
' inbound text into Gs_Large_Block until an end marker arrives, then calls Parse_SD_Blocks, which
' splits the text into sub-blocks, checks each with an additive checksum and stores good ones in
' Gs_SD_100 by block number. Retries ask only for blocks still missing, using a mask of '1' and
' '0' characters; at the end each block is CRC16-checked and cut to Gi_SECTOR_DATA_SIZE. The
' remaining routines load an audit file, split paths, zero-pad numbers, fill the run profile and
' request console modes.
Imports System.IO
Imports System.Threading

Partial Module _Public
    Public Const Gc_INITIALIZING As String = "Initializing"
    ''' <summary>
    ''' Used as the millisecond pause after a TCP init in Check_4_Connection_B4_Upload.
    ''' </summary>
    Public Const Gi_FLOW_CONTROL_AUTO_CODE_TAG As Integer = 1000
    ''' <summary>
    ''' Serves both as the length each parsed sub-block is cut to and as the cap on passes through
    ''' the Parse_SD_Blocks loop.
    ''' </summary>
    Public Const Gi_BLOCK_SIZE As Integer = 512
    ''' <summary>
    ''' Compared against the requested mode by Set_Oper_Mode and Do_Start_Of_Test.
    ''' </summary>
    Public Gi_Console_Mode As Integer
    ''' <summary>
    ''' Number of run-profile lines Run_Profile_Populate tries to load into Gs_Run_Profile.
    ''' </summary>
    Public Const PRO_MAX_MEMBER As Integer = 173

    ''' <summary>
    ''' Returns the whole file text, or a string starting with "ERROR:" after showing a message box.
    ''' A "NO" result from File_Validation_Result lets the user go on; the other two known results
    ''' stop the load.
    ''' </summary>
    Public Function Get_Pre_Audit_File(sFileName As String) As String
        Dim iCnt As Integer
        Dim iError As Boolean
        Dim sTemp As String
        Dim sData(100)
        Dim iLoop As Integer
        Dim sReturn As String

        iError = False
        iLoop = 0

        sReturn = ""

        Dim sFileData = File_Validation_Result(sFileName)
        If sFileData = "NO" Then
            If MsgBoxResult.No = MsgBox("Validation String Fail...do you want to contiue anyway?", MsgBoxStyle.YesNo) Then
                iError = True
            End If
        End If
        If sFileData = "NO VALIDATION STRING" Then
            MsgBox("ERROR: No Validation String in the FILE:" & sFileName)
            iError = True
        End If

        If sFileData = "UNABLE TO READ FILE" Then
            MsgBox("ERROR: Unable to read FILE:" & sFileName)
            iError = True
        End If

        If iError = True Then
            Return "ERROR: No Pre-Console_Audit file!"
        End If

        ' The file is read twice: first line by line so the header in sData(0) can be checked,
        ' then whole for the return value.
        Dim sr As StreamReader = Nothing
        Try
            sr = New StreamReader(sFileName)
            Do While sr.EndOfStream = False
                sData(iLoop) = sr.ReadLine()
                iLoop = iLoop + 1
            Loop

            sr.Close()

            sr = New StreamReader(sFileName)
            sReturn = sr.ReadToEnd()
            sr.Close()

        Catch ex As Exception
            If sr IsNot Nothing Then sr.Close()
            MsgBox("ERROR: Unable to read FILE:" & sFileName)
            Return "ERROR: No Pre-Console_Audit file! ERROR: Unable to read FILE:" & sFileName
        End Try

        ' The header is CSV: field 1 must contain the audit-file tag text and field 2 must be
        ' exactly "1", or the load is refused.
        sTemp = Get_CSV_Member(sData(0), 1)
        If InStr(sTemp, "XC-5000 Audit File - _Version_") = 0 Then
            MsgBox("ERROR: This is not a valid XC-5000 Audit File: " & sFileName)
            Return "ERROR: No Pre-Console_Audit file! ERROR: This is not a valid XC-5000 Audit File: " & sFileName
        End If

        sTemp = Get_CSV_Member(sData(0), 2)
        If sTemp = "1" Then
        Else
            MsgBox("ERROR: Unable to parse the Audit File: " & sFileName)
            Return "ERROR: No Pre-Console_Audit file! ERROR: Unable to parse the Audit File: " & sFileName
        End If

        Return sReturn

    End Function
    ''' <summary>
    ''' Scans back from the end for the last '\' or ':' and returns what follows it. "C:\dir\a.txt"
    ''' stops at position 7 of 12 and returns Right(..., 5) = "a.txt"; with no separator iTemp
    ''' reaches 0 and the whole name comes back.
    ''' </summary>
    Public Function ExcludePathName(sName As String) As String
        Dim iTemp As Integer = Len(sName)
        Do While iTemp >= 1
            If Mid(sName, iTemp, 1) = "\" Or Mid(sName, iTemp, 1) = ":" Then
                Exit Do
            End If
            iTemp = iTemp - 1
        Loop

        Return Right(sName, Len(sName) - iTemp)

    End Function
    ''' <summary>
    ''' Same backward scan as ExcludePathName, but keeps the part up to and including the separator:
    ''' "C:\dir\a.txt" gives "C:\dir\", and a name with no separator gives "".
    ''' </summary>
    Public Function GetPathName(sName As String) As String
        Dim iTemp As Integer = Len(sName)
        Do While iTemp >= 1
            If Mid(sName, iTemp, 1) = "\" Or Mid(sName, iTemp, 1) = ":" Then
                Exit Do
            End If
            iTemp = iTemp - 1
        Loop

        Return Left(sName, iTemp)

    End Function

    ''' <summary>
    ''' Only tries to connect when Gb_Not_Connected is set, then pauses about a second while pumping
    ''' events. It does not check that the connection succeeded.
    ''' </summary>
    Public Sub Check_4_Connection_B4_Upload()
        If Gb_Not_Connected = True Then
            moComm.TCP_Init("Init")
            Application.DoEvents()
            Thread.Sleep(Gi_FLOW_CONTROL_AUTO_CODE_TAG)
            Application.DoEvents()
        End If
    End Sub
    ''' <summary>
    ''' Left-pads the number with zeros to 8 digits, so 101 becomes "00000101"; longer values are
    ''' returned unchanged. Used for the address field of read requests.
    ''' </summary>
    Public Function Format4Long(lTemp As Long) As String
        Dim sDate As String = ""
        Try
            sDate = Trim(lTemp)
        Catch ex As Exception
            Return "ERROR"
        End Try

        Do While Len(sDate) < 8
            sDate = "0" & sDate
        Loop

        Return sDate
    End Function
    ''' <summary>
    ''' Same as Format4Long but pads to 5 digits, so 42 becomes "00042".
    ''' </summary>
    Public Function Format4Int(lTemp As Long) As String
        Dim sDate As String = ""
        Try
            sDate = Trim(lTemp)
        Catch ex As Exception
            Return "ERROR"
        End Try

        Do While Len(sDate) < 5
            sDate = "0" & sDate
        Loop

        Return sDate
    End Function
    ''' <summary>
    ''' Same zero padding to 3 digits, so a block count of 10 becomes "010" in the read request.
    ''' </summary>
    Public Function Format4Char(lTemp As Long) As String
        Dim sDate As String = ""
        Try
            sDate = Trim(lTemp)
        Catch ex As Exception
            Return "ERROR"
        End Try

        Do While Len(sDate) < 3
            sDate = "0" & sDate
        Loop

        Return sDate
    End Function
    ''' <summary>
    ''' Pads with spaces on the right to 110 characters; longer text is left as it is.
    ''' </summary>
    Public Function Format4Sub_Block(sTemp) As String

        Do While Len(sTemp) < 110
            sTemp = sTemp & " "
        Loop

        Return sTemp
    End Function
    ''' <summary>
    ''' sCS is converted implicitly to Integer, and a non-numeric value returns False. The checksum
    ''' is the sum of the character codes wrapped into 0..65535, so "AB" gives 65 + 66 = 131 and
    ''' passes with sCS "00131".
    ''' </summary>
    Public Function Validate_TX_Block(sSub_Block As String, sCS As String) As Boolean
        Dim iCnt, iCS As Integer
        Dim iTX_CS As Integer

        Try
            iTX_CS = sCS
        Catch ex As Exception
            Return False
        End Try

        iCS = 0
        For iCnt = 1 To Len(sSub_Block)
            iCS = iCS + AscW(Mid(sSub_Block, iCnt, 1))
            If iCS > 65535 Then
                iCS = iCS - 65536
            End If
        Next

        If iCS = iTX_CS Then
            Return True
        Else
            Return False
        End If

    End Function
    ''' <summary>
    ''' Consumes Gs_Large_Block, which Read_SD_Blocks fills, and writes good sub-blocks into
    ''' Gs_SD_100 at the index their own block number gives. The buffer is always empty on return.
    ''' </summary>
    Public Sub Parse_SD_Blocks()

        Dim sSD_Sub_Block As String
        Dim iSubBlockNumber As Integer
        Dim iTemp As Integer
        Dim iEndOfBlock As Integer
        Dim bCS_Good As Boolean
        Dim sCS As String
        Dim sBlockNumber As String
        Dim sCheckSum As String

        sCS = " "

        iEndOfBlock = Gi_BLOCK_SIZE

        ' start looking for the start of block at the beginning of the sStreamData
        iTemp = InStr(Gs_Large_Block, sBLOCK_SD_START)
        ' Keeps only the text after the first character of the start marker; if the marker is
        ' absent InStr gives 0 and nothing is removed.
        Gs_Large_Block = Right(Gs_Large_Block, Len(Gs_Large_Block) - iTemp)

        ' Stops once 516 or fewer characters remain, or after Gi_BLOCK_SIZE passes, so a buffer
        ' with no usable markers cannot loop forever.
        Do While Len(Gs_Large_Block) > (516) And iEndOfBlock > 0
            ' keeping track of how many bytes are left in full block
            iEndOfBlock = iEndOfBlock - 1
            ' ok now Gs_Large_Block has to start with the start of block
            iTemp = InStr(Gs_Large_Block, sBLOCK_512_SD_START)
            Gs_Large_Block = Right(Gs_Large_Block, Len(Gs_Large_Block) - iTemp)
            ' find block END and move the block from Gs_Large_Block into sSD_Sub_Block.
            iTemp = InStr(Gs_Large_Block, sBLOCK_512_SD_END)
            ' The sub-block runs up to and including the first character of the end marker. The
            ' seven characters before that character are taken as a 2-digit block number and a
            ' 5-digit checksum: "4205531" means block 42, expected sum 5531.
            sSD_Sub_Block = Left(Gs_Large_Block, iTemp)
            sBlockNumber = Right(sSD_Sub_Block, 8)
            sBlockNumber = Left(sBlockNumber, 7)
            Gs_Large_Block = Right(Gs_Large_Block, Len(Gs_Large_Block) - iTemp)
            Try
                ' Only the first Gi_BLOCK_SIZE characters are checksummed and stored. A negative
                ' length from a missing marker throws, and the pass is skipped.
                sSD_Sub_Block = Left(sSD_Sub_Block, Gi_BLOCK_SIZE)
            Catch ex As Exception
                Continue Do
            End Try

            Try
                sCS = Right(sBlockNumber, 5)
                ' A non-numeric block number throws and skips the pass, so that block stays empty
                ' and is asked for again.
                iSubBlockNumber = CInt(Left(sBlockNumber, 2))
            Catch ex As Exception
                Continue Do
            End Try
            bCS_Good = Validate_TX_Block(sSD_Sub_Block, sCS)
            If bCS_Good = True Then
                ' save good block
                Gs_SD_100(iSubBlockNumber) = sSD_Sub_Block
            End If
        Loop

        If iEndOfBlock = 0 Then
            Gs_Large_Block = ""
        End If

        '' failure case: all this data is ignored.
        Gs_Large_Block = ""

        iTemp = 0

    End Sub
    ''' <summary>
    ''' Returns the data part of the blocks joined together. Blocks that never arrived add nothing,
    ''' and blocks that fail the CRC add the text "CRC Fail!" cut to the data size.
    ''' </summary>
    Public Function Read_SD_Blocks(iAddress, cNum_Blocks) As String
        Dim iBlockCnt As Integer
        Dim sTX_Block As String
        Dim bCS_Flag As Boolean
        Dim lTimeOutCounter As Long
        Dim iTimeOut As Integer
        Dim sRX_Block As String
        Dim bCS_Failure As Boolean
        Dim iNumber_of_Retries As Integer


        ' The return value doubles as the retry mask: one '1' per block still wanted, so 10 blocks
        ' start as "1111111111".
        Read_SD_Blocks = ""

        iTimeOut = 0
        bCS_Failure = False
        sRX_Block = ""

        ' blank out the large block buffer
        Gs_Large_Block = ""
        ' Held True for the whole read and reset only after the retry loop ends.
        Gb_Large_Block_Mode = True
        Gb_EOB_Large_Block = False

        bCS_Flag = False
        iNumber_of_Retries = 0
        '' do this first and then count backwards so you can see it on screen count.
        For iBlockCnt = 1 To cNum_Blocks
            Read_SD_Blocks = Read_SD_Blocks & "1"
            Gs_SD_100(iBlockCnt - 1) = ""
        Next

        '' while the CS if false, and I have less than 10 tries, redo reponse?
        '' iNumber_of_Retries handles the initial R000 on the first loop and the R001 on all the rest of the loops.
        Do While iNumber_of_Retries < 10 And bCS_Flag = False
            bCS_Failure = False
            ' A first attempt for exactly 100 blocks uses the short "t" form with no mask, e.g.
            ' "t00000101 100". Every other attempt sends "T", the address, the 3-digit count and
            ' the mask, e.g. "T00000101 010 0011111111".
            If iNumber_of_Retries = 0 And cNum_Blocks = 100 Then
                ' Use "quick" way to incrase data throughput://11/30/16
                Gs_TX_Queue(Gi.EREAD_512_QUICK) = "t" & Format4Long(iAddress) & " 100"
            Else
                Gs_TX_Queue(Gi.EREAD_512_X) = "T" & Format4Long(iAddress) & " " & Format4Char(cNum_Blocks) & " " & Read_SD_Blocks
            End If
            ' Allows 10 ticks of Gl_100ms_Counter for the request to leave the queue.
            lTimeOutCounter = Gl_100ms_Counter + 10

            Do While Len(Gs_TX_Queue(Gi.EREAD_512_X)) > 0 Or Len(Gs_TX_Queue(Gi.EREAD_512_QUICK)) > 0
                Application.DoEvents()
                ' Sent from here as well: the Timer_Main tick that reads may be the one that sends.
                Tx2_Service_including_the_Queues()
                Thread.Sleep(50)
                Application.DoEvents()
                If lTimeOutCounter < Gl_100ms_Counter Then
                    bCS_Failure = True
                    Exit Do
                End If
            Loop
            ' A timeout also counts toward the ten attempts.
            If lTimeOutCounter < Gl_100ms_Counter Then
                iTimeOut = iTimeOut + 1
                bCS_Failure = True
                iNumber_of_Retries = iNumber_of_Retries + 1
                Continue Do
            End If

            ' Allows 100 ticks for the reply to arrive.
            lTimeOutCounter = Gl_100ms_Counter + 100

            Do While Gb_EOB_Large_Block = False

                Application.DoEvents()
                Tx2_Service_including_the_Queues()
                Thread.Sleep(100)
                Application.DoEvents()
                sRX_Block = moComm.GetInbound()
                Gs_Large_Block = Gs_Large_Block & sRX_Block

                ' The end marker is looked for only in the newest chunk, not in the accumulated
                ' buffer.
                If InStr(sRX_Block, sBLOCK_SD_END) <> 0 Then
                    Gb_EOB_Large_Block = True
                End If
                ' On timeout the pending inbound data is read and thrown away and the partial
                ' buffer is cleared, so stale bytes are not parsed on the next attempt.
                If lTimeOutCounter < Gl_100ms_Counter Then
                    bCS_Failure = True
                    moComm.GetInbound() 'Magic Word
                    Gs_Large_Block = ""
                    Gi_Err_Large_Block_EOB = Gi_Err_Large_Block_EOB + 1
                    Exit Do
                End If
            Loop
            Gb_EOB_Large_Block = False

            If bCS_Failure = True Then
                iNumber_of_Retries = iNumber_of_Retries + 1
                Continue Do
            End If
            If lTimeOutCounter < Gl_100ms_Counter Then
                iTimeOut = iTimeOut + 1
                bCS_Failure = True
                Continue Do
            End If

            Parse_SD_Blocks()
            bCS_Flag = True
            ' Rebuilds the mask from Gs_SD_100: '0' for a block received, '1' for one still empty.
            ' Any '1' keeps bCS_Flag False, so the next attempt requests only those blocks.
            Read_SD_Blocks = ""
            For iBlockCnt = 1 To cNum_Blocks
                If Gs_SD_100(iBlockCnt - 1) = "" Then
                    Read_SD_Blocks = Read_SD_Blocks & "1"
                    bCS_Flag = False
                Else
                    Read_SD_Blocks = Read_SD_Blocks & "0"
                End If
            Next
            If bCS_Flag = False Then
                Gi_SD_Read_Retries = Gi_SD_Read_Retries + 1
            End If
            iNumber_of_Retries = iNumber_of_Retries + 1
            Gs_Large_Block = ""
            Thread.Sleep(100)
        Loop

        Gb_Large_Block_Mode = False
        ' A block that passed the checksum can still be replaced here by the marker text "CRC
        ' Fail!".
        For iBlockCnt = 0 To cNum_Blocks - 1
            If Validate_SD_Block_CRC(Gs_SD_100(iBlockCnt)) = False Then
                Gs_SD_100(iBlockCnt) = "CRC Fail!"
            End If
        Next

        '' Trims 508 bytes of data 
        Read_SD_Blocks = ""
        For iBlockCnt = 0 To cNum_Blocks - 1
            Read_SD_Blocks = Read_SD_Blocks & Left(Gs_SD_100(iBlockCnt), Gi_SECTOR_DATA_SIZE)
        Next


    End Function
    ''' <summary>
    ''' The last four characters are the expected CRC in hex, and the first Gi_SECTOR_DATA_SIZE
    ''' characters are the data. A block shorter than that, or one with a character code above 255,
    ''' throws while copying into the byte buffer and fails.
    ''' </summary>
    Public Function Validate_SD_Block_CRC(sSub_Block) As Boolean
        Dim iCnt As Integer
        Dim iCRC16Buffer(1000000) As Byte
        Dim iResult As Integer
        Dim sCS As String
        Dim iCS As Integer

        iResult = Gi_SECTOR_DATA_SIZE
        sCS = Right(sSub_Block, 4)
        iCS = Convert4HEX2int(sCS)

        Try
            For iCnt = 1 To iResult
                iCRC16Buffer(iCnt - 1) = AscW(Mid(sSub_Block, iCnt, 1))
            Next
        Catch ex As Exception
            Return False
        End Try

        ' The second argument is the last index, not a length, because Calculate_CRC16 loops
        ' inclusively from 0.
        iResult = Calculate_CRC16(iCRC16Buffer, iResult - 1)

        If iCS = iResult Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' A table-driven 16-bit CRC that starts at &amp;HFFFF and processes the high byte first.
    ''' l_Array_Len is the last index processed, inclusive.
    ''' </summary>
    Public Function Calculate_CRC16(c_Data_Block() As Byte, l_Array_Len As Long) As Integer
        Dim i_CRC_Table(256) As Integer
        Dim i_CRC_Result As Integer
        Dim cl_Loop_Counter As Long
        Dim s_Get_Lookup_Table_CRC16 As String
        Dim si_Temp_Cal As String
        '    input c_data_block is expected to be a zero based array same as C++

        s_Get_Lookup_Table_CRC16 = Get_Lookup_Table_CRC16()
        For cl_Loop_Counter = 0 To 255
            ' Each table entry takes 8 characters of the lookup string; characters 3 to 6 are
            ' parsed as four hex digits.
            si_Temp_Cal = Left(s_Get_Lookup_Table_CRC16, 8)
            si_Temp_Cal = Mid$(si_Temp_Cal, 3, 4)
            i_CRC_Table(cl_Loop_Counter) = Convert4HEX2int(si_Temp_Cal)
            s_Get_Lookup_Table_CRC16 = Right(s_Get_Lookup_Table_CRC16, Len(s_Get_Lookup_Table_CRC16) - 8)
        Next

        i_CRC_Result = &HFFFF
        For cl_Loop_Counter = 0 To l_Array_Len
            ' Each byte is XORed with the high byte of the running CRC to pick a table entry,
            ' which is then XORed with the low byte shifted up.
            i_CRC_Result = ((i_CRC_Result And 255) << 8) Xor i_CRC_Table((i_CRC_Result >> 8) Xor (c_Data_Block(cl_Loop_Counter) And 255))
        Next
        Calculate_CRC16 = i_CRC_Result

    End Function
    Public Sub Get_Test_Run_Profile()
        Dim sBlock As String
        ' Reads 10 blocks starting at address 101 and parses them as the run profile.
        sBlock = Read_SD_Blocks(101, 10)
        Run_Profile_Populate(sBlock)
    End Sub

    ''' <summary>
    ''' Fills Gs_Run_Profile and sets Gb_English_Unit from it. Any exception, such as a missing end
    ''' marker making Left get a length of -1, shows a message and loads Gs_Default_Profile instead.
    ''' </summary>
    Public Sub Run_Profile_Populate(sTemp As Object)
        Dim iCnt As Integer = 0
        Dim iEOP As Integer
        Dim sSpare As String
        Dim sLine As String = ""

        Try
            If sTemp = "" Then
                Exit Sub
            End If

            ' Trim all data before Start of text marker
            iCnt = InStr(sTemp, Gs_START_OF_TXT_MARKER)
            sTemp = Right(sTemp, Len(sTemp) - iCnt)

            ' Trim END of text data
            iCnt = InStr(sTemp, Gs_END_OF_TXT_MARKER)
            sTemp = Left(sTemp, iCnt - 1)

            ' Load up the Run Profile into Array.
            iCnt = 0
            Do While iCnt < PRO_MAX_MEMBER
                ' Each line must end in a line feed. Left(iEOP - 2) drops the line feed and the
                ' character before it, and Right(Len - 5) drops a 5-character prefix. When no line
                ' feed remains, the exception stops the loop.
                iEOP = InStr(sTemp, vbLf)
                Try
                    sLine = Left(sTemp, iEOP - 2)
                    sTemp = Right(sTemp, Len(sTemp) - iEOP)
                Catch ex As Exception
                    iCnt = PRO_MAX_MEMBER
                End Try
                Gs_Run_Profile(iCnt) = Right(sLine, Len(sLine) - 5)
                sSpare = Gs_Run_Profile(iCnt)
                iCnt = iCnt + 1
            Loop
            ' Any unit value other than "M", including an empty one, selects English units.
            If Gs_Run_Profile(PRO_UNIT_TYPE) = "M" Then
                Gb_English_Unit = False
            Else
                Gb_English_Unit = True
            End If

        Catch ex As Exception
            MsgBox("Unable to get Run-Profile from console...")
            Run_Profile_Get(Gs_Default_Profile)
        End Try
    End Sub
    ''' <summary>
    ''' Strips text through the second occurrence of the start marker and everything from the end
    ''' marker on. Errors are silently ignored.
    ''' </summary>
    Public Sub Pre_Console_Populate(sTemp As Object)
        Dim ex As Exception
        Dim iCnt As Integer = 0

        sTemp = Trim(sTemp)
        If sTemp = "" Then
            Exit Sub
        End If

        Try
            ' Trim all data before Start of text marker
            iCnt = InStr(sTemp, Gs_START_OF_TXT_MARKER)
            sTemp = Right(sTemp, Len(sTemp) - iCnt)

            ' Trim to Start of text marker
            iCnt = InStr(sTemp, Gs_START_OF_TXT_MARKER)
            sTemp = Right(sTemp, Len(sTemp) - iCnt)

            ' Trim END of text data
            iCnt = InStr(sTemp, Gs_END_OF_TXT_MARKER)
            sTemp = Left(sTemp, iCnt - 1)

        Catch ex

        End Try


    End Sub
    Public Sub Set_Oper_Mode_With_Retries(iTemp)
        Gi_Mode_To_Get_To = iTemp
        ' Only records the target mode and the value 50; Tx2_Service_including_the_Queues sends it
        ' until the console reports that mode.
        Gi_Mode_To_Get_To_Active = 50
    End Sub
    ''' <summary>
    ''' Does nothing while Gi_Auto_Set_Mode_Delay is positive or the console is already in the
    ''' requested mode. Otherwise it queues "M" plus the mode, e.g. "M3", and spins on DoEvents with
    ''' no timeout until other code empties that queue slot.
    ''' </summary>
    Public Sub Set_Oper_Mode(iTemp)
        Dim iCnt As Integer = 0

        If Gi_Auto_Set_Mode_Delay > 0 Then
            Exit Sub
        End If

        If Gi_Console_Mode <> iTemp Then
            Gs_TX_Queue(Gi.ESET_MODE) = "M" & CStr(iTemp)
            Do While Len(Gs_TX_Queue(Gi.ESET_MODE)) > 0
                Application.DoEvents()
            Loop
        End If

    End Sub
    ''' <summary>
    ''' Acts only in setup mode. It asks for paused mode, waits 7 counter ticks, then queues "R" and
    ''' waits up to 20 ticks for Gi_Last_Good_PC_Block to differ from its earlier value. It returns
    ''' whether or not the value changed.
    ''' </summary>
    Public Sub Do_Start_Of_Test()
        Dim iCnt As Integer
        Dim lTimeOutCounter As Long

        lTimeOutCounter = Gl_100ms_Counter

        If Gi_Console_Mode = Gi_MODE_SETUP Then
            ' Step 1 : Init(how about just send a "I" once and let the main screen do the re-tries)
            Gs_Busy_Msg = Gc_INITIALIZING
            Gb_Launch_Busy_Msg = True
            Set_Oper_Mode_With_Retries(Gi_MODE_PAUSED)

            lTimeOutCounter = lTimeOutCounter + 7
            Do While lTimeOutCounter > Gl_100ms_Counter
                Application.DoEvents()
            Loop

            ' goose the Run-Profile flag by reading the Last Good Profile Block
            iCnt = Gi_Last_Good_PC_Block
            Gs_TX_Queue(Gi.EREAD_PC) = "R"
            Do While Len(Gs_TX_Queue(Gi.EREAD_PC)) > 0
                Application.DoEvents()
            Loop

            lTimeOutCounter = Gl_100ms_Counter + 20

            Do While Gi_Last_Good_PC_Block = iCnt

                Application.DoEvents()
                If lTimeOutCounter < Gl_100ms_Counter Then
                    Exit Do
                End If

            Loop


        End If


    End Sub


End Module
