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
        Dim t As Double = Gi_Inbound_RW(31)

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
        stmp = Conv2Binary(Gi_Inbound_RW(41))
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
        ' A static initializer runs once, so Gi_Inbound(48) is copied on the first call only, and
        ' Gi_Inbound must already be allocated by then.
        Static Po As Integer = Gi_Inbound(48)

        Static Next_Log_File_ID As Integer = 0


        '------For now allow the block number to be incremented internally. later on implementation
        '----- changes will be required in the System
        If Po = 0 Then Po = 1


        ' Without increment the previous block number is sent again. With it, the number is the
        ' inbound counter plus one, wrapping from 999 back to 1.
        If bIncrement_Block_Number Then
            Po = Gi_Inbound(48)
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
End Module
