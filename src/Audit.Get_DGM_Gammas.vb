' After loading calibration values from the shared string, joins a high and low calibration part
' into one gamma and stores it in three slots.
Partial Public Class Audit
    Inherits System.Windows.Forms.Form


    Private Sub Get_DGM_Gammas()

        Load_All_Cal_Values_From_String(Gs_Cal_String)

        ' High part counts 10000 units of the low part, scaled down by 100000; for example high 1
        ' and low 2345 give 12345 / 100000 = 0.12345.
        d_DGM_Gamma(1) = (Gi_Calibration_Val_(Gi_CAL_DGM_GAMMA_H) * 10000 + Gi_Calibration_Val_(Gi_CAL_DGM_GAMMA_L)) / 100000
        d_DGM_Gamma(2) = (Gi_Calibration_Val_(Gi_CAL_DGM_GAMMA_H) * 10000 + Gi_Calibration_Val_(Gi_CAL_DGM_GAMMA_L)) / 100000
        d_DGM_Gamma(3) = (Gi_Calibration_Val_(Gi_CAL_DGM_GAMMA_H) * 10000 + Gi_Calibration_Val_(Gi_CAL_DGM_GAMMA_L)) / 100000

    End Sub
End Class
