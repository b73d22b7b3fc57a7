Partial Module _Public
    Public Const iSAVED_LARGEST_NEGATIVE As Integer = 10000
    Public Const GI_TC_DISCONNECT As Integer = 6666
    '====================================================================
    '------------Receiving Values------------------------------
    'Declaraion saved on 10-10-14
    'Modified on 10-10-14
    'Module where common varaibles, sub routines and functions are defined
    '===================================================================
    Public Gb_Test_Init_Flag_From_Console As Boolean    '-----changed on 13-10-14
    Public Gs_Last_TX_Str As String
    '------End Here on 10-10-14-------------------
    Public Gb_CON_Mode_Auto As Boolean
    Public Gb_CON_Mode_Pause As Boolean
    Public Gb_CON_Pump_Current As Boolean
    Public Gb_CON_Probe_Current As Boolean
    Public Gb_CON_Oven_Current As Boolean
    Public Gb_CON_Adj_Using_Main_Valve As Boolean

    '------instantaneous and does not have to be logged.

    ''========================================================================
    ''-----Subroutine added on: 09-10-14
    ''-----Modified on: 14-10-14
    ''-----Subroutine to retrieve the Internal temperature values----------
    ''' <summary>Subroutine to retrieve the Internal temperature values</summary>
    ''' <remarks>
    ''' Added: 09-10-14
    ''' Revised: 31-03-15
    ''' </remarks>
    Public Sub Get_Internal_Temperature()
        Dim t As Double = Gi_Inbound_RW(IB_INTERNAL_TEMPERATURE)

        ' Raw values of 800 or more are ignored and the previous temperature is kept. Raw 253
        ' gives 25.3.
        If t < 800 Then
            Gd_Internal_Temp_C = t / 10
        End If
    End Sub
    ''========================================================================
    ''---------End on 09-10-14----------------------------
    ''=========================================================================
    ''---------Modified on 09-10-14----------------------
    ''' <summary>Common function used to display the state of the system (Hardware outputs)</summary>
    ''' <remarks>
    ''' Signature: Sub()
    ''' </remarks>
    Public Sub Get_Status_Values()
        Dim stmp As String
        Dim bval As Boolean

        ' Character 1 here is bit 12 (value 4096) and character 9 is bit 4 (value 16). This relies
        ' on Conv2Binary's fixed 13-character width.
        stmp = Conv2Binary(Gi_Inbound_RW(IB_STATUS_1))
        '--------Modification start from here on 09-10-14-------------------
        If Gi_Mode_Update_Delay = 0 Then
            bval = (Mid(stmp, 1, 1) = "1")
            If bval = True Then
                Gb_CON_Mode_Auto = True
            Else
                Gb_CON_Mode_Auto = False
            End If

            bval = (Mid(stmp, 5, 1) = "1")
            If bval = True Then
                Gb_CON_Mode_Pause = True
            Else
                Gb_CON_Mode_Pause = False
            End If

            bval = (Mid(stmp, 6, 1) = "1")
            If bval = True Then
                Gb_CON_Adj_Using_Main_Valve = True
            Else
                Gb_CON_Adj_Using_Main_Valve = False
            End If
        Else
            Gi_Mode_Update_Delay -= 1
        End If

        bval = (Mid(stmp, 2, 1) = "1")
        If bval = True Then
            Gb_CON_Pump_Current = True
        Else
            Gb_CON_Pump_Current = False
        End If

        bval = (Mid(stmp, 3, 1) = "1")
        If bval = True Then
            Gb_CON_Probe_Current = True
        Else
            Gb_CON_Probe_Current = False
        End If

        bval = (Mid(stmp, 4, 1) = "1")
        If bval = True Then
            Gb_CON_Oven_Current = True
        Else
            Gb_CON_Oven_Current = False
        End If


        bval = (Mid(stmp, 7, 1) = "1")
        If bval = True Then
            Gb_Ext_Input_Relay_1 = True
        Else
            Gb_Ext_Input_Relay_1 = False
        End If

        bval = (Mid(stmp, 8, 1) = "1")
        If bval = True Then
            Gb_Ext_Input_Relay_2 = True
        Else
            Gb_Ext_Input_Relay_2 = False
        End If

        bval = (Mid(stmp, 9, 1) = "1")
        If bval = True Then
            Gb_Test_Init_Flag_From_Console = True
        Else
            Gb_Test_Init_Flag_From_Console = False
        End If
    End Sub
    ''----------------------------------------------------------------
    ''=================================================================
    ''-----------5565 C----------------
    ''' <summary>Common function to calculate the four digit checksum of a command string</summary>
    ''' <remarks>
    ''' Signature: Function(string) As String
    ''' </remarks>
    Public Function Cal_CheckSum(sTemp As String) As String
        Dim Iteam As Integer = 0
        Dim ii As Integer = 1
        Dim strCheckSum As String

        ' Sums the UTF-16 code units, subtracting 10000 whenever the total passes 9999. For
        ' example, "AB" gives 65+66, returned as "0131 ".
        For ii = 1 To Len(sTemp)
            Iteam = Iteam + AscW(Mid(sTemp, ii, 1))
            If Iteam > 9999 Then
                Iteam = Iteam - iSAVED_LARGEST_NEGATIVE
            End If
        Next
        strCheckSum = CStr(Iteam)
        Do Until Len(strCheckSum) >= 4
            strCheckSum = "0" + strCheckSum
        Loop
        Return (strCheckSum & " ")
    End Function

    ''' <summary>Subroutine to set/reset the GPIO(either SPI or I2C) Pins</summary>
    ''' <remarks>
    ''' Signature:  Sub(strings)
    ''' </remarks>
    Public Sub Set_Relays_State(sTemp As String)
        Dim jj As String
        Dim strTemp As String

        ' CInt throws unless Get_Next_PC_Blk_Number returns numeric text. Send_String also appends
        ' its own block number after this payload.
        jj = CStr(CInt(Get_Next_PC_Blk_Number()) + 1)
        strTemp = "`z" & jj
        strTemp = strTemp & "`r" & sTemp
        Send_String(strTemp, True)
    End Sub
    ''=======================================================================
    ''-----------5565 C----------------

    ''---------------------------------------------------------------------
    ''----------------------------------------------------------------------
    ''' <summary>Sub routine to send the command to Gateway</summary>
    '''<remarks>
    ''' Signature:  Sub(string, boolean)
    ''' </remarks>
    Public Sub Send_String(sOut_Going As String, bIncrement_Block_Number As Boolean)
        Dim t, stemp As String
        ' A static initializer runs once, so Gi_Inbound(IB_RCVED_ID) is copied on the first call only, and
        ' Gi_Inbound must already be allocated by then.
        Static Po As Integer = Gi_Inbound(IB_RCVED_ID)

        Static Next_Log_File_ID As Integer = 0


        '------For now allow the block number to be incremented internally. later on implementation
        '----- changes will be required in the System
        If Po = 0 Then Po = 1


        ' Without increment the previous block number is sent again. With it, the number is the
        ' inbound counter plus one, wrapping from 999 back to 1.
        If bIncrement_Block_Number Then
            Po = Gi_Inbound(IB_RCVED_ID)
            Po += 1
            If Po > 999 Then Po = 1
        End If
        Gi_Tx_Block_ID = Po

        ' Padded to four digits, so 7 becomes "0007", and appended before the checksum so the
        ' checksum covers it.
        t = CStr(Po)
        Do Until Len(t) >= 4
            t = "0" & t
        Loop
        sOut_Going = sOut_Going & t

        '------Send and Log this message which forms the part of the communication------

        stemp = s_BLOCK_PC_START & s_BLOCK_PC_START & sOut_Going & Cal_CheckSum(sOut_Going) & s_BLOCK_PC_END & sNEWLINE

        ' The bracketed counter goes only into this copy and is not sent.
        Gs_Last_TX_Str = stemp & "[" & Next_Log_File_ID & "]"

        Next_Log_File_ID += 1
        Log_Events(stemp)
        ' moComm has no declared type, so this call is resolved at run time and fails if moComm is
        ' not set.
        moComm.TCP_Send_Cmd(stemp)
    End Sub
    Public Sub Conv2_RW_Values()
        Dim jj As Integer
        For jj = 0 To 15
            If jj = 14 Then
                Dim I_Temp As Integer = Gi_Inbound_RW(jj)
                Dim d_Temp As Double = (Gi_Inbound_RW(jj) - 400) / 10
            End If
            ' The disconnect marker passes through unscaled so callers can still recognise it.
            If Gi_Inbound_RW(jj) = GI_TC_DISCONNECT Then
                Gf_Inbound_RW(jj) = 6666
            Else
                ' Raw values carry an offset of 400 in tenths, so raw 650 becomes 25.0.
                Gf_Inbound_RW(jj) = (Gi_Inbound_RW(jj) - 400) / 10
            End If

        Next


    End Sub
    ''' <summary>
    ''' Returns the bits most significant first, left-padded to 13 characters, so character n is bit
    ''' 13-n. For example, 5 gives "0000000000101". Zero and negative inputs give 13 zeros, and
    ''' values above 8191 give a longer string that shifts every position.
    ''' </summary>
    Public Function Conv2Binary(ByVal iTemp As Integer) As String
        Dim s As String = ""
        Dim sTemp As String = ""
        Dim ii As Integer = 0

        If iTemp = 0 Then
            Return "0000000000000"
        End If

        Do Until iTemp <= 0
            ii += 1
            If (iTemp Mod 2) = 0 Then
                s = s & "0"
            Else
                s = s & "1"
            End If
            iTemp = Int(iTemp / 2)
        Loop

        iTemp = ii
        Do Until iTemp < 1
            sTemp = sTemp & Mid(s, iTemp, 1)
            iTemp -= 1
        Loop

        Do Until Len(sTemp) >= 13
            sTemp = "0" & sTemp
        Loop

        Return sTemp
    End Function

    '----------------------------------------------------------------------
    ' Console link: queue slots, the TX service and the settings file
    '----------------------------------------------------------------------
    Public gh, gj As Integer
    Public sData_Chunk_Save_Str As String
    Public sCaller_Save_Str As String
    Public Gs_CFG_Listen_Port As String = "5082"

    ''' <summary>Queue slots named by what is read through them; the same slots as the Gi_Q_ constants.</summary>
    Public Enum Gi
        EREAD_PC = Gi_Q_CMD_RUN_INIT
        EREAD_512_QUICK = Gi_Q_CMD_READ_FROM_SD
        EREAD_512_X = Gi_Q_CMD_READ_100_FROM_SD
        ESET_MODE = Gi_Q_CMD_SET_OPER_MODE
    End Enum

    ''' <summary>
    ''' The only sender, run by Timer_Main on the ticks that parse no block. Each call moves a save
    ''' to the console (Save_Str_2_Console) one step, repeats the mode asked by
    ''' Set_Oper_Mode_With_Retries every 600 ms until the console reports it, then sends one
    ''' command: the calibration or heater save when flagged, else the lowest waiting queue slot,
    ''' which it empties.
    ''' </summary>
    Public Sub Tx2_Service_including_the_Queues()
        Static lNext_Mode_TX As Long = 0
        Dim sOut As String = ""

        Save_Str_2_Console("", 0, "", "", False)

        If Gi_Mode_To_Get_To_Active > 0 And Gl_100ms_Counter >= lNext_Mode_TX Then
            If Gi_Console_Mode = Gi_Mode_To_Get_To Then
                Gi_Mode_To_Get_To_Active = 0
            Else
                Gi_Mode_To_Get_To_Active -= 1
                Gs_TX_Queue(Gi.ESET_MODE) = Gc_CMD_SET_OPER_MODE & CStr(Gi_Mode_To_Get_To)
                lNext_Mode_TX = Gl_100ms_Counter + 6
            End If
        End If

        ' TCP_Send_Cmd drops a command while another one is still being written.
        If Not Gb_CTS Then Exit Sub

        If Gb_TX_Cal Then
            Gb_TX_Cal = False
            sOut = Gc_CMD_CALIB_SAVE & Gs_Cal_String_TX
        ElseIf Gb_TX_Heaters Then
            Gb_TX_Heaters = False
            sOut = Gc_CMD_HEATERS_SAVE & Gs_Heaters_String_TX
        Else
            For i As Integer = 1 To Gi_QUEUE_MAX - 1
                If Len(Gs_TX_Queue(i)) > 0 Then
                    sOut = Gs_TX_Queue(i)
                    Gs_TX_Queue(i) = ""
                    Exit For
                End If
            Next
        End If
        If sOut <> "" Then Send_String(sOut, INC_BLOCK_COUNTER)
    End Sub

    Public Sub Console_Slow_TX()
        Gs_TX_Queue(Gi_Q_AUTO_MODE) = Gc_CMD_AUTO & "1"
    End Sub

    Public Sub Console_Normal_TX()
        Gs_TX_Queue(Gi_Q_AUTO_MODE) = Gc_CMD_AUTO & "0"
    End Sub

    Public Sub Comm_Reconnect()
        moComm.Socket_Reconnect()
    End Sub

    ''' <summary>Waits up to 60 s for a save to the console to finish. True when nothing is being saved.</summary>
    Public Function Wait_4_Tx() As Boolean
        Dim lTimeOut As Long = Gl_100ms_Counter + 600
        Do While Gb_Still_Saving_2_Console And Gl_100ms_Counter < lTimeOut
            Application.DoEvents()
            System.Threading.Thread.Sleep(10)
        Loop
        Return Not Gb_Still_Saving_2_Console
    End Function

    ''' <summary>The last PC block number the console received; Send_String sends the next one.</summary>
    Public Function Get_Next_PC_Blk_Number() As String
        Return CStr(Gi_Inbound(IB_RCVED_ID))
    End Function

    ''' <summary>
    ''' The CRC16 table of the SD blocks (polynomial 1021h) as C source text, 256 entries of
    ''' "0xHHHH, ", the form Calculate_CRC16 reads.
    ''' </summary>
    Public Function Get_Lookup_Table_CRC16() As String
        Dim i, j, iCRC As Integer
        Get_Lookup_Table_CRC16 = ""
        For i = 0 To 255
            iCRC = i << 8
            For j = 1 To 8
                If (iCRC And &H8000) <> 0 Then iCRC = (iCRC << 1) Xor &H1021 Else iCRC = iCRC << 1
            Next
            Get_Lookup_Table_CRC16 &= "0x" & Right("000" & Hex(iCRC And &HFFFF), 4) & ", "
        Next
    End Function

    ''' <summary>
    ''' Fills Gi_Calibration_Val_(0 to 199) from the console's calibration string: 4 uppercase hex
    ''' digits each from position 1, values above 32767 being negative.
    ''' </summary>
    Public Sub Load_All_Cal_Values_From_String(ByVal sCal As String)
        Dim i, iVal As Integer
        For i = 0 To Gi_CALIBRATED_VALUE_ARRAY_SIZE - 1
            iVal = Convert4HEX2int(Mid(sCal, 4 * i + 1, 4))
            If iVal > 32767 Then iVal -= 65536
            Gi_Calibration_Val_(i) = iVal
        Next
    End Sub

    ''' <summary>The heater targets the console holds (words 54 and 55, in °C), in the unit shown.</summary>
    Public Sub Update_Target_Temps()
        Gi_Temp_Probe_Target = Gi_Inbound_RW(IB_HEATER_PROBE_TARGET)
        Gi_Temp_Heater_Filter_Target = Gi_Inbound_RW(IB_HEATER_OVEN_FILTER_TARGET)
        If Gb_English_Unit Then
            Gi_Temp_Probe_Target = Conv_C2F(Gi_Temp_Probe_Target)
            Gi_Temp_Heater_Filter_Target = Conv_C2F(Gi_Temp_Heater_Filter_Target)
        End If
    End Sub

    ''' <summary>
    ''' Hands the six heater tables (slots 1 to 8, two hex digits each, in the order of the
    ''' calibration string) to the TX service, which sends them as the heaters save "B".
    ''' </summary>
    Public Sub Upload_Heaters_2_Console()
        Dim sTemp As String = ""
        For Each aTable As Integer() In {Gi_Probe_Dif, Gi_Probe_Pwr, Gi_Oven_Dif, Gi_Oven_Pwr, Gi_Filter_Dif, Gi_Filter_Pwr}
            For i As Integer = 1 To 8
                sTemp &= Right("0" & Hex(aTable(i) And 255), 2)
            Next
        Next
        Gs_Heaters_String_TX = sTemp
        Gb_TX_Heaters = True
    End Sub

    ''' <summary>
    ''' The value of a settings or calibration table line: the text after the 40-character ledger
    ''' (name padded with dots), as Save_Calibrations writes it.
    ''' </summary>
    Public Function Extract_CFG_Value_From_Line(ByVal sLine As String) As String
        Return Trim(Mid(sLine, Gi_CAL_TABLE_LEDGER_LENGTH + 1))
    End Function

    ''' <summary>Run profile entries the settings file keeps: unit, pressures in Pa, and those of K_Factor_Cal.</summary>
    Private ReadOnly Gi_CFG_PROFILE_ENTRIES() As Integer = {PRO_UNIT_TYPE, 113, 10, 76, 78, 86, PRO_K_ORIF_COEF, PRO_MANUAL_K_VAL}

    ''' <summary>
    ''' Reads the settings file, one "name.....value" line per setting (ledger as in
    ''' Extract_CFG_Value_From_Line). Settings absent or left empty, or no file, keep their values.
    ''' </summary>
    Public Sub Get_Program_Config_From_File()
        Dim sKey, sValue As String
        If Gs_201a_Export_Fore_Color = "" Then Gs_201a_Export_Fore_Color = Gs_201a_EXPORT_FORE_COLOR_DEFAULT
        If Gs_201a_Export_Back_Color = "" Then Gs_201a_Export_Back_Color = Gs_201a_EXPORT_BACK_COLOR_DEFAULT
        If Not Is_File_Exist(Gs_XC5000_CFG_NAME) Then Exit Sub
        For Each sLine As String In System.IO.File.ReadAllLines(Gs_XC5000_CFG_NAME)
            sKey = Left(sLine, InStr(sLine & ".", ".") - 1)
            sValue = Extract_CFG_Value_From_Line(sLine)
            Select Case sKey
                Case "Console_IP" : Gs_CFG_Target_IP = sValue
                Case "Console_Port" : Gs_CFG_Target_Port = sValue
                Case "Listen_Port" : Gs_CFG_Listen_Port = sValue
                Case "Military_Time" : Gb_Military_Time_Format = (sValue = "True")
                Case "dd_mm_yy" : Gb_dd_mm_yy = (sValue = "True")
                Case "201a_Export_Fore_Color" : Gs_201a_Export_Fore_Color = sValue
                Case "201a_Export_Back_Color" : Gs_201a_Export_Back_Color = sValue
                Case Else
                    If Left(sKey, 8) = "Profile_" And sValue <> "" Then Gs_Run_Profile(Val(Mid(sKey, 9))) = sValue
            End Select
        Next
        Gb_English_Unit = (Gs_Run_Profile(PRO_UNIT_TYPE) <> "M")
    End Sub

    ''' <summary>Writes every setting of Get_Program_Config_From_File back to the settings file.</summary>
    Public Sub Take_Care_of_Config_file()
        Dim sOut As String = ""
        Dim sKeys() As String = {"Console_IP", "Console_Port", "Listen_Port", "Military_Time", "dd_mm_yy", "201a_Export_Fore_Color", "201a_Export_Back_Color"}
        Dim sValues() As String = {Gs_CFG_Target_IP, Gs_CFG_Target_Port, Gs_CFG_Listen_Port, Gb_Military_Time_Format, Gb_dd_mm_yy, Gs_201a_Export_Fore_Color, Gs_201a_Export_Back_Color}
        For i As Integer = 0 To UBound(sKeys)
            sOut &= UniformLen(sKeys(i) & New String("."c, Gi_CAL_TABLE_LEDGER_LENGTH), Gi_CAL_TABLE_LEDGER_LENGTH) & sValues(i) & sNEWLINE
        Next
        For Each i As Integer In Gi_CFG_PROFILE_ENTRIES
            sOut &= UniformLen("Profile_" & i & New String("."c, Gi_CAL_TABLE_LEDGER_LENGTH), Gi_CAL_TABLE_LEDGER_LENGTH) & Gs_Run_Profile(i) & sNEWLINE
        Next
        Try
            F_Log2File_(Gs_XC5000_CFG_NAME, sOut)
        Catch ex As Exception
            MsgBox("Unable to save the settings file: " & Gs_XC5000_CFG_NAME)
        End Try
    End Sub

    ''' <summary>K_Factor_Cal keeps its accepted values (profile entries of the settings file) for the next start.</summary>
    Public Sub Update_Info_Config_File()
        Take_Care_of_Config_file()
    End Sub
End Module
