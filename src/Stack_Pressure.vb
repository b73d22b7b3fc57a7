''' <summary>
''' Guides a stack static pressure measurement through four panel steps and computes stack pressure
''' Ps from the barometric reading and the stack gauge pressure. While b_Update is set, Timer1
''' copies the live readings gd_Baro and gd_Delta_P into the text boxes on each tick, and changes to
''' the mm boxes make Recal_Ps refill the three Ps labels; Button_3 freezes the readings. Accept
''' calls Save_Stack_Data, which writes the run profile, sends a quoted text block to the console
''' and stores the values in globals that Stack_Pressure_Load later reads to redisplay a completed
''' measurement. Redo calls Clear_Current to return to step one, and until then the timer keeps
''' publishing Ps to the global transfer values after Accept.
''' </summary>
Public Class Stack_Pressure

    ''' <summary>
    ''' When True, each Timer1 tick overwrites the barometer and delta P boxes with live readings.
    ''' Clear_Current and the load paths set it, and Button_3 clears it so the values from step
    ''' three stay fixed.
    ''' </summary>
    Dim b_Update As Boolean = False
    ''' <summary>
    ''' Holds the console text block built by Save_Stack_Data.
    ''' </summary>
    Dim sMain_Str As String = ""

    ' >>>>> BUTTON EXIT <<<<<
    Dim b_Not_Saved_Flag As Boolean = False
    ''' <summary>
    ''' Set by Button_1 when a measurement starts and cleared only after Save2Console succeeds;
    ''' Button_Exit asks for confirmation while it is True.
    ''' </summary>
    Dim b_Changed_Flag As Boolean = False
    ''' <summary>
    ''' A double quote character, used to wrap each line of the console block.
    ''' </summary>
    Dim sQ As String = Chr(34)

    ''' <summary>
    ''' Set by Accept and cleared by Clear_Current; while True the timer republishes Ps on each
    ''' tick.
    ''' </summary>
    Dim b_Transfer_Flag As Boolean = False
    ''' <summary>
    ''' Tick countdown set to 5 by Save_Stack_Data. While it is above zero the saving message blinks
    ''' and the transfer button stays disabled, even if the console save has already finished.
    ''' </summary>
    Dim i_Wait_Saving_Counter As Integer = 0

    ' Ps = Pbar + Pg / 13.6
    Dim d_Ps As Double = 0.0

    ' -----------------------------------
    Private Sub Stack_Pressure_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' There are three load paths. If a new measurement is requested, the form resets to step
        ' one; otherwise a nonzero stored barometric reading shows the completed result read-only;
        ' otherwise live updating starts without resetting the panels.
        If (gb_New_Static_Stack_Pressure = True) Then
            Clear_Current()
            b_Update = True
        ElseIf (gd_Stack_Static_Baro_inches <> 0.0) Then
            b_Update = False

            ' In the completed view all four steps are shown with check marks but disabled, and
            ' the step buttons are hidden, so only Redo or transfer can act.
            Panel1.Enabled = False
            Panel2.Enabled = False
            Panel3.Enabled = False
            Panel4.Enabled = False

            Panel1.Visible = True
            Panel2.Visible = True
            Panel3.Visible = True
            Panel4.Visible = True

            Panel_Stack_Pressure.Visible = True

            PictureBox_CK_1.Visible = True
            PictureBox_CK_2.Visible = True
            PictureBox_CK_3.Visible = True
            PictureBox_CK_4.Visible = True

            Button_1.Visible = False
            Button_2.Visible = False
            Button_3.Visible = False

            Button_Accept.Visible = False
            ' ----------------------------------------------
            TextBox_Baro_In.Text = Format4Two(gd_Stack_Static_Baro_inches)

            TextBox_Baro_mm.Text = Format4One(gd_Stack_Static_Baro_mm)
            ' 8.8.11
            TextBox_Baro_mb.Text = Int(Val(gd_Stack_Static_Baro_mb + 0.5))

            TextBox_Del_P_in.Text = Format4Two(gd_Stack_Static_Del_P_in)

            TextBox_Del_P_mm.Text = Format4One(gd_Stack_Static_Del_P_mm)
            ' 8.8.11
            TextBox_Del_P_mb.Text = gd_Stack_Static_Del_P_mb

            ' 7.4.2011 QC# 257 
            If gb_English_Unit = True Then
                ' The run profile text in the job's unit replaces the box formatted from the
                ' double, so the input shown matches the text Save_Stack_Data wrote to indexes 141
                ' and 142.
                TextBox_Baro_In.Text = gs_Run_Profile(141)
                TextBox_Del_P_in.Text = gs_Run_Profile(142)
            Else
                TextBox_Baro_mm.Text = gs_Run_Profile(141)
                TextBox_Del_P_mm.Text = gs_Run_Profile(142)
            End If

            ' ----------------------------------------------

            '  mmHg = mb * 0.750061683
            ' mb = mm / 0.750062 200 mm = 266.64479838 mb

            Try
                ' A zero or negative barometer reading leaves the result blank; a zero or
                ' negative stack gauge pressure still gives Ps.
                If gd_Stack_Static_Baro_mm > 0.0 Then
                    ' Ps = Pbar + Pg / 13.6
                    d_Ps = (gd_Stack_Static_Baro_mm + gd_Stack_Static_Del_P_mm / 13.6)

                    ' Example: Pbar 750.0 mmHg and Pg 136 mmH2O give 750 + 136 / 13.6 = 760.0
                    ' mmHg, which is then shown in inches and rounded to whole millibars.
                    Label_PS_in.Text = Format4Two(Conv_mm2in(d_Ps))

                    Label_PS_mm.Text = Format4One(d_Ps)

                    Label_PS_mb.Text = Int(Val(Conv_mmHg2mb(d_Ps) + 0.5))
                Else
                    Label_PS_in.Text = ""
                    Label_PS_mm.Text = ""
                    Label_PS_mb.Text = ""

                End If


            Catch ex As Exception
                Label_PS_in.Text = ""
                Label_PS_mm.Text = ""
                Label_PS_mb.Text = ""
            End Try

            ' Ps is stored at index 149 in the job unit, the same way Save_Stack_Data writes it.
            If gb_English_Unit = True Then
                gs_Run_Profile(149) = Label_PS_in.Text
            Else
                gs_Run_Profile(149) = Label_PS_mm.Text
            End If

            Label_Complete.Text = "Complete: " & gs_Stack_Static_Date_Time
            Label_Complete.Visible = True

            Button_Redo.Visible = True
            Button_Redo.Enabled = True

            ' Marks the loaded result so Redo asks before clearing it.
            b_Not_Saved_Flag = True

            If gb_Stack_Press_Enable_Transfer_Button = True Then
                Button_Trans_2_Method2.Visible = True
            Else
                Button_Trans_2_Method2.Visible = False
            End If

        Else
            b_Update = True
        End If

    End Sub

    ''' <summary>
    ''' Recomputes Ps from the mm boxes only, so the inch and mb boxes never feed the result. Val
    ''' reads the leading number, so text that is not a number counts as 0. Any exception is
    ''' swallowed and leaves the labels as they were. It runs from the mm TextChanged handlers and
    ''' again at the end of each updating tick.
    ''' </summary>
    Sub Recal_Ps()
        Try
            ' Example: barometer 740 and delta P -27.2 give 740 - 2 = 738.
            d_Ps = (Val(TextBox_Baro_mm.Text) + (Val(TextBox_Del_P_mm.Text) / 13.6))

            Label_PS_in.Text = Format4Two(Conv_mm2in(d_Ps))
            Label_PS_mm.Text = Format4One(d_Ps)
            Label_PS_mb.Text = Int(Val(Conv_mmHg2mb(d_Ps) + 0.5))
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim s As String
        ' The counter is tested before it is decremented, so starting from 5 the label is hidden,
        ' shown at 4, hidden at 3 and so on. Once the counter reaches 0 while the console save
        ' still runs, the label stays shown.
        If (gb_Still_Saving_2_Console = True) Or i_Wait_Saving_Counter > 0 Then
            Button_Trans_2_Method2.Enabled = False
            If (i_Wait_Saving_Counter Mod 2 = 0) Then
                Label_Saving_Msg.Visible = True
            Else
                Label_Saving_Msg.Visible = False
            End If
        Else
            Label_Saving_Msg.Visible = False
            Button_Trans_2_Method2.Enabled = True
        End If

        If i_Wait_Saving_Counter <> 0 Then
            i_Wait_Saving_Counter -= 1
        End If
        ' -------------------------------------------
        If b_Update = True Then

            ' No need to close 12.3.10
            ' --------------------------------------------------
            TextBox_Baro_In.Text = Format4Two(Conv_mm2in(gd_Baro))
            ' When the text changes, this assignment fires TextBox_Baro_mm_TextChanged, which runs
            ' Recal_Ps before the delta P values are refreshed.
            TextBox_Baro_mm.Text = gd_Baro
            ' 8.8.11
            TextBox_Baro_mb.Text = Int(Val(Conv_mmHg2mb(gd_Baro) + 0.5))


            s = Format4Two(Conv_mm2in(gd_Delta_P))
            ' A small negative reading formats as "-0.00", so it is shown as zero instead.
            If (s) = "-0.00" Then
                s = "0.00"
            End If
            TextBox_Del_P_in.Text = s

            s = gd_Delta_P
            If (s) = "-0.00" Then
                s = "0.00"
            End If
            TextBox_Del_P_mm.Text = s

            ' 8.8.11
            s = Format4Two(gd_Delta_P)

            If (s) = "-0.00" Then
                s = "0.00"
            End If

            ' The millibar value is converted from the formatted two-decimal mmH2O text, not from
            ' the raw reading.
            TextBox_Del_P_mb.Text = Format4Two(Conv_mmH202mb(s))

            ' --------------- 11/7/10 ---------------
            Recal_Ps()
            ' --------------------------------------
        End If

        ' >>>>>>>>>> BUTTON EXIT <<<<<<<<<<<<
        If gb_Busy_Msg_Active = True Then
            ' Exit is blocked while a busy message is active, and this is checked on every tick.
            Button_Exit.Enabled = False
        Else
            Button_Exit.Enabled = True
        End If

        ' >>>>>>>>>> Button Transfer 12.7.10
        If b_Transfer_Flag = True Then
            ' After Accept, every tick republishes the current Ps labels for the other method
            ' while this form stays open, until Redo is pressed.
            gb_Transfer_Stack_Press_2_Method2 = True

            ' These values come from Val of the label text, so they hold the displayed, rounded
            ' values rather than d_Ps.
            gd_Stack_Static_in = Val(Label_PS_in.Text)
            gd_Stack_Static_mm = Val(Label_PS_mm.Text)
            gd_Stack_Static_mb = Val(Label_PS_mb.Text)
            ' --------------------------------------------------
            '    Do Not Close Form
            ' --------------------------------------------------
        End If
    End Sub

    Private Sub Button_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Exit.Click
        ' Discard pitot pressure adjustment?
        If b_Changed_Flag = True Then
            ' Only a started, unsaved measurement brings up this prompt; answering No keeps the
            ' form open.
            If MsgBoxResult.Yes = MsgBox("Do you want to discard the current measurement and EXIT?", MsgBoxStyle.YesNo) Then
                ' Closed before it is disposed: under Mono a modal dialog that only disposes itself leaves its owner disabled.
                Me.Close() : Me.Dispose()
            Else
                Exit Sub
            End If
        End If

        Me.Close() : Me.Dispose()
    End Sub

    ' --------------------------------------------------
    Private Sub Button_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_1.Click
        ' Starting step one marks the measurement as changed and unsaved, and Redo appears so the
        ' operator can restart at any step.
        b_Changed_Flag = True
        b_Not_Saved_Flag = True

        Button_Redo.Visible = True

        Button_1.Visible = False

        PictureBox_CK_1.Visible = True

        Panel1.Enabled = False

        Panel2.Visible = True
        Panel2.Enabled = True
        Button_2.Visible = True

        Label_Text_2.Enabled = True
        Label_Num_2.Enabled = True
    End Sub

    ''' <summary>
    ''' Advances to step three while the readings still update live.
    ''' </summary>
    Private Sub Button_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_2.Click
        Button_2.Visible = False

        PictureBox_CK_2.Visible = True

        Panel2.Enabled = False

        Panel3.Visible = True
        Panel3.Enabled = True
        Button_3.Visible = True

        Label_Text_3.Enabled = True
        Label_Num_3.Enabled = True
        Label_Text_1b.Enabled = True
    End Sub

    Private Sub Button_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_3.Click
        ' Stops live updating so the values on screen at this moment become the measurement.
        b_Update = False
        Button_3.Visible = False

        PictureBox_CK_3.Visible = True

        Panel3.Enabled = False

        Panel4.Visible = True
        Panel_Stack_Pressure.Visible = True
        Panel4.Enabled = True
        Button_Accept.Visible = True

        Label_Text_4.Enabled = True
        Label_Num_4.Enabled = True
    End Sub

    Private Sub Button_Trans_2_Method2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Trans_2_Method2.Click
        ' Copies the displayed Ps, raises the transfer flag for the other method and closes
        ' without saving.
        gd_Stack_Static_in = Val(Label_PS_in.Text)
        gd_Stack_Static_mm = Val(Label_PS_mm.Text)
        gd_Stack_Static_mb = Val(Label_PS_mb.Text)

        '------------------------------------------
        gb_Transfer_Stack_Press_2_Method2 = True
        Me.Close() : Me.Dispose()
    End Sub

    ''' <summary>
    ''' Finalizes the measurement: sets the transfer and bypass flags, saves, and clears the new
    ''' measurement flag so that reopening the form shows this result.
    ''' </summary>
    Private Sub Button_Accept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Accept.Click
        ' Stack_Static_Pressure_Results  
        b_Transfer_Flag = True
        ' When user hasn't done anything but suddenly clicked [Save results to console.] the current values of the Style will be rewritten and this will mess the data. So we add a flag and a condition to look for it. 
        ' And skip Sub Save_Stack_Data() whenever it is unnecessary to rewrite the values into Style with current ones. 
        gb_Stack_Press_Bypass = True

        ' The flags are set before the save, so the timer starts publishing on its next tick.
        Save_Stack_Data()
        ' When user clicks on [Redo], it assumes that a new test is starting.
        gb_New_Static_Stack_Pressure = False


    End Sub

    ''' <summary>
    ''' Order matters here. The run profile is written from the boxes first, then the console block
    ''' is built and sent, and the globals that Stack_Pressure_Load reads are updated last, whether
    ''' or not the console save succeeded.
    ''' </summary>
    Sub Save_Stack_Data()
        '  After running this sub and saving the data, we want to make sure that it can't be reached again accidently by any other event
        b_Not_Saved_Flag = False      ' 12/1/2009

        Label_Complete.Text = "Complete:  " & Get_Proper_Date_Time_String()
        ' Repaints so the completion time and the hidden Accept button show before the blocking
        ' save.
        Refresh()

        Label_Complete.Visible = True
        Button_Accept.Visible = False
        PictureBox_CK_4.Visible = True
        Panel4.Enabled = False

        ' Pbar, Pg and Ps are stored in the unit system of the job (inHg, inH2O; mmHg, mmH2O), as
        ' the 201a screens read them.
        If gb_English_Unit = True Then
            gs_Run_Profile(141) = TextBox_Baro_In.Text
            gs_Run_Profile(142) = TextBox_Del_P_in.Text
            gs_Run_Profile(149) = Label_PS_in.Text
        Else
            gs_Run_Profile(141) = TextBox_Baro_mm.Text
            gs_Run_Profile(142) = TextBox_Del_P_mm.Text
            gs_Run_Profile(149) = Label_PS_mm.Text
        End If

        ' Each line is wrapped in double quotes with its fields joined by gs_Member_Sep, placed
        ' between start and end marker lines; the values are the trimmed text as displayed.
        sMain_Str = vbCrLf
        sMain_Str = sMain_Str + sQ + "---[ STACK_STATIC_PRESSURE START ]---" + sQ + vbCrLf

        sMain_Str = sMain_Str + vbCrLf
        sMain_Str = sMain_Str + sQ + "Barometric:" + gs_Member_Sep + Trim(TextBox_Baro_In.Text) + gs_Member_Sep + "in-Hg" + sQ + vbCrLf
        sMain_Str = sMain_Str + sQ + "          :" + gs_Member_Sep + Trim(TextBox_Baro_mm.Text) + gs_Member_Sep + "mm-Hg" + sQ + vbCrLf
        sMain_Str = sMain_Str + sQ + "          :" + gs_Member_Sep + Trim(TextBox_Baro_mb.Text) + gs_Member_Sep + "mb" + sQ + vbCrLf
        sMain_Str = sMain_Str + sQ + "Delta_P:" + gs_Member_Sep + Trim(TextBox_Del_P_in.Text) + gs_Member_Sep + "in-H2O" + sQ + vbCrLf
        sMain_Str = sMain_Str + sQ + "       :" + gs_Member_Sep + Trim(TextBox_Del_P_mm.Text) + gs_Member_Sep + "mm-H2O" + sQ + vbCrLf
        sMain_Str = sMain_Str + sQ + "       :" + gs_Member_Sep + Trim(TextBox_Del_P_mb.Text) + gs_Member_Sep + "mb" + sQ + vbCrLf

        sMain_Str = sMain_Str + vbCrLf
        sMain_Str = sMain_Str + sQ + "Stack Pressure (Ps):" + gs_Member_Sep + Label_PS_in.Text + gs_Member_Sep + "in-Hg" + sQ + vbCrLf
        sMain_Str = sMain_Str + sQ + "                   :" + gs_Member_Sep + Label_PS_mm.Text + gs_Member_Sep + "mm-Hg" + sQ + vbCrLf
        sMain_Str = sMain_Str + sQ + "                   :" + gs_Member_Sep + Label_PS_mb.Text + gs_Member_Sep + "mb" + sQ + vbCrLf

        sMain_Str = sMain_Str + vbCrLf + sQ + "Complete:" + gs_Member_Sep + Get_Proper_Date_Time_String() + sQ + vbCrLf

        sMain_Str = sMain_Str + vbCrLf + sQ + "---[ /STACK_STATIC_PRESSURE END ]---" + sQ + vbCrLf

        Label_Saving_Msg.Visible = True
        Button_Trans_2_Method2.Enabled = False
        ' Starts the countdown that the timer uses to blink the saving message for a few ticks.
        i_Wait_Saving_Counter = 5
        Refresh()
        ' b_Changed_Flag is cleared only when the save succeeds, so after a failed save Exit still
        ' prompts.
        If Not Save2Console(185, sMain_Str, "4", False) Then
            MsgBox("ERROR: Unable to save Pitot Leak Test to the console")
        Else
            b_Changed_Flag = False
        End If

        ' Note:  Members are in order
        gd_Stack_Static_Baro_inches = Val(TextBox_Baro_In.Text)
        gd_Stack_Static_Baro_mm = Val(TextBox_Baro_mm.Text)
        gd_Stack_Static_Baro_mb = Val(TextBox_Baro_mb.Text)

        gd_Stack_Static_Del_P_in = Val(TextBox_Del_P_in.Text)
        gd_Stack_Static_Del_P_mm = Val(TextBox_Del_P_mm.Text)
        gd_Stack_Static_Del_P_mb = Val(TextBox_Del_P_mb.Text)

        gd_Stack_Static_in = Val(Label_PS_in.Text)
        gd_Stack_Static_mm = Val(Label_PS_mm.Text)
        gd_Stack_Static_mb = Val(Label_PS_mb.Text)

    End Sub

    ''' <summary>
    ''' Returns to step one: clears the flags, calls stack_Static_Clear_Values, enables only panel
    ''' 1, hides the checks and Ps labels, and turns live updating back on.
    ''' </summary>
    Sub Clear_Current()

        b_Not_Saved_Flag = False
        b_Update = True
        b_Transfer_Flag = False
        stack_Static_Clear_Values()
        Label_Complete.Visible = False

        Panel1.Enabled = True
        Panel2.Enabled = False
        Panel3.Enabled = False
        Panel4.Enabled = False

        Panel1.Visible = True
        Panel2.Visible = False
        Panel3.Visible = False
        Panel4.Visible = False
        Panel_Stack_Pressure.Visible = False

        PictureBox_CK_1.Visible = False
        PictureBox_CK_2.Visible = False
        PictureBox_CK_3.Visible = False
        PictureBox_CK_4.Visible = False

        Button_1.Visible = True
        Button_2.Visible = False
        Button_3.Visible = False

        Button_Accept.Visible = False

        ' 7.4.2011 QC# 257 
        gs_Run_Profile(78) = ""
        Label_PS_in.Text = ""
        Label_PS_mm.Text = ""
        Label_PS_mb.Text = ""

    End Sub

    Private Sub Button_Redo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Redo.Click
        ' A prompt appears only while unsaved data is marked; after a successful Accept, Redo
        ' clears at once.
        If b_Not_Saved_Flag = True Then
            If MsgBoxResult.No = MsgBox("Do you want to start a new Stack Static Pressure measurement?", MsgBoxStyle.YesNo) Then
                Exit Sub
            End If
        End If

        Clear_Current()

    End Sub

    ''' <summary>
    ''' Both mm boxes feed Recal_Ps, whether they are changed by the timer or edited by hand.
    ''' </summary>
    Private Sub TextBox_Baro_mm_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Baro_mm.TextChanged
        Recal_Ps()

    End Sub

    Private Sub TextBox_Del_P_mm_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Del_P_mm.TextChanged
        Recal_Ps()

    End Sub
End Class
