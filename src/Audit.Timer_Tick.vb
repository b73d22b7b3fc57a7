' Runs the audit form's periodic work from Timer1: each tick it forces the PWM sliders when
' maximum vacuum is requested, refreshes one of three volume rows, keeps counters and orifice
' valve commands going, and then, unless read-only or paused for text input, runs one phase of a
' seven-step cycle. Phases 1 to 4 compare live readings (delta P, barometer, delta H, vacuum and
' two thermocouple sets) with a reference plus or minus a typed tolerance, mark rows Passed and
' call the matching accept routine. Phase 5 paints each group green when all its rows are done.
' Phase 6 then opens the final sign-off once all eight groups are green. Cross-tick state lives in
' Static counters and form fields, so later phases depend on counts left by earlier ones.
Partial Public Class Audit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once per Timer1 tick. State that must last from tick to tick is kept in the Static
    ''' locals below and in form fields. The arrays declared further down are created again on every
    ''' call, so they start all False each tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Phase selector for the final Select. It cycles 1 to 6 and then 0, and phase 0 does
        ' nothing, so each checking phase runs once in every seven ticks that get past the early
        ' exits.
        Static i_Ending_Sub As Integer = 0
        ' Counts ticks toward the periodic Enable_DGM_Selection call further down.
        Static i_Del_H_Rotate As Integer = 0
        ' Hold-off for valve commands. After the checkboxes are acted on it is set to 3 and
        ' counted down, so they are examined again only on every fourth tick at most.
        Static i_SubStep_Ending As Integer = 0
        ' Starts at 5 rather than 0, so the very first tick already reaches 6, clears the TX
        ' queues and calls Manual_Flow. After that this happens every sixth tick.
        Static i_Total As Integer = 5
        ' Picks which of the three volume rows is refreshed this tick. It cycles 0, 1, 2.
        Static i_PWM_Set As Integer = 0

        ' Set when the thermocouple tolerance text cannot be converted, so the row being checked
        ' is skipped for this tick.
        Dim bTC_Error As Boolean = False

        ' While maximum vacuum is requested the sliders are forced on every tick, so any operator
        ' move is overwritten within one tick. TrackBar_Main.Maximum must be at least 999, or the
        ' Value assignment throws.
        If b_Maximum_Vacuum_Flag = True Then

            TrackBar_Main.Value = 999
            ' Read back from the slider so the shared PWM value always equals what the slider
            ' shows.
            Gi_PWM_Main_Audit = TrackBar_Main.Value


            TrackBar_Bypass.Value = 0
            Gi_PWM_Bypass_Audit = TrackBar_Bypass.Value

        End If

        ' Only one volume row is refreshed per tick, so a checkbox change can take up to three
        ' ticks to show on screen.
        Select Case i_PWM_Set

            Case 0
                ' A checked box means row 1 is already standard. Its gamma, temperature and
                ' thermocouple fields are hidden, and b_Already_Std_1 records the choice.
                If CheckBox_Vol_Already_Std_1.Checked = True Then
                    b_Already_Std_1 = True
                    Label_1_B1.Visible = False
                    TextBox_WTM_Gamma1.Visible = False
                    Label_RFD_Temp1.Visible = False
                    TextBox_TC_Start1.Visible = False
                    TextBox_TC_End1.Visible = False
                    Label_WTM_TC_Avg1.Visible = False
                Else
                    b_Already_Std_1 = False
                    Label_1_B1.Visible = True
                    TextBox_WTM_Gamma1.Visible = True
                    Label_RFD_Temp1.Visible = True
                    TextBox_TC_Start1.Visible = True
                    TextBox_TC_End1.Visible = True
                    Label_WTM_TC_Avg1.Visible = True
                End If
                i_PWM_Set = 1

            Case 1
                ' Same handling for row 2 with its own checkbox and flag b_Already_Std_2.
                If CheckBox_Vol_Already_Std_2.Checked = True Then
                    b_Already_Std_2 = True
                    Label_1_B2.Visible = False
                    TextBox_WTM_Gamma2.Visible = False
                    Label_RFD_Temp2.Visible = False
                    TextBox_TC_Start2.Visible = False
                    TextBox_TC_End2.Visible = False
                    Label_WTM_TC_Avg2.Visible = False
                Else
                    b_Already_Std_2 = False
                    Label_1_B2.Visible = True
                    TextBox_WTM_Gamma2.Visible = True
                    Label_RFD_Temp2.Visible = True
                    TextBox_TC_Start2.Visible = True
                    TextBox_TC_End2.Visible = True
                    Label_WTM_TC_Avg2.Visible = True
                End If
                i_PWM_Set = 2

            Case 2
                ' Same handling for row 3 with its own checkbox and flag b_Already_Std_3.
                If CheckBox_Vol_Already_Std_3.Checked = True Then
                    b_Already_Std_3 = True
                    Label_1_B3.Visible = False
                    TextBox_WTM_Gamma3.Visible = False
                    Label_RFD_Temp3.Visible = False
                    TextBox_TC_Start3.Visible = False
                    TextBox_TC_End3.Visible = False
                    Label_WTM_TC_Avg3.Visible = False
                Else
                    b_Already_Std_3 = False
                    Label_1_B3.Visible = True
                    TextBox_WTM_Gamma3.Visible = True
                    Label_RFD_Temp3.Visible = True
                    TextBox_TC_Start3.Visible = True
                    TextBox_TC_End3.Visible = True
                    Label_WTM_TC_Avg3.Visible = True
                End If
                ' Wraps back so row 1 is refreshed on the next tick.
                i_PWM_Set = 0
        End Select
        ' Rewritten on every tick before the read-only exit, so it is held at 4 whatever mode the
        ' form is in.
        Gi_Orifice_Vales_Alive = 4
        ' A zero litre reading drops the clear request first. Clr_DGM_Encoder is therefore called
        ' only while the reading is nonzero and the request is still set.
        If Gd_DGM_in_Litre = 0 Then
            b_Clear_DGM = False
        End If
        If b_Clear_DGM = True Then
            Clr_DGM_Encoder()
        End If
        ' Example: from 5 the counter reaches 6, resets to 0 and fires. The ticks that follow give
        ' 1 to 5, and the sixth fires again.
        i_Total = i_Total + 1
        If i_Total > 5 Then
            i_Total = 0
            Clear_TX_Queues()
            Manual_Flow(Gi_Del_H_To_Get_To)
        End If
        ' Inbound raw values are in tenths. For example, 457 becomes 45.7 before Format4One
        ' formats it.
        Label_Main.Text = Format4One(Gi_Inbound_RW(IB_VAL_MAIN) / 10)
        Label_By_Pass.Text = Format4One(Gi_Inbound_RW(IB_VAL_BYPASS) / 10)

        ' The pump flag follows the radio buttons only while the delta H target is 0. With a
        ' nonzero target, Gb_Pump_Audit keeps whatever value it last had.
        If Gi_Del_H_To_Get_To = 0 Then
            If RadioButton_Pump_ON.Checked Then
                Gb_Pump_Audit = True
            Else
                Gb_Pump_Audit = False
            End If
        End If

        ' Valve commands are considered only when the hold-off is zero. If both orifice boxes are
        ' checked, the positive side wins. The hold-off restarts at 3 whenever a box is checked,
        ' even if GB_Orifice_Vales needs no command.
        If i_SubStep_Ending = 0 Then
            If CheckBox_Dis_From_Orifice_Pos.Checked Or CheckBox_Dis_From_Orifice_Neg.Checked Then
                i_SubStep_Ending = 3
                If CheckBox_Dis_From_Orifice_Pos.Checked Then
                    ' The positive-side command is sent only when GB_Orifice_Vales is 0 or 1. Any
                    ' other value sends nothing.
                    If GB_Orifice_Vales = 0 Or GB_Orifice_Vales = 1 Then
                        Set_Leak_Check_Vales_4_Pos_Side()

                    End If
                Else
                    ' The negative-side command is sent only when GB_Orifice_Vales is 0 or 2.
                    If GB_Orifice_Vales = 0 Or GB_Orifice_Vales = 2 Then
                        Set_Leak_Check_Vales_4_Neg_Side()

                    End If

                End If
            Else
                ' With neither box checked, a nonzero valve state is set back to normal. A state
                ' of 0 sends nothing and leaves the hold-off at zero.
                If GB_Orifice_Vales > 0 Then
                    i_SubStep_Ending = 3
                    Set_Leak_Check_Vales_4_Normal()

                End If

            End If
        Else
            ' Example: after being set to 3 it reads 2, 1 and 0 on the next three ticks, and the
            ' tick after that evaluates the checkboxes again.
            i_SubStep_Ending = i_SubStep_Ending - 1

        End If

        Dim k1 As Integer
        Dim k2 As Integer
        ' Per-row flags used by the delta H, delta P, vacuum and thermocouple loops, indexed from
        ' 1. Stuff1 is indexed up to iDEL_P_ARRAYS, so that constant must not exceed 14.
        Dim Stuff(14) As Boolean
        Dim Stuff1(14) As Boolean
        Dim Stuff2(2) As Boolean
        Dim Vac_Check(8) As Boolean

        ' Runs on every tick, including read-only ticks, because it comes before the b_Read_Only
        ' exit.
        Manage_DGM_Panels()

        ' Example: with iWAIT_TEXT_INPUT at 10, the counter passes 10 on every eleventh tick,
        ' resets, and calls Enable_DGM_Selection if automatic selection is on.
        i_Del_H_Rotate = i_Del_H_Rotate + 1
        If i_Del_H_Rotate > iWAIT_TEXT_INPUT Then
            i_Del_H_Rotate = 0
            If b_Auto_Enable_DGM_Selection <> False Then
                Enable_DGM_Selection()
            End If
        End If

        ' Built once from two calibration words and then kept while nonzero. Example: high word 9
        ' and low word 8765 give (90000 + 8765) / 100000 = 0.98765. A result of 0 is rebuilt on
        ' the next tick.
        If d_Console_Gamma = 0 Then
            d_Console_Gamma = ((Gi_Calibration_Val_(Gi_CAL_DGM_GAMMA_H) * 10000) + Gi_Calibration_Val_(Gi_CAL_DGM_GAMMA_L)) / 100000

        End If
        Gi_Audit_Cal_Manual_Control = 4
        Gi_Alive_TX_Audit = 5

        ' In read-only mode everything below is skipped, including flow control, DGM computing and
        ' the checking phases. The phase counter does not advance, so the cycle resumes where it
        ' stopped.
        If b_Read_Only = True Then
            Exit Sub
        End If
        If b_DGM_Auditing = True Then
            Delta_H_Abs_Flow_Control("Running")
        End If
        ' The DGM computation is repeated on every tick while any of the three DGM buttons still
        ' reads Compute.
        If Button_DGM1.Text = "Compute" Or Button_DGM2.Text = "Compute" Or Button_DGM3.Text = "Compute" Then
            Update_DGM()
        End If

        ' While this wait is above zero, each tick only counts it down and leaves. Example: with a
        ' value of 3, the next three ticks exit here and the fourth runs the phases.
        If iWait_While_Text_Input > 0 Then
            iWait_While_Text_Input = iWait_While_Text_Input - 1
            Exit Sub
        End If

        ' With auto-accept off, the delay is reloaded on every tick. It therefore counts down only
        ' while the box stays checked, and unchecking it restarts the full delay.
        If CheckBox_Auto_Accept.Checked = False Then
            iAuto_Acceptance_Delay = iAUTO_ACCEPT_DELAY
        End If
        ' Drops by one per tick that reaches here and stops at zero.
        If iAuto_Acceptance_Delay > 0 Then
            iAuto_Acceptance_Delay = iAuto_Acceptance_Delay - 1
        End If

        ' The phase is advanced before the Select, so the first pass runs phase 1. After 6 it
        ' wraps to 0, an idle tick, which gives the seven-tick cycle.
        i_Ending_Sub = i_Ending_Sub + 1
        If i_Ending_Sub > 6 Then
            i_Ending_Sub = 0
        End If

        Select Case i_Ending_Sub

            Case 1

                ' Counts rows whose result already reads Passed. This count survives only while
                ' the accept button reads Enable; otherwise it is rebuilt below from the Redo
                ' buttons.
                i_Del_P_Done = 0
                For k1 = 1 To iDEL_P_ARRAYS
                    If Label_Del_P_Result(k1).Text = "Passed" Then
                        i_Del_P_Done = i_Del_P_Done + 1
                    End If
                Next k1

                ' When the button reads Enable, all live delta P comparisons are skipped and the
                ' shown results stay as they are.
                If Button_Del_P_Accept.Text <> "Enable" Then
                    i_Del_P_Done = 0

                    ' Builds the display text in the form's units: inches with two decimals for
                    ' English, pascals rounded down by Int when the run profile asks for metric
                    ' pressure, otherwise the raw value.
                    If b_Local_English = True Then
                        sDelta_P = Format4Two(Conv_mm2in(Gd_Delta_P))
                        ' Rounding a small negative value can give negative-zero text, which is
                        ' shown as plain zero instead.
                        If sDelta_P = "-0.00" Then
                            sDelta_P = "0.00"
                        End If
                    Else
                        If Trim(Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE)) = "True" Then
                            sDelta_P = Int(Conv_mmH2O2Pa(Gd_Delta_P))
                        Else
                            sDelta_P = Gd_Delta_P

                        End If

                        If sDelta_P = "-0.0" Then
                            sDelta_P = "0.0"
                        End If
                    End If
                    ' A numeric copy is kept alongside the display text.
                    fDelta_P = sDelta_P

                    Try
                        ' A tolerance that is not a number throws here. The outer Catch then skips
                        ' every row for this tick, leaving the labels as they were.
                        f_Delta = TextBox_Del_P_Var_Max.Text
                        For k1 = 1 To iDEL_P_ARRAYS
                            ' Rows whose button reads Redo count as done, and in read-only mode
                            ' that button is hidden.
                            If Button_Del_P(k1).Text = "Redo" Then
                                i_Del_P_Done = i_Del_P_Done + 1
                                If bRead_ONLY_Mode = True Then
                                    Button_Del_P(k1).Visible = False

                                End If
                            End If

                            ' Accepted rows are never re-evaluated, so their labels keep the
                            ' values shown when they passed.
                            If bDelta_P_Accepted(k1) = False Then
                                Try
                                    ' Empty or non-numeric reference text throws and sends this
                                    ' row to the Catch. The limits are rounded through Format4Two.
                                    ' Example: reference 12.5 and tolerance 0.25 give an upper
                                    ' limit of 12.75 and a lower limit of 12.25.
                                    Dim d_Ref_Delta As Double = TextBox_Del_P_Ref(k1).Text
                                    Dim d_Upper As Double = Format4Two(d_Ref_Delta + f_Delta)
                                    Label_Del_P_Max(k1).Text = d_Upper
                                    Dim d_Lower As Double = Format4Two(d_Ref_Delta - f_Delta)
                                    Label_Del_P_Min(k1).Text = d_Lower
                                    ' In read-only mode the reading label is not overwritten, so
                                    ' the test below uses the value already on screen.
                                    If bRead_ONLY_Mode = False Then
                                        Label_Del_P_Con(k1).Text = sDelta_P
                                    End If
                                    ' The label text is converted to a number for each side of the
                                    ' test, and both ends are inclusive. With the limits above,
                                    ' 12.75 passes and 12.76 fails.
                                    If (Label_Del_P_Con(k1).Text <= d_Upper) And (Label_Del_P_Con(k1).Text >= d_Lower) Then
                                        Label_Del_P_Result(k1).Text = "Passed"
                                        Button_Del_P(k1).Visible = True
                                        ' A pass shows the row's button and calls the accept
                                        ' routine for row k1.
                                        Del_P_Accepted(k1)
                                    Else
                                        Label_Del_P_Result(k1).Text = "      -"
                                        Button_Del_P(k1).Visible = False

                                    End If

                                    Stuff1(k1) = True

                                Catch ex As Exception
                                    If Stuff1(k1) = True Then
                                        Stuff1(k1) = False
                                        Label_Del_P_Max(k1).Text = ""
                                        Label_Del_P_Min(k1).Text = ""
                                        Label_Del_P_Con(k1).Text = ""
                                        Label_Del_P_Result(k1).Text = "      -"
                                        Button_Del_P(k1).Visible = False

                                    End If

                                End Try
                            End If
                        Next k1
                    Catch ex As Exception
                    End Try

                End If
                ' Baro

                If b_Local_English = True Then
                    ' Barometer text: inches with two decimals for English, kPa with one decimal
                    ' when the profile asks for metric pressure, otherwise the raw value.
                    sBaro = Format4Two(Conv_mm2in(Gd_Baro))
                Else
                    If Trim(Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE)) = "True" Then
                        sBaro = Format4One(Conv_mmHg2kPa(Gd_Baro))
                    Else
                        sBaro = Gd_Baro
                    End If
                End If
                ' The barometer row is checked only when its reference is numeric; otherwise its
                ' labels are left unchanged.
                If Is_a_Number(TextBox_Baro_Ref.Text) = True Then

                    Try
                        ' An unreadable tolerance becomes 0, which narrows the band to the
                        ' reference value alone.
                        f_Delta = TextBox_Baro_Max.Text
                    Catch ex As Exception
                        f_Delta = 0
                    End Try
                    ' Same inclusive band test as the delta P rows, applied to the single
                    ' barometer row and skipped once it has been accepted.
                    If bBaro_Accepted = False Then
                        Try
                            Dim d_Ref_Delta As Double = TextBox_Baro_Ref.Text
                            Dim d_Upper As Double = Format4Two(d_Ref_Delta + f_Delta)
                            Label_Baro_Max.Text = d_Upper
                            Dim d_Lower As Double = Format4Two(d_Ref_Delta - f_Delta)
                            Label_Baro_Min.Text = d_Lower
                            If bRead_ONLY_Mode = False Then
                                Label_Baro_Con.Text = sBaro
                            End If
                            If (CDbl(Label_Baro_Con.Text) <= d_Upper) And (Label_Baro_Con.Text >= d_Lower) Then
                                Label_Baro_Result.Text = "Passed"
                                ' On a pass the barometer button is shown only outside read-only
                                ' mode.
                                If bRead_ONLY_Mode = True Then
                                    Button_Baro.Visible = False
                                Else
                                    Button_Baro.Visible = True
                                End If
                                Baro_Accepted()

                            Else
                                Label_Baro_Result.Text = "      -"
                                Button_Baro.Visible = False

                            End If
                        Catch ex As Exception
                            Label_Baro_Max.Text = ""
                            Label_Baro_Min.Text = ""
                            Label_Baro_Con.Text = ""
                            Label_Baro_Result.Text = "      -"
                            Button_Baro.Visible = False

                        End Try
                    End If
                End If

            Case 2

                ' Same flow as phase 1, applied to the seven delta H rows. Seven is fixed here and
                ' in the phase 5 test.
                i_Del_H_Done = 0
                For k2 = 1 To 7
                    If Label_Del_H_Result(k2).Text = "Passed" Then
                        i_Del_H_Done = i_Del_H_Done + 1

                    End If
                Next k2

                If Button_Del_H_Accept.Text <> "Enable" Then
                    i_Del_H_Done = 0

                    If b_Local_English = True Then
                        sDelta_H = Format4Two(Conv_mm2in(Gd_Delta_H))
                        If sDelta_H = "-0.00" Then
                            sDelta_H = "0.00"
                        End If
                    Else
                        If Trim(Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE)) = "True" Then
                            sDelta_H = Int(Conv_mmH2O2Pa(Gd_Delta_H))
                        Else
                            ' Unlike delta P, the raw metric delta H is also rounded down to a
                            ' whole number with Int.
                            sDelta_H = Int(Gd_Delta_H)

                        End If

                        If sDelta_H = "-0.0" Then
                            sDelta_H = "0.0"
                        End If
                    End If
                    fDelta_H = sDelta_H

                    Try
                        ' The tolerance comes from TextBox_Del_H_Var_Max. If it cannot be
                        ' converted, all seven rows are skipped this tick.
                        f_Delta = TextBox_Del_H_Var_Max.Text
                        For k2 = 1 To 7
                            If Button_Del_H(k2).Text = "Redo" Then
                                i_Del_H_Done = i_Del_H_Done + 1
                                If bRead_ONLY_Mode = True Then
                                    Button_Del_H(k2).Visible = False

                                End If
                            End If

                            If bDelta_H_Accepted(k2) = False Then
                                Try
                                    Dim d_Ref_Delta As Double = TextBox_Del_H_Ref(k2).Text
                                    Dim d_Upper As Double = Format4Two(d_Ref_Delta + f_Delta)
                                    Label_Del_H_Max(k2).Text = d_Upper
                                    Dim d_Lower As Double = Format4Two(d_Ref_Delta - f_Delta)
                                    Label_Del_H_Min(k2).Text = d_Lower
                                    If bRead_ONLY_Mode = False Then
                                        Label_Del_H_Con(k2).Text = sDelta_H
                                    End If
                                    If (Label_Del_H_Con(k2).Text <= d_Upper) And (Label_Del_H_Con(k2).Text >= d_Lower) Then
                                        Label_Del_H_Result(k2).Text = "Passed"
                                        Button_Del_H(k2).Visible = True
                                        Del_H_Accepted(k2)
                                    Else
                                        Label_Del_H_Result(k2).Text = "      -"
                                        Button_Del_H(k2).Visible = False

                                    End If

                                    Stuff(k2) = True

                                Catch ex As Exception
                                    If Stuff(k2) = True Then
                                        Stuff(k2) = False
                                        Label_Del_H_Max(k2).Text = ""
                                        Label_Del_H_Min(k2).Text = ""
                                        Label_Del_H_Con(k2).Text = ""
                                        Label_Del_H_Result(k2).Text = "      -"
                                        Button_Del_H(k2).Visible = False

                                    End If

                                End Try
                            End If
                        Next k2
                    Catch ex As Exception
                    End Try

                End If

                ' Vacuum
                i_Vac_Done = 0
                ' The two vacuum rows are counted and checked in the same way.
                For k2 = 1 To 2
                    If Label_Vac_Result(k2).Text = "Passed" Then
                        i_Vac_Done = i_Vac_Done + 1

                    End If
                Next k2

                If Button_Vac_Accept.Text <> "Enable" Then
                    i_Vac_Done = 0

                    ' Vacuum keeps one decimal in every unit, with kPa used when the profile asks
                    ' for metric pressure.
                    If b_Local_English = True Then
                        sVac_x = Format4One(Conv_mm2in(Gd_Vac))
                        If sVac_x = "-0.0" Then
                            sVac_x = "0.0"
                        End If
                    Else
                        If Trim(Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE)) = "True" Then
                            sVac_x = Format4One(Conv_mmHg2kPa(Gd_Vac))
                        Else
                            sVac_x = Format4One(Gd_Vac)
                        End If
                        If sVac_x = "-0.0" Then
                            sVac_x = "0.0"
                        End If
                    End If
                    fVac_x = sVac_x

                    Try
                        f_Delta = TextBox_Vac_Max.Text
                        For k2 = 1 To 2
                            If Button_Vac(k2).Text = "Redo" Then
                                i_Vac_Done = i_Vac_Done + 1
                                If bRead_ONLY_Mode = True Then
                                    Button_Vac(k2).Visible = False

                                End If
                            End If

                            If bVac_Accepted(k2) = False Then
                                Try
                                    Dim d_Ref_Delta As Double = TextBox_Vac_Ref(k2).Text
                                    Dim d_Upper As Double = Format4Two(d_Ref_Delta + f_Delta)
                                    Label_Vac_Max(k2).Text = d_Upper
                                    Dim d_Lower As Double = Format4Two(d_Ref_Delta - f_Delta)
                                    Label_Vac_Min(k2).Text = d_Lower
                                    If bRead_ONLY_Mode = False Then
                                        ' Unlike the other groups, the vacuum reading label is
                                        ' filled from fVac_x rather than from the text.
                                        Label_Vac_Con(k2).Text = fVac_x
                                    End If
                                    If (Label_Vac_Con(k2).Text <= d_Upper) And (Label_Vac_Con(k2).Text >= d_Lower) Then
                                        Label_Vac_Result(k2).Text = "Passed"
                                        Button_Vac(k2).Visible = True
                                        Vac_Accepted(k2)
                                    Else
                                        Label_Vac_Result(k2).Text = "      -"
                                        Button_Vac(k2).Visible = False

                                    End If

                                    Stuff2(k2) = True

                                Catch ex As Exception
                                    If Stuff2(k2) = True Then
                                        Stuff2(k2) = False
                                        Label_Vac_Max(k2).Text = ""
                                        Label_Vac_Min(k2).Text = ""
                                        Label_Vac_Con(k2).Text = ""
                                        Label_Vac_Result(k2).Text = "      -"
                                        Button_Vac(k2).Visible = False
                                    End If

                                End Try
                            End If
                        Next k2
                    Catch ex As Exception
                    End Try

                End If

            Case 3

                ' i_TCs_Done is reset only here. Phase 4 adds the second set's passes on top, so
                ' phase 5 sees a total of up to 16.
                i_TCs_Done = 0
                For k1 = 1 To 8
                    If Label_TC_1_Result(k1).Text = "Passed" Then
                        i_TCs_Done = i_TCs_Done + 1

                    End If
                Next k1

                ' With the accept button reading Enable the readings are not checked, but the
                ' count above has already been taken.
                If Button_TC_Accept.Text = "Enable" Then
                    Exit Select
                End If

                Dim TCvac As Single

                ' Rows 1 to 8 are Stack, Probe, Oven, Filter, Exit, AUX, DGM and Spare, the numbers
                ' of the row controls, as saved and printed. The TC_2 set in Case 4 uses the same order.
                For k1 = 1 To 8

                    ' Picks the live reading for row k1 in the row order described above.
                    If k1 = 1 Then
                        TCvac = Gd_TC_Stack
                    End If
                    If k1 = 2 Then
                        TCvac = Gd_TC_Probe
                    End If
                    If k1 = 3 Then
                        TCvac = Gd_TC_Oven
                    End If
                    If k1 = 4 Then
                        TCvac = Gd_TC_Filter
                    End If
                    If k1 = 5 Then
                        TCvac = Gd_TC_Exit
                    End If
                    If k1 = 6 Then
                        TCvac = Gd_TC_AUX
                    End If
                    If k1 = 7 Then
                        TCvac = Gd_TC_DGM
                    End If
                    If k1 = 8 Then
                        TCvac = Gd_TC_Spare
                    End If

                    ' Temperatures are converted to Fahrenheit for English units and kept to one
                    ' decimal in both units.
                    If b_Local_English = True Then
                        sTC_x(k1) = Format4One(Conv_C2F(TCvac))
                        If sTC_x(k1) = "-0.0" Then
                            sTC_x(k1) = "0.0"
                        End If
                    Else
                        sTC_x(k1) = Format4One(TCvac)
                        If sTC_x(k1) = "-0.0" Then
                            sTC_x(k1) = "0.0"

                        End If
                    End If
                    ' fTC_x holds the numeric copy of each row's text.
                    fTC_x(k1) = sTC_x(k1)

                Next k1

                For k1 = 1 To 8
                    If Button_TC_1_(k1).Text = "Redo" Then
                        If bRead_ONLY_Mode = True Then
                            Button_TC_1_(k1).Visible = False

                        End If
                    End If

                    ' The tolerance is re-read for each row, so an unreadable value skips every
                    ' row while it stays unreadable.
                    bTC_Error = False

                    Try
                        f_Delta = TextBox_TC_Var_Max.Text
                    Catch ex As Exception
                        bTC_Error = True
                    End Try
                    If bTC_1_Accepted(k1) = False And bTC_Error = False Then
                        Try
                            Dim d_Ref_Delta As Double = TextBox_TC_1_Ref(k1).Text
                            Dim d_Upper As Double = Format4Two(d_Ref_Delta + f_Delta)
                            Label_TC_1_Max(k1).Text = d_Upper
                            Dim d_Lower As Double = Format4Two(d_Ref_Delta - f_Delta)
                            Label_TC_1_Min(k1).Text = d_Lower
                            If bRead_ONLY_Mode = False Then
                                ' A reading of exactly 6666, or its Fahrenheit text in English
                                ' units, is shown as -?- rather than as a number. That text cannot
                                ' be converted for the band test, so the row goes to the Catch and
                                ' does not pass.
                                If CDbl(sTC_x(k1)) = 6666 Or (b_Local_English = True And sTC_x(k1) = Format4One(Conv_C2F(6666))) Then
                                    Label_TC_1_Con(k1).Text = "-?-"
                                Else
                                    Label_TC_1_Con(k1).Text = sTC_x(k1)
                                End If
                            End If
                            ' Example: reference 150.0 and tolerance 2 give limits of 152 and 148,
                            ' so a reading of 149.5 passes.
                            If (Label_TC_1_Con(k1).Text <= d_Upper) And (Label_TC_1_Con(k1).Text >= d_Lower) Then
                                Label_TC_1_Result(k1).Text = "Passed"
                                Button_TC_1_(k1).Visible = True
                                TC_1_Accepted(k1)
                            Else
                                Label_TC_1_Result(k1).Text = "      -"
                                Button_TC_1_(k1).Visible = False

                            End If

                            Vac_Check(k1) = True

                        Catch ex As Exception
                            If Vac_Check(k1) = True Then
                                Vac_Check(k1) = False

                                Label_TC_1_Max(k1).Text = ""
                                Label_TC_1_Min(k1).Text = ""
                                Label_TC_1_Con(k1).Text = ""
                                Label_TC_1_Result(k1).Text = "      -"
                                Button_TC_1_(k1).Visible = False
                            End If

                        End Try
                    End If
                Next k1
            Case 4

                ' This count is not reset, so set 2 adds to set 1's count. Eight passes in each
                ' set give 16.
                For k1 = 1 To 8
                    If Label_TC_2_Result(k1).Text = "Passed" Then
                        i_TCs_Done = i_TCs_Done + 1

                    End If
                Next k1

                ' Same early exit as phase 3, taken after this set's passes have been counted.
                If Button_TC_Accept.Text = "Enable" Then
                    Exit Select
                End If

                Dim TCvac As Single

                ' Fills sTC_x again from the same live readings, so both sets test the same values
                ' against their own references.
                For k1 = 1 To 8

                    If k1 = 1 Then
                        TCvac = Gd_TC_Stack
                    End If
                    If k1 = 2 Then
                        TCvac = Gd_TC_Probe
                    End If
                    If k1 = 3 Then
                        TCvac = Gd_TC_Oven
                    End If
                    If k1 = 4 Then
                        TCvac = Gd_TC_Filter
                    End If
                    If k1 = 5 Then
                        TCvac = Gd_TC_Exit
                    End If
                    If k1 = 6 Then
                        TCvac = Gd_TC_AUX
                    End If
                    If k1 = 7 Then
                        TCvac = Gd_TC_DGM
                    End If
                    If k1 = 8 Then
                        TCvac = Gd_TC_Spare
                    End If

                    If b_Local_English = True Then
                        sTC_x(k1) = Format4One(Conv_C2F(TCvac))
                        If sTC_x(k1) = "-0.0" Then
                            sTC_x(k1) = "0.0"
                        End If
                    Else
                        sTC_x(k1) = Format4One(TCvac)
                        If sTC_x(k1) = "-0.0" Then
                            sTC_x(k1) = "0.0"

                        End If
                    End If
                    fTC_x(k1) = sTC_x(k1)

                Next k1


                For k1 = 1 To 8
                    If Button_TC_2_(k1).Text = "Redo" Then
                        If bRead_ONLY_Mode = True Then
                            Button_TC_2_(k1).Visible = False

                        End If
                    End If

                    bTC_Error = False

                    Try
                        f_Delta = TextBox_TC_Var_Max.Text
                    Catch ex As Exception
                        bTC_Error = True
                    End Try
                    ' Rows of set 2 already accepted, or any row while the tolerance is
                    ' unreadable, are left untouched.
                    If bTC_2_Accepted(k1) = False And bTC_Error = False Then
                        Try
                            Dim d_Ref_Delta As Double = TextBox_TC_2_Ref(k1).Text
                            Dim d_Upper As Double = Format4Two(d_Ref_Delta + f_Delta)
                            Label_TC_2_Max(k1).Text = d_Upper
                            Dim d_Lower As Double = Format4Two(d_Ref_Delta - f_Delta)
                            Label_TC_2_Min(k1).Text = d_Lower
                            If bRead_ONLY_Mode = False Then
                                If CDbl(sTC_x(k1)) = 6666 Or (b_Local_English = True And sTC_x(k1) = Format4One(Conv_C2F(6666))) Then
                                    Label_TC_2_Con(k1).Text = "-?-"
                                Else
                                    Label_TC_2_Con(k1).Text = sTC_x(k1)
                                End If
                            End If
                            If (Label_TC_2_Con(k1).Text <= d_Upper) And (Label_TC_2_Con(k1).Text >= d_Lower) Then
                                Label_TC_2_Result(k1).Text = "Passed"
                                Button_TC_2_(k1).Visible = True
                                TC_2_Accepted(k1)
                            Else
                                Label_TC_2_Result(k1).Text = "      -"
                                Button_TC_2_(k1).Visible = False

                            End If

                            Vac_Check(k1) = True

                        Catch ex As Exception
                            If Vac_Check(k1) = True Then
                                Vac_Check(k1) = False

                                Label_TC_2_Max(k1).Text = ""
                                Label_TC_2_Min(k1).Text = ""
                                Label_TC_2_Con(k1).Text = ""
                                Label_TC_2_Result(k1).Text = "      -"
                                Button_TC_2_(k1).Visible = False
                            End If

                        End Try
                    End If
                Next k1


            Case 5

                ' Phase 5 gives each group a dark green title with white text and shows its
                ' picture once all rows are done; otherwise it restores the plain look. The counts
                ' come from phases 1 to 4 of this or an earlier cycle.
                If i_TCs_Done = 16 Then

                    Label_Thermo.BackColor = Color.DarkGreen
                    Label_Thermo.ForeColor = Color.White
                    PictureBox_TC.Visible = True

                Else
                    Label_Thermo.BackColor = Color.Transparent

                    Label_Thermo.ForeColor = Color.DarkGreen
                    PictureBox_TC.Visible = False

                End If

                ' The barometer group is judged by its button reading Redo rather than by a
                ' counter.
                If Button_Baro.Text = "Redo" Then

                    Label_Baro.BackColor = Color.DarkGreen

                    Label_Baro.ForeColor = Color.White
                    PictureBox_Baro.Visible = True

                Else
                    Label_Baro.BackColor = Color.Transparent

                    Label_Baro.ForeColor = Color.DarkGreen
                    PictureBox_Baro.Visible = False

                End If
                ' Both vacuum rows must be counted as done.
                If i_Vac_Done = 2 Then

                    Label_Vac.BackColor = Color.DarkGreen
                    Label_Vac.ForeColor = Color.White
                    PictureBox_Vac.Visible = True

                Else
                    Label_Vac.BackColor = Color.Transparent

                    Label_Vac.ForeColor = Color.DarkGreen
                    PictureBox_Vac.Visible = False

                End If
                ' All seven delta H rows must be done, matching the loop size in phase 2.
                If i_Del_H_Done = 7 Then

                    Label_Del_H.BackColor = Color.DarkGreen

                    Label_Del_H.ForeColor = Color.White
                    PictureBox_Del_H.Visible = True

                Else
                    Label_Del_H.BackColor = Color.Transparent

                    Label_Del_H.ForeColor = Color.DarkGreen
                    PictureBox_Del_H.Visible = False

                End If
                ' Every delta P row up to iDEL_P_ARRAYS must be done.
                If i_Del_P_Done = iDEL_P_ARRAYS Then

                    Label_Delta_P.BackColor = Color.DarkGreen
                    Label_Delta_P.ForeColor = Color.White
                    PictureBox_Del_P.Visible = True

                Else
                    Label_Delta_P.BackColor = Color.Transparent

                    Label_Delta_P.ForeColor = Color.DarkGreen
                    PictureBox_Del_P.Visible = False

                End If

                ' Each DGM group is judged by its own result label reading Passed.
                If Label_DGM_Result1.Text = "Passed" Then

                    Label_DGM1.BackColor = Color.DarkGreen
                    Label_DGM1.ForeColor = Color.White
                    PictureBox_DGM1.Visible = True

                Else
                    Label_DGM1.BackColor = Color.Transparent

                    Label_DGM1.ForeColor = Color.DarkGreen
                    PictureBox_DGM1.Visible = False

                End If
                If Label_DGM_Result2.Text = "Passed" Then

                    Label_DGM2.BackColor = Color.DarkGreen
                    Label_DGM2.ForeColor = Color.White
                    PictureBox_DGM2.Visible = True

                Else
                    Label_DGM2.BackColor = Color.Transparent

                    Label_DGM2.ForeColor = Color.DarkGreen
                    PictureBox_DGM2.Visible = False

                End If
                If Label_DGM_Result3.Text = "Passed" Then

                    Label_DGM3.BackColor = Color.DarkGreen
                    Label_DGM3.ForeColor = Color.White
                    PictureBox_DGM3.Visible = True

                Else
                    Label_DGM3.BackColor = Color.Transparent

                    Label_DGM3.ForeColor = Color.DarkGreen
                    PictureBox_DGM3.Visible = False
                End If

            Case 6

                ' Phase 6 reads the picture boxes set in phase 5, so completion shows one tick
                ' after the summary is painted.
                If bRead_ONLY_Mode = False Then
                    If (PictureBox_TC.Visible = True) And _
                    (PictureBox_Baro.Visible = True) And _
                    (PictureBox_Vac.Visible = True) And _
                    (PictureBox_Del_H.Visible = True) And _
                    (PictureBox_Del_P.Visible = True) And _
                    (PictureBox_DGM1.Visible = True) And _
                    (PictureBox_DGM2.Visible = True) And _
                    (PictureBox_DGM3.Visible = True) Then

                        TextBox_Final.Visible = True
                        Label_Final2.Visible = True
                        ' The timestamp is written only while the label is empty, so later ticks
                        ' keep the first completion time.
                        If Label_Final2.Text = "" Then

                            Label_Final2.Text = Get_Proper_Date_Time_String()
                        End If
                    Else

                    End If
                    ' Runs the routine for the active DGM. A value other than 1, 2 or 3 runs none
                    ' of them.
                    If i_DGM_Audit_Active = 1 Then
                        DGM_Stuff1()
                    End If
                    If i_DGM_Audit_Active = 2 Then
                        DGM_Stuff2()
                    End If
                    If i_DGM_Audit_Active = 3 Then
                        DGM_Stuff3()
                    End If
                    ' Outside read-only mode the read-only notices and the enable-edit button are
                    ' hidden; in read-only mode they are shown.
                    Label_Readonly.Visible = False
                    Label_Readonly2.Visible = False
                    Button_Enable_Edit.Visible = False
                Else
                    Label_Readonly.Visible = True
                    Label_Readonly2.Visible = True
                    Button_Enable_Edit.Visible = True
                End If

                ' The save, print and new-audit buttons are shown only while bChanged is set.
                If bChanged = True Then
                    Button_Save_Audit.Visible = True
                    Button_Print.Visible = True
                    Button_New_Audit.Visible = True
                Else
                    Button_Save_Audit.Visible = False
                    Button_Print.Visible = False
                    Button_New_Audit.Visible = False
                End If
        End Select

    End Sub
End Class
