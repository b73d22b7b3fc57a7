' Decodes framed text blocks pulled from the moComm link into global tables. Got_Inbounds reads
' one chunk and keeps only the frame that starts at the last start marker. It then checks that
' frame's decimal checksum, splits the payload into 4-digit fields, and routes them by block type
' into Gi_Inbound, Gi_Inbound_RW or the sSD_Data rows. Frames carrying the 512 end marker go
' instead to Parase_Large_Block, which checks a 16-bit hex checksum and stores memory or
' calibration strings using the hex helpers at the end. Calls share state through globals, notably
' Gb_Skip_Inbound_Once, which one call sets so that the next call drains the input.
Imports System.Threading
Imports System.Threading.Thread


Partial Public Class WelteTra
    Inherits System.Windows.Forms.Form

#Region "Parsing Inbound Comm messages"


    Public Function Got_Inbounds(ByVal sWhat2Do As Object) As Boolean

        ' Persists across calls; it counts good blocks dropped while the busy message reads
        ' "Connecting" and is reset once a block is accepted.
        Static i_Recount_Counter As Integer
        Dim i, j, k, iLen, iTmp As Integer
        Dim iCalc_CS, iSent_CS As Integer
        ' Holds up to 111 decoded fields; a frame with more makes the store in the decode loop
        ' throw, and decoding stops there.
        Dim ai_Temp(110) As Integer
        Dim iMode As Integer
        Dim sTemp1, sTemp, sHold, sInbound As String
        Dim i_Type As Integer
        Dim LastScan_Byte, FirstScan_Byte As Integer
        Dim iLast_Frame As Integer
        Dim b_OK_2_Rep_Form As Boolean = False
        Dim iGot_It As Boolean


        Got_Inbounds = False


        i = 0
        sHold = ""
        ' Set by an earlier call that found the newest frame incomplete; this call reads and
        ' discards what is buffered, waits, and reads again so the next call starts from fresh
        ' input.
        If Gb_Skip_Inbound_Once Then
            Gb_Skip_Inbound_Once = False
            sInbound = moComm.GetInbound

            Application.DoEvents()
            ' The pause follows the clock's seconds, from 200 ms at second 0 to 790 ms at second
            ' 59.
            Sleep(Now.Second * 10 + 200)
            Application.DoEvents()
            sInbound = moComm.GetInbound
            iGot_It = False
            GoTo JustPath

        End If

        ' Get_Inbound is called before the request is checked, so in CLEAR_INPUT_BUFFER mode its
        ' chunk is dropped along with the one read after the pause.
        sInbound = Get_Inbound()
        If sWhat2Do = "CLEAR_INPUT_BUFFER" Then
            Gs_Large_Block = ""
            Gs_Got_Inbounds_What2Do = ""
            Application.DoEvents()
            Threading.Thread.Sleep(500)
            Application.DoEvents()
            sInbound = moComm.GetInbound   'moComm  0.4
            Gb_Skip_Inbound_Once = False
            iGot_It = False
            GoTo JustPath
        End If


        Gi_Comm_Debug_1 = Len(sInbound)
        If Len(sInbound) > 0 Then
            ' In large-block mode chunks are only concatenated, and the end flag is raised when a
            ' chunk holds the SD end marker; no decoding happens here.
            If Gb_Large_Block_Mode Then
                Gi_Comm_Debug_3 = Gi_Comm_Debug_3 + 1
                Gs_Large_Block = Gs_Large_Block & sInbound
                If InStr(sInbound, sBLOCK_SD_END) Then
                    Gb_EOB_Large_Block = True
                End If
                iGot_It = False
                GoTo End_of_ISR_3

            End If

            Gi_Comm_Debug_4 = Gi_Comm_Debug_4 + 1

            sHold = sHold & sInbound
            Gi_Comm_Debug_2 = Len(sHold)

        Else
            iGot_It = False

            GoTo End_of_ISR_3
        End If

        ' Both markers must arrive in this one chunk; since sHold starts empty on every call, a
        ' frame split across reads is dropped rather than carried over.
        If InStr(sHold, s_BLOCK_PC_START) = 0 Or InStr(sHold, s_BLOCK_PC_END) = 0 Then
            Gi_Comm_Debug_5 = Gi_Comm_Debug_5 + 1
            iGot_It = False
            GoTo JustPath
        End If
        'OK 3 - 52 long datablock
        Try
            'thought may want to trash all after P stamp then got
            For i = Len(sHold) To 1 Step -1
                ' Scanning from the end finds the last start marker, so older partial frames
                ' before it are cut off.
                If Mid$(sHold, i, 1) = s_BLOCK_PC_START Then
                    Gi_Comm_Debug_6 = Gi_Comm_Debug_6 + 1
                    Exit For
                End If

            Next i
            ' For example, a 60-character sHold with its last start marker at 21 keeps
            ' Right$(sHold, 40).
            sHold = Microsoft.VisualBasic.Right$(sHold, Len(sHold) - i + 1)
            Gi_Comm_Debug_7 = Gi_Comm_Debug_7 + 1

        Catch ex As Exception
            Gi_Comm_Debug_8 = Gi_Comm_Debug_8 + 1
            iGot_It = False
            GoTo End_of_ISR_3
        End Try


        'at this point sHold starts with S

        LastScan_Byte = InStr(sHold, s_BLOCK_PC_END)
        ' The only end marker lies before the last start marker, so the newest frame is
        ' incomplete; the skip flag makes the next call drain the input instead of parsing.
        If LastScan_Byte = 0 Then
            Gi_Comm_Debug_9 = Gi_Comm_Debug_9 + 1
            Gb_Skip_Inbound_Once = True
            iGot_It = False
            GoTo JustPath
        End If


        ' A frame with the 512 end marker is a large block with its own hex checksum and is
        ' handled entirely by Parase_Large_Block.
        If InStr(sHold, sBLOCK_512_SD_END) Then
            Parase_Large_Block(sHold)
            iGot_It = False
            GoTo JustPath
        End If

        Gi_Comm_Debug_10 = Gi_Comm_Debug_10 + 1


        '1 123 456 <CR> had a bad bite in middle from serial buffer & errors twice
        ' char 6 gooped up  from <LF> changing to 138


        'at next step we got a string that has the correct S and E marks
        iSent_CS = 0
        ' Assumed layout: start marker at 1, payload at 2 to iLen-1, four checksum digits at iLen
        ' to iLen+3, one more character, then the end marker. With the end marker at 60, iLen is
        ' 55, chars 2-54 are summed and the checksum is read from 55-58.
        iLen = LastScan_Byte - 5  'was -5
        For i = 2 To iLen - 1 ' 97  'was 90
            iSent_CS = iSent_CS + Asc(Mid(sHold, i, 1))
            If iSent_CS > 9999 Then iSent_CS = iSent_CS - 10000 'This resets Checksum for 512 per Tortario 2/8/09
        Next i

        ' The sender sends the 10000-complement of the running sum; a sum of 1234 must arrive as
        ' 8766.
        iSent_CS = 10000 - iSent_CS   '9/21/08

        ' When the loop ends, i equals iLen, so this reads the four checksum digits; Val stops at
        ' the first non-digit.
        j = Val(Mid$(sHold, i, 4))
        If j <> iSent_CS Then
            Gi_Comm_Debug_11 = Gi_Comm_Debug_11 + 1
            Gi_Err_Stream_Data_CS = Gi_Err_Stream_Data_CS + 1
            Log_Events("CS Failure - Sent:" & j & "   Cal:" & iSent_CS)
            Log_Events(sHold)
            iGot_It = False
            GoTo JustPath
        End If


        ' While connecting, two valid blocks in a row are dropped and the third is accepted,
        ' because acceptance resets the counter.
        If Gs_Busy_Msg = "Connecting" And i_Recount_Counter < 2 Then
            i_Recount_Counter = i_Recount_Counter + 1
            iGot_It = False
            GoTo JustPath
        End If
        i_Recount_Counter = 0


        Gs_Str_4_Debug_Module = sHold
        Gi_Comm_Debug_12 = Gi_Comm_Debug_12 + 1

        Try
            ' The sequence number is the first four of the last 16 characters; Val gives 0 for
            ' non-digits, and the Catch sets 0 if the call fails.
            Gi_Rx_Seq_number = Val(Microsoft.VisualBasic.Left$(Microsoft.VisualBasic.Right$(sHold, 16), 4))  '8/7/2007
        Catch ex As Exception
            Gi_Rx_Seq_number = 0
        End Try

        ' Replaced below by the thousands digit of the first decoded field.
        i_Type = CType(Mid$(sHold, 2, 1), Integer)

        iTmp = 0
        j = 2
        k = 0
        iMode = 0


        ' Fields are five characters apart. Digits 1-4 build the value, and the fifth character is
        ' skipped when k reaches 5 and the value is stored. For example, "1023," from position 2
        ' puts 1023 in ai_Temp(0). A final field without its fifth character before iLen is never
        ' stored.
        Do Until j >= iLen

            k = k + 1

            If k < 5 Then ' K<5
                Try
                    iTmp = iTmp * 10 + Val(Mid$(sHold, j, 1))
                Catch ex As Exception
                End Try
            Else
                k = 0
                Try
                    ai_Temp(iMode) = iTmp
                Catch ex As Exception
                    Exit Do
                End Try
                iMode = iMode + 1
                iTmp = 0
            End If

            j = j + 1
        Loop
        ' Read before this block's values are copied in, so this and Gi_Last_Good_PC_Block reflect
        ' the previously decoded block.
        Gi_Rx_Block_ID = Gi_Inbound(IB_RCVED_ID)

        Gi_Log_Stream_Data_Good = Gi_Log_Stream_Data_Good + 1
        Gi_CS_Good_Counter = Gi_CS_Good_Counter + 1

        Gi_Last_Good_PC_Block = Gi_Inbound_RW(IB_LAST_PC_COMMAND)

        iTmp = ai_Temp(0)
        ' The block type is the thousands digit of the first field: 1023 gives type 1, and 2950
        ' gives type 2.
        i_Type = Int(Val(iTmp / 1000))

        Gi_Last_Recv_Block_Type = i_Type
        If Gi_Last_Recv_Block_Type = 1 Then Gi_Block_Type_ADC_Counter += 1

        Select Case (i_Type)


            Case 1 'ADC's mixed with Read and Write Config settings
                ' Field 0 is the header, so Gi_Inbound(0) receives field 1 onward.
                For i = 0 To iMode - 1
                    Gi_Inbound(i) = ai_Temp(i + 1)
                Next i

            Case 2 'As Programmed only...
                ' Only a type 2 block makes the function return True.
                b_OK_2_Rep_Form = True
                For i = 0 To iMode - 1
                    Gi_Inbound_RW(i) = ai_Temp(i + 1)
                    ' Entries from index 29 up are mirrored into Gi_Inbound as well.
                    If i > 28 Then
                        Gi_Inbound(i) = ai_Temp(i + 1)
                    End If
                Next i

                Conv2_RW_Values()
                Wireless_Tx()

            Case 3 'SD does not have Wireless
                i_Type = i_Type + 1 ' so 4 is 3 highest SD block

                ' SD rows are cut straight from the raw text, not from the decoded fields:
                ' characters 3-501 hold the rows and character 502 holds the frame digit.
                sTemp = Mid(sHold, 3, 499) 'total values less 4 leading & checksum
                sTemp1 = Mid$(sHold, 502, 1)

                iTmp = 0 ' must set beginning location of frame for next:

                ' Frame digit picks the base row: 0 fills rows 0-16, 1 fills 17-33, 2 fills 34-49.
                ' Any other value leaves the base at 0 and iLast_Frame at 0, so only row 0 is
                ' rewritten.
                Select Case (sTemp1)
                    Case 0
                        iTmp = 0
                        iLast_Frame = 16
                    Case 1
                        iTmp = 17
                        iLast_Frame = 16
                    Case 2
                        iTmp = 34
                        iLast_Frame = 15
                End Select

                For k = 0 To iLast_Frame
                    ' Each row spans 29 characters, split as 4, 6, 4, 6, 4 and 5; row k = 2 starts
                    ' at position 59 of sTemp.
                    sSD_Data(k + (iTmp), 0) = Mid(sTemp, 1 + k * 29, 4)
                    sSD_Data(k + (iTmp), 1) = Mid(sTemp, 5 + k * 29, 6)
                    sSD_Data(k + (iTmp), 2) = Mid(sTemp, 11 + k * 29, 4)
                    sSD_Data(k + (iTmp), 3) = Mid(sTemp, 15 + k * 29, 6)
                    sSD_Data(k + (iTmp), 4) = Mid(sTemp, 21 + k * 29, 4)
                    sSD_Data(k + (iTmp), 5) = Mid(sTemp, 25 + k * 29, 5)
                Next k

        End Select
        ' Every earlier exit leaves iGot_It False.
        iGot_It = b_OK_2_Rep_Form


