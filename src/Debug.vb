' A debug form that watches a console and sends it test commands. Each button writes a command
' string into a slot of the shared Gs_TX_Queue array; the save and block-read handlers then wait
' until that slot is empty again. Timer1 refreshes labels from shared globals and parses
' Gs_Str_4_Debug_Module by its second character: 3 means raw count records, which go into
' sSD_Data, and 2 means regular values, which go to Display_Regular_Inbound for fixed-width
' slicing. Each tick also renews Gi_Debug_Scrn_Alive, and the tick disposes the form once
' Gb_Debug_Screen_Dispose is set.
Imports System.IO
Imports System.Timers
Public Class Debug
    ''' <summary>
    ''' Debug_Load overwrites this file with a single "." line each time the form opens, and
    ''' Display_Regular_Inbound appends each new Gs_Last_TX_Str to it.
    ''' </summary>
    Public Const sTX_FILE_NAME As String = "C:\TEMP\TX.TXT"
    Private Sub Button_Test2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Test2.Click

        ' The flag is set before parsing, so it stays True even when the text below fails to
        ' convert.
        Gb_Allow_Delta_P_Sim = True
        Try
            ' Val reads the leading number and the value is scaled by 100: "1.5" gives "150" and
            ' "12" gives "1200".
            Dim sSim_Del_P_Val As String = CStr(CSng(Val(TextBox_Sim_Del_P_Val.Text)) * 100)
            ' This pads to at least three characters and never truncates: "0.5" gives "50", which
            ' becomes "050" and is sent as "k050".
            Do While Len(sSim_Del_P_Val) < 3 : sSim_Del_P_Val = "0" & sSim_Del_P_Val : Loop
            ' A conversion overflow is caught below and ignored, which leaves this queue slot
            ' unchanged.
            Gs_TX_Queue(Gi_Q_CMD_SIM_DEL_P) = "k" & sSim_Del_P_Val
        Catch ex As Exception

        End Try


    End Sub

    Private Sub Button_Clr_DGM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Clr_DGM.Click
        Gs_TX_Queue(Gi_Q_CMD_ZERO_DGM) = "D0000"
    End Sub

    ''' <summary>
    ''' Builds ten lines numbered 1 to 9 and then 0, with each label padded so the values line up.
    ''' Every line ends with vbNewLine, the last one included. Timer1 shows the result while
    ''' CheckBox_Display_STATs is checked.
    ''' </summary>
    Shared Function Debug_Stats() As String
        Dim sTemp As String = ""
        sTemp = sTemp & "1.Firmware        " & Gl_Stat_Firmware & vbNewLine
        sTemp = sTemp & "2.SD_Bad_Block    " & Gl_Stat_SD_Bad_Block & vbNewLine
        sTemp = sTemp & "3.SD_Write_Count  " & Gl_Stat_SD_Write & vbNewLine
        sTemp = sTemp & "4.Console_ON_Time " & Gl_Stat_Console_ON_Time & vbNewLine
        sTemp = sTemp & "5.Sampling_Time   " & Gl_Stat_Running_Time & vbNewLine

        sTemp = sTemp & "6.Start_Job_Count " & Gl_Stat_Start_Job & vbNewLine

        sTemp = sTemp & "7.RX_CS_Fail      " & Gl_Stat_RX_CS_Fail & vbNewLine
        sTemp = sTemp & "8.Return_Pwr_Fail " & Gl_Stat_Return_Power_Failure & vbNewLine
        sTemp = sTemp & "9.Pump_ON_Time    " & Gl_Stat_Pump_ON & vbNewLine
        sTemp = sTemp & "0.Power_ON_Count  " & Gl_Stat_Power_ON_Counter & vbNewLine
        Return sTemp
    End Function

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Nothing here increments the static value; it is only reset once it goes above 100.
        Static iTimerLoopState As Integer = 0
        Dim sMaster As String = ""

        Dim sTestResult As String = ""
        Dim sFirstByte As String = ""
        ' bPump starts as the opposite of Gb_CON_Pump_Current, so the pump label block below runs
        ' on every tick and always shows the current pump state.
        Dim bPump As Boolean = Not Gb_CON_Pump_Current
        If CheckBox_Display_STATs.Checked = True Then Label_Dbl.Text = Debug_Stats()
        ' Raw values are tenths, so dividing by 10 gives one decimal: 125 becomes 12.5 before
        ' Format4One.
        Label_Main_Valve.Text = Format4One(Gi_Inbound_RW(IB_VAL_MAIN) / 10.0)
        Label_By_Pass.Text = Format4One(Gi_Inbound_RW(IB_VAL_BYPASS) / 10.0)
        Label_Gi_201a_Base_Temperature.Text = CStr(Gi_201a_Base_Temperature)

        If bPump <> Gb_CON_Pump_Current Then
            bPump = Gb_CON_Pump_Current
            If Gb_CON_Pump_Current = True Then
                Label_Pump_Status.Text = "Pump ON"
                Label_Pump_Status.BackColor = Color.Yellow
            Else
                Label_Pump_Status.Text = "Pump OFF"
                Label_Pump_Status.BackColor = Color.White
            End If
        End If
        Label_Gi_Save_2_Console_Timer_Counter.Text = CStr(Gi_Save_2_Console_Timer_Counter)
        If Gb_Still_Saving_2_Console = True Then
            TextBox_Test.Text = "Saving"
            TextBox_Test.BackColor = Color.Yellow
        Else
            TextBox_Test.Text = "Done"
            TextBox_Test.BackColor = Color.LightGreen
        End If
        Gi_Debug_Scrn_Alive = 10    ' tell Main Console to keep me alive!
        ' The flag is cleared before Dispose so the same request is not acted on again.
        If Gb_Debug_Screen_Dispose = True Then
            Gb_Debug_Screen_Dispose = False
            Me.Dispose()
        End If
        Try
            ' The second character selects the record type, and the first six characters are
            ' dropped for the payload. A string shorter than six characters makes Strings.Right
            ' throw, and the catch then sets "9999", which matches neither branch below.
            sFirstByte = Mid(Gs_Str_4_Debug_Module, 2, 1)
            sTestResult = Strings.Right(Gs_Str_4_Debug_Module, Len(Gs_Str_4_Debug_Module) - 6)
        Catch ex As Exception
            sFirstByte = "9999"
        End Try
        ' This comparison is numeric, so "3" matches 3.
        If sFirstByte = 3 Then ' This string has debug (raw count) values
            Dim sTemp As String = ""
            Dim sMode As String = ""
            Dim iMax1 As Integer = 0
            Dim iMax2 As Integer = 0
            Dim iIncrement As Integer = 0
            Dim iStarting As Integer = 0
            Dim iCount As Integer = 0
            ' The payload is 499 characters from position 3, and the mode digit sits right after
            ' it at position 502.
            sTemp = Mid(Gs_Str_4_Debug_Module, 3, 499)
            sMode = Mid(Gs_Str_4_Debug_Module, 502, 1)
            ' Mode 0 fills rows 0 to 16, mode 1 fills rows 17 to 33 and mode 2 fills rows 34 to
            ' 49. Any other mode keeps the zero defaults, so only row 0 is written.
            Select Case sMode
                Case 0
                    iStarting = 0
                    iMax1 = 0
                    iMax2 = 16
                Case 1
                    iStarting = 17
                    iMax1 = 0
                    iMax2 = 16
                Case 2
                    iStarting = 34
                    iMax1 = 0
                    iMax2 = 15
            End Select

            ' Each record is 29 characters long (4+6+4+6+4+5), and record k starts at 1+29k. For
            ' example, record 2 has fields at 59, 63, 69, 73, 79 and 83, and it ends at 87.
            For iLoop1 As Integer = 0 To iMax2
                sSD_Data(iLoop1 + iStarting, 0) = Mid(sTemp, 1 + iLoop1 * 29, 4) ' "FFFF" Max High 0-3
                sSD_Data(iLoop1 + iStarting, 1) = Mid(sTemp, 5 + iLoop1 * 29, 6) ' "999999" Max High Count 4-9
                sSD_Data(iLoop1 + iStarting, 2) = Mid(sTemp, 11 + iLoop1 * 29, 4) ' "FFFF" Max Low 10-13
                sSD_Data(iLoop1 + iStarting, 3) = Mid(sTemp, 15 + iLoop1 * 29, 6) ' "999999" Max High Low 14-19
                sSD_Data(iLoop1 + iStarting, 4) = Mid(sTemp, 21 + iLoop1 * 29, 4) ' "TTTT" Targer base9 20-23
                sSD_Data(iLoop1 + iStarting, 5) = Mid(sTemp, 25 + iLoop1 * 29, 5) ' "99999" Target Count24-28
            Next iLoop1
            Label_Run_Stat.Text = sMode & "-" & sTemp
        End If
        ' Label_D1 to Label_D6 show Gi_Inbound(93) through Gi_Inbound(98), offset from
        ' iLabel_Index 92.
        If sFirstByte = 2 Then ' This string has regular values
            Dim sMyLabel1 As Label
            Dim sMyLabel2 As Label
            Dim iLabel_Index As Integer = 92

            Label_Test_Result.Text = sTestResult
            Display_Regular_Inbound(sTestResult)

            Label_D1.Text = CStr(Gi_Inbound(iLabel_Index + 1))
            Label_D2.Text = CStr(Gi_Inbound(iLabel_Index + 2))
            Label_D3.Text = CStr(Gi_Inbound(iLabel_Index + 3))
            Label_D4.Text = CStr(Gi_Inbound(iLabel_Index + 4))
            Label_D5.Text = CStr(Gi_Inbound(iLabel_Index + 5))
            Label_D6.Text = CStr(Gi_Inbound(iLabel_Index + 6))
            Label_Gi_Debug_TX_Str_len.Text = CStr(Gi_Debug1)
            Label_Gi_PWM_Main_Audit.Text = CStr(Gi_PWM_Main_Audit)
            Label_Gi_PWM_Bypass_Audit.Text = CStr(Gi_PWM_Bypass_Audit)

            If iTimerLoopState > 100 Then iTimerLoopState = 0
            Label_Console_Mode.Text = Gs_Console_Mode

        End If

    End Sub


    ''' <summary>
    ''' Consumes sInbound from the front in fixed widths: 100 TC characters, 60 ADC characters, a
    ''' 5-character status, 40, 5, 85, and then the remainder. After the first cut, a field longer
    ''' than the text left makes Strings.Right throw. The catch keeps sInbound unchanged, so later
    ''' fields show the same leftover text again.
    ''' </summary>
    Public Sub Display_Regular_Inbound(ByVal sInbound As String)

        ' The static value keeps the last logged TX string across calls, so a string repeated
        ' back-to-back is written to the file only once.
        Static dlast_TX_LOG As String = ""
        Dim sTemp As String
        Label_TCs_.Text = Strings.Left(sInbound, 100)
        Try
            sInbound = Strings.Right(sInbound, Len(sInbound) - 100)
        Catch ex As Exception
            ' Input shorter than 100 characters empties the rest, so every later field shows
            ' blank.
            sInbound = ""
        End Try
        Label_ADCs_.Text = Strings.Left(sInbound, 60)
        Try
            sInbound = Strings.Right(sInbound, Len(sInbound) - 60)
        Catch ex As Exception

        End Try
        Label_PC_Block.Text = CStr(Gi_Last_Good_PC_Block)
        Label_Status_Bits_.Text = ""
        ' The status label is made of these five characters followed by fixed-width flag columns.
        sTemp = Strings.Left(sInbound, 5)
        Try
            sInbound = Strings.Right(sInbound, Len(sInbound) - 5)
        Catch ex As Exception

        End Try

        If Gb_Water = True Then
            sTemp = sTemp & "    TRUE"
        Else
            sTemp = sTemp & "   FALSE"
        End If
        If Gb_External_Paused = True Then
            sTemp = sTemp & "       TRUE"
        Else
            sTemp = sTemp & "      FALSE"
        End If
        ' This column is always FALSE.
        sTemp = sTemp & "      FALSE"
        sTemp = sTemp & "     " & Gi_Console_Mode

        ' Only 0, 1, 2 and 3 get a name. Any other mode shows the number alone.
        Select Case Gi_Console_Mode
            Case 0
                sTemp = sTemp & "  MODE_DONT_KNOW"
            Case 1
                sTemp = sTemp & "  MODE_SETUP"
            Case 3
                sTemp = sTemp & "  MODE_RUNNING"
            Case 2
                sTemp = sTemp & "  MODE_PAUSE"
        End Select

        Label_Status_Bits_.Text = sTemp

        Label_next1_.Text = Strings.Left(sInbound, 40)
        Try
            sInbound = Strings.Right(sInbound, Len(sInbound) - 40)
        Catch ex As Exception

        End Try
        ' The five characters plus six spaces are followed by eight 1/0 columns, each padded to
        ' nine characters. With auto and pump on and the rest off, the text reads "xxxxx      1
        ' 1        0        0 ...".
        sTemp = Strings.Left(sInbound, 5) & "      "
        Try
            sInbound = Strings.Right(sInbound, Len(sInbound) - 5)
        Catch ex As Exception

        End Try

        If Gb_CON_Mode_Auto = True Then
            sTemp = sTemp & "1        "
        Else
            sTemp = sTemp & "0        "
        End If
        If Gb_CON_Pump_Current = True Then
            sTemp = sTemp & "1        "
        Else
            sTemp = sTemp & "0        "
        End If
        If Gb_CON_Probe_Current = True Then
            sTemp = sTemp & "1        "
        Else
            sTemp = sTemp & "0        "
        End If
        If Gb_CON_Oven_Current = True Then
            sTemp = sTemp & "1        "
        Else
            sTemp = sTemp & "0        "
        End If
        If Gb_CON_Mode_Pause = True Then
            sTemp = sTemp & "1        "
        Else
            sTemp = sTemp & "0        "
        End If
        If Gb_CON_Adj_Using_Main_Valve = True Then
            sTemp = sTemp & "1        "
        Else
            sTemp = sTemp & "0        "
        End If
        If Gb_Ext_Input_Relay_1 = True Then
            sTemp = sTemp & "1        "
        Else
            sTemp = sTemp & "0        "
        End If
        If Gb_Ext_Input_Relay_2 = True Then
            sTemp = sTemp & "1        "
        Else
            sTemp = sTemp & "0        "
        End If
        Label_Status1_.Text = sTemp
        Label_Next2_.Text = Strings.Left(sInbound, 85)

        Try
            sInbound = Strings.Right(sInbound, Len(sInbound) - 85)
        Catch ex As Exception

        End Try
        ' Whatever follows the first 295 characters is shown here as debug text.
        Label_Debug1_.Text = sInbound
        Label_Tx.Text = Gs_Last_TX_Str
        If CheckBox_Save2File.Checked = True Then
            If dlast_TX_LOG = Gs_Last_TX_Str Then
                ' do nothing
            Else
                ' The marker is updated before the write, so a failed write is not retried for the
                ' same string.
                dlast_TX_LOG = Gs_Last_TX_Str
                Try
                    ' Opening with append True adds to the file, and the writer is opened and
                    ' closed for each line. Any I/O error is swallowed.
                    Dim fFileWriter As New StreamWriter(sTX_FILE_NAME, True)
                    fFileWriter.WriteLine(Gs_Last_TX_Str)
                    fFileWriter.Close()
                Catch ax As Exception
                End Try
            End If
        End If

    End Sub

    Private Sub Button_Debug_Cmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Debug_Cmd.Click
        Gs_TX_Queue(Gi_Q_CMD_DEBUG_CMD) = "Z3"
    End Sub

    Private Sub Button_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Save.Click
        ' Block 8 times 50, plus 1, gives 401, which Format4Long formats into the command.
        Dim iAddress As Integer = 8 * 50 + 1  ' Address 401
        Dim sTemp As String = ""
        For iL1 As Integer = 1 To 508
            sTemp = sTemp & "Y"
        Next iL1

        ' The block is cleared before the upload so that any later content comes from this
        ' request.
        Gs_Large_Block = "" ' clear this before we read from little block
        Gs_TX_Queue(Gi_Q_CMD_SAVE_UPLOAD_508) = "U" & Format4Long(iAddress) & " D " & sTemp
        ' DoEvents keeps the form responsive, but the handler returns only after the queue slot
        ' has been emptied.
        Do While Len(Gs_TX_Queue(Gi_Q_CMD_SAVE_UPLOAD_508)) > 0
            System.Windows.Forms.Application.DoEvents()
        Loop
    End Sub

    ''' <summary>
    ''' Reads blocks 8 and 9 one after the other and joins them. Each read queues a "v" command and
    ''' waits first for the slot to empty and then for Gs_Mem_Block_Str to be filled.
    ''' </summary>
    Private Sub Button_Read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Read.Click
        Dim iBlock_of_512 As Integer = 8
        Dim iB1 As Integer
        Dim iT2 As Integer
        Dim iCt As Integer = 0
        Dim iT3 As Integer = 0
        Dim i_4 As Integer
        Label_Dbl.Text = ""
        Me.Refresh()
        ' Console_Slow_TX is called before the block requests are queued.
        Console_Slow_TX()
        ' Clearing the block before queuing keeps the wait at the next loop from accepting stale
        ' data.
        Gs_Mem_Block_Str = ""
        Gs_TX_Queue(Gi_Q_CMD_READ_BLOCK) = "v" & Format4Long(iBlock_of_512) & " S"
        Do While Len(Gs_TX_Queue(Gi_Q_CMD_READ_BLOCK)) > 0 : System.Windows.Forms.Application.DoEvents() : Loop
        Do While Gs_Mem_Block_Str = "" : System.Windows.Forms.Application.DoEvents() : Loop
        iT2 = 0
        For iB1 = 1 To 512
            If Mid(Gs_Mem_Block_Str, iB1, 1) = "x" Then iT2 += 1
        Next iB1
        iT3 = Len(Gs_Mem_Block_Str)
        Gs_Mem_Block_Str = Gs_Mem_Block_Str
        Dim sAll_512x2 As String = Gs_Mem_Block_Str
        ' The block is cleared again so the second wait only ends on block 9's reply.
        Gs_Mem_Block_Str = ""
        Gs_TX_Queue(Gi_Q_CMD_READ_BLOCK) = "v" & Format4Long(iBlock_of_512 + 1) & " S"
        Do While Len(Gs_TX_Queue(Gi_Q_CMD_READ_BLOCK)) > 0 : System.Windows.Forms.Application.DoEvents() : Loop
        Do While Gs_Mem_Block_Str = "" : System.Windows.Forms.Application.DoEvents() : Loop
        iT2 = 0
        For iB1 = 1 To 512
            If Mid(Gs_Mem_Block_Str, iB1, 1) = "x" Then iT2 += 1
        Next iB1
        iT3 = Len(Gs_Mem_Block_Str)
        Gs_Mem_Block_Str = Gs_Mem_Block_Str
        sAll_512x2 = sAll_512x2 & Gs_Mem_Block_Str
        Try
            ' Both blocks go to a fixed file path; a failed write shows a message box, and the
            ' dump is not displayed.
            F_Log2File_("c:\temp\Mem_Debug.txt", sAll_512x2)
            Label_Dbl.Text = sAll_512x2
        Catch ex As Exception
            MsgBox("Unable to write to c:\temp\Mem_Debug.txt")
        End Try
        ' This counts reads in the textbox; non-numeric text reads as 0, so it shows 1.
        TextBox_Read.Text = CStr(CInt(Val(TextBox_Read.Text)) + 1)
        Me.Refresh()
    End Sub

    Private Sub Debug_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Gi_Debug_Scrn_Alive = 10    ' tell Main Console to keep me alive!
        Try
            ' Opening with append False truncates the TX log each time the form loads.
            Dim fFileWriter As New StreamWriter(sTX_FILE_NAME, False)
            fFileWriter.WriteLine(".")
            fFileWriter.Close()
        Catch ex As Exception
        End Try

    End Sub



    Private Sub Button_Set_Mode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Set_Mode.Click
        ' Val takes the leading number, so "3abc" sets mode 3.
        Set_Oper_Mode(CInt(Val(TextBox_Set_Mode.Text)))
    End Sub

    Private Sub Button_Clr_Tx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Clr_Tx.Click
        Gs_Last_TX_Str = ""
        Label_Tx.Text = ""

    End Sub
    ''' <summary>
    ''' Pads with dots up to 40 characters and leaves longer strings untouched: "Flow" gets 36 dots.
    ''' The parameter is untyped, and Nothing gives 40 dots.
    ''' </summary>
    Function Add_Len_40(ByVal sTemp) As String
        Do While Len(sTemp) < 40 : sTemp = sTemp & "." : Loop
        Add_Len_40 = CStr(sTemp)
    End Function
    ''' <summary>
    ''' Skips the file's first line, then pairs each of the next 173 lines with
    ''' Gs_Run_Profile_Name(0) to Gs_Run_Profile_Name(172). Past the end of the file ReadLine
    ''' returns Nothing, so any remaining names show with no value. Read errors are swallowed and no
    ''' view is shown.
    ''' </summary>
    Private Sub Button_View_Profile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_View_Profile.Click
        Dim istr_len As Integer
        Dim sInFilename As String
        Dim istr As String
        Dim sFileText As String
        Dim fFileReader As System.IO.StreamReader = Nothing
        Dim iStep As Integer = 0
        sFileText = "NOTE: where applicable, all values are in metric." & vbNewLine & vbNewLine
        dlgOpenFile.AddExtension = True
        dlgOpenFile.DefaultExt = "._5K_Proj.txt"
        dlgOpenFile.Filter = "Profiles (*._5K_Proj.txt)|*._5K_Proj.txt"

        If dlgOpenFile.ShowDialog() = Windows.Forms.DialogResult.OK Then
            sInFilename = dlgOpenFile.FileName
            ' Gs_Working_Path_Name is set to the chosen file's path as GetPathName returns it,
            ' even if the read below fails.
            Gs_Working_Path_Name = GetPathName(sInFilename)
            Try
                fFileReader = New System.IO.StreamReader(sInFilename)
                istr = fFileReader.ReadLine
                Do While iStep < 173
                    istr = fFileReader.ReadLine
                    sFileText = sFileText & Add_Len_40(Gs_Run_Profile_Name(iStep)) & istr & vbNewLine
                    iStep += 1
                Loop
                fFileReader.Close()
                ' Text_View gets its text through the global Gs_Text_View, so the global must be
                ' set before ShowDialog.
                Gs_Text_View = sFileText
                Dim sMyViewTx1 As New Text_View
                sMyViewTx1.StartPosition = FormStartPosition.CenterScreen
                sMyViewTx1.ShowDialog()
                sMyViewTx1.Dispose()

            Catch ex As Exception

            End Try

        Else
            Exit Sub
        End If
    End Sub

    Private Sub Button_Debug_CMD4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Debug_CMD4.Click
        Label_Dbl.Text = ""
    End Sub

    ''' <summary>
    ''' The four leak-test buttons share one queue slot, so a later click overwrites any of their
    ''' commands still in it.
    ''' </summary>
    Private Sub Button_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_0.Click
        Gs_TX_Queue(Gi_Q_CMD_BACK_LEAK_TEST_VALVES) = "L000"
    End Sub

    Private Sub Button_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_1.Click
        Gs_TX_Queue(Gi_Q_CMD_BACK_LEAK_TEST_VALVES) = "L001"
    End Sub

    Private Sub Button_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_2.Click
        Gs_TX_Queue(Gi_Q_CMD_BACK_LEAK_TEST_VALVES) = "L002"
    End Sub

    Private Sub Button_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_3.Click
        Gs_TX_Queue(Gi_Q_CMD_BACK_LEAK_TEST_VALVES) = "L003"
    End Sub

    ''' <summary>
    ''' The text is sent unscaled, padded with leading zeros to four characters: "25" is sent as
    ''' "h0025".
    ''' </summary>
    Private Sub Button_Test_Sim_H_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Test_Sim_H.Click
        Try
            Dim sSim_Del_P_Val As String = TextBox_Sim_Del_P_Val.Text
            Do While Len(sSim_Del_P_Val) < 4 : sSim_Del_P_Val = "0" & sSim_Del_P_Val : Loop
            Gs_TX_Queue(Gi_Q_CMD_SET_MANUAL_DEL_H_TARGET) = "h" & sSim_Del_P_Val
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button_Console_Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Console_Reset.Click
        Console_Reset()
    End Sub

    Private Sub Button_Cmd_A_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Cmd_A_1.Click
        Console_Slow_TX()
    End Sub

    Private Sub Button_Cmd_A_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Cmd_A_0.Click
        Console_Normal_TX()
    End Sub

    Private Sub Button_ECmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ECmd.Click
        ' Only the first non-blank character is kept and written back. It is sent directly through
        ' moComm instead of the queue, so "a" goes out as ">aECmd".
        TextBox_ECmd.Text = Strings.Left(Trim(TextBox_ECmd.Text), 1)
        moComm.TCP_Send_Cmd_Quick(">" & TextBox_ECmd.Text & "ECmd")
    End Sub


    ''' <summary>
    ''' Does the same two-block read as Button_Read, but writes to a relative path and reconnects
    ''' comms at the end.
    ''' </summary>
    Private Sub Button_Read_DBLs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Read_DBLs.Click
        Dim iBlock_of_512 As Integer = 8
        Dim iB1 As Integer
        Dim iT2 As Integer
        Dim iCt As Integer = 0
        Dim iT3 As Integer = 0
        ' Unchecking stops Timer1 from replacing Label_Dbl with Debug_Stats while the dump is on
        ' screen.
        CheckBox_Display_STATs.Checked = False
        Label_Dbl.Text = ""

        Me.Refresh()
        Console_Slow_TX()
        Gs_Mem_Block_Str = ""
        Gs_TX_Queue(Gi_Q_CMD_READ_BLOCK) = "v" & Format4Long(iBlock_of_512) & " S"
        Do While Len(Gs_TX_Queue(Gi_Q_CMD_READ_BLOCK)) > 0 : System.Windows.Forms.Application.DoEvents() : Loop
        Do While Gs_Mem_Block_Str = "" : System.Windows.Forms.Application.DoEvents() : Loop

        iT2 = 0
        For iB1 = 1 To 512
            If Mid(Gs_Mem_Block_Str, iB1, 1) = "x" Then iT2 += 1
        Next iB1
        Gs_Mem_Block_Str = Gs_Mem_Block_Str
        Dim sAll_512x2 As String = Gs_Mem_Block_Str
        Gs_Mem_Block_Str = ""
        Gs_TX_Queue(Gi_Q_CMD_READ_BLOCK) = "v" & Format4Long(iBlock_of_512 + 1) & " S"
        Do While Len(Gs_TX_Queue(Gi_Q_CMD_READ_BLOCK)) > 0 : System.Windows.Forms.Application.DoEvents() : Loop
        Do While Gs_Mem_Block_Str = "" : System.Windows.Forms.Application.DoEvents() : Loop
        iT2 = 0
        For iB1 = 1 To 512
            If Mid(Gs_Mem_Block_Str, iB1, 1) = "x" Then iT2 += 1
        Next iB1
        Gs_Mem_Block_Str = Gs_Mem_Block_Str
        sAll_512x2 = sAll_512x2 & Gs_Mem_Block_Str
        Label_Dbl.Text = sAll_512x2
        Try
            F_Log2File_("\temp\Mem_Debug.txt", sAll_512x2)
            Label_Dbl.Text = sAll_512x2
        Catch ex As Exception
            MsgBox("Unable to write to \temp\Mem_Debug.txt")
        End Try
        TextBox_Read.Text = CStr(CInt(Val(TextBox_Read.Text)) + 1)
        Me.Refresh()
        ' Comm_Reconnect runs after the dump, whether or not the file write succeeded.
        Comm_Reconnect()

    End Sub

    Private Sub Button_Test_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Test.Click
        Dim stemp1 As String = Trim(TextBox_Cmd_Debug.Text)
        ' The command is padded with leading zeros to four characters: "7" is sent as "O0007".
        Do While Len(stemp1) < 4 : stemp1 = "0" & stemp1 : Loop
        Gs_TX_Queue(Gi_Q_TEST_CMD) = "O" & stemp1
    End Sub

    Private Sub Button_Clear_Everything_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Clear_Everything.Click
        ' Only the No answer cancels; Yes queues the memory-clear command.
        If MsgBoxResult.No = MsgBox("Please confirm that you want to CLEAR ALL MEMORIES LIKE A NEW CONSOLE.", MsgBoxStyle.YesNo) Then
            Exit Sub
        Else
            Gs_TX_Queue(Gi_Q_WARNNING_CLR_ALL_MEMORIES) = "x"
        End If
    End Sub

    Private Sub Button_Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Reset.Click
        Gs_TX_Queue(32) = "y"
    End Sub

    Private Sub Button_Clr_STATs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Clr_STATs.Click
        ' The stats-clear command goes into queue slot 31 only after the user confirms.
        If MsgBoxResult.No = MsgBox("Please confirm that you want to CLEAR ALL STATs Values.", MsgBoxStyle.YesNo) Then
            Exit Sub
        Else
            Gs_TX_Queue(31) = "o"
        End If
    End Sub

    Private Sub Button_Clear_In_Buffer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Clear_In_Buffer.Click
        WelteTra.Clear_Input_Buffer()
    End Sub

    Private Sub Button_Lost_Connection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Lost_Connection.Click
        Try
            ' Each click opens a new modeless Inbound_Stats window.
            Dim Inbound_Stats1 As Inbound_Stats = New Inbound_Stats()
            Inbound_Stats1.StartPosition = FormStartPosition.CenterScreen
            Inbound_Stats1.Show()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Button_Set_Mem_Slot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Set_Mem_Slot.Click
        Try
            ' The value comes from the simulated delta P textbox. Values of 9 or less get a
            ' leading zero, so 5 is sent as "d05" and 12 as "d12".
            Dim Loc As Integer = Val(TextBox_Sim_Del_P_Val.Text)
            If Loc > 9 Then
                Gs_TX_Queue(30) = "d" & Loc
            Else
                Gs_TX_Queue(30) = "d0" & Loc
            End If

        Catch ex As Exception

        End Try

    End Sub

End Class
