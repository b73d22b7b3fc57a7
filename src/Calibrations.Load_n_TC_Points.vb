' Sets up the calibration form on load and fills its temperature calibration points from the
' stored calibration values. Console mode decides whether the pump, orifice and valve controls
' stay usable or the form is read-only. Load parses Gs_Cal_String into Gi_Calibration_Val_ before
' Fill_in_Cal_Temperature_Pts reads that array, so the order of those calls matters. It wires
' numbered buttons 1 to 88 to one shared handler, and that handler ignores clicks until b_Enable
' is set true near the end of load. A click copies a thermocouple text box's text onto the button
' and marks the form unsaved.
Partial Public Class Calibrations
    Inherits System.Windows.Forms.Form


    Private Const PW_DELAY As Integer = 10
    Private Sub Calibrations_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Mode 1 switches flow control to manual; any other mode disables the pump, DGM orifice
        ' and valve panels and shows the read-only label.
        If gi_Console_Mode = 1 Then
            Call Set_Flow_Control_2_Manual()
        Else
            Panel_Pump_Cntl.Enabled = False
            Button_DGM_Orifice_Cal.Enabled = False
            Panel_Valves_Controls.Enabled = False

            Label_Read_ONLY.BackColor = Go_Read_ONLY_Back_Color
            Label_Read_ONLY.Visible = True
        End If

        Gb_Alive_Calibration = True

        TextBox_Console_SN.MaxLength = 16
        TextBox_DGM_A_SN.MaxLength = 16
        TextBox_User_Assigned_Console_Name.MaxLength = 61

        Label_Msg.Text = ""

        '**** Now spin through the array of buttons when user clicks one it will call the TC_Button_Click_Handler
        TC_Buttons = ControlArrayUtils.getControlArray(Me, "Button", "")
        ' TextBox_TC is indexed by the group number the click handler computes, starting at 1.
        TextBox_TC = ControlArrayUtils.getControlArray(Me, "TextBox_TC", "")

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

        TextBox_DeltaP_Hi_ADC.Enabled = False
        TextBox_DeltaP_Hi_ADC.Enabled = False
        TextBox_DeltaP_Zero_ADC.Enabled = False
        TextBox_DeltaP_Lo_ADC.Enabled = False

        TextBox_DeltaH_Hi_ADC.Enabled = False
        TextBox_DeltaH_Zero_ADC.Enabled = False
        TextBox_Vac_Hi_ADC.Enabled = False
        TextBox_Vac_Zero_ADC.Enabled = False

        mButtons = ControlArrayUtils.getControlArray(Me, "Button", "")


        ' Assumes mButtons holds at least 88 entries; these form 8 groups of 11, matching the
        ' handler's division by 11.
        For i As Integer = 1 To 88

            AddHandler mButtons(i).Click, AddressOf TC_Button_Click_Handler
        Next


        ' Must run before Fill_in_Cal_Temperature_Pts, which reads the values parsed here.
        Call Load_All_Cal_Values_From_String(Gs_Cal_String)

        Call Fill_in_Cal_Temperature_Pts()

        '********************************************************
        '**** Make the screen a little more user friendly   BEG
        '********************************************************
        Call Make_Screen_Nicer()

        Label_By_Pass.Text = TrackBar_Bypass.Value
        Label_Main.Text = TrackBar_Main.Value

        Label_Console_RTC_ID.Text = ""
        ' Takes the 16-character ROM ID two characters at a time and adds a dash after each pair,
        ' giving 24 characters. For example, "0123456789ABCDEF" becomes
        ' "01-23-45-67-89-AB-CD-EF-", and Left(…, 23) drops the final dash.
        For j As Integer = 1 To 16 Step 2
            Label_Console_RTC_ID.Text = Label_Console_RTC_ID.Text & Mid$(Gs_ROM_ID, j, 2) & "-"
        Next
        Label_Console_RTC_ID.Text = Strings.Left(Label_Console_RTC_ID.Text, 23)

        ' Set only after setup so that the click handler acts on clicks from this point on.
        b_Enable = True

        If Gb_CON_Pump_Current = True Then
            RadioButton_ON.Checked = True
        Else
            RadioButton_OFF.Checked = True
        End If

    End Sub

    '******************************************************************
    '**** This sub gets all the temperature calibration points and
    '**** incerting them into the calibration point textboxes
    '******************************************************************
    Sub Fill_in_Cal_Temperature_Pts()

        '**** First record the Temp 1 and Temp 2 thermocouples
        TC_Cal_Pts(1) = Gi_Calibration_Val_(Gi_CAL_TC_TEMP_PT_1)
        TC_Cal_Pts(2) = Gi_Calibration_Val_(Gi_CAL_TC_TEMP_PT_2)

        '**** Now the  PCB_Heater, PCB, Flask Canister Module, Reagent, Main_Gas, Upper_Bath, and Lower_Bath Temps
        TC_Cal_Pts(3) = Gi_Calibration_Val_(Gi_CAL_TC_TEMP_PT_3)
        TC_Cal_Pts(4) = Gi_Calibration_Val_(Gi_CAL_TC_TEMP_PT_4)
        TC_Cal_Pts(5) = Gi_Calibration_Val_(Gi_CAL_TC_TEMP_PT_5)

        TC_Cal_Pts(6) = Gi_Calibration_Val_(Gi_CAL_TC_TEMP_PT_6)
        TC_Cal_Pts(7) = Gi_Calibration_Val_(Gi_CAL_TC_TEMP_PT_7)
        TC_Cal_Pts(8) = Gi_Calibration_Val_(Gi_CAL_TC_TEMP_PT_8)

        TC_Cal_Pts(9) = Gi_Calibration_Val_(Gi_CAL_TC_TEMP_PT_9)
        TC_Cal_Pts(10) = Gi_Calibration_Val_(Gi_CAL_TC_TEMP_PT_10)
        TC_Cal_Pts(11) = Gi_Calibration_Val_(Gi_CAL_TC_TEMP_PT_11)

        '**** Now take out the negative sign
        For k As Integer = 1 To 11
            ' Stored values above 5000 encode negatives offset by 10000, so 9950 becomes -50,
            ' while 5000 itself is kept as is.
            If TC_Cal_Pts(k) > 5000 Then TC_Cal_Pts(k) = TC_Cal_Pts(k) - 10000

        Next k

        '**** Now fill in all the text_boxes
        TextBox_Calib_pt_1.Text = TC_Cal_Pts(1)
        TextBox_Calib_pt_2.Text = TC_Cal_Pts(2)
        TextBox_Calib_pt_3.Text = TC_Cal_Pts(3)
        TextBox_Calib_pt_4.Text = TC_Cal_Pts(4)
        TextBox_Calib_pt_5.Text = TC_Cal_Pts(5)
        TextBox_Calib_pt_6.Text = TC_Cal_Pts(6)
        TextBox_Calib_pt_7.Text = TC_Cal_Pts(7)
        TextBox_Calib_pt_8.Text = TC_Cal_Pts(8)
        TextBox_Calib_pt_9.Text = TC_Cal_Pts(9)
        TextBox_Calib_pt_10.Text = TC_Cal_Pts(10)
        TextBox_Calib_pt_11.Text = TC_Cal_Pts(11)

    End Sub
    Private Sub TC_Button_Click_Handler(ByVal sender As Object, ByVal e As System.EventArgs)
        If b_Enable = False Then Exit Sub

        Dim K As Integer

        ' Takes the number after "Button" in the control's name. For "Button23", K is 23, then 22
        ' after the decrement.
        K = Val(Strings.Right(sender.name, Len(sender.name) - Len("Button")))
        K -= 1

        ' Int(22 / 11) + 1 = 3, so Button23 shows TextBox_TC(3); buttons 1–11 map to 1, 12–22 to
        ' 2, and Button88 to 8.
        sender.text = TextBox_TC(Val(Int(K / 11) + 1)).Text

        Call NotSaved()


    End Sub

End Class
