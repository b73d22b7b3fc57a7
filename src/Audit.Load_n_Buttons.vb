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
    ''' True when an auto accept is due; it then starts the delay to the next one.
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

#Region "Opening, new audit, loading, exit"

    ''' <summary>
    ''' The designer's title, whose start names the screen; Audit_Init adds the console to it.
    ''' </summary>
    Dim sTitle As String

    ''' <summary>
    ''' Joins each check group's rows into its arrays, by the number in the control names (a row's
    ''' button is the one in the same row panel), and the row buttons to Row_Button_Click; then sets
    ''' the screen up and starts the checks.
    ''' </summary>
    Private Sub Audit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Fill_Rows("TC_1_", TextBox_TC_1_Ref, Label_TC_1_Max, Label_TC_1_Con, Label_TC_1_Min, Label_TC_1_Result, Button_TC_1_)
        Fill_Rows("TC_2_", TextBox_TC_2_Ref, Label_TC_2_Max, Label_TC_2_Con, Label_TC_2_Min, Label_TC_2_Result, Button_TC_2_)
        Fill_Rows("Del_P_", TextBox_Del_P_Ref, Label_Del_P_Max, Label_Del_P_Con, Label_Del_P_Min, Label_Del_P_Result, Button_Del_P)
        Fill_Rows("Del_H_", TextBox_Del_H_Ref, Label_Del_H_Max, Label_Del_H_Con, Label_Del_H_Min, Label_Del_H_Result, Button_Del_H)
        Fill_Rows("Vac_", TextBox_Vac_Ref, Label_Vac_Max, Label_Vac_Con, Label_Vac_Min, Label_Vac_Result, Button_Vac)
        AddHandler Button_Baro.Click, AddressOf Row_Button_Click
        sTitle = Label_Title.Text

        ' As on the Calibrations screen, the console runs the audit only in mode 1.
        If Gi_Console_Mode <> Gi_MODE_SETUP Then
            b_Read_Only = True
            Panel_Audit_Flow_Control.Enabled = False
        End If
        Audit_Init()
        Timer1.Enabled = True
    End Sub

    Private Sub Fill_Rows(ByVal sGroup As String, ByVal Ref() As TextBox, ByVal Max() As Label, ByVal Con() As Label, ByVal Min() As Label, ByVal Result() As Label, ByVal Btn() As Button)
        For k = 1 To UBound(Ref)
            Ref(k) = Ctl("TextBox_" & sGroup & "Ref" & k)
            Max(k) = Ctl("Label_" & sGroup & "Max" & k)
            Con(k) = Ctl("Label_" & sGroup & "Con" & k)
            Min(k) = Ctl("Label_" & sGroup & "Min" & k)
            Result(k) = Ctl("Label_" & sGroup & "Result" & k)
            Btn(k) = Ref(k).Parent.Controls.OfType(Of Button)().First()
            AddHandler Btn(k).Click, AddressOf Row_Button_Click
        Next
    End Sub

    ''' <summary>
    ''' The control of this form with that name.
    ''' </summary>
    Private Function Ctl(ByVal sName As String) As Object
        Return Controls.Find(sName, True)(0)
    End Function

    ''' <summary>
    ''' Units (English, metric, or metric with Pa/kPa by run profile 113), headers, open reference
    ''' boxes and the first meter for a new audit.
    ''' </summary>
    Private Sub Audit_Init()
        b_Local_English = Gb_English_Unit
        Dim sUnit() As String = {"(oF)", "(in-H2O)", "inch", "(in-Hg)", "in-Hg", "inch"}
        If Not b_Local_English Then sUnit = {"(oC)", "(mm-H2O)", "mm", "(mm-Hg)", "mm-Hg", "mm"}
        If Not b_Local_English And Trim(Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE)) = "True" Then sUnit = {"(oC)", "(Pa)", "Pa", "(kPa)", "kPa", "kPa"}
        Label_TC_Unit.Text = sUnit(0) : Label_TC_Unit_.Text = sUnit(0)
        Label_Delta_P_Unit.Text = sUnit(1) : Label_Delta_H_Unit.Text = sUnit(1)
        Label_Delta_P_Unit2.Text = sUnit(2) : Label_Delta_H_Unit2.Text = sUnit(2)
        Label_Vac_Unit.Text = sUnit(3) : Label_Baro_Unit.Text = sUnit(3)
        Label_Vac_Unit2.Text = sUnit(4) : Label_Baro_Unit2.Text = sUnit(5)
        RadioButton_DGM_Use_English.Checked = b_Local_English
        RadioButton_DGM_Use_Metric.Checked = Not b_Local_English

        Label_Title.Text = Split(sTitle, "#")(0) & "# " & Trim(Gs_Console_Serial_Number) & " " & Trim(Gs_User_Assigned_Console_Name)
        Label_Console_Name.Text = Trim(Gs_User_Assigned_Console_Name)
        Label_Date.Text = "Date: " & Get_Proper_Date_Time_String()
        Label_DGM_ID.Text = Trim(Gs_DGM_Serial_Number)

        For Each Btn In {Button_TC_Accept, Button_Del_P_Accept, Button_Del_H_Accept, Button_Vac_Accept, Button_Baro_Accept}
            Open_Boxes(Not bRead_ONLY_Mode, Group_Boxes(Btn))
        Next
        Button_Enable.Visible = Gb_Console_Debug_Mode
        DGM_Init_1()
    End Sub

    ''' <summary>
    ''' A check group's tolerance and reference boxes, by its Accept button. The negative-side rows
    ''' (Delta P 8-14, Delta H 5-7) follow the positive ones and stay locked.
    ''' </summary>
    Private Function Group_Boxes(ByVal Btn As Object) As TextBox()
        If Btn Is Button_TC_Accept Then Return TextBox_TC_1_Ref.Concat(TextBox_TC_2_Ref).Concat({TextBox_TC_Var_Max}).ToArray()
        If Btn Is Button_Del_P_Accept Then Return TextBox_Del_P_Ref.Take(8).Concat({TextBox_Del_P_Var_Max}).ToArray()
        If Btn Is Button_Del_H_Accept Then Return TextBox_Del_H_Ref.Take(5).Concat({TextBox_Del_H_Var_Max}).ToArray()
        If Btn Is Button_Vac_Accept Then Return TextBox_Vac_Ref.Concat({TextBox_Vac_Max}).ToArray()
        Return {TextBox_Baro_Ref, TextBox_Baro_Max}
    End Function

    ''' <summary>
    ''' Opens boxes for typing (yellow) or locks them (white).
    ''' </summary>
    Private Sub Open_Boxes(ByVal bOpen As Boolean, ByVal Boxes() As TextBox)
        For Each t In Boxes
            If t IsNot Nothing Then t.Enabled = bOpen : t.BackColor = IIf(bOpen, bBack_Normal, bBack_ReadOnly)
        Next
    End Sub

    ''' <summary>
    ''' Clears the results, acceptances and DGM runs (references and tolerances stay) for another
    ''' audit of this console.
    ''' </summary>
    Private Sub Button_New_Audit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_New_Audit.Click
        Clear_Rows(Label_TC_1_Max, Label_TC_1_Con, Label_TC_1_Min, Label_TC_1_Result, Button_TC_1_, bTC_1_Accepted)
        Clear_Rows(Label_TC_2_Max, Label_TC_2_Con, Label_TC_2_Min, Label_TC_2_Result, Button_TC_2_, bTC_2_Accepted)
        Clear_Rows(Label_Del_P_Max, Label_Del_P_Con, Label_Del_P_Min, Label_Del_P_Result, Button_Del_P, bDelta_P_Accepted)
        Clear_Rows(Label_Del_H_Max, Label_Del_H_Con, Label_Del_H_Min, Label_Del_H_Result, Button_Del_H, bDelta_H_Accepted)
        Clear_Rows(Label_Vac_Max, Label_Vac_Con, Label_Vac_Min, Label_Vac_Result, Button_Vac, bVac_Accepted)
        Dim bBaro() As Boolean = {False, False}
        Clear_Rows({Nothing, Label_Baro_Max}, {Nothing, Label_Baro_Con}, {Nothing, Label_Baro_Min}, {Nothing, Label_Baro_Result}, {Nothing, Button_Baro}, bBaro)
        bBaro_Accepted = False
        For Each Btn In {Button_TC_Accept, Button_Del_P_Accept, Button_Del_H_Accept, Button_Vac_Accept, Button_Baro_Accept}
            Btn.Text = "Accept"
        Next
        For n = 1 To 3
            For Each sName In {"Label_WTM_Total", "Label_Audit_Gamma", "Label_Diff", "Label_DGM_Result"}
                Ctl(sName & n).Text = ""
            Next
            Ctl("Button_DGM_Accept" & n).Text = "Accept"
            Ctl("Button_DGM" & n).Visible = False
            Ctl("Panel_DGM_Main" & n).Enabled = False
        Next
        TextBox_Final.Visible = False
        Label_Final2.Visible = False
        Label_Final2.Text = ""
        bRead_ONLY_Mode = False
        RadioButton_Enable_1.Checked = True
        Audit_Init()
        bChanged = False
    End Sub

    Private Sub Clear_Rows(ByVal Max() As Label, ByVal Con() As Label, ByVal Min() As Label, ByVal Result() As Label, ByVal Btn() As Button, ByVal bAccepted() As Boolean)
        For k = 1 To UBound(Max)
            Max(k).Text = "" : Con(k).Text = "" : Min(k).Text = "" : Result(k).Text = "      -"
            Btn(k).Text = "Accept" : Btn(k).Visible = False
            bAccepted(k) = False
        Next
    End Sub

    ''' <summary>
    ''' Shows a saved audit file, read-only until "Disable Read-Only".
    ''' </summary>
    Private Sub Button_Load_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Load.Click
        dlgOpenFile.Filter = "Profiles (*._5K_Audit.csv)|*._5K_Audit.csv"
        dlgOpenFile.FileName = ""
        dlgOpenFile.InitialDirectory = Gs_Working_Path_Name
        If dlgOpenFile.ShowDialog() = Windows.Forms.DialogResult.OK Then Load_Audit(dlgOpenFile.FileName)
    End Sub

    Public Sub Load_Audit(ByVal sFileName As String)
        Dim sStd As String = ""
        Dim sVer As String = ""
        If Get_Audit_File(sFileName, sStd, sVer, b_Local_English) <> "1" Then Exit Sub
        b_Load_From_File_Flag = True
        If sVer = Gs_CURRENT_AUDIT_FILE_VERSION Then
            Populate_Ver_3()
        Else
            Populate_Ver_2()
            For n = 1 To 3
                Ctl("CheckBox_Vol_Already_Std_" & n).Checked = (Mid(sStd, InStr(sStd, ":") + n, 1) = "1")
            Next
        End If
        b_Load_From_File_Flag = False
        bRead_ONLY_Mode = True
        RadioButton_DGM_Use_English.Checked = b_Local_English
        RadioButton_DGM_Use_Metric.Checked = Not b_Local_English
        bChanged = False
    End Sub

    ''' <summary>
    ''' Exit: a DGM run is stopped, the pump turned off and the console's flow control and orifice
    ''' valves set back before the screen closes.
    ''' </summary>
    Private Sub Button_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Cancel.Click, PictureBox_X_Out.Click
        If b_DGM_Auditing Then Stop_Everything()
        Timer1.Stop()
        Gb_Pump_Audit = False
        Gi_Del_H_To_Get_To = 0
        Manual_Flow(0)
        If GB_Orifice_Vales > 0 Then Set_Leak_Check_Vales_4_Normal()
        Main_Focus()
        ' Closed before it is disposed: under Mono a modal dialog that only disposes itself leaves its owner disabled.
        Me.Close() : Me.Dispose()
    End Sub

    ''' <summary>
    ''' Shows the hidden Debug Cal button.
    ''' </summary>
    Private Sub Button_Enable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Enable.Click
        Button_Debug_Cal.Visible = True
    End Sub

    ''' <summary>
    ''' The DGM gamma and Delta H@ calibration screen.
    ''' </summary>
    Private Sub Button_Debug_Cal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Debug_Cal.Click
        Dim f As New Cal_Del_H_abs_n_Gamma
        f.StartPosition = FormStartPosition.CenterScreen
        f.ShowDialog()
        f.Dispose()
    End Sub

