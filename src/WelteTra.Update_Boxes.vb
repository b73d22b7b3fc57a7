' Refreshes the main form's display from shared global readings: thermocouple temperatures,
' pressures, vacuum, barometer, gas meter volume, clock and the oven/filter and probe targets,
' each in English or metric units as the global unit flags select. The same pass rebuilds several
' shared date and time strings from the console's clock words and decodes the orifice bits. It
' ends by joining many label texts into one space-separated outbound block in Gs_Wireless_Out, so
' the labels must be filled before that block is built. Get_Inbound and Clear_Input_Buffer form a
' small read path over moComm and Got_Inbounds.
Partial Public Class WelteTra
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets every label from the globals on each call, with no change detection, and then rebuilds
    ''' the outbound block from the labels it just set.
    ''' </summary>
    Sub Update_Boxes()
        'Inspect Unit type Metric or English or SI
        If Gb_DGM_English_Unit Then
            Label_DGM_Unit.Text = "(ft3)"
        Else : Label_DGM_Unit.Text = "(m3)"
        End If

        'Set Up Probe & Oven-Filter Temp Target Box
        If Button_Change_Temp.Text = "Change" Then
            ' These boxes are only refreshed while the button reads "Change"; otherwise their text
            ' is left alone. A probe target of -9999 shows "-?-" in both boxes, even though only
            ' the probe target is tested.
            If Gi_Temp_Probe_Target = -9999 Then
                TextBox_Probe_Target.Text = "-?-"
                TextBox_Oven_Filter_Target.Text = "-?-"
            Else
                TextBox_Probe_Target.Text = Gi_Temp_Probe_Target
                TextBox_Oven_Filter_Target.Text = Gi_Temp_Heater_Filter_Target
            End If
        End If

        'Select Metric or English
        If Gb_English_Unit Then
            'English Unit
            Label_TC_Unit.Text = "(°F)"

            'Thermocouple Temp Display In English
            If Gd_TC_Stack = 6666 Then
                ' A stored reading equal to 6666 is shown as "-?-" on both the main and the
                ' current-reading label instead of being converted; each thermocouple below
                ' follows the same rule.
                Label_Stack.Text = "-?-"
                Label_Curr_TC_Stack.Text = "-?-"
            Else
                ' Only the stack temperature drops its decimal above 100 degrees, and the test is
                ' made after conversion to Fahrenheit, so 250.7 °F shows as "250". Int truncates
                ' rather than rounds.
                If Conv_C2F(Gd_TC_Stack) > 100 Then
                    Label_Stack.Text = Int(Val(Conv_C2F(Gd_TC_Stack)))
                    Label_Curr_TC_Stack.Text = Int(Val(Conv_C2F(Gd_TC_Stack)))
                Else
                    Label_Stack.Text = Format4One(Conv_C2F(Gd_TC_Stack))
                    Label_Curr_TC_Stack.Text = Format4One(Conv_C2F(Gd_TC_Stack))
                End If
            End If

            If Gd_TC_Probe = 6666 Then
                Label_Probe.Text = "-?-"
                Label_Curr_TC_Probe.Text = "-?-"
            Else
                Label_Probe.Text = Format4One(Conv_C2F(Gd_TC_Probe))
                Label_Curr_TC_Probe.Text = Format4One(Conv_C2F(Gd_TC_Probe))
            End If

            If Gd_TC_Oven = 6666 Then
                Label_Oven.Text = "-?-"
                Label_Curr_TC_Oven.Text = "-?-"
            Else
                Label_Oven.Text = Format4One(Conv_C2F(Gd_TC_Oven))
                Label_Curr_TC_Oven.Text = Format4One(Conv_C2F(Gd_TC_Oven))
            End If

            If Gd_TC_Filter = 6666 Then
                Label_Filter.Text = "-?-"
                Label_Curr_TC_Filter.Text = "-?-"
            Else
                Label_Filter.Text = Format4One(Conv_C2F(Gd_TC_Filter))
                Label_Curr_TC_Filter.Text = Format4One(Conv_C2F(Gd_TC_Filter))
            End If

            If Gd_TC_Exit = 6666 Then
                Label_EXIT.Text = "-?-"
                Label_Curr_TC_Impinger.Text = "-?-"
            Else
                Label_EXIT.Text = Format4One(Conv_C2F(Gd_TC_Exit))
                Label_Curr_TC_Impinger.Text = Format4One(Conv_C2F(Gd_TC_Exit))
            End If

            If Gd_TC_AUX = 6666 Then
                Label_AUX.Text = "-?-"
                Label_Curr_TC_Sample_Line.Text = "-?-"
            Else
                Label_AUX.Text = Format4One(Conv_C2F(Gd_TC_AUX))
                Label_Curr_TC_Sample_Line.Text = Format4One(Conv_C2F(Gd_TC_AUX))
            End If

            If Gd_TC_DGM = 6666 Then
                Label_TC_DGM.Text = "-?-"
                Label_Curr_TC_DGM.Text = "-?-"
            Else
                Label_TC_DGM.Text = Format4One(Conv_C2F(Gd_TC_DGM))
                Label_Curr_TC_DGM.Text = Format4One(Conv_C2F(Gd_TC_DGM))
            End If

            If Gd_TC_Spare = 6666 Then
                Label_TC_Spare.Text = "-?-"
            Else
                Label_TC_Spare.Text = Format4One(Conv_C2F(Gd_TC_Spare))
            End If

            'Unit Internal Temp
            Label_Curr_TC_Console_Internal.Text = Format4One(Conv_C2F(Gd_Internal_Temp_C))

            'English Unit
            'mm water to inch water
            Dim Temp_String_In_P As String
            ' The pressure is converted from mm to inches, and a result that formats as "-0.00" is
            ' shown as "0.00". Both delta-P labels share the one string.
            Temp_String_In_P = Format4Two(Conv_mm2in(Gd_Delta_P))
            If Temp_String_In_P = "-0.00" Then Temp_String_In_P = "0.00"
            Label_Delta_P.Text = Temp_String_In_P
            Label_Curr_Delta_P.Text = Temp_String_In_P
            'mm water to inch water
            Dim Temp_String_In_H As String
            Temp_String_In_H = Format4Two(Conv_mm2in(Gd_Delta_H))
            If Temp_String_In_H = "-0.00" Then Temp_String_In_H = "0.00"
            ' The 140 limit is tested on the raw stored value, not on the inch value, and only the
            ' English branch has it. Above 140, both delta-H labels show "Err.>" instead of a
            ' number.
            If Gd_Delta_H > 140 Then
                Label_Delta_H.Text = "Err.>"
                Label_Curr_Delta_H.Text = "Err.>"
            Else
                Label_Delta_H.Text = Temp_String_In_H
                Label_Curr_Delta_H.Text = Temp_String_In_H
            End If
            'metric mm Hg(0°C); to English inch-Hg
            Label_Baro.Text = Format4Two(Conv_mm2in(Gd_Baro))
            'metric mm Hg to English inch-Hg
            Dim Temp_String_In_Vac As String
            ' Vacuum keeps one decimal, while delta P, delta H and barometer keep two.
            Temp_String_In_Vac = Format4One(Conv_mm2in(Gd_Vac))
            If Temp_String_In_Vac = "-0.0" Then Temp_String_In_Vac = "0.0"
            Label_Vac.Text = Temp_String_In_Vac
            Label_Curr_Hi_Vac.Text = Temp_String_In_Vac
            'English inch-Hg
            Dim Temp_String_In_Vac_Max As String
            ' The maximum vacuum comes from the inbound array and is converted and normalised from
            ' "-0.0" the same way as the live vacuum.
            Temp_String_In_Vac_Max = Format4One(Conv_mm2in(Gi_Inbound(IB_VAC_MAX)))
            If Temp_String_In_Vac_Max = "-0.0" Then Temp_String_In_Vac_Max = "0.0"
            Label_Vac_Max.Text = Temp_String_In_Vac_Max
            'English inch water
            Label_Delta_P_Unit.Text = "(in.)"
            Label_Delta_H_Unit.Text = "(in.)"
            'English inch-Hg
            Label_Vac_Unit.Text = "(in.)"
            'english inch-Hg
            Label_Baro_Unit.Text = "(in.)"

        Else
            'Metric Unit
            Label_TC_Unit.Text = "(°C)"
            'Thermocouple Temp Display In Metric
            If Gd_TC_Stack = 6666 Then
                Label_Stack.Text = "-?-"
                Label_Curr_TC_Stack.Text = "-?-"
            Else
                ' In metric the 100 limit is applied to the Celsius value, so the stack drops its
                ' decimal above 100 °C rather than above 100 °F.
                If Gd_TC_Stack > 100 Then
                    Label_Stack.Text = Int(Val(Gd_TC_Stack))
                    Label_Curr_TC_Stack.Text = Int(Val(Gd_TC_Stack))
                Else
                    Label_Stack.Text = Format4One(Gd_TC_Stack)
                    Label_Curr_TC_Stack.Text = Format4One(Gd_TC_Stack)
                End If
            End If

            If Gd_TC_Probe = 6666 Then
                Label_Probe.Text = "-?-"
                Label_Curr_TC_Probe.Text = "-?-"
            Else
                Label_Probe.Text = Format4One(Gd_TC_Probe)
                Label_Curr_TC_Probe.Text = Format4One(Gd_TC_Probe)
            End If

            If Gd_TC_Oven = 6666 Then
                Label_Oven.Text = "-?-"
                Label_Curr_TC_Oven.Text = "-?-"
            Else
                Label_Oven.Text = Format4One(Gd_TC_Oven)
                Label_Curr_TC_Oven.Text = Format4One(Gd_TC_Oven)
            End If

            If Gd_TC_Filter = 6666 Then
                Label_Filter.Text = "-?-"
                Label_Curr_TC_Filter.Text = "-?-"
            Else
                Label_Filter.Text = Format4One(Gd_TC_Filter)
                Label_Curr_TC_Filter.Text = Format4One(Gd_TC_Filter)
            End If

            If Gd_TC_Exit = 6666 Then
                Label_EXIT.Text = "-?-"
                Label_Curr_TC_Impinger.Text = "-?-"
            Else
                Label_EXIT.Text = Format4One(Gd_TC_Exit)
                Label_Curr_TC_Impinger.Text = Format4One(Gd_TC_Exit)
            End If

            If Gd_TC_AUX = 6666 Then
                Label_AUX.Text = "-?-"
                Label_Curr_TC_Sample_Line.Text = "-?-"
            Else
                Label_AUX.Text = Format4One(Gd_TC_AUX)
                Label_Curr_TC_Sample_Line.Text = Format4One(Gd_TC_AUX)
            End If

            If Gd_TC_DGM = 6666 Then
                Label_TC_DGM.Text = "-?-"
                Label_Curr_TC_DGM.Text = "-?-"
            Else
                Label_TC_DGM.Text = Format4One(Gd_TC_DGM)
                Label_Curr_TC_DGM.Text = Format4One(Gd_TC_DGM)
            End If

            If Gd_TC_Spare = 6666 Then
                Label_TC_Spare.Text = "-?-"
            Else
                Label_TC_Spare.Text = Format4One(Gd_TC_Spare)
            End If

            'Unit Internal Temp
            Label_Curr_TC_Console_Internal.Text = Format4One(Gd_Internal_Temp_C)

            'Metric/Celsius/kPa/Pascal
            If Trim(Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE)) = "True" Then
                ' The pascal and kPa branch is chosen only when the trimmed profile entry equals
                ' "True" exactly; any other text falls to the mm branch.
                Label_Delta_P_Unit.Text = "(Pa)"
                Label_Delta_H_Unit.Text = "(Pa)"
                Label_Vac_Unit.Text = "(kPa)"
                Label_Baro_Unit.Text = "(kPa)"

                'metric mm Hg to metric kPa
                Label_Vac.Text = Format4One(Conv_mmHg2kPa(Gd_Vac))
                Label_Curr_Hi_Vac.Text = Format4One(Conv_mmHg2kPa(Gd_Vac))

                'metric mm to metric pascal
                Dim Temp_String_Pa_H As String
                ' Delta H is first rounded to one decimal of mm and normalised from "-0.0". That
                ' text is then passed to Conv_mmH2O2Pa, and Int truncates the result to whole
                ' pascals.
                Temp_String_Pa_H = Format4One(Gd_Delta_H)
                If Temp_String_Pa_H = "-0.0" Then Temp_String_Pa_H = "0.0"
                'Metric mm to metric Pascal
                Label_Delta_H.Text = Int(Val(Conv_mmH2O2Pa(Temp_String_Pa_H)))
                Label_Curr_Delta_H.Text = Int(Val(Conv_mmH2O2Pa(Temp_String_Pa_H)))

                Dim Temp_String_Pa_P As String
                ' Delta P follows the same steps as delta H: round to 0.1 mm, convert to pascals,
                ' then truncate.
                Temp_String_Pa_P = Format4One(Gd_Delta_P)
                If Temp_String_Pa_P = "-0.0" Then Temp_String_Pa_P = "0.0"
                'Metric mm to metric Pascal
                Label_Delta_P.Text = Int(Val(Conv_mmH2O2Pa(Temp_String_Pa_P)))
                Label_Curr_Delta_P.Text = Int(Val(Conv_mmH2O2Pa(Temp_String_Pa_P)))

                'metric mm Hg to metric kPa
                Label_Baro.Text = Format4One(Conv_mmHg2kPa(Gd_Baro))
                'metric mm Hg to metric kPa
                Label_Vac_Max.Text = Format4One(Conv_mmHg2kPa(Gi_Inbound(IB_VAC_MAX)))
            Else

                ' In the mm branch the pressures are shown unconverted, with one decimal.
                Label_Delta_P_Unit.Text = "(mm)"
                Label_Delta_H_Unit.Text = "(mm)"

                Label_Vac_Unit.Text = "(mm)"
                Label_Baro_Unit.Text = "(mm)"

                'metric mm Hg
                Label_Vac.Text = Format4One(Gd_Vac)
                Label_Curr_Hi_Vac.Text = Format4One(Gd_Vac)

                'internal metric mm(H2O)
                Dim Temp_String_Pa_H As String
                Temp_String_Pa_H = Format4One(Gd_Delta_H)
                If Temp_String_Pa_H = "-0.0" Then Temp_String_Pa_H = "0.0"

                Label_Delta_H.Text = Temp_String_Pa_H
                Label_Curr_Delta_H.Text = Temp_String_Pa_H

                Dim Temp_String_Pa_P As String
                Temp_String_Pa_P = Format4One(Gd_Delta_P)
                If Temp_String_Pa_P = "-0.0" Then Temp_String_Pa_P = "0.0"

                Label_Delta_P.Text = Temp_String_Pa_P
                Label_Curr_Delta_P.Text = Temp_String_Pa_P

                'metric mm Hg
                Label_Baro.Text = Format4One(Gd_Baro)
                ' The maximum vacuum here is truncated to a whole number, while the other mm
                ' values keep one decimal.
                Label_Vac_Max.Text = Int(Val(Gi_Inbound(IB_VAC_MAX)))
            End If
        End If

        '2011-04-29
        If Gb_CON_Pump_Current = False Or (Gs_Run_Profile(PRO_OVEN_NOT_USE_FILTER) = "TRUE") Then '20080501
            ' This copies text from labels already set above, so it must stay after the
            ' temperature section. The oven label is used when the pump-current flag is False or
            ' when the profile entry equals "TRUE" exactly. Otherwise the filter label is used.
            Label_Oven_Filter_Current.Text = Label_Oven.Text
        Else
            Label_Oven_Filter_Current.Text = Label_Filter.Text
        End If
        ' The probe's current label mirrors the probe label in both unit modes.
        Label_Probe_Current.Text = Label_Probe.Text

        'Gb_English_Unit = 0 metric unit
        If Gb_English_Unit Then
            'English unit
            Gs_DGM_Display = Trim(Gs_DGM_Display)
            ' InStr returns a nonzero position when "E-0" occurs, so a blank display or one in
            ' small exponent notation shows "0.0".
            If Gs_DGM_Display = "" Or InStr(Gs_DGM_Display, "E-0") Then 'examine dispaly too
                Label_DGM.Text = "0.0"
            Else
                ' The shared Gs_DGM_Display global is itself trimmed and right-padded, so the
                ' change persists after this call. For example "12.5" becomes "12.50000".
                Do While Len(Gs_DGM_Display) < 8
                    Gs_DGM_Display += "0"
                Loop

                Label_DGM.Text = Gs_DGM_Display
            End If
        Else
            'metric unit
            Gs_DGM_Display = Trim(Gs_DGM_Display)
            If Gs_DGM_Display = "" Or InStr(Gs_DGM_Display, "E-0") Then 'examine dispaly too
                Label_DGM.Text = "0.0"
            Else
                ' The metric volume is the display value times 1000 and is formatted by size. For
                ' example "1234.5" gives 1234500, which is above 999999 and is shown rounded as an
                ' integer. "150.25" gives 150250 and one decimal. "5.123" gives 5123 and two
                ' decimals. Only the upper side is tested, so negatives take the two-decimal path.
                Try
                    'check +/-999999
                    Dim Temp1_DGM_Display As Double = Val(Val(Gs_DGM_Display)) * 1000

                    If Val(Val(Temp1_DGM_Display)) > 999999 Then
                        Label_DGM.Text = Int(Temp1_DGM_Display + 0.5)
                    Else
                        'check +/-99999.9
                        If Val(Temp1_DGM_Display) > 99999 Then
                            Label_DGM.Text = Format4One(Temp1_DGM_Display)
                        Else
                            'check +/-9999.99 
                            Label_DGM.Text = Format4Two(Temp1_DGM_Display)
                        End If
                    End If
                Catch ex As Exception
                    ' Any failure while formatting falls back to "0.0".
                    Label_DGM.Text = "0.0"
                End Try
            End If

        End If

        ' Gs_DT_String is rebuilt further down, so this label shows the timestamp from the
        ' previous call, and the outbound block carries that value.
        Label_DT.Text = Gs_DT_String

        'initial programm setup of common date
        'Gs_Time_Str, Gs_Date_Str, Gs_DT_String
        'Set Time (-1/3) 
        Dim Temp_Hour As Integer = Gi_Inbound(IB_RTC_DDHH) Mod 100
        ' The hour is the low two decimal digits of the day-hour word and the day is the rest. For
        ' example 1514 gives day 15, hour 14, which shows as 2 PM. Hour 0 shows as 12 AM and hour
        ' 12 as 12 PM.
        Dim Temp_Hour_12, Temp_AM_PM, Temp_Min, Temp_Sec As String
        'AM
        If Temp_Hour > 12 Then
            Temp_Hour_12 = Temp_Hour - 12
            Temp_AM_PM = "PM"
        Else
            If Temp_Hour = 12 Then
                Temp_AM_PM = "PM"
            Else
                Temp_AM_PM = "AM"
            End If
            If Temp_Hour = 0 Then
                Temp_Hour = 12
            End If
            Temp_Hour_12 = Temp_Hour
        End If

        'ser Time (-1/3) cont.
        Temp_Min = Int(Gi_Inbound(IB_RTC_MMSS) / 100) 'minutes
        ' Minutes and seconds are padded to two digits, so a minute-second word of 705 gives "07"
        ' and "05". These padded strings are reused in every time format below.
        If Len(Temp_Min) < 2 Then
            Temp_Min = "0" + Temp_Min
        End If
        Temp_Sec = Gi_Inbound(IB_RTC_MMSS) Mod 100 'seconds
        If Len(Temp_Sec) < 2 Then
            Temp_Sec = "0" + Temp_Sec
        End If

        Dim TempDT, TempDT2, TempDT3 As String
        ' Builds the "month day, 20yy    h:mm:ss AM/PM" text. The month is the low two digits of
        ' the year-month word and the year is the rest, so 1107 gives month 7 and year text
        ' "2011".
        TempDT = Month2Text(Gi_Inbound(IB_RTC_YYMM) Mod 100) & " " & _
                    Int(Gi_Inbound(IB_RTC_DDHH) / 100) & ", 20" & _
                    Int(Gi_Inbound(IB_RTC_YYMM) / 100) & "    " & _
                    Temp_Hour_12 & _
                    ":" & Temp_Min & ":" & Temp_Sec & " " & Temp_AM_PM

        'Set Time (-2/3)
        Gs_Date_Str = Gi_Inbound(IB_RTC_YYMM) Mod 100 & "/" & _
            Int(Gi_Inbound(IB_RTC_DDHH) / 100) & "/" & _
            Int(Gi_Inbound(IB_RTC_YYMM) / 100)
        'modified date like mmm/dd/yy for computer clock setup
        'used in Run Setup -1
        If (Gi_Inbound(IB_RTC_YYMM) Mod 100 < 10) Then
            ' Only the month gets a leading zero; day and year stay unpadded. The result is then
            ' wrapped in literal double quotes, for example "03/5/11" including the quote
            ' characters.
            Gs_Date_Str = "0" & Gs_Date_Str
        End If
        Gs_Date_Str = """" & Gs_Date_Str & """"

        'Set Time (-3/3) hh:mm:ss
        Gs_Time_Str = Gi_Inbound(IB_RTC_DDHH) Mod 100 & ":" & Temp_Min & ":" & Temp_Sec
        'modified time like hh for computer clock setup
        If (Gi_Inbound(IB_RTC_DDHH) Mod 100 < 10) Then
            ' The time string keeps the 24-hour value and pads only the hour, since minutes and
            ' seconds are already two digits. It is also wrapped in double quotes.
            Gs_Time_Str = "0" & Gs_Time_Str
        End If
        Gs_Time_Str = """" & Gs_Time_Str & """"

        ' The memory slot is the slot/block word divided by 100 and truncated.
        Label_Mem_Slot.Text = Int(Gi_Inbound_RW(IB_MEM_SLOT_N_MUX_BLOCK_NUM) / 100)
        Label_Now_Hidden.Text = TempDT
        ' While the save-to-console flag is set, the visible clock is blanked and only the hidden
        ' label gets the new time.
        If Gb_Still_Saving_2_Console Then
            Label_Now.Text = ""
        Else
            Label_Now.Text = Trim(Get_Display_DT())
        End If

        Gs_DT_String = TempDT

        ' This variant trims the month text and places the comma after the month instead of before
        ' the year.
        TempDT3 = Trim(Month2Text(Gi_Inbound(IB_RTC_YYMM) Mod 100)) & ", " & _
                    Int(Gi_Inbound(IB_RTC_DDHH) / 100) & " 20" & _
                    Int(Gi_Inbound(IB_RTC_YYMM) / 100) & "    " & _
                    Temp_Hour_12 & ":" & Temp_Min & ":" & Temp_Sec & " " & Temp_AM_PM

        Gs_DT_String2 = TempDT3
        ' Keeps only the seconds, taken from the same minute-second word.
        Gi_Sec = Gi_Inbound(IB_RTC_MMSS) Mod 100  'set BCD time (456)

        'Y2K5 format
        Gs_DATE_String = Month2Text(Gi_Inbound(IB_RTC_YYMM) Mod 100) & Int(Gi_Inbound(IB_RTC_DDHH) / 100) & ", 20" & Int(Gi_Inbound(IB_RTC_YYMM) / 100)
        'Y2K3 format
        TempDT2 = Month2Text(Gi_Inbound(IB_RTC_YYMM) Mod 100) & _
                 Int(Gi_Inbound(IB_RTC_DDHH) / 100) & "," & _
                 Temp_Hour_12 & _
                 ":" & Temp_Min & ":" & Temp_Sec & " " & Temp_AM_PM
        ' This compact variant has no year and no space between the month text and the day.
        Gs_DT_String_ = TempDT2

        Try
            ' Keeps the low two bits of slot 72 mod 1000. The bits are masked before the byte
            ' conversion, so any result fits.
            GB_Orifice_Vales = CByte(Val(Gi_Inbound(IB_SD_SUBBLOCK_N_OUTPUT_VAL) Mod 1000) And &H3)
        Catch Err_Object As Exception
        End Try


        'Start Send block outbounds
        Dim xData As String
        ' Builds the outbound record field by field through Web_Blk_Ck. The first field is the
        ' serial number prefixed with ">", and "END< " plus CRLF closes it. The field order is
        ' fixed, so any reader of Gs_Wireless_Out depends on this sequence.
        xData = ""
        xData = xData + Web_Blk_Ck(">" + Gs_Console_Serial_Number)
        xData = xData + Web_Blk_Ck(Gs_Console_Mode)
        xData = xData + Web_Blk_Ck(Label_EXIT.Text)
        xData = xData + Web_Blk_Ck(Label_Filter.Text)
        xData = xData + Web_Blk_Ck(Label_Oven.Text)
        xData = xData + Web_Blk_Ck(Label_Stack.Text)
        xData = xData + Web_Blk_Ck(Label_Probe.Text)
        xData = xData + Web_Blk_Ck(Label_TC_DGM.Text)
        xData = xData + Web_Blk_Ck(Label_AUX.Text)
        ' Several fields read labels that this method does not set, so they carry whatever other
        ' code last wrote there.
        xData = xData + Web_Blk_Ck(Label_Internal_Temp.Text)
        xData = xData + Web_Blk_Ck(Label_TC_Spare.Text)

        xData = xData + Web_Blk_Ck(Label_Vac.Text)
        xData = xData + Web_Blk_Ck(Label_Delta_P.Text)
        xData = xData + Web_Blk_Ck(Label_Delta_H.Text)
        xData = xData + Web_Blk_Ck(Label_Del_H_Target.Text)
        xData = xData + Web_Blk_Ck(Label_Baro.Text)

        xData = xData + Web_Blk_Ck(Label_Iso_Run.Text)
        xData = xData + Web_Blk_Ck(Label_Iso_Last.Text)
        xData = xData + Web_Blk_Ck(Label_Iso_Current.Text)

        xData = xData + Web_Blk_Ck(Label_Current_PT_Time_Remd.Text)
        xData = xData + Web_Blk_Ck(Label_Current_Port.Text)
        xData = xData + Web_Blk_Ck(Label_Current_Point.Text)
        xData = xData + Web_Blk_Ck(Label_Next_Port.Text)
        xData = xData + Web_Blk_Ck(Label_Next_Point.Text)
        xData = xData + Web_Blk_Ck(Label_Current_Pt.Text)
        xData = xData + Web_Blk_Ck(Label_Current_Pt_Total.Text)

        xData = xData + Web_Blk_Ck(Label_DT.Text)
        xData = xData + Web_Blk_Ck(Label_Sample_Time.Text)

        xData = xData + Web_Blk_Ck(Label_Time_Remained.Text)
        xData = xData + Web_Blk_Ck(Label_K_Factor.Text)
        Gs_Wireless_Out = xData + Web_Blk_Ck("END<") + vbCrLf
        'end web

    End Sub

    ''' <summary>
    ''' Turns one value into one space-terminated field. Inner spaces become "|", so "2:05 PM"
    ''' yields "2:05|PM ". An empty or blank value becomes ". ", which keeps the field count
    ''' constant.
    ''' </summary>
    Function Web_Blk_Ck(ByVal sTemp As String) As String
        sTemp = Trim(sTemp)
        If sTemp = "" Then
            Return ". "
        Else
            Return sTemp.Replace(" ", "|") + " "
        End If
    End Function

    ''' <summary>
    ''' Clearing goes through Got_Inbounds.
    ''' </summary>
    Sub Clear_Input_Buffer()
        ' The request goes through the shared Gs_Got_Inbounds_What2Do global, which is set before
        ' Got_Inbounds is called with it.
        Gs_Got_Inbounds_What2Do = "CLEAR_INPUT_BUFFER"
        Got_Inbounds(Gs_Got_Inbounds_What2Do)
    End Sub

    ''' <summary>
    ''' Returns the newly read text.
    ''' </summary>
    Function Get_Inbound() As String

        ' Static, so it keeps its value between calls; anything held here is put in front of the
        ' next read.
        Static s_partial_DATA_FROM_PC As String
        Dim sTemp As String

        Try
            ' A failed read counts as no new data.
            sTemp = moComm.GetInbound()
        Catch ex As Exception
            sTemp = ""
        End Try

        ' The carry-over from earlier calls is prepended before the block-start test.
        sTemp = s_partial_DATA_FROM_PC & sTemp
        ' Nothing is kept for the next call: all of it is returned now, and in block mode the
        ' caller appends every read to the block as it comes.
        If InStr(sTemp, s_BLOCK_PC_START) Then
            s_partial_DATA_FROM_PC = ""
        Else
            s_partial_DATA_FROM_PC = ""
        End If
        ' Records the carry-over length for debugging; after the reset above it is zero.
        Gi_Comm_Debug_13 = Len(s_partial_DATA_FROM_PC)
        Return sTemp
    End Function

End Class
