Partial Public Class Calibrations
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Disables every editing control and hides Save and Restore, so the screen can only be viewed
    ''' and left through Exit.
    ''' </summary>
    Private Sub Read_Only_Mode()

        Dim i As Integer

        ' turn off button
        For i = 1 To 117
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
        Pump_Trackbar_(False)
        TextBox_Vac_Zero_ADC.Enabled = False
        TextBox_Vac_Zero_ADC.Enabled = False
        TextBox_Vac_Hi_ADC.Enabled = False
        TextBox_Vac_Hi_mmHg.Enabled = False
        TextBox_User_Assigned_Console_Name.Enabled = False

        Button_Restore_From_File.Visible = False
        Button_Save.Visible = False
        Button_Exit.Text = "EXIT"

    End Sub

    ''' <summary>
    ''' Each capture button copies the live reading text into its stored calibration field and marks
    ''' the screen unsaved. No parsing or range check happens here.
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
    ''' The LO button fills the Zero field for Delta H.
    ''' </summary>
    Private Sub Button_Delta_H_LO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Delta_H_LO.Click
        TextBox_DeltaH_Zero_ADC.Text = TextBox_Delta_H.Text
        NotSaved()
    End Sub

    Private Sub Button_Delta_H_HI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Delta_H_HI.Click
        TextBox_DeltaH_Hi_ADC.Text = TextBox_Delta_H.Text
        NotSaved()
    End Sub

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
    ''' Clicking the label does the same as clicking its radio button.
    ''' </summary>
    Private Sub Label_Pump_ON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Pump_ON.Click
        RadioButton_ON.Checked = True
    End Sub

    Private Sub Label_Pump_OFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Pump_OFF.Click
        RadioButton_OFF.Checked = True
    End Sub

    ''' <summary>
    ''' TrackBar.Value throws when set outside Minimum..Maximum. The empty Catch makes a step past
    ''' either end leave the valve where it was.
    ''' </summary>
    Private Sub Button_Bypass_UU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Bypass_UU.Click
        Try
            TrackBar_Bypass.Value += PW_DELAY
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button_Bypass_U_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Bypass_U.Click
        Try
            TrackBar_Bypass.Value += 1
        Catch ex As Exception

        End Try
    End Sub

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
            TrackBar_Bypass.Value -= PW_DELAY
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button_Main_UU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Main_UU.Click
        Try
            TrackBar_Main.Value += PW_DELAY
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
            TrackBar_Main.Value -= PW_DELAY
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button_2nd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_2nd.Click
        ' This opens modally, so this screen stays blocked until Calibrations2 is closed.
        Dim myfrm As New Calibrations2
        myfrm.StartPosition = FormStartPosition.CenterScreen
        myfrm.ShowDialog()

    End Sub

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
    Private Sub Button_DGM_Orifice_Cal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DGM_Orifice_Cal.Click
        Dim myfrm As New Gammas_Del_H_abs
        myfrm.StartPosition = FormStartPosition.CenterScreen
        myfrm.ShowDialog()
    End Sub


#Region "Recording Delta_H for absolute psi"

    Private Sub Button_Record_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The init call resets the static countdown and the valve start point before the recording
        ' flag is raised.
        Do_Record("init")

        b_Record = True

    End Sub

    ''' <summary>
    ''' Runs the automated sweep. "init" puts the main valve at 950 and arms a countdown of 300
    ''' calls. Every later call counts down, and at zero it logs one line and then either steps the
    ''' main valve down by 5 or ends the run.
    ''' </summary>
    Public Sub Do_Record(ByVal sWhat2do As String)

        ' Static locals keep their values between calls. Only "init" resets them, so a new run
        ' must start with "init".
        Static iCount As Integer = 0
        Static myLine As String = ""

        If sWhat2do = "init" Then

            TrackBar_Main.Value = 950
            iCount = 300
            ' The debug flag is set only around these Log_Events calls and cleared right after
            ' them.
            Gb_Console_Debug_Mode = True
            Log_Events("New Event Log")
            Log_Events("Start - loging valves")
            Gb_Console_Debug_Mode = False

        Else

            ' With a count of 300 and a step of 5, a run from 950 logs at 950, 945, and so on. It
            ' lets 300 calls pass between log lines.
            If iCount <> 0 Then
                iCount -= 1
            Else
                'Append line
                myLine = "," & TrackBar_Main.Value & ","
                myLine = myLine & TextBox_Delta_H.Text & ","
                myLine = myLine & Label_Del_H_in.Text & ","
                myLine = myLine & TrackBar_Bypass.Value & ","

                ' A blank Gs_Foo is written back as "0.0", so the last column is never empty. This
                ' also changes the shared value.
                If Trim(Gs_Foo) = "" Then Gs_Foo = "0.0"
                myLine = myLine & Gs_Foo
                Gb_Console_Debug_Mode = True
                ' The line is logged before the stop test, so the final line of a run is the
                ' reading that ended it.
                Log_Events(myLine)
                Gb_Console_Debug_Mode = False

                ' Toss out record if roll off occured
                If CDbl(TextBox_Delta_H.Text) < 234 Or TrackBar_Main.Value < 300 Then

                    b_Record = False
                    RadioButton_OFF.Checked = True

                    Exit Sub
                Else  ' Keep record data

                    ' If the step of 5 would leave the trackbar range, the setter throws and the
                    ' run stops the same way as a roll-off.
                    Try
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
        TextBox_Protect.Text = "Valves"

    End Sub
    ''' <summary>
    ''' Marks the screen "not saved" once Load has filled it (b_Enable), so the changes made while
    ''' loading do not count.
    ''' </summary>
    Private Sub NotSaved()
        If b_Enable Then Label_Msg.Text = "not saved"
    End Sub

    ''' <summary>
    ''' One thermocouple calibration point must be a number the table can hold (-4999 to 5000, see
    ''' Fill_in_Cal_Temperature_Pts). Shows its own message and returns False when it is not.
    ''' </summary>
    Private Function TC_Cal_Validation(ByVal sText As String, ByVal iPoint As Integer) As Boolean
        sText = Trim(sText)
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
        For k As Integer = 1 To 88
            mButtons(k).Text = Gi_Calibration_Val_(k)
        Next
        TextBox_Baro_ADC.Text = Gi_Calibration_Val_(Gi_CAL_BARO_ADC)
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
        TextBox_DGM_cm3_pause.Text = (Gi_Calibration_Val_(Gi_CAL_CM3_PAUSE_H) * 10000.0 + Gi_Calibration_Val_(Gi_CAL_CM3_PAUSE_L)) / 100000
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
End Class
