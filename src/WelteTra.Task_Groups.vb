' Drives the periodic refresh of the WelteTra form and handles several of its buttons and panels.
' Task_Group_Do and the numbered Task_Group methods are meant to be called again and again. Each
' reads shared state and updates labels, panels and colors: the console registers in Gi_Inbound
' and Gi_Inbound_RW, Gs_Run_Profile, and the console mode and unit flags. Several of them slow
' themselves down with static counters. Most commands for the console are written as strings into
' fixed slots of Gs_TX_Queue, so a newer command replaces an unsent one in the same slot. Click
' handlers often only set a flag or counter, such as i_Save_Note_Msg or
' Gi_Update_New_Del_H_2_Console, and a later Task_Group call finishes the work.
Option Strict Off
Option Explicit On

Imports System
Imports System.Drawing
Imports System.ServiceModel
Imports System.Net.Mail
Imports Microsoft.VisualBasic
Imports Microsoft.Win32.Registry
Imports Microsoft.Win32.RegistryKey
Imports System.Drawing.Printing

Partial Public Class WelteTra
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This handler only shows the second debug panel; it does not hide it again.
    ''' </summary>
    Private Sub Label_Sample_Line__Click(sender As Object, e As EventArgs) Handles Label_Sample_Line_.Click
        Panel_Debug_Enabled2.Visible = True
    End Sub
    ''' <summary>
    ''' Shows the last delta P, delta H and vacuum readings in the zero panel in the current unit.
    ''' When not connected it returns at once, so the labels keep their old text.
    ''' </summary>
    Public Sub Update_Transducers_Zero_Panel()
        If Gb_Not_Connected Then Return

        Dim sttemp As String

        If Gb_English_Unit = True Then

            Label_Zero_Unit.Text = "in-H2O"
            sttemp = Format4Two(Conv_mm2in(Gd_Delta_P))
            ' A small negative reading such as -0.004 formats as "-0.00". It is shown as "0.00" so
            ' that a transducer at zero shows no sign.
            If sttemp = "-0.00" Then sttemp = "0.00"
            Label_Delta_P.Text = sttemp
            sttemp = Format4Two(Conv_mm2in(Gd_Delta_H))
            If sttemp = "-0.00" Then sttemp = "0.00"
            Label_Delta_H.Text = sttemp
            sttemp = Format4One(Conv_mm2in(Gd_Vac))
            If sttemp = "-0.0" Then sttemp = "0.0"
            Label_Vacuum.Text = sttemp

        Else

            Label_Zero_Unit.Text = "Pa"
            ' The metric pressure type comes from the run profile as text. Only a trimmed "True"
            ' selects pascals; anything else falls through to mm H2O.
            If Trim(Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE)) = "True" Then
                sttemp = Format4One(Gd_Delta_P)
                If (sttemp = "-0.0") Then sttemp = "0.0"
                ' The reading is first rounded to one decimal in mm H2O, then converted and cut
                ' with Int, so the pascal value drops its fraction rather than rounding.
                Label_Delta_P.Text = Int(Val(Conv_mmH2O2Pa(sttemp)))

                sttemp = Format4One(Gd_Delta_H)
                If (sttemp = "-0.0") Then sttemp = "0.0"
                Label_Delta_H.Text = Int(Val(Conv_mmH2O2Pa(sttemp)))

                ' Vacuum keeps one decimal after the kPa conversion, while both differential
                ' pressures are shown as whole numbers.
                Label_Vacuum.Text = Format4One(Conv_mmHg2kPa(Gd_Vac))
            Else
                ' Overwrites the "Pa" set at the top of the branch, so the unit label matches
                ' these unconverted values.
                Label_Zero_Unit.Text = "mm-H2O"
                sttemp = Format4One(Gd_Delta_P)
                If (sttemp = "-0.0") Then sttemp = "0.0"
                Label_Delta_P.Text = sttemp

                sttemp = Format4One(Gd_Delta_H)
                If (sttemp = "-0.0") Then sttemp = "0.0"
                Label_Delta_H.Text = sttemp

                Label_Vacuum.Text = Format4One(Gd_Vac)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Asks for confirmation, then queues one zero command naming the transducers whose boxes are
    ''' checked at the time of the click.
    ''' </summary>
    Private Sub Button_Zero_Click(sender As Object, e As EventArgs) Handles Button_Zero.Click
        Dim stTemp As String

        If MsgBoxResult.Cancel = MsgBox(
            "Make sure that the affected transducer(s) are at 'Zero' " & _
            "(i.e. probe not in the stack and console not running).  Click OK to continue or CANCEL",
            MsgBoxStyle.OkCancel) Then
            Exit Sub
        End If

        ' Builds a three-character mask in the order delta P, delta H, vacuum. With delta P and
        ' vacuum checked the mask is "101" and the queued command is "b101".
        If CheckBox_Delta_P.Checked = True Then stTemp = "1" Else stTemp = "0"
        If CheckBox_Delta_H.Checked = True Then stTemp = stTemp & "1" Else stTemp = stTemp & "0"
        If CheckBox_Vacuum.Checked = True Then stTemp = stTemp & "1" Else stTemp = stTemp & "0"

        ' Writing the slot replaces any zero command still waiting in it, so two quick clicks
        ' leave only the later mask.
        Gs_TX_Queue(Gi_Q_CMD_ZERO_TRANSDUCER) = "b" & stTemp

    End Sub

    ''' <summary>
    ''' This handler and Button_Zero__Click swap visibility, so only one of the zero panel and its
    ''' opener button is on screen.
    ''' </summary>
    Private Sub PictureBox_X_Click(sender As Object, e As EventArgs) Handles PictureBox_X.Click
        Panel_Zero.Visible = False
        Button_Zero_.Visible = True
    End Sub

    Private Sub Button_Zero__Click(sender As Object, e As EventArgs) Handles Button_Zero_.Click
        Panel_Zero.Visible = True
        Button_Zero_.Visible = False
    End Sub
    ''' <summary>
    ''' Every call handles the firmware and debug requests. The connection check runs on every
    ''' seventh call and the check-box refresh on every sixth, counted by static locals that keep
    ''' their values between calls.
    ''' </summary>
    Public Sub Task_Group_Do()
        Static __iT9 As Integer = 0
        Static __iT11 As Integer = 0
        Static __iTA As Integer = 0
        ' Both fonts are built once, on the first call, and reused for the connect button instead
        ' of making a new Font each time.
        Static __fConnect_Regular As System.Drawing.Font = New System.Drawing.Font(
                    "Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular,
                    System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Static __fConnect_Bold As System.Drawing.Font = New System.Drawing.Font(
                    "Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold,
                    System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The flag is cleared before Upload_Firmware runs, so one request starts one upload.
        If Gb_Uploading_Launch = True Then
            Gb_Uploading_Launch = False
            Upload_Firmware()
        End If
        ' __iT9 runs from 0 to 6, so the block below runs on every seventh call.
        If __iT9 < 6 Then
            __iT9 += 1
        Else
            __iT9 = 0
            If Panel_Job_Progress.Visible = False Then Panel_Job_Progress.Visible = True
            ' Once the text has been set to "Disconnect" below, this line no longer shows the
            ' button, so it stays hidden while that text lasts.
            If Button_Connect.Text <> "Disconnect" Then Button_Connect.Visible = True
            ' Any inbound data marks the link as connected and reloads __iTA with 3. Each check
            ' without data counts it down, and the link is marked lost only at 0: that is the
            ' third quiet check in a row, 21 calls after the last data.
            If iGot_Inbound > 0 Then
                Gb_Connected = True
                Button_Connect.Text = "Disconnect"
                Button_Connect.Visible = False
                Button_Connect.Font = __fConnect_Regular
                __iTA = 3
            Else
                If __iTA > 0 Then __iTA -= 1
                If __iTA = 0 Then
                    Gb_Connected = False
                    ' The button turns bold once the link is marked lost, and gets the regular
                    ' font while data arrives.
                    Button_Connect.Font = __fConnect_Bold
                End If '__iTA = 0
            End If ' iGot_Inbound
        End If ' __iT9
        ' The flag is cleared before the screen opens, so one request opens at most one screen.
        ' Start_Debug_Screen also refuses while a debug screen is alive.
        If b_Launch_Debug_After_Connected = True Then
            b_Launch_Debug_After_Connected = False
            Start_Debug_Screen()
        End If

        ' Every sixth call, and only while the first tab is selected, the check boxes and main
        ' buttons are refreshed. Passing False lets Update_Main_Buttons decide from the console
        ' mode alone.
        __iT11 += 1
        If __iT11 > 5 Then
            __iT11 = 0
            If TabControl1.SelectedIndex = 0 Then
                Do_Check_Boxes()
                Update_Main_Buttons(False)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Refreshes the flow rate, the zero panel, the port and point display, the monitor and the
    ''' Method 201a base temperature group. It also sends a pending recalculated delta H target, and
    ''' at the end decides whether the next call blinks the 201a labels.
    ''' </summary>
    Public Sub Task_Group_1()
        ' The cache starts at -1, so any first reading other than -1 rebuilds the label. The flow
        ' label is rebuilt only when the flow rate changes, so a change to the Actual box, the
        ' unit or the barometric label shows at the next change in flow.
        Static d_Last_Flow_Rate As Double = -1
        Dim iTemp, iTemp2 As Double
        Dim stTemp, sys As String
        Dim l As System.Exception
        Dim Ex_Message As System.Exception
        Dim d_Stack, d_DGM As Double

        If Gb_Not_Connected Then Label_Now_Hidden.Text = ""
        Display_Stat()

        If d_Last_Flow_Rate <> Gd_Flow_Rate_LPM_Via_Del_H Then
            d_Last_Flow_Rate = Gd_Flow_Rate_LPM_Via_Del_H
            ' Flows outside the range from 0 up to but not including 100 show "  -?-  ". Val reads
            ' that text as 0 in Button_Manual_Flow_Rate_Click.
            If Gd_Flow_Rate_LPM_Via_Del_H >= 0 And Gd_Flow_Rate_LPM_Via_Del_H < 100 Then
                If Gb_DGM_English_Unit = True Then
                    If CheckBox_Actual.Checked = True Then 'ACFM
                        ' d_Stack and d_DGM are borrowed here to hold the absolute standard
                        ' temperature (degrees F plus 459.67) and the standard pressure.
                        d_Stack = Val(Gs_Run_Profile(PRO_STANDARD_TEMPERATURE)) + 459.67
                        d_DGM = Val(Gs_Run_Profile(PRO_STANDARD_PRESSURE))
                        Try
                            ' 0.035314456 turns liters into cubic feet. The rest scales by
                            ' standard pressure over barometric pressure and by absolute meter
                            ' temperature over absolute standard temperature. Example: 20 LPM,
                            ' 29.92 standard, 28.00 barometric, 90 F meter and 68 F standard give
                            ' 0.7063 × 1.0686 × 1.0417, shown as "0.79".
                            Label_Flow_Rate_Min.Text = Format4Two(Gd_Flow_Rate_LPM_Via_Del_H * 0.035314456 * d_DGM / Val(Label_Baro.Text) * (Val(Label_TC_DGM.Text) + 459.67) / d_Stack)
                        Catch ex As Exception
                            Label_Flow_Rate_Min.Text = "-?-"
                        End Try
                        Label_Flow_Rate_Unit.Text = "(ACFM)"
                    Else  '' SCFM
                        ' Standard flow needs only the liter to cubic foot factor: 28.3168 LPM
                        ' gives "1.00".
                        Label_Flow_Rate_Min.Text = Format4Two(Gd_Flow_Rate_LPM_Via_Del_H * 0.035314456)
                        Label_Flow_Rate_Unit.Text = "(SCFM)"
                    End If

                Else
                    '' Latest ALPM Flow_Rate_Min calculation.
                    If CheckBox_Actual.Checked = True Then ' Actual liters per minute.
                        ' Uses the same correction as the English branch, with Kelvin offsets and
                        ' no volume factor. With equal pressures and equal meter and standard
                        ' temperatures, ALPM equals SLPM.
                        d_Stack = Val(Gs_Run_Profile(PRO_STANDARD_TEMPERATURE)) + 273.15
                        d_DGM = Val(Gs_Run_Profile(PRO_STANDARD_PRESSURE))
                        Try
                            Label_Flow_Rate_Min.Text = Format4One(Gd_Flow_Rate_LPM_Via_Del_H * d_DGM / Val(Label_Baro.Text) * (Val(Label_TC_DGM.Text) + 273.15) / d_Stack)
                        Catch ex As Exception
                            Label_Flow_Rate_Min.Text = "-?-"
                            Gs_Foo = ""
                        End Try
                        Label_Flow_Rate_Unit.Text = "(ALPM)"
                    Else
                        Label_Flow_Rate_Min.Text = Format4One(Gd_Flow_Rate_LPM_Via_Del_H)
                        Label_Flow_Rate_Unit.Text = "(SLPM)"
                    End If
                End If
            Else
                Label_Flow_Rate_Min.Text = "  -?-  "
            End If '>=0 And<100
            ' Keeps a copy of whatever was just shown, including the "-?-" text.
            Gs_Foo = Label_Flow_Rate_Min.Text
        End If

        ' The manual flow button shows the same unit as the flow label, "(SCFM)" becoming "SCFM".
        ' A typed manual flow is therefore compared with a value in that unit.
        Button_Manual_Flow_Rate.Text = Label_Flow_Rate_Unit.Text.Replace("(", "").Replace(")", "")

        Update_Zero_Pannel()

        Update_Port_Point_Display()

        Update_Monitor()

        Try
            ' The 201a group is used only for this exact profile text. Any other method hides the
            ' base temperature labels and enables the stack label again.
            If Gs_Run_Profile(PRO_EPA_METHOD) = "B - Method 201a" Then
                ' While blinking, the labels are not forced visible here; the running and paused
                ' branch below handles them.
                If b_Recal_Flash = False Then
                    If Label_Base_Temperature.Visible = False Then
                        Label_Base_Temperature.Visible = True
                        Label_Base_Temperature_.Visible = True
                        Label_Stack.Enabled = True
                    End If
                End If

                ' stTemp is a String holding the result of Val, and with Option Strict Off its
                ' comparison with 100 is numeric. 250.7 shows as "250" (cut by Int), and 85.25 is
                ' shown with one decimal.
                stTemp = Val(Gs_Run_Profile(PRO_NATIVE_STACK_TEMP)) 'Base temperature
                If stTemp > 100 Then
                    Label_Base_Temperature_.Text = Int(Val(stTemp))
                Else
                    Label_Base_Temperature_.Text = Format4One(stTemp)
                End If

                If Gs_Console_Mode = "MODE_PAUSED" Or Gs_Console_Mode = "MODE_RUNNING" Then
                    If Label_Base_Temperature.Visible = False Then Label_Base_Temperature.Visible = True
                    If Label_Base_Temperature_.Visible = False Then Label_Base_Temperature_.Visible = True

                    If CheckBox_ReCal_Tar_Del_H.Visible = False Then CheckBox_ReCal_Tar_Del_H.Visible = True
                    If Label_Re_Cal_Target_Del_H.Visible = False Then Label_Re_Cal_Target_Del_H.Visible = True

                    ' b_Recal_Flash was set at the end of the previous call. i_Recal_Flash counts
                    ' 1, 2, 3 and back to 0, so the four labels are enabled for two calls and
                    ' grayed on the third, which makes them blink.
                    If b_Recal_Flash = True Then
                        i_Recal_Flash += 1
                        If i_Recal_Flash > 2 Then
                            i_Recal_Flash = 0
                            Label_Re_Cal_Target_Del_H.Enabled = False
                            Label_Base_Temperature.Enabled = False
                            Label_Base_Temperature_.Enabled = False
                            Label_Stack.Enabled = False
                        Else
                            Label_Re_Cal_Target_Del_H.Enabled = True
                            Label_Base_Temperature.Enabled = True
                            Label_Base_Temperature_.Enabled = True
                            Label_Stack.Enabled = True
                        End If
                    Else
                        ' When blinking stops, the labels may have been left grayed; this enables
                        ' them again once.
                        If Label_Re_Cal_Target_Del_H.Enabled = False Then
                            Label_Re_Cal_Target_Del_H.Enabled = True
                            Label_Base_Temperature.Enabled = True
                            Label_Base_Temperature_.Enabled = True
                            Label_Stack.Enabled = True
                        End If
                    End If

                Else
                    ' Outside the running and paused modes, the recalculate box and its label are
                    ' hidden. The base temperature labels stay as set above.
                    If CheckBox_ReCal_Tar_Del_H.Visible = True Then
                        CheckBox_ReCal_Tar_Del_H.Visible = False
                        Label_Re_Cal_Target_Del_H.Visible = False
                    End If
                End If
            Else
                If Label_Base_Temperature.Visible = True Then
                    Label_Base_Temperature.Visible = False
                    Label_Base_Temperature_.Visible = False
                End If
                If Label_Stack.Enabled = False Then Label_Stack.Enabled = True
            End If
        Catch ex As Exception

        End Try
        Try
            ' CheckBox_ReCal_Tar_Del_H_Click sets this counter to 3, and each call takes it down
            ' until it reaches 1. The target goes out on the second call after the click. While a
            ' save to the console is running, the counter waits at 1.
            If Gi_Update_New_Del_H_2_Console > 1 Then Gi_Update_New_Del_H_2_Console = Gi_Update_New_Del_H_2_Console - 1
            If Gi_Update_New_Del_H_2_Console = 1 And Gb_Still_Saving_2_Console = False Then
                Gi_Update_New_Del_H_2_Console = 0

                ' 5 * 1 / 10 is 0.5, so this is the target in tenths of a mm rounded to nearest.
                ' For 1.50 in H2O: 38.1 mm gives 381.5, Int gives 381, padded to "0381" and queued
                ' as "h0381".
                sys = Int(Conv_in2mm(Gs_Run_Profile(PRO_201A_TARGET_DELTA_H_inH2O)) * (10) + 5 * 1 / 10)
                Do While Len(sys) < 4
                    sys = "0" & sys
                Loop
                Gs_TX_Queue(Gi_Q_CMD_SET_MANUAL_DEL_H_TARGET) = "h" & sys
                ' Enables the controls grayed by the click handler again once the command is
                ' queued.
                Label_Re_Cal_Target_Del_H.Enabled = True
                CheckBox_ReCal_Tar_Del_H.Enabled = True
            End If
        Catch l
        End Try
        Try
            If Gb_English_Unit Then
                ' Both temperatures are compared in degrees C, so the 10 degree limit is 18 F in
                ' English units. For example, a 250 F stack against a 230 F base differs by 11.1 C
                ' and blinks. d_Stack and d_DGM now hold the stack and base temperatures.
                d_Stack = Conv_F2C(Val(Label_Stack.Text))
                d_DGM = Conv_F2C(Val(Label_Base_Temperature_.Text))
            Else
                d_Stack = Val(Label_Stack.Text)
                d_DGM = Val(Label_Base_Temperature_.Text)
            End If

            b_Recal_Flash = False
            ' The test works whichever reading is hotter. A difference of exactly 10 does not
            ' blink.
            If d_Stack > d_DGM Then
                If d_Stack - d_DGM > 10 Then b_Recal_Flash = True
            Else
                If d_DGM - d_Stack > 10 Then b_Recal_Flash = True
            End If
        Catch Ex_Message
        End Try

    End Sub

    ''' <summary>
    ''' Refreshes the start button caption, the "Saved" notice and the notes reset, the language,
    ''' the alarm screen after a unit change, and the internal temperature.
    ''' </summary>
    Public Sub Task_Group_2()
        ' Captions come from the language table: entry 52 while a run is live or paused, entry 47
        ' otherwise.
        If Gi_Console_Mode = Gi_Mode_Run_Live Or Gi_Console_Mode = Gi_Mode_Run_Paused Then Button_Start.Text = Gs_Lang(52, Gi_Lang) Else Button_Start.Text = Gs_Lang(47, Gi_Lang)
        ' Button_Save_Current_Click sets the counter to 6. "Saved" shows for six calls; on the
        ' seventh the notes box is emptied and the save button is enabled again.
        If i_Save_Note_Msg > 0 Then
            i_Save_Note_Msg = i_Save_Note_Msg - 1
            Label_Saved.Visible = True
        Else
            Label_Saved.Visible = False
            If b_Clear_User_Notes_Text = True Then
                b_Clear_User_Notes_Text = False
                TextBox_Notes.Text = ""
                Button_Save_Current.Enabled = True
            End If
        End If

        ' i_Language and b_English_Unit_Old cache the last applied values, so Main_Language and
        ' Do_Alarms_Screen run only after a change, not on every call.
        If i_Language <> Gi_Lang Then
            i_Language = Gi_Lang
            Main_Language()
        End If

        If b_English_Unit_Old <> Gb_English_Unit Then
            b_English_Unit_Old = Gb_English_Unit
            Do_Alarms_Screen()
        End If

        If Gb_English_Unit = True Then
            Label_Internal_Temp.Text = Format4One(Conv_C2F(Gd_Internal_Temp_C))
        Else
            Label_Internal_Temp.Text = Format4One(Gd_Internal_Temp_C)
        End If
    End Sub

    ''' <summary>
    ''' Does nothing in modes up to and including setup.
    ''' </summary>
    Public Sub Task_Group_3()
        If Gi_Console_Mode > Gi_MODE_SETUP Then
            'ISO Parameters     
            If f_Iso_Data_Pt > 0 And f_Iso_Data_Pt < 999 Then Label_Iso_Last.Text = Format4One(f_Iso_Data_Pt) Else Label_Iso_Last.Text = "-?-"

            'Doing 'ug' this way clears up the Roundoff errors
            If Gi_Inbound(IB_LAST_FAST_ISO_CAL) = 8880 Or Gi_Inbound(IB_LAST_FAST_ISO_CAL) = 8881 Then Label_Iso_Current.Text = "-?-" Else Label_Iso_Current.Text = Format4One(Gi_Inbound(IB_LAST_FAST_ISO_CAL) / 10)

            ' Like the last iso value, the run value must lie strictly between 0 and 999;
            ' otherwise it shows "-?-". The fast iso reading above arrives in tenths, so 1023
            ' shows as "102.3", and its codes 8880 and 8881 show "-?-".
            If f_Iso_Run > 0 And f_Iso_Run < 999 Then Label_Iso_Run.Text = Format4One(f_Iso_Run) Else Label_Iso_Run.Text = "-?-"

            ' Mod 100 keeps a non-negative percent within 0 to 99, so a reported 100 shows as an
            ' empty bar.
            ProgressBar_Fast_ISO.Value = Gi_Inbound(IB_FAST_ISO_PERCENT) Mod 100
        End If
    End Sub

    ''' <summary>
    ''' Returns at once while a busy message is up, leaving the panels as they were.
    ''' </summary>
    Public Sub Task_Group_4()

        If Gb_Busy_Msg_Active Then Exit Sub

        ' In setup or unknown mode, the pump and button panels are shown, Gb_Pump_Monitor follows
        ' the ON radio button and the mode is "Manual". In any other mode the panels are hidden
        ' and the mode is "Auto".
        If Gi_Console_Mode = Gi_MODE_SETUP Or Gi_Console_Mode = Gi_MODE_DONT_KNOW Then '0=MODE_READY, 1=MODE PAUSED
            Panel_Pump_Cntl.Visible = True
            Panel_Main_buttons.Visible = True
            Panel_bypass_buttons.Visible = True 'forget checking
            If RadioButton_ON.Checked Then Gb_Pump_Monitor = True Else Gb_Pump_Monitor = False
            Gs_Mode = "Manual"
        Else  ' when console is running
            Panel_Pump_Cntl.Visible = False
            Panel_bypass_buttons.Visible = False
            Panel_Main_buttons.Visible = False
            Gs_Mode = "Auto"
        End If

        If Gb_Not_Connected = False Then
            ' Only modes 2 and 3 update the track bars and pump; the other cases do nothing.
            Select Case Gi_Console_Mode
                Case 0 'Waiting - not really used on this screen
                Case 1 '"MODE_PAUSED" 
                Case 2 '"MODE_RUNNING"
                    Update_TrackBars_n_Pump()
                Case 3 'Flow_Adjust_State
                    Update_TrackBars_n_Pump()
                Case 4 '"MODE_OK_COMPLETE"
                Case Else
            End Select
        End If
    End Sub

    Public Sub Task_Group_5()
        ' The range error and manual delta H check runs only while its counter is 0. The alarm
        ' indicators, clear-alarm buttons and leak test button are refreshed on every call.
        If i_Fast_Range_Err_N_Manual_Del_H = 0 Then Range_Err_N_Manual_Del_H()

        Do_Alarms_Ind()

        ' Any nonzero alarm register shows both clear-alarm buttons.
        If Gi_Inbound_RW(IB_ALARM_VALUES) = 0 Then ' backoff(<>1) or fault (<>0)
            Button_Clr_Alarm_.Visible = False
            Button_Clr_Alarm.Visible = False
        Else
            Button_Clr_Alarm_.Visible = True
            Button_Clr_Alarm.Visible = True
        End If
        ' The leak test button needs setup, paused or done mode with Gb_CheckBox_Post_Leak_Test
        ' False. It turns pale green in done mode and silver otherwise.
        If (Gi_Console_Mode = Gi_MODE_SETUP Or Gi_Console_Mode = Gi_MODE_PAUSED Or Gi_Console_Mode = Gi_MODE_DONE) And Gb_CheckBox_Post_Leak_Test = False Then
            Button_Leak_Test.Visible = True
            If Gi_Console_Mode = Gi_MODE_DONE Then Button_Leak_Test.BackColor = Color.PaleGreen Else Button_Leak_Test.BackColor = Color.Silver
        Else
            Button_Leak_Test.Visible = False
        End If

        If Label_DGM_VS_Del_H.Visible = False Then Label_DGM_VS_Del_H.Visible = True
    End Sub

    ''' <summary>
    ''' While connected, the block below runs on every sixth call, counted in __iT23.
    ''' </summary>
    Public Sub Task_Group_6()
        Static __iT23 As Integer = 0
        Dim l As Exception
        Dim iTenths_Minute_Pt, iPoint As Integer
        If Gb_Not_Connected = False Then
            __iT23 += 1
            If __iT23 > 5 Then
                __iT23 = 0
                ' Under manual control both track bars are read in tenths, so a value of 455 shows
                ' "45.5", and both valve labels are tinted.
                If CheckBox_Enable_Manual.Checked Then
                    Label_Main_Valve.Text = Format4One(TrackBar_Main.Value / 10)
                    Label_By_Pass.Text = Format4One(TrackBar_Bypass.Value / 10)
                    Label_By_Pass.BackColor = Color.PeachPuff
                    Label_Main_Valve.BackColor = Color.LightGreen
                End If

                If Gi_Console_Mode = Gi_MODE_SETUP Or Gi_Console_Mode = Gi_MODE_DONT_KNOW Or Gi_Console_Mode = Gi_MODE_DONE Then '0=waiting 1=Paused, 4=Done 
                    Label_Sample_Time.Text = ""
                    Label_Time_Remained.Text = ""
                Else ' during the RUNNING and ADJUSTING modesof sampling
                    Try
                        ' Gi_Inbound(IB_CURRENT_TOTAL_SAMPLE_PTS) packs two values. For example 312 gives iTenths_Minute_Pt
                        ' 3 and iPoint 12. With 300 s per point and 120 s remaining, the sample
                        ' time is 780 s and the time remaining is 2820 s.
                        iTenths_Minute_Pt = Int(Val(Gi_Inbound(IB_CURRENT_TOTAL_SAMPLE_PTS) / 100))
                        iPoint = Gi_Inbound(IB_CURRENT_TOTAL_SAMPLE_PTS) Mod 100
                        ' iSample_Time is kept on the form; Task_Group_7 hides the zero controls
                        ' while it is above zero.
                        iSample_Time = Gi_Seconds_At_Each_Pt * iTenths_Minute_Pt - Gi_Seconds_Remained
                        Label_Sample_Time.Text = Format4HHMM(iSample_Time)
                        Label_Time_Remained.Text = Format4HHMM(Gi_Seconds_At_Each_Pt * iPoint - iSample_Time)
                    Catch l
                    End Try
                End If

                ' 9998 and above, and 0, show "?". Other values are hundredths of a percent: 9850
                ' shows "98.5%".
                If Gi_Inbound(IB_DGM_VS_DEL_H_AUDIT) > 9997 Or Gi_Inbound(IB_DGM_VS_DEL_H_AUDIT) = 0 Then 'Max quantity returned by the DGM is 9999
                    Label_DGM_vs_Delta_H.Text = "?"
                Else
                    Label_DGM_vs_Delta_H.Text = Format4One(Gi_Inbound(IB_DGM_VS_DEL_H_AUDIT) / 100) & "%"
                End If

                ' Under automatic control, one label is white and the other tinted according to
                ' Gb_CON_Adj_Using_Main_Valve. When it is set, the bypass is tinted and the main
                ' valve white; when it is clear, the reverse.
                If CheckBox_Enable_Manual.Checked = False Then
                    If Gb_CON_Adj_Using_Main_Valve Then
                        Label_By_Pass.BackColor = Color.PeachPuff
                        Label_Main_Valve.BackColor = Color.White
                    Else
                        Label_By_Pass.BackColor = Color.White
                        Label_Main_Valve.BackColor = Color.LightGreen
                    End If

                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles the delta P simulation reset, the zero controls, the mode label and base
    ''' temperature, the main button panel, the K factor display and the style of the same-test
    ''' button.
    ''' </summary>
    Public Sub Task_Group_7()
        ' Experimenting with reloading Buttons_Main
        Dim l_Double_02 As Double
        Dim Z As Integer
        ' Built once, on the first call, and reused on each later call.
        Static __fSame_Bold As System.Drawing.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Static __fSame_Regular As System.Drawing.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

        If Gb_Allow_Delta_P_Sim = False Then ' Re-Set flag
            ' "k0000" is queued only when simulation is not allowed, this flag is set and the
            ' console still reports a simulated delta P above 0. The flag is then cleared, so the
            ' command is queued once.
            If b_No_Delta_P_Sim_Resume_Allowed = True And Gi_Inbound_RW(IB_SIMULATED_DELTA_P) > 0 Then
                b_No_Delta_P_Sim_Resume_Allowed = False
                Gs_TX_Queue(Gi_Q_CMD_SIM_DEL_P) = "k0000"
            End If
        End If
        If Gb_Connected Then
            ' While the sampling time is above zero, both zero controls are hidden. Otherwise the
            ' opener button comes back, unless the zero panel is already open.
            If iSample_Time > 0 Then
                Panel_Zero.Visible = False                  ' This should clean up problem of 0.5 2-sided tape.
                Button_Zero_.Visible = False                ' This should clean up problem of 0.5 2-sided tape.
            Else
                If Panel_Zero.Visible = False Then
                    Button_Zero_.Visible = True
                End If
            End If

            ' The register packs the mode in the thousands and the base temperature in the lower
            ' three digits: 2125 gives a base temperature of 125 and Z of 2.
            Gi_201a_Base_Temperature = Gi_Inbound(IB_CONSOLE_MODE_N_B_TEMP) Mod 1000
            ' Integer division truncates, so 1499 and 1500 both give 1, and 2500 gives 2. Only 1
            ' and 2 are accepted below.
            Z = Gi_Inbound(IB_CONSOLE_MODE_N_B_TEMP) \ 1000
            ' Label_Mode is the version text plus ".M5" for 1 or ".201a" for 2, and the base
            ' temperature labels follow the mode. Any other Z shows "???".
            If Z = 1 Or Z = 2 Then 'Z = 2 is for 2012 firmware EPA Method 201
                If Z = 1 Then
                    Label_Mode.Text = Label_Version.Text & ".M5"
                    If Label_Base_Temperature.Visible = True Then Label_Base_Temperature.Visible = False
                    If Label_Base_Temperature_.Visible = True Then Label_Base_Temperature_.Visible = False
                Else
                    Label_Mode.Text = Label_Version.Text & ".201a"
                    If Label_Base_Temperature.Visible = False Then Label_Base_Temperature.Visible = True
                    If Label_Base_Temperature_.Visible = False Then Label_Base_Temperature_.Visible = True
                End If
            Else
                Label_Mode.Text = "???"
            End If
        Else
            Label_Mode.Text = "Not Connected"
        End If


        ' The main buttons stay disabled while the grayout counter is positive or a save is
        ' running. The "Initializing" message is cleared, and its Busy_Msg closed on the next
        ' Fanboy tick, only once they are enabled again.
        If i_Panel_Buttons_Main_Grayout > 0 Or Gb_Still_Saving_2_Console Then
            Panel_Buttons_Main.Enabled = False
        Else
            Panel_Buttons_Main.Enabled = True
            If Gs_Busy_Msg = "Initializing" Then Gs_Busy_Msg = "" : iUpdate_Msg_Timer = 1 ' Done with Init Get ready for reloading Disp Buttons.
        End If

        ' The K factor arrives in two registers, the high part times 10000 plus the low part, in
        ' millionths. For example, 12 and 3456 give 0.123456, shown as "0.12"; a negative result
        ' shows "?".
        l_Double_02 = Val(Gi_Inbound(IB_K_FACTOR_HI) * 10000 + Gi_Inbound(IB_K_FACTOR_LO)) / 1000000
        If l_Double_02 < 0 Then
            Label_K_Factor.Text = "?"
        Else
            Label_K_Factor.Text = Format4Two(l_Double_02)
        End If

        ' The same-test button is bold and brown only in done mode, and regular and gray
        ' otherwise.
        If Gi_Console_Mode = Gi_MODE_DONE Then
            Button_Same_Test.Font = __fSame_Bold
            Button_Same_Test.ForeColor = Color.SaddleBrown
        Else
            Button_Same_Test.Font = __fSame_Regular
            Button_Same_Test.ForeColor = Color.Gray
        End If

    End Sub

    ''' <summary>
    ''' Pause and "pause at the end of point" are shown while a test runs or is paused, or when the
    ''' caller says it does (b_Run).
    ''' </summary>
    Public Sub Update_Main_Buttons(ByVal b_Run As Boolean)
        ' b_Run is passed ByVal, so widening it here does not change the caller's value.
        b_Run = b_Run Or Gi_Console_Mode = Gi_Mode_Run_Live Or Gi_Console_Mode = Gi_Mode_Run_Paused
        Button_Pause.Visible = b_Run
        CheckBox_Pause_at_End_Pt.Visible = b_Run
    End Sub

    Public Sub Update_Monitor()
        Label_Console_Mode2.Text = Gs_Console_Mode
    End Sub

    ''' <summary>
    ''' The console's Delta H target (register 43, tenths of a mm H2O) in the display unit.
    ''' </summary>
    Public Sub Update_Target_Flow()
        ' A register value of 381 gives 38.1 mm H2O. English units show the inch value with two
        ' decimals, pascals are cut to a whole number by Int, and mm keeps one decimal.
        Dim d_Target As Double = Gi_Inbound_RW(IB_DEL_H_TARGET) / 10
        If Gb_English_Unit Then
            Label_Del_H_Target.Text = Format4Two(Conv_mm2in(d_Target))
        ElseIf Trim(Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE)) = "True" Then
            Label_Del_H_Target.Text = Int(Conv_mmH2O2Pa(d_Target))
        Else
            Label_Del_H_Target.Text = Format4One(d_Target)
        End If
    End Sub

    ''' <summary>
    ''' The point's remaining time flashes once it is within the profile's notice time.
    ''' </summary>
    Public Sub Task_Group_8()
        ' With a notice time of 60 in the profile, 45 seconds remaining sets b_Flash, and so does
        ' 0 or a negative value. Notification_Updates runs on every call, whether flashing or not.
        b_Flash = Gi_Seconds_Remained <= Val(Gs_Run_Profile(PRO_SEC_2_NOTIFY))
        Notification_Updates()
    End Sub

    ''' <summary>
    ''' The stack velocity, per second or (after a click on it) per minute; "--" when it cannot be
    ''' worked out.
    ''' </summary>
    Public Sub Task_Group_9()
        Dim d_Vs As Double = Stack_Velocity()
        Dim s_Unit As String = "sec"
        ' The minute scaling comes before the foot conversion, and a negative value stays negative
        ' through both, so an unknown velocity still shows "--".
        If b_Velocity_Big_Unit Then d_Vs *= 60 : s_Unit = "min"
        If Gb_English_Unit Then d_Vs = Conv_m2ft(d_Vs) : s_Unit = "ft/" & s_Unit Else s_Unit = "m/" & s_Unit
        Label_Stack_Velocity_Unit.Text = "(" & s_Unit & ")"
        If d_Vs < 0 Then Label_Stack_Velocity.Text = "--" Else Label_Stack_Velocity.Text = Format4One(d_Vs)
    End Sub

    Public Sub Task_Group_10()
        Update_K_Factor()
    End Sub

    ''' <summary>
    ''' Opens the Debug screen unless it is open already (it keeps Gi_Debug_Scrn_Alive up).
    ''' </summary>
    Public Sub Start_Debug_Screen()
        If Gi_Debug_Scrn_Alive <> 0 Then Exit Sub
        Dim Debug As New Debug
        Debug.StartPosition = FormStartPosition.CenterScreen
        Debug.Show()
    End Sub

    ''' <summary>
    ''' Save Notes/Current Values: the console saves the present readings ("S") and the notes as a
    ''' user note section; Task_Group_2 shows "Saved" and then clears the notes.
    ''' </summary>
    Private Sub Button_Save_Current_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Save_Current.Click
        ' The button stays disabled until Task_Group_2 finishes its "Saved" countdown. Blank or
        ' whitespace-only notes queue only the save command.
        Button_Save_Current.Enabled = False
        Gs_TX_Queue(Gi_Q_CMD_SAVE_DATA_NOW) = Gc_CMD_SAVE_DATA_NOW
        If Trim(TextBox_Notes.Text) <> "" Then Gs_TX_Queue(Gi_Q_CMD_SAVE_USERS_NOTES) = Gc_CMD_SAVE_UPLOAD_DATA_SECTION & SUB_BLOCK_NOTE_USER & Clean_Text_4_Console(TextBox_Notes.Text)
        i_Save_Note_Msg = 6
        b_Clear_User_Notes_Text = True
    End Sub

    Private Sub CheckBox_Pause_at_End_Pt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Pause_at_End_Pt.CheckedChanged
        ' The queued value ends in "1" when the box is checked and "0" when it is cleared, and it
        ' replaces any unsent value in that slot.
        If CheckBox_Pause_at_End_Pt.Checked Then
            Gs_TX_Queue(Gi_Q_CMD_PAUSE_AT_NEXT_PT) = Gc_CMD_PAUSE_AT_NEXT_PT & "1"
        Else
            Gs_TX_Queue(Gi_Q_CMD_PAUSE_AT_NEXT_PT) = Gc_CMD_PAUSE_AT_NEXT_PT & "0"
        End If
    End Sub

    ''' <summary>
    ''' Re-Calculate Target Delta-H: Task_Group_1 sends the 201a target (profile 146) when the
    ''' countdown reaches 1 and then enables the box and label again.
    ''' </summary>
    Private Sub CheckBox_ReCal_Tar_Del_H_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_ReCal_Tar_Del_H.Click
        ' The box is unchecked at once, so it acts as a push button. Both controls stay disabled
        ' until the queued target has been sent.
        CheckBox_ReCal_Tar_Del_H.Checked = False
        CheckBox_ReCal_Tar_Del_H.Enabled = False
        Label_Re_Cal_Target_Del_H.Enabled = False
        Gi_Update_New_Del_H_2_Console = 3
    End Sub

    ''' <summary>
    ''' Switches the display between English and metric units; Task_Group_2 rebuilds the alarm
    ''' screen for it.
    ''' </summary>
    Private Sub Button_Unit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Unit.Click
        ' The DGM unit always follows the display unit. The flow label in Task_Group_1 is rebuilt
        ' in the new unit only when the flow rate next changes.
        Gb_English_Unit = Not Gb_English_Unit
        Gb_DGM_English_Unit = Gb_English_Unit
    End Sub

    Private Sub Button_Change_Set_Temp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Change_Set_Temp.Click
        Panel_Change_Temp.Visible = True
    End Sub

    ''' <summary>
    ''' "Change" opens the two set temperatures for editing ("Previous" puts back the job's); "Set"
    ''' sends them to the console in whole degrees C, as Other_Data does.
    ''' </summary>
    Private Sub Button_Change_Temp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Change_Temp.Click
        Dim d_Probe As Double = Val(TextBox_Probe_Target.Text)
        Dim d_Filter As Double = Val(TextBox_Oven_Filter_Target.Text)

        If Button_Change_Temp.Text = "Change" Then
            Edit_Set_Temperatures(True)
        Else
            ' The targets are stored in the display unit. Only the values sent are turned into
            ' degrees C and rounded to the nearest whole degree, so 121.6 goes out as 122.
            Gi_Temp_Probe_Target = d_Probe
            Gi_Temp_Heater_Filter_Target = d_Filter
            If Gb_English_Unit Then d_Probe = Conv_F2C(d_Probe) : d_Filter = Conv_F2C(d_Filter)
            Set_Set_Temperatures(Int(d_Probe + 0.5), Int(d_Filter + 0.5))
            Edit_Set_Temperatures(False)
        End If
    End Sub

    ''' <summary>
    ''' Update_Boxes leaves the target boxes alone while the button reads "Set".
    ''' </summary>
    Private Sub Edit_Set_Temperatures(ByVal b_Edit As Boolean)
        ' The "Set" caption marks edit mode for Button_Change_Temp_Click, which sends on its next
        ' click.
        TextBox_Probe_Target.Enabled = b_Edit
        TextBox_Oven_Filter_Target.Enabled = b_Edit
        Button_Default_Temp.Visible = b_Edit
        If b_Edit Then Button_Change_Temp.Text = "Set" Else Button_Change_Temp.Text = "Change"
    End Sub

    Private Sub Button_Default_Temp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Default_Temp.Click
        ' Puts the profile's probe and filter set temperatures back into the boxes without sending
        ' them; "Set" sends them.
        TextBox_Probe_Target.Text = Gs_Run_Profile(PRO_SET_TEMP_PROBE)
        TextBox_Oven_Filter_Target.Text = Gs_Run_Profile(PRO_SET_TEMP_FILTER)
    End Sub

    Private Sub Button_Temp_Done_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Temp_Done.Click
        Edit_Set_Temperatures(False)
        Panel_Change_Temp.Visible = False
    End Sub

    Private Sub Button_Delta_H_Options_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Delta_H_Options.Click
        Label_Del_H_Units.Text = Label_Delta_H_Unit.Text
        Panel_Del_H.Visible = True
    End Sub

    ''' <summary>
    ''' A manual Delta H target typed in the display unit.
    ''' </summary>
    Private Sub Button_Del_H_Set_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Del_H_Set.Click
        ' An empty or non-numeric entry reads as 0 and queues a target of "0000".
        Dim d_Del_H As Double = Val(TextBox_Set_Del_H.Text)

        ' Only English and pascal entries are converted; plain metric input is already in mm H2O.
        If Gb_English_Unit Then
            d_Del_H = Conv_in2mm(d_Del_H)
        ElseIf Trim(Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE)) = "True" Then
            d_Del_H = Conv_PaH2O2mm(d_Del_H)
        End If
        Set_Manual_Del_H_Target(d_Del_H)
    End Sub

    ''' <summary>
    ''' A manual flow rate in the unit the button shows. The orifice flow goes with the square root
    ''' of Delta H, so the target is the present Delta H times the square of the flow ratio.
    ''' </summary>
    Private Sub Button_Manual_Flow_Rate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Manual_Flow_Rate.Click
        ' Example: delta H 38.1 mm, flow 0.75, wanted 0.60. The ratio 0.8 squared is 0.64, giving
        ' a target of 24.384 mm, queued as "0244". A flow label of "-?-" reads as 0, so nothing is
        ' sent.
        If Val(Label_Flow_Rate_Min.Text) > 0 Then Set_Manual_Del_H_Target(Gd_Delta_H * (Val(TextBox_Man_Flow_Rate.Text) / Val(Label_Flow_Rate_Min.Text)) ^ 2)
    End Sub

    ''' <summary>
    ''' "h" and the target in tenths of a mm H2O, four digits: 38.14 mm gives "h0381".
    ''' </summary>
    Private Sub Set_Manual_Del_H_Target(ByVal d_Del_H_mm As Double)
        ' Adding 0.5 before Int rounds halves up, and "0000" pads to four digits: 24.384 mm gives
        ' 243.84 + 0.5, Int 244, "0244".
        Gs_TX_Queue(Gi_Q_CMD_SET_MANUAL_DEL_H_TARGET) = Gc_CMD_SET_MANUAL_DEL_H_TARGET & Format(Int(d_Del_H_mm * 10 + 0.5), "0000")
        Label_User_Selected1.Visible = True
        Label_User_Selected2.Visible = True
    End Sub

    Private Sub Button_Del_H_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Del_H_Cancel.Click
        Clear_Manual_Del_H_Target()
    End Sub

    ''' <summary>
    ''' Done only hides the panel and leaves any sent target in place; Cancel is the button that
    ''' clears it.
    ''' </summary>
    Private Sub Button_Del_H_Done_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Del_H_Done.Click
        Panel_Del_H.Visible = False
    End Sub

End Class
