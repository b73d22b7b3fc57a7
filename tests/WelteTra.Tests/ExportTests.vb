Imports System.IO

''' <summary>
''' Export To File and the rules it rests on: hex words, the date and time columns, the
''' pre-test entries and the notes and leak-check text functions.
''' </summary>
Public Class ExportTests
    ''' <summary>
    ''' Gs_Exp_Seperator is the column separator. The expected strings below are built with it, so
    ''' they follow its value.
    ''' </summary>
    Private ReadOnly S As String = Gs_Exp_Seperator

    <Fact>
    Public Sub HexWordsConvertAndBadTextThrows()
        ' 1A2F is 1×4096 + 10×256 + 2×16 + 15 = 6703.
        Assert.Equal(6703, Conv_Hex_String_2Dec("1A2F"))
        Assert.Equal(65535, Conv_Hex_String_2Dec("FFFF"))
        Assert.ThrowsAny(Of Exception)(Function() Conv_Hex_String_2Dec("12G4"))
        Assert.ThrowsAny(Of Exception)(Function() Conv_Hex_String_2Dec(""))
    End Sub

    <Fact>
    Public Sub DateAndTimeColumnsFollowTheSettings()
        Dim bDMY = Gb_dd_mm_yy, b24 = Gb_Military_Time_Format
        Try
            Gb_dd_mm_yy = False : Gb_Military_Time_Format = False
            ' The fields are year, month, day, hour, minute, second. The year is written as 20yy,
            ' and each value is quoted and followed by the separator. 13:05 becomes 01:05:09 PM.
            Assert.Equal("""01/05/2026""" & S & """01:05:09 PM""" & S, Date_Time_String("26", "01", "05", "13", "05", "09", S))
            ' Hour 00 in 12-hour form is 12 AM.
            Assert.Equal("""01/05/2026""" & S & """12:00:00 AM""" & S, Date_Time_String("26", "01", "05", "00", "00", "00", S))
            Gb_dd_mm_yy = True : Gb_Military_Time_Format = True
            Assert.Equal("""05/01/2026""" & S & """13:05:09""" & S, Date_Time_String("26", "01", "05", "13", "05", "09", S))
            ' This turns the 12-hour time column of a comma line into 24-hour form and leaves the
            ' other fields as they are.
            Assert.Equal("Jan 5,13:05:09,x", Correct4Date_Time_Format("Jan 5,01:05:09 PM,x"))
        Finally
            Gb_dd_mm_yy = bDMY : Gb_Military_Time_Format = b24
        End Try
    End Sub

    <Fact>
    Public Sub PreTestEntrySplitsIntoDeltaPAndTemperature()
        Assert.Equal("1.25", Extract_Dp_n_Temperature_Val_(" 1.25 | 250", 1))
        Assert.Equal("250", Extract_Dp_n_Temperature_Val_(" 1.25 | 250", 2))
        ' Text without "|" is all Delta P, and the temperature part is empty.
        Assert.Equal("0.5", Extract_Dp_n_Temperature_Val_("0.5", 1))
        Assert.Equal("", Extract_Dp_n_Temperature_Val_("0.5", 2))
    End Sub

    <Fact>
    Public Sub NotesAndLeakChecksBecomeTheirSections()
        Dim b24 = Gb_Military_Time_Format
        ' The note row is date, time, USER_NOTES and then the quoted text. The blank row and the
        ' row with the impossible date 99/99 are given with it.
        Dim sNote = """01/05/2026""" & S & """01:05:09 PM""" & S & "USER_NOTES" & S & """Probe changed""" & vbCrLf
        Dim sBlank = """01/05/2026""" & S & """01:05:10 PM""" & S & "B~LANK" & S & """ """ & vbCrLf
        Dim sBadDate = """99/99/2026""" & S & """01:05:11 PM""" & S & "USER_NOTES" & S & """x""" & vbCrLf
        Dim L = Function(sText As String) "Jan 5,01:05:09 PM,LEAK_CHECK,-,""" & sText & """" & vbCrLf
        Try
            Gb_Military_Time_Format = False
            Assert.Equal("---[ USER NOTES START ]---" & vbCrLf & sNote & "---[ /USER NOTES END ]---" & vbCrLf,
                         Notes_Parse(Clean_Notes(sNote & sBlank & sBadDate)))
        Finally
            Gb_Military_Time_Format = b24
        End Try
        ' The quoted "." rows go; a "." line parts the second leak check from the first.
        Assert.Equal(L("---[ LEAK_CHECK START ]---") & L("PASS") & "." & vbCrLf & L("---[ LEAK_CHECK START ]---"),
                     Add_Line_Seperator_Between_Leak_Checks(L("---[ LEAK_CHECK START ]---") & L("PASS") & L(".") & L("---[ LEAK_CHECK START ]---")))
    End Sub

    ''' <summary>
    ''' Export To File on the stand-in: first with its data area empty (the program's message, no
    ''' file), then after a short run (2 points of 1 s) with a note and a leak check saved after it.
    ''' A timer answers the save dialog with the file name and closes the message box.
    ''' </summary>
    <Fact>
    Public Sub ExportWritesTheRunTheStandInRecorded()
        ' Both files sit in the run folder and are deleted in Finally.
        Dim sFile As String = Path.Combine(UI.RunFolder, "Export_Test.txt")
        Dim sProfile As String = Path.Combine(UI.RunFolder, "Export_Test_Profile.txt")
        Dim iBoxes As Integer = 0
        Try
            UI.Run(Sub() On_Stand_In(Sub(f)
                       Dim tm As New Timer With {.Interval = 200}
                       AddHandler tm.Tick, Sub()
                                               For Each d As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal).ToList()
                                                   Dim c As Control = d.GetNextControl(d, True)
                                                   ' The walk goes through the dialog's controls in tab
                                                   ' order. A ComboBox marks the save dialog's file
                                                   ' name box, and a dialog without one is taken as the
                                                   ' message box.
                                                   Do Until c Is Nothing OrElse TypeOf c Is ComboBox
                                                       c = d.GetNextControl(c, True)
                                                   Loop
                                                   If c Is Nothing Then
                                                       d.Close() : iBoxes += 1
                                                   Else
                                                       ' The file name goes into the box, and the dialog's
                                                       ' accept button saves.
                                                       c.Text = sFile : CType(d.AcceptButton, Button).PerformClick()
                                                   End If
                                               Next
                                           End Sub
                       tm.Start()
                       f.Button_Export.PerformClick()
                       ' The first export, on an empty data area, must show exactly one message
                       ' and write no file.
                       Assert.Equal(1, iBoxes)
                       Assert.False(File.Exists(sFile))

                       Gb_CheckBox_Pre_Leak_Test = True
                       ' One port, 2 points and 1 second each keep the run short.
                       Gs_Run_Profile(PRO_PORTS_USE) = "1" : Gs_Run_Profile(PRO_POINTS_USE) = "2" : Gs_Run_Profile(PRO_SAMPLE_TIME_IN_SECONDS) = "1"
                       Run_Profile_Save(sProfile, "")
                       ' The profile is also saved to the console, so the test waits for that save
                       ' to finish before sampling starts.
                       Assert.True(WaitFor(Function() Not Gb_Still_Saving_2_Console, 30000))
                       Set_Oper_Mode_With_Retries(Gi_MODE_SAMPLING)
                       Assert.True(WaitFor(Function() Gi_Console_Mode = Gi_MODE_SAMPLING, 10000))
                       f.TabControl1.SelectedIndex = 1
                       f.TextBox_Notes.Text = "Probe changed"
                       f.Button_Save_Current.PerformClick()
                       ' The note is saved during sampling, and the console reports DONE once the
                       ' 2 points are taken.
                       Assert.True(WaitFor(Function() Gi_Console_Mode = Gi_MODE_DONE, 30000))
                       ' The leak-check rows are saved to the data section as kind "L" after the
                       ' run, so the export must pick them up as well.
                       Save2Console_Data_Section(Save_Data_Pt_("LEAK_CHECK", "---[ LEAK_CHECK START ]---", False) &
                                                 Save_Data_Pt_("LEAK_CHECK", "Leak Rate: 0.002", False), "L")
                       f.TabControl1.SelectedIndex = 0
                       f.Button_Export.PerformClick()
                       tm.Dispose()
                   End Sub))
            Dim sOut As String = File.ReadAllText(sFile)
            Assert.Contains("Stack (F),Probe (F)", sOut)
            ' Each exported field ends in a tab and a comma. A data row is quoted date, quoted
            ' 12-hour time, "Data_Point" and a number.
            Assert.Matches("""\d\d/\d\d/20\d\d""" & vbTab & ",""\d\d:\d\d:\d\d [AP]M""" & vbTab & ",Data_Point" & vbTab & ",\d+,", sOut)
            Assert.Contains("Data Points" & S & "2", sOut)
            ' A zero DGM volume would mean the points had no meter data.
            Assert.DoesNotContain("DGM Volume (CF)" & S & "0.00000", sOut)
            Assert.Contains("---[ LEAK_CHECK START ]---", sOut)
            Assert.Contains("---[ USER NOTES START ]---", sOut)
            Assert.Contains("""Probe changed""", sOut)
        Finally
            File.Delete(sFile) : File.Delete(sProfile)
            Gb_CheckBox_Pre_Leak_Test = False
        End Try
    End Sub

    ''' <summary>
    ''' The 201a block of an export of 2 points: the meter rows 31 to 33 are labelled 1 to 3, and a
    ''' profile without a PM size still gives the block.
    ''' </summary>
    <Fact>
    Public Sub Export201a_LabelsTheMeterRowsInOrder()
        UI.Run(Sub()
                   Dim f = Global.WelteTra.My.Forms.WelteTra
                   ' Gs_Run_Profile is shared, so a copy is taken and copied back in Finally.
                   Dim aProfile = CType(Gs_Run_Profile.Clone(), String())
                   Try
                       Gs_Run_Profile(PRO_NOZZLE_USED) = "0.25" : Gs_Run_Profile(PRO_201A_PM_TYPE) = ""
                       ' The two lines stand for a 2-point export. The empty PM type must still
                       ' give the block.
                       Dim sOut As String = f.Get_201a_Values("18:  1" & vbLf & "19:  2" & vbLf)
                       Assert.Contains("->Run DGM1:" & vbTab & ",F" & vbTab & ",31" & S, sOut)
                       Assert.Contains("->Run DGM2:" & vbTab & ",F" & vbTab & ",32" & S, sOut)
                       Assert.Contains("->Run DGM3:" & vbTab & ",F" & vbTab & ",33" & S, sOut)
                   Finally
                       aProfile.CopyTo(Gs_Run_Profile, 0)
                       f.Close()
                   End Try
               End Sub)
    End Sub

    ''' <summary>A metric data point, Delta H 27.2 and target 30.0 (words 13, 15): the 201a Delta H is the measured one.</summary>
    <Fact>
    Public Sub MetricDataPointGives201aTheMeasuredDeltaH()
        UI.Run(Sub()
                   Dim f As New Global.WelteTra.WelteTra
                   Dim bEnglish = Gb_English_Unit, aProfile = CType(Gs_Run_Profile.Clone(), String())
                   Try
                       ' These profile fields are given 1 each before the point is parsed.
                       For Each i In {PRO_CP, PRO_STACK_GAS_MOL_WEIGHT_DRY, PRO_NOZZLE_BWS, PRO_STACK_ABSOLUTE_PRESSURE, PRO_SAMPLE_TIME_IN_SECONDS, PRO_NOZZLE_USED, PRO_STANDARD_PRESSURE, PRO_STANDARD_TEMPERATURE}
                           Gs_Run_Profile(i) = "1"
                       Next
                       f.Clear_Sums()
                       Gb_English_Unit = False : Gb_First_Time_Parse = True
                       ' After the start marker comes the time 260105130509, then "D ", then 27
                       ' four-hex-digit words. Word 13 is 0110h = 272, which is Delta H 27.2, and
                       ' word 15 is 012Ch = 300, which is the 30.0 target.
                       f.Par_Sub_Blocks(s_BLOCK_PC_START & "260105130509D " & String.Concat(Enumerable.Range(1, 27).Select(Function(i) If(i = 13, "0110", If(i = 15, "012C", "0000")))))
                       ' The 201a column takes the measured 27.2, not the 30.0 target.
                       Assert.Equal("27.2", Gs_201a_DEL_H(1))
                   Finally
                       Gb_English_Unit = bEnglish : f.Clear_Sums() : f.Dispose() : aProfile.CopyTo(Gs_Run_Profile, 0)
                   End Try
               End Sub)
    End Sub
End Class