#End Region

#Region "Point checks: buttons and references"

    ''' <summary>
    ''' A passed row's "Accept" freezes it as it stands (button "Redo"); "Redo" checks it live again.
    ''' </summary>
    Private Sub Row_Button_Click(ByVal sender As Object, ByVal e As EventArgs)
        If bRead_ONLY_Mode Then Exit Sub
        Dim bAccept As Boolean = (sender.Text = "Accept")
        sender.Text = IIf(bAccept, "Redo", "Accept")
        Dim k As Integer = Array.IndexOf(Button_Del_P, sender)
        If k > 0 Then bDelta_P_Accepted(k) = bAccept
        k = Array.IndexOf(Button_Del_H, sender)
        If k > 0 Then bDelta_H_Accepted(k) = bAccept
        k = Array.IndexOf(Button_Vac, sender)
        If k > 0 Then bVac_Accepted(k) = bAccept
        k = Array.IndexOf(Button_TC_1_, sender)
        If k > 0 Then bTC_1_Accepted(k) = bAccept
        k = Array.IndexOf(Button_TC_2_, sender)
        If k > 0 Then bTC_2_Accepted(k) = bAccept
        If sender Is Button_Baro Then bBaro_Accepted = bAccept
        bChanged = True
    End Sub

    ''' <summary>
    ''' "Accept" freezes a group as it stands, its rows done when they read "Passed", and locks its
    ''' boxes; the button then reads "Enable", which opens the group again. The barometer has one
    ''' row, which this accepts when it has passed.
    ''' </summary>
    Private Sub Button_Group_Accept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_TC_Accept.Click, Button_Del_P_Accept.Click, Button_Del_H_Accept.Click, Button_Vac_Accept.Click, Button_Baro_Accept.Click
        If bRead_ONLY_Mode Then Exit Sub
        Dim bAccept As Boolean = (sender.Text = "Accept")
        Open_Boxes(Not bAccept, Group_Boxes(sender))
        sender.Text = IIf(bAccept, "Enable", "Accept")
        If sender Is Button_Baro_Accept Then
            bBaro_Accepted = bAccept And Label_Baro_Result.Text = "Passed"
            Button_Baro.Text = IIf(bBaro_Accepted, "Redo", "Accept")
        End If
        bChanged = True
    End Sub

    ''' <summary>
    ''' Typing a reference holds the checks a moment. The negative-side Delta P rows 8-14 take rows
    ''' 1-7, and the (-) Delta H rows 5-7 take the (+) rows 2-4 negated.
    ''' </summary>
    Private Sub TextBox_Ref_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Del_P_Ref1.TextChanged, TextBox_Del_P_Ref2.TextChanged, TextBox_Del_P_Ref3.TextChanged, TextBox_Del_P_Ref4.TextChanged, TextBox_Del_P_Ref5.TextChanged, TextBox_Del_P_Ref6.TextChanged, TextBox_Del_P_Ref7.TextChanged, TextBox_Del_H_Ref1.TextChanged, TextBox_Del_H_Ref2.TextChanged, TextBox_Del_H_Ref3.TextChanged, TextBox_Del_H_Ref4.TextChanged, TextBox_Vac_Ref1.TextChanged, TextBox_Vac_Ref2.TextChanged
        If b_Load_From_File_Flag Then Exit Sub
        iWait_While_Text_Input = iWAIT_TEXT_INPUT
        bChanged = True
        Dim k As Integer = Array.IndexOf(TextBox_Del_P_Ref, sender)
        If k > 0 Then TextBox_Del_P_Ref(k + 7).Text = sender.Text
        k = Array.IndexOf(TextBox_Del_H_Ref, sender)
        If k > 1 Then TextBox_Del_H_Ref(k + 3).Text = IIf(Is_a_Number(sender.Text), -Val(sender.Text), "")
    End Sub

