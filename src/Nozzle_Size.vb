''' <summary>
''' Estimates a nozzle diameter from meter and stack conditions and stores the chosen size and its
''' inputs in the shared Gs_Run_Profile array. Load copies profile values into the inputs, switching
''' defaults and labels between English and metric units. Timer1 then refreshes live readings,
''' offers to turn a fractional size into a decimal, and recomputes the estimate through Cal_Nozzle
''' on every fifth tick. Accept is enabled only in setup or unknown console mode, and only while
''' b_Changed_Flag, raised by every input handler, stays set. Button_Accept writes the fields back
''' to the profile and globals, saves the profile and closes the form through Do_exit.
''' </summary>
Public Class Nozzle_Size

    ''' <summary>
    ''' Counts timer ticks in English units; once it exceeds 4 it returns to 0 and the fraction
    ''' check runs. Editing the size box resets it, and Integer.MinValue keeps it from ever reaching
    ''' 4 again.
    ''' </summary>
    Dim i_Auto_Convert_Delay As Integer = 0
    ''' <summary>
    ''' Timer1 counts it down to zero, and Accept can enable only at zero; Load sets it to 0
    ''' straight away.
    ''' </summary>
    Dim iAccept_Button_Delay As Integer = 2
    ''' <summary>
    ''' Raised by every input handler and forced on each tick while Gb_Profile_Was_Loaded is True.
    ''' The timer clears it whenever Accept ends up disabled, so Accept returns only after a new
    ''' change.
    ''' </summary>
    Dim b_Changed_Flag As Boolean = False
    ''' <summary>
    ''' Passed to Convert_Fraction_2_Number, which compares it with b_QUESTION to decide whether to
    ''' ask the user first; this value converts without asking.
    ''' </summary>
    Dim b_NO_QUESTION As Boolean = False
    Dim b_QUESTION As Boolean = True

    Private Sub Nozzle_Size_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Marking the form changed here lets Accept enable on the first tick in an editable mode,
        ' even with no edits.
        b_Changed_Flag = True
        iAccept_Button_Delay = 0

        ' Gb_OK_While_Updating is a one-shot permission: it allows editing once and is cleared
        ' here. In any other mode the inputs are disabled and the read-only label is shown.
        If Gi_Console_Mode = Gi_MODE_SETUP Or Gi_Console_Mode = Gi_MODE_DONT_KNOW Or Gb_OK_While_Updating = True Then
            Gb_OK_While_Updating = False
        Else
            TextBox_QM_.Enabled = False
            TextBox_PM_.Enabled = False
            TextBox_TM_.Enabled = False
            TextBox_BWM_.Enabled = False
            TextBox_Selected_Nozzle_Size.Enabled = False
            CheckBox_DGM_Temp_Live.Enabled = False
            CheckBox_Stack_Temp_Live.Enabled = False
            TextBox_TS_.Enabled = False
            TextBox_CP_.Enabled = False
            TextBox_BWS_.Enabled = False
            TextBox_Md_.Enabled = False
            TextBox_PS_.Enabled = False
            TextBox_DEL_P_.Enabled = False
            Label_Read_ONLY.BackColor = Go_Read_ONLY_Back_Color
            Label_Read_ONLY.Visible = True
        End If


        If Gb_English_Unit = True Then 'English Units
            Label_Dn_Const.Text = "0.03575"
            Label_Qm.Text = "( normally 0.75 acfm @STP )"
            Label_Meter_Temp.Text = "F"
            Label_Stack_Temp.Text = "F"
            Label_Abs_Pressure.Text = "in-Hg"
            Label_Stack_Abs_Pressure.Text = "in-Hg"
            Label_Del_P_Avg.Text = "in-water"
            Label_Nozzle_Size_Calculated.Text = "in"
            Label_Nozzle_Size_Used.Text = "in"
            Label_Nozzle_Size.Text = "Please enter the ""Selected Nozzle Size"" for the test ( i.e. 1/4 or 0.25)"

        Else
            'Metric Units
            Label_Dn_Const.Text = "0.6071"
            Label_Qm.Text = "(normally 21.2 lit/min @STP)"
            Label_Meter_Temp.Text = "C"
            Label_Stack_Temp.Text = "C"

            ' In metric units the profile string "True" selects kPa and Pa, and any other value
            ' selects mm-Hg and mm-water; Cal_Nozzle converts the kPa and Pa values to mm before
            ' it computes.
            If Trim(Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE)) = "True" Then
                Label_Abs_Pressure.Text = "kPa"
                Label_Stack_Abs_Pressure.Text = "kPa"
                Label_Del_P_Avg.Text = "Pa"
            Else
                Label_Abs_Pressure.Text = "mm-Hg"
                Label_Stack_Abs_Pressure.Text = "mm-Hg"
                Label_Del_P_Avg.Text = "mm-water"
            End If

            Label_Nozzle_Size_Calculated.Text = "mm"
            Label_Nozzle_Size_Used.Text = "mm"
            Label_Nozzle_Size.Text = "Please enter the ""Selected Nozzle Size"" for the test"

        End If

        If Gb_English_Unit = True Then
            Label_Dn_Const.Text = "0.03575"
            ' If the stored Qm equals the other system's default it is swapped for this system's
            ' default, so 21.2 becomes 0.75 when English units are active. Any other value is left
            ' alone.
            If Gs_Run_Profile(PRO_NOZZLE_QM) = 21.2 Then Gs_Run_Profile(PRO_NOZZLE_QM) = 0.75
        Else
            Label_Dn_Const.Text = " 0.6071"
            If Gs_Run_Profile(PRO_NOZZLE_QM) = 0.75 Then Gs_Run_Profile(PRO_NOZZLE_QM) = 21.2
        End If
        TextBox_QM_.Text = Gs_Run_Profile(PRO_NOZZLE_QM)

        Dim x As Exception

        Try
            If Gb_English_Unit = True Then
                TextBox_PM_.Text = Gs_Run_Profile(PRO_NOZZLE_PM)
            Else
                ' Metric Pm is rounded to the nearest integer, so 101.6 becomes 102; if the
                ' conversion throws, 1 is shown instead.
                TextBox_PM_.Text = Int(Val(Val(Gs_Run_Profile(PRO_NOZZLE_PM)) + 0.5))
            End If
        Catch x
            TextBox_PM_.Text = "1"
        End Try


        TextBox_TM_.Text = Gs_Run_Profile(PRO_NOZZLE_TM)

        TextBox_CP_.Text = Gs_Run_Profile(PRO_CP)
        TextBox_BWM_.Text = Trim(Gs_Run_Profile(PRO_NOZZLE_BWM))

        Dim y As Exception

        ' An empty BWM shows as 0, so Cal_Nozzle's (1 - BWM) term becomes 1.
        If TextBox_BWM_.Text = "" Then TextBox_BWM_.Text = "0"

        ' BWS is stored as a fraction but shown as a percent, so 0.12 shows as 12. An empty or
        ' non-numeric value shows 18, and Accept divides by 100 again.
        If Gs_Run_Profile(PRO_NOZZLE_BWS) = "" Then
            TextBox_BWS_.Text = "18"
        Else
            Try
                TextBox_BWS_.Text = Gs_Run_Profile(PRO_NOZZLE_BWS) * 100
            Catch y
                TextBox_BWS_.Text = "18"
            End Try
        End If
        TextBox_TS_.Text = Gs_Run_Profile(PRO_NATIVE_STACK_TEMP)
        TextBox_Md_.Text = Gs_Run_Profile(PRO_STACK_GAS_MOL_WEIGHT_DRY)
        TextBox_PS_.Text = Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE)

        Dim z As Exception
        Try
            If Gb_English_Unit = True Then
                ' ΔP is formatted with Format4Two in English units and Format4One in metric; if
                ' formatting fails the box shows 0.
                TextBox_DEL_P_.Text = Format4Two(Val(Gs_Run_Profile(PRO_DEL_P_AVG)))
            Else
                TextBox_DEL_P_.Text = Format4One(Val(Gs_Run_Profile(PRO_DEL_P_AVG)))
            End If

        Catch z
            TextBox_DEL_P_.Text = 0
        End Try

        Label_Cal_Nozzle.Text = Gs_Run_Profile(PRO_NOZZLE_CAL_VAL)

        Dim zz As Exception

        ' If reading the stored size throws, the box falls back to 5.
        Try : TextBox_Selected_Nozzle_Size.Text = Gs_Run_Profile(PRO_NOZZLE_USED)
        Catch zz : TextBox_Selected_Nozzle_Size.Text = "5" : End Try

        ' Only the stored "T" checks a live box; any other value, including empty, leaves it
        ' unchecked.
        If Gs_Run_Profile(PRO_NOZZLE_PRESSURE_LIVE_BOOLEAN) = "T" Then
            CheckBox_Stack_Pressure_Live.Checked = True
        Else
            CheckBox_Stack_Pressure_Live.Checked = False
        End If

        If Gs_Run_Profile(PRO_NOZZLE_DGM_TEMP_LIVE_BOOLEAN) = "T" Then
            CheckBox_DGM_Temp_Live.Checked = True
        Else
            CheckBox_DGM_Temp_Live.Checked = False
        End If

        If Gs_Run_Profile(PRO_NOZZLE_STACK_TEMP_LIVE_BOOLEAN) = "T" Then
            CheckBox_Stack_Temp_Live.Checked = True
        Else
            CheckBox_Stack_Temp_Live.Checked = False
        End If

        ' Showing the form and pumping messages first makes it visible, because Focus does nothing
        ' on a control that cannot yet receive focus.
        Me.Show()
        Application.DoEvents()
        CheckBox_Stack_Pressure_Live.Focus()


    End Sub

    ''' <summary>
    ''' Computes CN = sqrt(K·Qm·Pm/(Tm·Cp) · (1−BWM)/(1−BWS) · sqrt(Ts·Md/(Ps·ΔP))), with absolute
    ''' temperatures and K = 0.03575 in English or 0.6071 in metric. For example, Qm 0.75, Pm 29.92,
    ''' Tm 68 F, Cp 0.84, BWM 0, BWS 18%, Ts 250 F, dry Md 29, Ps 29.92 and ΔP 0.5 give about 0.2811
    ''' in. Any exception blanks the result label.
    ''' </summary>
    Public Sub Cal_Nozzle()
        Dim Qm As Double
        Dim Pm As Double
        Dim Ps As Double
        Dim Tm As Double
        Dim Md As Double
        Dim Ts As Double
        Dim Del_P As Double
        Dim Cp As Double
        Dim Ms As Double
        Dim BWS As Double
        Dim BWM As Double
        Dim CN As Double

        Try
            Qm = Val(TextBox_QM_.Text)
            Pm = Val(TextBox_PM_.Text)
            Ps = Val(TextBox_PS_.Text)
            Del_P = Val(TextBox_DEL_P_.Text)
            Dim Tm_R, Ts_R As Double

            If Gb_English_Unit = True Then
                ' Adding 459.67 gives Rankine in English units and adding 273.15 gives Kelvin in
                ' metric, because the formula needs absolute temperatures.
                Tm_R = Val(TextBox_TM_.Text) + 459.67
                Ts_R = Val(TextBox_TS_.Text) + 459.67
            Else
                Tm_R = Val(TextBox_TM_.Text) + 273.15
                Ts_R = Val(TextBox_TS_.Text) + 273.15

                If Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE) = "True" Then
                    ' In kPa mode the three pressures are converted to mm units, so the 0.6071
                    ' constant always receives mm-based values.
                    Pm = Conv_kPaHg2mm(Val(TextBox_PM_.Text))
                    Ps = Conv_kPaHg2mm(Val(TextBox_PS_.Text))
                    Del_P = Conv_PaH2O2mm(Val(TextBox_DEL_P_.Text))
                End If
            End If
            ' Updates the global pitot coefficient as a side effect of every calculation, before
            ' Accept is pressed.
            Gf_Pitot_Tube_Coeff = Val(TextBox_CP_.Text) 'case#1

            'Case 4.  If Select_Reported_Data=Vkm_or_Cp AND a nozzle size greater than zero is entered into Selected_Nozzle_Size AND Critical_Orifice_Used=False
            Cp = Val(TextBox_CP_.Text)
            ' BWM is used exactly as typed, as a fraction, while BWS is typed as a percent and
            ' divided by 100.
            BWM = Val(TextBox_BWM_.Text)
            BWS = Val(TextBox_BWS_.Text) / 100
            '------------------------------------------------------------  case#4
            Md = Val(TextBox_Md_.Text) * (1 - (Val(TextBox_BWS_.Text) / 100)) + 18 * ((Val(TextBox_BWS_.Text) / 100))
            TextBox_Ms.Text = Format4Two(Md)

            If Gb_English_Unit = True Then
                CN = (0.03575 * Qm * Pm / (Tm_R * Cp)) 'case#1
            Else
                CN = (0.6071 * Qm * Pm / (Tm_R * Cp))
            End If

            CN = CN * (1 - BWM) / (1 - BWS)
            CN = CN * (Ts_R * Md / (Ps * Del_P)) ^ 0.5
            CN = CN ^ 0.5

            ' The result is formatted with Format4Four in English units and Format4One in metric.
            If Gb_English_Unit = True Then : Label_Cal_Nozzle.Text = Format4Four(CN)
            Else : Label_Cal_Nozzle.Text = Format4One(CN)
            End If

        Catch x As Exception
            Label_Cal_Nozzle.Text = ""
        End Try

    End Sub

    Private Sub Button_Accept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Accept.Click
        Dim CF_Nozzle As Double
        Try
            ' Val returns 0 for text that is not a number, so this value is read but never checked
            ' here.
            CF_Nozzle = Val(TextBox_Selected_Nozzle_Size.Text)
        Catch x As Exception
            MsgBox("There is a problem with the ""Selected Nozzle Size."" It is NOT a number.")
            Exit Sub
        End Try

        If Gb_English_Unit = True Then
            ' The fraction is converted without asking. A False result aborts the save, so
            ' improper fractions such as 3/2 or a trailing slash block Accept.
            If Convert_Fraction_2_Number(b_NO_QUESTION) = False Then
                MsgBox("There is a problem converting the ""Selected Nozzle Size"" from fraction to decimal number.")
                Exit Sub
            End If
        Else
        End If

        Dim exc As Exception

        Try
            Gf_Pitot_Tube_Coeff = Val(TextBox_CP_.Text)

            Gs_Run_Profile(PRO_NOZZLE_QM) = Trim(TextBox_QM_.Text)
            Gs_Run_Profile(PRO_CP) = Trim(TextBox_CP_.Text)
            ' Several fields are trimmed and then cut to their first 9 characters before storing.
            Gs_Run_Profile(PRO_CP) = Microsoft.VisualBasic.Left(Gs_Run_Profile(PRO_CP), 9)
            Gs_Run_Profile(PRO_NOZZLE_BWM) = Trim(TextBox_BWM_.Text)
            Gs_Run_Profile(PRO_NOZZLE_BWM) = Microsoft.VisualBasic.Left(Gs_Run_Profile(PRO_NOZZLE_BWM), 9)
            Gs_Run_Profile(PRO_STACK_GAS_MOL_WEIGHT_DRY) = Trim(TextBox_Md_.Text)
            Gs_Run_Profile(PRO_STACK_GAS_MOL_WEIGHT_DRY) = Microsoft.VisualBasic.Left(Gs_Run_Profile(PRO_STACK_GAS_MOL_WEIGHT_DRY), 9)
            Gs_Run_Profile(PRO_NATIVE_STACK_TEMP) = Trim(TextBox_TS_.Text)
            Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE) = Trim(TextBox_PS_.Text)
            Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE) = Microsoft.VisualBasic.Left(Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE), 9)
            ' Stores whatever the label shows, which is empty if the last calculation failed.
            Gs_Run_Profile(PRO_NOZZLE_CAL_VAL) = Trim(Label_Cal_Nozzle.Text)
            Gs_Run_Profile(PRO_NOZZLE_USED) = TextBox_Selected_Nozzle_Size.Text
            Gf_Nozzle_Size_Selected = Val(Gs_Run_Profile(PRO_NOZZLE_USED))
            Gs_Run_Profile(PRO_NOZZLE_PM) = Trim(TextBox_PM_.Text)

            ' Temperatures and stack pressure go through Val, so non-numeric text is stored as 0
            ' both in the globals and in the profile.
            Gf_Meter_Temperature = Val(TextBox_TM_.Text)
            Gs_Run_Profile(PRO_NOZZLE_TM) = Gf_Meter_Temperature
            Gf_Stack_Temperature = Val(TextBox_TS_.Text)
            Gs_Run_Profile(PRO_NATIVE_STACK_TEMP) = Gf_Stack_Temperature
            Gf_Stack_Absolute_Pressure = Val(TextBox_PS_.Text)
            Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE) = Gf_Stack_Absolute_Pressure
            ' BWS is stored as a fraction again, so 12 becomes 0.12, matching what Load multiplies
            ' back by 100.
            Gs_Run_Profile(PRO_NOZZLE_BWS) = Val(TextBox_BWS_.Text) / 100 'Store BWS as a fraction TextBox_BWS_.Text

            ' For this method the existing average ΔP in the profile is kept and the box is
            ' ignored.
            If Gs_Run_Profile(PRO_EPA_METHOD) = "B - Method 201a" Then
                'Dont change Del_P
            Else
                Gs_Run_Profile(PRO_DEL_P_AVG) = Trim(TextBox_DEL_P_.Text)
            End If

            Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE) = Microsoft.VisualBasic.Left(Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE), 9)

            If CheckBox_Stack_Pressure_Live.Checked = True Then
                Gs_Run_Profile(PRO_NOZZLE_PRESSURE_LIVE_BOOLEAN) = "T"
            Else
                Gs_Run_Profile(PRO_NOZZLE_PRESSURE_LIVE_BOOLEAN) = "F"
            End If

            If CheckBox_DGM_Temp_Live.Checked = True Then
                Gs_Run_Profile(PRO_NOZZLE_DGM_TEMP_LIVE_BOOLEAN) = "T"
            Else
                Gs_Run_Profile(PRO_NOZZLE_DGM_TEMP_LIVE_BOOLEAN) = "F"
            End If

            If CheckBox_Stack_Temp_Live.Checked = True Then
                Gs_Run_Profile(PRO_NOZZLE_STACK_TEMP_LIVE_BOOLEAN) = "T"
            Else
                Gs_Run_Profile(PRO_NOZZLE_STACK_TEMP_LIVE_BOOLEAN) = "F"
            End If

            Gb_CheckBox_Nozzle_Size_Selection = True

            'Estimate Nozzle Size
            Gs_Run_Profile(PRO_NO_CONNECTION_PROGRESS) = 6

            ' Saves with "f" on success, or with "g" if any step above threw; the form closes
            ' either way.
            Run_Profile_Save(Gs_Default_Profile, "f")
        Catch exc
            Run_Profile_Save(Gs_Default_Profile, "g")
        End Try

        Do_exit()

    End Sub
    Private Sub Button_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Cancel.Click
        ' Asks only while Accept is enabled, meaning an editable mode with pending changes;
        ' answering No keeps the form open.
        If Button_Accept.Enabled = True Then
            If vbNo = MsgBox("Do you want to discard changes that you made on this screen?", MsgBoxStyle.YesNo) Then Exit Sub
        End If

        Do_exit()

    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Static iCount As Integer

        ' Another form raises Gb_Nozzle_Screen_Update_Pm to hand over a new Pm. Status 4 also
        ' turns off live pressure, and the status then returns to 0, so live Pm and its checkbox
        ' come back.
        If Gb_Nozzle_Screen_Update_Pm = True Then
            Gb_Nozzle_Screen_Update_Pm = False
            TextBox_PM_.Text = Gs_Run_Profile(PRO_NOZZLE_PM)

            If Gi_Nozzle_Screen_Status = 4 Then
                CheckBox_Stack_Pressure_Live.Checked = False
                Refresh()
            End If
            Gi_Nozzle_Screen_Status = 0
        End If

        ' While live pressure is on and no Pm dialog is pending, Pm is recomputed every tick,
        ' overwriting any typed value.
        If CheckBox_Stack_Pressure_Live.Checked = True And Gi_Nozzle_Screen_Status = 0 Then
            TextBox_PM_.Text = Calculate_Pm()
        End If

        If iAccept_Button_Delay > 0 Then iAccept_Button_Delay = iAccept_Button_Delay - 1
        If Gb_Profile_Was_Loaded = True Then b_Changed_Flag = True


        ' Accept needs a change, an expired delay and an editable console mode; otherwise the
        ' change flag is dropped as well.
        If b_Changed_Flag = True And iAccept_Button_Delay = 0 And _
            (Gi_Console_Mode = Gi_MODE_SETUP Or Gi_Console_Mode = Gi_MODE_DONT_KNOW) Then
            Button_Accept.Enabled = True
        Else : Button_Accept.Enabled = False : b_Changed_Flag = False
        End If

        If Gi_Nozzle_Screen_Status = 0 Then : CheckBox_Stack_Pressure_Live.Visible = True : Else : CheckBox_Stack_Pressure_Live.Visible = False : End If

        If Gb_English_Unit = True Then 'English Units
            ' The live thermocouple globals are in Celsius: English units convert them with
            ' Conv_C2F, and metric shows them directly.
            If CheckBox_DGM_Temp_Live.Checked = True Then : TextBox_TM_.Text = Format4One(Conv_C2F(Gd_TC_DGM)) : End If
            If CheckBox_Stack_Temp_Live.Checked = True Then : TextBox_TS_.Text = Format4One(Conv_C2F(Gd_TC_Stack)) : End If

            i_Auto_Convert_Delay = i_Auto_Convert_Delay + 1
            ' The fraction prompt runs on every fifth tick; declining sets the counter to
            ' Integer.MinValue, which stops further prompts.
            If i_Auto_Convert_Delay > 4 Then : i_Auto_Convert_Delay = 0 : Convert_Fraction_2_Number(b_QUESTION) : End If
        Else
            If CheckBox_DGM_Temp_Live.Checked = True Then : TextBox_TM_.Text = Format4One(Gd_TC_DGM) : End If
            If CheckBox_Stack_Temp_Live.Checked = True Then : TextBox_TS_.Text = Format4One(Gd_TC_Stack) : End If
        End If

        ' iCount is Static, so it keeps its value between ticks; the estimate and constant label
        ' refresh once every five ticks.
        iCount = iCount + 1
        If iCount = 5 Then
            iCount = 0
            Cal_Nozzle()
            If Gb_English_Unit = True Then
                Label_Dn_Const.Text = "0.03575"
            Else
                Label_Dn_Const.Text = " 0.6071"
            End If

        End If


    End Sub
    ''' <summary>
    ''' Turns "a/b" in the size box into a decimal, so 1/4 becomes 0.25. It returns True when there
    ''' is no slash or the conversion succeeds. It returns False for a trailing slash, non-numeric
    ''' parts, a numerator not smaller than the denominator, a declined prompt or a failed division.
    ''' Timer1 is stopped during the prompt so ticks cannot open a second message box.
    ''' </summary>
    Function Convert_Fraction_2_Number(ByVal bNo_Question) As Boolean
        'Find_Char is the result of a search for the "/" character in the string (textbox_selected_nozzle)
        Dim Find_Char As Integer = InStr(TextBox_Selected_Nozzle_Size.Text, "/")
        Dim sFraction_Num, sFraction_Den As String
        'The intent of this function is to take an input of a fraction and change it into a decimal (calculated) number.
        'If a "/" character is NOT found then the type of input is valid and the function returns a TRUE value.
        If Find_Char = 0 Then Return True
        'If a "/" character IS found then the input will be broken up into MATHEMATICAL COMPONENTS that are part of the fraction
        Dim sNozzle_Size As String = TextBox_Selected_Nozzle_Size.Text
        ' The slash must not be the last character, so "1/" skips to returning False.
        If Find_Char < Len(sNozzle_Size) Then
            'This is the numerator of the fraction
            sFraction_Num = Microsoft.VisualBasic.Left(sNozzle_Size, Find_Char - 1)
            'This is the denominator of the fraction
            sFraction_Den = Microsoft.VisualBasic.Right(sNozzle_Size, Len(sNozzle_Size) - Find_Char)
            If is_a_Number(sFraction_Num) And is_a_Number(sFraction_Den) Then
                If Val(sFraction_Num) < Val(sFraction_Den) Then
                    If bNo_Question = b_QUESTION Then
                        Timer1.Enabled = False
                        If vbNo = MsgBox("Do you want to convert the ""Selected Nozzle Size"" to a decimal number?", MsgBoxStyle.YesNo) Then
                            ' Not asked again until the box is edited.
                            i_Auto_Convert_Delay = Integer.MinValue
                            Timer1.Enabled = True
                            Return False
                        End If
                    End If
                    Try
                        ' The two strings are divided as numbers. Setting Text fires TextChanged,
                        ' which marks a change and resets i_Auto_Convert_Delay.
                        TextBox_Selected_Nozzle_Size.Text = Format4Four(sFraction_Num / sFraction_Den)
                        Timer1.Enabled = True
                        Return True
                    Catch exc As Exception
                        MsgBox("There is a problem converting the ""Selected Nozzle Size"" from fraction to decimal number.")
                        Exit Try
                    End Try
                    ' Restarts the timer after a failed division, before returning False.
                    Timer1.Enabled = True
                End If
            End If
        End If
        'If a "/" character IS found but the input can NOT be mathematically converted then the function returns a FALSE value.
        Return False

    End Function
    Private Sub TextBox_Selected_Nozzle_Size_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Selected_Nozzle_Size.TextChanged
        ' Resetting the delay restarts the prompt countdown and lifts the Integer.MinValue
        ' suppression set when a conversion was declined.
        b_Changed_Flag = True : i_Auto_Convert_Delay = 0
    End Sub
    Sub Do_exit()
        My.Forms.WelteTra.Focus()
        Main_Focus()
        ' Closed before it is disposed: under Mono a modal dialog that only disposes itself leaves its owner disabled.
        Me.Close() : Me.Dispose()

        ' Focuses the main form again after closing, so focus returns there and not to another
        ' window.
        My.Forms.WelteTra.Focus()

    End Sub
    Private Sub TextBox_QM__TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_QM_.TextChanged
        ' Each input handler here only raises b_Changed_Flag, which lets Timer1 enable Accept on a
        ' later tick.
        b_Changed_Flag = True
    End Sub
    Private Sub TextBox_PM__TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_PM_.TextChanged
        b_Changed_Flag = True
    End Sub
    Private Sub TextBox_TM__TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_TM_.TextChanged
        b_Changed_Flag = True
    End Sub
    Private Sub TextBox_TS__TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_TS_.TextChanged
        b_Changed_Flag = True
    End Sub
    Private Sub TextBox_CP__TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_CP_.TextChanged
        b_Changed_Flag = True
    End Sub
    Private Sub TextBox_BWM__TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_BWM_.TextChanged
        b_Changed_Flag = True
    End Sub
    Private Sub TextBox_BWS__TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_BWS_.TextChanged
        b_Changed_Flag = True
    End Sub
    Private Sub TextBox_Md__TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Md_.TextChanged
        b_Changed_Flag = True
    End Sub
    Private Sub TextBox_PS__TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_PS_.TextChanged
        b_Changed_Flag = True
    End Sub
    Private Sub TextBox_DEL_P__TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_DEL_P_.TextChanged
        b_Changed_Flag = True
    End Sub
    Private Sub Label_Cal_Nozzle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Cal_Nozzle.Click
        ' Even clicking the calculated size counts as a change.
        b_Changed_Flag = True
    End Sub
    Private Sub CheckBox_Stack_Pressure_Live_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Stack_Pressure_Live.CheckedChanged
        b_Changed_Flag = True
    End Sub
    Private Sub CheckBox_DGM_Temp_Live_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_DGM_Temp_Live.CheckedChanged
        b_Changed_Flag = True
    End Sub
    Private Sub CheckBox_Stack_Temp_Live_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Stack_Temp_Live.CheckedChanged
        b_Changed_Flag = True
    End Sub


    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click
        ' Switches all three inputs to live readings before copying the calculated size into the
        ' selected size box.
        CheckBox_Stack_Pressure_Live.Checked = True
        CheckBox_DGM_Temp_Live.Checked = True
        CheckBox_Stack_Temp_Live.Checked = True

        ' In metric units only the integer part of the calculated size is copied, so 6.7 becomes 6.
        ' English units copy the size as shown.
        Try
            If Gb_English_Unit = True Then
                TextBox_Selected_Nozzle_Size.Text = Trim(Label_Cal_Nozzle.Text)
            Else
                TextBox_Selected_Nozzle_Size.Text = Int(Val(Label_Cal_Nozzle.Text))
            End If
        Catch exc As Exception
        End Try

    End Sub

    Private Sub Button_More_Nz_Click(sender As Object, e As EventArgs) Handles Button_More_Nz.Click
        ' Status 1 hides the live-pressure checkbox and stops live Pm updates until Timer1 sees
        ' Gb_Nozzle_Screen_Update_Pm. A numeric Pm is stored in the profile first, and the modal
        ' dialog is disposed once it closes.
        Gi_Nozzle_Screen_Status = 1
        If is_a_Number(TextBox_PM_.Text) Then Gs_Run_Profile(PRO_NOZZLE_PM) = TextBox_PM_.Text
        Dim f_Nozzle_Size_Pm As New Nozzle_Size_Pm
        f_Nozzle_Size_Pm.StartPosition = FormStartPosition.CenterScreen
        f_Nozzle_Size_Pm.ShowDialog()
        f_Nozzle_Size_Pm.Dispose()
    End Sub
End Class
