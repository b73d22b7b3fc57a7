' Computes a fixed chain of stack-gas quantities in Cal and publishes each one as a formatted
' global string, ending with a target delta H. Each step reads fields written by earlier steps, so
' this order must be kept: wet molecular weight, absolute pressure, viscosity, Cunningham factor,
' D50LL, D50T, Qs, Nre, then Qiv_1 and Qiv_2. A step inside Try that throws sets its string to
' "-?-". Except for D50LL, which zeroes its field, such a step leaves its field at the value from
' the previous Cal call on this instance, or zero on the first call.
#Region "Imports"
Imports System.Math
#End Region

Public Class Del_H_Target_201a_Equations
    ''' <summary>
    ''' Held at class level and read by the Cunningham, Qs, Nre and both Qiv steps, so if Viscosity
    ''' throws, those steps reuse the value from the last successful call.
    ''' </summary>
    Dim d_Viscosity As Double
    Dim d_201a_Md As Double						                'Molecular Weight of dry gas
    Dim d_201a_Mw As Double						                'Molecular Weight of wet gas
    Dim d_201a_Ps As Double						                'PsENGLISH constant
    Dim d_201a_us As Double						                'Absolute Viscosity (Poise)
    Dim d_201a_Vs As Double						                'Stack Velocity
    Dim d_201a_Cunningham As Double				                'Cunningham
    Dim d_201a_D50 As Double					                'D50
    Dim d_201a_D50LL As Double					                'D50LL
    Dim d_201a_D50T As Double					                'D50T
    Dim d_201a_Qs As Double						                'Qs (cfm)
    Dim d_201a_Nre As Double					                'Non-Dimensional Reynold's Number
    ''' <summary>
    ''' Flows from Qiv_1 and Qiv_2; for types other than PM10, Cal picks between them by Nre.
    ''' </summary>
    Dim d_201a_iv1 As Double
    Dim d_201a_iv2 As Double
    ''' <summary>
    ''' Target delta H from the last call whose F13 step did not throw.
    ''' </summary>
    Dim d_201a_dH As Double


    Public Sub Cal(ByVal sPro_201A_PM_Type As String, ByVal d_MWdry As Double, ByVal d_Bws As Double, ByVal d_P_Bar As Double, _
                   ByVal d_Pg_Static As Double, ByVal d_Stack_Temp_R As Double, ByVal d_Meter_Temp_R As Double, ByVal d_O2Dry As Double, _
                   ByVal d_Delta_H_Abs As Double)

        Dim d_Moisture_Content As Double

        ' Bws as a percentage, e.g. 0.10 becomes 10; Md_Wet scales it by 0.18, so the water term
        ' equals 18 times Bws.
        d_Moisture_Content = d_Bws * 100
        '------ F1 - Molecular Weight Wet Equation ---------------------------------------------------------------------------------
        d_201a_Mw = Md_Wet(d_MWdry, d_Bws, d_Moisture_Content)
        Gs_201a_Mw = Format4Two(d_201a_Mw)

        '------ F2 - Pressure Absolute Stack Equation ------------------------------------------------------------------------------
        d_201a_Ps = Abs_Stack_Pressure(d_P_Bar, d_Pg_Static)
        ' Scales dry O2 to a wet basis for Viscosity, e.g. 20.9 with Bws 0.10 gives 0.90 × 20.9 =
        ' 18.81.
        Dim d_O2Wet As Double = (1 - d_Bws) * d_O2Dry

        'Note in output Label display PsMM = Ps(IN) * ConvIn2mm
        If Gb_English_Unit Then
            Gs_201a_Ps = Format4Two(d_201a_Ps)
        Else
            Gs_201a_Ps = Format4One(Conv_in2mm(d_201a_Ps))
        End If

        '------ F3 - Absolute Viscosity Equation -------------------------------------------------------------------------------
        Try
            d_Viscosity = Viscosity(d_Stack_Temp_R, d_O2Wet, d_Bws)
            Gs_201a_us = Format4Two(d_Viscosity)
        Catch ex As Exception
            Gs_201a_us = "-?-"
        End Try

        '------ F5 - Cunningham's Equation ------------------------------------------------------------------------------------
        Try
            ' The 2.5 passed as the D50 argument is fixed here, and both Qiv steps use the same
            ' value.
            d_201a_Cunningham = Cunningham(d_Viscosity, d_201a_Ps, 2.5, d_Stack_Temp_R, d_201a_Mw)
            Gs_201a_Cunningham = Format4Four(d_201a_Cunningham)
        Catch ex As Exception
            Gs_201a_Cunningham = "-?-"
        End Try

        '------ F6 - D50LL Equation ----------------------------------------------------------------------------------------
        Try
            d_201a_D50 = D50LL(d_201a_Cunningham, d_201a_Mw, d_201a_Ps, d_Stack_Temp_R)
            Gs_201a_D50LL = Format4Four(d_201a_D50)
        Catch ex As Exception
            Gs_201a_D50LL = "-?-"
            ' Zeroing D50 makes the F7 guard skip D50T, so d_201a_D50T and Gs_201a_D50T are marked
            ' as unavailable for this Cal call.
            d_201a_D50 = 0
        End Try

        '------ F7 - D50T Equation ------------------------------------------------------------------------------------------
        Try
            ' NaN also fails this test, so a non-positive or NaN D50 leads to the NaN branch.
            If d_201a_D50 > 0 Then
                d_201a_D50T = D50T(d_201a_D50)
                Gs_201a_D50T = Format4Four(d_201a_D50T)
            Else
                d_201a_D50T = Double.NaN
                Gs_201a_D50T = "-?-"
            End If
        Catch ex As Exception
            Gs_201a_D50T = "-?-"
        End Try

        '------ F9 - Qs (cfm) Equation -----------------------------------------------------------------------------------------------
        Try
            ' Qs depends on D50T, which is NaN whenever the F7 guard skipped it.
            d_201a_Qs = Qs(d_Viscosity, d_Stack_Temp_R, d_201a_Mw, d_201a_Ps, d_201a_D50T)
            Gs_201a_Qs = Format4Five(d_201a_Qs)
        Catch ex As Exception
            Gs_201a_Qs = "-?-"
        End Try

        '------ F10 - Reynolds Number ------------------------------------------------------------------------------------------
        Try
            ' The arithmetic does not throw on a zero or NaN Qs or viscosity; the result becomes
            ' Infinity or NaN instead of reaching the Catch.
            d_201a_Nre = Nre(d_201a_Ps, d_201a_Mw, d_Stack_Temp_R, d_201a_Qs, d_Viscosity)
            Gs_201a_Nre = Format4One(d_201a_Nre)
        Catch ex As Exception
            Gs_201a_Nre = "-?-"
        End Try

        '------ F11 - Qiv (cfm) for Reynolds Number < 3162 ---------------------------------------------------------------------------------------------
        Try
            d_201a_iv1 = Qiv_1(d_Viscosity, d_201a_Cunningham, d_201a_Ps, d_201a_Mw, d_Stack_Temp_R, 2.5)
            Gs_201a_iv1 = Format4Four(d_201a_iv1)
        Catch ex As Exception
            Gs_201a_iv1 = "-?-"
        End Try

        '------ F12 - Qiv (cfm) for Reynolds Number > 3162 ----------------------------------------------------------------------------------------------
        Try
            d_201a_iv2 = Qiv_2(d_Viscosity, d_201a_Cunningham, d_201a_Ps, d_201a_Mw, d_Stack_Temp_R, 2.5)
            Gs_201a_iv2 = Format4Four(d_201a_iv2)
        Catch ex As Exception
            Gs_201a_iv2 = "-?-"
        End Try

        ' Only the string PM10 uses Qs; every other type takes one of the Qiv flows.
        If sPro_201A_PM_Type = "PM10" Then
            Gd_201a_Qs_Used = d_201a_Qs
        Else
            ' A NaN Nre, which follows from a NaN Qs, compares false here and so selects Qiv_2;
            ' exactly 3162 also selects Qiv_2.
            If d_201a_Nre < 3162 Then
                Gd_201a_Qs_Used = d_201a_iv1
            Else
                Gd_201a_Qs_Used = d_201a_iv2
            End If
        End If

        '------ F13 - Delta_H (target) ---------------------------------------------------------------------------------------------------------------
        Try
            d_201a_dH = Delta_H_Target(Gd_201a_Qs_Used, d_Bws, d_201a_Ps, d_Stack_Temp_R, d_Meter_Temp_R, d_MWdry, d_Delta_H_Abs, d_P_Bar)
            ' If Delta_H_Target throws, the empty Catch leaves both d_201a_dH and the target
            ' string at their earlier values.
            Gs_201a_Target_dH_in_inches = Format4Three(d_201a_dH)
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Example: dry weight 29.0, Bws 0.10 and moisture 10 give 29.0 × 0.90 + 0.18 × 10 = 26.1 + 1.8
    ''' = 27.9.
    ''' </summary>
    Private Function Md_Wet(ByVal d_Md_Dry As Double, ByVal d_Bws As Double, ByVal d_Moisture_Content As Double) As Double
        'EPA English Molecular Weight of Wet X100 Equation in English Units
        Return (d_Md_Dry * (1 - d_Bws)) + (0.18 * d_Moisture_Content)
    End Function
    ''' <summary>
    ''' Static pressure is divided by 13.6 before adding, e.g. barometric 29.92 and static 13.6 give
    ''' 29.92 + 1 = 30.92.
    ''' </summary>
    Public Function Abs_Stack_Pressure(ByVal d_P_Bar As Double, ByVal d_Pg_Static As Double) As Double
        'EPA English Absolute Stack Pressure
        Return (d_P_Bar + d_Pg_Static / 13.6)
    End Function

    ''' <summary>
    ''' A stack temperature of zero makes the inverse-square term Infinity instead of throwing, so
    ''' the Catch in Cal does not see it.
    ''' </summary>
    Public Function Viscosity(ByVal d_Stack_Temp_R As Double, ByVal d_O2Wet As Double, ByVal d_Bws As Double) As Double

        ' EPA 201A English Equation
        Return (-150.3162 + (13.4622 * d_Stack_Temp_R ^ 0.5) + (3861530 * d_Stack_Temp_R ^ -2) + _
            (0.591123 * d_O2Wet) - (91.9723 * d_Bws) + (0.0000151761 * d_Bws * d_Stack_Temp_R ^ 2))
    End Function

    Public Function Cunningham(ByVal d_Viscosity As Double, ByVal d_Abs_Stack_Pressure As Double, ByVal _
        d_D50 As Double, ByVal d_Stack_Temp_R As Double, ByVal d_Md_Wet As Double) As Double

        ' Rises above 1 as viscosity grows or as pressure and D50 fall; a zero pressure or D50
        ' gives Infinity.
        Return 1 + 0.0057193 * d_Viscosity / (d_Abs_Stack_Pressure * d_D50) * (d_Stack_Temp_R / d_Md_Wet) ^ 0.5
    End Function

    Public Function D50LL(ByVal d_Cunningham As Double, ByVal d_Md_Wet As Double, ByVal d_Ps_ENGLISH As Double, ByVal d_Stack_Temp_R As Double) As Double
        ' Raises the Cunningham factor to 0.3007 and the ratio of molecular weight times pressure
        ' to temperature to 0.1993, then scales the product by 9.507.
        Return 9.507 * d_Cunningham ^ 0.3007 * (d_Md_Wet * d_Ps_ENGLISH / d_Stack_Temp_R) ^ 0.1993
    End Function

    Public Function D50T(ByVal d_D50LL As Double) As Double
        ' Midpoint of 11 and D50LL, e.g. D50LL 9.5 gives (11 + 9.5) / 2 = 10.25.
        Return (11 + d_D50LL) / 2
    End Function

    Public Function Qs(ByVal d_Viscosity As Double, ByVal d_Stack_Temp_R As Double, ByVal d_Md_Wet As Double, ByVal d_Ps_ENGLISH As Double, ByVal d_D50T As Double) As Double
        ' Uses the reciprocal of D50T, so a larger D50T gives a smaller Qs, and a NaN D50T from
        ' Cal's guard makes Qs NaN.
        Return (0.07296 * d_Viscosity * (d_Stack_Temp_R / d_Md_Wet / d_Ps_ENGLISH) ^ 0.2949 * (1 / d_D50T) ^ 1.4102)
    End Function

    Public Function Nre(ByVal d_Ps_ENGLISH As Double, ByVal d_Md_Wet As Double, ByVal d_Stack_Temp_R As Double, ByVal d_Qs As Double, ByVal d_Viscosity As Double) As Double
        ' Proportional to Qs and inversely proportional to viscosity and stack temperature; Cal
        ' compares the result with 3162.
        Return 864000 * d_Ps_ENGLISH * d_Md_Wet / d_Stack_Temp_R * d_Qs / d_Viscosity
    End Function

    Public Function Qiv_1(ByVal d_Viscosity As Double, ByVal d_Cunningham As Double, ByVal d_Ps_ENGLISH As Double, ByVal d_Md_Wet As Double, ByVal d_Stack_Temp_R As Double, ByVal d_D50 As Double) As Double
        ' Takes the same inputs as Qiv_2 with different constants and exponents; Cal uses this one
        ' when Nre is below 3162.
        Return (0.0060639 * (d_Viscosity / d_Cunningham ^ 0.4242) * (d_Ps_ENGLISH * d_Md_Wet / d_Stack_Temp_R) ^ -0.5759 * (1 / d_D50) ^ 0.8481)
    End Function

    Public Function Qiv_2(ByVal d_Viscosity As Double, ByVal d_Cunningham As Double, ByVal d_Ps_ENGLISH As Double, ByVal d_Md_Wet As Double, ByVal d_Stack_Temp_R As Double, ByVal d_D50 As Double) As Double
        Return (0.007657 * (d_Viscosity / d_Cunningham ^ 0.6205) * (d_Ps_ENGLISH * d_Md_Wet / d_Stack_Temp_R) ^ -0.3795 * (1 / d_D50) ^ 1.241)
    End Function

    ''' <summary>
    ''' The parameters have no As clause, so they are Object, and the arithmetic below is resolved
    ''' at run time on the Doubles that Cal passes.
    ''' </summary>
    Public Function Delta_H_Target(ByVal d_Qs_Used, _
     ByVal d_Bws, _
     ByVal d_Ps_ENGLISH, _
     ByVal d_Stack_Temp_R, _
     ByVal d_Meter_Temp_R, _
     ByVal d_Md_Dry, _
     ByVal d_Delta_H_Abs, _
     ByVal d_Pbar) As Double

        ' Squares the product of flow, (1 - Bws) and Ps over stack temperature, then multiplies by
        ' 1.083 times meter temperature, dry weight and absolute delta H, divided by barometric
        ' pressure.
        Return ((d_Qs_Used) * (1 - d_Bws) * _
         (d_Ps_ENGLISH) / d_Stack_Temp_R) ^ 2 * _
  (1.083 * (d_Meter_Temp_R) * (d_Md_Dry) * d_Delta_H_Abs / (d_Pbar))


    End Function

End Class
