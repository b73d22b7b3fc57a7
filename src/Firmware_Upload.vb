' Flashes firmware from an Intel HEX file to a device over the moComm TCP link. processHexFile
' loads the file into the 255-filled image abArray and flags each 64-byte block that holds data in
' indexBlock. It also copies the first eight bytes to firstaddress and writes a jump over bytes
' 0-3. Upload_Firmware sets firstaddress, parses the file, then resets the console and sends 0xC1
' until the device answers with J or K. sendCodeUpdateData then sends each flagged block as a
' checksummed 69-byte packet and waits for K, and Update_Upload turns its call count into the
' percentage in Gs_Firmware_Upload_Status.
Imports System.IO
Imports System.Threading
Public Class Firmware_Upload

    Dim firstaddress As Int32
    ''' <summary>
    ''' Flash image indexed by byte address; processHexFile fills it with 255 first, so bytes no
    ''' record writes go out as 255.
    ''' </summary>
    Dim abArray(1311072) As Byte
    ''' <summary>
    ''' One flag per 64-byte block, where block n covers n*64 to n*64+63, and 1 means the block is
    ''' sent. The 2049 entries reach address 131135, so a data record above that makes
    ''' processHexFile throw.
    ''' </summary>
    Dim indexBlock(2048) As Byte
    ''' <summary>
    ''' Counts Update_Upload calls; it is reset at the start of sendCodeUpdateData and is the
    ''' numerator of the progress percentage.
    ''' </summary>
    Dim i_K_Counter As Integer = 0
    ''' <summary>
    ''' Denominator of the progress percentage; sendCodeUpdateData adds the flagged-block count to
    ''' it.
    ''' </summary>
    Dim Gi_Max_Line As Integer = 0
    ''' <summary>
    ''' Caps both the 0xC1 handshake tries and the send tries for each block.
    ''' </summary>
    Const Gi_PROG_TRIES As Integer = 10
    ''' <summary>
    ''' Inbound text buffer shared by the handshake wait and the per-block acknowledgement waits; it
    ''' is cleared before each wait.
    ''' </summary>
    Dim s_Prog As String = ""

    ''' <summary>
    ''' Read once when the object is built, so a later change to Gs_Firmware_File does not reach
    ''' processHexFile.
    ''' </summary>
    Dim FILE_NAME As String = Gs_Firmware_File

    Public Sub New()

    End Sub
    ''' <summary>
    ''' Sends M1 framed by s_BLOCK_PC_START, its Cal_CheckSum result, s_BLOCK_PC_END and CR LF.
    ''' </summary>
    Public Sub Clear_Run()
        Dim bootCmdStr, boot_Cmd_Full_Str As String
        bootCmdStr = "M1"
        boot_Cmd_Full_Str = s_BLOCK_PC_START & bootCmdStr & Cal_CheckSum(bootCmdStr) & s_BLOCK_PC_END & vbCrLf

        Call moComm.TCP_Send_Cmd_Quick(boot_Cmd_Full_Str)



    End Sub

    ''' <summary>
    ''' Primary timers stay off during the upload and are turned back on after a failed handshake or
    ''' a successful transfer.
    ''' </summary>
    Sub Upload_Firmware()
        Dim b_Again As Boolean
        Dim Temp As Integer
        Dim Protection_Byte As Integer = 0
        Dim t As Long

        b_Again = False
        Temp = 200
        Gb_Primary_Timers_Enable = False

        ' Must be set before processHexFile, which copies the reset bytes here: &H20000 - 200 =
        ' 130872, so the eight bytes fill 130872-130879, the last bytes of block 2044.
        firstaddress = &H20000 - Temp
        b_Again = True
        Dim readInput As String

        '**************** do only once ******************
        If Not (processHexFile() = 1) Then
            Gs_Firmware_Upload_Status = "Not Found: " & CStr(Protection_Byte)
            Log_Events("Not Found: " & CStr(Protection_Byte))
        Else
            Do While (Protection_Byte < Gi_PROG_TRIES)
                Gb_Prog_Mode = True
                Protection_Byte += 1
                Console_Reset()
                Application.DoEvents()
                Thread.Sleep(500)
                Application.DoEvents()
                ' Drains whatever arrived during the reset so that stale text is not read as the
                ' answer to 0xC1.
                s_Prog = moComm.GetInbound() 'Get any inbound date before clear
                s_Prog = ""
                moComm.TCP_Send_Byte(193) '0xC1
                ' Waits for any inbound text, giving up after 20 counts of Gl_100ms_Counter;
                ' DoEvents keeps the UI message loop running while the loop spins.
                t = [Gl_100ms_Counter] + 20
                s_Prog = ""
                Do While Len(s_Prog) = 0
                    Application.DoEvents()

                    s_Prog = moComm.GetInbound()
                    If t < [Gl_100ms_Counter] Then
                        Exit Do
                    End If
                Loop
                readInput = s_Prog
                s_Prog = ""
                ' InStr returns a position or 0, so the Or of the two positions is non-zero when J
                ' or K appears anywhere in the reply.
                If ((InStr(readInput, "J") Or InStr(readInput, "K")) <> 0) Then
                    Gs_Firmware_Upload_Status = "Found J"
                    ' IF ALREADY IN PROG MODE LEAVE NOW
                    b_Again = False
                    Exit Do
                End If
                Gs_Firmware_Upload_Status = "Not Found: " & CStr(Protection_Byte)
                Log_Events("Not Found: " & CStr(Protection_Byte))
                Threading.Thread.Sleep(500)
            Loop
            ' b_Again is still True only when no try got J or K; the transfer is then skipped and
            ' Gb_Prog_Mode is left True.
            If b_Again Then
                Gb_Primary_Timers_Enable = True
            Else
                Gs_Firmware_Upload_Status = ""

                ' After the last block the console is reset again, then the code either reconnects
                ' or stores Label_Now's text in Gs_FW_Uploaded_Re_Connect_Flag.
                If sendCodeUpdateData() = 1 Then
                    Update_Upload("Good!")
                    Application.DoEvents()
                    Thread.Sleep(500)
                    Application.DoEvents()
                    Console_Reset()
                    Application.DoEvents()
                    Thread.Sleep(500)
                    Application.DoEvents()
                    MsgBox("Firmware upload successful.")
                    If Gb_Not_Connected Then
                        WelteTra.Connect_2_Console()
                    Else
                        Gs_FW_Uploaded_Re_Connect_Flag = WelteTra.Label_Now.Text
                        WelteTra.TextBox_Upload.Text = ""
                    End If
                Else
                    Update_Upload("Bad!")
                    ' End stops the process here, so the two lines after this If run only after a
                    ' successful transfer.
                    MsgBox("Firmware upload failed...You must click OK to exit program.")
                    Console_Reset()
                    End
                End If
                Gb_Primary_Timers_Enable = True
                Gb_Prog_Mode = False
            End If
        End If
    End Sub


    ''' <summary>
    ''' Sends the flagged blocks in ascending order and returns 1 if each got a K. At the first
    ''' block with no K in ten tries it returns -10 if the last try saw N, else -20.
    ''' </summary>
    Private Function sendCodeUpdateData() As Integer
        Dim ReadChar As Integer
        Dim readArray(1) As Byte
        Dim SendChar() As Byte = {193}
        Dim sSend(10) As Byte
        Dim sData(69) As Byte
        Dim ARRAY_POINT2 As Integer = 0
        Dim b_Unknown As Boolean = True
        Dim i_Bootload_Attempt As Integer = 0
        Dim sRead As String
        Dim time_Out As Long
        Dim i_Protection_Byte As Integer
        Dim i, x As Integer

        sRead = moComm.GetInbound
        i_K_Counter = 0
        ' Gi_Max_Line is not reset here, so the count is added to any earlier total.
        For i = LBound(indexBlock) To UBound(indexBlock)
            If (indexBlock(i) = 1) Then
                Gi_Max_Line = Gi_Max_Line + 1
            End If
        Next

        For i = LBound(indexBlock) To UBound(indexBlock)

            i_Disconnection_Delay = 0
            If (indexBlock(i) = 1) Then
                For x = LBound(sData) To UBound(sData)
                    sData(x) = 255
                Next
                ' Bytes 0-2 hold the block's start address big-endian and byte 3 the length 64;
                ' for example, block 5 starts at 320, giving 0, 1, 64.
                ReadChar = i * 64
                sData(0) = Int(Val(ReadChar / 65536))
                ReadChar = ReadChar Mod 65536
                sData(1) = Int(Val(ReadChar / 256))
                ReadChar = ReadChar Mod 256
                sData(2) = CInt(ReadChar)
                sData(3) = 64
                ' Copies the block's 64 image bytes into bytes 4-67. Byte 68 is then replaced by
                ' the checksum, and byte 69 is not sent.
                For x = 4 To UBound(sData)
                    sData(x) = abArray(i * 64 + x - 4)
                Next

                'CHECKSUM 
                Dim u_Sum As Integer
                ' The running sum of bytes 0-67 stays congruent mod 256 and within 0-256, so byte
                ' 68 makes all 69 bytes sum to a multiple of 256. For example, a total of 500
                ' leaves u_Sum at 244, so byte 68 is 12.
                u_Sum = 0
                For x = 0 To 67
                    u_Sum = u_Sum + sData(x)
                    If u_Sum > 256 Then
                        u_Sum = u_Sum - 256
                    End If
                Next
                sData(68) = Val((256 - u_Sum) Mod 256)

                ' ************************************************************************************* SEND PACKE HERE 
                For x = 0 To 68
                    ' GByt_Temp is the global send buffer, and only its first 69 bytes go out.
                    GByt_Temp(x) = sData(x)
                    ARRAY_POINT2 += 1
                Next x

                b_Unknown = True
                i_Bootload_Attempt = 0
                Do While (i_Bootload_Attempt < Gi_PROG_TRIES)
                    i_Bootload_Attempt = i_Bootload_Attempt + 1

                    Call moComm.TCP_Send_Binary(GByt_Temp, 69)

                    s_Prog = "" 'Clear debug before new data read
                    time_Out = Gl_100ms_Counter + 20
                    ' Each poll replaces s_Prog with the latest inbound chunk, so the K must
                    ' arrive within one chunk; the wait ends on K or after 20 counts.
                    Do While ((InStr(s_Prog, "K")) = 0)
                        Application.DoEvents()
                        s_Prog = moComm.GetInbound()
                        If Len(s_Prog) > 0 Then
                            i_Protection_Byte = Len(s_Prog)
                        End If
                        If time_Out < Gl_100ms_Counter Then
                            Exit Do
                        End If
                    Loop
                    ' The clock is checked again instead of the reply: past the deadline the reply
                    ' is judged N or unknown, and before it the loop can only have ended on K.
                    If time_Out < Gl_100ms_Counter Then
                        If ((InStr(s_Prog, "N"))) Then
                            sRead = "N"
                        Else
                            sRead = ""
                        End If
                    Else
                        sRead = "K"
                    End If


                    s_Prog = ""
                    If sRead = "N" Then
                        Update_Upload("pic send 'check sum failed' response")
                        Log_Events("pic send 'check sum failed' response")
                        ' Only the return value is set here; retries go on, and this value is
                        ' returned if no later try gets K.
                        sendCodeUpdateData = -10
                    ElseIf sRead = "K" Then
                        Update_Upload(" ")
                        b_Unknown = False
                        Exit Do
                    Else
                        Update_Upload("  Error!!! no 'k' response from pic->" & CStr(readArray(0)) & "   sRead=" & sRead)
                        Log_Events("  Error!!! no 'k' response from pic->" & CStr(readArray(0)) & "   sRead=" & sRead)
                        sendCodeUpdateData = -20
                    End If
                Loop
                ' A block that no try got a "K" for fails the whole upload.
                If b_Unknown Then
                    Update_Upload("Fail Trying to upload!")
                    Return sendCodeUpdateData
                End If
            End If
        Next
        sendCodeUpdateData = 1
    End Function
    ''' <summary>
    ''' Reads records until the end of the file or a type 1 record, then closes the reader and
    ''' returns 1.
    ''' </summary>
    Public Function processHexFile() As Integer
        Dim extendedAddress As Integer
        Dim lineString As String
        Dim address As Integer
        Dim extended_Address As Byte
        Dim i As Integer
        Dim dataLen As Integer
        Dim dataPointer As Integer
        Dim sTemp As String = FILE_NAME
        Dim asciiArray(4096) As Integer, byteArray(4096) As Integer, memArray(4096) As Integer
        Dim objReader As New System.IO.StreamReader(FILE_NAME)


        For i = LBound(abArray) To UBound(abArray)
            abArray(i) = 255
        Next

        For i = LBound(indexBlock) To UBound(indexBlock)
            indexBlock(i) = 0
        Next

        extended_Address = 0
        Do While objReader.Peek() <> -1
            lineString = objReader.ReadLine()
            dataLen = Len(lineString)
            For i = 0 To (dataLen - 1)
                ' asciiArray(i) holds character i+1, so index 0 is the leading colon and hex
                ' digits start at 1.
                asciiArray(i) = Asc(Mid(lineString, i + 1, 1))
            Next i

            sTemp = Chr(asciiArray(1))
            For i = 1 To dataLen
                ' Only uppercase hex converts correctly: '0'-'9' subtract 48 and 'A'-'F' subtract
                ' 55, so 'C' (67) becomes 12.
                If asciiArray(i) < 58 Then
                    byteArray(i) = asciiArray(i) - 48
                Else
                    byteArray(i) = asciiArray(i) - 55
                End If
            Next

            ' Digits 1-2 give the byte count, 3-6 the 16-bit address and 7-8 the record type.
            dataLen = byteArray(1) * 16 + byteArray(2)
            memArray(0) = dataLen
            memArray(1) = byteArray(3) * 16 + byteArray(4)
            memArray(2) = byteArray(5) * 16 + byteArray(6)
            memArray(3) = byteArray(7) * 16 + byteArray(8)

            dataPointer = 9
            ' Reads dataLen + 1 bytes, so the record's own checksum lands in memArray(dataLen + 4)
            ' and is never checked.
            For i = 0 To dataLen

                memArray(i + 4) = byteArray(dataPointer) * 16
                dataPointer = dataPointer + 1
                memArray(i + 4) = memArray(i + 4) + byteArray(dataPointer)
                dataPointer = dataPointer + 1
            Next i

            Select Case memArray(3)
                ' Data records are stored only while the last type 4 record did not select an
                ' upper region, &H200000 and above (ID locations, config &H300000, EEPROM &HF00000).
                ' Records in those regions are dropped.
                Case 0 : If extended_Address = 0 Then
                        ' The current extension is added to the offset; for example, after a type
                        ' 4 record with data 00 01, offset &H0010 is stored at 65552.
                        address = memArray(1) * 256 + memArray(2) + extendedAddress
                        For i = 0 To dataLen - 1
                            abArray(address + i) = CByte(memArray(i + 4))
                        Next i
                        Dim tData As Integer
                        ' Flags every block the record touches; 32 bytes at 48 span 48-79, which
                        ' marks blocks 0 and 1.
                        For tData = address \ 64 To (address + dataLen - 1) \ 64
                            indexBlock(tData) = 1
                        Next
                    End If
                Case 1 : Exit Do

                Case 2 : 'extensive addressing
                    Update_Upload("hex seg reecord")
                    ' Segment base: data 10 00 gives &H1000 * 16 = 65536.
                    extendedAddress = ((memArray(4) * 256) + memArray(5)) * 16

                Case 4 : 'extensive addressing
                    ' Data byte 2 supplies address bits 16-23 and data byte 1 is added times 256;
                    ' the usual 00 20 gives &H200000, which turns storing off.
                    extendedAddress = (memArray(4) * 256) + (memArray(5) * 256 * 256)
                    If extendedAddress >= &H200000 Then
                        extended_Address = 1
                    Else
                        extended_Address = 0
                    End If

            End Select
        Loop

        ' Runs only when block 0 holds data. The first eight bytes are copied to firstaddress, and
        ' block 2044 is flagged so that they are sent.
        If indexBlock(0) = 1 Then
            abArray(firstaddress) = abArray(0)
            abArray(firstaddress + 1) = abArray(1)
            abArray(firstaddress + 2) = abArray(2)
            abArray(firstaddress + 3) = abArray(3)
            abArray(firstaddress + 4) = abArray(4)
            abArray(firstaddress + 5) = abArray(5)
            abArray(firstaddress + 6) = abArray(6)
            abArray(firstaddress + 7) = abArray(7)

            Dim iTemp As Integer
            iTemp = (firstaddress - (firstaddress Mod 64)) / 64
            indexBlock(iTemp) = 1

            Dim iAddress As Integer
            ' Bytes 0-3 become a PIC18-style GOTO to firstaddress + 8: word-address bits 0-7, then
            ' 239, then bits 8-15, then 240 plus bits 16-19. For 130880 this gives 160, 239, 255,
            ' 240.
            iAddress = firstaddress + 8
            Dim B_HI As Byte
            Dim B_MID As Byte
            Dim B_LO As Byte
            B_HI = (iAddress >> 17) Mod 256
            B_MID = (iAddress >> 9) Mod 256
            B_LO = (iAddress >> 1) Mod 256
            abArray(0) = B_LO
            abArray(1) = 239
            abArray(2) = B_MID
            abArray(3) = 240 + B_HI

        End If
        objReader.Close()

        Return 1
    End Function

    ''' <summary>
    ''' Counts this call and writes sTemp with the rounded share of i_K_Counter over Gi_Max_Line;
    ''' for example, 25 of 50 gives Int(50.5) = 50%.
    ''' </summary>
    Sub Update_Upload(ByVal sTemp)
        i_K_Counter = i_K_Counter + 1
        Gs_Firmware_Upload_Status = sTemp & "  " & Int(Val(CDbl(i_K_Counter / Gi_Max_Line) * 100 + 0.5)) & "%" & vbCrLf
    End Sub

End Class
