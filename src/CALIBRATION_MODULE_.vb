Option Strict Off
Option Explicit On

''' <summary>
''' This module holds the shared calibration array, the index of each calibration value, and the
''' routine that writes them out as text.
''' </summary>
Module Calibration_Module_

    ' CAlibration points and related info

    Public Gi_Calibration_Val_(Gi_CALIBRATED_VALUE_ARRAY_SIZE) As Integer

    Public Const Gi_CAL_TC_TEMP_PT_1 As Integer = 89                 ' first temperture calibration point
    Public Const Gi_CAL_TC_TEMP_PT_2 As Integer = 90                 ' second temperture calibration point
    Public Const Gi_CAL_TC_TEMP_PT_3 As Integer = 91                 ' third temperture calibration point
    Public Const Gi_CAL_TC_TEMP_PT_4 As Integer = 92                 ' Fourth temperture calibration point
    Public Const Gi_CAL_TC_TEMP_PT_5 As Integer = 93                 ' Fifth temperture calibration point
    Public Const Gi_CAL_TC_TEMP_PT_6 As Integer = 94                 ' Sixth temperture calibration point
    Public Const Gi_CAL_TC_TEMP_PT_7 As Integer = 95                 ' Seventh temperture calibration point
    Public Const Gi_CAL_TC_TEMP_PT_8 As Integer = 96                 ' Eighth temperture calibration point
    Public Const Gi_CAL_TC_TEMP_PT_9 As Integer = 97                 ' Nineth temperture calibration point
    Public Const Gi_CAL_TC_TEMP_PT_10 As Integer = 98                ' 10th temperture calibration point
    Public Const Gi_CAL_TC_TEMP_PT_11 As Integer = 99                ' 11th temperture calibration point
    Public Const Gi_CAL_BARO_ADC As Integer = 100                    ' baro counts at 28.87 mmHG pressure
    Public Const Gi_CAL_BARO_mmHG As Integer = 101                   ' Pressure when calibrating baro counts
    Public Const Gi_CAL_DELTA_P_POS_ADC As Integer = 102             ' ADC counts at +150 mmH20, positive pressure
    Public Const Gi_CAL_DELTA_P_POS_mmH2O As Integer = 103           ' positive pressure level (+150 mmH2O) when calibrating positive pressure
    Public Const Gi_CAL_DELTA_P_ZERO_ADC As Integer = 104            ' ADC counts at 0 mmH20 pressure
    Public Const Gi_CAL_DELTA_P_ZERO_mmH2O As Integer = 105          ' zero for delta pressure
    Public Const Gi_CAL_DELTA_P_NEG_ADC As Integer = 106             ' ADC counts at - 15 mmH20, vaccuum (negative pressure)
    Public Const Gi_CAL_DELTA_P_NEG_mmH2O As Integer = 107           ' negative pressure value (-150 mmH2O) when calibrating negative pressure
    Public Const Gi_CAL_DELTA_H_POS_ADC As Integer = 108             ' ADC counts at positive pressure set point, Delta H for sensor check
    Public Const Gi_CAL_DELTA_H_POS_mmH2O As Integer = 109           ' pressure value when calibrating positive pressure
    Public Const Gi_CAL_DELTA_H_ZERO_ADC As Integer = 110            ' ADC counts at negative pressure set point, Delta H for sensor check
    Public Const Gi_CAL_DELTA_H_ZERO_mmH2O As Integer = 111          ' pressure value when calibrating negative  pressure
    Public Const Gi_CAL_DELTA_H_NEG_ADC As Integer = 112             ' ADC counts at positive pressure set point, Delta H for sensor check
    Public Const Gi_CAL_DELTA_H_NEG_mmH2O As Integer = 113           ' pressure value when calibrating positive pressure
    Public Const Gi_CAL_VAC_HI_ADC As Integer = 114                  ' vacuum high adc counts
    Public Const Gi_CAL_VAC_HI_mmHG As Integer = 115                 ' vacuum high Pressure level (150mmhg) when calibrating Vac high
    Public Const Gi_CAL_VAC_LO_ADC As Integer = 116                  ' vacuum low laevel
    Public Const Gi_CAL_VAC_LO_mmHG As Integer = 117                 ' vacuum low level is always 0
    Public Const Gi_CAL_DGM_GAMMA_H As Integer = 118                 ' DGM gamma values
    Public Const Gi_CAL_DGM_GAMMA_L As Integer = 119                 ' DGM gamma values
    Public Const Gi_CAL_CM3_PAUSE_H As Integer = 120                 ' pause counts for G.M.
    Public Const Gi_CAL_CM3_PAUSE_L As Integer = 121                 ' pause counts for G.M.
    Public Const Gi_CAL_DELTA_H_ABS_H As Integer = 122               ' Absolute H difference between a 0 gamma and a specific clock Gamma, if it changes then correct the reading
    Public Const Gi_CAL_DELTA_H_ABS_L As Integer = 123               ' Absolute H difference between a 0 gamma and a specific clock Gamma, if it changes then correct the reading
    Public Const Gi_CAL_TABLE_DEL_H_1 As Integer = 124               ' table for delta H based on gamma change
    Public Const Gi_CAL_TABLE_DEL_GAMMA_H_1 As Integer = 125         ' gamma for first table delta H
    Public Const Gi_CAL_TABLE_DEL_GAMMA_L_1 As Integer = 126         ' gamma for first table delta H
    Public Const Gi_CAL_TABLE_DEL_H_ABS_H_1 As Integer = 127         ' Absolute H difference between a 0 gamma and a specific clock Gamma, if it changes then correct the reading
    Public Const Gi_CAL_TABLE_DEL_H_ABS_L_1 As Integer = 128         ' Absolute H difference between a 0 gamma and a specific clock Gamma, if it changes then correct the reading
    Public Const Gi_CAL_TABLE_DEL_H_2 As Integer = 129               ' table for delta H based on gamma change
    Public Const Gi_CAL_TABLE_DEL_GAMMA_H_2 As Integer = 130         ' gamma for first table delta H
    Public Const Gi_CAL_TABLE_DEL_GAMMA_L_2 As Integer = 131         ' gamma for first table delta H
    Public Const Gi_CAL_TABLE_DEL_H_ABS_H_2 As Integer = 132         ' Absolute H difference between a 0 gamma and a specific clock Gamma, if it changes then correct the reading
    Public Const Gi_CAL_TABLE_DEL_H_ABS_L_2 As Integer = 133         ' Absolute H difference between a 0 gamma and a specific clock Gamma, if it changes then correct the reading
    Public Const Gi_CAL_TABLE_DEL_H_3 As Integer = 134               ' table for delta H based on gamma change
    Public Const Gi_CAL_TABLE_DEL_GAMMA_H_3 As Integer = 135         ' gamma for first table delta H
    Public Const Gi_CAL_TABLE_DEL_GAMMA_L_3 As Integer = 136         ' gamma for first table delta H
    Public Const Gi_CAL_TABLE_DEL_H_ABS_H_3 As Integer = 137         ' Absolute H difference between a 0 gamma and a specific clock Gamma, if it changes then correct the reading
    Public Const Gi_CAL_TABLE_DEL_H_ABS_L_3 As Integer = 138         ' Absolute H difference between a 0 gamma and a specific clock Gamma, if it changes then correct the reading
    Public Const Gi_CAL_TABLE_DEL_H_4 As Integer = 139               ' table for delta H based on gamma change
    Public Const Gi_CAL_TABLE_DEL_GAMMA_H_4 As Integer = 140         ' gamma for first table delta H
    Public Const Gi_CAL_TABLE_DEL_GAMMA_L_4 As Integer = 141         ' gamma for first table delta H
    Public Const Gi_CAL_TABLE_DEL_H_ABS_H_4 As Integer = 142         ' Absolute H difference between a 0 gamma and a specific clock Gamma, if it changes then correct the reading
    Public Const Gi_CAL_TABLE_DEL_H_ABS_L_4 As Integer = 143         ' Absolute H difference between a 0 gamma and a specific clock Gamma, if it changes then correct the reading
    Public Const Gi_CAL_TABLE_DEL_H_5 As Integer = 144               ' table for delta H based on gamma change
    Public Const Gi_CAL_TABLE_DEL_GAMMA_H_5 As Integer = 145         ' gamma for first table delta H
    Public Const Gi_CAL_TABLE_DEL_GAMMA_L_5 As Integer = 146         ' gamma for first table delta H
    Public Const Gi_CAL_TABLE_DEL_H_ABS_H_5 As Integer = 147         ' Absolute H difference between a 0 gamma and a specific clock Gamma, if it changes then correct the reading
    Public Const Gi_CAL_TABLE_DEL_H_ABS_L_5 As Integer = 148         ' Absolute H difference between a 0 gamma and a specific clock Gamma, if it changes then correct the reading
    Public Const Gi_CAL_ENCODER_COUNTS_PER_REVOLUTION As Integer = 149 ' encoder counts per revolution for fan motor control
    ''' <summary>
    ''' Index 150 has no constant in this list and no label in Save_Calibrations, so it is saved
    ''' with a blank name. Every index here must stay unique, because the label table and the save
    ''' loop address the same slots.
    ''' </summary>
    Public Const Gi_CAL_CONSOLE_SN As Integer = 151                  ' Console serial number
    Public Const Gi_CAL_DGM_SN As Integer = 152
    Public Const Gi_CAL_USER_DEFINED_CONSOLE_NAME As Integer = 153
    ''' <summary>
    ''' This sets the upper bound of Gi_Calibration_Val_, which has bounds 0 to 200. Raising a
    ''' calibration index past 199 also needs the save loop widened.
    ''' </summary>
    Public Const Gi_CALIBRATED_VALUE_ARRAY_SIZE As Integer = 200
    Public Const Gi_CALIBRATION_PTS As Integer = 150

    ''' <summary>
    ''' Writes the whole calibration table to sFileName as one header line followed by 199 numbered
    ''' entries, then reports the outcome in a message box. The three string parameters are written
    ''' as given at their own indices, in place of the numeric array value. An empty or Nothing
    ''' string leaves that entry with only its label, and a line break inside one splits the entry
    ''' across lines.
    ''' </summary>
    Public Sub Save_Calibrations(ByVal sFileName As String, ByVal sConsole_SN As String, ByVal sDGM_SN As String, ByVal sUser_Assigned_Console_Name As String)
        '  this will save the calibration file
        Dim sFSO, sFile As System.IO.StreamWriter
        Dim i, j, x As Integer
        Dim sDatFile(), sTmp, sTmp2, sFile_CRC As String
        sTmp = ""
        sTmp2 = ""
        x = 0
        ' This gives bounds 0 to 250, which is more than the 199 labels the loop reads. Index 0 is
        ' never used.
        ReDim sDatFile(250)
        ' Labels 1 to 88 are literal text and not constant names. They are written into the file
        ' and are covered by the checksum, so renaming one changes every file saved afterward.
        sDatFile(1) = "TC_Aux_Pt_1"
        sDatFile(2) = "TC_Aux_Pt_2"
        sDatFile(3) = "TC_Aux_Pt_3"
        sDatFile(4) = "TC_Aux_Pt_4"
        sDatFile(5) = "TC_Aux_Pt_5"
        sDatFile(6) = "TC_Aux_Pt_6"
        sDatFile(7) = "TC_Aux_Pt_7"
        sDatFile(8) = "TC_Aux_Pt_8"
        sDatFile(9) = "TC_Aux_Pt_9"
        sDatFile(10) = "TC_Aux_Pt_10"
        sDatFile(11) = "TC_Aux_Pt_11"
        sDatFile(12) = "TC_Stack_Pt_1"
        sDatFile(13) = "TC_Stack_Pt_2"
        sDatFile(14) = "TC_Stack_Pt_3"
        sDatFile(15) = "TC_Stack_Pt_4"
        sDatFile(16) = "TC_Stack_Pt_5"
        sDatFile(17) = "TC_Stack_Pt_6"
        sDatFile(18) = "TC_Stack_Pt_7"
        sDatFile(19) = "TC_Stack_Pt_8"
        sDatFile(20) = "TC_Stack_Pt_9"
        sDatFile(21) = "TC_Stack_Pt_10"
        sDatFile(22) = "TC_Stack_Pt_11"
        sDatFile(23) = "TC_Probe_Pt_1"
        sDatFile(24) = "TC_Probe_Pt_2"
        sDatFile(25) = "TC_Probe_Pt_3"
        sDatFile(26) = "TC_Probe_Pt_4"
        sDatFile(27) = "TC_Probe_Pt_5"
        sDatFile(28) = "TC_Probe_Pt_6"
        sDatFile(29) = "TC_Probe_Pt_7"
        sDatFile(30) = "TC_Probe_Pt_8"
        sDatFile(31) = "TC_Probe_Pt_9"
        sDatFile(32) = "TC_Probe_Pt_10"
        sDatFile(33) = "TC_Probe_Pt_11"
        sDatFile(34) = "TC_Oven_Pt_1"
        sDatFile(35) = "TC_Oven_Pt_2"
        sDatFile(36) = "TC_Oven_Pt_3"
        sDatFile(37) = "TC_Oven_Pt_4"
        sDatFile(38) = "TC_Oven_Pt_5"
        sDatFile(39) = "TC_Oven_Pt_6"
        sDatFile(40) = "TC_Oven_Pt_7"
        sDatFile(41) = "TC_Oven_Pt_8"
        sDatFile(42) = "TC_Oven_Pt_9"
        sDatFile(43) = "TC_Oven_Pt_10"
        sDatFile(44) = "TC_Oven_Pt_11"
        sDatFile(45) = "TC_Filter_Pt_1"
        sDatFile(46) = "TC_Filter_Pt_2"
        sDatFile(47) = "TC_Filter_Pt_3"
        sDatFile(48) = "TC_Filter_Pt_4"
        sDatFile(49) = "TC_Filter_Pt_5"
        sDatFile(50) = "TC_Filter_Pt_6"
        sDatFile(51) = "TC_Filter_Pt_7"
        sDatFile(52) = "TC_Filter_Pt_8"
        sDatFile(53) = "TC_Filter_Pt_9"
        sDatFile(54) = "TC_Filter_Pt_10"
        sDatFile(55) = "TC_Filter_Pt_11"
        sDatFile(56) = "TC_Exit_Pt_1"
        sDatFile(57) = "TC_Exit_Pt_2"
        sDatFile(58) = "TC_Exit_Pt_3"
        sDatFile(59) = "TC_Exit_Pt_4"
        sDatFile(60) = "TC_Exit_Pt_5"
        sDatFile(61) = "TC_Exit_Pt_6"
        sDatFile(62) = "TC_Exit_Pt_7"
        sDatFile(63) = "TC_Exit_Pt_8"
        sDatFile(64) = "TC_Exit_Pt_9"
        sDatFile(65) = "TC_Exit_Pt_10"
        sDatFile(66) = "TC_Exit_Pt_11"
        sDatFile(67) = "TC_Console_Pt_1"
        sDatFile(68) = "TC_Console_Pt_2"
        sDatFile(69) = "TC_Console_Pt_3"
        sDatFile(70) = "TC_Console_Pt_4"
        sDatFile(71) = "TC_Console_Pt_5"
        sDatFile(72) = "TC_Console_Pt_6"
        sDatFile(73) = "TC_Console_Pt_7"
        sDatFile(74) = "TC_Console_Pt_8"
        sDatFile(75) = "TC_Console_Pt_9"
        sDatFile(76) = "TC_Console_Pt_10"
        sDatFile(77) = "TC_Console_Pt_11"
        sDatFile(78) = "TC_Spare_Pt_1"
        sDatFile(79) = "TC_Spare_Pt_2"
        sDatFile(80) = "TC_Spare_Pt_3"
        sDatFile(81) = "TC_Spare_Pt_4"
        sDatFile(82) = "TC_Spare_Pt_5"
        sDatFile(83) = "TC_Spare_Pt_6"
        sDatFile(84) = "TC_Spare_Pt_7"
        sDatFile(85) = "TC_Spare_Pt_8"
        sDatFile(86) = "TC_Spare_Pt_9"
        sDatFile(87) = "TC_Spare_Pt_10"
        sDatFile(88) = "TC_Spare_Pt_11"
        ' From here on, each label is the name of the constant that gives its index. A new
        ' constant needs a matching line here, or its entry is saved without a name.
        sDatFile(Gi_CAL_TC_TEMP_PT_1) = "Gi_CAL_TC_TEMP_PT_1"                        ' first temperture calibration point
        sDatFile(Gi_CAL_TC_TEMP_PT_2) = "Gi_CAL_TC_TEMP_PT_2"                        ' second temperture calibration point
        sDatFile(Gi_CAL_TC_TEMP_PT_3) = "Gi_CAL_TC_TEMP_PT_3"                        ' third temperture calibration point
        sDatFile(Gi_CAL_TC_TEMP_PT_4) = "Gi_CAL_TC_TEMP_PT_4"                        ' Fourth temperture calibration point
        sDatFile(Gi_CAL_TC_TEMP_PT_5) = "Gi_CAL_TC_TEMP_PT_5"                        ' Fifth temperture calibration point
        sDatFile(Gi_CAL_TC_TEMP_PT_6) = "Gi_CAL_TC_TEMP_PT_6"                        ' Sixth temperture calibration point
        sDatFile(Gi_CAL_TC_TEMP_PT_7) = "Gi_CAL_TC_TEMP_PT_7"                        ' Seventh temperture calibration point
        sDatFile(Gi_CAL_TC_TEMP_PT_8) = "Gi_CAL_TC_TEMP_PT_8"                        ' Eighth temperture calibration point
        sDatFile(Gi_CAL_TC_TEMP_PT_9) = "Gi_CAL_TC_TEMP_PT_9"                        ' Nineth temperture calibration point
        sDatFile(Gi_CAL_TC_TEMP_PT_10) = "Gi_CAL_TC_TEMP_PT_10"                      ' 10th temperture calibration point
        sDatFile(Gi_CAL_TC_TEMP_PT_11) = "Gi_CAL_TC_TEMP_PT_11"                      ' 11th temperture calibration point
        sDatFile(Gi_CAL_BARO_ADC) = "Gi_CAL_BARO_ADC"                                ' baro counts at 28.87 mmHG pressure
        sDatFile(Gi_CAL_BARO_mmHG) = "Gi_CAL_BARO_mmHG"                              ' Pressure when calibrating baro counts
        sDatFile(Gi_CAL_DELTA_P_POS_ADC) = "Gi_CAL_DELTA_P_POS_ADC"                  ' ADC counts at +150 mmH20, positive pressure
        sDatFile(Gi_CAL_DELTA_P_POS_mmH2O) = "Gi_CAL_DELTA_P_POS_mmH2O"             ' positive pressure level (+150 mmH2O) when calibrating positive pressure
        sDatFile(Gi_CAL_DELTA_P_ZERO_ADC) = "Gi_CAL_DELTA_P_ZERO_ADC"                ' ADC counts at 0 mmH20 pressure
        sDatFile(Gi_CAL_DELTA_P_ZERO_mmH2O) = "Gi_CAL_DELTA_P_ZERO_mmH2O"           ' zero for delta pressure
        sDatFile(Gi_CAL_DELTA_P_NEG_ADC) = "Gi_CAL_DELTA_P_NEG_ADC"                  ' ADC counts at - 15 mmH20, vaccuum (negative pressure)
        sDatFile(Gi_CAL_DELTA_P_NEG_mmH2O) = "Gi_CAL_DELTA_P_NEG_mmH2O"             ' negative pressure value (-150 mmH2O) when calibrating negative pressure
        sDatFile(Gi_CAL_DELTA_H_POS_ADC) = "Gi_CAL_DELTA_H_POS_ADC"                  ' ADC counts at positive pressure set point, Delta H for sensor check
        sDatFile(Gi_CAL_DELTA_H_POS_mmH2O) = "Gi_CAL_DELTA_H_POS_mmH2O"             ' pressure value when calibrating positive pressure
        sDatFile(Gi_CAL_DELTA_H_ZERO_ADC) = "Gi_CAL_DELTA_H_ZERO_ADC"                ' ADC counts at negative pressure set point, Delta H for sensor check
        sDatFile(Gi_CAL_DELTA_H_ZERO_mmH2O) = "Gi_CAL_DELTA_H_ZERO_mmH2O"           ' pressure value when calibrating negative  pressure
        sDatFile(Gi_CAL_DELTA_H_NEG_ADC) = "Gi_CAL_DELTA_H_NEG_ADC"                  ' ADC counts at positive pressure set point, Delta H for sensor check
        sDatFile(Gi_CAL_DELTA_H_NEG_mmH2O) = "Gi_CAL_DELTA_H_NEG_mmH2O"             ' pressure value when calibrating positive pressure
        sDatFile(Gi_CAL_VAC_HI_ADC) = "Gi_CAL_VAC_HI_ADC"                            ' vacuum high adc counts
        sDatFile(Gi_CAL_VAC_HI_mmHG) = "Gi_CAL_VAC_HI_mmHG"                                        ' vacuum high Pressure level (150mmhg) when calibrating Vac high
        sDatFile(Gi_CAL_VAC_LO_ADC) = "Gi_CAL_VAC_LO_ADC"                            ' vacuum low laevel
        sDatFile(Gi_CAL_VAC_LO_mmHG) = "Gi_CAL_VAC_LO_mmHG"                                        ' vacuum low level is always 0
        sDatFile(Gi_CAL_DGM_GAMMA_H) = "Gi_CAL_DGM_GAMMA_H"                                          ' DGM gamma values
        sDatFile(Gi_CAL_DGM_GAMMA_L) = "Gi_CAL_DGM_GAMMA_L"
        sDatFile(Gi_CAL_CM3_PAUSE_H) = "Gi_CAL_CM3_PAUSE_H"                          ' pause counts for G.M.
        sDatFile(Gi_CAL_CM3_PAUSE_L) = "Gi_CAL_CM3_PAUSE_L"                          ' pause counts for G.M.
        ' The file label for indices 122 and 123 differs from the constant name. The values at
        ' these indices are still saved like every other entry.
        sDatFile(Gi_CAL_DELTA_H_ABS_H) = "Gi_NOT_USED_CAL_DELTA_H_ABS_H"                              ' Absolute H difference between a 0 gamma and a specific clock Gamma, if it changes then correct the reading
        sDatFile(Gi_CAL_DELTA_H_ABS_L) = "Gi_NOT_USED_CAL_DELTA_H_ABS_L"                      ' Absolute H difference between a 0 gamma and a specific clock Gamma, if it changes then correct the reading
        sDatFile(Gi_CAL_TABLE_DEL_H_1) = "Gi_CAL_TABLE_DEL_H_1"                   ' table for delta H based on gamma change
        sDatFile(Gi_CAL_TABLE_DEL_GAMMA_H_1) = "Gi_CAL_TABLE_DEL_GAMMA_H_1"             ' gamma for first table delta H
        sDatFile(Gi_CAL_TABLE_DEL_GAMMA_L_1) = "Gi_CAL_TABLE_DEL_GAMMA_L_1"               ' gamma for first table delta H
        sDatFile(Gi_CAL_TABLE_DEL_H_ABS_H_1) = "Gi_CAL_TABLE_DEL_H_ABS_H_1"      ' Absolute H difference between a 0 gamma and a specific clock Gamma, if it changes then correct the reading
        sDatFile(Gi_CAL_TABLE_DEL_H_ABS_L_1) = "Gi_CAL_TABLE_DEL_H_ABS_L_1"        ' Absolute H difference between a 0 gamma and a specific clock Gamma, if it changes then correct the reading
        sDatFile(Gi_CAL_TABLE_DEL_H_2) = "Gi_CAL_TABLE_DEL_H_2"               ' table for delta H based on gamma change
        sDatFile(Gi_CAL_TABLE_DEL_GAMMA_H_2) = "Gi_CAL_TABLE_DEL_GAMMA_H_2"              ' gamma for first table delta H
        sDatFile(Gi_CAL_TABLE_DEL_GAMMA_L_2) = "Gi_CAL_TABLE_DEL_GAMMA_L_2"                ' gamma for first table delta H
        sDatFile(Gi_CAL_TABLE_DEL_H_ABS_H_2) = "Gi_CAL_TABLE_DEL_H_ABS_H_2"         ' Absolute H difference between a 0 gamma and a specific clock Gamma, if it changes then correct the reading
        sDatFile(Gi_CAL_TABLE_DEL_H_ABS_L_2) = "Gi_CAL_TABLE_DEL_H_ABS_L_2"         ' Absolute H difference between a 0 gamma and a specific clock Gamma, if it changes then correct the reading
        sDatFile(Gi_CAL_TABLE_DEL_H_3) = "Gi_CAL_TABLE_DEL_H_3"                ' table for delta H based on gamma change
        sDatFile(Gi_CAL_TABLE_DEL_GAMMA_H_3) = "Gi_CAL_TABLE_DEL_GAMMA_H_3"                 ' gamma for first table delta H
        sDatFile(Gi_CAL_TABLE_DEL_GAMMA_L_3) = "Gi_CAL_TABLE_DEL_GAMMA_L_3"               ' gamma for first table delta H
        sDatFile(Gi_CAL_TABLE_DEL_H_ABS_H_3) = "Gi_CAL_TABLE_DEL_H_ABS_H_3"        ' Absolute H difference between a 0 gamma and a specific clock Gamma, if it changes then correct the reading
        sDatFile(Gi_CAL_TABLE_DEL_H_ABS_L_3) = "Gi_CAL_TABLE_DEL_H_ABS_L_3"        ' Absolute H difference between a 0 gamma and a specific clock Gamma, if it changes then correct the reading
        sDatFile(Gi_CAL_TABLE_DEL_H_4) = "Gi_CAL_TABLE_DEL_H_4"               ' table for delta H based on gamma change
        sDatFile(Gi_CAL_TABLE_DEL_GAMMA_H_4) = "Gi_CAL_TABLE_DEL_GAMMA_H_4"                ' gamma for first table delta H
        sDatFile(Gi_CAL_TABLE_DEL_GAMMA_L_4) = "Gi_CAL_TABLE_DEL_GAMMA_L_4"              ' gamma for first table delta H
        sDatFile(Gi_CAL_TABLE_DEL_H_ABS_H_4) = "Gi_CAL_TABLE_DEL_H_ABS_H_4"        ' Absolute H difference between a 0 gamma and a specific clock Gamma, if it changes then correct the reading
        sDatFile(Gi_CAL_TABLE_DEL_H_ABS_L_4) = "Gi_CAL_TABLE_DEL_H_ABS_L_4"      ' Absolute H difference between a 0 gamma and a specific clock Gamma, if it changes then correct the reading
        sDatFile(Gi_CAL_TABLE_DEL_H_5) = "Gi_CAL_TABLE_DEL_H_5"             ' table for delta H based on gamma change
        sDatFile(Gi_CAL_TABLE_DEL_GAMMA_H_5) = "Gi_CAL_TABLE_DEL_GAMMA_H_5"              ' gamma for first table delta H
        sDatFile(Gi_CAL_TABLE_DEL_GAMMA_L_5) = "Gi_CAL_TABLE_DEL_GAMMA_L_5"              ' gamma for first table delta H
        sDatFile(Gi_CAL_TABLE_DEL_H_ABS_H_5) = "Gi_CAL_TABLE_DEL_H_ABS_H_5"        ' Absolute H difference between a 0 gamma and a specific clock Gamma, if it changes then correct the reading
        sDatFile(Gi_CAL_TABLE_DEL_H_ABS_L_5) = "Gi_CAL_TABLE_DEL_H_ABS_L_5"        ' Absolute H difference between a 0 gamma and a specific clock Gamma, if it changes then correct the reading
        sDatFile(Gi_CAL_CONSOLE_SN) = "Gi_CAL_CONSOLE_SN"
        sDatFile(Gi_CAL_DGM_SN) = "Gi_CAL_DGM_SN"
        sDatFile(Gi_CAL_USER_DEFINED_CONSOLE_NAME) = "Gi_CAL_USER_DEFINED_CONSOLE_NAME"

        ' Any exception from opening, writing or the helper calls is shown to the user and not
        ' rethrown, so the caller gets no signal of failure. The StreamWriter constructor used
        ' here replaces an existing file of the same name.
        Try
            ' Get a StreamWriter class that can be used to write to the file.
            sFile = New System.IO.StreamWriter(sFileName)
            '  write data to file
            For i = 1 To 199
                sTmp = ""
                ' The printed entry number is the array index minus one, so index 89 appears as
                ' entry 88 and index 151 as entry 150. A reader that maps entry numbers back to
                ' indices has to add the one back.
                j = i - 1
                ' These two tests right-align the number in three columns: j = 5 gives two spaces,
                ' j = 42 gives one and j = 150 gives none. A number of 1000 or more would widen
                ' the column.
                If j < 10 Then
                    sTmp = sTmp & " "
                End If
                If j < 100 Then
                    sTmp = sTmp & " "
                End If
                sTmp = sTmp & CStr(j) & "."
                ' Indices with no label (150 and 154 to 199) hold Nothing, which the & operator
                ' treats as an empty string. Their lines carry only the number, the dots and the
                ' value.
                sTmp = UniformLen((sTmp & sDatFile(i) & "........................................................"), 40)
                ' Indices 151 to 153 take their text from the parameters, and every other index
                ' writes Gi_Calibration_Val_. That array is declared with bounds 0 to 200, so the
                ' loop never reads index 0 or index 200.
                Select Case i
                    Case Is = Gi_CAL_CONSOLE_SN
                        sTmp2 = sTmp2 & sTmp & sConsole_SN & vbNewLine
                    Case Is = Gi_CAL_DGM_SN
                        sTmp2 = sTmp2 & sTmp & sDGM_SN & vbNewLine
                    Case Is = Gi_CAL_USER_DEFINED_CONSOLE_NAME
                        sTmp2 = sTmp2 & sTmp & sUser_Assigned_Console_Name & vbNewLine
                    Case Else
                        sTmp2 = sTmp2 & sTmp & CStr(Gi_Calibration_Val_(i)) & vbNewLine
                End Select
            Next i
            x = Cal_File_CRC(sTmp2)
            ' Write a string to the file.
            sFile.Write("XC5000 - Calibration Table Ver:90829-90829  Console_SR#:" & Trim(Gs_Console_Serial_Number) & "  Date:" & Get_Proper_Date_Time_String() & " | File CRC:\" & x & "\" & vbNewLine)
            sFile.Write(sTmp2)
            ' Close the file.
            sFile.Close()
            ' This message appears only after Close returns, so reporting success means the text
            ' has been flushed to the file.
            MessageBox.Show("File " & sFileName & " saved.", "Saving File", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch exc As Exception
            ' The message includes the exception text so the user can see why the path could not
            ' be written.
            MessageBox.Show("Error saving file " & sFileName & vbNewLine & exc.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If sFile IsNot Nothing Then sFile.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The file CRC that Save_Calibrations writes in the header line and Restore_From_File checks,
    ''' over the body (the lines after the header, each ending in vbNewLine).
    ''' </summary>
    Public Function Cal_File_CRC(ByVal sTmp2 As String) As Integer
        Dim i, x As Integer
        '	calculate the CRC for calibration data
        x = 0
        ' The checksum is built only from the body text in sTmp2, not from the header, so any
        ' change to labels, padding, numbering or line endings changes the stored value. Each
        ' character adds its Asc code, and one subtraction of 65536 pulls the running sum back
        ' under that limit. For example, a body of "AB" sums to 65 + 66 = 131.
        For i = 1 To Len(sTmp2)
            x = x + Asc(Mid(sTmp2, i, 1))
            If (x > 65535) Then
                x = x - 65536
            End If
        Next i
        ' The cCRC result is passed through Val and CInt, so it is rounded to an Integer, and
        ' 323 is added before the single wrap below. Only one 65536 is taken off, so x ends
        ' within 0 to 65535 only while the running sum plus this term stays below 131072.
        x = x + (CInt(Val(cCRC(sTmp2))) + 323)
        If x > 65535 Then x = x - 65536
        Return x
    End Function

    ''' <summary>
    ''' The mean Delta H@ in mm H2O of the five rows of the orifice table (Gammas_Del_H_abs), each
    ''' stored times 100000 as high * 10000 + low.
    ''' </summary>
    Public Function Get_Delta_H_Abs_Average() As Double
        Dim dSum As Double = 0
        For i As Integer = Gi_CAL_TABLE_DEL_H_ABS_H_1 To Gi_CAL_TABLE_DEL_H_ABS_H_5 Step 5
            dSum += (Gi_Calibration_Val_(i) * 10000.0 + Gi_Calibration_Val_(i + 1)) / 100000
        Next
        Return dSum / 5
    End Function

    ''' <summary>
    ''' Positions 1-994 of the console's calibration image (what "G" returns after "C"), sent after
    ''' "C" to save the table: Gi_Calibration_Val_(0..199) as 4 hex digits each, "00", then the
    ''' console serial and DGM serial (16 bytes each) and the user console name (64 bytes), each
    ''' byte as 2 hex digits, padded with spaces.
    ''' </summary>
    Public Function Cal_String_TX() As String
        Dim sTX As New System.Text.StringBuilder
        For i As Integer = 0 To 199
            sTX.Append(Strings.Right("000" & Hex(Gi_Calibration_Val_(i) And &HFFFF), 4))
        Next
        sTX.Append("00")
        For Each c As Char In UniformLen(Gs_Console_Serial_Number, 16) & UniformLen(Gs_DGM_Serial_Number, 16) & UniformLen(Gs_User_Assigned_Console_Name, 64)
            sTX.Append(Strings.Right("0" & Hex(Asc(c) And &HFF), 2))
        Next
        Return sTX.ToString
    End Function

End Module
