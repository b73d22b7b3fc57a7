' Fills the run-profile name table and supplies the text helpers that build fixed-width,
' fixed-decimal and date/time strings for console messages and export rows. The FormatN functions
' all round the same way: they take the magnitude, add half of the last kept digit, truncate the
' scaled fraction and zero-pad it, then put the sign back. The CharStr and Tx_Len helpers zero-pad
' trimmed text on the left, and the CharStr ones also cut it to a fixed width, which
' Date_Time_String relies on for its 12-hour field. Get_Content_In_Profile reads one "NNN: value"
' entry back out of stored profile text, and Extract_Dp_n_Temperature_Val_ splits such an entry
' into its two parts. Gs_Run_Profile_Name holds names only after Init_Values_ has run.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.IO.Ports
Imports System.Net.Sockets
Imports System.ServiceModel
Imports System.Reflection

Partial Module _Public

    ''' <summary>
    ''' Writes a name into each slot of the positional Gs_Run_Profile_Name table. Some slots use
    ''' literal indexes and others use named constants. A constant writes at whatever index it
    ''' holds, so renumbering a constant moves its name while the literal neighbours stay where they
    ''' are.
    ''' </summary>
    Public Sub Init_Values_()

        Gs_Run_Profile_Name(0) = "PRO_CLIENT_NAME"
        Gs_Run_Profile_Name(1) = "PRO_PLANT_NAME"
        Gs_Run_Profile_Name(2) = "PRO_PROJECT_ADDRESS"
        Gs_Run_Profile_Name(3) = "PRO_UNIT_TYPE"
        Gs_Run_Profile_Name(4) = "PRO_STANDARD_PRESSURE"
        Gs_Run_Profile_Name(5) = "PRO_STANDARD_TEMPERATURE"
        Gs_Run_Profile_Name(6) = "PRO_CO2"
        Gs_Run_Profile_Name(7) = "PRO_O2"
        Gs_Run_Profile_Name(8) = "PRO_CO"
        Gs_Run_Profile_Name(9) = "PRO_N2"
        Gs_Run_Profile_Name(10) = "PRO_STACK_GAS_MOL_WEIGHT_DRY"
        ' Slot 11 is still given a name so the table stays positional, with every later index
        ' keeping its meaning.
        Gs_Run_Profile_Name(11) = "PRO_NOT_USED"
        Gs_Run_Profile_Name(12) = "PRO_STACK_GEOMETRY"
        Gs_Run_Profile_Name(13) = "PRO_DIST_LFW"
        Gs_Run_Profile_Name(14) = "PRO_DIST_LNW"
        Gs_Run_Profile_Name(15) = "PRO_DIST_LW"
        Gs_Run_Profile_Name(16) = "PRO_DIST_DOWNSTREAM"
        Gs_Run_Profile_Name(17) = "PRO_DIST_UPSTREAM"
        Gs_Run_Profile_Name(18) = "PRO_PORTS_USE"
        Gs_Run_Profile_Name(19) = "PRO_POINTS_USE"
        Gs_Run_Profile_Name(20) = "PRO_SAMPLE_TIME_IN_SECONDS"
        Gs_Run_Profile_Name(21) = "PRO_SEC_2_NOTIFY"
        Gs_Run_Profile_Name(22) = "PRO_AUTO_PAUSE"
        Gs_Run_Profile_Name(23) = "PRO_OVERRIDE_MIN"
        Gs_Run_Profile_Name(24) = "PRO_SQR_DEL_P_AVG_NATIVE"
        Gs_Run_Profile_Name(25) = "PRO_DEL_P_AVG_CAL"
        ' The 49 traverse-point entries run from index 26 (TP1) to 74 (TP49), so the index is 25
        ' plus the point number: TP10 sits at 35.
        Gs_Run_Profile_Name(26) = "PRO_DEL_P_TP1"
        Gs_Run_Profile_Name(27) = "PRO_DEL_P_TP2"
        Gs_Run_Profile_Name(28) = "PRO_DEL_P_TP3"
        Gs_Run_Profile_Name(29) = "PRO_DEL_P_TP4"
        Gs_Run_Profile_Name(30) = "PRO_DEL_P_TP5"
        Gs_Run_Profile_Name(31) = "PRO_DEL_P_TP6"
        Gs_Run_Profile_Name(32) = "PRO_DEL_P_TP7"
        Gs_Run_Profile_Name(33) = "PRO_DEL_P_TP8"
        Gs_Run_Profile_Name(34) = "PRO_DEL_P_TP9"
        Gs_Run_Profile_Name(35) = "PRO_DEL_P_TP10"
        Gs_Run_Profile_Name(36) = "PRO_DEL_P_TP11"
        Gs_Run_Profile_Name(37) = "PRO_DEL_P_TP12"
        Gs_Run_Profile_Name(38) = "PRO_DEL_P_TP13"
        Gs_Run_Profile_Name(39) = "PRO_DEL_P_TP14"
        Gs_Run_Profile_Name(40) = "PRO_DEL_P_TP15"
        Gs_Run_Profile_Name(41) = "PRO_DEL_P_TP16"
        Gs_Run_Profile_Name(42) = "PRO_DEL_P_TP17"
        Gs_Run_Profile_Name(43) = "PRO_DEL_P_TP18"
        Gs_Run_Profile_Name(44) = "PRO_DEL_P_TP19"
        Gs_Run_Profile_Name(45) = "PRO_DEL_P_TP20"
        Gs_Run_Profile_Name(46) = "PRO_DEL_P_TP21"
        Gs_Run_Profile_Name(47) = "PRO_DEL_P_TP22"
        Gs_Run_Profile_Name(48) = "PRO_DEL_P_TP23"
        Gs_Run_Profile_Name(49) = "PRO_DEL_P_TP24"
        Gs_Run_Profile_Name(50) = "PRO_DEL_P_TP25"
        Gs_Run_Profile_Name(51) = "PRO_DEL_P_TP26"
        Gs_Run_Profile_Name(52) = "PRO_DEL_P_TP27"
        Gs_Run_Profile_Name(53) = "PRO_DEL_P_TP28"
        Gs_Run_Profile_Name(54) = "PRO_DEL_P_TP29"
        Gs_Run_Profile_Name(55) = "PRO_DEL_P_TP30"
        Gs_Run_Profile_Name(56) = "PRO_DEL_P_TP31"
        Gs_Run_Profile_Name(57) = "PRO_DEL_P_TP32"
        Gs_Run_Profile_Name(58) = "PRO_DEL_P_TP33"
        Gs_Run_Profile_Name(59) = "PRO_DEL_P_TP34"
        Gs_Run_Profile_Name(60) = "PRO_DEL_P_TP35"
        Gs_Run_Profile_Name(61) = "PRO_DEL_P_TP36"
        Gs_Run_Profile_Name(62) = "PRO_DEL_P_TP37"
        Gs_Run_Profile_Name(63) = "PRO_DEL_P_TP38"
        Gs_Run_Profile_Name(64) = "PRO_DEL_P_TP39"
        Gs_Run_Profile_Name(65) = "PRO_DEL_P_TP40"
        Gs_Run_Profile_Name(66) = "PRO_DEL_P_TP41"
        Gs_Run_Profile_Name(67) = "PRO_DEL_P_TP42"
        Gs_Run_Profile_Name(68) = "PRO_DEL_P_TP43"
        Gs_Run_Profile_Name(69) = "PRO_DEL_P_TP44"
        Gs_Run_Profile_Name(70) = "PRO_DEL_P_TP45"
        Gs_Run_Profile_Name(71) = "PRO_DEL_P_TP46"
        Gs_Run_Profile_Name(72) = "PRO_DEL_P_TP47"
        Gs_Run_Profile_Name(73) = "PRO_DEL_P_TP48"
        Gs_Run_Profile_Name(74) = "PRO_DEL_P_TP49"
        Gs_Run_Profile_Name(75) = "PRO_KP"
        Gs_Run_Profile_Name(76) = "PRO_CP"
        Gs_Run_Profile_Name(77) = "PRO_NATIVE_STACK_TEMP"
        Gs_Run_Profile_Name(78) = "PRO_STACK_ABSOLUTE_PRESSURE"
        Gs_Run_Profile_Name(79) = "PRO_STACK_VELOCITY"
        Gs_Run_Profile_Name(80) = "PRO_STACK_TEMP_LIVE_BOOLEAN"
        Gs_Run_Profile_Name(81) = "PRO_STACK_PRESSURE_LIVE_BOOLEAN"

        ' These names carry extra annotation, and slot 83 has a trailing space. Any comparison
        ' against the stored text has to include them exactly.
        Gs_Run_Profile_Name(82) = "PRO_NOZZLE_QM (Constant 21.2/0.74 metric/English)"
        Gs_Run_Profile_Name(83) = "PRO_NOZZLE_PM "
        Gs_Run_Profile_Name(84) = "PRO_NOZZLE_TM (Meter Temp)"
        Gs_Run_Profile_Name(85) = "PRO_NOZZLE_BWM"
        Gs_Run_Profile_Name(86) = "PRO_NOZZLE_BWS"
        Gs_Run_Profile_Name(87) = "PRO_NOZZLE_CAL_VAL"
        Gs_Run_Profile_Name(88) = "PRO_NOZZLE_USED"
        Gs_Run_Profile_Name(89) = "PRO_NOZZLE_PRESSURE_LIVE_BOOLEAN"

        Gs_Run_Profile_Name(90) = "PRO_NOZZLE_DGM_TEMP_LIVE_BOOLEAN"
        Gs_Run_Profile_Name(91) = "PRO_NOZZLE_STACK_TEMP_LIVE_BOOLEAN"

        Gs_Run_Profile_Name(PRO_K_ORIF_COEF) = "PRO_K_ORIF_COEF"
        Gs_Run_Profile_Name(PRO_K_K) = "PRO_K_K"
        Gs_Run_Profile_Name(PRO_NOTES) = "PRO_NOTES"
        Gs_Run_Profile_Name(PRO_SET_TEMP_PROBE) = "PRO_SET_TEMP_PROBE"
        Gs_Run_Profile_Name(PRO_SET_TEMP_FILTER) = "PRO_SET_TEMP_FILTER"
        Gs_Run_Profile_Name(PRO_CHECKBOX_JOB_INFO) = "PRO_CHECKBOX_JOB_INFO"
        Gs_Run_Profile_Name(98) = "PRO_CHECKBOX_PRE_CONSOLE_AUDIT"
        Gs_Run_Profile_Name(PRO_CHECKBOX_METHOD_1) = "PRO_CHECKBOX_METHOD_1"
        Gs_Run_Profile_Name(100) = "PRO_CHECKBOX_METHOD_2"
        Gs_Run_Profile_Name(101) = "PRO_CHECKBOX_OTHER_PRE_TEST_DATA"
        Gs_Run_Profile_Name(PRO_CHECKBOX_NOZZLE_SIZE_SELECTION) = "PRO_CHECKBOX_NOZZLE_SIZE_SELECTION"
        Gs_Run_Profile_Name(PRO_CHECKBOX_K_FACTOR_CALCULATION) = "PRO_CHECKBOX_K_FACTOR_CALCULATION"
        Gs_Run_Profile_Name(PRO_CHECKBOX_PRE_LEAK_TEST) = "PRO_CHECKBOX_PRE_LEAK_TEST"
        Gs_Run_Profile_Name(PRO_CHECKBOX_SAMPLE_DATA) = "PRO_CHECKBOX_SAMPLE_DATA"
        Gs_Run_Profile_Name(PRO_CHECKBOX_POST_LEAK_TEST) = "PRO_CHECKBOX_POST_LEAK_TEST"
        Gs_Run_Profile_Name(PRO_CHECKBOX_POST_CONSOLE_AUDIT) = "PRO_CHECKBOX_POST_CONSOLE_AUDIT"
        Gs_Run_Profile_Name(PRO_WHICH_K) = "PRO_WHICH_K"
        Gs_Run_Profile_Name(PRO_LIVE_K_TS_BOOLEAN) = "PRO_LIVE_K_TS_BOOLEAN"
        Gs_Run_Profile_Name(110) = "PRO_LIVE_K_TM_BOOLEAN"
        Gs_Run_Profile_Name(111) = "PRO_LIVE_K_PM_BOOLEAN"
        Gs_Run_Profile_Name(PRO_MANUAL_K_VAL) = "PRO_MANUAL_K_VAL"
        Gs_Run_Profile_Name(PRO_UNIT_IN_METRIC_P_TYPE) = "PRO_UNIT_IN_METRIC_P_TYPE"

        Gs_Run_Profile_Name(PRO_ALARM_START) = "PRO_ALARM_START"
        Gs_Run_Profile_Name(PRO_ALARM_FLOW) = "PRO_ALARM_FLOW"
        Gs_Run_Profile_Name(PRO_ALARM_VAC) = "PRO_ALARM_VAC"
        Gs_Run_Profile_Name(PRO_ALARM_DELTA_P) = "PRO_ALARM_DELTA_P"
        Gs_Run_Profile_Name(PRO_ALARM_DELTA_H) = "PRO_ALARM_DELTA_H"
        Gs_Run_Profile_Name(PRO_ALARM_TC_STACK) = "PRO_ALARM_TC_STACK"
        Gs_Run_Profile_Name(PRO_ALARM_TC_PROBE) = "PRO_ALARM_TC_PROBE"
        Gs_Run_Profile_Name(PRO_ALARM_TC_HOTBOX) = "PRO_ALARM_TC_HOTBOX"
        Gs_Run_Profile_Name(PRO_ALARM_TC_FILTER) = "PRO_ALARM_TC_FILTER"
        Gs_Run_Profile_Name(PRO_ALARM_TC_IMPINGER) = "PRO_ALARM_TC_IMPINGER"
        Gs_Run_Profile_Name(PRO_ALARM_TC_SAMPLELINE) = "PRO_ALARM_TC_SAMPLELINE"
        Gs_Run_Profile_Name(PRO_ALARM_TC_DGM) = "PRO_ALARM_TC_DGM"
        Gs_Run_Profile_Name(PRO_ALARM_INTERNAL) = "PRO_ALARM_INTERNAL"
        Gs_Run_Profile_Name(PRO_ALARM_WATER) = "PRO_ALARM_WATER"
        Gs_Run_Profile_Name(PRO_ALARMS_MASTER) = "PRO_ALARMS_MASTER"
        Gs_Run_Profile_Name(129) = "PRO_ALARMS_TBD_1"
        Gs_Run_Profile_Name(130) = "PRO_ALARMS_TBD_2"
        Gs_Run_Profile_Name(PRO_ALARMS_TBD_3) = "PRO_ALARMS_TBD_3"
        Gs_Run_Profile_Name(PRO_ALARMS_TBD_4) = "PRO_ALARMS_TBD_4"
        Gs_Run_Profile_Name(PRO_ALARMS_TC_UNIT) = "PRO_ALARMS_TC_UNIT"
        Gs_Run_Profile_Name(PRO_ALARMS_AUDIBLE_ENABLE) = "PRO_ALARMS_AUDIBLE_ENABLE"
        Gs_Run_Profile_Name(PRO_ALARMS_END) = "PRO_ALARMS_END"

        Gs_Run_Profile_Name(PRO_OTHER_DATA_MANUAL_MD) = "PRO_OTHER_DATA_MANUAL_MD"
        Gs_Run_Profile_Name(PRO_OVEN_NOT_USE_FILTER) = "PRO_OVEN_NOT_USE_FILTER"
        Gs_Run_Profile_Name(PRO_EPA_METHOD) = "PRO_EPA_METHOD"

        Gs_Run_Profile_Name(PRO_NO_CONNECTION_PROGRESS) = "PRO_NO_CONNECTION_PROGRESS"

        Gs_Run_Profile_Name(PRO_201A_FIRST_PT_TRAVERSE_TIME) = "PRO_201A_FIRST_PT_TRAVERSE_TIME"
        Gs_Run_Profile_Name(PRO_P_BAR) = "PRO_P_BAR"
        Gs_Run_Profile_Name(PRO_PG_STATIC) = "PRO_PG_STATIC"
        Gs_Run_Profile_Name(PRO_STACK_GAS_VISCOSITY) = "PRO_STACK_GAS_VISCOSITY"
        Gs_Run_Profile_Name(PRO_STACK_GAS_VELOCITY_NATIVE) = "PRO_STACK_GAS_VELOCITY_NATIVE"
        Gs_Run_Profile_Name(PRO_QS_CYCLONE_FT3_PER_MINUTE_not_used) = "PRO_QS_CYCLONE_FT3_PER_MINUTE_not_used"
        Gs_Run_Profile_Name(PRO_201A_TARGET_DELTA_H_inH2O) = "PRO_201A_TARGET_DELTA_H_inH2O"
        Gs_Run_Profile_Name(PRO_201A_METER_DEL_H_ABS) = "PRO_201A_METER_DEL_H_ABS"
        Gs_Run_Profile_Name(PRO_NATIVE_201A_METER_TEMP_USED) = "PRO_NATIVE_201A_METER_TEMP_USED"
        Gs_Run_Profile_Name(PRO_NATIVE_201A_ABS_STACK_PRESSURE_USED) = "PRO_NATIVE_201A_ABS_STACK_PRESSURE_USED"

        Gs_Run_Profile_Name(150) = "PRO_201A_ESTIMATE_RUN_TIME"

        Gs_Run_Profile_Name(PRO_JOB_INFO_LOCATION) = "PRO_JOB_INFO_LOCATION"
        Gs_Run_Profile_Name(PRO_JOB_INFO_DATE) = "PRO_JOB_INFO_DATE"
        Gs_Run_Profile_Name(PRO_JOB_INFO_RUN_NUMBER) = "PRO_JOB_INFO_RUN_NUMBER"
        Gs_Run_Profile_Name(PRO_JOB_INFO_PERSONNEL) = "PRO_JOB_INFO_PERSONNEL"
        Gs_Run_Profile_Name(PRO_JOB_INFO_PROJECT_NUMBER) = "PRO_JOB_INFO_PROJECT_NUMBER"

        Gs_Run_Profile_Name(PRO_201A_PM_TYPE) = "PRO_201A_PM_TYPE"
        Gs_Run_Profile_Name(PRO_201A_Qs_CFM) = "PRO_201A_Qs_CFM"
        Gs_Run_Profile_Name(PRO_201A_TARGET_DEL_H_inH2O) = "PRO_201A_TARGET_DEL_H_inH2O"

        Gs_Run_Profile_Name(PRO_PITOT_ID) = "PRO_PITOT_ID"
        Gs_Run_Profile_Name(PRO_NOZZLE_ID) = "PRO_NOZZLE_ID"

        Gs_Run_Profile_Name(PRO_201A_EQ_1) = "PRO_201A_EQ_1"
        Gs_Run_Profile_Name(PRO_201A_EQ_2) = "PRO_201A_EQ_2"
        Gs_Run_Profile_Name(PRO_201A_EQ_3) = "PRO_201A_EQ_3"
        Gs_Run_Profile_Name(PRO_201A_EQ_4) = "PRO_201A_EQ_4"
        Gs_Run_Profile_Name(PRO_201A_EQ_5) = "PRO_201A_EQ_5"
        Gs_Run_Profile_Name(PRO_201A_EQ_6) = "PRO_201A_EQ_6"
        Gs_Run_Profile_Name(PRO_201A_EQ_7) = "PRO_201A_EQ_7"
        Gs_Run_Profile_Name(PRO_201A_EQ_8) = "PRO_201A_EQ_8"
        Gs_Run_Profile_Name(PRO_201A_EQ_9) = "PRO_201A_EQ_9"
        Gs_Run_Profile_Name(PRO_201A_EQ_10_REYNOLDS) = "PRO_201A_EQ_10_REYNOLDS"
        Gs_Run_Profile_Name(PRO_201A_QS_LPM) = "PRO_201A_QS_LPM"
        Gs_Run_Profile_Name(PRO_201A_PM25_ONLY) = "PRO_201A_PM25_ONLY"


    End Sub

    ''' <summary>
    ''' Returns a three-letter month plus a trailing space, ready to be followed by the day.
    ''' Anything outside 1 to 12, including 0 and negatives, gives "Err~", which is also four
    ''' characters, so the field width does not change.
    ''' </summary>
    Public Function Month2Text(ByVal iTemp As Integer) As String
        Select Case iTemp
            Case 1
                Month2Text = "Jan "
            Case 2
                Month2Text = "Feb "
            Case 3
                Month2Text = "Mar "
            Case 4
                Month2Text = "Apr "
            Case 5
                Month2Text = "May "
            Case 6
                Month2Text = "Jun "
            Case 7
                Month2Text = "Jul "
            Case 8
                Month2Text = "Aug "
            Case 9
                Month2Text = "Sep "
            Case 10
                Month2Text = "Oct "
            Case 11
                Month2Text = "Nov "
            Case 12
                Month2Text = "Dec "
            Case Else
                Month2Text = "Err~"
        End Select
    End Function

    ''' <summary>
    ''' Trims the text, left-pads it with zeros to at least four characters and puts a space in
    ''' front. Longer text is not cut: "12" gives " 0012" and "12345" gives " 12345".
    ''' </summary>
    Public Function Tx_Len(ByVal sTemp As String) As String
        sTemp = Trim(sTemp)
        Do While Len(sTemp) < 4
            sTemp = "0" & sTemp
        Loop

        Tx_Len = " " & sTemp

    End Function


    ''' <summary>
    ''' Same padding as Tx_Len without the leading space: "7" gives "0007", and text of four or more
    ''' characters comes back trimmed but otherwise unchanged.
    ''' </summary>
    Public Function Tx_Len4(ByVal sTemp As String) As String
        sTemp = Trim(sTemp)
        Do While Len(sTemp) < 4
            sTemp = "0" & sTemp
        Loop
        Tx_Len4 = sTemp
    End Function

    ''' <summary>
    ''' Formats to exactly six decimals by rounding half up on the magnitude and building the
    ''' integer and fraction parts separately. For example, -1.2345678 becomes 1.2345683 after the
    ''' half-unit is added, the fraction gives 234568, and the result is "-1.234568".
    ''' </summary>
    Public Function Format4Six(ByVal dTemp As Double) As String
        Dim strTemp As String, bNegativeSet As Boolean, dTempDec As Double

        bNegativeSet = False

        If dTemp < 0 Then
            bNegativeSet = True
            dTemp = -dTemp
        End If
        ' Adding half of the sixth decimal before truncating turns the later Int calls into
        ' rounding. The carry can reach the integer part: 2.9999996 gives "3.000000".
        dTemp = dTemp + 5.0E-07
        dTempDec = dTemp - Int(dTemp)
        dTempDec = dTempDec * 1000000
        dTempDec = Int(dTempDec)
        strTemp = CStr(dTempDec)
        ' Padding keeps leading zeros in the fraction. For 3.05 the scaled fraction is 50000,
        ' which becomes "050000", giving "3.050000".
        Do While Len(strTemp) < 6
            strTemp = "0" & strTemp
        Loop
        strTemp = CStr(Int(dTemp)) & "." & strTemp

        ' The sign is put back after rounding the magnitude, so a small negative value that rounds
        ' to zero comes out as "-0.000000".
        If bNegativeSet = True Then
            Format4Six = "-" & strTemp
        Else
            Format4Six = strTemp
        End If
    End Function

    ''' <summary>
    ''' Same scheme as Format4Six with five decimals: 2.5 gives "2.50000" and -0.000004 gives
    ''' "-0.00000".
    ''' </summary>
    Public Function Format4Five(ByVal dTemp As Double) As String
        Dim strTemp As String, bNegativeSet As Boolean, dTempDec As Double

        bNegativeSet = False

        If dTemp < 0 Then
            bNegativeSet = True
            dTemp = -dTemp
        End If
        ' Half of the fifth decimal, so that truncation rounds half up: 1.234565 becomes 1.23457.
        dTemp = dTemp + 0.000005
        dTempDec = dTemp - Int(dTemp)
        dTempDec = dTempDec * 100000
        dTempDec = Int(dTempDec)
        strTemp = CStr(dTempDec)
        Do While Len(strTemp) < 5
            strTemp = "0" & strTemp
        Loop
        strTemp = CStr(Int(dTemp)) & "." & strTemp

        If bNegativeSet = True Then
            Format4Five = "-" & strTemp
        Else
            Format4Five = strTemp
        End If
    End Function


    ''' <summary>
    ''' Same scheme with four decimals: 0.12345 becomes 0.12350 after rounding, the scaled fraction
    ''' is 1235, and the result is "0.1235".
    ''' </summary>
    Public Function Format4Four(ByVal dTemp As Double) As String
        Dim strTemp As String, bNegativeSet As Boolean, dTempDec As Double

        bNegativeSet = False

        If dTemp < 0 Then
            bNegativeSet = True
            dTemp = -dTemp
        End If
        dTemp = dTemp + 0.00005
        dTempDec = dTemp - Int(dTemp)
        dTempDec = dTempDec * 10000
        dTempDec = Int(dTempDec)
        strTemp = CStr(dTempDec)
        Do While Len(strTemp) < 4
            strTemp = "0" & strTemp
        Loop
        strTemp = CStr(Int(dTemp)) & "." & strTemp

        If bNegativeSet = True Then
            Format4Four = "-" & strTemp
        Else
            Format4Four = strTemp
        End If
    End Function

    ''' <summary>
    ''' Same scheme with three decimals: 1.0004 gives "1.000" and 1.0005 gives "1.001".
    ''' </summary>
    Public Function Format4Three(ByVal dTemp As Double) As String
        Dim strTemp As String, bNegativeSet As Boolean, dTempDec As Double

        bNegativeSet = False

        If dTemp < 0 Then
            bNegativeSet = True
            dTemp = -dTemp
        End If
        dTemp = dTemp + 0.0005
        dTempDec = dTemp - Int(dTemp)
        dTempDec = dTempDec * 1000
        dTempDec = Int(dTempDec)
        strTemp = CStr(dTempDec)
        ' Pads a small fraction such as 7 thousandths to "007", so 4.007 stays "4.007" and does
        ' not become "4.7".
        Do While Len(strTemp) < 3
            strTemp = "0" & strTemp
        Loop
        strTemp = CStr(Int(dTemp)) & "." & strTemp

        If bNegativeSet = True Then
            Format4Three = "-" & strTemp
        Else
            Format4Three = strTemp
        End If
    End Function

    ''' <summary>
    ''' Same scheme with two decimals. The carry moves into the integer part: 0.999 becomes 1.004,
    ''' which gives "1.00".
    ''' </summary>
    Public Function Format4Two(ByVal dTemp As Double) As String
        Dim strTemp As String, bNegativeSet As Boolean, dTempDec As Double

        bNegativeSet = False

        If dTemp < 0 Then
            bNegativeSet = True
            dTemp = -dTemp
        End If
        dTemp = dTemp + 0.005
        dTempDec = dTemp - Int(dTemp)
        dTempDec = dTempDec * 100
        dTempDec = Int(dTempDec)
        strTemp = CStr(dTempDec)
        Do While Len(strTemp) < 2
            strTemp = "0" & strTemp
        Loop
        strTemp = CStr(Int(dTemp)) & "." & strTemp

        If bNegativeSet = True Then
            Format4Two = "-" & strTemp
        Else
            Format4Two = strTemp
        End If
    End Function

    ''' <summary>
    ''' Same scheme with one decimal: 9.96 becomes 10.01, the integer part is 10 and the truncated
    ''' tenth is 0, so the result is "10.0".
    ''' </summary>
    Public Function Format4One(ByVal dTemp As Double) As String
        Dim strTemp As String, bNegativeSet As Boolean, dTempDec As Double

        bNegativeSet = False

        If dTemp < 0 Then
            bNegativeSet = True
            dTemp = -dTemp
        End If
        dTemp = dTemp + 0.05
        dTempDec = dTemp - Int(dTemp)

        dTempDec = dTempDec * 10
        dTempDec = Int(dTempDec)
        strTemp = CStr(dTempDec)
        ' CStr of the truncated tenth always has at least one digit, so this loop does not add
        ' anything.
        Do While Len(strTemp) < 1
            strTemp = "0" & strTemp
        Loop
        strTemp = CStr(Int(dTemp)) & "." & strTemp

        If bNegativeSet = True Then
            Format4One = "-" & strTemp
        Else
            Format4One = strTemp
        End If
    End Function

    ''' <summary>
    ''' Trims the text, then either keeps only its leftmost two characters or left-pads it with
    ''' zeros to two. Over-long numbers keep their high digits: "123" gives "12", while "5" gives
    ''' "05".
    ''' </summary>
    Public Function TwoCharStr(ByVal sTemp As String) As String
        sTemp = Trim(sTemp)
        If Len(sTemp) > 2 Then
            sTemp = VB.Left(sTemp, 2)
        Else
            Do While Len(sTemp) < 2
                sTemp = "0" & sTemp
            Loop
        End If
        TwoCharStr = sTemp
    End Function

    ''' <summary>
    ''' Three-character version of TwoCharStr: "7" gives "007" and "1234" gives "123".
    ''' </summary>
    Public Function ThreeCharStr(ByVal sTemp As String) As String
        sTemp = Trim(sTemp)
        If Len(sTemp) > 3 Then
            sTemp = VB.Left(sTemp, 3)
        Else
            Do While Len(sTemp) < 3
                sTemp = "0" & sTemp
            Loop
        End If
        ThreeCharStr = sTemp
    End Function

    ''' <summary>
    ''' Four-character version: "42" gives "0042" and "98765" gives "9876".
    ''' </summary>
    Public Function FourCharStr(ByVal sTemp As String) As String
        sTemp = Trim(sTemp)
        If Len(sTemp) > 4 Then
            sTemp = VB.Left(sTemp, 4)
        Else
            Do While Len(sTemp) < 4
                sTemp = "0" & sTemp
            Loop
        End If
        FourCharStr = sTemp
    End Function

    ''' <summary>
    ''' Five-character version: "42" gives "00042", and longer text keeps its first five characters.
    ''' </summary>
    Public Function FiveCharStr(ByVal sTemp As String) As String
        sTemp = Trim(sTemp)
        If Len(sTemp) > 5 Then
            sTemp = VB.Left(sTemp, 5)
        Else
            Do While Len(sTemp) < 5
                sTemp = "0" & sTemp
            Loop
        End If
        FiveCharStr = sTemp
    End Function

    ''' <summary>
    ''' Six-character version: "42" gives "000042", and longer text keeps its first six characters.
    ''' </summary>
    Public Function SixCharStr(ByVal sTemp As String) As String
        sTemp = Trim(sTemp)
        If Len(sTemp) > 6 Then
            sTemp = VB.Left(sTemp, 6)
        Else
            Do While Len(sTemp) < 6
                sTemp = "0" & sTemp
            Loop
        End If
        SixCharStr = sTemp
    End Function

    ''' <summary>
    ''' Builds a four-digit string from the right. Each loop pass stores the lowest digit and drops
    ''' it, and the last digit goes into the next slot to the left. For 507: 7 goes into slot 3, 0
    ''' into slot 2 and 5 into slot 1, giving "0507".
    ''' </summary>
    Public Function Int2Asc4Places(ByVal iNumber As Integer) As String

        Dim iLcv As Integer
        Dim Asc_Array(4) As String
        iLcv = 3
        Asc_Array(0) = "0"
        Asc_Array(1) = "0"
        Asc_Array(2) = "0"
        Asc_Array(3) = "0"
        Do While iNumber > 9
            ' Under Option Strict Off the numeric digit is converted to text when it is stored in
            ' the String array.
            Asc_Array(iLcv) = Int(iNumber Mod 10)
            ' Int floors the floating-point division, so 507 becomes 50. A plain assignment of
            ' 50.7 to the Integer would round it up to 51.
            iNumber = Int(iNumber / 10)
            iLcv = iLcv - 1
        Loop
        Asc_Array(iLcv) = CStr(iNumber)
        Int2Asc4Places = Asc_Array(0) + Asc_Array(1) + Asc_Array(2) + Asc_Array(3)
    End Function

    ''' <summary>
    ''' Five-digit version of Int2Asc4Places, filling from slot 4: 1234 gives "01234".
    ''' </summary>
    Public Function Int2Asc5Places(ByVal iNumber As Integer) As String

        Dim iLcv As Integer
        Dim Asc_Array(5) As String
        iLcv = 4
        Asc_Array(0) = "0"
        Asc_Array(1) = "0"
        Asc_Array(2) = "0"
        Asc_Array(3) = "0"
        Asc_Array(4) = "0"
        Do While iNumber > 9
            Asc_Array(iLcv) = Int(iNumber Mod 10)
            iNumber = Int(iNumber / 10)
            iLcv = iLcv - 1
        Loop
        Asc_Array(iLcv) = CStr(iNumber)
        Int2Asc5Places = Asc_Array(0) + Asc_Array(1) + Asc_Array(2) + Asc_Array(3) + Asc_Array(4)
    End Function

    ''' <summary>
    ''' Date and time columns of one export row, each in double quotes and each followed by sSep.
    ''' The year is 20YY. The date is mm/dd/yyyy, or dd/mm/yyyy when Gb_dd_mm_yy is set; the time
    ''' is 24-hour when Gb_Military_Time_Format is set, otherwise 12-hour with AM/PM.
    ''' </summary>
    Public Function Date_Time_String(ByVal sYY As String, ByVal sMM As String, ByVal sDD As String, ByVal sHH As String,
                                     ByVal sMn As String, ByVal sSS As String, ByVal sSep As String) As String
        Dim sDate As String
        Dim sTime As String
        ' Val reads the hour as a number for the 12-hour branch; the 24-hour branch uses the text
        ' exactly as given.
        Dim iHH As Integer = Val(sHH)

        If Gb_dd_mm_yy Then
            sDate = sDD & "/" & sMM & "/20" & sYY
        Else
            sDate = sMM & "/" & sDD & "/20" & sYY
        End If
        If Gb_Military_Time_Format Then
            sTime = sHH & ":" & sMn & ":" & sSS
        Else
            ' ((h + 11) Mod 12) + 1 maps hour 0 to 12, 12 to 12 and 13 to 1, and TwoCharStr pads
            ' it to "01". Hours below 12 are AM, so 00:30 becomes "12:30 AM" and 13:05 becomes
            ' "01:05 PM".
            sTime = TwoCharStr(((iHH + 11) Mod 12) + 1) & ":" & sMn & ":" & sSS & IIf(iHH < 12, " AM", " PM")
        End If
        ' The closing separator lets the caller append the next column directly after this one.
        Date_Time_String = Chr(34) & sDate & Chr(34) & sSep & Chr(34) & sTime & Chr(34) & sSep
    End Function

    ''' <summary>
    ''' Value of a hex word such as "1A2F". Unlike Convert4HEX2int it throws on text that is not
    ''' hex (or is empty), so the export can mark such a word -999.
    ''' </summary>
    Public Function Conv_Hex_String_2Dec(ByVal sHex As String) As Integer
        ' Convert.ToInt32 with base 16 reads up to eight hex digits, so "1A2F" gives 6703, and
        ' "FFFFFFFF" gives -1 because the top bit is taken as the sign.
        Conv_Hex_String_2Dec = Convert.ToInt32(sHex, 16)
    End Function

    ''' <summary>
    ''' English export temperature: whole degrees F, rounded half up, as Save_Data_Pt writes them.
    ''' </summary>
    Public Function Format4Expt_Temperature(ByVal dTemp As Double) As String
        ' Int floors, so halves round toward positive infinity: 71.5 gives "72", -2.5 gives "-2"
        ' and -2.6 gives "-3".
        Format4Expt_Temperature = CStr(Int(dTemp + 0.5))
    End Function

    ''' <summary>
    ''' Raw vacuum word as signed whole mm Hg, as Get_Vac reads it: above 5000 means negative, so
    ''' 9950 gives "-50".
    ''' </summary>
    Public Function Vac_Number_Format(ByVal iVac As Integer) As String
        ' Exactly 5000 stays positive, while 5001 becomes -4999.
        If iVac > 5000 Then iVac = iVac - 10000
        Vac_Number_Format = CStr(iVac)
    End Function

    ''' <summary>
    ''' Value of profile entry iIndex in a console copy of the run profile (lines "  NNN: value" as
    ''' Run_Profile_Save writes them, maybe inside the text markers). "" when the entry is absent.
    ''' </summary>
    Public Function Get_Content_In_Profile(ByVal iIndex As Integer, ByVal sRun_Profile As Object) As String
        Dim sLine As String

        ' Concatenating with "" turns a Nothing profile into empty text, so the loop finds no
        ' entry and the function returns "". The start marker is removed before the text is split
        ' into lines on line feeds.
        For Each sLine In Split(Replace(sRun_Profile & "", Gs_START_OF_TXT_MARKER, ""), vbLf)
            ' The first PROFILE_LINE_HEADER_LEN characters are trimmed and compared with the index
            ' followed by a colon, so index 7 matches a line whose header trims to "7:". The first
            ' matching line wins.
            If Trim(VB.Left(sLine, PROFILE_LINE_HEADER_LEN)) = CStr(iIndex) & ":" Then
                ' The value begins right after the header. Carriage returns from CRLF endings and
                ' the end marker on the last line are removed, but spaces inside the value are
                ' kept.
                Return Replace(Replace(Mid(sLine, PROFILE_LINE_HEADER_LEN + 1), vbCr, ""), Gs_END_OF_TXT_MARKER, "")
            End If
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Part 1 (Delta P) or part 2 (temperature) of a pre-test entry "dp|temp" (profile 26 on, as
    ''' Method_2 writes it), trimmed. An entry without the separator gives all of it as part 1 and
    ''' "" as part 2.
    ''' </summary>
    Public Function Extract_Dp_n_Temperature_Val_(ByVal sEntry As String, ByVal iPart As Integer) As String
        ' Concatenating with "" lets a Nothing entry split into one empty part.
        Dim sParts() As String = Split(sEntry & "", sDP_TEMPERATURE_SEP_CHAR)

        ' A part number outside the split results gives "", which is how an entry without the
        ' separator yields "" for part 2. An entry with extra separators also answers part numbers
        ' above 2.
        If iPart < 1 Or iPart > sParts.Length Then Return ""
        Return Trim(sParts(iPart - 1))
    End Function

End Module
