' Drives the three DGM audit panels of the Audit form on each refresh, switches their unit
' captions, and saves an audit to a CSV file the user picks. DGM_Stuff1, DGM_Stuff2 and DGM_Stuff3
' run the same steps against the panel 1, 2 and 3 controls. Each shows the DGM temperature and
' sets which temperature and volume fields are locked or highlighted. While b_DGM_Auditing is set,
' each also updates percent done, the time estimate and the flow rate, and ends the audit once the
' console volume passes the target. All three share bRedo_DGM, b_DGM_Auditing and iETA_Delay, so
' whichever runs first consumes or clears them for the others; saving runs
' Button_Save_Audit_Click, Pick_File_Name, a write test, then Save_Audit.
Imports System.IO
Imports System.ServiceModel
Imports System.Math
Imports System.Runtime.InteropServices

Partial Public Class Audit
    Inherits System.Windows.Forms.Form

#Region "        DGM Start and End Flow Rates, Temperatures and Volume Amounts"

    ''' <summary>
    ''' Refreshes panel 1 on each call. Temperatures arrive in Celsius and are converted only for
    ''' display when b_Local_DGM_English is set. The auditing block runs only while b_DGM_Auditing
    ''' is True and ends the audit itself once the target volume is exceeded.
    ''' </summary>
    Public Sub DGM_Stuff1()
        '-------- Start Start and End Flow Rates, Temperatures and Volume Amounts

        If b_Local_DGM_English = True Then
            Label_DGM_Temp_1.Text = Format4One(Conv_C2F(Gd_TC_DGM))
        Else
            Label_DGM_Temp_1.Text = Format4One(Gd_TC_DGM) ' Log data comes in as Celsius
        End If

        ' With the chiller in use, the RFD temperature is read from Gd_TC_AUX rather than typed.
        ' Status 1 fills and locks the start field, status 0 locks both the start and end fields,
        ' and any other status leaves them as they are.
        If CheckBox_Use_Chiller.Checked = True Then

            If iDGM_Status = 1 Then

                If b_Local_DGM_English = True Then
                    Label_RFD_Temp1.Text = "*RFD Temp.(°F):"
                    TextBox_TC_Start1.Text = Format4One(Conv_C2F(Gd_TC_AUX))
                Else
                    Label_RFD_Temp1.Text = "*RFD Temp.(°C):"
                    TextBox_TC_Start1.Text = Format4One(Gd_TC_AUX)
                End If
                TextBox_TC_Start1.Enabled = False
                TextBox_TC_Start1.BackColor = Color.White
            End If
            If iDGM_Status = 0 Then
                TextBox_TC_Start1.BackColor = Color.White
                TextBox_TC_End1.BackColor = Color.White
                TextBox_TC_Start1.Enabled = False
                TextBox_TC_End1.Enabled = False
            End If

        Else

            ' Without the chiller the start temperature must be typed. So when the panel is
            ' enabled, status is 1 and Button_DGM1 is showing, the start temperature and target
            ' flow rate are enabled and the input fields are marked yellow.
            If Panel_DGM_Main1.Enabled = True Then

                If iDGM_Status = 1 And Button_DGM1.Visible = True Then
                    TextBox_TC_Start1.Enabled = True
                    TextBox_TC_Start1.BackColor = Color.Yellow
                    TextBox_WTM_Gamma1.BackColor = Color.Yellow
                    TextBox_Vol2Test1.BackColor = Color.Yellow
                    TextBox_WTM_Start1.BackColor = Color.Yellow
                    TextBox_Target_Flowrate1.BackColor = Color.Yellow
                    TextBox_Target_Flowrate1.Enabled = True

                End If

            Else

            End If
        End If
        Label_DGM_Temp_1.Visible = True
        '-------- End Start Start and End Flow Rates, Temperatures and Volume Amounts

        '================================ Start RE-DO Click for Console STUFF   '============ Start 
        If bRedo_DGM = True And Panel_DGM_Main1.Enabled = True Then
            bRedo_DGM = False
            TextBox_TC_Start1.BackColor = Color.Yellow
            TextBox_WTM_Gamma1.BackColor = Color.Yellow
            TextBox_Vol2Test1.BackColor = Color.Yellow
            TextBox_WTM_Start1.BackColor = Color.Yellow
            TextBox_Target_Flowrate1.BackColor = Color.Yellow
            TextBox_Target_Flowrate1.Enabled = True
        End If

        '================================ End RE-DO Click for Console STUFF  .................................. End

        If b_DGM_Auditing = True Then

            ' A flow below 0.1 moves TrackBar_Main by one step on each call: down when its value
            ' is above 998, up otherwise.
            If Gd_Flow_Rate_LPM_Via_Del_H < 0.1 Then
                If TrackBar_Main.Value > 998 Then
                    TrackBar_Main.Value -= 1
                Else
                    TrackBar_Main.Value += 1
                End If

            End If

            ' VolDone is the console volume as a percent of the volume to test, e.g. 2.5 of 10
            ' gives 25.0. If either text fails to parse, CDbl throws, the label is blanked, and
            ' VolDone keeps its default of zero for the estimate below.
            Dim VolDone As Double
            Try
                VolDone = CDbl(Label_Encoder1.Text) / CDbl(TextBox_Vol2Test1.Text) * 100.0 'percent

                ' Overshoot is shown as exactly 100, so the bar is never given more than 100.
                If VolDone > 100.0 Then
                    Label_Per1.Text = "100.0%"
                    ProgressBar1.Value = 100
                Else
                    Label_Per1.Text = Format4One(VolDone) & "%"
                    ' Adding 0.5 before Int rounds to the nearest whole percent: 42.6 becomes 43,
                    ' and 42.4 becomes 42.
                    ProgressBar1.Value = Int(VolDone + 0.5) 'Round number up
                End If
            Catch ex As Exception
                Label_Per1.Text = ""
            End Try

            ' Whole seconds since dt_Time_Start, which is the elapsed time the remaining-time
            ' estimate scales from.
            Dim Secs_So_Far As Double = DateDiff(DateInterval.Second, dt_Time_Start, Now)

            Try
                ' iETA_Delay counts down once per call of any of the three methods. While it is
                ' nonzero, the estimate shows "-?-" and blinks, visible on odd counts and hidden
                ' on even ones. Starting from 4, it shows 3 visible, 2 hidden, 1 visible, then 0
                ' shows an estimate.
                If iETA_Delay > 0 Then
                    iETA_Delay -= 1
                End If

                If iETA_Delay = 0 Then
                    ' Remaining time assumes a steady rate: the total time is elapsed × 100 /
                    ' percent, minus what has already elapsed. At 120 s and 25% that is 480 − 120
                    ' = 360 s.
                    TextBox_Est_B1.Text = Conv_Sec_2_HHMMSS(Secs_So_Far * 100 / VolDone - Secs_So_Far)
                    TextBox_Est_B1.Visible = True
                Else
                    If iETA_Delay Mod 2 = 0 Then
                        TextBox_Est_B1.Visible = False
                    Else
                        TextBox_Est_B1.Visible = True
                    End If
                    TextBox_Est_B1.Text = "-?-"
                End If
            Catch ex As Exception
            End Try

            Update_DGM()

            ' Below sets the MAIN Flow Rate(s)
            If Gd_Flow_Rate_LPM_Via_Del_H >= 0.0 And Gd_Flow_Rate_LPM_Via_Del_H < 100.0 Then
                ' Only flows from 0 up to but not including 100 LPM are shown. English mode
                ' multiplies by 0.035314456 to give cubic feet per minute with two decimals, e.g.
                ' 28.3 LPM is shown as 1.00 CFM.
                If b_Local_DGM_English = True Then
                    Label_Flow_Rate_Min1.Text = Format4Two(Gd_Flow_Rate_LPM_Via_Del_H * 0.035314456)
                    Label_Flow_Rate_Unit1.Text = "(CFM)"
                    Label_Flow_Rate_Unit_1.Text = "(CFM)"
                Else
                    Label_Flow_Rate_Min1.Text = Format4One(Gd_Flow_Rate_LPM_Via_Del_H)
                    Label_Flow_Rate_Unit1.Text = "(LPM)"
                    Label_Flow_Rate_Unit_1.Text = "(LPM)"
                End If
            Else
                ' An out-of-range flow shows "-?-" but leaves the unit labels as they were last
                ' set.
                Label_Flow_Rate_Min1.Text = "  -?-  "
            End If

            Try

                ' Completion needs the console volume to be strictly greater than the volume to
                ' test. With a target of 5, a reading of 5 keeps auditing and 5.01 ends it. A
                ' parse failure skips completion for this call only.
                If CDbl(TextBox_Vol2Test1.Text) < CDbl(Label_Encoder1.Text) Then
                    ' With the chiller, the end temperature is taken from Gd_TC_AUX at the moment
                    ' of completion and locked. Otherwise the field is enabled and marked yellow
                    ' for typing.
                    If CheckBox_Use_Chiller.Checked = True Then
                        TextBox_TC_End1.Enabled = False
                        TextBox_TC_End1.BackColor = Color.White
                        If b_Local_DGM_English = True Then
                            TextBox_TC_End1.Text = Format4One(Conv_C2F(Gd_TC_AUX))
                        Else
                            TextBox_TC_End1.Text = Format4One(Gd_TC_AUX) ' Log data comes in as Celsius
                        End If
                    Else
                        TextBox_TC_End1.Enabled = True
                        TextBox_TC_End1.BackColor = Color.Yellow

                    End If

                    Label_Per1.Text = "100.0%"

                    ' Finishing turns the button into Compute and sets the flow-control mode to 0.
                    ' It switches the pump radio buttons to off, clears Gb_Pump_Audit, and opens
                    ' TextBox_WTM_End1 for the end reading.
                    Button_DGM1.Text = "Compute"
                    Button_DGM1.Visible = True
                    iAudit_Current_Flow_Control_Mode = 0
                    RadioButton_Pump_ON.Checked = False
                    RadioButton_Pump_OFF.Checked = True
                    Gb_Pump_Audit = False

                    Label_DGM_End_B.Visible = True
                    TextBox_WTM_End1.Enabled = True
                    TextBox_WTM_End1.BackColor = Color.Yellow

                    Panel_DGM_Main_1.Visible = False

                    Label_Est_1_B1.Visible = False
                    TextBox_Est_B1.Visible = False
                    ' Clearing the shared flag stops the auditing block in all three methods on
                    ' later calls. It is cleared before Stop_Everything is called.
                    b_DGM_Auditing = False ' We are DONE
                    Stop_Everything()

                End If

            Catch ex As Exception
            End Try

        End If

    End Sub
    ''' <summary>
    ''' Same steps as DGM_Stuff1, applied to the panel 2 controls (suffix 2). It reads and clears
    ''' the same shared flags, so finishing here also stops the auditing block in the other two
    ''' methods.
    ''' </summary>
    Public Sub DGM_Stuff2()
        '-------- Start Start and End Flow Rates, Temperatures and Volume Amounts

        If b_Local_DGM_English = True Then
            Label_DGM_Temp_2.Text = Format4One(Conv_C2F(Gd_TC_DGM))
        Else
            Label_DGM_Temp_2.Text = Format4One(Gd_TC_DGM) ' Log data comes in as Celsius
        End If

        If CheckBox_Use_Chiller.Checked = True Then

            If iDGM_Status = 1 Then

                If b_Local_DGM_English = True Then
                    Label_RFD_Temp2.Text = "*RFD Temp.(°F):"
                    TextBox_TC_Start2.Text = Format4One(Conv_C2F(Gd_TC_AUX))
                Else
                    Label_RFD_Temp2.Text = "*RFD Temp.(°C):"
                    TextBox_TC_Start2.Text = Format4One(Gd_TC_AUX)
                End If
                TextBox_TC_Start2.Enabled = False
                TextBox_TC_Start2.BackColor = Color.White
            End If
            If iDGM_Status = 0 Then
                TextBox_TC_Start2.BackColor = Color.White
                TextBox_TC_End2.BackColor = Color.White
                TextBox_TC_Start2.Enabled = False
                TextBox_TC_End2.Enabled = False
            End If

        Else

            If Panel_DGM_Main2.Enabled = True Then

                If iDGM_Status = 1 And Button_DGM2.Visible = True Then
                    TextBox_TC_Start2.Enabled = True
                    TextBox_TC_Start2.BackColor = Color.Yellow
                    TextBox_WTM_Gamma2.BackColor = Color.Yellow
                    TextBox_Vol2Test2.BackColor = Color.Yellow
                    TextBox_WTM_Start2.BackColor = Color.Yellow
                    TextBox_Target_Flowrate2.BackColor = Color.Yellow
                    TextBox_Target_Flowrate2.Enabled = True

                End If

            Else

            End If
        End If
        Label_DGM_Temp_2.Visible = True
        '-------- End Start Start and End Flow Rates, Temperatures and Volume Amounts

        '================================ Start RE-DO Click for Console STUFF   '============ Start 
        If bRedo_DGM = True And Panel_DGM_Main2.Enabled = True Then
            bRedo_DGM = False
            TextBox_TC_Start2.BackColor = Color.Yellow
            TextBox_WTM_Gamma2.BackColor = Color.Yellow
            TextBox_Vol2Test2.BackColor = Color.Yellow
            TextBox_WTM_Start2.BackColor = Color.Yellow
            TextBox_Target_Flowrate2.BackColor = Color.Yellow
            TextBox_Target_Flowrate2.Enabled = True
        End If

        '================================ End RE-DO Click for Console STUFF  .................................. End

        If b_DGM_Auditing = True Then

            If Gd_Flow_Rate_LPM_Via_Del_H < 0.1 Then
                If TrackBar_Main.Value > 998 Then
                    TrackBar_Main.Value -= 1
                Else
                    TrackBar_Main.Value += 1
                End If

            End If

            Dim VolDone As Double
            Try
                ' Panel 2 percent done from Label_Encoder2 and TextBox_Vol2Test2. A blank or
                ' non-numeric entry blanks Label_Per2 and leaves VolDone at zero.
                VolDone = CDbl(Label_Encoder2.Text) / CDbl(TextBox_Vol2Test2.Text) * 100.0 'percent

                If VolDone > 100.0 Then
                    Label_Per2.Text = "100.0%"
                    ProgressBar2.Value = 100
                Else
                    Label_Per2.Text = Format4One(VolDone) & "%"
                    ProgressBar2.Value = Int(VolDone + 0.5) 'Round number up
                End If
            Catch ex As Exception
                Label_Per2.Text = ""
            End Try

            Dim Secs_So_Far As Double = DateDiff(DateInterval.Second, dt_Time_Start, Now)

            Try
                If iETA_Delay > 0 Then
                    iETA_Delay -= 1
                End If

                If iETA_Delay = 0 Then
                    ' Uses the same steady-rate formula as panel 1. Because iETA_Delay is shared,
                    ' the countdown here also advances whenever the other methods run.
                    TextBox_Est_B2.Text = Conv_Sec_2_HHMMSS(Secs_So_Far * 100 / VolDone - Secs_So_Far)
                    TextBox_Est_B2.Visible = True
                Else
                    If iETA_Delay Mod 2 = 0 Then
                        TextBox_Est_B2.Visible = False
                    Else
                        TextBox_Est_B2.Visible = True
                    End If
                    TextBox_Est_B2.Text = "-?-"
                End If
            Catch ex As Exception
            End Try

            Update_DGM()

            ' Below sets the MAIN Flow Rate(s)
            If Gd_Flow_Rate_LPM_Via_Del_H >= 0.0 And Gd_Flow_Rate_LPM_Via_Del_H < 100.0 Then
                If b_Local_DGM_English = True Then
                    Label_Flow_Rate_Min2.Text = Format4Two(Gd_Flow_Rate_LPM_Via_Del_H * 0.035314456)
                    Label_Flow_Rate_Unit2.Text = "(CFM)"
                    Label_Flow_Rate_Unit_2.Text = "(CFM)"
                Else
                    Label_Flow_Rate_Min2.Text = Format4One(Gd_Flow_Rate_LPM_Via_Del_H)
                    Label_Flow_Rate_Unit2.Text = "(LPM)"
                    Label_Flow_Rate_Unit_2.Text = "(LPM)"
                End If
            Else
                Label_Flow_Rate_Min2.Text = "  -?-  "
            End If

            Try

                ' Panel 2 ends only when its console volume is strictly above its volume to test.
                ' The end temperature and end reading fields for suffix 2 are then opened or
                ' filled.
                If CDbl(TextBox_Vol2Test2.Text) < CDbl(Label_Encoder2.Text) Then
                    If CheckBox_Use_Chiller.Checked = True Then
                        TextBox_TC_End2.Enabled = False
                        TextBox_TC_End2.BackColor = Color.White
                        If b_Local_DGM_English = True Then
                            TextBox_TC_End2.Text = Format4One(Conv_C2F(Gd_TC_AUX))
                        Else
                            TextBox_TC_End2.Text = Format4One(Gd_TC_AUX) ' Log data comes in as Celsius
                        End If
                    Else
                        TextBox_TC_End2.Enabled = True
                        TextBox_TC_End2.BackColor = Color.Yellow

                    End If

                    Label_Per2.Text = "100.0%"

                    Button_DGM2.Text = "Compute"
                    Button_DGM2.Visible = True
                    iAudit_Current_Flow_Control_Mode = 0
                    RadioButton_Pump_ON.Checked = False
                    RadioButton_Pump_OFF.Checked = True
                    Gb_Pump_Audit = False

                    Label_DGM_End_B.Visible = True
                    TextBox_WTM_End2.Enabled = True
                    TextBox_WTM_End2.BackColor = Color.Yellow

                    Panel_DGM_Main_2.Visible = False

                    Label_Est_1_B2.Visible = False
                    TextBox_Est_B2.Visible = False
                    b_DGM_Auditing = False ' We are DONE
                    Stop_Everything()

                End If

            Catch ex As Exception
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Same steps as DGM_Stuff1, applied to the panel 3 controls (suffix 3). The trackbar, pump
    ''' radio buttons, Label_DGM_End_B and the flow-control mode are shared with the other panels.
    ''' </summary>
    Public Sub DGM_Stuff3()
        '-------- Start Start and End Flow Rates, Temperatures and Volume Amounts

        If b_Local_DGM_English = True Then
            Label_DGM_Temp_3.Text = Format4One(Conv_C2F(Gd_TC_DGM))
        Else
            Label_DGM_Temp_3.Text = Format4One(Gd_TC_DGM) ' Log data comes in as Celsius
        End If

        If CheckBox_Use_Chiller.Checked = True Then

            If iDGM_Status = 1 Then

                If b_Local_DGM_English = True Then
                    Label_RFD_Temp3.Text = "*RFD Temp.(°F):"
                    TextBox_TC_Start3.Text = Format4One(Conv_C2F(Gd_TC_AUX))
                Else
                    Label_RFD_Temp3.Text = "*RFD Temp.(°C):"
                    TextBox_TC_Start3.Text = Format4One(Gd_TC_AUX)
                End If
                TextBox_TC_Start3.Enabled = False
                TextBox_TC_Start3.BackColor = Color.White
            End If
            If iDGM_Status = 0 Then
                TextBox_TC_Start3.BackColor = Color.White
                TextBox_TC_End3.BackColor = Color.White
                TextBox_TC_Start3.Enabled = False
                TextBox_TC_End3.Enabled = False
            End If

        Else

            If Panel_DGM_Main3.Enabled = True Then

                If iDGM_Status = 1 And Button_DGM3.Visible = True Then
                    TextBox_TC_Start3.Enabled = True
                    TextBox_TC_Start3.BackColor = Color.Yellow
                    TextBox_WTM_Gamma3.BackColor = Color.Yellow
                    TextBox_Vol2Test3.BackColor = Color.Yellow
                    TextBox_WTM_Start3.BackColor = Color.Yellow
                    TextBox_Target_Flowrate3.BackColor = Color.Yellow
                    TextBox_Target_Flowrate3.Enabled = True

                End If

            Else

            End If
        End If
        Label_DGM_Temp_3.Visible = True
        '-------- End Start Start and End Flow Rates, Temperatures and Volume Amounts

        '================================ Start RE-DO Click for Console STUFF   '============ Start 
        If bRedo_DGM = True And Panel_DGM_Main3.Enabled = True Then
            bRedo_DGM = False
            TextBox_TC_Start3.BackColor = Color.Yellow
            TextBox_WTM_Gamma3.BackColor = Color.Yellow
            TextBox_Vol2Test3.BackColor = Color.Yellow
            TextBox_WTM_Start3.BackColor = Color.Yellow
            TextBox_Target_Flowrate3.BackColor = Color.Yellow
            TextBox_Target_Flowrate3.Enabled = True
        End If

        '================================ End RE-DO Click for Console STUFF  .................................. End

        If b_DGM_Auditing = True Then

            If Gd_Flow_Rate_LPM_Via_Del_H < 0.1 Then
                If TrackBar_Main.Value > 998 Then
                    TrackBar_Main.Value -= 1
                Else
                    TrackBar_Main.Value += 1
                End If

            End If

            Dim VolDone As Double
            Try
                ' Percent done for panel 3, e.g. a console volume of 7.5 against 10 to test gives
                ' 75.0% and a bar value of 75.
                VolDone = CDbl(Label_Encoder3.Text) / CDbl(TextBox_Vol2Test3.Text) * 100.0 'percent

                If VolDone > 100.0 Then
                    Label_Per3.Text = "100.0%"
                    ProgressBar3.Value = 100
                Else
                    Label_Per3.Text = Format4One(VolDone) & "%"
                    ProgressBar3.Value = Int(VolDone + 0.5) 'Round number up
                End If
            Catch ex As Exception
                Label_Per3.Text = ""
            End Try

            Dim Secs_So_Far As Double = DateDiff(DateInterval.Second, dt_Time_Start, Now)

            Try
                If iETA_Delay > 0 Then
                    iETA_Delay -= 1
                End If

                If iETA_Delay = 0 Then
                    ' For example, 300 s at 60% gives 500 − 300 = 200 s remaining. A zero VolDone
                    ' left by a failed parse is divided by here as well.
                    TextBox_Est_B3.Text = Conv_Sec_2_HHMMSS(Secs_So_Far * 100 / VolDone - Secs_So_Far)
                    TextBox_Est_B3.Visible = True
                Else
                    If iETA_Delay Mod 2 = 0 Then
                        TextBox_Est_B3.Visible = False
                    Else
                        TextBox_Est_B3.Visible = True
                    End If
                    TextBox_Est_B3.Text = "-?-"
                End If
            Catch ex As Exception
            End Try

            Update_DGM()

            ' Below sets the MAIN Flow Rate(s)
            If Gd_Flow_Rate_LPM_Via_Del_H >= 0.0 And Gd_Flow_Rate_LPM_Via_Del_H < 100.0 Then
                If b_Local_DGM_English = True Then
                    Label_Flow_Rate_Min3.Text = Format4Two(Gd_Flow_Rate_LPM_Via_Del_H * 0.035314456)
                    Label_Flow_Rate_Unit3.Text = "(CFM)"
                    Label_Flow_Rate_Unit_3.Text = "(CFM)"
                Else
                    Label_Flow_Rate_Min3.Text = Format4One(Gd_Flow_Rate_LPM_Via_Del_H)
                    Label_Flow_Rate_Unit3.Text = "(LPM)"
                    Label_Flow_Rate_Unit_3.Text = "(LPM)"
                End If
            Else
                Label_Flow_Rate_Min3.Text = "  -?-  "
            End If

            Try

                ' Strict comparison, as in the other panels: equal volumes keep the audit running
                ' until the console volume moves past the target.
                If CDbl(TextBox_Vol2Test3.Text) < CDbl(Label_Encoder3.Text) Then
                    If CheckBox_Use_Chiller.Checked = True Then
                        TextBox_TC_End3.Enabled = False
                        TextBox_TC_End3.BackColor = Color.White
                        If b_Local_DGM_English = True Then
                            TextBox_TC_End3.Text = Format4One(Conv_C2F(Gd_TC_AUX))
                        Else
                            TextBox_TC_End3.Text = Format4One(Gd_TC_AUX) ' Log data comes in as Celsius
                        End If
                    Else
                        TextBox_TC_End3.Enabled = True
                        TextBox_TC_End3.BackColor = Color.Yellow

                    End If

                    Label_Per3.Text = "100.0%"

                    Button_DGM3.Text = "Compute"
                    Button_DGM3.Visible = True
                    iAudit_Current_Flow_Control_Mode = 0
                    RadioButton_Pump_ON.Checked = False
                    RadioButton_Pump_OFF.Checked = True
                    Gb_Pump_Audit = False

                    Label_DGM_End_B.Visible = True
                    TextBox_WTM_End3.Enabled = True
                    TextBox_WTM_End3.BackColor = Color.Yellow

                    Panel_DGM_Main_3.Visible = False

                    Label_Est_1_B3.Visible = False
                    TextBox_Est_B3.Visible = False
                    b_DGM_Auditing = False ' We are DONE
                    Stop_Everything()

                End If

            Catch ex As Exception
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Sets the unit captions on all three panels from RadioButton_DGM_Use_English: cubic feet and
    ''' °F when checked, cubic metres and °C otherwise. It changes only caption text. The values
    ''' shown by DGM_Stuff1 to DGM_Stuff3 follow b_Local_DGM_English, which this method does not
    ''' set.
    ''' </summary>
    Public Sub DGM_Units()

        If RadioButton_DGM_Use_English.Checked = True Then
            Label_RFD_Start1.Text = "*RFD Vol. (cf):"
            Label_RFD_Temp1.Text = "*RFD Temp. (°F):"
            Label_Vol_2_Test1.Text = "Vol. To Test (cf):"
            Label_DGM_Temp1.Text = "DGM Temp. (°F):"
            Label_Encoder_1.Text = "Console Volume (cf):"
        Else
            Label_RFD_Start1.Text = "*RFD Vol. (m3):"
            Label_RFD_Temp1.Text = "*RFD Temp. (°C):"
            Label_Vol_2_Test1.Text = "Vol. To Test (m3):"
            Label_DGM_Temp1.Text = "DGM Temp. (°C):"
            Label_Encoder_1.Text = "Console Volume (m3):"
        End If

        If RadioButton_DGM_Use_English.Checked = True Then
            Label_RFD_Start2.Text = "*RFD Vol. (cf):"
            Label_RFD_Temp2.Text = "*RFD Temp. (°F):"
            Label_Vol_2_Test2.Text = "Vol. To Test (cf):"
            Label_DGM_Temp2.Text = "DGM Temp. (°F):"
            Label_Encoder_2.Text = "Console Volume (cf):"
        Else
            Label_RFD_Start2.Text = "*RFD Vol. (m3):"
            Label_RFD_Temp2.Text = "*RFD Temp. (°C):"
            Label_Vol_2_Test2.Text = "Vol. To Test (m3):"
            Label_DGM_Temp2.Text = "DGM Temp. (°C):"
            Label_Encoder_2.Text = "Console Volume (m3):"
        End If

        If RadioButton_DGM_Use_English.Checked = True Then
            Label_RFD_Start3.Text = "*RFD Vol. (cf):"
            Label_RFD_Temp3.Text = "*RFD Temp. (°F):"
            Label_Vol_2_Test3.Text = "Vol. To Test (cf):"
            Label_DGM_Temp3.Text = "DGM Temp. (°F):"
            Label_Encoder_3.Text = "Console Volume (cf):"
        Else
            Label_RFD_Start3.Text = "*RFD Vol. (m3):"
            Label_RFD_Temp3.Text = "*RFD Temp. (°C):"
            Label_Vol_2_Test3.Text = "Vol. To Test (m3):"
            Label_DGM_Temp3.Text = "DGM Temp. (°C):"
            Label_Encoder_3.Text = "Console Volume (m3):"
        End If

    End Sub


    ''' <summary>
    ''' CheckedChanged fires on both checking and unchecking. So any change of
    ''' RadioButton_Using_Orifice1 unchecks and hides the chiller box, which sends DGM_Stuff1 to
    ''' DGM_Stuff3 down their typed-temperature branch.
    ''' </summary>
    Private Sub RadioButton_Using_Orifice_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Using_Orifice1.CheckedChanged

        CheckBox_Use_Chiller.Checked = False
        CheckBox_Use_Chiller.Visible = False

    End Sub

    ''' <summary>
    ''' Any change of RadioButton_Using_DGM1 shows the chiller box again but leaves its checked
    ''' state as it is. After the orifice handler has run, it stays unchecked until ticked.
    ''' </summary>
    Private Sub RadioButton_Using_DGM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Using_DGM1.CheckedChanged

        CheckBox_Use_Chiller.Visible = True


    End Sub


#End Region

#Region "       Saving the Audit to a file - Columns"

    ''' <summary>
    ''' Saves only when no console save is in progress and the form is not in read-only mode. Either
    ''' condition exits without a message.
    ''' </summary>
    Private Sub Button_Save_Audit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Save_Audit.Click
        Dim FileName As String
        If Gb_Still_Saving_2_Console = True Then
            Exit Sub

        End If

        If bRead_ONLY_Mode = True Then Exit Sub

        ' Runs before the dialog opens, so the input strings are cleaned even if the user then
        ' cancels.
        Clean_Input_Strings()
        FileName = Pick_File_Name()
        If FileName <> "" Then
            Try

                ' Opening a StreamWriter on the path tests that it can be written. This creates
                ' the file, or empties an existing one, before Save_Audit writes to it. On failure
                ' the user is told and nothing is saved.
                stream_writer = New StreamWriter(FileName)
                stream_writer.Dispose()
            Catch ex As Exception
                MsgBox("File -- " & FileName & vbNewLine & _
                                        "cannot be opened.  Please pick another.")
                Exit Sub
            End Try

        Else
            ' An empty name means the dialog was not confirmed, so nothing is written.
            Exit Sub
        End If

        Save_Audit(FileName)

        ' Remembering the folder makes the next save dialog open there. bChanged is cleared only
        ' after Save_Audit has returned.
        Gs_Working_Path_Name = GetPathName(FileName)
        bChanged = False

    End Sub

    ''' <summary>
    ''' Returns the chosen path, or "" when the dialog is closed without OK. The caller treats "" as
    ''' a cancel.
    ''' </summary>
    Function Pick_File_Name() As String
        Pick_File_Name = ""
        ' AddExtension appends DefaultExt when the typed name has no extension. The filter lists
        ' only *._5K_Audit.csv files, and the starting folder is the one remembered from the last
        ' save.
        dlgSaveFile.AddExtension = True
        dlgSaveFile.DefaultExt = "._5K_Audit.csv"
        dlgSaveFile.FileName = ""
        dlgSaveFile.InitialDirectory = Gs_Working_Path_Name
        dlgSaveFile.Filter = "Profiles (*._5K_Audit.csv)|*._5K_Audit.csv"
        If dlgSaveFile.ShowDialog = Windows.Forms.DialogResult.OK Then
            Pick_File_Name = dlgSaveFile.FileName
        End If

    End Function

#End Region

    ''' <summary>
    ''' Writes six column captions into row r of the shared array s, at columns c+1 through c+6, and
    ''' leaves column c alone; e.g. c = 0 fills columns 1 to 6. r and c have no declared type, so
    ''' they arrive as Object.
    ''' </summary>
    Sub Row_Header(ByVal r, ByVal c)

        s(r, c + 1) = "ROW ->"
        s(r, c + 2) = "Ref."
        s(r, c + 3) = "Max."
        s(r, c + 4) = "Console"
        s(r, c + 5) = "Min."
        s(r, c + 6) = "Result"

    End Sub
End Class
