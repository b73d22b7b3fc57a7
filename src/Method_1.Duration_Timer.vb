Partial Public Class Method_1
    Inherits System.Windows.Forms.Form

    'variables used for the TEST/PT - DURATION TIMER

    Public Sub To_Do_1()
        Dim i_Kpts, i_Seconds As Integer
        Dim d_Time, d_Seconds As Double

        'get the number of traverse points that are being used to normalize the test and/or points
        Try
            i_Kpts = Val(Label_TP_Used.Text)
        Catch ex As Exception
            i_Kpts = 0
        End Try
        'calculates the test time or point time, and enables the appropiate timer boxes.

        'locks the user from either setting the duration or point time is the # of traverse points has not been set
        If i_Kpts = 0 Then
            Panel_Time_Test.Enabled = False
            Panel_Time_Point.Enabled = False
            TextBox_Test_Duration_Hrs.BackColor = o_Time_Inactive_Color
            TextBox_Test_Duration_Minutes.BackColor = o_Time_Inactive_Color
            TextBox_Sample_Duration_Min.BackColor = o_Time_Inactive_Color
            TextBox_Sample_Duration_Sec.BackColor = o_Time_Inactive_Color

        ElseIf RadioButton_Duration_Test.Checked = True Then    'allows the user to set the test duration time
            Panel_Time_Test.Enabled = True      'if the test duration is being set.
            Panel_Time_Point.Enabled = False
            TextBox_Test_Duration_Hrs.BackColor = Color.Yellow
            TextBox_Test_Duration_Minutes.BackColor = Color.Yellow
            TextBox_Sample_Duration_Min.BackColor = o_Time_Inactive_Color
            TextBox_Sample_Duration_Sec.BackColor = o_Time_Inactive_Color

            Try     'obtain the total time that the user just entered
                ' Despite the name, this holds total minutes (hours*60 + minutes). Dividing by the
                ' points gives minutes per point. For example, 1 h 30 min over 12 points = 7.5,
                ' giving 7 min 30 s.
                i_Seconds = (CInt(Val(TextBox_Test_Duration_Hrs.Text)) * 60) + CInt(Val(TextBox_Test_Duration_Minutes.Text))
            Catch ex As Exception
                i_Seconds = 0
            End Try

            If i_Seconds > 0 Then       'calculates the point time.
                d_Time = Val(i_Seconds) / Val(i_Kpts)
                TextBox_Sample_Duration_Min.Text = Int(d_Time)
                ' The fractional minutes become seconds, rounded to a whole number on assignment.
                ' For example, 100 min / 12 points = 8.333, giving 8 min and 20 s, which raises
                ' the alert.
                i_Seconds = Val(((d_Time - Val(Int(d_Time))) * 60))
                TextBox_Sample_Duration_Sec.Text = i_Seconds

                ' Only a 0 or 30 second remainder passes. Any other value turns the box red and
                ' shows the interval alert.
                If i_Seconds = 0 Or i_Seconds = 30 Then ' changes the background color of the Seconds point text box if the seconds are not automatic advance
                    TextBox_Sample_Duration_Sec.BackColor = o_Time_Inactive_Color
                    Panel_Interval_alert.Visible = False
                Else
                    TextBox_Sample_Duration_Sec.BackColor = Color.Red
                    Panel_Interval_alert.Visible = True
                End If
            Else        'if the total time is zero display a clean screen
                ' Val reads "-?-" as 0. If the user switches modes, the other mode then shows
                ' placeholders until a new value is typed.
                TextBox_Sample_Duration_Min.Text = "-?-"
                TextBox_Sample_Duration_Sec.Text = "-?-"
            End If

        Else        'allows the user to set the point duration time
            Panel_Time_Test.Enabled = False
            Panel_Time_Point.Enabled = True
            TextBox_Test_Duration_Hrs.BackColor = o_Time_Inactive_Color
            TextBox_Test_Duration_Minutes.BackColor = o_Time_Inactive_Color
            TextBox_Sample_Duration_Min.BackColor = Color.Yellow
            TextBox_Sample_Duration_Sec.BackColor = Color.Yellow
            Try     'obtain the total time that the user just entered
                i_Seconds = (CInt(Val(TextBox_Sample_Duration_Min.Text)) * 60) + CInt(Val(TextBox_Sample_Duration_Sec.Text))
            Catch ex As Exception
                i_Seconds = 0
            End Try
            If i_Seconds > 0 Then       'calculates the test time.
                ' Here i_Seconds really is seconds. For example, 7 min 30 s = 450 s; times 12
                ' points = 5400 s, giving 1 h 0 min. Leftover seconds under a minute are dropped
                ' by Int.
                i_Seconds = i_Seconds * i_Kpts      'total test time in seconds
                d_Seconds = Int(Val(Val(i_Seconds) / 3600))     'hrs
                TextBox_Test_Duration_Hrs.Text = d_Seconds
                d_Seconds = d_Seconds * 3600
                d_Seconds = Val(i_Seconds) - d_Seconds      'min
                TextBox_Test_Duration_Minutes.Text = Int(d_Seconds / 60)
                ' The seconds box is read again because i_Seconds now holds the test total, not
                ' the per-point seconds.
                i_Seconds = Val(TextBox_Sample_Duration_Sec.Text)
                If i_Seconds = 0 Or i_Seconds = 30 Then ' changes the background color of the Seconds point text box if the seconds are not automatic advance
                    TextBox_Sample_Duration_Sec.BackColor = Color.Yellow
                    Panel_Interval_alert.Visible = False
                Else
                    TextBox_Sample_Duration_Sec.BackColor = Color.Red
                    Panel_Interval_alert.Visible = True
                End If
            Else        'if the total time is zero display a clean screen
                TextBox_Test_Duration_Hrs.Text = "-?-"
                TextBox_Test_Duration_Minutes.Text = "-?-"
            End If
        End If

    End Sub

    '********************************************
    'causes a warning message to be displayed if the number of traverse points is greater than 12 in the ProtoType Method.
    Public Sub Traverse_Pts_Warning()
        'variables for determining if there have been updates of # of traverse points
        Static i_TMP As Integer = 0                          'intermediate value for # of traverse pts
        Static i_count As Integer = 0                       'counter for the traverse points
        Static s_Profile As String = ""                     'run profile the count was last checked under
        Dim a_x As Exception

        ' A profile switch forgets the last count and the error, so the new limit is checked at once.
        If s_Profile <> Gs_Run_Profile(PRO_EPA_METHOD) Then s_Profile = Gs_Run_Profile(PRO_EPA_METHOD) : i_TMP = -1 : b_Traverse_Pts_Error = False
        ' Only this exact profile text selects the 12-point limit. Every other profile uses 24.
        If Gs_Run_Profile(PRO_EPA_METHOD) = "B - Method 201a" Then      'if a Method 201a is setup as the run profile.

            Try
                If Label_TP_Used.Text <> "" Then
                    ' The check runs only when the count differs from the last value seen, or
                    ' after a profile switch, which clears i_TMP above.
                    If i_TMP <> CInt(Val(Label_TP_Used.Text)) Then    'the Label_TP_Used value has been updated
                        i_TMP = Val(Label_TP_Used.Text)
                        ' Exactly 12 points is allowed; only 13 or more is an error.
                        If i_TMP > 12 Then      'if more than 12 points, indivate a solid problem condition
                            Label_Many_pts_Warning.Visible = True
                            Label_Many_pts_Warning.BackColor = Color.Red
                            ' Ten calls blink the text on and off. The count ends at 0, which is
                            ' even, so the error text is left showing. At 12 or fewer points the
                            ' label is hidden.
                            i_count = 10
                            b_Traverse_Pts_Error = True
                        Else        'if less than 12 points, indivate no problem condition
                            Label_Many_pts_Warning.Visible = False
                            b_Traverse_Pts_Error = False
                        End If
                    End If
                End If
            Catch a_x
            End Try

            If i_count <> 0 Then
                i_count = i_count - 1
                If (i_count Mod 2 = 0) Then      'changes the displayed text.
                    Label_Many_pts_Warning.Text = "ERROR: More than 12 Traverse Points."
                Else
                    Label_Many_pts_Warning.Text = ""
                End If
            End If

        Else
            Try
                If Label_TP_Used.Text <> "" Then
                    If i_TMP <> CInt(Val(Label_TP_Used.Text)) Then    'the Label_TP_Used value has been updated
                        i_TMP = Val(Label_TP_Used.Text)
                        ' Here the limit is 24 and only a yellow warning is shown.
                        ' b_Traverse_Pts_Error is left unchanged.
                        If i_TMP > 24 Then      'if more than 24 points, indivate a solid warning condition
                            Label_Many_pts_Warning.Visible = True
                            Label_Many_pts_Warning.BackColor = Color.Yellow
                            i_count = 10
                        Else        'if less than 24 points, indivate no warning condition
                            Label_Many_pts_Warning.Visible = False
                        End If
                    End If
                End If
            Catch a_x
            End Try

            If i_count <> 0 Then
                i_count = i_count - 1
                If (i_count Mod 2 = 0) Then      'changes the displayed text.
                    Label_Many_pts_Warning.Text = "WARNING: More than 24 Traverse Points."
                Else
                    Label_Many_pts_Warning.Text = ""
                End If
            End If
        End If

    End Sub

    Private Sub Timer_Method_1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_Method_1.Tick

        Static tf_kount As Boolean = True

        ' While updates are off, the alternation flag is not toggled.
        If b_Scrn_Update = False Then GoTo all_exit    'leave if not supposed to update the screen.

        'update on every other pass of this event
        If tf_kount = True Then
            tf_kount = False
            To_Do_1()               'calculates the duration timer value
            GoTo all_exit
        Else
            tf_kount = True
        End If

        To_Do_2()      'check to see if the public Q (Q1, Q2) values need to be updated.
        Traverse_Pts_Warning()  'causes a warning message to be displayed if the number of traverse points is greater than 12 in the ProtoType Method.

all_exit:
    End Sub

    Private Sub Label_Auto_Fill_in_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Auto_Fill_in.Click
        'fills in the suggested values for certain text boxes on the form.

        b_Quick_Flag = True

        ' English and metric use different default dimensions. Ports, points and the no-pause
        ' choice are the same in both.
        If Gb_English_Unit Then
            TextBox_FW.Text = 118
            TextBox_NW.Text = 78
            TextBox_DN_Dist.Text = 65
            TextBox_UP_Dist.Text = 65
            ComboBox_Ports.Text = 4
            ComboBox_Points.Text = 3
            RadioButton_Do_NOT_Pause.Checked = True

        Else        '*************************************** metric
            TextBox_FW.Text = 3
            TextBox_NW.Text = 2
            TextBox_DN_Dist.Text = 20
            TextBox_UP_Dist.Text = 20
            ComboBox_Ports.Text = 4
            ComboBox_Points.Text = 3
            RadioButton_Do_NOT_Pause.Checked = True

        End If

    End Sub

    Private Sub Label_Title_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Title.Click
        If b_Quick_Flag Then Process_Accept_Button()
    End Sub

End Class
