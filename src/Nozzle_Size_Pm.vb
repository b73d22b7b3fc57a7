''' <summary>
''' Shows the barometric pressure and the average of five calibrated delta-H readings in the chosen
''' units, and computes the nozzle Pm from them as Pb plus delta-H divided by 13.6, which converts a
''' water column to mercury. The timer keeps Pb current, Cal_Pm fills the Pm box, and Accept writes
''' that box back into the run profile.
''' </summary>
Public Class Nozzle_Size_Pm
    Private Sub Nozzle_Size_Pm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dr As Double = 0

        Call Load_All_Cal_Values_From_String(Gs_Cal_String)
        ' Each reading is split into a high part scaled by 10000 plus a low part, then divided by
        ' 100000; for example, high 1 and low 2345 give 0.12345. The five results are summed here
        ' and divided by 5 below.
        dr = dr + ((Val(Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_ABS_H_1) * 10000) + Val(Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_ABS_L_1))) / 100000)
        dr = dr + ((Val(Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_ABS_H_2) * 10000) + Val(Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_ABS_L_2))) / 100000)
        dr = dr + ((Val(Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_ABS_H_3) * 10000) + Val(Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_ABS_L_3))) / 100000)
        dr = dr + ((Val(Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_ABS_H_4) * 10000) + Val(Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_ABS_L_4))) / 100000)
        dr = dr + ((Val(Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_ABS_H_5) * 10000) + Val(Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_ABS_L_5))) / 100000)
        If Gb_English_Unit = True Then
            Label_Pb_Units.Text = "inHg"
            Label_Del_H_abs_Units.Text = "inH2O"
            Label_Ps_Units.Text = "inHg"
            Label_Del_H_abs.Text = Format4Four(Conv_mm2in(dr / 5))
        Else
            Label_Pb_Units.Text = "mmHg"
            Label_Del_H_abs_Units.Text = "mmH2O"
            Label_Ps_Units.Text = "mmHg"
            Label_Del_H_abs.Text = Format4Three(dr / 5)
        End If

        If Gb_English_Unit = True Then
            TextBox_Pm.Text = Gs_Run_Profile(PRO_NOZZLE_PM)
        Else
            ' Metric Pm is rounded to the nearest whole number by adding 0.5 and truncating, so
            ' 759.6 becomes 760.
            TextBox_Pm.Text = Int(Val(Val(Gs_Run_Profile(PRO_NOZZLE_PM)) + 0.5))
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If Gb_English_Unit = True Then
            Label_Pb.Text = Format4Two(Conv_mm2in(Gd_Baro))
        Else
            Label_Pb.Text = Format4One(Gd_Baro)
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Call Cal_Pm()
    End Sub

    Private Sub Button_Accept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Accept.Click
        PictureBox_Checked.BackgroundImage = My.Resources.Checked
        If Gb_English_Unit = True Then
            TextBox_Pm.Text = Format4Two(TextBox_Pm.Text)
        End If
        Gs_Run_Profile(PRO_NOZZLE_PM) = TextBox_Pm.Text
        Gi_Nozzle_Screen_Status = 4
    End Sub

    Private Sub Button_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Exit.Click
        Gb_Nozzle_Screen_Update_Pm = True
        ' Closed before it is disposed: under Mono a modal dialog that only disposes itself leaves its owner disabled.
        Me.Close() : Me.Dispose()
    End Sub

    Public Sub Cal_Pm()
        If Gb_English_Unit = True Then
            ' The label texts are converted to numbers for the arithmetic; with Pb 30 and delta-H
            ' 13.6, Pm is 31.00.
            TextBox_Pm.Text = Format4Two(Label_Pb.Text + Label_Del_H_abs.Text / 13.6)
        Else
            ' With Pb 760 and delta-H 27.2, this gives 762.
            TextBox_Pm.Text = Int(Val(Label_Pb.Text + Label_Del_H_abs.Text / 13.6 + 0.5))
        End If
    End Sub
End Class
