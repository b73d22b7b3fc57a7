' Sets up the main form at load time and then runs the periodic loop that talks to the connected
' unit. Load reads the debug and simulation marker files, loads configuration and language tables,
' and clears the transmit queues before it enables Timer_Main. Each tick either drains the
' connection handshake or, once connected, alternates between processing a received inbound block
' and servicing the transmit queues. A processed block updates the readings, the sample-point
' labels, the pause button and the notes guard. All state is shared through global flags, arrays
' and queues rather than passed between methods.
Option Strict Off
Option Explicit On
Imports System.IO.Ports
Imports System.Threading
Partial Public Class WelteTra
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Leaves the labels untouched while the panel is hidden or the unit is disconnected. Otherwise
    ''' it picks inches of water, Pa or mm of water from Gb_English_Unit and the run profile.
    ''' </summary>
    Public Sub Update_Zero_Pannel()
        Dim Tmp As String
        If Panel_Zero.Visible = False Then
            Exit Sub
        Else
            If Gb_Not_Connected = False Then
                If Gb_English_Unit = True Then
                    Label_Zero_Unit.Text = "in-H2O"
                    Tmp = Format4Two(Conv_mm2in(Gd_Delta_P))
                    ' Rounding a tiny negative reading to two places yields "-0.00"; it is shown
                    ' as "0.00" so a zeroed sensor shows no sign.
                    If Tmp = "-0.00" Then Tmp = "0.00"
                    Label_Z_Delta_P.Text = Tmp
                    Tmp = Format4Two(Conv_mm2in(Gd_Delta_H))
                    If Tmp = "-0.00" Then Tmp = "0.00"
                    Label_Z_Delta_H.Text = Tmp
                    Tmp = Format4One(Conv_mm2in(Gd_Vac))
                    If Tmp = "-0.0" Then Tmp = "0.0"
                    Label_Z_Vacuum.Text = Tmp
                Else
                    Label_Zero_Unit.Text = "Pa"
                    If Trim(Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE)) = "True" Then
                        Tmp = Format4One(Gd_Delta_P)
                        If Tmp = "-0.0" Then Tmp = "0.0"
                        ' The deltas are first rounded to one decimal, then converted and
                        ' truncated to whole numbers by Int(Val(...)). Vacuum keeps one decimal
                        ' through its own conversion.
                        Label_Z_Delta_P.Text = Int(Val(Conv_mmH2O2Pa(Tmp)))
                        Tmp = Format4One(Gd_Delta_H)
                        If Tmp = "-0.0" Then Tmp = "0.0"
                        Label_Z_Delta_H.Text = Int(Val(Conv_mmH2O2Pa(Tmp)))
                        Label_Z_Vacuum.Text = Format4One(Conv_mmHg2kPa(Gd_Vac))
                    Else
                        ' Replaces the "Pa" set above whenever the trimmed profile entry is
                        ' anything but "True", including an empty entry.
                        Label_Zero_Unit.Text = "mm-H2O"
                        Tmp = Format4One(Gd_Delta_P)
                        If Tmp = "-0.0" Then Tmp = "0.0"
                        Label_Z_Delta_P.Text = Tmp
                        Tmp = Format4One(Gd_Delta_H)
                        If Tmp = "-0.0" Then Tmp = "0.0"
                        Label_Z_Delta_H.Text = Tmp
                        Label_Z_Vacuum.Text = Format4One(Gd_Vac)
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Timer ticks run on the UI thread, so no tick can start before this handler returns. The
    ''' queues are therefore cleared and the tables built before the first tick, even though the
    ''' timer is enabled midway.
    ''' </summary>
    Private Sub Apex_Isomatic_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Comm_Config("")
        Gi_Lang = 1
        Label_Run_Pause.Text = "---"
        Do_Company_Logo()
        Update_Loc()
        Dim O As New Service_5K
        Panel_Rt_Buttons.BackColor = Color.FromArgb(100, 88, 44, 55)
        Panel_Job_Progress.BackColor = Color.FromArgb(60, 88, 44, 55)
        Label_Internal_Temp.BackColor = TC_BG_NORMAL
        ' The default simulated delta P is 0.5 in or 25.4 mm, the same value in each unit system.
        If (Gb_English_Unit) Then
            Gb_DGM_English_Unit = True
            Label_Del_P_Sim_Unit.Text = "in"
            TextBox_Sim_Del_P_Val.Text = "0.5"
        Else
            Gb_DGM_English_Unit = False
            Label_Del_P_Sim_Unit.Text = "mm"
            TextBox_Sim_Del_P_Val.Text = "25.4"
        End If
        Dim filestream As IO.StreamReader = Nothing
        ' Only the file's existence matters: opening it succeeds and it is closed at once. Any
        ' failure, whether missing or unreadable, leaves debug mode off.
        Try
            filestream = New IO.StreamReader("C:\Apex_5\Auto5_Debug_Enabled.txt")
            filestream.Close()
            Gb_Console_Debug_Mode = True
        Catch ex As Exception
            Gb_Console_Debug_Mode = False
        End Try
        Try
            ' A present file sets the flag False; any failure to open it sets it True.
            filestream = New IO.StreamReader("C:\Sim_Delta_P.txt")
            filestream.Close()
            b_No_Delta_P_Sim_Resume_Allowed = False
        Catch ex As Exception
            b_No_Delta_P_Sim_Resume_Allowed = True
        End Try
        If (Gb_Console_Debug_Mode = False) Then
            Label_ROM_ID.Visible = False
            Panel_Debug_Enabled2.Visible = False
        Else
            Panel_Debug_Enabled2.Visible = True
            b_Launch_Debug_After_Connected = True
        End If
        Get_Program_Config_From_File()
        Read_Gs_Notification_File()
        Init_Values_()
        Label_Version.Text = "Ver: 90829"
        Clear_TX_Queues()
        Timer_Main.Enabled = True
        Get_Languages()
        RadioButton_OFF.Checked = True
        TrackBar_Bypass.Value = 0
        TrackBar_Main.Value = 0
        Gb_TX_Enabled = True
        Init_Tables()
        Parse_Check_Boxes()
        Label_Current_Port.Text = ""
        Label_Current_Point.Text = ""
        Label_Next_Port.Text = ""
        Label_Next_Point.Text = ""
        ' Gi_Lang was set to 1 above, so this takes the entry from language column 1.
        Button_Start.Text = Gs_Lang(47, Gi_Lang)
        ' --------------------------------------              Launch alarms
        Do_Alarms_Screen()
        b_Changed = False

        Panel_Zero.Location = New Point(8, 95)
        Start_TCP_Listen()
    End Sub

    ''' <summary>
    ''' Turns a second count into text. Larger units appear only when non-zero, and once one appears
    ''' every smaller unit follows. Seconds are dropped entirely when days are shown. For example,
    ''' 45 gives "45 sec.", 125 gives "2 m  05 s", and 90061 gives "1 d  1 h  1 m  ".
    ''' </summary>
    Function Convt2_DHMS(ByVal iTemp As Object) As String
        Dim s5, sDHMS As String
        Dim iDay, iHous, iMin, iSec As Integer
        Dim testFlag As Boolean
        sDHMS = ""
        s5 = " s"
        testFlag = False
        iSec = iTemp Mod 60
        iTemp = Int(Val(iTemp / 60))
        iMin = iTemp Mod 60
        iTemp = Int(Val(iTemp / 60))
        iHous = iTemp Mod 24
        iDay = Int(Val(iTemp / 24))
        If iDay > 0 Then
            sDHMS = sDHMS & CStr(iDay) & " d  "
            testFlag = True
        End If
        ' Example: 3600 gives hours 1 and minutes 0, so the result is "1 h  0 m  00 s".
        If iHous > 0 Or testFlag = True Then
            sDHMS = sDHMS & CStr(iHous) & " h  "
            testFlag = True
        End If
        If iMin > 0 Or testFlag = True Then
            sDHMS = sDHMS & CStr(iMin) & " m  "
        End If
        If iDay = 0 Then
            If iHous = 0 And iMin = 0 Then
                sDHMS = sDHMS & CStr(iSec) & " sec."
            ElseIf iSec > 9 Then
                sDHMS = sDHMS & CStr(iSec) & s5
            Else
                sDHMS = sDHMS & "0" & CStr(iSec) & s5
            End If
        End If
        Return sDHMS
    End Function

    ''' <summary>
    ''' Assigning a TrackBar value outside its Minimum..Maximum throws. The catch then sets 1000
    ''' instead of letting the error propagate.
    ''' </summary>
    Public Sub Update_TrackBars_n_Pump()
        ' -------------------------------------------------- Valves, etc.   -----------------
        Label_Main_Valve.Text = Valve_Value(Gi_Inbound_RW(IB_VAL_MAIN))
        Label_By_Pass.Text = Valve_Value(Gi_Inbound_RW(IB_VAL_BYPASS))
        Try
            TrackBar_Main.Value = Gi_Inbound_RW(IB_VAL_MAIN)
        Catch ex As Exception
            TrackBar_Main.Value = 1000
        End Try
        Try
            TrackBar_Bypass.Value = Gi_Inbound_RW(IB_VAL_BYPASS)
        Catch ex As Exception
            TrackBar_Bypass.Value = 1000
        End Try
        If Gb_CON_Pump_Current = True Then
            RadioButton_ON.Checked = True
            RadioButton_OFF.Checked = False
        Else
            RadioButton_ON.Checked = False
            RadioButton_OFF.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' The static locals keep their values across ticks: the handshake buffer and its last length,
    ''' the resend countdown, and the tick counter that paces block processing.
    ''' </summary>
    Private Sub Timer_Main_Tick(sender As Object, e As EventArgs) Handles Timer_Main.Tick
        Dim sTemp As String
        Dim B As Busy_Msg
        Static scratch As String
        Static iFlasher As Integer = 0
        Static i_Message As Integer = 0
        Static i_Connection_In_Progress As Integer = 0

        If Gb_Test_Init_Flag_From_Console = True Then Gb_Init_Test_Run_On_Console = False

        If Gb_Init_Test_Run_On_Console = True Then      'Force sensor selection and Init sensor test

            ' While the console test is requested, "R" is put in its queue slot on the first tick
            ' and then every 11th tick, as the countdown runs 10 down to 0. It overwrites whatever
            ' the slot held.
            If i_Message = 0 Then
                i_Message = 10
                Gs_TX_Queue(Gi_Q_CMD_RUN_INIT) = "R"
            Else
                i_Message -= 1
            End If
        Else
            i_Message = 0
        End If

        If Gb_Launch_Busy_Msg = True Then
            ' The request flag is cleared before the window is shown, so a failure does not retry
            ' on every tick.
            Gb_Launch_Busy_Msg = False
            Gb_Busy_Msg_Active = True
            Try
                B = New Busy_Msg
                B.Show()
            Catch ex As Exception
                scratch = ""
            End Try
        End If

        If Gi_CS_Good_Counter > 0 Then b_Trying_To_Connect = False
        iFlasher += 1
        ' Handshake phase: inbound text accumulates across ticks. When a tick sees no growth after
        ' something has arrived, for example lengths 12, 30, 30, the burst is taken as finished
        ' and one count is consumed. At zero, Main_Timer_Normal is called. If nothing ever
        ' arrives, the remembered length stays 0 and no burst ends.
        If b_Init_Connection_Active = True Then
            scratch = scratch & moComm.GetInbound()
            If Len(scratch) = i_Connection_In_Progress And i_Connection_In_Progress > 0 Then   'No more characters have arrived
                scratch = ""
                i_Connection_In_Progress = 0
                If i_Init_Connection_Count > 0 Then i_Init_Connection_Count -= 1
                If i_Init_Connection_Count = 0 Then   'go back to normal command 
                    Main_Timer_Normal()
                End If
            Else
                i_Connection_In_Progress = Len(scratch)
            End If
        Else
            Try
                If moComm.tcpClient IsNot Nothing Then
                    ' And evaluates Got_Inbounds on every tick. Because iFlasher is reset here, a
                    ' block is processed at most every third tick; on the other ticks the Else
                    ' branch transmits instead.
                    If Got_Inbounds(Gs_Got_Inbounds_What2Do) = True And iFlasher > 2 Then   'Got Inbounds()
                        iFlasher = 0
                        '----------------------------------------------- Manual Control temp.  CheckBox Enable Manual Controls . 
                        If Not Gi_Audit_Cal_Manual_Control < 1 Then
                            ' Counts down once per processed block, keeping manual valve commands
                            ' flowing for that many blocks without the checkbox.
                            Gi_Audit_Cal_Manual_Control -= 1
                        End If
                        If CheckBox_Enable_Manual.Checked = True Or Gi_Audit_Cal_Manual_Control > 0 Then
                            sTemp = Trans_Valves()
                            If sTemp <> "" Then
                                ' Queued only into an empty slot, so a command still pending is
                                ' not replaced.
                                If Gs_TX_Queue(Gi_Q_CMD_INTER_DEVICES) = "" Then Gs_TX_Queue(Gi_Q_CMD_INTER_DEVICES) = sTemp
                            End If
                        End If
                        i_Disconnection_Delay = 0
                        i_Inbound_Counter += 1
                        ' Only the first block after the counter is reset marks the link
                        ' connected.
                        If i_Inbound_Counter = 1 Then Gb_Not_Connected = False       'I Inbound Blocks have been properly received, we must be connected 
                        ' Rises 5 per processed block until it reaches 20 or more, and falls 1 on
                        ' each other tick down to 0.
                        If iGot_Inbound < 20 Then iGot_Inbound += 5
                        If Gb_Stat_Inbound Then Get_Stats()
                        Get_TCs()
                        Get_Interface_Board_Values()
                        Get_Delta_P()
                        Get_Delta_H()
                        Get_Baro()
                        Get_Vac()
                        Get_DGM()
                        Get_Internal_Temperature()
                        Get_Test_Duration()
                        Get_Status_Values()
                        Get_Updated_Zeroes_Transducer()
                        Update_Boxes()
                        User_Notes_Safety_Check()
                        '--------------------------------------------------------------- ActiveAlarm indices -----------------------
                        Update_Alarm_Value()
                        ' The percentages arrive in tenths: 987 becomes 98.7.
                        f_Iso_Data_Pt = CSng(Val(Gi_Inbound(IB_PERCENT_ISO_POINT))) / 10
                        f_Iso_1min = CSng(Val(Gi_Inbound(IB_PERCENT_ISO_1MIN))) / 10
                        f_Iso_Run = CSng(Val(Gi_Inbound(IB_PERCENT_ISO_RUN))) / 10
                        b_Got_Inbound = True
                        ' Packed field: 312 splits into current point 3 (the hundreds) and total
                        ' 12 (the remainder). The port and point fields below split the same way.
                        Gi_Total_Sample_Pt = Gi_Inbound(IB_CURRENT_TOTAL_SAMPLE_PTS) Mod 100
                        If Gi_Console_Mode = Gi_MODE_PAUSED Or Gi_Console_Mode = Gi_MODE_SAMPLING Or Gi_Console_Mode = Gi_MODE_DONE Then
                            Gi_Current_Sample_Pt = Int(Val(Gi_Inbound(IB_CURRENT_TOTAL_SAMPLE_PTS) / 100))
                            Label_Current_Pt.Text = CStr(Gi_Current_Sample_Pt)
                            Label_Current_Traverse.Text = "of"
                            Label_Current_Pt_Total.Text = CStr(Gi_Total_Sample_Pt)
                        Else
                            Gi_Current_Sample_Pt = 0      'does not equal zero when running
                        End If
                        ' Also catches the case of a sampling-type mode whose reported point is 0.
                        If Gi_Current_Sample_Pt = 0 Then
                            Label_Current_Pt.Text = ""
                            Label_Current_Traverse.Text = ""
                            Label_Current_Pt_Total.Text = ""
                        End If
                        Gi_Current_Port = Int(Val(Gi_Inbound(IB_PORT_POINT_CURRENT) / 100))
                        Gi_Current_Point = Gi_Inbound(IB_PORT_POINT_CURRENT) Mod 100

                        Gi_Port_Next = Int(Val(Gi_Inbound(IB_PORT_POINT_NEXT) / 100))
                        Gi_Point_Next = Gi_Inbound(IB_PORT_POINT_NEXT) Mod 100

                        Gi_Ports_Max = Int(Val(Gi_Inbound(IB_PORT_POINT_4_RUN) / 100))
                        Gi_Points_Max = Gi_Inbound(IB_PORT_POINT_4_RUN) Mod 100

                        ' Seconds are sent as a high part scaled by 10000 plus a low part: high 1
                        ' and low 2345 give 12345.
                        Gi_Seconds_At_Each_Pt = (Gi_Inbound(IB_RUN_PT_SAMPLE_IN_SEC_H) * 10000) + Gi_Inbound(IB_RUN_PT_SAMPLE_IN_SEC_L)
                        Gi_Seconds_Remained = (Gi_Inbound(IB_RUN_CURR_SAMPLE_IN_SEC_H) * 10000) + Gi_Inbound(IB_RUN_CURR_SAMPLE_IN_SEC_L)
                        ' The pause button is left alone until the first block flag has been set.
                        If Gb_First_Rcvd_Block Then
                            If Gi_Console_Mode = Gi_MODE_PAUSED Then
                                Button_Pause.Text = Gs_Lang(53, Gi_Lang)
                                If Gb_Still_Saving_2_Console Then
                                    Button_Pause.BackColor = Color.LemonChiffon
                                Else
                                    Button_Pause.BackColor = Color.PaleGreen
                                End If
                            Else
                                Button_Pause.Text = Gs_Lang(48, Gi_Lang)
                                Button_Pause.BackColor = Color.LemonChiffon
                            End If
                        End If
                    Else
                        If Not iGot_Inbound < 1 Then iGot_Inbound -= 1
                        If Gb_TX_Enabled Then
                            ' Receive and transmit share the tick: the queues are serviced only on
                            ' ticks that processed no block.
                            Tx2_Service_including_the_Queues()
                        End If
                    End If
                End If
            Catch ex As Exception

            End Try

            ' Runs on every tick outside the handshake, even when there is no client or the block
            ' handling above threw.
            facilitator()
        End If
    End Sub

    Public Sub Do_Not_Try_To_ReSend()
        Gi_Save_Last_Good_PC_Block_Number = 99999
    End Sub

    Private Sub Button_Main_End_Click(sender As Object, e As EventArgs) Handles Button_Main_End.Click
        Do_Exit()
    End Sub

    ''' <summary>
    ''' A valve opening from its register (39 main, 40 bypass), in tenths of a percent: 455 gives
    ''' "45.5".
    ''' </summary>
    Public Function Valve_Value(ByVal i As Integer) As String
        Return Format4One(i / 10)
    End Function

    ''' <summary>
    ''' Keeps the notes within one console note (Gi_NOTES_LENGTH_64 characters) and Save usable
    ''' only while no save is under way; Task_Group_2 enables it again once a note is sent.
    ''' </summary>
    Public Sub User_Notes_Safety_Check()
        ' This is called for every processed block, so the limit and the button state follow the
        ' save flags without any separate trigger.
        TextBox_Notes.MaxLength = Gi_NOTES_LENGTH_64
        Button_Save_Current.Enabled = Not (Gb_Still_Saving_2_Console Or b_Clear_User_Notes_Text)
    End Sub

End Class
