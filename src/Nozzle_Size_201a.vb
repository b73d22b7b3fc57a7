''' <summary>
''' Sizes a sampling nozzle for a 201a run from the shared run profile. It shows the isokinetic
''' ratio and the allowed velocity and pressure-drop window for the chosen size. Load fills the
''' labels from Gs_Run_Profile and converts metric readings to inches and Fahrenheit for
''' Del_H_Target_201a_Equations.Cal, after which Gs_201a_us and Gs_201a_Mw are copied into Label_u
''' and Label_Mw. Timer1_Tick reads those labels, the profile and the size text box on every tick
''' and recomputes every derived box, so edits show without a button. The fields d_Stack_Temp_R and
''' d_Dn carry values across methods, while the tick's locals hide the other fields of the same
''' names; Accept stores the chosen size in the profile and saves it.
''' </summary>
Public Class Nozzle_Size_201a

    ''' <summary>
    ''' Set in Load in inches and °F; Timer1_Tick declares locals with these same names, so the tick
    ''' never reads these fields.
    ''' </summary>
    Dim d_Qs As Double
    Dim d_Tm As Double
    Dim d_Ts As Double
    Dim d_Ps As Double
    Dim d_Pb As Double
    Dim d_delH As Double
    Dim d_Bws As Double

    ''' <summary>
    ''' Ideal nozzle diameter in inches, written by each tick and shown in
    ''' TextBox_Ideal_Nozzle_Size; it is set to 0 when its calculation throws.
    ''' </summary>
    Dim d_Dn As Double
    Dim d_Vs As Double

    ''' <summary>
    ''' Rankine temperatures set once in Load; the stack value is reused by every tick in the
    ''' pressure-drop formula, so it reflects the profile as it was when the form opened.
    ''' </summary>
    Dim d_Stack_Temp_R As Double
    Dim d_Meter_Temp_R As Double

    ''' <summary>
    ''' Calculator whose Cal call in Load comes right before Gs_201a_us and Gs_201a_Mw are read into
    ''' the labels.
    ''' </summary>
    Dim Del_H_Target_201a_Equations As New Del_H_Target_201a_Equations

    ''' <summary>
    ''' Runs once when the form opens; the labels it fills, including Label_u, Label_Mw and
    ''' Label_Cp, are inputs that Timer1_Tick reads on every tick.
    ''' </summary>
    Private Sub Nozzle_Size_201a_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        TextBox_Selected_Nozzle_Size.Text = Gs_Run_Profile(PRO_NOZZLE_USED)
        Label_Tm.Text = Gs_Run_Profile(PRO_NATIVE_201A_METER_TEMP_USED)
        Label_Ts.Text = Gs_Run_Profile(PRO_NATIVE_STACK_TEMP)
        Label_Ps.Text = Gs_Run_Profile(PRO_NATIVE_201A_ABS_STACK_PRESSURE_USED)
        Label_Pb.Text = Gs_Run_Profile(PRO_P_BAR)
        Label_Del_H.Text = Gs_Run_Profile(PRO_201A_TARGET_DELTA_H_inH2O)

        Label_Bws.Text = Gs_Run_Profile(PRO_NOZZLE_BWS)

        Label_Cp.Text = Gs_Run_Profile(PRO_CP)


        Dim d_P1 As Double
        Dim d_P2 As Double

        ' English units show profile values as stored; the metric branch converts the
        ' inches-of-water target to millimetres for the text box and also overwrites Label_Del_H
        ' with that converted text.
        If Gb_English_Unit Then  'If Gb_English_Unit then ------------------------------------------------------------

            TextBox_Delta_H_Target.Text = Gs_Run_Profile(PRO_201A_TARGET_DELTA_H_inH2O)

            Label_Unit_Qs.Text = "ft3/min"
            Label_Unit_Qs_2.Visible = False
            Label_Unit_Qs_3.Visible = False
            Label_Unit_Velocity.Text = "ft/sec"
            TextBox_Unit_Nozzle_Vel.Text = "ft/sec"
            Label_Unit_D50_Cut_Size.Text = "DSCFM"
            TextBox_Unit_Ideal_Nozzle_Size.Text = "in"
            TextBox_Unit_Actual_Nozzle_Size.Text = "in"

            Label_Unit_Delta_H_Target.Text = "inH2O"


            ' The litres-per-minute box is hidden in English units but is filled and read back by
            ' the tick in metric units, where it is the source of the flow rate.
            TextBox_Qs_LPM.Visible = False

            Label_Mw_Unit.Text = "lb/lb-mole"

            Label_Vmin_Unit.Text = "{ft/sec}"
            Label_Dp_Min_Unit.Text = "{in-H2O}"
            Label_Vmax_Unit.Text = "{ft/sec}"
            Label_Dp_Max_Unit.Text = "{in-H2O}"

        Else        'If Not Gb_English_Unit then ---------------------------------------------------------------------

            TextBox_Delta_H_Target.Text = Format4One(Conv_in2mm(Val(Gs_Run_Profile(PRO_201A_TARGET_DELTA_H_inH2O))))
            Label_Del_H.Text = TextBox_Delta_H_Target.Text     ' 146 holds inches; the label shows mm here

            Label_Unit_Qs.Text = "m3/min"
            Label_Unit_Velocity.Text = "m/sec"
            TextBox_Unit_Nozzle_Vel.Text = "m/sec"
            Label_Unit_D50_Cut_Size.Text = "DSLPM"
            TextBox_Unit_Ideal_Nozzle_Size.Text = "mm"
            TextBox_Unit_Actual_Nozzle_Size.Text = "mm"

            Label_Mw_Unit.Text = "g/g-mole"

            Label_Vmin_Unit.Text = "{m/sec}"
            Label_Dp_Min_Unit.Text = "{mm-H2O}"
            Label_Vmax_Unit.Text = "{m/sec}"
            Label_Dp_Max_Unit.Text = "{mm-H2O}"

        End If     '-------------------------------If Gb_English_Unit then---------------------------------------------

        ' Flow and velocity come straight from the profile here; the tick rereads both through the
        ' display boxes instead of using these fields.
        d_Qs = Gs_Run_Profile(PRO_201A_Qs_CFM)

        d_Vs = Gs_Run_Profile(PRO_STACK_GAS_VELOCITY_NATIVE)
        ' Labels hold native units, so the metric branch converts to °F and inches before storing;
        ' a failed conversion is swallowed and leaves the remaining fields at their earlier
        ' values.
        Try
            If Gb_English_Unit Then 'If English units are selected
                d_Tm = Label_Tm.Text
                d_Ts = Label_Ts.Text
                d_Ps = Label_Ps.Text
                d_Pb = Label_Pb.Text
                d_delH = Label_Del_H.Text
            Else    'Must be metric units.
                d_Tm = Conv_C2F(Label_Tm.Text)
                d_Ts = Conv_C2F(Label_Ts.Text)
                d_Ps = Conv_mm2in(Label_Ps.Text)
                d_Pb = Conv_mm2in(Label_Pb.Text)
                d_delH = Conv_mm2in(Label_Del_H.Text)
            End If
        Catch ex As Exception

        End Try


        'Mw,wet (g/mole)=(1-Bws)*Mw,dry+18*Bw
        Dim d_Mw_Dry As Double
        Dim d_Bws_percent As Double
        Dim d_Pm As Double
        Dim d_V_m As Double

        d_Mw_Dry = Md_Dry_From_Profile()
        d_Bws_percent = Gs_Run_Profile(PRO_NOZZLE_BWS) * 100
        d_Pm = Val(Gs_Run_Profile(PRO_O2))
        d_Bws = Gs_Run_Profile(PRO_NOZZLE_BWS)

        ' Both branches bring temperatures to Rankine by adding 459.67 to a Fahrenheit value and
        ' pressures to inches, so Cal always receives one unit system.
        If Gb_English_Unit Then 'If English units are selected
            d_Stack_Temp_R = Gs_Run_Profile(PRO_NATIVE_STACK_TEMP) + 459.67
            d_Meter_Temp_R = Gs_Run_Profile(PRO_NATIVE_201A_METER_TEMP_USED) + 459.67

            d_V_m = Gs_Run_Profile(PRO_201A_METER_DEL_H_ABS)


            d_P1 = Val(Gs_Run_Profile(PRO_P_BAR))
            d_P2 = Val(Gs_Run_Profile(PRO_PG_STATIC))
        Else    'Must be metric units.
            d_Stack_Temp_R = Conv_C2F(Gs_Run_Profile(PRO_NATIVE_STACK_TEMP)) + 459.67
            d_Meter_Temp_R = Conv_C2F(Gs_Run_Profile(PRO_NATIVE_201A_METER_TEMP_USED)) + 459.67

            d_V_m = Conv_mm2in(Val(Gs_Run_Profile(PRO_201A_METER_DEL_H_ABS)))

            d_P1 = Conv_mm2in(Val(Gs_Run_Profile(PRO_P_BAR)))
            d_P2 = Conv_mm2in(Val(Gs_Run_Profile(PRO_PG_STATIC)))
        End If

        ' The two globals read right after this call become the viscosity and molecular weight
        ' text that each tick parses from Label_u and Label_Mw.
        Del_H_Target_201a_Equations.Cal(Gs_Run_Profile(PRO_201A_PM_TYPE), d_Mw_Dry, d_Bws, d_P1, d_P2, d_Stack_Temp_R, d_Meter_Temp_R, d_Pm, d_V_m)
        Label_u.Text = Gs_201a_us
        Label_Mw.Text = Gs_201a_Mw

    End Sub

    ''' <summary>
    ''' Val returns 0 for non-numeric text, so input such as abc reaches the greater-than-zero
    ''' message rather than the Catch.
    ''' </summary>
    Private Sub Button_Accept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Accept.Click
        Try
            Dim d_Test As Double
            d_Test = Val(TextBox_Selected_Nozzle_Size.Text)
            If d_Test <= 0 Then
                MsgBox("[Test Actual Nozzle Size:] must be greater than 0.")
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox("[Test Actual Nozzle Size:] in not a number.")
            Exit Sub
        End Try

        ' The size is stored as typed, in the current display unit, and the profile is written
        ' with Run_Profile_Save before the form closes.
        Gs_Run_Profile(PRO_NOZZLE_USED) = TextBox_Selected_Nozzle_Size.Text
        Gb_CheckBox_K_Factor_Calculation = True
        Gs_Run_Profile(PRO_NO_CONNECTION_PROGRESS) = 7 'Off

        Run_Profile_Save(Gs_Default_Profile, "eef")

        Do_exit()

    End Sub

    ''' <summary>
    ''' Copies the rounded ideal size, already in the display unit, so the next tick recomputes the
    ''' ratio and window for it.
    ''' </summary>
    Private Sub Label_Copy_From_Ideal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Copy_From_Ideal.Click

        TextBox_Selected_Nozzle_Size.Text = TextBox_Ideal_Nozzle_Size.Text

    End Sub

    ''' <summary>
    ''' Nothing is written to the profile on this path, unlike Accept.
    ''' </summary>
    Private Sub Button_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Cancel.Click

        ' Closed before it is disposed: under Mono a modal dialog that only disposes itself leaves its owner disabled.
        Me.Close() : Me.Dispose()

    End Sub
    ''' <summary>
    ''' Focuses the main form before and after closing so focus returns there once this form is
    ''' disposed; Main_Focus runs while this form is still open.
    ''' </summary>
    Sub Do_exit()

        My.Forms.WelteTra.Focus()

        Main_Focus()

        Me.Close() : Me.Dispose()

        My.Forms.WelteTra.Focus()

    End Sub

    ''' <summary>
    ''' Each stage has its own Try, so a bad input blanks or marks only the outputs of that stage
    ''' while the later stages still run.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim d_Test As Double
        Dim d_Tm As Double
        Dim d_Ts As Double
        Dim d_Pb As Double
        Dim d_Ps As Double
        Dim d_Qs As Double
        Dim d_delH As Double
        Dim d_Target_Nozzle_Size As Double

        Dim d_Vn As Double
        Dim d_Vt As Double
        Dim d_Bws As Double

        Dim d_Mw As Double

        Dim d_u As Double

        Dim d_R As Double
        Dim d_R_min As Double
        Dim d_R_max As Double
        Dim d_Nozzle_Vel_min As Double
        Dim d_Ideal_Size As Double

        Dim d_Vmin As Double
        Dim d_Vmax As Double
        Dim d_Pmax As Double

        ' Yellow marks a selected size that CDbl cannot parse; the parsed value is used only for
        ' this color.
        Try
            d_Test = CDbl(TextBox_Selected_Nozzle_Size.Text)
            TextBox_Selected_Nozzle_Size.BackColor = Color.White
        Catch ex As Exception
            TextBox_Selected_Nozzle_Size.BackColor = Color.Yellow
        End Try

        Try
            ' These locals end up in inches of mercury, inches of water and Rankine in both
            ' branches; the metric branch rounds the converted values to one or three decimals
            ' first.
            If Gb_English_Unit Then 'If Gb_English_Unit
                'Ideal Nozzle Size
                d_Tm = Val(Gs_Run_Profile(PRO_NATIVE_201A_METER_TEMP_USED)) + 459.67
                d_Ts = Val(Gs_Run_Profile(PRO_NATIVE_STACK_TEMP)) + 459.67
                d_Ps = Val(Gs_Run_Profile(PRO_NATIVE_201A_ABS_STACK_PRESSURE_USED))
                d_Pb = Val(Gs_Run_Profile(PRO_P_BAR))
                d_delH = Val(Gs_Run_Profile(PRO_201A_TARGET_DELTA_H_inH2O))
                d_Bws = Val(Gs_Run_Profile(PRO_NOZZLE_BWS))

            Else  'Must be metric

                'Ideal Nozzle Size
                d_Tm = Val(Format4One(Conv_C2F(Val(Gs_Run_Profile(PRO_NATIVE_201A_METER_TEMP_USED)) + 459.67)))
                d_Ts = Val(Format4One(Conv_C2F(Val(Gs_Run_Profile(PRO_NATIVE_STACK_TEMP)))) + 459.67)
                d_Ps = Val(Format4Three(Conv_mm2in(Val(Gs_Run_Profile(PRO_NATIVE_201A_ABS_STACK_PRESSURE_USED)))))
                d_Pb = Val(Format4Three(Conv_mm2in(Val(Gs_Run_Profile(PRO_P_BAR)))))
                d_delH = Val(Format4Three(Conv_mm2in(Val(Gs_Run_Profile(PRO_201A_TARGET_DELTA_H_inH2O)))))
                d_Bws = Val(Gs_Run_Profile(PRO_NOZZLE_BWS))
            End If
        Catch ex As Exception

        End Try

        Try
            'D50 calculations
            TextBox_Velocity.Text = Format4Two(Gs_Run_Profile(PRO_STACK_GAS_VELOCITY_NATIVE))

            ' In metric, TextBox_Qs shows litres divided by 1000 and TextBox_Qs_LPM shows litres
            ' per minute, which is the box the next block reads back.
            If Gb_English_Unit Then 'If Gb_English_Unit
                TextBox_Qs.Text = Gs_Run_Profile(PRO_201A_Qs_CFM)

                Label_Unit_Tm.Text = "°F"
                Label_Unit_Ts.Text = "°F"
                Label_Unit_Ps.Text = "inHg"
                Label_Unit_Pb.Text = "inHg"
                Label_Unit_Del_H.Text = "inH2O"

            Else ' Must be Metric
                TextBox_Qs.Text = Format4Five(Conv_CF2L(Gs_Run_Profile(PRO_201A_Qs_CFM)) / 1000)
                TextBox_Qs_LPM.Text = Format4Three(Conv_CF2L(Gs_Run_Profile(PRO_201A_Qs_CFM)))


                Label_Unit_Tm.Text = "°C"
                Label_Unit_Ts.Text = "°C"
                Label_Unit_Ps.Text = "mmHg"
                Label_Unit_Pb.Text = "mmHg"
                Label_Unit_Del_H.Text = "mmH2O"
            End If
        Catch ex As Exception

        End Try

        ' d_Qs and d_Vn are read back from the display boxes, so they carry the display rounding;
        ' in metric they go back to cubic feet and feet.
        Try
            If Gb_English_Unit Then 'If Gb_English_Unit
                d_Qs = Val(TextBox_Qs.Text)
                d_Vn = Val(TextBox_Velocity.Text)

            Else ' Must be Metric
                d_Qs = Conv_L2CF(Val(TextBox_Qs_LPM.Text))
                d_Vn = Conv_m2ft(Val(TextBox_Velocity.Text))

            End If

            ' Example: Qs = 0.5 and Vn = 30 give (3.056 × 0.5 / 30)^0.5 = 0.2257, shown as 0.226
            ' in English units.
            d_Dn = (3.056 * d_Qs / d_Vn) ^ 0.5
        Catch ex As Exception
            d_Dn = 0
        End Try

        'Mw=Md*(1-Bws)+(18.015)*Bws
        Try
            ' Val yields 0 if this label is empty, and a zero Mw makes both pressure drops below
            ' zero.
            d_Mw = Val(Label_Mw.Text)
        Catch ex As Exception

        End Try

        ' The ratio divides the velocity from the d_Dn relation solved for the selected size by
        ' the text in TextBox_Nozzle_Vel; that box is refreshed later in this same tick, so the
        ' ratio uses the nozzle velocity shown by the previous tick.
        Try
            If Is_a_Number(TextBox_Selected_Nozzle_Size.Text) Then
                If Val(TextBox_Selected_Nozzle_Size.Text) > 0 Then

                    If Gb_English_Unit Then 'If Gb_English_Unit
                        d_Target_Nozzle_Size = Conv_CF2L(3.056 * d_Qs / (TextBox_Selected_Nozzle_Size.Text ^ 2))
                        d_Vt = d_Target_Nozzle_Size / Conv_CF2L(Val(TextBox_Nozzle_Vel.Text)) * 100

                    Else ' Must be Metric
                        d_Target_Nozzle_Size = Conv_CF2L(3.056 * d_Qs / (Conv_mm2in(TextBox_Selected_Nozzle_Size.Text) ^ 2))
                        d_Vt = d_Target_Nozzle_Size / Conv_CF2L(Conv_m2ft(Val(TextBox_Nozzle_Vel.Text))) * 100

                    End If
                    TextBox_ISO.Text = Format4One(d_Vt)
                    ' Above 110 or below 90 turns pink, 90 to 95 and 105 to 110 stay white, and 95
                    ' to 105 turns green; for example 103 is green and 107 is white.
                    If d_Vt > 110 Or d_Vt < 90 Then
                        TextBox_ISO.BackColor = Color.FromArgb(255, 192, 192)

                    ElseIf d_Vt > 105 Or d_Vt < 95 Then
                        TextBox_ISO.BackColor = Color.White

                    Else : TextBox_ISO.BackColor = Color.FromArgb(192, 255, 192)

                    End If
                End If
            End If

        Catch ex As Exception
            TextBox_ISO.Text = ""
            TextBox_ISO.BackColor = Color.White
        End Try

        ' Label_u feeds the shared term of both velocity-ratio limits below.
        d_u = Val(Label_u.Text)
        If Gb_English_Unit Then 'If Gb_English_Unit
            TextBox_Ideal_Nozzle_Size.Text = Format4Three(d_Dn)

            ' The selected diameter is halved and divided by 12 to get a radius in feet; 0.25 in
            ' gives 0.0104167 ft, and with Qs = 0.5 the velocity is 0.5 / (188.4954 × 0.00010851)
            ' ≈ 24.45.
            Try
                d_Target_Nozzle_Size = Val(TextBox_Selected_Nozzle_Size.Text)
                d_Ideal_Size = d_Target_Nozzle_Size / 2
                d_Ideal_Size = d_Ideal_Size / 12 'Convert to feet

                d_Nozzle_Vel_min = d_Qs / (188.4954 * d_Ideal_Size ^ 2)

                TextBox_Nozzle_Vel.Text = Format4Two(d_Nozzle_Vel_min)
            Catch ex As Exception
                TextBox_Nozzle_Vel.Text = "-?-"
            End Try

        Else 'Must be Metric
            ' The metric size is converted from millimetres to inches before the same formula;
            ' only the text box is converted to metres per second, so d_Nozzle_Vel_min stays in
            ' feet per second.
            TextBox_Ideal_Nozzle_Size.Text = Format4One(Conv_in2mm(d_Dn))

            Try
                d_Target_Nozzle_Size = Conv_mm2in(Val(TextBox_Selected_Nozzle_Size.Text))
                d_Ideal_Size = d_Target_Nozzle_Size / 2
                d_Ideal_Size = d_Ideal_Size / 12 'Convert to feet

                d_Nozzle_Vel_min = d_Qs / (188.4954 * d_Ideal_Size ^ 2)

                TextBox_Nozzle_Vel.Text = Format4Three(Conv_ft2m(d_Nozzle_Vel_min))
            Catch ex As Exception
                TextBox_Nozzle_Vel.Text = "-?-"

            End Try
        End If
        ' d_R stays 0 if the text is not a number, which fails the d_R > 0 test below and sends
        ' every output to the -?- state.
        Try
            d_R = CDbl(TextBox_Selected_Nozzle_Size.Text)
        Catch ex As Exception

        End Try

        If Is_a_Number(TextBox_Selected_Nozzle_Size.Text) And d_R > 0 And TextBox_Nozzle_Vel.Text <> "-?-" Then
            ' The term 0.2603 × u × Qs^0.5 / V^1.5 sets both limits; a negative d_R_min has no
            ' real square root, so the lower velocity falls back to half the nozzle velocity.
            d_R_min = 0.3072 - (0.2603 * d_u * d_Qs ^ 0.5) / (d_Nozzle_Vel_min ^ 1.5)


            If d_R_min < 0 Then 'too small a number to get square root of.
                Label_Rmin.Text = "Imag."
                If Gb_English_Unit Then 'If Gb_English_Unit
                    Label_Vmin.Text = d_Nozzle_Vel_min * 0.5
                    d_Vmin = d_Nozzle_Vel_min * 0.5
                Else ' Must be Metric
                    Label_Vmin.Text = Conv_ft2m(d_Nozzle_Vel_min * 0.5)
                    d_Vmin = d_Nozzle_Vel_min * 0.5
                End If

            Else

                ' The lower ratio is floored at 0.5: d_R_min = 0.09 gives 0.2457 + 0.3 = 0.5457,
                ' so Vmin = 0.5457 × V, while d_R_min = 0.04 gives 0.4457, so Vmin = 0.5 × V.
                d_R = 0.2457 + (d_R_min ^ 0.5)
                Label_Rmin.Text = Format4Four(d_R)
                If Gb_English_Unit Then 'If Gb_English_Unit

                    If d_R < 0.5 Then
                        Label_Vmin.Text = Format4Two(d_Nozzle_Vel_min * 0.5)

                        d_Vmin = Val(Format4Two(d_Nozzle_Vel_min * 0.5))
                    Else
                        Label_Vmin.Text = Format4Two(d_Nozzle_Vel_min * d_R)

                        d_Vmin = Val(Format4Two(d_Nozzle_Vel_min * d_R))
                    End If

                Else
                    ' Only the label is converted to metres; d_Vmin stays in feet per second for
                    ' the pressure-drop formula below.
                    If d_R < 0.5 Then
                        Label_Vmin.Text = Format4Two(Conv_ft2m(d_Nozzle_Vel_min * 0.5))

                        d_Vmin = Val(Format4Two(d_Nozzle_Vel_min * 0.5))
                    Else
                        Label_Vmin.Text = Format4Two(Conv_ft2m(d_Nozzle_Vel_min * d_R))

                        d_Vmin = Val(Format4Two(d_Nozzle_Vel_min * d_R))
                    End If
                End If

            End If


            ' The upper ratio is capped at 1.5: a d_R_max of 1.62 gives Vmax = 1.5 × V while 1.3
            ' gives 1.3 × V, and Label_Rmax still shows the uncapped ratio.
            d_R_max = 0.4457 + (0.569 + ((0.2603 * d_u * d_Qs ^ 0.5) / (d_Nozzle_Vel_min ^ 1.5))) ^ 0.5
            Label_Rmax.Text = Format4Four(d_R_max)
            If d_R_max < 1.5 Then
                If Gb_English_Unit Then 'If Gb_English_Unit

                    Label_Vmax.Text = Format4Two(d_Nozzle_Vel_min * d_R_max)

                    d_Vmax = Val(Format4Two(d_Nozzle_Vel_min * d_R_max))
                Else
                    Label_Vmax.Text = Format4Two(Conv_ft2m(d_Nozzle_Vel_min * d_R_max))

                    d_Vmax = Val(Format4Two(d_Nozzle_Vel_min * d_R_max))
                End If
            Else

                d_Vmax = Val(Format4Two(d_Nozzle_Vel_min * 1.5))

                If Gb_English_Unit Then 'If Gb_English_Unit
                    Label_Vmax.Text = Format4Two(d_Nozzle_Vel_min * 1.5)
                Else ' Must be metric
                    Label_Vmax.Text = Format4Two(Conv_ft2m(d_Nozzle_Vel_min * 1.5))
                End If
            End If


            Try
                ' d_Ps is this tick's local in inches of mercury, while d_Stack_Temp_R is the
                ' field set in Load; d_Pmax is reused, first for the pressure drop at Vmin and
                ' then at Vmax.
                d_Pmax = 0.00013686 * ((d_Ps * d_Mw) / d_Stack_Temp_R) * (d_Vmin / Val(Label_Cp.Text)) ^ 2

                If Gb_English_Unit Then 'If Gb_English_Unit
                    Label_dPmin.Text = Format4Two(d_Pmax)

                Else ' Must be Metric
                    Label_dPmin.Text = Format4One(Conv_in2mm(d_Pmax))
                End If

                d_Pmax = 0.00013686 * ((d_Ps * d_Mw) / d_Stack_Temp_R) * (d_Vmax / Val(Label_Cp.Text)) ^ 2

                If Gb_English_Unit Then 'If Gb_English_Unit
                    Label_dPmax.Text = Format4Two(d_Pmax)

                Else ' Must be Metric
                    Label_dPmax.Text = Format4One(Conv_in2mm(d_Pmax))
                End If

            Catch ex As Exception
                Label_dPmin.Text = "-?-"
                Label_dPmax.Text = "-?-"
            End Try

        Else
            ' An unparsable or non-positive size, or a nozzle velocity marked -?-, marks the whole
            ' window as unknown.
            TextBox_Nozzle_Vel.Text = "-?-"
            Label_Rmin.Text = "-?-"
            Label_Vmin.Text = "-?-"
            Label_dPmin.Text = "-?-"
            Label_Rmax.Text = "-?-"
            Label_Vmax.Text = "-?-"
            Label_dPmax.Text = "-?-"

        End If

    End Sub
End Class