#End Region

#Region "Manual flow"

    ''' <summary>
    ''' Valve steps as on the Calibrations screen (10 or 1 up or down, or closed); the new position
    ''' goes to the console with the audit's valves (Gi_PWM_*_Audit, sent by Trans_Valves).
    ''' </summary>
    Private Sub Button_Valve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Main_UU.Click, Button_Main_U.Click, Button_Main_STOP.Click, Button_Main_D.Click, Button_Main_DD.Click, Button_Bypass_UU.Click, Button_Bypass_U.Click, Button_Bypass_STOP.Click, Button_Bypass_D.Click, Button_Bypass_DD.Click
        Dim Bar As TrackBar = TrackBar_Bypass
        If InStr(sender.Name, "_Main_") > 0 Then Bar = TrackBar_Main
        Dim iStep As Integer
        Select Case Mid(sender.Name, InStrRev(sender.Name, "_") + 1)
            Case "UU" : iStep = 10
            Case "U" : iStep = 1
            Case "D" : iStep = -1
            Case "DD" : iStep = -10
            Case Else : iStep = -Bar.Value     ' STOP
        End Select
        Try
            Bar.Value += iStep
        Catch ex As Exception
        End Try
        Gi_PWM_Main_Audit = TrackBar_Main.Value
        Gi_PWM_Bypass_Audit = TrackBar_Bypass.Value
    End Sub

