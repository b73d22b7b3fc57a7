' Event handlers and table plumbing for the Calibrations screen. Timer1 refreshes the live raw
' readings from Gi_Inbound; the capture buttons copy a reading into a calibration point box, and
' every edit marks the screen "not saved" through NotSaved. While the valve panel is enabled,
' Timer1 also copies the trackbars and pump radio into the *_Cal globals. Make_Screen_Nicer fills
' the screen from Gi_Calibration_Val_ and Screen_2_Cal_Table writes it back, so Save, the file
' writer and Restore_From_File all pass through that table. Do_Record is a counter-driven logger
' that walks the main valve down while logging Delta H. Label_Msg and Gb_Calibaration_Changed
' decide whether Button_Exit asks before discarding changes.
Partial Public Class Calibrations
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Locks the screen for viewing only: point entry, serial numbers, pump and valve controls are
    ''' disabled, Save and Restore From File are hidden, and the exit button is relabelled.
    ''' </summary>
    Private Sub Read_Only_Mode()

        Dim i As Integer

        ' turn off button
        For i = 1 To 117
            ' Each index is tried on its own, so an index that raises is skipped and the loop goes
            ' on to the next one.
            Try
                TC_Buttons(i).Enabled = False
            Catch ex As Exception

            End Try
        Next
        For i = 1 To 88
            TC_Buttons(i).Enabled = False
        Next

        TextBox_Calib_pt_1.Enabled = False
        TextBox_Calib_pt_2.Enabled = False
        TextBox_Calib_pt_3.Enabled = False
        TextBox_Calib_pt_4.Enabled = False
        TextBox_Calib_pt_5.Enabled = False
        TextBox_Calib_pt_6.Enabled = False
        TextBox_Calib_pt_7.Enabled = False
        TextBox_Calib_pt_8.Enabled = False
        TextBox_Calib_pt_9.Enabled = False
        TextBox_Calib_pt_10.Enabled = False
        TextBox_Calib_pt_11.Enabled = False
        TextBox_Console_SN.Enabled = False
        TextBox_DGM_A_SN.Enabled = False
        ' The pump and valve panels are disabled, so Timer1 stops copying the trackbars and pump
        ' radio into the *_Cal globals.
        Pump_Trackbar_(False)
        TextBox_Vac_Zero_ADC.Enabled = False
        TextBox_Vac_Zero_mmHg.Enabled = False
        TextBox_Vac_Hi_ADC.Enabled = False
        TextBox_Vac_Hi_mmHg.Enabled = False
        TextBox_User_Assigned_Console_Name.Enabled = False

        Button_Restore_From_File.Visible = False
        Button_Save.Visible = False
        Button_Exit.Text = "EXIT"

    End Sub

    ''' <summary>
    ''' TextBox_Baro holds the live raw reading Timer1 copies from Gi_Inbound(IB_ADC_BARO), so a
    ''' click captures the ADC value at that moment as the calibration point.
    ''' </summary>
    Private Sub Button_Baro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Baro.Click
        TextBox_Baro_ADC.Text = TextBox_Baro.Text
        NotSaved()
    End Sub

    Private Sub Button_Delta_P_LO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Delta_P_LO.Click
        TextBox_DeltaP_Lo_ADC.Text = TextBox_Delta_P.Text
        NotSaved()
    End Sub

    Private Sub Button_Delta_P_HI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Delta_P_HI.Click
        TextBox_DeltaP_Hi_ADC.Text = TextBox_Delta_P.Text
        NotSaved()
    End Sub

    Private Sub Button_Delta_P_Zero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Delta_P_Zero.Click
        TextBox_DeltaP_Zero_ADC.Text = TextBox_Delta_P.Text
        NotSaved()
    End Sub

    ''' <summary>
    ''' The LO button fills the Delta H zero point box; Delta H keeps only a zero and a high point
    ''' in the table.
    ''' </summary>
    Private Sub Button_Delta_H_LO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Delta_H_LO.Click
        TextBox_DeltaH_Zero_ADC.Text = TextBox_Delta_H.Text
        NotSaved()
    End Sub

    Private Sub Button_Delta_H_HI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Delta_H_HI.Click
        TextBox_DeltaH_Hi_ADC.Text = TextBox_Delta_H.Text
        NotSaved()
    End Sub

    ''' <summary>
    ''' Like Delta H, the vacuum LO button fills the zero point box from the live TextBox_Vac_A
    ''' reading.
    ''' </summary>
    Private Sub Button_Vac_LO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Vac_LO.Click

        TextBox_Vac_Zero_ADC.Text = TextBox_Vac_A.Text
        NotSaved()

    End Sub

    Private Sub Button_Vac_HI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Vac_HI.Click
        TextBox_Vac_Hi_ADC.Text = TextBox_Vac_A.Text
        NotSaved()
    End Sub

    Private Sub Button_Set_Clock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Set_RTC()
    End Sub

    ''' <summary>
    ''' Clicking the label selects the radio button beside it, so the label is a larger click
    ''' target.
    ''' </summary>
    Private Sub Label_Pump_ON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Pump_ON.Click
        RadioButton_ON.Checked = True
    End Sub

    Private Sub Label_Pump_OFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Pump_OFF.Click
        RadioButton_OFF.Checked = True
    End Sub

    ''' <summary>
    ''' Assigning a TrackBar value outside Minimum..Maximum raises, and the empty Catch leaves the
    ''' value unchanged. For example, at Maximum - 4 a step of +10 does nothing while +1 still moves
    ''' it. The other step buttons behave the same way.
    ''' </summary>
    Private Sub Button_Bypass_UU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Bypass_UU.Click
        Try
            TrackBar_Bypass.Value += 10
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button_Bypass_U_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Bypass_U.Click
        Try
            TrackBar_Bypass.Value += 1
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' This assignment has no Try, so it relies on 0 lying within the trackbar's range.
    ''' </summary>
    Private Sub Button_Bypass_STOP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Bypass_STOP.Click
        TrackBar_Bypass.Value = 0
    End Sub

    Private Sub Button_Bypass_D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Bypass_D.Click
        Try
            TrackBar_Bypass.Value -= 1
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button_Bypass_DD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Bypass_DD.Click
        Try
            TrackBar_Bypass.Value -= 10
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button_Main_UU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Main_UU.Click
        Try
            TrackBar_Main.Value += 10
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button_Main_U_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Main_U.Click
        Try
            TrackBar_Main.Value += 1
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button_Main_STOP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Main_STOP.Click
        TrackBar_Main.Value = 0
    End Sub

    Private Sub Button_Main_D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Main_D.Click
        Try
            TrackBar_Main.Value -= 1
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button_Main_DD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Main_DD.Click
        Try
            TrackBar_Main.Value -= 10
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' ShowDialog does not dispose the form when it closes, so it is disposed here once the dialog
    ''' returns.
    ''' </summary>
    Private Sub Button_2nd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_2nd.Click
        Dim myfrm As New Calibrations2
        myfrm.StartPosition = FormStartPosition.CenterScreen
        myfrm.ShowDialog()
        myfrm.Dispose()

    End Sub

    ''' <summary>
    ''' Editing any reference value marks the screen unsaved. The ADC boxes are marked by the
    ''' capture buttons above instead.
    ''' </summary>
    Private Sub TextBox_Baro_mmHg_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Baro_mmHg.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_DeltaP_Hi_cmH2O_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_DeltaP_Hi_cmH2O.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_DeltaP_Zero_cmH2O_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_DeltaP_Zero_cmH2O.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_DeltaP_Lo_cmH2O_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_DeltaP_Lo_cmH2O.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_DeltaH_Hi_cmH2O_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_DeltaH_Hi_cmH2O.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_DeltaH_Zero_cmH2O_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_DeltaH_Zero_cmH2O.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Vac_Hi_mmHg_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Vac_Hi_mmHg.TextChanged
        NotSaved()
    End Sub

    Private Sub TextBox_Vac_Zero_mmHg_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Vac_Zero_mmHg.TextChanged
        NotSaved()
    End Sub
    ''' <summary>
    ''' This dialog is shown modally and disposed after it closes, the same way as Calibrations2.
    ''' </summary>
    Private Sub Button_DGM_Orifice_Cal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DGM_Orifice_Cal.Click
        Dim myfrm As New Gammas_Del_H_abs
        myfrm.StartPosition = FormStartPosition.CenterScreen
        myfrm.ShowDialog()
        myfrm.Dispose()
    End Sub


#Region "Recording Delta_H for absolute psi"

    Private Sub Button_Record_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The counter and main valve are reset before b_Record is raised, so recording starts from
        ' a full countdown at 950.
        Do_Record("init")

        b_Record = True

    End Sub

    ''' <summary>
    ''' Keeps each main valve setting for 300 non-"init" calls, logs one line on the 301st, then
    ''' steps down by 5. From 950 the logged values run 950, 945, …, 300, 295. At 295 the value is
    ''' below 300, so recording stops after 132 lines unless raw Delta H falls below 234 first. Each
    ''' line is ",main,raw Delta H,Delta H in inches,bypass,Gs_Foo".
    ''' </summary>
    Public Sub Do_Record(ByVal sWhat2do As String)

        ' The Static locals keep the countdown between calls. Any argument other than "init"
        ' counts as one tick.
        Static iCount As Integer = 0
        Static myLine As String = ""

        If sWhat2do = "init" Then

            ' This assignment has no Try, so it needs TrackBar_Main.Maximum to be at least 950.
            TrackBar_Main.Value = 950
            iCount = 300
            ' The debug flag is set only around these Log_Events calls and is always left False
            ' afterwards, whatever it was before.
            Gb_Console_Debug_Mode = True
            Log_Events("New Event Log")
            Log_Events("Start - loging valves")
            Gb_Console_Debug_Mode = False

        Else

            If iCount <> 0 Then
                iCount -= 1
            Else
                'Append line
                myLine = "," & TrackBar_Main.Value & ","
                myLine = myLine & TextBox_Delta_H.Text & ","
                myLine = myLine & Label_Del_H_in.Text & ","
                myLine = myLine & TrackBar_Bypass.Value & ","

                ' An empty Gs_Foo is replaced by "0.0" in the global itself, so the last column is
                ' never blank.
                If Trim(Gs_Foo) = "" Then Gs_Foo = "0.0"
                myLine = myLine & Gs_Foo
                Gb_Console_Debug_Mode = True
                Log_Events(myLine)
                Gb_Console_Debug_Mode = False

                ' Toss out record if roll off occured
                If CDbl(TextBox_Delta_H.Text) < 234 Or TrackBar_Main.Value < 300 Then

                    ' This runs when raw Delta H is below 234 or the main valve is under 300. The
                    ' line just logged stays in the log.
                    b_Record = False
                    ' Checking OFF makes Timer1 pass Gb_Pump_Cal = False on its next tick while
                    ' the valve panel is enabled.
                    RadioButton_OFF.Checked = True

                    Exit Sub
                Else  ' Keep record data

                    Try
                        ' Stepping below TrackBar_Main.Minimum raises, and the Catch then ends
                        ' recording the same way the threshold check does.
                        TrackBar_Main.Value -= 5
                        iCount = 300

                    Catch ex As Exception

                        b_Record = False
                        RadioButton_OFF.Checked = True

                    End Try
                End If
            End If

        End If

    End Sub

#End Region

    Private Sub Label57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Timer1 compares TextBox_Protect with s_Password_Enable on each tick.
        TextBox_Protect.Text = "Valves"

    End Sub
    ''' <summary>
    ''' Marks the screen "not saved" once Load has filled it (b_Enable), so the changes made while
    ''' loading do not count.
    ''' </summary>
    Private Sub NotSaved()
        ' Button_Exit checks for a non-empty Label_Msg before asking whether to discard changes.
        If b_Enable Then Label_Msg.Text = "not saved"
    End Sub

    ''' <summary>
    ''' One thermocouple calibration point must be a number the table can hold (-4999 to 5000, see
    ''' Fill_in_Cal_Temperature_Pts). Shows its own message and returns False when it is not.
    ''' </summary>
    Private Function TC_Cal_Validation(ByVal sText As String, ByVal iPoint As Integer) As Boolean
        sText = Trim(sText)
        ' AndAlso means Val runs only on text that passed Is_a_Number. Both bounds are inclusive,
        ' so -4999 and 5000 pass but 5000.5 fails.
        If Is_a_Number(sText) AndAlso Val(sText) >= -4999 AndAlso Val(sText) <= 5000 Then Return True
        MsgBox("The thermocouple calibration point #" & iPoint & " must be a number between -4999 and 5000.")
        Return False
    End Function

    ''' <summary>
    ''' Fills the rest of the screen from the calibration table (Fill_in_Cal_Temperature_Pts does the
    ''' 11 temperature points): the 88 TC points, the pressure and vacuum points, cm3/pause and the
    ''' serial numbers and name. Baro, Delta P and Delta H are held in tenths, as the console streams
    ''' them; vacuum in whole mmHg; cm3/pause times 100000 as high * 10000 + low.
    ''' </summary>
    Private Sub Make_Screen_Nicer()
        ' Table entries 1 to 88 map one-to-one onto mButtons 1 to 88. Screen_2_Cal_Table reads
        ' them back the same way.
        For k As Integer = 1 To 88
            mButtons(k).Text = Gi_Calibration_Val_(k)
        Next
        TextBox_Baro_ADC.Text = Gi_Calibration_Val_(Gi_CAL_BARO_ADC)
        ' A stored 7600 shows as 760 in the box.
        TextBox_Baro_mmHg.Text = Gi_Calibration_Val_(Gi_CAL_BARO_mmHG) / 10
        TextBox_DeltaP_Hi_ADC.Text = Gi_Calibration_Val_(Gi_CAL_DELTA_P_POS_ADC)
        TextBox_DeltaP_Hi_cmH2O.Text = Gi_Calibration_Val_(Gi_CAL_DELTA_P_POS_mmH2O) / 10
        TextBox_DeltaP_Zero_ADC.Text = Gi_Calibration_Val_(Gi_CAL_DELTA_P_ZERO_ADC)
        TextBox_DeltaP_Zero_cmH2O.Text = Gi_Calibration_Val_(Gi_CAL_DELTA_P_ZERO_mmH2O) / 10
        TextBox_DeltaP_Lo_ADC.Text = Gi_Calibration_Val_(Gi_CAL_DELTA_P_NEG_ADC)
        TextBox_DeltaP_Lo_cmH2O.Text = Gi_Calibration_Val_(Gi_CAL_DELTA_P_NEG_mmH2O) / 10
        TextBox_DeltaH_Hi_ADC.Text = Gi_Calibration_Val_(Gi_CAL_DELTA_H_POS_ADC)
        TextBox_DeltaH_Hi_cmH2O.Text = Gi_Calibration_Val_(Gi_CAL_DELTA_H_POS_mmH2O) / 10
        TextBox_DeltaH_Zero_ADC.Text = Gi_Calibration_Val_(Gi_CAL_DELTA_H_ZERO_ADC)
        TextBox_DeltaH_Zero_cmH2O.Text = Gi_Calibration_Val_(Gi_CAL_DELTA_H_ZERO_mmH2O) / 10
        TextBox_Vac_Hi_ADC.Text = Gi_Calibration_Val_(Gi_CAL_VAC_HI_ADC)
        TextBox_Vac_Hi_mmHg.Text = Gi_Calibration_Val_(Gi_CAL_VAC_HI_mmHG)
        TextBox_Vac_Zero_ADC.Text = Gi_Calibration_Val_(Gi_CAL_VAC_LO_ADC)
        TextBox_Vac_Zero_mmHg.Text = Gi_Calibration_Val_(Gi_CAL_VAC_LO_mmHG)
        ' With high 12 and low 3456, the box shows (120000 + 3456) / 100000 = 1.23456.
        ' Screen_2_Cal_Table splits that back into 12 and 3456.
        TextBox_DGM_cm3_pause.Text = (Gi_Calibration_Val_(Gi_CAL_CM3_PAUSE_H) * 10000.0 + Gi_Calibration_Val_(Gi_CAL_CM3_PAUSE_L)) / 100000
        ' The serial numbers come from the globals, not the table. Save writes them back only from
        ' the text boxes.
        TextBox_Console_SN.Text = Trim(Gs_Console_Serial_Number)
        TextBox_DGM_A_SN.Text = Trim(Gs_DGM_Serial_Number)
        TextBox_User_Assigned_Console_Name.Text = Trim(Gs_User_Assigned_Console_Name)
    End Sub

    ''' <summary>
    ''' User mode: the pump and valves on this screen drive the console by hand. The trackbars start
    ''' where the valves were last set, and Timer1 hands them on to Trans_Valves.
    ''' </summary>
    Private Sub Set_Flow_Control_2_Manual()
        Pump_Trackbar_(True)
        Button_DGM_Orifice_Cal.Enabled = True
        ' Clamping avoids the exception a TrackBar raises for an out-of-range Value. A last-set
        ' PWM above Maximum shows as Maximum.
        TrackBar_Main.Value = Math.Max(TrackBar_Main.Minimum, Math.Min(TrackBar_Main.Maximum, Gi_PWM_Main))
        TrackBar_Bypass.Value = Math.Max(TrackBar_Bypass.Minimum, Math.Min(TrackBar_Bypass.Maximum, Gi_PWM_Bypass))
    End Sub

    ''' <summary>
    ''' Enables or disables the pump radios and both valve trackbars with their step buttons.
    ''' </summary>
    Private Sub Pump_Trackbar_(ByVal bEnable As Boolean)
        Panel_Pump_Cntl.Enabled = bEnable
        Panel_Valves_Controls.Enabled = bEnable
    End Sub
    ''' <summary>
    ''' Refreshes the live raw readings (the type 1 frames the facilitator asks for while
    ''' Gb_Alive_Calibration is set), hands the pump and valves on this screen to Trans_Valves in
    ''' user mode, and opens Save / Save To File / Restore once the enable password is typed in
    ''' TextBox_Protect.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Raw words of the channels Aux, Stack, Probe, Oven, Filter, Exit, DGM, Spare (see Get_TCs).
        Dim aTC_Word() As Integer = {0, 10, 8, 6, 4, 2, 0, 12, 14}

        ' Until b_Enable is set, ticks change nothing, so the live readings do not overwrite the
        ' screen while it is being filled.
        If Not b_Enable Then Exit Sub
        ' aTC_Word(0) is never read. TextBox_TC(1) shows Gi_Inbound(10), TextBox_TC(6) shows
        ' Gi_Inbound(0).
        For i As Integer = 1 To 8
            TextBox_TC(i).Text = Gi_Inbound(aTC_Word(i))
        Next
        TextBox_Baro.Text = Gi_Inbound(IB_ADC_BARO)
        TextBox_Delta_P.Text = Gi_Inbound(IB_ADC_DELTA_P)
        TextBox_Delta_H.Text = Gi_Inbound(IB_ADC_DELTA_H)
        TextBox_Vac_A.Text = Gi_Inbound(IB_ADC_VAC)
        ' Do_Record logs this label's text as the inches column.
        Label_Del_H_in.Text = Format4Two(Conv_mm2in(Gd_Delta_H))
        Label_Main.Text = TrackBar_Main.Value
        Label_By_Pass.Text = TrackBar_Bypass.Value

        ' In read-only mode this panel is disabled, so the screen leaves the *_Cal globals alone.
        If Panel_Valves_Controls.Enabled Then
            Gi_PWM_Main_Cal = TrackBar_Main.Value
            Gi_PWM_Bypass_Cal = TrackBar_Bypass.Value
            Gb_Pump_Cal = RadioButton_ON.Checked
            ' Both values are rewritten on every tick while the panel is enabled. Button_Exit
            ' returns both to 0 after stopping the timer.
            Gi_Audit_Cal_Manual_Control = 4
            Gi_Alive_TX_Cal_n_Audit = 5
        End If

        ' This code never disables Panel_Enable again, so it stays open after the text changes.
        If TextBox_Protect.Text = s_Password_Enable Then Panel_Enable.Enabled = True
    End Sub

    ''' <summary>
    ''' One handler covers the two serial numbers, the cm3/pause box and the console name.
    ''' </summary>
    Private Sub TextBox_Console_SN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Console_SN.TextChanged, TextBox_DGM_A_SN.TextChanged, TextBox_DGM_cm3_pause.TextChanged, TextBox_User_Assigned_Console_Name.TextChanged
        NotSaved()
    End Sub

    ''' <summary>
    ''' Copies the screen into the calibration table and the serial numbers, the reverse of
    ''' Fill_in_Cal_Temperature_Pts and Make_Screen_Nicer. The Gammas_Del_H_abs slots stay as they are.
    ''' </summary>
    Private Sub Screen_2_Cal_Table()
        ' K is a Long so cm3/pause times 100000 does not overflow before it is split.
        Dim K As Long

        For i As Integer = 1 To 88
            ' Val of empty or non-numeric text gives 0, so a blank button stores 0.
            Gi_Calibration_Val_(i) = CInt(Val(mButtons(i).Text))
        Next
        ' Negative temperature points are kept plus 10000 (see Fill_in_Cal_Temperature_Pts).
        TextBox_Cal_Pts = ControlArrayUtils.getControlArray(Me, "TextBox_Calib_pt_", "")
        ' With the existing offset rule, an entry of -40 is stored as 9960.
        For i As Integer = 1 To 11
            Gi_Calibration_Val_(Gi_CAL_TC_TEMP_PT_1 + i - 1) = CInt(Val(TextBox_Cal_Pts(i).Text))
            If Gi_Calibration_Val_(Gi_CAL_TC_TEMP_PT_1 + i - 1) < 0 Then Gi_Calibration_Val_(Gi_CAL_TC_TEMP_PT_1 + i - 1) += 10000
        Next
        Gi_Calibration_Val_(Gi_CAL_BARO_ADC) = CInt(Val(TextBox_Baro_ADC.Text))
        ' CInt rounds half to even, so 760.25 becomes 7602.5 and is stored as 7602.
        Gi_Calibration_Val_(Gi_CAL_BARO_mmHG) = CInt(Val(TextBox_Baro_mmHg.Text) * 10)
        Gi_Calibration_Val_(Gi_CAL_DELTA_P_POS_ADC) = CInt(Val(TextBox_DeltaP_Hi_ADC.Text))
        Gi_Calibration_Val_(Gi_CAL_DELTA_P_POS_mmH2O) = CInt(Val(TextBox_DeltaP_Hi_cmH2O.Text) * 10)
        Gi_Calibration_Val_(Gi_CAL_DELTA_P_ZERO_ADC) = CInt(Val(TextBox_DeltaP_Zero_ADC.Text))
        Gi_Calibration_Val_(Gi_CAL_DELTA_P_ZERO_mmH2O) = CInt(Val(TextBox_DeltaP_Zero_cmH2O.Text) * 10)
        Gi_Calibration_Val_(Gi_CAL_DELTA_P_NEG_ADC) = CInt(Val(TextBox_DeltaP_Lo_ADC.Text))
        Gi_Calibration_Val_(Gi_CAL_DELTA_P_NEG_mmH2O) = CInt(Val(TextBox_DeltaP_Lo_cmH2O.Text) * 10)
        Gi_Calibration_Val_(Gi_CAL_DELTA_H_POS_ADC) = CInt(Val(TextBox_DeltaH_Hi_ADC.Text))
        Gi_Calibration_Val_(Gi_CAL_DELTA_H_POS_mmH2O) = CInt(Val(TextBox_DeltaH_Hi_cmH2O.Text) * 10)
        Gi_Calibration_Val_(Gi_CAL_DELTA_H_ZERO_ADC) = CInt(Val(TextBox_DeltaH_Zero_ADC.Text))
        Gi_Calibration_Val_(Gi_CAL_DELTA_H_ZERO_mmH2O) = CInt(Val(TextBox_DeltaH_Zero_cmH2O.Text) * 10)
        Gi_Calibration_Val_(Gi_CAL_VAC_HI_ADC) = CInt(Val(TextBox_Vac_Hi_ADC.Text))
        Gi_Calibration_Val_(Gi_CAL_VAC_HI_mmHG) = CInt(Val(TextBox_Vac_Hi_mmHg.Text))
        Gi_Calibration_Val_(Gi_CAL_VAC_LO_ADC) = CInt(Val(TextBox_Vac_Zero_ADC.Text))
        Gi_Calibration_Val_(Gi_CAL_VAC_LO_mmHG) = CInt(Val(TextBox_Vac_Zero_mmHg.Text))
        ' An entry of 1.23456 gives K = 123456, so the high part is 12 (integer division) and the
        ' low part is 3456 (Mod).
        K = CLng(Val(TextBox_DGM_cm3_pause.Text) * 100000)
        Gi_Calibration_Val_(Gi_CAL_CM3_PAUSE_H) = K \ 10000
        Gi_Calibration_Val_(Gi_CAL_CM3_PAUSE_L) = K Mod 10000
    End Sub

    ''' <summary>
    ''' Sends the table to the console ("C", sent by the TX service) and keeps Gs_Cal_String, the
    ''' console's copy that the other screens load from, in step with it.
    ''' </summary>
    Private Sub Button_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Save.Click
        ' b_Saving blocks re-entry while a save is under way.
        If b_Saving Then Exit Sub
        ' When validation fails, neither the table nor the globals change.
        If Not Validate_() Then Exit Sub
        b_Saving = True
        ' The table and serial globals are updated before Wait_4_Tx. If it returns False, they
        ' still hold the screen values but Label_Msg keeps "not saved".
        Screen_2_Cal_Table()
        Gs_Console_Serial_Number = TextBox_Console_SN.Text
        Gs_DGM_Serial_Number = TextBox_DGM_A_SN.Text
        Gs_User_Assigned_Console_Name = TextBox_User_Assigned_Console_Name.Text
        If Wait_4_Tx() Then
            Gs_Cal_String_TX = Cal_String_TX()
            Gb_TX_Cal = True
            ' The new string replaces only the leading part of Gs_Cal_String and keeps the rest.
            ' With 500 characters and a 400-character TX string, characters 401 to 500 stay. Mid
            ' gives "" when the TX string is the longer one.
            Gs_Cal_String = Gs_Cal_String_TX & Mid(Gs_Cal_String, Len(Gs_Cal_String_TX) + 1)
            ' Clearing both markers lets Button_Exit leave without asking.
            Label_Msg.Text = ""
            Gb_Calibaration_Changed = False
        End If
        b_Saving = False
    End Sub

    Private Sub Button_Restore_To_File_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Restore_To_File.Click
        If Not Validate_() Then Exit Sub
        ' The table is updated from the screen even when the dialog is then cancelled.
        Screen_2_Cal_Table()
        dlgSaveFile.DefaultExt = "txt"
        dlgSaveFile.InitialDirectory = Gs_Working_Path_Name
        If dlgSaveFile.ShowDialog() = DialogResult.OK Then
            ' The serial numbers come from the text boxes, so unsaved edits reach the file without
            ' changing the Gs_ globals.
            Save_Calibrations(dlgSaveFile.FileName, TextBox_Console_SN.Text, TextBox_DGM_A_SN.Text, TextBox_User_Assigned_Console_Name.Text)
        End If
    End Sub

    Private Sub Button_Restore_From_File_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Restore_From_File.Click
        dlgOpenFile.InitialDirectory = Gs_Working_Path_Name
        If dlgOpenFile.ShowDialog() = DialogResult.OK Then Restore_From_File(dlgOpenFile.FileName)
    End Sub

    ''' <summary>
    ''' Reads a table written by Save_Calibrations back onto the screen (not yet saved to the
    ''' console). The file CRC in the header must match the lines below it.
    ''' </summary>
    Friend Sub Restore_From_File(ByVal sFileName As String)
        ' iLines starts at 0, so sLineRead(1) receives the header line.
        Dim iLines, iNdx As Integer
        Dim sBody As String = ""
        Dim sSN(3) As String

        Try
            Using sr As New System.IO.StreamReader(sFileName)
                ' And evaluates both sides. Reading stops at end of file or after MAX_CAL_LINE
                ' lines, whichever comes first.
                Do While Not sr.EndOfStream And iLines < MAX_CAL_LINE
                    iLines += 1
                    sLineRead(iLines) = sr.ReadLine()
                Loop
            End Using
        Catch ex As Exception
            MsgBox("Error reading file " & sFileName & vbNewLine & ex.Message)
            Exit Sub
        End Try
        ' The CRC is computed over every line after the header, each followed by vbNewLine, so
        ' line endings count toward the checksum.
        For i As Integer = 2 To iLines
            sBody = sBody & sLineRead(i) & vbNewLine
        Next
        ' The header must contain both "Calibration Table" and the CRC between backslashes;
        ' failing either leaves the screen untouched.
        If InStr(sLineRead(1), "Calibration Table") = 0 Or InStr(sLineRead(1), "File CRC:\" & Cal_File_CRC(sBody) & "\") = 0 Then
            MsgBox("File " & sFileName & " is not a calibration table, or it has been changed.")
            Exit Sub
        End If
        ' Each line: the entry number (index - 1) right-aligned in 3, then from column 41 the value.
        For i As Integer = 2 To iLines
            ' A line starting "  5" with "7600" from column 41 sets Gi_Calibration_Val_(6) = 7600.
            iNdx = CInt(Val(Strings.Left(sLineRead(i), 3))) + 1
            Select Case iNdx
                ' Entries in the serial-number range are kept as text. The Gi_CAL_CONSOLE_SN entry
                ' goes to sSN(1), and the next ones follow in order.
                Case Gi_CAL_CONSOLE_SN To Gi_CAL_USER_DEFINED_CONSOLE_NAME
                    sSN(iNdx - Gi_CAL_CONSOLE_SN + 1) = Mid(sLineRead(i), 41)
                Case Else
                    Gi_Calibration_Val_(iNdx) = CInt(Val(Mid(sLineRead(i), 41)))
            End Select
        Next
        ' The temperature points are filled first and the rest of the screen second. Their
        ' TextChanged handlers also call NotSaved once b_Enable is set.
        Fill_in_Cal_Temperature_Pts()
        Make_Screen_Nicer()
        ' The restored serial numbers go only into the boxes. The Gs_ globals change on Save.
        TextBox_Console_SN.Text = sSN(1)
        TextBox_DGM_A_SN.Text = sSN(2)
        TextBox_User_Assigned_Console_Name.Text = sSN(3)
        NotSaved()
    End Sub

    ''' <summary>
    ''' Captures the form with DrawToBitmap (the user32/gdi32 screen copy does not exist under Mono)
    ''' and prints it, as Audit_Print does.
    ''' </summary>
    Private Sub Button_Print_Screen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Print_Screen.Click
        ' Refreshing first makes pending paints reach the bitmap.
        Me.Refresh()
        m_PrintBitmap = New Bitmap(Me.ClientSize.Width, Me.ClientSize.Height)
        Draw_To_Bitmap(Me, m_PrintBitmap, 0, 0)
        Try
            ' A new PrintDocument is assigned to the WithEvents field each time, so
            ' m_PrintDocument_PrintPage handles it. Print raises PrintPage, which draws
            ' m_PrintBitmap.
            m_PrintDocument = New Drawing.Printing.PrintDocument
            ' PrintDocument margins are in hundredths of an inch. OriginAtMargins puts the page
            ' origin at those margins.
            m_PrintDocument.DefaultPageSettings.Margins.Left = 50
            m_PrintDocument.OriginAtMargins = True
            m_PrintDocument.Print()
        Catch ex As System.Exception
            MsgBox("Recoverable Error: There is no default printer found. Use Windows to set up default printer, then try to print again.")
        End Try
    End Sub

    Private Sub m_PrintDocument_PrintPage(ByVal sender As Object, ByVal e As Drawing.Printing.PrintPageEventArgs) Handles m_PrintDocument.PrintPage
        e.Graphics.DrawImage(m_PrintBitmap, 0, 0)
        ' The capture always fits on a single page.
        e.HasMorePages = False
    End Sub

    ''' <summary>
    ''' Leaves the screen (the only way out: it has no control box). Stops the raw readings ("X")
    ''' and the manual valve control, after asking when changes were not saved.
    ''' </summary>
    Private Sub Button_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Exit.Click
        ' Unsaved edits set Label_Msg, so either marker triggers the question. Answering No keeps
        ' the screen open.
        If Label_Msg.Text <> "" Or Gb_Calibaration_Changed Then
            If MsgBoxResult.No = MsgBox("Do you want to discard changes that you made on this screen?", MsgBoxStyle.YesNo) Then Exit Sub
        End If
        ' The timer stops first so no later tick can set the manual control values again after
        ' they are zeroed below.
        Timer1.Enabled = False
        Gb_Alive_Calibration = False
        Gb_Calibaration_Changed = False
        Gi_Alive_TX_Cal_n_Audit = 0
        Gi_Audit_Cal_Manual_Control = 0
        Main_Focus()
        ' Close, not Dispose: a modal dialog that disposes itself leaves its owner disabled under Mono.
        Close()
    End Sub
End Class
