' Works out a flow cross-section's area and its diameter (equivalent diameter for rectangular
' shapes) from wall-distance inputs, and prepares the form when it loads. Method_1_Load loads the
' profile settings, locks editing unless in setup, selects the geometry and calls Cal_Diameter so
' the result labels match the loaded inputs. It then fills the Label_TP, Gs_PORT, Gs_POINT,
' TextBox_DIST and TextBox_DIST_N arrays at indexes 1 to 49 from the designer controls.
' Clear_PT_Array depends on those arrays and blanks and disables all 49 rows. The geometry radio
' buttons and the unit type in Gs_Run_Profile decide which formulas, number formats and unit
' captions are used.
Imports System.Drawing.Color

Partial Public Class Method_1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the diameter to Label_D and the area to Label_AOS1, or "?" in both when the inputs
    ''' can't be used. It shows the disturbance panels only when a result was produced. In every
    ''' branch Label_Eq gets a unit caption from the profile unit type, so the caption is updated
    ''' even when the inputs are invalid.
    ''' </summary>
    Public Sub Cal_Diameter()

        Dim TextValue1, TextValue2, TextValue3, iTemp As Double

        If RadioButton_Circular.Checked = True Then

            ' Both wall distance inputs must be filled in before a diameter is computed.
            If Not Trim(TextBox_FW.Text) = "" And Not Trim(TextBox_NW.Text) = "" Then

                Try

                    ' In the circular case the diameter is the difference between the two wall
                    ' distances, for example 10 - 2 = 8. This branch only checks that the text
                    ' boxes are non-empty, not that their values are positive.
                    iTemp = d_TextBox_FW - d_TextBox_NW
                    Label_D.Text = Format4Two(iTemp)

                    ' The area is computed from the diameter read back out of Label_D with Val, so
                    ' it uses the displayed, formatted value rather than the unrounded difference.
                    iTemp = Val(Label_D.Text)
                    ' Area is radius squared times 3.1416. A diameter of 8 gives 4 * 4 * 3.1416 =
                    ' 50.2656, which is under 100 and so goes through Format4Two.
                    iTemp = iTemp / 2 * (iTemp / 2) * 3.1416

                    ' The number format is chosen by size: Format4One is used from 100 upward and
                    ' Format4Two below 100.
                    If iTemp >= 100 Then
                        Label_AOS1.Text = Format4One(iTemp)
                    Else
                        Label_AOS1.Text = Format4Two(iTemp)
                    End If

                    Panel_Disturbances.Visible = True
                    Label_Unit_Type_2.Visible = True
                    Panel_Min_Disturbance.Visible = True


                Catch ex As Exception

                    ' On any exception in the calculation or formatting, the result panels are
                    ' hidden and b_Visible_Flag is cleared. The label texts keep whatever was last
                    ' written to them.
                    Panel_Disturbances.Visible = False
                    Label_Unit_Type_2.Visible = False
                    Panel_Min_Disturbance.Visible = False

                    b_Visible_Flag = False

                End Try
                
            Else
                Label_AOS1.Text = "?"
                Label_D.Text = "?"
                Panel_Disturbances.Visible = False
                Label_Unit_Type_2.Visible = False
                Panel_Min_Disturbance.Visible = False
            End If

            If Gs_Run_Profile(PRO_UNIT_TYPE) = "M" Then
                Label_Eq.Text = "(m)"
            Else
                Label_Eq.Text = "(ft.)"
            End If

        Else

            ' The rectangular case needs all three distances to be strictly positive. Any zero or
            ' negative value shows "?" in both results.
            If d_TextBox_FW > 0 And d_TextBox_NW > 0 And d_TextBox_Width > 0 Then

                TextValue1 = d_TextBox_FW
                TextValue2 = d_TextBox_NW
                TextValue3 = d_TextBox_Width

                ' The far wall distance must exceed the near one, so the depth L = FW - NW is
                ' positive. This keeps the denominator L + Width in the equivalent-diameter
                ' formula above zero.
                If TextValue1 > TextValue2 Then

                    ' Area is depth times width. FW = 12, NW = 2 and Width = 5 give L = 10 and an
                    ' area of 50, which is under 100 and so uses Format4Two.
                    iTemp = (TextValue1 - TextValue2) * TextValue3

                    If iTemp >= 100 Then
                        Label_AOS1.Text = Format4One(iTemp)
                    Else
                        Label_AOS1.Text = Format4Two(iTemp)
                    End If

                    ' The equivalent diameter is 2·L·W / (L + W). With L = 10 and W = 5 this is
                    ' 100 / 15 ≈ 6.667, which is under 10 and so uses Format4Two. Values of 10 or
                    ' more use Format4One.
                    iTemp = 2 * (TextValue1 - TextValue2) * TextValue3 / (TextValue1 - TextValue2 + TextValue3)

                    If iTemp < 10 Then
                        Label_D.Text = Format4Two(iTemp)
                    Else
                        Label_D.Text = Format4One(iTemp)
                    End If

                    Panel_Disturbances.Visible = True
                    Label_Unit_Type_2.Visible = True
                    Panel_Min_Disturbance.Visible = True

                Else

                    Label_AOS1.Text = "?"
                    Label_D.Text = "?"
                    Panel_Disturbances.Visible = False
                    Label_Unit_Type_2.Visible = False
                    Panel_Min_Disturbance.Visible = False

                End If


            Else
                Label_AOS1.Text = "?"
                Label_D.Text = "?"
                Panel_Disturbances.Visible = False
                Label_Unit_Type_2.Visible = False
                Panel_Min_Disturbance.Visible = False
            End If

            If Gs_Run_Profile(PRO_UNIT_TYPE) = "M" Then
                Label_Eq.Text = "(m - equivalent)"
            Else
                Label_Eq.Text = "(ft. - equivalent)"
            End If

        End If

     End Sub

    ''' <summary>
    ''' Runs the start-up steps in a fixed order. The profile settings and edit lock are applied
    ''' first, then the geometry and the diameter calculation. Next the row arrays are filled,
    ''' before Clear_PT_Array uses them. The method-specific duration handling follows, and the
    ''' change flag is reset last.
    ''' </summary>
    Private Sub Method_1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If Gi_Console_Mode = Gi_MODE_SETUP Then
            ' Job_TX_Job_Init_2_Console is called only in setup mode and only when the current
            ' point or port is past the first.
            If Gi_Current_Point > 1 Or Gi_Current_Port > 1 Then
                Job_TX_Job_Init_2_Console()
            End If
        End If

        Try
            ' A sample time of zero selects the per-test duration, and any non-zero value selects
            ' the per-point duration. Val turns non-numeric text into 0, and if the lookup or CInt
            ' throws, the catch falls back to the same per-test choice as zero.
            If CInt(Val(Gs_Run_Profile(PRO_SAMPLE_TIME_IN_SECONDS))) = 0 Then
                RadioButton_Duration_Test.Checked = True
                RadioButton_Duration_Point.Checked = False
            Else
                RadioButton_Duration_Test.Checked = False
                RadioButton_Duration_Point.Checked = True
            End If
        Catch ex As Exception
            RadioButton_Duration_Test.Checked = True
            RadioButton_Duration_Point.Checked = False
        End Try

        ' Editing stays open in setup mode, in unknown mode, or when Gb_OK_While_Updating is set.
        ' That flag is reset here, so it unlocks editing for this one load only.
        If Gi_Console_Mode = Gi_MODE_SETUP Or Gi_Console_Mode = Gi_MODE_DONT_KNOW Or Gb_OK_While_Updating = True Then
            Gb_OK_While_Updating = False
        Else
            ' In any other mode the geometry, distance and test-parameter inputs are disabled and
            ' the read-only indicator is shown.
            Panel_TP_Points.Enabled = False
            Panel_Test_Para.Enabled = False
            Panel_TP_Required.Enabled = False
            Panel_Stack_Type.Enabled = False
            TextBox_FW.Enabled = False
            TextBox_Width.Enabled = False
            TextBox_NW.Enabled = False
            TextBox_DN_Dist.Enabled = False
            TextBox_UP_Dist.Enabled = False
            Label_Read_ONLY.BackColor = Go_Read_ONLY_Back_Color
            Label_Read_ONLY.Visible = True
            TableLayoutPanel2.Visible = True
        End If

        ' Only "R" selects the rectangular layout. Any other stored value, including an empty one,
        ' falls through to circular.
        If Gs_Run_Profile(PRO_STACK_GEOMETRY) = "R" Then 'TP_Type: R or C
            RadioButton_Rectangular.Checked = True
            Select_Rectangular()
        Else
            RadioButton_Circular.Checked = True
            Select_Circular()
        End If

        ' Cal_Diameter runs after the geometry radio button is set, because its whole calculation
        ' branches on RadioButton_Circular.
        Cal_Diameter()

        Refresh()

        ' Element 0 of each array is left untouched. Every loop over these arrays, including the
        ' one in Clear_PT_Array, runs from 1 to 49.
        Label_TP(1) = Label_TP1
        Label_TP(2) = Label_TP2
        Label_TP(3) = Label_TP3
        Label_TP(4) = Label_TP4
        Label_TP(5) = Label_TP5
        Label_TP(6) = Label_TP6
        Label_TP(7) = Label_TP7
        Label_TP(8) = Label_TP8
        Label_TP(9) = Label_TP9
        Label_TP(10) = Label_TP10
        Label_TP(11) = Label_TP11
        Label_TP(12) = Label_TP12
        Label_TP(13) = Label_TP13
        Label_TP(14) = Label_TP14
        Label_TP(15) = Label_TP15
        Label_TP(16) = Label_TP16
        Label_TP(17) = Label_TP17
        Label_TP(18) = Label_TP18
        Label_TP(19) = Label_TP19
        Label_TP(20) = Label_TP20
        Label_TP(21) = Label_TP21
        Label_TP(22) = Label_TP22
        Label_TP(23) = Label_TP23
        Label_TP(24) = Label_TP24
        Label_TP(25) = Label_TP25
        Label_TP(26) = Label_TP26
        Label_TP(27) = Label_TP27
        Label_TP(28) = Label_TP28
        Label_TP(29) = Label_TP29
        Label_TP(30) = Label_TP30
        Label_TP(31) = Label_TP31
        Label_TP(32) = Label_TP32
        Label_TP(33) = Label_TP33
        Label_TP(34) = Label_TP34
        Label_TP(35) = Label_TP35
        Label_TP(36) = Label_TP36
        Label_TP(37) = Label_TP37
        Label_TP(38) = Label_TP38
        Label_TP(39) = Label_TP39
        Label_TP(40) = Label_TP40
        Label_TP(41) = Label_TP41
        Label_TP(42) = Label_TP42
        Label_TP(43) = Label_TP43
        Label_TP(44) = Label_TP44
        Label_TP(45) = Label_TP45
        Label_TP(46) = Label_TP46
        Label_TP(47) = Label_TP47
        Label_TP(48) = Label_TP48
        Label_TP(49) = Label_TP49

        Gs_PORT(1) = TextBox_PORT1
        Gs_PORT(2) = TextBox_PORT2
        Gs_PORT(3) = TextBox_PORT3
        Gs_PORT(4) = TextBox_PORT4
        Gs_PORT(5) = TextBox_PORT5
        Gs_PORT(6) = TextBox_PORT6
        Gs_PORT(7) = TextBox_PORT7
        Gs_PORT(8) = TextBox_PORT8
        Gs_PORT(9) = TextBox_PORT9
        Gs_PORT(10) = TextBox_PORT10
        Gs_PORT(11) = TextBox_PORT11
        Gs_PORT(12) = TextBox_PORT12
        Gs_PORT(13) = TextBox_PORT13
        Gs_PORT(14) = TextBox_PORT14
        Gs_PORT(15) = TextBox_PORT15
        Gs_PORT(16) = TextBox_PORT16
        Gs_PORT(17) = TextBox_PORT17
        Gs_PORT(18) = TextBox_PORT18
        Gs_PORT(19) = TextBox_PORT19
        Gs_PORT(20) = TextBox_PORT20
        Gs_PORT(21) = TextBox_PORT21
        Gs_PORT(22) = TextBox_PORT22
        Gs_PORT(23) = TextBox_PORT23
        Gs_PORT(24) = TextBox_PORT24
        Gs_PORT(25) = TextBox_PORT25
        Gs_PORT(26) = TextBox_PORT26
        Gs_PORT(27) = TextBox_PORT27
        Gs_PORT(28) = TextBox_PORT28
        Gs_PORT(29) = TextBox_PORT29
        Gs_PORT(30) = TextBox_PORT30
        Gs_PORT(31) = TextBox_PORT31
        Gs_PORT(32) = TextBox_PORT32
        Gs_PORT(33) = TextBox_PORT33
        Gs_PORT(34) = TextBox_PORT34
        Gs_PORT(35) = TextBox_PORT35
        Gs_PORT(36) = TextBox_PORT36
        Gs_PORT(37) = TextBox_PORT37
        Gs_PORT(38) = TextBox_PORT38
        Gs_PORT(39) = TextBox_PORT39
        Gs_PORT(40) = TextBox_PORT40
        Gs_PORT(41) = TextBox_PORT41
        Gs_PORT(42) = TextBox_PORT42
        Gs_PORT(43) = TextBox_PORT43
        Gs_PORT(44) = TextBox_PORT44
        Gs_PORT(45) = TextBox_PORT45
        Gs_PORT(46) = TextBox_PORT46
        Gs_PORT(47) = TextBox_PORT47
        Gs_PORT(48) = TextBox_PORT48
        Gs_PORT(49) = TextBox_PORT49

        Gs_POINT(1) = TextBox_POINT1
        Gs_POINT(2) = TextBox_POINT2
        Gs_POINT(3) = TextBox_POINT3
        Gs_POINT(4) = TextBox_POINT4
        Gs_POINT(5) = TextBox_POINT5
        Gs_POINT(6) = TextBox_POINT6
        Gs_POINT(7) = TextBox_POINT7
        Gs_POINT(8) = TextBox_POINT8
        Gs_POINT(9) = TextBox_POINT9
        Gs_POINT(10) = TextBox_POINT10
        Gs_POINT(11) = TextBox_POINT11
        Gs_POINT(12) = TextBox_POINT12
        Gs_POINT(13) = TextBox_POINT13
        Gs_POINT(14) = TextBox_POINT14
        Gs_POINT(15) = TextBox_POINT15
        Gs_POINT(16) = TextBox_POINT16
        Gs_POINT(17) = TextBox_POINT17
        Gs_POINT(18) = TextBox_POINT18
        Gs_POINT(19) = TextBox_POINT19
        Gs_POINT(20) = TextBox_POINT20
        Gs_POINT(21) = TextBox_POINT21
        Gs_POINT(22) = TextBox_POINT22
        Gs_POINT(23) = TextBox_POINT23
        Gs_POINT(24) = TextBox_POINT24
        Gs_POINT(25) = TextBox_POINT25
        Gs_POINT(26) = TextBox_POINT26
        Gs_POINT(27) = TextBox_POINT27
        Gs_POINT(28) = TextBox_POINT28
        Gs_POINT(29) = TextBox_POINT29
        Gs_POINT(30) = TextBox_POINT30
        Gs_POINT(31) = TextBox_POINT31
        Gs_POINT(32) = TextBox_POINT32
        Gs_POINT(33) = TextBox_POINT33
        Gs_POINT(34) = TextBox_POINT34
        Gs_POINT(35) = TextBox_POINT35
        Gs_POINT(36) = TextBox_POINT36
        Gs_POINT(37) = TextBox_POINT37
        Gs_POINT(38) = TextBox_POINT38
        Gs_POINT(39) = TextBox_POINT39
        Gs_POINT(40) = TextBox_POINT40
        Gs_POINT(41) = TextBox_POINT41
        Gs_POINT(42) = TextBox_POINT42
        Gs_POINT(43) = TextBox_POINT43
        Gs_POINT(44) = TextBox_POINT44
        Gs_POINT(45) = TextBox_POINT45
        Gs_POINT(46) = TextBox_POINT46
        Gs_POINT(47) = TextBox_POINT47
        Gs_POINT(48) = TextBox_POINT48
        Gs_POINT(49) = TextBox_POINT49

        TextBox_DIST(1) = TextBox_DIST1
        TextBox_DIST(2) = TextBox_DIST2
        TextBox_DIST(3) = TextBox_DIST3
        TextBox_DIST(4) = TextBox_DIST4
        TextBox_DIST(5) = TextBox_DIST5
        TextBox_DIST(6) = TextBox_DIST6
        TextBox_DIST(7) = TextBox_DIST7
        TextBox_DIST(8) = TextBox_DIST8
        TextBox_DIST(9) = TextBox_DIST9
        TextBox_DIST(10) = TextBox_DIST10
        TextBox_DIST(11) = TextBox_DIST11
        TextBox_DIST(12) = TextBox_DIST12
        TextBox_DIST(13) = TextBox_DIST13
        TextBox_DIST(14) = TextBox_DIST14
        TextBox_DIST(15) = TextBox_DIST15
        TextBox_DIST(16) = TextBox_DIST16
        TextBox_DIST(17) = TextBox_DIST17
        TextBox_DIST(18) = TextBox_DIST18
        TextBox_DIST(19) = TextBox_DIST19
        TextBox_DIST(20) = TextBox_DIST20
        TextBox_DIST(21) = TextBox_DIST21
        TextBox_DIST(22) = TextBox_DIST22
        TextBox_DIST(23) = TextBox_DIST23
        TextBox_DIST(24) = TextBox_DIST24
        TextBox_DIST(25) = TextBox_DIST25
        TextBox_DIST(26) = TextBox_DIST26
        TextBox_DIST(27) = TextBox_DIST27
        TextBox_DIST(28) = TextBox_DIST28
        TextBox_DIST(29) = TextBox_DIST29
        TextBox_DIST(30) = TextBox_DIST30
        TextBox_DIST(31) = TextBox_DIST31
        TextBox_DIST(32) = TextBox_DIST32
        TextBox_DIST(33) = TextBox_DIST33
        TextBox_DIST(34) = TextBox_DIST34
        TextBox_DIST(35) = TextBox_DIST35
        TextBox_DIST(36) = TextBox_DIST36
        TextBox_DIST(37) = TextBox_DIST37
        TextBox_DIST(38) = TextBox_DIST38
        TextBox_DIST(39) = TextBox_DIST39
        TextBox_DIST(40) = TextBox_DIST40
        TextBox_DIST(41) = TextBox_DIST41
        TextBox_DIST(42) = TextBox_DIST42
        TextBox_DIST(43) = TextBox_DIST43
        TextBox_DIST(44) = TextBox_DIST44
        TextBox_DIST(45) = TextBox_DIST45
        TextBox_DIST(46) = TextBox_DIST46
        TextBox_DIST(47) = TextBox_DIST47
        TextBox_DIST(48) = TextBox_DIST48
        TextBox_DIST(49) = TextBox_DIST49

        TextBox_DIST_N(1) = TextBox_DIST_N1
        TextBox_DIST_N(2) = TextBox_DIST_N2
        TextBox_DIST_N(3) = TextBox_DIST_N3
        TextBox_DIST_N(4) = TextBox_DIST_N4
        TextBox_DIST_N(5) = TextBox_DIST_N5
        TextBox_DIST_N(6) = TextBox_DIST_N6
        TextBox_DIST_N(7) = TextBox_DIST_N7
        TextBox_DIST_N(8) = TextBox_DIST_N8
        TextBox_DIST_N(9) = TextBox_DIST_N9
        TextBox_DIST_N(10) = TextBox_DIST_N10
        TextBox_DIST_N(11) = TextBox_DIST_N11
        TextBox_DIST_N(12) = TextBox_DIST_N12
        TextBox_DIST_N(13) = TextBox_DIST_N13
        TextBox_DIST_N(14) = TextBox_DIST_N14
        TextBox_DIST_N(15) = TextBox_DIST_N15
        TextBox_DIST_N(16) = TextBox_DIST_N16
        TextBox_DIST_N(17) = TextBox_DIST_N17
        TextBox_DIST_N(18) = TextBox_DIST_N18
        TextBox_DIST_N(19) = TextBox_DIST_N19
        TextBox_DIST_N(20) = TextBox_DIST_N20
        TextBox_DIST_N(21) = TextBox_DIST_N21
        TextBox_DIST_N(22) = TextBox_DIST_N22
        TextBox_DIST_N(23) = TextBox_DIST_N23
        TextBox_DIST_N(24) = TextBox_DIST_N24
        TextBox_DIST_N(25) = TextBox_DIST_N25
        TextBox_DIST_N(26) = TextBox_DIST_N26
        TextBox_DIST_N(27) = TextBox_DIST_N27
        TextBox_DIST_N(28) = TextBox_DIST_N28
        TextBox_DIST_N(29) = TextBox_DIST_N29
        TextBox_DIST_N(30) = TextBox_DIST_N30
        TextBox_DIST_N(31) = TextBox_DIST_N31
        TextBox_DIST_N(32) = TextBox_DIST_N32
        TextBox_DIST_N(33) = TextBox_DIST_N33
        TextBox_DIST_N(34) = TextBox_DIST_N34
        TextBox_DIST_N(35) = TextBox_DIST_N35
        TextBox_DIST_N(36) = TextBox_DIST_N36
        TextBox_DIST_N(37) = TextBox_DIST_N37
        TextBox_DIST_N(38) = TextBox_DIST_N38
        TextBox_DIST_N(39) = TextBox_DIST_N39
        TextBox_DIST_N(40) = TextBox_DIST_N40
        TextBox_DIST_N(41) = TextBox_DIST_N41
        TextBox_DIST_N(42) = TextBox_DIST_N42
        TextBox_DIST_N(43) = TextBox_DIST_N43
        TextBox_DIST_N(44) = TextBox_DIST_N44
        TextBox_DIST_N(45) = TextBox_DIST_N45
        TextBox_DIST_N(46) = TextBox_DIST_N46
        TextBox_DIST_N(47) = TextBox_DIST_N47
        TextBox_DIST_N(48) = TextBox_DIST_N48
        TextBox_DIST_N(49) = TextBox_DIST_N49

        ' b_init is set before Clear_PT_Array resets the 49 rows.
        b_init = True
        ' This call must stay after the five array fills above, because Clear_PT_Array reads
        ' indexes 1 to 49 of each array.
        Clear_PT_Array()


        ' For the 201a method the duration panel is hidden and the duration text is set to "9999".
        ' For any other method the panel is shown and a leftover "9999" is replaced with "1", so
        ' the value doesn't carry over when the method changes.
        If Gs_Run_Profile(PRO_EPA_METHOD) = "B - Method 201a" Then
            Panel_Test_Duration.Visible = False
            TextBox_Sample_Duration_Min.Text = "9999"
        Else
            Panel_Test_Duration.Visible = True
            If TextBox_Sample_Duration_Min.Text = "9999" Then
                TextBox_Sample_Duration_Min.Text = "1"
            End If
        End If

        ' Cleared as the last step, after all the text and check changes made during load.
        b_Changed_Flag = False

    End Sub

    ''' <summary>
    ''' Resets the traverse-point grid to its empty state. The port and point headers and combo
    ''' boxes get their colours, and each of the 49 rows gets its number as the label text. The four
    ''' input boxes in each row are emptied, given the disabled colour and disabled. The row label
    ''' is recoloured but not disabled.
    ''' </summary>
    Public Sub Clear_PT_Array()

        Dim i As Integer

        Label_Port.ForeColor = Color_Port
        Label_Ports2.ForeColor = Color_Port
        ComboBox_Ports.ForeColor = Color_Port
        Label_Point.ForeColor = Color_Point
        Label_Points2.ForeColor = Color_Point
        ComboBox_Points.ForeColor = Color_Point

        For i = 1 To 49
            Label_TP(i).Text = CStr(i)
            Gs_PORT(i).Text = ""
            Gs_POINT(i).Text = ""
            TextBox_DIST(i).Text = ""
            TextBox_DIST_N(i).Text = ""
            Label_TP(i).BackColor = Color_Disabled
            Gs_PORT(i).BackColor = Color_Disabled
            Gs_POINT(i).BackColor = Color_Disabled
            TextBox_DIST(i).BackColor = Color_Disabled
            TextBox_DIST_N(i).BackColor = Color_Disabled
            Gs_PORT(i).Enabled = False
            Gs_POINT(i).Enabled = False
            TextBox_DIST(i).Enabled = False
            TextBox_DIST_N(i).Enabled = False
        Next i

    End Sub

    ''' <summary>
    ''' Formats a distance for display. Values of 100 or more are rounded half up to a whole number
    ''' with Int(x + 0.5), so 123.5 becomes "124" and 123.4 becomes "123". Smaller values use
    ''' Format4Three for metric profiles and Format4One otherwise. Because the parameter is an
    ''' Object, the comparison and the arithmetic are late-bound on whatever value is passed in.
    ''' </summary>
    Function Format4_M1_Distance(ByVal fTemp As Object) As String

        If fTemp >= 100 Then
            Return CStr(Int(fTemp + 0.5))
        Else
            If Gs_Run_Profile(PRO_UNIT_TYPE) = "M" Then
                Return Format4Three(fTemp)
            Else
                Return Format4One(fTemp)
            End If
        End If

    End Function


End Class
