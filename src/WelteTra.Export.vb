' Turns the test data kept on the console into a delimited text export with a summary.
' Export_2_File reads the stored sectors, cuts them into sub-blocks and passes each one, in stored
' order, to Par_Sub_Blocks. Par_Sub_Blocks turns a sub-block into one output row: a timestamp, a
' type label, and either 27 decoded numeric fields or a text note. For data points it also adds to
' the shared sums, counters and Method 201a arrays that Export_2_File later reads for the summary.
' Export_2_File must reset that shared state and the parse flags before the first call. Each call
' returns a row, "" to skip, or "EOF" to stop the loop.
Option Strict Off
Option Explicit On

Partial Public Class WelteTra
    Inherits System.Windows.Forms.Form

#Region "Used By Calculations"


    ''' <summary>
    ''' Decodes one sub-block sSB. Character 14 is the type, characters 2 to 13 are the date and
    ''' time as two-digit pairs, and the fields start at character 16. Returns a row ending in
    ''' vbCrLf, "" when the block gives no row, or "EOF" at the end marker or when time runs
    ''' backwards. Any exception returns the row kept from the last call that reached the end. Data
    ''' points ("D") also add to the shared d_Sum_* totals and the Gs_201a_* arrays.
    ''' </summary>
    Function Par_Sub_Blocks(ByVal sSB) As String
        Dim iDELTA_P, iTC_STACK, CF_std_Vol As Double
        Dim So_a, iaStack_H2O_per As Double
        Dim iPitot_K_Factor As Double = CType(Gs_Run_Profile(PRO_CP), Double)
        Dim So_j, So_k_Ave, iNozzle_Area_CM2, Iso As Double
        ' Mixes the dry molecular weight with 18 in proportion to PRO_NOZZLE_BWS. For example,
        ' 29.0 with BWS 0.1 gives 29.0 * 0.9 + 18 * 0.1 = 27.9. Only the isokinetic formula near
        ' the end uses it.
        Dim ao_a As Double = CType(Gs_Run_Profile(PRO_STACK_GAS_MOL_WEIGHT_DRY), Double) * (1 - CType(Gs_Run_Profile(PRO_NOZZLE_BWS), Double)) + 18 * CType(Gs_Run_Profile(PRO_NOZZLE_BWS), Double)
        Dim iStack_X_Area_M2 As Double
        Dim iStack_Press As Double = CType(Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE), Double)
        Dim dThis04SegTime, iSqrtT As Double
        ' Converts the profile's sample time from seconds to minutes, e.g. 300 becomes 5. Only
        ' data-point rows use this as the isokinetic time divisor.
        Dim d_AVG_sampling_time As Double = CType(Gs_Run_Profile(PRO_SAMPLE_TIME_IN_SECONDS), Double) / 60
        iNozzle_Area_CM2 = CType(Gs_Run_Profile(PRO_NOZZLE_USED), Double)
        ' Turns the BWS fraction into a percent, e.g. 0.1 becomes 10, for the (100 - percent) term
        ' of the isokinetic formula.
        iaStack_H2O_per = CType(Gs_Run_Profile(PRO_NOZZLE_BWS), Double) * 100
        Dim a_sV_cal_std, iDGM_Acc, C_FACTOR_new As Double
        Dim Hh As Date
        Dim iDGM_Flow, ao_V2, ao_o As Double
        Dim i, iPos As Integer
        Dim Tmp_Str, sdH_Temp As String
        Dim sMM, sDD, sHH, sMn, sMS, sYY As String
        ' The type character picks the branch below. L and Q return their raw text. M, D, F, U, X,
        ' p, r, S and E decode numeric fields. P and N give text rows, e gives a bare marker row,
        ' and B gives no row.
        Dim sType As String = Mid(sSB, 14, 1)
        Dim sExp_SvStk As String = ""
        Dim V_Skip_END_TEST As Boolean = False
        ' Indexes 1 to 27 hold the decoded fields. Index 0 and indexes 28 to 30 are not used.
        Dim s_ccc(30) As Integer
        Dim Data_Dilimeter As String = ","

        ' Static locals keep their values between calls on the same form. sLast_Block is what the
        ' Catch returns, so the first failing call returns its initial text.
        Static sLast_Block As String = "Bad Block!!!!"
        ' This fixed date marks "no timestamp seen yet". bFirstData starts equal to it, and the
        ' time check below replaces it with the first real timestamp.
        Static dLast_201A_Block_Time As Object = New Date(1900, 1, 1, 12, 0, 0)
        Static bFirstData As Date = dLast_201A_Block_Time

        Try
            ' dThis04SegTime holds the standard pressure and iSqrtT the standard temperature in
            ' kelvin. English profile values pass through Conv_in2mm and Conv_F2C first, so both
            ' branches feed the same ratio below.
            If Gb_English_Unit Then
                dThis04SegTime = Conv_in2mm(CType(Gs_Run_Profile(PRO_STANDARD_PRESSURE), Double))
                iSqrtT = Conv_F2C(CType(Gs_Run_Profile(PRO_STANDARD_TEMPERATURE), Double)) + 273.15 ' K=273+C   'english
            Else
                dThis04SegTime = CType(Gs_Run_Profile(PRO_STANDARD_PRESSURE), Double)
                iSqrtT = CType(Gs_Run_Profile(PRO_STANDARD_TEMPERATURE), Double) + 273.15 ' K=273+C   'metric
            End If
            ' Standard temperature over standard pressure, used to scale every volume to standard
            ' conditions. With 20 and 760, for example, this is 293.15 / 760 = 0.38572.
            iStack_X_Area_M2 = (iSqrtT / dThis04SegTime)
            ' The end marker can appear anywhere in the block. It is checked before any counter
            ' moves, so an end-marker piece changes no state.
            If InStr(sSB, Gs_LAST_SD_WRITTEN_BLOCK) > 0 Then
                Par_Sub_Blocks = "EOF"
                Exit Function
            End If
            ' These counters grow once per call that is not the end marker, including calls that
            ' later return "" or "EOF".
            Gi_SD_Data_PT_Processed = Gi_SD_Data_PT_Processed + 1
            If InStr(sSB, "USER_NOTES") <> 0 Then
                sExp_SvStk = ""
            End If
            Gi_Export_Fix_Hanging_at_the_end = Gi_Export_Fix_Hanging_at_the_end + 1
            ' Lets the form process messages between sub-blocks, because an export can run through
            ' many calls in a row.
            Application.DoEvents()

            ' L and Q blocks keep only their raw text from character 16 on. Export_2_File collects
            ' leak-check and pitot text from the block itself, not from this return value.
            If sType = "L" Or sType = "Q" Then
                sYY = Mid(sSB, 2, 2)
                sMM = Mid(sSB, 4, 2)
                sDD = Mid(sSB, 6, 2)
                sHH = Mid(sSB, 8, 2)
                sMn = Mid(sSB, 10, 2)
                sMS = Mid(sSB, 12, 2)

                sExp_SvStk = sExp_SvStk & Date_Time_String(sYY, sMM, sDD, sHH, sMn, sMS, Gs_Exp_Seperator)
                '*************************************************************
                'Check to see if this data is from WRONG DAY
                'This normally happens at the end when the Trip_M holds
                ' open and reads in the next day block
                '*************************************************************
                Try
                    ' The year is built as "20" plus the two digits. If a part is not a valid
                    ' number or date, such as month "13", Hh takes the previous timestamp, so the
                    ' time check below sees a difference of 0 and lets the block pass.
                    Hh = New Date(CType("20" & sYY, Integer), CType(sMM, Integer), CType(sDD, Integer), CType(sHH, Integer), _
                          CType(sMn, Integer), CType(sMS, Integer))
                Catch ex As Exception
                    Hh = bFirstData
                End Try
                ' The first block parsed since the form loaded replaces the "none yet" marker, so
                ' the first comparison always gives 0.
                If bFirstData = dLast_201A_Block_Time Then
                    bFirstData = Hh
                End If

                ' DateDiff gives bFirstData minus Hh in seconds. If the previous block was
                ' 10:00:30 and this one is 10:00:15, the result is 15, which is over 10, so the
                ' export stops. At 10:00:25 the result is 5 and the block is kept.
                ' Gb_First_Time_Parse lets the first block of a new export through even when the
                ' static time left by an earlier export is later.
                If DateDiff(DateInterval.Second, Hh, bFirstData) > 10 Then
                    If Not Gb_First_Time_Parse Then
                        Par_Sub_Blocks = "EOF"
                        Exit Function
                    End If
                End If
                ' The check compares each block with the one just before it, not with the first
                ' block, so a steady forward run never trips it.
                bFirstData = Hh   '   Load up with current Data Point
                ' Replaces the date string built above with the raw text from character 16 on.
                sExp_SvStk = Strings.Right(sSB, Len(sSB) - 15)
            End If

            If sType = "M" Or sType = "D" Or sType = "F" _
                                          Or sType = "U" Or sType = "P" Or sType = "N" _
                                          Or sType = "X" Or sType = "p" Or sType = "r" _
                                          Or sType = "S" Or sType = "E" Or sType = "e" _
                                          Or sType = "B" Then

                sExp_SvStk = ""

                ' The column header is put in front of the first row of these types only. Clearing
                ' Gs_Export_Header makes later rows skip it.
                If Gs_Export_Header <> "" Then
                    sExp_SvStk = sExp_SvStk & vbCrLf
                    sExp_SvStk = sExp_SvStk & Gs_Export_Header
                    Gs_Export_Header = ""
                    sExp_SvStk = Trim(sExp_SvStk)
                End If

                sYY = Mid(sSB, 2, 2)
                sMM = Mid(sSB, 4, 2)
                sDD = Mid(sSB, 6, 2)
                sHH = Mid(sSB, 8, 2)
                sMn = Mid(sSB, 10, 2)
                sMS = Mid(sSB, 12, 2)

                ' Same date parsing and time check as in the L/Q branch. Both branches share
                ' bFirstData, so blocks of either kind are checked against each other.
                sExp_SvStk = sExp_SvStk & Date_Time_String(sYY, sMM, sDD, sHH, sMn, sMS, Gs_Exp_Seperator)

                '*************************************************************
                'Check to see if this data is from WRONG DAY
                'This normally happens at the end when the Trip_M holds
                ' open and reads in the next day block
                '*************************************************************
                Try
                    Hh = New Date(CType("20" & sYY, Integer), CType(sMM, Integer), CType(sDD, Integer), CType(sHH, Integer), _
                          CType(sMn, Integer), CType(sMS, Integer))
                Catch ex As Exception
                    Hh = bFirstData
                End Try
                If bFirstData = dLast_201A_Block_Time Then
                    bFirstData = Hh
                End If

                If DateDiff(DateInterval.Second, Hh, bFirstData) > 10 Then
                    If Not Gb_First_Time_Parse Then
                        Par_Sub_Blocks = "EOF"
                        Exit Function
                    End If
                End If
                bFirstData = Hh   '   Load up with current Data Point

                ' The start and end times of the test are kept as hh:mm:ss for the Method 201a
                ' output.
                If sType = "S" Then
                    Gs_201a_Test_Start = sHH & ":" & sMn & ":" & sMS
                End If
                If sType = "E" Or sType = "e" Then
                    Gs_201a_Test_End = sHH & ":" & sMn & ":" & sMS
                End If

                If sType = "D" Then

                    sExp_SvStk = sExp_SvStk & "Data_Point" & Gs_Exp_Seperator
                    ' V_Skip_END_TEST is True only for data points ("D"). Every sum, counter and
                    ' 201a array below is updated only for data points. Averages, leak checks and
                    ' other rows are written out but not added to the summary.
                    V_Skip_END_TEST = True      'flag to keep count of exhaust data accumulations
                    d_Sum_Count = d_Sum_Count + 1
                    Try
                        ' The Try drops the clock entry when the index passes the array bounds,
                        ' but the index still grows. Every 201a array below is written only while
                        ' the index is under 13.
                        Gi_201a_Index = Gi_201a_Index + 1
                        Gs_201a_clk(Gi_201a_Index) = sHH & ":" & sMn & ":" & sMS
                    Catch ex As Exception
                    End Try
                End If

                If sType = "F" Then

                    sExp_SvStk = sExp_SvStk & "RUN_TOTAL" & Gs_Exp_Seperator
                End If

                If sType = "M" Then

                    sExp_SvStk = sExp_SvStk & "1_Min_Avg" & Gs_Exp_Seperator
                End If

                If sType = "U" Then
                    sExp_SvStk = sExp_SvStk & "User_Saved" & Gs_Exp_Seperator
                End If

                If sType = "P" Then
                    sExp_SvStk = sExp_SvStk & "PC_NOTE" & Gs_Exp_Seperator
                End If

                If sType = "N" Then
                    sExp_SvStk = sExp_SvStk & "USER_NOTES" & Gs_Exp_Seperator
                End If

                If sType = "X" Then
                    sExp_SvStk = sExp_SvStk & "Ret_AC_Power" & Gs_Exp_Seperator
                End If

                If sType = "S" Then
                    sExp_SvStk = sExp_SvStk & "Test START" & Gs_Exp_Seperator
                    ' Test start clears the flag that Export_2_File sets. Until a start row is
                    ' parsed, pause and resume blocks return "" and give no row.
                    Gb_Export_Skip_Until_TEST_START = False
                End If

                If sType = "p" Then
                    If Gb_Export_Skip_Until_TEST_START Then
                        Par_Sub_Blocks = ""
                        Exit Function
                    End If
                    sExp_SvStk = sExp_SvStk & "PAUSE" & Gs_Exp_Seperator
                End If
                If sType = "r" Then
                    If Gb_Export_Skip_Until_TEST_START Then
                        Par_Sub_Blocks = ""
                        Exit Function
                    End If
                    sExp_SvStk = sExp_SvStk & "RESUME" & Gs_Exp_Seperator
                End If
                If sType = "E" Then
                    sExp_SvStk = sExp_SvStk & "User_End_TEST" & Gs_Exp_Seperator
                End If
                If sType = "e" Then
                    sExp_SvStk = sExp_SvStk & "Test END" & Gs_Exp_Seperator
                End If
                ' B blocks give no row. This happens before the field loop, even though B also
                ' appears in the field-decoding list below.
                If sType = "B" Then
                    Par_Sub_Blocks = ""
                    Exit Function
                End If

                If sType = "M" Or sType = "D" Or sType = "F" Or sType = "U" Or sType = "X" _
                                          Or sType = "p" Or sType = "r" Or sType = "S" _
                                          Or sType = "E" Or sType = "e" Or sType = "B" Then
                    ' The first four-character field starts at character 16, right after the type
                    ' character and one more character.
                    iPos = 16
                    ' A test-end row carries only its date, time and label, with no field values
                    ' and no isokinetic column.
                    If sType = "e" Then
                        Par_Sub_Blocks = sExp_SvStk & vbCrLf
                        Exit Function
                    End If

                    ' Reads 27 fields of four characters each, from characters 16 to 123. Field i
                    ' starts at 16 + 4 * (i - 1), so field 27 starts at 120.
                    For i = 1 To 27
                        Try
                            s_ccc(i) = Conv_Hex_String_2Dec(Mid(sSB, iPos, 4))
                        Catch ex As Exception        ' All the Zeros in middle of binary string
                            ' A field that cannot be converted, for example because the block is
                            ' short, becomes -999. It is then written out as a value like any
                            ' other.
                            s_ccc(i) = -999
                        End Try
                        iPos = iPos + 4
                    Next i

                    ' The DGM temperature field, converted to kelvin. Temperatures are stored as
                    ' tenths of a degree plus 400, so 650 gives (650 - 400) / 10 = 25.0, and 25.0
                    ' + 273.15 = 298.15.
                    So_k_Ave = ((s_ccc(7) - 400) / 10) + 273.15
                    ' Fields 16 and 17 are the high and low 16-bit halves of one count, divided by
                    ' one million in two steps. For example, 0 and 12345 give 0.012345, and 1 and
                    ' 0 give 0.065536.
                    iDGM_Acc = (s_ccc(16) * 65536 + s_ccc(17)) / Val(1000)
                    iDGM_Acc = iDGM_Acc / Val(1000)
                    So_a = Val(s_ccc(11)) / CType(10, Double)
                    So_j = (s_ccc(13) / CType(10, Double))
                    ' Scales the DGM reading to standard conditions by (So_a + So_j / 13.6) /
                    ' kelvin times the standard ratio. With So_a 760, So_j 27.2 and 298.15 K: 762
                    ' / 298.15 = 2.5558, times 0.38572 is 0.98582, and times 0.012345 is 0.01217.
                    C_FACTOR_new = iStack_X_Area_M2 * iDGM_Acc * ((So_a + So_j / CType(13.6, Double)) / So_k_Ave)

                    ' Fields 18 and 19 are split and scaled like 16 and 17, and then corrected the
                    ' same way into ao_V2.
                    iDGM_Flow = (s_ccc(18) * 65536 + s_ccc(19)) / Val(1000)
                    iDGM_Flow = iDGM_Flow / Val(1000)
                    ao_V2 = iStack_X_Area_M2 * iDGM_Flow * ((So_a + So_j / CType(13.6, Double)) / So_k_Ave)

                    If Gb_English_Unit Then
                        ' A raw value of 6666 is written as "-?-" and counted in the matching
                        ' *_Disc counter instead of the sum. The summary uses that counter to
                        ' leave the reading out of the average.
                        If s_ccc(5) = 6666 Then
                            sExp_SvStk = sExp_SvStk & "-?-" & Data_Dilimeter
                            If V_Skip_END_TEST Then d_Sum_TC_Stack_Disc = d_Sum_TC_Stack_Disc + 1
                        Else
                            ' Same tenths-plus-400 decoding as above, then Conv_C2F. Under Option
                            ' Strict Off, the Double from Val is stored in the String Tmp_Str, and
                            ' Val reads it back for the sum.
                            Tmp_Str = Val(Format4Expt_Temperature(Conv_C2F(((Val(s_ccc(5)) - 400)) / 10)))
                            ' Only the stack temperature is kept for the isokinetic formula. It
                            ' stays 0 when the stack reading is 6666.
                            iTC_STACK = Val(Tmp_Str)
                            sExp_SvStk = sExp_SvStk & Tmp_Str & Data_Dilimeter
                            If V_Skip_END_TEST Then d_Sum_TC_Stack = d_Sum_TC_Stack + Val(Tmp_Str)
                        End If
                        If s_ccc(4) = 6666 Then
                            sExp_SvStk = sExp_SvStk & "-?-" & Data_Dilimeter
                            If V_Skip_END_TEST Then d_Sum_TC_Probe_Disc = d_Sum_TC_Probe_Disc + 1
                        Else
                            Tmp_Str = Val(Format4Expt_Temperature(Conv_C2F(((s_ccc(4) - 400)) / 10)))
                            sExp_SvStk = sExp_SvStk & Tmp_Str & Data_Dilimeter
                            If V_Skip_END_TEST Then d_Sum_TC_Probe = d_Sum_TC_Probe + Val(Tmp_Str)
                        End If
                        If s_ccc(2) = 6666 Then
                            sExp_SvStk = sExp_SvStk & "-?-" & Data_Dilimeter
                            If V_Skip_END_TEST Then d_Sum_TC_Filter_Disc = d_Sum_TC_Filter_Disc + 1
                        Else
                            Tmp_Str = Val(Format4Expt_Temperature(Conv_C2F(((s_ccc(2) - 400)) / 10)))
                            sExp_SvStk = sExp_SvStk & Tmp_Str & Data_Dilimeter
                            If V_Skip_END_TEST Then d_Sum_TC_Filter = d_Sum_TC_Filter + Val(Tmp_Str)
                        End If
                        If s_ccc(3) = 6666 Then
                            sExp_SvStk = sExp_SvStk & "-?-" & Data_Dilimeter
                            If V_Skip_END_TEST Then d_Sum_TC_Oven_Disc = d_Sum_TC_Oven_Disc + 1
                        Else
                            Tmp_Str = Val(Format4Expt_Temperature(Conv_C2F(((s_ccc(3) - 400)) / 10)))
                            sExp_SvStk = sExp_SvStk & Tmp_Str & Data_Dilimeter
                            If V_Skip_END_TEST Then d_Sum_TC_Oven = d_Sum_TC_Oven + Val(Tmp_Str)
                        End If
                        If s_ccc(1) = 6666 Then
                            sExp_SvStk = sExp_SvStk & "-?-" & Data_Dilimeter
                            If V_Skip_END_TEST Then d_Sum_TC_Exit_Disc = d_Sum_TC_Exit_Disc + 1
                        Else
                            Tmp_Str = Val(Format4Expt_Temperature(Conv_C2F(((s_ccc(1) - 400)) / 10)))
                            sExp_SvStk = sExp_SvStk & Tmp_Str & Data_Dilimeter
                            If V_Skip_END_TEST Then d_Sum_TC_Exit = d_Sum_TC_Exit + Val(Tmp_Str)
                        End If
                        If s_ccc(6) = 6666 Then
                            sExp_SvStk = sExp_SvStk & "-?-" & Data_Dilimeter
                            If V_Skip_END_TEST Then d_Sum_TC_Aux_Disc = d_Sum_TC_Aux_Disc + 1
                        Else
                            Tmp_Str = Val(Format4Expt_Temperature(Conv_C2F(((s_ccc(6) - 400)) / 10)))
                            sExp_SvStk = sExp_SvStk & Tmp_Str & Data_Dilimeter
                            If V_Skip_END_TEST Then d_Sum_TC_Aux = d_Sum_TC_Aux + Val(Tmp_Str)
                        End If
                        If s_ccc(7) = 6666 Then
                            sExp_SvStk = sExp_SvStk & "-?-" & Data_Dilimeter
                            If V_Skip_END_TEST Then d_Sum_TC_DGM_Disc = d_Sum_TC_DGM_Disc + 1
                        Else
                            Tmp_Str = Val(Format4Expt_Temperature(Conv_C2F(((s_ccc(7) - 400)) / 10)))
                            sExp_SvStk = sExp_SvStk & Tmp_Str & Data_Dilimeter
                            If V_Skip_END_TEST Then d_Sum_TC_DGM = d_Sum_TC_DGM + Val(Tmp_Str)
                        End If
                        If s_ccc(8) = 6666 Then
                            sExp_SvStk = sExp_SvStk & "-?-" & Data_Dilimeter
                            If V_Skip_END_TEST Then d_Sum_TC_Spare_Disc = d_Sum_TC_Spare_Disc + 1
                        Else
                            Tmp_Str = Val(Format4Expt_Temperature(Conv_C2F(((s_ccc(8) - 400)) / 10)))
                            sExp_SvStk = sExp_SvStk & Tmp_Str & Data_Dilimeter
                            If V_Skip_END_TEST Then d_Sum_TC_Spare = d_Sum_TC_Spare + Val(Tmp_Str)
                        End If

                        ' The two external channels are exported and summed as raw integers, with
                        ' no scaling.
                        sExp_SvStk = sExp_SvStk & CStr(s_ccc(9)) & Data_Dilimeter
                        If V_Skip_END_TEST Then d_Sum_Ext1 = d_Sum_Ext1 + s_ccc(9)

                        sExp_SvStk = sExp_SvStk & CStr(s_ccc(10)) & Data_Dilimeter
                        If V_Skip_END_TEST Then d_Sum_Ext2 = d_Sum_Ext2 + s_ccc(10)

                        ' Barometric pressure is stored in tenths and converted to inches. Its
                        ' value also feeds the barometric average in the summary.
                        Tmp_Str = CStr(Val(Format4Two(Val(((Conv_mm2in(s_ccc(11))) / CType(10, Double))))))
                        sExp_SvStk = sExp_SvStk & Tmp_Str & Data_Dilimeter
                        If V_Skip_END_TEST Then d_Sum_Baro = d_Sum_Baro + Val(Tmp_Str)

                        Tmp_Str = CStr(Val(Format4Two(Conv_mm2in(s_ccc(12) / 10))))
                        ' A value that formats to "-0.00" is written as "0.00", so a tiny negative
                        ' reading does not show a minus sign.
                        If Tmp_Str = "-0.00" Then Tmp_Str = "0.00"
                        ' iDELTA_P keeps the exported English value for the velocity term of the
                        ' isokinetic formula.
                        iDELTA_P = Val(Tmp_Str)
                        sExp_SvStk = sExp_SvStk & Tmp_Str & Data_Dilimeter
                        If V_Skip_END_TEST Then d_Sum_Delta_P = d_Sum_Delta_P + Val(Tmp_Str)

                        ' In English units this column is field 25 divided by 100, with no unit
                        ' conversion.
                        Tmp_Str = CStr(Val(Format4Two(Val(s_ccc(25)) / CType(100, Double))))
                        If Tmp_Str = "-0.00" Then Tmp_Str = "0.00"
                        sExp_SvStk = sExp_SvStk & Tmp_Str & Data_Dilimeter

                        Tmp_Str = CStr(Val(Format4Two(Conv_mm2in(s_ccc(13) / 10))))
                        If Tmp_Str = "-0.00" Then Tmp_Str = "0.00"
                        sExp_SvStk = sExp_SvStk & Tmp_Str & Data_Dilimeter
                        If V_Skip_END_TEST Then d_Sum_Delta_H = d_Sum_Delta_H + Val(Tmp_Str)


                        Tmp_Str = CStr(Val(Format4Two(Conv_mm2in(s_ccc(15) / 10))))
                        sExp_SvStk = sExp_SvStk & Tmp_Str & Data_Dilimeter
                        If V_Skip_END_TEST Then d_Sum_Delta_H_Target = d_Sum_Delta_H_Target + Val(Tmp_Str)

                        ' Vacuum goes through Vac_Number_Format and then the inch conversion. Its
                        ' value is added to the vacuum sum.
                        Tmp_Str = CStr(Val(Format4One(Conv_mm2in(Vac_Number_Format(s_ccc(14))))))
                        If Tmp_Str = "-0.0" Then Tmp_Str = "0.0"
                        sExp_SvStk = sExp_SvStk & Tmp_Str & Data_Dilimeter
                        If V_Skip_END_TEST Then d_Sum_Vac = d_Sum_Vac + Val(Tmp_Str)

                        ' All four volumes are computed in metric units and converted with
                        ' Conv_m3_2_CF only when they are written.
                        sExp_SvStk = sExp_SvStk & Format4Five(Conv_m3_2_CF(iDGM_Acc)) & Data_Dilimeter
                        sExp_SvStk = sExp_SvStk & Format4Five(Conv_m3_2_CF(C_FACTOR_new)) & Data_Dilimeter

                        sExp_SvStk = sExp_SvStk & Format4Five(Conv_m3_2_CF(iDGM_Flow)) & Data_Dilimeter
                        sExp_SvStk = sExp_SvStk & Format4Five(Conv_m3_2_CF(ao_V2)) & Data_Dilimeter
                        ' The exported standard volume is read back for the isokinetic formula, so
                        ' the formula sees the same rounding as the file.
                        CF_std_Vol = Val(Format4Five(Conv_m3_2_CF(ao_V2)))
                        ' The DGM readings are overwritten on each data point, so the summary
                        ' shows the last point's values. The two volumes are added up over all
                        ' points.
                        If V_Skip_END_TEST Then
                            d_Corr_DGM = Val(Format4Five(Conv_m3_2_CF(iDGM_Acc)))
                            d_Std_DGM = Val(Format4Five(Conv_m3_2_CF(C_FACTOR_new)))
                            d_Corr_Volume = d_Corr_Volume + Val(Format4Five(Conv_m3_2_CF(iDGM_Flow)))
                            d_Std_Volume = d_Std_Volume + Val(Format4Five(Conv_m3_2_CF(ao_V2)))
                        End If

                        sExp_SvStk = sExp_SvStk & Format4One(Conv_C2F(s_ccc(20) / 10)) & Data_Dilimeter

                        ' Keeps the largest raw field-27 value seen during the export, in its
                        ' stored units. The summary converts it only for English output.
                        If i_Vac_Max_Observed < Int(Val(s_ccc(27))) Then i_Vac_Max_Observed = Int(Val(s_ccc(27)))
                        sExp_SvStk = sExp_SvStk & Format4One(Conv_mm2in(Int(s_ccc(27)))) & Data_Dilimeter

                        ' Fields 21 and 23 each give two columns: the hundreds and the remainder.
                        ' For example, 1234 gives 12 and 34.
                        sExp_SvStk = sExp_SvStk & CType(Int(Val(s_ccc(21) / CType(100, Double))), String) & Data_Dilimeter 'MIN
                        sExp_SvStk = sExp_SvStk & CType(Int(Val(s_ccc(21) Mod 100)), String) & Data_Dilimeter  'Sec
                        sExp_SvStk = sExp_SvStk & CType(Int(Val(s_ccc(23) / CType(100, Double))), String) & Data_Dilimeter 'Min
                        sExp_SvStk = sExp_SvStk & CType(Int(Val(s_ccc(23) Mod 100)), String) & Data_Dilimeter  'Sec

                    Else  'METRIC
                        If s_ccc(5) = 6666 Then
                            sExp_SvStk = sExp_SvStk & "-?-" & Data_Dilimeter
                            If V_Skip_END_TEST Then
                                d_Sum_TC_Stack_Disc = d_Sum_TC_Stack_Disc + 1
                                ' Besides the sums, metric data points fill the Method 201a
                                ' arrays, storing "-?-" for a 6666 reading.
                                If Gi_201a_Index < 13 Then Gs_201a_TC_STACK(Gi_201a_Index) = "-?-"
                            End If
                        Else
                            Tmp_Str = Val((Format4One(((s_ccc(5) - 400)) / 10)))
                            iTC_STACK = Val(Tmp_Str)
                            sExp_SvStk = sExp_SvStk & Tmp_Str & Data_Dilimeter
                            If V_Skip_END_TEST Then
                                d_Sum_TC_Stack = d_Sum_TC_Stack + Val(Tmp_Str)
                                If Gi_201a_Index < 13 Then Gs_201a_TC_STACK(Gi_201a_Index) = Tmp_Str
                            End If
                        End If
                        If s_ccc(4) = 6666 Then
                            sExp_SvStk = sExp_SvStk & "-?-" & Data_Dilimeter
                            If V_Skip_END_TEST Then d_Sum_TC_Probe_Disc = d_Sum_TC_Probe_Disc + 1
                        Else
                            Tmp_Str = Val(Format4One(((s_ccc(4) - 400)) / 10))
                            sExp_SvStk = sExp_SvStk & Tmp_Str & Data_Dilimeter
                            If V_Skip_END_TEST Then d_Sum_TC_Probe = d_Sum_TC_Probe + Val(Tmp_Str)
                        End If
                        If s_ccc(2) = 6666 Then
                            sExp_SvStk = sExp_SvStk & "-?-" & Data_Dilimeter
                            If V_Skip_END_TEST Then
                                d_Sum_TC_Filter_Disc = d_Sum_TC_Filter_Disc + 1
                                If Gi_201a_Index < 13 Then Gs_201a_TC_FILTER(Gi_201a_Index) = "-?-"
                            End If

                        Else
                            Tmp_Str = Val(Format4One(((s_ccc(2) - 400)) / 10))
                            sExp_SvStk = sExp_SvStk & Tmp_Str & Data_Dilimeter
                            If V_Skip_END_TEST Then
                                d_Sum_TC_Filter = d_Sum_TC_Filter + Val(Tmp_Str)
                                If Gi_201a_Index < 13 Then Gs_201a_TC_FILTER(Gi_201a_Index) = Tmp_Str
                            End If
                        End If
                        If s_ccc(3) = 6666 Then
                            sExp_SvStk = sExp_SvStk & "-?-" & Data_Dilimeter
                            If V_Skip_END_TEST Then d_Sum_TC_Oven_Disc = d_Sum_TC_Oven_Disc + 1
                        Else
                            Tmp_Str = Val(Format4One(((s_ccc(3) - 400)) / 10))
                            sExp_SvStk = sExp_SvStk & Tmp_Str & Data_Dilimeter
                            If V_Skip_END_TEST Then d_Sum_TC_Oven = d_Sum_TC_Oven + Val(Tmp_Str)
                        End If
                        If s_ccc(1) = 6666 Then
                            sExp_SvStk = sExp_SvStk & "-?-" & Data_Dilimeter
                            If V_Skip_END_TEST Then
                                d_Sum_TC_Exit_Disc = d_Sum_TC_Exit_Disc + 1
                                If Gi_201a_Index < 13 Then Gs_201a_TC_IMP(Gi_201a_Index) = "-?-"
                            End If
                        Else
                            Tmp_Str = Val(Format4One(((s_ccc(1) - 400)) / 10))
                            sExp_SvStk = sExp_SvStk & Tmp_Str & Data_Dilimeter
                            If V_Skip_END_TEST Then
                                d_Sum_TC_Exit = d_Sum_TC_Exit + Val(Tmp_Str)
                                If Gi_201a_Index < 13 Then Gs_201a_TC_IMP(Gi_201a_Index) = Tmp_Str
                            End If
                        End If
                        If s_ccc(6) = 6666 Then
                            sExp_SvStk = sExp_SvStk & "-?-" & Data_Dilimeter
                            If V_Skip_END_TEST Then d_Sum_TC_Aux_Disc = d_Sum_TC_Aux_Disc + 1
                        Else
                            Tmp_Str = Val(Format4One(((s_ccc(6) - 400)) / 10))
                            sExp_SvStk = sExp_SvStk & Tmp_Str & Data_Dilimeter
                            If V_Skip_END_TEST Then d_Sum_TC_Aux = d_Sum_TC_Aux + Val(Tmp_Str)
                        End If
                        If s_ccc(7) = 6666 Then
                            sExp_SvStk = sExp_SvStk & "-?-" & Data_Dilimeter
                            If V_Skip_END_TEST Then
                                d_Sum_TC_DGM_Disc = d_Sum_TC_DGM_Disc + 1
                                If Gi_201a_Index < 13 Then Gs_201a_TC_DGM(Gi_201a_Index) = "-?-"
                            End If
                        Else
                            Tmp_Str = Val(Format4One(((s_ccc(7) - 400)) / 10))
                            sExp_SvStk = sExp_SvStk & Tmp_Str & Data_Dilimeter
                            If V_Skip_END_TEST Then
                                d_Sum_TC_DGM = d_Sum_TC_DGM + Val(Tmp_Str)
                                If Gi_201a_Index < 13 Then Gs_201a_TC_DGM(Gi_201a_Index) = Tmp_Str
                            End If
                        End If
                        If s_ccc(8) = 6666 Then
                            sExp_SvStk = sExp_SvStk & "-?-" & Data_Dilimeter
                            If V_Skip_END_TEST Then
                                d_Sum_TC_Spare_Disc = d_Sum_TC_Spare_Disc + 1
                            End If
                        Else
                            Tmp_Str = Val(Format4One(((s_ccc(8) - 400)) / 10))
                            sExp_SvStk = sExp_SvStk & Tmp_Str & Data_Dilimeter
                            If V_Skip_END_TEST Then
                                d_Sum_TC_Spare = d_Sum_TC_Spare + Val(Tmp_Str)
                            End If
                        End If

                        sExp_SvStk = sExp_SvStk & CStr(s_ccc(9)) & Data_Dilimeter
                        If V_Skip_END_TEST Then d_Sum_Ext1 = d_Sum_Ext1 + s_ccc(9)

                        sExp_SvStk = sExp_SvStk & CStr(s_ccc(10)) & Data_Dilimeter
                        If V_Skip_END_TEST Then d_Sum_Ext2 = d_Sum_Ext2 + s_ccc(10)

                        ' Pressure-type metric output (profile text "True") writes kPa and Pa.
                        ' Otherwise the stored mm values are written.
                        If Trim(Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE)) = "True" Then
                            Tmp_Str = CStr(Val(Format4One(Conv_mmHg2kPa((Val(s_ccc(11))) / CType(10, Double)))))
                            sExp_SvStk = sExp_SvStk & Tmp_Str & Data_Dilimeter
                            If V_Skip_END_TEST Then d_Sum_Baro = d_Sum_Baro + Val(Tmp_Str)

                            ' Delta P in Pa is rounded to the nearest whole number by adding 0.5
                            ' and truncating, so 12.4 gives 12 and 12.6 gives 13.
                            Tmp_Str = CStr(Int(Val(Conv_mmH202Pa(s_ccc(12) / CType(10, Double)) + 0.5)))
                            ' iDELTA_P stays in mm H2O, field 12 over 10, even though the file
                            ' shows Pa. The isokinetic formula therefore always gets the metric mm
                            ' value.
                            iDELTA_P = Val(Format4Two(s_ccc(12) / CType(10, Double)))
                            sExp_SvStk = sExp_SvStk & Tmp_Str & Data_Dilimeter
                            If V_Skip_END_TEST Then d_Sum_Delta_P = d_Sum_Delta_P + Val(Tmp_Str)

                            Tmp_Str = CStr(Val(Format4Two(Conv_mmH202Pa(s_ccc(24) / CType(100, Double)))))
                            If Tmp_Str = "-0.0" Then Tmp_Str = "0.0"
                            sExp_SvStk = sExp_SvStk & Tmp_Str & Data_Dilimeter
                            ' Delta H is rounded to a whole Pa in the same way. That rounded value
                            ' is both written and summed.
                            Tmp_Str = CStr(Int(Val(Conv_mmH202Pa(s_ccc(13) / CType(10, Double)) + 0.5)))
                            sExp_SvStk = sExp_SvStk & Tmp_Str & Data_Dilimeter

                            If V_Skip_END_TEST Then d_Sum_Delta_H = d_Sum_Delta_H + Val(Tmp_Str)

                            Tmp_Str = CStr(Int(Val(Conv_mmH202Pa(s_ccc(15) / CType(10, Double)) + 0.5)))
                            sExp_SvStk = sExp_SvStk & Tmp_Str & Data_Dilimeter
                            If V_Skip_END_TEST Then d_Sum_Delta_H_Target = d_Sum_Delta_H_Target + Val(Tmp_Str)

                            Tmp_Str = CStr(Val(Format4One(Conv_mmHg2kPa(Vac_Number_Format(s_ccc(14))))))
                            sExp_SvStk = sExp_SvStk & Tmp_Str & Data_Dilimeter
                            If V_Skip_END_TEST Then d_Sum_Vac = d_Sum_Vac + Val(Tmp_Str)

                        Else
                            Tmp_Str = CStr(Val(Format4One(Val(s_ccc(11)) / CType(10, Double))))
                            sExp_SvStk = sExp_SvStk & Tmp_Str & Data_Dilimeter
                            If V_Skip_END_TEST Then d_Sum_Baro = d_Sum_Baro + Val(Tmp_Str)

                            ' For mm output, Delta P is field 12 in tenths. The same value goes to
                            ' the file, the sum, iDELTA_P and the 201a array.
                            Tmp_Str = CStr(Val(Format4Two(s_ccc(12) / CType(10, Double))))
                            iDELTA_P = Val(Format4Two(s_ccc(12) / CType(10, Double)))
                            sExp_SvStk = sExp_SvStk & Tmp_Str & Data_Dilimeter
                            If V_Skip_END_TEST Then
                                d_Sum_Delta_P = d_Sum_Delta_P + Val(Tmp_Str)
                                If Gi_201a_Index < 13 Then Gs_201a_DEL_P(Gi_201a_Index) = Tmp_Str
                            End If

                            ' The column after Delta P comes from field 24 divided by 100. It is
                            ' written but not summed.
                            sdH_Temp = CStr(Val(Format4Two(s_ccc(24) / CType(100, Double))))

                            If sdH_Temp = "-0.0" Then sdH_Temp = "0.0"
                            sExp_SvStk = sExp_SvStk & sdH_Temp & Data_Dilimeter
                            Tmp_Str = CStr(Val(Format4One(s_ccc(13) / CType(10, Double))))
                            sExp_SvStk = sExp_SvStk & Tmp_Str & Data_Dilimeter
                            If V_Skip_END_TEST Then
                                d_Sum_Delta_H = d_Sum_Delta_H + Val(Tmp_Str)
                                If Gi_201a_Index < 13 Then Gs_201a_DEL_H(Gi_201a_Index) = Tmp_Str
                            End If
                            Tmp_Str = CStr(Val(Format4One(s_ccc(15) / CType(10, Double))))
                            sExp_SvStk = sExp_SvStk & Tmp_Str & Data_Dilimeter
                            If V_Skip_END_TEST Then
                                d_Sum_Delta_H_Target = d_Sum_Delta_H_Target + Val(Tmp_Str)
                            End If
                            ' Vacuum is written as Vac_Number_Format returns it, with no further
                            ' formatting. That string also goes into the sum and the 201a array.
                            Tmp_Str = Vac_Number_Format(s_ccc(14))
                            sExp_SvStk = sExp_SvStk & Tmp_Str & Data_Dilimeter

                            If V_Skip_END_TEST Then
                                d_Sum_Vac = d_Sum_Vac + Val(Tmp_Str)
                                If Gi_201a_Index < 13 Then Gs_201a_VAC(Gi_201a_Index) = Tmp_Str
                            End If

                        End If
                        ' Metric rows write the four volumes as computed, in the same order as the
                        ' English branch.
                        sExp_SvStk = sExp_SvStk & Format4Five(iDGM_Acc) & Data_Dilimeter
                        sExp_SvStk = sExp_SvStk & Format4Five(C_FACTOR_new) & Data_Dilimeter

                        sExp_SvStk = sExp_SvStk & Format4Five(iDGM_Flow) & Data_Dilimeter
                        sExp_SvStk = sExp_SvStk & Format4Five(ao_V2) & Data_Dilimeter
                        CF_std_Vol = Val(Format4Five(ao_V2))
                        If V_Skip_END_TEST Then
                            ' The 201a DGM entry is the reading scaled by 1000 before Format4Two,
                            ' e.g. 0.012345 becomes 12.345.
                            If Gi_201a_Index < 13 Then Gs_201a_DGM(Gi_201a_Index) = Format4Two(iDGM_Acc * CType(1000, Double))
                        End If
                        If V_Skip_END_TEST Then
                            d_Corr_DGM = Val(Format4Five(iDGM_Acc))
                            d_Std_DGM = Val(Format4Five(C_FACTOR_new))
                            d_Corr_Volume = d_Corr_Volume + Val(Format4Five(iDGM_Flow))
                            d_Std_Volume = d_Std_Volume + Val(Format4Five(ao_V2))
                        End If

                        ' The internal temperature is field 20 in tenths. Unlike the other
                        ' temperatures, it has no 400 offset.
                        sExp_SvStk = sExp_SvStk & Format4One(s_ccc(20) / CType(10, Double)) & Data_Dilimeter

                        If i_Vac_Max_Observed < Int(Val(s_ccc(27))) Then i_Vac_Max_Observed = Int(Val(s_ccc(27)))

                        ' Metric output writes the raw field-27 value truncated to an integer.
                        sExp_SvStk = sExp_SvStk & CType(Int(Val(s_ccc(27))), String) & Data_Dilimeter
                        sExp_SvStk = sExp_SvStk & CType(Int(Val(s_ccc(21) / CType(100, Double))), String) & Data_Dilimeter 'MIN
                        sExp_SvStk = sExp_SvStk & CType(Int(Val(s_ccc(21) Mod 100)), String) & Data_Dilimeter  'Sec
                        sExp_SvStk = sExp_SvStk & CType(Int(Val(s_ccc(23) / CType(100, Double))), String) & Data_Dilimeter 'Min
                        sExp_SvStk = sExp_SvStk & CType(Int(Val(s_ccc(23) Mod 100)), String) & Data_Dilimeter  'Sec

                    End If
                    Try
                        If s_ccc(22) < 9999 And s_ccc(22) > 0 Then
                            Tmp_Str = Val(Format4One(CSng(Val(s_ccc(22))) / CType(10, Single)))
                        End If
                    Catch ex As Exception
                        sExp_SvStk = sExp_SvStk & "0" & Data_Dilimeter
                    End Try
                Else

                    ' PC notes are padded with 24 empty columns so their text falls after the
                    ' numeric columns. User notes are not padded.
                    If Not sType = "N" Then
                        For i = 1 To 24
                            sExp_SvStk = sExp_SvStk & Gs_Exp_Seperator
                        Next i
                    End If

                    ' Keeps the text from character 17 on. That skips the character where
                    ' Export_2_File puts the start-of-text marker.
                    Tmp_Str = Strings.Right(sSB, Len(sSB) - 15)
                    Tmp_Str = Strings.Right(Tmp_Str, Len(Tmp_Str) - 1)
                    If sType = "N" Then
                        ' A user note with only blanks gives no row.
                        If Trim(Tmp_Str) = "" Then
                            Par_Sub_Blocks = ""
                            Exit Function
                        End If
                    End If
                    Try
                        ' The text runs up to the end-of-text marker. Without the marker, InStr
                        ' returns 0 and Left gets -1 and throws, so the row gets "." instead of
                        ' the text.
                        sExp_SvStk = sExp_SvStk & Strings.Left(Tmp_Str, InStr(Tmp_Str, Gs_END_OF_TXT_MARKER) - 1)
                    Catch ex As Exception
                        sExp_SvStk = sExp_SvStk & "."
                    End Try
                End If


                ' Data points divide by the sample time in minutes. Every other row divides by 1.
                If sType = "D" Then
                    ao_o = d_AVG_sampling_time
                Else
                    ao_o = 1
                End If

                If Gb_English_Unit Then
                    ' Velocity comes from the pitot factor, the square root of Delta P, and the
                    ' square root of absolute temperature over pressure times ao_a. Fahrenheit
                    ' becomes absolute by adding 459.67. The isokinetic value then combines that
                    ' velocity with the standard volume, time, stack pressure, the nozzle value
                    ' squared and (100 - moisture percent).
                    a_sV_cal_std = 85.48 * iPitot_K_Factor * Math.Sqrt(iDELTA_P) * Math.Sqrt((iTC_STACK + 459.67) / (iStack_Press * ao_a))
                    Iso = 1731 * (iTC_STACK + 459.67) * (CF_std_Vol) / (ao_o * a_sV_cal_std * iStack_Press * iNozzle_Area_CM2 * iNozzle_Area_CM2 * (100 - iaStack_H2O_per))
                Else
                    ' The metric form is the same, with kelvin (273.15) and its own constants.
                    ' Here iDELTA_P is always in mm H2O.
                    a_sV_cal_std = 34.96 * iPitot_K_Factor * Math.Sqrt(iDELTA_P) * Math.Sqrt((iTC_STACK + 273.15) / (iStack_Press * ao_a))
                    Iso = 5.496 * (10 ^ 8) * (iTC_STACK + 273.15) * (CF_std_Vol) / (ao_o * a_sV_cal_std * iStack_Press * iNozzle_Area_CM2 * iNozzle_Area_CM2 * (100 - iaStack_H2O_per))
                End If
                ' For a Method 201a profile, field 22 between 1 and 9998 replaces the computed
                ' value, in tenths. For example, 1023 gives 102.3.
                If Trim(Gs_Run_Profile(PRO_EPA_METHOD) = Trim("B - Method 201a")) Then
                    If s_ccc(22) < 9999 And s_ccc(22) > 0 Then
                        Iso = Val(Format4One(CSng(Val(s_ccc(22))) / CType(10, Single)))
                    End If
                End If

                ' With no Delta P and no volume (a text row) the formula is 0 / 0: no isokinetic column.
                If Not Double.IsNaN(Iso) Then sExp_SvStk = sExp_SvStk & Format4One(Iso) & Data_Dilimeter

                ' Only data points are added to the isokinetic sum. The summary divides it by the
                ' number of data points.
                If V_Skip_END_TEST Then d_Sum_Iso = d_Sum_Iso + Val(Format4One(Iso))
                sExp_SvStk = sExp_SvStk & vbCrLf
            End If

            ' Cleared only when a call gets this far. Early returns for B, e, blank notes, or
            ' pause/resume before the start leave the first-parse allowance in place.
            Gb_First_Time_Parse = False
            sExp_SvStk = Trim(sExp_SvStk)

            ' A row of fewer than two characters after trimming is dropped.
            If Len(sExp_SvStk) < 2 Then
                Par_Sub_Blocks = ""
                Exit Function
            End If

            Dim hit As Integer = 0

            ' Counts underscores in the whole row, including any header in front of it. A row with
            ' more than 10 underscores, such as a note full of them, returns "" and is not
            ' written.
            For i = 1 To Len(sExp_SvStk)
                If Mid(sExp_SvStk, i, 1) = "_" Then hit = hit + 1
            Next i
            If hit > 10 Then
                Par_Sub_Blocks = ""
                Exit Function
            End If

            ' Run-total rows are decoded but never exported. They also overwrite sLast_Block with
            ' "".
            If InStr(sExp_SvStk, "RUN_TOTAL") Then sExp_SvStk = ""

            ' Kept so that a later call that throws returns this row again.
            sLast_Block = sExp_SvStk

        Catch ex As Exception
            ' On any exception the previous call's row is returned. Export_2_File adds that text
            ' as this block's row.
            Par_Sub_Blocks = sLast_Block
            Exit Function
        End Try
        Par_Sub_Blocks = sExp_SvStk

    End Function

#End Region

    ''' <summary>
    ''' Export To File. Asks for the file, reads the test data the console keeps from
    ''' Gi_SD_ADD_START_TEST_DATA on (100 sectors at a time until the end marker), cuts the stream into
    ''' its sub-blocks and turns each into rows with Par_Sub_Blocks until "EOF". Then come the summary
    ''' of the data points, the leak-check and notes sections and, for a Method 201a run, the 201a
    ''' values. Columns are separated as Par_Sub_Blocks separates them.
    ''' </summary>
    Public Sub Export_2_File()
        Dim sStream As String = ""
        Dim sChunk As String
        ' Reading starts at the first test-data sector and moves forward 100 sectors per pass.
        Dim iAddress As Integer = Gi_SD_ADD_START_TEST_DATA
        Dim sPiece, sSB, sRow As String
        Dim sRows As String = ""
        Dim sLeak As String = ""
        Dim sNotes As String = ""
        Dim sOut As String
        Dim sT, sHg, sH2O, sVol, sVac_Max As String

        Update_Loc()
        ' Returns before the dialog if a busy message or another export is running.
        ' Gb_Export_Active is set below and cleared in Finally, so an error does not leave it set.
        If Gb_Busy_Msg_Active Or Gb_Export_Active Then Exit Sub

        ' The chosen name gets ".txt" added when the user gives no extension. Cancelling the
        ' dialog ends the export before any state changes.
        dlgSaveFile.AddExtension = True
        dlgSaveFile.DefaultExt = ".txt"
        dlgSaveFile.FileName = ""
        dlgSaveFile.InitialDirectory = Gs_Working_Path_Name
        dlgSaveFile.Filter = "Export Files (*.txt)|*.txt|All Files (*.*)|*.*"
        If dlgSaveFile.ShowDialog() <> DialogResult.OK Then Exit Sub
        Gs_Exporting_File_Name = dlgSaveFile.FileName

        ' Units of the columns, as Par_Sub_Blocks converts them.
        sT = "(C)" : sHg = "(mm Hg)" : sH2O = "(mm H2O)" : sVol = "(m3)" : sVac_Max = "(mm Hg)"
        ' English units change every unit label. Pressure-type metric changes only the pressure
        ' labels.
        If Gb_English_Unit Then
            sT = "(F)" : sHg = "(in. Hg)" : sH2O = "(in. H2O)" : sVol = "(CF)" : sVac_Max = "(in. Hg)"
        ElseIf Trim(Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE)) = "True" Then
            sHg = "(kPa)" : sH2O = "(Pa)"
        End If
        ' The first three headings are joined with Gs_Exp_Seperator and the rest with commas. This
        ' matches the row layout, where the date, time and type label use Gs_Exp_Seperator and the
        ' values are joined with ",".
        sExport_Header = "Date" & Gs_Exp_Seperator & "Time" & Gs_Exp_Seperator & "Data_Type" & Gs_Exp_Seperator &
            "Stack " & sT & ",Probe " & sT & ",Filter " & sT & ",Oven " & sT & ",Exit " & sT & ",Aux " & sT & ",DGM " & sT &
            ",Spare " & sT & ",Ext1,Ext2,Baro " & sHg & ",Delta P " & sH2O & ",Sqrt Delta P,Delta H " & sH2O &
            ",Delta H Target " & sH2O & ",Vac " & sHg & ",DGM Volume " & sVol & ",DGM Std Volume " & sVol &
            ",Volume " & sVol & ",Std Volume " & sVol & ",Internal " & sT & ",Vac Max " & sVac_Max &
            ",Valve M,Valve B,Port,Point,Iso (%)" & vbCrLf

        ' The state Par_Sub_Blocks reads: a fresh first parse, the header still to write, pause and
        ' resume dropped until the test start.
        Clear_Sums()
        Gb_Export_Active = True
        Gb_First_Time_Parse = True
        Gb_Export_Skip_Until_TEST_START = True
        Gs_Export_Header = sExport_Header
        ' These counters start from zero on each export. Par_Sub_Blocks increments them on every
        ' call.
        Gi_SD_Data_PT_Processed = 0
        Gi_Export_Fix_Hanging_at_the_end = 0

        Try
            ' All sector reads happen between Console_Slow_TX and Console_Normal_TX.
            Console_Slow_TX()
            Do
                sChunk = Read_SD_Blocks(iAddress, 100)
                sStream = sStream & sChunk
                iAddress = iAddress + 100
            Loop Until InStr(sChunk, Gs_LAST_SD_WRITTEN_BLOCK) > 0 Or InStr(sChunk, s_BLOCK_PC_START) = 0
            Console_Normal_TX()

            ' This Exit Sub runs inside the Try, so Finally still clears Gb_Export_Active.
            If InStr(sStream, s_BLOCK_PC_START) = 0 Then
                MsgBox("There is no test data on the console to export.")
                Exit Sub
            End If

            ' Each sub-block starts with the block start character; the end marker becomes a
            ' piece of its own, so the last sub-block is parsed before Par_Sub_Blocks gives "EOF".
            For Each sPiece In Split(Replace(sStream, Gs_LAST_SD_WRITTEN_BLOCK, s_BLOCK_PC_START & Gs_LAST_SD_WRITTEN_BLOCK), s_BLOCK_PC_START)
                ' Split gives an empty piece before the first start character and between two
                ' start characters in a row. These are skipped.
                If sPiece = "" Then Continue For
                ' Split removed the start character, so it is put back in front. Each piece is
                ' then a whole sub-block whose type is character 14.
                sSB = s_BLOCK_PC_START & sPiece
                ' The console keeps a note as bare text; the parser reads it between the text
                ' markers, as a quoted field.
                If (Mid(sSB, 14, 1) = SUB_BLOCK_NOTE_USER Or Mid(sSB, 14, 1) = SUB_BLOCK_TYPE_PC) And InStr(sSB, Gs_END_OF_TXT_MARKER) = 0 Then
                    ' The note text from character 16 on is put between the start and end text
                    ' markers and quoted. For bare text hello, Par_Sub_Blocks then reads the
                    ' quoted "hello" up to the end marker.
                    sSB = Strings.Left(sSB, 15) & Gs_START_OF_TXT_MARKER & Chr(34) & Mid(sSB, 16) & Chr(34) & Gs_END_OF_TXT_MARKER
                End If
                sRow = Par_Sub_Blocks(sSB)
                ' "EOF" comes from the end-marker piece or from a timestamp that runs backwards.
                ' Any pieces after it are not parsed.
                If sRow = "EOF" Then Exit For
                ' The row Par_Sub_Blocks returns for these blocks is discarded, but the call still
                ' updates its shared state.
                If Mid(sSB, 14, 1) = SUB_BLOCK_LEAK_TEST Or Mid(sSB, 14, 1) = SUB_BLOCK_TEST_PITOT Then
                    ' Leak and pitot checks are text rows, maybe cut over several sub-blocks; they
                    ' are joined again for their own section.
                    sLeak = sLeak & Mid(sSB, 16)
                Else
                    sRows = sRows & sRow
                    ' User notes appear twice: once among the rows and once in the notes section.
                    If Mid(sSB, 14, 1) = SUB_BLOCK_NOTE_USER Then sNotes = sNotes & sRow
                End If
            Next

            sOut = sRows & vbCrLf & "---[ SUMMARY START ]---" & vbCrLf
            sOut = sOut & "Data Points" & Gs_Exp_Seperator & d_Sum_Count & vbCrLf
            ' Averages are computed only when there is at least one data point, which avoids
            ' dividing by zero.
            If d_Sum_Count > 0 Then
                d_Baro_Average = Val(Format4Two(d_Sum_Baro / d_Sum_Count))
                ' A disconnected thermocouple adds nothing to its sum, so it is left out of the count.
                Dim TC_Avg = Function(dSum As Double, dDisc As Double) IIf(d_Sum_Count > dDisc, Format4One(dSum / (d_Sum_Count - dDisc)), s_EXP_DISC)
                sOut = sOut & "Stack " & sT & Gs_Exp_Seperator & TC_Avg(d_Sum_TC_Stack, d_Sum_TC_Stack_Disc) & vbCrLf
                sOut = sOut & "Probe " & sT & Gs_Exp_Seperator & TC_Avg(d_Sum_TC_Probe, d_Sum_TC_Probe_Disc) & vbCrLf
                sOut = sOut & "Filter " & sT & Gs_Exp_Seperator & TC_Avg(d_Sum_TC_Filter, d_Sum_TC_Filter_Disc) & vbCrLf
                sOut = sOut & "Oven " & sT & Gs_Exp_Seperator & TC_Avg(d_Sum_TC_Oven, d_Sum_TC_Oven_Disc) & vbCrLf
                sOut = sOut & "Exit " & sT & Gs_Exp_Seperator & TC_Avg(d_Sum_TC_Exit, d_Sum_TC_Exit_Disc) & vbCrLf
                sOut = sOut & "Aux " & sT & Gs_Exp_Seperator & TC_Avg(d_Sum_TC_Aux, d_Sum_TC_Aux_Disc) & vbCrLf
                sOut = sOut & "DGM " & sT & Gs_Exp_Seperator & TC_Avg(d_Sum_TC_DGM, d_Sum_TC_DGM_Disc) & vbCrLf
                sOut = sOut & "Spare " & sT & Gs_Exp_Seperator & TC_Avg(d_Sum_TC_Spare, d_Sum_TC_Spare_Disc) & vbCrLf
                sOut = sOut & "Ext1" & Gs_Exp_Seperator & Format4One(d_Sum_Ext1 / d_Sum_Count) & vbCrLf
                sOut = sOut & "Ext2" & Gs_Exp_Seperator & Format4One(d_Sum_Ext2 / d_Sum_Count) & vbCrLf
                sOut = sOut & "Baro " & sHg & Gs_Exp_Seperator & Format4Two(d_Baro_Average) & vbCrLf
                sOut = sOut & "Delta P " & sH2O & Gs_Exp_Seperator & Format4Two(d_Sum_Delta_P / d_Sum_Count) & vbCrLf
                sOut = sOut & "Delta H " & sH2O & Gs_Exp_Seperator & Format4Two(d_Sum_Delta_H / d_Sum_Count) & vbCrLf
                sOut = sOut & "Delta H Target " & sH2O & Gs_Exp_Seperator & Format4Two(d_Sum_Delta_H_Target / d_Sum_Count) & vbCrLf
                sOut = sOut & "Vac " & sHg & Gs_Exp_Seperator & Format4One(d_Sum_Vac / d_Sum_Count) & vbCrLf
                sOut = sOut & "Iso (%)" & Gs_Exp_Seperator & Format4One(d_Sum_Iso / d_Sum_Count) & vbCrLf
            End If
            ' i_Vac_Max_Observed holds raw stored units. English output converts it here, and
            ' metric output writes it unchanged.
            If Gb_English_Unit Then
                sOut = sOut & "Vac Max " & sVac_Max & Gs_Exp_Seperator & Format4One(Conv_mm2in(i_Vac_Max_Observed)) & vbCrLf
            Else
                sOut = sOut & "Vac Max " & sVac_Max & Gs_Exp_Seperator & i_Vac_Max_Observed & vbCrLf
            End If
            ' These two lines show the last data point's DGM readings. The next two show volumes
            ' summed over all data points.
            sOut = sOut & "DGM Volume " & sVol & Gs_Exp_Seperator & Format4Five(d_Corr_DGM) & vbCrLf
            sOut = sOut & "DGM Std Volume " & sVol & Gs_Exp_Seperator & Format4Five(d_Std_DGM) & vbCrLf
            sOut = sOut & "Volume " & sVol & Gs_Exp_Seperator & Format4Five(d_Corr_Volume) & vbCrLf
            sOut = sOut & "Std Volume " & sVol & Gs_Exp_Seperator & Format4Five(d_Std_Volume) & vbCrLf
            sOut = sOut & "---[ /SUMMARY END ]---" & vbCrLf

            ' Leak-check and pitot text, joined across sub-blocks, gets separator lines between
            ' checks and its own section after the summary.
            If sLeak <> "" Then sOut = sOut & vbCrLf & Add_Line_Seperator_Between_Leak_Checks(sLeak) & vbCrLf
            ' Notes are cleaned, then formatted, from the rows Par_Sub_Blocks returned for user
            ' notes.
            If sNotes <> "" Then sOut = sOut & vbCrLf & Notes_Parse(Clean_Notes(sNotes))
            If Gs_Run_Profile(PRO_EPA_METHOD) = Gs_EPA_METHOD_201a Then
                ' Method 201a runs add values read from the first 10 sectors of the stored run
                ' profile.
                sOut = sOut & vbCrLf & Get_201a_Values(Read_SD_Blocks(Gi_SD_ADD_TEST_RUN_PROFILE, 10))
            End If

            ' Writes the whole export in one call, replacing any existing file of that name.
            ' Nothing is written if an error occurs before this line.
            IO.File.WriteAllText(Gs_Exporting_File_Name, sOut)
        Catch ex As Exception
            ' Any error while reading, parsing or writing ends up here. The message names the
            ' chosen file.
            MsgBox("ERROR: Unable to export to file: " & Gs_Exporting_File_Name)
        Finally
            ' Runs on every exit from the Try, including the no-data return, so later exports are
            ' not blocked.
            Gb_Export_Active = False
        End Try
    End Sub

End Class
