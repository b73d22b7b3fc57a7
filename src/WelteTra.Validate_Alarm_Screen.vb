' Checks the alarm limits typed on the alarm screen and returns True only when every enabled alarm
' group passes. If the alarm-disabled radio button is checked, it returns True straight away.
' Otherwise it walks eleven groups in a fixed order: high vacuum, Delta P, Delta H, then eight
' thermocouple groups (stack, probe, hot box, filter, impinger, sample line, DGM, internal). A
' group is skipped when its action combo box reads exactly "DISABLE". In each enabled group, every
' text box is trimmed and written back, then checked in turn for format (Is_a_Number or
' Is_an_Int), range, low/high ordering and gap, and a 0–3600 delay and reset. The first failure
' shows one message through ErrorScreen and returns False, so fields in later groups are left
' untouched. Ranges depend on the shared flag Gb_English_Unit and, for pressures only, on the
' run-profile entry Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE).
Imports System.IO.Ports 'for rs-485 



Partial Public Class WelteTra
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validates data entered into text boxes on Alarm Screen
    ''' </summary>
    ''' <returns>True if no data entry errors</returns>
    Public Function Validate_Alarm_Screen() As Boolean


        '***************Validate Alarms******************
        If RadioButton_AL_Disabled.Checked = True Then Return True

        ' D holds the Double from Val for the pressure fields that allow fractions (Delta P and
        ' Delta H limits), so a value such as 0.25 inch is tested without rounding. Every section
        ' reuses it, so it only ever holds the field parsed most recently.
        Dim D As Double
        ' i holds whole-number results. Assigning Val's Double to this Integer rounds to the
        ' nearest whole number, with halves going to the even neighbour. So 25.4 becomes 25 and
        ' 2.5 becomes 2 before any range test on i runs.
        Dim i As Integer

        'High Vacuum
        If ComboBox_Vac_Action.Text <> "DISABLE" Then

            'high vac level
            TextBox_Vac_Hi.Text = Trim(TextBox_Vac_Hi.Text)

            ' The high vacuum level is gated by Is_a_Number rather than Is_an_Int, so text with a
            ' fraction can reach the range tests below, where it is judged only after rounding
            ' into i.
            If Is_a_Number(TextBox_Vac_Hi.Text) = True Then

                ' Worked example for the English branch: text "25.4" gives i = 25, which passes
                ' because 25 is not greater than 25. Text "25.6" gives 26 and is rejected. Val
                ' always reads a period as the decimal point, whatever the regional settings.
                i = Val(TextBox_Vac_Hi.Text)
                ' Gb_English_Unit picks inches. When it is False, the metric branch splits again
                ' on the run profile's pressure-unit entry to choose kPa or cm limits.
                If Gb_English_Unit = True Then

                    ' The English window is inclusive at both ends: 5 through 25 inches pass, and
                    ' 4 or 26 are rejected by one of the two tests.
                    If i > 25 Then
                        ErrorScreen("High Vacuum Level: must be less than 25 in.")
                        Return False
                    End If

                    ' This lower test runs only after the upper one has passed, so a value fails
                    ' on whichever bound it crosses and only one message is shown.
                    If i < 5 Then
                        ErrorScreen("High Vacuum Level: must be more than 5 in.")
                        Return False
                    End If

                Else 'if metric

                    ' The profile entry is trimmed and compared with the exact text "True". Under
                    ' VB's default binary comparison, other spellings such as "true" fall through
                    ' to the cm branch, as does any other content.
                    If Trim(Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE)) = "True" Then
                        'kPa

                        If i > 85 Then
                            ' In kPa the accepted high-vacuum window is 15 through 85 inclusive,
                            ' tested on the rounded i.
                            ErrorScreen("High Vacuum Level: must be less than 85 kPa.")
                            Return False
                        End If

                        ' This check is reached only when the value is at most 85, so the kPa
                        ' window is fully enforced by this pair of tests.
                        If i < 15 Then
                            ErrorScreen("High Vacuum Level: must be more than 15 kPa")
                            Return False
                        End If


                    Else
                        'cm
                        If i > 63 Then

                            ' In cm the accepted window is 12 through 63 inclusive, again on the
                            ' rounded i.
                            ErrorScreen("High Vacuum Level: must be less than 63 cm.")
                            Return False
                        End If

                        ' With the upper test above, a rounded value of 12 passes and 11 is
                        ' rejected.
                        If i < 12 Then
                            ErrorScreen("High Vacuum Level: must be more than 12 cm")
                            Return False
                        End If

                    End If

                End If
            Else
                ' Reached when Is_a_Number rejects the trimmed text. The early return leaves this
                ' group's delay and reset boxes untrimmed and unchecked, as well as every later
                ' group.
                ErrorScreen("High Vacuum Level: must be a number.")
                Return False
            End If

            'high vac delay
            TextBox_Vac_Delay.Text = Trim(TextBox_Vac_Delay.Text)

            ' Delays must pass Is_an_Int, so they are whole numbers before Val runs and the
            ' assignment into i does not round them.
            If Is_an_Int(TextBox_Vac_Delay.Text) = True Then

                ' The delay's accepted window is 0 through 3600 inclusive, because only values
                ' below 0 or above 3600 are stopped.
                i = Val(TextBox_Vac_Delay.Text)

                ' Zero passes this test; only a negative value stops here.
                If i < 0 Then
                    ErrorScreen("High Vacuum Level DELAY: must be > 0.")
                    Return False
                End If

                ' 3600 itself is accepted; 3601 is the first value rejected.
                If i > 3600 Then
                    ErrorScreen("High Vacuum Level DELAY: must not exceed " & 3600)
                    Return False
                End If

            Else
                ' Any text Is_an_Int refuses ends validation here, before the reset box is
                ' trimmed.
                ErrorScreen("High Vacuum Level DELAY: must be a whole number (no decimal).")
                Return False
            End If

            'high vac reset delay
            TextBox_Vac_Reset.Text = Trim(TextBox_Vac_Reset.Text)

            ' The reset field follows the same Is_an_Int gate and the same 0–3600 inclusive window
            ' as the delay just above.
            If Is_an_Int(TextBox_Vac_Reset.Text) = True Then

                i = Val(TextBox_Vac_Reset.Text)

                ' As with the delay, zero is accepted and only negatives are stopped.
                If i < 0 Then
                    ErrorScreen("High Vacuum Level RESET: must be > 0.")
                    Return False
                End If

                ' The upper limit is the literal 3600, shared by every delay and reset on this
                ' screen.
                If i > 3600 Then
                    ErrorScreen("High Vacuum Level RESET: must not exceed " & 3600)
                    Return False
                End If

            Else
                ' This is the last check in the high vacuum group. When the group passes, control
                ' continues to Delta P whether or not high vacuum was enabled.
                ErrorScreen("High Vacuum Level RESET: must be a whole number (no decimal).")
                Return False
            End If

        End If

        'DELTA P
        If ComboBox_Delta_P_Action.Text <> "DISABLE" Then

            'delta p lo
            TextBox_Delta_P_Lo.Text = Trim(TextBox_Delta_P_Lo.Text)

            ' Delta P runs only when its action combo does not read "DISABLE". Its limits are
            ' parsed into D, so fractional entries keep their full value through the range tests.
            If Is_a_Number(TextBox_Delta_P_Lo.Text) = True Then

                ' D keeps the unrounded value, so in inches 0.25 is compared as 0.25. This differs
                ' from the high vacuum level, which is rounded into i.
                D = Val(TextBox_Delta_P_Lo.Text)

                ' English low limit window: 0 through 5.0 inches inclusive.
                If Gb_English_Unit = True Then

                    ' Zero passes; only negative numbers are stopped.
                    If D < 0 Then
                        ErrorScreen("Delta_P_LO: must be > 0 inch.")
                        Return False
                    End If

                    If D > 5.0 Then
                        ErrorScreen("Delta_P_LO: must not exceed 5 inches.")
                        Return False
                    End If

                Else 'if metric

                    ' Same unit split as high vacuum: the profile text "True" selects Pa, and
                    ' anything else selects mm.
                    If Trim(Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE)) = "True" Then
                        'Pa

                        If D < 20 Then
                            ' In Pa the low limit must be 20 through 50 inclusive, tested on the
                            ' unrounded D.
                            ErrorScreen("Delta_P_LO: must at least 20 Pa.")
                            Return False
                        End If

                        If D > 50 Then
                            ErrorScreen("Delta_P_LO: must not exceed 50 Pa.")
                            Return False
                        End If

                    Else
                        'mm

                        If D < 2 Then
                            ' In mm the low limit must be 2 through 127 inclusive.
                            ErrorScreen("Delta_P_LO: must at least 2 mm.")
                            Return False
                        End If

                        If D > 127 Then
                            ErrorScreen("Delta_P_LO: must not exceed 127 mm.")
                            Return False
                        End If

                    End If

                End If

            Else
                ' Reached when Is_a_Number rejects the low-limit text. The high limit and the rest
                ' of the group are not examined.
                ErrorScreen("Delta_P_LO: must be a number.")
                Return False
            End If

            'delta p hi
            TextBox_Delta_P_Hi.Text = Trim(TextBox_Delta_P_Hi.Text)

            ' The high limit is also parsed into D, overwriting the low value. That is why the
            ' comparison below re-reads both text boxes instead of using a stored variable.
            If Is_a_Number(TextBox_Delta_P_Hi.Text) = True Then

                ' D now holds only the high limit; the low limit survives only as the trimmed text
                ' in its box.
                D = Val(TextBox_Delta_P_Hi.Text)

                If Gb_English_Unit = True Then

                    ' English high limit window: 0.3 through 6 inches inclusive.
                    If D < 0.3 Then
                        ErrorScreen("Delta_P_HI: must be > .3 inch.")
                        Return False
                    End If

                    If D > 6 Then
                        ErrorScreen("Delta_P_HI: must not exceed 6 inches.")
                        Return False
                    End If

                Else 'if metric
                    ' Same "True" test as for the low limit, so both limits are always judged in
                    ' the same metric unit.
                    If Trim(Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE)) = "True" Then
                        'Pa

                        If D < 30 Then
                            ' In Pa the high limit window is 30 through 1400 inclusive.
                            ErrorScreen("Delta_P_LO: must at least 30 Pa.")
                            Return False
                        End If

                        ' Values up to and including 1400 pass; 1400.5 exceeds it because D is not
                        ' rounded here.
                        If D > 1400 Then
                            ErrorScreen("Delta_P_LO: must not exceed 1400 Pa.")
                            Return False
                        End If

                    Else
                        'mm
                        If D < 3 Then
                            ' In mm the high limit window is 3 through 150 inclusive, on the
                            ' unrounded D, so 2.9 fails.
                            ErrorScreen("Delta_P_HI: must at least 3 mm.")
                            Return False
                        End If

                        If D > 150 Then
                            ErrorScreen("Delta_P_HI: must not exceed 150 mm.")
                            Return False
                        End If

                    End If

                End If

            Else
                ' Reached when the high-limit text fails Is_a_Number.
                ErrorScreen("Delta_P_HI: must be a number.")
                Return False
            End If

            'compare delta p lo and hi

            If CInt(Val(TextBox_Delta_P_Hi.Text)) < CInt(Val(TextBox_Delta_P_Lo.Text)) Then
                ' The ordering test above converts both boxes with Val and then CInt, so it
                ' compares rounded whole numbers. In inches, low 1.4 and high 1.2 both round to 1
                ' and are not stopped here; they still fail the gap test that follows.
                ErrorScreen("Delta_P_HI must be grater than Delta_P_LO.")
                Return False
            End If

            ' The gap of 2 is measured after CInt rounding. Low 1.2 and high 2.4 become 1 and 2, a
            ' difference of 1, so they are rejected. Low 0.5 and high 3.2 become 0 and 3 (0.5
            ' rounds to even 0), a difference of 3, so they are accepted. In Pa or mm, the high
            ' limit must be at least two whole units above the low one.
            If CInt(Val(TextBox_Delta_P_Hi.Text)) - CInt(Val(TextBox_Delta_P_Lo.Text)) < 2 Then
                ErrorScreen("Delta_P_HI and Delta_P_LO must be seperated by at least 2.")
                Return False
            End If

            'delta p delay
            TextBox_Delta_P_Delay.Text = Trim(TextBox_Delta_P_Delay.Text)

            ' The Delta P delay uses the same Is_an_Int gate and the same 0–3600 inclusive window
            ' as the high vacuum delay.
            If Is_an_Int(TextBox_Delta_P_Delay.Text) = True Then

                i = Val(TextBox_Delta_P_Delay.Text)
                ' Zero is accepted; only negatives stop here.
                If i < 0 Then
                    ErrorScreen("Delta_P_DELAY: must be > 0.")
                    Return False
                End If

                If i > 3600 Then
                    ErrorScreen("Delta_P_DELAY: must not exceed " & 3600)
                    Return False
                End If

            Else
                ErrorScreen("Delta_P_DELAY: must be a whole number (no decimal).")
                Return False
            End If

            'delat p reset dealy
            TextBox_Delta_P_Reset.Text = Trim(TextBox_Delta_P_Reset.Text)

            ' The Delta P reset follows the identical pattern, closing the group.
            If Is_an_Int(TextBox_Delta_P_Reset.Text) = True Then

                i = Val(TextBox_Delta_P_Reset.Text)

                If i < 0 Then
                    ' Like every reset check, this rejects only values below zero, so 0 is valid.
                    ErrorScreen("Delta_P_RESET: must be > 0.")
                    Return False
                End If

                If i > 3600 Then
                    ErrorScreen("Delta_P_RESET: must not exceed " & 3600)
                    Return False
                End If

            Else
                ErrorScreen("Delta_P_RESET: must be a whole number (no decimal).")
                Return False
            End If

        End If

        'DELTA H
        If ComboBox_Delta_H_Action.Text <> "DISABLE" Then

            'delta h lo
            TextBox_Delta_H_Lo.Text = Trim(TextBox_Delta_H_Lo.Text)

            ' Delta H repeats the Delta P rules for its low limit. Fractions are allowed and kept
            ' in D: English 0–5 inches, Pa 20–50, mm 2–127, all inclusive.
            If Is_a_Number(TextBox_Delta_H_Lo.Text) = True Then

                D = Val(TextBox_Delta_H_Lo.Text)

                ' The English branch again depends only on Gb_English_Unit; the run-profile entry
                ' is read only in the metric branch.
                If Gb_English_Unit = True Then

                    If D < 0 Then
                        ErrorScreen("Delta_H_LO: must be > 0 inch.")
                        Return False
                    End If

                    If D > 5 Then
                        ErrorScreen("Delta_H_LO: must not exceed 5 inches.")
                        Return False
                    End If

                Else 'if metric

                    ' Metric unit choice for Delta H uses the same profile entry and the same
                    ' exact "True" comparison as the pressure groups above.
                    If Trim(Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE)) = "True" Then
                        'Pa

                        If D < 20 Then
                            ErrorScreen("Delta_H_LO: must at least 20 Pa.")
                            Return False
                        End If

                        If D > 50 Then
                            ErrorScreen("Delta_H_LO: must not exceed 50 Pa.")
                            Return False
                        End If

                    Else
                        'mm

                        If D < 2 Then
                            ' In mm the low limit passes from 2 through 127 inclusive.
                            ErrorScreen("Delta_H_LO: must at least 2 mm.")
                            Return False
                        End If

                        If D > 127 Then
                            ErrorScreen("Delta_H_LO: must not exceed 127 mm.")
                            Return False
                        End If


                    End If

                End If

            Else
                ' Reached when the low-limit text is not accepted by Is_a_Number.
                ErrorScreen("Delta_H_LO: must be a number.")
                Return False
            End If

            'delta h hi
            TextBox_Delta_H_Hi.Text = Trim(TextBox_Delta_H_Hi.Text)

            ' The high limit is gated by Is_a_Number, so fractional text may arrive here.
            If Is_a_Number(TextBox_Delta_H_Hi.Text) = True Then

                ' The high limit is stored twice: rounded into i and unrounded into D. The English
                ' tests below use D, while both metric branches use the rounded i.
                i = Val(TextBox_Delta_H_Hi.Text)
                ' Because the metric tests use i, 2.6 mm rounds to 3 and meets the 3 mm minimum
                ' here. The same entry would be compared as 2.6 in the Delta P group.
                D = Val(TextBox_Delta_H_Hi.Text)
                If Gb_English_Unit = True Then

                    ' English high limit window: 0.3 through 6 inches inclusive, on D.
                    If D < 0.3 Then
                        ErrorScreen("Delta_H_HI: must be > .3 inch.")
                        Return False
                    End If

                    If D > 6 Then
                        ErrorScreen("Delta_H_HI: must not exceed 6 inches.")
                        Return False
                    End If

                Else 'if metric
                    ' The profile text "True" selects the Pa window of 30 through 1400 on the
                    ' rounded i; anything else selects mm.
                    If Trim(Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE)) = "True" Then
                        'Pa

                        If i < 30 Then
                            ' A Pa entry of 29.6 rounds to i = 30 and is therefore not stopped by
                            ' this test.
                            ErrorScreen("Delta_H_LO: must at least 30 Pa.")
                            Return False
                        End If

                        If i > 1400 Then
                            ErrorScreen("Delta_H_LO: must not exceed 1400 Pa.")
                            Return False
                        End If

                    Else
                        'mm
                        If i < 3 Then
                            ' mm window for the high limit: 3 through 150 inclusive, on the
                            ' rounded i.
                            ErrorScreen("Delta_H_HI: must at least 3 mm.")
                            Return False
                        End If

                        If i > 150 Then
                            ErrorScreen("Delta_H_HI: must not exceed 150 mm.")
                            Return False
                        End If

                    End If

                End If

            Else
                ' Reached when the high-limit text fails Is_a_Number.
                ErrorScreen("Delta_H_HI: must be a number.")
                Return False
            End If

            'compare delta h lo and hi

            If CInt(Val(TextBox_Delta_H_Hi.Text)) < CInt(Val(TextBox_Delta_H_Lo.Text)) Then
                ' Both boxes are re-read and rounded with CInt, exactly as in the Delta P
                ' comparison.
                ErrorScreen("Delta_H_HI must be grater than Delta_H_LO.")
                Return False
            End If

            If CInt(Val(TextBox_Delta_H_Hi.Text)) - CInt(Val(TextBox_Delta_H_Lo.Text)) < 2 Then
                ' The required gap is 2 whole units after rounding. Low 1.2 and high 2.4 inches
                ' round to 1 and 2, so the pair is stopped here.
                ErrorScreen("Thermocouples: Delta_H_HI and Delta_H_LO must be seperated by at least 2.")
                Return False
            End If

            'delta h delay
            TextBox_Delta_H_Delay.Text = Trim(TextBox_Delta_H_Delay.Text)

            ' The Delta H delay accepts whole numbers from 0 through 3600 inclusive.
            If Is_an_Int(TextBox_Delta_H_Delay.Text) = True Then

                i = Val(TextBox_Delta_H_Delay.Text)
                If i < 0 Then
                    ErrorScreen("Delta_H_DELAY: must be > 0.")
                    Return False
                End If

                If i > 3600 Then
                    ErrorScreen("Delta_H_DELAY: must not exceed " & 3600)
                    Return False
                End If

            Else
                ErrorScreen("Delta_H_DELAY: must be a whole number (no decimal).")
                Return False
            End If


            'delta h reset
            TextBox_Delta_H_Reset.Text = Trim(TextBox_Delta_H_Reset.Text)

            ' The Delta H reset uses the same window, closing the pressure groups. The groups that
            ' follow read only Gb_English_Unit for their units.
            If Is_an_Int(TextBox_Delta_H_Reset.Text) = True Then

                i = Val(TextBox_Delta_H_Reset.Text)

                If i < 0 Then
                    ErrorScreen("Delta_H_RESET: must be > 0.")
                    Return False
                End If

                If i > 3600 Then
                    ErrorScreen("Delta_H_RESET: must not exceed " & 3600)
                    Return False
                End If

            Else
                ErrorScreen("Delta_H_RESET: must be a whole number (no decimal).")
                Return False
            End If

        End If

        'thermocouples
        'STACK
        If ComboBox_Stack_Action.Text <> "DISABLE" Then

            'STACK LO
            TextBox_Stack_Lo.Text = Trim(TextBox_Stack_Lo.Text)

            ' Every thermocouple group gates its fields with Is_an_Int, so the values stored in i
            ' are exact, and CInt in the comparisons changes nothing. Units follow Gb_English_Unit
            ' alone (F or C); the run-profile pressure entry is not consulted.
            If Is_an_Int(TextBox_Stack_Lo.Text) = True Then

                i = Val(TextBox_Stack_Lo.Text)

                ' The stack low limit has only an upper bound, 2000 F or 1000 C. No minimum is
                ' tested, so any integer at or below the cap passes this stage.
                If Gb_English_Unit = True Then
                    'f

                    If i > 2000 Then
                        ErrorScreen("Thermocouples STACK_LO: must not exceed 2000 F.")
                        Return False
                    End If

                Else 'if metric
                    'c
                    If i > 1000 Then
                        ErrorScreen("Thermocouples STACK_LO: must not exceed 1000 C.")
                        Return False
                    End If

                End If

            Else
                ' Reached when Is_an_Int rejects the stack low text; the high box is left as
                ' typed.
                ErrorScreen("Thermocouples STACK_LO: must be a whole number (no decimal).")
                Return False
            End If


            'STACK HI
            TextBox_Stack_Hi.Text = Trim(TextBox_Stack_Hi.Text)

            ' The stack high limit carries the same single upper bound: 2000 F or 1000 C.
            If Is_an_Int(TextBox_Stack_Hi.Text) = True Then

                i = Val(TextBox_Stack_Hi.Text)

                ' Because neither stack limit has a minimum, the only lower constraint on the high
                ' value comes from the gap test below.
                If Gb_English_Unit = True Then

                    'f
                    If i > 2000 Then
                        ErrorScreen("Thermocouples STACK_HI: must not exceed 2000 F.")
                        Return False
                    End If

                Else 'if metric
                    'c
                    If i > 1000 Then
                        ErrorScreen("Thermocouples STACK_HI: must not exceed 1000 C.")
                        Return False
                    End If

                End If

            Else
                ErrorScreen("Thermocouples STACK_HI: must be a whole number (no decimal).")
                Return False
            End If

            'compare STACK LO and HI

            If CInt(Val(TextBox_Stack_Hi.Text)) < CInt(Val(TextBox_Stack_Lo.Text)) Then
                ' Reached when the high value is below the low one. Equal values pass here and are
                ' then caught by the gap test.
                ErrorScreen("Thermocouples STACK_HI must be grater than STACK_LO.")
                Return False
            End If

            ' The stack needs the high value at least 20 above the low one. Low 100 with high 115
            ' gives 15 and fails; high 120 gives exactly 20 and passes.
            If CInt(Val(TextBox_Stack_Hi.Text)) - CInt(Val(TextBox_Stack_Lo.Text)) < 20 Then
                ErrorScreen("Thermocouples: STACK_HI and STACK_LO must be seperated by at least 20.")
                Return False
            End If


            'STACK DELAY
            TextBox_Stack_Delay.Text = Trim(TextBox_Stack_Delay.Text)

            ' The stack delay is a whole number from 0 through 3600 inclusive.
            If Is_an_Int(TextBox_Stack_Delay.Text) = True Then

                i = Val(TextBox_Stack_Delay.Text)
                If i < 0 Then
                    ErrorScreen("Thermocouples STACK_DELAY: must be > 0.")
                    Return False
                End If

                If i > 3600 Then
                    ErrorScreen("Thermocouples STACK_DELAY: must not exceed " & 3600)
                    Return False
                End If

            Else
                ErrorScreen("Thermocouples STACK_DELAY: must be a whole number (no decimal).")
                Return False
            End If

            'STACK RESET
            TextBox_Stack_Reset.Text = Trim(TextBox_Stack_Reset.Text)

            ' The stack reset uses the same window, ending the stack group.
            If Is_an_Int(TextBox_Stack_Reset.Text) = True Then

                i = Val(TextBox_Stack_Reset.Text)

                If i < 0 Then
                    ErrorScreen("Thermocouples STACK_RESET: must be > 0.")
                    Return False
                End If

                If i > 3600 Then
                    ErrorScreen("Thermocouples STACK_RESET: must not exceed " & 3600)
                    Return False
                End If

            Else
                ErrorScreen("Thermocouples STACK_RESET: must be a whole number (no decimal).")
                Return False
            End If

        End If


        'Probe
        If ComboBox_Probe_Action.Text <> "DISABLE" Then

            'Probe LO

            TextBox_Probe_Lo.Text = Trim(TextBox_Probe_Lo.Text)

            ' The probe group runs only when its action combo is not "DISABLE"; the low limit must
            ' pass Is_an_Int.
            If Is_an_Int(TextBox_Probe_Lo.Text) = True Then

                i = Val(TextBox_Probe_Lo.Text)

                ' English probe low window: 33 through 800 F inclusive, so 32 is rejected and 33
                ' passes.
                If Gb_English_Unit = True Then
                    'f

                    If i < 33 Then
                        ErrorScreen("Thermocouples PROBE_LO: must be > 33 F.")
                        Return False
                    End If

                    If i > 800 Then
                        ErrorScreen("Thermocouples PROBE_LO: must not exceed 800 F.")
                        Return False
                    End If

                Else 'if metric
                    'c
                    If i < 1 Then
                        ' Metric probe low window: 1 through 450 C inclusive.
                        ErrorScreen("Thermocouples PROBE_LO: must at least 1 C.")
                        Return False
                    End If

                    If i > 450 Then
                        ErrorScreen("Thermocouples PROBE_LO: must not exceed 450 C.")
                        Return False
                    End If

                End If

            Else
                ErrorScreen("Thermocouples PROBE_LO: must be a whole number (no decimal).")
                Return False
            End If

            'Probe Hi
            TextBox_Probe_Hi.Text = Trim(TextBox_Probe_Hi.Text)

            ' The probe high limit is checked against its own bounds before the pair is compared.
            If Is_an_Int(TextBox_Probe_Hi.Text) = True Then

                i = Val(TextBox_Probe_Hi.Text)

                ' English probe high window: 35 through 800 F. The metric window, in the Else
                ' branch, is 3 through 450 C.
                If Gb_English_Unit = True Then
                    'f
                    If i < 35 Then
                        ErrorScreen("Thermocouples PROBE_HI: must be at least 35 F.")
                        Return False
                    End If

                    If i > 800 Then
                        ErrorScreen("Thermocouples PROBE_HI: must not exceed 800 F.")
                        Return False
                    End If

                Else 'if metric
                    'c
                    If i < 3 Then
                        ErrorScreen("Thermocouples PROBE_HI: must be at least 3 C.")
                        Return False
                    End If

                    If i > 450 Then
                        ErrorScreen("Thermocouples PROBE_HI: must not exceed 450 C.")
                        Return False
                    End If

                End If

            Else
                ErrorScreen("Thermocouples PROBE_HI: must be a whole number (no decimal).")
                Return False
            End If

            'Compare Probe LO and HI

            If CInt(Val(TextBox_Probe_Hi.Text)) < CInt(Val(TextBox_Probe_Lo.Text)) Then
                ' The ordering test stops a high value below the low one. Equal values move on to
                ' the gap test.
                ErrorScreen("Thermocouples PROBE_HI must be grater than PROBE_LO.")
                Return False
            End If

            ' The gap of 20 together with the shared caps limits the low value. With the high
            ' value capped at 800 F, the low value can be at most 780 F for any pair to pass; in
            ' Celsius it can be at most 430.
            If CInt(Val(TextBox_Probe_Hi.Text)) - CInt(Val(TextBox_Probe_Lo.Text)) < 20 Then
                ErrorScreen("Thermocouples: PROBE_HI and PROBE_LO must be seperated by at least 20.")
                Return False
            End If

            'Probe Delay
            TextBox_Probe_Delay.Text = Trim(TextBox_Probe_Delay.Text)

            ' The probe delay is a whole number from 0 through 3600 inclusive.
            If Is_an_Int(TextBox_Probe_Delay.Text) = True Then

                i = Val(TextBox_Probe_Delay.Text)

                If i < 0 Then
                    ErrorScreen("Thermocouples PROBE_DELAY: must be > 0.")
                    Return False
                End If

                If i > 3600 Then
                    ErrorScreen("Thermocouples PROBE_DELAY: must not exceed " & 3600)
                    Return False
                End If

            Else
                ErrorScreen("Thermocouples PROBE_DELAY: must be a whole number (no decimal).")
                Return False
            End If

            'Probe Reset
            TextBox_Probe_Reset.Text = Trim(TextBox_Probe_Reset.Text)

            ' The probe reset follows the same rule.
            If Is_an_Int(TextBox_Probe_Reset.Text) = True Then

                i = Val(TextBox_Probe_Reset.Text)

                If i < 0 Then
                    ErrorScreen("Thermocouples PROBE_RESET: must be > 0.")
                    Return False
                End If

                If i > 3600 Then
                    ErrorScreen("Thermocouples PROBE_RESET: must not exceed " & 3600)
                    Return False
                End If

            Else
                ErrorScreen("Thermocouples PROBE_RESET: must be a whole number (no decimal).")
                Return False
            End If

        End If


        'Hot Box
        If ComboBox_Hotbox_Action.Text <> "DISABLE" Then

            'Hot Box LO

            TextBox_Hotbox_Lo.Text = Trim(TextBox_Hotbox_Lo.Text)

            ' The hot box group runs only when enabled; its limits must pass Is_an_Int.
            If Is_an_Int(TextBox_Hotbox_Lo.Text) = True Then

                i = Val(TextBox_Hotbox_Lo.Text)

                ' English hot box low window: 200 through 500 F inclusive, so 200 itself passes.
                If Gb_English_Unit = True Then
                    'f

                    If i < 200 Then
                        ErrorScreen("Thermocouples HOTBOX_LO: must be > 200 F.")
                        Return False
                    End If

                    If i > 500 Then
                        ErrorScreen("Thermocouples HOTBOX_LO: must not exceed 500 F.")
                        Return False
                    End If

                Else 'if metric
                    'c
                    If i < 90 Then
                        ErrorScreen("Thermocouples HOTBOX_LO: must at least 90 C.")
                        Return False
                    End If

                    If i > 260 Then
                        ErrorScreen("Thermocouples HOTBOX_LO: must not exceed 260 C.")
                        Return False
                    End If

                End If

            Else
                ErrorScreen("Thermocouples HOTBOX_LO: must be a whole number (no decimal).")
                Return False
            End If

            'Hot Box Hi
            TextBox_Hotbox_Hi.Text = Trim(TextBox_Hotbox_Hi.Text)

            If Is_an_Int(TextBox_Hotbox_Hi.Text) = True Then

                i = Val(TextBox_Hotbox_Hi.Text)

                ' English hot box high window: 200 through 500 F, the same as the low limit.
                If Gb_English_Unit = True Then
                    'f
                    If i < 200 Then
                        ErrorScreen("Thermocouples HOTBOX_HI: must be at least 200 F.")
                        Return False
                    End If

                    If i > 500 Then
                        ErrorScreen("Thermocouples HOTBOX_HI: must not exceed 500 F.")
                        Return False
                    End If

                Else 'if metric
                    'c
                    If i < 91 Then
                        ErrorScreen("Thermocouples HOTBOX_HI: must be at least 91 C.")
                        Return False
                    End If

                    If i > 261 Then
                        ErrorScreen("Thermocouples HOTBOX_HI: must not exceed 261 C.")
                        Return False
                    End If

                End If

            Else
                ErrorScreen("Thermocouples HOTBOX_HI: must be a whole number (no decimal).")
                Return False
            End If

            'Compare Hot Box LO and HI

            If CInt(Val(TextBox_Hotbox_Hi.Text)) < CInt(Val(TextBox_Hotbox_Lo.Text)) Then
                ErrorScreen("Thermocouples HOTBOX_HI must be grater than HOTBOX_LO.")
                Return False
            End If

            ' With a 20-degree gap and a 500 F cap on the high value, the low value can be at most
            ' 480 F for any valid pair. In Celsius the high cap of 261 allows a low value of at
            ' most 241.
            If CInt(Val(TextBox_Hotbox_Hi.Text)) - CInt(Val(TextBox_Hotbox_Lo.Text)) < 20 Then
                ErrorScreen("Thermocouples: HOTBOX_HI and HOTBOX_LO must be seperated by at least 20.")
                Return False
            End If


            'Hot Box Delay
            TextBox_Hotbox_Delay.Text = Trim(TextBox_Hotbox_Delay.Text)

            ' The hot box delay is a whole number from 0 through 3600 inclusive.
            If Is_an_Int(TextBox_Hotbox_Delay.Text) = True Then

                i = Val(TextBox_Hotbox_Delay.Text)

                If i < 0 Then
                    ErrorScreen("Thermocouples HOTBOX_DELAY: must be > 0.")
                    Return False
                End If

                If i > 3600 Then
                    ErrorScreen("Thermocouples HOTBOX_DELAY: must not exceed " & 3600)
                    Return False
                End If

            Else
                ErrorScreen("Thermocouples HOTBOX_DELAY: must be a whole number (no decimal).")
                Return False
            End If

            'Hot Box Reset
            TextBox_Hotbox_Reset.Text = Trim(TextBox_Hotbox_Reset.Text)

            ' The hot box reset uses the same window.
            If Is_an_Int(TextBox_Hotbox_Reset.Text) = True Then

                i = Val(TextBox_Hotbox_Reset.Text)

                If i < 0 Then
                    ErrorScreen("Thermocouples HOTBOX_RESET: must be > 0.")
                    Return False
                End If

                If i > 3600 Then
                    ErrorScreen("Thermocouples HOTBOX_RESET: must not exceed " & 3600)
                    Return False
                End If

            Else
                ErrorScreen("Thermocouples HOTBOX_RESET: must be a whole number (no decimal).")
                Return False
            End If

        End If


        'filter 
        If ComboBox_Filter_Action.Text <> "DISABLE" Then

            'filter LO
            TextBox_Filter_Lo.Text = Trim(TextBox_Filter_Lo.Text)

            ' The filter group uses exactly the hot box limits and gap, gated by its own action
            ' combo.
            If Is_an_Int(TextBox_Filter_Lo.Text) = True Then

                i = Val(TextBox_Filter_Lo.Text)

                ' English filter low window: 200 through 500 F. The metric window, in the Else
                ' branch, is 90 through 260 C.
                If Gb_English_Unit = True Then
                    'f
                    If i < 200 Then
                        ErrorScreen("Thermocouples FILTER_LO: must be > 200 F.")
                        Return False
                    End If

                    If i > 500 Then
                        ErrorScreen("Thermocouples FILTER_LO: must not exceed 500 F.")
                        Return False
                    End If

                Else 'if metric
                    'c
                    If i < 90 Then
                        ErrorScreen("Thermocouples FILTER_LO: must at least 90 C.")
                        Return False
                    End If

                    If i > 260 Then
                        ErrorScreen("Thermocouples FILTER_LO: must not exceed 260 C.")
                        Return False
                    End If

                End If

            Else
                ErrorScreen("Thermocouples FILTER_LO: must be a whole number (no decimal).")
                Return False
            End If

            'filter Hi
            TextBox_Filter_Hi.Text = Trim(TextBox_Filter_Hi.Text)

            If Is_an_Int(TextBox_Filter_Hi.Text) = True Then

                i = Val(TextBox_Filter_Hi.Text)

                ' English filter high window: 200 through 500 F. The metric window is 91 through
                ' 261 C.
                If Gb_English_Unit = True Then
                    'f
                    If i < 200 Then
                        ErrorScreen("Thermocouples FILTER_HI: must be at least 200 F.")
                        Return False
                    End If

                    If i > 500 Then
                        ErrorScreen("Thermocouples FILTER_HI: must not exceed 500 F.")
                        Return False
                    End If

                Else 'if metric
                    'c
                    If i < 91 Then
                        ErrorScreen("Thermocouples FILTER_HI: must be at least 91 C.")
                        Return False
                    End If

                    If i > 261 Then
                        ErrorScreen("Thermocouples FILTER_HI: must not exceed 261 C.")
                        Return False
                    End If

                End If

            Else
                ErrorScreen("Thermocouples FILTER_HI: must be a whole number (no decimal).")
                Return False
            End If

            'Compare filter LO and HI

            If CInt(Val(TextBox_Filter_Hi.Text)) < CInt(Val(TextBox_Filter_Lo.Text)) Then
                ErrorScreen("Thermocouples FILTER_HI must be grater than FILTER_LO.")
                Return False
            End If

            ' The filter needs a gap of at least 20, so the highest usable low value is 480 F or
            ' 241 C.
            If CInt(Val(TextBox_Filter_Hi.Text)) - CInt(Val(TextBox_Filter_Lo.Text)) < 20 Then
                ErrorScreen("Thermocouples: FILTER_HI and FILTER_LO must be seperated by at least 20.")
                Return False
            End If

            'filter delay
            TextBox_Filter_Delay.Text = Trim(TextBox_Filter_Delay.Text)

            ' The filter delay is a whole number from 0 through 3600 inclusive.
            If Is_an_Int(TextBox_Filter_Delay.Text) = True Then

                i = Val(TextBox_Filter_Delay.Text)

                If i < 0 Then
                    ErrorScreen("Thermocouples FILTER_DELAY: must be > 0.")
                    Return False
                End If

                If i > 3600 Then
                    ErrorScreen("Thermocouples FILTER_DELAY: must not exceed " & 3600)
                    Return False
                End If

            Else
                ErrorScreen("Thermocouples FILTER_DELAY: must be a whole number (no decimal).")
                Return False
            End If

            'Filter Reset
            TextBox_Filter_Reset.Text = Trim(TextBox_Filter_Reset.Text)

            ' The filter reset follows the same rule.
            If Is_an_Int(TextBox_Filter_Reset.Text) = True Then

                i = Val(TextBox_Filter_Reset.Text)

                If i < 0 Then
                    ErrorScreen("Thermocouples FILTER_RESET: must be > 0.")
                    Return False
                End If

                If i > 3600 Then
                    ErrorScreen("Thermocouples FILTER_RESET: must not exceed " & 3600)
                    Return False
                End If

            Else
                ErrorScreen("Thermocouples FILTER_RESET: must be a whole number (no decimal).")
                Return False
            End If

        End If


        'Impinger
        If ComboBox_Impinger_Action.Text <> "DISABLE" Then

            'Impinger LO

            TextBox_Impinger_Lo.Text = Trim(TextBox_Impinger_Lo.Text)

            ' The impinger group runs only when enabled; both limits are whole numbers.
            If Is_an_Int(TextBox_Impinger_Lo.Text) = True Then

                i = Val(TextBox_Impinger_Lo.Text)
                ' English impinger low window: 32 through 100 F inclusive.
                If Gb_English_Unit = True Then
                    'f
                    If i < 32 Then
                        ErrorScreen("Thermocouples IMPINGER_LO: must be > 32 F.")
                        Return False
                    End If

                    If i > 100 Then
                        ErrorScreen("Thermocouples IMPINGER_LO: must not exceed 100 F.")
                        Return False
                    End If

                Else 'if metric
                    'c
                    If i < 0 Then
                        ' The metric low test rejects only negatives, so 0 C passes; the metric
                        ' window is 0 through 37 C.
                        ErrorScreen("Thermocouples IMPINGER_LO: must at least 0 C.")
                        Return False
                    End If

                    If i > 37 Then
                        ErrorScreen("Thermocouples IMPINGER_LO: must not exceed 37 C.")
                        Return False
                    End If

                End If

            Else
                ErrorScreen("Thermocouples IMPINGER_LO: must be a whole number (no decimal).")
                Return False
            End If

            'Impinger Hi
            TextBox_Impinger_Hi.Text = Trim(TextBox_Impinger_Hi.Text)

            If Is_an_Int(TextBox_Impinger_Hi.Text) = True Then

                i = Val(TextBox_Impinger_Hi.Text)

                ' English impinger high window: 33 through 101 F. The metric window is 2 through
                ' 38 C.
                If Gb_English_Unit = True Then
                    'f
                    If i < 33 Then
                        ErrorScreen("Thermocouples IMPINGER_HI: must be at least 33 F.")
                        Return False
                    End If

                    If i > 101 Then
                        ErrorScreen("Thermocouples IMPINGER_HI: must not exceed 101 F.")
                        Return False
                    End If

                Else 'if metric
                    'c
                    If i < 2 Then
                        ErrorScreen("Thermocouples IMPINGER_HI: must be at least 2 C.")
                        Return False
                    End If

                    If i > 38 Then
                        ErrorScreen("Thermocouples IMPINGER_HI: must not exceed < 38 C.")
                        Return False
                    End If

                End If

            Else
                ErrorScreen("Thermocouples IMPINGER_HI: must be a whole number (no decimal).")
                Return False
            End If

            'Compare Impinger LO and HI

            If CInt(Val(TextBox_Impinger_Hi.Text)) < CInt(Val(TextBox_Impinger_Lo.Text)) Then
                ' An inverted pair stops here with its own message before the gap test runs.
                ErrorScreen("Thermocouples IMPINGER_HI must be grater than IMPINGER_LO.")
                Return False
            End If

            ' The impinger needs a gap of only 1. Low 40 and high 41 pass; equal values 40 and 40
            ' get past the ordering test but fail here.
            If CInt(Val(TextBox_Impinger_Hi.Text)) - CInt(Val(TextBox_Impinger_Lo.Text)) < 1 Then
                ErrorScreen("Thermocouples: IMPINGER_HI and IMPINGER_LO must be seperated by at least 1.")
                Return False
            End If

            'Impinger Delay
            TextBox_Impinger_Delay.Text = Trim(TextBox_Impinger_Delay.Text)

            ' The impinger delay is a whole number from 0 through 3600 inclusive.
            If Is_an_Int(TextBox_Impinger_Delay.Text) = True Then

                i = Val(TextBox_Impinger_Delay.Text)

                If i < 0 Then
                    ErrorScreen("Thermocouples IMPINGER_DELAY: must be > 0.")
                    Return False
                End If

                If i > 3600 Then
                    ErrorScreen("Thermocouples IMPINGER_DELAY: must not exceed " & 3600)
                    Return False
                End If

            Else
                ErrorScreen("Thermocouples IMPINGER_DELAY: must be a whole number (no decimal).")
                Return False
            End If

            'Impinger Reset
            TextBox_Impinger_Reset.Text = Trim(TextBox_Impinger_Reset.Text)

            ' The impinger reset follows the same rule.
            If Is_an_Int(TextBox_Impinger_Reset.Text) = True Then

                i = Val(TextBox_Impinger_Reset.Text)

                If i < 0 Then
                    ErrorScreen("Thermocouples IMPINGER_RESET: must be > 0.")
                    Return False
                End If

                If i > 3600 Then
                    ErrorScreen("Thermocouples IMPINGER_RESET: must not exceed " & 3600)
                    Return False
                End If

            Else
                ErrorScreen("Thermocouples IMPINGER_RESET: must be a whole number (no decimal).")
                Return False
            End If

        End If


        'sampling line
        If ComboBox_SampleLine_Action.Text <> "DISABLE" Then

            'SAMPLE LINE LO
            TextBox_SampleLine_Lo.Text = Trim(TextBox_SampleLine_Lo.Text)

            ' The sample line group mirrors the stack group's bounds but needs a smaller gap.
            If Is_an_Int(TextBox_SampleLine_Lo.Text) = True Then

                i = Val(TextBox_SampleLine_Lo.Text)

                ' Only an upper bound is applied: 2000 F or, in the Else branch, 1000 C. There is
                ' no minimum test.
                If Gb_English_Unit = True Then
                    'f
                    If i > 2000 Then
                        ErrorScreen("Thermocouples SAMPLE_LINE_LO: must not exceed 2000 F.")
                        Return False
                    End If

                Else
                    'c
                    If i > 1000 Then
                        ErrorScreen("Thermocouples SAMPLE_LINE_LO: must not exceed 1000 C.")
                        Return False
                    End If

                End If

            Else
                ErrorScreen("Thermocouples SAMPLE_LINE_LO: must be a whole number (no decimal).")
                Return False
            End If

            'SAMPLE LINE HI
            TextBox_SampleLine_Hi.Text = Trim(TextBox_SampleLine_Hi.Text)
            ' The high limit has the same single cap as the low limit.
            If Is_an_Int(TextBox_SampleLine_Hi.Text) = True Then

                i = Val(TextBox_SampleLine_Hi.Text)

                If Gb_English_Unit = True Then
                    'f
                    If i > 2000 Then
                        ErrorScreen("Thermocouples SAMPLE_LINE_HI: must not exceed 2000 F.")
                        Return False
                    End If

                Else
                    'c
                    If i > 1000 Then
                        ErrorScreen("Thermocouples SAMPLE_LINE_HI: must not exceed 1000 C.")
                        Return False
                    End If

                End If

            Else
                ErrorScreen("Thermocouples SAMPLE_LINE_HI: must be a whole number (no decimal).")
                Return False
            End If

            'Compare SAMPLE LINE LO and HI

            If CInt(Val(TextBox_SampleLine_Hi.Text)) < CInt(Val(TextBox_SampleLine_Lo.Text)) Then
                ' Reached when the high value is below the low one.
                ErrorScreen("Thermocouples SAMPLE_LINE_HI must be grater than SAMPLE_LINE_LO.")
                Return False
            End If

            ' A gap of 1 is enough here: low 300 and high 301 pass, while equal values fail.
            If CInt(Val(TextBox_SampleLine_Hi.Text)) - CInt(Val(TextBox_SampleLine_Lo.Text)) < 1 Then
                ErrorScreen("Thermocouples: SAMPLE_LINE_HI and SAMPLE_LINE_LO must be seperated by at least 1.")
                Return False
            End If


            'SAMPLE LINE DELAY
            TextBox_SampleLine_Delay.Text = Trim(TextBox_SampleLine_Delay.Text)

            ' The sample line delay is a whole number from 0 through 3600 inclusive.
            If Is_an_Int(TextBox_SampleLine_Delay.Text) = True Then

                i = Val(TextBox_SampleLine_Delay.Text)

                If i < 0 Then
                    ErrorScreen("Thermocouples SAMPLE_LINE_DELAY: must be > 0.")
                    Return False
                End If

                If i > 3600 Then
                    ErrorScreen("Thermocouples SAMPLE_LINE_DELAY: must not exceed " & 3600)
                    Return False
                End If

            Else
                ErrorScreen("Thermocouples SAMPLE_LINE_DELAY: must be a whole number (no decimal).")
                Return False
            End If

            'SAMPLE LINE RESET
            TextBox_SampleLine_Reset.Text = Trim(TextBox_SampleLine_Reset.Text)

            ' The sample line reset follows the same rule.
            If Is_an_Int(TextBox_SampleLine_Reset.Text) = True Then

                i = Val(TextBox_SampleLine_Reset.Text)

                If i < 0 Then
                    ErrorScreen("Thermocouples SAMPLE_LINE_RESET: must be > 0.")
                    Return False
                End If

                If i > 3600 Then
                    ErrorScreen("Thermocouples SAMPLE_LINE_RESET: must not exceed " & 3600)
                    Return False
                End If

            Else
                ErrorScreen("Thermocouples SAMPLE_LINE_RESET: must be a whole number (no decimal).")
                Return False
            End If

        End If


        'DGM
        If ComboBox_DGM_Action.Text <> "DISABLE" Then

            'DGM LO
            TextBox_DGM_Lo.Text = Trim(TextBox_DGM_Lo.Text)

            ' The DGM group runs only when enabled; both limits must pass Is_an_Int.
            If Is_an_Int(TextBox_DGM_Lo.Text) = True Then

                i = Val(TextBox_DGM_Lo.Text)

                ' English DGM low window: 32 through 200 F inclusive.
                If Gb_English_Unit = True Then
                    'f
                    If i < 32 Then
                        ErrorScreen("Thermocouples IB_DGM_LO: must be > 32 F.")
                        Return False
                    End If

                    If i > 200 Then
                        ErrorScreen("Thermocouples IB_DGM_LO: must not exceed 200 F.")
                        Return False
                    End If

                Else 'if metric
                    'c
                    If i < 0 Then
                        ' In Celsius the DGM low window is 0 through 100, since only negatives and
                        ' values above 100 are stopped.
                        ErrorScreen("Thermocouples IB_DGM_LO: must at least 0 C.")
                        Return False
                    End If

                    If i > 100 Then
                        ErrorScreen("Thermocouples IB_DGM_LO: must not exceed 0 C.")
                        Return False
                    End If

                End If

            Else
                ErrorScreen("Thermocouples IB_DGM_LO: must be a whole number (no decimal).")
                Return False
            End If

            'DGM Hi
            TextBox_DGM_Hi.Text = Trim(TextBox_DGM_Hi.Text)

            If Is_an_Int(TextBox_DGM_Hi.Text) = True Then

                i = Val(TextBox_DGM_Hi.Text)

                ' English DGM high window: 33 through 200 F. The metric window is 1 through 100 C.
                If Gb_English_Unit = True Then
                    'f
                    If i < 33 Then
                        ErrorScreen("Thermocouples IB_DGM_HI: must be at least 33 F.")
                        Return False
                    End If

                    If i > 200 Then
                        ErrorScreen("Thermocouples IB_DGM_HI: must not exceed 200 F.")
                        Return False
                    End If

                Else 'if metric
                    'c
                    If i < 1 Then
                        ErrorScreen("Thermocouples IB_DGM_HI: must be at least 1 C.")
                        Return False
                    End If

                    If i > 100 Then
                        ErrorScreen("Thermocouples IB_DGM_HI: must not exceed 100 C.")
                        Return False
                    End If

                End If

            Else
                ErrorScreen("Thermocouples IB_DGM_HI: must be a whole number (no decimal).")
                Return False
            End If

            'Compare DGM LO and HI

            If CInt(Val(TextBox_DGM_Hi.Text)) < CInt(Val(TextBox_DGM_Lo.Text)) Then
                ' The ordering test stops a high value below the low one; equal values continue to
                ' the next test.
                ErrorScreen("Thermocouples IB_DGM_HI must be grater than IB_DGM_LO.")
                Return False
            End If

            ' The difference this code tests for is 1, so low 70 and high 71 pass and equal values
            ' are rejected.
            If CInt(Val(TextBox_DGM_Hi.Text)) - CInt(Val(TextBox_DGM_Lo.Text)) < 1 Then
                ErrorScreen("Thermocouples: IB_DGM_HI and IB_DGM_LO must be seperated by at least 20.")
                Return False
            End If

            'DGM Delay
            TextBox_DGM_Delay.Text = Trim(TextBox_DGM_Delay.Text)

            ' The DGM delay is a whole number from 0 through 3600 inclusive.
            If Is_an_Int(TextBox_DGM_Delay.Text) = True Then

                i = Val(TextBox_DGM_Delay.Text)

                If i < 0 Then
                    ErrorScreen("Thermocouples DGM_DELAY: must be > 0.")
                    Return False
                End If

                If i > 3600 Then
                    ErrorScreen("Thermocouples DGM_DELAY: must not exceed " & 3600)
                    Return False
                End If

            Else
                ErrorScreen("Thermocouples DGM_DELAY: must be a whole number (no decimal).")
                Return False
            End If

            'DGM Reset
            TextBox_DGM_Reset.Text = Trim(TextBox_DGM_Reset.Text)

            ' The DGM reset follows the same rule.
            If Is_an_Int(TextBox_DGM_Reset.Text) = True Then

                i = Val(TextBox_DGM_Reset.Text)

                If i < 0 Then
                    ErrorScreen("Thermocouples DGM_RESET: must be > 0.")
                    Return False
                End If

                If i > 3600 Then
                    ErrorScreen("Thermocouples DGM_RESET: must not exceed " & 3600)
                    Return False
                End If

            Else
                ErrorScreen("Thermocouples DGM_RESET: must be a whole number (no decimal).")
                Return False
            End If

        End If


        'internal
        If ComboBox_Internal_Action.Text <> "DISABLE" Then

            'Internal LO 
            TextBox_Internal_Lo.Text = Trim(TextBox_Internal_Lo.Text)

            ' The internal group is the last one checked; its limits must pass Is_an_Int.
            If Is_an_Int(TextBox_Internal_Lo.Text) = True Then

                i = Val(TextBox_Internal_Lo.Text)

                ' English internal low window: 32 through 160 F inclusive. The metric window is 0
                ' through 71 C.
                If Gb_English_Unit = True Then
                    'f
                    If i < 32 Then
                        ErrorScreen("Thermocouples INTERNAL_LO: must be > 32 F.")
                        Return False
                    End If

                    If i > 160 Then
                        ErrorScreen("Thermocouples INTERNAL_LO: must not exceed 160 F.")
                        Return False
                    End If

                Else 'if metric
                    'c
                    If i < 0 Then
                        ErrorScreen("Thermocouples INTERNAL_LO: must at least 0 C.")
                        Return False
                    End If

                    If i > 71 Then
                        ErrorScreen("Thermocouples INTERNAL_LO: must not exceed 71 C.")
                        Return False
                    End If

                End If

            Else
                ErrorScreen("Thermocouples INTERNAL_LO: must be a whole number (no decimal).")
                Return False
            End If

            'Internal Hi
            TextBox_Internal_Hi.Text = Trim(TextBox_Internal_Hi.Text)

            If Is_an_Int(TextBox_Internal_Hi.Text) = True Then

                i = Val(TextBox_Internal_Hi.Text)

                ' English internal high window: 33 through 160 F. The metric window is 1 through
                ' 72 C.
                If Gb_English_Unit = True Then
                    'f
                    If i < 33 Then
                        ErrorScreen("Thermocouples INTERNAL_HI: must be at least 33 F.")
                        Return False
                    End If

                    If i > 160 Then
                        ErrorScreen("Thermocouples INTERNAL_HI: must not exceed 160 F.")
                        Return False
                    End If

                Else 'if metric
                    'c
                    If i < 1 Then
                        ErrorScreen("Thermocouples INTERNAL_HI: must be at least 1 C.")
                        Return False
                    End If

                    If i > 72 Then
                        ErrorScreen("Thermocouples INTERNAL_HI: must not exceed 72 C.")
                        Return False
                    End If

                End If

            Else
                ErrorScreen("Thermocouples INTERNAL_HI: must be a whole number (no decimal).")
                Return False
            End If


            'Compare Internal LO and HI

            If CInt(Val(TextBox_Internal_Hi.Text)) < CInt(Val(TextBox_Internal_Lo.Text)) Then
                ' Reached when the internal high value is below the low one.
                ErrorScreen("Thermocouples INTERNAL_HI must be grater than HOTBOX_LO.")
                Return False
            End If

            ' The internal group needs a gap of only 1, so low 20 and high 21 pass.
            If CInt(Val(TextBox_Internal_Hi.Text)) - CInt(Val(TextBox_Internal_Lo.Text)) < 1 Then
                ErrorScreen("Thermocouples: INTERNAL_HI and INTERNAL_LO must be seperated by at least 1.")
                Return False
            End If


            'internal delay
            TextBox_Internal_Delay.Text = Trim(TextBox_Internal_Delay.Text)

            ' The internal delay is a whole number from 0 through 3600 inclusive.
            If Is_an_Int(TextBox_Internal_Delay.Text) = True Then

                i = Val(TextBox_Internal_Delay.Text)

                If i < 0 Then
                    ErrorScreen("Thermocouples INTERNAL_DELAY: must be > 0.")
                    Return False
                End If

                If i > 3600 Then
                    ErrorScreen("Thermocouples INTERNAL_DELAY: must not exceed " & 3600)
                    Return False
                End If

            Else
                ErrorScreen("Thermocouples INTERNAL_DELAY: must be a whole number (no decimal).")
                Return False
            End If


            'internal reset
            TextBox_Internal_Reset.Text = Trim(TextBox_Internal_Reset.Text)

            ' The internal reset follows the same rule and is the final field checked.
            If Is_an_Int(TextBox_Internal_Reset.Text) = True Then

                i = Val(TextBox_Internal_Reset.Text)

                If i < 0 Then
                    ErrorScreen("Thermocouples INTERNAL_RESET: must be > 0.")
                    Return False
                End If

                If i > 3600 Then
                    ErrorScreen("Thermocouples INTERNAL_RESET: must not exceed " & 3600)
                    Return False
                End If

            Else
                ErrorScreen("Thermocouples INTERNAL_RESET: must be a whole number (no decimal).")
                Return False
            End If

        End If


        ' Reached only after every enabled group has passed. Groups whose action reads "DISABLE"
        ' were skipped entirely, with their boxes neither trimmed nor checked.
        Return True

    End Function


End Class
