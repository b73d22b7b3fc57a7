Imports System.IO
Imports System.Reflection

''' <summary>
''' The calibration screens' jobs through the forms' own handlers, and the rules they rest on.
''' </summary>
Public Class CalibrationTests

    ''' <summary>A calibration table that passes the screen's validation (values as the console keeps them).</summary>
    Private Shared Sub Set_Valid_Table()
        ' The eleven calibration points go into indices 89 to 99.
        Dim aPts() As Integer = {9960, 0, 50, 100, 150, 200, 300, 400, 500, 600, 700}   ' -40 kept as 9960
        Array.Clear(Gi_Calibration_Val_, 0, Gi_Calibration_Val_.Length)
        ' Indices 1 to 88 get distinct values 1001 to 1088, so a button showing the value of index
        ' i (for example Button12 showing 1012) proves which entry it displays.
        For i As Integer = 1 To 88 : Gi_Calibration_Val_(i) = 1000 + i : Next
        For i As Integer = 0 To 10 : Gi_Calibration_Val_(89 + i) = aPts(i) : Next
        ' Each pair is {table index, value}. For example, 101 = 7600 is shown by the screen as a
        ' barometer of 760 (tenths).
        For Each p As Integer() In {({100, 3000}), ({101, 7600}), ({102, 3000}), ({103, 1000}), ({104, 2000}), ({106, 1000}), ({107, 500}),
                                   ({108, 3000}), ({109, 1000}), ({110, 2000}), ({114, 3000}), ({115, 500}), ({116, 100}), ({120, 5})}
            Gi_Calibration_Val_(p(0)) = p(1)
        Next
        ' The serial numbers and console name are globals that the screens display and that
        ' Save_Calibrations writes.
        Gs_Console_Serial_Number = "SN-1" : Gs_DGM_Serial_Number = "DGM-2" : Gs_User_Assigned_Console_Name = "Stack 3"
    End Sub

    ''' <summary>
    ''' The calibration screens share these globals with the communication code, so every test
    ''' clears them in Finally.
    ''' </summary>
    Private Shared Sub Reset_Globals()
        Array.Clear(Gi_Calibration_Val_, 0, Gi_Calibration_Val_.Length)
        Array.Clear(Gi_Inbound, 0, Gi_Inbound.Length)
        Gs_Cal_String = "" : Gs_Cal_String_TX = Nothing : Gb_TX_Cal = False
        Gs_Console_Serial_Number = Nothing : Gs_DGM_Serial_Number = Nothing : Gs_User_Assigned_Console_Name = Nothing
        Gi_Console_Mode = Gi_MODE_DONT_KNOW : Gb_Alive_Calibration = False : Gb_Calibaration_Changed = False
        Gi_Alive_TX_Cal_n_Audit = 0 : Gi_Audit_Cal_Manual_Control = 0 : Gb_Pump_Cal = False
        Gb_TX_Heaters = False : Gs_Heaters_String_TX = Nothing
    End Sub

    <Fact>
    Public Sub GetControlArrayPutsDirectChildrenAtTheirNumber()
        UI.Run(Sub()
                   ' The panel holds a mix of names: two numbered boxes, two names whose suffix is
                   ' not a plain number, another prefix, and a Box_2 nested one panel deeper.
                   Dim p As New Panel, inner As New Panel
                   For Each s In {"Box_3", "Box_1", "Box_x", "Box_1E", "Other_2"}
                       p.Controls.Add(New TextBox With {.Name = s})
                   Next
                   inner.Controls.Add(New TextBox With {.Name = "Box_2"})
                   p.Controls.Add(inner)
                   ' Only direct children whose name is the prefix plus an integer are placed,
                   ' each at its own number. The array is sized to the highest number + 1, so 3
                   ' gives length 4, with 0 and 2 left Nothing.
                   Dim a As TextBox() = _Public.ControlArrayUtils.getControlArray(p, "Box_", "")
                   Assert.Equal(4, a.Length)
                   Assert.Equal({Nothing, "Box_1", Nothing, "Box_3"}, a.Select(Function(c) c?.Name).ToArray())
                   ' When no child matches, the result is Nothing, not an empty array.
                   Assert.Null(ControlArrayUtils.getControlArray(p, "None_", ""))
               End Sub)
    End Sub

    <Fact>
    Public Sub CalibrationsShowsTheTableAndLiveReadingsDrivesValvesAndSavesAnEditToTheConsole()
        UI.Run(Sub()
                   Try
                       Set_Valid_Table()
                       ' The table is sent as a string and then cleared from memory, so every
                       ' value the form shows must come from parsing Gs_Cal_String. The extra tail
                       ' checks what the form keeps after the table.
                       Gs_Cal_String = Cal_String_TX() & "000000" & "31333030" & "0123456789ABCDEF"
                       Array.Clear(Gi_Calibration_Val_, 0, Gi_Calibration_Val_.Length)
                       Gi_Console_Mode = Gi_MODE_SETUP
                       ' These inbound readings are the live values the screen shows and that the
                       ' TC buttons capture.
                       Gi_Inbound(IB_TC_AUX) = 555 : Gi_Inbound(IB_ADC_BARO) = 1234
                       Dim f As New Calibrations
                       ' Zero closed boxes means the table passed the screen's validation without
                       ' any message.
                       Assert.Equal(0, Boxes_Closed(Sub()
                                                        f.Show()
                                                        WaitFor(Function() f.TextBox_TC1.Text = "555")
                                                        ' filled from the console's table
                                                        Assert.Equal("1012", f.Button12.Text)
                                                        Assert.Equal("-40", f.TextBox_Calib_pt_1.Text)
                                                        Assert.Equal("760", f.TextBox_Baro_mmHg.Text)
                                                        Assert.Equal("Stack 3", f.TextBox_User_Assigned_Console_Name.Text)
                                                        ' live readings, captured by a TC button
                                                        Assert.Equal("555", f.TextBox_TC1.Text)
                                                        Assert.Equal("1234", f.TextBox_Baro.Text)
                                                        ' Clicking Button1 copies the live TC reading of 555
                                                        ' into table entry 1. The saved string confirms this
                                                        ' further down as 022B, which is 555 in hex.
                                                        f.Button1.PerformClick()
                                                        Assert.Equal("555", f.Button1.Text)
                                                        ' valves and pump reach Trans_Valves
                                                        f.TrackBar_Main.Value = 321
                                                        f.RadioButton_ON.Checked = True
                                                        f.TextBox_Protect.Text = "Enable"
                                                        WaitFor(Function() f.Panel_Enable.Enabled And Gb_Pump_Cal)
                                                        Assert.Equal(321, Gi_PWM_Main_Cal)
                                                        Assert.True(Gb_Pump_Cal)
                                                        Assert.True(Gi_Alive_TX_Cal_n_Audit > 0)
                                                        ' an edit saved to the console
                                                        f.TextBox_Baro_mmHg.Text = "750.5"
                                                        Assert.Equal("not saved", f.Label_Msg.Text)
                                                        f.Button_Save.PerformClick()
                                                        Assert.True(Gb_TX_Cal)
                                                        ' The string sent holds the 200 four-hex-digit
                                                        ' values (800 characters) followed by the text
                                                        ' fields, 994 characters in all.
                                                        Assert.Equal(994, Len(Gs_Cal_String_TX))
                                                        ' Each entry i sits at characters 4i+1 to 4i+4.
                                                        ' Index 101 is 1D51, which is 7505, so 750.5 mmHg is
                                                        ' stored in tenths.
                                                        Assert.Equal("1D51", Mid(Gs_Cal_String_TX, 4 * 101 + 1, 4))
                                                        Assert.Equal("022B", Mid(Gs_Cal_String_TX, 4 * 1 + 1, 4))
                                                        ' Index 89 is 26E8 (9960), the -40 point in the form
                                                        ' the console keeps.
                                                        Assert.Equal("26E8", Mid(Gs_Cal_String_TX, 4 * 89 + 1, 4))
                                                        Assert.Equal("534E2D3120", Mid(Gs_Cal_String_TX, 803, 10))
                                                        ' After a save, Gs_Cal_String is the sent string
                                                        ' followed by the first 14 characters of the old
                                                        ' tail: 994 + 14 = 1008.
                                                        Assert.Equal(Gs_Cal_String_TX & "00000031333030", Strings.Left(Gs_Cal_String, 1008))
                                                        Assert.Equal("", f.Label_Msg.Text)
                                                        ' Exit disposes the form and clears
                                                        ' Gb_Alive_Calibration, as the two assertions after
                                                        ' the box check show.
                                                        f.Button_Exit.PerformClick()
                                                    End Sub))
                       Assert.True(f.IsDisposed)
                       Assert.False(Gb_Alive_Calibration)
                   Finally
                       Reset_Globals()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub CalibrationFileRoundTripsAndAChangedFileIsRefused()
        UI.Run(Sub()
                   Dim sFile As String = Path.GetTempFileName()
                   Try
                       Dim f As New Calibrations
                       f.Show()
                       Set_Valid_Table()
                       ' A barometer of 761.3 mmHg, kept in tenths, marks this file's table apart
                       ' from Set_Valid_Table's 7600.
                       Gi_Calibration_Val_(Gi_CAL_BARO_mmHG) = 7613
                       ' The serials written here differ from the globals, so reading them back
                       ' proves they come from the file.
                       Boxes_Closed(Sub() Save_Calibrations(sFile, "SN-9", "DGM-8", "Name 7"))
                       ' The table is cleared so that the restore must fill every value from the
                       ' file.
                       Array.Clear(Gi_Calibration_Val_, 0, Gi_Calibration_Val_.Length)
                       f.Restore_From_File(sFile)
                       Assert.Equal(7613, Gi_Calibration_Val_(Gi_CAL_BARO_mmHG))
                       Assert.Equal(1088, Gi_Calibration_Val_(88))
                       Assert.Equal("761.3", f.TextBox_Baro_mmHg.Text)
                       Assert.Equal("-40", f.TextBox_Calib_pt_1.Text)
                       Assert.Equal({"SN-9", "DGM-8", "Name 7"}, {f.TextBox_Console_SN.Text, f.TextBox_DGM_A_SN.Text, f.TextBox_User_Assigned_Console_Name.Text})
                       ' A restored table is only in memory, so it still reads "not saved" until
                       ' it is sent.
                       Assert.Equal("not saved", f.Label_Msg.Text)

                       ' Changing one value breaks the file's key. The restore then shows one
                       ' message and leaves the table as it was (0 here).
                       File.WriteAllText(sFile, File.ReadAllText(sFile).Replace("7613", "7614"))
                       Gi_Calibration_Val_(Gi_CAL_BARO_mmHG) = 0
                       Assert.Equal(1, Boxes_Closed(Sub() f.Restore_From_File(sFile)))
                       Assert.Equal(0, Gi_Calibration_Val_(Gi_CAL_BARO_mmHG))
                       f.Dispose()
                   Finally
                       File.Delete(sFile)
                       Reset_Globals()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub CalibrationsPrintsTheScreenImage()
        UI.Run(Sub()
                   Try
                       Dim f As New Calibrations
                       f.Show()
                       ' Printing shows a box, which Boxes_Closed dismisses. The bitmap it drew
                       ' stays in the private m_PrintBitmap field, read here by reflection.
                       Boxes_Closed(Sub() f.Button_Print_Screen.PerformClick())
                       Dim bmp As System.Drawing.Bitmap = GetType(Calibrations).GetField("m_PrintBitmap", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                       Assert.Equal(f.ClientSize, bmp.Size)
                       ' the controls are in it, not only the form's background
                       Assert.NotEqual(bmp.GetPixel(1, 1), bmp.GetPixel(f.TextBox_Protect.Left + 5, f.TextBox_Protect.Top + 5))
                       f.Dispose()
                   Finally
                       Reset_Globals()
                   End Try
               End Sub)
    End Sub

    ''' <summary>
    ''' Against the console stand-in: its own heater tables edited and accepted twice, then read back
    ''' from it; Change Mode twice flips its input relays and the screen's mode follows; a capture
    ''' button copies the live external input.
    ''' </summary>
    <Fact>
    Public Sub Calibrations2LoadsEditsAndUploadsTheHeaterTables()
        ' The heater tables are globals that On_Stand_In and the screen both write, so they are
        ' kept here to be cleared in Finally.
        Dim aTables As Integer()() = {Gi_Probe_Dif, Gi_Oven_Dif, Gi_Filter_Dif, Gi_Probe_Pwr, Gi_Oven_Pwr, Gi_Filter_Pwr}
        Try
            UI.Run(Sub() On_Stand_In(Sub(m)
                       Dim f As New Calibrations2
                       f.Show()
                       ' 99 is the oven power value the screen loads for row 8 when it opens.
                       Assert.Equal("99", f.TextBox_Oven_Pwr_8.Text)
                       ' a table field that is not a number stops the page with its message
                       f.TextBox_Oven_Pwr_8.Text = ""
                       Assert.Equal(1, Boxes_Closed(Sub() f.Button_Exit.PerformClick()))
                       Assert.False(Gb_TX_Heaters)
                       ' Buttons are held by Gi_Button_Delay after a press. The next press only
                       ' takes effect once it has counted down to 0.
                       Assert.True(WaitFor(Function() Gi_Button_Delay = 0))
                       f.TextBox_Oven_Pwr_8.Text = "90"
                       f.Button_Save_Oven.PerformClick()
                       Assert.Equal(90, Gi_Oven_Pwr(8))
                       Assert.Equal(0, Boxes_Closed(Sub() f.Button_Exit.PerformClick()))
                       Assert.True(Gb_TX_Heaters)
                       ' The heaters string uses two hex digits per value, and 90 is 5A at
                       ' characters 63 to 64.
                       Assert.Equal("5A", Mid(Gs_Heaters_String_TX, 63, 2))
                       ' a second edit, accepted once the button's hold has run out
                       f.TextBox_Probe_Dif_1.Text = "1"
                       f.Button_Save_Probe.PerformClick()
                       ' Gb_TX_Heaters returning to False shows the first upload was taken before
                       ' the second Exit queues another.
                       Assert.True(WaitFor(Function() Gi_Button_Delay = 0 And Not Gb_TX_Heaters))
                       Assert.Equal(0, Boxes_Closed(Sub() f.Button_Exit.PerformClick()))
                       Assert.True(WaitFor(Function() Not Gb_TX_Heaters))
                       ' the console holds both edits
                       For Each a As Integer() In aTables : Array.Clear(a, 0, a.Length) : Next
                       Gs_Cal_String = ""
                       Assert.True(WaitFor(Function() Gs_Cal_String <> "" And Gi_Oven_Pwr(8) > 0, 10000))
                       Assert.Equal({1, 90}, {Gi_Probe_Dif(1), Gi_Oven_Pwr(8)})
                       ' Change Mode twice: the console's relays flip and the screen's mode follows them
                       Assert.Equal("Voltage", f.Label_Ext_Input_Type.Text)
                       ' Each press flips the input relays. Relay 2 is on for "Current" and off
                       ' for "Voltage", and the label follows the relay state, not the button.
                       For Each sMode As String In {"Current", "Voltage"}
                           Assert.True(WaitFor(Function() Gi_Button_Delay = 0))
                           f.Button_Relay_Change.PerformClick()
                           Assert.True(WaitFor(Function() f.Label_Ext_Input_Type.Text = sMode))
                           Assert.Equal(sMode = "Current", Gb_Ext_Input_Relay_2)
                       Next
                       ' The flow capture button copies the live external input voltage into its
                       ' box, which must be above zero.
                       f.Button_Flow_1.PerformClick()
                       Assert.True(Val(f.TextBox_Flow_Voltage_1.Text) > 0)
                       f.Dispose()
                   End Sub))
        Finally
            For Each a As Integer() In aTables
                Array.Clear(a, 0, a.Length)
            Next
            Gi_Button_Delay = 0
            Reset_Globals()
            Gb_Ext_Input_Relay_1 = False : Gb_Ext_Input_Relay_2 = False
        End Try
    End Sub

    <Fact>
    Public Sub GammasSavesGammaAndDeltaHAtOnlyWithEveryRowFilled()
        UI.Run(Sub()
                   Try
                       Dim f As New Gammas_Del_H_abs
                       f.Show()
                       Dim aDel_H() As String = {"100", "80", "60", "40", "20"}
                       ' Row 5's Delta H@ of 0 makes Accept refuse with one message and leave
                       ' Gb_Calibaration_Changed False.
                       Dim aAbs() As String = {"40.1", "40.2", "40.3", "40.4", "0"}
                       For i As Integer = 1 To 5
                           f.Controls.Find("TextBox_Del_H_" & i, True)(0).Text = aDel_H(i - 1)
                           f.Controls.Find("TextBox_Abs_" & i, True)(0).Text = aAbs(i - 1)
                       Next
                       f.TextBox_DGM_Gamma.Text = "1.00234"
                       Assert.Equal(1, Boxes_Closed(Sub() f.Button_Accept.PerformClick()))
                       Assert.False(Gb_Calibaration_Changed)
                       f.TextBox_Abs_5.Text = "40.5"
                       Assert.Equal(0, Boxes_Closed(Sub() f.Button_Accept.PerformClick()))
                       Assert.True(Gb_Calibaration_Changed)
                       ' Row 1 starts at index 124 with Delta H 100 kept as 1000 (tenths), then
                       ' the gamma 1.00234 as 10 and 234, then Delta H@ 40.1 as 401.
                       Assert.Equal({1000, 10, 234, 401, 0}, {124, 125, 126, 127, 128}.Select(Function(i) Gi_Calibration_Val_(i)).ToArray())
                       ' Row 5 follows the same layout four rows later (145 to 148), holding 405
                       ' for 40.5.
                       Assert.Equal({10, 234, 405, 0}, {145, 146, 147, 148}.Select(Function(i) Gi_Calibration_Val_(i)).ToArray())
                       ' The overall DGM gamma is also written at 118 and 119.
                       Assert.Equal({10, 234}, {118, 119}.Select(Function(i) Gi_Calibration_Val_(i)).ToArray())
                       ' The average of 40.1 to 40.5 in steps of 0.1 is 202.5 / 5 = 40.3.
                       Assert.Equal(40.3, Get_Delta_H_Abs_Average(), 6)
                       f.Dispose()
                   Finally
                       Reset_Globals()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub GammaAndDeltaHAtRunZeroesTheMeterRunsThePumpStopsAtTheVolumeAndComputes()
        UI.Run(Sub()
                   Try
                       ' Delta H@ 40 mm in the console's table; its clock at 03/15/26 9:30:07 AM.
                       Dim aCal(199) As Integer
                       ' Every row's Delta H@ is 400, that is 40 mm in tenths.
                       For i = 127 To 147 Step 5 : aCal(i) = 400 : Next
                       Gs_Cal_String = String.Concat(aCal.Select(Function(v) Hex(v).PadLeft(4, "0"c)))
                       ' The console's clock arrives as three packed values: YYMM 2603, DDHH 1509
                       ' and MMSS 3007. Together they give 03/15/26 9:30:07.
                       Gi_Inbound(IB_RTC_YYMM) = 2603 : Gi_Inbound(IB_RTC_DDHH) = 1509 : Gi_Inbound(IB_RTC_MMSS) = 3007
                       Gd_Baro = 760 : Gd_TC_DGM = 20 : Gd_Delta_H = 50 : Gd_DGM_in_Litre = 3 : Gd_DGM_m3 = 0.003
                       Dim f As New Cal_Del_H_abs_n_Gamma
                       f.Show()
                       Assert.Equal("03/15/26 9:30:07 AM", f.Label_Date_Time.Text)
                       ' A volume that is not a number keeps Start hidden. A valid "0.1" shows it.
                       f.TextBox_RD_Gamma.Text = "0.9987" : f.TextBox_Vol_2_Test.Text = "0.1x"
                       Assert.False(WaitFor(Function() f.Button_Start_1.Visible, 1000))
                       f.TextBox_Vol_2_Test.Text = "0.1"
                       Assert.True(WaitFor(Function() f.Button_Start_1.Visible))
                       f.Button_Start_1.PerformClick()
                       ' the meter is zeroed first; then the console holds the Delta H of 1 CFM: 40 * 29.92 * 1^2 / (0.0319 * 527.67) = 71 mm
                       Assert.Equal({"D0000", "71"}, {Gs_TX_Queue(Gi_Q_CMD_ZERO_DGM), CStr(Gi_Del_H_To_Get_To)})
                       ' While the meter is not zero, no Delta H target is sent (checked for one
                       ' second).
                       Assert.False(WaitFor(Function() Gs_TX_Queue(Gi_Q_CMD_SET_MANUAL_DEL_H_TARGET) <> "", 1000))
                       Gd_DGM_in_Litre = 0 : Gd_DGM_m3 = 0
                       ' The 71 mm hold is sent as h0710, in tenths.
                       Assert.True(WaitFor(Function() Gs_TX_Queue(Gi_Q_CMD_SET_MANUAL_DEL_H_TARGET) = "h0710"))
                       ' past the volume to test it stops itself: pump off, the run's readings
                       Gd_DGM_in_Litre = 3 : Gd_DGM_m3 = 0.003
                       Assert.True(WaitFor(Function() f.Button_Start_1.Text = "Calculate"))
                       Assert.Equal({"h0000", "0.10594", "68.0", "1.97"}, {Gs_TX_Queue(Gi_Q_CMD_SET_MANUAL_DEL_H_TARGET), f.TextBox_DGM_Vol_1.Text, f.TextBox_DGM_Temp_1.Text, f.TextBox5.Text})
                       ' the run's minutes as 0.1 CF at 1 CFM would take
                       GetType(Cal_Del_H_abs_n_Gamma).GetField("d_Minutes", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(f, 0.1)
                       f.TextBox_RD_End_1.Text = "0.1"
                       Assert.True(WaitFor(Function() f.Button_Start_1.Visible))
                       f.Button_Start_1.PerformClick()
                       ' Vw = 0.1 * 0.9987; gamma = Vw * 29.92 * 528 / (0.10594 * (29.92 + 1.97 / 13.6) * 536),
                       ' Delta H@ = 0.0319 * 1.97 / (29.92 * 528) * (536 * 0.1 / Vw)^2; run 2 is next
                       Assert.Equal({"0.0999", "0.9242", "0.9242", "1.1458"}, {f.TextBox_RD_Vol_1.Text, f.TextBox_DGM_Gamma_1.Text, f.TextBox_Avg_DGM_Gamma.Text, f.TextBox_Del_H_English_1.Text})
                       ' The metric Delta H@ is the English value times 25.4, compared to one
                       ' decimal place.
                       Assert.Equal(Val(f.TextBox_Del_H_English_1.Text) * 25.4, Val(f.TextBox_Del_H_Metric_1.Text), 1)
                       ' Run 1 computed, run 2's row is shown with its flow rate 0.85 and a fresh
                       ' Start button.
                       Assert.True(f.TextBox_Flow_Rate_2.Visible And f.TextBox_Flow_Rate_2.Text = "0.85" And f.Button_Start_2.Text = "Start")
                       f.Dispose()
                   Finally
                       Gd_Baro = 0 : Gd_TC_DGM = 0 : Gd_Delta_H = 0 : Gd_DGM_in_Litre = 0 : Gd_DGM_m3 = 0 : Gi_Del_H_To_Get_To = 0
                       Clear_TX_Queues()
                       Reset_Globals()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub KFactorComputesKAndSavesItToTheProfile()
        UI.Run(Sub()
                   ' Accepting K writes profile files into the run folder, so every file there is
                   ' kept in memory to be restored and any new file is deleted afterwards.
                   Dim aFiles = Directory.GetFiles(UI.RunFolder).ToDictionary(Function(s) s, Function(s) File.ReadAllBytes(s))
                   Dim sProfile As String = Gs_Default_Profile
                   Dim aProfile() As String = CType(Gs_Run_Profile.Clone(), String())
                   Dim bNot_Connected As Boolean = Gb_Not_Connected, bEnglish As Boolean = Gb_English_Unit
                   Try
                       ' Delta H@ 40 mm: the profile's (92) when not connected, the table's average when connected.
                       For i As Integer = 127 To 147 Step 5 : Gi_Calibration_Val_(i) = 400 : Next
                       Gs_Cal_String = Cal_String_TX()
                       Gs_Default_Profile = Path.GetTempFileName()
                       Gb_English_Unit = False : Gi_Console_Mode = Gi_MODE_SETUP : Gb_Not_Connected = True
                       ' Each pair is {profile index, value}. The ones in the expected K below are
                       ' 88 = 6, 92 = 40, 76 = 0.84, 10 = 30, 84 = 20, 77 = 177, 78 = 760 and 83 =
                       ' 750.
                       For Each p As String() In {({"78", "760"}), ({"83", "750"}), ({"77", "177"}), ({"84", "20"}), ({"88", "6"}), ({"92", "40"}),
                                                  ({"76", "0.84"}), ({"86", "0.1"}), ({"10", "30"}), ({"113", ""}), ({"109", "F"}), ({"110", "F"}), ({"108", "Manual"})}
                           Gs_Run_Profile(CInt(p(0))) = p(1)
                       Next
                       ' The temperatures enter as absolute values: 20 + 273.15 = 293.15 and 177 +
                       ' 273.15 = 450.15.
                       Dim dK As Double = 0.00008038 * 6 ^ 4 * 40 * 0.84 ^ 2 * 0.9 ^ 2 * (30 * 293.15 * 760) / (28.8 * 450.15 * 750)
                       Dim f As New K_Factor_Cal
                       Assert.Equal(0, Boxes_Closed(Sub()
                                                        f.Show()
                                                        WaitFor(Function() f.Label_K.Text <> "" And f.Button_Accept.Enabled)
                                                        Assert.Equal(dK, Val(f.Label_K.Text), 2)
                                                        f.Button_Accept.PerformClick()
                                                    End Sub))
                       ' Accept writes K into Gs_Run_Profile(PRO_K_K), sets the stack absolute
                       ' pressure to profile entry 78 (760), and saves the profile file, which
                       ' then contains the K text.
                       Assert.Equal(dK, Val(Gs_Run_Profile(PRO_K_K)), 2)
                       Assert.Equal(760.0, Gf_Stack_Absolute_Pressure)
                       Assert.Contains(Gs_Run_Profile(PRO_K_K), File.ReadAllText(Gs_Default_Profile))
                   Finally
                       ' The temporary profile is deleted and the default profile, connection
                       ' flag, unit and profile array are all put back so that later tests see the
                       ' original run setup.
                       File.Delete(Gs_Default_Profile)
                       Gs_Default_Profile = sProfile
                       Gb_Not_Connected = bNot_Connected : Gb_English_Unit = bEnglish
                       Array.Copy(aProfile, Gs_Run_Profile, aProfile.Length)
                       For Each s In Directory.GetFiles(UI.RunFolder).Except(aFiles.Keys) : File.Delete(s) : Next
                       For Each p In aFiles : File.WriteAllBytes(p.Key, p.Value) : Next
                       Reset_Globals()
                   End Try
               End Sub)
    End Sub
End Class
