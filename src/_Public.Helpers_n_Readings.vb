' Converts between hex text and character codes, formats dates, temperatures and addresses, checks
' numeric text, writes event logs, and computes a bit-wise 8-bit CRC over a fixed-size sector
' string. The Get_ routines unpack raw words already held in the shared Gi_Inbound_RW and
' Gf_Inbound_RW arrays into the module's global readings, applying scaling, sign unwrapping and
' bit masks as they go. Read_Cal_From_File fills Gi_Calibration_Val_ from a file in line order,
' and Get_Updated_Zeroes_Transducer later overwrites single entries of that same array. Log_Events
' writes only while Gb_Console_Debug_Mode is set, and F_Log_Events forces one write regardless of
' that flag.
Imports System.IO

Partial Module _Public

    '---------------------------------------------------------
    '---------------------------------------------------------
    Public Function Convert1HEX2int(sTemp As String) As Integer

        ' Maps one hex digit to 0–15. Only uppercase "A"–"F" are matched, so "a", an empty string
        ' or any other text falls to Case Else and yields 0 rather than an error. The other hex
        ' converters rely on this, so a short input simply contributes zeros.
        Select Case sTemp
            Case "0"
                Convert1HEX2int = 0
            Case "1"
                Convert1HEX2int = 1
            Case "2"
                Convert1HEX2int = 2
            Case "3"
                Convert1HEX2int = 3
            Case "4"
                Convert1HEX2int = 4
            Case "5"
                Convert1HEX2int = 5
            Case "6"
                Convert1HEX2int = 6
            Case "7"
                Convert1HEX2int = 7
            Case "8"
                Convert1HEX2int = 8
            Case "9"
                Convert1HEX2int = 9
            Case "A"
                Convert1HEX2int = 10
            Case "B"
                Convert1HEX2int = 11
            Case "C"
                Convert1HEX2int = 12
            Case "D"
                Convert1HEX2int = 13
            Case "E"
                Convert1HEX2int = 14
            Case "F"
                Convert1HEX2int = 15
            Case Else
                Convert1HEX2int = 0
        End Select

    End Function

    '-------------------------------------------------------

    '---------------------------------------------------------
    Public Function Convert2HEX2int(sTemp As String) As Integer
        Dim i_loop As Integer

        ' Weights the first character by 16 and the second by 1, e.g. "1F" gives 1*16 + 15 = 31.
        ' Characters after the second are ignored. A one-character input reads as its digit times
        ' 16, because Mid returns "" for the missing position, e.g. "A" gives 160.
        i_loop = 0
        i_loop = i_loop + Convert1HEX2int(Mid(sTemp, 1, 1)) * 16
        i_loop = i_loop + Convert1HEX2int(Mid(sTemp, 2, 1))
        Convert2HEX2int = i_loop

    End Function

    '-------------------------------------------------------

    '---------------------------------------------------------
    Public Function Convert4HEX2int(sTemp As String) As Integer
        Dim i_loop As Integer

        ' Uses the same scheme over four digits with weights 4096, 256, 16 and 1, e.g. "01A0"
        ' gives 0 + 256 + 160 + 0 = 416. The largest result, from "FFFF", is 65535.
        i_loop = 0
        i_loop = i_loop + Convert1HEX2int(Mid(sTemp, 1, 1)) * 4096
        i_loop = i_loop + Convert1HEX2int(Mid(sTemp, 2, 1)) * 256
        i_loop = i_loop + Convert1HEX2int(Mid(sTemp, 3, 1)) * 16
        i_loop = i_loop + Convert1HEX2int(Mid(sTemp, 4, 1))
        Convert4HEX2int = i_loop

    End Function

    '-------------------------------------------------------

    '---------------------------------------------------------
    Public Function ConvertASCII_Hex_to_String(sTemp As String) As String
        Dim j As Integer, sOutString As String, i As Integer

        sOutString = ""
        ' Walks the text two characters at a time and turns each hex pair into one character, e.g.
        ' "4142" becomes "AB" from codes 65 and 66. With an odd length the last pair has an empty
        ' second half, which Convert1HEX2int reads as 0, so "4" alone gives Chr(64).
        j = 1
        i = Len(sTemp)
        For j = 1 To i Step 2
            sOutString = sOutString & Chr(Convert1HEX2int(Mid(sTemp, j, 1)) * 16 + Convert1HEX2int(Mid(sTemp, j + 1, 1)))
        Next

        ConvertASCII_Hex_to_String = sOutString

    End Function

    '-------------------------------------------------------

    '---------------------------------------------------------
    Public Function Bin_2_String(sInString As String) As String
        Dim iTemp As Integer
        Dim Sout As String

        ' Concatenates the two-digit hex of every character with no separator, e.g. "AB" gives
        ' "4142". An empty input returns "".
        Sout = ""
        For iTemp = 1 To Len(sInString)
            Sout = Sout & Bin_2_Hex(Mid(sInString, iTemp, 1))
        Next iTemp
        Bin_2_String = Sout

    End Function

    '-------------------------------------------------------

    '---------------------------------------------------------
    '---------------------------------------------------------
    Public Function Bin_2_String_w_Space(sInString As String) As String
        Dim iTemp As Integer
        Dim Sout As String

        ' Works like Bin_2_String but appends a space after every pair, so a non-empty result
        ' always ends with a trailing space, e.g. "AB" gives "41 42 ".
        Sout = ""
        For iTemp = 1 To Len(sInString)
            Sout = Sout & Bin_2_Hex(Mid(sInString, iTemp, 1)) + " "
        Next iTemp
        Bin_2_String_w_Space = Sout

    End Function

    '-------------------------------------------------------

    '---------------------------------------------------------
    Public Function Bin_2_Hex(ByVal b_byte As String) As String
        Dim ms, ls As Integer
        Dim sOut As String

        sOut = ""
        ' Splits the character code into high and low nibbles, with Int flooring the floating
        ' division, e.g. code 200 gives ms 12 and ls 8. Digits below 10 map to '0'–'9' via +48 and
        ' the rest to 'A'–'F' via -10+65, so 200 yields "C8". Only the first character of b_byte
        ' is used.
        ms = Int(AscW(b_byte) / 16)
        ls = AscW(b_byte) Mod 16

        If ms < 10 Then
            sOut = Chr(ms + 48)
        Else
            sOut = Chr(ms - 10 + 65)
        End If

        If ls < 10 Then
            sOut = sOut & (Chr(ls + 48))
        Else
            sOut = sOut & Chr(ls - 10 + 65)
        End If

        Bin_2_Hex = sOut

    End Function

    '-------------------------------------------------------

    '---------------------------------------------------------
    Public Function ReturnMonth(strDate As String) As String
        Dim i As Integer
        Dim strMonth As String = ""

        ' Copies characters up to the first "/", and setting i to Len ends the loop early. "3/14"
        ' gives "3", which is then padded to "03". Text with no slash is taken whole, and an empty
        ' input returns "0".
        For i = 1 To Len(strDate)
            If Mid(strDate, i, 1) <> "/" Then
                strMonth = strMonth & Mid(strDate, i, 1)
            Else
                i = Len(strDate)
            End If
        Next i

        If Len(strMonth) < 2 Then
            strMonth = "0" + strMonth
        End If

        ReturnMonth = strMonth

    End Function

    '-------------------------------------------------------

    '---------------------------------------------------------
    Public Function GetMonth3Letters(strDate As String) As String
        Dim strTemp As String

        ' Any value that is not "01" to "11", including malformed text, falls through to "Dec ".
        ' Each result carries a trailing space so it can be concatenated directly.
        strTemp = ReturnMonth(strDate)

        If strTemp = "01" Then
            GetMonth3Letters = "Jan "

        ElseIf strTemp = "02" Then
            GetMonth3Letters = "Feb "

        ElseIf strTemp = "03" Then
            GetMonth3Letters = "Mar "

        ElseIf strTemp = "04" Then
            GetMonth3Letters = "Apr "

        ElseIf strTemp = "05" Then
            GetMonth3Letters = "May "

        ElseIf strTemp = "06" Then
            GetMonth3Letters = "Jun "

        ElseIf strTemp = "07" Then
            GetMonth3Letters = "Jul "

        ElseIf strTemp = "08" Then
            GetMonth3Letters = "Aug "

        ElseIf strTemp = "09" Then
            GetMonth3Letters = "Sep "

        ElseIf strTemp = "10" Then
            GetMonth3Letters = "Oct "

        ElseIf strTemp = "11" Then
            GetMonth3Letters = "Nov "

        Else
            GetMonth3Letters = "Dec "
        End If

    End Function

    '-------------------------------------------------------

    '---------------------------------------------------------
    Public Function SendInt(iTemp As Integer, iChecksum As Integer) As Integer

        ' Splits iTemp into a high byte gh and a low byte gj, with the loop reducing the high part
        ' below 256, e.g. 70000 gives 273, reduced to 17, and a low byte of 112. Both bytes go out
        ' high byte first.
        gh = Int(iTemp / 256)
        Do While gh > 255
            gh -= 256
        Loop

        gj = iTemp Mod 256

        moComm.Write(Chr(gh))
        ' iChecksum is passed ByVal, so callers must take the returned value to keep a running
        ' checksum across calls.
        iChecksum += gh

        moComm.Write(Chr(gj))
        iChecksum += gj

        ' A single subtraction keeps the sum within 16 bits when the incoming checksum is at most
        ' 65535, because each call adds at most 510.
        If (iChecksum > 65535) Then
            iChecksum -= 65536
        End If

        SendInt = iChecksum

    End Function

    '-------------------------------------------------------

    '---------------------------------------------------------
    Public Sub ErrorScreen(sMessage As String)

        Dim ErrorForm As New Error_Screen
        ' Show opens the form modelessly, so the caller continues at once and several error forms
        ' can be open together.
        ErrorForm.StartPosition = FormStartPosition.CenterScreen
        ErrorForm.Label_Message.Text = sMessage
        ErrorForm.Show()

    End Sub

    '-------------------------------------------------------

    '---------------------------------------------------------
    Public Function Add_Deg_F(sIn As String) As String
        Dim sTemp As String

        ' Keeps only the text before the first "." and appends the unit, then pads with dots to 45
        ' characters so labels line up. sIn must contain a period: with none, InStr returns 0 and
        ' Left is asked for -1 characters, which throws. For example, "Stack.x" becomes "Stack
        ' (°F)" followed by dots to column 45.
        sTemp = Microsoft.VisualBasic.Left(sIn, InStr(sIn, ".") - 1)
        sTemp = sTemp & " (°F)"
        Do While Len(sTemp) < 45
            sTemp = sTemp & "."
        Loop
        Add_Deg_F = sTemp

    End Function

    '-------------------------------------------------------

    '---------------------------------------------------------
    Public Function Add_Deg_C(sIn As String) As String
        Dim sTemp As String

        ' Uses the same layout as Add_Deg_F, with a Celsius suffix.
        sTemp = Microsoft.VisualBasic.Left(sIn, InStr(sIn, ".") - 1)
        sTemp = sTemp & " (°C)"
        Do While Len(sTemp) < 45
            sTemp = sTemp & "."
        Loop
        Add_Deg_C = sTemp

    End Function

    '-------------------------------------------------------

    Public Function CityStateOnly(sTemp As String) As String
        Dim i As Integer
        ' Scans from the end for the last space and keeps everything up to and including it, e.g.
        ' "Town ST 12345" gives "Town ST ". With no space the loop finishes with i = 0, so the
        ' result is empty.
        sTemp = Trim(sTemp)
        For i = Len(sTemp) To 1 Step -1
            If Mid(sTemp, i, 1) = " " Then
                Exit For
            End If
        Next
        CityStateOnly = Left(sTemp, i)
    End Function

    '-------------------------------------------

    '---------------------------------------------------------
    Public Function ZipOnly(sTemp As String) As String
        Dim i As Integer

        sTemp = Trim(sTemp)

        ' Mirrors CityStateOnly by returning the text after the last space, e.g. "Town ST 12345"
        ' gives "12345". With no space, i ends at 0 and the whole trimmed string is returned.
        For i = Len(sTemp) To 1 Step -1
            If Mid(sTemp, i, 1) = " " Then
                Exit For
            End If
        Next
        ZipOnly = Microsoft.VisualBasic.Right(sTemp, Len(sTemp) - i)
    End Function

    '-------------------------------------------------------

    '---------------------------------------------------------
    '---------------------------------------------------------
    Public Function Is_File_Exist(sFile_Name As String) As Boolean

        If System.IO.File.Exists(sFile_Name) = True Then
            Is_File_Exist = True
        Else
            Is_File_Exist = False
        End If
    End Function
    '-------------------------------------------------------

    '---------------------------------------------------------
    Public Function Is_a_Number(sTemp As String) As Boolean

        Dim D_Val As Double

        ' Blank or all-space input is rejected before CDbl. Any text CDbl cannot convert throws
        ' inside the Try and is reported as False, so callers get a Boolean in every case.
        Try
            sTemp = Trim(sTemp)
            If sTemp = "" Then
                Is_a_Number = False
                Exit Function
            End If
            D_Val = CDbl(sTemp)
            Is_a_Number = True
        Catch ex As Exception
            Is_a_Number = False
        End Try

    End Function


    ''' <summary>
    ''' Produces the same two hex digits as Bin_2_Hex for codes 0–255, followed by a space, e.g. "A"
    ''' (65) gives "41 ". The explicit zero branches give the same "0" that the general path would.
    ''' </summary>
    Public Function Bin_2_ASC_Hex(ByVal sChar As String) As String

        Dim iTemp As Integer
        Dim Sout As String

        Sout = ""

        iTemp = Int(AscW(sChar) / 16)

        If iTemp = 0 Then
            Sout = Sout & "0"
        Else
            If iTemp < 10 Then
                Sout = Sout & Chr(48 + iTemp)
            Else
                iTemp -= 10
                Sout = Sout & Chr(65 + iTemp)
            End If
        End If

        iTemp = AscW(sChar) Mod 16

        If iTemp = 0 Then
            Sout = Sout & "0"
        Else
            If iTemp < 10 Then
                Sout = Sout & Chr(48 + iTemp)
            Else
                iTemp -= 10
                Sout = Sout & Chr(65 + iTemp)
            End If
        End If

        Bin_2_ASC_Hex = Sout + " "

    End Function

    ''' <summary>
    ''' Trims the input, then keeps, in their original order, only the characters whose code is
    ''' above 31 and below PRO_ALARM_WATER, dropping control characters.
    ''' </summary>
    Public Function Printable_ASCII_Only(ByVal sTemp As String) As String
        Dim i As Integer, sOutput As String
        sOutput = ""
        sTemp = Trim(sTemp)
        For i = 1 To Len(sTemp)
            If ((AscW(Mid(sTemp, i, 1)) > 31) And (AscW(Mid(sTemp, i, 1)) < PRO_ALARM_WATER)) Then
                sOutput &= Mid(sTemp, i, 1)
            End If
        Next
        Printable_ASCII_Only = sOutput
    End Function

    ''' <summary>
    ''' Accepts text only if it converts with CInt and converting it back reproduces the trimmed
    ''' text exactly. So "42" passes, while "042", "+42" and "4.2" fail because CStr gives "42" or
    ''' "4". Values outside the Integer range throw inside CInt and return False.
    ''' </summary>
    Public Function Is_an_Int(sTemp As String) As Boolean
        Dim iVal As Integer
        sTemp = Trim(sTemp)
        Try
            iVal = CInt(Trim(sTemp))
            If CStr(iVal) <> sTemp Then
                Is_an_Int = False
                Exit Function
            End If
        Catch ex As Exception
            Is_an_Int = False
            Exit Function
        End Try
        Is_an_Int = True
    End Function

    Public Sub Kill_Previous_Instances()

        ' Uses the running executable's file name, without its extension, to find processes with
        ' the same name.
        Dim procname As String = Process.GetCurrentProcess().MainModule.ModuleName()
        Dim name As String = Path.GetFileNameWithoutExtension(procname)

        Dim procs() As Process = Process.GetProcessesByName(name)

        For Each proc As Process In procs

            ' Only processes that have a main window title are killed; those with an empty title
            ' are left running.
            If (proc.MainWindowTitle <> "") Then
                proc.Kill()
            End If

        Next

    End Sub

    '---------------------------------------------------------
    Public Function B_Delay(iTemp As Integer) As Boolean

        ' Works as a one-shot gate. When Gi_Button_Delay is 0, it arms the counter and returns
        ' False so the action may proceed; while the counter is nonzero, it returns True. A
        ' requested delay of 3 or less is raised to 3, e.g. B_Delay(1) arms 3 and B_Delay(8) arms
        ' 8.
        If Gi_Button_Delay = 0 Then

            If iTemp > 3 Then
                Gi_Button_Delay = iTemp
            Else
                Gi_Button_Delay = 3 '10-07 ms cycle
            End If

            Return False
        End If
        Return True

    End Function

    '-------------------------------------------------------

    '---------------------------------------------------------
    Public Function cCRC(sTemp As String) As Byte
        Dim iShift, c_Crc, b7, out, con, crcTmp, crcTmp2 As Byte
        Dim c_byte As Integer

        ' Computes an 8-bit CRC bit by bit, starting from 0 and taking the least significant bit
        ' of each character first. For each bit, the feedback is the input bit xor the CRC's low
        ' bit. After the right shift, a set feedback sets bit 7 and flips bits 3 and 2, which
        ' equals xoring the shifted CRC with 0x8C.
        c_Crc = 0
        ' Exactly Gi_SECTOR_DATA_SIZE characters are processed. sTemp must be at least that long,
        ' since Mid returns "" past the end and AscW of an empty string throws. Every character
        ' code must also fit in a Byte.
        For c_byte = 0 To Gi_SECTOR_DATA_SIZE - 1
            b7 = AscW(Mid(sTemp, c_byte + 1, 1))
            For iShift = 0 To 7
                If (b7 And 1) > 0 Then
                    out = 1
                Else
                    out = 0
                End If
                b7 = b7 \ 2
                If (c_Crc And 1) > 0 Then
                    con = 1
                Else
                    con = 0
                End If
                c_Crc = c_Crc \ 2
                crcTmp2 = con Xor out
                If crcTmp2 > 0 Then
                    c_Crc = c_Crc Or 128
                End If

                ' After the shift, bit 3 holds what was bit 4. The Or 8 / And 247 pair flips it
                ' when the feedback is set and otherwise leaves it as it was.
                If (c_Crc And 8) > 0 Then
                    crcTmp = 1
                Else
                    crcTmp = 0
                End If
                crcTmp = crcTmp Xor crcTmp2
                If crcTmp > 0 Then
                    c_Crc = c_Crc Or 8
                Else
                    c_Crc = c_Crc And 247
                End If
                ' Applies the same toggle to bit 2, using the Or 4 / And 251 pair.
                If (c_Crc And 4) > 0 Then
                    crcTmp = 1
                Else
                    crcTmp = 0
                End If
                crcTmp = crcTmp Xor crcTmp2
                If crcTmp > 0 Then
                    c_Crc = c_Crc Or 4
                Else
                    c_Crc = c_Crc And 251
                End If

            Next iShift
        Next c_byte

        cCRC = c_Crc

    End Function

    '-------------------------------------------------------

    '****************************************************************************
    Public Sub Read_Cal_From_File()
        Dim i_loop As Integer, sTempStr As String

        Dim aReader As StreamReader = Nothing
        i_loop = 0


        ' The reader is opened before the Try, so a missing file throws without reaching Finally.
        ' Once the file is open, Finally closes it even when CInt fails on a bad value.
        aReader = New StreamReader(Gs_Default_Cal_Table)
        Try
        Do Until aReader.EndOfStream
            sTempStr = aReader.ReadLine

            ' Only lines starting with "." carry values. They fill Gi_Calibration_Val_ in file
            ' order from index 0, so inserting or removing a dotted line shifts every later index.
            If Microsoft.VisualBasic.Left(sTempStr, 1) = "." Then
                sTempStr = Extract_CFG_Value_From_Line(sTempStr)
                Gi_Calibration_Val_(i_loop) = CInt(sTempStr)
                i_loop += 1
            End If
        Loop
        Finally
            aReader.Close()
        End Try

        'slight mod for TC in case unable to monitor a certain TC channel...still have the other channels.
        For i_loop = 77 To 87
            ' Copies the 11 entries at indices 77 to 87 into TC_Cal_Pts(0) to TC_Cal_Pts(10).
            ' These come from the file only if it has at least 88 dotted lines; otherwise they
            ' keep whatever the array held.
            TC_Cal_Pts(i_loop - 77) = Gi_Calibration_Val_(i_loop)
        Next i_loop

    End Sub
    '****************************************************************************

    Public Sub F_Log2File_(sFname, sTemp)

        ' Opens with append set to False, so each call replaces the file's contents with sTemp
        ' rather than adding to it.
        Dim aWriter As New StreamWriter(sFname, False)
        aWriter.Write(sTemp)

        aWriter.Close()
    End Sub

    '-------------------------------------------------------------------------------------------&

    Public Sub F_Log_Events(sStr)

        Dim bsav_console_debug As Boolean
        ' Saves the debug flag, forces it on so Log_Events writes this one message, then restores
        ' it, leaving the logging setting unchanged after the call.
        bsav_console_debug = Gb_Console_Debug_Mode

        Gb_Console_Debug_Mode = True
        Log_Events(sStr)
        Gb_Console_Debug_Mode = bsav_console_debug

    End Sub

    '--------------------------------------------------------------------------------------------

    Public Sub Log_Events(sStr As String)

        Dim sTemp As String
        Dim i_loop As Integer
        Dim aWriter As StreamWriter

        ' Nothing is written unless Gb_Console_Debug_Mode is set, and F_Log_Events relies on this
        ' flag to force a write.
        If Gb_Console_Debug_Mode = False Then
            Exit Sub
        End If

        sTemp = ""

        ' Pads the millisecond part to three digits so entries align, e.g. 7 ms becomes "007",
        ' then prefixes the current date and time.
        i_loop = Now.Millisecond
        sTemp = i_loop

        Do While Len(sTemp) < 3
            sTemp = "0" & sTemp
        Loop
        sTemp = Now & " " & sTemp & " - " & sStr & sNEWLINE

        ' Any I/O failure is swallowed, so logging never interrupts the caller and a failed entry
        ' is simply lost.
        Try
            ' The exact message "New Event Log" truncates the file to start a fresh log; every
            ' other message is appended.
            If sStr = "New Event Log" Then
                aWriter = New StreamWriter(Gs_Events_Log, False)
            Else
                aWriter = New StreamWriter(Gs_Events_Log, True)
            End If
            aWriter.Write(sTemp)
            aWriter.Close()
        Catch ex As Exception

        End Try

    End Sub

    '------------------------------------------------------------------------------
    Public Sub Get_TCs()

        'for now, best to just send them in order and then put back as needed for HMI, etc
        'Exit, filter, heater*, probe, stack, aux
        'as bytes  0,1  2,3  4,5  6,7  8,9    10,11

        Gd_TC_AUX = Gf_Inbound_RW(10)
        ' Each channel takes two slots: the even index holds the main reading and the odd index
        ' its _A companion, e.g. stack uses 8 and 9. DGM and spare follow at 12–15.
        Gd_TC_AUX_A = Gf_Inbound_RW(11)
        Gd_TC_Stack = Gf_Inbound_RW(8)
        Gd_TC_Stack_A = Gf_Inbound_RW(9)
        Gd_TC_Probe = Gf_Inbound_RW(6)
        Gd_TC_Probe_A = Gf_Inbound_RW(7)
        Gd_TC_Oven = Gf_Inbound_RW(4)
        Gd_TC_Oven_A = Gf_Inbound_RW(5)
        Gd_TC_Filter = Gf_Inbound_RW(2)
        Gd_TC_Filter_A = Gf_Inbound_RW(3)
        Gd_TC_Exit = Gf_Inbound_RW(0)
        Gd_TC_Exit_A = Gf_Inbound_RW(1)
        Gd_TC_DGM = Gf_Inbound_RW(12)
        Gd_TC_DGM_A = Gf_Inbound_RW(13)
        Gd_TC_Spare = Gf_Inbound_RW(14)
        Gd_TC_Spare_A = Gf_Inbound_RW(15)

        ' Target temperatures are refreshed after all channels are stored, so Update_Target_Temps
        ' sees the full set from this pass.
        Update_Target_Temps()

    End Sub
    '------------------------------------------------------------------------------
    Public Sub Get_Interface_Board_Values()
        Dim iTemp As Integer
        Dim b_str32 As Byte

        ' Values are copied straight from the inbound words, with no scaling applied here.
        Gi_Ext_ADC_1 = Gi_Inbound_RW(IB_EXT_ADC_1)
        Gi_Ext_ADC_1_A = Gi_Inbound_RW(IB_EXT_ADC_1_A)

        Gi_Ext_ADC_2 = Gi_Inbound_RW(IB_EXT_ADC_2)
        Gi_Ext_ADC_2_A = Gi_Inbound_RW(IB_EXT_ADC_2_A)

        'Gi_Mixed_Stat_Word is actually now being used as a byte so, convert.
        iTemp = Gi_Inbound_RW(IB_STATUS_0)
        ' Only the low byte of the status word is used, and each flag below tests one bit of it.
        b_str32 = iTemp Mod 256
        If (b_str32 And 1) <> 0 Then
            Gb_Water = True
        Else
            Gb_Water = False
        End If

        'TRUE= Paused
        If (b_str32 And 2) <> 0 Then
            Gb_External_Paused = True
        Else
            Gb_External_Paused = False
        End If

        'true means dynamic, false means static
        'converted to STATIC /DYNAMIC in UI
        If (b_str32 And 4) <> 0 Then
            Gb_K_Factor_Dynamic = True
        Else
            Gb_K_Factor_Dynamic = False
        End If

        'bits b5-b3
        'console mode
        Gi_Console_Mode = (b_str32 And 56) / 8
        ' Bits 3 to 5 form a mode number, picked out by And 56 and divided by 8, e.g. a status
        ' byte of 26 gives 24 / 8 = 3 and "MODE_RUNNING". Choose is 1-based, hence the +1, and it
        ' returns Nothing for mode values 5 to 7.
        Gs_Console_Mode = Choose(Gi_Console_Mode + 1, "MODE_DONT_KNOW", "MODE_SETUP", "MODE_PAUSED", "MODE_RUNNING", "MODE_DONE")

        'b6
        'change notification
        If (b_str32 And 64) <> 0 Then
            Gb_Change_Notification = True
        Else
            Gb_Change_Notification = False
        End If

        'b7
        'HC SD Card
        If (b_str32 And PRO_ALARMS_MASTER) <> 0 Then
            Gb_SD_Type_HC = True
        Else
            Gb_SD_Type_HC = False
        End If

    End Sub

    '------------------------------------------------------------------------------
    Public Sub Get_Delta_P()
        Dim iTemp As Integer

        ' A raw reading above iSAVED_SMALLEST_NEGATIVE is treated as a wrapped negative and
        ' shifted down by iSAVED_LARGEST_NEGATIVE. The result is in tenths, so a raw 123 gives
        ' 12.3. The _A reading below is decoded the same way.
        iTemp = Gi_Inbound_RW(IB_ADC_DELTA_P)
        If iTemp > (iSAVED_SMALLEST_NEGATIVE) Then
            iTemp -= iSAVED_LARGEST_NEGATIVE
        End If

        Gd_Delta_P = iTemp / 10

        iTemp = Gi_Inbound_RW(IB_ADC_DELTA_P_A)
        If iTemp > (iSAVED_SMALLEST_NEGATIVE) Then
            iTemp -= iSAVED_LARGEST_NEGATIVE
        End If
        Gd_Delta_P_A = iTemp / 10

    End Sub

    '-----------------------------------------------------------------------------
    Public Sub Get_Delta_H()
        Dim iTemp As Integer

        iTemp = Gi_Inbound_RW(IB_ADC_DELTA_H)
        If iTemp > (iSAVED_SMALLEST_NEGATIVE) Then
            iTemp -= iSAVED_LARGEST_NEGATIVE
        End If

        Gd_Delta_H = iTemp / 10

        iTemp = Gi_Inbound_RW(IB_ADC_DELTA_H_A)
        If iTemp > (iSAVED_SMALLEST_NEGATIVE) Then
            iTemp -= iSAVED_LARGEST_NEGATIVE
        End If
        Gd_Delta_H_A = iTemp / 10

        ' The target is divided by 10 like the readings but gets no negative unwrapping.
        Gd_Target_Delta_H = Gi_Inbound_RW(IB_TARGET_DELTA_H) / 10

    End Sub

    '-------------------------------------------------------------------------------
    Public Sub Get_Stats()
        Dim iLoop, iTemp As Integer

        ' The address word packs the statistic number in its hundreds and above. Its lower two
        ' decimal digits are weighted by 100000000 and added to the high word times
        ' iSAVED_LARGEST_NEGATIVE plus the low word. For example, an address word of 302 selects
        ' statistic 3 with a base of 200000000.
        iLoop = Int(Gi_Inbound_RW(IB_STAT_ADD_10n9) / 100)
        iTemp = (Gi_Inbound_RW(IB_STAT_ADD_10n9) Mod 100) * 100000000
        iTemp += ((Gi_Inbound_RW(IB_STAT_DATA_H) * iSAVED_LARGEST_NEGATIVE) + Gi_Inbound_RW(IB_STAT_DATA_L))
        ' Numbers outside 1 to 10 match no case, and the value is discarded.
        Select Case iLoop
            Case 1
                Gl_Stat_Console_ON_Time = iTemp
            Case 2
                Gl_Stat_Running_Time = iTemp
            Case 3
                Gl_Stat_Start_Job = iTemp
            Case 4
                Gl_Stat_SD_Bad_Block = iTemp
            Case 5
                Gl_Stat_SD_Write = iTemp
            Case 6
                Gl_Stat_RX_CS_Fail = iTemp
            Case 7
                Gl_Stat_Return_Power_Failure = iTemp
            Case 8
                Gl_Stat_Pump_ON = iTemp
            Case 9
                Gl_Stat_Power_ON_Counter = iTemp
            Case 10
                Gl_Stat_Firmware = iTemp
        End Select

    End Sub
    '-------------------------------------------------------------------------------
    Public Sub Get_Baro()

        ' Both barometer readings arrive in tenths and are divided by 10, without sign handling.
        Gd_Baro = Gi_Inbound_RW(IB_ADC_BARO) / 10

        Gd_Baro_A = Gi_Inbound_RW(IB_ADC_BARO_A) / 10

    End Sub
    '-------------------------------------------------------------------------------
    Public Sub Get_Vac()

        Gd_Vac = Gi_Inbound_RW(IB_ADC_VAC)
        ' Values above 5000 are read as negatives wrapped at 10000, e.g. 9990 becomes -10. No
        ' scaling is applied.
        If Gd_Vac > 5000 Then
            Gd_Vac = Gd_Vac - 10000
        End If

        Gd_Vac_A = Gi_Inbound_RW(IB_ADC_VAC_A)
        If Gd_Vac_A > 5000 Then
            Gd_Vac_A = Gd_Vac_A - 10000
        End If

    End Sub

    '-------------------------------------------------------------------------------
    Public Sub Get_Updated_Zeroes_Transducer()
        Dim iZero, iTransducer As Integer

        Try
            ' The address word is shifted up by one to index Gi_Calibration_Val_, so a raw address
            ' of 4 writes slot 5. Any failure, such as an address beyond the array, is ignored and
            ' leaves the table unchanged.
            iZero = Gi_Inbound_RW(IB_CAL_ZEROES_UPDATE_ADD)
            iTransducer = Gi_Inbound_RW(IB_CAL_ZEROES_UPDATE_VAL)
            iZero += 1
            If iZero = 1 Then
                'waiting for reactor to complete - or reset to complete
                Exit Sub
            End If
            Gi_Calibration_Val_(iZero) = iTransducer
        Catch ex As Exception

        End Try

    End Sub
    Public Sub Get_Test_Duration()

        ' Each duration is rebuilt from a high word and a low word, with the high word weighted by
        ' iSAVED_LARGEST_NEGATIVE.
        Gl_Test_Duration = Gi_Inbound_RW(IB_TEST_DURATION_HI) * iSAVED_LARGEST_NEGATIVE + Gi_Inbound_RW(IB_TEST_DURATION_LO)

        Gl_Sample_Duration = Gi_Inbound_RW(IB_SAMPLE_DURATION_HI) * iSAVED_LARGEST_NEGATIVE + Gi_Inbound_RW(IB_SAMPLE_DURATION_LO)

    End Sub

    Public Sub Get_DGM()

        Dim dTemp As Double
        Dim uLLongVar As ULong 'UP TO 2^64
        ' The meter total arrives as three base-10000 words, e.g. HI_8 0, HI 12 and LO 3456 give
        ' 123456. That value is read as thousandths of a litre, so it becomes 123.456 litres and
        ' then 0.123456 m³.
        uLLongVar = Gi_Inbound_RW(IB_DGM_HI_8) * 100000000L
        uLLongVar += Gi_Inbound_RW(IB_DGM_HI) * 10000L
        uLLongVar += Gi_Inbound_RW(IB_DGM_LO)

        Gd_DGM_in_Litre = uLLongVar
        Gd_DGM_in_Litre = Gd_DGM_in_Litre / 1000
        Gd_DGM_m3 = Gd_DGM_in_Litre / 1000

        ' Gs_DGM_Whatever_Unit follows Gb_English_Unit, while Gs_DGM_Display follows the separate
        ' Gb_DGM_English_Unit, so the two strings can end up in different units.
        If Gb_English_Unit = True Then
            ' Multiplies by 35.314456 cubic feet per cubic metre, then truncates the text to 6
            ' characters without rounding.
            Gs_DGM_Whatever_Unit = (Gd_DGM_m3 * 35.314456)
            If Len(Gs_DGM_Whatever_Unit) > 6 Then
                Gs_DGM_Whatever_Unit = Microsoft.VisualBasic.Left(Gs_DGM_Whatever_Unit, 6)
            End If
        Else
            ' Metric text is cut to 7 characters, e.g. "0.123456" becomes "0.12345".
            Gs_DGM_Whatever_Unit = Gd_DGM_m3
            If Len(Gs_DGM_Whatever_Unit) > 7 Then
                Gs_DGM_Whatever_Unit = Microsoft.VisualBasic.Left(Gs_DGM_Whatever_Unit, 7)
            End If
        End If
        If Gb_DGM_English_Unit = True Then
            Gs_DGM_Display = Conv_m3_2_CF(Gd_DGM_m3)
            If Len(Gs_DGM_Display) > 7 Then
                Gs_DGM_Display = Microsoft.VisualBasic.Left(Gs_DGM_Display, 7)
            End If
        Else
            Gs_DGM_Display = Gd_DGM_m3
            If Len(Gs_DGM_Display) > 7 Then
                Gs_DGM_Display = Microsoft.VisualBasic.Left(Gs_DGM_Display, 7)
            End If
        End If

        If dTemp < 1 Then
            ' Left-pads the display text with spaces to at least 6 characters so that short values
            ' align to the right.
            Do While Len(Gs_DGM_Display) < 6
                Gs_DGM_Display = " " & Gs_DGM_Display
            Loop
        End If

    End Sub
    '------------------------------------------------------------------------------------

End Module
