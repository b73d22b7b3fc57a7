Partial Public Class Audit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The DGM radio pattern Manage_DGM_Panels last applied; -1 makes its first call apply.
    ''' </summary>
    Private cl As Integer = -1

#Region "Point checks: accepting rows"

    ''' <summary>
    ''' The timer calls these while row k (or the barometer) is inside its window. With auto accept
    ''' on and its delay run out, the row is accepted: frozen, its button reading "Redo".
    ''' </summary>
    Private Sub Del_P_Accepted(ByVal k As Integer)
        If Auto_Accept_Due() Then bDelta_P_Accepted(k) = True : Button_Del_P(k).Text = "Redo"
    End Sub

    Private Sub Del_H_Accepted(ByVal k As Integer)
        If Auto_Accept_Due() Then bDelta_H_Accepted(k) = True : Button_Del_H(k).Text = "Redo"
    End Sub

    Private Sub Vac_Accepted(ByVal k As Integer)
        If Auto_Accept_Due() Then bVac_Accepted(k) = True : Button_Vac(k).Text = "Redo"
    End Sub

    Private Sub TC_1_Accepted(ByVal k As Integer)
        If Auto_Accept_Due() Then bTC_1_Accepted(k) = True : Button_TC_1_(k).Text = "Redo"
    End Sub

    Private Sub TC_2_Accepted(ByVal k As Integer)
        If Auto_Accept_Due() Then bTC_2_Accepted(k) = True : Button_TC_2_(k).Text = "Redo"
    End Sub

    Private Sub Baro_Accepted()
        If Auto_Accept_Due() Then bBaro_Accepted = True : Button_Baro.Text = "Redo"
    End Sub

    ''' <summary>
    ''' True when an auto accept is due; it then starts the delay to the next one (Audit.vb).
    ''' </summary>
    Private Function Auto_Accept_Due() As Boolean
        If CheckBox_Auto_Accept.Checked = False Or iAuto_Acceptance_Delay > 0 Or bRead_ONLY_Mode Then Return False
        iAuto_Acceptance_Delay = iAUTO_ACCEPT_DELAY
        bChanged = True
        Return True
    End Function

#End Region

