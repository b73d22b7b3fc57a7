''' <summary>
''' A dialog that runs a two-phase pressure leak test: it locks a starting reading, then checks that
''' a rolling average of the reading stays inside a drift band around it for a holding time.
''' Button_Start sets Timer1 to 300 ms, and every third tick Timer1 calls Do_Stuff, which advances a
''' state machine kept in cStage through start, test 1, test 2, save and done. Button_Start,
''' Button_Test_1, Button_Redo and Button_Save move cStage and switch panels. Each phase's result is
''' appended to sMain_Str, while Button_Save_Click builds the block that is written to the console
''' and then waits for that write to finish. Subclasses reuse the whole flow by overriding Reading,
''' Set_Valves and Test_Saved and by setting the protected label strings.
''' </summary>
Public Class Leak_Test_Back
    ''' <summary>
    ''' Toggled on each Timer1 tick so the stopper picture blinks only while cStage is STAGE_START;
    ''' in every other stage the Else branch keeps the picture visible.
    ''' </summary>
    Dim b_Stopper_Flasher As Boolean = True
    Dim myPen As System.Drawing.Pen   'Initialized the Pen Class
    Dim myBrush As System.Drawing.Brush   'Initialized the Brush Class
    Dim b_English_Unit As Boolean = False
    ''' <summary>
    ''' Both bounds are in mm H2O (3 × 25.4 and 4 × 25.4). Update_Values and Validate_User_Input
    ''' accept a reading only strictly between them, so exactly 76.2 or 101.6 is rejected.
    ''' </summary>
    Dim d_Del_H_Min As Double = 76.2 'Min of 3 (INCH)     '==> (760 to 1080 Pa)
    Dim d_Del_H_Max As Double = 101.6 'Max of 4 (INCH)    '==> (3 to 4 inches of water)
    Dim b_Blinker As Boolean
    '=== Changes according to press over each traverse point.
    Const STAGE_START As Char = "0"    'Just Started at start position.
    Const STAGE_TEST_1 As Char = "1"    'Test button clicked - checking range of Deltas
    Const STAGE_TESTING_1 As Char = "2"    'Testing at traverse point to see if it's constant reading.
    Const STAGE_TEST_2 As Char = "3"    'Record Datel from stopper.
    Const STAGE_TESTING_2 As Char = "4"    'Testing under stopper.
    Const STAGE_SAVE As Char = "5"    'Deciding Stage
    Const STAGE_DONE As Char = "6"   'Saving Leak Test.
    ''' <summary>
    ''' Current stage of the test; Do_Stuff branches on it, and the button handlers are the only
    ''' other places that set it.
    ''' </summary>
    Dim cStage As Char = STAGE_START
    ''' <summary>
    ''' The half-width of the allowed band, in mm H2O, set by Button_Test_1_Click. For example, a
    ''' lock of 90 at 1% gives 0.9, so Hi is 90.9 and Lo is 89.1.
    ''' </summary>
    Dim d_Drift_Range As Double
    Dim d_Delta_H_Lock As Double
    Dim i_Sec_Remained As Integer
    Dim d_Drift_Hi As Double
    Dim d_Drift_Lo As Double
    ''' <summary>
    ''' A pipe-separated text log of the inputs and of each phase's outcome. Button_Redo does not
    ''' clear it, so text from earlier attempts stays in it.
    ''' </summary>
    Dim sMain_Str As String = ""
    Dim b_Not_Saved_Flag = False
    Dim b_Test_Started = False
    ''' <summary>
    ''' The readings are summed as whole hundredths in a Long, and the rolling average is this sum
    ''' divided by the count, divided by 100. Button_Test_1_Click resets the sum and the count.
    ''' </summary>
    Dim l_Delta_H_Sum As Long
    Dim i_Delta_H_Sum_Count As Integer
    Dim d_Delta_H_Rolling_Avg As Double
    Dim sSEPERATOR As String = "|"
    Dim bPre_Test As Boolean    'Pre/Post leak test
    Dim b_Test_Passed As Boolean = True
    ''' <summary>
    ''' Set when a save begins and cleared by Button_Redo, so a second click on Save asks for
    ''' confirmation before writing again.
    ''' </summary>
    Dim b_Saved_Already_ As Boolean = False
    ''' <summary>
    ''' What the screen tests. Leak_Test and Pitot_Leak_Test run the same procedure and set these in
    ''' their New, with Reading and Set_Valves.
    ''' </summary>
    Protected sBlock_Type As String = "BACK_LEAK_CHECK"
    Protected sMarker As String = "BACK BACK_LEAK_CHECK"
    Protected sTest_Name As String = "Back Leak Check"
    Protected sSection_Type As String = Gs_DATA_HEADER_LEAK_TEST

    ''' <summary>
    ''' The pressure under test, in mm H2O.
    ''' </summary>
    Protected Overridable Function Reading() As Double
        ' The default source is Gd_Delta_H; subclasses return their own pressure.
        Return Gd_Delta_H
    End Function

    ''' <summary>
    ''' Sets the console's valves for the test.
    ''' </summary>
    Protected Overridable Sub Set_Valves()
        Call Set_Leak_Check_Vales_4_Back_Leak_Check()
    End Sub

    ''' <summary>
    ''' Runs once a passed test has been saved to the console.
    ''' </summary>
    Protected Overridable Sub Test_Saved()
    End Sub

    ''' <summary>
    ''' Runs at Timer1's interval (300 ms once Start is clicked). It blinks the stopper picture on
    ''' every tick and calls Do_Stuff on every third tick, about 900 ms apart.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Static iCounter As Integer = 0
        Gi_Orifice_Vales_Alive = 4
        If b_Stopper_Flasher And cStage = STAGE_START Then
            b_Stopper_Flasher = False
            PictureBox_Stopper.Visible = False
        Else
            b_Stopper_Flasher = True
            PictureBox_Stopper.Visible = True
        End If
        iCounter += 1
        If iCounter = 3 Then        '3 * 300 mil sec 
            iCounter = 0
            Do_Stuff()
        End If
    End Sub
    ''' <summary>
    ''' Colours the value label and gates Button_Test_1 on the open range between d_Del_H_Min and
    ''' d_Del_H_Max. It then shows the value in inches, Pa or mm, depending on the unit flag and the
    ''' run profile. The parameter is untyped, so it arrives as Object.
    ''' </summary>
    Sub Update_Values(ByVal d_Delta_H)
        Dim sD0 As String
        sD0 = ""
        If d_Delta_H > d_Del_H_Min And d_Delta_H < d_Del_H_Max Then
            Label_Delta_H.BackColor = System.Drawing.Color.Honeydew
            Label_Delta_H.ForeColor = System.Drawing.Color.DarkGreen
            Button_Test_1.Enabled = True    'Prevent tester to get a bad leak test from going too low out of range (3 to 4 inch of water range)
        Else
            Label_Delta_H.BackColor = System.Drawing.Color.LemonChiffon
            Label_Delta_H.ForeColor = System.Drawing.Color.Red
            Button_Test_1.Enabled = False
        End If

        If b_English_Unit = True Then   'English Unit Selected.
            Label_Delta_H_Unit.Text = "(in.)"
            sD0 = Format4Two(Conv_mm2in(d_Delta_H))
            ' Replaces a formatted negative zero with plain zero so that a tiny negative reading
            ' does not display a minus sign.
            If sD0 = "-0.00" Then sD0 = "0.00"
            Label_Delta_H.Text = sD0
        Else   'Metric Unit is selected
            ' The profile entry must trim to exactly "True" to select Pa; any other text falls
            ' through to mm H2O.
            If Trim(Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE)) = "True" Then      'True = P / False = mm H2O 'Use Pa for delta H.
                Label_Delta_H_Unit.Text = "(Pa)"
                sD0 = Format4One(d_Delta_H)
                If sD0 = "-0.0" Then sD0 = "0.0"
                ' The value is rounded to one decimal as text before conversion, and Int then
                ' drops the fraction of the Pa result.
                Label_Delta_H.Text = CStr(Int(Val(Conv_mmH2O2Pa(sD0))))
            Else        'Use mmH2O for delta H.
                Label_Delta_H_Unit.Text = "(mm)"
                sD0 = Format4One(d_Delta_H)
                If sD0 = "-0.0" Then sD0 = "0.0"
                Label_Delta_H.Text = sD0
            End If
        End If
    End Sub


    ''' <summary>
    ''' Called every third Timer1 tick. It animates the "Testing" label with 1 to 4 dots and runs
    ''' the work for the current stage. iLast_2_sec is shared by both timed phases, so a phase's
    ''' countdown steps only when the clock input differs from the last value either phase saw.
    ''' </summary>
    Sub Do_Stuff()
        Static iLast_2_sec As Integer = 0
        Static iCounter As Integer = 1
        Dim i As Integer = 1
        Dim sTimer As String = ""
        While i <= iCounter
            sTimer += "."
            i += 1
        End While
        Label_Testing.Text = "Testing" & sTimer
        iCounter += 1
        If iCounter > 4 Then iCounter = 1
        Select Case cStage
            Case STAGE_START
                ' Before a test starts, the label follows the live reading, so Button_Test_1 is
                ' enabled only while the pressure is in range.
                Call Update_Values(Reading())      'Update Delta-H while not testing.
            Case STAGE_TEST_1   'First test
                Call Update_Values(Reading())      'Update Delta-H while not testing.

            Case STAGE_TESTING_1    'Test 1 is Active
                ' During a timed phase, the label shows the rolling average rather than the live
                ' reading, and Do_Range_Slider adds one sample on each call.
                Call Update_Values(d_Delta_H_Rolling_Avg)
                b_Test_Started = True
                Call Do_Range_Slider()
                Label_Time.Text = "Time: " & i_Sec_Remained
                ' The countdown moves only when Gi_Inbound(IB_RTC_MMSS) changes value, not on every call,
                ' so the holding time follows the pace of that input.
                If iLast_2_sec <> Gi_Inbound(IB_RTC_MMSS) Then
                    iLast_2_sec = Gi_Inbound(IB_RTC_MMSS)
                    If i_Sec_Remained > 0 Then
                        i_Sec_Remained -= 1
                    Else    'Test 1 is done
                        Label_Testing.Visible = False
                        ' The bounds are inclusive: the phase passes if the average equals either
                        ' edge of the band.
                        If d_Delta_H_Rolling_Avg <= d_Drift_Hi And d_Delta_H_Rolling_Avg >= d_Drift_Lo Then
                            sMain_Str &= sSEPERATOR & "_Pressure Side Test" & sSEPERATOR
                            sMain_Str &= "   Delta_H Start:" & Gs_Member_Sep
                            If b_English_Unit = True Then sMain_Str &= Format4Two(Conv_mm2in(d_Delta_H_Lock)) Else sMain_Str &= Format4One(d_Delta_H_Lock)
                            sMain_Str &= sSEPERATOR
                            sMain_Str &= "   Delta_H End:" & Gs_Member_Sep
                            If b_English_Unit = True Then
                                sMain_Str &= Format4Two(Conv_mm2in(d_Delta_H_Rolling_Avg))
                            Else
                                sMain_Str &= Format4One(d_Delta_H_Rolling_Avg)
                            End If
                            sMain_Str &= sSEPERATOR

                            sMain_Str &= "   Allow Min/Max:" & Gs_Member_Sep
                            If b_English_Unit = True Then
                                sMain_Str &= Format4Two(Conv_mm2in(d_Drift_Lo)) & "/"
                                sMain_Str &= Format4Two(Conv_mm2in(d_Drift_Hi))
                            Else
                                sMain_Str &= Format4One(d_Drift_Lo) & "/"
                                sMain_Str &= Format4One(d_Drift_Hi)
                            End If
                            sMain_Str &= sSEPERATOR
                            ' Test 1 leaves i_Sec_Remained at zero and does not clear the sums, so
                            ' in STAGE_TEST_2 the next change of the clock input decides the
                            ' result, using an average that still includes test 1's samples.
                            cStage = STAGE_TEST_2
                        Else
                            cStage = STAGE_DONE
                            ' This goes to STAGE_DONE, where Do_Stuff does nothing further; only
                            ' Button_Redo leads back to a new attempt.
                            MsgBox("Pitot Leak Test FAIL!")
                        End If
                    End If
                End If

            Case STAGE_TEST_2   'First manual testing before stopper is on after test 1
                Call Update_Values(Reading())      'Update Delta-H while not testing.
                PictureBox_CK_2.Visible = True
                ' This second call overwrites the label that the live-reading call just set, so
                ' the rolling average is what remains on screen.
                Call Update_Values(d_Delta_H_Rolling_Avg)
                Call Do_Range_Slider()
                Label_Time.Text = "Time: " & i_Sec_Remained
                If iLast_2_sec <> Gi_Inbound(IB_RTC_MMSS) Then
                    iLast_2_sec = Gi_Inbound(IB_RTC_MMSS)
                    If i_Sec_Remained > 0 Then
                        i_Sec_Remained -= 1
                    Else    'Test 2 is Done, Check Pass or Fail here
                        Label_Testing.Visible = False

                        'Passed - Finished Test
                        If d_Delta_H_Rolling_Avg <= d_Drift_Hi And d_Delta_H_Rolling_Avg >= d_Drift_Lo Then
                            'Saving Datel
                            cStage = STAGE_SAVE         'Passed - Exit
                            ' Passing moves to STAGE_SAVE, whose case enables Button_Save on later
                            ' ticks. The section text mirrors test 1's, using the same lock and
                            ' band.
                            sMain_Str &= sSEPERATOR & "_Vacuum Side Test" & sSEPERATOR
                            sMain_Str &= "   Delta_H Start:" & Gs_Member_Sep
                            If b_English_Unit = True Then sMain_Str &= Format4Two(Conv_mm2in(d_Delta_H_Lock)) Else sMain_Str &= Format4One(d_Delta_H_Lock)
                            sMain_Str &= sSEPERATOR
                            sMain_Str &= "   Delta_H End:" & Gs_Member_Sep
                            If b_English_Unit = True Then
                                sMain_Str &= Format4Two(Conv_mm2in(d_Delta_H_Rolling_Avg))
                            Else
                                sMain_Str &= Format4One(d_Delta_H_Rolling_Avg)
                            End If
                            sMain_Str &= sSEPERATOR

                            sMain_Str &= "   Allow Min/Max:" & Gs_Member_Sep
                            If b_English_Unit = True Then
                                sMain_Str &= Format4Two(Conv_mm2in(d_Drift_Lo)) & "/"
                                sMain_Str &= Format4Two(Conv_mm2in(d_Drift_Hi))
                            Else
                                sMain_Str &= Format4One(d_Drift_Lo) & "/"
                                sMain_Str &= Format4One(d_Drift_Hi)
                            End If
                            sMain_Str &= sSEPERATOR
                            sMain_Str &= sSEPERATOR & "---> Back Leak Test Result: PASS <---" & sSEPERATOR
                            b_Test_Started = False
                            b_Not_Saved_Flag = True
                            Label_Passed.Visible = True
                            b_Test_Passed = True
                        Else    'Back leak test not passed
                            ' Button_Save is enabled only in the STAGE_SAVE case, so after this
                            ' branch it stays disabled until a later attempt passes.
                            cStage = STAGE_DONE    'Failed - Reject
                            MsgBox("Pitot Leak Test FAIL!")
                            sMain_Str &= sSEPERATOR & "---> Back Leak Test Result: FAIL <---" & sSEPERATOR
                            b_Test_Passed = False
                        End If
                    End If
                End If
            ' Button_Save is re-enabled on every cycle in this stage; Button_Redo disables it and
            ' resets the stage.
            Case STAGE_SAVE
                Button_Save.Enabled = True
            Case STAGE_DONE     'Pass or Fail: Test Result is already saved.

        End Select
    End Sub
    ''' <summary>
    ''' Adds one reading to the rolling average and places TrackBar1 so that 50 means the average
    ''' equals the lock. d_Slider makes one drift range equal 40 steps, so the band edges fall at 10
    ''' and 90. For example, with a lock of 90 and a range of 0.9, the step is 0.0225, and an
    ''' average of 90.45 gives 20 steps, so the slider reads 70.
    ''' </summary>
    Sub Do_Range_Slider()
        Dim d_Slider As Double = d_Drift_Range / 40
        ' Rounds to the nearest hundredth before adding. For example, 90.456 becomes 9046.1, which
        ' Int truncates to 9046.
        l_Delta_H_Sum += Int(Val(Reading() * 100 + 0.5))
        i_Delta_H_Sum_Count += 1
        d_Delta_H_Rolling_Avg = (Val(l_Delta_H_Sum) / Val(i_Delta_H_Sum_Count)) / 100
        Dim iSliderValue As Integer
        If d_Delta_H_Rolling_Avg = d_Delta_H_Lock Then
            iSliderValue = 50
        ElseIf d_Delta_H_Rolling_Avg > d_Delta_H_Lock Then
            ' This division cannot be by zero, because Button_Test_1_Click sets d_Drift_Range to
            ' at least 0.2 before either timed stage can be reached.
            iSliderValue = CInt(Int(Val((d_Delta_H_Rolling_Avg - d_Delta_H_Lock) / d_Slider + 0.5)))
            iSliderValue += 50
        Else
            iSliderValue = CInt(Int(Val((d_Delta_H_Lock - d_Delta_H_Rolling_Avg) / d_Slider + 0.5)))
            iSliderValue = 50 - iSliderValue
        End If

        ' The value is clamped to 0..100, so averages beyond 1.25 drift ranges pin the slider at
        ' an end.
        If iSliderValue > 100 Then iSliderValue = 100
        If iSliderValue < 0 Then iSliderValue = 0
        TrackBar1.Value = iSliderValue
    End Sub
    ''' <summary>
    ''' Logs the entered drift and holding time and moves to STAGE_TEST_1. It then shows the test
    ''' controls, calls the Set_Valves hook, and sets the 300 ms tick that Timer1_Tick's three-tick
    ''' count is built on.
    ''' </summary>
    Private Sub Button_Start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Start.Click
        sMain_Str &= "Drift Allowed:" & Gs_Member_Sep & Trim(TextBox_Drift_Allowed.Text) & Gs_Member_Sep & "%" & sSEPERATOR
        sMain_Str &= "Holding Time :" & Gs_Member_Sep & Trim(TextBox_Holding_Time.Text) & Gs_Member_Sep & "Seconds" & sSEPERATOR

        cStage = STAGE_TEST_1
        Button_Redo.Visible = True
        Button_Start.Visible = False
        Button_Test_1.Visible = True
        Panel_Ranges.Enabled = True
        Panel1.Enabled = False              'disabled 
        Panel2.Enabled = True
        PictureBox_CK_1.Visible = True


        Call Set_Valves()
        Timer1.Interval = 300
    End Sub
    ''' <summary>
    ''' The unit flag is copied once, when the form loads; later changes to Gb_English_Unit do not
    ''' reach this form.
    ''' </summary>
    Private Sub Leak_Test_Back_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        b_English_Unit = Gb_English_Unit
    End Sub
    ''' <summary>
    ''' Checks the live reading, then drift (0.1 to 2 inclusive), then holding time (a whole number
    ''' from 15 to 60 inclusive). It shows the first failure found and returns False.
    ''' </summary>
    Function Validate_User_Input() As Boolean
        Dim d As Double
        'Check Pitot Tube Delta-H Reading
        If Reading() > d_Del_H_Min And Reading() < d_Del_H_Max Then   '76 mm ->>> 101.6
            'Passed
        Else
            MsgBox("Current Delta_H value is out of range. (3 to 4 inch of water, or 750 to 1000 Pa)")
            Return False
        End If

        Try
            ' Val does not throw on text; it reads only a leading number, so "abc" becomes 0 and
            ' is reported as out of range rather than as not a number.
            d = Val(TextBox_Drift_Allowed.Text)
        Catch ex As Exception
            MsgBox("'Drift Allowed:' must be a number.")
            Return False
        End Try
        If d < 0.1 Or d > 2 Then    '0.1% to 2% range
            MsgBox("'Drift Allowed:' is out of range.")
            Return False
        End If

        Try
            ' CDbl throws on text that is not numeric, which is what reaches the "must be a
            ' number" message.
            d = CDbl(TextBox_Holding_Time.Text)
        Catch ex As Exception
            MsgBox("'Holding Time:' must be a number.")
            Return False
        End Try
        'Check Holding Time is Whole Number
        If d <> Int(Val(d)) Then
            MsgBox("'Holding Time:' must be a whole number.")
            Return False
        End If
        'Check Range, 15 Seconds to 60 Seconds
        If d < 15 Or d > 60 Then
            MsgBox("'Holding Time:' is out of range.")
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Starts the first timed phase. It validates the inputs, locks the current reading, builds the
    ''' drift band around it, and shows the band limits in the current units. Timer handlers run on
    ''' the same UI thread, so no Do_Stuff cycle can run before the sums are reset at the end.
    ''' </summary>
    Private Sub Button_Test_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Test_1.Click
        Dim d_Drift_Pct As Double
        If Not Validate_User_Input() Then Return
        Label_Testing.Visible = True
        ' Validation has already limited the text to a whole number from 15 to 60, so this is the
        ' countdown length in clock-input changes.
        i_Sec_Remained = Val(TextBox_Holding_Time.Text)
        cStage = STAGE_TESTING_1
        Panel4.Enabled = True
        Button_Test_1.Visible = False
        Panel2.Enabled = False
        Panel_Ranges.Enabled = False

        d_Delta_H_Lock = Reading()     'Lock / Copy this number for later use.
        d_Drift_Pct = Val(TextBox_Drift_Allowed.Text)
        d_Drift_Range = d_Delta_H_Lock * (d_Drift_Pct / 100)

        ' Sets a floor on the band of 0.2 mm H2O. For example, a lock of 80 at 0.1% gives 0.08,
        ' which is raised to 0.2, giving 79.8 to 80.2. The floor also keeps Do_Range_Slider's
        ' divisor above zero.
        If d_Drift_Range < 0.2 Then d_Drift_Range = 0.2 'Changed to increase Min Range from 1/16 inch to 1/8 inch for 20% throt.

        d_Drift_Hi = d_Delta_H_Lock + d_Drift_Range
        d_Drift_Lo = d_Delta_H_Lock - d_Drift_Range

        If b_English_Unit = True Then
            Label_Lo.Text = Format4Two(Conv_mm2in(d_Drift_Lo))
            Label_Hi.Text = Format4Two(Conv_mm2in(d_Drift_Hi))
            Label_Del_P_Lock.Text = Format4Two(Conv_mm2in(d_Delta_H_Lock))
        Else
            Label_Lo.Text = Format4One(d_Drift_Lo)
            Label_Hi.Text = Format4One(d_Drift_Hi)
            Label_Del_P_Lock.Text = Format4One(d_Delta_H_Lock)
        End If
        Label_Lo.Visible = True
        Label_Hi.Visible = True
        Label_Del_P_Lock.Visible = True
        l_Delta_H_Sum = 0
        i_Delta_H_Sum_Count = 0
    End Sub

    Private Sub Button_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Exit.Click
        ' Returns the valves to normal before the dialog closes, whatever stage the test is in.
        Set_Leak_Check_Vales_4_Normal()
        ' Closed before it is disposed: under Mono a modal dialog that only disposes itself leaves its owner disabled.
        Me.Close() : Me.Dispose()
    End Sub

    ''' <summary>
    ''' Returns the screen to the start stage so that the operator can run the test again. It
    ''' disables Save and clears the saved flag, but leaves sMain_Str and the averaging state as
    ''' they are until Start and Test are clicked again.
    ''' </summary>
    Private Sub Button_Redo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Redo.Click
        MsgBox("Please remove the stopper at the exit point of the console, then click [OK] to continue.")
        Panel1.Enabled = True
        Panel1.Visible = True
        PictureBox_CK_1.Visible = False
        PictureBox_CK_2.Visible = False
        Button_Start.Visible = True
        b_Stopper_Flasher = True
        cStage = STAGE_START
        Panel_Ranges.Enabled = True
        Label_Passed.Visible = False
        Button_Save.Enabled = False
        b_Saved_Already_ = False            '2nd saving protection
    End Sub

    ''' <summary>
    ''' Builds the result block row by row with Save_Data_Pt_ and hands it to
    ''' Save2Console_Data_Section under sSection_Type. It then spins until the console write
    ''' completes, restores the valves, runs the Test_Saved hook, and closes.
    ''' </summary>
    Private Sub Button_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Save.Click
        Dim d As String = ""
        Dim d1, d2 As String
        d1 = ""
        d2 = ""

        'Check if it's already saved.
        If b_Saved_Already_ = True Then
            If MsgBoxResult.No = MsgBox("Current Leak_Test already saved, do you want to save it again anyway?", MsgBoxStyle.YesNo) Then
                Exit Sub
            End If
        End If
        Gb_Busy_Msg_Active = True
        ' The flag is set before any writing, so a repeated click meets the confirmation prompt
        ' even if this save is still in progress.
        b_Saved_Already_ = True
        ''''''''''''''SAVING Starts Here.

        d &= Save_Data_Pt_(sBlock_Type, " ", False)
        ' Each row is tagged with sBlock_Type, and the START/END marker rows carry sMarker, so the
        ' same procedure writes differently labelled blocks in subclasses.
        d &= Save_Data_Pt_(sBlock_Type, ".", False)
        d &= Save_Data_Pt_(sBlock_Type, "---[ " & sMarker & " START ]---", False)
        d &= Save_Data_Pt_(sBlock_Type, " ", False)
        d &= Save_Data_Pt_(sBlock_Type, "Drift Allowed: " & Trim(TextBox_Drift_Allowed.Text) & " %", False)
        d &= Save_Data_Pt_(sBlock_Type, "Holding Time : " & Trim(TextBox_Holding_Time.Text) & " Seconds", False)
        d &= Save_Data_Pt_(sBlock_Type, " ", False)

        'Save Start pressure
        d1 = "   Pressure Start: "
        If b_English_Unit = True Then
            d1 &= Format4Two(Conv_mm2in(d_Delta_H_Lock))
        Else
            d1 &= Format4One(d_Delta_H_Lock)
        End If
        d &= Save_Data_Pt_(sBlock_Type, d1, False)

        'Save ending Pressure
        d1 = "   Pressure End: "
        If b_English_Unit = True Then
            d1 &= Format4Two(Conv_mm2in(d_Delta_H_Rolling_Avg))
        Else
            d1 &= Format4One(d_Delta_H_Rolling_Avg)
        End If
        d &= Save_Data_Pt_(sBlock_Type, d1, False)

        'Save Drift Min/Max range.
        d1 = "   Allow Min/Max: "
        If b_English_Unit = True Then
            d1 &= Format4Two(Conv_mm2in(d_Drift_Lo)) & "/"
            d1 &= Format4Two(Conv_mm2in(d_Drift_Hi))
        Else
            d1 &= Format4One(d_Drift_Lo) & "/"
            d1 &= Format4One(d_Drift_Hi)
        End If
        d &= Save_Data_Pt_(sBlock_Type, d1, False)

        'Save Pass/Fail.

        d &= Save_Data_Pt_(sBlock_Type, " ", False)
        If b_Test_Passed = True Then
            d &= Save_Data_Pt_(sBlock_Type, "---> " & sTest_Name & " Reault: PASS <---", False)
        Else
            d &= Save_Data_Pt_(sBlock_Type, "---> " & sTest_Name & " Reault: FAIL <---", False)
        End If
        d &= Save_Data_Pt_(sBlock_Type, ".", False)
        d &= Save_Data_Pt_(sBlock_Type, "---[ /" & sMarker & " END ]---", False)
        d &= Save_Data_Pt_(sBlock_Type, ".", False)
        'Blank spaces for data separation on Console side data.
        d &= Save_Data_Pt_("B~LANK", " ", False)
        d &= Save_Data_Pt_("B~LANK", " ", False)
        d &= Save_Data_Pt_("B~LANK", " ", False)
        'Write data to console.
        Timer2.Enabled = True

        Call Save2Console_Data_Section(d, sSection_Type)          'L = Leak Test, Q = Pitot Test
        Gb_Busy_Msg_Active = False
        'Test Result Saved! 
        Label_Saving.Visible = True
        Me.Refresh()
        ' DoEvents keeps the form responsive and lets Timer1 and Timer2 tick while
        ' Gb_Still_Saving_2_Console is True. Closing the form before this loop ends would dispose
        ' it during the write.
        While Gb_Still_Saving_2_Console 'Wait for save complete to Dispose or Start Another leak test.
            Application.DoEvents()
        End While
        Label_Saving.Visible = False
        Set_Leak_Check_Vales_4_Normal()
        ' The hook runs after the valves are back to normal and before the form is closed and
        ' disposed.
        Test_Saved()

        Me.Close() : Me.Dispose()
    End Sub

    ''' <summary>
    ''' While Label_Saving is shown, it alternates each tick between green and a pale yellow (255,
    ''' 255, 192); Refresh repaints it immediately.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If Label_Saving.Visible = True Then
            If b_Blinker Then
                b_Blinker = False
                Label_Saving.ForeColor = System.Drawing.Color.Green
            Else
                b_Blinker = True
                Label_Saving.ForeColor = System.Drawing.Color.FromArgb(CInt(CByte(255)), CInt(CByte(255)), CInt(CByte(192)))
            End If
            Me.Refresh()
        End If

    End Sub

    ''' <summary>
    ''' Each click opens a new, non-modal Debug window centred on the screen.
    ''' </summary>
    Private Sub Label_Current_Traverse_Pt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Current_Traverse_Pt.Click
        Dim Debug As New Debug
        Debug.StartPosition = FormStartPosition.CenterScreen
        Debug.Show()
    End Sub
End Class
