' Runs the form's connection sequence and periodic screen upkeep as a step machine plus a timer
' tick. facilitator does one step per call, chosen by Li_Facilitator_Sel (0, 1, 3, 5, 7, sometimes
' 8, then 9 and back to 0): it requests calibration, queues "Y" or "X" in Gs_TX_Queue, passes the
' Read_SD_Blocks result to the populating routines after connecting, forces setup mode while
' pre-test steps are open, and refreshes the method, delta H and flow-adjust controls.
' Timer_Fanboy_Tick keeps a rolling flow average, paces flashing, calls Fanboy_Housekeeping unless
' a save is running, and spreads the task groups over five ticks. Trans_Valves and Set_Del_H_Level
' build fixed-layout command strings, and Trans_Valves returns one only when the pump or valve
' settings differ from what the console reports. Do_Check_Boxes and Update_method_buttons copy the
' global progress flags and the run profile method onto checkboxes and buttons.
Imports System
Imports System.Math
Imports System.IO.Ports

Imports System.Data.OleDb


Partial Public Class WelteTra
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Does one step per call. Li_Facilitator_Sel picks the step, and each step names the next one,
    ''' so a full pass takes about six calls.
    ''' </summary>
    Public Sub facilitator()
        ' Static locals keep their values between calls. The INIT branch resets only some of them:
        ' lo_Cmd_Timer, s_Str_Dmp2 and lo_Last_ADC_Counter are never reset there.
        Static lo_TX_SDBlocks As Integer = 0
        Static lo_TX_Queue As Integer = 0
        Static i_Waiting_4_Dump_Delay As Integer = 0
        Static s_Str_Dmp2 As String
        Static lo_Cmd_Timer As Integer = 0
        Dim s_Str_Dmp As String
        Dim s_TX_Q As String = ""
        Static i_Connect_Success As Integer = 0
        Static lo_Last_ADC_Counter As Integer = 0


        ' INIT clears itself after resetting the step and counters, so the reset happens once per
        ' request and the pass restarts at step 0.
        If Gs_facilitator_What2Do = "INIT" Then
            Li_Facilitator_Sel = 0
            lo_TX_SDBlocks = 0
            lo_TX_Queue = 0
            i_Waiting_4_Dump_Delay = 0
            i_Connect_Success = 0
            Gs_facilitator_What2Do = ""
        End If


        ' A nonzero lo_Cmd_Timer makes the whole call do nothing, the i_Update_Delay countdown
        ' included. Step 3 sets it to 2, so the two calls after the connect dump are skipped.
        If lo_Cmd_Timer > 0 Then
            lo_Cmd_Timer -= 1
        Else
            ' i_Update_Delay only falls on calls that are not skipped. Step 9 uses it to limit how
            ' often the sample data flag is raised.
            If i_Update_Delay > 0 Then i_Update_Delay -= 1

            Select Case Li_Facilitator_Sel

                Case 0
                    If Not Gb_Not_Connected Then

                        ' This runs again on every pass while Gs_Cal_String stays empty. Each time
                        ' it sets i_Connect_Success back to 1, which holds off the step 3 dump
                        ' until a calibration string has arrived.
                        If Gs_Cal_String = "" Then
                            Log_Events("facilitator(): Request_Calibration_String() ")
                            Console_Slow_TX()
                            Main_Timer_SpeedUp()

                            ' The calibration request is skipped while a block is being
                            ' transmitted, but the connect count still starts.
                            If Not Gb_TXing_Block Then
                                Request_Calibration_String()
                            End If
                            i_Connect_Success = 1

                        End If
                    End If
                    Li_Facilitator_Sel = 1

                Case 1
                    ' Counts the passes on which Gi_Block_Type_ADC_Counter has not moved. On the
                    ' first unchanged pass lo_TX_Queue is 0, so "Y" is queued and the count
                    ' becomes 4 then 3. Further unchanged passes take it to 2, 1 and 0, and the
                    ' next one queues again. So "Y" goes out on the first stalled pass and then
                    ' every fourth. A changed counter leaves lo_TX_Queue where it was.
                    If Gb_Alive_Calibration Then
                        If lo_Last_ADC_Counter = Gi_Block_Type_ADC_Counter Then
                            If lo_TX_Queue = 0 Then
                                s_TX_Q = "Y"
                                Gs_TX_Queue(Gi_Q_FACILITATOR) = s_TX_Q
                                Log_Events("facilitator(): s_TX_Queue(Gi_Q_FACILITATOR) = sTxStr ")
                                lo_TX_Queue = 4
                            End If
                            lo_TX_Queue -= 1
                        End If
                        lo_Last_ADC_Counter = Gi_Block_Type_ADC_Counter
                    End If
                    Li_Facilitator_Sel = 3
                Case 2
                Case 3
                    ' i_Connect_Success is nonzero only after step 0 has started it. Starting from
                    ' 1, the dump runs on the fifth pass through here (values 2, 3, 4, 5, 6),
                    ' provided step 0 has not reset it in between.
                    If i_Connect_Success > 0 Then
                        i_Connect_Success += 1
                        ' Snapshot of Label_Now_Hidden.Text. Step 9 keeps calling
                        ' Console_Normal_TX until the label differs from this value.
                        s_Str_Dmp2 = Label_Now_Hidden.Text
                        If i_Connect_Success > 5 Then
                            lo_Cmd_Timer = 2
                            i_Connect_Success = 0
                            Main_Timer_SpeedUp()

                            ' The one dump string is handed to every populating routine in turn.
                            ' b_Connect_Success then keeps step 9 in its post-connect state.
                            s_Str_Dmp = Read_SD_Blocks(100, 100)
                            '*** TRANS FAC TO GOT DUMP ON 5Jun13
                            Get_Stack_Static_Pressure(s_Str_Dmp)
                            Run_Profile_Populate(s_Str_Dmp)
                            Do_Alarms_Screen()
                            Pre_Console_Populate(s_Str_Dmp)
                            Parse_Check_Boxes()
                            b_Connect_Success = True


                            ' b_Connect_Pressed is cleared here, so each press moves the screen at
                            ' most once. In the run modes, with the post leak test not done, it
                            ' shows tab index 1 and enables that test's button.
                            If b_Connect_Pressed And Not Gb_Uploading_Launch Then
                                b_Connect_Pressed = False
                                If Gi_Console_Mode = Gi_Mode_Run_Sim Or Gi_Console_Mode = Gi_Mode_Run_Live Or Gi_Console_Mode = Gi_Mode_Run_Paused Then
                                    If Not Gb_CheckBox_Post_Leak_Test Then
                                        TabControl1.SelectedIndex = 1
                                        Button_Post_Leak_Test.Enabled = True
                                    End If
                                End If
                            End If
                        End If

                    End If

                    Li_Facilitator_Sel = 5

                Case 4

                Case 5
                    ' The delay counter has to climb past 25 (26 connected passes) before this
                    ' step acts. Once it has, it acts on every pass until a disconnect sets it
                    ' back to 0.
                    If Not Gb_Not_Connected Then

                        If i_Waiting_4_Dump_Delay > 25 Then
                            ' If any one of the seven pre-test flags is false and the pre-leak
                            ' test is not done, the console is put back in setup mode, unless it
                            ' is already there.
                            If (Not Gb_CheckBox_Job_Info Or
                                                                Not Gb_CheckBox_Pre_Console_Audit Or
                                                                Not Gb_CheckBox_Method_1 Or
                                                                Not Gb_CheckBox_Method_2 Or
                                                                Not Gb_CheckBox_Other_Pre_Test_Data Or
                                                                Not Gb_CheckBox_Nozzle_Size_Selection Or
                                                                Not Gb_CheckBox_K_Factor_Calculation) And
                                                            Not Gb_CheckBox_Pre_Leak_Test Then

                                If Not Gi_Console_Mode = Gi_Mode_Setup Then
                                    Log_Events("facilitator(): Set_Oper_Mode_With_Retries(Gi_MODE_SETUP) ")
                                    Set_Oper_Mode_With_Retries(Gi_Mode_Setup)
                                End If
                            End If

                            ' An empty method is treated as Method 5. Any other value shows
                            ' M-201a.
                            If Gs_Run_Profile(Gi_ndx_Run_Prof_Method) = "A - Method 5" Or Gs_Run_Profile(Gi_ndx_Run_Prof_Method) = "" Then
                                Label_Method.Text = "M-5"
                            Else
                                Label_Method.Text = "M-201a"
                            End If

                        Else
                            i_Waiting_4_Dump_Delay += 1
                        End If
                    Else
                        i_Waiting_4_Dump_Delay = 0
                    End If
                    Li_Facilitator_Sel = 7

                Case 6
                Case 7

                    ' While the last block was type 1 with a nonzero version and calibration is
                    ' not alive, "X" is queued and Li_Facilitator_Sel stays at 7. This step then
                    ' repeats on every call until one of those conditions changes.
                    If Gi_Last_Recv_Block_Type = 1 And Gi_Main_Version > 0 Then
                        If Not Gb_Alive_Calibration Then
                            s_TX_Q = "X"
                            Gs_TX_Queue(Gi_Q_FACILITATOR) = s_TX_Q
                        Else
                            Li_Facilitator_Sel = 9
                        End If

                    Else

                        ' The method buttons are relabelled only in setup mode. Other modes go
                        ' straight to step 9.
                        If Gi_Console_Mode = Gi_Mode_Setup Then
                            Li_Facilitator_Sel = 8
                        Else
                            Li_Facilitator_Sel = 9
                        End If
                    End If

                Case 8
                    Update_method_buttons()
                    Li_Facilitator_Sel = 9

                Case 9
                    If (Gs_Console_Mode = "MODE_PAUSED" Or
                                                Gs_Console_Mode = "MODE_RUNNING") And
                                            Not Button_Pause.Visible And
                                            Gs_Busy_Msg = "" Then
                        Update_Main_Buttons(True)
                    End If

                    ' After a connect dump, Console_Normal_TX is called on every pass until
                    ' Label_Now_Hidden.Text moves away from the step 3 snapshot. Both flags are
                    ' then cleared.
                    If b_Connect_Success Then
                        Console_Normal_TX()
                        If s_Str_Dmp2 <> Label_Now_Hidden.Text Then
                            b_Connect_Success = False
                            Gb_Busy_Msg_Active = False
                        End If
                    End If

                    ' Sets the global sample data flag when the run is done and the box is
                    ' unchecked. Restarting i_Update_Delay stops this from firing again until that
                    ' countdown reaches 0.
                    If Gs_Console_Mode = "MODE_DONE" And Not CheckBox_Sample_Data.Checked And i_Update_Delay = 0 Then
                        i_Update_Delay = iUPDATE_DELAY
                        Gb_CheckBox_Sample_Data = True
                    End If

                    ' The delta H options button is visible only when the Del_H panel is hidden,
                    ' the console is running live or paused, and the method is "A - Method 5".
                    If Not Panel_Del_H.Visible Then
                        If (Gi_Console_Mode = Gi_Mode_Run_Live Or Gi_Console_Mode = Gi_Mode_Run_Paused) Then
                            If Gs_Run_Profile(Gi_ndx_Run_Prof_Method) = "A - Method 5" Then
                                Button_Delta_H_Options.Visible = True
                            Else
                                Button_Delta_H_Options.Visible = False
                            End If

                        Else
                            Button_Delta_H_Options.Visible = False
                        End If

                    Else
                        Button_Delta_H_Options.Visible = False
                    End If


                    Dim i_val_79 As Integer
                    Dim i_val_79_Push As Integer
                    Dim i_val_79_sign As Integer
                    Dim i_adder As Double

                    ' The thousands part of this value is the flow-control state, matched against
                    ' the Gi_Delta_H_Flow constants below. The last three digits, less 500, are
                    ' tenths of a percent. Example: 2512 gives state 2000, then 512 - 500 = 12, so
                    ' i_adder is 1.2 and the text is "+" plus 1.2 formatted by Format4One,
                    ' followed by "%".
                    i_val_79 = Gi_Inbound_RW(IB_FC_PERCENT_OFFSET)
                    i_val_79_Push = 1000 * Int(i_val_79 / 1000)
                    i_val_79_sign = i_val_79 Mod 1000
                    i_val_79_sign -= 500
                    i_adder = Val(Format4One(i_val_79_sign / 10))
                    s_Str_Dmp = Format4One(i_adder) & "%"
                    If i_adder > 0 Then s_Str_Dmp = "+" & s_Str_Dmp


                    ' For any state other than auto HI/manual HI, the label shows the offset and
                    ' the target scaled by (1 + percent/100). Example: +1.2% on a target of 2.5
                    ' gives 1.012 × 2.5 = 2.53. English units use Format4Two, and the others use
                    ' Format4One.
                    If i_val_79_Push = Gi_Delta_H_Flow_Auto_HI_Manual_HI Then
                        Label_Adjust.Text = ""
                    Else
                        Try
                            If Gb_English_Unit Then
                                Label_Adjust.Text = s_Str_Dmp & " = " & Format4Two(((i_adder / 100) + 1) * Val(Label_Del_H_Target.Text))
                            Else
                                Label_Adjust.Text = s_Str_Dmp & " = " & Format4One(((i_adder / 100) + 1) * Val(Label_Del_H_Target.Text))
                            End If
                        Catch ex As Exception
                            Label_Adjust.Text = ""
                        End Try
                    End If

                    ' In the HI/HI state the adjust label is hidden and the target highlight
                    ' removed. The other two states highlight the target and label the offset
                    ' "Man." or "Auto". A state matching none of the three leaves these controls
                    ' unchanged.
                    Select Case i_val_79_Push
                        Case Gi_Delta_H_Flow_Auto_HI_Manual_HI
                            Button_Flow_Control_Adjust.TextAlign = ContentAlignment.MiddleCenter
                            Label_Flow_Control_Adjust.Visible = False
                            Label_Del_H_Target.BackColor = Color.Transparent

                        Case Gi_Delta_H_Flow_Auto_LO_Manual_HI
                            Button_Flow_Control_Adjust.TextAlign = ContentAlignment.TopCenter

                            ' The adjust label is shown only during a live or paused run, and
                            ' never for "B - Method 201a".
                            If Gi_Console_Mode = Gi_Mode_Run_Live Or Gi_Console_Mode = Gi_Mode_Run_Paused Then
                                If Gs_Run_Profile(Gi_ndx_Run_Prof_Method) = "B - Method 201a" Then
                                    Label_Flow_Control_Adjust.Visible = False
                                Else
                                    Label_Flow_Control_Adjust.Visible = True
                                End If
                            Else
                                Label_Flow_Control_Adjust.Visible = False
                            End If

                            Label_Flow_Control_Adjust.Text = "Man. " & s_Str_Dmp
                            Label_Del_H_Target.BackColor = Color.FromArgb(192, 192, 255)

                        Case Gi_Delta_H_Flow_Auto_HI_Manual_LO
                            Button_Flow_Control_Adjust.TextAlign = ContentAlignment.TopCenter

                            If Gi_Console_Mode = Gi_Mode_Run_Live Or Gi_Console_Mode = Gi_Mode_Run_Paused Then
                                If Gs_Run_Profile(Gi_ndx_Run_Prof_Method) = "B - Method 201a" Then
                                    Label_Flow_Control_Adjust.Visible = False
                                Else
                                    Label_Flow_Control_Adjust.Visible = True
                                End If
                            Else
                                Label_Flow_Control_Adjust.Visible = False
                            End If

                            Label_Flow_Control_Adjust.Text = "Auto " & s_Str_Dmp
                            Label_Del_H_Target.BackColor = Color.FromArgb(192, 192, 255)

                    End Select

                    ' Returning to 0 ends the pass, so the next call starts the sequence again at
                    ' the calibration check.
                    Li_Facilitator_Sel = 0

            End Select
        End If

    End Sub


    ''' <summary>
    ''' The same two buttons stand for different steps depending on the method. Method 5 (or an
    ''' empty method) keeps nozzle then K-factor. Other methods make them Delta_H Target then nozzle
    ''' selection.
    ''' </summary>
    Public Sub Update_method_buttons()
        If Gs_Run_Profile(Gi_ndx_Run_Prof_Method) = "A - Method 5" Or Gs_Run_Profile(Gi_ndx_Run_Prof_Method) = "" Then
            Button_Nozzle_Size.Text = "Nozzle Size Selection"
            Button_K_Factor.Text = "K-Factor Calculation"
        Else
            Button_Nozzle_Size.Text = "Delta_H Target"
            Button_K_Factor.Text = "Nozzle Size Selection"
        End If
    End Sub


    ''' <summary>
    ''' Copies each global progress flag to its checkbox. Most completed steps also enable the
    ''' button for the next step, so the operator moves through job info, audit, pre-test data,
    ''' nozzle, K-factor, pre-leak test and sample data in order. The two method flags set only
    ''' their checkboxes.
    ''' </summary>
    Public Sub Do_Check_Boxes()
        If Gb_CheckBox_Post_Leak_Test Then
            CheckBox_Post_Leak_Test.Checked = True
        Else
            CheckBox_Post_Leak_Test.Checked = False
        End If
        CheckBox_Sample_Data.Checked = Gb_CheckBox_Sample_Data

        If Gb_CheckBox_Job_Info Then
            CheckBox_Job_Info.Checked = True
            Button_Pre_Console_Audit.Enabled = True
        Else
            CheckBox_Job_Info.Checked = False
            Button_Pre_Console_Audit.Enabled = False
        End If

        If Gb_CheckBox_Pre_Console_Audit Then
            CheckBox_Pre_Console_Audit.Checked = True
            Button_Other_Pre_Test_Data.Enabled = True
        Else
            CheckBox_Pre_Console_Audit.Checked = False
            Button_Other_Pre_Test_Data.Enabled = False
        End If

        ' Completing the other pre-test data unlocks both method buttons and the nozzle button
        ' together.
        If Gb_CheckBox_Other_Pre_Test_Data Then
            CheckBox_Other_Pre_Test_Data.Checked = True
            Button_Method_1.Enabled = True
            Button_Method_2.Enabled = True
            Button_Nozzle_Size.Enabled = True
        Else
            CheckBox_Other_Pre_Test_Data.Checked = False
            Button_Method_1.Enabled = False
            Button_Method_2.Enabled = False
            Button_Nozzle_Size.Enabled = False
        End If

        If Gb_CheckBox_Method_1 Then
            CheckBox_Method_1.Checked = True
        Else
            CheckBox_Method_1.Checked = False
        End If

        If Gb_CheckBox_Method_2 Then
            CheckBox_Method_2.Checked = True
        Else
            CheckBox_Method_2.Checked = False
        End If

        If Gb_CheckBox_Nozzle_Size_Selection Then
            CheckBox_Nozzle_Size_Selection.Checked = True
            Button_K_Factor.Enabled = True
        Else
            CheckBox_Nozzle_Size_Selection.Checked = False
            Button_K_Factor.Enabled = False
        End If

        If Gb_CheckBox_K_Factor_Calculation Then
            CheckBox_K_Factor_Calculation.Checked = True
            Button_Pre_Leak_Tests.Enabled = True
        Else
            CheckBox_K_Factor_Calculation.Checked = False
            Button_Pre_Leak_Tests.Enabled = False
        End If

        If Gb_CheckBox_Pre_Leak_Test Then
            CheckBox_Pre_Leak_Test.Checked = True
            Button_Sample_Data.Enabled = True
        Else
            CheckBox_Pre_Leak_Test.Checked = False
            Button_Sample_Data.Enabled = False
        End If

    End Sub


    ''' <summary>
    ''' Builds the valve command. Calibration-and-audit settings take priority, then audit settings,
    ''' then the monitor trackbars. Each call made while a countdown is running uses up one count of
    ''' it.
    ''' </summary>
    Public Function Trans_Valves() As String
        Dim s_Valves As String = ""
        Dim s_TempStr As String
        Dim but_is_diff As Boolean
        Dim lo_Pump_Pos_2_Send As Boolean

        ' While a delta H target is being approached, no valve command is built, and the PWM
        ' globals and countdowns are left as they are.
        If Gi_Del_H_To_Get_To > 0 Then Return ""

        but_is_diff = False

        If Gi_Alive_TX_Cal_n_Audit > 0 Then
            lo_Pump_Pos_2_Send = Gb_Pump_Cal
            Gi_PWM_Main = Gi_PWM_Main_Cal
            Gi_PWM_Bypass = Gi_PWM_Bypass_Cal
            Gi_Alive_TX_Cal_n_Audit -= 1
        Else
            If Gi_Alive_TX_Audit > 0 Then
                lo_Pump_Pos_2_Send = Gb_Pump_Audit
                Gi_PWM_Main = Gi_PWM_Main_Audit
                Gi_PWM_Bypass = Gi_PWM_Bypass_Audit
                Gi_Alive_TX_Audit -= 1
            Else
                lo_Pump_Pos_2_Send = Gb_Pump_Monitor
                Gi_PWM_Main = Val(TrackBar_Main.Value)
                Gi_PWM_Bypass = Val(TrackBar_Bypass.Value)
            End If
        End If

        s_Valves = "I"   '02Jan14 added I for iffy puzzle box

        ' Probe and oven are cleared just before use, so their two characters are always "0".
        Gb_Probe = False
        Gb_Oven = False

        ' but_is_diff collects any difference between the settings to send and the console's
        ' current pump state and inbound main and bypass values.
        If Not lo_Pump_Pos_2_Send = Gb_CON_Pump_Current Then
            but_is_diff = True

        End If

        If lo_Pump_Pos_2_Send Then
            s_Valves &= "1"
        Else
            s_Valves &= "0"
        End If

        If Gb_Probe Then
            s_Valves &= "1"
        Else
            s_Valves &= "0"
        End If

        If Gb_Oven Then
            s_Valves &= "1"
        Else
            s_Valves &= "0"
        End If

        '11Oct14 REPLACED 4-CHAR WITH 3-CHAR
        s_Valves &= " Val. M"

        If Not Gi_PWM_Main = Gi_Inbound_RW(IB_VAL_MAIN) Then
            but_is_diff = True
        End If

        ' Pads to at least three digits, as in 45 → "045". Padding only adds zeros and never
        ' shortens a longer value.
        s_TempStr = Gi_PWM_Main
        While Len(s_TempStr) < 3
            s_TempStr = "0" & s_TempStr
        End While

        s_Valves &= s_TempStr

        s_Valves &= " B"


        If Not Gi_PWM_Bypass = Gi_Inbound_RW(IB_VAL_BYPASS) Then
            but_is_diff = True
        End If

        s_TempStr = Gi_PWM_Bypass
        While Len(s_TempStr) < 3
            s_TempStr = "0" & s_TempStr
        End While

        s_Valves &= s_TempStr

        ' Padding to 30 characters gives a fixed length. Example: pump on, main 45, bypass 120
        ' gives "I100 Val. M045 B120" (19 characters) plus 11 spaces.
        While Len(s_Valves) < 30
            s_Valves &= " "
        End While

        ' With no difference an empty string comes back, even though Gi_PWM_Main and Gi_PWM_Bypass
        ' have already been updated above.
        If but_is_diff Then
            Return s_Valves
        Else
            Return ""
        End If

    End Function


    ''' <summary>
    ''' Disables the main button panel and loads i_Panel_Buttons_Main_Grayout with 15. Nothing in
    ''' this method enables the panel again.
    ''' </summary>
    Public Sub Panel_Buttons_Main_Grayout()
        i_Panel_Buttons_Main_Grayout = 15
        Panel_Buttons_Main.Enabled = False
    End Sub


    ''' <summary>
    ''' Returns "V", a four-digit delta H level, a space, and the K factor scaled by 10^8. Any
    ''' exception along the way gives an empty string.
    ''' </summary>
    Public Function Set_Del_H_Level() As String
        Dim Lo_K_Factor As Double
        Dim lo_Del_H_WA As Double '11Jan2013 was single, then uint32
        Dim lo_Del_H_As_Trans As Double
        Dim lo_tempstr As String

        Try
            Lo_K_Factor = Val(d_K_Factor)
            Lo_K_Factor *= 100000000

            lo_Del_H_As_Trans = CStr(Lo_K_Factor)

            ' Delta H is delta P (converted with Conv_in2mm for English units, Gd_Delta_P
            ' otherwise) times the displayed K factor times 10, with the fraction dropped.
            ' Example: 12.5 × 2 × 10 = 250, sent as "0250".
            If Gb_English_Unit Then
                lo_Del_H_WA = Conv_in2mm(Val(Label_Delta_P.Text)) * Val(Label_K_Factor.Text) * 10 '11Jan2013 D
            Else
                lo_Del_H_WA = (Gd_Delta_P * Val(Label_K_Factor.Text)) * 10  '11Jan2013 C
            End If

            lo_tempstr = Int(lo_Del_H_WA)

            While Len(lo_tempstr) < 4
                lo_tempstr = "0" & lo_tempstr
            End While

            Return "V" & lo_tempstr & " " & CStr(lo_Del_H_As_Trans)

        Catch
            Return ""

        End Try

    End Function


    ''' <summary>
    ''' Updates the time-remaining label only in the run modes. In every other mode the label is
    ''' left as it is.
    ''' </summary>
    Public Sub Notification_Updates()
        Static lo_Flash_Ctr As Integer = 0

        If Gi_Console_Mode = Gi_Mode_Run_Live Or Gi_Console_Mode = Gi_Mode_Run_Paused Then

            Label_Current_PT_Time_Remd.Text = Convt2_DHMS(Gi_Seconds_Remained)

            If b_Flash Then
                Label_Current_PT_Time_Remd.ForeColor = Color.Blue

                ' The counter runs from 0 to 7 and wraps. Counts 0 to 3 give a transparent
                ' background and 4 to 7 give orange, so the label flashes with a period of eight
                ' calls.
                If lo_Flash_Ctr < 4 Then
                    Label_Current_PT_Time_Remd.BackColor = Color.Transparent
                Else
                    Label_Current_PT_Time_Remd.BackColor = Color.Orange
                End If

                lo_Flash_Ctr += 1
                If lo_Flash_Ctr = 8 Then lo_Flash_Ctr = 0

            Else
                Label_Current_PT_Time_Remd.ForeColor = Color.Purple
                Label_Current_PT_Time_Remd.BackColor = Color.Transparent
            End If


        End If

        ' Simulation mode blanks the remaining-time text.
        If Gi_Console_Mode = Gi_Mode_Run_Sim Then
            Label_Current_PT_Time_Remd.ForeColor = Color.Purple
            Label_Current_PT_Time_Remd.Text = ""
        End If

    End Sub


    Private Sub Timer_Fanboy_Tick(sender As Object, e As EventArgs) Handles Timer_Fanboy.Tick
        Static lo_First_Pass As Integer = 1
        Static lo_Rate_Factor_Ctr As Integer = 0
        Static lo_Count_Rate_Stuffer(40) As Integer
        Static lo_count_rate_ndx As Integer = 0

        If Gi_Debug_Scrn_Alive <> 0 Then Gi_Debug_Scrn_Alive -= 1

        If iUpdate_Msg_Timer > 0 Then
            iUpdate_Msg_Timer -= 1
            If iUpdate_Msg_Timer = 0 Then Gb_Busy_Msg_Active = False
        End If

        If Gb_Clear_Inbound_Buffer Then
            Gb_Clear_Inbound_Buffer = False
            Clear_Input_Buffer()
        End If

        If Gb_Save_Data_Stream Then
            Try
                Dim s_RxBuffer As String
                ' Drops the first six characters. If the string is shorter than that, Right is
                ' given a negative length and throws, and the empty Catch ignores it. Saving stops
                ' once more than 400 characters remain.
                s_RxBuffer = Microsoft.VisualBasic.Right(Gs_Str_4_Debug_Module, Len(Gs_Str_4_Debug_Module) - 6)

                If Len(s_RxBuffer) > 400 Then
                    Gb_Save_Data_Stream = False
                    Button_Debug2.Visible = False
                End If

            Catch
            End Try
        End If

        ' A ring buffer of inbound flow values, which arrive ×10. The index wraps at
        ' iUPDATE_DELAY, while the sum always covers slots 0 to 39 and is divided by
        ' iUPDATE_DELAY. Example: with iUPDATE_DELAY = 40 and every sample 25, 1000 / 40 / 10 =
        ' 2.5 LPM. Slots not yet filled count as 0, so early averages read low.
        lo_Count_Rate_Stuffer(lo_count_rate_ndx) = Gi_Inbound(IB_LPM_USING_DEL_H_X10)
        lo_count_rate_ndx += 1
        If lo_count_rate_ndx = iUPDATE_DELAY Then lo_count_rate_ndx = 0

        Dim lo_Flow_Counter_Cummulative As Integer = 0
        Dim lo_Inbound_Ctr As Integer

        For lo_Inbound_Ctr = 0 To 39
            lo_Flow_Counter_Cummulative += lo_Count_Rate_Stuffer(lo_Inbound_Ctr)
        Next
        Dim lo_Flow_Rate As Double
        lo_Flow_Rate = Val(lo_Flow_Counter_Cummulative) / Val(iUPDATE_DELAY)
        lo_Flow_Rate /= 10
        Gd_Flow_Rate_LPM_Via_Del_H = lo_Flow_Rate

        ' The counter runs 1 to 4, so Do_Flash is called on every fourth tick and only while
        ' connected.
        lo_Rate_Factor_Ctr += 1
        If lo_Rate_Factor_Ctr > 3 Then

            If Not Gb_Not_Connected Then Do_Flash()

            lo_Rate_Factor_Ctr = 0
        End If

        If Not Gb_Still_Saving_2_Console Then Fanboy_Housekeeping()

        If TabControl1.SelectedIndex = 2 Then
            If b_Changed Then
                Button_Accept.Enabled = True
                Button_Al_Cancel.Visible = True
            Else
                Button_Accept.Enabled = False
                Button_Al_Cancel.Visible = False
            End If
        End If

        If TabControl1.SelectedIndex = 0 Then
            ' The Static counter runs 1 to 6 and then 7 resets it to 0. Because it is incremented
            ' before the check, "Saving" shows for four of every seven ticks and is blank for the
            ' other three.
            Static lo_dot_ctr As Integer = 0

            If Gb_Still_Saving_2_Console Then

                lo_dot_ctr += 1
                If lo_dot_ctr > 6 Then lo_dot_ctr = 0

                Label_Job_Info.BackColor = Color.Green
                Label_Job_Info.ForeColor = Color.Yellow

                If lo_dot_ctr < 4 Then
                    Label_Job_Info.Text = ">>> Saving <<<"
                Else
                    Label_Job_Info.Text = ""
                End If
            Else
                Label_Job_Info.Text = "JOB PROGRESS"
                Label_Job_Info.BackColor = Color.LightSkyBlue
                Label_Job_Info.ForeColor = Color.Black
            End If


        End If

        ' While connecting or during a leak test, the tick stops here, so none of the task groups
        ' run.
        If Gs_Busy_Msg = "Connecting" Or Gi_Leak_Test_Active > 0 Then Exit Sub


        If b_Monitor_Scr_Update Then

            If i_Fast_Range_Err_N_Manual_Del_H > 0 Then
                i_Fast_Range_Err_N_Manual_Del_H -= 1
                Range_Err_N_Manual_Del_H()
            End If

            ' With monitor updates on, i_Tasks_Stagger cycles 1 to 4 and then the Else case.
            ' Setting it to 0 there becomes 1 after the increment, so Task_Group_Do runs once
            ' every five ticks. With updates off, it runs on every tick, and the stagger restarts
            ' at group 1 when updates resume.
            Select Case i_Tasks_Stagger
                Case 1
                    Task_Group_1()
                    Task_Group_10()
                Case 2
                    Task_Group_2()
                    Task_Group_6()
                    Task_Group_5()
                Case 3
                    Update_Target_Flow()
                    Task_Group_3()
                    Task_Group_7()
                Case 4
                    Task_Group_4()
                    Task_Group_8()
                    Task_Group_9()
                Case Else
                    Task_Group_Do()
                    i_Tasks_Stagger = 0
            End Select
            i_Tasks_Stagger += 1
        Else
            i_Tasks_Stagger = 1
            Task_Group_Do()
        End If

    End Sub


    ''' <summary>
    ''' The Fanboy duties no other code does (skipped while saving to the console): ending the
    ''' program once Exit or Lost_Connection set Gb_Prog_End, the disconnection watch, the
    ''' countdowns nothing else moves, and the fan turning while the pump runs.
    ''' </summary>
    Public Sub Fanboy_Housekeeping()
        Static i_Fan As Integer = 0
        ' The frame index advances before the image is set, so the fan shows fan2, fan3, fan1 in
        ' turn. It stops on its current frame while the pump is off.
        Static o_Fan As Image() = {My.Resources.fan1, My.Resources.fan2, My.Resources.fan3}

        If Gb_Prog_End Then
            ' Gb_End ends the program from the loops and screens that wait on it as well.
            Gb_End = True
            Close()
            Exit Sub
        End If

        ' Timer_Main zeroes the count on each good block. About 5 s (50 ticks) without one, outside
        ' a large read, means the console is lost; Lost_Connection reconnects and closes itself.
        If Not (Gb_Not_Connected Or Gb_No_Disconnection_Checking Or Gb_Lost_Connection_Active Or Gb_Large_Block_Mode) Then
            i_Disconnection_Delay += 1
            If i_Disconnection_Delay > 50 Then
                i_Disconnection_Delay = 0
                Gb_Not_Connected = True
                Dim Lost_Connection As New Lost_Connection
                Lost_Connection.StartPosition = FormStartPosition.CenterScreen
                Lost_Connection.Show()
            End If
        End If

        ' This countdown only ever decreases here and is floored at 0.
        If Gi_Auto_Set_Mode_Delay > 0 Then Gi_Auto_Set_Mode_Delay -= 1
        ' The console reloads its alarms once a saved profile has had its 5 s (50 counts).
        If Gi_Alarm_Reload_TX_Counter > 0 Then
            Gi_Alarm_Reload_TX_Counter -= 1
            If Gi_Alarm_Reload_TX_Counter = 0 Then Gs_TX_Queue(Gi_Q_CMD_ALARM_RELOAD) = Gc_CMD_ALARM_RELOAD
        End If

        If Gb_CON_Pump_Current Then
            i_Fan = (i_Fan + 1) Mod 3
            PictureBox_Fan1.Image = o_Fan(i_Fan)
        End If
    End Sub

End Class
