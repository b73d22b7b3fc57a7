' Shows and edits a per-point sampling schedule in a grid of up to 49 label rows, then tracks the
' run as it proceeds. On load, unused rows are hidden and each row is numbered by port and point.
' Form_Reload then fills the pre-test Dp, its square root and the temperature from Gs_Run_Profile,
' and Paint_Me applies alternating row colours. Timer1_Tick recomputes the average temperature,
' derives each row's dwell time from the entered first-point time, moves the active-row highlight
' and, once past setup, fills the actual columns from sSD_Data and Gi_Inbound_RW.
' Gb_Set_Sample_Time_Reload and Gb_Set_Sample_Time_Active, shared with other code, gate reloading
' and the per-tick work, and Button_Accept_Click writes the chosen time back into Gs_Run_Profile.
Partial Public Class Set_Sample_Time_201a
    Inherits System.Windows.Forms.Form

    Private Property dAvg_TS_Sum2 As Object

    ''' <summary>
    ''' Builds the row arrays, hides and numbers rows, then fills and colours them; Form_Reload must
    ''' run before Paint_Me only in the sense that both must follow the array setup, since every
    ''' later step indexes those arrays.
    ''' </summary>
    Private Sub Set_Sample_Time_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer, j As Integer, Port As Integer, Max_Port As Integer, Max_Pt As Integer

        ' In any mode past setup the screen becomes view-only: the time entry panel is hidden and
        ' Accept turns into Close, which Button_Accept_Click checks so that it skips validation
        ' and leaves the profile untouched.
        If Gi_Console_Mode > Gi_MODE_SETUP Then
            'for port change
            Panel_Sample_Time.Visible = False
            Panel_Main.Top = 40
            Me.Text = " "
            Button_Accept.Text = "Close"
        End If

        ' A zero total is rebuilt as ports times points, for example 2 ports and 6 points give 12
        ' rows; non-numeric profile text makes Val return 0 and so gives 0 rows.
        If Gi_Total_Sample_Pt = 0 Then Gi_Total_Sample_Pt = CInt(Val(Gs_Run_Profile(PRO_PORTS_USE))) * CInt(Val(Gs_Run_Profile(PRO_POINTS_USE)))
        ' Each per-row label array is filled from the controls in TableLayoutPanel1; every later
        ' loop indexes these arrays by sample row starting at 1, up to 49.
        Label_TP = ControlArrayUtils.getControlArray(TableLayoutPanel1, "Label_TP", "")
        Label_PORT = ControlArrayUtils.getControlArray(TableLayoutPanel1, "Label_PORT", "")
        Label_POINT = ControlArrayUtils.getControlArray(TableLayoutPanel1, "Label_POINT", "")
        Label_Pre_Dp = ControlArrayUtils.getControlArray(TableLayoutPanel1, "Label_Pre_Dp", "")
        Label_Pre_Dp_Sqrt = ControlArrayUtils.getControlArray(TableLayoutPanel1, "Label_Pre_Dp_Sqrt", "")
        Label_Pre_Cal_Dwell_Time = ControlArrayUtils.getControlArray(TableLayoutPanel1, "Label_Pre_Cal_Dwell_Time", "")
        Label_Pre_Temp = ControlArrayUtils.getControlArray(TableLayoutPanel1, "Label_Pre_Temp", "")
        Label_Actual_Dp = ControlArrayUtils.getControlArray(TableLayoutPanel1, "Label_Actual_Dp", "")
        Label_Actual_Dwell_Min = ControlArrayUtils.getControlArray(TableLayoutPanel1, "Label_Actual_Dwell_Min", "")
        Label_Actual_Dwell_Sec = ControlArrayUtils.getControlArray(TableLayoutPanel1, "Label_Actual_Dwell_Sec", "")
        Label_Actual_Temp = ControlArrayUtils.getControlArray(TableLayoutPanel1, "Label_Actual_Temp", "")
        Label_Actual_Temp_Diff = ControlArrayUtils.getControlArray(TableLayoutPanel1, "Label_Actual_Temp_Diff", "")
        Label_Volume = ControlArrayUtils.getControlArray(TableLayoutPanel1, "Label_Volume", "")


        ' Rows past the last sample point are hidden, so with 12 points rows 13 to 49 disappear;
        ' with 49 or more points the loop does not run.
        For i = Gi_Total_Sample_Pt + 1 To 49
            Label_TP(i).Visible = False
            Label_PORT(i).Visible = False
            Label_POINT(i).Visible = False
            Label_Pre_Dp(i).Visible = False
            Label_Pre_Dp_Sqrt(i).Visible = False
            Label_Pre_Cal_Dwell_Time(i).Visible = False
            Label_Pre_Temp(i).Visible = False

            Label_Actual_Dp(i).Visible = False
            Label_Actual_Dwell_Min(i).Visible = False
            Label_Actual_Dwell_Sec(i).Visible = False
            Label_Actual_Temp(i).Visible = False
            Label_Actual_Temp_Diff(i).Visible = False
            Label_Volume(i).Visible = False
        Next

        ' Port is a running row index, not a port number: ports form the outer loop and points the
        ' inner one, so 2 ports of 3 points label rows 1 to 6 as (1,1), (1,2), (1,3), (2,1),
        ' (2,2), (2,3).
        Port = 1
        For Max_Port = 1 To Gs_Run_Profile(PRO_PORTS_USE)
            For Max_Pt = 1 To Gs_Run_Profile(PRO_POINTS_USE)
                Label_PORT(Port).Text = Max_Port
                Label_POINT(Port).Text = Max_Pt
                Port = Port + 1
            Next
        Next

        Call Form_Reload()

        Call Paint_Me()
    End Sub


    ''' <summary>
    ''' Refreshes the unit labels, the first-point time box and the three pre-test columns from
    ''' Gs_Run_Profile; it runs at load and again whenever Timer1_Tick takes the reload flag.
    ''' </summary>
    Public Sub Form_Reload()
        Dim tt As Double
        Dim i As Integer

        If Gb_English_Unit = True Then
            Label_Stack_Temperature_Pre.Text = "°F"
            Label_Stack_Temp_Actual.Text = "°F"
            Label_Pre_Del_P_Unit.Text = "in"
            Label_Del_P_Unit.Text = "in"
        Else
            Label_Stack_Temperature_Pre.Text = "°C"
            Label_Stack_Temp_Actual.Text = "°C"
            Label_Pre_Del_P_Unit.Text = "mm"
            Label_Del_P_Unit.Text = "mm"
        End If

        Try
            ' CDbl throws on text that is not a number and the catch clears the box; zero or a
            ' negative value also leaves it empty, so only a positive time is shown.
            tt = CDbl(Gs_Run_Profile(PRO_201A_FIRST_PT_TRAVERSE_TIME))
            If tt > 0.0 Then
                TextBox_First_PT_Traverse_Time.Text = tt
            Else
                TextBox_First_PT_Traverse_Time.Text = ""
            End If
        Catch ex As Exception
            TextBox_First_PT_Traverse_Time.Text = ""
        End Try

        Try
            ' The running sum and count restart here, and Timer1_Tick rebuilds both from the label
            ' text on every third tick, so these values last only until then.
            dAvg_TS_Sum = 0.0
            iAvg_TS_Count = 0

            For i = 1 To Gi_Total_Sample_Pt
                ' Row i reads profile entry 25 + i, so row 1 reads entry 26 and row 12 reads entry
                ' 37; the first extracted field goes to the Dp column and the second to the
                ' temperature column.
                Label_Pre_Dp(i).Text = Extract_Dp_n_Temperature_Val_(Gs_Run_Profile(25 + 1 + i - 1), 1)
                Label_Pre_Temp(i).Text = Extract_Dp_n_Temperature_Val_(Gs_Run_Profile(25 + 1 + i - 1), 2)
                dAvg_TS_Sum = dAvg_TS_Sum + CInt(Val(Label_Pre_Temp(i).Text))
                iAvg_TS_Count += 1

                Try
                    ' A Dp of 4 gives 2 here; any exception from the root or the formatting leaves
                    ' 0 instead, and if that happens in the first row the timer shows "-?-" for
                    ' dwell times.
                    Label_Pre_Dp_Sqrt(i).Text = Format4Four(Math.Pow(Val(Label_Pre_Dp(i).Text), 0.5))
                Catch ex As Exception
                    Label_Pre_Dp_Sqrt(i).Text = 0
                End Try
            Next

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Colours all 49 rows, hidden ones included, alternating by parity; the port, point and
    ''' pre-test columns take the _P variants. The restore block in Timer1_Tick repeats this exact
    ''' scheme, so a change here must be made there as well.
    ''' </summary>
    Sub Paint_Me()
        Dim i As Integer
        For i = 1 To 49
            If Is_Even_Number(i) Then
                Label_TP(i).BackColor = cColor_Even_Row
                Label_PORT(i).BackColor = cColor_Even_Row_P
                Label_POINT(i).BackColor = cColor_Even_Row_P
                Label_Pre_Dp(i).BackColor = cColor_Even_Row_P
                Label_Pre_Dp_Sqrt(i).BackColor = cColor_Even_Row_P
                Label_Pre_Cal_Dwell_Time(i).BackColor = cColor_Even_Row_P
                Label_Pre_Temp(i).BackColor = cColor_Even_Row_P
                Label_Actual_Dp(i).BackColor = cColor_Even_Row
                Label_Actual_Dwell_Min(i).BackColor = cColor_Even_Row
                Label_Actual_Dwell_Sec(i).BackColor = cColor_Even_Row
                Label_Actual_Temp(i).BackColor = cColor_Even_Row
                Label_Actual_Temp_Diff(i).BackColor = cColor_Even_Row
                Label_Volume(i).BackColor = cColor_Even_Row
            Else
                Label_TP(i).BackColor = cColor_Odd_Row
                Label_PORT(i).BackColor = cColor_Odd_Row_P
                Label_POINT(i).BackColor = cColor_Odd_Row_P
                Label_Pre_Dp(i).BackColor = cColor_Odd_Row_P
                Label_Pre_Dp_Sqrt(i).BackColor = cColor_Odd_Row_P
                Label_Pre_Cal_Dwell_Time(i).BackColor = cColor_Odd_Row_P
                Label_Pre_Temp(i).BackColor = cColor_Odd_Row_P
                Label_Actual_Dp(i).BackColor = cColor_Odd_Row
                Label_Actual_Dwell_Min(i).BackColor = cColor_Odd_Row
                Label_Actual_Dwell_Sec(i).BackColor = cColor_Odd_Row
                Label_Actual_Temp(i).BackColor = cColor_Odd_Row
                Label_Actual_Temp_Diff(i).BackColor = cColor_Odd_Row
                Label_Volume(i).BackColor = cColor_Odd_Row
            End If
        Next

        Label_Avg_TS.BackColor = cColor_Odd_Row_P
    End Sub

    ''' <summary>
    ''' Every tick, unless connecting, this handles the reload flag and then, only while the screen
    ''' is active, dwell times, highlight and actual values; the average temperature is refreshed on
    ''' every third tick. Old_Sample_Pt starts at -1, so the first active pass always differs from
    ''' the current point and paints the highlight.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim i As Integer, t_sec As Integer
        Static Old_Sample_Pt As Object = -1
        Dim t_min_Sum As Double = 0
        Static t_cnt As Integer = 0

        If Gs_Busy_Msg = "Connecting" Then Exit Sub

        ' t_cnt runs 1, 2, 3 and resets at 3, so the average block runs once every three ticks.
        t_cnt = t_cnt + 1
        If t_cnt > 2 Then
            t_cnt = 0

            Try
                dAvg_TS_Sum = 0.0
                iAvg_TS_Count = 0

                If Gi_Console_Mode = Gi_MODE_SETUP Then
                    ' In setup the row count follows the profile on each pass, so edits to ports
                    ' or points take effect without reloading.
                    Gi_Total_Sample_Pt = CInt(Val(Gs_Run_Profile(PRO_PORTS_USE))) * CInt(Val(Gs_Run_Profile(PRO_POINTS_USE)))
                End If

                For i = 1 To Gi_Total_Sample_Pt
                    dAvg_TS_Sum = dAvg_TS_Sum + Val(Label_Pre_Temp(i).Text)
                    iAvg_TS_Count += 1
                Next
            Catch ex As Exception

            End Try

            ' The count guard avoids dividing by zero; with no rows the label keeps its last text.
            ' Temperatures 250, 260 and 270 give 780 / 3 = 260 before formatting.
            If iAvg_TS_Count > 0 Then
                Label_Avg_TS.Text = Format4One(dAvg_TS_Sum / Val(iAvg_TS_Count))
            End If
        End If


        ' Another part of the program asks for a reload through this flag; reloading also makes
        ' the screen active. Only a shown instance takes it, so the main form's hidden one does not.
        If Gb_Set_Sample_Time_Reload = True And Visible Then
            Gb_Set_Sample_Time_Reload = False
            Call Form_Reload()
            Gb_Set_Sample_Time_Active = True
        End If

        ' Everything below runs only while the active flag is set; a reload sets it and both exits
        ' of Button_Accept_Click clear it.
        If Gb_Set_Sample_Time_Active = False Then Exit Sub

        Gi_Set_Sample_Time_Active = 5

        If Gi_Console_Mode = Gi_MODE_SETUP Then
            Try
                Gi_Total_Sample_Pt = CInt(Val(Gs_Run_Profile(PRO_PORTS_USE))) * CInt(Val(Gs_Run_Profile(PRO_POINTS_USE)))
            Catch ex As Exception
                ' If the product cannot be converted to an Integer, 12 rows are assumed.
                Gi_Total_Sample_Pt = 12
            End Try
        End If

        TextBox_First_PT_Traverse_Time.Text = Trim(TextBox_First_PT_Traverse_Time.Text)
        ' Dwell times are recomputed only while the box holds a number; otherwise the columns keep
        ' their last values.
        If Is_a_Number(TextBox_First_PT_Traverse_Time.Text) = True Then

            Try
                Dim t_min As Double, t_duration As Double


                t_duration = Val(TextBox_First_PT_Traverse_Time.Text)


                ' Each row's dwell time is the entered time scaled by its square-root Dp over the
                ' value in Label_Pre_Dp_Sqrt1: time 2 with a divisor of 1.5 and a row value of 3
                ' gives 2 × 3 / 1.5 = 4. A zero divisor shows "-?-", which Val reads as 0, so the
                ' sum gains nothing.
                t_min = Val(Label_Pre_Dp_Sqrt1.Text)
                For i = 1 To Gi_Total_Sample_Pt
                    If t_min = 0 Then
                        Label_Pre_Cal_Dwell_Time(i).Text = "-?-"
                    Else
                        Label_Pre_Cal_Dwell_Time(i).Text = Format4Two(t_duration * Val(Label_Pre_Dp_Sqrt(i).Text) / t_min)
                    End If
                    t_min_Sum = t_min_Sum + Val(Label_Pre_Cal_Dwell_Time(i).Text)

                    ' The highlight check sits inside the row loop but acts at most once per
                    ' change, because Old_Sample_Pt catches up at the end of the block; with zero
                    ' rows the loop never runs and the highlight is not moved.
                    If Old_Sample_Pt <> Gi_Current_Sample_Pt Then
                        ' In done mode no row gets the active colour, yet the previous row is
                        ' still restored when the current point changes.
                        If Gi_Console_Mode <> Gi_MODE_DONE Then
                            ' A current point of 0 is treated as row 1, and this writes 1 back
                            ' into the shared Gi_Current_Sample_Pt.
                            If Gi_Current_Sample_Pt = 0 Then Gi_Current_Sample_Pt = 1
                            Label_TP(Gi_Current_Sample_Pt).BackColor = cColor_Active_Row
                            Label_PORT(Gi_Current_Sample_Pt).BackColor = cColor_Active_Row
                            Label_POINT(Gi_Current_Sample_Pt).BackColor = cColor_Active_Row
                            Label_Pre_Dp(Gi_Current_Sample_Pt).BackColor = cColor_Active_Row
                            Label_Pre_Dp_Sqrt(Gi_Current_Sample_Pt).BackColor = cColor_Active_Row
                            Label_Pre_Cal_Dwell_Time(Gi_Current_Sample_Pt).BackColor = cColor_Active_Row
                            Label_Pre_Temp(Gi_Current_Sample_Pt).BackColor = cColor_Active_Row

                            Label_Actual_Dp(Gi_Current_Sample_Pt).BackColor = cColor_Active_Row
                            Label_Actual_Dwell_Min(Gi_Current_Sample_Pt).BackColor = cColor_Active_Row
                            Label_Actual_Dwell_Sec(Gi_Current_Sample_Pt).BackColor = cColor_Active_Row
                            Label_Actual_Temp(Gi_Current_Sample_Pt).BackColor = cColor_Active_Row
                            Label_Actual_Temp_Diff(Gi_Current_Sample_Pt).BackColor = cColor_Active_Row
                            Label_Volume(Gi_Current_Sample_Pt).BackColor = cColor_Active_Row
                        End If

                        ' Restore paint
                        If Old_Sample_Pt > 0 Then
                            If Is_Even_Number(Old_Sample_Pt) Then
                                Label_TP(Old_Sample_Pt).BackColor = cColor_Even_Row
                                Label_PORT(Old_Sample_Pt).BackColor = cColor_Even_Row_P
                                Label_POINT(Old_Sample_Pt).BackColor = cColor_Even_Row_P
                                Label_Pre_Dp(Old_Sample_Pt).BackColor = cColor_Even_Row_P
                                Label_Pre_Dp_Sqrt(Old_Sample_Pt).BackColor = cColor_Even_Row_P
                                Label_Pre_Cal_Dwell_Time(Old_Sample_Pt).BackColor = cColor_Even_Row_P
                                Label_Pre_Temp(Old_Sample_Pt).BackColor = cColor_Even_Row_P
                                Label_Actual_Dp(Old_Sample_Pt).BackColor = cColor_Even_Row
                                Label_Actual_Dwell_Min(Old_Sample_Pt).BackColor = cColor_Even_Row
                                Label_Actual_Dwell_Sec(Old_Sample_Pt).BackColor = cColor_Even_Row
                                Label_Actual_Temp(Old_Sample_Pt).BackColor = cColor_Even_Row
                                Label_Actual_Temp_Diff(Old_Sample_Pt).BackColor = cColor_Even_Row
                                Label_Volume(Old_Sample_Pt).BackColor = cColor_Even_Row
                            Else
                                Label_TP(Old_Sample_Pt).BackColor = cColor_Odd_Row
                                Label_PORT(Old_Sample_Pt).BackColor = cColor_Odd_Row_P
                                Label_POINT(Old_Sample_Pt).BackColor = cColor_Odd_Row_P
                                Label_Pre_Dp(Old_Sample_Pt).BackColor = cColor_Odd_Row_P
                                Label_Pre_Dp_Sqrt(Old_Sample_Pt).BackColor = cColor_Odd_Row_P
                                Label_Pre_Cal_Dwell_Time(Old_Sample_Pt).BackColor = cColor_Odd_Row_P
                                Label_Pre_Temp(Old_Sample_Pt).BackColor = cColor_Odd_Row_P
                                Label_Actual_Dp(Old_Sample_Pt).BackColor = cColor_Odd_Row
                                Label_Actual_Dwell_Min(Old_Sample_Pt).BackColor = cColor_Odd_Row
                                Label_Actual_Dwell_Sec(Old_Sample_Pt).BackColor = cColor_Odd_Row
                                Label_Actual_Temp(Old_Sample_Pt).BackColor = cColor_Odd_Row
                                Label_Actual_Temp_Diff(Old_Sample_Pt).BackColor = cColor_Odd_Row
                                Label_Volume(Old_Sample_Pt).BackColor = cColor_Odd_Row
                            End If
                        End If

                        Old_Sample_Pt = Gi_Current_Sample_Pt
                    End If
                Next

                If t_min = 0 Then
                    Label_Total_Minutes.Text = "-?-"
                Else
                    Label_Total_Minutes.Text = Format4Two(t_min_Sum)
                End If

            Catch ex As Exception

                ' Any exception in the loop, such as a row index the arrays do not hold, ends the
                ' pass with "-?-" as the total.
                Label_Total_Minutes.Text = "-?-"

            End Try

            ' I start displaying the 'Actual' value when actually sample.
            Dim ii As Integer
            Try
                ' Actual columns are filled only once past setup; in done mode all rows up to the
                ' current point are read from sSD_Data, otherwise the current row is still running
                ' and is filled from the live registers further down.
                If Gi_Console_Mode > Gi_MODE_SETUP Then
                    If Gi_Console_Mode = Gi_MODE_DONE Then
                        ii = Gi_Current_Sample_Pt
                    Else
                        ii = Gi_Current_Sample_Pt - 1
                    End If

                    If Gi_Console_Mode = Gi_MODE_SETUP Then ii = CInt(Val(Gs_Run_Profile(PRO_PORTS_USE))) * CInt(Val(Gs_Run_Profile(PRO_POINTS_USE)))

                    ' Row i reads sSD_Data row i - 1. Column 0 of 250 gives (250 / 100)^2 = 6.25;
                    ' column 2 of 655 gives 65.5 - 40 = 25.5, plus 0.5 and Int gives 26, so halves
                    ' round up. Each difference is the average minus the row's actual temperature.
                    For i = 1 To ii
                        If Gb_English_Unit = True Then
                            Label_Actual_Dp(i).Text = Format4Two(Conv_mm2in((sSD_Data(i - 1, 0) / 100) ^ 2))
                            Label_Actual_Temp(i).Text = Int(Val((Conv_C2F((Val(sSD_Data(i - 1, 2)) / 10) - 40)) + 0.5))
                            Label_Actual_Temp_Diff(i).Text = Format4One(Val(Label_Avg_TS.Text) - Val(Label_Actual_Temp(i).Text))
                        Else
                            Label_Actual_Dp(i).Text = Format4One((sSD_Data(i - 1, 0) / 100) ^ 2)
                            Label_Actual_Temp(i).Text = Int(Val((Val(sSD_Data(i - 1, 2)) / 10) - 40 + 0.5))
                            Label_Actual_Temp_Diff(i).Text = Format4One(Val(Label_Avg_TS.Text) - Val(Label_Actual_Temp(i).Text))
                        End If

                        ' Completed rows get whole minutes only, from column 1 when it is numeric:
                        ' 150 seconds gives Int(2.5) = 2.
                        If Is_a_Number(sSD_Data(i - 1, 1)) = True Then
                            t_sec = Val(sSD_Data(i - 1, 1))
                            Label_Actual_Dwell_Min(i).Text = Int(Val(t_sec / 60))
                        End If

                        ' Column 3 is divided by 1000 before formatting, so 12345 becomes 12.345.
                        Label_Volume(i).Text = Format4One(sSD_Data(i - 1, 3) / 1000.0)
                    Next

                    If Gb_English_Unit = True Then
                    Else
                        ' For metric units the current row's Dp is replaced by the live register
                        ' divided by 10, so 63 gives 6.3.
                        Label_Actual_Dp(Gi_Current_Sample_Pt).Text = Format4One(Gi_Inbound_RW(IB_DELTA_P_RUNNING_AVERAGE) / 10.0)
                    End If
                    ' Elapsed seconds combine two registers as high × 10000 + low: high 1 and low
                    ' 234 give 10234 seconds, shown as 170 minutes and 34 seconds.
                    t_sec = (Gi_Inbound_RW(IB_CURRENT_TRAVERSE_ELAPSE_H) * 10000) + Gi_Inbound_RW(IB_CURRENT_TRAVERSE_ELAPSE_L)

                    Label_Actual_Dwell_Min(Gi_Current_Sample_Pt).Text = Int(Val(t_sec / 60))
                    Label_Actual_Dwell_Sec(Gi_Current_Sample_Pt).Text = Int(Val(t_sec Mod 60))
                End If
            Catch ex As Exception
            End Try
        End If
    End Sub


    Private Sub Button_Accept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Accept.Click
        ' Close mode only clears the active flag and closes; nothing is validated or stored.
        If Button_Accept.Text = "Close" Then
            Gb_Set_Sample_Time_Active = False
            ' Close, not Hide: under Mono a modal dialog that hides itself can leave its owner disabled.
            Me.Close()
            Exit Sub
        End If

        ' Val does not throw on text, so "abc" becomes 0 and gets the first message; a value too
        ' large for an Integer overflows into the catch and gets the second. Conversion rounds, so
        ' "0.5" becomes 0 and is refused while "0.6" becomes 1 and passes.
        Try
            Dim n_sec As Integer
            TextBox_First_PT_Traverse_Time.Text = Trim(TextBox_First_PT_Traverse_Time.Text)
            n_sec = Val(TextBox_First_PT_Traverse_Time.Text)
            If n_sec < 1 Then
                MsgBox("'Test Duration in minutes (perfered):' must be at least 1 minutes.")
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox("'Test Duration in minutes (perfered):' is not a number.")
            Exit Sub
        End Try

        ' The entered text is stored as typed, and the seconds use the rounded minutes: "2.5"
        ' gives CInt 2, so 120 seconds. The estimate copies the total label, which can hold "-?-".
        Gs_Run_Profile(PRO_201A_FIRST_PT_TRAVERSE_TIME) = TextBox_First_PT_Traverse_Time.Text
        Gs_Run_Profile(PRO_SAMPLE_TIME_IN_SECONDS) = CInt(Val(TextBox_First_PT_Traverse_Time.Text)) * 60
        Gs_Run_Profile(PRO_201A_ESTIMATE_RUN_TIME) = Label_Total_Minutes.Text

        Gb_Set_Sample_Time_Active = False
        Me.Close()
    End Sub

    Private Sub TextBox_First_PT_Traverse_Time_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox_First_PT_Traverse_Time.TextChanged
        ' Only b_Scr_Update is raised here; the dwell columns follow the new text on the next
        ' active timer tick.
        b_Scr_Update = True
    End Sub

End Class
