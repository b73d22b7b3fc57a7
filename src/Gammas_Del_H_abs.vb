''' <summary>
''' Edits a five-row calibration table of Delta_H and Delta_H@ values, plus the DGM gamma and the
''' encoder counts per revolution, all kept in the shared Gi_Calibration_Val_ array. Loading decodes
''' the stored integers into text boxes. Accept runs validates, and only if it passes does it call
''' Save_To_Mem and raise the shared changed flag. Fractional values are stored as integers scaled
''' by 100000 and split into a high part and a low four-digit part. While English-unit mode is on,
''' Accept and Exit stay disabled until the entries are converted back to millimetres, and a timer
''' keeps inch equivalents shown beside each row.
''' </summary>
Public Class Gammas_Del_H_abs

    ''' <summary>
    ''' Number of calibration rows. Some loops below use the literal 5 or 4 (rows compared with the
    ''' next row) rather than this constant.
    ''' </summary>
    Private Const CAL_POINTS As Integer = 5

    Private TextBox_Del_H() As System.Windows.Forms.TextBox

    Private Label_Del_H_E() As System.Windows.Forms.Label

    Private TextBox_Abs() As System.Windows.Forms.TextBox


    Private Label_Abs_E() As System.Windows.Forms.Label


    Private Sub Gammas_Del_H_abs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Clear_Values, validates and the timer index these arrays from 1 to 5, so each array must
        ' reach index 5 with the control of that number.
        TextBox_Del_H = _Public.ControlArrayUtils.getControlArray(Me, "TextBox_Del_H_", "")
        TextBox_Abs = _Public.ControlArrayUtils.getControlArray(Me, "TextBox_Abs_", "")

        ' These hold the inch-equivalent display controls inside the two panels, despite the
        ' TextBox prefix. The timer writes them and hides them in English mode.
        Label_Abs_E = _Public.ControlArrayUtils.getControlArray(Panel2, "TextBox_Abs_E_", "")
        Label_Del_H_E = _Public.ControlArrayUtils.getControlArray(Panel1, "TextBox_Del_H_E_", "")


        Clear_Values()

        ' Delta_H is stored in tenths. For example, a stored value of 254 is shown as 25.4.
        TextBox_Del_H_1.Text = Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_1) / 10
        ' Delta_H@ is rebuilt as high*10000 + low, then divided by 100000. For example, high 451
        ' and low 2345 give 4512345, which is shown as 45.12345.
        TextBox_Abs_1.Text = ((Val(Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_ABS_H_1) * 10000.0) + Val(Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_ABS_L_1)))) / 100000

        TextBox_Del_H_2.Text = Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_2) / 10
        TextBox_Abs_2.Text = ((Val(Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_ABS_H_2) * 10000.0) + Val(Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_ABS_L_2)))) / 100000

        TextBox_Del_H_3.Text = Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_3) / 10
        TextBox_Abs_3.Text = ((Val(Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_ABS_H_3) * 10000.0) + Val(Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_ABS_L_3)))) / 100000

        TextBox_Del_H_4.Text = Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_4) / 10
        TextBox_Abs_4.Text = ((Val(Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_ABS_H_4) * 10000.0) + Val(Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_ABS_L_4)))) / 100000

        TextBox_Del_H_5.Text = Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_5) / 10
        TextBox_Abs_5.Text = ((Val(Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_ABS_H_5) * 10000.0) + Val(Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_ABS_L_5)))) / 100000

        ' value is stored multiplied by 100000
        Dim L_Gamma As Double

        Try
            ' The gamma uses the same high/low encoding as Delta_H@. If decoding throws, the box
            ' shows 1 instead.
            L_Gamma = Val(Gi_Calibration_Val_(Gi_CAL_DGM_GAMMA_H) * 10000 + Gi_Calibration_Val_(Gi_CAL_DGM_GAMMA_L))
            L_Gamma = L_Gamma / 100000
        Catch ex As Exception
            L_Gamma = 1
        End Try

        TextBox_DGM_Gamma.Text = L_Gamma

        Try
            Dim Enc_Counts_Per_Rev As Double = Gi_Calibration_Val_(Gi_CAL_ENCODER_COUNTS_PER_REVOLUTION)
            ' A stored zero is treated as unset and replaced with 720. The same value is the
            ' fallback when reading fails.
            If Enc_Counts_Per_Rev = 0 Then Enc_Counts_Per_Rev = 720

            TextBox_Enc_Counts_Per_Rev.Text = Enc_Counts_Per_Rev
        Catch ex As Exception
            TextBox_Enc_Counts_Per_Rev.Text = 720
        End Try

    End Sub

    Public Sub Save_To_Mem()
        ' -----DEL_H 1st Calibration Point-----

        Dim K As Long
        ' Each row's gamma slots hold the DGM gamma the rows were taken with, stored like 118/119.
        Dim K_Gamma As Long = CLng(Val(TextBox_DGM_Gamma.Text) * 100000)

        ' Read the calibration Delta_H and the Absorbence from the form text boxes
        ' and save them into the global array
        Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_1) = Val(Val(TextBox_Del_H_1.Text) * 10) ' One digit after decimal point

        ' Every row receives the same gamma split. For example, a gamma of 1.00234 gives K_Gamma
        ' 100234, so the high slot gets 10 and the low slot gets 234.
        Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_GAMMA_H_1) = Int(Val(K_Gamma / 10000))
        Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_GAMMA_L_1) = K_Gamma Mod 10000


        ' CInt rounds to the nearest integer, so digits past the fifth decimal are lost. For
        ' example, 45.123456 becomes 4512346, which is split into 451 and 2346.
        K = CInt(Val(Val(TextBox_Abs_1.Text) * 100000))
        Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_ABS_H_1) = Int(Val(K / 10000))
        Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_ABS_L_1) = K Mod 10000

        ' -----Delta_H 2nd Calibration Point------

        Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_2) = Val(Val(TextBox_Del_H_2.Text) * 10)
        Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_GAMMA_H_2) = Int(Val(K_Gamma / 10000))
        Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_GAMMA_L_2) = K_Gamma Mod 10000

        K = CInt(Val(Val(TextBox_Abs_2.Text) * 100000))
        Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_ABS_H_2) = Int(Val(K / 10000))
        Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_ABS_L_2) = K Mod 10000

        ' -----Delta_H 3th Calibration Point---------------------------------
        Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_3) = Val(Val(TextBox_Del_H_3.Text) * 10)
        Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_GAMMA_H_3) = Int(Val(K_Gamma / 10000))
        Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_GAMMA_L_3) = K_Gamma Mod 10000

        K = CInt(Val(Val(TextBox_Abs_3.Text) * 100000))
        Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_ABS_H_3) = Int(Val(K / 10000))
        Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_ABS_L_3) = K Mod 10000
        ' -----Delta_H 4th Calibration Point-----------------------------------------
        Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_4) = Val(Val(TextBox_Del_H_4.Text) * 10)
        Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_GAMMA_H_4) = Int(Val(K_Gamma / 10000))
        Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_GAMMA_L_4) = K_Gamma Mod 10000

        K = CInt(Val(Val(TextBox_Abs_4.Text) * 100000))
        Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_ABS_H_4) = Int(Val(K / 10000))
        Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_ABS_L_4) = K Mod 10000

        ' -----Delta_H 5th Calibration Point-------------------------------------
        Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_5) = Val(Val(TextBox_Del_H_5.Text) * 10)
        Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_GAMMA_H_5) = Int(Val(K_Gamma / 10000))
        Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_GAMMA_L_5) = K_Gamma Mod 10000

        K = CInt(Val(Val(TextBox_Abs_5.Text) * 100000))
        Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_ABS_H_5) = Int(Val(K / 10000))
        Gi_Calibration_Val_(Gi_CAL_TABLE_DEL_H_ABS_L_5) = K Mod 10000

        TextBox_DGM_Gamma.Text = Trim(TextBox_DGM_Gamma.Text)

        ' value is stored multiplied by 100000

        Try
            ' The high part truncates gamma*10 while the low part rounds the full scaled value, so
            ' a gamma with more than five decimals can split inconsistently. For example, 0.98765
            ' gives high 9 and low 8765.
            Gi_Calibration_Val_(Gi_CAL_DGM_GAMMA_H) = Val(Int(Val(TextBox_DGM_Gamma.Text) * 100000 / 10000))
            Gi_Calibration_Val_(Gi_CAL_DGM_GAMMA_L) = Val(CLng(Val(Val(TextBox_DGM_Gamma.Text) * 100000)) Mod 10000)
        Catch ex As Exception
            Gi_Calibration_Val_(Gi_CAL_DGM_GAMMA_H) = 0
            Gi_Calibration_Val_(Gi_CAL_DGM_GAMMA_L) = 0
        End Try


        ' Val reads only the leading number. A non-numeric entry stores 0, which Load then shows
        ' as 720.
        Gi_Calibration_Val_(Gi_CAL_ENCODER_COUNTS_PER_REVOLUTION) = Val(TextBox_Enc_Counts_Per_Rev.Text)
    End Sub

    ''' <summary>
    ''' Blanks the Delta_H and Delta_H@ boxes only. The gamma and encoder boxes are left as they
    ''' are.
    ''' </summary>
    Public Sub Clear_Values()
        For Index As Integer = 1 To CAL_POINTS
            TextBox_Del_H(Index).Text = ""
            TextBox_Abs(Index).Text = ""
        Next

    End Sub


    Private Sub Button_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Exit.Click

        ' Closes the form without saving.
        ' Close, not Dispose: a modal dialog that disposes itself leaves its owner disabled under Mono.
        Close()

    End Sub

    ''' <summary>
    ''' The form stays open after saving. If validation fails, nothing is written and the changed
    ''' flag keeps its prior value.
    ''' </summary>
    Private Sub Button_Accept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Accept.Click
        If validates() Then
            Save_To_Mem()
            _Public.Gb_Calibaration_Changed = True
        End If

    End Sub
    ''' <summary>
    ''' Checks the entries in order and shows a message box at the first failure. It returns False
    ''' there, or True once every check passes.
    ''' </summary>
    Public Function validates() As Boolean

        Dim J As Integer
        Dim K As Integer
        K = 0

        For J = 1 To CAL_POINTS
            TextBox_Del_H(J).Text = Trim(TextBox_Del_H(J).Text)
            If TextBox_Del_H(J).Text <> "" Then K = K + 1
        Next J

        ' If every Delta_H box is blank, no other check runs. Accept then saves Val of the blanks,
        ' which is zero in every row.
        If K = 0 Then validates = True : Exit Function

        Dim Gamma_Val As Single
        TextBox_DGM_Gamma.Text = Trim(TextBox_DGM_Gamma.Text)

        If TextBox_DGM_Gamma.Text = "" Then
            MsgBox("The DGM_Gamma cannot be blank.")
            validates = False : Exit Function
        Else

            Try
                ' Val does not throw on text. Input that doesn't start with a number yields 0, so
                ' it is reported by the zero check below rather than by this Catch.
                Gamma_Val = Val(TextBox_DGM_Gamma.Text)
            Catch ex As Exception
                MsgBox("The DGM_Gamma must be a number number.")
                validates = False : Exit Function
            End Try

            If Gamma_Val = 0.0 Then
                MsgBox("The DGM_Gamma cannot be 0.")
                validates = False : Exit Function
            End If
        End If

        ' Rows 1 to 4 must be nonzero and at least as large as the next row, so equal neighbours
        ' pass. Row 5 appears only on the right-hand side, so a blank row 5 reads as 0 and passes.
        ' For example, 100, 80, 80, 50 followed by a blank row passes.
        For J = 1 To 4
            If Val(TextBox_Del_H(J).Text) = 0.0 Then
                MsgBox("Row number " & J & ":  Delta_H cannot be 0 in value.")
                validates = False : Exit Function
            End If
            If Val(TextBox_Del_H(J).Text) < Val(Trim(TextBox_Del_H(J + 1).Text)) Then
                MsgBox("Row number " & J & ":  Delta_H must be in decreasing in value.")
                validates = False : Exit Function
            End If
        Next J

        Dim L_Abs As Double

        ' Every row's Delta_H@ enters the average (Get_Delta_H_Abs_Average), row 5 too.
        For J = 1 To CAL_POINTS
            ' Every Delta_H@ must lie between 10 and 120 inclusive, so 9.99 and 120.01 both fail.
            ' Because validation runs in millimetres, inch values are only accepted after
            ' conversion.
            Try
                L_Abs = Val(TextBox_Abs(J).Text)
                If L_Abs = 0.0 Then
                    MsgBox("Row number " & J & ":  Delta_H@ cannot be 0 in value.")
                    validates = False : Exit Function
                End If
                If L_Abs < 10 Or L_Abs > 120 Then
                    MsgBox("Row number " & J & ":  Delta_H@ must be a number between 10 to 120")
                    validates = False : Exit Function
                End If

            Catch ex As Exception
                MsgBox("Row number " & J & ":  Delta_H@ must be a number between 10 to 120")
                validates = False : Exit Function
            End Try
        Next J

        Try
            ' Assigning Text to a Double converts implicitly and throws on blank or non-numeric
            ' text. That case lands in the Catch with the "not a number" message.
            L_Abs = TextBox_Enc_Counts_Per_Rev.Text
            If L_Abs < 1 Or L_Abs > 1440 Then
                MsgBox("DGM Encoder Type is out of range (1-1440)")
                validates = False : Exit Function
            End If

        Catch ex As Exception
            MsgBox("DGM Encoder Type is not a number (range: 1-1440)")
            validates = False : Exit Function
        End Try


        validates = True
    End Function

    Private Sub CheckBox_English_Unit_CheckedChanged(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles CheckBox_English_Unit.CheckedChanged

        ' In English mode, leaving or saving is blocked until Button_Convert_to_met turns the inch
        ' entries back into millimetres.
        If CheckBox_English_Unit.Checked Then

            Button_Convert_to_met.Visible = True
            Button_Accept.Enabled = False

            Button_Exit.Enabled = False
            ' change the units in labels 
            Label_Del_H_Unit.Text = "(in-H2O)"
            Label_Del_H_absUnit.Text = "(inches)"

        Else
            ' change the units in labels 

            Button_Convert_to_met.Visible = False

            Button_Accept.Enabled = True

            Button_Exit.Enabled = True
            Label_Del_H_Unit.Text = "(mm-H2O)"
            Label_Del_H_absUnit.Text = "mm"
        End If

    End Sub

    ''' <summary>
    ''' Unchecking the box first raises CheckedChanged, which already restores the buttons and
    ''' labels. The lines that follow repeat that state before the values are converted.
    ''' </summary>
    Private Sub Button_Convert_to_met_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Convert_to_met.Click

        CheckBox_English_Unit.Checked = False
        Button_Convert_to_met.Visible = False
        Button_Accept.Enabled = True
        Button_Exit.Enabled = True
        Dim dTemp As Double

        For J As Integer = 1 To 5
            Try
                dTemp = Val(TextBox_Del_H(J).Text)
                ' Multiplies by 25.4, then formats Delta_H to one decimal and Delta_H@ to three.
                ' For example, 2 inches becomes 50.8 mm.
                TextBox_Del_H(J).Text = _Public.Format4One(dTemp * 25.4)
            Catch ex2 As System.Exception
                TextBox_Del_H(J).Text = ""
            End Try
            Try
                dTemp = Val(TextBox_Abs(J).Text)
                TextBox_Abs(J).Text = _Public.Format4Three(dTemp * 25.4)
            Catch ex2 As System.Exception
                TextBox_Abs(J).Text = ""
            End Try

        Next J

    End Sub

    ''' <summary>
    ''' Runs on each tick. In metric mode it shows the panels and refreshes the inch equivalents of
    ''' all five rows, and in English mode it hides them, since the entries are already in inches.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) _
             Handles Timer1.Tick

        If CheckBox_English_Unit.Checked Then
            Panel1.Visible = False
            Panel2.Visible = False
        Else
            Panel1.Visible = True
            Panel2.Visible = True

        End If

        For J As Integer = 1 To 5
            Try
                ' A blank box reads as 0 through Val and shows a converted zero. The text is
                ' cleared only if the conversion or formatting throws.
                Label_Del_H_E(J).Text = _Public.Format4Two(_Public.Conv_mm2in(Val(TextBox_Del_H(J).Text)))
            Catch ex2 As System.Exception
                Label_Del_H_E(J).Text = ""
            End Try
            Try
                Label_Abs_E(J).Text = _Public.Format4Three(_Public.Conv_mm2in(Val(TextBox_Abs(J).Text)))
            Catch ex2 As System.Exception
                Label_Abs_E(J).Text = ""
            End Try

        Next J
    End Sub
End Class