#Region "DGM"

    ''' <summary>
    ''' Makes meter n (its radio button just checked) the one audited, with its calibrated gamma.
    ''' </summary>
    Private Sub DGM_Init_1()
        DGM_Init(1, Label_DGM_Gamma1)
    End Sub

    Private Sub DGM_Init_2()
        DGM_Init(2, Label_DGM_Gamma2)
    End Sub

    Private Sub DGM_Init_3()
        DGM_Init(3, Label_DGM_Gamma3)
    End Sub

    Private Sub DGM_Init(ByVal n As Integer, ByVal Label_Gamma As Label)
        i_DGM_Audit_Active = n
        iDGM_Status = 1
        ' A loaded audit keeps the gamma it was done with.
        If bRead_ONLY_Mode = False Then
            Get_DGM_Gammas()
            Label_Gamma.Text = d_DGM_Gamma(n)
        End If
        DGM_Units()
    End Sub

    ''' <summary>
    ''' Shows the console's meter volume on the active meter (cf or m3, by the DGM unit); 0 until the
    ''' zeroing asked of the console shows, so the old volume cannot end the run at once.
    ''' </summary>
    Private Sub Update_DGM()
        Dim dVol As Double = 0
        If b_Clear_DGM = False Then
            If b_Local_DGM_English Then dVol = Conv_m3_2_CF(Gd_DGM_m3) Else dVol = Gd_DGM_m3
        End If
        If i_DGM_Audit_Active = 1 Then Label_Encoder1.Text = Format4Four(dVol)
        If i_DGM_Audit_Active = 2 Then Label_Encoder2.Text = Format4Four(dVol)
        If i_DGM_Audit_Active = 3 Then Label_Encoder3.Text = Format4Four(dVol)
    End Sub

#End Region

#Region "Audit Print string"

    ''' <summary>
    ''' The audit screen as one string for Audit_Print: the fields joined by Gs_Member_Sep in the
    ''' order Audit_Print.Populate_Screen takes them back with Get_Str. Flags go as "True"/"False".
    ''' </summary>
    Function Assemble_String(ByVal sFileName As String) As String
        Dim o As New List(Of String) From {sFileName, Label_Title.Text, TextBox_Audit_By.Text, Label_Date.Text, Label_Console_Name.Text, _
            Label_Thermo.Text, PictureBox_TC.Visible, TextBox_TC_Var_Max.Text, Label_TC_Unit.Text}
        Add_Rows(o, TextBox_TC_1_Ref, Label_TC_1_Max, Label_TC_1_Con, Label_TC_1_Min, Label_TC_1_Result)
        Add_Rows(o, TextBox_TC_2_Ref, Label_TC_2_Max, Label_TC_2_Con, Label_TC_2_Min, Label_TC_2_Result)
        o.AddRange({Label_Delta_P.Text, PictureBox_Del_P.Visible, TextBox_Del_P_Var_Max.Text, Label_Delta_P_Unit2.Text, Label_Delta_P_Unit.Text})
        Add_Rows(o, TextBox_Del_P_Ref, Label_Del_P_Max, Label_Del_P_Con, Label_Del_P_Min, Label_Del_P_Result)
        o.AddRange({Label_Baro.Text, PictureBox_Baro.Visible, TextBox_Baro_Max.Text, Label_Baro_Unit2.Text, _
            TextBox_Baro_Ref.Text, Label_Baro_Max.Text, Label_Baro_Con.Text, Label_Baro_Min.Text, Label_Baro_Result.Text})
        o.AddRange({Label_Del_H.Text, PictureBox_Del_H.Visible, TextBox_Del_H_Var_Max.Text, Label_Delta_H_Unit2.Text, Label_Delta_H_Unit.Text})
        Add_Rows(o, TextBox_Del_H_Ref, Label_Del_H_Max, Label_Del_H_Con, Label_Del_H_Min, Label_Del_H_Result)
        o.AddRange({Label_Vac.Text, PictureBox_Vac.Visible, TextBox_Vac_Max.Text, Label_Vac_Unit2.Text, Label_Vac_Unit.Text})
        Add_Rows(o, TextBox_Vac_Ref, Label_Vac_Max, Label_Vac_Con, Label_Vac_Min, Label_Vac_Result)
        o.AddRange({"Dry Gas Meter", PictureBox_DGM1.Visible And PictureBox_DGM2.Visible And PictureBox_DGM3.Visible, Label_DGM_ID.Text, _
            TextBox_DGM_Variation1.Text, RadioButton_Using_DGM1.Checked, RadioButton_DGM_Use_English.Checked, RadioButton_DGM_Use_Metric.Checked, _
            CheckBox_Use_Chiller.Checked})
        o.AddRange({TextBox_WTM_Gamma1.Text, TextBox_WTM_Start1.Text, TextBox_WTM_End1.Text, Label_WTM_Total1.Text, TextBox_TC_Start1.Text, _
            TextBox_TC_End1.Text, Label_WTM_TC_Avg1.Text, TextBox_Vol2Test1.Text, Label_Encoder1.Text, Label_DGM_Temp_1.Text, _
            Label_DGM_Gamma1.Text, Label_Audit_Gamma1.Text, Label_Diff1.Text, Label_DGM_Result1.Text})
        o.AddRange({TextBox_WTM_Gamma2.Text, TextBox_WTM_Start2.Text, TextBox_WTM_End2.Text, Label_WTM_Total2.Text, TextBox_TC_Start2.Text, _
            TextBox_TC_End2.Text, Label_WTM_TC_Avg2.Text, TextBox_Vol2Test2.Text, Label_Encoder2.Text, Label_DGM_Temp_2.Text, _
            Label_DGM_Gamma2.Text, Label_Audit_Gamma2.Text, Label_Diff2.Text, Label_DGM_Result2.Text})
        o.AddRange({TextBox_WTM_Gamma3.Text, TextBox_WTM_Start3.Text, TextBox_WTM_End3.Text, Label_WTM_Total3.Text, TextBox_TC_Start3.Text, _
            TextBox_TC_End3.Text, Label_WTM_TC_Avg3.Text, TextBox_Vol2Test3.Text, Label_Encoder3.Text, Label_DGM_Temp_3.Text, _
            Label_DGM_Gamma3.Text, Label_Audit_Gamma3.Text, Label_Diff3.Text, Label_DGM_Result3.Text})
        o.AddRange({TextBox_Final.Text, TextBox_Final.Visible, Label_Final2.Text, TextBox_Audit_Notes.Text})
        Return String.Join(Gs_Member_Sep, o)
    End Function

    ''' <summary>
    ''' Rows 1 to the last of one check group: reference, max, console reading, min and result.
    ''' </summary>
    Private Sub Add_Rows(ByVal o As List(Of String), ByVal Ref() As TextBox, ByVal Max() As Label, ByVal Con() As Label, ByVal Min() As Label, ByVal Result() As Label)
        For k = 1 To UBound(Ref)
            o.AddRange({Ref(k).Text, Max(k).Text, Con(k).Text, Min(k).Text, Result(k).Text})
        Next
    End Sub

#End Region

End Class
