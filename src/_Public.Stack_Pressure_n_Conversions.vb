' Keeps stack static pressure values, alarm profile defaults and audit-file state in shared
' globals, and offers unit conversions and console helpers. Get_Stack_Static_Pressure cuts a
' marked block out of text and fills the pressure globals through Get_Next_Number and
' Get_Stack_Pressure_Date. On any error it falls back to Stack_Static_Clear_Values. Get_Audit_File
' first asks File_Validation_Result, which rebuilds the key of the text before the last validation
' marker through Get_Audit_File_Key, Get_Validation_String and Get_Val_Key; only then are the
' lines loaded into Gs_Audit_File_Line. Console commands are not sent here but written into their
' own slot of Gs_TX_Queue.
Option Explicit On
Imports System.IO


Partial Module _Public

    ''' <summary>
    ''' Get_Audit_File hands back audit lines containing this text in sAlready_Std, and the last
    ''' such line wins.
    ''' </summary>
    Public Const Gs_VOL_ALREADY_STD As String = "Vol.Already.Std:"
    ''' <summary>
    ''' Number of lines Get_Audit_File stored in Gs_Audit_File_Line, counted from index 0 and reset
    ''' to 0 at each load.
    ''' </summary>
    Public Gi_Audit_File_Line_Count As Integer
    ''' <summary>
    ''' Get_Stack_Static_Pressure fills these stack pressure globals in order, and
    ''' Stack_Static_Clear_Values zeroes them.
    ''' </summary>
    Public Gd_Stack_Static_Baro_inches As Double
    Public Gd_Stack_Static_Baro_mm As Double
    Public Gd_Stack_Static_Baro_mb As Double
    Public Gd_Stack_Static_Del_P_in As Double
    Public Gd_Stack_Static_Del_P_mm As Double
    Public Gd_Stack_Static_Del_P_mb As Double
    Public Gd_Stack_Static_mb As Double
    ''' <summary>
    ''' Text between the second and third double quote of the field after the last pressure value;
    ''' blank when it cannot be read.
    ''' </summary>
    Public Gs_Stack_Static_Date_Time As String
    ''' <summary>
    ''' Get_Display_DT uses this as its source text when Gb_English_Unit is set.
    ''' </summary>
    Public Gs_DT_String As String

#Region "Profile Constants"


#Region "Alarm Profile Constants"
    'NOTE THESE HAVE BEEN KLUDGED to keep the 3item
    'arrays with the same number of elements. This must
    'be refined.
    Public Const PRO_ALARM_FLOW As Integer = 115
    ''' <summary>
    ''' Indices into Gs_Run_Profile; the Alarm_Default routines write a five-field comma string into
    ''' each one.
    ''' </summary>
    Public Const PRO_ALARM_VAC As Integer = 116
    Public Const PRO_ALARM_DELTA_P As Integer = 117

    Public Const PRO_ALARM_TC_FILTER As Integer = 122
    Public Const PRO_ALARM_TC_IMPINGER As Integer = 123
    Public Const PRO_ALARM_TC_SAMPLELINE As Integer = 124
    Public Const PRO_ALARM_INTERNAL As Integer = 126
    ''' <summary>
    ''' Clean_Text_4_Console also uses its value 127 as the exclusive upper character code, so
    ''' changing it changes what that filter keeps.
    ''' </summary>
    Public Const PRO_ALARM_WATER As Integer = 127
    Public Const PRO_ALARMS_MASTER As Integer = 128
    Public Const PRO_ALARMS_TBD_3 As Integer = 131
    Public Const PRO_ALARMS_TBD_4 As Integer = 132
    Public Const PRO_ALARMS_TC_UNIT As Integer = 133

    Public Const PRO_ALARMS_AUDIBLE_ENABLE As Integer = 134

    ''' <summary>
    ''' Stack_Static_Clear_Values blanks this profile entry whenever the stack pressure values are
    ''' cleared.
    ''' </summary>
    Public Const PRO_NATIVE_201A_ABS_STACK_PRESSURE_USED As Integer = 149

#End Region

#End Region

#Region "Database Conversions"

    ''' <summary>
    ''' Reads nine numbers and a date from the block between the STACK_STATIC_PRESSURE start and end
    ''' markers in sTemp. Fields are found by colon: each step jumps to just past the next ":" and
    ''' Get_Next_Number reads the value from there. The block must therefore list baro in/mm/mb,
    ''' delta P in/mm/mb and static in/mm/mb in that order, followed by the date field.
    ''' </summary>
    Public Sub Get_Stack_Static_Pressure(ByVal sTemp As String)
        Dim s_Metric_Char As String
        Dim sTemp1 As String
        sTemp1 = ""
        s_Metric_Char = vbCr
        Try
            ' InStr gives the marker's first position, so Right keeps the marker minus its first
            ' character; without the marker the whole text stays. Left then cuts just after the
            ' first character of the end marker.
            sTemp1 = Right(sTemp, Len(sTemp) - InStr(sTemp, "---[ STACK_STATIC_PRESSURE START ]---"))
            ' When the end marker is missing, Left returns "". The first Right below then gets
            ' length -1 and throws, which clears all values.
            sTemp1 = Left(sTemp1, InStr(sTemp1, "---[ /STACK_STATIC_PRESSURE END ]---"))
            sTemp1 = Trim(sTemp1)

            sTemp1 = Right(sTemp1, Len(sTemp1) - InStr(sTemp1, ":"))
            Gd_Stack_Static_Baro_inches = Get_Next_Number(sTemp1)
            ' Drops one character; on an empty remainder the negative length makes Right throw,
            ' ending the parse through the outer Catch.
            sTemp1 = Right(sTemp1, Len(sTemp1) - 1)
            sTemp1 = Right(sTemp1, Len(sTemp1) - InStr(sTemp1, ":"))
            Gd_Stack_Static_Baro_mm = Get_Next_Number(sTemp1)
            sTemp1 = Right(sTemp1, Len(sTemp1) - 1)

            sTemp1 = Right(sTemp1, Len(sTemp1) - InStr(sTemp1, ":"))
            Gd_Stack_Static_Baro_mb = Get_Next_Number(sTemp1)
            sTemp1 = Right(sTemp1, Len(sTemp1) - 1)

            sTemp1 = Right(sTemp1, Len(sTemp1) - InStr(sTemp1, ":"))
            Gd_Stack_Static_Del_P_in = Get_Next_Number(sTemp1)
            sTemp1 = Right(sTemp1, Len(sTemp1) - 1)

            sTemp1 = Right(sTemp1, Len(sTemp1) - InStr(sTemp1, ":"))
            Gd_Stack_Static_Del_P_mm = Get_Next_Number(sTemp1)
            sTemp1 = Right(sTemp1, Len(sTemp1) - 1)

            sTemp1 = Right(sTemp1, Len(sTemp1) - InStr(sTemp1, ":"))
            Gd_Stack_Static_Del_P_mb = Get_Next_Number(sTemp1)
            sTemp1 = Right(sTemp1, Len(sTemp1) - 1)

            sTemp1 = Right(sTemp1, Len(sTemp1) - InStr(sTemp1, ":"))
            Gd_Stack_Static_in = Get_Next_Number(sTemp1)
            sTemp1 = Right(sTemp1, Len(sTemp1) - 1)

            sTemp1 = Right(sTemp1, Len(sTemp1) - InStr(sTemp1, ":"))
            Gd_Stack_Static_mm = Get_Next_Number(sTemp1)
            sTemp1 = Right(sTemp1, Len(sTemp1) - 1)


            sTemp1 = Right(sTemp1, Len(sTemp1) - InStr(sTemp1, ":"))
            Gd_Stack_Static_mb = Get_Next_Number(sTemp1)
            sTemp1 = Right(sTemp1, Len(sTemp1) - 1)

            ' Skips to the date field, whose value sits between its second and third double quote.
            sTemp1 = Right(sTemp1, Len(sTemp1) - InStr(sTemp1, ":"))

            ' A failure here blanks only the date and keeps the numbers already read.
            Try
                Gs_Stack_Static_Date_Time = Get_Stack_Pressure_Date(sTemp1)
            Catch ex As Exception
                Gs_Stack_Static_Date_Time = ""
            End Try

            sTemp1 = Right(sTemp1, Len(sTemp1) - 1)

        Catch ex As Exception
            ' Any error, such as a negative length passed to Right, resets every value so no
            ' half-read set stays in use.
            Stack_Static_Clear_Values()
            Return
        End Try
    End Sub
    ''' <summary>
    ''' Zeroes the baro, delta P and mb static globals, blanks the date and blanks profile entry
    ''' PRO_NATIVE_201A_ABS_STACK_PRESSURE_USED.
    ''' </summary>
    Public Sub Stack_Static_Clear_Values()
        Gd_Stack_Static_Baro_inches = 0
        Gd_Stack_Static_Baro_mm = 0
        Gd_Stack_Static_Baro_mb = 0
        Gd_Stack_Static_Del_P_in = 0
        Gd_Stack_Static_Del_P_mm = 0
        Gd_Stack_Static_Del_P_mb = 0
        Gd_Stack_Static_mb = 0
        Gs_Stack_Static_Date_Time = ""
        ' Gs_Run_Profile must reach index 149.
        Gs_Run_Profile(PRO_NATIVE_201A_ABS_STACK_PRESSURE_USED) = ""
    End Sub

    ''' <summary>
    ''' Returns the characters between the second and third double quote of sStr, stopping at the
    ''' first non-quote character after the third. It returns "" when there are fewer than two
    ''' quotes. Example: "t"ab"x gives ab.
    ''' </summary>
    Private Function Get_Stack_Pressure_Date(ByVal sStr) As String
        Dim ii As Integer
        Dim icount As Integer = 0
        Dim sTemp As String
        Dim Sanswer As String = ""

        For ii = 1 To Len(sStr)
            sTemp = Mid(sStr, ii, 1)

            If (Mid(sStr, ii, 1) = Chr(34)) Then
                icount += 1
            ElseIf (icount = 2) Then
                Sanswer += Mid(sStr, ii, 1)
            ElseIf (icount = 3) Then
                Exit For

            End If
        Next
        Get_Stack_Pressure_Date = Sanswer
    End Function
    ''' <summary>
    ''' Counts double quotes and collects the text between the second and third. The collected text
    ''' is converted to Double only when a non-quote character is met outside that span, so at least
    ''' one must follow the third quote. Non-numeric or empty text gives -99999; an empty sStr or
    ''' one of only quotes gives 0. Example: "in"29.92"mm" collects 29.92, and the m after the third
    ''' quote converts it.
    ''' </summary>
    Private Function Get_Next_Number(ByVal sStr) As Double
        Dim ii As Integer
        Dim icount As Integer = 0
        Dim iTemp As Double = 0.0
        Dim sTemp As String = ""

        For ii = 1 To Len(sStr)
            If (Mid(sStr, ii, 1) = Chr(34)) Then
                icount += 1
            ElseIf (icount = 2) Then
                sTemp += Mid(sStr, ii, 1)
            Else
                Try
                    ' Implicit String-to-Double conversion; it runs again at each later non-quote
                    ' character, but sTemp no longer changes once past the third quote.
                    iTemp = sTemp
                Catch ex As Exception
                    iTemp = -99999.0
                End Try
            End If
        Next
        Get_Next_Number = iTemp
    End Function

#End Region
    ''' <summary>
    ''' Lets pending window messages run, then queues the new-project command: "N" followed by sStr.
    ''' </summary>
    Public Sub Console_2Clear_Project(ByVal sStr As String)
        System.Windows.Forms.Application.DoEvents()
        Gs_TX_Queue(Gi_Q_CMD_NEW_PROJECT) = "N" + sStr
    End Sub
    ''' <summary>
    ''' Makes text single-line printable ASCII for the console. LF becomes " | ", only codes 32 to
    ''' 126 are kept, and double quotes become apostrophes. CR, tab and characters such as the
    ''' degree sign are dropped, so A, CR, LF, B and a double quote give A | B'.
    ''' </summary>
    Public Function Clean_Text_4_Console(ByVal sTemp) As String
        Dim sTemp1 As String
        Dim i As Integer
        Clean_Text_4_Console = ""
        For i = 1 To Len(sTemp)
            If (AscW(Mid(sTemp, i, 1)) = 10) Then
                Clean_Text_4_Console = Clean_Text_4_Console & " | "
            Else
                Clean_Text_4_Console = Clean_Text_4_Console & Mid(sTemp, i, 1)
            End If
        Next
        sTemp1 = ""
        For i = 1 To Len(Clean_Text_4_Console)

            ' The upper bound is PRO_ALARM_WATER (127), so DEL and above are dropped.
            If (AscW(Mid(Clean_Text_4_Console, i, 1)) > 31 And AscW(Mid(Clean_Text_4_Console, i, 1)) < PRO_ALARM_WATER) Then
                If (Mid(Clean_Text_4_Console, i, 1) = Chr(34)) Then
                    sTemp1 = sTemp1 & "'"
                Else

                    sTemp1 = sTemp1 & Mid(Clean_Text_4_Console, i, 1)
                End If
            End If
        Next
        Clean_Text_4_Console = sTemp1
    End Function

    ''' <summary>
    ''' Same factor as Conv_mmH2O2Pa, 9.80665 Pa per mm of water: 10 mm gives 98.0665 Pa.
    ''' </summary>
    Public Function Conv_mmH202Pa(ByVal d_Temp) As Double
        Conv_mmH202Pa = d_Temp * 9.80665
    End Function

    Public Function Conv_PaH202mm(ByVal d_Temp) As Double
        Conv_PaH202mm = d_Temp / 9.80665
    End Function


    ''' <summary>
    ''' 249.08891 Pa per inch of water; 4 in gives about 996.36 Pa.
    ''' </summary>
    Public Function Conv_inH202Pa(ByVal d_Temp) As Double
        Conv_inH202Pa = d_Temp * 249.08891
    End Function

    Public Function Conv_PaH202in(ByVal d_Temp) As Double
        Conv_PaH202in = d_Temp / 249.08891
    End Function

    ''' <summary>
    ''' Divides by 0.1333223684 kPa per mmHg, undoing Conv_mmHg2kPa.
    ''' </summary>
    Public Function Conv_kPaHg2mm(ByVal d_Temp) As Double
        Conv_kPaHg2mm = d_Temp / 0.1333223684
    End Function

    ''' <summary>
    ''' 760 mmHg gives 101.325 kPa.
    ''' </summary>
    Public Function Conv_mmHg2kPa(ByVal d_Temp) As Double
        Conv_mmHg2kPa = d_Temp * 0.1333223684
    End Function

    ''' <summary>
    ''' 3.386388640341 kPa per inch of mercury; 29.92 in gives about 101.32 kPa.
    ''' </summary>
    Public Function Conv_inHg2kPa(ByVal d_Temp) As Double
        Conv_inHg2kPa = d_Temp * 3.386388640341
    End Function

    Public Function Conv_kPaHg2in(ByVal d_Temp) As Double
        Conv_kPaHg2in = d_Temp / 3.386388640341
    End Function


    ''' <summary>
    ''' 1.33322387415 kPa per cm of mercury. Conv_mmHg2mb uses the same number as mb per mm of
    ''' mercury, since 1 cm is 10 mm and 1 kPa is 10 mb.
    ''' </summary>
    Public Function Conv_cmHg2kPa(ByVal d_Temp) As Double
        'Conversion factor is 1.33322387415
        Conv_cmHg2kPa = d_Temp * 1.33322387415
    End Function
    Public Function Conv_kPaHg2cm(ByVal d_Temp) As Double
        'Conversion factor is 1.33322387415
        Conv_kPaHg2cm = d_Temp / 1.33322387415
    End Function

    Public Function Conv_mmH2O2Pa(ByVal d_Temp) As Double
        'Conversion factor is 9.80665
        Conv_mmH2O2Pa = d_Temp * 9.80665
    End Function
    Public Function Conv_PaH2O2mm(ByVal d_Temp) As Double
        'Conversion factor is 9.80665
        Conv_PaH2O2mm = d_Temp / 9.80665

    End Function

    ''' <summary>
    ''' Returns Single, so results keep about seven significant digits; 760 mmHg gives about 1013.25
    ''' mb.
    ''' </summary>
    Public Function Conv_mmHg2mb(ByVal d_Temp) As Single
        Conv_mmHg2mb = d_Temp * 1.33322387415
    End Function

    Public Function Conv_mbHg2mm(ByVal d_Temp) As Single

        Conv_mbHg2mm = d_Temp / 1.33322387415
    End Function

    ''' <summary>
    ''' 0.0980665 mb per mm of water, one hundredth of the Pa factor; 100 mm gives 9.80665 mb.
    ''' </summary>
    Public Function Conv_mmH202mb(ByVal d_Temp) As Single

        Conv_mmH202mb = d_Temp * 0.0980665
    End Function

    ''' <summary>
    ''' 0.0353146667 cubic feet per litre; Conv_CF2L uses the reciprocal, 28.3168.
    ''' </summary>
    Public Function Conv_L2CF(ByVal d_temp) As Double
        Conv_L2CF = d_temp * 0.0353146667
    End Function

    ''' <summary>
    ''' 3.2808399 ft per metre; Conv_ft2m divides by the same factor.
    ''' </summary>
    Public Function Conv_m2ft(ByVal d_temp) As Single
        Conv_m2ft = d_temp * 3.2808399
    End Function

    Public Function Conv_ft2m(ByVal d_temp) As Single
        Conv_ft2m = d_temp / 3.2808399
    End Function
    Public Function Conv_in2mm(ByVal d_Temp) As Single
        Conv_in2mm = d_Temp * 25.4
    End Function
    Public Function Conv_in2cm(ByVal d_Temp) As Single
        Dim iTemp As Single
        iTemp = d_Temp * 2.54
        Conv_in2cm = iTemp

    End Function
    Public Function Conv_in2m(ByVal d_Temp) As Single
        Dim iTemp As Single
        iTemp = d_Temp * 0.0254
        Conv_in2m = iTemp
    End Function
    Public Function Conv_m2in(ByVal d_Temp) As Single
        Dim iTemp As Single
        iTemp = d_Temp / 0.0254
        Conv_m2in = iTemp

    End Function
    Public Function Conv_mm2in(ByVal d_Temp) As Single
        Dim iTemp As Single
        iTemp = d_Temp / 25.4
        Conv_mm2in = iTemp
    End Function
    Public Function Conv_cm2in(ByVal d_Temp) As Single
        Dim iTemp As Single
        iTemp = d_Temp / 2.54
        Conv_cm2in = iTemp
    End Function
    ''' <summary>
    ''' Computes the same result as Conv_m2in.
    ''' </summary>
    Public Function Conv_m2inch(ByVal d_Temp) As Single
        Dim iTemp As Single
        iTemp = d_Temp / 0.0254
        Conv_m2inch = iTemp
    End Function
    ''' <summary>
    ''' 212 F gives (212 - 32) * 5 / 9 = 100 C.
    ''' </summary>
    Public Function Conv_F2C(ByVal fTempF) As Single
        'Conversion formula C = 5/9 (°F – 32)
        fTempF = fTempF - 32
        Dim dTempC As Double
        dTempC = fTempF * 5.0 / 9.0
        Conv_F2C = CSng(dTempC)
    End Function


    ''' <summary>
    ''' Undoes Conv_F2C: 100 gives 212.
    ''' </summary>
    Public Function Conv_C2F(ByVal fTempC) As Single
        'Conversion formula (°C × 9/5) + 32 = °F
        Conv_C2F = (fTempC * 9.0 / 5.0) + 32
    End Function

    ''' <summary>
    ''' Adds d_KELVIN; Conv_K2C subtracts it, so the two undo each other.
    ''' </summary>
    Public Function Conv_2Abs0(ByVal fTempC) As Single
        Conv_2Abs0 = fTempC + d_KELVIN
    End Function

    Public Function Conv_K2C(ByVal fTempC) As Single
        Conv_K2C = fTempC - d_KELVIN
    End Function
    ''' <summary>
    ''' 35.314456 cubic feet per cubic metre.
    ''' </summary>
    Public Function Conv_m3_2_CF(ByVal f_Temp) As Double
        Conv_m3_2_CF = f_Temp * 35.314456
    End Function
    Public Function Conv_CF2L(ByVal f_Temp) As Double
        Conv_CF2L = f_Temp * 28.3168
    End Function


    ''' <summary>
    ''' Writes the default alarm entries into Gs_Run_Profile, each as five comma-separated fields.
    ''' The TC thresholds in Alarm_Default_English are these limits in the other scale, rounded.
    ''' Filter 106 and 134 here give 222.8 and 273.2 through Conv_C2F and are stored there as 223
    ''' and 273.
    ''' </summary>
    Public Sub Alarm_Default_Metrics()
        Gs_Run_Profile(PRO_ALARM_FLOW) = "50,0,20,10,DISABLE"
        Gs_Run_Profile(PRO_ALARM_VAC) = "0,250,15,15,DISABLE"
        Gs_Run_Profile(PRO_ALARM_DELTA_P) = "0,1000,15,15,DISABLE"
        Gs_Run_Profile(PRO_ALARM_DELTA_H) = "0,1200,15,15,DISABLE"
        Gs_Run_Profile(PRO_ALARM_TC_STACK) = "95,120,15,15,DISABLE"
        Gs_Run_Profile(PRO_ALARM_TC_PROBE) = "95,120,15,15,DISABLE"
        Gs_Run_Profile(PRO_ALARM_TC_HOTBOX) = "107,120,15,15,DISABLE"
        Gs_Run_Profile(PRO_ALARM_TC_FILTER) = "106,134,15,15,DISABLE"
        Gs_Run_Profile(PRO_ALARM_TC_IMPINGER) = "16,19,15,15,DISABLE"
        Gs_Run_Profile(PRO_ALARM_TC_SAMPLELINE) = "50,70,15,15,DISABLE"
        Gs_Run_Profile(PRO_ALARM_TC_DGM) = "32,38,15,15,DISABLE"
        Gs_Run_Profile(PRO_ALARM_INTERNAL) = "1,50,15,15,DISABLE"
        Gs_Run_Profile(PRO_ALARM_WATER) = "0,0,0,0,0Pause Test"
        Gs_Run_Profile(PRO_ALARMS_MASTER) = "0,0,0,0,DISABLE"

        Gs_Run_Profile(PRO_ALARMS_TBD_1) = "0,0,0,0,0"
        Gs_Run_Profile(PRO_ALARMS_TBD_2) = "0,0,0,0,0"
        Gs_Run_Profile(PRO_ALARMS_TBD_3) = "0,0,0,0,0"
        Gs_Run_Profile(PRO_ALARMS_TBD_4) = "0,0,0,0,0"
        ' The first field is 1 here and 0 in Alarm_Default_English.
        Gs_Run_Profile(PRO_ALARMS_TC_UNIT) = "1,0,0,0,0"

        Gs_Run_Profile(PRO_ALARMS_AUDIBLE_ENABLE) = "0,0,0,0,DISABLE"


    End Sub

    ''' <summary>
    ''' Sets the same entries as Alarm_Default_Metrics with English-unit limits. PRO_ALARMS_MASTER
    ''' is left blank here, and PRO_ALARMS_TBD_1 gets DISABLE in its fifth field.
    ''' </summary>
    Public Sub Alarm_Default_English()
        Gs_Run_Profile(PRO_ALARM_FLOW) = "50,0,20,10,DISABLE"
        Gs_Run_Profile(PRO_ALARM_VAC) = "0,100,15,15,DISABLE"
        Gs_Run_Profile(PRO_ALARM_DELTA_P) = "0,40,15,15,DISABLE"
        Gs_Run_Profile(PRO_ALARM_DELTA_H) = "0,50,15,15,DISABLE"
        Gs_Run_Profile(PRO_ALARM_TC_STACK) = "200,250,15,15,DISABLE"
        Gs_Run_Profile(PRO_ALARM_TC_PROBE) = "200,250,15,15,DISABLE"
        Gs_Run_Profile(PRO_ALARM_TC_HOTBOX) = "225,250,15,15,DISABLE"
        Gs_Run_Profile(PRO_ALARM_TC_FILTER) = "223,273,15,15,DISABLE"
        Gs_Run_Profile(PRO_ALARM_TC_IMPINGER) = "60,66,15,15,DISABLE"
        Gs_Run_Profile(PRO_ALARM_TC_SAMPLELINE) = "120,160,15,15,DISABLE"
        Gs_Run_Profile(PRO_ALARM_TC_DGM) = "90,100,15,15,DISABLE"
        Gs_Run_Profile(PRO_ALARM_INTERNAL) = "33,120,15,15,DISABLE"
        Gs_Run_Profile(PRO_ALARM_WATER) = "0,0,0,0,0Pause Test"

        Gs_Run_Profile(PRO_ALARMS_MASTER) = ""
        Gs_Run_Profile(PRO_ALARMS_TBD_1) = "0,0,0,0,DISABLE"
        Gs_Run_Profile(PRO_ALARMS_TBD_2) = "0,0,0,0,0"
        Gs_Run_Profile(PRO_ALARMS_TBD_3) = "0,0,0,0,0"
        Gs_Run_Profile(PRO_ALARMS_TBD_4) = "0,0,0,0,0"
        Gs_Run_Profile(PRO_ALARMS_TC_UNIT) = "0,0,0,0,0"
        Gs_Run_Profile(PRO_ALARMS_AUDIBLE_ENABLE) = "0,0,0,0,DISABLE"
    End Sub

    ''' <summary>
    ''' Checks the file with File_Validation_Result, then returns "1" when it was loaded and "0"
    ''' otherwise. On success Gs_Audit_File_Line holds every line, Gi_Audit_File_Line_Count their
    ''' number and Gs_Pre_Console_Audit the whole text. The ByRef arguments get the last line
    ''' holding Gs_VOL_ALREADY_STD, the version and the unit system. b_Local_English_Units keeps the
    ''' caller's value when no line contains a degree sign.
    ''' </summary>
    Public Function Get_Audit_File(ByVal sFileName As String, ByRef sAlready_Std As String, ByRef sVersion As String, ByRef b_Local_English_Units As Boolean) As String
        Dim b_Abort As Boolean = False
        Dim bFirstLine As Boolean = True
        Dim s_MatchID As String

        s_MatchID = File_Validation_Result(sFileName)

        sAlready_Std = ""
        sVersion = ""
        ' "NO" means the key did not match, and the user may still load the file. "YES" and any
        ' other result go on without asking.
        If s_MatchID = "NO" Then

            If (MsgBoxResult.No = MsgBox("Validation String Fail...do you want to continue anyway?", MsgBoxStyle.YesNo)) Then
                b_Abort = True
            End If
        End If
        If s_MatchID = "NO VALIDATION STRING" Then
            MsgBox("ERROR: No Validation String in the FILE:" & sFileName)
            b_Abort = True
        End If
        If s_MatchID = "UNABLE TO READ FILE" Then
            MsgBox("ERROR: Unable to read FILE:" & sFileName)
            b_Abort = True
        End If
        If (b_Abort) Then
            Return "0"
        End If

        ' Lines are stored from index 0; a file with more lines than Gs_Audit_File_Line can hold
        ' throws and ends in the Catch below.
        Gi_Audit_File_Line_Count = 0
        Dim objReader As StreamReader = Nothing
        Try
            objReader = New StreamReader(sFileName)
            Do While objReader.EndOfStream <> True

                Gs_Audit_File_Line(Gi_Audit_File_Line_Count) = objReader.ReadLine
                If (InStr(Gs_Audit_File_Line(Gi_Audit_File_Line_Count), Gs_VOL_ALREADY_STD)) Then
                    sAlready_Std = Gs_Audit_File_Line(Gi_Audit_File_Line_Count)
                End If


                ' InStr's position And True (-1) is nonzero exactly when the sign is present. Only
                ' the first line with a degree sign decides, and F right after the sign means
                ' English units.
                If (InStr(Gs_Audit_File_Line(Gi_Audit_File_Line_Count), "°") And bFirstLine) Then
                    bFirstLine = False
                    If (Mid(Gs_Audit_File_Line(Gi_Audit_File_Line_Count), InStr(Gs_Audit_File_Line(Gi_Audit_File_Line_Count), "°") + 1, 1)) = "F" Then
                        b_Local_English_Units = True
                    Else
                        b_Local_English_Units = False
                    End If
                End If

                Gi_Audit_File_Line_Count = Gi_Audit_File_Line_Count + 1

            Loop
            objReader.Close()

            ' The file is opened a second time to keep its complete text as well.
            objReader = New StreamReader(sFileName)
            Gs_Pre_Console_Audit = objReader.ReadToEnd
            objReader.Close()

        Catch ex As Exception
            If objReader IsNot Nothing Then objReader.Close()
            MsgBox("ERROR: Unable to read FILE:" & sFileName)
            Return "0"
        End Try

        ' CSV member 1 of the first line must contain the audit header; member 3 is taken as the
        ' version.
        Dim sTemp As String = Get_CSV_Member(Gs_Audit_File_Line(0), 1)
        If (InStr(sTemp, "--- XC-5000 Audit File ---") = 0) Then
            MsgBox("ERROR: This is not a valid XC-5000 Audit File: " & sFileName)
            Return "0"
        End If
        sVersion = Get_CSV_Member(Gs_Audit_File_Line(0), 3)


        Return "1"
    End Function


    ''' <summary>
    ''' Rounds seconds to the nearest minute, then splits hours and minutes: 5430 s gives 91 min and
    ''' "1h 31m".
    ''' </summary>
    Public Function Format4HHMM(ByVal iTemp_in_Seconds) As String
        iTemp_in_Seconds = Int((CSng(iTemp_in_Seconds) / 60.0) + 0.5)

        Dim iHr As Integer = Int(iTemp_in_Seconds / 60)
        Dim iMin As Integer = Int(iTemp_in_Seconds Mod 60)
        Format4HHMM = iHr & "h " & iMin & "m"
    End Function
    ''' <summary>
    ''' Splits a date-time string at one space and swaps the halves as "right - left", where the
    ''' left half keeps its trailing space. Metric text splits at its first space, so "AAA BBB"
    ''' gives "BBB - AAA ". English text from Gs_DT_String splits at the second space found from two
    ''' characters past the first one: "P QQ R S T" gives "S T - P QQ R ".
    ''' </summary>
    Public Function Get_Display_DT() As String
        Dim SS As String
        Dim ii As Integer
        Dim icount As Integer = 0
        Dim sTemp As String
        If (Gb_English_Unit) Then
            sTemp = Gs_DT_String
        Else
            sTemp = Get_Proper_Date_Time_String()
        End If
        Dim ilen As Integer = Len(sTemp)
        Dim iStart As Integer = InStr(sTemp, " ")
        If (Gb_English_Unit) Then

            'Get past 2 blanks .... english has 2 more chars
            iStart = iStart + 2
            ' If fewer than two spaces follow, iStart stays two past the first space.
            For ii = iStart To ilen
                If (Mid(sTemp, ii, 1) = " ") Then
                    icount += 1
                    If (icount = 2) Then
                        iStart = ii
                        Exit For
                    End If
                End If
            Next
        End If

        ' Any error returns "" instead.
        Try
            SS = Left(sTemp, iStart)
            SS = Trim(Right(sTemp, Len(sTemp) - iStart)) + " - " + SS
            Return (SS)
        Catch
        End Try
        Return ""
    End Function

    '==========================================================================================
    ' Console audit (Audit, Audit_Print, Pre_Console_Audit)
    '==========================================================================================

    ''' <summary>
    ''' Zeroes the console's dry gas meter volume; the Audit timer repeats it until the volume
    ''' reads zero.
    ''' </summary>
    Public Sub Clr_DGM_Encoder()
        Gs_TX_Queue(Gi_Q_CMD_ZERO_DGM) = Gc_CMD_ZERO_DGM & "0000"
    End Sub

    ''' <summary>
    ''' Gives the console the Delta H (mm H2O) its own flow control is to hold, sent in tenths of a
    ''' mm: 12 gives "h0120". 0 sends "h0000", which ends it and hands the valves back to the PC.
    ''' </summary>
    Public Sub Manual_Flow(ByVal iDel_H_Target As Integer)
        ' Format pads to four digits but does not cut, so targets above 999 give five or more
        ' digits.
        Gs_TX_Queue(Gi_Q_CMD_SET_MANUAL_DEL_H_TARGET) = Gc_CMD_SET_MANUAL_DEL_H_TARGET & Format(iDel_H_Target * 10, "0000")
    End Sub

    ''' <summary>
    ''' Stands for a line break of the audit notes in the audit file, where the notes take one line.
    ''' </summary>
    Public Const Gs_NOTES_NEW_LINE As String = "<CR>"

    ''' <summary>
    ''' Puts the audit notes on one line of the audit file: line breaks become Gs_NOTES_NEW_LINE and
    ''' tabs (part of the cell delimiter) become spaces.
    ''' </summary>
    Public Function format_notes(ByVal sNotes As String) As String
        ' CRLF is replaced first so the pair turns into one marker, not two: a, CRLF, b, CR, c
        ' gives a<CR>b<CR>c. Appending "" turns Nothing into an empty string.
        sNotes = Replace(Replace(Replace(sNotes & "", vbCrLf, Gs_NOTES_NEW_LINE), vbCr, Gs_NOTES_NEW_LINE), vbLf, Gs_NOTES_NEW_LINE)
        Return Replace(sNotes, vbTab, " ")
    End Function

    ''' <summary>
    ''' The notes of an audit file line as format_notes wrote them between quotes, line breaks
    ''' restored; "" when the line holds no quoted text.
    ''' </summary>
    Public Function Extract_Audit_Notes(ByVal sLine As String) As String
        ' The first and last double quote bound the notes, so quotes inside the notes survive;
        ' fewer than two quotes give "". Any literal <CR> typed in the notes also comes back as a
        ' line break.
        Dim iFirst As Integer = InStr(sLine, Chr(34))
        Dim iLast As Integer = InStrRev(sLine & "", Chr(34))
        If iLast <= iFirst Then Return ""
        Return Replace(Mid(sLine, iFirst + 1, iLast - iFirst - 1), Gs_NOTES_NEW_LINE, vbCrLf)
    End Function

    ''' <summary>
    ''' Checksum of sText from character iStart + 1 on, iLen characters (0 = to the end): the
    ''' CRC-16 of its UTF-8 bytes as five digits between apostrophes, e.g. "'04711'".
    ''' </summary>
    Public Function Get_Validation_String(ByVal sText As String, ByVal iStart As Integer, ByVal iLen As Integer) As String
        ' iStart is a zero-based offset, hence the +1 for the one-based Mid. The CRC routine is
        ' given the last byte index, not the byte count.
        If iLen = 0 Then iLen = Len(sText) - iStart
        Dim byData() As Byte = System.Text.Encoding.UTF8.GetBytes(Mid(sText & "", iStart + 1, iLen))
        ' Five digits cover any 16-bit value up to 65535.
        Return "'" & Format(Calculate_CRC16(byData, byData.Length - 1), "00000") & "'"
    End Function

    ''' <summary>
    ''' Mode "G" makes the stored key from the digits of the validation steps: each digit, moved on
    ''' by its place, becomes a letter A to J ("0123" gives "ACEG"). Other modes return sKey.
    ''' </summary>
    Public Function Get_Val_Key(ByVal sKey As String, ByVal sMode As String) As String
        Dim sOut As String = ""
        If sMode <> "G" Then Return sKey
        For i = 1 To Len(sKey)
            ' Mod binds tighter than +, so each letter is A plus (digit + place - 1) mod 10. "99"
            ' gives J then A, and Val of a non-digit is 0.
            sOut = sOut & Chr(65 + (Val(Mid(sKey, i, 1)) + i - 1) Mod 10)
        Next
        Return sOut
    End Function

    ''' <summary>
    ''' The validation key of an audit file's text (all that comes before its "'File Validation
    ''' String:'," line), as Save_Audit writes it and File_Validation_Result checks it.
    ''' </summary>
    Public Function Get_Audit_File_Key(ByVal sTemp2 As String) As String
        Dim sValidationString As String
        Dim sValidationKey As String
        Dim sTempHolder As String
        Dim sTemp3 As String
        Dim sTemp4 As String
        Dim byTemp1, byTemp2, byTemp3, byTemp4 As Byte

        'Get validation string and drop its last character
        sValidationString = Get_Validation_String(sTemp2, 0, 0)
        sValidationString = Strings.Left(sValidationString, Len(sValidationString) - 1)
        ' The new last character must be a digit, because its value becomes the shift offset.
        ' A character below '0' makes CByte overflow, which Save_Audit reports as a save error.
        byTemp1 = CByte(AscW(Strings.Right(sValidationString, 1)) - &H30)

        ' Each digit of the CRC text between the leading apostrophe and the offset digit is
        ' shifted by the offset, wrapping past 9. For "'04711'" the offset is 1, and 0471 turns
        ' into 1582.
        sTempHolder = ""
        'Add the rest of the string to the validation string
        For j = 2 To Len(sValidationString) - 1
            byTemp2 = CByte(AscW(Mid$(sValidationString, j, 1)))
            byTemp3 = &H30
            byTemp4 = CByte(byTemp2 - byTemp3)
            byTemp4 = CByte(byTemp4 + byTemp1)
            If byTemp4 > 9 Then byTemp4 = CByte(byTemp4 - &HA)

            sTempHolder = sTempHolder & CStr(byTemp4)
        Next j

        ' Two more checksums chain on the shifted digits: the CRC of 1582, then the CRC of that
        ' result, each without apostrophes.
        sTemp3 = No_Quote(Get_Validation_String(sTempHolder, 0, 0))
        sTemp4 = No_Quote(Get_Validation_String(sTemp3, 0, 0))
        ' The key order is second CRC, first CRC, shifted digits, then offset. With five-digit
        ' CRCs and "'04711'" that is 5+5+4+1 = 15 digits, then mapped to letters.
        sValidationKey = (sTemp4 & sTemp3 & sTempHolder & byTemp1)
        sValidationKey = Get_Val_Key(sValidationKey, "G")
        Return sValidationKey
    End Function

    'Strips quote from string
    Public Function No_Quote(ByVal sTemp As Object) As String

        ' Only apostrophes are removed, which unwraps Get_Validation_String results; double quotes
        ' stay. Nothing has length 0 and gives "".
        Dim sTempHolder As String = ""

        For i = 1 To Len(sTemp)
            If Mid(sTemp, i, 1) <> "'" Then

                sTempHolder = sTempHolder & Mid(sTemp, i, 1)

            End If
        Next i

        No_Quote = sTempHolder

    End Function

    ''' <summary>
    ''' Checks an audit file against the key Save_Audit wrote at its end: "YES" when it matches,
    ''' "NO" when the text was changed, else "NO VALIDATION STRING" or "UNABLE TO READ FILE".
    ''' </summary>
    Public Function File_Validation_Result(ByVal sFileName As String) As String
        Const sMARK As String = "'File Validation String:',"
        Dim sText As String
        Try
            sText = File.ReadAllText(sFileName)
        Catch ex As Exception
            Return "UNABLE TO READ FILE"
        End Try
        ' The last marker counts, so an earlier copy of the marker text is just part of the
        ' checked content. The key is built from everything before it and must equal the trimmed
        ' rest of the file, in apostrophes.
        Dim iPos As Integer = InStrRev(sText, sMARK)
        If iPos = 0 Then Return "NO VALIDATION STRING"
        If Trim(Mid(sText, iPos + Len(sMARK))) = "'" & Get_Audit_File_Key(Strings.Left(sText, iPos - 1)) & "'" Then Return "YES"
        Return "NO"
    End Function

    ''' <summary>
    ''' Draws a control, then its visible children in turn (Mono's DrawToBitmap leaves them out),
    ''' into bm at x, y.
    ''' </summary>
    Public Sub Draw_To_Bitmap(ByVal c As Control, ByVal bm As Bitmap, ByVal x As Integer, ByVal y As Integer)
        ' Draws c at its own size, placed at x, y.
        c.DrawToBitmap(bm, New Rectangle(x, y, c.Width, c.Height))
        ' Index 0 is the front of WinForms z-order, so walking backwards paints the front-most
        ' child last, on top. Each child lands at the parent's offset plus its Left and Top, and
        ' recursion handles deeper levels. Hidden children and their subtrees are skipped.
        For i As Integer = c.Controls.Count - 1 To 0 Step -1
            If c.Controls(i).Visible Then Draw_To_Bitmap(c.Controls(i), bm, x + c.Controls(i).Left, y + c.Controls(i).Top)
        Next
    End Sub

End Module
