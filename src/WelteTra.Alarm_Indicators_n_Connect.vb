' Turns an alarm word read from the controller into per-channel alarm flags, then turns changes in
' those flags into red and yellow highlighting and indicator visibility on the form. Do_Flash then
' blinks every label that Do_Alarms_Ind has painted red. For fresh flags to show,
' Update_Alarm_Value must run before Do_Alarms_Ind. The class also clears the accumulated sums and
' the twelve-slot test record arrays, and starts a console connection. To connect, it hides the
' button, clears input, opens a TCP session, waits briefly for a line feed, then arms the attempt
' flags. The form's position is copied into shared fields so the busy message can be placed
' relative to it.
Partial Public Class WelteTra
    Inherits System.Windows.Forms.Form

    'CMD_HOLD_VALVES_POS_LEAK_CK
    Private Property Gi_Q_CMD_HOLD_VALVES_POS_LEAK_CK

    ''' <summary>
    ''' Zeroes the running sums and count from which averages are built, so a new run does not mix
    ''' in totals from the previous one.
    ''' </summary>
    Public Sub Clear_Sums()
        d_Sum_Count = 0
        d_Sum_TC_Stack = 0
        d_Sum_TC_Probe = 0
        d_Sum_TC_Filter = 0
        d_Sum_TC_Oven = 0
        d_Sum_TC_Exit = 0
        d_Sum_TC_Aux = 0
        d_Sum_TC_DGM = 0
        d_Sum_TC_Spare = 0

        d_Sum_TC_Stack_Disc = 0
        d_Sum_TC_Probe_Disc = 0
        d_Sum_TC_Filter_Disc = 0
        d_Sum_TC_Oven_Disc = 0
        d_Sum_TC_Exit_Disc = 0
        d_Sum_TC_Aux_Disc = 0
        d_Sum_TC_DGM_Disc = 0
        d_Sum_TC_Spare_Disc = 0

        d_Sum_Ext1 = 0
        d_Sum_Ext2 = 0
        d_Sum_Baro = 0
        d_Sum_Delta_P = 0   ' average DeltaP of output exhausted
        d_Sum_Delta_H = 0   ' average DeltaH of output exhausted
        d_Sum_Delta_H_Target = 0   ' average DeltaH_Target of output exhausted

        d_Sum_Vac = 0
        ' A maximum tracker reset to 0 means the first positive vacuum reading seen afterwards
        ' becomes the new maximum.
        i_Vac_Max_Observed = 0
        d_Sum_Iso = 0

        ' Derived volume results are cleared along with the sums, so no stale corrected or
        ' standard volume survives the reset.
        d_Corr_DGM = 0
        d_Std_DGM = 0
        d_Corr_Volume = 0
        d_Std_Volume = 0

        '*** Start Reset value when isomatic restarts

        _Public.Gs_201a_Test_Start = ""
        ' Start and end stamps are emptied and the index is returned to 0, so the record starts
        ' again from its first slot.
        _Public.Gs_201a_Test_End = ""
        _Public.Gi_201a_Index = 0

        ' Only slots 1 through 12 are cleared; element 0 is never touched here, so these arrays
        ' are used as 1-based.
        For i As Integer = 1 To 12
            _Public.Gs_201a_clk(i) = ""
            _Public.Gs_201a_DGM(i) = ""
            _Public.Gs_201a_DEL_P(i) = ""
            _Public.Gs_201a_DEL_H(i) = ""
            _Public.Gs_201a_VAC(i) = ""
            _Public.Gs_201a_TC_DGM(i) = ""
            _Public.Gs_201a_TC_STACK(i) = ""
            _Public.Gs_201a_TC_FILTER(i) = ""
            _Public.Gs_201a_TC_IMP(i) = ""
        Next

        ' The barometric average is cleared separately from its sum, so it does not keep the
        ' previous run's value.
        d_Baro_Average = 0

    End Sub


    'Alarm variable
    '<PLC DB39 B-25> (read only)
    'DB39.B25 = Leakage Check Flow Rate High Alarm
    'DB39.B26 = Leakage Check dgm Alarm
    '<86 Read only> 
    'Bit 8 = HOLD_VALVES_POS_ALRM
    'Bit 9 = HOLD_VALVES_POS_LEAK_CK
    'Bit 10 = HOLD_VALVES_POS_RUN
    Public Sub Update_Alarm_Value()
        Dim Gs_Conv2B As String
        ' Conv2Binary gives a string of "0" and "1" characters, and Mid is 1-based. Positions 2
        ' through 13 feed twelve alarms; position 1 and anything past 13 are never read. If the
        ' string is shorter than a position, Mid returns an empty string and that alarm reads
        ' False.
        Gs_Conv2B = _Public.Conv2Binary(_Public.Gi_Inbound_RW(IB_ALARM_VALUES))
        ' Example: if the 13th character is "1", Alr_Iso becomes True; any other character, or
        ' none at all, gives False.
        If Mid(Gs_Conv2B, 13, 1) = "1" Then Alr_Iso = True Else Alr_Iso = False
        If Mid(Gs_Conv2B, 12, 1) = "1" Then Alr_Vac = True Else Alr_Vac = False
        If Mid(Gs_Conv2B, 11, 1) = "1" Then Alr_Del_P = True Else Alr_Del_P = False
        If Mid(Gs_Conv2B, 10, 1) = "1" Then Alr_Del_H = True Else Alr_Del_H = False
        If Mid(Gs_Conv2B, 9, 1) = "1" Then Alr_Stack = True Else Alr_Stack = False
        If Mid(Gs_Conv2B, 8, 1) = "1" Then Alr_Probe = True Else Alr_Probe = False
        If Mid(Gs_Conv2B, 7, 1) = "1" Then Alr_Oven = True Else Alr_Oven = False
        If Mid(Gs_Conv2B, 6, 1) = "1" Then Alr_Filter = True Else Alr_Filter = False
        If Mid(Gs_Conv2B, 5, 1) = "1" Then Alr_Exit = True Else Alr_Exit = False
        If Mid(Gs_Conv2B, 4, 1) = "1" Then Alr_Sample_Line = True Else Alr_Sample_Line = False
        If Mid(Gs_Conv2B, 3, 1) = "1" Then Alr_DGM = True Else Alr_DGM = False
        If Mid(Gs_Conv2B, 2, 1) = "1" Then Alr_Internal = True Else Alr_Internal = False

        ' The water alarm does not come from the alarm word but from a separate shared flag.
        Alr_Water = _Public.Gb_Water
    End Sub

    ''' <summary>
    ''' Blinks each label whose BackColor is red. A red label is hidden on one call in five and
    ''' shown on the other four. Labels that are not red are forced visible, so a label hidden
    ''' mid-blink when its alarm clears comes back.
    ''' </summary>
    Public Sub Do_Flash()
        Dim b_BackGround_Visible As Boolean
        ' Static keeps the counter between calls, starting at 0.
        Static aj As Integer = 0

        b_BackGround_Visible = True     'FLASHING LABELS
        aj = aj + 1
        ' Trace: aj runs 1, 2, 3, 4, then 5 is reset to 0, so only every fifth call gives a hidden
        ' phase.
        If aj > 4 Then aj = 0
        If aj = 0 Then b_BackGround_Visible = False Else b_BackGround_Visible = True

        If Label_Vacuum.BackColor = Color.Red Then
            ' Visible is written only when it differs, so steady labels are not reassigned on
            ' every call.
            If Label_Vacuum.Visible <> b_BackGround_Visible Then Label_Vacuum.Visible = b_BackGround_Visible
        Else
            If Not Label_Vacuum.Visible Then Label_Vacuum.Visible = True
        End If

        If Label_Delta_P_.BackColor = Color.Red Then
            If Label_Delta_P_.Visible <> b_BackGround_Visible Then Label_Delta_P_.Visible = b_BackGround_Visible
        Else
            If Not Label_Delta_P_.Visible Then Label_Delta_P_.Visible = True
        End If

        If Label_Delta_H_.BackColor = Color.Red Then
            If Label_Delta_H_.Visible <> b_BackGround_Visible Then Label_Delta_H_.Visible = b_BackGround_Visible
        Else
            If Not Label_Delta_H_.Visible Then Label_Delta_H_.Visible = True
        End If

        If Label_Stack_.BackColor = Color.Red Then
            If Label_Stack_.Visible <> b_BackGround_Visible Then Label_Stack_.Visible = b_BackGround_Visible
        Else
            If Not Label_Stack_.Visible Then Label_Stack_.Visible = True
        End If

        If Label_Probe_.BackColor = Color.Red Then
            If Label_Probe_.Visible <> b_BackGround_Visible Then Label_Probe_.Visible = b_BackGround_Visible
        Else
            If Not Label_Probe_.Visible Then Label_Probe_.Visible = True
        End If

        If Label_Oven_.BackColor = Color.Red Then
            If Label_Oven_.Visible <> b_BackGround_Visible Then Label_Oven_.Visible = b_BackGround_Visible
        Else
            If Not Label_Oven_.Visible Then Label_Oven_.Visible = True
        End If

        If Label_Filter_.BackColor = Color.Red Then
            If Label_Filter_.Visible <> b_BackGround_Visible Then Label_Filter_.Visible = b_BackGround_Visible
        Else
            If Not Label_Filter_.Visible Then Label_Filter_.Visible = True
        End If

        If Label_Exit_TC.BackColor = Color.Red Then
            If Label_Exit_TC.Visible <> b_BackGround_Visible Then Label_Exit_TC.Visible = b_BackGround_Visible
        Else
            If Not Label_Exit_TC.Visible Then Label_Exit_TC.Visible = True
        End If

        If Label_Sample_Line_.BackColor = Color.Red Then
            If Label_Sample_Line_.Visible <> b_BackGround_Visible Then Label_Sample_Line_.Visible = b_BackGround_Visible
        Else
            If Not Label_Sample_Line_.Visible Then Label_Sample_Line_.Visible = True
        End If

        If Label_DGM_.BackColor = Color.Red Then
            If Label_DGM_.Visible <> b_BackGround_Visible Then Label_DGM_.Visible = b_BackGround_Visible
        Else
            If Not Label_DGM_.Visible Then Label_DGM_.Visible = True
        End If


        If Label_Internal_.BackColor = Color.Red Then
            If Label_Internal_.Visible <> b_BackGround_Visible Then Label_Internal_.Visible = b_BackGround_Visible
        Else
            If Not Label_Internal_.Visible Then Label_Internal_.Visible = True
        End If

        If Label_Water_Detector.BackColor = Color.Red Then
            If Label_Water_Detector.Visible <> b_BackGround_Visible Then Label_Water_Detector.Visible = b_BackGround_Visible
        Else
            If Not Label_Water_Detector.Visible Then Label_Water_Detector.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Each flag is compared with its Alr_Old_ copy, and the UI is touched only on a change, after
    ''' which the copy is updated. A steady alarm therefore costs no UI work per call. The red
    ''' BackColor set here is what Do_Flash checks.
    ''' </summary>
    Public Sub Do_Alarms_Ind()
        If Alr_Old_Iso <> Alr_Iso Then
            Alr_Old_Iso = Alr_Iso
            ' The isomatic alarm only toggles its indicator; its label is never recoloured, so
            ' Do_Flash does not blink anything for it.
            If Alr_Iso Then Label_Alr_Iso.Visible = True Else Label_Alr_Iso.Visible = False
        End If

        If Alr_Old_Vac <> Alr_Vac Then
            Alr_Old_Vac = Alr_Vac
            If Alr_Vac Then
                Label_Vacuum.BackColor = Color.Red
                Label_Vacuum.ForeColor = Color.Yellow
                Label_Alr_Vac.Visible = True
            Else
                ' When an alarm clears, vacuum and the two delta labels go back to DarkGreen,
                ' while stack through internal use SaddleBrown.
                Label_Vacuum.BackColor = Color.Transparent
                Label_Vacuum.ForeColor = Color.DarkGreen
                Label_Alr_Vac.Visible = False
            End If
        End If

        If Alr_Old_Del_P <> Alr_Del_P Then
            Alr_Old_Del_P = Alr_Del_P
            If Alr_Del_P Then
                Label_Delta_P_.BackColor = Color.Red
                Label_Delta_P_.ForeColor = Color.Yellow
                Label_Alr_Del_P.Visible = True
            Else
                Label_Delta_P_.BackColor = Color.Transparent
                Label_Delta_P_.ForeColor = Color.DarkGreen
                Label_Alr_Del_P.Visible = False
            End If
        End If

        If Alr_Old_Del_H <> Alr_Del_H Then
            Alr_Old_Del_H = Alr_Del_H
            If Alr_Del_H Then
                Label_Delta_H_.BackColor = Color.Red
                Label_Delta_H_.ForeColor = Color.Yellow
                Label_Alr_Del_H.Visible = True
            Else
                Label_Delta_H_.BackColor = Color.Transparent
                Label_Delta_H_.ForeColor = Color.DarkGreen
                Label_Alr_Del_H.Visible = False
            End If
        End If

        If Alr_Old_Stack <> Alr_Stack Then
            Alr_Old_Stack = Alr_Stack
            If Alr_Stack Then
                Label_Stack_.BackColor = Color.Red
                Label_Stack_.ForeColor = Color.Yellow
                Label_Alr_Stack.Visible = True
            Else
                Label_Stack_.BackColor = Color.Transparent
                Label_Stack_.ForeColor = Color.SaddleBrown
                Label_Alr_Stack.Visible = False
            End If
        End If

        If Alr_Old_Probe <> Alr_Probe Then
            Alr_Old_Probe = Alr_Probe
            If Alr_Probe Then
                Label_Probe_.BackColor = Color.Red
                Label_Probe_.ForeColor = Color.Yellow
                Label_Alr_Probe.Visible = True
            Else
                Label_Probe_.BackColor = Color.Transparent
                Label_Probe_.ForeColor = Color.SaddleBrown
                Label_Alr_Probe.Visible = False
            End If
        End If

        If Alr_Old_Oven <> Alr_Oven Then
            Alr_Old_Oven = Alr_Oven
            If Alr_Oven Then
                Label_Oven_.BackColor = Color.Red
                Label_Oven_.ForeColor = Color.Yellow
                Label_Alr_Oven.Visible = True
            Else
                Label_Oven_.BackColor = Color.Transparent
                Label_Oven_.ForeColor = Color.SaddleBrown
                Label_Alr_Oven.Visible = False
            End If
        End If

        If Alr_Old_Filter <> Alr_Filter Then
            Alr_Old_Filter = Alr_Filter
            If Alr_Filter Then
                Label_Filter_.BackColor = Color.Red
                Label_Filter_.ForeColor = Color.Yellow
                Label_Alr_Filter.Visible = True
            Else
                Label_Filter_.BackColor = Color.Transparent
                Label_Filter_.ForeColor = Color.SaddleBrown
                Label_Alr_Filter.Visible = False
            End If
        End If

        If Alr_Old_Exit <> Alr_Exit Then
            Alr_Old_Exit = Alr_Exit
            If Alr_Exit Then
                Label_Exit_TC.BackColor = Color.Red
                Label_Exit_TC.ForeColor = Color.Yellow
                Label_Alr_Exit.Visible = True
            Else
                Label_Exit_TC.BackColor = Color.Transparent
                Label_Exit_TC.ForeColor = Color.SaddleBrown
                Label_Alr_Exit.Visible = False
            End If
        End If

        If Alr_Old_Sample_Line <> Alr_Sample_Line Then
            Alr_Old_Sample_Line = Alr_Sample_Line
            If Alr_Sample_Line Then
                Label_Sample_Line_.BackColor = Color.Red
                Label_Sample_Line_.ForeColor = Color.Yellow
                Label_Alr_Sample_Line.Visible = True
            Else
                Label_Sample_Line_.BackColor = Color.Transparent
                Label_Sample_Line_.ForeColor = Color.SaddleBrown
                Label_Alr_Sample_Line.Visible = False
            End If
        End If

        If Alr_Old_DGM <> Alr_DGM Then
            ' Here the old copy is stored after the UI update instead of before; nothing in
            ' between reads it, so the result is the same.
            If Alr_DGM Then
                Label_DGM_.BackColor = Color.Red
                Label_DGM_.ForeColor = Color.Yellow
                Label_Alr_DGM.Visible = True
            Else
                Label_DGM_.BackColor = Color.Transparent
                Label_DGM_.ForeColor = Color.SaddleBrown
                Label_Alr_DGM.Visible = False
            End If
            Alr_Old_DGM = Alr_DGM
        End If

        If Alr_Old_Internal <> Alr_Internal Then
            Alr_Old_Internal = Alr_Internal
            If Alr_Internal Then
                Label_Internal_.BackColor = Color.Red
                Label_Internal_.ForeColor = Color.Yellow
                Label_Alr_Internal.Visible = True
            Else
                Label_Internal_.BackColor = Color.Transparent
                Label_Internal_.ForeColor = Color.SaddleBrown
                Label_Alr_Internal.Visible = False
            End If
        End If


        If Alr_Old_Water <> Alr_Water Then
            Alr_Old_Water = Alr_Water
            If Alr_Water Then
                Label_Water_Detector.BackColor = Color.Red
                Label_Water_Detector.ForeColor = Color.Yellow
                ' The water label also swaps its text between the detected and idle wording.
                Label_Water_Detector.Text = "Water Detected"
                Label_Alr_Water.Visible = True
            Else
                Label_Water_Detector.BackColor = Color.Transparent
                Label_Water_Detector.ForeColor = Color.DarkOrchid
                Label_Water_Detector.Text = "Water Detector"
                Label_Alr_Water.Visible = False
            End If
        End If


    End Sub

    Public Sub Connect_2_Console()
        ' Hiding the button keeps it from being pressed again while an attempt is under way.
        Button_Connect.Visible = False
        _Public.Gi_Display_Connecting_Counter = 200
        _Public.Gi_Auto_Set_Mode_Delay = 300
        ' The input buffer is cleared before connecting so leftover bytes are not taken as part of
        ' the new exchange.
        Call Clear_Input_Buffer()
        Do_Connect()
    End Sub

    Private Sub Button_Connect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Connect.Click
        Connect_2_Console()
    End Sub

    ''' <summary>
    ''' Marks an initial connection as active and runs the main timer at 101 ms; Main_Timer_Normal
    ''' sets it back to 120 ms and clears the flag.
    ''' </summary>
    Public Sub Main_Timer_SpeedUp()
        b_Init_Connection_Active = True
        Timer_Main.Interval = 101
    End Sub
    Public Sub Main_Timer_Normal()
        b_Init_Connection_Active = False
        Timer_Main.Interval = 120
    End Sub

    Public Sub Do_Connect()

        Dim ss As String
        ' While a busy message is active this returns at once, so repeated clicks do not start
        ' overlapping attempts.
        If _Public.Gb_Busy_Msg_Active Then Exit Sub
        Main_Timer_SpeedUp()
        _Public.Gi_CS_Good_Counter = 0 'Initialize the Cs counter
        _Public.Gs_Busy_Msg = "Connecting"
        _Public.Gb_Launch_Busy_Msg = True
        _Public.moComm.TCP_Init("Init")
        ' This first read is overwritten inside the loop before it is used.
        ss = _Public.moComm.GetInbound
        _Public.i_Wait_4_LF_Timeout = 10 'Wait up to 1 second for LF
