' Fills the Method_2 form from the shared run profile array Gs_Run_Profile when it loads. It sets
' unit labels, default values and read-only state, and builds control arrays for up to 49 traverse
' points. The point rows are shown or hidden from the stored delta-P entries, the ports × points
' count and the chosen method. Enable_Use and Enable_Use_NOT show and hide the panel lines as a
' pair, and Enable_Buttons reveals the next point row as rows are filled in.
Imports System.Math

Partial Public Class Method_2
    Inherits System.Windows.Forms.Form

    Private Sub Method_2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This only sets where the sample-time form opens; this form does not show it here.
        Set_Sample_Time_201a.StartPosition = FormStartPosition.CenterScreen
        iAccept_Button_Delay = 0
        If Gi_Console_Mode = Gi_MODE_SETUP Then
            If (Gi_Current_Point > 1) Or (Gi_Current_Port > 1) Then
                Job_TX_Job_Init_2_Console()
            End If
        End If
        TextBox_Stack_Absolute_Pressure.Text = ""
        Try
            Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE) = Trim(Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE))
            Gd_Stack_Static_in = CDbl(Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE))
        Catch error_l As Exception

        End Try

        Button_More_Ps.Visible = True
        ' Each array is built by name prefix from TableLayoutPanel1. The loops below index entries
        ' 1 to 49, so those slots must exist.
        TextBox_POINT = ControlArrayUtils.getControlArray(TableLayoutPanel1, "TextBox_POINT", "")
        TextBox_TEMP = ControlArrayUtils.getControlArray(TableLayoutPanel1, "TextBox_TEMP", "")
        T_Button = ControlArrayUtils.getControlArray(TableLayoutPanel1, "Button", "")
        T_Label_TP = ControlArrayUtils.getControlArray(TableLayoutPanel1, "Label_TP", "")
        For i = 1 To 49
            AddHandler T_Button(i).Click, AddressOf T_Button_Click_Handler
        Next

        ' Editing is allowed in setup or unknown mode, or once when Gb_OK_While_Updating is set.
        ' That flag is cleared here, so the next load goes back to read-only unless it is set
        ' again.
        If (Gi_Console_Mode = Gi_MODE_SETUP) Or (Gi_Console_Mode = Gi_MODE_DONT_KNOW) Or Gb_OK_While_Updating Then
            Gb_OK_While_Updating = False
            Button_Pitot.Enabled = True
        Else
            Panel_Measure_Del_P.Enabled = False
            Panel_Vel_Cal.Enabled = False
            TextBox_SQR_Delta_P_Avg.Enabled = False
            Label_Read_ONLY.BackColor = Go_Read_ONLY_Back_Color
            Label_Read_ONLY.Visible = True
            Button_Pitot.Enabled = False
        End If
        ' This is cleared before the fields are filled. Enable_Buttons sets it to True.
        b_Changed_Flag = False
        If Gb_English_Unit Then
            Label_Stack_Vel_Unit.Text = "ft/sec"
            Label_Kp.Text = "  [ " & 85.486 & " ]"
            Label_Unit_Type.Text = "in"
            Label_Unit_Del_P.Text = "in-H2O**"
            Label_Unit_Temp.Text = "°F (Ts)*"
            Label_Unit_Pressure.Text = "in-Hg"
            Label_Stack_Temperature.Text = "°F"
            If Gs_Run_Profile(PRO_KP) = 34.96 Then Gs_Run_Profile(PRO_KP) = 85.486
        Else
            Label_Stack_Vel_Unit.Text = "m/sec"
            Label_Kp.Text = "  [ " & 34.96 & " ]"
            Label_Unit_Temp.Text = "°C (Ts)*"
            Label_Stack_Temperature.Text = "°C"
            ' The metric pressure type is read as the exact trimmed text "True". Any other value
            ' falls through to the mm-based labels.
            If Trim(Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE)) = "True" Then
                Label_Unit_Type.Text = "Pa"
                Label_Unit_Del_P.Text = "Pa*"
                Label_Unit_Pressure.Text = "kPa"
                Label_H2O_a.Visible = False
                Label_H2O_b.Visible = False

            Else
                Label_Unit_Type.Text = "mm"
                Label_Unit_Del_P.Text = "mm-H2O**"
                Label_Unit_Pressure.Text = "mm-Hg"
            End If

            If Gs_Run_Profile(PRO_KP) = 85.486 Then Gs_Run_Profile(PRO_KP) = 34.96
        End If
        Try
            TextBox_Stack_Temp_Avg.Text = Gs_Run_Profile(PRO_NATIVE_STACK_TEMP)
        Catch error_l As Exception
            TextBox_Stack_Temp_Avg.Text = ""
        End Try
        Try
            TextBox_Stack_Absolute_Pressure.Text = Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE)
        Catch error_l As Exception
            ' These defaults are used only when reading the profile throws. An entry that is
            ' simply empty is shown as empty.
            If Gb_English_Unit Then
                TextBox_Stack_Absolute_Pressure.Text = "29.92"
            Else
                If Trim(Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE)) = "True" Then
                    TextBox_Stack_Absolute_Pressure.Text = Format4One(Conv_mmHg2kPa(760))
                Else
                    TextBox_Stack_Absolute_Pressure.Text = "760"
                End If
            End If
        End Try
        Try
            TextBox_SQR_Delta_P_Avg.Text = Trim(Gs_Run_Profile(PRO_SQR_DEL_P_AVG_NATIVE))
            ' A stored zero, for example "0.000", is blanked so the box shows as unfilled.
            If Val(TextBox_SQR_Delta_P_Avg.Text) = 0 Then TextBox_SQR_Delta_P_Avg.Text = ""
        Catch error_l As Exception
            TextBox_SQR_Delta_P_Avg.Text = ""
        End Try


        Try
            ' The stored fraction is shown as a percent, for example "0.12" becomes 12.
            TextBox_BWS.Text = CDbl(Gs_Run_Profile(PRO_NOZZLE_BWS)) * 100.0#
        Catch error_l As Exception
            TextBox_BWS.Text = ""
        End Try
        TextBox_Md.Text = Gs_Run_Profile(PRO_STACK_GAS_MOL_WEIGHT_DRY)
        TextBox_Stack_Velocity.Text = Gs_Run_Profile(PRO_STACK_VELOCITY)

        Try
            Gf_Molecular_Weight = CDbl(Gs_Run_Profile(PRO_STACK_GAS_MOL_WEIGHT_DRY))
        Catch error_l As Exception

        End Try
        Label_Delta_P_Avg_.Text = Gs_Run_Profile(PRO_DEL_P_AVG)
        Label_Delta_P_Avg.Text = Gs_Run_Profile(PRO_DEL_P_AVG)
        ' Each point slot PRO_DEL_P_TP1 + i - 1 holds one combined string. Field 1 goes to the
        ' delta-P box and field 2 to the temperature box. A blank slot hides the whole row.
        For i = 1 To 49
            sDebug = Gs_Run_Profile(PRO_DEL_P_TP1 + i - 1)
            iDebug = Len(Gs_Run_Profile(PRO_DEL_P_TP1 + i - 1))
            If Trim(Gs_Run_Profile(PRO_DEL_P_TP1 + i - 1)) = "" Then
                TextBox_TEMP(i).Visible = False
                TextBox_POINT(i).Visible = False
                T_Label_TP(i).Visible = False
                T_Button(i).Visible = False
            Else
                TextBox_POINT(i).Text = Extract_Dp_n_Temperature_Val_(Gs_Run_Profile(PRO_DEL_P_TP1 + i - 1), 1)
                TextBox_TEMP(i).Text = Extract_Dp_n_Temperature_Val_(Gs_Run_Profile(PRO_DEL_P_TP1 + i - 1), 2)
            End If
        Next

        TextBox_TEMP1.Visible = True
        TextBox_Cp.Text = Trim(Gs_Run_Profile(PRO_CP))
        If TextBox_Cp.Text = "" Then TextBox_Cp.Text = "0.85"
        TextBox_Kp.Text = Gs_Run_Profile(PRO_KP)
        Gs_Run_Profile(PRO_STACK_PRESSURE_LIVE_BOOLEAN) = "F" ' Until I can confirm Live Absolute Pressure Let's keep this at a False

        If Gs_Run_Profile(PRO_STACK_PRESSURE_LIVE_BOOLEAN) = "T" Then
            CheckBox_Stack_Pressure_Live.Checked = True
        Else
            CheckBox_Stack_Pressure_Live.Checked = False
        End If

        Try
            iMaxium_Sample_Pts = CInt(Val(Gs_Run_Profile(PRO_PORTS_USE))) * CInt(Val(Gs_Run_Profile(PRO_POINTS_USE)))
        Catch ex As Exception

        End Try
        'check if table is empty
        Dim j = 0
        ' The table counts as empty only when all 49 slots hold exactly "0". In that case every
        ' slot is blanked and every row hidden.
        For i = 1 To 49
            If Trim(Gs_Run_Profile(PRO_DEL_P_TP1 + i - 1)) = "0" Then j += 1
        Next
        If j = 49 Then
            For i = 1 To 49
                Gs_Run_Profile(PRO_DEL_P_TP1 + i - 1) = ""
                T_Label_TP(i).Visible = False
                T_Button(i).Visible = False
                TextBox_POINT(i).Visible = False
                TextBox_POINT(i).Text = ""
                TextBox_TEMP(i).Visible = False
                TextBox_TEMP(i).Text = ""

            Next
        End If
        If Trim(Gs_Run_Profile(PRO_DEL_P_TP1)) = "" Then
            Label_TP1.Visible = True
            Button1.Visible = True
            TextBox_TEMP(1).Visible = True

            TextBox_POINT(1).Visible = True
            TextBox_POINT(1).Text = ""
        End If

        ' The method is matched by its exact stored text. Any other text counts as not Method
        ' 201a.
        If Gs_Run_Profile(PRO_EPA_METHOD) = "B - Method 201a" Then
            Label_201a_Required.Visible = True
            Label_Delta_P_Avg_Measuring.Text = "  Delta-P Average by Direct Measuring"
        Else
            Label_201a_Required.Visible = False
            Label_Delta_P_Avg_Measuring.Text = "  [ Optional ]  Delta-P Average by Direct Measuring"
        End If

        For i = iMaxium_Sample_Pts + 1 To 49
            T_Label_TP(i).Visible = False
            T_Button(i).Visible = False
            TextBox_POINT(i).Visible = False
            TextBox_TEMP(i).Visible = False
            TextBox_POINT(i).Text = ""
        Next

        If Gs_Run_Profile(PRO_EPA_METHOD) = "B - Method 201a" Then
            Button_Set_Sample_Time.Visible = True
            Panel_Line_9.Visible = False
            Panel_Line_10.Visible = False
            Panel_Line_11.Visible = False
            Panel_Line_12.Visible = False
            Panel_Line_13.Visible = False
            Panel_Line_14.Visible = False
            Panel_Line_15.Visible = False
            Panel_Line_16.Visible = False
            Panel_Line_17.Visible = False
            Panel_Line_18.Visible = False

        Else
            Button_Set_Sample_Time.Visible = False
            Panel_Stack_Vel_Cal.Visible = True
            Panel_Line_9.Visible = True
            Panel_Line_10.Visible = True
            Panel_Line_11.Visible = True
            Panel_Line_12.Visible = True
            Panel_Line_13.Visible = True
            Panel_Line_14.Visible = True
            Panel_Line_15.Visible = True
            Panel_Line_16.Visible = True
            Panel_Line_17.Visible = True
            Panel_Line_18.Visible = True
        End If

        ' The form is shown and its messages pumped before Focus is called, because a control that
        ' is not yet visible cannot take focus.
        Me.Show()
        Application.DoEvents()
        TextBox_SQR_Delta_P_Avg.Focus()
    End Sub
    Public Sub Enable_Use()
        Button_Use_This_Number.Visible = True
        Panel_Line_1.Visible = True
        Panel_Line_2.Visible = True
        Panel_Line_3.Visible = True
        Panel_Line_4.Visible = True
        Panel_Line_5.Visible = True
        Panel_Line_6.Visible = True
        Panel_Line_7.Visible = True
        Panel_Line_8.Visible = True
        Panel_Line_9.Visible = True
        Panel_Line_10.Visible = True
        Panel_Line_11.Visible = True
        Panel_Line_12.Visible = True
        Panel_Line_13.Visible = True
        Panel_Line_14.Visible = True
        Panel_Line_15.Visible = True
        Panel_Line_16.Visible = True
        Panel_Line_17.Visible = True
        Panel_Line_18.Visible = True
        Panel_Line_19.Visible = True
        Panel_Line_28.Visible = True
        Panel_Line_38.Visible = True
    End Sub
    ''' <summary>
    ''' Hides panels only under Method 201a. For other methods it does nothing. Panel_Line_19 is not
    ''' hidden here, even though Enable_Use shows it.
    ''' </summary>
    Public Sub Enable_Use_NOT()
        If Gs_Run_Profile(PRO_EPA_METHOD) = "B - Method 201a" Then
            Button_Use_This_Number.Visible = False
            Panel_Line_1.Visible = False
            Panel_Line_2.Visible = False
            Panel_Line_3.Visible = False
            Panel_Line_4.Visible = False
            Panel_Line_5.Visible = False
            Panel_Line_6.Visible = False
            Panel_Line_7.Visible = False
            Panel_Line_8.Visible = False
            Panel_Line_9.Visible = False
            Panel_Line_10.Visible = False
            Panel_Line_11.Visible = False
            Panel_Line_12.Visible = False
            Panel_Line_13.Visible = False
            Panel_Line_14.Visible = False
            Panel_Line_15.Visible = False
            Panel_Line_16.Visible = False
            Panel_Line_17.Visible = False
            Panel_Line_18.Visible = False
            Panel_Line_28.Visible = False
            Panel_Line_38.Visible = False

        End If
    End Sub
    ''' <summary>
    ''' Walks the rows in order and reveals row i+1 after each row whose text is a non-blank number,
    ''' stopping at the first row that fails. For example, if rows 1 to 3 are filled and row 4 is
    ''' blank, rows 2 to 4 are made visible. It never hides rows. The loop ends at 48 so that i+1
    ''' stays within 49.
    ''' </summary>
    Public Sub Enable_Buttons()
        b_Changed_Flag = True
        For i = 1 To 48
            If Is_a_Number(TextBox_POINT(i).Text) And (Trim(TextBox_POINT(i).Text) <> "") Then
                T_Label_TP(i + 1).Visible = True
                T_Button(i + 1).Visible = True
                TextBox_POINT(i + 1).Visible = True
            Else
                Exit For
            End If
        Next
    End Sub

End Class
