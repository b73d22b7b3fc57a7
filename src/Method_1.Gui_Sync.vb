' Runs one synchronisation pass between the form's controls and the shared engine globals. It
' reads unit-dependent text boxes into numeric fields, copies the port, point and notification
' settings into G-prefixed globals, and refreshes the unit labels. It then turns the upstream and
' downstream disturbance distances into pipe-diameter ratios. When both minimums are met, it looks
' up traverse point counts from ratio bands, and the larger requirement becomes
' i_Min_Pts_Required, which gates the traverse-point panels and the sample-duration boxes. The
' process and alert delay fields drop by one per call, so they act as counts of calls.
Imports WelteTra._Public

Partial Public Class Method_1
    Inherits System.Windows.Forms.Form

    'Added 16 FEB 2012

    'Added OCT 1, 2010 to This Version


    'Added AUG 5, 2011

    Sub To_Do_2()
        'This routine is used to synchronize the gui and the engine.
        Dim dGT12_2 As Double


        If iAccept_Button_Delay > 0 Then iAccept_Button_Delay = iAccept_Button_Delay - 1

        If Gb_Profile_Was_Loaded = True Then b_Changed_Flag = True


        ' These two assignments replace whatever the earlier lines set: the changed flag is forced
        ' on and the delay becomes zero (False converts to 0). The Accept test below therefore
        ' depends only on console mode, the three numeric text boxes and b_Traverse_Pts_Error.
        b_Changed_Flag = True
        iAccept_Button_Delay = False


        ' Accept is enabled only in setup or unknown mode, with numeric duration and notification
        ' entries and no traverse-point error; any failed condition disables it and also clears
        ' b_Changed_Flag.
        If b_Changed_Flag = True And iAccept_Button_Delay = False And (Gi_Console_Mode = Gi_MODE_SETUP Or Gi_Console_Mode = Gi_MODE_DONT_KNOW) And _
            Is_a_Number(TextBox_Sample_Duration_Min.Text) = True And _
            Is_a_Number(TextBox_Sample_Duration_Sec.Text) = True And _
            Is_a_Number(TextBox_Change_Pt_Notification.Text) = True And b_Traverse_Pts_Error = False Then
            Button_Accept.Enabled = True
        Else
            Button_Accept.Enabled = False
            b_Changed_Flag = False
        End If

        ' Each call made while i_Process_Delay is positive reruns Do_Port_Point_Order and uses up
        ' one count, so a value of 3 triggers it on the next three calls.
        If i_Process_Delay > 0 Then
            i_Process_Delay = i_Process_Delay - 1
            Do_Port_Point_Order()
        End If

        ' Metric ("M") profiles take the value as typed; other profiles divide by 12, so 36 in
        ' TextBox_FW gives d_TextBox_FW = 3. Any exception, including one from the profile lookup,
        ' leaves the field at 0.
        Try
            If Gs_Run_Profile(PRO_UNIT_TYPE) = "M" Then
                d_TextBox_FW = Val(TextBox_FW.Text)
            Else
                d_TextBox_FW = Val(TextBox_FW.Text) / 12
            End If
        Catch ex As Exception
            d_TextBox_FW = 0
        End Try

        Try
            If Gs_Run_Profile(PRO_UNIT_TYPE) = "M" Then
                d_TextBox_NW = Val(TextBox_NW.Text)
            Else
                d_TextBox_NW = Val(TextBox_NW.Text) / 12
            End If
        Catch ex As Exception
            d_TextBox_NW = 0
        End Try

        Try
            If Gs_Run_Profile(PRO_UNIT_TYPE) = "M" Then
                d_TextBox_Width = Val(TextBox_Width.Text)
            Else
                d_TextBox_Width = Val(TextBox_Width.Text) / 12
            End If
        Catch ex As Exception
            d_TextBox_Width = 0
        End Try

        ' Label_D is converted the opposite way, multiplied by 12 rather than divided, so a
        ' Label_D of 2 gives d_Label_D = 24 outside metric profiles.
        Try
            If Gs_Run_Profile(PRO_UNIT_TYPE) = "M" Then
                d_Label_D = Val(Label_D.Text)
            Else
                d_Label_D = Val(Label_D.Text) * 12
            End If
        Catch ex As Exception
            d_Label_D = 0
        End Try

        ' With RadioButton_NO chosen, the override panel appears and the required-points label
        ' turns red whenever fewer traverse points are used than required, for example 20 used
        ' against 24 required; a conversion failure also turns it red. Any other choice keeps the
        ' label tan.
        If RadioButton_NO.Checked Then
            Try
                If CInt(Val(Label_TP_Used.Text)) >= CInt(Val(Label_Pts_Required_.Text)) Then
                    Panel_Override.Visible = False
                    Label_Pts_Required_.BackColor = Color.Tan
                Else
                    Panel_Override.Visible = True
                    Label_Pts_Required_.BackColor = Color.Red
                End If
            Catch ex As Exception
                Label_Pts_Required_.BackColor = Color.Red
            End Try
        Else
            Label_Pts_Required_.BackColor = Color.Tan
        End If

        Try
            Gi_Change_Pt_Notification = Val(TextBox_Change_Pt_Notification.Text)
        Catch ex As Exception
            Gi_Change_Pt_Notification = 0
        End Try

        Try
            Gi_Box_Ports = Val(ComboBox_Ports.Text)
        Catch ex As Exception
            Gi_Box_Ports = 0
        End Try

        Try
            Gi_Box_Points = Val(ComboBox_Points.Text)
        Catch ex As Exception
            Gi_Box_Points = 0
        End Try

        Gb_Port_Pause = RadioButton_Port_Pause.Checked
        Gb_Point_Pause = RadioButton_Point_Pause.Checked


        Try
            ' Do_Port_Point_Order reruns only when the port or point count differs from the last
            ' values seen. The stored values are updated first, so the same selection does not
            ' retrigger it on the next call; conversion failures are ignored.
            If iOld_Selected_Port <> CInt(Val(ComboBox_Ports.Text)) Or iOld_Selected_Point <> CInt(Val(ComboBox_Points.Text)) Then
                iOld_Selected_Port = Val(ComboBox_Ports.Text)
                iOld_Selected_Point = Val(ComboBox_Points.Text)
                Do_Port_Point_Order()
            End If
        Catch ex As Exception

        End Try


        ' Non-metric profiles mix units across the three labels (inches, feet, inches), while
        ' metric profiles show meters on all three.
        If Gs_Run_Profile(PRO_UNIT_TYPE) = "M" Then
            Label_Unit_Type_1.Text = "meters"
            Label_Unit_Type_2.Text = "meters"
            Label_Unit_Type_3.Text = "meters"
            Label_AOS2.Text = "(m"
        Else
            Label_Unit_Type_1.Text = "inches"
            Label_Unit_Type_2.Text = "feet"
            Label_Unit_Type_3.Text = "inches"
            Label_AOS2.Text = "(ft"
        End If


        ' Cal_Diameter runs before the disturbance ratios below, which divide by Label_D.
        Call Cal_Diameter()



        If Panel_Disturbances.Visible = True Then
            Try
                ' The downstream distance is expressed in diameters, so 1.5 over a Label_D of 2
                ' gives 0.75. While i_Alert_Delay_Dn is positive, the alert label is left as it is
                ' and the count drops by one; after that, the alert shows below 0.5 diameters.
                Label_Dia_Down.Text = Format4Two(Val(TextBox_DN_Dist.Text) / Val(Label_D.Text))
                If i_Alert_Delay_Dn > 0 Then
                    i_Alert_Delay_Dn = i_Alert_Delay_Dn - 1
                Else
                    If Label_Dia_Down.Text < 0.5 Then
                        Label_Alert_Min_Down.Visible = True
                    Else
                        Label_Alert_Min_Down.Visible = False
                    End If
                End If
            Catch ex As Exception
                Label_Dia_Down.Text = ""
                Label_Alert_Min_Down.Visible = False
            End Try

            Try
                ' The same pattern applies upstream, with a 2-diameter minimum and its own delay
                ' counter; a failure blanks the ratio and hides the alert.
                Label_Dia_Up.Text = Format4Two(Val(TextBox_UP_Dist.Text) / Val(Label_D.Text))
                If i_Alert_Delay_Up > 0 Then
                    i_Alert_Delay_Up = i_Alert_Delay_Up - 1
                Else
                    If Val(Label_Dia_Up.Text) < 2 Then
                        Label_Alert_Min_Up.Visible = True
                    Else
                        Label_Alert_Min_Up.Visible = False
                    End If
                End If
            Catch ex As Exception
                Label_Dia_Up.Text = ""
                Label_Alert_Min_Up.Visible = False
            End Try

            ' The background colours use the same thresholds but ignore the alert delays, so a
            ' short ratio is highlighted at once; a blank ratio keeps the normal colour.
            Try
                If Trim(Label_Dia_Down.Text) <> "" And Val(Label_Dia_Down.Text) < 0.5 Then
                    Label_Dia_Down.BackColor = Color_Alert
                Else
                    Label_Dia_Down.BackColor = Color_Auto_Cal
                End If
            Catch ex As Exception
                Label_Dia_Down.BackColor = Color_Auto_Cal
            End Try

            Try
                If Trim(Label_Dia_Up.Text) <> "" And Val(Label_Dia_Up.Text) < 2 Then
                    Label_Dia_Up.BackColor = Color_Alert
                Else
                    Label_Dia_Up.BackColor = Color_Auto_Cal
                End If
            Catch ex As Exception
                Label_Dia_Up.BackColor = Color_Auto_Cal
            End Try

            Try
                ' Both minimums must be met: 0.5 diameters downstream and 2 upstream. Otherwise
                ' the panels are hidden.
                If Val(Label_Dia_Down.Text) >= 0.5 And Val(Label_Dia_Up.Text) >= 2 Then
                    Panel_TP_Required.Visible = True
                    Panel_Test_Para.Visible = True
                Else
                    Panel_TP_Required.Visible = False
                    Panel_Test_Para.Visible = False
                    Panel_TP_Points.Visible = False
                    b_Visible_Flag = False
                End If
            Catch ex As Exception
            End Try
        Else
            ' Without the disturbance panel, every later panel is hidden, which also skips the
            ' point lookup and gating blocks below because they test these panels' visibility.
            Panel_TP_Required.Visible = False
            Panel_Test_Para.Visible = False
            Panel_TP_Points.Visible = False
            b_Visible_Flag = False
        End If


        If Panel_TP_Required.Visible = True Then
            Try
                ' Upstream particulate points fall as the upstream ratio grows: 2 to under 5
                ' diameters gives 24, then 20, 16 and 12 for each further diameter. From 8
                ' diameters the count depends on duct size: 12 when Label_D exceeds 0.62 (metric)
                ' or its value times 12 exceeds 24, otherwise 8. A ratio below 2 leaves the label
                ' unchanged.
                dGT12_2 = Val(Label_Dia_Up.Text)
                If dGT12_2 >= 2 And dGT12_2 < 5 Then Label_Up_Particulate.Text = 24      '12/3/10
                If dGT12_2 >= 5 And dGT12_2 < 6 Then Label_Up_Particulate.Text = 20      'Added 25 JAN 2012
                If dGT12_2 >= 6 And dGT12_2 < 7 Then Label_Up_Particulate.Text = 16      'Added 25 JAN 2012
                If dGT12_2 >= 7 And dGT12_2 < 8 Then Label_Up_Particulate.Text = 12      'Added 25 JAN 2012
                If dGT12_2 >= 8 Then
                    If Gs_Run_Profile(PRO_UNIT_TYPE) = "M" Then
                        If Val(Label_D.Text) > 0.62 Then
                            Label_Up_Velocity.Text = 12
                            Label_Up_Particulate.Text = 12
                        Else
                            Label_Up_Velocity.Text = 8
                            Label_Up_Particulate.Text = 8
                        End If
                    Else
                        If Val(Label_D.Text) * 12 > 24 Then
                            Label_Up_Velocity.Text = 12
                            Label_Up_Particulate.Text = 12
                        Else
                            Label_Up_Velocity.Text = 8
                            Label_Up_Particulate.Text = 8
                        End If
                    End If
                End If
            Catch ex As Exception
                Label_Up_Particulate.Text = ""
            End Try

            Try
                ' Upstream velocity points use coarser bands: 16 below 6 diameters, 12 from 6 to
                ' under 8, and the duct-size rule from 8. This block overwrites the velocity value
                ' set in the particulate block above.
                dGT12_2 = Val(Label_Dia_Up.Text)
                If dGT12_2 >= 2 And dGT12_2 < 5 Then Label_Up_Velocity.Text = 16
                If dGT12_2 >= 5 And dGT12_2 < 6 Then Label_Up_Velocity.Text = 16
                If dGT12_2 >= 6 And dGT12_2 < 7 Then Label_Up_Velocity.Text = 12
                If dGT12_2 >= 7 And dGT12_2 < 8 Then Label_Up_Velocity.Text = 12
                If dGT12_2 >= 8 Then
                    Label_Up_Velocity.Text = ""
                    If Gs_Run_Profile(PRO_UNIT_TYPE) = "M" Then
                        If Val(Label_D.Text) > 0.62 Then
                            Label_Up_Velocity.Text = 12
                        Else
                            Label_Up_Velocity.Text = 8
                        End If
                    Else
                        If Val(Label_D.Text) * 12 > 24 Then
                            Label_Up_Velocity.Text = 12
                        Else
                            Label_Up_Velocity.Text = 8
                        End If
                    End If
                End If
            Catch ex As Exception
                Label_Up_Velocity.Text = ""
            End Try

            Try
                ' Downstream bands start at the 0.5 minimum: 16 below 1.5 diameters, 12 from 1.5
                ' to under 2, and the duct-size rule from 2 diameters.
                dGT12_2 = Val(Label_Dia_Down.Text)
                If dGT12_2 >= 0.5 And dGT12_2 < 1.25 Then Label_Dn_Particulate.Text = 16
                If dGT12_2 >= 1.25 And dGT12_2 < 1.5 Then Label_Dn_Particulate.Text = 16
                If dGT12_2 >= 1.5 And dGT12_2 < 1.75 Then Label_Dn_Particulate.Text = 12
                If dGT12_2 >= 1.75 And dGT12_2 < 2 Then Label_Dn_Particulate.Text = 12
                If dGT12_2 >= 2 Then
                    If Gs_Run_Profile(PRO_UNIT_TYPE) = "M" Then
                        If Val(Label_D.Text) > 0.62 Then
                            Label_Dn_Particulate.Text = 12
                        Else
                            Label_Dn_Particulate.Text = 8
                        End If
                    Else
                        If Val(Label_D.Text) * 12 > 24 Then
                            Label_Dn_Particulate.Text = 12
                        Else
                            Label_Dn_Particulate.Text = 8
                        End If
                    End If
                End If
            Catch ex As Exception
                Label_Dn_Particulate.Text = ""
            End Try


            Try
                dGT12_2 = Val(Label_Dia_Down.Text)
                ' Downstream velocity uses exactly the same bands and duct-size rule as downstream
                ' particulate.
                If dGT12_2 >= 0.5 And dGT12_2 < 1.25 Then Label_Dn_Velocity.Text = 16
                If dGT12_2 >= 1.25 And dGT12_2 < 1.5 Then Label_Dn_Velocity.Text = 16
                If dGT12_2 >= 1.5 And dGT12_2 < 1.75 Then Label_Dn_Velocity.Text = 12
                If dGT12_2 >= 1.75 And dGT12_2 < 2 Then Label_Dn_Velocity.Text = 12
                If dGT12_2 >= 2 Then
                    If Gs_Run_Profile(PRO_UNIT_TYPE) = "M" Then
                        If Val(Label_D.Text) > 0.62 Then
                            Label_Dn_Velocity.Text = 12
                        Else
                            Label_Dn_Velocity.Text = 8
                        End If
                    Else
                        If Val(Label_D.Text) * 12 > 24 Then
                            Label_Dn_Velocity.Text = 12
                        Else
                            Label_Dn_Velocity.Text = 8
                        End If
                    End If
                End If
            Catch ex As Exception
                Label_Dn_Velocity.Text = ""
            End Try


            Try
                ' Each requirement takes the stricter side: upstream 24 particulate and 16
                ' velocity against downstream 12 and 12 give required values of 24 and 16.
                If Val(Label_Up_Particulate.Text) > Val(Label_Dn_Particulate.Text) Then Label_Required_Particulate.Text = Label_Up_Particulate.Text Else Label_Required_Particulate.Text = Label_Dn_Particulate.Text
                If Val(Label_Up_Velocity.Text) > Val(Label_Dn_Velocity.Text) Then Label_Required_Velocity.Text = Label_Up_Velocity.Text Else Label_Required_Velocity.Text = Label_Dn_Velocity.Text
            Catch ex As Exception
            End Try

            Try
                ' The overall minimum is the larger of the two requirements; on a tie, or when
                ' velocity is larger, the velocity figure is used, so 24 and 16 give 24.
                If Val(Label_Required_Particulate.Text) > Val(Label_Required_Velocity.Text) Then
                    dGT12_2 = Label_Required_Particulate.Text
                    Panel_Test_Para.Visible = True
                Else
                    Try
                        dGT12_2 = Val(Label_Required_Velocity.Text)
                        Panel_Test_Para.Visible = True
                    Catch ex As Exception
                        Panel_Test_Para.Visible = False
                        Panel_TP_Points.Visible = False
                    End Try
                End If
                ' A positive result is stored in i_Min_Pts_Required and shown; zero, as from blank
                ' requirement labels, clears it and hides the dependent panels.
                If dGT12_2 > 0 Then
                    i_Min_Pts_Required = Val(dGT12_2)
                    Label_Pts_Required_.Text = dGT12_2
                Else
                    i_Min_Pts_Required = 0
                    Label_Pts_Required_.Text = ""
                    Panel_Test_Para.Visible = False
                    Panel_TP_Points.Visible = False
                End If
            Catch ex As Exception
                Label_Pts_Required.Text = ""
                Panel_Test_Para.Visible = False
                Panel_TP_Points.Visible = False
            End Try
        End If


        If Panel_Test_Para.Visible = True Then
            Try
                ' Traverse points, the duration boxes and the notification box are exposed only
                ' when enough points are used or the YES override is chosen. Otherwise they are
                ' hidden, Panel_Test_Para2 is disabled and b_Changed_Flag is cleared.
                If CInt(Val(Label_TP_Used.Text)) >= i_Min_Pts_Required Or RadioButton_YES.Checked Then


                    Panel_TP_Points.Visible = True
                    b_Visible_Flag = True
                    Panel_Test_Para2.Enabled = True


                    TextBox_Sample_Duration_Min.Visible = True
                    TextBox_Sample_Duration_Sec.Visible = True
                    TextBox_Change_Pt_Notification.Visible = True
                Else
                    Panel_TP_Points.Visible = False
                    b_Changed_Flag = False
                    Panel_Test_Para2.Enabled = False

                    TextBox_Sample_Duration_Min.Visible = False
                    TextBox_Sample_Duration_Sec.Visible = False
                    TextBox_Change_Pt_Notification.Visible = False
                End If
            Catch ex As Exception
                Panel_TP_Points.Visible = False
                b_Visible_Flag = False
            End Try
        End If
    End Sub
End Class
