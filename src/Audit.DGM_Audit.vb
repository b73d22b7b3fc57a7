' Runs the audit for whichever of three parallel DGM panels is active. It checks the end readings
' the operator typed, totals the reference volume, averages its temperatures and converts English
' units when needed. It then computes an audit gamma and compares it with the DGM's stored gamma
' against an entered tolerance. i_DGM_Audit_Active (1, 2 or 3) selects the panel, and each step
' repeats the same logic for that panel's controls. Values pass between steps through control text
' and shared form fields, not return values. Do_DGM_Audit ends by calling Enable_Other_Panels,
' undoing what Disable_Other_Panels locked.
Option Explicit On
Imports System.ServiceModel.Channels
Imports Microsoft.VisualBasic.Devices
Imports System.Math
Partial Public Class Audit
    Inherits System.Windows.Forms.Form

    Public Sub Do_DGM_Audit()
        Dim b_Flag As Boolean
        Dim d3 As Double
        Dim f1 As Double
        Dim f2 As Single
        Dim f3 As Single

        ' When a panel's volume is marked as already standard, its WTM gamma is forced to 1 before
        ' anything else is read.
        If (CheckBox_Vol_Already_Std_1.Checked = True) Then TextBox_WTM_Gamma1.Text = "1"
        If (CheckBox_Vol_Already_Std_2.Checked = True) Then TextBox_WTM_Gamma2.Text = "1"
        If (CheckBox_Vol_Already_Std_3.Checked = True) Then TextBox_WTM_Gamma3.Text = "1"
        ' With the chiller in use, the end temperature comes from Gd_TC_AUX, converted to
        ' Fahrenheit in English mode, and the box is locked. Otherwise the box is unlocked and
        ' highlighted yellow so the operator types it.
        If (CheckBox_Use_Chiller.Checked = True) Then
            If (b_Local_DGM_English = True) Then
                If (i_DGM_Audit_Active = 1) Then
                    TextBox_TC_End1.Text = Format4One(Conv_C2F(Gd_TC_AUX))
                End If
                If (i_DGM_Audit_Active = 2) Then
                    TextBox_TC_End2.Text = Format4One(Conv_C2F(Gd_TC_AUX))
                End If
                If (i_DGM_Audit_Active = 3) Then
                    TextBox_TC_End3.Text = Format4One(Conv_C2F(Gd_TC_AUX))
                End If
            Else
                If (i_DGM_Audit_Active = 1) Then
                    TextBox_TC_End1.Text = Format4One(Gd_TC_AUX)
                End If
                If (i_DGM_Audit_Active = 2) Then
                    TextBox_TC_End2.Text = Format4One(Gd_TC_AUX)
                End If
                If (i_DGM_Audit_Active = 3) Then
                    TextBox_TC_End3.Text = Format4One(Gd_TC_AUX)
                End If
            End If
            If (i_DGM_Audit_Active = 1) Then TextBox_TC_End1.Enabled = False
            If (i_DGM_Audit_Active = 2) Then TextBox_TC_End2.Enabled = False
            If (i_DGM_Audit_Active = 3) Then TextBox_TC_End3.Enabled = False

        Else
            If (i_DGM_Audit_Active = 1) Then
                TextBox_TC_End1.Enabled = True
                TextBox_TC_End1.BackColor = Color.Yellow
            End If
            If (i_DGM_Audit_Active = 2) Then
                TextBox_TC_End2.Enabled = True
                TextBox_TC_End2.BackColor = Color.Yellow
            End If
            If (i_DGM_Audit_Active = 3) Then
                TextBox_TC_End3.Enabled = True
                TextBox_TC_End3.BackColor = Color.Yellow
            End If

        End If
        ' Assigning the text to a Double is only a numeric check, because d3 is never used
        ' afterwards. A non-number raises a conversion exception, which shows a message and leaves
        ' before any totals or results are touched.
        Try
            If (i_DGM_Audit_Active = 1) Then d3 = TextBox_WTM_End1.Text
            If (i_DGM_Audit_Active = 2) Then d3 = TextBox_WTM_End2.Text
            If (i_DGM_Audit_Active = 3) Then d3 = TextBox_WTM_End3.Text
        Catch ex As Exception
            If (i_DGM_Audit_Active = 1) Then MsgBox(Label_RFD_Start1.Text + "(END) is not a number.")
            If (i_DGM_Audit_Active = 2) Then MsgBox(Label_RFD_Start2.Text + "(END) is not a number.")
            If (i_DGM_Audit_Active = 3) Then MsgBox(Label_RFD_Start3.Text + "(END) is not a number.")
            Exit Sub
        End Try
        ' The end temperature is checked the same way, but only when the panel is not treated as
        ' already standard. In that case no temperature average is computed later, so the value is
        ' not needed.
        Try
            If (CheckBox_Vol_Already_Std_1.Checked = False) Then
                If ((i_DGM_Audit_Active = 1) And (b_Already_Std_1 = False)) Then d3 = TextBox_TC_End1.Text
            End If
            If (CheckBox_Vol_Already_Std_2.Checked = False) Then
                If ((i_DGM_Audit_Active = 2) And (b_Already_Std_2 = False)) Then d3 = TextBox_TC_End2.Text
            End If
            If (CheckBox_Vol_Already_Std_3.Checked = False) Then
                If ((i_DGM_Audit_Active = 3) And (b_Already_Std_3 = False)) Then d3 = TextBox_TC_End3.Text
            End If
        Catch ex As Exception
            If (i_DGM_Audit_Active = 1) Then MsgBox(TextBox_TC_Start1.Text + "(END) is not a number.")
            If (i_DGM_Audit_Active = 2) Then MsgBox(TextBox_TC_Start2.Text + "(END) is not a number.")
            If (i_DGM_Audit_Active = 3) Then MsgBox(TextBox_TC_Start3.Text + "(END) is not a number.")
            Exit Sub
        End Try
        If (i_DGM_Audit_Active = 1) Then Button_DGM1.Visible = False
        If (i_DGM_Audit_Active = 2) Then Button_DGM2.Visible = False
        If (i_DGM_Audit_Active = 3) Then Button_DGM3.Visible = False
        If (i_DGM_Audit_Active = 1) Then
            TextBox_WTM_End1.BackColor = Color.White
            TextBox_WTM_End1.Enabled = False
            Label_WTM_Total1.Visible = True
            Label_WTM_TC_Avg1.Visible = True
            ' Both Text values are converted to numbers by implicit conversion before subtracting.
            ' For example, an end reading of 12.5 and a start of 2.5 give a total of 10.
            Label_WTM_Total1.Text = Format4Four(TextBox_WTM_End1.Text - TextBox_WTM_Start1.Text)

            If (b_Already_Std_1 = False) Then
                ' f2 and f3 are Single, so the start and end temperatures are averaged at single
                ' precision. For example, 20 and 22 give 21.
                f2 = TextBox_TC_Start1.Text
                f3 = TextBox_TC_End1.Text
                f1 = (f2 + f3) / 2.0
                Label_WTM_TC_Avg1.Text = (Format4One(f1))
            End If
        End If
        If (i_DGM_Audit_Active = 2) Then
            TextBox_WTM_End2.BackColor = Color.White
            TextBox_WTM_End2.Enabled = False
            Label_WTM_Total2.Visible = True
            Label_WTM_TC_Avg2.Visible = True
            Label_WTM_Total2.Text = Format4Four(TextBox_WTM_End2.Text - TextBox_WTM_Start2.Text)
            If (b_Already_Std_2 = False) Then
                f2 = TextBox_TC_Start2.Text
                f3 = TextBox_TC_End2.Text
                f1 = (f2 + f3) / 2.0
                Label_WTM_TC_Avg2.Text = (Format4One(f1))

            End If
        End If
        If (i_DGM_Audit_Active = 3) Then
            TextBox_WTM_End3.BackColor = Color.White
            TextBox_WTM_End3.Enabled = False

            Label_WTM_Total3.Visible = True
            Label_WTM_TC_Avg3.Visible = True
            Label_WTM_Total3.Text = Format4Four(TextBox_WTM_End3.Text - TextBox_WTM_Start3.Text)
            If (b_Already_Std_3 = False) Then
                f2 = TextBox_TC_Start3.Text
                f3 = TextBox_TC_End3.Text
                f1 = (f2 + f3) / 2.0
                Label_WTM_TC_Avg3.Text = (Format4One(f1))

            End If
        End If
        ' b_DGM_B_Active is cleared here, after the end readings have passed the numeric checks
        ' and the totals are shown.
        b_DGM_B_Active = False
        If (b_Local_DGM_English = True) Then
            If (i_DGM_Audit_Active = 1) Then Label_DGM_Temp_1.Text = Conv_C2F(Gd_TC_DGM)
            If (i_DGM_Audit_Active = 2) Then Label_DGM_Temp_2.Text = Conv_C2F(Gd_TC_DGM)
            If (i_DGM_Audit_Active = 3) Then Label_DGM_Temp_3.Text = Conv_C2F(Gd_TC_DGM)
        Else

            If (i_DGM_Audit_Active = 1) Then Label_DGM_Temp_1.Text = Gd_TC_DGM
            If (i_DGM_Audit_Active = 2) Then Label_DGM_Temp_2.Text = Gd_TC_DGM
            If (i_DGM_Audit_Active = 3) Then Label_DGM_Temp_3.Text = Gd_TC_DGM

        End If
        Dim AuditVol As Double
        Dim AuditFlow As Double
        Dim WTM_Abs_Ave As Double
        Dim WTM_Abs_Ave_C As Double
        Dim TempInC As Double


        ' The name aside, this holds the DGM temperature in kelvin; Gd_TC_DGM is treated as
        ' Celsius here and in the Conv_C2F calls above. For example, 25 gives 298.15.
        TempInC = 273.15 + Gd_TC_DGM


        If (i_DGM_Audit_Active = 1) Then AuditVol = Label_Encoder1.Text
        If (i_DGM_Audit_Active = 2) Then AuditVol = Label_Encoder2.Text
        If (i_DGM_Audit_Active = 3) Then AuditVol = Label_Encoder3.Text
        If (b_Local_DGM_English = True) Then AuditVol = Conv_CF2L(AuditVol)
        ' The average-temperature label is only filled when the panel is not already standard. If
        ' it does not parse, the empty Catch leaves WTM_Abs_Ave_C at 0. The already-standard
        ' formula below does not use that value.
        Try

            If (b_Local_DGM_English = True) Then

                If (i_DGM_Audit_Active = 1) Then WTM_Abs_Ave_C = 273.15 + Conv_F2C(CDbl(Label_WTM_TC_Avg1.Text))
                If (i_DGM_Audit_Active = 2) Then WTM_Abs_Ave_C = 273.15 + Conv_F2C(CDbl(Label_WTM_TC_Avg2.Text))
                If (i_DGM_Audit_Active = 3) Then WTM_Abs_Ave_C = 273.15 + Conv_F2C(CDbl(Label_WTM_TC_Avg3.Text))
            Else

                If (i_DGM_Audit_Active = 1) Then WTM_Abs_Ave_C = 273.15 + CDbl(Label_WTM_TC_Avg1.Text)
                If (i_DGM_Audit_Active = 2) Then WTM_Abs_Ave_C = 273.15 + CDbl(Label_WTM_TC_Avg2.Text)
                If (i_DGM_Audit_Active = 3) Then WTM_Abs_Ave_C = 273.15 + CDbl(Label_WTM_TC_Avg3.Text)
            End If
        Catch ex As Exception

        End Try

        ' The reference total is parsed back from the label written above. So it carries whatever
        ' rounding Format4Four applied, not the raw difference.
        If (i_DGM_Audit_Active = 1) Then WTM_Abs_Ave = CDbl(Label_WTM_Total1.Text)
        If (i_DGM_Audit_Active = 2) Then WTM_Abs_Ave = CDbl(Label_WTM_Total2.Text)
        If (i_DGM_Audit_Active = 3) Then WTM_Abs_Ave = CDbl(Label_WTM_Total3.Text)
        If (b_Local_DGM_English = True) Then WTM_Abs_Ave = Conv_CF2L(WTM_Abs_Ave)

        ' b_Flag follows the panel's checkbox, not b_Already_Std_n, and it alone picks the formula
        ' below.
        b_Flag = False
        If ((i_DGM_Audit_Active = 1) AndAlso (CheckBox_Vol_Already_Std_1.Checked = True)) Then b_Flag = True

        If ((i_DGM_Audit_Active = 2) AndAlso (CheckBox_Vol_Already_Std_2.Checked = True)) Then b_Flag = True

        If ((i_DGM_Audit_Active = 3) AndAlso (CheckBox_Vol_Already_Std_3.Checked = True)) Then b_Flag = True

        ' When the volume is already standard, the reference volume gets no temperature
        ' correction. The audit volume is corrected instead, by sBaro / Gs_Run_Profile(PRO_STANDARD_PRESSURE) and
        ' 273.15 / TempInC. Example: WTM 10, audit 10, sBaro equal to Gs_Run_Profile(PRO_STANDARD_PRESSURE), 293.15 K
        ' gives 10 / (10 * 273.15 / 293.15) = 1.0732.
        If (b_Flag) Then
            AuditFlow = (WTM_Abs_Ave) / (AuditVol * sBaro * 273.15 / Gs_Run_Profile(PRO_STANDARD_PRESSURE) / TempInC)
        Else
            ' Each volume is divided by its own absolute temperature, and the ratio is reference
            ' over audited. Example: WTM 10 at 293.15 K and audit 10 at 298.15 K give (10 /
            ' 293.15) / (10 / 298.15) = 1.0171.
            AuditFlow = (WTM_Abs_Ave / WTM_Abs_Ave_C) / (AuditVol / TempInC)
        End If

        If (i_DGM_Audit_Active = 1) Then
            ' A blank gamma label is filled from d_DGM_Gamma after Get_DGM_Gammas runs. The index
            ' matches the panel number.
            If (Trim(Label_DGM_Gamma1.Text) = "") Then
                Call Get_DGM_Gammas()
                Label_DGM_Gamma1.Text = d_DGM_Gamma(1)
            End If
            Label_Audit_Gamma1.Text = (Format4Four(AuditFlow))
            ' The difference is a percentage of the stored gamma: 100 * (stored - audit) / stored.
            ' Example: stored 1.0000 and audit 0.9800 give 2.0.
            Label_Diff1.Text = (Format4One(100.0 * ((CDbl(Label_DGM_Gamma1.Text) - (AuditFlow)) / CDbl(Label_DGM_Gamma1.Text))))
            Label_DGM_Result1.Text = "Passed"
            Label_DGM_Result1.ForeColor = Color.Green
            Label_DGM_Result1.Visible = True
            ' The pass test parses the formatted difference text, so any rounding in Format4One
            ' also applies to the comparison. A parse failure sets f3 to 99999, which makes the
            ' result FAIL.
            Try
                f3 = Label_Diff1.Text
                If (f3 < 0.0) Then f3 = -f3
            Catch ex As Exception
                MsgBox("EXCEPTION ERROR: fTemp1 = Label_Diff1.Text")
                f3 = 99999.0
            End Try
            ' The tolerance text is compared by implicit conversion, and equality passes. With a
            ' difference of 2.0 and a tolerance of 2, the result is Passed. Only a pass changes
            ' the cancel button to "Done!".
            If (f3 <= TextBox_DGM_Variation1.Text) Then
                Button_Cancel.Text = "Done!"
            Else
                Label_DGM_Result1.Text = "FAIL"
                Label_DGM_Result1.Visible = True
                Label_DGM_Result1.ForeColor = Color.Red
            End If
            ' The percent sign is added only after the difference has been parsed, because the
            ' text would no longer convert once it is there.
            Label_Diff1.Text = Label_Diff1.Text + "%"
            TextBox_WTM_End1.BackColor = Color.White
            TextBox_WTM_End1.Enabled = False
            TextBox_TC_End1.BackColor = Color.White
            TextBox_TC_End1.Enabled = False
            ' The panel's end inputs are locked and its start button is hidden and reset to "Start
            ' Audit", so a finished audit cannot be rerun from the same readings.
            Button_DGM1.Visible = False
            Button_DGM1.Text = "Start Audit"

        End If
        If (i_DGM_Audit_Active = 2) Then
            If (Trim(Label_DGM_Gamma2.Text) = "") Then
                Call Get_DGM_Gammas()
                Label_DGM_Gamma2.Text = d_DGM_Gamma(2)
            End If
            Label_Audit_Gamma2.Text = (Format4Four(AuditFlow))
            Label_Diff2.Text = (Format4One(100.0 * ((CDbl(Label_DGM_Gamma2.Text) - (AuditFlow)) / CDbl(Label_DGM_Gamma2.Text))))
            Label_DGM_Result2.Text = "Passed"
            Label_DGM_Result2.ForeColor = Color.Green
            Label_DGM_Result2.Visible = True
            ' Unlike panel 1, this parse has no Try, so a failure here ends the method with an
            ' exception.
            f3 = Label_Diff2.Text
            If (f3 < 0.0) Then f3 = -f3
            If (f3 <= TextBox_DGM_Variation2.Text) Then
                Button_Cancel.Text = "Done!"
            Else
                Label_DGM_Result2.Text = "FAIL"
                Label_DGM_Result2.Visible = True
                Label_DGM_Result2.ForeColor = Color.Red
            End If
            Label_Diff2.Text = Label_Diff2.Text + "%"
            TextBox_WTM_End2.BackColor = Color.White
            TextBox_WTM_End2.Enabled = False
            TextBox_TC_End2.BackColor = Color.White
            TextBox_TC_End2.Enabled = False
            Button_DGM2.Visible = False
            Button_DGM2.Text = "Start Audit"
        End If
        If (i_DGM_Audit_Active = 3) Then
            If (Trim(Label_DGM_Gamma3.Text) = "") Then
                Call Get_DGM_Gammas()
                Label_DGM_Gamma3.Text = d_DGM_Gamma(3)
            End If
            Label_Audit_Gamma3.Text = (Format4Four(AuditFlow))
            Label_Diff3.Text = (Format4One(100.0 * ((CDbl(Label_DGM_Gamma3.Text) - (AuditFlow)) / CDbl(Label_DGM_Gamma3.Text))))
            Label_DGM_Result3.Text = "Passed"
            Label_DGM_Result3.ForeColor = Color.Green
            Label_DGM_Result3.Visible = True
            ' As with panel 2, a parse failure here raises an exception instead of forcing FAIL.
            f3 = Label_Diff3.Text
            If (f3 < 0.0) Then f3 = -f3
            If (f3 <= TextBox_DGM_Variation3.Text) Then
                Button_Cancel.Text = "Done!"
            Else
                Label_DGM_Result3.Text = "FAIL"
                Label_DGM_Result3.Visible = True
                Label_DGM_Result3.ForeColor = Color.Red
            End If
            Label_Diff3.Text = Label_Diff3.Text + "%"
            TextBox_WTM_End3.BackColor = Color.White
            TextBox_WTM_End3.Enabled = False
            TextBox_TC_End3.BackColor = Color.White
            TextBox_TC_End3.Enabled = False
            Button_DGM3.Visible = False
            Button_DGM3.Text = "Start Audit"
        End If
        ' Re-enables the surrounding panels once a result is shown; the DGM selection radio
        ' buttons are not re-enabled here.
        Call Enable_Other_Panels()

    End Sub
    ''' <summary>
    ''' Encodes which radio button is checked as a three-bit number and redoes the panel enabling
    ''' and coloring only when that number changes. It stays 0 if none is checked.
    ''' </summary>
    Public Sub Manage_DGM_Panels()

        Dim i_DGM_Enable_Selection As Integer = 0

        ' Enable_1 becomes bit value 4, Enable_2 becomes 2 and Enable_3 becomes 1. For example,
        ' only Enable_1 checked gives 1, then 2, then 4, and only Enable_3 checked gives 1.
        If (RadioButton_Enable_1.Checked = True) Then i_DGM_Enable_Selection = i_DGM_Enable_Selection + 1
        i_DGM_Enable_Selection = i_DGM_Enable_Selection * 2

        If (RadioButton_Enable_2.Checked = True) Then i_DGM_Enable_Selection = i_DGM_Enable_Selection + 1
        i_DGM_Enable_Selection = i_DGM_Enable_Selection * 2

        If (RadioButton_Enable_3.Checked = True) Then i_DGM_Enable_Selection = i_DGM_Enable_Selection + 1

        ' If the code equals the value stored from the previous call, nothing is redone. This
        ' keeps repeated calls from resetting colors the operator has not changed.
        If (cl = i_DGM_Enable_Selection) Then Exit Sub
        cl = i_DGM_Enable_Selection     'This is global tracker of what we just did to this pannel compared to the master current selection.

        ' Exactly one panel is enabled and tinted Honeydew, and its variation box turns yellow.
        ' The other two panels are disabled and greyed. If no button is checked, the stored code
        ' is updated but no controls change.
        If (RadioButton_Enable_1.Checked = True) Then
            Panel_DGM_B1.Enabled = True
            Panel_DGM_B2.Enabled = False
            Panel_DGM_B3.Enabled = False
            TextBox_DGM_Variation1.BackColor = Color.Yellow
            TextBox_DGM_Variation2.BackColor = Color.WhiteSmoke
            TextBox_DGM_Variation3.BackColor = Color.WhiteSmoke

            Panel_DGM_B1.BackColor = Color.Honeydew
            Panel_DGM_B2.BackColor = Color.Silver
            Panel_DGM_B3.BackColor = Color.Silver
        ElseIf (RadioButton_Enable_2.Checked = True) Then
            Panel_DGM_B1.Enabled = False
            Panel_DGM_B2.Enabled = True
            Panel_DGM_B3.Enabled = False
            TextBox_DGM_Variation1.BackColor = Color.WhiteSmoke
            TextBox_DGM_Variation2.BackColor = Color.Yellow
            TextBox_DGM_Variation3.BackColor = Color.WhiteSmoke

            Panel_DGM_B1.BackColor = Color.Silver
            Panel_DGM_B2.BackColor = Color.Honeydew
            Panel_DGM_B3.BackColor = Color.Silver

        ElseIf (RadioButton_Enable_3.Checked = True) Then
            Panel_DGM_B1.Enabled = False
            Panel_DGM_B2.Enabled = False
            Panel_DGM_B3.Enabled = True
            TextBox_DGM_Variation1.BackColor = Color.WhiteSmoke
            TextBox_DGM_Variation2.BackColor = Color.WhiteSmoke
            TextBox_DGM_Variation3.BackColor = Color.Yellow

            Panel_DGM_B1.BackColor = Color.Silver
            Panel_DGM_B2.BackColor = Color.Silver
            Panel_DGM_B3.BackColor = Color.Honeydew
        Else
        End If


    End Sub
    ''' <summary>
    ''' Button 1 is always enabled. Buttons 2 and 3 are enabled only when PictureBox_DGM1 and
    ''' PictureBox_DGM2 are visible.
    ''' </summary>
    Public Sub Enable_DGM_Selection()
        RadioButton_Enable_1.Enabled = True
        If (PictureBox_DGM1.Visible = True) Then
            RadioButton_Enable_2.Enabled = True
        Else
            RadioButton_Enable_2.Enabled = False
        End If
        If (PictureBox_DGM2.Visible = True) Then
            RadioButton_Enable_3.Enabled = True
        Else
            RadioButton_Enable_3.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Reverses Disable_Other_Panels for the five panels and sets b_Auto_Enable_DGM_Selection to
    ''' -1, which is True as a Visual Basic integer. The radio buttons that Disable_Other_Panels
    ''' turned off stay off until Enable_DGM_Selection runs.
    ''' </summary>
    Public Sub Enable_Other_Panels()
        b_Auto_Enable_DGM_Selection = -1
        Panel_Bottom.Enabled = True
        Panel_Del_H.Enabled = True
        Panel_Delta_P.Enabled = True
        Panel_TC.Enabled = True
        Panel_Top.Enabled = True
    End Sub
    ''' <summary>
    ''' Locks every panel outside the DGM area and the three selection buttons, and sets
    ''' b_Auto_Enable_DGM_Selection to 0.
    ''' </summary>
    Public Sub Disable_Other_Panels()
        b_Auto_Enable_DGM_Selection = 0
        RadioButton_Enable_1.Enabled = False
        RadioButton_Enable_2.Enabled = False
        RadioButton_Enable_3.Enabled = False
        Panel_Bottom.Enabled = False
        Panel_Del_H.Enabled = False
        Panel_Delta_P.Enabled = False
        Panel_TC.Enabled = False
        Panel_Top.Enabled = False
    End Sub

    ''' <summary>
    ''' The two sign checkboxes are kept mutually exclusive. Unchecking the other box fires its
    ''' handler, but that handler acts only on a checked box, so the events do not loop.
    ''' </summary>
    Private Sub CheckBox_Dis_From_Orifice_Pos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Dis_From_Orifice_Pos.CheckedChanged
        If (CheckBox_Dis_From_Orifice_Pos.Checked = True) Then CheckBox_Dis_From_Orifice_Neg.Checked = False
    End Sub

    Private Sub CheckBox_Dis_From_Orifice_Neg_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Dis_From_Orifice_Neg.CheckedChanged
        If (CheckBox_Dis_From_Orifice_Neg.Checked = True) Then CheckBox_Dis_From_Orifice_Pos.Checked = False
    End Sub


    ''' <summary>
    ''' Ignored in read-only mode. Otherwise it asks for a file name, builds the print text from it
    ''' into Gs_Str_2_Print, then shows Audit_Print modally and disposes it. Cancelling the dialog
    ''' does nothing.
    ''' </summary>
    Private Sub Label_Note_DGM_A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Note_DGM_A.Click

        If (bRead_ONLY_Mode = True) Then Exit Sub
        Dim newForm As Audit_Print

        Dim strSaveName As String
        ' Clean_Input_Strings runs before the dialog, so the input strings are cleaned before
        ' Assemble_String reads them.
        Call Clean_Input_Strings()

        dlgSaveFile.AddExtension = True
        dlgSaveFile.DefaultExt = "._5K_Audit.bmp"
        dlgSaveFile.FileName = ""
        dlgSaveFile.InitialDirectory = Gs_Working_Path_Name
        dlgSaveFile.Filter = "Profiles (*._5K_Audit.bmp)|*._5K_Audit.bmp"

        If (dlgSaveFile.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            strSaveName = dlgSaveFile.FileName

            Gs_Str_2_Print = (Assemble_String(strSaveName))
            ' The folder of the chosen file becomes the starting folder for the next save dialog.
            Gs_Working_Path_Name = GetPathName(strSaveName)
            newForm = New Audit_Print
            newForm.StartPosition = FormStartPosition.CenterScreen
            newForm.ShowDialog()
            newForm.Dispose()
        End If

    End Sub


    ''' <summary>
    ''' Unlike the handlers for buttons 2 and 3, this one calls Set_Vales_2_DGM_Audit on both check
    ''' and uncheck, so it also runs when another button takes the selection.
    ''' </summary>
    Private Sub RadioButton_Enable_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Enable_1.CheckedChanged
        If (RadioButton_Enable_1.Checked = True) Then Call DGM_Init_1()
        Call Set_Vales_2_DGM_Audit()

    End Sub

    Private Sub RadioButton_Enable_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Enable_2.CheckedChanged
        If (RadioButton_Enable_2.Checked = True) Then
            Panel_DGM_B2.Enabled = True
            Call DGM_Init_2()
            Call Set_Vales_2_DGM_Audit()
        End If
    End Sub

    Private Sub RadioButton_Enable_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Enable_3.CheckedChanged
        If (RadioButton_Enable_3.Checked = True) Then
            Panel_DGM_B3.Enabled = True
            Call DGM_Init_3()
            Call Set_Vales_2_DGM_Audit()
        End If
    End Sub

    ''' <summary>
    ''' Computes the target Delta H for the selected panel's target flow and stores it in
    ''' Gi_Del_H_To_Get_To. A pending stop is consumed first, even on an "INIT" call, and the target
    ''' is left as Stop_Everything set it.
    ''' </summary>
    Public Sub Delta_H_Abs_Flow_Control(ByVal sWhat2Do As String)

        Dim fFlow As Double
        Dim AvgDeltaP_Abs As Double
        Dim DeltaH0 As Double
        If (b_Stop_Flow_Flag = True) Then
            b_Stop_Flow_Flag = False
            DeltaH0 = 0
            Exit Sub
        End If
        If (sWhat2Do = "INIT") Then
            Exit Sub
        End If
        ' A blank or non-numeric target flow on the selected panel leaves the method with the
        ' previous target unchanged.
        Try
            If (RadioButton_Enable_1.Checked = True) Then fFlow = TextBox_Target_Flowrate1.Text
            If (RadioButton_Enable_2.Checked = True) Then fFlow = TextBox_Target_Flowrate2.Text
            If (RadioButton_Enable_3.Checked = True) Then fFlow = TextBox_Target_Flowrate3.Text
        Catch ex As Exception
            Exit Sub
        End Try
        ' In metric mode the flow is converted with Conv_L2CF, because the formula below is worked
        ' in the English units its constants expect.
        If (RadioButton_DGM_Use_Metric.Checked = True) Then
            fFlow = Conv_L2CF(fFlow)
        Else

        End If
        AvgDeltaP_Abs = Get_Delta_H_Abs_Average()
        ' Pressures are converted with Conv_mm2in, and the flow enters squared. The 459.67 added
        ' to the Fahrenheit DGM temperature makes the divisor an absolute (Rankine) temperature.
        ' The result is converted back to millimetres on the next line.
        DeltaH0 = Conv_mm2in(AvgDeltaP_Abs) * Conv_mm2in(Gd_Baro) * fFlow * fFlow / (0.0319 * (Conv_C2F(Gd_TC_DGM) + 459.67))
        DeltaH0 = Conv_in2mm(DeltaH0)

        ' Adding 0.5 before Int rounds halves upward, where CInt alone would round them to even.
        ' For example, 12.5 becomes 13.0 and then 13.
        Gi_Del_H_To_Get_To = Int(DeltaH0 + 0.5)

    End Sub
    ''' <summary>
    ''' Sets b_Stop_Flow_Flag and zeroes both trackbars, their PWM values and the Delta H target.
    ''' The next Delta_H_Abs_Flow_Control call clears the flag and returns without recomputing, so
    ''' the target stays 0.
    ''' </summary>
    Public Sub Stop_Everything()
        b_Stop_Flow_Flag = True
        TrackBar_Main.Value = 0 : Gi_PWM_Main_Audit = 0
        TrackBar_Bypass.Value = 0 : Gi_PWM_Bypass_Audit = 0
        Gi_Del_H_To_Get_To = 0

    End Sub

    ''' <summary>
    ''' Ignored in read-only mode. Otherwise it turns on the chiller and fills panel 1 with a preset
    ''' WTM gamma, test volume and target flow. The numbers are written to Text by implicit
    ''' conversion, so their decimal separator follows the current culture.
    ''' </summary>
    Private Sub Label_1_B1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_1_B1.Click

        If (bRead_ONLY_Mode = True) Then Exit Sub
        CheckBox_Use_Chiller.Checked = True
        TextBox_WTM_Gamma1.Text = 1
        TextBox_Vol2Test1.Text = 3.53
        TextBox_Target_Flowrate1.Text = 0.883
    End Sub


End Class
