' Runs the Method 2 velocity screen from a repeating timer. Each tick blinks a disconnect label,
' takes live pressure and delta-P readings, and recomputes the traverse averages from the
' per-point text boxes. It then derives stack velocity and enables or disables the use, accept and
' sample-time buttons. The averaging helpers scan the TextBox_POINT and TextBox_TEMP arrays from
' row 1 and stop at the first blank or non-numeric row, so only a leading run of filled rows
' counts. Accepting copies the form's values into Gs_Run_Profile and raises b_Run_Profile_Save;
' the next tick saves the profile and closes the form through Do_exit.
Imports System.Math
Imports System.Drawing.Drawing2D

Partial Public Class Method_2
    Inherits System.Windows.Forms.Form

    Private Sub Timer_Method_2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_Method_2.Tick
        ' bError starts True and is cleared by the validity checks below; True calls Enable_Use
        ' and False calls Enable_Use_NOT.
        Dim bError As Boolean = True
        ' Static locals keep their values between ticks: iRemind counts down ticks after the
        ' square-root average text changes, iDelay_Range drives the blink, and sD_AVG_Sv_Save
        ' holds the last seen square-root average text.
        Static iRemind As Integer = 0
        Static iDelay_Range As Integer = 0
        Static sD_AVG_Sv_Save As String

        iDelay_Range = iDelay_Range + 1

        ' While Gd_TC_Stack equals 6666 the label is shown, and its text is blank on one tick in
        ' every four (iDelay_Range Mod 4 = 2), so it blinks.
        If Gd_TC_Stack = 6666 Then
            Label_TC_Disconnected.Visible = True
            If iDelay_Range Mod 4 = 2 Then
                Label_TC_Disconnected.Text = ""
            Else
                Label_TC_Disconnected.Text = "Disconnected"
            End If
        Else
            Label_TC_Disconnected.Visible = False
        End If

        ' When the flag is set, this tick only copies the static pressure into the pressure box
        ' and clears the flag; all other refresh work waits for the next tick.
        If Gb_Transfer_Stack_Press_2_Method2 Then
            Gb_Transfer_Stack_Press_2_Method2 = False

            If Gb_English_Unit Then
                TextBox_Stack_Absolute_Pressure.Text = Gd_Stack_Static_in
            Else
                Dim obj As Object = Gd_Stack_Static_mm
                ' The metric pressure-type setting picks kPa with two decimals; otherwise the mm
                ' value is shown with one decimal.
                If Trim(Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE)) = "True" Then
                    TextBox_Stack_Absolute_Pressure.Text = Format4Two(Conv_mmHg2kPa(obj))
                Else
                    TextBox_Stack_Absolute_Pressure.Text = Format4One(obj)
                End If
            End If
        Else

            ' Label_Stack_Temp is the temperature the velocity formula reads below, so a value
            ' typed into TextBox_Stack_Temp_Avg takes effect on this tick.
            Label_Stack_Temp.Text = TextBox_Stack_Temp_Avg.Text
            Label_Avg_SQR_Delta_P.Text = TextBox_SQR_Delta_P_Avg.Text


            ' A changed square-root average restarts the countdown. The change tick sets 7 and at
            ' once decrements it to 6, so the conversion below runs six ticks later if the text is
            ' left alone.
            If sD_AVG_Sv_Save <> Trim(TextBox_SQR_Delta_P_Avg.Text) Then
                sD_AVG_Sv_Save = Trim(TextBox_SQR_Delta_P_Avg.Text)
                iRemind = 7
            End If

            ' Setting sample time needs a computed numeric velocity, which the velocity block
            ' further down writes or replaces with "?".
            If (Is_a_Number(Trim(TextBox_Stack_Velocity.Text))) And (Trim(TextBox_Stack_Velocity.Text) <> "") Then
                Button_Set_Sample_Time.Enabled = True
            Else
                Button_Set_Sample_Time.Enabled = False
            End If


            If iRemind > 0 Then
                iRemind = iRemind - 1
            End If

            ' A value typed with a leading "s" or "S" is read as a plain delta-P. For example
            ' "s0.25" becomes 0.25, its square root 0.5 is written back formatted, and the next
            ' tick stores that new text without an "s", so it is not converted again.
            If (iRemind = 0) And ((Microsoft.VisualBasic.Left(sD_AVG_Sv_Save, 1) = "s") Or (Microsoft.VisualBasic.Left(sD_AVG_Sv_Save, 1) = "S")) Then
                Try
                    sD_AVG_Sv_Save = Microsoft.VisualBasic.Right(sD_AVG_Sv_Save, Len(sD_AVG_Sv_Save) - 1)
                    Dim D_sD_AVG_Sv As Double = Val(sD_AVG_Sv_Save)
                    D_sD_AVG_Sv = D_sD_AVG_Sv ^ 0.5
                    TextBox_SQR_Delta_P_Avg.Text = Format4Three(D_sD_AVG_Sv)
                Catch ex As Exception

                End Try
            End If


            If iAccept_Button_Delay > 0 Then
                iAccept_Button_Delay = iAccept_Button_Delay - 1
            End If

            ' Under Method 201a every one of iMaxium_Sample_Pts rows needs a numeric point and
            ' temperature; otherwise only a positive computed square-root average is required.
            If Gs_Run_Profile(PRO_EPA_METHOD) = "B - Method 201a" Then         ' EPA Method = 201a
                Dim iIndex As Integer
                For iIndex = 1 To iMaxium_Sample_Pts
                    If (Is_a_Number(TextBox_POINT(iIndex).Text)) And (Trim(TextBox_POINT(iIndex).Text) <> "") And (Is_a_Number(TextBox_TEMP(iIndex).Text)) And (Trim(TextBox_TEMP(iIndex).Text) <> "") Then
                        'OK
                    Else
                        bError = False
                        Exit For
                    End If
                Next
            Else
                If (Is_a_Number(Trim(Label_SQR_Avg_Del_P.Text))) And (Trim(Label_SQR_Avg_Del_P.Text) <> "") Then
                    If Val(Trim(Label_SQR_Avg_Del_P.Text)) > 0 Then
                        bError = True
                    Else
                        bError = False
                    End If
                Else
                    bError = False
                End If
            End If

            If bError Then
                Enable_Use()
            Else
                Enable_Use_NOT()
            End If

            Try
                ' VB's And evaluates every operand, so CDbl runs even when the text is not
                ' numeric; the Catch turns that exception into a disabled Accept button. Moisture
                ' (BWS) must lie in 0 to below 100 percent.
                If (Is_a_Number(TextBox_SQR_Delta_P_Avg.Text)) And (Trim(TextBox_SQR_Delta_P_Avg.Text) <> "") And (CDbl(TextBox_SQR_Delta_P_Avg.Text) > 0) And (Is_a_Number(TextBox_Stack_Velocity.Text)) And (Trim(TextBox_Stack_Velocity.Text) <> "") And (Val(TextBox_BWS.Text) < 100) And (Val(TextBox_BWS.Text) >= 0) Then
                    Button_Accept.Enabled = True
                Else
                    Button_Accept.Enabled = False
                End If
            Catch ex As Exception
                Button_Accept.Enabled = False
            End Try


            ' Live averages are recomputed only when row 1 holds a number, which guarantees the
            ' Cal_Avg helpers divide by a count of at least 1.
            If (Is_a_Number(TextBox_POINT1.Text)) And (Trim(TextBox_POINT1.Text) <> "") Then
                If Gb_English_Unit Then
                    Label_SQR_Avg_Del_P.Text = Format4Three(Cal_Avg_SQR_Del_P())
                    Label_Delta_P_Avg_.Text = Format4Three(Cal_Avg_Del_P())
                Else
                    Label_SQR_Avg_Del_P.Text = Format4Two(Cal_Avg_SQR_Del_P())
                    Label_Delta_P_Avg_.Text = Format4Two(Cal_Avg_Del_P())
                End If
                ' Temperatures are averaged only if row 1 has one; otherwise the average label is
                ' cleared.
                If (Is_a_Number(TextBox_TEMP(1).Text)) And (Trim(TextBox_TEMP(1).Text) <> "") Then
                    Label_Avg_Stack_TC.Text = Format4One(Cal_Avg_Stack_TC())
                Else
                    Label_Avg_Stack_TC.Text = ""
                End If
            End If

            If Trim(TextBox_POINT1.Text) = "" Then
                Button_Clear_Data.Visible = False
            Else
                Button_Clear_Data.Visible = True
            End If

            If Gb_English_Unit Then
                Dim s_Del_P As String = Format4Two(Conv_mm2in(Gd_Delta_P))
                ' Formatting a small negative reading can yield "-0.00", so it is shown as plain
                ' zero.
                If s_Del_P = "-0.00" Then s_Del_P = "0.00"
                Label_Current_Del_P.Text = s_Del_P
                If CheckBox_Stack_Pressure_Live.Checked Then
                    Me.TextBox_Stack_Absolute_Pressure.Text = Format4Two(Conv_mm2in(Gd_Baro))
                End If

            Else
                Dim s_Del_P As String = Format4One(Gd_Delta_P)
                If s_Del_P = "-0.0" Then s_Del_P = "0.0"
                If Trim(Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE)) = "True" Then
                    ' In the Pa setting the one-decimal mm text is converted and truncated to a
                    ' whole number by Int.
                    Label_Current_Del_P.Text = Int(Val(Conv_mmH2O2Pa(s_Del_P)))
                Else
                    Label_Current_Del_P.Text = s_Del_P

                End If

                If CheckBox_Stack_Pressure_Live.Checked Then
                    If Trim(Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE)) = "True" Then
                        TextBox_Stack_Absolute_Pressure.Text = Format4One(Conv_mmHg2kPa(Gd_Baro))
                    Else
                        ' Adding 0.5 before Int rounds a non-negative reading to the nearest whole
                        ' number, e.g. 759.6 becomes 760.
                        TextBox_Stack_Absolute_Pressure.Text = Int(Val(Gd_Baro + 0.5))
                    End If
                End If
            End If

            If (Is_a_Number(TextBox_SQR_Delta_P_Avg.Text)) And (Trim(TextBox_SQR_Delta_P_Avg.Text) <> "") Then
                Panel_Stack_Vel_Cal.Visible = True
            End If

            Try
                If (Is_a_Number(TextBox_SQR_Delta_P_Avg.Text)) And (Trim(TextBox_SQR_Delta_P_Avg.Text) <> "") And (Is_a_Number(TextBox_Stack_Absolute_Pressure.Text)) And (Trim(TextBox_Stack_Absolute_Pressure.Text) <> "") Then
                    ' When the average is zero or negative, the velocity box is left as it was.
                    If CDbl(TextBox_SQR_Delta_P_Avg.Text) > 0 Then
                        Label_Avg_SQR_Delta_P.Text = TextBox_SQR_Delta_P_Avg.Text
                        Dim Kp As Double = Val(TextBox_Kp.Text)
                        Dim Cp As Double = Val(TextBox_Cp.Text)
                        Dim Ts, Pa, Delta_P, Ms, Vs As Double
                        ' Temperature is made absolute: Fahrenheit plus 459.67 or Celsius plus
                        ' 273.15.
                        If Gb_English_Unit Then
                            Ts = Val(Label_Stack_Temp.Text) + 459.67
                        Else
                            Ts = Val(Label_Stack_Temp.Text) + 273.15
                        End If
                        ' This is the averaged square root of delta-P, taken from the label that
                        ' was just copied from the text box.
                        Delta_P = Label_Avg_SQR_Delta_P.Text

                        If Gb_English_Unit Then
                            Pa = Val(TextBox_Stack_Absolute_Pressure.Text)
                        Else
                            If Trim(Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE)) = "True" Then
                                Pa = Conv_kPaHg2mm(Val(TextBox_Stack_Absolute_Pressure.Text))
                                ' In the Pa setting the root average is in square-root Pa, so it
                                ' is multiplied by the square root of the one-Pa-to-mm factor to
                                ' bring it to square-root mm, matching the pressure converted to
                                ' mm.
                                Delta_P = Delta_P * Sqrt(Conv_PaH2O2mm(1))
                            Else
                                Pa = Val(TextBox_Stack_Absolute_Pressure.Text)
                            End If
                        End If

                        ' Wet molecular weight mixes the dry weight with water at 18 by the
                        ' moisture fraction, e.g. Md 29 and BWS 10 give 29*0.9 + 18*0.1 = 27.9.
                        Ms = Val(TextBox_Md.Text) * (1 - Val(TextBox_BWS.Text) / 100) + 18 * (Val(TextBox_BWS.Text) / 100)

                        ' Vs = Kp*Cp*rootDeltaP*sqrt(Ts/(Pa*Ms)). For example Kp 1, Cp 1, root 2,
                        ' Ts 100, Pa 5 and Ms 5 give sqrt(100/25) = 2 and Vs = 4.
                        Vs = Ts / (Pa * Ms)
                        Vs = Vs ^ 0.5
                        Vs = Kp * Cp * Delta_P * Vs

                        ' Double division by zero yields Infinity or NaN instead of throwing, so a
                        ' zero pressure or weight is caught here and shown as "?".
                        If Pa * Ms = 0 Then
                            TextBox_Stack_Velocity.Text = "?"
                        Else
                            TextBox_Stack_Velocity.Text = Format4Two(Vs)
                        End If
                    End If
                Else
                    TextBox_Stack_Velocity.Text = "?"
                End If
            Catch ex As Exception
                TextBox_Stack_Velocity.Text = "?"
            End Try

            ' The count is the leading run of filled rows, so a gap makes later rows not count;
            ' under 201a the label turns green only when all required points are filled.
            Label_Items_Count.Text = Count_Active_Items() & " of " & iMaxium_Sample_Pts
            If Gs_Run_Profile(PRO_EPA_METHOD) = "B - Method 201a" Then                            ' EPA Method = 201a
                If Count_Active_Items() = iMaxium_Sample_Pts Then
                    Label_Items_Count.BackColor = Color.LightGreen
                Else
                    Label_Items_Count.BackColor = Color.Yellow
                End If
            Else
                Label_Items_Count.BackColor = Color.Lavender
            End If
        End If

        ' Button_Accept_Click only raises this flag; saving the profile and closing the form
        ' happen here on the tick that follows.
        If b_Run_Profile_Save Then
            Run_Profile_Save(Gs_Default_Profile, "ee")

            Do_exit()

        End If
        Refresh()

        ' While the delay counter is above zero, each tick clears b_Changed_Flag, so text changes
        ' made during those ticks do not count as user edits.
        If i_Change_Flag_Delay = 0 Then
        Else
            i_Change_Flag_Delay = i_Change_Flag_Delay - 1
            b_Changed_Flag = False
        End If

    End Sub

    Private Sub Button_Clear_Data_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Clear_Data.Click
        If MsgBoxResult.No = MsgBox("Do you want to discard Delta-P Averages?", MsgBoxStyle.YesNo) Then

        Else
            Method2_Clear_Data()
        End If
    End Sub

    ''' <summary>
    ''' Hides and empties all 49 rows and blanks their profile slots 26 to 74, then shows row 1
    ''' again as the only entry row.
    ''' </summary>
    Public Sub Method2_Clear_Data()

        Dim iIndex As Integer = 0

        For iIndex = 1 To 49
            TextBox_POINT(iIndex).Text = ""
            TextBox_POINT(iIndex).Visible = False
            TextBox_TEMP(iIndex).Text = ""
            TextBox_TEMP(iIndex).Visible = False
            T_Label_TP(iIndex).Visible = False
            T_Button(iIndex).Visible = False
            Gs_Run_Profile(25 + iIndex) = ""
        Next

        TextBox_POINT(1).Text = ""
        TextBox_POINT(1).Visible = True

        Label_Avg_Stack_TC.Text = ""
        TextBox_TEMP(1).Text = ""
        TextBox_TEMP(1).Visible = True
        T_Label_TP(1).Visible = True
        T_Button(1).Visible = True

        Label_SQR_Avg_Del_P.Text = ""
    End Sub


    ''' <summary>
    ''' Counts consecutive numeric rows from row 1 and returns at the first blank or non-numeric
    ''' one; 49 is returned only when every row is filled.
    ''' </summary>
    Public Function Count_Active_Items() As Integer
        Dim iIndex As Integer = 0
        Dim Count As Integer = 0
        Dim ss As String


        For iIndex = 1 To 49
            If (Is_a_Number(TextBox_POINT(iIndex).Text)) And (Trim(TextBox_POINT(iIndex).Text) <> "") Then
                ss = TextBox_POINT(iIndex).Text
                Count = Count + 1
            Else
                Return Count
            End If
        Next
        Return 49

    End Function

    ''' <summary>
    ''' Averages the square root of each delta-P in the leading run of filled rows. If row 1 is
    ''' empty, Count stays 0 and the Double division returns NaN instead of throwing.
    ''' </summary>
    Public Function Cal_Avg_SQR_Del_P() As Double

        Dim Count As Double = 0
        Dim Total As Double = 0
        Dim iIndex As Integer = 0

        For iIndex = 1 To 49
            If (Is_a_Number(TextBox_POINT(iIndex).Text)) And (Trim(TextBox_POINT(iIndex).Text) <> "") Then
                Count = Count + 1
                Total = Total + Pow(Val(TextBox_POINT(iIndex).Text), 0.5)
            Else
                Exit For
            End If
        Next

        Return Total / Count
    End Function

    ''' <summary>
    ''' Same leading-run scan as Cal_Avg_SQR_Del_P, averaging raw delta-P values instead of their
    ''' square roots.
    ''' </summary>
    Public Function Cal_Avg_Del_P() As Double

        Dim Count As Double = 0
        Dim Total As Double = 0
        Dim iIndex As Integer = 0

        For iIndex = 1 To 49
            If (Is_a_Number(TextBox_POINT(iIndex).Text)) And (Trim(TextBox_POINT(iIndex).Text) <> "") Then
                Count = Count + 1
                Total = Total + Val(TextBox_POINT(iIndex).Text)
            Else
                Exit For
            End If
        Next

        Return Total / Count
    End Function

    ''' <summary>
    ''' Averages the leading run of numeric temperature rows; it is scanned on its own, so its row
    ''' count can differ from the delta-P run.
    ''' </summary>
    Public Function Cal_Avg_Stack_TC() As Double

        Dim Count As Double = 0
        Dim Total As Double = 0
        Dim iIndex As Integer = 0

        For iIndex = 1 To 49
            If (Is_a_Number(TextBox_TEMP(iIndex).Text)) And (Trim(TextBox_TEMP(iIndex).Text) <> "") Then
                Count = Count + 1
                Total = Total + Val(TextBox_TEMP(iIndex).Text)
            Else
                Exit For
            End If
        Next

        Return Total / Count
    End Function

    ''' <summary>
    ''' Copies the live traverse averages into the fields the timer uses for velocity and for
    ''' saving.
    ''' </summary>
    Private Sub Button_Use_This_Number_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Use_This_Number.Click
        TextBox_SQR_Delta_P_Avg.Text = Label_SQR_Avg_Del_P.Text
        TextBox_Stack_Temp_Avg.Text = Label_Avg_Stack_TC.Text
        Label_Delta_P_Avg.Text = Label_Delta_P_Avg_.Text
        b_Changed_Flag = True

    End Sub

    ''' <summary>
    ''' Writes each of the 49 rows into profile slots 26 to 74 as point, separator, temperature (an
    ''' empty row stores only the separator), then the coefficients, averages and pressure. It
    ''' returns True after writing.
    ''' </summary>
    Public Function Accept_Current_Configuration() As Boolean
        Dim iIndex As Integer = 0

        For iIndex = 1 To 49
            Gs_Run_Profile(25 + iIndex) = Trim(TextBox_POINT(iIndex).Text) & sDP_TEMPERATURE_SEP_CHAR & Trim(TextBox_TEMP(iIndex).Text)
        Next

        Gb_CheckBox_Method_2 = True
        Gs_Run_Profile(PRO_NO_CONNECTION_PROGRESS) = 5         '5 =  method 2 calibration (52-17)


        Gs_Run_Profile(PRO_KP) = Trim(TextBox_Kp.Text)
        Gs_Run_Profile(PRO_CP) = Trim(TextBox_Cp.Text)
        Gs_Run_Profile(PRO_SQR_DEL_P_AVG_NATIVE) = TextBox_SQR_Delta_P_Avg.Text

        ' Moisture is stored as a fraction cut to 9 characters, e.g. 12.345678 percent becomes
        ' 0.12345678 and is stored as "0.1234567".
        Gs_Run_Profile(PRO_NOZZLE_BWS) = Val(TextBox_BWS.Text) / 100
        Gs_Run_Profile(PRO_NOZZLE_BWS) = Microsoft.VisualBasic.Left(Gs_Run_Profile(PRO_NOZZLE_BWS), 9)

        Gs_Run_Profile(PRO_STACK_GAS_MOL_WEIGHT_DRY) = TextBox_Md.Text
        Gs_Run_Profile(PRO_STACK_GAS_MOL_WEIGHT_DRY) = Microsoft.VisualBasic.Left(Gs_Run_Profile(PRO_STACK_GAS_MOL_WEIGHT_DRY), 9)

        Gs_Run_Profile(PRO_NATIVE_STACK_TEMP) = Label_Stack_Temp.Text
        Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE) = TextBox_Stack_Absolute_Pressure.Text
        Gs_Run_Profile(PRO_STACK_VELOCITY) = TextBox_Stack_Velocity.Text

        Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE) = Microsoft.VisualBasic.Left(Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE), 9)

        If CheckBox_Stack_Pressure_Live.Checked Then
            Gs_Run_Profile(PRO_STACK_PRESSURE_LIVE_BOOLEAN) = "T"
        Else
            Gs_Run_Profile(PRO_STACK_PRESSURE_LIVE_BOOLEAN) = "F"
        End If

        Gs_Run_Profile(PRO_DEL_P_AVG) = Label_Delta_P_Avg.Text

        Accept_Current_Configuration = True
    End Function
    ''' <summary>
    ''' Shows the error label, which Button_Accept_Click hides again at its start, and then the
    ''' message.
    ''' </summary>
    Public Sub Delta_P_Error(ByVal sMsg As String)

        Label_Average_Del_Error.Visible = True
        MsgBox(sMsg)

    End Sub
    Private Sub Button_Accept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Accept.Click

        Dim db_Delta_P_Avg As Double

        ' For 201a, a first-point traverse time that is zero or cannot be converted blocks
        ' acceptance, as do fewer filled rows than iMaxium_Sample_Pts.
        If Gs_Run_Profile(PRO_EPA_METHOD) = "B - Method 201a" Then                            ' EPA Method = 201a
            Try
                db_Delta_P_Avg = Gs_Run_Profile(PRO_201A_FIRST_PT_TRAVERSE_TIME)
                If db_Delta_P_Avg = 0 Then
                    MsgBox("Since this is EPA Method 201a, you must complete the [Set_Sample_Time] requirement.")
                    Exit Sub
                End If
            Catch
                MsgBox("Since this is EPA Method 201a, you must complete the [Set_Sample_Time] requirement.")
                Exit Sub
            End Try
            If Count_Active_Items() < iMaxium_Sample_Pts Then
                MsgBox("Since this is EPA Method 201a, you must complete the [Preliminary Velocity Traverse]")
                Exit Sub
            End If
        End If

        Label_Average_Del_Error.Visible = False
        Try
            Label_Delta_P_Avg.Text = Trim(Label_Delta_P_Avg.Text)
            If Label_Delta_P_Avg.Text = "" Then

                Delta_P_Error("Value for The Delta_P Average cannot be blank.")
                Exit Sub
            End If

            ' Assigning the text to a Double converts it implicitly and throws on non-numeric
            ' text, which the Catch reports.
            db_Delta_P_Avg = Label_Delta_P_Avg.Text
        Catch
            Delta_P_Error("The value for the Delta_P Average is not a number.")
            Exit Sub
        End Try


        If Not Accept_Current_Configuration() Then
        Else
            ' Only the flag is set here; the timer tick saves the profile and calls Do_exit.
            b_Run_Profile_Save = True
        End If

    End Sub
    ''' <summary>
    ''' Closes at once when the screen is read-only or nothing has been edited; otherwise it asks
    ''' before discarding.
    ''' </summary>
    Private Sub Button_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Cancel.Click
        ' We need to check if anything has been changed
        If Not Label_Read_ONLY.Visible And b_Changed_Flag Then
            If MsgBoxResult.No = MsgBox("Do you want to discard changes that you made on this screen?", MsgBoxStyle.YesNo) Then
                Exit Sub
            End If
        End If

        Do_exit()
    End Sub
    Public Sub Do_exit()
        WelteTra.Focus()
        Main_Focus()
        ' Closed first and disposed after the pause: under Mono a modal dialog that only disposes
        ' itself leaves its owner disabled, and one disposed before DoEvents never ends its dialog.
        Close()
        Application.DoEvents()
        System.Threading.Thread.Sleep(100)
        Application.DoEvents()
        Dispose()
        WelteTra.Focus()
    End Sub
    Private Sub TextBox_Kp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Kp.TextChanged
        b_Changed_Flag = True
    End Sub

    Private Sub TextBox_POINT1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_POINT1.TextChanged
        b_Changed_Flag = True
    End Sub

    ''' <summary>
    ''' This handler has no Handles clause, so it runs only if attached with AddHandler.
    ''' </summary>
    Private Sub TextBox_POINT2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        b_Changed_Flag = True
    End Sub

    Private Sub TextBox_POINT3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        b_Changed_Flag = True
    End Sub

    Private Sub TextBox_POINT4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        b_Changed_Flag = True
    End Sub

    Private Sub TextBox_POINT5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        b_Changed_Flag = True
    End Sub

    Private Sub TextBox_POINT6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        b_Changed_Flag = True
    End Sub

    Private Sub TextBox_POINT7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        b_Changed_Flag = True
    End Sub

    Private Sub TextBox_POINT8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        b_Changed_Flag = True
    End Sub

    Private Sub TextBox_POINT9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        b_Changed_Flag = True
    End Sub

    Private Sub TextBox_POINT10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        b_Changed_Flag = True
    End Sub

    Private Sub TextBox_Delta_P_Avg_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        b_Changed_Flag = True
    End Sub

    Private Sub TextBox_Cp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Cp.TextChanged
        b_Changed_Flag = True
    End Sub

    Private Sub TextBox_Md_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Md.TextChanged
        b_Changed_Flag = True
    End Sub

    Private Sub TextBox_BWS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_BWS.TextChanged
        b_Changed_Flag = True
    End Sub

    Private Sub CheckBox_Stack_Temp_Live_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        b_Changed_Flag = True
    End Sub

    Private Sub CheckBox_Stack_Pressure_Live_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Stack_Pressure_Live.CheckedChanged
        b_Changed_Flag = True
    End Sub

    Private Sub TextBox_Avg_Delta_P_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_SQR_Delta_P_Avg.TextChanged
        b_Changed_Flag = True
    End Sub

    Private Sub TextBox_Stack_Pressure_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Stack_Absolute_Pressure.TextChanged
        b_Changed_Flag = True
    End Sub

    Private Sub TextBox_Stack_Temp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        b_Changed_Flag = True
    End Sub

    Private Sub Button_More_Ps_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_More_Ps.Click
        ' The flag is set before the Stack_Pressure dialog opens. The timer's first branch
        ' consumes Gb_Transfer_Stack_Press_2_Method2 and copies the static pressure into this
        ' form.
        Gb_Stack_Press_Enable_Transfer_Button = True
        With New Stack_Pressure
            .StartPosition = FormStartPosition.CenterScreen
            .ShowDialog()
            .Dispose()
        End With
    End Sub


    Private Sub Button_Pitot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Pitot.Click
        With New Pitot_Leak_Test
            .StartPosition = FormStartPosition.CenterScreen
            .ShowDialog()
            .Dispose()
        End With
    End Sub

    Private Sub Button_Set_Sample_Time_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Set_Sample_Time.Click
        ' Current values are stored in Gs_Run_Profile before the default Set_Sample_Time_201a
        ' instance opens, so that dialog reads the values on screen; Gb_Set_Sample_Time_Reload is
        ' raised first.
        If Not Accept_Current_Configuration() Then
            Exit Sub
        Else
            Gb_Set_Sample_Time_Reload = True
            Set_Sample_Time_201a.StartPosition = FormStartPosition.CenterScreen
            Set_Sample_Time_201a.ShowDialog()
            Set_Sample_Time_201a.Dispose()
        End If

    End Sub

    Private Sub Label_Items_Count_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