' Polls inbound data until a line feed arrives or the timeout reaches 0. Nothing in this loop
' lowers the timeout, so leaving by timeout depends on code that runs during DoEvents.
Wait_For_LF:

        Application.DoEvents()
        ss = _Public.moComm.GetInbound
        ' InStr returns the line feed's position, and any nonzero result makes the condition true.
        If InStr(ss, vbLf) Or _Public.i_Wait_4_LF_Timeout = 0 Then GoTo Exit_Wait_For_LF
        If True Then GoTo Wait_For_LF

Exit_Wait_For_LF:
        ' Whatever arrived during the wait is discarded, including the line that ended it.
        Clear_Input_Buffer()
        b_Onetime_connect = True
        b_Connect_Wait = True
        iGot_Inbound = 0
        _Public.b_Trying_To_Connect = True
        ' The attempt is armed with a count of 30 and success set to false; the method ends here
        ' without waiting for a reply.
        i_Connect_Timeout = 30
        b_Connect_Pressed = True
        b_Connect_Success = False
    End Sub

    ''' <summary>
    ''' Runs on every form move, so the shared location fields always follow the window.
    ''' </summary>
    Private Sub Apex_Isomatic_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        Update_Loc()
    End Sub


    Public Sub Update_Loc()
        _Public.Gi_Parent_Screen_Loc_X = Me.Location.X
        _Public.Gi_Parent_Screen_Loc_Y = Me.Location.Y
        ' The busy message sits at a fixed offset from the form; for example, X 100 with an offset
        ' of 50 gives 150.
        _Public.Gi_Parent_Screen_Loc_Busy_X = _Public.Gi_Parent_Screen_Loc_X + Me.iBUSY_MSG_OFFSET_X
        _Public.Gi_Parent_Screen_Loc_Busy_Y = _Public.Gi_Parent_Screen_Loc_Y + Me.iBUSY_MSG_OFFSET_Y
    End Sub

    ''' <summary>
    ''' Delegates entirely to _Public.Default_Profile; nothing logo-specific happens in this method.
    ''' </summary>
    Public Sub Do_Company_Logo()
        _Public.Default_Profile()
    End Sub


End Class
