' A five-run calibration of the console's dry gas meter against a reference meter. Each run's one
' button moves through Start, Stop and Calculate, and the timer runs alongside it. Start zeroes
' the meter and works out the Delta H that sets the pump. The timer collects temperature and Delta
' H readings until the volume to test is reached. Stop records the meter's results. Calculate uses
' the reference readings to find gamma and Delta H@ and then opens the next row. Update Console
' writes the results into the orifice table and sends it, and Save to File exports the sheet as
' text.
Option Strict Off
Option Explicit On

Partial Public Class Cal_Del_H_abs_n_Gamma
    Inherits System.Windows.Forms.Form

#Region "Functions/Subroutines"
    Private Sub Cal_Del_H_abs_n_Gamma_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MyBase.Load

        ' Default flow rates, indexed by run number 1 to 5. Clear_Values and Calculate copy them
        ' into a row's flow-rate box.
        iDefault_Flow_Rate(1) = "1.00"
        iDefault_Flow_Rate(2) = "0.85"
        iDefault_Flow_Rate(3) = "0.75"
        iDefault_Flow_Rate(4) = "0.50"
        iDefault_Flow_Rate(5) = "0.25"

        Start_Buttons = ControlArrayUtils.getControlArray(Me, "Button_Start_", "")
        Label_Complete = ControlArrayUtils.getControlArray(Me, "Label_Complete_", "")
        TextBox_Flow_Rate = ControlArrayUtils.getControlArray(Me, "TextBox_Flow_Rate_", "")
        TextBox_RD_Temp = ControlArrayUtils.getControlArray(Panel_RD, "TextBox_RD_Temp_", "")
        TextBox_RD_Start = ControlArrayUtils.getControlArray(Panel_RD, "TextBox_RD_Start_", "")
        TextBox_RD_End = ControlArrayUtils.getControlArray(Panel_RD, "TextBox_RD_End_", "")
        TextBox_RD_Vol = ControlArrayUtils.getControlArray(Panel_RD, "TextBox_RD_Vol_", "")
        TextBox_DGM_Vol = ControlArrayUtils.getControlArray(Me, "TextBox_DGM_Vol_", "")
        TextBox_DGM_Temp = ControlArrayUtils.getControlArray(Me, "TextBox_DGM_Temp_", "")
        TextBox_DGM_Gamma = ControlArrayUtils.getControlArray(Me, "TextBox_DGM_Gamma_", "")
        TextBox_Del_H_English = ControlArrayUtils.getControlArray(Me, "TextBox_Del_H_English_", "")
        TextBox_Del_H_Metric = ControlArrayUtils.getControlArray(Me, "TextBox_Del_H_Metric_", "")
        ' Every array is indexed by run number. This one is built by hand with an empty slot 0, so
        ' TextBox5 serves run 1 and TextBox1 serves run 5.
        TextBox_Del_H = {Nothing, TextBox5, TextBox4, TextBox3, TextBox2, TextBox1}

        Dim x As Integer
        For x = 1 To 5 Step 1
            ' The handler takes no parameters, which Visual Basic's relaxed delegates allow for
            ' Click. All five buttons share it, and it acts on row iTest_Number, not on the
            ' sender.
            AddHandler Start_Buttons(x).Click, AddressOf Start_Button_Click_Handler
        Next

        ' Clear_Values blanks run 1's reference temperature and start reading, so these two
        ' defaults must be set after it. Redo calls only Clear_Values, so after a Redo they stay
        ' blank.
        Call Clear_Values()

        TextBox_RD_Temp(1).Text = "76"
        TextBox_RD_Start(1).Text = "0"

        ' The console's clock, and its calibration table: the Delta H@ a run's flow is set from, and
        ' the table Update Console sends back.
        Label_Date_Time.Text = Get_Proper_Date_Time_String()
        Load_All_Cal_Values_From_String(Gs_Cal_String)
    End Sub
    ''' <summary>
    ''' Resets all of the variables and data for the current test
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Clear_Values()
        ' Yellow and enabled marks a field still to be filled in; WhiteSmoke and disabled marks a
        ' locked one. The whole form uses this pair.
        TextBox_By.BackColor = System.Drawing.Color.Yellow
        TextBox_By.Enabled = True
        TextBox_Vol_2_Test.BackColor = System.Drawing.Color.Yellow
        TextBox_Vol_2_Test.Enabled = True
        TextBox_RD_Serial.BackColor = System.Drawing.Color.Yellow
        TextBox_RD_Serial.Enabled = True
        TextBox_RD_Gamma.BackColor = System.Drawing.Color.Yellow
        TextBox_RD_Gamma.Enabled = True

        Dim y As Integer
        ' Rows 2 to 5 are emptied and hidden. Their button captions are not reset here; Calculate
        ' sets "Start" when it reveals the next row.
        For y = 2 To 5 Step 1
            Label_Complete(y).Text = ""
            Label_Complete(y).Visible = False
            Start_Buttons(y).Visible = False
            TextBox_Flow_Rate(y).Text = ""
            TextBox_Flow_Rate(y).Visible = False
            TextBox_RD_Temp(y).Text = ""
            TextBox_RD_Temp(y).Visible = False
            TextBox_RD_Start(y).Text = ""
            TextBox_RD_Start(y).Visible = False
            TextBox_RD_End(y).Text = ""
            TextBox_RD_End(y).Visible = False
            TextBox_RD_Vol(y).Text = ""
            TextBox_RD_Vol(y).Visible = False
            TextBox_DGM_Vol(y).Text = ""
            TextBox_DGM_Vol(y).Visible = False
            TextBox_DGM_Temp(y).Text = ""
            TextBox_DGM_Temp(y).Visible = False
            TextBox_DGM_Gamma(y).Text = ""
            TextBox_DGM_Gamma(y).Visible = False
            TextBox_Del_H_English(y).Text = ""
            TextBox_Del_H_English(y).Visible = False
            TextBox_Del_H_Metric(y).Text = ""
            TextBox_Del_H_Metric(y).Visible = False
            TextBox_Del_H(y).Text = ""
            TextBox_Del_H(y).Visible = False

            TextBox_Flow_Rate(y).BackColor = System.Drawing.Color.Yellow
            TextBox_Flow_Rate(y).Enabled = True
            TextBox_RD_Temp(y).BackColor = System.Drawing.Color.Yellow
            TextBox_RD_Temp(y).Enabled = True
            TextBox_RD_Start(y).BackColor = System.Drawing.Color.Yellow
            TextBox_RD_Start(y).Enabled = True
            TextBox_RD_End(y).BackColor = System.Drawing.Color.WhiteSmoke
            TextBox_RD_End(y).Enabled = False

        Next

        ' Run 1's progress label shows "(.90)" in regular type until Start switches it to bold
        ' "0%".
        Label_Complete_1.Font = New Drawing.Font("Microsoft Sans Serif", 10, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Complete(1).Text = "(.90)"
        ' The timer shows this button again once the header fields and run 1's inputs are all
        ' valid.
        Start_Buttons(1).Visible = False
        Start_Buttons(1).Text = "Start"
        TextBox_Flow_Rate(1).Text = iDefault_Flow_Rate(1)
        TextBox_RD_Temp(1).Text = ""
        TextBox_RD_Start(1).Text = ""
        TextBox_Flow_Rate(1).BackColor = System.Drawing.Color.Yellow
        TextBox_Flow_Rate(1).Enabled = True
        TextBox_RD_Temp(1).BackColor = System.Drawing.Color.Yellow
        TextBox_RD_Temp(1).Enabled = True
        TextBox_RD_Start(1).BackColor = System.Drawing.Color.Yellow
        TextBox_RD_Start(1).Enabled = True
        TextBox_RD_End(1).Text = ""
        TextBox_RD_End(1).Enabled = False
        TextBox_RD_End(1).BackColor = System.Drawing.Color.WhiteSmoke
        TextBox_RD_Vol(1).Text = ""
        TextBox_DGM_Vol(1).Text = ""
        TextBox_DGM_Temp(1).Text = ""
        TextBox_DGM_Gamma(1).Text = ""
        TextBox_Del_H_English(1).Text = ""
        TextBox_Del_H_Metric(1).Text = ""
        TextBox_Del_H(1).Text = ""
        TextBox_Avg_DGM_Gamma.Text = "" : TextBox_Avg_Del_H_English.Text = "" : TextBox_Avg_Del_H_Metric.Text = ""
        ' iTest_Number picks the row that both the click handler and the timer work on.
        iTest_Number = 1

    End Sub
    ''' <summary>
    ''' Called from a row's button, from the timer when the volume is reached, and from Redo or Exit
    ''' while a run is going. On a Stop caption, each of these calls ends the run.
    ''' </summary>
    Public Sub Start_Button_Click_Handler()

        ' Once the last run is calculated, iTest_Number is past 5 and a click does nothing.
        Select Case iTest_Number

'---------------------------------------------------------------------------------------------------------------------

            '       START RUN 1 TO 5
            Case 1 To 5

                ' Start, Stop and Calculate share one button, and the branch is chosen by its
                ' caption. The captions set below must stay exactly "Start" and "Stop", or every
                ' click is taken as Calculate.
                If Start_Buttons(iTest_Number).Text = "Start" Then
                    '            CLICKED THE START BUTTON
                    TextBox_By.Text = Trim(TextBox_By.Text)
                    TextBox_By.BackColor = System.Drawing.Color.WhiteSmoke
                    TextBox_By.Enabled = False
                    TextBox_Vol_2_Test.BackColor = System.Drawing.Color.WhiteSmoke
                    TextBox_Vol_2_Test.Enabled = False
                    TextBox_RD_Serial.BackColor = System.Drawing.Color.WhiteSmoke
                    TextBox_RD_Serial.Enabled = False
                    TextBox_RD_Gamma.BackColor = System.Drawing.Color.WhiteSmoke
                    TextBox_RD_Gamma.Enabled = False

                    TextBox_RD_Serial.Text = Trim(TextBox_RD_Serial.Text)
                    TextBox_RD_Gamma.Text = Trim(TextBox_RD_Gamma.Text)
                    TextBox_Vol_2_Test.Text = Trim(TextBox_Vol_2_Test.Text)
                    TextBox_Flow_Rate(iTest_Number).Text = Trim(TextBox_Flow_Rate(iTest_Number).Text)
                    TextBox_RD_Temp(iTest_Number).Text = Trim(TextBox_RD_Temp(iTest_Number).Text)
                    TextBox_RD_Start(iTest_Number).Text = Trim(TextBox_RD_Start(iTest_Number).Text)
                    TextBox_RD_End(iTest_Number).Text = Trim(TextBox_RD_End(iTest_Number).Text)

                    ' The run's own inputs are locked for the length of the run. Stop unlocks them
                    ' again, with the end reading, for the readings taken off the reference meter.
                    TextBox_Flow_Rate(iTest_Number).BackColor = System.Drawing.Color.WhiteSmoke
                    TextBox_Flow_Rate(iTest_Number).Enabled = False
                    TextBox_RD_Temp(iTest_Number).BackColor = System.Drawing.Color.WhiteSmoke
                    TextBox_RD_Temp(iTest_Number).Enabled = False
                    TextBox_RD_Start(iTest_Number).BackColor = System.Drawing.Color.WhiteSmoke
                    TextBox_RD_Start(iTest_Number).Enabled = False

                    ' As the audit's meter run: the console zeroes its gas meter (asked again on each
                    ' tick until it reads 0), then holds the Delta H of the run's flow rate Q,
                    ' Delta H@ * Pb * Q^2 / (0.0319 * Tm), which runs the pump.
                    Clr_DGM_Encoder()
                    ' b_Clear_DGM holds the pump off until the timer sees the meter at zero. The
                    ' sums are reset so that Stop's averages cover this run only.
                    b_Clear_DGM = True
                    d_Sum_Temp = 0 : d_Sum_Del_H = 0 : i_Readings = 0
                    ' Example: an average of 40, Pb 29.92, Q 1.00 and a meter at 20 C (527.67 R)
                    ' gives 40*29.92/(0.0319*527.67) ≈ 71.1, which CInt rounds to 71. At Q 0.50
                    ' the target is a quarter of that.
                    Gi_Del_H_To_Get_To = CInt(Get_Delta_H_Abs_Average() * Conv_mm2in(Gd_Baro) * Val(TextBox_Flow_Rate(iTest_Number).Text) ^ 2 / (0.0319 * (Conv_C2F(Gd_TC_DGM) + 459.67)))

                    Start_Buttons(iTest_Number).Text = "Stop"
                    ' While b_Running is set, the timer collects readings, and Redo and Exit stop
                    ' the run before acting.
                    b_Running = True
                    Label_Complete(iTest_Number).Font = New Drawing.Font("Microsoft Sans Serif", 10, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
                    Label_Complete(iTest_Number).Text = "0%"

                ElseIf Start_Buttons(iTest_Number).Text = "Stop" Then
                    '            CLICKED THE STOP BUTTON
                    b_Running = False
                    ' Pump off; the run's meter volume, average meter temperature and Delta H, and
                    ' minutes. The end reading is typed next, for Calculate.
                    Gi_Del_H_To_Get_To = 0 : Manual_Flow(0)
                    ' Each average divides by the number of timer ticks sampled. Calculate later
                    ' reads these rounded texts back with Val, not the unrounded sums.
                    TextBox_DGM_Vol(iTest_Number).Text = Format4Five(Conv_m3_2_CF(Gd_DGM_m3))
                    TextBox_DGM_Temp(iTest_Number).Text = Format4One(Conv_C2F(d_Sum_Temp / i_Readings))
                    TextBox_Del_H(iTest_Number).Text = Format4Two(Conv_mm2in(d_Sum_Del_H / i_Readings))
                    ' dt_Time_Start is set by the timer on the tick the meter read zero and the
                    ' pump started, so the time spent zeroing is not counted.
                    d_Minutes = (Now - dt_Time_Start).TotalMinutes
                    TextBox_RD_End(iTest_Number).BackColor = System.Drawing.Color.Yellow
                    TextBox_RD_End(iTest_Number).Enabled = True

                    TextBox_Flow_Rate(iTest_Number).BackColor = System.Drawing.Color.Yellow
                    TextBox_Flow_Rate(iTest_Number).Enabled = True
                    TextBox_RD_Temp(iTest_Number).BackColor = System.Drawing.Color.Yellow
                    TextBox_RD_Temp(iTest_Number).Enabled = True
                    TextBox_RD_Start(iTest_Number).BackColor = System.Drawing.Color.Yellow
                    TextBox_RD_Start(iTest_Number).Enabled = True

                    ' The next click now takes the Calculate branch. The timer shows the button
                    ' only once the end reading parses as a number.
                    Start_Buttons(iTest_Number).Text = "Calculate"
                    Label_Complete(iTest_Number).Font = New Drawing.Font("Microsoft Sans Serif", 10, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))

                Else
                    '            CLICKED CALCULATE
                    ' Method 5 dry gas meter calibration (in-H2O, in-Hg, F, CF, minutes):
                    ' gamma = Vw * Pb * (td + 460) / (Vd * (Pb + dH / 13.6) * (tw + 460)),
                    ' Delta H@ = 0.0319 * dH / (Pb * (td + 460)) * ((tw + 460) * theta / Vw)^2,
                    ' Vw the reference meter's reading (End - Start) times its gamma.
                    Dim Vw As Double = (Val(TextBox_RD_End(iTest_Number).Text) - Val(TextBox_RD_Start(iTest_Number).Text)) * Val(TextBox_RD_Gamma.Text)
                    Dim Pb As Double = Conv_mm2in(Gd_Baro)
                    Dim dH As Double = Val(TextBox_Del_H(iTest_Number).Text)
                    ' Rankine here adds 460, while the target at Start adds 459.67.
                    Dim td As Double = Val(TextBox_DGM_Temp(iTest_Number).Text) + 460
                    Dim tw As Double = Val(TextBox_RD_Temp(iTest_Number).Text) + 460
                    ' Example: dH 1.80, Pb 29.92, td 530, tw 528, 5 minutes and Vw 5 give
                    ' 0.0319*1.8/(29.92*530)*(528*5/5)^2 ≈ 1.0095.
                    Dim dH_At As Double = 0.0319 * dH / (Pb * td) * (tw * d_Minutes / Vw) ^ 2
                    TextBox_RD_Vol(iTest_Number).Text = Format4Four(Vw)
                    ' With the same numbers and a meter volume of 5.0:
                    ' 5*29.92*530/(5*(29.92+1.8/13.6)*528) ≈ 0.9994.
                    TextBox_DGM_Gamma(iTest_Number).Text = Format4Four(Vw * Pb * td / (Val(TextBox_DGM_Vol(iTest_Number).Text) * (Pb + dH / 13.6) * tw))
                    TextBox_Del_H_English(iTest_Number).Text = Format4Four(dH_At)
                    TextBox_Del_H_Metric(iTest_Number).Text = Format4Three(Conv_in2mm(dH_At))
                    ' The finished row is locked for good; only Redo opens it again.
                    For Each a As TextBox() In {TextBox_Flow_Rate, TextBox_RD_Temp, TextBox_RD_Start, TextBox_RD_End}
                        a(iTest_Number).BackColor = System.Drawing.Color.WhiteSmoke
                        a(iTest_Number).Enabled = False
                    Next
                    Start_Buttons(iTest_Number).Visible = False

                    ' The averages of the runs done, then the next run's row.
                    Dim dGamma, dDel_H_At, dDel_H_At_mm As Double
                    ' The sums run over runs 1 to iTest_Number before it is incremented, using the
                    ' rounded texts. For example, gammas of 0.9990 and 1.0010 average to 1.0000.
                    For x As Integer = 1 To iTest_Number
                        dGamma += Val(TextBox_DGM_Gamma(x).Text) : dDel_H_At += Val(TextBox_Del_H_English(x).Text) : dDel_H_At_mm += Val(TextBox_Del_H_Metric(x).Text)
                    Next
                    TextBox_Avg_DGM_Gamma.Text = Format4Four(dGamma / iTest_Number)
                    TextBox_Avg_Del_H_English.Text = Format4Four(dDel_H_At / iTest_Number)
                    TextBox_Avg_Del_H_Metric.Text = Format4Three(dDel_H_At_mm / iTest_Number)
                    iTest_Number += 1
                    ' After the last run, iTest_Number stays at CAL_POINTS + 1. The timer and the
                    ' handler ignore that value, and Update Console requires it.
                    If iTest_Number > CAL_POINTS Then Exit Sub
                    ' Start_Buttons is left out of this list; the timer shows the button once the
                    ' row's inputs are valid.
                    For Each a As Control() In New Control()() {Label_Complete, TextBox_Flow_Rate, TextBox_RD_Temp, TextBox_RD_Start, TextBox_RD_End, TextBox_RD_Vol, TextBox_DGM_Vol, TextBox_DGM_Temp, TextBox_DGM_Gamma, TextBox_Del_H, TextBox_Del_H_English, TextBox_Del_H_Metric}
                        a(iTest_Number).Visible = True
                    Next
                    Start_Buttons(iTest_Number).Enabled = True
                    Start_Buttons(iTest_Number).Text = "Start"
                    TextBox_Flow_Rate(iTest_Number).Text = iDefault_Flow_Rate(iTest_Number)
                End If

        End Select

    End Sub
    ''' <summary>
    ''' Resets the screen through Clear_Values, back to run 1; a run under way is stopped first.
    ''' </summary>
    Private Sub Button_Redo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
     Handles Button_Redo.Click

        ' While running, the caption is "Stop", so this call takes the Stop branch and turns the
        ' pump off before the screen is cleared.
        If b_Running Then Start_Button_Click_Handler()
        Call Clear_Values()

    End Sub


    ''' <summary>
    ''' Exit closes this screen only (Close, not Dispose: a modal dialog that disposes itself leaves
    ''' its owner disabled under Mono), a run under way stopped first.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
     Handles Button2.Click
        ' As with Redo, this takes the Stop branch and turns the pump off before the form closes.
        If b_Running Then Start_Button_Click_Handler()
        Close()
    End Sub

    Private Sub Timer_Main_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_Main.Tick

        Select Case iTest_Number

            ' RUNS 1 TO 5
            Case 1 To 5
                ' A run: the pump starts once the console's meter reads zero, the run counts from
                ' there and stops itself at the volume to test.
                If b_Running Then
                    ' On the tick the meter first reads zero, the pump starts and the clock
                    ' begins, and that tick's reading is also counted.
                    If b_Clear_DGM And Gd_DGM_in_Litre = 0 Then b_Clear_DGM = False : Manual_Flow(Gi_Del_H_To_Get_To) : dt_Time_Start = Now
                    ' Until the meter reads zero, the clear is sent again and the tick ends early,
                    ' so no readings are added.
                    If b_Clear_DGM Then Clr_DGM_Encoder() : Exit Sub
                    ' Each tick adds one sample, so Stop's averages weight every tick equally.
                    d_Sum_Temp += Gd_TC_DGM : d_Sum_Del_H += Gd_Delta_H : i_Readings += 1
                    ' The "0%" format multiplies by 100, so 2.5 CF of a 5 CF test shows "50%".
                    Label_Complete(iTest_Number).Text = Format(Conv_m3_2_CF(Gd_DGM_m3) / Val(TextBox_Vol_2_Test.Text), "0%")
                    ' The run stops on the first tick at or past the volume, so the meter volume
                    ' can be a little over it.
                    If Conv_m3_2_CF(Gd_DGM_m3) >= Val(TextBox_Vol_2_Test.Text) Then Start_Button_Click_Handler()
                ElseIf Start_Buttons(iTest_Number).Text = "Calculate" Then
                    ' After Stop, the Calculate button appears only while the reference end
                    ' reading parses as a number.
                    Start_Buttons(iTest_Number).Visible = Is_a_Number(Trim(TextBox_RD_End(iTest_Number).Text))
                'ENABLE START BUTTONS
                ElseIf Len(Trim(TextBox_By.Text)) > 0 And Len(Trim(TextBox_RD_Serial.Text)) > 0 And Is_a_Number(Trim(TextBox_RD_Gamma.Text)) And Is_a_Number(Trim(TextBox_Vol_2_Test.Text)) And Is_a_Number(Trim(TextBox_Flow_Rate(iTest_Number).Text)) And Is_a_Number(Trim(TextBox_RD_Temp(iTest_Number).Text)) And Is_a_Number(Trim(TextBox_RD_Start(iTest_Number).Text)) Then
                    Start_Buttons(iTest_Number).Visible = True
                Else
                    Start_Buttons(iTest_Number).Visible = False
                End If

        End Select

    End Sub

    ''' <summary>
    ''' Update Console: the runs' Delta H and Delta H@ (mm) and the average gamma go into the
    ''' orifice table through Gammas_Del_H_abs.Save_To_Mem, and the table to the console as
    ''' Calibrations' Save sends it.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' iTest_Number passes CAL_POINTS only after the last run's Calculate.
        If iTest_Number <= CAL_POINTS Then MsgBox("Complete the five runs first.") : Exit Sub
        ' The form is never shown; it carries the values into Save_To_Mem and is disposed at End
        ' Using.
        Using g As New Gammas_Del_H_abs
            For x As Integer = 1 To CAL_POINTS
                ' With True, Controls.Find also searches nested containers, and (0) takes the
                ' first match. The run's Delta H is converted from inches to mm with one decimal.
                g.Controls.Find("TextBox_Del_H_" & x, True)(0).Text = Format4One(Conv_in2mm(Val(TextBox_Del_H(x).Text)))
                g.Controls.Find("TextBox_Abs_" & x, True)(0).Text = TextBox_Del_H_Metric(x).Text
            Next
            g.TextBox_DGM_Gamma.Text = TextBox_Avg_DGM_Gamma.Text
            ' The encoder counts are copied from the current calibration values, so Save_To_Mem
            ' keeps them as they are.
            g.TextBox_Enc_Counts_Per_Rev.Text = Gi_Calibration_Val_(Gi_CAL_ENCODER_COUNTS_PER_REVOLUTION)
            g.Save_To_Mem()
        End Using
        ' If Wait_4_Tx returns False, nothing is sent and Gs_Cal_String is left as it was.
        If Wait_4_Tx() Then
            Gs_Cal_String_TX = Cal_String_TX()
            Gb_TX_Cal = True
            ' The string sent replaces the start of the stored one, and the rest is kept. For
            ' example, a 100-character string with a 60-character transmission becomes the 60 sent
            ' followed by the old characters 61 to 100.
            Gs_Cal_String = Gs_Cal_String_TX & Mid(Gs_Cal_String, Len(Gs_Cal_String_TX) + 1)
        End If
    End Sub

    ''' <summary>
    ''' Save to File: the sheet as text lines, their cells separated as in the export.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim dlg As New SaveFileDialog With {.DefaultExt = "txt", .InitialDirectory = Gs_Working_Path_Name}
        ' Nothing is written unless the dialog returns OK.
        If dlg.ShowDialog() <> DialogResult.OK Then Exit Sub
        Dim S As String = Gs_Exp_Seperator
        Dim sOut As String = Label35.Text & vbCrLf & Label34.Text & S & TextBox_By.Text & S & Label_Date_Time.Text & vbCrLf
        sOut &= "Vol. To Test (CF)" & S & TextBox_Vol_2_Test.Text & S & "Reference Serial Number" & S & TextBox_RD_Serial.Text & S & "Reference Gamma" & S & TextBox_RD_Gamma.Text & vbCrLf
        ' The twelve column names match the twelve cells of each row below: the run number, then
        ' eleven boxes in the same order.
        sOut &= String.Join(S, {"Run", "Flow Rate (CFM)", "Ref. Temp. (F)", "Ref. Start (CF)", "Ref. End (CF)", "Ref. Vol. (CF)", "DGM Vol. (CF)", "DGM Temp. (F)", "Delta_H (in-H2O)", "Gamma", "Delta_H@ (in)", "Delta_H@ (mm)"}) & vbCrLf
        For x As Integer = 1 To CAL_POINTS
            ' The integer x becomes text through Option Strict Off.
            sOut &= x
            For Each a As TextBox() In {TextBox_Flow_Rate, TextBox_RD_Temp, TextBox_RD_Start, TextBox_RD_End, TextBox_RD_Vol, TextBox_DGM_Vol, TextBox_DGM_Temp, TextBox_Del_H, TextBox_DGM_Gamma, TextBox_Del_H_English, TextBox_Del_H_Metric}
                sOut &= S & a(x).Text
            Next
            sOut &= vbCrLf
        Next
        sOut &= String.Join(S, {"Averages", "Gamma", TextBox_Avg_DGM_Gamma.Text, "Delta_H@ (in)", TextBox_Avg_Del_H_English.Text, "Delta_H@ (mm)", TextBox_Avg_Del_H_Metric.Text}) & vbCrLf
        ' The notes pass through format_notes before going onto the last line.
        sOut &= Label63.Text & S & format_notes(TextBox_Notes.Text) & vbCrLf
        ' WriteAllText replaces any existing file of that name.
        IO.File.WriteAllText(dlg.FileName, sOut)
    End Sub
#End Region


End Class
