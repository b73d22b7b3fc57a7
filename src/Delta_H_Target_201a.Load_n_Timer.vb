' Lets the operator review the inputs for a Delta H target, recompute the target on a timer and
' save it to the run profile. On load, the text boxes are filled from Gs_Run_Profile and Init_Page
' sets the unit labels for English or metric. Each Timer1 tick then validates the inputs, converts
' them to English units, calls Del_H_Target_201a_Equations.Cal and reads its results back from the
' Gs_201a_* globals. During a paused or running program, the live check boxes copy instrument
' readings into the inputs at the end of each tick, so the next tick computes with them. Accept
' writes the inputs and results back to the profile and saves it, while Cancel closes without
' saving.
Partial Public Class Delta_H_Target_201a
    Inherits System.Windows.Forms.Form


    Private Sub Delta_H_Target_201a_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads the calibration values before any field is filled.
        Load_All_Cal_Values_From_String(Gs_Cal_String)

        ' PM10 is chosen only for an exact "PM10" match. Any other stored value, including empty,
        ' selects PM2.5.
        If Gs_Run_Profile(PRO_201A_PM_TYPE) = "PM10" Then
            RadioButton_PM10.Checked = True
        Else
            RadioButton_PM25.Checked = True
        End If

        ' In English units the inH2O target box is shown on its own, so the extra metric target
        ' label and its unit are hidden.
        If Gb_English_Unit = True Then
            Label_Delta_H_Target.Visible = False
            Label_Uint_Delta_H_Target.Visible = False
            TextBox_Abs_Stack_Pressure.Text = Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE)   '  " Abs. Stack Pressure    inHg"
        Else
            Label_Delta_H_Target.Visible = True
            Label_Uint_Delta_H_Target.Visible = True
            TextBox_Abs_Stack_Pressure.Text = Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE)  '   " Abs. Stack Pressure    mmHG"
        End If

        TextBox_CO2.Text = Gs_Run_Profile(PRO_CO2)                             '6	3-pt Dry_CO2 (%)
        TextBox_O2.Text = Gs_Run_Profile(PRO_O2)                              '7	3-pt_Dry_O2 (%)
        ' The profile stores moisture as a fraction, and the screen shows it as a percent. For
        ' example, a Bws of 0.1 becomes 10.
        TextBox_Moisture_Content.Text = Val(Gs_Run_Profile(PRO_NOZZLE_BWS)) * 100#     '86	Bws_Target 
        TextBox_P_Bar.Text = Gs_Run_Profile(PRO_P_BAR)                          '141 Pbar_Used
        TextBox_Pg_Static.Text = Gs_Run_Profile(PRO_PG_STATIC)                      '142  Pg_Static_U
        TextBox_DGM_Del_H_Abs.Text = Gs_Run_Profile(PRO_201A_METER_DEL_H_ABS)             '147 Delta_H_Abs.
        TextBox_Sqr_Delta_P_Avg_NATIVE.Text = Trim(Gs_Run_Profile(PRO_SQR_DEL_P_AVG_NATIVE))     '24 Square_Root_Delta_P_Avg
        TextBox_Cp.Text = Gs_Run_Profile(PRO_CP)                              '76 Cp
        TextBox_TM_.Text = Gs_Run_Profile(PRO_NATIVE_201A_METER_TEMP_USED)                            '148

        TextBox_TS_.Text = Gs_Run_Profile(PRO_NATIVE_STACK_TEMP)                             '77  Avg Stack Temp 
        ' Absolute temperatures are derived from the native ones by adding 459.67 for Rankine or
        ' 273.15 for Kelvin. For example, 212 °F gives 671.67 and 100 °C gives 373.15 before
        ' formatting.
        Try
            TextBox_TS_.Text = Trim(TextBox_TS_.Text)
            If Gb_English_Unit = True Then
                TextBox_TS_Abs.Text = Format4One(Val(TextBox_TS_.Text) + 459.67)
                TextBox_TM_Abs.Text = Format4One(Val(TextBox_TM_.Text) + 459.67)
            Else
                TextBox_TS_Abs.Text = Format4One(Val(TextBox_TS_.Text) + 273.15)
                TextBox_TM_Abs.Text = Format4One(Val(TextBox_TM_.Text) + 273.15)
            End If
        Catch ex As Exception

        End Try
        ' The first-point Delta P is the first field taken out of the profile's
        ' first-traverse-point entry.
        TextBox_Delta_P_1.Text = Extract_Dp_n_Temperature_Val_(Gs_Run_Profile(PRO_DEL_P_TP1), 1) '26 Delta_P_first
        TextBox_Delta_P_Avg.Text = Gs_Run_Profile(PRO_DEL_P_AVG)                      '25  Delta_P_Squared_Avg

        TextBox_Md_Dry.Text = Md_Dry_From_Profile()

        ' The slot order here sets the order in which Timer1_Tick colors required fields. The loop
        ' there runs up to i_VALIDATE_MAX.
        Validate_TextBox(0) = TextBox_CO2
        Validate_TextBox(1) = TextBox_O2
        Validate_TextBox(2) = TextBox_Moisture_Content
        Validate_TextBox(3) = TextBox_P_Bar
        Validate_TextBox(4) = TextBox_Pg_Static
        Validate_TextBox(5) = TextBox_Cp
        Validate_TextBox(6) = TextBox_DGM_Del_H_Abs
        Validate_TextBox(7) = TextBox_TM_
        Validate_TextBox(8) = TextBox_TS_


        ' Unit labels are set after the values are filled, using the same Gb_English_Unit flag
        ' that picked the absolute-temperature offsets above.
        Init_Page()

        If Gs_Run_Profile(PRO_201A_PM_TYPE) = "PM10" Then
            RadioButton_PM10.Checked = True
        Else
            RadioButton_PM25.Checked = True
        End If

        '' Check Program Mode
        If Gs_Console_Mode = "MODE_PAUSED" Or Gs_Console_Mode = "MODE_RUNNING" Then
            ' The live check boxes appear only while the console is paused or running.
            ' Button_Accept2 is relabelled and resized here, but Timer1_Tick still enables or
            ' disables it on every tick.
            CheckBox_Pbar_Live.Visible = True
            CheckBox_Meter_Temp_Live.Visible = True
            CheckBox_Stack_Temp_Live.Visible = True
            CheckBox_Delta_P_Live.Visible = True
            Button_Accept2.Text = "Use New Target Delta-H"
            Button_Accept2.Size = New Size(201, 28)
            Button_Accept2.Location = New Point(719, 519)
            Button_Accept2.Enabled = True

        Else
            ''The program is no longer in running mode, hide all live check boxes and show all the value in the profile.
            CheckBox_Pbar_Live.Visible = False
            ' Outside a run, no live readings are offered. The temperature boxes are reset to the
            ' profile's values even though they were already filled above.
            CheckBox_Meter_Temp_Live.Visible = False
            CheckBox_Stack_Temp_Live.Visible = False
            CheckBox_Delta_P_Live.Visible = False
            Label_Not_Avg.Visible = False
            Label_Not_Average.Visible = False
            Label_Not_Avg2.Visible = False
            TextBox_TS_.Text = Gs_Run_Profile(PRO_NATIVE_STACK_TEMP)             '77  Avg Stack Temp 
            TextBox_TM_.Text = Gs_Run_Profile(PRO_NATIVE_201A_METER_TEMP_USED)

        End If

    End Sub

    ''' <summary>
    ''' Sets every unit label to inches, °F/°R and lb/lb-mole, or to millimetres, °C/°K and
    ''' g/g-mole. It also shows the extra LPM flow labels only in metric.
    ''' </summary>
    Sub Init_Page()

        If Gb_English_Unit = True Then

            Label_Unit_Pbar.Text = "inHg"
            Label_Unit_Pg_Static.Text = "inH20"
            Label_Unit_Delta_H_Abs.Text = "inH2O"
            Label_Unit_Meter_Temp.Text = "°F"
            Label_Unit_Avg_Stack_Temp.Text = "°F"
            Label_Unit_Avg_Stack_Temp_Abs0.Text = "°R"
            Label_Unit_Avg_Meter_Temp_Abs0.Text = "°R"
            Label_Unit_Delta_P_1st.Text = "inH2O"
            Label_Unit_Avg_Delta_P.Text = "inH2O"
            Label_Unit_Md.Text = "lb/lb-mole"
            Label_Unit_Mw.Text = "lb/lb-mole"
            Label_Unit_Ps.Text = "inHg"
            Label_Unit_Velocity.Text = "ft/sec."
            Label_Unit_Qs_1.Text = "ft3/min"
            Label_Uint_Delta_H_Target.Text = "inH2O"
            Label_Unit_Qs_or.Visible = False
            Label_Qs_LPM.Visible = False
            Label_Unit_Qs_2.Visible = False

        Else
            Label_Unit_Pbar.Text = "mmHg"
            Label_Unit_Pg_Static.Text = "mmH20"
            Label_Unit_Delta_H_Abs.Text = "mmH2O"
            Label_Unit_Meter_Temp.Text = "°C"
            Label_Unit_Avg_Stack_Temp.Text = "°C"
            Label_Unit_Avg_Stack_Temp_Abs0.Text = "°K"
            Label_Unit_Avg_Meter_Temp_Abs0.Text = "°K"
            Label_Unit_Delta_P_1st.Text = "mmH2O"
            Label_Unit_Avg_Delta_P.Text = "mmH2O"
            Label_Unit_Md.Text = "g/g-mole"
            Label_Unit_Mw.Text = "g/g-mole"
            Label_Unit_Ps.Text = "mmHg"
            Label_Unit_Velocity.Text = "m/sec."
            Label_Unit_Qs_1.Text = "m3/min"
            Label_Uint_Delta_H_Target.Text = "mmH2O"
            Label_Unit_Qs_or.Visible = True
            Label_Qs_LPM.Visible = True
            Label_Unit_Qs_2.Visible = True
        End If

    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' The magenta AVG color marks whichever flow value was chosen as Qs used. The gray BAD
        ' color marks values that do not apply to the selected PM type.
        Dim c_COLOR_GOOD As Color = Color.Black
        Dim c_COLOR_BAD As Color = Color.Gray
        Dim c_COLOR_AVG As Color = Color.FromArgb(192, 0, 192)
        Dim c_COLOR_VELOMETER_USED As Color = Color.Black

        Dim d_Velocity_Avg As Double
        Dim d_N As Double

        Dim d_Md_Dry As Double
        Dim d_Md_Wet As Double
        Dim d_Bws As Double
        Dim d_Moisture As Double
        Dim d_Pg As Double
        Dim d_O2 As Double
        Dim d_Qs_Used As Double
        Dim d_Ts_Abs As Double
        Dim d_TM_Abs As Double
        Dim d_Ts_Abs_K As Double
        Dim d_TM_Abs_K As Double
        Dim d_Delta_H_Abs As Double
        Dim d_Pbar As Double
        Dim d_Pbar_Input As Double

        ' A box is shown as required when it is blank or evaluates to zero. This is only a color
        ' change: a Pg static of "0", as set by the auto fill, is flagged but still used in the
        ' calculation.
        For i = 0 To i_VALIDATE_MAX - 1
            Try
                ' d_N is a Double, so Val's result is not rounded. An entry such as 0.3 is not
                ' counted as zero.
                d_N = Val(Validate_TextBox(i).Text)
            Catch ex As Exception
                d_N = 0
            End Try
            If Trim(Validate_TextBox(i).Text) = "" Or d_N = 0 Then
                Validate_TextBox(i).BackColor = c_Color_Required
            Else
                Validate_TextBox(i).BackColor = c_Color_Input
            End If
        Next

        '' Input cores
        If Trim(TextBox_P_Bar.Text) = "" Or Trim(TextBox_Pg_Static.Text) = "" Then
            ' The calculation stops only when barometric or static pressure is blank. The other
            ' blank inputs go on as zero through Val.
            Exit Sub
        End If
        ' The absolute temperatures are recomputed on every tick because the live check boxes may
        ' have changed the native temperatures since the last tick.
        Try
            If Gb_English_Unit = True Then
                TextBox_TS_Abs.Text = Format4One(Val(TextBox_TS_.Text) + 459.67)
                TextBox_TM_Abs.Text = Format4One(Val(TextBox_TM_.Text) + 459.67)
                d_Pbar_Input = Val(TextBox_P_Bar.Text)
            Else
                TextBox_TS_Abs.Text = Format4One(Val(TextBox_TS_.Text) + 273.15)
                TextBox_TM_Abs.Text = Format4One(Val(TextBox_TM_.Text) + 273.15)
                ' The Kelvin values are kept only for the metric velocity formula below.
                ' d_Pbar_Input is converted to inches in both branches.
                d_Ts_Abs_K = Val(Format4One(TextBox_TS_Abs.Text))
                d_TM_Abs_K = Val(Format4One(TextBox_TM_Abs.Text))
                d_Pbar_Input = Conv_mm2in(Val(TextBox_P_Bar.Text))
            End If
        Catch ex As Exception
            Exit Sub
        End Try

        '' Calc
        If Is_a_Number(TextBox_Md_Dry.Text) = True And Is_a_Number(TextBox_Moisture_Content.Text) = True Then

            Try
                ' Bws is rounded through its displayed text, so the value passed to Cal is the
                ' two-place fraction shown. For example, 10 gives 0.10.
                Label_Bws.Text = Format4Two(Val(TextBox_Moisture_Content.Text) / 100.0)
                d_Bws = Val(Label_Bws.Text)
            Catch ex As Exception
                Label_Bws.Text = "-?-"
            End Try

            Try

                If Gb_English_Unit = True Then
                    d_Ts_Abs = Val(TextBox_TS_Abs.Text)
                    d_TM_Abs = Val(TextBox_TM_Abs.Text)
                    d_Delta_H_Abs = Val(TextBox_DGM_Del_H_Abs.Text)
                    d_Pbar = Val(TextBox_P_Bar.Text)
                    d_Pg = Val(TextBox_Pg_Static.Text)
                Else
                    ' Cal always receives English units. Metric temperatures go through Conv_C2F
                    ' and then +459.67, so 100 °C is passed as Rankine, and pressures and Delta H@
                    ' go through Conv_mm2in.
                    d_Ts_Abs = Val(Format4One(Conv_C2F(Val(TextBox_TS_.Text)) + 459.67))
                    d_TM_Abs = Val(Format4One(Conv_C2F(Val(TextBox_TM_.Text)) + 459.67))
                    d_Delta_H_Abs = Conv_mm2in(Val(TextBox_DGM_Del_H_Abs.Text))
                    d_Pbar = Conv_mm2in(Val(TextBox_P_Bar.Text))
                    d_Pg = Conv_mm2in(Val(TextBox_Pg_Static.Text))
                End If
            Catch ex As Exception
            End Try

            d_Md_Dry = Val(TextBox_Md_Dry.Text)
            d_Moisture = Val(TextBox_Moisture_Content.Text)

            ' Val returns 0 for non-numeric text rather than throwing, so the fallback O2 of 18
            ' applies only if the call itself fails.
            Try
                d_O2 = Val(TextBox_O2.Text)
            Catch ex As Exception
                d_O2 = 18
                TextBox_O2.Text = "18"
            End Try

            Try
                ' Cal returns nothing directly. Its results are read from the Gs_201a_* strings
                ' and Gd_201a_Qs_Used right after the call. If Cal throws, the outputs keep the
                ' text from the previous tick.
                Call Del_H_Target_201a_Equations.Cal(Gs_Run_Profile(PRO_201A_PM_TYPE), d_Md_Dry, d_Bws, d_Pbar, d_Pg, d_Ts_Abs, d_TM_Abs, d_O2, d_Delta_H_Abs)
                TextBox_Md_Wet.Text = Gs_201a_Mw
                d_Md_Wet = Val(Gs_201a_Mw)
                If Gb_English_Unit = True Then
                    TextBox_Abs_Stack_Pressure.Text = Gs_201a_Ps
                Else
                    TextBox_Abs_Stack_Pressure.Text = Gs_201a_Ps
                End If
                TextBox_Viscosity.Text = Gs_201a_us
                Label_Cunningham.Text = Gs_201a_Cunningham
                Label_D50LL.Text = Gs_201a_D50LL
                Label_D50T.Text = Gs_201a_D50T
                Label_Qs.Text = Gs_201a_Qs
                Label_Nre.Text = Gs_201a_Nre
                Label_Qiv_1.Text = Gs_201a_iv1
                Label_Qiv_2.Text = Gs_201a_iv2
                d_Qs_Used = Gd_201a_Qs_Used
                ' The target is held in inH2O in both unit systems. The metric label shows the
                ' same value converted to millimetres.
                TextBox_Delta_H_Target_inH2O.Text = Gs_201a_Target_dH_in_inches

                If Gb_English_Unit = True Then

                Else
                    Label_Delta_H_Target.Text = Format4One(Conv_in2mm(Val(Gs_201a_Target_dH_in_inches)))

                End If
            Catch ex As Exception

            End Try
        End If

        Try
            ' Assigning the text to a Double converts it implicitly. Non-numeric text throws, and
            ' the catch shows "-?-" for velocity.
            d_Velocity_Avg = TextBox_Sqr_Delta_P_Avg_NATIVE.Text

            If Gb_English_Unit = True Then
                d_Ps_ENGLISH = Val(TextBox_Abs_Stack_Pressure.Text)
                ' Velocity = constant × Cp × average √ΔP × √(Ts / (Mw × Ps)). The English branch
                ' uses the Rankine temperature, and the metric branch uses the Kelvin value saved
                ' earlier with its own constant.
                d_Velocity_Native = 85.49 * Val(TextBox_Cp.Text) * d_Velocity_Avg * ((d_Ts_Abs / (d_Md_Wet * d_Ps_ENGLISH)) ^ 0.5)
                TextBox_Velocity.Text = Format4Two(d_Velocity_Native)
            Else
                d_Ps_METRICS = Val(TextBox_Abs_Stack_Pressure.Text)
                d_Velocity_Native = 34.96 * Val(TextBox_Cp.Text) * d_Velocity_Avg * ((d_Ts_Abs_K / (d_Md_Wet * d_Ps_METRICS)) ^ 0.5)
                TextBox_Velocity.Text = Format4Two(d_Velocity_Native)
            End If
        Catch ex As Exception
            TextBox_Velocity.Text = "-?-"
        End Try

        Try
            d_Ps_ENGLISH = Val(TextBox_Abs_Stack_Pressure.Text)
            ' This flow uses the viscosity from Cal and the Rankine temperature set in both unit
            ' branches. It is raised to 0.2949 rather than square-rooted.
            d_Qs_Eng = 0.002837 * Val(TextBox_Viscosity.Text) * (d_Ts_Abs / (d_Md_Wet * d_Ps_ENGLISH)) ^ 0.2949
            If Gb_English_Unit = True Then
                ' In metric, the cubic-feet result is shown both as m³ (litres / 1000) and as
                ' litres per minute.
                Label_Qs_m3.Text = Format4Four(d_Qs_Eng)
            Else
                Label_Qs_m3.Text = Format4Five(Conv_CF2L(d_Qs_Eng) / 1000)
                Label_Qs_LPM.Text = Format4Three(Conv_CF2L(d_Qs_Eng))
            End If
        Catch ex As Exception

        End Try

        ' Saving is allowed only while the target text is numeric. This overrides the Enabled =
        ' True set in Load during a run.
        If Is_a_Number(TextBox_Delta_H_Target_inH2O.Text) = True Then
            Button_Accept2.Enabled = True
        Else
            Button_Accept2.Enabled = False
        End If

        Label_Qs_Used.ForeColor = c_COLOR_AVG

        ' For PM10 the flow used is Qs. For PM2.5 it is one of the two Qiv values, chosen by the
        ' Reynolds number. The chosen value is copied into Label_Qs_Used.
        If Gs_Run_Profile(PRO_201A_PM_TYPE) = "PM10" Then

            Label_Qs_.ForeColor = c_COLOR_GOOD
            Label_Qs.ForeColor = c_COLOR_GOOD

            Label_Reynolds_Number_.ForeColor = c_COLOR_BAD
            Label_Nre.ForeColor = c_COLOR_BAD

            Label_Qiv_1_.ForeColor = c_COLOR_BAD
            Label_Qiv_1.ForeColor = c_COLOR_BAD

            Label_Qiv_2_.ForeColor = c_COLOR_BAD
            Label_Qiv_2.ForeColor = c_COLOR_BAD

            Label_Qs_Used.Text = Label_Qs.Text
            Label_Qs.ForeColor = c_COLOR_AVG

            Label_Qiv_1.ForeColor = c_COLOR_VELOMETER_USED
            Label_Qiv_2.ForeColor = c_COLOR_VELOMETER_USED
        Else
            Label_Qs_.ForeColor = c_COLOR_BAD
            Label_Qs.ForeColor = c_COLOR_BAD

            Label_Reynolds_Number_.ForeColor = c_COLOR_GOOD
            Label_Nre.ForeColor = c_COLOR_GOOD

            Try
                ' A Reynolds number below 3162 selects Qiv_1, and 3162 or above selects Qiv_2. If
                ' the Nre text is non-numeric, Val gives 0, so Qiv_1 is chosen.
                If Val(Label_Nre.Text) < 3162 Then

                    Label_Qiv_1_.ForeColor = c_COLOR_GOOD
                    Label_Qiv_1.ForeColor = c_COLOR_GOOD

                    Label_Qiv_2_.ForeColor = c_COLOR_BAD
                    Label_Qiv_2.ForeColor = c_COLOR_BAD

                    Label_Qs_Used.Text = Label_Qiv_1.Text
                    Label_Qs.ForeColor = c_COLOR_VELOMETER_USED

                    Label_Qiv_1.ForeColor = c_COLOR_AVG
                    Label_Qiv_2.ForeColor = c_COLOR_VELOMETER_USED

                Else
                    Label_Qiv_1_.ForeColor = c_COLOR_BAD
                    Label_Qiv_1.ForeColor = c_COLOR_BAD

                    Label_Qiv_2_.ForeColor = c_COLOR_GOOD
                    Label_Qiv_2.ForeColor = c_COLOR_GOOD

                    Label_Qs_Used.Text = Label_Qiv_2.Text
                    Label_Qs.ForeColor = c_COLOR_VELOMETER_USED

                    Label_Qiv_1.ForeColor = c_COLOR_VELOMETER_USED
                    Label_Qiv_2.ForeColor = c_COLOR_AVG
                End If
            Catch ex As Exception

            End Try

        End If


        If Gb_English_Unit = True Then
            Label_Unit_Qs_2.Text = "ft3/min"
            Label_Qs_m3.Visible = False
            Label_Unit_Qs_1.Visible = False
            Label_Unit_Qs_or.Visible = False
        Else
            Try
                ' The metric display of flow used comes from d_Qs_Used, the cubic-feet value from
                ' Cal, converted to litres and then to m³ by dividing by 1000.
                Label_Qs_m3.Text = Format4Six(Conv_CF2L(d_Qs_Used) / 1000)

                Label_Unit_Qs_1.Text = "m3/min"
                Label_Qs_m3.Visible = True
                Label_Unit_Qs_1.Visible = True
                Label_Unit_Qs_or.Visible = True
                Label_Qs_LPM.Text = Format4Three(Conv_CF2L(d_Qs_Used))
                Label_Unit_Qs_2.Text = "LPM"
            Catch ex As Exception

            End Try

        End If

        '' Check Live
        If CheckBox_Pbar_Live.Checked = True Then
            If Gb_English_Unit = True Then
                TextBox_P_Bar.Text = Format4Two(Conv_mm2in(Gd_Baro))
            Else
                TextBox_P_Bar.Text = Format4One(Gd_Baro)
            End If
        Else

        End If
        If CheckBox_Meter_Temp_Live.Checked = True Then
            If Gb_English_Unit = True Then
                ' Live meter and stack temperatures go through Conv_C2F for English units and are
                ' shown as read in metric.
                TextBox_TM_.Text = Format4Two(Conv_C2F(Gd_TC_DGM))
            Else
                TextBox_TM_.Text = Format4One(Gd_TC_DGM)
            End If
        Else

        End If
        If CheckBox_Stack_Temp_Live.Checked = True Then
            Label_Not_Avg.Visible = True
            If Gb_English_Unit = True Then
                TextBox_TS_.Text = Format4Two(Conv_C2F(Gd_TC_Stack))
            Else
                TextBox_TS_.Text = Format4One(Gd_TC_Stack)
            End If
        Else
            Label_Not_Avg.Visible = False
        End If
        If CheckBox_Delta_P_Live.Checked = True Then
            Label_Point1.Visible = False
            Label_Not_Average.Visible = True
            Label_Not_Avg2.Visible = True
            If Gb_English_Unit = True Then
                Dim Dp As String
                Dp = Format4Two(Conv_mm2in(Gd_Delta_P))
                ' A small negative live Delta P formats as "-0.00", which is replaced by "0.00". A
                ' live reading fills both the first-point and the average Delta P boxes.
                If Dp = "-0.00" Then
                    Dp = "0.00"
                End If
                TextBox_Delta_P_1.Text = Dp
                TextBox_Delta_P_Avg.Text = Dp
                ' The square root of the live Delta P takes the place of the profile's average
                ' √ΔP, so velocity follows the current reading.
                TextBox_Sqr_Delta_P_Avg_NATIVE.Text = Format4Two(((Conv_mm2in(Gd_Delta_P)) ^ (1 / 2)))
            Else
                Dim Dp As String
                Dp = Format4Two(Gd_Delta_P)
                If Dp = "-0.00" Then
                    Dp = "0.00"
                End If

                TextBox_Delta_P_1.Text = Dp
                TextBox_Delta_P_Avg.Text = Dp
                TextBox_Sqr_Delta_P_Avg_NATIVE.Text = Format4Two(((Gd_Delta_P) ^ (1 / 2)))
            End If
        Else
            Label_Point1.Visible = True
            Label_Not_Average.Visible = False
            Label_Not_Avg2.Visible = False
            ' When Delta P is not live, the profile's first-point, average and √ΔP values are
            ' restored on every tick. Any manual edits to those boxes are overwritten.
            TextBox_Delta_P_1.Text = Extract_Dp_n_Temperature_Val_(Gs_Run_Profile(PRO_DEL_P_TP1), 1)
            TextBox_Delta_P_Avg.Text = Gs_Run_Profile(PRO_DEL_P_AVG)
            TextBox_Sqr_Delta_P_Avg_NATIVE.Text = Trim(Gs_Run_Profile(PRO_SQR_DEL_P_AVG_NATIVE))


        End If

    End Sub

    Private Sub Button_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Cancel.Click
        ' Disposing closes the dialog without writing anything back to the profile.
        ' Closed before it is disposed: under Mono a modal dialog that only disposes itself leaves its owner disabled.
        Me.Close() : Me.Dispose()

    End Sub

    ''' <summary>
    ''' Stores the inputs and the results that Nozzle_Size_201a and the run read (Delta H target in
    ''' inH2O, Qs used in cfm, velocity, Ps), marks the step done and saves the profile. During a
    ''' run the saved target is then sent to the console by the main form's countdown.
    ''' </summary>
    Private Sub Button_Accept2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Accept2.Click
        Gs_Run_Profile(PRO_CO2) = Trim(TextBox_CO2.Text)
        Gs_Run_Profile(PRO_O2) = Trim(TextBox_O2.Text)
        ' Moisture is saved back as a fraction and cut to nine characters. For example, "10" is
        ' stored as 0.1.
        Gs_Run_Profile(PRO_NOZZLE_BWS) = Strings.Left(CStr(Val(TextBox_Moisture_Content.Text) / 100), 9)
        Gs_Run_Profile(PRO_P_BAR) = Trim(TextBox_P_Bar.Text)
        Gs_Run_Profile(PRO_PG_STATIC) = Trim(TextBox_Pg_Static.Text)
        Gs_Run_Profile(PRO_CP) = Trim(TextBox_Cp.Text)
        Gs_Run_Profile(PRO_201A_METER_DEL_H_ABS) = Trim(TextBox_DGM_Del_H_Abs.Text)
        Gs_Run_Profile(PRO_NATIVE_201A_METER_TEMP_USED) = Trim(TextBox_TM_.Text)
        Gs_Run_Profile(PRO_NATIVE_STACK_TEMP) = Trim(TextBox_TS_.Text)
        Gs_Run_Profile(PRO_STACK_GAS_VISCOSITY) = TextBox_Viscosity.Text
        Gs_Run_Profile(PRO_STACK_GAS_VELOCITY_NATIVE) = TextBox_Velocity.Text
        Gs_Run_Profile(PRO_201A_TARGET_DELTA_H_inH2O) = TextBox_Delta_H_Target_inH2O.Text
        ' The same inH2O target is written under two profile keys.
        Gs_Run_Profile(PRO_201A_TARGET_DEL_H_inH2O) = TextBox_Delta_H_Target_inH2O.Text
        Gs_Run_Profile(PRO_NATIVE_201A_ABS_STACK_PRESSURE_USED) = TextBox_Abs_Stack_Pressure.Text
        ' The flow saved in cfm comes from the global Gd_201a_Qs_Used set by Cal, not from the
        ' displayed labels. The LPM value is copied as shown.
        Gs_Run_Profile(PRO_201A_Qs_CFM) = Format4Five(Gd_201a_Qs_Used)
        Gs_Run_Profile(PRO_201A_QS_LPM) = Label_Qs_LPM.Text
        If RadioButton_PM10.Checked Then Gs_Run_Profile(PRO_201A_PM_TYPE) = "PM10" Else Gs_Run_Profile(PRO_201A_PM_TYPE) = "PM2.5"

        ' During a run, a counter is set for the console update instead of advancing the setup
        ' progress. Otherwise the nozzle-size step is marked and the progress is set to 6.
        If Gs_Console_Mode = "MODE_PAUSED" Or Gs_Console_Mode = "MODE_RUNNING" Then
            Gi_Update_New_Del_H_2_Console = 3
        Else
            Gb_CheckBox_Nozzle_Size_Selection = True
            Gs_Run_Profile(PRO_NO_CONNECTION_PROGRESS) = 6
        End If
        ' The profile is saved before the form closes, so nothing written above is lost if the
        ' dialog is disposed.
        Run_Profile_Save(Gs_Default_Profile, "h")

        Main_Focus()
        Me.Close() : Me.Dispose()
    End Sub

    Private Sub Button_Use_Current_Pbar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Use_Current_Pbar.Click
        ' Gd_Baro is treated as mmHg. For English units it is converted to inches with two
        ' decimals, and in metric it is shown with one.
        If Gb_English_Unit = True Then
            TextBox_P_Bar.Text = Format4Two(Conv_mm2in(Gd_Baro))
        Else
            TextBox_P_Bar.Text = Format4One(Gd_Baro)
        End If
    End Sub

    ''' <summary>
    ''' The meter's Delta H@ from its calibration (the average of the calibrated points).
    ''' </summary>
    Private Sub Button_Use_Current_Delta_H_Abs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Use_Current_Delta_H_Abs.Click
        ' The calibration average is in millimetres. It is shown with four decimals in inches, or
        ' three in millimetres.
        If Gb_English_Unit = True Then
            TextBox_DGM_Del_H_Abs.Text = Format4Four(Conv_mm2in(Get_Delta_H_Abs_Average()))
        Else
            TextBox_DGM_Del_H_Abs.Text = Format4Three(Get_Delta_H_Abs_Average())
        End If
    End Sub

    ''' <summary>
    ''' Fills the inputs of section A with typical estimates.
    ''' </summary>
    Private Sub Label_Auto_Fillin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Auto_Fillin.Click
        ' The metric estimates match the English ones: 760 mmHg ≈ 29.92 inHg, 48.26 mm = 1.9 in ×
        ' 25.4, 32 °C ≈ 90 °F and 100 °C = 212 °F.
        TextBox_CO2.Text = "12"
        TextBox_O2.Text = "6"
        TextBox_Moisture_Content.Text = "10"
        TextBox_Pg_Static.Text = "0"
        TextBox_Cp.Text = "0.84"
        If Gb_English_Unit = True Then
            TextBox_P_Bar.Text = "29.92"
            TextBox_DGM_Del_H_Abs.Text = "1.9"
            TextBox_TM_.Text = "90"
            TextBox_TS_.Text = "212"
        Else
            TextBox_P_Bar.Text = "760"
            TextBox_DGM_Del_H_Abs.Text = "48.26"
            TextBox_TM_.Text = "32"
            TextBox_TS_.Text = "100"
        End If
    End Sub

    ''' <summary>
    ''' Recomputes Md from the CO2 and O2 on this screen and the profile's CO and N2.
    ''' </summary>
    Private Sub Label_Unit_Md_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Unit_Md.Click
        ' Each gas percent is weighted and summed. For example, with CO2 12, O2 6, CO 0 and N2 82,
        ' this gives 5.28 + 1.92 + 22.96 = 30.16.
        TextBox_Md_Dry.Text = Format4Two(0.44 * Val(TextBox_CO2.Text) + 0.32 * Val(TextBox_O2.Text) + _
            0.28 * (Val(Gs_Run_Profile(PRO_CO)) + Val(Gs_Run_Profile(PRO_N2))))
    End Sub

End Class