' All exit paths land on these labels and fall through to the return.
JustPath:


2:
End_of_ISR_3:  ' A, Counter

        Got_Inbounds = iGot_It


    End Function


    ' 0123456789011 2 3 4 5 6 7 8901234567890 1

    ' '!,(5876554(55)S1987 zzzzzzzzzzzzzzzzz0000E


    'sHold starting at 1 and starting on S
    ' note parse allows "S" anywhere. So if payload contains command/listen/request garbage can be garbageed
    'For rev-2 just change S E from 1 to 5 r2405.

    'assumes S is @ 0 & E at end
    '02079R00030EE0030D401FF07D000030F7FF00830EE0030F7F000303A7FF0000100003FF009C430001183D1

    '95 possible if turned off ctl-O  usualy 99 must solve size changeand have right delimator

    Sub Parase_Large_Block(ByVal sTemp As Object)
        Dim i, j, F, CS_Calc, CS_Sent As Integer
        Dim sBlockType, ss As String

        'S0207R00030EE0002CF0BFF00830EE000B0DBDFF00030FA000030D40000100003FF009C430001054353031234567890123456789012345678901234567890
        ss = Microsoft.VisualBasic.Right$(sTemp, Len(sTemp) - 1)

        ' remove 1st S
        ' ss has an S and E with Blocktype 5 between so all we need is (S's -1 to E's -2) for CS

        j = InStr(ss, sBLOCK_512_SD_END) - 1
        ' Needs the 512 end marker at position 3 or later of the original text; otherwise nothing
        ' is stored.
        If j < 1 Then
            Exit Sub

        End If


        ' The checksum covers the type character up to the character before the end marker and is
        ' wrapped into 16 bits; a sum of 70000 becomes 4464.
        CS_Calc = 0
        For i = 1 To j
            CS_Calc = CS_Calc + Asc(Mid$(ss, i, 1))
        Next i

        Do While CS_Calc > 65535
            CS_Calc = CS_Calc - &H10000
        Loop

        ' The four hex digits start right after position j+1, where the end marker begins.
        CS_Sent = ASC_Hex_2_Int_Two_Bytes(Microsoft.VisualBasic.Mid$(ss, j + 2, 4)) '2

        If CS_Sent <> CS_Calc Then
            Gi_Err_Large_Block_CS = Gi_Err_Large_Block_CS + 1
            Exit Sub
        End If

        ' The type is the character just after the start marker.
        sBlockType = Mid$(ss, 1, 1)

        Select Case sBlockType

            Case "R"
                ' Memory blocks keep 512 characters from position 3 of the original text, past the
                ' start marker and the type character.
                Gs_Mem_Block_Str = Microsoft.VisualBasic.Right$(sTemp, Len(sTemp) - 2)
                Gs_Mem_Block_Str = Microsoft.VisualBasic.Left$(Gs_Mem_Block_Str, 512)


            Case "S"
                Gs_Mem_Block_Str = Microsoft.VisualBasic.Right$(sTemp, Len(sTemp) - 2)
                Gs_Mem_Block_Str = Microsoft.VisualBasic.Left$(Gs_Mem_Block_Str, 512)


            ' F blocks pass the checksum check but store nothing.
            Case "F"


            Case "C"
                'is big block and only with reply to OP = I
                Gs_Cal_String = Microsoft.VisualBasic.Right$(sTemp, Len(sTemp) - 2)
                ' for version checking. Cal block is parased only the first time
                If Gs_Cal_String = "" Then Exit Sub

                Dim stemp1 As String = Microsoft.VisualBasic.Mid$(Gs_Cal_String, 1001, 8)

                ' Characters 1001-1008 are four hex pairs, each an ASCII digit code; subtracting
                ' 48 gives 0-9. "31303233" gives 1, 0, 2, 3 and version 1023.
                Gi_Main_Version = 1000 * (ASC_Hex_2_Int_One_Byte(Microsoft.VisualBasic.Mid$(stemp1, 1, 2)) - 48) + 100 * (ASC_Hex_2_Int_One_Byte(Microsoft.VisualBasic.Mid$(stemp1, 3, 2)) - 48) + 10 * (ASC_Hex_2_Int_One_Byte(Microsoft.VisualBasic.Mid$(stemp1, 5, 2)) - 48) + (ASC_Hex_2_Int_One_Byte(Microsoft.VisualBasic.Mid$(stemp1, 7, 2)) - 48)
                ' 20,030 13,414

                If Gi_Main_Version > 0 And Gi_Main_Version < 9999 Then
                    Label_Version.Text = ("Ver: 90829-") & Gi_Main_Version

                Else
                    ' A version outside 1-9998 drops the socket and restarts the connection
                    ' through Do_Connect in INIT mode.
                    Gs_Cal_String = ""
                    Gi_Main_Version = 0


                    'Answer teh " are You Header correct" question before the program sees answer

                    Try
                        b_Trying_To_Connect = False
                        iGot_Inbound = 0
                        Gb_Not_Connected = True
                        moComm.SocketDispost()
                    Catch ex As Exception
                    End Try
                    b_Trying_To_Connect = True


                    Gb_Large_Block_Mode = True
                    Gb_Busy_Msg_Active = False
                    Button_Connect.Text = Gs_Lang(13, Gi_Lang)
                    Gi_CS_Good_Counter = 0

                    Gs_facilitator_What2Do = "INIT"
                    Do_Connect()
                End If

                Try
                    ' The ROM ID is the 16 characters right after the version field.
                    Gs_ROM_ID = Microsoft.VisualBasic.Mid$(Gs_Cal_String, 1009, 16)

                    F = 1025
                    Dim iOffset As Integer = 1

                    ' The tables start at character 1025, and the length Len - F leaves off the
                    ' last character. A string shorter than 1025, including one emptied above,
                    ' makes Mid$ throw, and the Catch then exits.
                    sTemp = Microsoft.VisualBasic.Mid$(Gs_Cal_String, F, Microsoft.VisualBasic.Len(Gs_Cal_String) - F)
                    ' << these MUST match
                    i = 1

                    ' Six tables of eight one-byte entries, indexed 1-8, take 96 hex characters,
                    ' so Gi_Current_Mem_Slot is read from characters 97-98 of sTemp.
                    For F = 1 To 8
                        Gi_Probe_Dif(F) = ASC_Hex_2_Int_One_Byte(Microsoft.VisualBasic.Mid$(sTemp, i, 2))
                        i = i + 2
                    Next F
                    For F = 1 To 8
                        Gi_Probe_Pwr(F) = ASC_Hex_2_Int_One_Byte(Microsoft.VisualBasic.Mid$(sTemp, i, 2))
                        i = i + 2
                    Next F

                    For F = 1 To 8
                        Gi_Oven_Dif(F) = ASC_Hex_2_Int_One_Byte(Microsoft.VisualBasic.Mid$(sTemp, i, 2))
                        i = i + 2
                    Next F
                    For F = 1 To 8
                        Gi_Oven_Pwr(F) = ASC_Hex_2_Int_One_Byte(Microsoft.VisualBasic.Mid$(sTemp, i, 2))
                        i = i + 2
                    Next F

                    For F = 1 To 8
                        Gi_Filter_Dif(F) = ASC_Hex_2_Int_One_Byte(Microsoft.VisualBasic.Mid$(sTemp, i, 2))
                        i = i + 2
                    Next F
                    For F = 1 To 8
                        Gi_Filter_Pwr(F) = ASC_Hex_2_Int_One_Byte(Microsoft.VisualBasic.Mid$(sTemp, i, 2))
                        i = i + 2
                    Next F

                    Gi_Current_Mem_Slot = ASC_Hex_2_Int_One_Byte(Microsoft.VisualBasic.Mid$(sTemp, i, 2))

                    ' The identity strings sit at absolute positions in Gs_Cal_String: console
                    ' serial at 803-834, DGM serial at 835-866 and console name at 867-994, two
                    ' hex characters per byte.
                    i = 803 ' iOffset
                    Gs_Console_Serial_Number = ""
                    Gs_DGM_Serial_Number = ""
                    Gs_User_Assigned_Console_Name = ""

                    For F = 1 To 16
                        Gs_Console_Serial_Number = Gs_Console_Serial_Number & Chr(Convert2HEX2int(Microsoft.VisualBasic.Mid$(Gs_Cal_String, i, 2)))
                        i = i + 2
                    Next F
                    For F = 1 To 16
                        Gs_DGM_Serial_Number = Gs_DGM_Serial_Number & Chr(Convert2HEX2int(Microsoft.VisualBasic.Mid$(Gs_Cal_String, i, 2)))
                        i = i + 2
                    Next F
                    For F = 1 To 64
                        Gs_User_Assigned_Console_Name = Gs_User_Assigned_Console_Name & Chr(Convert2HEX2int(Microsoft.VisualBasic.Mid$(Gs_Cal_String, i, 2)))
                        i = i + 2
                    Next F

                    Gs_User_Assigned_Console_Name = Valid_Char_Only(Gs_User_Assigned_Console_Name)
                    Gi_Log_Large_Block_Good = Gi_Log_Large_Block_Good + 1
                    Gi_CS_Good_Counter = Gi_CS_Good_Counter + 1


                Catch ex As Exception
                    ' An empty string marks the calibration as not parsed.
                    Gs_Cal_String = ""
                    Exit Sub
                End Try


        End Select

    End Sub

#End Region

#Region "Byte to String to Hex"

    ' .49 Covert a Int to a 2 character STRING
    Function ASC_Hex_2_char(ByVal sNum As Object) As String
        Dim i As Integer

        i = ASC_Hex_2_Int_One_Byte(sNum)
        ' Printable ASCII 32-126 comes back as one character; any other value comes back as an
        ' empty string.
        If i > 31 And i < 127 Then 'displable
            Return Chr(i)
        Else
            Return ""
        End If

    End Function

    Function ASC_Hex_2_Int_One_Byte(ByVal sNum As Object) As Integer

        Dim i As Integer

        ' The high digit is multiplied by 16 and the low digit added: "3F" gives 63.
        i = Hex2Int(Microsoft.VisualBasic.Mid$(sNum, 1, 1)) * 16 + Hex2Int(Microsoft.VisualBasic.Mid$(sNum, 2, 1))

        Return i

    End Function


    Function ASC_Hex_2_Int_Two_Bytes(ByVal sNum As Object) As Integer

        Dim i As Integer

        ' Four hex digits, most significant first: "1A2B" gives 4096 + 2560 + 32 + 11 = 6699. A
        ' missing character reads as "" and counts as 0.
        i = Hex2Int(Microsoft.VisualBasic.Mid$(sNum, 1, 1)) * 4096 + Hex2Int(Microsoft.VisualBasic.Mid$(sNum, 2, 1)) * 256 + Hex2Int(Microsoft.VisualBasic.Mid$(sNum, 3, 1)) * 16 + Hex2Int(Microsoft.VisualBasic.Mid$(sNum, 4, 1))

        Return i

    End Function
    '16^3 = 4096
    '16 ^2 = 256

    Function Hex2Int(ByVal sNum As Object) As Integer


        ' Empty input, which Mid$ returns past the end of a string, counts as 0.
        If sNum = "" Then
            Return 0

        ElseIf sNum < ":" Then  'numeric

            ' Characters below ':' are taken as '0' to '9' and mapped by subtracting the code of
            ' '0'.
            Return Asc(sNum) - 48

        Else  'A-F

            ' Subtracting 55 maps uppercase 'A' to 'F' onto 10-15; lowercase letters do not land
            ' in that range.
            Return Asc(sNum) - 55

        End If


    End Function


#End Region


End Class
