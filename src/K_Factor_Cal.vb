''' <summary>
''' Computes a sampling K factor from stack and meter conditions, shows an estimated sample flow,
''' and writes the chosen values back into the shared run profile Gs_Run_Profile. The Load handler
''' fills the boxes from the profile, using defaults that depend on the units, and sets which boxes
''' can be edited based on the console mode. From then on Timer1 does the work: each tick refreshes
''' Ms, recomputes K through Cal_K, copies live thermocouple readings into Tm and Ts when their
''' boxes are checked, and updates the flow through Do_Est_Flow. The edit handlers only raise
''' b_Changed_Flag, which the timer turns into the Accept button's state. Accept copies the boxes
''' into the profile and the Gf_ globals, saves, and closes through Do_exit.
''' </summary>
Public Class K_Factor_Cal

    ''' <summary>
    ''' Raised by the edit and selection handlers. Timer1_Tick clears it whenever Accept ends up
    ''' disabled, so a change only takes effect if it is made in setup or unknown mode.
    ''' </summary>
    Dim b_Changed_Flag As Boolean = False  'this is so we know if the user has made a change to a value or not
    ''' <summary>
    ''' The Load handler sets this to 0, so the countdown starts at zero and Accept can be enabled
    ''' on the first tick.
    ''' </summary>
    Dim iAccept_Button_Delay As Integer = 2    'Allow this to decrement to zero and then it is OK to enable the Accept button

    Private Sub K_Factor_Cal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Starting with the flag set lets the first tick enable Accept straight away in setup or
        ' unknown mode; in any other mode that tick clears it again.
        b_Changed_Flag = True
        iAccept_Button_Delay = 0
        Load_All_Cal_Values_From_String(Gs_Cal_String) 'Reload the original calibration data so we don't backup locations into the 'Ps' field.
        ' Editing is allowed in setup or unknown mode, or once when Gb_OK_While_Updating is set.
        ' That flag is cleared here, so the override lasts for this opening only. Timer1_Tick
        ' checks only the mode, so with the override alone the boxes are editable but Accept stays
        ' disabled.
        If (Gi_Console_Mode = Gi_MODE_SETUP Or Gi_Console_Mode = Gi_MODE_DONT_KNOW Or Gb_OK_While_Updating = True) Then
            Gb_OK_While_Updating = False
            ' When not connected, the orifice box becomes editable and is filled from the stored
            ' PRO_K_ORIF_COEF, and Populate_Text_Boxes leaves that value alone.
            If (Gb_Not_Connected) Then
                TextBox_Orifice_Coeff.Enabled = True
                TextBox_Orifice_Coeff.BackColor = Color.LightYellow
                TextBox_Orifice_Coeff.Text = Gs_Run_Profile(PRO_K_ORIF_COEF)
                TextBox_Ps.BackColor = Color.LightYellow
                TextBox_Ts.BackColor = Color.LightYellow
                TextBox_Tm.BackColor = Color.LightYellow
                TextBox_Pm.BackColor = Color.LightYellow
                TextBox_Cp.BackColor = Color.LightYellow
                TextBox_Bws.BackColor = Color.LightYellow
                TextBox_Md.BackColor = Color.LightYellow
            End If
            TextBox_DN.Enabled = True 'Diameter of Nozzle
        Else
            ' Read-only view: the inputs, the live checkboxes and the K selection panel are
            ' disabled, and the read-only label replaces the copy link.
            TextBox_Ps.Enabled = False
            TextBox_Ts.Enabled = False
            TextBox_Tm.Enabled = False
            TextBox_Pm.Enabled = False
            TextBox_Orifice_Coeff.Enabled = False
            TextBox_Cp.Enabled = False
            TextBox_Bws.Enabled = False
            TextBox_Md.Enabled = False
            TextBox_Ms.Enabled = False
            Panel_Select_K.Enabled = False
            CheckBox_Stack_Temp_Live.Enabled = False
            CheckBox_DGM_Temp_Live.Enabled = False
            Label_Click_2_Copy.Visible = False
            Label_Read_ONLY.BackColor = Go_Read_ONLY_Back_Color
            Label_Read_ONLY.Visible = True
        End If
        ' Only labels and the formula picture change here. The numbers are converted in Cal_K and
        ' Do_Est_Flow, based on the same Gb_English_Unit and metric pressure-type settings.
        If (Gb_English_Unit) Then
            Label_Stack_Abs_Pressure.Text = "in-Hg"
            Label_Absolute_Pressure.Text = "in-Hg"
            Label_Stack_Temp.Text = "F"
            Label_Meter_Temperature.Text = "F"
            Label_Nozzle_Diameter.Text = "in ---->"
            Label_Dry_Molec_Weight.Text = "lb/lb-mole"
            Label_Appr_Molec_Weight.Text = "lb/lb-mole"
            PictureBox_K_EQ_English.Visible = True
            PictureBox_K_EQ_Metric.Visible = False
            Label_Del_H_Abs.Text = "in-"
            Panel_Delta_H_Abs.Visible = True
            Label_Est_Flow_Unit.Text = "(CFM)"
        Else
            ' The metric pressure type is stored as the text "True". In that mode pressures are
            ' shown in kPa and the Delta H absolute panel is hidden.
            If (Trim(Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE)) = "True") Then
                Label_Stack_Abs_Pressure.Text = "kPa"
                Label_Absolute_Pressure.Text = "kPa"
                Panel_Delta_H_Abs.Visible = False
            Else
                Label_Stack_Abs_Pressure.Text = "mm-Hg"
                Label_Absolute_Pressure.Text = "mm-Hg"
                Label_Del_H_Abs.Text = "mm-"
                Panel_Delta_H_Abs.Visible = True
            End If
            Label_Stack_Temp.Text = "C"
            Label_Meter_Temperature.Text = "C"
            Label_Nozzle_Diameter.Text = "mm -->"
            Label_Dry_Molec_Weight.Text = "g/g-mole"
            Label_Appr_Molec_Weight.Text = "g/g-mole"
            PictureBox_K_EQ_English.Visible = False
            PictureBox_K_EQ_Metric.Visible = True
            Label_Est_Flow_Unit.Text = "(LPM)"
        End If
        ' Timer1_Tick overwrites Label_K on its first tick, either through Cal_K or with "?".
        If (Trim(Gs_Run_Profile(PRO_K_K)) = "") Then
            Label_K.Text = ""
        Else
            Label_K.Text = Gs_Run_Profile(PRO_K_K)
        End If
        ' Show and DoEvents let the form paint before focus moves to the stack temperature
        ' checkbox.
        Populate_Text_Boxes()
        Me.Show()
        System.Windows.Forms.Application.DoEvents()
        CheckBox_Stack_Temp_Live.Focus()
    End Sub
    ''' <summary>
    ''' Fills each input from the run profile and substitutes a unit-appropriate default when an
    ''' entry is blank. It also sets the live checkboxes and the K mode from stored flags. Cp and Md
    ''' are tested after Trim, so an entry of spaces gets their default; the other entries are
    ''' tested exactly as stored.
    ''' </summary>
    Public Sub Populate_Text_Boxes()
        If (Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE) = "") Then
            If (Gb_English_Unit) Then
                TextBox_Ps.Text = "29.92"
            Else
                If (Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE) = "True") Then
                    ' The standard-atmosphere default is 29.92 in-Hg or 760 mm-Hg. In kPa mode,
                    ' 760 mm-Hg is converted to about 101.3 kPa.
                    TextBox_Ps.Text = Format4One(Conv_mmHg2kPa(760))
                Else
                    TextBox_Ps.Text = "760"
                End If
            End If
        Else
            TextBox_Ps.Text = Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE)
        End If
        If (Gs_Run_Profile(PRO_NATIVE_STACK_TEMP) = "") Then
            If (Gb_English_Unit) Then
                ' The stack temperature default is 350 F; its metric counterpart 177 C is 176.7 C
                ' rounded.
                TextBox_Ts.Text = "350"
            Else
                TextBox_Ts.Text = "177"
            End If
        Else
            TextBox_Ts.Text = Gs_Run_Profile(PRO_NATIVE_STACK_TEMP)
        End If
        If (Gs_Run_Profile(PRO_NOZZLE_TM) = "") Then
            If (Gb_English_Unit) Then
                ' The meter temperature default is 68 F, which is exactly 20 C.
                TextBox_Tm.Text = "68"
            Else
                TextBox_Tm.Text = "20"
            End If
        Else
            TextBox_Tm.Text = Gs_Run_Profile(PRO_NOZZLE_TM)
        End If
        If (Gs_Run_Profile(PRO_NOZZLE_PM) = "") Then
            If (Gb_English_Unit) Then
                TextBox_Pm.Text = "29.92"
            Else
                If (Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE) = "True") Then
                    TextBox_Pm.Text = Format4One(Conv_mmHg2kPa(760))
                Else
                    TextBox_Pm.Text = "760"
                End If
            End If
        Else
            TextBox_Pm.Text = Gs_Run_Profile(PRO_NOZZLE_PM)
        End If
        ' The nozzle diameter has no default. A blank entry leaves the box empty, which Val in
        ' Cal_K reads as 0, and that makes the nozzle term and so K zero.
        TextBox_DN.Text = Gs_Run_Profile(PRO_NOZZLE_USED)

        Dim Diff_ab_Press As Double
        ' The average is fetched in every case but used only in the connected branch below.
        Diff_ab_Press = Get_Delta_H_Abs_Average()
        ' When not connected, the value from profile entry 92 set in Load stays in place. When
        ' connected, it is replaced by the averaged reading in mm, converted to inches for English
        ' units and to Pa in kPa mode.
        If Gb_Not_Connected Then

        Else
            If (Gb_English_Unit) Then
                ' For example, an average of 25.4 mm is shown as 1 inch, formatted by
                ' Format4Three.
                TextBox_Orifice_Coeff.Text = Format4Three(Conv_mm2in(Diff_ab_Press))
            Else
                If (Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE) = "True") Then
                    TextBox_Orifice_Coeff.Text = CStr(Conv_mmH2O2Pa(Diff_ab_Press))
                Else
                    TextBox_Orifice_Coeff.Text = CStr(Diff_ab_Press)
                End If
            End If
        End If


        ' The default pitot coefficient is 0.84.
        If (Trim(Gs_Run_Profile(PRO_CP)) = "") Then
            TextBox_Cp.Text = "0.84"
        Else
            TextBox_Cp.Text = Gs_Run_Profile(PRO_CP)
        End If
        ' Moisture is stored as a fraction but shown as a percent: a stored 0.18 displays as 18.
        ' Button_Accept_Click divides by 100 again on save. A blank entry gets 18 percent.
        If (Gs_Run_Profile(PRO_NOZZLE_BWS) = "") Then
            TextBox_Bws.Text = "18"
        Else
            Try
                TextBox_Bws.Text = CStr(Val(Gs_Run_Profile(PRO_NOZZLE_BWS)) * 100)
            Catch ex As Exception
                TextBox_Bws.Text = "18"
            End Try
        End If
        ' The default dry molecular weight is 30.
        If (Trim(Gs_Run_Profile(PRO_STACK_GAS_MOL_WEIGHT_DRY)) = "") Then
            TextBox_Md.Text = "30"
        Else
            TextBox_Md.Text = Gs_Run_Profile(PRO_STACK_GAS_MOL_WEIGHT_DRY)
        End If
        ' Live flags are stored as "T" or "F". Any other value, including blank, leaves the box
        ' unchecked.
        If (Gs_Run_Profile(PRO_LIVE_K_TS_BOOLEAN) = "T") Then
            CheckBox_Stack_Temp_Live.Checked = True
        Else
            CheckBox_Stack_Temp_Live.Checked = False
        End If
        If (Gs_Run_Profile(PRO_LIVE_K_TM_BOOLEAN) = "T") Then
            CheckBox_DGM_Temp_Live.Checked = True
        Else
            CheckBox_DGM_Temp_Live.Checked = False
        End If
        If (Gs_Run_Profile(PRO_LIVE_K_PM_BOOLEAN) = "T") Then
            CheckBox_NOT_USED_Stack_Pressure_Live.Checked = True
        Else
            CheckBox_NOT_USED_Stack_Pressure_Live.Checked = False
        End If
        ' Any stored value other than "Dynamic" selects the fixed (manual) K.
        If (Gs_Run_Profile(PRO_WHICH_K) = "Dynamic") Then
            RadioButton_Dynamic.Checked = True
        Else
            RadioButton_Fixed.Checked = True
        End If

        ' A missing manual K is written back into the profile as 1.0, so this fill changes
        ' Gs_Run_Profile even if the form is then cancelled.
        If (Gs_Run_Profile(PRO_MANUAL_K_VAL) = "") Then
            Gs_Run_Profile(PRO_MANUAL_K_VAL) = "1.0"
        End If
        Label_K_Manual.Text = Gs_Run_Profile(PRO_MANUAL_K_VAL)
    End Sub

    ''' <summary>
    ''' Reads every input with Val, which turns non-numeric text into 0, and converts temperatures
    ''' to absolute. In kPa mode it converts the kPa and Pa entries back to mm. It then evaluates
    ''' the K formula and writes the result to Label_K through Format4Two.
    ''' </summary>
    Public Sub Cal_K()
        Dim Meses_Pitot_Tube_Coeff As Double
        Dim Miu_Ratio_of_Vapor As Double
        Dim MD_DRY_MOLECULAR_WET_BASIS As Double
        Dim MS_Stack_Molec_Weight As Double
        Dim C_CONST_1 As Double
        Dim Tm As Double
        Dim Ts As Double
        Dim Ps As Double
        Dim Pm As Double
        Dim Deflection_Exponent As Double
        Dim Meses_Orifice_Pressure_Coeff As Double
        Dim K_factor As Double
        Try
            Meses_Orifice_Pressure_Coeff = Val(TextBox_DN.Text)
            Deflection_Exponent = Val(TextBox_Orifice_Coeff.Text)
            Meses_Pitot_Tube_Coeff = Val(TextBox_Cp.Text)
            ' The Bws box holds a percent, so 18 becomes 0.18 here.
            Miu_Ratio_of_Vapor = Val(TextBox_Bws.Text) / 100
            MD_DRY_MOLECULAR_WET_BASIS = Val(TextBox_Md.Text)
            MS_Stack_Molec_Weight = Val(TextBox_Ms.Text)
            Ps = Val(TextBox_Ps.Text)
            Pm = Val(TextBox_Pm.Text)
            ' Temperatures are made absolute: 68 F becomes 527.67 and 20 C becomes 293.15.
            If (Gb_English_Unit) Then
                C_CONST_1 = 846.72
                Tm = Val(TextBox_Tm.Text) + 459.67
                Ts = Val(TextBox_Ts.Text) + 459.67
            Else
                C_CONST_1 = 0.00008038
                Tm = Val(TextBox_Tm.Text) + 273.15
                Ts = Val(TextBox_Ts.Text) + 273.15
                ' In kPa mode the metric constant still expects mm-Hg and mm, so the pressures and
                ' the orifice value are converted back first.
                If (Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE) = "True") Then
                    Ps = Conv_kPaHg2mm(Val(TextBox_Ps.Text))
                    Pm = Conv_kPaHg2mm(Val(TextBox_Pm.Text))
                    Deflection_Exponent = Conv_PaH2O2mm(Val(TextBox_Orifice_Coeff.Text))
                End If
            End If
        Catch ex As Exception
            Label_K.Text = "<Err.>"
        End Try
        ' Worked English example: nozzle 0.25, orifice 1.84, Cp 0.84, Bws 0.18, Md 30, Ms 27.84,
        ' Tm 527.67, Ts 809.67 and Ps = Pm = 29.92. That gives 846.72 * 0.0039063 * 1.84 * 0.7056
        ' * 0.6724 * 0.7023, which is about 2.03.
        K_factor = C_CONST_1 _
                       * Meses_Orifice_Pressure_Coeff ^ 4.0 _
                       * Deflection_Exponent _
                       * Meses_Pitot_Tube_Coeff ^ 2.0 _
                       * (1.0 - Miu_Ratio_of_Vapor) ^ 2.0 _
                       * (MD_DRY_MOLECULAR_WET_BASIS * Tm * Ps / (MS_Stack_Molec_Weight * Ts * Pm))

        Label_K.Text = Format4Two(K_factor)
    End Sub

    Private Sub Button_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Cancel.Click
        If Button_Accept.Enabled Then
            ' Confirmation is asked only while Accept is enabled, which Timer1_Tick uses as the
            ' sign of unsaved edits. Answering No keeps the form open.
            If MsgBoxResult.No = MsgBox("Do you want to discard changes that you made on this screen?", MsgBoxStyle.YesNo) Then
                Exit Sub
            End If
        End If
        Do_exit()
    End Sub

    ''' <summary>
    ''' Copies the boxes into the run profile, mirrors them into the Gf_ globals, records the live
    ''' flags and the K mode, and then saves.
    ''' </summary>
    Private Sub Button_Accept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Accept.Click
        Gb_CheckBox_K_Factor_Calculation = True
        Gs_Run_Profile(PRO_NO_CONNECTION_PROGRESS) = 6   'We are using all the tabs
        Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE) = TextBox_Ps.Text
        Gs_Run_Profile(PRO_NATIVE_STACK_TEMP) = TextBox_Ts.Text
        Gs_Run_Profile(PRO_NOZZLE_TM) = TextBox_Tm.Text
        Gs_Run_Profile(PRO_NOZZLE_PM) = TextBox_Pm.Text

        Gs_Run_Profile(PRO_K_ORIF_COEF) = TextBox_Orifice_Coeff.Text
        ' Left keeps at most the first 9 characters, so 1.234567891 is stored as 1.2345678.
        Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE) = Strings.Left(Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE), 9) '30 characters on info file.. cal's need 8 char... and a space
        Gs_Run_Profile(PRO_K_ORIF_COEF) = Strings.Left(Gs_Run_Profile(PRO_K_ORIF_COEF), 9)

        Gs_Run_Profile(PRO_CP) = TextBox_Cp.Text
        Gs_Run_Profile(PRO_CP) = Strings.Left(Gs_Run_Profile(PRO_CP), 9)

        ' Converts the percent back to a fraction: 18 is stored as 0.18, which reverses the
        ' multiplication by 100 in Populate_Text_Boxes.
        Gs_Run_Profile(PRO_NOZZLE_BWS) = CStr(Val(TextBox_Bws.Text) / 100)

        Gs_Run_Profile(PRO_NOZZLE_BWS) = Strings.Left(Gs_Run_Profile(PRO_NOZZLE_BWS), 9)

        Gs_Run_Profile(PRO_STACK_GAS_MOL_WEIGHT_DRY) = TextBox_Md.Text
        Gs_Run_Profile(PRO_STACK_GAS_MOL_WEIGHT_DRY) = Strings.Left(Gs_Run_Profile(PRO_STACK_GAS_MOL_WEIGHT_DRY), 9)
        ' Label_K holds the result of the last tick, which can be "?" if the inputs weren't usable
        ' then.
        Gs_Run_Profile(PRO_K_K) = Label_K.Text
        Gs_Run_Profile(PRO_NOZZLE_USED) = TextBox_DN.Text
        Gf_Nozzle_Size_Selected = Gs_Run_Profile(PRO_NOZZLE_USED)
        Gf_Orifice_Coefficient = Gs_Run_Profile(PRO_K_ORIF_COEF)
        Gf_Pitot_Tube_Coeff = Gs_Run_Profile(PRO_CP)
        ' The moisture is the only value here that is passed through Val.
        Gf_Moisture_Content = Val(Gs_Run_Profile(PRO_NOZZLE_BWS))
        Gf_Molecular_Weight = Gs_Run_Profile(PRO_STACK_GAS_MOL_WEIGHT_DRY)
        Gf_Meter_Temperature = Gs_Run_Profile(PRO_NOZZLE_TM)
        Gf_Stack_Absolute_Pressure = Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE)
        Gf_Stack_Temperature = Gs_Run_Profile(PRO_NATIVE_STACK_TEMP)
        Gf_K_Value = Gs_Run_Profile(PRO_K_K)
        ' The checkbox handlers already wrote these flags. Writing them again makes the saved
        ' profile match the final checkbox state.
        If (CheckBox_Stack_Temp_Live.Checked) Then
            Gs_Run_Profile(PRO_LIVE_K_TS_BOOLEAN) = "T"
        Else
            Gs_Run_Profile(PRO_LIVE_K_TS_BOOLEAN) = "F"
        End If
        If (CheckBox_DGM_Temp_Live.Checked) Then
            Gs_Run_Profile(PRO_LIVE_K_TM_BOOLEAN) = "T"
        Else
            Gs_Run_Profile(PRO_LIVE_K_TM_BOOLEAN) = "F"
        End If
        If (CheckBox_NOT_USED_Stack_Pressure_Live.Checked) Then
            Gs_Run_Profile(PRO_LIVE_K_PM_BOOLEAN) = "T"
        Else
            Gs_Run_Profile(PRO_LIVE_K_PM_BOOLEAN) = "F"
        End If
        If (RadioButton_Dynamic.Checked) Then
            Gs_Run_Profile(PRO_WHICH_K) = "Dynamic"
        Else
            Gs_Run_Profile(PRO_WHICH_K) = "Manual"
        End If
        ' The manual K comes from a label, which in this form is changed only by
        ' Populate_Text_Boxes and the copy link.
        Gs_Run_Profile(PRO_MANUAL_K_VAL) = Trim(Label_K_Manual.Text)
        Gs_Run_Profile(PRO_MANUAL_K_VAL) = Strings.Left(Gs_Run_Profile(PRO_MANUAL_K_VAL), 9)
        ' The profile is saved before the info file is updated and before Do_exit closes the
        ' form.
        Run_Profile_Save(Gs_Default_Profile, "k")
        Update_Info_Config_File()
        Do_exit()
    End Sub

    ''' <summary>
    ''' Runs the periodic work in a fixed order: Accept state, copy link, Ms, K, live temperatures,
    ''' fixed/dynamic display, and then flow. K is computed before the live temperatures are copied
    ''' in, so each K uses the Tm and Ts shown on the previous tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If (iAccept_Button_Delay > 0) Then
            iAccept_Button_Delay = iAccept_Button_Delay - 1
        End If

        ' While Gb_Profile_Was_Loaded is set, every tick counts as a change, so Accept stays
        ' enabled in setup or unknown mode even without edits.
        If (Gb_Profile_Was_Loaded = True) Then
            b_Changed_Flag = True
        End If

        ' Accept needs a change, a finished delay, and setup or unknown mode. In every other case
        ' the flag is cleared, so edits made in read-only mode are dropped.
        If (b_Changed_Flag = True And iAccept_Button_Delay = 0 And (Gi_Console_Mode = Gi_MODE_SETUP Or Gi_Console_Mode = Gi_MODE_DONT_KNOW)) Then
            Button_Accept.Enabled = True
        Else
            Button_Accept.Enabled = False
            b_Changed_Flag = False
        End If


        ' The copy link appears only when a computed K exists and differs from the manual K.
        If (Trim(Label_K.Text) <> "" And Label_K.Text <> Label_K_Manual.Text) Then
            Label_Click_2_Copy.Visible = True
        Else
            Label_Click_2_Copy.Visible = False
        End If
        Try
            ' Wet molecular weight is computed from the dry weight and the moisture percent, with
            ' water counted as 18. For example, Md 30 and Bws 18 give 30 * 0.82 + 18 * 0.18 =
            ' 27.84.
            TextBox_Ms.Text = Format4Two(Val(TextBox_Md.Text) * (1 - Val(TextBox_Bws.Text) / 100) + 18 * (Val(TextBox_Bws.Text) / 100))
        Catch ex As Exception
            TextBox_Ms.Text = "?"
        End Try

        ' When not connected, K is always computed. When connected, it needs a usable Ms and a
        ' numeric orifice value; otherwise Label_K shows "?".
        If (Gb_Not_Connected Or (TextBox_Ms.Text <> "?" And Is_a_Number(TextBox_Orifice_Coeff.Text))) Then
            Cal_K()
        Else
            Label_K.Text = "?"
        End If
        If (Gb_English_Unit) Then
            ' Live thermocouple values are in Celsius and are converted for English units, so 20 C
            ' shows as 68.
            If (CheckBox_DGM_Temp_Live.Checked) Then TextBox_Tm.Text = Format4One(Conv_C2F(Gd_TC_DGM))
            If (CheckBox_Stack_Temp_Live.Checked) Then TextBox_Ts.Text = Format4One(Conv_C2F(Gd_TC_Stack))
        Else
            If (CheckBox_DGM_Temp_Live.Checked) Then TextBox_Tm.Text = Format4One(Gd_TC_DGM)
            If (CheckBox_Stack_Temp_Live.Checked) Then TextBox_Ts.Text = Format4One(Gd_TC_Stack)
        End If
        ' Fixed mode shows the manual K and disables the computed one.
        If (RadioButton_Fixed.Checked = True) Then
            Label_K_Manual.Visible = True
            Label_Eq.Visible = True
            Label_K.Enabled = False
        Else
            ' Dynamic K needs at least one live input. Otherwise the timer is paused while the
            ' message box is open, so no tick runs meanwhile, and the choice falls back to Fixed.
            If (CheckBox_Stack_Temp_Live.Checked = False And CheckBox_DGM_Temp_Live.Checked = False And CheckBox_NOT_USED_Stack_Pressure_Live.Checked = False) Then
                Timer1.Enabled = False
                MsgBox("To select K-Dynamic you must check at least one of the 'Live' Values.")
                RadioButton_Fixed.Checked = True
                Timer1.Enabled = True
            Else
                Label_K_Manual.Visible = False
                Label_Eq.Visible = False
                Label_K.Enabled = True
            End If
        End If
        Do_Est_Flow()
    End Sub

    ''' <summary>
    ''' Estimates the sample flow from the stored average delta P times the active K, together with
    ''' the orifice value, meter temperature, meter pressure and Ms. It then estimates the run total
    ''' from sample time, ports and points. Inputs are first brought to mm, mm-Hg and Kelvin; the
    ''' result is in litres per minute and is converted to cubic feet for English units.
    ''' </summary>
    Public Sub Do_Est_Flow()
        Dim Velocity_Fsp As Double  'A
        Dim net_K As Double         'B
        Dim df_Nozzle As Double     'C
        Dim Orifice_Coeff_Kp As Double      'D  (either mm or in)
        Dim Ts As Double            'E
        Dim ms_Stack_Molec_Weight As Double 'F
        Dim Pm As Double            'G

        Dim Est_Flow As Double      'K
        Dim Est_Flow_Total As Double      'K

        Try
            ' Ts here holds the meter temperature from TextBox_Tm, not the stack temperature.
            Ts = Val(TextBox_Tm.Text) 'User enters meter temp
            ' net_K holds the stored average delta P, not a K value. In English units it is
            ' converted from inches to mm.
            net_K = Val(Gs_Run_Profile(PRO_DEL_P_AVG))
            Pm = Val(TextBox_Pm.Text)
            If (Gb_English_Unit) Then
                Ts = Conv_F2C(Val(TextBox_Tm.Text))
                net_K = Conv_in2mm(net_K)
                Pm = Conv_in2mm(Pm)

            Else
                If (Trim(Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE)) = "True") Then
                    Pm = Conv_kPaHg2mm(Pm)
                End If
            End If
            ms_Stack_Molec_Weight = Val(TextBox_Ms.Text)

            Ts = Ts + 273.15
            If (RadioButton_Dynamic.Checked) Then
                ' The active K, computed or manual, is multiplied by the average delta P.
                Velocity_Fsp = net_K * Val(Label_K.Text)
            Else
                Velocity_Fsp = net_K * Val(Label_K_Manual.Text)
            End If
            If (Gb_English_Unit) Then
                Orifice_Coeff_Kp = Conv_in2mm(Val(TextBox_Orifice_Coeff.Text))
            Else
                Orifice_Coeff_Kp = Val(TextBox_Orifice_Coeff.Text)
                If (Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE) = "True") Then
                    Orifice_Coeff_Kp = Conv_PaH2O2mm(Orifice_Coeff_Kp)
                End If
            End If
            ' Example: Kp 46.7, Ts 293.15, Velocity_Fsp 46.7, Pm 760 and Ms 27.84 give 183.7 *
            ' 0.1463 * 0.8044, which is about 21.6.
            Est_Flow = 183.7 * (1 / Orifice_Coeff_Kp) ^ 0.5 * (Ts * Velocity_Fsp / (Pm * ms_Stack_Molec_Weight)) ^ 0.5
            ' Multiplies flow per minute by sample minutes (seconds / 60), then by ports and by
            ' points. A blank entry reads as 0 and gives a total of 0.
            Est_Flow_Total = Est_Flow * (Val(Gs_Run_Profile(PRO_SAMPLE_TIME_IN_SECONDS)) / 60) * Val(Gs_Run_Profile(PRO_PORTS_USE)) * Val(Gs_Run_Profile(PRO_POINTS_USE))
            If (Gb_English_Unit) Then
                Est_Flow = Conv_L2CF(Est_Flow)
                Est_Flow_Total = Conv_L2CF(Est_Flow_Total)
                ' Precision depends on size: two decimals below 1, one decimal below 10, and
                ' otherwise a whole number, rounded by adding 0.5 and truncating.
                If Est_Flow < 1 Then
                    Label_Est_Flow.Text = Format4Two(Est_Flow)
                ElseIf Est_Flow < 10 Then
                    Label_Est_Flow.Text = Format4One(Est_Flow)
                Else
                    Label_Est_Flow.Text = Int(Val(Est_Flow + 0.5))
                End If

                If Est_Flow_Total < 10 Then
                    Label_Est_Flow_Total.Text = Format4One(Est_Flow_Total)
                Else
                    Label_Est_Flow_Total.Text = Int(Val(Est_Flow_Total + 0.5))
                End If
            Else
                ' In metric, 8.7 keeps one decimal, while 21.6 shows as 22.
                If Est_Flow < 9 Then
                    Label_Est_Flow.Text = Format4One(Est_Flow)
                Else
                    Label_Est_Flow.Text = Int(Val(Est_Flow + 0.5))
                End If
                Label_Est_Flow_Total.Text = Int(Val(Est_Flow_Total + 0.5))
            End If

        Catch ex As Exception
            ' Only Label_Est_Flow is marked on failure; the total keeps its last text.
            Label_Est_Flow.Text = "???"
        End Try
    End Sub

    ''' <summary>
    ''' Clicking the text beside a radio button selects that button and counts as a change.
    ''' </summary>
    Private Sub Label_Manual_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Manual.Click
        b_Changed_Flag = True
        RadioButton_Fixed.Checked = True
    End Sub
    Private Sub Label_Manual_K_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Manual_K.Click
        b_Changed_Flag = True
        RadioButton_Fixed.Checked = True
    End Sub
    Private Sub Label_Dynamic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Dynamic.Click
        b_Changed_Flag = True
        RadioButton_Dynamic.Checked = True
    End Sub
    Private Sub Label_Dynamic_K_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Dynamic_K.Click
        b_Changed_Flag = True
        RadioButton_Dynamic.Checked = True
    End Sub
    Private Sub RadioButton_Dynamic_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Dynamic.CheckedChanged
        b_Changed_Flag = True
    End Sub
    ''' <summary>
    ''' Each live checkbox writes its flag to the profile immediately, so the stored flag changes
    ''' even if the form is later cancelled.
    ''' </summary>
    Private Sub CheckBox_Stack_Pressure_Live_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_NOT_USED_Stack_Pressure_Live.CheckedChanged
        b_Changed_Flag = True
        If (CheckBox_NOT_USED_Stack_Pressure_Live.Checked) Then
            Gs_Run_Profile(PRO_LIVE_K_PM_BOOLEAN) = "T"
        Else
            Gs_Run_Profile(PRO_LIVE_K_PM_BOOLEAN) = "F"
        End If
    End Sub
    Private Sub CheckBox_DGM_Temp_Live_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_DGM_Temp_Live.CheckedChanged
        b_Changed_Flag = True
        If (CheckBox_DGM_Temp_Live.Checked) Then
            Gs_Run_Profile(PRO_LIVE_K_TM_BOOLEAN) = "T"
        Else
            Gs_Run_Profile(PRO_LIVE_K_TM_BOOLEAN) = "F"
        End If
    End Sub
    Private Sub CheckBox_Stack_Temp_Live_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Stack_Temp_Live.CheckedChanged
        b_Changed_Flag = True
        If (CheckBox_Stack_Temp_Live.Checked) Then
            Gs_Run_Profile(PRO_LIVE_K_TS_BOOLEAN) = "T"
        Else
            Gs_Run_Profile(PRO_LIVE_K_TS_BOOLEAN) = "F"
        End If
    End Sub
    ''' <summary>
    ''' Called by both Cancel and Accept. The main form is focused before and after Close, with
    ''' Main_Focus run before closing.
    ''' </summary>
    Public Sub Do_exit()
        My.Forms.WelteTra.Focus()
        Main_Focus()
        ' Close, not Dispose: a modal dialog that disposes itself leaves its owner disabled under Mono.
        Me.Close()
        My.Forms.WelteTra.Focus()
    End Sub
    ''' <summary>
    ''' Text box edits only raise the flag, and Timer1_Tick decides on Accept. Live temperature
    ''' copies into Tm and Ts also fire these handlers when the text changes.
    ''' </summary>
    Private Sub TextBox_Ps_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Ps.TextChanged
        b_Changed_Flag = True
    End Sub
    Private Sub TextBox_Ts_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Ts.TextChanged
        b_Changed_Flag = True
    End Sub
    Private Sub TextBox_Tm_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Tm.TextChanged
        b_Changed_Flag = True
    End Sub
    Private Sub TextBox_Pm_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Pm.TextChanged
        b_Changed_Flag = True
    End Sub
    Private Sub TextBox_Orifice_Coeff_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Orifice_Coeff.TextChanged
        b_Changed_Flag = True
    End Sub
    Private Sub TextBox_Cp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Cp.TextChanged
        b_Changed_Flag = True
    End Sub
    Private Sub TextBox_Bws_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Bws.TextChanged
        b_Changed_Flag = True
    End Sub
    Private Sub TextBox_Md_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Md.TextChanged
        b_Changed_Flag = True
    End Sub
    ''' <summary>
    ''' Fires when the copy link or Populate_Text_Boxes sets the manual K label.
    ''' </summary>
    Private Sub TextBox_K_factor_Manual_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_K_Manual.TextChanged
        b_Changed_Flag = True
    End Sub
    Private Sub RadioButton_Fixed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Fixed.CheckedChanged
        b_Changed_Flag = True
    End Sub

    Private Sub Label_Click_2_Copy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Click_2_Copy.Click
        ' Takes the computed K as the manual value, which the next tick then hides the link for.
        Label_K_Manual.Text = Label_K.Text
    End Sub

    ''' <summary>
    ''' Shortcut that turns on both live temperatures and selects Dynamic. The boxes are checked
    ''' first, so the tick's check for at least one live input passes.
    ''' </summary>
    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click
        CheckBox_Stack_Temp_Live.Checked = True
        CheckBox_DGM_Temp_Live.Checked = True
        Refresh()
        RadioButton_Dynamic.Checked = True
    End Sub

End Class