#End Region

#Region "DGM buttons"

    Private Sub RadioButton_DGM_Use_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_DGM_Use_English.CheckedChanged, RadioButton_DGM_Use_Metric.CheckedChanged
        b_Local_DGM_English = RadioButton_DGM_Use_English.Checked
        DGM_Units()
    End Sub

    ''' <summary>
    ''' "Accept" takes meter n's tolerance, opens its inputs and shows "Start Audit"; the button then
    ''' reads "Redo", which clears the meter's result for another run.
    ''' </summary>
    Private Sub Button_DGM_Accept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DGM_Accept1.Click, Button_DGM_Accept2.Click, Button_DGM_Accept3.Click
        If bRead_ONLY_Mode Or b_DGM_Auditing Then Exit Sub
        Dim n As String = Strings.Right(sender.Name, 1)
        If sender.Text = "Redo" Then
            bRedo_DGM = True
            For Each sName In {"Label_WTM_Total", "Label_Audit_Gamma", "Label_Diff", "Label_DGM_Result"}
                Ctl(sName & n).Text = ""
            Next
        End If
        Ctl("Panel_DGM_Main" & n).Enabled = True
        Ctl("Button_DGM" & n).Text = "Start Audit"
        Ctl("Button_DGM" & n).Visible = True
        iDGM_Status = 1
        sender.Text = "Redo"
        bChanged = True
    End Sub

    ''' <summary>
    ''' "Start Audit" checks meter n's inputs, zeroes the console's meter volume and has the console
    ''' hold the Delta H of the target flow; past the volume to test DGM_Stuff stops it and shows
    ''' "Compute", which works the result out (Do_DGM_Audit).
    ''' </summary>
    Private Sub Button_DGM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DGM1.Click, Button_DGM2.Click, Button_DGM3.Click
        Dim n As String = Strings.Right(sender.Name, 1)
        If sender.Text = "Compute" Then
            Do_DGM_Audit()
            ' Do_DGM_Audit sets the button back to "Start Audit" once it has a result.
            If sender.Text = "Start Audit" Then ReEnable_Pump_Buttons() : iDGM_Status = 0 : bChanged = True
            Exit Sub
        End If

        Dim sInputs() As String = {"TextBox_Vol2Test", "TextBox_WTM_Start", "TextBox_Target_Flowrate", "TextBox_WTM_Gamma", "TextBox_TC_Start"}
        ' An already standard volume needs no gamma nor temperature.
        If Ctl("CheckBox_Vol_Already_Std_" & n).Checked Then ReDim Preserve sInputs(2)
        For Each sBox In sInputs
            If Not Is_a_Number(Ctl(sBox & n).Text) Then
                MsgBox("Dry Gas Meter " & n & ": please enter a number in each yellow box.")
                Exit Sub
            End If
        Next
        For Each sBox In sInputs
            Ctl(sBox & n).BackColor = Color.White
        Next
        Ctl("TextBox_Target_Flowrate" & n).Enabled = False
        Ctl("TextBox_TC_Start" & n).Enabled = False

        i_DGM_Audit_Active = n
        iDGM_Status = 2
        b_Clear_DGM = True
        Update_DGM()
        dt_Time_Start = Now
        iETA_Delay = iETA_DELAY_600MS
        Ctl("ProgressBar" & n).Value = 0
        Ctl("Panel_DGM_Main_" & n).Visible = True
        Ctl("Label_Est_1_B" & n).Visible = True
        Disable_Other_Panels()
        Set_Flow_Control_2_DGM_Audit()
        Delta_H_Abs_Flow_Control("INIT")
        Delta_H_Abs_Flow_Control("Running")
        b_DGM_Auditing = True
        bChanged = True
        sender.Visible = False
    End Sub

#End Region

End Class
