Imports System.IO

''' <summary>
''' The console audit's jobs through the forms' own code (checks, DGM audit, save, print, load,
''' Pre-Console Audit), and the rules they rest on: pass/fail limits, the file key, the print string.
''' </summary>
Public Class AuditTests

    ''' <summary>A metric (or English) console in mode 1 with a DGM gamma of 1.0000 and Delta H@ of 4.6 mm.</summary>
    Private Shared Function New_Audit(Optional ByVal bEnglish As Boolean = False) As Audit
        ' Every check and the DGM audit read their limits and meter values from these globals, so
        ' they are set before the form is created and shown. An empty unit profile entry with
        ' Gb_English_Unit False gives the metric labels asserted later, such as "(mm-H2O)".
        Gi_Console_Mode = Gi_MODE_SETUP : Gb_English_Unit = bEnglish : Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE) = ""
        ' Two hundred table entries (indices 0 to 199), the size of the console's calibration
        ' table.
        Dim aCal(199) As Integer
        ' With index 119 left at 0, this is the DGM gamma 1.0000. The Gammas test shows the same
        ' split: 1.00234 is kept as 10 at 118 and 234 at 119.
        aCal(118) = 10
        ' Indices 127, 132, 137, 142 and 147 hold each row's Delta H@ in tenths of a millimetre.
        ' Five values of 46 average to 4.6 mm.
        For i = 127 To 147 Step 5 : aCal(i) = 46 : Next
        ' Each value becomes four hex digits, so the string is 800 characters long, in the form
        ' the console sends its table.
        Gs_Cal_String = String.Concat(aCal.Select(Function(v) Hex(v).PadLeft(4, "0"c)))
        Gs_Console_Serial_Number = "SN-1" : Gs_User_Assigned_Console_Name = "Stack 3"
        Gd_Baro = 760 : Gd_TC_DGM = 20
        Dim f As New Audit
        ' The form is shown, not just constructed, so that its load and timer code run. The
        ' WaitFor calls below depend on that.
        f.Show()
        Return f
    End Function

    ''' <summary>
    ''' The forms and the console code share module-level globals. Each test calls this in Finally
    ''' so that a failed assertion cannot carry state into the next test.
    ''' </summary>
    Private Shared Sub Reset_Globals()
        Gi_Console_Mode = Gi_MODE_DONT_KNOW : Gb_English_Unit = False : Gs_Cal_String = "" : Array.Clear(Gi_Calibration_Val_, 0, Gi_Calibration_Val_.Length)
        Gs_Console_Serial_Number = Nothing : Gs_User_Assigned_Console_Name = Nothing
        Gd_Delta_P = 0 : Gd_Baro = 0 : Gd_TC_Stack = 0 : Gd_TC_AUX = 0 : Gd_TC_DGM = 0 : Gd_DGM_m3 = 0 : Gd_DGM_in_Litre = 0
        Gi_Del_H_To_Get_To = 0 : Gb_Pump_Audit = False : Gi_Alive_TX_Audit = 0 : Gi_Audit_Cal_Manual_Control = 0
        Gs_Str_2_Print = Nothing : Gs_Pre_Console_Audit = Nothing : Gb_CheckBox_Pre_Console_Audit = False
        Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE) = Nothing : Gs_Run_Profile(PRO_NO_CONNECTION_PROGRESS) = Nothing : Gi_Orifice_Vales_Alive = 0
        Clear_TX_Queues()
    End Sub

    <Fact>
    Public Sub ChecksPassOnlyInsideTheirLimitsAndEachThermocoupleRowReadsItsOwnProbe()
        UI.Run(Sub()
                   Try
                       Dim f As Audit = New_Audit()
                       ' These are the live readings the reference boxes are compared against:
                       ' Delta P 25.9, Stack 100 and Aux 50.
                       Gd_Delta_P = 25.9 : Gd_TC_Stack = 100 : Gd_TC_AUX = 50
                       f.TextBox_Del_P_Var_Max.Text = "0.5"
                       f.TextBox_Del_P_Ref1.Text = "25.4"      ' 24.90 to 25.90: passes at the edge
                       ' The band is 25.3 ± 0.5 = 24.80 to 25.80, so the 25.9 reading is above it
                       ' and the row shows the blank mark asserted below.
                       f.TextBox_Del_P_Ref2.Text = "25.3"      ' 24.80 to 25.80: fails
                       f.TextBox_TC_1_Ref1.Text = "100"        ' Stack
                       f.TextBox_TC_1_Ref6.Text = "50"         ' Aux
                       ' Results are filled in by the form's timer, so the test waits for the last
                       ' thermocouple row (row 6, Aux) before reading any result.
                       Assert.True(WaitFor(Function() f.Label_TC_1_Result6.Text = "Passed", 10000))
                       Assert.Equal({"Passed", "      -", "Passed"}, {f.Label_Del_P_Result1.Text, f.Label_Del_P_Result2.Text, f.Label_Del_P_Result8.Text})
                       ' Row 1's limits are its reference ± the variation: 25.4 + 0.5 = 25.9 and
                       ' 25.4 − 0.5 = 24.9. Row 8 shows the same reference as row 1.
                       Assert.Equal({"25.4", "25.9", "24.9"}, {f.TextBox_Del_P_Ref8.Text, f.Label_Del_P_Max1.Text, f.Label_Del_P_Min1.Text})
                       Assert.Equal("Passed", f.Label_TC_1_Result1.Text)
                       Assert.Equal("(mm-H2O)", f.Label_Delta_P_Unit.Text)
                       f.Button_Del_P1.PerformClick()
                       Assert.Equal("Redo", f.Button_Del_P1.Text)
                       ' Cancel closes the form and also queues a zero manual Delta H target,
                       ' "h0000", so the console is not left holding a Delta H.
                       f.Button_Cancel.PerformClick()
                       Assert.True(f.IsDisposed)
                       Assert.Equal("h0000", Gs_TX_Queue(Gi_Q_CMD_SET_MANUAL_DEL_H_TARGET))
                   Finally
                       Reset_Globals()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub AThermocoupleWithNoReadingShowsItsMarkInEnglishUnits()
        UI.Run(Sub()
                   Try
                       Dim f As Audit = New_Audit(True)
                       ' 6666 is the reading the form treats as "no reading", and it is shown as
                       ' "-?-" whatever the unit.
                       Gd_TC_Stack = 6666
                       f.TextBox_TC_1_Ref1.Text = "212"
                       Assert.True(WaitFor(Function() f.Label_TC_1_Con1.Text = "-?-", 10000))
                       f.Dispose()
                   Finally
                       Reset_Globals()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub DgmAuditRunsToItsResult()
        UI.Run(Sub()
                   Try
                       Dim f As Audit = New_Audit()
                       f.Button_DGM_Accept1.PerformClick()
                       ' The audit volume is 0.01 m3, starting at 0 on the reference meter, with a
                       ' target flow rate of 20 and a start temperature of 20.
                       f.TextBox_WTM_Gamma1.Text = "1" : f.TextBox_Vol2Test1.Text = "0.01" : f.TextBox_WTM_Start1.Text = "0"
                       f.TextBox_Target_Flowrate1.Text = "20" : f.TextBox_TC_Start1.Text = "20"
                       ' The DGM reads 3 L, which is not zero, so the run must first ask the
                       ' console to zero it.
                       Gd_DGM_in_Litre = 3 : Gd_DGM_m3 = 0.003
                       f.Button_DGM1.PerformClick()
                       ' the console is asked to zero its meter until it reads 0, and to hold Delta H
                       Assert.True(WaitFor(Function() Gs_TX_Queue(Gi_Q_CMD_ZERO_DGM) = "D0000", 10000))
                       ' Once the meter reads zero, the zero command is cleared from the queue and
                       ' the Delta H hold is sent.
                       Gd_DGM_in_Litre = 0 : Gd_DGM_m3 = 0
                       Assert.True(WaitFor(Function() Gs_TX_Queue(Gi_Q_CMD_ZERO_DGM) = "", 10000))
                       ' The target is sent as "h" followed by four digits in tenths of a
                       ' millimetre, so 4 mm becomes 0040, just as 71 mm becomes h0710 in the
                       ' calibration tests.
                       Assert.Equal("h0040", Gs_TX_Queue(Gi_Q_CMD_SET_MANUAL_DEL_H_TARGET))   ' Delta H 4.08 mm, rounded to 4
                       ' 10.2 L (0.0102 m3) is past the 0.01 m3 test volume, so the run stops by
                       ' itself.
                       Gd_DGM_in_Litre = 10.2 : Gd_DGM_m3 = 0.0102
                       Assert.True(WaitFor(Function() f.Button_DGM1.Text = "Compute" And f.Button_DGM1.Visible, 10000))
                       ' The encoder label keeps the final m3 reading, and Gi_Del_H_To_Get_To
                       ' returns to 0, which releases the hold.
                       Assert.Equal({"0.0102", "0"}, {f.Label_Encoder1.Text, CStr(Gi_Del_H_To_Get_To)})
                       f.TextBox_WTM_End1.Text = "0.01" : f.TextBox_TC_End1.Text = "20"
                       f.Button_DGM1.PerformClick()
                       ' Both temperatures are 20, so the audit gamma is 0.01 / 0.0102 = 0.9804.
                       ' The gap from the meter's gamma of 1 is 0.0196, shown as 2.0%.
                       Assert.Equal({"1", "0.9804", "2.0%", "Passed"}, {f.Label_DGM_Gamma1.Text, f.Label_Audit_Gamma1.Text, f.Label_Diff1.Text, f.Label_DGM_Result1.Text})
                       f.Dispose()
                   Finally
                       Reset_Globals()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub SavedAuditPrintsLoadsBackReadOnlyAndGoesToThePreConsoleAudit()
        UI.Run(Sub()
                   Dim sFile As String = Path.Combine(Path.GetTempPath(), "a._5K_Audit.csv")
                   Dim sBmp As String = Path.ChangeExtension(sFile, ".bmp")
                   Try
                       Dim f As Audit = New_Audit()
                       Gd_Delta_P = 12
                       f.TextBox_Del_P_Ref3.Text = "12"
                       f.TextBox_Audit_By.Text = "Me"
                       ' The notes contain a line break, a tab and a comma, which exercise the CSV
                       ' writing and reading. The load below turns the tab into a space and keeps
                       ' the line break.
                       f.TextBox_Audit_Notes.Text = "line 1" & vbCrLf & "a" & vbTab & ",b"
                       Assert.True(WaitFor(Function() f.Label_Del_P_Result3.Text = "Passed", 10000))
                       ' a passed heading reads white on dark green, on the screen and printed
                       f.TextBox_Baro_Ref.Text = "760"
                       Assert.True(WaitFor(Function() f.Button_Baro.Visible, 10000))
                       f.Button_Baro.PerformClick()
                       Assert.True(WaitFor(Function() f.PictureBox_Baro.Visible, 10000))
                       Assert.Equal(Drawing.Color.White, f.Label_Baro.ForeColor)
                       ' Boxes_Closed dismisses any message box the save raises, so the test does
                       ' not stop on a modal dialog.
                       Boxes_Closed(Sub() f.Save_Audit(sFile))
                       ' "YES" means the key stored in the file matches the file's content.
                       Assert.Equal("YES", File_Validation_Result(sFile))

                       ' printed: every field of the string lands in its place
                       Gs_Str_2_Print = f.Assemble_String(sBmp)
                       Dim p As New Audit_Print
                       p.Show()
                       Assert.True(WaitFor(Function() File.Exists(sBmp), 10000))
                       Assert.Equal("", Gs_Str_2_Print)
                       Assert.Equal({"Me", "12", "Passed", "line 1" & vbCrLf & "a" & vbTab & ",b"}, {p.TextBox_Name.Text, p.Label_Del_P_Con3.Text, p.Label_Del_P_Result3.Text, p.TextBox_Audit_Notes.Text})
                       ' "BM" is the standard signature at the start of a bitmap file, so the
                       ' printed screen was written as a real image.
                       Assert.Equal("BM", File.ReadAllText(sBmp).Substring(0, 2))
                       Assert.Equal(Drawing.Color.White, p.Label_Baro.ForeColor)
                       p.Dispose()
                       f.Dispose()

                       ' loaded back, read-only
                       Dim g As Audit = New_Audit()
                       g.Load_Audit(sFile)
                       ' A loaded audit shows the saved values. Only the tab in the notes is
                       ' changed, into a space.
                       Assert.Equal({"12", "Passed", "Me", "line 1" & vbCrLf & "a ,b"}, {g.Label_Del_P_Con3.Text, g.Label_Del_P_Result3.Text, g.TextBox_Audit_By.Text, g.TextBox_Audit_Notes.Text})
                       Assert.True(WaitFor(Function() g.Label_Readonly.Visible, 10000))
                       g.Dispose()

                       ' the Pre-Console Audit takes the file (not connected, so it stops there)
                       Gb_Not_Connected = True
                       Dim pre As New Pre_Console_Audit With {.Gs_Pre_Audit_File_Name = sFile}
                       pre.Show()
                       pre.Button_Accept.Enabled = True
                       pre.Button_Accept.PerformClick()
                       Assert.Equal(File.ReadAllText(sFile), Gs_Pre_Console_Audit)
                       pre.Dispose()

                       ' a hand edit breaks the key
                       File.WriteAllText(sFile, File.ReadAllText(sFile).Replace("Passed", "Passeb"))
                       Assert.Equal("NO", File_Validation_Result(sFile))
                   Finally
                       ' Both the CSV and the bitmap are deleted even when an assertion fails, so
                       ' later runs start without them.
                       File.Delete(sFile) : File.Delete(sBmp)
                       Reset_Globals()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub CleaningTheInputDropsControlCharactersButKeepsLineBreaks()
        UI.Run(Sub()
                   Try
                       Dim f As Audit = New_Audit()
                       ' The bell character is dropped, the double quote becomes a single quote,
                       ' and CRLF is kept. The trailing tab on the next line is dropped.
                       f.TextBox_Audit_Notes.Text = "a" & Chr(7) & "b""c" & vbCrLf & "d"
                       f.TextBox_Audit_By.Text = "Me" & vbTab
                       f.Clean_Input_Strings()
                       Assert.Equal({"ab'c" & vbCrLf & "d", "Me"}, {f.TextBox_Audit_Notes.Text, f.TextBox_Audit_By.Text})
                       f.Dispose()
                   Finally
                       Reset_Globals()
                   End Try
               End Sub)
    End Sub

End Class
