' Loads, edits, saves and sends the run profile, the string array Gs_Run_Profile that holds each
' job setting at a PRO_* index. The module also wraps a few console commands and test-method
' calculations around that array. Run_Profile_Get fills the array from a file, one line per entry.
' Run_Profile_Save writes it back in a padded, readable layout and, when connected, passes a
' compact copy to Save2Console, which starts the Save_Str_2_Console state machine that sends the
' copy in fixed-size sectors over later calls. Commands reach the console by being written into
' slots of Gs_TX_Queue; only Console_Reset calls moComm directly. Check-box flags pass between
' globals and profile entries through Update_Check_Boxes and Parse_Check_Boxes, while Cal_K_,
' Md_Dry_From_Profile and Calculate_Pm derive values from profile entries and live readings.
Imports System.Threading

Partial Module _Public

    Public Sub Display_EPA_Method5()   ' Added 2016-10-31
        Try
            ' Process.Start opens the file with whatever program the system associates with it;
            ' any failure, not only a missing file, ends in the same message showing the
            ' configured path.
            Process.Start(Gs_Location_4_EPA_Method5_Manual)
        Catch ex As Exception
            MsgBox("Document was not found at: " & Gs_Location_4_EPA_Method5_Manual)
        End Try
    End Sub

    Public Sub Display_Min_Pts_Chart() 'Added 2016-10-31
        Try
            Process.Start(Gs_Location_4_Chart)
        Catch ex As Exception
            MsgBox("Document was not found at: " & Gs_Location_4_Chart)
        End Try
    End Sub

    Public Sub Set_RTC() ' Added: 2015_07_25
        Dim sDay As String
        Dim sHr As String
        Dim sMonth As String
        Dim sMin As String
        Dim sSec As String
        Dim sYear As String
        Dim sTStamp As String
        Dim dNow As Date

        ' The clock is locked while a job is sampling or paused, unless the console is in debug
        ' mode.
        If (Gi_Console_Mode = Gi_MODE_SAMPLING Or Gi_Console_Mode = Gi_MODE_PAUSED) And Not Gb_Console_Debug_Mode Then
            MsgBox("Clock cannot be set while a Job is active.")
            Exit Sub
        End If

        sTStamp = ""

        dNow = Now()
        sYear = CStr(dNow.Year)
        sMonth = CStr(dNow.Month)
        sDay = CStr(dNow.Day)
        sHr = CStr(dNow.Hour)
        sMin = CStr(dNow.Minute)
        sSec = CStr(dNow.Second)

        ' The year keeps only its last two digits, and each other field is zero-padded to two
        ' digits below, so the stamp is always "c" followed by twelve digits in year, month, day,
        ' hour, minute, second order.
        sYear = Microsoft.VisualBasic.Right(sYear, 2)
        If Len(sMonth) = 1 Then
            sMonth = "0" & sMonth
        End If

        If Len(sDay) = 1 Then
            sDay = "0" & sDay
        End If

        If Len(sHr) = 1 Then
            sHr = "0" & sHr
        End If

        If Len(sMin) = 1 Then
            sMin = "0" & sMin
        End If

        If Len(sSec) = 1 Then
            sSec = "0" & sSec
        End If

        sTStamp = "c" & sYear & sMonth & sDay & sHr & sMin & sSec

        ' The stamp only goes into its transmit queue slot here; it is sent when that queue is
        ' drained.
        Gs_TX_Queue(Gi_Q_SET_RTC) = sTStamp

        Gs_Msg_Screen_Text = "The XC-5000 Internal Realtime Clock is now" & vbNewLine & _
            "set according to the PC Clock." & vbNewLine & vbNewLine

        Gs_Msg_Screen_Text = Gs_Msg_Screen_Text & "NOTE: If the Date and/or time is incorrect, correct it on the PC first, then try again!"
        Dim frmMsgScreen As Msg_Screen
        frmMsgScreen = New Msg_Screen
        frmMsgScreen.StartPosition = FormStartPosition.CenterScreen
        frmMsgScreen.ShowDialog()

    End Sub

    ''' <summary>
    ''' Keeps only characters above code 31, below PRO_ALARM_WATER and other than s_BLOCK_PC_START,
    ''' so carriage returns, line feeds and tabs are dropped and a saved value cannot break the
    ''' one-entry-per-line layout that Extract_Profile_Value reads back.
    ''' </summary>
    Public Function Valid_Char_Only(sStr_In As String) As String
        Dim i As Integer
        Dim str_Temp As String
        str_Temp = ""
        For i = 1 To Len(sStr_In)
            If AscW(Mid(sStr_In, i, 1)) > 31 And _
               AscW(Mid(sStr_In, i, 1)) < PRO_ALARM_WATER And _
               Mid(sStr_In, i, 1) <> s_BLOCK_PC_START Then
                str_Temp = str_Temp & Mid(sStr_In, i, 1)
            End If
        Next
        Return str_Temp
    End Function

    Public Function Extract_Profile_Value(sTemp As String) As String
        Dim j As Integer
        Dim str_Temp As String

        sTemp.Replace("""", " ")

        ' The value starts one space after the first colon. For a console-style line "  3: M",
        ' InStr gives 4, j becomes 5, and Right takes 6 - 5 = 1 character, "M"; a file line works
        ' the same way because its name is dot-padded to 60 characters before ": ".
        j = InStr(sTemp, ":")
        j = j + 1

        str_Temp = Microsoft.VisualBasic.Right(sTemp, Microsoft.VisualBasic.Len(sTemp) - j)

        sTemp = ""
        ' Every double-quote character is removed from the extracted value.
        For j = 1 To Len(str_Temp)
            If Mid(str_Temp, j, 1) <> """" Then
                sTemp = sTemp & Mid(str_Temp, j, 1)
            End If
        Next j

        Return sTemp

    End Function

    Public Sub Run_Profile_Get(sProfile_Name As String)
        Dim objReader As IO.StreamReader = Nothing
        Dim sTempStr As String
        Dim iLine As Integer

        iLine = 0
        Try
            objReader = New IO.StreamReader(sProfile_Name)
            ' Reads exactly PRO_MAX_MEMBER lines, one per profile index. Any read or parse failure
            ' ends the loop through the empty Catch, and the entries not yet reached keep their
            ' previous values.
            Do While iLine < PRO_MAX_MEMBER
                sTempStr = objReader.ReadLine()

                Gs_Run_Profile(iLine) = Extract_Profile_Value(sTempStr)
                iLine = iLine + 1
            Loop

            objReader.Close()

        Catch ex As Exception
        Finally
            If objReader IsNot Nothing Then objReader.Close()
        End Try

        ' Runs even when reading failed: only an exact "M" selects metric, and anything else,
        ' including an empty entry, selects English units.
        If Gs_Run_Profile(PRO_UNIT_TYPE) = "M" Then
            Gb_English_Unit = False
        Else
            Gb_English_Unit = True
        End If

    End Sub

    Public Sub Run_Profile_Save(sProfile_Name As String, sCaller As String)
        Dim iLine As Integer
        Dim sTempStr As String
        Dim sTempStr2 As String
        Dim sTempStr3 As String

        iLine = 0
        sTempStr = ""
        sTempStr2 = ""
        sTempStr3 = ""
        Dim objWriter As IO.StreamWriter = Nothing
        Try
            objWriter = New IO.StreamWriter(sProfile_Name)

            Application.DoEvents() ' Let's see if this takes care of a few of the run-time crashes in the debugger...
            ' The check-box globals are copied into the profile before writing, so the saved file
            ' matches the screen.
            Update_Check_Boxes()
            Thread.Sleep(300) ' 2015_06_30 Added to allow the check boxes to be saved...
            Application.DoEvents()

            ' Blank entries are given defaults so that the file and the console copy never hold an
            ' empty value for these two flags.
            If Trim(Gs_Run_Profile(PRO_OTHER_DATA_MANUAL_MD)) = "" Then
                Gs_Run_Profile(PRO_OTHER_DATA_MANUAL_MD) = "TRUE" 'This variable was null?
            End If

            If Trim(Gs_Run_Profile(PRO_NO_CONNECTION_PROGRESS)) = "" Then
                Gs_Run_Profile(PRO_NO_CONNECTION_PROGRESS) = "FALSE"
            End If

            Do While iLine < PRO_MAX_MEMBER
                ' Console copy format: the index right-aligned in a five-character field including
                ' ": ", so index 3 gives "  3: " and index 100 gives "100: ".
                sTempStr = CStr(iLine) & ": "
                Do While Len(sTempStr) < 5
                    sTempStr = " " & sTempStr
                Loop

                sTempStr = sTempStr & Valid_Char_Only(Gs_Run_Profile(iLine)) & sNEWLINE
                sTempStr2 = sTempStr2 & sTempStr '  This is so the console will have
                '  the growing string which will
                '  later become the file.
                sTempStr = CStr(iLine)
                ' File format: the index padded to two characters plus ". " (7 gives " 7. ", 42
                ' gives "42. "), then the entry name padded with dots to 60 characters, then ": "
                ' and the value.
                If iLine < 10 Then sTempStr = " " & sTempStr
                sTempStr = sTempStr & ". "

                sTempStr3 = sTempStr & Valid_Char_Only(Gs_Run_Profile_Name(iLine))

                Do While Len(sTempStr3) < 60
                    sTempStr3 = sTempStr3 & "."
                Loop

                sTempStr3 = sTempStr3 & ": " & Valid_Char_Only(Gs_Run_Profile(iLine)) & sNEWLINE
                objWriter.Write(sTempStr3)

                iLine = iLine + 1

            Loop

            objWriter.Close()
            ' The compact console copy is cut to its first 9633 characters before it is sent.
            If Len(sTempStr2) > 9633 Then sTempStr2 = Microsoft.VisualBasic.Left(sTempStr2, 9633) 'Eeek!
            If Gb_Connected = True Then ' Added when code became more dependent on Gb_Connected to function...
                If Gb_Console_Debug_Mode Then ' Added for concurrent saves from the console...
                    ' In debug mode the caller tag is prefixed with "3-"; otherwise it is cleared,
                    ' so normal saves carry no caller tag.
                    sCaller = "3" & "-" & sCaller
                Else
                    sCaller = ""
                End If
                ' Save2Console returns False when Wait_4_Tx fails and nothing is queued.
                If Not Save2Console(101, sTempStr2, sCaller, True) Then MsgBox("ERROR: Unable to save the Profile Info to the console")
                ' Runs even when the save could not be started.
                Reload_n_Clear_Alarms()
            Else
                Gb_Busy_Msg_Active = False
            End If

        Catch ex As Exception
            MsgBox("ERROR: Unable to save the Profile: " & ex.Message)
        Finally
            If objWriter IsNot Nothing Then objWriter.Close()
        End Try
    End Sub

    Public Sub Reload_n_Clear_Alarms()
        Gi_Alarm_Reload_TX_Counter = 50  ' If the Profile was sent to the Console, the Alarm 10 sec. reload timer is busy.
        ' 50 counts = 5 sec. Then the
        ' Save2Console is complete, and alarms can be loaded.
    End Sub

    ''' <summary>
    ''' Only starts an upload. The sectors go out over later calls of Save_Str_2_Console without
    ''' "Start", so a True result means the state machine was armed, not that the console holds the
    ''' data.
    ''' </summary>
    Public Function Save2Console(iAddress As Integer, sFile_Data As String, sCaller As String, b_Launch_Busy_msg As Boolean) As Boolean

        Gi_Save_2_Console_Timer_Counter = 0 ' <-- This timeout reset is done if there is new data coming in from the user.

        ' If an earlier upload is still running, a busy message is requested once and pending UI
        ' events are processed; the new upload then restarts the state machine regardless.
        If Gb_Still_Saving_2_Console Then
            If Gs_Busy_Msg = "" Then
                Gs_Busy_Msg = "Saving to Console"
                Gb_Launch_Busy_Msg = True
            End If
            Application.DoEvents()
        End If

        Gs_Busy_Msg = ""

        ' The bypass flag is consumed by one save and skips the Wait_4_Tx check for that save
        ' only.
        If Gb_Stack_Press_Bypass Then
            Gb_Stack_Press_Bypass = False
            Save_Str_2_Console("Start", iAddress, sFile_Data, sCaller, b_Launch_Busy_msg)
        Else
            If Wait_4_Tx() Then
                Save_Str_2_Console("Start", iAddress, sFile_Data, sCaller, b_Launch_Busy_msg)
            Else
                Return False
            End If

        End If

        Save2Console = True ' This is to indicate that this subroutine finished its task
    End Function

    ''' <summary>
    ''' A static state machine that moves one step per call. The return value tells the caller which
    ''' path was taken: 2 idle, 3 finished, 4 waiting for the console to confirm the last sector, 5
    ''' a step was done, and 1 on an early return.
    ''' </summary>
    Public Function Save_Str_2_Console(sCommand As String, iAddress_x As Integer, sFile_Data_x As String, sCaller As String, b_Launch_Busy_msg As Boolean) As Integer

        Static State As Integer = 0
        Static sLoc_File_Data As String
        Static iAddress As Integer
        Static iLast_Good_PC_Block As Integer

        ' An abort empties the buffer and sets state 1, so the Case 1 test below ends the save
        ' with return 3 in this same call.
        If Gb_Aboard_Save_Str_2_Console Then
            Gb_Aboard_Save_Str_2_Console = False
            sCommand = ""
            sLoc_File_Data = ""
            State = 1
        Else
            If Gb_Launch_Busy_Msg & sCommand < "" Then Return 1
        End If

        If sCommand = "Start" Then
            Log_Events("Save_Str_2_Console")
            Gb_Busy_Saving2Console = True

            iAddress = iAddress_x
            ' The data is wrapped in the start and end markers plus one trailing space before it
            ' is split into sectors.
            sLoc_File_Data = Gs_START_OF_TXT_MARKER & sFile_Data_x & Gs_END_OF_TXT_MARKER & " "
            If b_Launch_Busy_msg Then
            End If
            ' The caller tag is kept in a module-level variable so later calls can use it after
            ' this call returns.
            sCaller_Save_Str = sCaller
            State = 1

        End If

        If State = 0 Then
            Gb_Still_Saving_2_Console = False
            Return 2
        Else
            Gb_Still_Saving_2_Console = True
        End If

        Select Case State
            Case 1
                ' This code is needed to catch the Buffer at the END of the FILE
                If Len(sLoc_File_Data) = 0 Then
                    Gs_Busy_Msg = ""
                    State = 0
                    Gb_Busy_Msg_Active = False
                    Log_Events("/Save_Str_2_Console")
                    Gb_Busy_Saving2Console = False
                    Return 3
                End If

                ' Takes the next Gi_SECTOR_DATA_SIZE characters and pads the last short piece with
                ' spaces. For a sector size of N and a wrapped string of 2.5N characters, three
                ' sectors are sent, the third holding 0.5N characters plus 0.5N spaces.
                sData_Chunk_Save_Str = Microsoft.VisualBasic.Left(sLoc_File_Data, Gi_SECTOR_DATA_SIZE)
                sLoc_File_Data = Microsoft.VisualBasic.Right(sLoc_File_Data, Len(sLoc_File_Data) - Len(sData_Chunk_Save_Str))
                Do While Len(sData_Chunk_Save_Str) < Gi_SECTOR_DATA_SIZE
                    sData_Chunk_Save_Str = sData_Chunk_Save_Str & " "
                Loop
                State = 2

            Case 2
                ' All transmit queue slots are emptied before the sector is queued, so any other
                ' command still waiting in those slots is dropped.
                Clear_TX_Queues()

                ' The confirmed-block counter is recorded before queueing; state 3 treats any
                ' later change of Gi_Last_Good_PC_Block as the console having accepted this
                ' sector.
                iLast_Good_PC_Block = Gi_Last_Good_PC_Block
                Gs_TX_Queue(Gi_Q_CMD_SAVE_UPLOAD_508) = "U" & Format4Long(iAddress) & " D " & sData_Chunk_Save_Str
                State = State + 1

            Case 3
                ' While the counter is unchanged, each call returns 4 and stays in state 3, so the
                ' same sector is never queued twice. Once it changes, the next call moves to the
                ' next address and cuts the next sector.
                If iLast_Good_PC_Block = Gi_Last_Good_PC_Block Then
                    Gb_Busy_Msg_Active = False
                    Return 4
                Else
                    iAddress = iAddress + 1
                    State = 1
                End If

        End Select

        Return 5 ' The work of this subroutine continues below, but the calling subroutine can move on...

    End Function

    Public Sub Clear_TX_Queues()

        Gi_Save_Last_Good_PC_Block_Number = 0
        ' Clears slots 1 to 34 only; slot 0 is left as it is.
        For i = 1 To 34
            Gs_TX_Queue(i) = ""
        Next

    End Sub

    ''' <summary>
    ''' Writes each check-box global into its profile entry as "T" or "F", the form that
    ''' Parse_Check_Boxes reads back.
    ''' </summary>
    Public Sub Update_Check_Boxes()
        If Gb_CheckBox_Job_Info Then
            Gs_Run_Profile(PRO_CHECKBOX_JOB_INFO) = "T"
        Else
            Gs_Run_Profile(PRO_CHECKBOX_JOB_INFO) = "F"
        End If

        If Gb_CheckBox_Pre_Console_Audit Then
            Gs_Run_Profile(PRO_CHECKBOX_PRE_CONSOLE_AUDIT) = "T"
        Else
            Gs_Run_Profile(PRO_CHECKBOX_PRE_CONSOLE_AUDIT) = "F"
        End If

        If Gb_CheckBox_Method_1 Then
            Gs_Run_Profile(PRO_CHECKBOX_METHOD_1) = "T"
        Else
            Gs_Run_Profile(PRO_CHECKBOX_METHOD_1) = "F"
        End If

        If Gb_CheckBox_Method_2 Then
            Gs_Run_Profile(PRO_CHECKBOX_METHOD_2) = "T"
        Else
            Gs_Run_Profile(PRO_CHECKBOX_METHOD_2) = "F"
        End If

        If Gb_CheckBox_Other_Pre_Test_Data Then
            Gs_Run_Profile(PRO_CHECKBOX_OTHER_PRE_TEST_DATA) = "T"
        Else
            Gs_Run_Profile(PRO_CHECKBOX_OTHER_PRE_TEST_DATA) = "F"
        End If

        If Gb_CheckBox_Nozzle_Size_Selection Then
            Gs_Run_Profile(PRO_CHECKBOX_NOZZLE_SIZE_SELECTION) = "T"
        Else
            Gs_Run_Profile(PRO_CHECKBOX_NOZZLE_SIZE_SELECTION) = "F"
        End If

        If Gb_CheckBox_K_Factor_Calculation Then
            Gs_Run_Profile(PRO_CHECKBOX_K_FACTOR_CALCULATION) = "T"
        Else
            Gs_Run_Profile(PRO_CHECKBOX_K_FACTOR_CALCULATION) = "F"
        End If

        If Gb_CheckBox_Pre_Leak_Test Then
            Gs_Run_Profile(PRO_CHECKBOX_PRE_LEAK_TEST) = "T"
        Else
            Gs_Run_Profile(PRO_CHECKBOX_PRE_LEAK_TEST) = "F"
        End If

        If Gb_CheckBox_Sample_Data Then
            Gs_Run_Profile(PRO_CHECKBOX_SAMPLE_DATA) = "T"
        Else
            Gs_Run_Profile(PRO_CHECKBOX_SAMPLE_DATA) = "F"
        End If

        If Gb_CheckBox_Post_Leak_Test Then
            Gs_Run_Profile(PRO_CHECKBOX_POST_LEAK_TEST) = "T"
        Else
            Gs_Run_Profile(PRO_CHECKBOX_POST_LEAK_TEST) = "F"
        End If
        If Gb_CheckBox_Post_Console_Audit Then
            Gs_Run_Profile(PRO_CHECKBOX_POST_CONSOLE_AUDIT) = "T"
        Else
            Gs_Run_Profile(PRO_CHECKBOX_POST_CONSOLE_AUDIT) = "F"
        End If

    End Sub

    ''' <summary>
    ''' Reverse of Update_Check_Boxes: only an exact "T" sets a flag, and anything else, including
    ''' an empty entry, clears it.
    ''' </summary>
    Public Sub Parse_Check_Boxes()

        If Gs_Run_Profile(PRO_CHECKBOX_JOB_INFO) = "T" Then
            Gb_CheckBox_Job_Info = True
        Else
            Gb_CheckBox_Job_Info = False
        End If

        If Gs_Run_Profile(PRO_CHECKBOX_PRE_CONSOLE_AUDIT) = "T" Then
            Gb_CheckBox_Pre_Console_Audit = True
        Else
            Gb_CheckBox_Pre_Console_Audit = False
        End If

        If Gs_Run_Profile(PRO_CHECKBOX_METHOD_1) = "T" Then
            Gb_CheckBox_Method_1 = True
        Else
            Gb_CheckBox_Method_1 = False
        End If

        If Gs_Run_Profile(PRO_CHECKBOX_METHOD_2) = "T" Then
            Gb_CheckBox_Method_2 = True
        Else
            Gb_CheckBox_Method_2 = False
        End If

        If Gs_Run_Profile(PRO_CHECKBOX_OTHER_PRE_TEST_DATA) = "T" Then
            Gb_CheckBox_Other_Pre_Test_Data = True
        Else
            Gb_CheckBox_Other_Pre_Test_Data = False
        End If

        If Gs_Run_Profile(PRO_CHECKBOX_NOZZLE_SIZE_SELECTION) = "T" Then
            Gb_CheckBox_Nozzle_Size_Selection = True
        Else
            Gb_CheckBox_Nozzle_Size_Selection = False
        End If

        If Gs_Run_Profile(PRO_CHECKBOX_K_FACTOR_CALCULATION) = "T" Then
            Gb_CheckBox_K_Factor_Calculation = True
        Else
            Gb_CheckBox_K_Factor_Calculation = False
        End If

        If Gs_Run_Profile(PRO_CHECKBOX_PRE_LEAK_TEST) = "T" Then
            Gb_CheckBox_Pre_Leak_Test = True
        Else
            Gb_CheckBox_Pre_Leak_Test = False
        End If

        If Gs_Run_Profile(PRO_CHECKBOX_POST_CONSOLE_AUDIT) = "T" Then
            Gb_CheckBox_Post_Console_Audit = True
        Else
            Gb_CheckBox_Post_Console_Audit = False
        End If

        ' These two checks come after the post-console-audit entry has been parsed, so an
        ' unchecked post leak test or unchecked sample data turns the audit off in both the global
        ' and the profile, whatever its stored value.
        If Gs_Run_Profile(PRO_CHECKBOX_POST_LEAK_TEST) = "T" Then
            Gb_CheckBox_Post_Leak_Test = True
        Else
            Gb_CheckBox_Post_Leak_Test = False
            Gs_Run_Profile(PRO_CHECKBOX_POST_CONSOLE_AUDIT) = "F"
            Gb_CheckBox_Post_Console_Audit = False
        End If

        If Gs_Run_Profile(PRO_CHECKBOX_SAMPLE_DATA) = "T" Then
            Gb_CheckBox_Sample_Data = True
        Else
            Gb_CheckBox_Sample_Data = False
            Gs_Run_Profile(PRO_CHECKBOX_POST_CONSOLE_AUDIT) = "F"
            Gb_CheckBox_Post_Console_Audit = False

        End If

    End Sub

    Public Function Cal_K_() As Double
        Dim dKp As Double
        Dim dDstack As Double
        Dim dPs As Double
        Dim dDdk As Double
        Dim dMD As Double
        Dim Df As Double
        Dim ds As Double
        Dim dDn As Double
        Dim dK_Baro As Double
        Dim sTStack As Double
        Dim sTMeter As Double

        Try
            ' Profile strings are converted to Double implicitly here; any entry that cannot be
            ' converted, such as an empty one, makes the function return -1.
            dKp = Gs_Run_Profile(PRO_K_ORIF_COEF)
            dDstack = Gs_Run_Profile(PRO_CP)
            dDdk = Gs_Run_Profile(PRO_STACK_GAS_MOL_WEIGHT_DRY)
            dK_Baro = Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE)

            Df = Gs_Run_Profile(PRO_NOZZLE_BWS)
            ' Wet molecular weight Ms = Md(1 - Bws) + 18 Bws, rounded to two decimals; with Md 29
            ' and Bws 0.01 this gives 28.71 + 0.18 = 28.89.
            dMD = Format4Two(CDbl(Gs_Run_Profile(PRO_STACK_GAS_MOL_WEIGHT_DRY)) * (1 - CDbl(Gs_Run_Profile(PRO_NOZZLE_BWS))) + 18 * CDbl(Gs_Run_Profile(PRO_NOZZLE_BWS)))
            ds = 0.00008038
            dDn = Gs_Run_Profile(PRO_NOZZLE_USED)
            dPs = Gs_Run_Profile(PRO_NOZZLE_PM)

            ' A "T" flag uses the live thermocouple reading, rounded to one decimal, as it stands;
            ' otherwise the profile temperature is converted to Kelvin, first from Fahrenheit when
            ' English units are active.
            If Gs_Run_Profile(PRO_LIVE_K_TS_BOOLEAN) = "T" Then
                sTStack = Format4One(Gd_TC_Stack)
            Else
                If Gb_English_Unit Then
                    sTStack = Conv_F2C(CDbl(Gs_Run_Profile(PRO_NATIVE_STACK_TEMP))) + d_KELVIN
                Else
                    sTStack = CDbl(Gs_Run_Profile(PRO_NATIVE_STACK_TEMP)) + d_KELVIN
                End If
            End If

            If Gs_Run_Profile(PRO_LIVE_K_TM_BOOLEAN) = "T" Then
                sTMeter = Format4One(Gd_TC_DGM)
            Else
                If Gb_English_Unit Then
                    sTMeter = Conv_F2C(CDbl(Gs_Run_Profile(PRO_NOZZLE_TM))) + d_KELVIN
                Else
                    sTMeter = CDbl(Gs_Run_Profile(PRO_NOZZLE_TM)) + d_KELVIN
                End If
            End If

            ' The meter pressure comes from the live barometer when its flag is "T", otherwise
            ' from the profile entry.
            If Gs_Run_Profile(PRO_LIVE_K_PM_BOOLEAN) = "T" Then
                dPs = Gd_Baro
            Else
                dPs = CDbl(Gs_Run_Profile(PRO_NOZZLE_PM))
            End If

        Catch ex As Exception
            Cal_K_ = -1
            Exit Function
        End Try

        ' K = constant * Dn^4 * Kp * Cp^2 * (1 - Bws)^2 * (Md * Tm * stack pressure) / (Ms * Ts *
        ' meter pressure). This line is outside the Try, so a zero in the denominator gives an
        ' infinite or NaN Double rather than -1.
        Cal_K_ = ds * dDn ^ 4 * dKp * dDstack ^ 2 * (1 - Df) ^ 2 * _
                    ((dDdk * sTMeter * dK_Baro) / (dMD * sTStack * dPs))

    End Function

    Public Sub Default_Profile()
        ' The program configuration is loaded first; the metric-or-English choice below then
        ' depends on whatever PRO_UNIT_TYPE holds after that load.
        Get_Program_Config_From_File()
        Gs_Run_Profile(PRO_CLIENT_NAME) = ""
        Gs_Run_Profile(PRO_PLANT_NAME) = ""
        Gs_Run_Profile(PRO_PROJECT_ADDRESS) = ""
        Gs_Run_Profile(PRO_DIST_LFW) = ""
        Gs_Run_Profile(PRO_DIST_LNW) = ""
        Gs_Run_Profile(PRO_DIST_LW) = ""
        Gs_Run_Profile(PRO_DIST_DOWNSTREAM) = ""
        Gs_Run_Profile(PRO_DIST_UPSTREAM) = ""
        Gs_Run_Profile(PRO_MANUAL_K_VAL) = "1.0"
        Gs_Run_Profile(PRO_STANDARD_PRESSURE) = "760"
        Gs_Run_Profile(PRO_STANDARD_TEMPERATURE) = "20"
        Gs_Run_Profile(PRO_STACK_GAS_MOL_WEIGHT_DRY) = "29"
        Gs_Run_Profile(PRO_SET_TEMP_PROBE) = "0"
        Gs_Run_Profile(PRO_SET_TEMP_FILTER) = "0"
        Gs_Run_Profile(PRO_KP) = "85.48"
        Gs_Run_Profile(PRO_CP) = ".84"
        Gs_Run_Profile(PRO_NOZZLE_BWS) = ".01"

        ' These assignments replace the Kp value of 85.48 set above with the unit-specific
        ' constant.
        If Gs_Run_Profile(PRO_UNIT_TYPE) = "M" Then
            Gs_Run_Profile(PRO_KP) = KP_CONST_METRIC
        Else
            Gs_Run_Profile(PRO_KP) = KP_CONST_ENGLISH
        End If

        If Gs_Run_Profile(PRO_UNIT_TYPE) = "M" Then
            Gs_Run_Profile(PRO_NOZZLE_QM) = QM_CONST_METRIC
            Gs_Run_Profile(PRO_NOZZLE_TM) = "32"
            Gs_Run_Profile(PRO_NATIVE_STACK_TEMP) = ""
        Else
            Gs_Run_Profile(PRO_NOZZLE_QM) = QM_CONST_ENGLISH
            Gs_Run_Profile(PRO_NOZZLE_TM) = "90"
            Gs_Run_Profile(PRO_NATIVE_STACK_TEMP) = ""

        End If
        ' Later assignments in this routine win, so Cp ends as "0.84" in either unit system.
        Gs_Run_Profile(PRO_CP) = "0.84"
        Gs_Run_Profile(PRO_NOZZLE_BWM) = "0"
        Gs_Run_Profile(PRO_SEC_2_NOTIFY) = "10" 'Number of pts minimum.
        Gs_Run_Profile(PRO_SAMPLE_TIME_IN_SECONDS) = "60"
        Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE) = ""
        Stack_Static_Clear_Values()

    End Sub

    ''' <summary>
    ''' Resets the profile for a new job: the console is put in setup mode, site and test entries
    ''' are blanked, and live-reading flags and unit-based defaults are set. When connected and
    ''' b_Save is true, the result is saved to the default profile file.
    ''' </summary>
    Public Sub New_Project_x(b_Save) ' Added as the console increases.
        Gs_Run_Profile(PRO_ALARMS_MASTER) = "0,0,0,0,DISABLE"
        Set_Oper_Mode(Gi_MODE_SETUP)
        Gb_Do_Postleak = False ' This is needed to separate pre and post leaks.
        Gi_Console_Mode = Gi_MODE_SETUP ' needed this to avoid race condition
        Gb_Profile_Was_Loaded = False

        If Not Gb_Not_Connected Then Set_Oper_Mode(Gi_MODE_SETUP) ' New added 2016_10_09

        Gs_Run_Profile(PRO_CLIENT_NAME) = ""
        Gs_Run_Profile(PRO_PLANT_NAME) = ""
        Gs_Run_Profile(PRO_PROJECT_ADDRESS) = ""
        Gs_Run_Profile(PRO_NOTES) = ""  ' Notes
        Gs_Run_Profile(PRO_DIST_LFW) = ""
        Gs_Run_Profile(PRO_DIST_LNW) = ""
        Gs_Run_Profile(PRO_DIST_LW) = ""
        Gs_Run_Profile(PRO_DIST_DOWNSTREAM) = ""
        Gs_Run_Profile(PRO_DIST_UPSTREAM) = ""
        Gs_Run_Profile(PRO_PORTS_USE) = ""
        Gs_Run_Profile(PRO_POINTS_USE) = ""
        Gs_Run_Profile(PRO_SAMPLE_TIME_IN_SECONDS) = "60"
        Gs_Run_Profile(PRO_SEC_2_NOTIFY) = "10"
        Gs_Run_Profile(PRO_STANDARD_PRESSURE) = ""
        Gs_Run_Profile(PRO_STANDARD_TEMPERATURE) = ""
        Gs_Run_Profile(PRO_OVERRIDE_MIN) = "N"
        Gs_Run_Profile(PRO_AUTO_PAUSE) = "0"
        Gs_Run_Profile(PRO_SET_TEMP_PROBE) = "0"
        Gs_Run_Profile(PRO_SET_TEMP_FILTER) = "0"
        Gs_Run_Profile(PRO_CP) = ".84"
        Gs_Run_Profile(PRO_CO2) = ""
        Gs_Run_Profile(PRO_O2) = ""
        Gs_Run_Profile(PRO_CO) = ""
        Gs_Run_Profile(PRO_N2) = ""

        Gs_Run_Profile(PRO_NOZZLE_BWS) = ".01"
        Gs_Run_Profile(PRO_STACK_GAS_MOL_WEIGHT_DRY) = "30"
        Gs_Run_Profile(PRO_NOZZLE_BWM) = "0"
        Gs_Run_Profile(PRO_NATIVE_STACK_TEMP) = ""
        Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE) = "29.92"
        Gs_Run_Profile(PRO_P_BAR) = ""
        Gs_Run_Profile(PRO_PG_STATIC) = ""
        Gs_Run_Profile(PRO_201A_METER_DEL_H_ABS) = ""
        Gs_Run_Profile(PRO_NATIVE_201A_METER_TEMP_USED) = ""

        Gs_Run_Profile(PRO_ALARMS_MASTER) = "0,0,0,0,DISABLE"
        Gs_Run_Profile(PRO_ALARMS_AUDIBLE_ENABLE) = "0,0,0,0,ENABLE"

        ' Blanks 49 consecutive entries starting at PRO_DEL_P_TP1.
        For i = 1 To 49
            Gs_Run_Profile(PRO_DEL_P_TP1 + i - 1) = ""
        Next
        Gs_Run_Profile(PRO_K_K) = ""
        Gs_Run_Profile(PRO_MANUAL_K_VAL) = "1.0"
        ' This replaces the 60 seconds assigned earlier, so a new project always starts at 120.
        Gs_Run_Profile(PRO_SAMPLE_TIME_IN_SECONDS) = "120"
        Gs_Run_Profile(PRO_LIVE_K_TS_BOOLEAN) = "T"
        Gs_Run_Profile(PRO_LIVE_K_TM_BOOLEAN) = "T"
        Gs_Run_Profile(PRO_NOZZLE_DGM_TEMP_LIVE_BOOLEAN) = "T"
        Gs_Run_Profile(PRO_NOZZLE_STACK_TEMP_LIVE_BOOLEAN) = "T"
        Gs_Run_Profile(PRO_NOZZLE_PRESSURE_LIVE_BOOLEAN) = "T"

        ' The English pressure matches the "29.92" set a few lines above; metric replaces it with
        ' 760.
        If Gb_English_Unit Then
            Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE) = "29.92"
            Gs_Run_Profile(PRO_SQR_DEL_P_AVG_NATIVE) = "0.75"
        Else
            Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE) = "760"
            Gs_Run_Profile(PRO_SQR_DEL_P_AVG_NATIVE) = "20"
        End If

        Gs_Run_Profile(PRO_DEL_P_AVG) = ""

        System.Windows.Forms.Application.DoEvents()

        ' This save also sends the profile to the console through Run_Profile_Save, tagged with
        ' caller "b".
        If Not Gb_Not_Connected And b_Save Then
            Run_Profile_Save(Gs_Default_Profile, "b")
        End If

    End Sub

    Public Sub Console_Reset()
        Try
            Thread.Sleep(100)
            ' Sends three block-start characters and then the command line, with 100 ms pauses
            ' around them; any communication error is ignored.
            moComm.TCP_Send_Cmd(s_BLOCK_PC_START & s_BLOCK_PC_START & s_BLOCK_PC_START)

            Thread.Sleep(100)
            moComm.TCP_Send_Cmd(">1Cmd" & vbLf)

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Names of run-profile entries, used as indexes into Gs_Run_Profile. The numbers are the PRO_*
    ''' constants of _Public.New.vb.
    ''' </summary>
    Public Enum Gi_Run_Profile
        sOTHER_DATA_CO2 = PRO_CO2
        sOTHER_DATA_O2 = PRO_O2
        sOTHER_DATA_CO = PRO_CO
        sOTHER_DATA_N2 = PRO_N2
        sOTHER_DATA_MW = PRO_STACK_GAS_MOL_WEIGHT_DRY
        sOTHER_DATA_MOISTURE_FRAC = PRO_NOZZLE_BWS
        iSET_TEMP_PROBE_IN_F_ = PRO_SET_TEMP_PROBE
        iSET_TEMP_OVEN_FILTER_IN_F_ = PRO_SET_TEMP_FILTER
        bOTHER_DATA_INDIVIDUAL_MW_SPECIFIED = PRO_OTHER_DATA_MANUAL_MD
        bOTHER_DATA_HEATER_CONTROL_BY_FILTER = PRO_OVEN_NOT_USE_FILTER
        iTEST_METHOD_ = PRO_EPA_METHOD
        iMETHOD_NUMBER = PRO_NO_CONNECTION_PROGRESS
    End Enum

    ''' <summary>
    ''' Dry molecular weight from the profile's gas composition, as Other_Data computes it:
    ''' Md = 0.44 CO2 + 0.32 O2 + 0.28 (CO + N2). With a user-specified weight, or no composition,
    ''' the stored weight (entry 10) is used.
    ''' </summary>
    Public Function Md_Dry_From_Profile() As String
        ' Val turns empty entries into 0, so a profile without any composition gives 0 and falls
        ' back to the stored weight. For CO2 10, O2 8, CO 0 and N2 82: 4.4 + 2.56 + 22.96 = 29.92,
        ' returned as "29.92".
        Dim d_Md As Double = 0.44 * Val(Gs_Run_Profile(PRO_CO2)) + 0.32 * Val(Gs_Run_Profile(PRO_O2)) + _
            0.28 * (Val(Gs_Run_Profile(PRO_CO)) + Val(Gs_Run_Profile(PRO_N2)))
        ' The manual flag must be exactly "TRUE" to force the stored weight.
        If Gs_Run_Profile(PRO_OTHER_DATA_MANUAL_MD) = "TRUE" Or d_Md = 0 Then d_Md = Val(Gs_Run_Profile(PRO_STACK_GAS_MOL_WEIGHT_DRY))
        Return Format4Two(d_Md)
    End Function

    Public Function Is_Even_Number(ByVal iNumber As Integer) As Boolean
        Return iNumber Mod 2 = 0
    End Function

    ''' <summary>
    ''' Meter pressure from the live barometer and the calibrated Delta H@ average (mm H2O):
    ''' Pm = Pbar + Delta H@ / 13.6, in the unit the Nozzle Size screen shows (inHg, kPa or mmHg).
    ''' </summary>
    Public Function Calculate_Pm() As String
        ' The calibration values are reloaded from Gs_Cal_String on each call, so the Delta H
        ' average always reflects the current calibration string.
        Load_All_Cal_Values_From_String(Gs_Cal_String)
        Dim d_Pm As Double = Gd_Baro + Get_Delta_H_Abs_Average() / 13.6
        If Gb_English_Unit Then Return Format4Two(Conv_mm2in(d_Pm))
        If Trim(Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE)) = "True" Then Return Format4Two(Conv_mmHg2kPa(d_Pm))
        ' Metric mmHg is rounded half-up to a whole number: a barometer of 760 with a Delta H
        ' average of 40.8 gives 760 + 3 = 763, returned as "763".
        Return CStr(Int(d_Pm + 0.5))
    End Function

    ''' <summary>
    ''' One row of the run data in the form Save_Data_Pt writes without readings (date and time,
    ''' type, a dash for each reading column, the quoted note), ending in a new line. The rows are
    ''' collected into a console data section.
    ''' </summary>
    Public Function Save_Data_Pt_(ByVal sBlock_Type As String, ByVal sStr As String, ByVal b_With_Data As Boolean) As String
        ' The note is placed between double quotes after the type and fifteen dash columns;
        ' b_With_Data does not change the output.
        Return Gs_DT_String_ & "," & sBlock_Type & "," & "-,-,-,-,-,-,-,-,-,-,-,-,-,-,-,""" & sStr & """" & sNEWLINE
    End Function

    ''' <summary>
    ''' Sends a text section (leak test "L", pitot test "Q", notes "N") to the console's test data
    ''' area: "u", the type and the text, at most 480 characters of text per command, each command
    ''' stored by the console as its own sub-block. Gb_Still_Saving_2_Console is up until the last
    ''' piece has been sent.
    ''' </summary>
    Public Sub Save2Console_Data_Section(ByVal sData As String, ByVal sType As String)
        Dim lTimeOut As Long
        Gb_Still_Saving_2_Console = True
        ' A 1000-character section goes out as three commands of 480, 480 and 40 characters. The
        ' loop stops early if the connection drops, leaving the rest unsent.
        Do While Gb_Connected And Len(sData) > 0
            Gs_TX_Queue(Gi_Q_CMD_SAVE_UPLOAD_DATA_SECTION) = Gc_CMD_SAVE_UPLOAD_DATA_SECTION & sType & Microsoft.VisualBasic.Left(sData, 480)
            sData = Mid(sData, 481)
            ' Waits until the queue slot is emptied or 100 counts of Gl_100ms_Counter pass. After
            ' a timeout, the next piece overwrites the slot whether or not the previous one was
            ' sent.
            lTimeOut = Gl_100ms_Counter + 100
            Do While Gs_TX_Queue(Gi_Q_CMD_SAVE_UPLOAD_DATA_SECTION) <> "" And Gl_100ms_Counter < lTimeOut
                Application.DoEvents()
            Loop
        Loop
        Gb_Still_Saving_2_Console = False
    End Sub

    ' The console's leak-check valves: normal, positive side, negative side, back leak check.
    Public Sub Set_Leak_Check_Vales_4_Normal()
        ' All four valve settings share one queue slot, so only the last one written before the
        ' slot is sent goes out.
        Gs_TX_Queue(Gi_Q_CMD_BACK_LEAK_TEST_VALVES) = Gc_CMD_BACK_LEAK_TEST_VALVES & "000"
    End Sub

    Public Sub Set_Leak_Check_Vales_4_Pos_Side()
        Gs_TX_Queue(Gi_Q_CMD_BACK_LEAK_TEST_VALVES) = Gc_CMD_BACK_LEAK_TEST_VALVES & "001"
    End Sub

    Public Sub Set_Leak_Check_Vales_4_Neg_Side()
        Gs_TX_Queue(Gi_Q_CMD_BACK_LEAK_TEST_VALVES) = Gc_CMD_BACK_LEAK_TEST_VALVES & "002"
    End Sub

    Public Sub Set_Leak_Check_Vales_4_Back_Leak_Check()
        Gs_TX_Queue(Gi_Q_CMD_BACK_LEAK_TEST_VALVES) = Gc_CMD_BACK_LEAK_TEST_VALVES & "003"
    End Sub

End Module
