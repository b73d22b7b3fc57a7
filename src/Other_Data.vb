'====================================================================
'  Form: Other_Data
'
'  Description:
'   This form collects data for functions after B - Method 4.
'
'  Modification history:
'
'  Date      Details
'  03-17-11  Revised to support additional dynamic heaters.
'
'====================================================================
Public Class Other_Data
    ''' <summary>
    ''' Set by every text edit and by the timer once a profile has been loaded; cleared at the end
    ''' of the Load handler and again on a successful Accept.
    ''' </summary>
    Dim b_Changed_Flag As Boolean = False
    ''' <summary>
    ''' Counts down by one per timer tick and stops at zero.
    ''' </summary>
    Dim iAccept_Button_Delay As Integer = 2
    ''' <summary>
    ''' Scratch values for the timer's molecular weight calculation: the four gas percentages read
    ''' from the text boxes and the weighted sum built from them.
    ''' </summary>
    Dim d_CO2, d_O2, d_CO, d_N2, d_MD As Single

    ''' <summary>
    ''' Runs on each tick, so the Accept button's state and the computed molecular weight follow
    ''' console mode changes and gas edits without any other trigger.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The guard keeps the counter from going below zero.
        If iAccept_Button_Delay > 0 Then iAccept_Button_Delay -= 1
        If Gb_Profile_Was_Loaded = True Then b_Changed_Flag = True

        ' Accept can only be pressed in setup mode or when the mode is unknown; in any other mode
        ' the form is for viewing only.
        If Gi_Console_Mode = Gi_MODE_SETUP Or Gi_Console_Mode = Gi_MODE_DONT_KNOW Then
            Button_Accept.Enabled = True
        Else
            Button_Accept.Enabled = False
        End If
        '-------------------------------------------------------
        'revised 10-22-01
        'code added to allow calculation of Md value for EPA M3 or M4
        If CheckBox_Manual_MW_Value.Checked = True Then
            ' With a manual value the box is styled blue on yellow and its text is left as the
            ' user typed it.
            TextBox_Molecular_Weight.ForeColor = Color.Blue
            TextBox_Molecular_Weight.BackColor = Color.Yellow
        Else ' calculate the MOLECULAR WEIGHT here:
            ' When the box is not manual, it is recomputed and overwritten on every tick, so any
            ' typed value lasts only until the next tick.
            Try
                ' Val reads the leading number and gives 0 for blank or non-numeric text, so an
                ' empty gas box counts as 0 %.
                d_CO2 = Val(TextBox_CO2.Text)
                d_O2 = Val(TextBox_O2.Text)
                d_CO = Val(TextBox_CO.Text)
                d_N2 = Val(TextBox_N2.Text)
                ' Each percentage times its molar mass over 100, summed, with CO and N2 sharing
                ' 28. For 12/6/0/82: 5.28 + 1.92 + 0 + 22.96 = 30.16.
                d_MD = 0.44 * d_CO2 + 0.32 * d_O2 + 0.28 * (d_CO + d_N2)
                TextBox_Molecular_Weight.Text = Format4Two(d_MD)
                TextBox_Molecular_Weight.ForeColor = Color.Maroon
                TextBox_Molecular_Weight.BackColor = Color.White
            Catch ex As Exception
                TextBox_Molecular_Weight.Text = "?"
            End Try
        End If

    End Sub
 
    Private Sub Button_Accept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Accept.Click
        ' changed 8-26-05: Following code added to prevent a blank #
        ' from getting into the referenced cell of the exel file: 

        If Gs_Run_Profile(Gi_Run_Profile.iTEST_METHOD_) = "B - Method 201a" Then
            ' For this method the total must come from the four gas values, so a manual total is
            ' refused and the form stays open.
            If CheckBox_Manual_MW_Value.Checked = True Then
                MsgBox("Since this is EPA Method 201a, you must specify or estimate the individual gas composition.")
                Exit Sub
            End If
            ' Blank gas boxes become "0", so each of the four saved fields is a number rather than
            ' an empty string.
            If Trim(TextBox_CO2.Text) = "" Then TextBox_CO2.Text = "0"
            If Trim(TextBox_O2.Text) = "" Then TextBox_O2.Text = "0"
            If Trim(TextBox_CO.Text) = "" Then TextBox_CO.Text = "0"
            If Trim(TextBox_N2.Text) = "" Then TextBox_N2.Text = "0"
            TextBox_CO2.Text = Trim(TextBox_CO2.Text)
            TextBox_O2.Text = Trim(TextBox_O2.Text)
            TextBox_CO.Text = Trim(TextBox_CO.Text)
            TextBox_N2.Text = Trim(TextBox_N2.Text)
            If TextBox_CO2.Text = "" Or _
                TextBox_O2.Text = "" Or _
                TextBox_CO.Text = "" Or _
                TextBox_N2.Text = "" Then
                MsgBox("Since this is EPA Method 201a, you must specify or estimate the individual gas composition.")
                Exit Sub
            End If

        End If
        ' Checkbox states are stored as the strings "TRUE" and "FALSE"; the Load handler compares
        ' them against "TRUE" exactly.
        If CheckBox_Manual_MW_Value.Checked = True Then
            Gs_Run_Profile(Gi_Run_Profile.bOTHER_DATA_INDIVIDUAL_MW_SPECIFIED) = "TRUE"
        Else
            Gs_Run_Profile(Gi_Run_Profile.bOTHER_DATA_INDIVIDUAL_MW_SPECIFIED) = "FALSE"
        End If
        If CheckBox_Not_Filter.Checked = True Then
            Gs_Run_Profile(Gi_Run_Profile.bOTHER_DATA_HEATER_CONTROL_BY_FILTER) = "TRUE"
        Else
            Gs_Run_Profile(Gi_Run_Profile.bOTHER_DATA_HEATER_CONTROL_BY_FILTER) = "FALSE"
        End If

        Try
            '-------------------------------------------------------------
            ' revised 3-23-09 for using Double type variables
            Try
                '  need to make Mw
                Gf_Molecular_Weight = Val(TextBox_Molecular_Weight.Text) ' Messed up variable name
            Catch ex As Exception
                MsgBox("Dry Molecular Weight value is not valid.")
                Exit Sub
            End Try
            Try
                Gf_Moisture_Content = Val(TextBox_Moisture_Content.Text) 'revised 10-22-01
                ' Only values of 100 % or more are refused here; negative values pass.
                If Gf_Moisture_Content >= 100 Then
                    MsgBox("% Water value is not valid.")
                    Exit Sub
                End If
            Catch ex As Exception
                MsgBox("% Water value is not valid.")
                Exit Sub
            End Try
            '-------------------------------------------------------------
            Gs_Run_Profile(Gi_Run_Profile.sOTHER_DATA_CO2) = Trim(TextBox_CO2.Text)
            ' The gas values are saved as the trimmed text, not as the parsed numbers.
            Gs_Run_Profile(Gi_Run_Profile.sOTHER_DATA_O2) = Trim(TextBox_O2.Text)
            Gs_Run_Profile(Gi_Run_Profile.sOTHER_DATA_CO) = Trim(TextBox_CO.Text)
            Gs_Run_Profile(Gi_Run_Profile.sOTHER_DATA_N2) = Trim(TextBox_N2.Text)
            '-------------------------------------------------------------
            ' revised 3-23-09
            Gs_Run_Profile(Gi_Run_Profile.sOTHER_DATA_MW) = Trim(TextBox_Molecular_Weight.Text) ' Messed up variable name
            ' Cuts the stored molecular weight text to its first 9 characters.
            Gs_Run_Profile(Gi_Run_Profile.sOTHER_DATA_MW) = Strings.Left(Gs_Run_Profile(Gi_Run_Profile.sOTHER_DATA_MW), 9)
            '-------------------------------------------------------------
            Gs_Run_Profile(Gi_Run_Profile.sOTHER_DATA_MOISTURE_FRAC) = Val(Trim(TextBox_Moisture_Content.Text)) / 100 'revised 10-22-01
            ' Cuts the fraction text to its first 9 characters, limiting a long repeating decimal.
            Gs_Run_Profile(Gi_Run_Profile.sOTHER_DATA_MOISTURE_FRAC) = Strings.Left(Gs_Run_Profile(Gi_Run_Profile.sOTHER_DATA_MOISTURE_FRAC), 9)
            'set heaters temp.  ( 18-Mar-11 )
            Gs_Run_Profile(Gi_Run_Profile.iSET_TEMP_PROBE_IN_F_) = TextBox_Temp_Probe.Text
            Gs_Run_Profile(Gi_Run_Profile.iSET_TEMP_OVEN_FILTER_IN_F_) = TextBox_Temp_Filter.Text
            '-------------------------------------------------------------
            b_Changed_Flag = False
            Gb_CheckBox_Other_Pre_Test_Data = True
            Gs_Run_Profile(Gi_Run_Profile.iMETHOD_NUMBER) = "3"
            Dim i_probe_temp, i_filter_temp As Integer
            ' Both heaters add 0.5 before Int, which rounds to the nearest degree.
            If Gb_English_Unit Then
                i_probe_temp = Int(Conv_F2C(Val(TextBox_Temp_Probe.Text)) + 0.5)
                i_filter_temp = Int(Conv_F2C(Val(TextBox_Temp_Filter.Text)) + 0.5)
            Else
                i_probe_temp = Int(Val(TextBox_Temp_Probe.Text) + 0.5)
                i_filter_temp = Int(Val(TextBox_Temp_Filter.Text) + 0.5)
            End If

            ' The heater set points are applied before the profile is saved, and the form closes
            ' only after both steps succeed.
            Set_Set_Temperatures(i_probe_temp, i_filter_temp)
            Run_Profile_Save(Gs_Default_Profile, "i")

            Do_exit()

        Catch ex As Exception
            ' Any exception in the steps above shows its message. It clears the moisture box and
            ' leaves the form open for another try.
            MsgBox("The values could not be accepted: " & ex.Message)
            TextBox_Moisture_Content.Text = ""
            Exit Sub
        End Try

    End Sub

    Private Sub Button_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Cancel.Click
        ' The discard prompt appears only while Accept is enabled, so read-only modes close
        ' without asking.
        If Button_Accept.Enabled = True Then
            If Microsoft.VisualBasic.MsgBoxResult.No = MsgBox("Do you want to discard changes that you made on this screen?", MsgBoxStyle.YesNo) Then
                Exit Sub
            End If
        End If
        Do_exit()
    End Sub


    Private Sub Other_Data_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' In setup mode, when the current point or port is past the first, the job is sent to the
        ' console again before the form fills in.
        If Gi_Console_Mode = Gi_MODE_SETUP Then
            If Gi_Current_Point > 1 Or Gi_Current_Port > 1 Then
                ' send port command again so console will make new screen.
                Job_TX_Job_Init_2_Console()
            End If
        End If

        'put form is correct state based on current console mode:
        If Gi_Console_Mode = Gi_MODE_SETUP Or Gi_Console_Mode = Gi_MODE_DONT_KNOW Or Gb_OK_While_Updating Then
            ' The update override opens the form for editing once and is cleared right away.
            Gb_OK_While_Updating = False
            Panel_Other_Data_Main.Enabled = True
        Else
            Panel_Other_Data_Main.Enabled = False
            Button_Accept.Enabled = False
            Button_Cancel.Enabled = True
            Button_Cancel.Visible = True
            Label_Read_ONLY.BackColor = Go_Read_ONLY_Back_Color
            Label_Read_ONLY.Visible = True
        End If

        ' Resets the units label to mid grey (192, 192, 192) with black text.
        Label_Mole.BackColor = Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Label_Mole.ForeColor = Color.Black

        ' Each of these assignments raises TextChanged, which unchecks the manual box; the profile
        ' flag read further down restores the stored state.
        TextBox_CO2.Text = Gs_Run_Profile(Gi_Run_Profile.sOTHER_DATA_CO2)
        TextBox_O2.Text = Gs_Run_Profile(Gi_Run_Profile.sOTHER_DATA_O2)
        TextBox_CO.Text = Gs_Run_Profile(Gi_Run_Profile.sOTHER_DATA_CO)
        TextBox_N2.Text = Gs_Run_Profile(Gi_Run_Profile.sOTHER_DATA_N2)
        '----------------------------------------------------------
        Try
            ' The stored fraction is shown as a percentage, e.g. "0.125" shows as 12.5.
            TextBox_Moisture_Content.Text = Format4One(Val(Gs_Run_Profile(Gi_Run_Profile.sOTHER_DATA_MOISTURE_FRAC)) * 100) 'revised 10-22-01
        Catch ex As Exception
            TextBox_Moisture_Content.Text = 0.0#
        End Try
        'has manual MW value been set for EPA 201a?
        If Gs_Run_Profile(Gi_Run_Profile.bOTHER_DATA_INDIVIDUAL_MW_SPECIFIED) = "TRUE" Then
            CheckBox_Manual_MW_Value.Checked = True
        Else
            CheckBox_Manual_MW_Value.Checked = False
        End If
        If Gs_Run_Profile(Gi_Run_Profile.bOTHER_DATA_HEATER_CONTROL_BY_FILTER) = "TRUE" Then
            CheckBox_Not_Filter.Checked = True
        Else
            CheckBox_Not_Filter.Checked = False
        End If
        'if all 4 dry gas components are blank 8-3-05
        If Trim(TextBox_CO2.Text) = "" And _
            Trim(TextBox_O2.Text) = "" And _
            Trim(TextBox_CO.Text) = "" And _
            Trim(TextBox_N2.Text) = "" Then CheckBox_Manual_MW_Value.Checked = True
        ' Loaded after the checkbox lines so the stored value replaces the "?" set by
        ' CheckedChanged; if the box is not manual, the next tick recomputes it anyway.
        TextBox_Molecular_Weight.Text = Gs_Run_Profile(Gi_Run_Profile.sOTHER_DATA_MW)
        '------------------------- FD -------------------------------
        'revised 8-20-01
        If Gb_English_Unit = True Then
            Label_Meter_Temp.Text = "F"
            Label_Stack_Temp.Text = "F"
            Label_Mole.Text = "lb/lb-mole"
            Try
                ' A negative probe set point is reset to "0", which the next check turns into the
                ' default of 248 in English units. Only the probe key is tested; the filter value
                ' is shown from its own key.
                If Val(Gs_Run_Profile(Gi_Run_Profile.iSET_TEMP_PROBE_IN_F_)) < 0 Then _
                  Gs_Run_Profile(Gi_Run_Profile.iSET_TEMP_PROBE_IN_F_) = "0"
            Catch ex As Exception
                Gs_Run_Profile(Gi_Run_Profile.iSET_TEMP_PROBE_IN_F_) = "0"
            End Try

            If Gs_Run_Profile(Gi_Run_Profile.iSET_TEMP_PROBE_IN_F_) = "0" Then
                TextBox_Temp_Probe.Text = "248"
                TextBox_Temp_Filter.Text = "248"
                Gs_Run_Profile(Gi_Run_Profile.iSET_TEMP_PROBE_IN_F_) = "248"
                Gs_Run_Profile(Gi_Run_Profile.iSET_TEMP_OVEN_FILTER_IN_F_) = "248"
            Else
                Try
                    TextBox_Temp_Probe.Text = Gs_Run_Profile(Gi_Run_Profile.iSET_TEMP_PROBE_IN_F_)
                    TextBox_Temp_Filter.Text = Gs_Run_Profile(Gi_Run_Profile.iSET_TEMP_OVEN_FILTER_IN_F_)
                Catch ex As Exception
                    TextBox_Temp_Probe.Text = "248"
                    TextBox_Temp_Filter.Text = "248"
                    Gs_Run_Profile(Gi_Run_Profile.iSET_TEMP_PROBE_IN_F_) = "248"
                    Gs_Run_Profile(Gi_Run_Profile.iSET_TEMP_OVEN_FILTER_IN_F_) = "248"
                End Try
            End If
        Else

            Label_Meter_Temp.Text = "C"
            Label_Stack_Temp.Text = "C"
            Label_Mole.Text = "g/g-mole"

            Try
                If Val(Gs_Run_Profile(Gi_Run_Profile.iSET_TEMP_PROBE_IN_F_)) < 0 Then _
                  Gs_Run_Profile(Gi_Run_Profile.iSET_TEMP_PROBE_IN_F_) = "0"
            Catch ex As Exception
                Gs_Run_Profile(Gi_Run_Profile.iSET_TEMP_PROBE_IN_F_) = "0"
            End Try

            ' Metric counterpart of the block above, with 121 as the default set point for both
            ' heaters.
            If Gs_Run_Profile(Gi_Run_Profile.iSET_TEMP_PROBE_IN_F_) = "0" Then
                TextBox_Temp_Probe.Text = "121"
                TextBox_Temp_Filter.Text = "121"
                Gs_Run_Profile(Gi_Run_Profile.iSET_TEMP_PROBE_IN_F_) = "121"
                Gs_Run_Profile(Gi_Run_Profile.iSET_TEMP_OVEN_FILTER_IN_F_) = "121"
            Else
                Try
                    TextBox_Temp_Probe.Text = Gs_Run_Profile(Gi_Run_Profile.iSET_TEMP_PROBE_IN_F_)
                    TextBox_Temp_Filter.Text = Gs_Run_Profile(Gi_Run_Profile.iSET_TEMP_OVEN_FILTER_IN_F_)
                Catch ex As Exception
                    TextBox_Temp_Probe.Text = "121"
                    TextBox_Temp_Filter.Text = "121"
                    Gs_Run_Profile(Gi_Run_Profile.iSET_TEMP_PROBE_IN_F_) = "121"
                    Gs_Run_Profile(Gi_Run_Profile.iSET_TEMP_OVEN_FILTER_IN_F_) = "121"
                End Try
            End If


        End If

        ' For Method 201a the four gas boxes are tinted light yellow (255, 255, 128), marking the
        ' values Accept requires for this method.
        If Gs_Run_Profile(Gi_Run_Profile.iTEST_METHOD_) = "B - Method 201a" _
        Then
            TextBox_CO2.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
            TextBox_O2.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
            TextBox_CO.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
            TextBox_N2.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        End If
        '----------------------------------------------------
        b_Changed_Flag = False
        Me.Show()

        ' Lets the form paint after Show before focus moves to the molecular weight box.
        Application.DoEvents()
        TextBox_Molecular_Weight.Focus()
    End Sub

    ''' <summary>
    ''' Typing any gas value switches back to the computed total. The uncheck sets the box to "?"
    ''' until the next tick fills in the new sum. The other three gas handlers do the same.
    ''' </summary>
    Private Sub TextBox_CO2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_CO2.TextChanged
        b_Changed_Flag = True
        CheckBox_Manual_MW_Value.Checked = False
    End Sub

    Private Sub TextBox_O2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_O2.TextChanged
        b_Changed_Flag = True
        CheckBox_Manual_MW_Value.Checked = False
    End Sub

    Private Sub TextBox_CO_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_CO.TextChanged
        b_Changed_Flag = True
        CheckBox_Manual_MW_Value.Checked = False
    End Sub

    Private Sub TextBox_N2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_N2.TextChanged
        b_Changed_Flag = True
        CheckBox_Manual_MW_Value.Checked = False
    End Sub

    Private Sub TextBox_Molecular_Weight_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Molecular_Weight.TextChanged
        b_Changed_Flag = True
    End Sub

    Private Sub TextBox_Moisture_Content_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Moisture_Content.TextChanged
        b_Changed_Flag = True
    End Sub

    Private Sub TextBox_Temp_Probe_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Temp_Probe.TextChanged
        b_Changed_Flag = True
    End Sub

    Private Sub TextBox_Temp_Filter_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Temp_Filter.TextChanged
        b_Changed_Flag = True
    End Sub

    ''' <summary>
    ''' Focuses the main form before closing and again after disposal, so focus ends on it.
    ''' </summary>
    Sub Do_exit()
        My.Forms.WelteTra.Focus()
        Main_Focus()
        ' Closed first and disposed after the pause: under Mono a modal dialog that only disposes
        ' itself leaves its owner disabled, and one disposed before DoEvents never ends its dialog.
        Me.Close()
        Application.DoEvents()
        System.Threading.Thread.Sleep(100)
        Application.DoEvents()
        Me.Dispose()
        My.Forms.WelteTra.Focus()
    End Sub

    Private Sub CheckBox_Manual_MW_Value_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Manual_MW_Value.CheckedChanged
        ' "?" marks the total as unknown after each switch between manual and computed, until the
        ' user types a value or the timer fills it in.
        TextBox_Molecular_Weight.Text = "?"
    End Sub

    ''' <summary>
    ''' Clicking the label toggles the checkbox beside it; the handler below does the same for the
    ''' heater checkbox.
    ''' </summary>
    Private Sub Label_User_Specified_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_User_Specified.Click
        If CheckBox_Manual_MW_Value.Checked = True Then
            CheckBox_Manual_MW_Value.Checked = False
        Else
            CheckBox_Manual_MW_Value.Checked = True
        End If
    End Sub

    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
        If CheckBox_Not_Filter.Checked = True Then
            CheckBox_Not_Filter.Checked = False
        Else
            CheckBox_Not_Filter.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Fills in a preset composition of 12 % CO2, 6 % O2, 0 % CO and 82 % N2. These edits uncheck
    ''' the manual box, so the next tick computes 30.16.
    ''' </summary>
    Private Sub Label_Auto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Auto.Click
        TextBox_CO2.Text = "12"
        TextBox_O2.Text = "6"
        TextBox_CO.Text = "0"
        TextBox_N2.Text = "82"
    End Sub

    Private Sub Label31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label31.Click

    End Sub
End Class
