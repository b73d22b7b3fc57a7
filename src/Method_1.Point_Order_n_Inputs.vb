' A Windows Forms dialog that collects Method 1 stack geometry, traverse layout and sampling
' options, shows a port/point grid of up to 49 rows with the distance of each point, and writes
' the settings back into the shared Gs_Run_Profile array. Select_Circular and Select_Rectangular
' fill the port list and then call Common_Items, which copies the profile into the controls.
' Changing the port or point combo rebuilds the grid through Do_Port_Point_Order. Accept validates
' the sample time, records the override and geometry codes, saves through Update_Run_Profile and
' closes with Do_exit. Edits set b_Changed_Flag and often b_Scrn_Update, and Cancel asks before
' discarding whenever Button_Accept is enabled.
Partial Public Class Method_1
    Inherits System.Windows.Forms.Form

    '**************************************************************************************************
    '*              Do Port Point Order
    '*
    '*  Description: This procedure performs the port - point progression used in Method 1 of TortaRio.
    '*
    '**************************************************************************************************
    Public Sub Do_Port_Point_Order()
        ' i counts ports, X counts points within a port, j is the grid row they fill, m and k are
        ' the port and point counts, D1 is the rectangular spacing and D2 is the distance shown
        ' for the row.
        Dim i, j, k, m, X As Integer, D1, D2 As Double

        '.............................................................................................................................................
        '   Examine Number of Points and Ports.
        '.............................................................................................................................................
        Try
            ' Val gives 0 for blank or non-numeric text, so an unfilled combo falls into the else
            ' branch below and blanks the total.
            m = Val(ComboBox_Ports.Text)
            k = Val(ComboBox_Points.Text)

            ' *** Display total traverse points *** 
            If ((m * k) > 49) Then
                ' The grid only has rows 1 to 49, so a layout such as 7 ports by 8 points (56) is
                ' refused here, before Clear_PT_Array runs, and the grid shown so far is left
                ' untouched.
                MsgBox("The maximum sample points (Number of Ports Used) X (Number of Traverse Points per port) cannot be greater than 49.")
                Exit Sub
            End If

            ' Both counts must be positive: 4 ports with 0 points blanks the total and also leaves
            ' the grid as it was.
            If m > 0 And k > 0 Then
                Label_TP_Used.Text = m * k
            Else
                Label_TP_Used.Text = ""
                Exit Sub
            End If

        Catch e As Exception
            ' Any conversion failure is treated like an empty layout: the total is blanked and
            ' nothing else changes.
            Label_TP_Used.Text = ""
            Exit Sub
        End Try

        '.............................................................................................................................................
        '   Clear Display Fields.
        '.............................................................................................................................................
        Clear_PT_Array()                                                                        'Clear the stack test run array and screen fields.

        ' ############################################################################################################################
        '*                                                                                                                           *
        '*  Port - Point outer and inner loops.
        '*                                                                                                                           *
        '' ############################################################################################################################
        j = 1
        ' Rows are filled port by port, so row j = (i - 1) * k + X. With 3 ports of 4 points, port
        ' 2 point 3 lands in row 7, and after both loops j equals m * k + 1, the first row to
        ' disable.
        For i = 1 To m
            For X = 1 To k
                Gs_PORT(j).Enabled = True
                Gs_POINT(j).Enabled = True
                Label_TP(j).ForeColor = Color.Black

                Gs_PORT(j).ForeColor = Color_Port
                Gs_POINT(j).ForeColor = Color_Point

                ' Background shading alternates by grid row, while the Label_TP colours further
                ' down alternate by port, so each port's points form one band.
                If (j Mod 2) = 1 Then
                    Gs_PORT(j).BackColor = Color_BG2a
                    Gs_POINT(j).BackColor = Color_BG2a
                    TextBox_DIST(j).BackColor = Color_BG2a
                    TextBox_DIST_N(j).BackColor = Color_BG2a
                Else
                    Gs_PORT(j).BackColor = Color_BG2b
                    Gs_POINT(j).BackColor = Color_BG2b
                    TextBox_DIST(j).BackColor = Color_BG2b
                    TextBox_DIST_N(j).BackColor = Color_BG2b
                End If

                ' The row shows its 1-based port and point numbers, which restart at 1 for each
                ' new port.
                Gs_PORT(j).Text = i
                Gs_POINT(j).Text = X

                '---- Calculate Distance for Accept button and display. ----
                If RadioButton_Circular.Checked Then
                    Try
                        ' With 2 ports the table is chosen by nothing else and indexed by (points,
                        ' point); otherwise one of twelve tables is chosen by the point count and
                        ' indexed by (ports, point). The looked-up value is taken as a percentage
                        ' of d_Label_D: a value of 25 with d_Label_D at 40 gives D2 = 10.
                        If m = 2 Then
                            D2 = (Gf_TP_Cir(k, X) * Val(d_Label_D)) / 100
                        Else

                            ' A point count outside 1 to 12 matches no case, so D2 keeps whatever
                            ' it held before, the previous row's value or its initial 0.
                            Select Case k
                                Case 1
                                    D2 = (Gf_TP_Cir_4x1(m, X) * Val(d_Label_D)) / 100
                                Case 2
                                    D2 = (Gf_TP_Cir_4x2(m, X) * Val(d_Label_D)) / 100
                                Case 3
                                    D2 = (Gf_TP_Cir_4x3(m, X) * Val(d_Label_D)) / 100
                                Case 4
                                    D2 = (Gf_TP_Cir_4x4(m, X) * Val(d_Label_D)) / 100
                                Case 5
                                    D2 = (Gf_TP_Cir_4x5(m, X) * Val(d_Label_D)) / 100
                                Case 6
                                    D2 = (Gf_TP_Cir_4x6(m, X) * Val(d_Label_D)) / 100
                                Case 7
                                    D2 = (Gf_TP_Cir_4x7(m, X) * Val(d_Label_D)) / 100
                                Case 8
                                    D2 = (Gf_TP_Cir_4x8(m, X) * Val(d_Label_D)) / 100
                                Case 9
                                    D2 = (Gf_TP_Cir_4x9(m, X) * Val(d_Label_D)) / 100
                                Case 10
                                    D2 = (Gf_TP_Cir_4x10(m, X) * Val(d_Label_D)) / 100
                                Case 11
                                    D2 = (Gf_TP_Cir_4x11(m, X) * Val(d_Label_D)) / 100
                                Case 12
                                    D2 = (Gf_TP_Cir_4x12(m, X) * Val(d_Label_D)) / 100
                            End Select

                        End If

                        ' The inner box shows D2 alone, and the second box adds an offset taken
                        ' from d_TextBox_NW.
                        TextBox_DIST(j).Text = Format4_M1_Distance(D2)

                        ' The offset is d_TextBox_NW multiplied by 12 in English units and added
                        ' unscaled otherwise. With D2 = 2.5 and d_TextBox_NW = 1, English gives
                        ' 14.5 and the other branch gives 3.5.
                        If Gb_English_Unit Then
                            TextBox_DIST_N(j).Text = Format4_M1_Distance(D2 + (d_TextBox_NW * 12))
                        Else
                            TextBox_DIST_N(j).Text = Format4_M1_Distance(D2 + d_TextBox_NW)
                        End If

                    Catch e As Exception
                        ' Any failure in the lookup, such as an index outside a table, marks both
                        ' distance boxes of this row with ERR and moves on to the next row.
                        TextBox_DIST(j).Text = "ERR"
                        TextBox_DIST_N(j).Text = "ERR"
                    End Try


                Else 'Rectangular

                    '-- Display AOS distance. --
                    'Calculate Area of Squares value.
                    D2 = 0
                    Try
                        ' Rectangular points sit at the centres of equal strips of the span
                        ' between the far-wall and near-wall entries. With FW 24, NW 4 and 4
                        ' points, D1 = 5, and points 1 to 4 fall at 2.5, 7.5, 12.5 and 17.5.
                        D1 = (Val(TextBox_FW.Text) - Val(TextBox_NW.Text)) / Val(ComboBox_Points.Text)
                        D2 = ((X - 1) * D1) + (D1 / 2)
                    Catch ex As Exception
                    End Try
                    ' If the calculation throws, the exception is swallowed and D2 stays at the 0
                    ' set just before the Try.
                    TextBox_DIST(j).Text = Format4_M1_Distance(D2)

                    If Gb_English_Unit Then
                        TextBox_DIST_N(j).Text = Format4_M1_Distance(D2 + (d_TextBox_NW * 12))
                    Else
                        TextBox_DIST_N(j).Text = Format4_M1_Distance(D2 + d_TextBox_NW)
                    End If
                End If

                ' Both distance boxes are re-enabled on every used row, whichever geometry branch
                ' computed them.
                TextBox_DIST(j).ForeColor = Color.Green
                TextBox_DIST(j).Enabled = True
                TextBox_DIST_N(j).ForeColor = Color.DarkGreen
                TextBox_DIST_N(j).Enabled = True
                '----------------------------------------------------------

                '---- Format odd and even labels different ----
                If (i Mod 2) = 1 Then
                    ' Odd ports get white text on black and even ports black on white, overriding
                    ' the black fore colour set at the start of the row.
                    Label_TP(j).BackColor = Color.Black
                    Label_TP(j).ForeColor = Color.White
                Else
                    Label_TP(j).BackColor = Color.White
                    Label_TP(j).ForeColor = Color.Black
                End If

                j = j + 1
            Next 'X
        Next 'i

        '' ############################################################################################################################
        '*                                                                                                                           *
        '*  Disable the unused port/point rows.                                                                                      *
        '*                                                                                                                           *
        '' ############################################################################################################################

        For i = j To 49
            ' Rows from m * k + 1 through 49 are greyed out and disabled, so only the current
            ' layout stays editable; a full 49-point layout skips this loop.
            Gs_PORT(i).Enabled = False
            Gs_PORT(i).BackColor = Color.WhiteSmoke
            Gs_POINT(i).Enabled = False
            Gs_POINT(i).BackColor = Color.WhiteSmoke
            Label_TP(i).BackColor = Color.WhiteSmoke
            Label_TP(i).ForeColor = Color.LightGray
        Next 'i
    End Sub

    ''' <summary>
    ''' The picture and its label open the same minimum-points chart, so either can be clicked.
    ''' </summary>
    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click
        Display_Min_Pts_Chart()
    End Sub

    Private Sub Label87_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label87.Click
        Display_Min_Pts_Chart()
    End Sub

    ''' <summary>
    ''' The manual picture and its label both open the same Method 5 display.
    ''' </summary>
    Private Sub PictureBox_Manual_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_Manual.Click
        Display_EPA_Method5()
    End Sub

    Private Sub Label86_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label86.Click
        Display_EPA_Method5()
    End Sub

    ''' <summary>
    ''' The sample time is written into the profile before it is checked, so a rejected value is
    ''' still stored there. Nothing else is saved or closed until it passes.
    ''' </summary>
    Public Sub Process_Accept_Button()

        'Validate sample time
        Try
            ' Minutes and seconds combine into seconds: 2 minutes 30 seconds gives 150, and 0
            ' minutes 45 seconds gives 45, which the next test rejects.
            Gs_Run_Profile(PRO_SAMPLE_TIME_IN_SECONDS) = ((CInt(Val(TextBox_Sample_Duration_Min.Text)) * 60) + CInt(Val(TextBox_Sample_Duration_Sec.Text)))
            If CInt(Val(Gs_Run_Profile(PRO_SAMPLE_TIME_IN_SECONDS))) < 60 Then
                MsgBox("ERROR: The Sample Time MUST be greater or equal to 1 minute.")
                Exit Sub
            End If
        Catch e As Exception
            ' A minutes or seconds value too large for CInt throws and lands here, and the form
            ' stays open.
            MsgBox("ERROR: There is a prolem in the sample time.")
            Exit Sub
        End Try

        ' This flag is cleared again by Button_Clear_Click.
        Gb_CheckBox_Method_1 = True
        Gs_Run_Profile(PRO_NO_CONNECTION_PROGRESS) = 4

        ' The override and geometry codes are set here rather than in Update_Run_Profile, so they
        ' must be stored before that call for its save to include them.
        If RadioButton_YES.Checked Then
            Gs_Run_Profile(PRO_OVERRIDE_MIN) = "Y"
        Else
            Gs_Run_Profile(PRO_OVERRIDE_MIN) = "N"
        End If

        If RadioButton_Circular.Checked Then
            Gs_Run_Profile(PRO_STACK_GEOMETRY) = "C"
        Else
            Gs_Run_Profile(PRO_STACK_GEOMETRY) = "R"
        End If

        ' Save first, then close: Do_exit disposes the form, so the control values must be copied
        ' out beforehand.
        Call Update_Run_Profile()
        Call Do_exit()
    End Sub

    Private Sub Button_Accept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Accept.Click
        Process_Accept_Button()
    End Sub


    ''' <summary>
    ''' This handler is wired to Button_Cancel. The discard prompt appears only while Button_Accept
    ''' is enabled, and otherwise the form closes at once.
    ''' </summary>
    Private Sub Button_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Cancel.Click

        If Button_Accept.Enabled Then
            ' Answering No keeps the form open with all edits intact.
            If Microsoft.VisualBasic.MsgBoxResult.No = MsgBox("Do you want to discard changes that you made on this screen?", MsgBoxStyle.YesNo) Then
                Exit Sub
            End If
        End If
        Call Do_exit()
    End Sub

    ''' <summary>
    ''' CheckedChanged also fires when the button is cleared, so the change flag is set either way,
    ''' but the circular layout is loaded only on checking.
    ''' </summary>
    Private Sub RadioButton_Circular_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Circular.CheckedChanged
        If RadioButton_Circular.Checked Then Call Select_Circular()
        b_Changed_Flag = True
    End Sub
    ''' <summary>
    ''' Copies the stored profile into the controls and converts bad or missing values into
    ''' defaults.
    ''' </summary>
    Public Sub Common_Items()

        'Add variables to textboxes and fix errors.
        TextBox_FW.Text = Trim(Gs_Run_Profile(PRO_DIST_LFW))
        ' Only the exact text "0" is shown as blank; a stored value such as "0.0" is displayed as
        ' it is.
        If TextBox_FW.Text = "0" Then
            TextBox_FW.Text = ""
        End If

        TextBox_NW.Text = Trim(Gs_Run_Profile(PRO_DIST_LNW))
        If TextBox_NW.Text = "0" Then
            TextBox_NW.Text = ""
        End If

        TextBox_Width.Text = Trim(Gs_Run_Profile(PRO_DIST_LW))
        If TextBox_Width.Text = "0" Then
            TextBox_Width.Text = ""
        End If

        TextBox_DN_Dist.Text = Trim(Gs_Run_Profile(PRO_DIST_DOWNSTREAM))
        If TextBox_DN_Dist.Text = "0" Then
            TextBox_DN_Dist.Text = ""
        End If

        TextBox_UP_Dist.Text = Trim(Gs_Run_Profile(PRO_DIST_UPSTREAM))
        If TextBox_UP_Dist.Text = "0" Then
            TextBox_UP_Dist.Text = ""
        End If

        ' The combo texts are set even if the value is not among the items just loaded by the
        ' caller.
        ComboBox_Ports.Text = Gs_Run_Profile(PRO_PORTS_USE)
        ComboBox_Points.Text = Gs_Run_Profile(PRO_POINTS_USE)

        Try

            ' Stored seconds are split back into minutes and seconds: 150 gives 2 and 30.
            ' Non-numeric text gives 0 and 0 through Val.
            TextBox_Sample_Duration_Min.Text = Int(Val(CInt(Val(Gs_Run_Profile(PRO_SAMPLE_TIME_IN_SECONDS))) / 60))
            TextBox_Sample_Duration_Sec.Text = Int(Val(CInt(Val(Gs_Run_Profile(PRO_SAMPLE_TIME_IN_SECONDS))) Mod 60))

        Catch e As Exception
            ' A value that CInt cannot convert falls back to 1 minute and 0 seconds, the smallest
            ' time the Accept check allows.
            TextBox_Sample_Duration_Min.Text = 1
            TextBox_Sample_Duration_Sec.Text = 0
        End Try

        TextBox_Change_Pt_Notification.Text = Gs_Run_Profile(PRO_SEC_2_NOTIFY)

        'Check radio buttons
        Try
            ' Codes 0, 1 and 2 select port pause, point pause and no pause, the same codes
            ' Update_Run_Profile writes. Any other value leaves the radio buttons as they were.
            If Val(Gs_Run_Profile(PRO_AUTO_PAUSE)) = 0 Then
                RadioButton_Port_Pause.Checked = True
            End If
            If Val(Gs_Run_Profile(PRO_AUTO_PAUSE)) = 1 Then
                RadioButton_Point_Pause.Checked = True
            End If
            If Val(Gs_Run_Profile(PRO_AUTO_PAUSE)) = 2 Then
                RadioButton_Do_NOT_Pause.Checked = True
            End If
        Catch e As Exception
            RadioButton_Port_Pause.Checked = True
        End Try

        ' Only an exact "Y" selects YES; blank or any other text selects NO.
        If Gs_Run_Profile(PRO_OVERRIDE_MIN) = "Y" Then
            RadioButton_YES.Checked = True
        Else
            RadioButton_NO.Checked = True
        End If

    End Sub
    ''' <summary>
    ''' Offers 1 to 7 ports, then loads the stored values; it does not move controls or change the
    ''' picture.
    ''' </summary>
    Public Sub Select_Rectangular()
        'Load the combobox
        ComboBox_Ports.Items.Clear()
        ComboBox_Ports.Items.Add("1")
        ComboBox_Ports.Items.Add("2")
        ComboBox_Ports.Items.Add("3")
        ComboBox_Ports.Items.Add("4")
        ComboBox_Ports.Items.Add("5")
        ComboBox_Ports.Items.Add("6")
        ComboBox_Ports.Items.Add("7")


        Common_Items()
    End Sub

    ''' <summary>
    ''' Offers only 2 or 4 ports, which matches the circular branch of Do_Port_Point_Order: 2 ports
    ''' use the first table and any other count uses the 4-port tables.
    ''' </summary>
    Public Sub Select_Circular()
        'Load the combobox
        ComboBox_Ports.Items.Clear()
        ' Items are cleared and reloaded before Common_Items sets the combo text, so the stored
        ' port count is shown against the circular list.
        ComboBox_Ports.Items.Add("2")
        ComboBox_Ports.Items.Add("4")

        Common_Items()

        ' ########### Circular Geometry #######################
        'Signal to display circular geometry and hide the other items.
        PictureBox_Geometry.Image = My.Resources.M1_Circular42
        ' The width box is hidden and the four Label_Rec labels are hidden for the circular
        ' picture, while the distance boxes are moved to fit its layout.
        TextBox_Width.Visible = False
        TextBox_FW.Location = (New Point(38, 13))
        TextBox_NW.Location = (New Point(288, 35))
        TextBox_Width.Location = (New Point(293, 71))
        Label_Unit_Type_1.Location = (New Point(321, 7))

        Label_Rec_1.Visible = False
        Label_Rec_2.Visible = False
        Label_Rec_3.Visible = False
        Label_Rec_4.Visible = False

        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Copies every control back into Gs_Run_Profile in the same slots Common_Items reads, then
    ''' saves the profile with Run_Profile_Save.
    ''' </summary>
    Public Sub Update_Run_Profile()

        Gs_Run_Profile(PRO_DIST_LFW) = TextBox_FW.Text
        Gs_Run_Profile(PRO_DIST_LNW) = TextBox_NW.Text
        Gs_Run_Profile(PRO_DIST_LW) = TextBox_Width.Text
        Gs_Run_Profile(PRO_DIST_DOWNSTREAM) = TextBox_DN_Dist.Text
        Gs_Run_Profile(PRO_DIST_UPSTREAM) = TextBox_UP_Dist.Text
        Gs_Run_Profile(PRO_PORTS_USE) = ComboBox_Ports.Text
        Gs_Run_Profile(PRO_POINTS_USE) = ComboBox_Points.Text
        ' Recomputes seconds exactly as Process_Accept_Button does, so a direct call stores the
        ' same value without the 60-second check.
        Gs_Run_Profile(PRO_SAMPLE_TIME_IN_SECONDS) = ((CInt(Val(TextBox_Sample_Duration_Min.Text)) * 60) + CInt(Val(TextBox_Sample_Duration_Sec.Text)))
        Gs_Run_Profile(PRO_SEC_2_NOTIFY) = TextBox_Change_Pt_Notification.Text

        ' Port pause, code 0, is the default; because the radio buttons are exclusive, at most one
        ' of the two tests below overrides it.
        Gs_Run_Profile(PRO_AUTO_PAUSE) = "0"
        If RadioButton_Point_Pause.Checked Then
            Gs_Run_Profile(PRO_AUTO_PAUSE) = "1"
        End If
        If RadioButton_Do_NOT_Pause.Checked Then
            Gs_Run_Profile(PRO_AUTO_PAUSE) = "2"
        End If

        ' Gs_Run_Profile(PRO_OVERRIDE_MIN) is set depending upon the YES or NO radio buttons.

        ' Save Run_Profile data.
        Call Run_Profile_Save(Gs_Default_Profile, "e")

    End Sub
    ''' <summary>
    ''' This handler does not test Checked, so it also runs when Rectangular is cleared. It loads 1
    ''' to 10 ports, blanks both counts and restores the rectangular picture and control positions.
    ''' </summary>
    Private Sub RadioButton_Rectangular_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Rectangular.CheckedChanged
        b_Changed_Flag = True

        'Load the combobox
        ComboBox_Ports.Items.Clear()
        ' The list is reloaded from scratch each time, so repeated toggling never duplicates
        ' entries.
        ComboBox_Ports.Items.Add("1")
        ComboBox_Ports.Items.Add("2")
        ComboBox_Ports.Items.Add("3")
        ComboBox_Ports.Items.Add("4")
        ComboBox_Ports.Items.Add("5")
        ComboBox_Ports.Items.Add("6")
        ComboBox_Ports.Items.Add("7")
        ComboBox_Ports.Items.Add("8")
        ComboBox_Ports.Items.Add("9")
        ComboBox_Ports.Items.Add("10")

        'Clear port and point
        ComboBox_Ports.Text = ""
        ' Blanking both counts leaves no layout selected until the user picks new ones from the
        ' lists.
        ComboBox_Points.Text = ""

        ' ########### Rectangular Geometry #######################
        'Signal to display rectangular geometry and show the other items.
        PictureBox_Geometry.Image = My.Resources.M1_Rectangular1
        ' The width box and the four Label_Rec labels are shown again, undoing what
        ' Select_Circular hides.
        TextBox_Width.Visible = True
        TextBox_FW.Location = (New Point(16, 31))
        TextBox_NW.Location = (New Point(69, 187))
        TextBox_Width.Location = (New Point(179, 26))
        Label_Unit_Type_1.Location = (New Point(321, 19))

        Label_Rec_1.Visible = True
        Label_Rec_2.Visible = True
        Label_Rec_3.Visible = True
        Label_Rec_4.Visible = True

        Me.Refresh()
    End Sub


    ''' <summary>
    ''' Resets every input and the grid, and clears both the Accept flag and the change flag.
    ''' </summary>
    Private Sub Button_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Clear.Click

        TextBox_FW.Text = ""
        TextBox_NW.Text = ""
        TextBox_Width.Text = ""

        TextBox_DN_Dist.Text = ""
        TextBox_UP_Dist.Text = ""
        ComboBox_Ports.Text = ""
        ComboBox_Points.Text = ""

        TextBox_Sample_Duration_Min.Text = ""
        ' Seconds reset to "0" while minutes go blank, so the Accept check sees 0 seconds and
        ' rejects until minutes are entered.
        TextBox_Sample_Duration_Sec.Text = "0"
        TextBox_Change_Pt_Notification.Text = ""

        Label_AOS1.Text = ""
        Label_D.Text = ""
        Clear_PT_Array()
        Label_TP_Used.Text = ""

        ' Forgetting the last selected port and point means the next selection is not compared
        ' with a stale row.
        iOld_Selected_Port = 0
        iOld_Selected_Point = 0
        Gb_CheckBox_Method_1 = False
        b_Changed_Flag = False
    End Sub

    ''' <summary>
    ''' Dimension edits mark the form changed and also set b_Scrn_Update, unlike the sample-time and
    ''' option handlers below, which set only the change flag.
    ''' </summary>
    Private Sub TextBox_FW_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_FW.TextChanged
        b_Changed_Flag = True
        b_Scrn_Update = True
    End Sub

    Private Sub TextBox_Width_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Width.TextChanged
        b_Changed_Flag = True
        b_Scrn_Update = True
    End Sub

    Private Sub TextBox_NW_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_NW.TextChanged
        b_Changed_Flag = True
        b_Scrn_Update = True
    End Sub

    Private Sub TextBox_DN_Dist_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_DN_Dist.TextChanged
        b_Changed_Flag = True
        b_Scrn_Update = True
    End Sub

    Private Sub TextBox_UP_Dist_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_UP_Dist.TextChanged
        b_Changed_Flag = True
        b_Scrn_Update = True
    End Sub
    Private Sub ComboBox_Ports_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Ports.SelectedIndexChanged
        ' The grid is rebuilt only while i_Process_Delay is 0; any other value skips the rebuild
        ' but still marks the form changed.
        If i_Process_Delay = 0 Then Do_Port_Point_Order()
        b_Changed_Flag = True
        b_Scrn_Update = True
    End Sub

    Private Sub ComboBox_Points_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Points.SelectedIndexChanged
        If i_Process_Delay = 0 Then Do_Port_Point_Order()
        b_Changed_Flag = True
        b_Scrn_Update = True
    End Sub

    Private Sub RadioButton_NO_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_NO.CheckedChanged
        b_Changed_Flag = True
    End Sub

    Private Sub RadioButton_YES_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_YES.CheckedChanged
        b_Changed_Flag = True
    End Sub

    Private Sub TextBox_Sample_Duration_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Sample_Duration_Min.TextChanged
        b_Changed_Flag = True
    End Sub
    Private Sub TextBox_Sample_Duration_Sec_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Sample_Duration_Sec.TextChanged
        b_Changed_Flag = True
    End Sub
    Private Sub TextBox_Change_Pt_Notification_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Change_Pt_Notification.TextChanged
        b_Changed_Flag = True
    End Sub

    Private Sub RadioButton_Port_Pause_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Port_Pause.CheckedChanged
        b_Changed_Flag = True
    End Sub

    Private Sub RadioButton_Point_Pause_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Point_Pause.CheckedChanged
        b_Changed_Flag = True
    End Sub

    Private Sub RadioButton_Do_NOT_Pause_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Do_NOT_Pause.CheckedChanged
        b_Changed_Flag = True
    End Sub
    ''' <summary>
    ''' Clicking the label checks its radio button, whose own CheckedChanged handler also sets the
    ''' flag.
    ''' </summary>
    Private Sub Label_Port_Pause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Port_Pause.Click
        RadioButton_Port_Pause.Checked = True
        b_Changed_Flag = True
    End Sub

    Private Sub Label_Point_Pause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Point_Pause.Click
        RadioButton_Point_Pause.Checked = True
        b_Changed_Flag = True
    End Sub
    Private Sub Label_Do_not_Pause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Do_not_Pause.Click
        RadioButton_Do_NOT_Pause.Checked = True
        b_Changed_Flag = True
    End Sub
    Private Sub RadioButton_Hybird_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        b_Changed_Flag = True
    End Sub

    Private Sub RadioButton_Metric_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        b_Changed_Flag = True
    End Sub

    '---- Exit the form and return ----
    Public Sub Do_exit()
        ' The main form is focused both before this form closes and again after it is disposed,
        ' with Main_Focus called in between.
        My.Forms.WelteTra.Focus()
        Main_Focus()
        ' Closed before it is disposed: under Mono a modal dialog that only disposes itself leaves its owner disabled.
        Me.Close() : Me.Dispose()
        My.Forms.WelteTra.Focus()
    End Sub
    ''' <summary>
    ''' Fires on both checking and clearing, so the seconds are corrected either way.
    ''' </summary>
    Private Sub RadioButton_Duration_Point_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Duration_Point.CheckedChanged
        Fix_Seconds()
    End Sub
    Private Sub Label40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label40.Click
        Fix_Seconds()
    End Sub

    ''' <summary>
    ''' Keeps the seconds field at 0 or 30: " 30 " is trimmed and kept, while 45 becomes 0. A
    ''' conversion error leaves the trimmed text unchanged.
    ''' </summary>
    Public Sub Fix_Seconds()
        'Check for sec = 0 or 30.
        Try
            TextBox_Sample_Duration_Sec.Text = Trim(TextBox_Sample_Duration_Sec.Text)
            If CInt(Val(TextBox_Sample_Duration_Sec.Text)) = 0 Or CInt(Val(TextBox_Sample_Duration_Sec.Text)) = 30 Then
            Else
                TextBox_Sample_Duration_Sec.Text = 0
            End If
        Catch ex As Exception
        End Try

    End Sub

End Class
