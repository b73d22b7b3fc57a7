' Builds a tagged text block that says where each value of a 201A sampling run goes in a two-sheet
' layout, and returns it without writing it anywhere. Get_201a_Values reads the passed run
' profile, the global Gs_Run_Profile, calibration values, the per-point table sSD_Data and the
' Gs_201a_ run arrays. It appends one record per cell: "->Label", a column letter, a row number,
' the value, the quoted fore and back colors, and a sheet number of 1 or 2. START and END marker
' lines frame the records, and the point count (ports times points) sets how many times each
' per-point loop runs.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.IO.Ports

Partial Public Class WelteTra
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Most fields are read from sRun_Profile through Get_Content_In_Profile, but several are read
    ''' straight from Gs_Run_Profile, so the export is only consistent when both describe the same
    ''' run.
    ''' </summary>
    Function Get_201a_Values(ByVal sRun_Profile As Object) As String
        Dim dDel_H_Abs_AVG As Double = 0
        Dim sTempString As String
        Dim del_H_absl As Double

        Dim iNum_of_Pts As Integer

        Dim sCBF As String = ""
        Dim sCFF As String = ""

        ' The banner and START marker open the block, and the END marker appended just before the
        ' return closes it, so a reader can find the records between the two markers.
        sTempString = "=================================================================" & vbNewLine
        sTempString = sTempString & "EXPORT DATA FOR 201A" & vbNewLine
        sTempString = sTempString & "=================================================================" & vbNewLine
        sTempString = sTempString & "---[ EXPORT DATA FOR 201A START ]---" & vbNewLine

        ' Both color suffixes are built once and appended to every record, each wrapped in double
        ' quotes after a tab-comma, so every record ends with the fore color, the back color and
        ' then the sheet number.
        sCFF = vbTab & "," & Chr(34) & Gs_201a_Export_Fore_Color & Chr(34)
        sCBF = vbTab & "," & Chr(34) & Gs_201a_Export_Back_Color & Chr(34)

        ' Val turns an empty or non-numeric profile entry into 0, which makes every per-point loop
        ' below run zero times. Example: 4 ports and 6 points give 24 points.
        iNum_of_Pts = CInt(Val(Get_Content_In_Profile(PRO_PORTS_USE, sRun_Profile))) * CInt(Val(Get_Content_In_Profile(PRO_POINTS_USE, sRun_Profile)))

        ' The calibration string is loaded before the five Gi_Calibration_Val_ reads that follow.
        Call Load_All_Cal_Values_From_String(Gs_Cal_String)

        ' Each pair forms one value as high times 10000 plus low, divided by 100000, and the five
        ' values are averaged after the last one. Example: high 1 and low 8500 give (10000 + 8500)
        ' / 100000 = 0.185. The same average is exported twice, at sheet 1 I27 and sheet 2 G10.
        dDel_H_Abs_AVG += (Val(Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_ABS_H_1) * 10000) + Val(Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_ABS_L_1))) / 100000     'Delta H@ 1
        dDel_H_Abs_AVG += (Val(Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_ABS_H_2) * 10000) + Val(Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_ABS_L_2))) / 100000     'Delta H@ 2
        dDel_H_Abs_AVG += (Val(Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_ABS_H_3) * 10000) + Val(Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_ABS_L_3))) / 100000     'Delta H@ 3
        dDel_H_Abs_AVG += (Val(Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_ABS_H_4) * 10000) + Val(Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_ABS_L_4))) / 100000     'Delta H@ 4
        dDel_H_Abs_AVG += (Val(Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_ABS_H_5) * 10000) + Val(Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_ABS_L_5))) / 100000     'Delta H@ 5
        dDel_H_Abs_AVG = dDel_H_Abs_AVG / 5

        ' This is the first record in the layout: it puts the quoted text IMPORT COLOR at column
        ' N, row 7 of sheet 1.
        sTempString = sTempString & "->Import Color_1" & vbTab & "," & "N" & vbTab & "," & "7" & vbTab & "," & Chr(34) & "IMPORT COLOR" & Chr(34) & sCFF & sCBF & vbTab & "," & "1" & vbCrLf
        Dim i As Integer, j As Integer, k As Integer
        Dim m As Integer, l As Integer, n As Integer
        Dim o As Double
        Dim oo As Integer

        Dim r As Integer


        ' Only the exact value "C" takes the circular branch, which writes one diameter at E8 as
        ' the LFW distance minus the LNW distance (48.5 − 4.5 = 44). Any other value, including
        ' empty, writes the raw width and depth entries at H8 and H9.
        If Get_Content_In_Profile(PRO_STACK_GEOMETRY, sRun_Profile) = "C" Then
            o = Val(Get_Content_In_Profile(PRO_DIST_LFW, sRun_Profile)) - Val(Get_Content_In_Profile(PRO_DIST_LNW, sRun_Profile))
            sTempString = sTempString & "->Diameter of Stack:" & vbTab & "," & "E" & vbTab & "," & "8" & vbTab & "," & Format4Three(o) & sCFF & sCBF & vbTab & "," & "1" & vbCrLf
        Else
            sTempString = sTempString & "->Width:" & vbTab & "," & "H" & vbTab & "," & "8" & vbTab & "," & Get_Content_In_Profile(PRO_DIST_LW, sRun_Profile) & sCFF & sCBF & vbTab & "," & "1" & vbCrLf
            sTempString = sTempString & "->Depth:" & vbTab & "," & "H" & vbTab & "," & "9" & vbTab & "," & Get_Content_In_Profile(PRO_DIST_LFW, sRun_Profile) & sCFF & sCBF & vbTab & "," & "1" & vbCrLf

        End If

        sTempString = sTempString & "->CO2:" & vbTab & "," & "I" & vbTab & "," & "21" & vbTab & "," & Get_Content_In_Profile(PRO_CO2, sRun_Profile) & sCFF & sCBF & vbTab & "," & "1" & vbCrLf
        sTempString = sTempString & "->O2:" & vbTab & "," & "I" & vbTab & "," & "22" & vbTab & "," & Get_Content_In_Profile(PRO_O2, sRun_Profile) & sCFF & sCBF & vbTab & "," & "1" & vbCrLf
        ' Bws is multiplied by 100 before export, so a stored 0.085 is written as 8.5; the sheet 2
        ' Bws record repeats the same scaling.
        sTempString = sTempString & "->Bws:" & vbTab & "," & "I" & vbTab & "," & "23" & vbTab & "," & (Val(Get_Content_In_Profile(PRO_NOZZLE_BWS, sRun_Profile)) * 100) & sCFF & sCBF & vbTab & "," & "1" & vbCrLf

        sTempString = sTempString & "->Pbar:" & vbTab & "," & "I" & vbTab & "," & "24" & vbTab & "," & Get_Content_In_Profile(PRO_P_BAR, sRun_Profile) & sCFF & sCBF & vbTab & "," & "1" & vbCrLf
        sTempString = sTempString & "->Pg Static:" & vbTab & "," & "I" & vbTab & "," & "25" & vbTab & "," & Get_Content_In_Profile(PRO_PG_STATIC, sRun_Profile) & sCFF & sCBF & vbTab & "," & "1" & vbCrLf
        sTempString = sTempString & "->Pitot Coeff.:" & vbTab & "," & "I" & vbTab & "," & "26" & vbTab & "," & Get_Content_In_Profile(PRO_CP, sRun_Profile) & sCFF & sCBF & vbTab & "," & "1" & vbCrLf

        sTempString = sTempString & "->Meter dH@:" & vbTab & "," & "I" & vbTab & "," & "27" & vbTab & "," & Format4Four(dDel_H_Abs_AVG) & sCFF & sCBF & vbTab & "," & "1" & vbCrLf
        sTempString = sTempString & "->Meter Temp.:" & vbTab & "," & "I" & vbTab & "," & "28" & vbTab & "," & Get_Content_In_Profile(PRO_NATIVE_201A_METER_TEMP_USED, sRun_Profile) & sCFF & sCBF & vbTab & "," & "1" & vbCrLf
        sTempString = sTempString & "->Number of Points:" & vbTab & "," & "I" & vbTab & "," & "29" & vbTab & "," & iNum_of_Pts & sCFF & sCBF & vbTab & "," & "1" & vbCrLf
        sTempString = sTempString & "->Desired Run Time:" & vbTab & "," & "I" & vbTab & "," & "30" & vbTab & "," & Get_Content_In_Profile(PRO_201A_ESTIMATE_RUN_TIME, sRun_Profile) & sCFF & sCBF & vbTab & "," & "1" & vbCrLf

        ' Replace inserts the point number before the colon, so point 3 gets the label "->Pre-Test
        ' Dp3:" at row 26 (i + 23). Each point's profile entry sits at PRO_DEL_P_TP1 + (i − 1).
        ' Part 1 of that entry goes to column D here, and part 2 goes to column E in the next
        ' loop.
        For i = 1 To iNum_of_Pts
            sTempString = sTempString & ("->Pre-Test Dp:" & vbTab & "," & "D" & vbTab & ",").Replace(":", i & ":") & i + 23 & SEP & Extract_Dp_n_Temperature_Val_(Get_Content_In_Profile(PRO_DEL_P_TP1 + (i - 1), sRun_Profile), 1) & sCFF & sCBF & vbTab & "," & "1" & vbCrLf

        Next

        For i = 1 To iNum_of_Pts
            sTempString = sTempString & ("->Pre-Test Temperature:" & vbTab & "," & "E" & vbTab & ",").Replace(":", i & ":") & i + 23 & SEP & Extract_Dp_n_Temperature_Val_(Get_Content_In_Profile(PRO_DEL_P_TP1 + (i - 1), sRun_Profile), 2) & sCFF & sCBF & vbTab & "," & "1" & vbCrLf

        Next

        ' Measured rows start at 75 (k + 74). The first column of sSD_Data is divided by 100 and
        ' squared, so 250 becomes 2.5² = 6.25. In English units the result is converted with
        ' Conv_mm2in before formatting. Any exception, such as a non-numeric cell or a missing
        ' row, skips only that point's record.
        For k = 1 To iNum_of_Pts
            Try
                If Gb_English_Unit = True Then
                    sTempString = sTempString & ("->Actual Dp:" & vbTab & "," & "C" & vbTab & ",").Replace(":", k & ":") & k + 74 & SEP & Format4Two(Conv_mm2in(((((sSD_Data(k - 1, 0) / 100) ^ 2))))) & sCFF & sCBF & vbTab & "," & "1" & vbCrLf
                Else
                    sTempString = sTempString & ("->Actual Dp:" & vbTab & "," & "C" & vbTab & ",").Replace(":", k & ":") & k + 74 & SEP & Format4One((((sSD_Data(k - 1, 0) / 100) ^ 2))) & sCFF & sCBF & vbTab & "," & "1" & vbCrLf

                End If
            Catch ex As Exception

            End Try
        Next

        ' The third column of sSD_Data is read as tenths offset by 40, so 650 becomes 65 − 40 =
        ' 25; English units pass that through Conv_C2F. Adding 0.5 before Int rounds to the
        ' nearest whole degree, so 25.5 becomes 26. As in the Dp loop, an exception skips only
        ' that point.
        For l = 1 To iNum_of_Pts
            Try
                If Gb_English_Unit = True Then
                    sTempString = sTempString & ("->Actual Temperature:" & vbTab & "," & "J" & vbTab & ",").Replace(":", l & ":") & l + 74 & SEP & Int(Val(Conv_C2F(Val(sSD_Data(l - 1, 2)) / 10 - 40) + 0.5)) & sCFF & sCBF & vbTab & "," & "1" & vbCrLf
                Else
                    sTempString = sTempString & ("->Actual Temperature:" & vbTab & "," & "J" & vbTab & ",").Replace(":", l & ":") & l + 74 & SEP & Int(Val(Val(sSD_Data(l - 1, 2)) / 10 - 40 + 0.5)) & sCFF & sCBF & vbTab & "," & "1" & vbCrLf
                End If
            Catch ex As Exception

            End Try
        Next

        ' Points whose second column is not numeric get no minute or second record. The seconds
        ' are split so that 135 gives Int(135 / 60) = 2 minutes in column G and 135 Mod 60 = 15
        ' seconds in column H, both on row m + 74.
        For m = 1 To iNum_of_Pts
            If Is_a_Number(sSD_Data(m - 1, 1)) Then
                oo = Val(sSD_Data(m - 1, 1))
                sTempString = sTempString & ("->Actual Dwell_Time_Min:" & vbTab & "," & "G" & vbTab & ",").Replace(":", m & ":") & m + 74 & SEP & Int(Val(oo / 60)) & sCFF & sCBF & vbTab & "," & "1" & vbCrLf
                sTempString = sTempString & ("->Actual Dwell_Time_Sec:" & vbTab & "," & "H" & vbTab & ",").Replace(":", m & ":") & m + 74 & SEP & Int(Val((oo Mod 60))) & sCFF & sCBF & vbTab & "," & "1" & vbCrLf

            End If
        Next

        ' Rows start at 24, one row per port-and-point pair with ports as the outer loop. For
        ' example, 2 ports × 3 points fill rows 24–29: port 1 points 1–3, then port 2 points 1–3.
        ' The counts come from Gs_Run_Profile rather than sRun_Profile, so this grid has
        ' iNum_of_Pts rows only when both profiles agree.
        r = 24
        For n = 1 To Val(Gs_Run_Profile(PRO_PORTS_USE))
            For j = 1 To Val(Gs_Run_Profile(PRO_POINTS_USE))
                sTempString = sTempString & ("->Port_Number:" & vbTab & "," & "B" & vbTab & ",").Replace(":", n & ":") & r & SEP & n & sCFF & sCBF & vbTab & "," & "1" & vbCrLf
                sTempString = sTempString & ("->Point_Number:" & vbTab & "," & "C" & vbTab & ",").Replace(":", j & ":") & r & SEP & j & sCFF & sCBF & vbTab & "," & "1" & vbCrLf
                r = r + 1

            Next
        Next

        ' H140 and K140 both receive the formatted nozzle value, while J140 holds the literal
        ' caption "Nozzle Used:".
        sTempString = sTempString & "->Nozzle Size:" & vbTab & "," & "H" & vbTab & "," & "140" & vbTab & "," & Format4Three(Gs_Run_Profile(PRO_NOZZLE_USED)) & sCFF & sCBF & vbTab & "," & "1" & vbCrLf
        sTempString = sTempString & "->Nozzle Title:" & vbTab & "," & "J" & vbTab & "," & "140" & vbTab & "," & "Nozzle Used:" & sCFF & sCBF & vbTab & "," & "1" & vbCrLf
        sTempString = sTempString & "->Nozzle Used:" & vbTab & "," & "K" & vbTab & "," & "140" & vbTab & "," & Format4Three(Gs_Run_Profile(PRO_NOZZLE_USED)) & sCFF & sCBF & vbTab & "," & "1" & vbCrLf

        Dim PM As String
        PM = Trim(Gs_Run_Profile(PRO_201A_PM_TYPE))
        ' Drops the first two characters of the trimmed value. If the value is shorter than two
        ' characters, the result is empty.
        PM = VB.Right(PM, Math.Max(0, Len(PM) - 2))

        ' The shortened PM value is written to two cells, S48 and T51.
        sTempString = sTempString & "->PM:" & vbTab & "," & "S" & vbTab & "," & "48" & vbTab & "," & PM & sCFF & sCBF & vbTab & "," & "1" & vbCrLf
        sTempString = sTempString & "->PM:" & vbTab & "," & "T" & vbTab & "," & "51" & vbTab & "," & PM & sCFF & sCBF & vbTab & "," & "1" & vbCrLf

        ' Records from here on carry sheet number 2. S6 gets an empty quoted string and R6 gets
        ' the IMPORT COLOR text.
        sTempString = sTempString & "->Import Color_2_" & vbTab & "," & "S" & vbTab & "," & "6" & vbTab & "," & Chr(34) & Chr(34) & sCFF & sCBF & vbTab & "," & "2" & vbCrLf
        sTempString = sTempString & "->Import Color_2" & vbTab & "," & "R" & vbTab & "," & "6" & vbTab & "," & Chr(34) & "IMPORT COLOR" & Chr(34) & sCFF & sCBF & vbTab & "," & "2" & vbCrLf

        ' Job fields are wrapped in double quotes so that text containing commas stays in one
        ' field.
        sTempString = sTempString & "->Clinet Name:" & vbTab & "," & "E" & vbTab & "," & "3" & vbTab & "," & Chr(34) & Get_Content_In_Profile(PRO_CLIENT_NAME, sRun_Profile) & Chr(34) & sCFF & sCBF & vbTab & "," & "2" & vbCrLf
        sTempString = sTempString & "->Plant Name:" & vbTab & "," & "E" & vbTab & "," & "4" & vbTab & "," & Chr(34) & Get_Content_In_Profile(PRO_PLANT_NAME, sRun_Profile) & Chr(34) & sCFF & sCBF & vbTab & "," & "2" & vbCrLf
        sTempString = sTempString & "->Plant Address:" & vbTab & "," & "E" & vbTab & "," & "5" & vbTab & "," & Chr(34) & Get_Content_In_Profile(PRO_PROJECT_ADDRESS, sRun_Profile) & Chr(34) & sCFF & sCBF & vbTab & "," & "2" & vbCrLf
        sTempString = sTempString & "->Test Location:" & vbTab & "," & "E" & vbTab & "," & "6" & vbTab & "," & Chr(34) & Get_Content_In_Profile(PRO_JOB_INFO_LOCATION, sRun_Profile) & Chr(34) & sCFF & sCBF & vbTab & "," & "2" & vbCrLf

        sTempString = sTempString & "->Date of Test:" & vbTab & "," & "E" & vbTab & "," & "7" & vbTab & "," & Chr(34) & Get_Content_In_Profile(PRO_JOB_INFO_DATE, sRun_Profile) & Chr(34) & sCFF & sCBF & vbTab & "," & "2" & vbCrLf
        sTempString = sTempString & "->Run Number:" & vbTab & "," & "L" & vbTab & "," & "3" & vbTab & "," & Chr(34) & Get_Content_In_Profile(PRO_JOB_INFO_RUN_NUMBER, sRun_Profile) & Chr(34) & sCFF & sCBF & vbTab & "," & "2" & vbCrLf

        sTempString = sTempString & "->Project Number:" & vbTab & "," & "L" & vbTab & "," & "4" & vbTab & "," & Chr(34) & Get_Content_In_Profile(PRO_JOB_INFO_PROJECT_NUMBER, sRun_Profile) & Chr(34) & sCFF & sCBF & vbTab & "," & "2" & vbCrLf
        sTempString = sTempString & "->Personnel:" & vbTab & "," & "L" & vbTab & "," & "5" & vbTab & "," & Chr(34) & Get_Content_In_Profile(PRO_JOB_INFO_PERSONNEL, sRun_Profile) & Chr(34) & sCFF & sCBF & vbTab & "," & "2" & vbCrLf

        ' The test start and end values come from Gs_201a_Test_Start and Gs_201a_Test_End, not
        ' from the profile.
        sTempString = sTempString & "->Test Start:" & vbTab & "," & "P" & vbTab & "," & "4" & vbTab & "," & Chr(34) & Gs_201a_Test_Start & Chr(34) & sCFF & sCBF & vbTab & "," & "2" & vbCrLf
        sTempString = sTempString & "->Test END:" & vbTab & "," & "P" & vbTab & "," & "5" & vbTab & "," & Chr(34) & Gs_201a_Test_End & Chr(34) & sCFF & sCBF & vbTab & "," & "2" & vbCrLf

        ' Index 0 of the DGM array is forced to "0", so the first point's starting reading is
        ' always exported as zero.
        Gs_201a_DGM(0) = "0"

        ' Run rows start at 31 (n + 30). DGM row n shows the reading at index n − 1, and the last
        ' point adds one extra row from index n, so 3 points write DGM(0) to DGM(3) on rows 31–34.
        ' Gs_201a_DGM therefore needs iNum_of_Pts + 1 entries, and the other Gs_201a_ arrays are
        ' read from index 1.
        For n = 1 To iNum_of_Pts

            sTempString = sTempString & ("->Run Clock:" & vbTab & "," & "D" & vbTab & ",").Replace(":", n & ":") & n + 30 & SEP & Gs_201a_clk(n) & sCFF & sCBF & vbTab & "," & "2" & vbCrLf
            sTempString = sTempString & ("->Run DGM:" & vbTab & "," & "F" & vbTab & ",").Replace(":", n & ":") & n + 30 & SEP & Gs_201a_DGM(n - 1) & sCFF & sCBF & vbTab & "," & "2" & vbCrLf
            If n = iNum_of_Pts Then
                sTempString = sTempString & ("->Run DGM:" & vbTab & "," & "F" & vbTab & ",").Replace(":", n + 1 & ":") & n + 30 + 1 & SEP & Gs_201a_DGM(n) & sCFF & sCBF & vbTab & "," & "2" & vbCrLf

            End If

            sTempString = sTempString & ("->Run DELTA_P:" & vbTab & "," & "G" & vbTab & ",").Replace(":", n & ":") & n + 30 & SEP & Gs_201a_DEL_P(n) & sCFF & sCBF & vbTab & "," & "2" & vbCrLf
            sTempString = sTempString & ("->Run DELTA_H:" & vbTab & "," & "I" & vbTab & ",").Replace(":", n & ":") & n + 30 & SEP & Gs_201a_DEL_H(n) & sCFF & sCBF & vbTab & "," & "2" & vbCrLf
            sTempString = sTempString & ("->Run VAC:" & vbTab & "," & "J" & vbTab & ",").Replace(":", n & ":") & n + 30 & SEP & Gs_201a_VAC(n) & sCFF & sCBF & vbTab & "," & "2" & vbCrLf

            ' The same TC_DGM reading is written to both column K and column L of the row.
            sTempString = sTempString & ("->Run TC_DGM:" & vbTab & "," & "K" & vbTab & ",").Replace(":", n & ":") & n + 30 & SEP & Gs_201a_TC_DGM(n) & sCFF & sCBF & vbTab & "," & "2" & vbCrLf
            sTempString = sTempString & ("->Run TC_DGM:" & vbTab & "," & "L" & vbTab & ",").Replace(":", n & ":") & n + 30 & SEP & Gs_201a_TC_DGM(n) & sCFF & sCBF & vbTab & "," & "2" & vbCrLf
            sTempString = sTempString & ("->Run TC_Stack:" & vbTab & "," & "M" & vbTab & ",").Replace(":", n & ":") & n + 30 & SEP & Gs_201a_TC_STACK(n) & sCFF & sCBF & vbTab & "," & "2" & vbCrLf
            sTempString = sTempString & ("->Run TC_Filter:" & vbTab & "," & "N" & vbTab & ",").Replace(":", n & ":") & n + 30 & SEP & Gs_201a_TC_FILTER(n) & sCFF & sCBF & vbTab & "," & "2" & vbCrLf
            sTempString = sTempString & ("->Run TC_Imp.:" & vbTab & "," & "O" & vbTab & ",").Replace(":", n & ":") & n + 30 & SEP & Gs_201a_TC_IMP(n) & sCFF & sCBF & vbTab & "," & "2" & vbCrLf


        Next

        ' Pbar on sheet 2 uses d_Baro_Average, while sheet 1's Pbar at I24 is the profile's P_BAR
        ' entry.
        sTempString = sTempString & "->Pbar:" & vbTab & "," & "I" & vbTab & "," & "10" & vbTab & "," & d_Baro_Average & sCFF & sCBF & vbTab & "," & "2" & vbCrLf
        sTempString = sTempString & "->Pstatic:" & vbTab & "," & "I" & vbTab & "," & "11" & vbTab & "," & Gs_Run_Profile(PRO_PG_STATIC) & sCFF & sCBF & vbTab & "," & "2" & vbCrLf
        sTempString = sTempString & "->Standard_Temperature:" & vbTab & "," & "I" & vbTab & "," & "12" & vbTab & "," & Gs_Run_Profile(PRO_STANDARD_TEMPERATURE) & sCFF & sCBF & vbTab & "," & "2" & vbCrLf
        sTempString = sTempString & "->Standard_Pressure:" & vbTab & "," & "I" & vbTab & "," & "13" & vbTab & "," & Gs_Run_Profile(PRO_STANDARD_PRESSURE) & sCFF & sCBF & vbTab & "," & "2" & vbCrLf
        sTempString = sTempString & "->Del_H_abs:" & vbTab & "," & "G" & vbTab & "," & "10" & vbTab & "," & Format4Four(dDel_H_Abs_AVG) & sCFF & sCBF & vbTab & "," & "2" & vbCrLf

        ' Gamma is always exported as the constant 1, formatted through Format4Four.
        sTempString = sTempString & "->Gamma:" & vbTab & "," & "G" & vbTab & "," & "11" & vbTab & "," & Format4Four(1) & sCFF & sCBF & vbTab & "," & "2" & vbCrLf

        sTempString = sTempString & "->Pitot_Coef:" & vbTab & "," & "G" & vbTab & "," & "12" & vbTab & "," & Gs_Run_Profile(PRO_CP) & sCFF & sCBF & vbTab & "," & "2" & vbCrLf

        sTempString = sTempString & "->Bws:" & vbTab & "," & "G" & vbTab & "," & "16" & vbTab & "," & (Val(Get_Content_In_Profile(PRO_NOZZLE_BWS, sRun_Profile)) * 100) & sCFF & sCBF & vbTab & "," & "2" & vbCrLf

        sTempString = sTempString & "->CO2:" & vbTab & "," & "P" & vbTab & "," & "11" & vbTab & "," & Gs_Run_Profile(PRO_CO2) & sCFF & sCBF & vbTab & "," & "2" & vbCrLf
        sTempString = sTempString & "->O2:" & vbTab & "," & "P" & vbTab & "," & "13" & vbTab & "," & Gs_Run_Profile(PRO_O2) & sCFF & sCBF & vbTab & "," & "2" & vbCrLf
        sTempString = sTempString & "->CO:" & vbTab & "," & "P" & vbTab & "," & "15" & vbTab & "," & Gs_Run_Profile(PRO_CO) & sCFF & sCBF & vbTab & "," & "2" & vbCrLf

        ' Each caption/value pair uses a label ending in "_" for the caption cell in column R and
        ' the plain label for the value cell in column U of the same row.
        sTempString = sTempString & "->User Assigned Console Name_:" & vbTab & "," & "R" & vbTab & "," & "9" & vbTab & "," & "User Assigned Console Name:" & sCFF & sCBF & vbTab & "," & "2" & vbCrLf
        sTempString = sTempString & "->User Assigned Console Name:" & vbTab & "," & "U" & vbTab & "," & "9" & vbTab & "," & Trim(Gs_User_Assigned_Console_Name) & sCFF & sCBF & vbTab & "," & "2" & vbCrLf

        sTempString = sTempString & "->Console Serial_:" & vbTab & "," & "R" & vbTab & "," & "10" & vbTab & "," & "Console Serial:" & sCFF & sCBF & vbTab & "," & "2" & vbCrLf
        sTempString = sTempString & "->Console Serial:" & vbTab & "," & "U" & vbTab & "," & "10" & vbTab & "," & Trim(Gs_Console_Serial_Number) & sCFF & sCBF & vbTab & "," & "2" & vbCrLf

        sTempString = sTempString & "->DGM Serial_:" & vbTab & "," & "R" & vbTab & "," & "11" & vbTab & "," & "Dry Gas Meter Serial:" & sCFF & sCBF & vbTab & "," & "2" & vbCrLf
        sTempString = sTempString & "->DGM Serial:" & vbTab & "," & "U" & vbTab & "," & "11" & vbTab & "," & Trim(Gs_DGM_Serial_Number) & sCFF & sCBF & vbTab & "," & "2" & vbCrLf


        sTempString = sTempString & "---[ /EXPORT DATA FOR 201A END ]---" & vbNewLine

        ' The whole block is returned as one string; the caller decides where it goes.
        Get_201a_Values = sTempString
    End Function


End Class
