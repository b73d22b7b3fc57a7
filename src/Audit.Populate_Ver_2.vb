' Shows a saved audit file on this form and manages the pump ON/OFF radio buttons. Populate_Ver_2
' reads the lines already loaded into gs_Audit_File_Line. It takes fixed line numbers and fixed
' CSV field positions and writes them into labels, text boxes and the indexed control arrays. The
' pump methods share iAudit_Current_Flow_Control_Mode with the rest of the form: the two Set_
' methods lock the buttons on OFF, each with its own mode value, and ReEnable_Pump_Buttons unlocks
' them and returns the mode to 0. Label_By_Click does nothing while bRead_ONLY_Mode is True.
Partial Public Class Audit
    Inherits System.Windows.Forms.Form

    'Variation Variables

    ' Arrays

    'Del P

    'Del H

    'TC 1

    'TC 2

    'Vacs

    Public Sub ReEnable_Pump_Buttons()
        ' Undoes the lock left by Set_Vales_2_DGM_Audit or Set_Flow_Control_2_DGM_Audit, so both
        ' buttons can be clicked again. It still forces OFF and mode 0, whatever was selected
        ' before.
        RadioButton_Pump_ON.Enabled = True
        RadioButton_Pump_OFF.Enabled = True
        RadioButton_Pump_OFF.Checked = True
        iAudit_Current_Flow_Control_Mode = 0
    End Sub

    Public Sub Set_Vales_2_DGM_Audit()
        ' OFF is selected before the buttons are disabled, so the locked buttons always show OFF.
        RadioButton_Pump_OFF.Checked = True
        iAudit_Current_Flow_Control_Mode = 0
        RadioButton_Pump_ON.Enabled = False
        RadioButton_Pump_OFF.Enabled = False
    End Sub

    Public Sub Set_Flow_Control_2_DGM_Audit()
        RadioButton_Pump_OFF.Checked = True
        ' Same lock as Set_Vales_2_DGM_Audit, but the shared mode is left at 4000 instead of 0.
        iAudit_Current_Flow_Control_Mode = 4000
        RadioButton_Pump_ON.Enabled = False
        RadioButton_Pump_OFF.Enabled = False
    End Sub


    Private Sub CheckBox_Vol_Already_Std_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Vol_Already_Std_1.CheckedChanged
        ' The first check box drives the second and third. The sync goes one way only: nothing
        ' here copies a change made to the second or third box back to the others.
        If CheckBox_Vol_Already_Std_1.Checked = True Then
            CheckBox_Vol_Already_Std_2.Checked = True
            CheckBox_Vol_Already_Std_3.Checked = True
        Else
            CheckBox_Vol_Already_Std_2.Checked = False
            CheckBox_Vol_Already_Std_3.Checked = False
        End If
    End Sub

    Private Sub Label_By_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_By.Click
        ' In read-only mode the click leaves the loaded values as they are.
        If bRead_ONLY_Mode = True Then Exit Sub
        TextBox_Audit_By.Text = "Me"
        TextBox_Vol2Test1.Text = "0.002"
        TextBox_Target_Flowrate1.Text = "21"
    End Sub

    ''' <summary>
    ''' Every value comes from a hard-coded line index and field number, so inserting or removing
    ''' one line in the file layout shifts every block after it. The file must have at least 95
    ''' lines, because index 94 is read last.
    ''' </summary>
    Public Sub Populate_Ver_2()
        'View the data on screen
        'Will Need to extest data from 1 line (1 & 5) (2,3,4) (6) Not (7)
        Dim I As Integer

        Label_Title.Text = Get_CSV_Member(gs_Audit_File_Line(0), 1)

        TextBox_Audit_By.Text = Get_CSV_Member(gs_Audit_File_Line(5), 2)

        Label_Date.Text = Get_CSV_Member(gs_Audit_File_Line(5), 4)
        ' The Date get has a ,  at the beginning.
        Label_Date.Text = Microsoft.VisualBasic.Left(Label_Date.Text, Len(Label_Date.Text) - 1)
        ' Left drops the last character and then Right drops the first. For example, a
        ' four-character field "x12x" becomes "12". If the field is empty, Len - 1 is negative and
        ' Left throws ArgumentException.
        Label_Date.Text = Microsoft.VisualBasic.Right(Label_Date.Text, Len(Label_Date.Text) - 1)

        Label_Console_Name.Text = Get_CSV_Member(gs_Audit_File_Line(3), 2)

        ' CBool accepts "True"/"False" or numeric text, and any other text throws
        ' InvalidCastException. The final controls are only ever made visible here, never hidden.
        If CBool(Get_CSV_Member(gs_Audit_File_Line(6), 2)) = True Then
            TextBox_Final.Visible = True
            Label_Final2.Visible = True
            Label_Final2.Text = Get_CSV_Member(gs_Audit_File_Line(6), 5)
            ' Trimmed the same way as the date, dropping one character from each end.
            Label_Final2.Text = Microsoft.VisualBasic.Left(Label_Final2.Text, Len(Label_Final2.Text) - 1)
            Label_Final2.Text = Microsoft.VisualBasic.Right(Label_Final2.Text, Len(Label_Final2.Text) - 1)
        End If

        TextBox_TC_Var_Max.Text = Get_CSV_Member(gs_Audit_File_Line(11), 4)

        For I = 1 To 8
            'TC 1
            TextBox_TC_1_Ref(I).Text = Get_CSV_Member(gs_Audit_File_Line(12 + I), 4)
            Label_TC_1_Max(I).Text = Get_CSV_Member(gs_Audit_File_Line(12 + I), 5)
            Label_TC_1_Con(I).Text = Get_CSV_Member(gs_Audit_File_Line(12 + I), 6)
            Label_TC_1_Min(I).Text = Get_CSV_Member(gs_Audit_File_Line(12 + I), 7)
            Label_TC_1_Result(I).Text = Get_CSV_Member(gs_Audit_File_Line(12 + I), 8)

            'TC 2
            TextBox_TC_2_Ref(I).Text = Get_CSV_Member(gs_Audit_File_Line(25 + I), 4)
            Label_TC_2_Max(I).Text = Get_CSV_Member(gs_Audit_File_Line(25 + I), 5)
            Label_TC_2_Con(I).Text = Get_CSV_Member(gs_Audit_File_Line(25 + I), 6)
            Label_TC_2_Min(I).Text = Get_CSV_Member(gs_Audit_File_Line(25 + I), 7)
            Label_TC_2_Result(I).Text = Get_CSV_Member(gs_Audit_File_Line(25 + I), 8)
        Next I

        TextBox_Del_P_Var_Max.Text = Get_CSV_Member(gs_Audit_File_Line(36), 4)
        ' Field 3 of the header line carries the unit in parentheses, and Get_Str_Inside_Paren
        ' pulls just that part out for the unit label.
        Label_Delta_P_Unit2.Text = Get_Str_Inside_Paren(Get_CSV_Member(gs_Audit_File_Line(36), 3))
        For I = 1 To 7
            TextBox_Del_P_Ref(I).Text = Get_CSV_Member(gs_Audit_File_Line(37 + I), 4)
            Label_Del_P_Max(I).Text = Get_CSV_Member(gs_Audit_File_Line(37 + I), 5)
            Label_Del_P_Con(I).Text = Get_CSV_Member(gs_Audit_File_Line(37 + I), 6)
            Label_Del_P_Min(I).Text = Get_CSV_Member(gs_Audit_File_Line(37 + I), 7)
            Label_Del_P_Result(I).Text = Get_CSV_Member(gs_Audit_File_Line(37 + I), 8)
        Next

        ' Baro is only 1 so get that specifically and leave it as that.
        TextBox_Baro_Max.Text = Get_CSV_Member(gs_Audit_File_Line(58), 4)
        Label_Baro_Unit2.Text = Get_Str_Inside_Paren(Get_CSV_Member(gs_Audit_File_Line(58), 3))

        TextBox_Baro_Ref.Text = Get_CSV_Member(gs_Audit_File_Line(60), 4)
        Label_Baro_Max.Text = Get_CSV_Member(gs_Audit_File_Line(60), 5)
        Label_Baro_Con.Text = Get_CSV_Member(gs_Audit_File_Line(60), 6)
        Label_Baro_Min.Text = Get_CSV_Member(gs_Audit_File_Line(60), 7)
        Label_Baro_Result.Text = Get_CSV_Member(gs_Audit_File_Line(60), 8)

        TextBox_Del_H_Var_Max.Text = Get_CSV_Member(gs_Audit_File_Line(47), 4)
        Label_Delta_H_Unit2.Text = Get_Str_Inside_Paren(Get_CSV_Member(gs_Audit_File_Line(47), 3))

        For I = 1 To 7
            TextBox_Del_H_Ref(I).Text = Get_CSV_Member(gs_Audit_File_Line(48 + I), 4)
            Label_Del_H_Max(I).Text = Get_CSV_Member(gs_Audit_File_Line(48 + I), 5)
            Label_Del_H_Con(I).Text = Get_CSV_Member(gs_Audit_File_Line(48 + I), 6)
            Label_Del_H_Min(I).Text = Get_CSV_Member(gs_Audit_File_Line(48 + I), 7)
            Label_Del_H_Result(I).Text = Get_CSV_Member(gs_Audit_File_Line(48 + I), 8)
        Next

        TextBox_Vac_Max.Text = Get_CSV_Member(gs_Audit_File_Line(63), 4)
        Label_Vac_Unit2.Text = Get_Str_Inside_Paren(Get_CSV_Member(gs_Audit_File_Line(63), 3))
        For I = 1 To 2
            TextBox_Vac_Ref(I).Text = Get_CSV_Member(gs_Audit_File_Line(64 + I), 4)
            Label_Vac_Max(I).Text = Get_CSV_Member(gs_Audit_File_Line(64 + I), 5)
            Label_Vac_Con(I).Text = Get_CSV_Member(gs_Audit_File_Line(64 + I), 6)
            Label_Vac_Min(I).Text = Get_CSV_Member(gs_Audit_File_Line(64 + I), 7)
            Label_Vac_Result(I).Text = Get_CSV_Member(gs_Audit_File_Line(64 + I), 8)
        Next

        'WTM 1
        Label_1_B1.Text = Get_CSV_Member(gs_Audit_File_Line(70), 3)
        ' Each WTM test is a block of four consecutive lines, with blocks starting at 70, 79 and
        ' 88 (nine lines apart). Within a block, line +0 holds gamma and start/end readings in
        ' fields 3 to 8, and line +1 holds temperatures in fields 5 to 8. Line +2 holds the volume
        ' test in fields 3 to 8, and line +3 holds the gamma comparison and target flowrate in
        ' fields 3 to 10.
        TextBox_WTM_Gamma1.Text = Get_CSV_Member(gs_Audit_File_Line(70), 4)
        Label_RFD_Start1.Text = Get_CSV_Member(gs_Audit_File_Line(70), 5)
        TextBox_WTM_Start1.Text = Get_CSV_Member(gs_Audit_File_Line(70), 6)
        TextBox_WTM_End1.Text = Get_CSV_Member(gs_Audit_File_Line(70), 7)
        Label_WTM_Total1.Text = Get_CSV_Member(gs_Audit_File_Line(70), 8)
        ' The second line of the block starts at field 5, and fields 3 and 4 are not read.
        Label_RFD_Temp1.Text = Get_CSV_Member(gs_Audit_File_Line(71), 5)
        TextBox_TC_Start1.Text = Get_CSV_Member(gs_Audit_File_Line(71), 6)
        TextBox_TC_End1.Text = Get_CSV_Member(gs_Audit_File_Line(71), 7)
        Label_WTM_TC_Avg1.Text = Get_CSV_Member(gs_Audit_File_Line(71), 8)

        'Vol 2 Test 
        Label_Vol_2_Test1.Text = Get_CSV_Member(gs_Audit_File_Line(72), 3)
        ' Overwrites whatever Label_By_Click may have put in this box.
        TextBox_Vol2Test1.Text = Get_CSV_Member(gs_Audit_File_Line(72), 4)
        Label_Encoder_1.Text = Get_CSV_Member(gs_Audit_File_Line(72), 5)
        Label_Encoder1.Text = Get_CSV_Member(gs_Audit_File_Line(72), 6)
        Label_DGM_Temp1.Text = Get_CSV_Member(gs_Audit_File_Line(72), 7)
        Label_DGM_Temp_1.Text = Get_CSV_Member(gs_Audit_File_Line(72), 8)

        'WTM Gamma 
        Label_Calib_Gamma1.Text = Get_CSV_Member(gs_Audit_File_Line(73), 3)
        ' Field 10 of this line is the target flowrate, which Label_By_Click also fills.
        Label_DGM_Gamma1.Text = Get_CSV_Member(gs_Audit_File_Line(73), 4)
        Label_Audit1_Gamma1.Text = Get_CSV_Member(gs_Audit_File_Line(73), 5)
        Label_Audit_Gamma1.Text = Get_CSV_Member(gs_Audit_File_Line(73), 6)
        Label_Gammar_Dif1.Text = Get_CSV_Member(gs_Audit_File_Line(73), 7)
        Label_Diff1.Text = Get_CSV_Member(gs_Audit_File_Line(73), 8)
        Label_DGM_Result1.Text = Get_CSV_Member(gs_Audit_File_Line(73), 9)
        TextBox_Target_Flowrate1.Text = Get_CSV_Member(gs_Audit_File_Line(73), 10)

        'WTM 2
        Label_1_B2.Text = Get_CSV_Member(gs_Audit_File_Line(79), 3)
        TextBox_WTM_Gamma2.Text = Get_CSV_Member(gs_Audit_File_Line(79), 4)
        Label_RFD_Start2.Text = Get_CSV_Member(gs_Audit_File_Line(79), 5)
        TextBox_WTM_Start2.Text = Get_CSV_Member(gs_Audit_File_Line(79), 6)
        TextBox_WTM_End2.Text = Get_CSV_Member(gs_Audit_File_Line(79), 7)
        Label_WTM_Total2.Text = Get_CSV_Member(gs_Audit_File_Line(79), 8)
        Label_RFD_Temp2.Text = Get_CSV_Member(gs_Audit_File_Line(80), 5)
        TextBox_TC_Start2.Text = Get_CSV_Member(gs_Audit_File_Line(80), 6)
        TextBox_TC_End2.Text = Get_CSV_Member(gs_Audit_File_Line(80), 7)
        Label_WTM_TC_Avg2.Text = Get_CSV_Member(gs_Audit_File_Line(80), 8)

        'Vol 2 Test 
        Label_Vol_2_Test2.Text = Get_CSV_Member(gs_Audit_File_Line(81), 3)
        TextBox_Vol2Test2.Text = Get_CSV_Member(gs_Audit_File_Line(81), 4)
        Label_Encoder_2.Text = Get_CSV_Member(gs_Audit_File_Line(81), 5)
        Label_Encoder2.Text = Get_CSV_Member(gs_Audit_File_Line(81), 6)
        Label_DGM_Temp2.Text = Get_CSV_Member(gs_Audit_File_Line(81), 7)
        Label_DGM_Temp_2.Text = Get_CSV_Member(gs_Audit_File_Line(81), 8)

        'WTM Gamma 
        Label_Calib_Gamma2.Text = Get_CSV_Member(gs_Audit_File_Line(82), 3)
        Label_DGM_Gamma2.Text = Get_CSV_Member(gs_Audit_File_Line(82), 4)
        Label_Audit1_Gamma2.Text = Get_CSV_Member(gs_Audit_File_Line(82), 5)
        Label_Audit_Gamma2.Text = Get_CSV_Member(gs_Audit_File_Line(82), 6)
        Label_Gammar_Dif2.Text = Get_CSV_Member(gs_Audit_File_Line(82), 7)
        Label_Diff2.Text = Get_CSV_Member(gs_Audit_File_Line(82), 8)
        Label_DGM_Result2.Text = Get_CSV_Member(gs_Audit_File_Line(82), 9)
        TextBox_Target_Flowrate2.Text = Get_CSV_Member(gs_Audit_File_Line(82), 10)

        'WTM 3
        Label_1_B3.Text = Get_CSV_Member(gs_Audit_File_Line(88), 3)
        TextBox_WTM_Gamma3.Text = Get_CSV_Member(gs_Audit_File_Line(88), 4)
        Label_RFD_Start3.Text = Get_CSV_Member(gs_Audit_File_Line(88), 5)
        TextBox_WTM_Start3.Text = Get_CSV_Member(gs_Audit_File_Line(88), 6)
        TextBox_WTM_End3.Text = Get_CSV_Member(gs_Audit_File_Line(88), 7)
        Label_WTM_Total3.Text = Get_CSV_Member(gs_Audit_File_Line(88), 8)
        Label_RFD_Temp3.Text = Get_CSV_Member(gs_Audit_File_Line(89), 5)
        TextBox_TC_Start3.Text = Get_CSV_Member(gs_Audit_File_Line(89), 6)
        TextBox_TC_End3.Text = Get_CSV_Member(gs_Audit_File_Line(89), 7)
        Label_WTM_TC_Avg3.Text = Get_CSV_Member(gs_Audit_File_Line(89), 8)

        'Vol 2 Test 
        Label_Vol_2_Test3.Text = Get_CSV_Member(gs_Audit_File_Line(90), 3)
        TextBox_Vol2Test3.Text = Get_CSV_Member(gs_Audit_File_Line(90), 4)
        Label_Encoder_3.Text = Get_CSV_Member(gs_Audit_File_Line(90), 5)
        Label_Encoder3.Text = Get_CSV_Member(gs_Audit_File_Line(90), 6)
        Label_DGM_Temp3.Text = Get_CSV_Member(gs_Audit_File_Line(90), 7)
        Label_DGM_Temp_3.Text = Get_CSV_Member(gs_Audit_File_Line(90), 8)

        'WTM Gamma 
        Label_Calib_Gamma3.Text = Get_CSV_Member(gs_Audit_File_Line(91), 3)
        Label_DGM_Gamma3.Text = Get_CSV_Member(gs_Audit_File_Line(91), 4)
        Label_Audit1_Gamma3.Text = Get_CSV_Member(gs_Audit_File_Line(91), 5)
        Label_Audit_Gamma3.Text = Get_CSV_Member(gs_Audit_File_Line(91), 6)
        Label_Gammar_Dif3.Text = Get_CSV_Member(gs_Audit_File_Line(91), 7)
        Label_Diff3.Text = Get_CSV_Member(gs_Audit_File_Line(91), 8)
        Label_DGM_Result3.Text = Get_CSV_Member(gs_Audit_File_Line(91), 9)
        TextBox_Target_Flowrate3.Text = Get_CSV_Member(gs_Audit_File_Line(91), 10)

        TextBox_Audit_Notes.Text = Extract_Audit_Notes(gs_Audit_File_Line(94))

    End Sub

End Class
