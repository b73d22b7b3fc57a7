' Checks every entry on the calibration form before it is used, in a fixed order: the thermocouple
' grid, barometric pressure, the Delta_P, Delta_H and vacuum gauge settings, the DGM cm^3/pause
' value and the eleven thermocouple calibration points. Each check reads a text box through Val
' and tests it against a range or against the neighbouring settings of the same gauge. On the
' first failure it shows a message box and returns False without looking at anything further.
' Validate_ returns True only after every check passes. Along the way it trims the DGM cm^3/pause
' and Del_H_Abs boxes in place, so callers see the trimmed text afterwards.
Option Explicit On

Imports System.IO.Ports

Imports WelteTra.Constants
Imports WelteTra.VariableArrays._MainForm
Imports WelteTra.Shared
Imports WelteTra._Public.ControlArrayUtils
Imports _Public.Forms
'~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~


Partial Public Class Calibrations
    Inherits Form

    '~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~
    'This routine validates the data in each text box.
    '~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~
    Public Function Validate_() As Boolean
        ' Value is reused as scratch by every check in turn; each Try overwrites it before its
        ' range test reads it.
        Dim Value As Double
        Dim k As Integer

        ' Filled before the grid loop so that TCs_Label(i), for channel i from 1 to 8, can name
        ' the failing channel in the message.
        TCs_Label = getControlArray(Me, "Label_TC_", "")
        '~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~

        For i = 1 To 8
            ' mButtons is walked as eight channels of eleven items, numbered from 1. Channel i,
            ' item j sits at (i - 1) * 11 + j, so channel 2, item 3 is mButtons(14) and the last
            ' item is mButtons(88).
            For j = 1 To 11
                Try
                    ' Val reads the leading number of the text and gives 0 for blank text, and
                    ' CInt rounds that to an Integer, which throws when the value lies beyond the
                    ' Integer range. Any exception here stops validation at that channel and item.
                    Value = CInt(Val(mButtons((i - 1) * 11 + j).Text))
                Catch ex As Exception
                    MsgBox("Thermocouples Error: Channel '" & TCs_Label(i).Text & "', Item # " & j)
                    Validate_ = False
                    Exit Function
                End Try
            Next
        Next

        '~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~
        ' Barometric Pressure Variables
        '~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~
        Try
            Value = Val(TextBox_Baro_ADC.Text)
        Catch ex As Exception
            MsgBox("Barometric Pressure: ADC value is not a number.")
            Validate_ = False
            Exit Function
        End Try
        ' Accepted readings run from 1000 to 8192 inclusive, so 999 is rejected by the Value <
        ' 1000 test.
        If Value > 8192 Or Value < 1000 Then
            MsgBox("Barometric Pressure: ADC value is out of range (999-8192)")
            Validate_ = False
            Exit Function
        End If

        Try
            Value = Val(TextBox_Baro_mmHg.Text)
        Catch ex As Exception
            MsgBox("Barometric Pressure: Baro_mmHg value is not a number.")
            Validate_ = False
            Exit Function
        End Try
        ' Accepted barometric readings run from 350 to 800 mmHg inclusive, and both ends pass.
        If Value < 350 Or Value > 800 Then
            MsgBox("Barometric Pressure: Baro_mmHg value is out of range (350-800)")
            Validate_ = False
            Exit Function
        End If

        '~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~
        ' DELTA_P_GAUGE Variables
        '~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~
        ' ADC Value First
        Try
            ' All three Delta_P ADC readings share the 10 to 8192 range. Each is checked alone
            ' before the order test below compares them.
            Value = Val(TextBox_DeltaP_Hi_ADC.Text)
        Catch ex As Exception
            MsgBox("Delta_P: Pos_ADC value is not a number.")
            Validate_ = False
            Exit Function
        End Try
        If Value > 8192 Or Value < 10 Then
            MsgBox("Delta_P: Pos_ADC value is out of range. (10-8192)")
            Validate_ = False
            Exit Function
        End If

        Try
            Value = Val(TextBox_DeltaP_Zero_ADC.Text)
        Catch ex As Exception
            MsgBox("Delta_P: Zero_ADC value is not a number.")
            Validate_ = False
            Exit Function
        End Try
        If Value > 8192 Or Value < 10 Then
            MsgBox("Delta_P: Zero_ADC value is out of range. (10-8192)")
            Validate_ = False
            Exit Function
        End If


        Try
            Value = Val(TextBox_DeltaP_Lo_ADC.Text)
        Catch ex As Exception
            MsgBox("Delta_P: Neg_ADC value is not a number.")
            Validate_ = False
            Exit Function
        End Try
        If Value > 8192 Or Value < 10 Then
            MsgBox("Delta_P: Neg_ADC value is out of range. (10-8192)")
            Validate_ = False
            Exit Function
        End If

        Try
            ' The three ADC points must run Lo <= Zero <= Hi, and equal neighbours pass. For
            ' example Lo 2000, Zero 4096, Hi 6000 passes, while Lo 4100 with Zero 4096 stops here.
            ' The boxes are re-read with Val rather than taken from Value, which now holds only
            ' the Lo reading.
            If Val(TextBox_DeltaP_Lo_ADC.Text) > Val(TextBox_DeltaP_Zero_ADC.Text) Then
                MsgBox("Delta_P: ADC Value are not in correct order.")
                Validate_ = False
                Exit Function
            End If
            If Val(TextBox_DeltaP_Zero_ADC.Text) > Val(TextBox_DeltaP_Hi_ADC.Text) Then
                MsgBox("Delta_P: ADC Value are not in correct order.")
                Validate_ = False
                Exit Function
            End If
        Catch ex As Exception
            MsgBox("Delta_P: One of the ADC value is NOT a number.")
            Validate_ = False
            Exit Function
        End Try

        ' mmH20 Value 
        '~~~~~~~~~~~
        Try
            ' The Hi pressure setting is accepted from 5 to 130 inclusive.
            Value = Val(TextBox_DeltaP_Hi_cmH2O.Text)
        Catch ex As Exception
            MsgBox("Delta_P: Pos_mmH20 value is not a number.")
            Validate_ = False
            Exit Function
        End Try
        If Value > 130 Or Value < 5 Then
            MsgBox("Delta_P: Pos_mmH20 value is out of range. (5-130 mmH20)")
            Validate_ = False
            Exit Function
        End If

        Try
            Value = Val(TextBox_DeltaP_Zero_cmH2O.Text)
        Catch ex As Exception
            MsgBox("Delta_P: Zero_mmH20 value is not a number.")
            Validate_ = False
            Exit Function
        End Try
        ' Only an upper limit applies to the Zero pressure setting: 5 passes, 5.1 fails, and zero
        ' or negative values are not rejected here.
        If Value > 5 Then
            MsgBox("Delta_P: Zero_mmH20 value is out of range. ( less than 5 mmH20)")
            Validate_ = False
            Exit Function
        End If


        Try
            ' The Lo pressure setting is accepted from 5 to 125 inclusive, entered as a positive
            ' number like Hi.
            Value = Val(TextBox_DeltaP_Lo_cmH2O.Text)
        Catch ex As Exception
            MsgBox("Delta_P: Neg_mmH20 value is not a number.")
            Validate_ = False
            Exit Function
        End Try
        If Value > 125 Or Value < 5 Then
            MsgBox("Delta_P: Neg_mmH20 value is out of range. (5-125 mmH20)")
            Validate_ = False
            Exit Function
        End If

        Try
            ' Unlike the ADC order test, Lo is compared here as a positive figure: it must be at
            ' least Zero, and Zero must be at most Hi.
            If Val(TextBox_DeltaP_Lo_cmH2O.Text) < Val(TextBox_DeltaP_Zero_cmH2O.Text) Then
                MsgBox("Delta_P: mmH20 Value are not in correct order.")
                Validate_ = False
                Exit Function
            End If
            If Val(TextBox_DeltaP_Zero_cmH2O.Text) > Val(TextBox_DeltaP_Hi_cmH2O.Text) Then
                MsgBox("Delta_P: mmH20 Value are not in correct order.")
                Validate_ = False
                Exit Function
            End If
        Catch ex As Exception
            MsgBox("Delta_P: One of the mmH20 value is NOT a number.")
            Validate_ = False
            Exit Function
        End Try

        '~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~
        ' DELTA_H_GAUGE Variables
        '~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~

        ' ADC Value First
        Try
            ' Delta_H is checked the same way as Delta_P but with only a Hi and a Zero point, and
            ' each ADC reading is again limited to 10 to 8192.
            Value = Val(TextBox_DeltaH_Hi_ADC.Text)
        Catch ex As Exception
            MsgBox("Delta_H: Hi_ADC value is not a number.")
            Validate_ = False
            Exit Function
        End Try
        If Value > 8192 Or Value < 10 Then
            MsgBox("Delta_H: Hi_ADC value is out of range. (10-8192)")
            Validate_ = False
            Exit Function
        End If

        Try
            Value = Val(TextBox_DeltaH_Zero_ADC.Text)
        Catch ex As Exception
            MsgBox("Delta_H: Zero_ADC value is not a number.")
            Validate_ = False
            Exit Function
        End Try
        If Value > 8192 Or Value < 10 Then
            MsgBox("Delta_H: Zero_ADC value is out of range. (10-8192)")
            Validate_ = False
            Exit Function
        End If

        ' Zero ADC may equal Hi ADC but not exceed it.
        If Val(TextBox_DeltaH_Zero_ADC.Text) > Val(TextBox_DeltaH_Hi_ADC.Text) Then
            MsgBox("Delta_H: ADC values are out of order!")
            Validate_ = False
            Exit Function
        End If

        ' mmH20 Value
        Try
            Value = Val(TextBox_DeltaH_Hi_cmH2O.Text)
        Catch ex As Exception
            MsgBox("Delta_H: Hi_mmH20 value is not a number.")
            Validate_ = False
            Exit Function
        End Try
        ' The Hi setting is accepted from 10 to 150 inclusive, so 9.5 is rejected.
        If Value > 150 Or Value < 10 Then
            MsgBox("Delta_H: Hi_mmH20 value is out of range. (0-150 mmH2O)")
            Validate_ = False
            Exit Function
        End If

        Try
            Value = Val(TextBox_DeltaH_Zero_cmH2O.Text)
        Catch ex As Exception
            MsgBox("Delta_H: ZERO_mmH20 value is not a number.")
            Validate_ = False
            Exit Function
        End Try
        ' The Zero setting is accepted from 0 to 150, and the test below also keeps it from
        ' sitting above Hi.
        If Value > 150 Or Value < 0 Then
            MsgBox("Delta_H: ZERO_mmH20 value is out of range. (0-150 mmH2O)")
            Validate_ = False
            Exit Function
        End If


        ' Equal Zero and Hi settings pass; only a Zero strictly above Hi is rejected.
        If Val(TextBox_DeltaH_Zero_cmH2O.Text) > Val(TextBox_DeltaH_Hi_cmH2O.Text) Then
            MsgBox("Delta_H: mmH20 values are out of order!")
            Validate_ = False
            Exit Function
        End If

        '~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~
        ' VACUUM Variables
        '~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~

        ' ADC Value First
        Try
            ' The vacuum Hi ADC uses the 10 to 8192 range, while the Zero ADC below may go down to
            ' 0.
            Value = Val(TextBox_Vac_Hi_ADC.Text)
        Catch ex As Exception
            MsgBox("Vacuum: Hi_ADC value is not a number.")
            Validate_ = False
            Exit Function
        End Try
        If Value > 8192 Or Value < 10 Then
            MsgBox("Vacuum: Hi_ADC value is out of range. (10-8192)")
            Validate_ = False
            Exit Function
        End If

        Try
            Value = Val(TextBox_Vac_Zero_ADC.Text)
        Catch ex As Exception
            MsgBox("Vacuum: Zero_ADC value is not a number.")
            Validate_ = False
            Exit Function
        End Try
        If Value > 8192 Or Value < 0 Then
            MsgBox("Vacuum: Zero_ADC value is out of range. (0-8192)")
            Validate_ = False
            Exit Function
        End If

        ' Zero ADC may equal Hi ADC but not exceed it.
        If Val(TextBox_Vac_Zero_ADC.Text) > Val(TextBox_Vac_Hi_ADC.Text) Then
            MsgBox("Vacuum: ADC values are out of order!")
            Validate_ = False
            Exit Function
        End If


        ' mmHg Value
        Try
            Value = Val(TextBox_Vac_Hi_mmHg.Text)
        Catch ex As Exception
            MsgBox("Vacuum: Hi_mmHg value is not a number.")
            Validate_ = False
            Exit Function
        End Try
        ' Hi mmHg must be at least 10 here. The tighter upper limit of 900 is applied further
        ' down, so overall Hi mmHg is accepted from 10 to 900.
        If Value > 8192 Or Value < 10 Then
            MsgBox("Vacuum: Hi_mmHg value is out of range. (10-8192)")
            Validate_ = False
            Exit Function
        End If

        Try
            Value = Val(TextBox_Vac_Zero_mmHg.Text)
        Catch ex As Exception
            MsgBox("Vacuum: Zero_ADC value is not a number.")
            Validate_ = False
            Exit Function
        End Try
        ' Zero mmHg passes from 0 to 999 here, but the later check cuts the upper end to 500, so
        ' overall it is accepted from 0 to 500.
        If Value > 999 Or Value < 0 Then
            MsgBox("Vacuum: Zero_ADC value is out of range. (0-999)")
            Validate_ = False
            Exit Function
        End If

        ' Order is tested on the raw mmHg boxes before their final limits are applied, so an entry
        ' can pass here and still fail below.
        If Val(TextBox_Vac_Zero_mmHg.Text) > Val(TextBox_Vac_Hi_mmHg.Text) Then
            MsgBox("Vacuum: mmHg values are out of order!")
            Validate_ = False
            Exit Function
        End If

        ' Validate Vacuum Zero Value
        If TextBox_Vac_Zero_ADC.Text = "" Then
            ' A blank Zero ADC box reaches this point because Val gives 0, and 0 lies inside the
            ' Zero ADC range checked above.
            MsgBox("The Value for the Vacuum_Zero cannot be blank.")
            Validate_ = False
            Exit Function
        End If
        Try
            ' Re-reads Zero mmHg for its final limits and overwrites Value. 500 itself passes and
            ' 500.5 fails.
            Value = Val(TextBox_Vac_Zero_mmHg.Text)
        Catch ex As Exception
            MsgBox("The Value for the Vacuum_Zero must be a number (0-500)")
            Validate_ = False
            Exit Function
        End Try

        If Value > 500 Then
            MsgBox("The Value for the Vacuum_Zero must be less than 500")
            Validate_ = False
            Exit Function
        End If
        If Value < 0 Then
            MsgBox("The Value for the Vacuum_Zero cannot be less than 0.")
            Validate_ = False
            Exit Function
        End If


        ' Validate Vacuum Hi Value
        If TextBox_Vac_Hi_mmHg.Text = "" Then
            MsgBox("The Value for the Vacuum Hi cannot be blank.")
            Validate_ = False
            Exit Function
        End If

        Try
            ' These are the final limits for Hi mmHg: 900 itself passes and 900.5 fails. The
            ' earlier check has already required at least 10.
            Value = Val(TextBox_Vac_Hi_mmHg.Text)
        Catch ex As Exception
            MsgBox("The Value for the Vacuum_Hi must be a number (0-900)")
            Validate_ = False
            Exit Function
        End Try
        If Value > 900 Then
            MsgBox("The Value for the Vacuum_Hi must be less than 900")
            Validate_ = False
            Exit Function
        End If
        If Value < 0 Then
            MsgBox("The Value for the Vacuum_Hi cannot be less than 0.")
            Validate_ = False
            Exit Function
        End If

        ' This is the same order rule as before, applied after the final limits; equal Zero and Hi
        ' still pass.
        If Val(TextBox_Vac_Hi_mmHg.Text) < Val(TextBox_Vac_Zero_mmHg.Text) Then
            MsgBox("The Value for the Vacuum_Hi cannot be less than Vacuum_Lo.")
            Validate_ = False
            Exit Function
        End If

        ' Validate DGM Volume Per Pause Variable
        TextBox_DGM_cm3_pause.Text = Trim(TextBox_DGM_cm3_pause.Text)
        ' The box was trimmed and written back just above, so text made only of spaces counts as
        ' blank here, and the trimmed text stays in the box.
        If TextBox_DGM_cm3_pause.Text = "" Then
            MsgBox("The cm^3/pause  cannot be blank.")
            Validate_ = False
            Exit Function
        End If
        Try
            ' CSng narrows Val's Double to a Single, and storing it back in the Double Value
            ' widens it again, so Value carries Single precision into the range test below.
            Value = CSng(Val(TextBox_DGM_cm3_pause.Text))
        Catch ex As Exception
            MsgBox("The cm^3/pause  must be a number between 0.0001 and 10")
            Validate_ = False
            Exit Function
        End Try

        ' Rejects anything above 10 or below 0.0001, which includes 0 and any negative entry.
        If Value > 10 Or Value < 0.0001 Then
            MsgBox("The cm^3/pause  must be a number between 0.0001 and 10")
            Validate_ = False
            Exit Function
        End If

        If Value = 0 Then
            MsgBox("The cm^3/pause cannot be 0.")
            Validate_ = False
            Exit Function
        End If

        If Value = 0 Then
            MsgBox("The cm^3/pause  cannot be 0.")
            Validate_ = False
            Exit Function
        End If

        '  VALIDATE SECONDARY DELTA H ORIFICE CALIBRATION
        TextBox_Del_H_Abs.Text = Trim(TextBox_Del_H_Abs.Text)

        ' VALIDATE ALL THERMOCOUPLE CHANNELS IN CONSISTENT ORDER
        '   temp TC's must be listed in increasing value [ALL TC TEMPS]
        '~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~
        Dim ResultBoolean As Boolean
        ResultBoolean = True

        ' Declared with bounds 0 to 11. Points 1 to 11 fill indexes 0 to 10, and index 11 stays 0
        ' and is never compared.
        Dim ResultArray1(11) As Integer

        ' Each of the eleven calibration point boxes goes through TC_Cal_Validation in order, with
        ' its point number 1 to 11. The first False ends validation, and this method shows no
        ' message of its own on that path.
        If Not TC_Cal_Validation(TextBox_Calib_pt_1.Text, 1) Then
            Validate_ = False
            Exit Function
        End If
        If Not TC_Cal_Validation(TextBox_Calib_pt_2.Text, 2) Then
            Validate_ = False
            Exit Function
        End If
        If Not TC_Cal_Validation(TextBox_Calib_pt_3.Text, 3) Then
            Validate_ = False
            Exit Function
        End If
        If Not TC_Cal_Validation(TextBox_Calib_pt_4.Text, 4) Then
            Validate_ = False
            Exit Function
        End If
        If Not TC_Cal_Validation(TextBox_Calib_pt_5.Text, 5) Then
            Validate_ = False
            Exit Function
        End If
        If Not TC_Cal_Validation(TextBox_Calib_pt_6.Text, 6) Then
            Validate_ = False
            Exit Function
        End If
        If Not TC_Cal_Validation(TextBox_Calib_pt_7.Text, 7) Then
            Validate_ = False
            Exit Function
        End If
        If Not TC_Cal_Validation(TextBox_Calib_pt_8.Text, 8) Then
            Validate_ = False
            Exit Function
        End If
        If Not TC_Cal_Validation(TextBox_Calib_pt_9.Text, 9) Then
            Validate_ = False
            Exit Function
        End If
        If Not TC_Cal_Validation(TextBox_Calib_pt_10.Text, 10) Then
            Validate_ = False
            Exit Function
        End If
        If Not TC_Cal_Validation(TextBox_Calib_pt_11.Text, 11) Then
            Validate_ = False
            Exit Function
        End If

        ' Assigning Val's Double to an Integer element rounds it, so 20.3 and 20.4 both become 20
        ' and then fail the ascending test below.
        ResultArray1(0) = Val(TextBox_Calib_pt_1.Text)
        ResultArray1(1) = Val(TextBox_Calib_pt_2.Text)
        ResultArray1(2) = Val(TextBox_Calib_pt_3.Text)
        ResultArray1(3) = Val(TextBox_Calib_pt_4.Text)
        ResultArray1(4) = Val(TextBox_Calib_pt_5.Text)
        ResultArray1(5) = Val(TextBox_Calib_pt_6.Text)
        ResultArray1(6) = Val(TextBox_Calib_pt_7.Text)
        ResultArray1(7) = Val(TextBox_Calib_pt_8.Text)
        ResultArray1(8) = Val(TextBox_Calib_pt_9.Text)
        ResultArray1(9) = Val(TextBox_Calib_pt_10.Text)
        ResultArray1(10) = Val(TextBox_Calib_pt_11.Text)

        ' k runs from 0 to 9, so each adjacent pair, up to indexes 9 and 10, is compared once.
        ' Equal neighbours fail because the points must strictly increase.
        For k = 0 To 9
            If ResultArray1(k) >= ResultArray1(k + 1) Then
                ' The message numbers the points from 0, so a clash between the first and second
                ' boxes reads #0 and #1.
                MsgBox("The thermocouple calibration point #" & CStr(k) & " and #" & CStr(k + 1) & " are not in ascending order.")
                Validate_ = False
                Exit Function
            End If
        Next

        '~~~~~~~~~~~~~~~~~~~~~~~~--------------------------------------------------------------

        Validate_ = True
    End Function

End Class
'~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~
