''' <summary>
''' A settings form for the job and project data held in the shared Gs_Run_Profile array: Load
''' copies profile slots into the controls, the change handlers mark edits, and Accept writes the
''' controls back, saves the profile and closes. When the unit system changes, Accept calls
''' ConvertValues, which rewrites distances, temperatures, pressures and the per-point entries in
''' place in the new units, using Point_Entry for the combined "Delta P and temperature" slots.
''' Timer1 drives the live state: it gates the Accept button, shows the Method 201A panels, shows
''' live zero readings when connected, and converts the standard temperature and pressure boxes
''' after a unit switch. ConvertValues compares against the unit settings captured by Load, so Load
''' must run before Accept.
''' </summary>
Public Class Job_Info
    ''' <summary>
    ''' Set by each control-change handler; cleared by Load and by the timer on every tick that
    ''' leaves Accept disabled, so it only survives while Accept can be pressed.
    ''' </summary>
    Private b_Changed_Flag As Boolean = False
    ''' <summary>
    ''' Number of timer ticks to wait before Accept may be enabled; any edit flagged before it
    ''' reaches zero is cleared by the timer, including those raised while Load fills the controls.
    ''' </summary>
    Private iAccept_Button_Delay As Integer = 2
    ''' <summary>
    ''' Unit system as Load found it, always "M" or "E"; Accept compares it with the new choice to
    ''' decide whether stored values need converting.
    ''' </summary>
    Private s_Original_Unit_Type As String
    ''' <summary>
    ''' Raw text of the metric pressure-type slot as Load found it, compared against the new setting
    ''' in Accept.
    ''' </summary>
    Private s_Orginal_Metric_P_Type As String

    '************************************************************************************************************************************************
    '                    Below for Project Data
    '************************************************************************************************************************************************

    Private Sub Job_Info_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' In setup mode, Job_TX_Job_Init_2_Console is called only when the current point or port
        ' is past the first.
        If Gi_Console_Mode = Gi_MODE_SETUP Then
            If (Gi_Current_Point > 1 Or Gi_Current_Port > 1) Then Job_TX_Job_Init_2_Console()
        End If
        ' The zeroing panel needs setup mode and a live connection; when it is hidden the notes
        ' box widens from 512 to 715 pixels to fill its space.
        If Gi_Console_Mode = Gi_MODE_SETUP And Not Gb_Not_Connected Then
            Panel_Zero.Visible = True
            TextBox_Notes.Size = New System.Drawing.Size(512, 64)
        Else
            Panel_Zero.Visible = False
            TextBox_Notes.Size = New System.Drawing.Size(715, 64)
        End If
        ' Gb_OK_While_Updating is a one-shot permit: it is cleared here, so the next open in
        ' another mode is read-only again.
        If Gi_Console_Mode = Gi_MODE_SETUP Or Gi_Console_Mode = Gi_MODE_DONT_KNOW Or Gb_OK_While_Updating Then
            Gb_OK_While_Updating = False
            Panel_Job_Info_Main.Enabled = True
        Else
            ' Read-only view: the whole data panel is locked, Accept is off and only Cancel can
            ' close the form.
            Panel_Job_Info_Main.Enabled = False
            Button_Accept.Enabled = False
            Button_Cancel.Enabled = True : Button_Cancel.Visible = True
            Label_Read_ONLY.BackColor = CType(Go_Read_ONLY_Back_Color, Color) : Label_Read_ONLY.Visible = True
        End If

        Label_Disc.Text = "Although these worksheets are derived from United States EPA Methods, " _
            & "Apex Instruments provides no guarantees concerning their accuracy.  " _
            & "The user is responsible for the accuracy of the results.  " _
            & "Apex Instruments assumes no liabilities arising from any errors in the usage this program."

        TextBox_Client_Name.Text = Gs_Run_Profile(PRO_CLIENT_NAME) ' Company Name
        TextBox_Plant_Name.Text = Gs_Run_Profile(PRO_PLANT_NAME) ' Plant Name
        TextBox_Address.Text = Gs_Run_Profile(PRO_PROJECT_ADDRESS) ' Address
        ' Any unit value other than "M", blank included, is taken as English.
        If Gs_Run_Profile(PRO_UNIT_TYPE) = "M" Then s_Original_Unit_Type = "M" Else s_Original_Unit_Type = "E" 'E/M
        s_Orginal_Metric_P_Type = Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE) 'True/false: KPa for Metric/in-h2o for metric/inch-Hg

        If Gs_Run_Profile(PRO_UNIT_TYPE) = "M" Then
            RadioButton_Metric.Checked = True
            ' Blank metric standard values show 760 and 20 in the boxes, but the profile slots
            ' stay blank until Accept writes the box text back.
            If Gs_Run_Profile(PRO_STANDARD_PRESSURE) = "" Then
                TextBox_Std_Pressure.Text = "760"
            Else
                TextBox_Std_Pressure.Text = Gs_Run_Profile(PRO_STANDARD_PRESSURE)
            End If
            If Gs_Run_Profile(PRO_STANDARD_TEMPERATURE) = "" Then
                TextBox_Std_Temp.Text = "20"
            Else
                TextBox_Std_Temp.Text = Gs_Run_Profile(PRO_STANDARD_TEMPERATURE)
            End If
            Label_Unit.Text = "C"
            Label_Press_Unit.Text = "mm-Hg"
        Else
            RadioButton_English.Checked = True
            ' Val reads a blank or non-numeric slot as 0, so only a numeric value above 30 is
            ' replaced by 29.92; a blank slot stays blank and the box below shows 29.92.
            Try
                Dim vTempData As Double = CType(Val(Gs_Run_Profile(PRO_STANDARD_PRESSURE)), Double) : If vTempData > 30.0 Then Gs_Run_Profile(PRO_STANDARD_PRESSURE) = "29.92"
            Catch exP As Exception : Gs_Run_Profile(PRO_STANDARD_PRESSURE) = "29.92"
            End Try
            If Gs_Run_Profile(PRO_STANDARD_PRESSURE) = "" Then TextBox_Std_Pressure.Text = "29.92" Else TextBox_Std_Pressure.Text = Gs_Run_Profile(PRO_STANDARD_PRESSURE)
            Try
                ' Here a blank slot does change: Val gives 0, which is below 68, so the slot
                ' becomes "68". Any stored value under 68, such as 20, is raised to 68.
                Dim vTempData As Double = CType(Val(Gs_Run_Profile(PRO_STANDARD_TEMPERATURE)), Double) : If vTempData < 68 Then Gs_Run_Profile(PRO_STANDARD_TEMPERATURE) = "68"
            Catch exT As Exception : Gs_Run_Profile(PRO_STANDARD_TEMPERATURE) = "68"
            End Try
            If Gs_Run_Profile(PRO_STANDARD_TEMPERATURE) = "" Then TextBox_Std_Temp.Text = "68" Else TextBox_Std_Temp.Text = Gs_Run_Profile(PRO_STANDARD_TEMPERATURE)
            Label_Unit.Text = "F"
            Label_Press_Unit.Text = "inches-Hg"
        End If

        TextBox_Notes.Text = Gs_Run_Profile(PRO_NOTES)

        'Below set Method
        b_Changed_Flag = False
        Do_Pannel_Unit()
        ' The slot holds the text form of a Boolean, so only an exact "True" after trimming picks
        ' the pressure option; anything else, blank included, picks the other one.
        If Trim(Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE)) = "True" Then
            RadioButton_Unit_m.Checked = False : RadioButton_Unit_P.Checked = True
        Else
            RadioButton_Unit_m.Checked = True : RadioButton_Unit_P.Checked = False
        End If
        ' Any method string other than the exact 201a value is normalised to Method 5 and written
        ' back to the profile.
        If Gs_Run_Profile(PRO_EPA_METHOD) = "B - Method 201a" Then
            RadioButton_Method_201A.Checked = True
        Else
            Gs_Run_Profile(PRO_EPA_METHOD) = "A - Method 5"
            RadioButton_Method_5.Checked = True
        End If

        TextBox_Test_Location.Text = Gs_Run_Profile(PRO_JOB_INFO_LOCATION)
        TextBox_Test_Date.Text = Gs_Run_Profile(PRO_JOB_INFO_DATE)
        TextBox_Run_Number.Text = Gs_Run_Profile(PRO_JOB_INFO_RUN_NUMBER)
        TextBox_Personnel.Text = Gs_Run_Profile(PRO_JOB_INFO_PERSONNEL)
        TextBox_Project_Number.Text = Gs_Run_Profile(PRO_JOB_INFO_PROJECT_NUMBER)
        ' An unknown or blank PM type is replaced by PM10 in both the profile and the form.
        If Gs_Run_Profile(PRO_201A_PM_TYPE) = "PM10" Or Gs_Run_Profile(PRO_201A_PM_TYPE) = "PM2.5" Then
            If Gs_Run_Profile(PRO_201A_PM_TYPE) = "PM10" Then
                RadioButton_PM10.Checked = True
            Else
                RadioButton_PM25.Checked = True
            End If
        Else
            Gs_Run_Profile(PRO_201A_PM_TYPE) = "PM10" : RadioButton_PM10.Checked = True
        End If
        ' Shown and messages pumped first so the form is on screen before focus is moved to the
        ' first box.
        Show() : Application.DoEvents() : TextBox_Client_Name.Focus()
    End Sub

    Private Sub Button_Accept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Accept.Click
        ' Records that job info has been accepted before any of the profile is rewritten.
        Gb_CheckBox_Job_Info = True : Gs_Run_Profile(PRO_NO_CONNECTION_PROGRESS) = 1
        Gs_Run_Profile(PRO_CLIENT_NAME) = Trim(TextBox_Client_Name.Text) ' Company Name
        Gs_Run_Profile(PRO_PLANT_NAME) = Trim(TextBox_Plant_Name.Text) ' Plant Name
        Gs_Run_Profile(PRO_PROJECT_ADDRESS) = Trim(TextBox_Address.Text) ' Address
        Gs_Run_Profile(PRO_NOTES) = TextBox_Notes.Text
        ' Each branch also sets the global English flag, the average-velocity slot and the alarm
        ' defaults for that system, which the checks further down rely on.
        If RadioButton_Metric.Checked Then '******************M*******************
            Gb_English_Unit = False
            Gs_Run_Profile(PRO_UNIT_TYPE) = "M"
            Gs_Run_Profile(PRO_NOZZLE_QM) = 21.2
            Alarm_Default_Metrics()
        Else '******************E*******************
            Gb_English_Unit = True
            Gs_Run_Profile(PRO_UNIT_TYPE) = "E"
            Gs_Run_Profile(PRO_NOZZLE_QM) = 0.75
            Alarm_Default_English()
        End If
        Gs_Run_Profile(PRO_STANDARD_PRESSURE) = Trim(TextBox_Std_Pressure.Text) ' Lab standard pressure
        Gs_Run_Profile(PRO_STANDARD_TEMPERATURE) = Trim(TextBox_Std_Temp.Text) 'Lab standard temperature

        ' The Boolean is stored as its text, "True" or "False", which is what the Trim(...) =
        ' "True" checks in this form and the snapshot comparison below read back.
        Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE) = RadioButton_Unit_P.Checked

        ' Must follow the unit and pressure-type writes above, because ConvertValues and
        ' Point_Entry read the new unit type from the profile. ConvertValues itself only acts when
        ' the unit system changed; a change of pressure type alone leaves stored values as they
        ' are.
        If s_Original_Unit_Type = Gs_Run_Profile(PRO_UNIT_TYPE) And s_Orginal_Metric_P_Type = Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE) Then
            'do nothing
        Else : ConvertValues()
        End If

        ' One of three alarm unit strings is chosen: English, metric with the pressure option, or
        ' plain metric.
        If Gb_English_Unit Then
            Gs_Run_Profile(PRO_ALARMS_TC_UNIT) = "0,0,0,0,0"
        ElseIf Trim(Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE)) = "True" Then
            Gs_Run_Profile(PRO_ALARMS_TC_UNIT) = "1,1,0,0,0"
        Else 'koPa + kg/h
            Gs_Run_Profile(PRO_ALARMS_TC_UNIT) = "1,0,0,0,0"
        End If

        ' Without a console, blank slots are filled with defaults so later work has values; filled
        ' slots are never overwritten. Stack absolute pressure is replaced only when it is exactly
        ' "0", not when blank.
        If Gb_Not_Connected Then

            If Gs_Run_Profile(PRO_STACK_GAS_MOL_WEIGHT_DRY) = "" Then Gs_Run_Profile(PRO_STACK_GAS_MOL_WEIGHT_DRY) = "29" '29 if metric cm Hg
            If Gs_Run_Profile(PRO_NOZZLE_BWS) = "" Then Gs_Run_Profile(PRO_NOZZLE_BWS) = "0.1" '0.1 for metric cm H2O
            If Gs_Run_Profile(PRO_SEC_2_NOTIFY) = "" Then Gs_Run_Profile(PRO_SEC_2_NOTIFY) = "10" '10 if metric mm
            If Gs_Run_Profile(PRO_CP) = "" Then Gs_Run_Profile(PRO_CP) = "0.84" '0.84 if metric cm2
            If Gs_Run_Profile(PRO_NOZZLE_BWM) = "" Then Gs_Run_Profile(PRO_NOZZLE_BWM) = "0" '0 if metric cm
            If RadioButton_English.Checked Then
                If Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE) = "0" Then Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE) = "29.92"
                If Gs_Run_Profile(PRO_K_ORIF_COEF) = "" Then Gs_Run_Profile(PRO_K_ORIF_COEF) = "1.9" 'Default in-H2O
                If Gs_Run_Profile(PRO_NATIVE_STACK_TEMP) = "" Then Gs_Run_Profile(PRO_NATIVE_STACK_TEMP) = "212" 'Default F
            Else
                If Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE) = "0" Then Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE) = "760"
                If Gs_Run_Profile(PRO_K_ORIF_COEF) = "" Then Gs_Run_Profile(PRO_K_ORIF_COEF) = "48.26" 'Default mm-H2O
                If Gs_Run_Profile(PRO_NATIVE_STACK_TEMP) = "" Then Gs_Run_Profile(PRO_NATIVE_STACK_TEMP) = "100" 'Default C
            End If
        End If
        ' Runs after ConvertValues, so this slot ends up equal to the standard pressure typed on
        ' this screen, in the units just chosen.
        Gs_Run_Profile(PRO_NOZZLE_PM) = Gs_Run_Profile(PRO_STANDARD_PRESSURE)

        If RadioButton_Method_5.Checked Then Gs_Run_Profile(PRO_EPA_METHOD) = "A - Method 5" Else Gs_Run_Profile(PRO_EPA_METHOD) = "B - Method 201a"

        Gs_Run_Profile(PRO_JOB_INFO_LOCATION) = Trim(TextBox_Test_Location.Text)
        Gs_Run_Profile(PRO_JOB_INFO_DATE) = Trim(TextBox_Test_Date.Text)
        Gs_Run_Profile(PRO_JOB_INFO_RUN_NUMBER) = Trim(TextBox_Run_Number.Text)
        Gs_Run_Profile(PRO_JOB_INFO_PERSONNEL) = Trim(TextBox_Personnel.Text)
        Gs_Run_Profile(PRO_JOB_INFO_PROJECT_NUMBER) = Trim(TextBox_Project_Number.Text)
        If RadioButton_PM10.Checked Then Gs_Run_Profile(PRO_201A_PM_TYPE) = "PM10" Else Gs_Run_Profile(PRO_201A_PM_TYPE) = "PM2.5"

        ' Order matters: config and profile are saved before alarms are reloaded from them, and
        ' the method-button flag is raised before the form closes.
        Take_Care_of_Config_file()
        Run_Profile_Save(Gs_Default_Profile, "j")
        Reload_n_Clear_Alarms()
        Gb_Flag_Update_method_buttons = True

        Do_exit_Job_Info()
    End Sub

    ''' <summary>
    ''' Converts the stored profile in place between English and metric after Accept has written the
    ''' new unit type. Each slot is read with Val, so blank or non-numeric text goes through as 0;
    ''' if a conversion throws, that slot is set to 0 and the rest carry on.
    ''' </summary>
    Public Sub ConvertValues()
        ' Nothing happens unless the unit system itself changed; the inner branch then picks the
        ' pressure conversion from the current pressure-type setting.
        If s_Original_Unit_Type <> Gs_Run_Profile(PRO_UNIT_TYPE) Then
            If Gs_Run_Profile(PRO_UNIT_TYPE) = "M" Then
                Try : Gs_Run_Profile(PRO_DIST_LFW) = Conv_in2m(CType(Val(Gs_Run_Profile(PRO_DIST_LFW)), Double)) : Catch ex As Exception : Gs_Run_Profile(PRO_DIST_LFW) = 0 : End Try
                Try : Gs_Run_Profile(PRO_DIST_LNW) = Conv_in2m(CType(Val(Gs_Run_Profile(PRO_DIST_LNW)), Double)) : Catch ex As Exception : Gs_Run_Profile(PRO_DIST_LNW) = 0 : End Try
                Try : Gs_Run_Profile(PRO_DIST_LW) = Conv_in2m(CType(Val(Gs_Run_Profile(PRO_DIST_LW)), Double)) : Catch ex As Exception : Gs_Run_Profile(PRO_DIST_LW) = 0 : End Try
                Try : Gs_Run_Profile(PRO_DIST_DOWNSTREAM) = Conv_ft2m(CType(Val(Gs_Run_Profile(PRO_DIST_DOWNSTREAM)), Double)) : Catch ex As Exception : Gs_Run_Profile(PRO_DIST_DOWNSTREAM) = 0 : End Try
                Try : Gs_Run_Profile(PRO_DIST_UPSTREAM) = Conv_ft2m(CType(Val(Gs_Run_Profile(PRO_DIST_UPSTREAM)), Double)) : Catch ex As Exception : Gs_Run_Profile(PRO_DIST_UPSTREAM) = 0 : End Try
                Try : Gs_Run_Profile(PRO_STACK_VELOCITY) = Conv_ft2m(CType(Val(Gs_Run_Profile(PRO_STACK_VELOCITY)), Double)) : Catch ex As Exception : Gs_Run_Profile(PRO_STACK_VELOCITY) = 0 : End Try
                Gs_Run_Profile(PRO_NOZZLE_QM) = 21.2 'Metric: Average velocity
                ' These three slots are converted only when they hold a number, so blank or text
                ' entries are kept instead of becoming 0.
                For Each j As Integer In {77, 84, 148} ' stack and meter temperatures
                    If Is_a_Number(Gs_Run_Profile(j)) Then Gs_Run_Profile(j) = Format4One(Conv_F2C(Val(Gs_Run_Profile(j))))
                Next
                Try : Gs_Run_Profile(PRO_NOZZLE_CAL_VAL) = Conv_in2mm(CType(Val(Gs_Run_Profile(PRO_NOZZLE_CAL_VAL)), Double)) : Catch ex As Exception : Gs_Run_Profile(PRO_NOZZLE_CAL_VAL) = 0 : End Try
                Try : Gs_Run_Profile(PRO_NOZZLE_USED) = Conv_in2mm(CType(Val(Gs_Run_Profile(PRO_NOZZLE_USED)), Double)) : Catch ex As Exception : Gs_Run_Profile(PRO_NOZZLE_USED) = 0 : End Try
                If Trim(Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE)) = "True" Then 'Convert from inches-H2O to kPa
                    Try : Gs_Run_Profile(PRO_K_ORIF_COEF) = Format4Two(Conv_inH202Pa(CType(Val(Gs_Run_Profile(PRO_K_ORIF_COEF)), Double))) : Catch ex As Exception : Gs_Run_Profile(PRO_K_ORIF_COEF) = 0 : End Try 'zero
                    ' The slot holds a square root of Delta P, so it is squared, converted and
                    ' rooted again: a stored 0.5 stands for 0.25, which is converted before the
                    ' square root is taken.
                    Try : Gs_Run_Profile(PRO_SQR_DEL_P_AVG_NATIVE) = Format4Two(Conv_inH202Pa(CType(Val(Gs_Run_Profile(PRO_SQR_DEL_P_AVG_NATIVE)), Double) ^ 2) ^ 0.5) : Catch ex As Exception : Gs_Run_Profile(PRO_SQR_DEL_P_AVG_NATIVE) = 0 : End Try
                    Try : Gs_Run_Profile(PRO_DEL_P_AVG) = Format4Two(Conv_inH202Pa(CType(Val(Gs_Run_Profile(PRO_DEL_P_AVG)), Double))) : Catch ex As Exception : Gs_Run_Profile(PRO_DEL_P_AVG) = 0 : End Try
                    Try : Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE) = Format4Two(Conv_inHg2kPa(CType(Val(Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE)), Double))) : Catch ex As Exception : Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE) = 0 : End Try
                    Try : Gs_Run_Profile(PRO_NOZZLE_PM) = Format4Two(Conv_inHg2kPa(CType(Val(Gs_Run_Profile(PRO_NOZZLE_PM)), Double))) : Catch ex As Exception : Gs_Run_Profile(PRO_NOZZLE_PM) = 0 : End Try
                    ' Slot 24 holds a square root, so its square is converted. Slots 26 to 74 get
                    ' the same conversion as 25 but are not passed through Format4Two.
                    For j As Integer = 26 To 74
                        ' Point_Entry keeps the temperature part of each point; Val reads only the
                        ' leading number, so the converted value is the Delta P before the
                        ' separator.
                        Try : Gs_Run_Profile(j) = Point_Entry(Conv_inH202Pa(CType(Val(Gs_Run_Profile(j)), Double)), Gs_Run_Profile(j)) : Catch ex As Exception : Gs_Run_Profile(j) = 0 : End Try
                    Next
                Else 'Convert from inches-H2O to cm-H2O
                    Try : Gs_Run_Profile(PRO_K_ORIF_COEF) = Format4Two(Conv_in2mm(CType(Val(Gs_Run_Profile(PRO_K_ORIF_COEF)), Double))) : Catch ex As Exception : Gs_Run_Profile(PRO_K_ORIF_COEF) = 0 : End Try 'zero
                    ' Same squaring step as in the other pressure branch, here with the length
                    ' conversion.
                    Try : Gs_Run_Profile(PRO_SQR_DEL_P_AVG_NATIVE) = Format4Two(Conv_in2mm(CType(Val(Gs_Run_Profile(PRO_SQR_DEL_P_AVG_NATIVE)), Double) ^ 2) ^ 0.5) : Catch ex As Exception : Gs_Run_Profile(PRO_SQR_DEL_P_AVG_NATIVE) = 0 : End Try
                    Try : Gs_Run_Profile(PRO_DEL_P_AVG) = Format4Two(Conv_in2mm(CType(Val(Gs_Run_Profile(PRO_DEL_P_AVG)), Double))) : Catch ex As Exception : Gs_Run_Profile(PRO_DEL_P_AVG) = 0 : End Try
                    Try : Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE) = Format4Two(Conv_in2mm(CType(Val(Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE)), Double))) : Catch ex As Exception : Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE) = 0 : End Try
                    Try : Gs_Run_Profile(PRO_NOZZLE_PM) = Format4Two(Conv_in2mm(CType(Val(Gs_Run_Profile(PRO_NOZZLE_PM)), Double))) : Catch ex As Exception : Gs_Run_Profile(PRO_NOZZLE_PM) = 0 : End Try
                    For j As Integer = 26 To 74
                        Try : Gs_Run_Profile(j) = Point_Entry(Conv_in2mm(CType(Val(Gs_Run_Profile(j)), Double)), Gs_Run_Profile(j)) : Catch ex As Exception : Gs_Run_Profile(j) = 0 : End Try
                    Next
                End If
            Else 'ENGLISH
                ' Mirror of the metric branch: each slot gets the opposite conversion, and the
                ' average-velocity slot is reset to the English value.
                Try : Gs_Run_Profile(PRO_DIST_LFW) = Conv_m2in(CType(Val(Gs_Run_Profile(PRO_DIST_LFW)), Double)) : Catch ex As Exception : Gs_Run_Profile(PRO_DIST_LFW) = 0 : End Try
                Try : Gs_Run_Profile(PRO_DIST_LNW) = Conv_m2in(CType(Val(Gs_Run_Profile(PRO_DIST_LNW)), Double)) : Catch ex As Exception : Gs_Run_Profile(PRO_DIST_LNW) = 0 : End Try
                Try : Gs_Run_Profile(PRO_DIST_LW) = Conv_m2in(CType(Val(Gs_Run_Profile(PRO_DIST_LW)), Double)) : Catch ex As Exception : Gs_Run_Profile(PRO_DIST_LW) = 0 : End Try
                Try : Gs_Run_Profile(PRO_DIST_DOWNSTREAM) = Conv_m2ft(CType(Val(Gs_Run_Profile(PRO_DIST_DOWNSTREAM)), Double)) : Catch ex As Exception : Gs_Run_Profile(PRO_DIST_DOWNSTREAM) = 0 : End Try
                Try : Gs_Run_Profile(PRO_DIST_UPSTREAM) = Conv_m2ft(CType(Val(Gs_Run_Profile(PRO_DIST_UPSTREAM)), Double)) : Catch ex As Exception : Gs_Run_Profile(PRO_DIST_UPSTREAM) = 0 : End Try
                Try : Gs_Run_Profile(PRO_STACK_VELOCITY) = Conv_m2ft(CType(Val(Gs_Run_Profile(PRO_STACK_VELOCITY)), Double)) : Catch ex As Exception : Gs_Run_Profile(PRO_STACK_VELOCITY) = 0 : End Try
                Gs_Run_Profile(PRO_NOZZLE_QM) = 0.75 'English: Average velocity
                For Each j As Integer In {77, 84, 148} ' stack and meter temperatures
                    ' Temperatures are converted back to Fahrenheit only when numeric, rounded to
                    ' one decimal by Format4One.
                    If Is_a_Number(Gs_Run_Profile(j)) Then Gs_Run_Profile(j) = Format4One(Conv_C2F(Val(Gs_Run_Profile(j))))
                Next
                Try : Gs_Run_Profile(PRO_NOZZLE_CAL_VAL) = Conv_mm2in(CType(Val(Gs_Run_Profile(PRO_NOZZLE_CAL_VAL)), Double)) : Catch ex As Exception : Gs_Run_Profile(PRO_NOZZLE_CAL_VAL) = 0 : End Try
                Try : Gs_Run_Profile(PRO_NOZZLE_USED) = Conv_mm2in(CType(Val(Gs_Run_Profile(PRO_NOZZLE_USED)), Double)) : Catch ex As Exception : Gs_Run_Profile(PRO_NOZZLE_USED) = 0 : End Try
                If Trim(Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE)) = "True" Then 'Convert from kPa to inches-H2O
                    Try : Gs_Run_Profile(PRO_K_ORIF_COEF) = Format4Two(Conv_PaH202in(CType(Val(Gs_Run_Profile(PRO_K_ORIF_COEF)), Double))) : Catch ex As Exception : Gs_Run_Profile(PRO_K_ORIF_COEF) = 0 : End Try 'zero
                    ' The square-root slot is squared, converted back and rooted again, as in the
                    ' metric branch.
                    Try : Gs_Run_Profile(PRO_SQR_DEL_P_AVG_NATIVE) = Format4Two(Conv_PaH202in(CType(Val(Gs_Run_Profile(PRO_SQR_DEL_P_AVG_NATIVE)), Double) ^ 2) ^ 0.5) : Catch ex As Exception : Gs_Run_Profile(PRO_SQR_DEL_P_AVG_NATIVE) = 0 : End Try
                    Try : Gs_Run_Profile(PRO_DEL_P_AVG) = Format4Two(Conv_PaH202in(CType(Val(Gs_Run_Profile(PRO_DEL_P_AVG)), Double))) : Catch ex As Exception : Gs_Run_Profile(PRO_DEL_P_AVG) = 0 : End Try
                    Try : Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE) = Format4Two(Conv_kPaHg2in(CType(Val(Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE)), Double))) : Catch ex As Exception : Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE) = 0 : End Try
                    Try : Gs_Run_Profile(PRO_NOZZLE_PM) = Format4Two(Conv_kPaHg2in(CType(Val(Gs_Run_Profile(PRO_NOZZLE_PM)), Double))) : Catch ex As Exception : Gs_Run_Profile(PRO_NOZZLE_PM) = 0 : End Try
                    For j As Integer = 26 To 74
                        ' Per-point entries get the reverse pressure conversion; Point_Entry turns
                        ' their temperature parts back to Fahrenheit.
                        Try : Gs_Run_Profile(j) = Point_Entry(Conv_PaH202in(CType(Val(Gs_Run_Profile(j)), Double)), Gs_Run_Profile(j)) : Catch ex As Exception : Gs_Run_Profile(j) = 0 : End Try
                    Next
                Else 'Convert from cm-H2O to inches-H2O
                    Try : Gs_Run_Profile(PRO_K_ORIF_COEF) = Format4Two(Conv_mm2in(CType(Val(Gs_Run_Profile(PRO_K_ORIF_COEF)), Double))) : Catch ex As Exception : Gs_Run_Profile(PRO_K_ORIF_COEF) = 0 : End Try 'zero
                    Try : Gs_Run_Profile(PRO_SQR_DEL_P_AVG_NATIVE) = Format4Two(Conv_mm2in(CType(Val(Gs_Run_Profile(PRO_SQR_DEL_P_AVG_NATIVE)), Double) ^ 2) ^ 0.5) : Catch ex As Exception : Gs_Run_Profile(PRO_SQR_DEL_P_AVG_NATIVE) = 0 : End Try
                    Try : Gs_Run_Profile(PRO_DEL_P_AVG) = Format4Two(Conv_mm2in(CType(Val(Gs_Run_Profile(PRO_DEL_P_AVG)), Double))) : Catch ex As Exception : Gs_Run_Profile(PRO_DEL_P_AVG) = 0 : End Try
                    Try : Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE) = Format4Two(Conv_mm2in(CType(Val(Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE)), Double))) : Catch ex As Exception : Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE) = 0 : End Try
                    Try : Gs_Run_Profile(PRO_NOZZLE_PM) = Format4Two(Conv_mm2in(CType(Val(Gs_Run_Profile(PRO_NOZZLE_PM)), Double))) : Catch ex As Exception : Gs_Run_Profile(PRO_NOZZLE_PM) = 0 : End Try
                    For j As Integer = 26 To 74
                        Try : Gs_Run_Profile(j) = Point_Entry(Conv_mm2in(CType(Val(Gs_Run_Profile(j)), Double)), Gs_Run_Profile(j)) : Catch ex As Exception : Gs_Run_Profile(j) = 0 : End Try
                    Next
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' A traverse-point entry ("Delta P|temperature", slots 26 to 74) after a change of unit system:
    ''' the converted Delta P, and the temperature converted to the system now in slot 3. A row
    ''' without a Delta P stays as it is.
    ''' </summary>
    Private Function Point_Entry(ByVal d_Delta_P As Object, ByVal sEntry As String) As String
        ' A point without a Delta P part is returned unchanged, even though the caller has already
        ' computed a converted value for it.
        If Extract_Dp_n_Temperature_Val_(sEntry, 1) = "" Then Return sEntry
        Dim sTemp As String = Extract_Dp_n_Temperature_Val_(sEntry, 2)
        ' A non-numeric temperature is kept as text; only a number is converted, in the direction
        ' set by the unit type already stored.
        If Is_a_Number(sTemp) Then
            If Gs_Run_Profile(PRO_UNIT_TYPE) = "M" Then sTemp = Format4One(Conv_F2C(Val(sTemp))) Else sTemp = Format4One(Conv_C2F(Val(sTemp)))
        End If
        ' With no temperature part the separator is dropped and only the Delta P is returned.
        If sTemp = "" Then Return CStr(d_Delta_P)
        Return CStr(d_Delta_P) & sDP_TEMPERATURE_SEP_CHAR & sTemp
    End Function

    ''' <summary>
    ''' Handles the Cancel button; it closes without writing anything to the profile.
    ''' </summary>
    Private Sub Button_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Cancel.Click
        ' Asks only when Accept is enabled and an edit was flagged; answering No keeps the form
        ' open, Yes closes it and drops the edits.
        If Button_Accept.Enabled = True Then
            If b_Changed_Flag = True Then
                If MsgBoxResult.No = MsgBox("Do you want to discard changes that you made on this screen?", MsgBoxStyle.YesNo) Then Exit Sub
            End If
        End If
        Do_exit_Job_Info()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Counts down to zero and stops there; Accept cannot be enabled until it does.
        If iAccept_Button_Delay > 0 Then iAccept_Button_Delay -= 1
        If RadioButton_Method_201A.Checked Then
            Panel_201_Select_1.Visible = True : Panel_201_Select_2.Visible = True
        Else
            Panel_201_Select_1.Visible = False : Panel_201_Select_2.Visible = False
        End If

        ' Live transducer readings are shown only with a console connected, in the unit system
        ' currently stored in the global flag.
        If Not Gb_Not_Connected Then
            If Gb_English_Unit Then
                Label_Zero_Unit.Text = "in-H2O"
                ' Rounding a tiny negative reading gives "-0.00"; it is shown as "0.00" so a
                ' zeroed transducer does not display a minus sign.
                Dim s_Temp As String = Format4Two(Conv_mm2in(Gd_Delta_P)) : If s_Temp = "-0.00" Then s_Temp = "0.00"
                Label_Z_Delta_P.Text = s_Temp
                s_Temp = Format4Two(Conv_mm2in(Gd_Delta_H)) : If s_Temp = "-0.00" Then s_Temp = "0.00"
                Label_Z_Delta_H.Text = s_Temp
                s_Temp = Format4One(Conv_mm2in(Gd_Vac)) : If s_Temp = "-0.0" Then s_Temp = "0.0"
                Label_Z_Vacuum.Text = s_Temp
            Else
                Label_Zero_Unit.Text = "Pa"
                ' With the pressure option, Delta P and Delta H are shown as whole numbers after
                ' conversion; the "-0.0" clean-up happens before converting.
                If Trim(Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE)) = "True" Then
                    Dim s_Temp As String = Format4One(Gd_Delta_P) : If s_Temp = "-0.0" Then s_Temp = "0.0"
                    Label_Z_Delta_P.Text = Int(Val(Conv_mmH2O2Pa(s_Temp)))
                    s_Temp = Format4One(Gd_Delta_H) : If s_Temp = "-0.0" Then s_Temp = "0.0"
                    Label_Z_Delta_H.Text = Int(Val(Conv_mmH2O2Pa(s_Temp)))
                    Label_Z_Vacuum.Text = Format4One(Conv_mmHg2kPa(Gd_Vac))
                Else
                    Label_Zero_Unit.Text = "mm-H2O"
                    Dim s_Temp As String = Format4One(Gd_Delta_P) : If s_Temp = "-0.0" Then s_Temp = "0.0"
                    Label_Z_Delta_P.Text = s_Temp
                    s_Temp = Format4One(Gd_Delta_H) : If s_Temp = "-0.0" Then s_Temp = "0.0"
                    Label_Z_Delta_H.Text = s_Temp
                    Label_Z_Vacuum.Text = Format4One(Gd_Vac)
                End If
            End If
        End If

        ' A new project always enables Accept. Otherwise it needs a flagged edit, the delay run
        ' out, and setup or unknown mode; any other tick disables Accept and clears the edit flag.
        If Gb_Job_Info_New_Project_Flag Or (b_Changed_Flag And iAccept_Button_Delay = 0 And (Gi_Console_Mode = Gi_MODE_SETUP Or Gi_Console_Mode = Gi_MODE_DONT_KNOW)) Then
            Button_Accept.Enabled = True
        Else
            Button_Accept.Enabled = False : b_Changed_Flag = False
        End If

        ' After a unit-radio change the label still shows the old unit, which triggers a one-time
        ' conversion of both boxes; updating the label stops it repeating on later ticks.
        If RadioButton_English.Checked Then
            If Trim(Label_Unit.Text) = "C" Then
                TextBox_Std_Temp.Text = Conv_C2F(TextBox_Std_Temp.Text)
                Label_Unit.Text = "F"
                TextBox_Std_Pressure.Text = Format4Two(Conv_mm2in(TextBox_Std_Pressure.Text))
                Label_Press_Unit.Text = "inches"
            End If
        Else
            If Trim(Label_Unit.Text) = "F" Then
                TextBox_Std_Temp.Text = Conv_F2C(TextBox_Std_Temp.Text)
                Label_Unit.Text = "C"
                ' Metric pressure is rounded to a whole number by adding 0.5 before Int, so 759.97
                ' becomes 760.
                TextBox_Std_Pressure.Text = Int(Val(Conv_in2mm(TextBox_Std_Pressure.Text) + 0.5))
                Label_Press_Unit.Text = "mm"
            End If
        End If
    End Sub


    ''' <summary>
    ''' Despite its name, this handler watches the client name box; the next two are likewise
    ''' shifted by one box.
    ''' </summary>
    Private Sub TextBox_Plant_Name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Client_Name.TextChanged
        b_Changed_Flag = True
    End Sub

    Private Sub TextBox_Sample_Loc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Plant_Name.TextChanged
        b_Changed_Flag = True
    End Sub

    Private Sub TextBox_Project_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Address.TextChanged
        b_Changed_Flag = True
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both when this button is checked and when it is unchecked, so this runs
    ''' on every unit switch and when Load sets the radios.
    ''' </summary>
    Private Sub RadioButton_English_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_English.CheckedChanged
        b_Changed_Flag = True : Gs_Run_Profile(PRO_KP) = 85.486 'Yes for English, 85.486 is the %
        Do_Pannel_Unit()

        Try
            ' Probe and filter set temperatures outside 200 to 400 are reset to 248; if reading
            ' them throws, both are reset.
            Dim Ith As Integer = CInt(Val(Gs_Run_Profile(PRO_SET_TEMP_PROBE)))
            If Ith < 200 Or Ith > 400 Then Gs_Run_Profile(PRO_SET_TEMP_PROBE) = "248"
            Ith = CInt(Val(Gs_Run_Profile(PRO_SET_TEMP_FILTER)))
            If Ith < 200 Or Ith > 400 Then Gs_Run_Profile(PRO_SET_TEMP_FILTER) = "248"
        Catch ex As Exception
            Gs_Run_Profile(PRO_SET_TEMP_PROBE) = "248" : Gs_Run_Profile(PRO_SET_TEMP_FILTER) = "248"
        End Try
    End Sub

    Private Sub RadioButton_Metric_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Metric.CheckedChanged
        b_Changed_Flag = True : Gs_Run_Profile(PRO_KP) = 34.96 '34.96 is the %
        Do_Pannel_Unit()

        Try
            ' Metric range check: set temperatures outside 100 to 200 become 121, and both become
            ' 121 if reading them throws.
            Dim Ith As Integer = CInt(Val(Gs_Run_Profile(PRO_SET_TEMP_PROBE)))
            If Ith < 100 Or Ith > 200 Then Gs_Run_Profile(PRO_SET_TEMP_PROBE) = "121"
            Ith = CInt(Val(Gs_Run_Profile(PRO_SET_TEMP_FILTER)))
            If Ith < 100 Or Ith > 200 Then Gs_Run_Profile(PRO_SET_TEMP_FILTER) = "121"
        Catch ex As Exception
            Gs_Run_Profile(PRO_SET_TEMP_PROBE) = "121" : Gs_Run_Profile(PRO_SET_TEMP_FILTER) = "121"
        End Try
    End Sub

    Private Sub TextBox_Std_Pressure_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Std_Pressure.TextChanged
        b_Changed_Flag = True
    End Sub

    Private Sub TextBox_Std_Temp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Std_Temp.TextChanged
        b_Changed_Flag = True
    End Sub

    Private Sub TextBox_Notes_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Notes.TextChanged
        ' Writing the filtered text back raises this handler again; the flag is set on each pass.
        TextBox_Notes.Text = Valid_Char_Only(TextBox_Notes.Text) : b_Changed_Flag = True
    End Sub

    ''' <summary>
    ''' Called from Load and from both unit-radio handlers; the panel is hidden under either unit
    ''' choice.
    ''' </summary>
    Public Sub Do_Pannel_Unit()
        If RadioButton_English.Checked Then Panel_Unit.Visible = False Else Panel_Unit.Visible = False
    End Sub

    Private Sub Do_exit_Job_Info()
        ' The main form takes focus before and after this form closes, so control returns to it.
        My.Forms.WelteTra.Focus() : Main_Focus()
        ' Closed before it is disposed: under Mono a modal dialog that only disposes itself leaves its owner disabled.
        Close() : Dispose() : My.Forms.WelteTra.Focus()
    End Sub
    '************************************************************************************************************************************************
    '                    Above for Project Data
    '************************************************************************************************************************************************

    '************************************************************************************************************************************************
    '                    Below for Methods Data
    '************************************************************************************************************************************************

    Private Sub RadioButton_Dwell_Time_Velocity_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' These three handlers have no Handles clause, so they run only if wired up elsewhere.
        b_Changed_Flag = True
    End Sub
    Private Sub RadioButton_Dwell_First_Pt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        b_Changed_Flag = True
    End Sub

    Private Sub TextBox_201A_Time_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        b_Changed_Flag = True
    End Sub

    Private Sub RadioButton_Method_5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Method_5.CheckedChanged
        b_Changed_Flag = True
    End Sub

    Private Sub RadioButton_Method_201A_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Method_201A.CheckedChanged
        b_Changed_Flag = True
    End Sub

    Private Sub RadioButton_PM10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_PM10.CheckedChanged
        b_Changed_Flag = True
    End Sub

    Private Sub RadioButton_PM25_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_PM25.CheckedChanged
        b_Changed_Flag = True
    End Sub

    Private Sub Button_Zero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Zero.Click
        ' Cancel leaves everything untouched; the edit flag and the command are set only after OK.
        If MsgBoxResult.Cancel = MsgBox("Make sure that the affected transducer(s) are at 'Zero' (i.e. probe not in the stack and console not running).  Click OK to continue or CANCEL", _
            MsgBoxStyle.OkCancel) Then Exit Sub
        b_Changed_Flag = True
        ' Builds a three-character mask in the order Delta P, Delta H, Vacuum, "1" for each box
        ' checked: Delta P and Vacuum checked give "b101".
        Dim s_Temp As String : If CheckBox_Delta_P.Checked Then s_Temp = "1" Else s_Temp = "0"
        If CheckBox_Delta_H.Checked Then s_Temp = s_Temp & "1" Else s_Temp = s_Temp & "0"
        If CheckBox_Vacuum.Checked Then s_Temp = s_Temp & "1" Else s_Temp = s_Temp & "0"
        ' The command is only placed in its queue slot here; sending it to the console happens
        ' elsewhere.
        Gs_TX_Queue(Gi_Q_CMD_ZERO_TRANSDUCER) = "b" & s_Temp
    End Sub

    Private Sub Label_Job_Info_Title_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Job_Info_Title.Click
        ' Writing the box raises its TextChanged handler, so this also flags the form as changed.
        TextBox_Client_Name.Text = "Job Info"
    End Sub

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click
        TextBox_Client_Name.Text = "Job Info"
    End Sub

    '************************************************************************************************************************************************
    '                    Above for Methods Data
    '************************************************************************************************************************************************
End Class
