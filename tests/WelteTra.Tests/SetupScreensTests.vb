Imports System.IO

''' <summary>
''' The test setup screens and leak tests: a Method 5 and a 201a job through the screens' own
''' handlers, the leak tests on their readings, and the formulas and unit branches they rest on.
''' </summary>
Public Class SetupScreensTests

    ''' <summary>Runs body on the UI thread with a scratch profile file; puts back the globals it touches.</summary>
    Private Shared Sub Job(ByVal body As Action)
        UI.Run(Sub()
                   Dim aProfile = CType(Gs_Run_Profile.Clone(), String())
                   Dim aQueue = CType(Gs_TX_Queue.Clone(), String())
                   Dim aCal = CType(Gi_Calibration_Val_.Clone(), Integer())
                   Dim sDefault = Gs_Default_Profile, sCal = Gs_Cal_String, bEnglish = Gb_English_Unit
                   Gs_Default_Profile = Path.GetTempFileName()
                   Try
                       body()
                   Finally
                       File.Delete(Gs_Default_Profile)
                       Gs_Default_Profile = sDefault : Gs_Cal_String = sCal : Gb_English_Unit = bEnglish
                       aProfile.CopyTo(Gs_Run_Profile, 0) : aQueue.CopyTo(Gs_TX_Queue, 0) : aCal.CopyTo(Gi_Calibration_Val_, 0)
                       Gi_Console_Mode = Gi_MODE_DONT_KNOW : Gb_Connected = False : Gb_Do_Postleak = False : Gd_Delta_H = 0 : Gd_Delta_P = 0 : Gd_Baro = 0
                       Gb_CheckBox_Other_Pre_Test_Data = False : Gb_CheckBox_Nozzle_Size_Selection = False
                       Gb_CheckBox_K_Factor_Calculation = False : Gb_CheckBox_Pre_Leak_Test = False : Gb_CheckBox_Post_Leak_Test = False
                       Gb_CheckBox_Method_1 = False : Gb_CheckBox_Method_2 = False
                   End Try
               End Sub)
    End Sub

    ''' <summary>Starts a leak test screen on the reading, locks it with Test and lets the holding time run.</summary>
    Private Shared Sub Run_Leak_Test(ByVal f As Leak_Test_Back, ByVal dDrift_To As Double)
        f.Show()
        f.Do_Stuff()
        f.Button_Start.PerformClick()
        f.Do_Stuff()
        f.Button_Test_1.PerformClick()
        Gd_Delta_H = dDrift_To : Gd_Delta_P = dDrift_To
        For i As Integer = 1 To 20
            Gi_Inbound(IB_RTC_MMSS) += 1
            f.Do_Stuff()
        Next
    End Sub

    <Fact>
    Public Sub Method5JobThroughOtherDataAndNozzleSize()
        Job(Sub()
                Gi_Console_Mode = Gi_MODE_SETUP : Gb_English_Unit = True
                For Each p In {({3, "E"}), ({138, "A - Method 5"}), ({82, "0.75"}), ({83, "29.92"}), ({84, "90"}), ({76, "0.84"}),
                               ({85, "0"}), ({77, "250"}), ({78, "29.92"}), ({25, "1.00"}), ({95, "248"}), ({96, "248"})}
                    Gs_Run_Profile(p(0)) = p(1)
                Next
                Dim od As New Other_Data
                od.Show()
                od.TextBox_CO2.Text = "12" : od.TextBox_O2.Text = "6" : od.TextBox_CO.Text = "0" : od.TextBox_N2.Text = "82"
                od.TextBox_Moisture_Content.Text = "10"
                WaitFor(Function() od.TextBox_Molecular_Weight.Text = "30.16")
                od.Button_Accept.PerformClick()
                Assert.Equal({"30.16", "0.1", "3"}, {Gs_Run_Profile(PRO_STACK_GAS_MOL_WEIGHT_DRY), Gs_Run_Profile(PRO_NOZZLE_BWS), Gs_Run_Profile(PRO_NO_CONNECTION_PROGRESS)})
                Assert.Equal("H120,120", Gs_TX_Queue(Gi_Q_SET_TEMPERATURE))
                Assert.True(Gb_CheckBox_Other_Pre_Test_Data)
                Assert.Contains(": 30.16", File.ReadAllText(Gs_Default_Profile))

                ' Dn = sqrt(0.03575 Qm Pm / (Tm Cp) / (1 - Bws) sqrt(Ts Ms / (Ps dP))), Ms = 30.16 * 0.9 + 1.8
                Dim nz As New Nozzle_Size
                nz.Show()
                nz.TextBox_Selected_Nozzle_Size.Text = "0.25"
                WaitFor(Function() nz.Button_Accept.Enabled)
                nz.Cal_Nozzle()
                Assert.Equal("0.2249", nz.Label_Cal_Nozzle.Text)
                nz.Button_Accept.PerformClick()
                Assert.Equal({"0.25", "0.2249", "6"}, {Gs_Run_Profile(PRO_NOZZLE_USED), Gs_Run_Profile(PRO_NOZZLE_CAL_VAL), CStr(Gs_Run_Profile(PRO_NO_CONNECTION_PROGRESS))})
                Assert.True(Gb_CheckBox_Nozzle_Size_Selection)
            End Sub)
    End Sub

    <Fact>
    Public Sub Method201aJobThroughDeltaHTargetAndNozzle()
        Job(Sub()
                Gi_Console_Mode = Gi_MODE_SETUP : Gb_English_Unit = False : Gs_Console_Mode = ""
                For Each p In {({3, "M"}), ({138, "B - Method 201a"}), ({156, "PM10"}), ({6, "12"}), ({7, "6"}), ({8, "0"}), ({9, "82"}),
                               ({136, "FALSE"}), ({86, "0.1"}), ({141, "760"}), ({142, "0"}), ({147, "48.26"}), ({148, "32"}), ({77, "121"}),
                               ({76, "0.84"}), ({24, "3.5"}), ({25, "12.25"}), ({26, "12.25|121"})}
                    Gs_Run_Profile(p(0)) = p(1)
                Next
                Dim dh As New Delta_H_Target_201a
                dh.Show()
                WaitFor(Function() dh.TextBox_Velocity.Text <> "")
                ' Vs = 34.96 Cp sqrt(dP) sqrt(Ts / (Mw Ps)), Mw = 30.16 * 0.9 + 1.8 = 28.94, Ps = 760 mm, Ts = 394.15 K
                Assert.Equal("13.76", dh.TextBox_Velocity.Text)
                Dim sTarget As String = dh.TextBox_Delta_H_Target_inH2O.Text
                Assert.True(Val(sTarget) > 0)
                Assert.Equal(Format4One(Conv_in2mm(Val(sTarget))), dh.Label_Delta_H_Target.Text)
                dh.Button_Accept2.PerformClick()
                Assert.Equal({sTarget, "13.76", "760.0", "6"}, {Gs_Run_Profile(PRO_201A_TARGET_DELTA_H_inH2O), Gs_Run_Profile(PRO_STACK_GAS_VELOCITY_NATIVE), Gs_Run_Profile(PRO_NATIVE_201A_ABS_STACK_PRESSURE_USED), CStr(Gs_Run_Profile(PRO_NO_CONNECTION_PROGRESS))})
                Assert.Equal(Format4Five(Gd_201a_Qs_Used), Gs_Run_Profile(PRO_201A_Qs_CFM))
                Assert.True(Gb_CheckBox_Nozzle_Size_Selection)

                ' Ideal nozzle: Dn = sqrt(3.056 Qs / Vs) in inches from cfm and ft/s
                Dim nz As New Nozzle_Size_201a
                nz.Show()
                nz.TextBox_Selected_Nozzle_Size.Text = "6"
                WaitFor(Function() nz.TextBox_Ideal_Nozzle_Size.Text <> "")
                Assert.InRange(Val(nz.TextBox_Ideal_Nozzle_Size.Text) - Conv_in2mm(Math.Sqrt(3.056 * Gd_201a_Qs_Used / Conv_m2ft(13.76))), -0.06, 0.06)
                nz.Button_Accept.PerformClick()
                Assert.Equal({"6", "7"}, {Gs_Run_Profile(PRO_NOZZLE_USED), CStr(Gs_Run_Profile(PRO_NO_CONNECTION_PROGRESS))})
                Assert.True(Gb_CheckBox_K_Factor_Calculation)
            End Sub)
    End Sub

    ''' <summary>
    ''' Method 1 from the main form's button: a round duct of 62 in far wall and 2 in nipple, 15 ft
    ''' downstream and 45 ft upstream of disturbances needs 12 points; on 2 ports of 6 the first
    ''' three sit at 4.4, 14.6 and 29.6 % of the 60 in diameter.
    ''' </summary>
    <Fact>
    Public Sub Method1TraversePointsFromTheDuct()
        Job(Sub()
                Dim f = Global.WelteTra.My.Forms.WelteTra
                f.Show()
                Gs_Run_Profile(PRO_UNIT_TYPE) = "E" : Gb_English_Unit = True : Gs_Run_Profile(PRO_STACK_GEOMETRY) = "C" : Gs_Run_Profile(PRO_SAMPLE_TIME_IN_SECONDS) = "60"
                Gb_CheckBox_Other_Pre_Test_Data = True
                Dim aShown() As String = Nothing
                Dim tm As New Timer With {.Interval = 100}
                AddHandler tm.Tick, Sub()
                                        Dim m = Application.OpenForms.OfType(Of Method_1)().FirstOrDefault()
                                        If m Is Nothing Then Return
                                        tm.Stop()
                                        m.TextBox_FW.Text = "62" : m.TextBox_NW.Text = "2" : m.TextBox_DN_Dist.Text = "15" : m.TextBox_UP_Dist.Text = "45"
                                        WaitFor(Function() m.Label_Pts_Required_.Text = "12")
                                        m.ComboBox_Ports.Text = "2" : m.ComboBox_Points.Text = "6" : m.TextBox_Sample_Duration_Min.Text = "2"
                                        WaitFor(Function() m.TextBox_DIST3.Text <> "" And m.Button_Accept.Enabled)
                                        aShown = {m.Label_Pts_Required_.Text, m.Label_TP_Used.Text, m.TextBox_DIST1.Text, m.TextBox_DIST2.Text, m.TextBox_DIST3.Text, m.TextBox_DIST_N1.Text}
                                        m.Button_Accept.PerformClick()
                                    End Sub
                tm.Start()
                Assert.True(WaitFor(Function() f.Button_Method_1.CanSelect))
                f.Button_Method_1.PerformClick()
                f.Close()
                Assert.Equal({"12", "12", "2.6", "8.8", "17.8", "4.6"}, aShown)
                Assert.Equal({"C", "62", "2", "15", "45", "2", "6", "120", "4"}, {Gs_Run_Profile(PRO_STACK_GEOMETRY), Gs_Run_Profile(PRO_DIST_LFW), Gs_Run_Profile(PRO_DIST_LNW), Gs_Run_Profile(PRO_DIST_DOWNSTREAM),
                             Gs_Run_Profile(PRO_DIST_UPSTREAM), Gs_Run_Profile(PRO_PORTS_USE), Gs_Run_Profile(PRO_POINTS_USE), Gs_Run_Profile(PRO_SAMPLE_TIME_IN_SECONDS), CStr(Gs_Run_Profile(PRO_NO_CONNECTION_PROGRESS))})
                Assert.True(Gb_CheckBox_Method_1)
                Assert.EndsWith(": 6", File.ReadAllLines(Gs_Default_Profile)(19))
            End Sub)
    End Sub

    ''' <summary>
    ''' Method 2 from the main form's button on the console stand-in: three points of live Delta P
    ''' and stack temperature, the stack pressure from Stack_Pressure; the average square root of
    ''' Delta P and the stack velocity go to the profile, and the closed screen leaves the file alone.
    ''' </summary>
    <Fact>
    Public Sub Method2FromTheMainFormOnTheStandIn()
        Job(Sub()
                On_Stand_In(Sub(f)
                                Gb_English_Unit = False : Gb_CheckBox_Other_Pre_Test_Data = True
                                For Each p In {({3, "M"}), ({138, "A - Method 5"}), ({18, "1"}), ({19, "3"}), ({75, "34.96"}), ({76, "0.84"}),
                                               ({10, "29.00"}), ({86, "0.1"}), ({113, "False"}), ({24, ""}), ({25, ""}), ({26, ""}), ({27, ""}), ({28, ""})}
                                    Gs_Run_Profile(p(0)) = p(1)
                                Next
                                Assert.True(WaitFor(Function() f.Button_Method_2.Enabled))
                                Dim m As Method_2 = Nothing
                                Dim tm As New Timer With {.Interval = 300}, tp As New Timer With {.Interval = 300}
                                AddHandler tp.Tick, Sub()
                                                        Dim sp = Application.OpenForms.OfType(Of Stack_Pressure)().FirstOrDefault(Function(x) x.Visible)
                                                        If sp Is Nothing Then Return
                                                        tp.Stop()
                                                        WaitFor(Function() sp.Label_PS_mm.Text <> "")
                                                        sp.Button_1.PerformClick() : sp.Button_2.PerformClick() : sp.Button_3.PerformClick()
                                                        sp.Button_Accept.PerformClick()
                                                        WaitFor(Function() Not Gb_Still_Saving_2_Console And sp.Button_Exit.Enabled, 20000)
                                                        sp.Button_Exit.PerformClick()
                                                    End Sub
                                AddHandler tm.Tick, Sub()
                                                        m = Application.OpenForms.OfType(Of Method_2)().FirstOrDefault(Function(x) x.Visible)
                                                        If m Is Nothing Then Return
                                                        tm.Stop()
                                                        For Each b In {m.Button1, m.Button2, m.Button3}
                                                            WaitFor(Function() False, 600)
                                                            b.PerformClick()
                                                        Next
                                                        tp.Start()
                                                        m.Button_More_Ps.PerformClick()
                                                        WaitFor(Function() m.TextBox_Stack_Absolute_Pressure.Text = Format4One(Gd_Stack_Static_mm))
                                                        m.Button_Use_This_Number.PerformClick()
                                                        WaitFor(Function() m.Button_Accept.Enabled And IsNumeric(m.TextBox_Stack_Velocity.Text))
                                                        m.Button_Accept.PerformClick()
                                                    End Sub
                                tm.Start()
                                f.Button_Method_2.PerformClick()
                                tm.Dispose() : tp.Dispose()

                                ' Vs = Kp Cp avg(sqrt dP) sqrt(Ts / (Ps Ms)), Ms = 29 * 0.9 + 18 * 0.1, Ts in K, Ps in mm Hg
                                Dim aDp = {m.TextBox_POINT1, m.TextBox_POINT2, m.TextBox_POINT3}.Select(Function(t) Val(t.Text)).ToArray()
                                Dim aTs = {m.TextBox_TEMP1, m.TextBox_TEMP2, m.TextBox_TEMP3}.Select(Function(t) Val(t.Text)).ToArray()
                                Assert.All(aDp, Sub(d) Assert.InRange(d, 0.05, 0.55))
                                Assert.All(aTs, Sub(t) Assert.InRange(t, 15.0, 30.0))
                                Dim sSqrt As String = Format4Two(aDp.Average(Function(d) Math.Sqrt(d)))
                                Dim dTs As Double = Val(Format4One(aTs.Average())), dPs As Double = Val(Format4One(Gd_Stack_Static_mm))
                                Assert.InRange(dPs, 740.0, 781.0)
                                Assert.Equal({sSqrt, Format4One(dTs), Format4One(dPs)}, {Gs_Run_Profile(PRO_SQR_DEL_P_AVG_NATIVE), Gs_Run_Profile(PRO_NATIVE_STACK_TEMP), Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE)})
                                Assert.Equal(Format4Two(34.96 * 0.84 * Val(sSqrt) * Math.Sqrt((dTs + 273.15) / (dPs * 27.9))), Gs_Run_Profile(PRO_STACK_VELOCITY))
                                Assert.True(Gb_CheckBox_Method_2)
                                Assert.Contains(": " & Gs_Run_Profile(PRO_STACK_VELOCITY), File.ReadAllText(Gs_Default_Profile))

                                ' Closed, the screen saves the profile no more.
                                File.Delete(Gs_Default_Profile)
                                Assert.False(WaitFor(Function() File.Exists(Gs_Default_Profile), 4000))
                            End Sub)
            End Sub)
    End Sub

    <Fact>
    Public Sub LeakTestsPassAndFailOnTheReadings()
        Job(Sub()
                ' Post-leak test holding steady: passes, saves, marks the step, valves back to normal.
                Gb_Do_Postleak = True : Gd_Delta_H = 90
                Dim lt As New Leak_Test
                Run_Leak_Test(lt, 90.3)
                Assert.True(lt.Button_Save.Enabled)
                lt.Button_Save.PerformClick()
                Assert.True(Gb_CheckBox_Post_Leak_Test)
                Assert.Equal("L000", Gs_TX_Queue(Gi_Q_CMD_BACK_LEAK_TEST_VALVES))
                Assert.EndsWith(": T", File.ReadAllLines(Gs_Default_Profile)(PRO_CHECKBOX_POST_LEAK_TEST))

                ' On the console: the leak-check valves are back to normal once the profile save is done.
                On_Stand_In(Sub(f)
                                Gd_Delta_H = 90
                                Dim lc As New Leak_Test
                                Run_Leak_Test(lc, 90.3)
                                Assert.True(WaitFor(Function() Gi_Inbound(IB_SD_SUBBLOCK_N_OUTPUT_VAL) = 1))
                                lc.Button_Save.PerformClick()
                                Assert.True(WaitFor(Function() Not Gb_Still_Saving_2_Console And Gi_Inbound(IB_SD_SUBBLOCK_N_OUTPUT_VAL) = 0, 30000))
                            End Sub)

                ' Pre-leak test drifting past the window (90 +- 0.9 mm): fails, nothing to save.
                Gb_Do_Postleak = False : Gd_Delta_H = 90
                Dim lf As New Leak_Test
                Assert.Equal(1, Boxes_Closed(Sub() Run_Leak_Test(lf, 91)))
                Assert.Equal("L001", Gs_TX_Queue(Gi_Q_CMD_BACK_LEAK_TEST_VALVES))
                Assert.False(lf.Button_Save.Enabled)
                Assert.False(Gb_CheckBox_Pre_Leak_Test)
                lf.Button_Exit.PerformClick()
                Assert.Equal("L000", Gs_TX_Queue(Gi_Q_CMD_BACK_LEAK_TEST_VALVES))

                ' Pitot leak test on Delta P: its rows go to the console as "Q" sections of at most 480 characters.
                Gb_Connected = True : Gd_Delta_P = 88.9
                Dim aSent As New List(Of String)
                Dim tx As New Timer With {.Interval = 20}
                AddHandler tx.Tick, Sub()
                                        If Gs_TX_Queue(Gi_Q_CMD_SAVE_UPLOAD_DATA_SECTION) <> "" Then aSent.Add(Gs_TX_Queue(Gi_Q_CMD_SAVE_UPLOAD_DATA_SECTION))
                                        Gs_TX_Queue(Gi_Q_CMD_SAVE_UPLOAD_DATA_SECTION) = ""
                                    End Sub
                tx.Start()
                Dim pt As New Pitot_Leak_Test
                Run_Leak_Test(pt, 89)
                pt.Button_Save.PerformClick()
                tx.Stop()
                Assert.True(aSent.Count > 1)
                Assert.All(aSent, Sub(s) Assert.True(s.StartsWith("uQ") And s.Length <= 482))
                Dim sText As String = String.Concat(aSent.Select(Function(s) s.Substring(2)))
                Assert.Contains(",PITOT_TEST,-,-,-,-,-,-,-,-,-,-,-,-,-,-,-,""---[ PITOT_TEST START ]---""" & vbCrLf, sText)
                Assert.Contains("Pitot Leak Test Reault: PASS", sText)
                Assert.False(Gb_Still_Saving_2_Console)
            End Sub)
    End Sub

    <Fact>
    Public Sub SetupFormulasAndTheirUnitBranches()
        Job(Sub()
                ' Md = 0.44 CO2 + 0.32 O2 + 0.28 (CO + N2); a user-specified Md is taken as stored.
                For Each p In {({6, "12"}), ({7, "6"}), ({8, "0"}), ({9, "82"}), ({10, "29.5"}), ({136, "FALSE"})}
                    Gs_Run_Profile(p(0)) = p(1)
                Next
                Assert.Equal("30.16", Md_Dry_From_Profile())
                Gs_Run_Profile(PRO_OTHER_DATA_MANUAL_MD) = "TRUE"
                Assert.Equal("29.50", Md_Dry_From_Profile())

                ' Pm = Pbar + Delta H@ / 13.6 (Delta H@ 48.26 mm from the calibration): inHg, kPa or mm.
                For i As Integer = 127 To 147 Step 5
                    Gi_Calibration_Val_(i) = 482 : Gi_Calibration_Val_(i + 1) = 6000
                Next
                Gs_Cal_String = Cal_String_TX()
                Gd_Baro = 760
                Gb_English_Unit = True
                Assert.Equal("30.06", Calculate_Pm())
                Gb_English_Unit = False : Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE) = "True"
                Assert.Equal("101.80", Calculate_Pm())
                Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE) = "False"
                Assert.Equal("764", Calculate_Pm())

                ' A change of units converts each traverse point's Delta P and its temperature, the
                ' stack temperature, and the average square root of Delta P by its square.
                Gs_Run_Profile(PRO_UNIT_TYPE) = "E" : Gs_Run_Profile(PRO_DEL_P_TP1) = "1|212" : Gs_Run_Profile(PRO_DEL_P_TP2) = "|"
                Gs_Run_Profile(PRO_NATIVE_STACK_TEMP) = "212" : Gs_Run_Profile(PRO_SQR_DEL_P_AVG_NATIVE) = "1"
                Dim ji As New Job_Info
                ji.Show()
                Gs_Run_Profile(PRO_UNIT_TYPE) = "M"
                ji.ConvertValues()
                Assert.Equal({"25.4|100.0", "|", "100.0", "5.04"}, {Gs_Run_Profile(PRO_DEL_P_TP1), Gs_Run_Profile(PRO_DEL_P_TP2), Gs_Run_Profile(PRO_NATIVE_STACK_TEMP), Gs_Run_Profile(PRO_SQR_DEL_P_AVG_NATIVE)})
                ji.Dispose()
            End Sub)
    End Sub

    ''' <summary>
    ''' Method 1 on a round duct typed in by hand: blank walls show no diameter, a short upstream
    ''' run hides the point counts, and a change to a rectangular duct keeps what was typed.
    ''' </summary>
    <Fact>
    Public Sub Method1FollowsTheTypedDuct()
        Job(Sub()
                Gs_Run_Profile(PRO_UNIT_TYPE) = "E" : Gb_English_Unit = True : Gs_Run_Profile(PRO_STACK_GEOMETRY) = "C"
                For i As Integer = 13 To 17
                    Gs_Run_Profile(i) = ""
                Next
                Dim m As New Method_1
                m.Show()
                Assert.False(WaitFor(Function() m.Label_D.Text <> "?", 1500))
                ' 15 ft up and down a 5 ft duct are 3 diameters: 24 particulate and 16 velocity points upstream.
                m.TextBox_FW.Text = "62" : m.TextBox_NW.Text = "2" : m.TextBox_DN_Dist.Text = "15" : m.TextBox_UP_Dist.Text = "15"
                Assert.True(WaitFor(Function() m.Label_Pts_Required_.Text = "24"))
                Assert.Equal("16", m.Label_Up_Velocity.Text)
                m.TextBox_UP_Dist.Text = "5"
                Assert.True(WaitFor(Function() Not m.Panel_TP_Required.Visible))
                m.RadioButton_Rectangular.Checked = True
                Assert.Equal({"62", "2"}, {m.TextBox_FW.Text, m.TextBox_NW.Text})
                m.Dispose()
            End Sub)
    End Sub

    ''' <summary>16 points are checked again when the profile switches: an error under 201a, none under Method 5.</summary>
    <Fact>
    Public Sub Method1RechecksThePointsOnAProfileSwitch()
        Job(Sub()
                Gs_Run_Profile(PRO_EPA_METHOD) = "A - Method 5" : Gs_Run_Profile(PRO_UNIT_TYPE) = "E" : Gb_English_Unit = True : Gs_Run_Profile(PRO_STACK_GEOMETRY) = "C"
                Dim m As New Method_1
                m.Show()
                m.TextBox_FW.Text = "62" : m.TextBox_NW.Text = "2" : m.TextBox_DN_Dist.Text = "15" : m.TextBox_UP_Dist.Text = "45"
                m.ComboBox_Ports.Text = "2" : m.ComboBox_Points.Text = "8" : m.TextBox_Sample_Duration_Min.Text = "2" : m.TextBox_Change_Pt_Notification.Text = "10"
                Assert.True(WaitFor(Function() m.Label_TP_Used.Text = "16" And m.Button_Accept.Enabled))
                Gs_Run_Profile(PRO_EPA_METHOD) = "B - Method 201a"
                Dim bError = WaitFor(Function() m.Label_Many_pts_Warning.Visible And Not m.Button_Accept.Enabled, 2000)
                Gs_Run_Profile(PRO_EPA_METHOD) = "A - Method 5"
                Dim bCleared = WaitFor(Function() Not m.Label_Many_pts_Warning.Visible And m.Button_Accept.Enabled, 2000)
                m.Dispose()
                Assert.Equal({True, True}, {bError, bCleared})
            End Sub)
    End Sub

    ''' <summary>
    ''' Method 2 in Pa and kPa with a blank stored moisture: the stored points stay, the velocity
    ''' takes the average square root of Pa to mm H2O by the root of the factor, and a non-numeric
    ''' average locks Accept.
    ''' </summary>
    <Fact>
    Public Sub Method2KeepsTheStoredPointsAndWorksInPa()
        Job(Sub()
                Gb_English_Unit = False
                For Each p In {({3, "M"}), ({138, "A - Method 5"}), ({18, "1"}), ({19, "2"}), ({75, "34.96"}), ({76, "0.84"}), ({10, "29.00"}),
                               ({86, ""}), ({113, "True"}), ({24, ""}), ({26, "9.8|20"}), ({27, "9.8|20"}), ({77, "20"}), ({78, "101.3"}), ({79, ""})}
                    Gs_Run_Profile(p(0)) = p(1)
                Next
                Dim m As New Method_2
                m.Show()
                Assert.Equal({"9.8", "20"}, {m.TextBox_POINT1.Text, m.TextBox_TEMP1.Text})
                m.TextBox_SQR_Delta_P_Avg.Text = "3.13"
                Assert.True(WaitFor(Function() IsNumeric(m.TextBox_Stack_Velocity.Text)))
                ' Vs = Kp Cp avg(sqrt dP) sqrt(Ts / (Ps Ms)), sqrt dP in mm H2O = sqrt Pa / sqrt 9.80665, Ms = 29
                Assert.Equal(Format4Two(34.96 * 0.84 * 3.13 / Math.Sqrt(9.80665) * Math.Sqrt(293.15 / (Conv_kPaHg2mm(101.3) * 29))), m.TextBox_Stack_Velocity.Text)
                m.TextBox_SQR_Delta_P_Avg.Text = "x"
                Assert.False(WaitFor(Function() m.Button_Accept.Enabled, 1500))
                m.Dispose()
            End Sub)
    End Sub

    ''' <summary>The 201a Delta H target screen opens on a blank stored moisture and takes a static pressure of a few tenths.</summary>
    <Fact>
    Public Sub DeltaHTargetTakesASmallStaticPressure()
        Job(Sub()
                Gi_Console_Mode = Gi_MODE_SETUP : Gb_English_Unit = True : Gs_Console_Mode = ""
                For Each p In {({3, "E"}), ({138, "B - Method 201a"}), ({156, "PM10"}), ({6, "12"}), ({7, "6"}), ({8, "0"}), ({9, "82"}),
                               ({136, "FALSE"}), ({86, ""}), ({141, "29.92"}), ({142, "0.3"}), ({147, "1.9"}), ({148, "90"}), ({77, "250"}),
                               ({76, "0.84"}), ({24, "0.7"}), ({25, "0.49"}), ({26, "0.49|250"})}
                    Gs_Run_Profile(p(0)) = p(1)
                Next
                Dim dh As New Delta_H_Target_201a
                dh.Show()
                Assert.True(WaitFor(Function() dh.TextBox_Velocity.Text <> ""))
                Assert.Equal(dh.TextBox_P_Bar.BackColor, dh.TextBox_Pg_Static.BackColor)
                dh.Dispose()
            End Sub)
    End Sub

    ''' <summary>
    ''' A profile without a unit type opens as English; accepted as English, nothing is converted.
    ''' </summary>
    <Fact>
    Public Sub JobInfoWithoutAUnitTypeKeepsEnglishValues()
        Job(Sub()
                Gs_Run_Profile(PRO_UNIT_TYPE) = "" : Gs_Run_Profile(PRO_DIST_LFW) = "62" : Gs_Run_Profile(PRO_NATIVE_STACK_TEMP) = "212"
                Dim ji As New Job_Info
                ji.Show()
                Gs_Run_Profile(PRO_UNIT_TYPE) = "E"
                ji.ConvertValues()
                Assert.Equal({"62", "212"}, {Gs_Run_Profile(PRO_DIST_LFW), Gs_Run_Profile(PRO_NATIVE_STACK_TEMP)})
                ji.Dispose()
            End Sub)
    End Sub

    ''' <summary>A nozzle diameter typed on the K factor screen is the one Accept keeps.</summary>
    <Fact>
    Public Sub KFactorAcceptKeepsTheTypedNozzleDiameter()
        Job(Sub()
                KeepFile(Directory.GetFiles(".", "*_Config.txt")(0),
                    Sub()
                    Gi_Console_Mode = Gi_MODE_SETUP : Gb_English_Unit = True : Gs_Run_Profile(PRO_NOZZLE_USED) = "0.25" : Gs_Run_Profile(PRO_K_ORIF_COEF) = "1.9"
                    Dim kf As New K_Factor_Cal
                    kf.Show()
                    kf.TextBox_DN.Text = "0.3125"
                    Assert.True(WaitFor(Function() kf.Button_Accept.Enabled And kf.Label_K.Text <> ""))
                    kf.Button_Accept.PerformClick()
                    Assert.Equal("0.3125", Gs_Run_Profile(PRO_NOZZLE_USED))
                    Assert.Equal(0.3125, CDbl(Gf_Nozzle_Size_Selected), 4)
                    End Sub)
            End Sub)
    End Sub

    ''' <summary>
    ''' In English units the label copies the calculated nozzle size as shown; a fraction the user
    ''' declines to convert stays, and the question comes once.
    ''' </summary>
    <Fact>
    Public Sub NozzleSizeKeepsEnglishSizesAsGiven()
        Job(Sub()
                Gi_Console_Mode = Gi_MODE_SETUP : Gb_English_Unit = True
                Dim nz As New Nozzle_Size
                nz.Show()
                nz.Label_Cal_Nozzle.Text = "0.2249"
                GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(nz.Label14, {EventArgs.Empty})
                Assert.Equal("0.2249", nz.TextBox_Selected_Nozzle_Size.Text)

                Dim iAsked As Integer = 0
                Dim tm As New Timer With {.Interval = 100}
                AddHandler tm.Tick, Sub()
                                        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                            iAsked += 1
                                            f.Controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "No").PerformClick()
                                        Next
                                    End Sub
                tm.Start()
                nz.TextBox_Selected_Nozzle_Size.Text = "1/4"
                WaitFor(Function() False, 4000)
                tm.Dispose()
                Assert.Equal(1, iAsked)
                Assert.Equal("1/4", nz.TextBox_Selected_Nozzle_Size.Text)
                nz.Dispose()
            End Sub)
    End Sub

    ''' <summary>
    ''' 201a nozzle in metric: the Delta H target shows in mm, and the selected nozzle at its own
    ''' nozzle velocity is about 100 % isokinetic.
    ''' </summary>
    <Fact>
    Public Sub Nozzle201aMetricTargetAndIsokinetic()
        Job(Sub()
                Gb_English_Unit = False
                For Each p In {({3, "M"}), ({157, "0.75"}), ({144, "13.76"}), ({77, "121"}), ({148, "32"}), ({149, "760"}), ({141, "760"}),
                               ({86, "0.1"}), ({76, "0.84"}), ({146, "1.9"}), ({88, "6"})}
                    Gs_Run_Profile(p(0)) = p(1)
                Next
                Dim nz As New Nozzle_Size_201a
                nz.Show()
                Assert.Equal(Format4One(Conv_in2mm(1.9)), nz.TextBox_Delta_H_Target.Text)
                Assert.True(WaitFor(Function() nz.TextBox_ISO.Text <> "" And nz.TextBox_Nozzle_Vel.Text <> ""))
                WaitFor(Function() False, 1000)
                Assert.InRange(Val(nz.TextBox_ISO.Text), 95.0, 105.0)
                nz.Dispose()
            End Sub)
    End Sub

    ''' <summary>A saved stack pressure reopened with a negative gauge pressure shows Ps = Pbar + Pg / 13.6.</summary>
    <Fact>
    Public Sub StackPressureReopensANegativeGaugeResult()
        Job(Sub()
                Dim aOld = {Gd_Stack_Static_Baro_inches, Gd_Stack_Static_Baro_mm, Gd_Stack_Static_Del_P_mm}
                Try
                    Gb_English_Unit = False : Gb_New_Static_Stack_Pressure = False
                    Gd_Stack_Static_Baro_inches = 29.92 : Gd_Stack_Static_Baro_mm = 760 : Gd_Stack_Static_Del_P_mm = -13.6
                    Gs_Run_Profile(PRO_P_BAR) = "760" : Gs_Run_Profile(PRO_PG_STATIC) = "-13.6"
                    Dim sp As New Stack_Pressure
                    sp.Show()
                    Assert.Equal({"759.0", "759.0"}, {sp.Label_PS_mm.Text, Gs_Run_Profile(PRO_NATIVE_201A_ABS_STACK_PRESSURE_USED)})
                    sp.Dispose()
                Finally
                    Gd_Stack_Static_Baro_inches = aOld(0) : Gd_Stack_Static_Baro_mm = aOld(1) : Gd_Stack_Static_Del_P_mm = aOld(2)
                End Try
            End Sub)
    End Sub

    ''' <summary>The block Stack_Pressure saves, read back from the console, keeps the barometer apart from Ps.</summary>
    <Fact>
    Public Sub StackPressureBlockReadsBackEachField()
        Job(Sub()
                Try
                    Dim Q As String = Chr(34), sBlock As String = Q & "---[ STACK_STATIC_PRESSURE START ]---" & Q & vbCrLf
                    For Each r In {({"Barometric:", "29.92", "in-Hg"}), ({":", "760.0", "mm-Hg"}), ({":", "1013", "mb"}), ({"Delta_P:", "-0.54", "in-H2O"}), ({":", "-13.6", "mm-H2O"}),
                                   ({":", "-1", "mb"}), ({"Stack Pressure (Ps):", "29.88", "in-Hg"}), ({":", "759.0", "mm-Hg"}), ({":", "1012", "mb"})}
                        sBlock &= Q & r(0) & Gs_Member_Sep & r(1) & Gs_Member_Sep & r(2) & Q & vbCrLf
                    Next
                    Get_Stack_Static_Pressure(sBlock & Q & "Complete:" & Gs_Member_Sep & "01/02/24 10:20:30" & Q & vbCrLf & Q & "---[ /STACK_STATIC_PRESSURE END ]---" & Q)
                    Assert.Equal({29.92, 760.0, 29.88, 759.0}, {Gd_Stack_Static_Baro_inches, Gd_Stack_Static_Baro_mm, Gd_Stack_Static_in, Gd_Stack_Static_mm})
                    Assert.Equal("01/02/24 10:20:30", Gs_Stack_Static_Date_Time)
                Finally
                    Stack_Static_Clear_Values() : Gd_Stack_Static_in = 0 : Gd_Stack_Static_mm = 0
                End Try
            End Sub)
    End Sub
End Class
