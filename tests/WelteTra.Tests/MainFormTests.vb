Imports System.Net.Sockets
Imports System.Reflection

''' <summary>
''' The main form's jobs, each through the form's own handler (the click a user makes), with the
''' form shown as the program shows it. The console is not connected unless a test says so.
''' </summary>
Public Class MainFormTests

    ''' <summary>Raises a control's Click as a mouse click does, whatever tab the control is on.</summary>
    Private Shared Sub Click(ByVal c As Control)
        ' OnClick is Protected on Control, so reflection needs the NonPublic and Instance flags to
        ' reach it. Invoking it with EventArgs.Empty runs every handler attached to Click, as the
        ' control's own click would. An exception thrown by a handler reaches the test wrapped in
        ' a TargetInvocationException.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Runs body and closes the first form of type T that opens meanwhile (the handlers open their
    ''' screens with ShowDialog or Show), other than main. Returns that form, or Nothing.
    ''' </summary>
    Private Shared Function Opened(Of T As Form)(ByVal body As Action, Optional ByVal main As Form = Nothing) As T
        ' Set by the timer's Tick when a matching form is seen; both the wait loop below and the
        ' return value read it.
        Dim found As T = Nothing
        ' A Windows Forms timer ticks on the UI thread's message loop. ShowDialog runs its own
        ' nested loop, so the tick still fires while body is blocked inside a modal screen, closes
        ' it, and lets body return.
        Dim tm As New System.Windows.Forms.Timer With {.Interval = 300}
        AddHandler tm.Tick, Sub()
                                For Each f As Form In Application.OpenForms
                                    ' Excluding main keeps the form that was already shown from
                                    ' being taken as the opened screen, which matters when T is as
                                    ' broad as Form.
                                    If TypeOf f Is T And f IsNot main Then
                                        found = DirectCast(f, T)
                                        ' Stopped before Close so that no later tick fires during
                                        ' the close and picks a second form.
                                        tm.Stop()
                                        f.Close()
                                        Exit For
                                    End If
                                Next
                            End Sub
        tm.Start()
        body()
        ' A screen opened with Show lets body return before the timer has seen it, so messages are
        ' pumped for up to five seconds. If no form of type T opens in that time, the function
        ' returns Nothing.
        Dim until As Date = Now.AddSeconds(5)
        ' When body was blocked in a modal screen, found is already set here and the loop ends at
        ' once.
        Do While found Is Nothing And Now < until
            Application.DoEvents()
        Loop
        ' Stops the timer when nothing was found, so it cannot close a form opened later in the
        ' test.
        tm.Stop()
        Return found
    End Function

    ''' <summary>
    ''' Every test runs its body through here, so each one gets a shown main form and the same
    ''' cleanup.
    ''' </summary>
    Private Shared Sub With_Form(ByVal body As Action(Of Global.WelteTra.WelteTra))
        UI.Run(Sub()
                   ' This is the My.Forms default instance. Once it is closed and disposed, the
                   ' next access creates a fresh form, so each test starts from a newly loaded
                   ' one.
                   Dim f = Global.WelteTra.My.Forms.WelteTra
                   f.Show()
                   ' Lets the Load and Shown work queued by Show finish before the test touches
                   ' any controls.
                   Application.DoEvents()
                   Try
                       body(f)
                   Finally
                       ' Runs in Finally, so queue entries left by a failed test are cleared
                       ' before the next test asserts on Gs_TX_Queue.
                       Clear_TX_Queues()
                       ' A test may already have ended the form, for example Exit, and calling
                       ' Close on a disposed form would throw.
                       If Not f.IsDisposed Then f.Close()
                   End Try
               End Sub)
    End Sub

    ''' <summary>
    ''' Job Info from its button: an English job switched to metric, Method 201a and PM2.5 is
    ''' accepted into the profile (standard pressure turned to mm) and the default profile file.
    ''' </summary>
    <Fact>
    Public Sub JobInfo_AcceptsTheJobIntoTheProfile()
        With_Form(Sub(f)
                      ' A copy of the run profile is taken so it can be written back over the
                      ' shared array in Finally. Copying the array is enough because its elements
                      ' are immutable strings.
                      Dim aProfile = CType(Gs_Run_Profile.Clone(), String())
                      Dim sDefault = Gs_Default_Profile, bEnglish = Gb_English_Unit
                      ' The first *_Config.txt in the working folder is kept byte for byte and
                      ' rewritten in Finally, which undoes any change the accept makes to it.
                      Dim sSettings As String = IO.Directory.GetFiles(".", "*_Config.txt")(0)
                      Dim aSettings = IO.File.ReadAllBytes(sSettings)
                      Gs_Default_Profile = IO.Path.GetTempFileName()
                      ' English units with a blank pressure and blank method make the accept fill
                      ' all three itself.
                      Gs_Run_Profile(PRO_UNIT_TYPE) = "E" : Gs_Run_Profile(PRO_STANDARD_PRESSURE) = "" : Gs_Run_Profile(PRO_EPA_METHOD) = ""
                      ' Clicking Job Info does not return until Job_Info closes, so the form is
                      ' filled in from timer ticks. bSeen skips the first tick that finds it.
                      Dim tm As New System.Windows.Forms.Timer With {.Interval = 100}, bSeen As Boolean = False
                      AddHandler tm.Tick, Sub()
                                              Dim ji = Application.OpenForms.OfType(Of Job_Info)().FirstOrDefault()
                                              If ji Is Nothing Then Return
                                              ' Job_Info's Load calls DoEvents, so the first tick that sees it may still be inside Load.
                                              If Not bSeen Then bSeen = True : Return
                                              ' Stopped first, so that no other tick starts while
                                              ' WaitFor is still waiting inside this one.
                                              tm.Stop()
                                              ji.TextBox_Client_Name.Text = "Acme" : ji.TextBox_Plant_Name.Text = "Plant 7" : ji.TextBox_Run_Number.Text = "3"
                                              ji.RadioButton_Metric.Checked = True : ji.RadioButton_Method_201A.Checked = True : ji.RadioButton_PM25.Checked = True
                                              ' Switching to metric has to rewrite the standard
                                              ' pressure as 760 (mm). Accept is pressed only after
                                              ' that value has appeared and the button is enabled.
                                              WaitFor(Function() ji.Button_Accept.Enabled And ji.TextBox_Std_Pressure.Text = "760")
                                              ji.Button_Accept.PerformClick()
                                          End Sub
                      tm.Start()
                      Try
                          Click(f.Button_Job_Info)
                          ' All eight entries are compared as one array, so a failure shows every
                          ' field. Unit M with 760 shows the metric conversion, and the progress
                          ' entry must read "1".
                          Assert.Equal({"Acme", "Plant 7", "M", "760", "B - Method 201a", "3", "PM2.5", "1"},
                                       {Gs_Run_Profile(PRO_CLIENT_NAME), Gs_Run_Profile(PRO_PLANT_NAME), Gs_Run_Profile(PRO_UNIT_TYPE), Gs_Run_Profile(PRO_STANDARD_PRESSURE), Gs_Run_Profile(PRO_EPA_METHOD), Gs_Run_Profile(PRO_JOB_INFO_RUN_NUMBER), Gs_Run_Profile(PRO_201A_PM_TYPE), CStr(Gs_Run_Profile(PRO_NO_CONNECTION_PROGRESS))})
                          Assert.True(Gb_CheckBox_Job_Info)
                          Assert.False(Gb_English_Unit)
                          Assert.EndsWith(": Plant 7", IO.File.ReadAllLines(Gs_Default_Profile)(1))
                          Assert.StartsWith("91. PRO_NOZZLE_STACK_TEMP_LIVE_BOOLEAN.", IO.File.ReadAllLines(Gs_Default_Profile)(91))
                      Finally
                          tm.Dispose()
                          IO.File.Delete(Gs_Default_Profile) : IO.File.WriteAllBytes(sSettings, aSettings)
                          ' Shared globals are restored, and the checklist flag that the accept
                          ' set is cleared.
                          Gs_Default_Profile = sDefault : Gb_English_Unit = bEnglish : Gb_CheckBox_Job_Info = False
                          aProfile.CopyTo(Gs_Run_Profile, 0)
                      End Try
                  End Sub)
    End Sub

    <Fact>
    Public Sub NewProject_ClearsProfileAndChecklist_ThenJobInfoForNewProject()
        ' Taken outside With_Form, so the profile is restored only after the form has closed.
        Dim aProfile = CType(Gs_Run_Profile.Clone(), String())
        With_Form(Sub(f)
                      Gs_Run_Profile(PRO_PLANT_NAME) = "Old job"
                      Gb_CheckBox_Job_Info = True
                      f.TextBox_Notes.Text = "old note"
                      ' New Project opens Job_Info. Opened closes it, and the assertions that
                      ' follow check the state left after that close.
                      Assert.NotNull(Opened(Of Job_Info)(Sub() Click(f.Button_New_Project)))
                      ' The new project blanks the plant name but puts standard pressure back to
                      ' 760, clears the Job Info check and the notes, and drops the new-project
                      ' flag.
                      Assert.Equal("", Gs_Run_Profile(PRO_PLANT_NAME))
                      Assert.Equal("760", Gs_Run_Profile(PRO_STANDARD_PRESSURE))
                      Assert.False(Gb_CheckBox_Job_Info)
                      Assert.Equal("", f.TextBox_Notes.Text)
                      Assert.False(Gb_Job_Info_New_Project_Flag)
                      ' Connected, the new project turns every live flag of Nozzle Size on.
                      On_Stand_In(Sub(g)
                                      ' The click goes to the connected form g this time, and g is
                                      ' passed as main.
                                      Assert.NotNull(Opened(Of Job_Info)(Sub() Click(g.Button_New_Project), g))
                                      Assert.Equal("T", Gs_Run_Profile(PRO_NOZZLE_STACK_TEMP_LIVE_BOOLEAN))
                                      ' Waits for the profile upload to the console to finish, so
                                      ' the connection is not torn down in the middle of a save.
                                      Assert.True(WaitFor(Function() Not Gb_Still_Saving_2_Console, 30000))
                                  End Sub)
                  End Sub)
        aProfile.CopyTo(Gs_Run_Profile, 0)
    End Sub

    ''' <summary>
    ''' Save Project then Load Project on one file (a timer answers the file dialogs with its name):
    ''' the values and the checklist level (entry 139, 4 = Method 1 done) come back.
    ''' </summary>
    <Fact>
    Public Sub SaveAndLoadProject_BringTheValuesAndChecklistLevelBack()
        With_Form(Sub(f)
                      Dim aProfile = CType(Gs_Run_Profile.Clone(), String())
                      Dim sDefault = Gs_Default_Profile, sPath = Gs_Working_Path_Name, bEnglish = Gb_English_Unit
                      Dim sFile As String = IO.Path.Combine(IO.Path.GetTempPath(), "Save_Test._5K_Proj.txt")
                      IO.File.Delete(sFile)
                      Gs_Default_Profile = IO.Path.GetTempFileName()
                      Dim tm As New System.Windows.Forms.Timer With {.Interval = 200}
                      AddHandler tm.Tick, Sub()
                                              ' The file dialogs are modal. Each tick walks a
                                              ' dialog's tab order from the dialog itself to its
                                              ' first ComboBox (the file name box), types the path
                                              ' and presses the dialog's AcceptButton.
                                              For Each d As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal).ToList()
                                                  Dim c As Control = d.GetNextControl(d, True)
                                                  Do Until TypeOf c Is ComboBox
                                                      c = d.GetNextControl(c, True)
                                                  Loop
                                                  c.Text = sFile : CType(d.AcceptButton, Button).PerformClick()
                                              Next
                                          End Sub
                      tm.Start()
                      Try
                          ' Progress "4" is the checklist level that should come back as Method 1
                          ' done.
                          Gs_Run_Profile(PRO_PLANT_NAME) = "Plant 7" : Gs_Run_Profile(PRO_UNIT_TYPE) = "M" : Gs_Run_Profile(PRO_DIST_LFW) = "1.52" : Gs_Run_Profile(PRO_NO_CONNECTION_PROGRESS) = "4"
                          Click(f.Button_Save_Project)
                          Assert.True(IO.File.Exists(sFile))
                          ' The four values are blanked or changed, so the equality at 152 can
                          ' only pass if Load read them from the file.
                          Gs_Run_Profile(PRO_PLANT_NAME) = "" : Gs_Run_Profile(PRO_UNIT_TYPE) = "E" : Gs_Run_Profile(PRO_DIST_LFW) = "" : Gs_Run_Profile(PRO_NO_CONNECTION_PROGRESS) = "1"
                          Click(f.Button_Load_Project)
                          Assert.Equal({"Plant 7", "M", "1.52", "4"}, {Gs_Run_Profile(PRO_PLANT_NAME), Gs_Run_Profile(PRO_UNIT_TYPE), Gs_Run_Profile(PRO_DIST_LFW), Gs_Run_Profile(PRO_NO_CONNECTION_PROGRESS)})
                          Assert.False(Gb_English_Unit)
                          ' Level 4 sets the pre-test and Method 1 checks but not Method 2, as 155
                          ' checks.
                          Assert.True(Gb_CheckBox_Other_Pre_Test_Data And Gb_CheckBox_Method_1)
                          Assert.False(Gb_CheckBox_Method_2)
                      Finally
                          tm.Dispose()
                          IO.File.Delete(sFile) : IO.File.Delete(Gs_Default_Profile)
                          Gs_Default_Profile = sDefault : Gs_Working_Path_Name = sPath : Gb_English_Unit = bEnglish
                          ' Clear_Check_Boxes undoes the checks that the load set.
                          aProfile.CopyTo(Gs_Run_Profile, 0) : f.Clear_Check_Boxes()
                          ' Resets the mode, busy and load flags that the save and load leave set.
                          Gi_Mode_To_Get_To_Active = 0 : Gs_Busy_Msg = "" : Gb_Profile_Was_Loaded = False : Gb_OK_While_Updating = False : Gb_Onetime_Auto_Switch = True
                      End Try
                  End Sub)
    End Sub

    <Fact>
    Public Sub SameTest_ClearsTheRunStepsAndAsksForSetup()
        With_Form(Sub(f)
                      Gb_CheckBox_K_Factor_Calculation = True
                      Gb_CheckBox_Pre_Leak_Test = True
                      Gb_CheckBox_Post_Leak_Test = True
                      ' Same Test keeps the K-factor step, clears both leak-test steps and sets
                      ' the target mode to 1.
                      Click(f.Button_Same_Test)
                      Assert.True(Gb_CheckBox_K_Factor_Calculation)
                      Assert.False(Gb_CheckBox_Pre_Leak_Test Or Gb_CheckBox_Post_Leak_Test)
                      Assert.Equal(1, Gi_Mode_To_Get_To)
                      Gb_CheckBox_K_Factor_Calculation = False
                      Gi_Mode_To_Get_To_Active = 0
                  End Sub)
    End Sub

    <Fact>
    Public Sub LeakTest_IsThePostLeakTestOnceTheRunIsDone()
        With_Form(Sub(f)
                      Gi_Console_Mode = Gi_MODE_DONE
                      ' In done mode, the leak test opened is the post-leak one.
                      Assert.NotNull(Opened(Of Leak_Test)(Sub() Click(f.Button_Leak_Test)))
                      Assert.True(Gb_Do_Postleak)
                      Gi_Console_Mode = Gi_MODE_SETUP
                      ' Only the flag is checked here. Opened still closes the screen if it opens.
                      Opened(Of Leak_Test)(Sub() Click(f.Button_Leak_Test))
                      Assert.False(Gb_Do_Postleak)
                      ' The mode is left unknown, so later tests do not inherit a run state.
                      Gi_Console_Mode = Gi_MODE_DONT_KNOW
                  End Sub)
    End Sub

    <Fact>
    Public Sub ClearAlarm_SendsQFromBothTabs()
        With_Form(Sub(f)
                      ' Button_Clr_Alarm and Button_Clr_Alarm_ are the same command on two tabs.
                      ' Each one must queue "Q" in the alarm reload slot.
                      Click(f.Button_Clr_Alarm)
                      Assert.Equal("Q", Gs_TX_Queue(Gi_Q_CMD_ALARM_RELOAD))
                      ' The slot is emptied between the two clicks, so the second assert proves
                      ' the second button queued "Q".
                      Gs_TX_Queue(Gi_Q_CMD_ALARM_RELOAD) = ""
                      Click(f.Button_Clr_Alarm_)
                      Assert.Equal("Q", Gs_TX_Queue(Gi_Q_CMD_ALARM_RELOAD))

                      ' On the console: a stack below its low limit for the delay raises its alarm on the
                      ' Monitor tab, and Clear Alarm clears it.
                      On_Stand_In(Sub(g)
                                      g.TabControl1.SelectedTab = g.Alerts
                                      g.RadioButton_AL_Enabled.Checked = True
                                      g.ComboBox_Stack_Action.Text = "Alert"
                                      g.TextBox_Stack_Lo.Text = "100" : g.TextBox_Stack_Hi.Text = "500" : g.TextBox_Stack_Delay.Text = "4"
                                      Click(g.Button_Accept)
                                      g.TabControl1.SelectedTab = g.Tab_Monitor
                                      Assert.True(WaitFor(Function() g.Label_Stack_.BackColor = Drawing.Color.Red, 20000))
                                      Click(g.Button_Clr_Alarm)
                                      ' The colour only has to differ from red after the clear,
                                      ' whatever colour it returns to.
                                      Assert.True(WaitFor(Function() g.Label_Stack_.BackColor <> Drawing.Color.Red, 3000))
                                  End Sub)
                  End Sub)
    End Sub

    <Fact>
    Public Sub Statistics_ShowsTheConsoleStatistics()
        With_Form(Sub(f)
                      ' The count is set directly, so the screen has to show this global's value.
                      Gl_Stat_SD_Write = 1234
                      Assert.NotNull(Opened(Of Text_View)(Sub() Click(f.Button_Statistics)))
                      ' The expected line is the stat's number, its name, two spaces, then the
                      ' count.
                      Assert.Contains("3.SD_Write_Count  1234", Gs_Text_View)
                      Gl_Stat_SD_Write = 0
                  End Sub)
    End Sub

    <Fact>
    Public Sub SaveCurrent_SendsNowAndTheNotes_ThenClearsThem()
        With_Form(Sub(f)
                      ' The notes hold double quotes and a line break, so the conversion can be
                      ' checked.
                      f.TextBox_Notes.Text = "Port ""A"" swapped" & vbCrLf & "ok"
                      Click(f.Button_Save_Current)
                      Assert.Equal("S", Gs_TX_Queue(Gi_Q_CMD_SAVE_DATA_NOW))
                      ' Double quotes become single quotes, the CRLF becomes " | ", and the text
                      ' is prefixed with "uN": Port "A" swapped / ok becomes uNPort 'A' swapped |
                      ' ok.
                      Assert.Equal("uNPort 'A' swapped | ok", Gs_TX_Queue(Gi_Q_CMD_SAVE_USERS_NOTES))
                      ' The button stays disabled until the notes are cleared.
                      Assert.False(f.Button_Save_Current.Enabled)
                      Dim until As Date = Now.AddSeconds(3)
                      ' Task_Group_2 is called directly for up to three seconds. One of those
                      ' calls clears the notes and enables the button again.
                      Do While f.TextBox_Notes.Text <> "" And Now < until
                          f.Task_Group_2()
                      Loop
                      Assert.Equal("", f.TextBox_Notes.Text)
                      Assert.True(f.Button_Save_Current.Enabled)
                  End Sub)
    End Sub

    <Fact>
    Public Sub PauseAtEndOfPoint_SendsOnAndOff()
        With_Form(Sub(f)
                      ' Setting Checked in code raises CheckedChanged, so no click is needed for
                      ' the command to be queued.
                      f.CheckBox_Pause_at_End_Pt.Checked = True
                      Assert.Equal("p1", Gs_TX_Queue(Gi_Q_CMD_PAUSE_AT_NEXT_PT))
                      f.CheckBox_Pause_at_End_Pt.Checked = False
                      Assert.Equal("p0", Gs_TX_Queue(Gi_Q_CMD_PAUSE_AT_NEXT_PT))
                  End Sub)
    End Sub

    <Fact>
    Public Sub ReCalTargetDelH_Sends201aTargetAfterTheCountdown()
        With_Form(Sub(f)
                      ' 1.5 inH2O is 38.1 mm H2O, which is 381 tenths of a mm. That is sent as
                      ' four digits, "h0381".
                      Gs_Run_Profile(PRO_201A_TARGET_DELTA_H_inH2O) = "1.5"
                      ' The check box disables itself while the countdown runs.
                      Click(f.CheckBox_ReCal_Tar_Del_H)
                      Assert.False(f.CheckBox_ReCal_Tar_Del_H.Enabled)
                      ' Three Task_Group_1 passes take the countdown to its end. The last one
                      ' sends the target and enables the box again.
                      For i As Integer = 1 To 3
                          f.Task_Group_1()
                      Next
                      Assert.Equal("h0381", Gs_TX_Queue(Gi_Q_CMD_SET_MANUAL_DEL_H_TARGET))
                      Assert.True(f.CheckBox_ReCal_Tar_Del_H.Enabled)
                      Gs_Run_Profile(PRO_201A_TARGET_DELTA_H_inH2O) = ""
                  End Sub)
    End Sub

    <Fact>
    Public Sub Unit_SwitchesTheDisplayUnits()
        With_Form(Sub(f)
                      Dim b_Was As Boolean = Gb_English_Unit
                      Click(f.Button_Unit)
                      Assert.Equal(Not b_Was, Gb_English_Unit)
                      ' The gas meter's unit follows the display unit on each switch.
                      Assert.Equal(Gb_English_Unit, Gb_DGM_English_Unit)
                      Click(f.Button_Unit)
                      Assert.Equal(b_Was, Gb_English_Unit)
                  End Sub)
    End Sub

    <Fact>
    Public Sub SetTemperaturePanel_SendsTheNewTemperaturesInDegreesC()
        With_Form(Sub(f)
                      Dim b_Was As Boolean = Gb_English_Unit
                      Gb_English_Unit = True
                      ' Tab index 1 holds the temperature panel.
                      f.TabControl1.SelectedIndex = 1
                      Click(f.Button_Change_Set_Temp)
                      Assert.True(f.Panel_Change_Temp.Visible)
                      ' The first press of Button_Change_Temp only opens the targets for editing.
                      ' The press at 295 sends them.
                      Click(f.Button_Change_Temp)
                      Assert.True(f.TextBox_Probe_Target.Enabled)
                      f.TextBox_Probe_Target.Text = "248"
                      f.TextBox_Oven_Filter_Target.Text = "250"
                      Click(f.Button_Change_Temp)
                      ' In English units the entries are °F and are sent in °C: (248−32)×5/9 =
                      ' 120, and (250−32)×5/9 = 121.1, which is sent as 121.
                      Assert.Equal("H120,121", Gs_TX_Queue(Gi_Q_SET_TEMPERATURE))
                      Assert.Equal("Change", f.Button_Change_Temp.Text)
                      Click(f.Button_Temp_Done)
                      Assert.False(f.Panel_Change_Temp.Visible)
                      Gb_English_Unit = b_Was
                      ' -9999 is written back to both targets after the test.
                      Gi_Temp_Probe_Target = -9999
                      Gi_Temp_Heater_Filter_Target = -9999
                  End Sub)
    End Sub

    <Fact>
    Public Sub ManualDeltaHPanel_SetsByDeltaHOrFlow_AndCancels()
        With_Form(Sub(f)
                      Dim b_Was As Boolean = Gb_English_Unit
                      Gb_English_Unit = False
                      ' With the metric pressure type blank, Delta H is entered in mm H2O.
                      Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE) = ""
                      f.TabControl1.SelectedIndex = 1
                      Click(f.Button_Delta_H_Options)
                      Assert.True(f.Panel_Del_H.Visible)
                      ' 38.14 mm is 381.4 tenths, which is sent as "h0381".
                      f.TextBox_Set_Del_H.Text = "38.14"
                      Click(f.Button_Del_H_Set)
                      Assert.Equal("h0381", Gs_TX_Queue(Gi_Q_CMD_SET_MANUAL_DEL_H_TARGET))
                      Assert.True(f.Label_User_Selected1.Visible)
                      ' Twice the flow needs four times the Delta H.
                      Gd_Delta_H = 20
                      f.Label_Flow_Rate_Min.Text = "14.0"
                      f.TextBox_Man_Flow_Rate.Text = "28"
                      Click(f.Button_Manual_Flow_Rate)
                      Assert.Equal("h0800", Gs_TX_Queue(Gi_Q_CMD_SET_MANUAL_DEL_H_TARGET))
                      ' Cancel sends a zero target, "h0000", and hides the user-selected label.
                      Click(f.Button_Del_H_Cancel)
                      Assert.Equal("h0000", Gs_TX_Queue(Gi_Q_CMD_SET_MANUAL_DEL_H_TARGET))
                      Assert.False(f.Label_User_Selected1.Visible)
                      Click(f.Button_Del_H_Done)
                      Assert.False(f.Panel_Del_H.Visible)
                      Gb_English_Unit = b_Was
                      Gd_Delta_H = 0
                  End Sub)
    End Sub

    <Fact>
    Public Sub FlowControlAdjustAndDebugButtons_OpenTheirScreens()
        With_Form(Sub(f)
                      Assert.NotNull(Opened(Of Flow_Control_Adjustment)(Sub() Click(f.Button_Flow_Control_Adjust)))
                      Assert.NotNull(Opened(Of Debug_Auto_Flow)(Sub() Click(f.Button_Debug_Auto_Flow)))
                      Assert.NotNull(Opened(Of Global.WelteTra.Debug)(Sub() Click(f.Button_Debug)))
                      ' Removes the file named by Debug.sTX_FILE_NAME, so it does not stay behind
                      ' after the test.
                      IO.File.Delete(Global.WelteTra.Debug.sTX_FILE_NAME)
                      ' Reset before Button_Debug2 is clicked. That click must turn on saving of
                      ' the data stream.
                      Gi_Debug_Scrn_Alive = 0
                      Click(f.Button_Debug2)
                      Assert.True(Gb_Save_Data_Stream)
                      Gb_Save_Data_Stream = False
                  End Sub)
    End Sub

    <Fact>
    Public Sub Exit_EndsTheProgram()
        With_Form(Sub(f)
                      ' Set only for this click and cleared afterward.
                      Gb_Console_Debug_Mode = True
                      Click(f.Button_Main_End)
                      Dim until As Date = Now.AddSeconds(3)
                      ' The exit finishes asynchronously, so messages are pumped for up to three
                      ' seconds until the form is hidden.
                      Do While f.Visible And Now < until
                          Application.DoEvents()
                      Loop
                      Assert.False(f.Visible)
                      Assert.True(Gb_End)
                      ' The end flags are cleared, or forms in later tests would act as if the
                      ' program were ending.
                      Gb_Console_Debug_Mode = False
                      Gb_Prog_End = False
                      Gb_End = False
                  End Sub)
    End Sub

    <Fact>
    Public Sub Listener_SendsTheLiveLineToAClient()
        With_Form(Sub(f)
                      ' A free port, so that another program on this machine cannot answer instead.
                      Dim free As New TcpListener(Net.IPAddress.Loopback, 0)
                      ' Port 0 makes the system pick a free port. Its number is read and the probe
                      ' is stopped, so the listener under test can bind that port.
                      free.Start()
                      Gs_CFG_Listen_Port = CStr(CType(free.LocalEndpoint, Net.IPEndPoint).Port)
                      free.Stop()
                      f.Start_TCP_Listen()
                      Using c As New TcpClient("127.0.0.1", CInt(Gs_CFG_Listen_Port))
                          c.ReceiveTimeout = 3000
                          Dim until As Date = Now.AddSeconds(3)
                          ' The live line the client should receive, ending in CRLF.
                          Gs_Wireless_Out = ">SN MODE_SETUP END<" & vbCrLf
                          Dim b(99) As Byte
                          ' Wireless_Tx is called every 50 ms until bytes are waiting or three
                          ' seconds have passed.
                          Do Until c.Available > 0 Or Now > until
                              f.Wireless_Tx()
                              Threading.Thread.Sleep(50)
                          Loop
                          ' With ReceiveTimeout at 3000 ms, this Read throws instead of hanging
                          ' when nothing arrived. It returns however many bytes came, up to 100.
                          Dim n As Integer = c.GetStream().Read(b, 0, 100)
                          ' StartsWith allows for the CRLF, or anything after it, in the same
                          ' read.
                          Assert.StartsWith(">SN MODE_SETUP END<", System.Text.Encoding.ASCII.GetString(b, 0, n))
                      End Using
                  End Sub)
    End Sub

    ''' <summary>
    ''' The disconnection watch: about 5 s without a good block opens Lost_Connection; while Timer_Main
    ''' keeps getting blocks it stays shut.
    ''' </summary>
    <Fact>
    Public Sub Housekeeping_OpensLostConnectionWhenBlocksStop()
        With_Form(Sub(f)
                      ' Starts connected, so that the watch has a connection to lose.
                      Gb_Not_Connected = False
                      Dim lost = Opened(Of Lost_Connection)(Sub()
                                                                ' 51 back-to-back calls with no block arriving
                                                                ' between them are enough to trip the watch.
                                                                For i As Integer = 1 To 51
                                                                    f.Fanboy_Housekeeping()
                                                                Next
                                                            End Sub)
                      Assert.NotNull(lost)
                      Assert.True(Gb_Not_Connected)
                      ' The lost-connection flags are cleared, so the next test does not find the
                      ' screen already active.
                      Gb_Lost_Connection_Active = False
                      Gb_Lost_Comm_Active = False
                  End Sub)
    End Sub

    <Fact>
    Public Sub Housekeeping_ReloadsAlarmsAfterTheCountAndTurnsTheFan()
        With_Form(Sub(f)
                      ' With the counter at 2, the first housekeeping pass must not queue the
                      ' reload yet.
                      Gi_Alarm_Reload_TX_Counter = 2
                      Gb_CON_Pump_Current = True
                      f.Fanboy_Housekeeping()
                      ' The fan image is read after the first pass. A different object after the
                      ' second pass shows the fan turned while the pump current is on.
                      Dim o_Image = f.PictureBox_Fan1.Image
                      Assert.Equal("", Gs_TX_Queue(Gi_Q_CMD_ALARM_RELOAD))
                      f.Fanboy_Housekeeping()
                      Assert.Equal("Q", Gs_TX_Queue(Gi_Q_CMD_ALARM_RELOAD))
                      Assert.NotSame(o_Image, f.PictureBox_Fan1.Image)
                      Gb_CON_Pump_Current = False
                  End Sub)
    End Sub

    ''' <summary>
    ''' The run gate: Sample Data starts a test only with the console connected, in setup mode and
    ''' with valid alarm limits. On the stand-in, with the pre-leak test done, the Monitor tab's run
    ''' button reads Start Test in setup mode and starts the run, then reads End Test and ends it.
    ''' </summary>
    <Fact>
    Public Sub ReadyToSample_NeedsConnectionSetupModeAndValidAlarms()
        ' The Try makes sure the checklist flags set during the run are cleared even when an
        ' assert fails.
        Try
        With_Form(Sub(f)
                      ' Not connected, so Ready_2_Sample returns False and opens some form other
                      ' than f. Opened(Of Form) accepts any such form.
                      Assert.NotNull(Opened(Of Form)(Sub() Assert.False(f.Ready_2_Sample()), f))
                      Gb_Connected = True
                      Gi_Console_Mode = Gi_MODE_SETUP
                      f.RadioButton_AL_Enabled.Checked = True
                      f.ComboBox_Vac_Action.Text = "ALARM"
                      ' "x" is not a number, so the alarm check must stop on the high vacuum
                      ' limit.
                      f.TextBox_Vac_Hi.Text = "x"
                      Dim es = Opened(Of Error_Screen)(Sub() Assert.False(f.Ready_2_Sample()), f)
                      Assert.Equal("High Vacuum Level: must be a number.", es.Label_Message.Text)
                      ' The Alerts tab is selected, so the field that failed is in view.
                      Assert.Same(f.Alerts, f.TabControl1.SelectedTab)
                      f.RadioButton_AL_Disabled.Checked = True
                      ' With alarms disabled the limits are not checked, and connected plus setup
                      ' mode is enough.
                      Assert.True(f.Ready_2_Sample())
                      Gi_Console_Mode = Gi_MODE_DONT_KNOW
                      On_Stand_In(Sub(g)
                                      ' The run button reads Start Test only once the pre-leak
                                      ' step is done.
                                      Gb_CheckBox_Pre_Leak_Test = True
                                      f.TabControl1.SelectedIndex = 1
                                      Assert.True(WaitFor(Function() f.Button_Start.Text = "Start Test"))
                                      Click(f.Button_Start)
                                      ' After Start the console reports paused. The button must
                                      ' read End Test and the main buttons must be enabled again.
                                      Assert.True(WaitFor(Function() Gi_Console_Mode = Gi_MODE_PAUSED And f.Button_Start.Text = "End Test" And f.Panel_Buttons_Main.Enabled, 10000))
                                      ' Ending the test must bring up exactly one box, which is
                                      ' closed.
                                      Assert.Equal(1, Boxes_Closed(Sub() Click(f.Button_Start)))
                                      Assert.True(WaitFor(Function() Gi_Console_Mode = Gi_MODE_DONE And f.Button_Start.Text = "Start Test", 10000))
                                  End Sub)
                  End Sub)
        Finally
            Gb_CheckBox_Pre_Leak_Test = False : Gb_CheckBox_Sample_Data = False
        End Try
    End Sub

    ''' <summary>
    ''' Register 43 (tenths of a mm H2O) as the Monitor tab shows the Delta H target in each unit.
    ''' </summary>
    <Fact>
    Public Sub DeltaHTarget_IsShownInTheDisplayUnit()
        With_Form(Sub(f)
                      Dim b_Was As Boolean = Gb_English_Unit
                      ' 381 tenths of a mm H2O is 38.1 mm.
                      Gi_Inbound_RW(IB_DEL_H_TARGET) = 381
                      Gb_English_Unit = True
                      f.Update_Target_Flow()
                      ' In English units 381 / 254 gives "1.50" inches of water.
                      Assert.Equal("1.50", f.Label_Del_H_Target.Text)
                      Gb_English_Unit = False
                      Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE) = "True"
                      f.Update_Target_Flow()
                      ' With the metric pressure type set, 38.1 mm H2O (373.6 in pascals) is shown
                      ' as "373".
                      Assert.Equal("373", f.Label_Del_H_Target.Text)
                      Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE) = ""
                      f.Update_Target_Flow()
                      ' With the pressure type blank, the same register is shown as "38.1" mm.
                      Assert.Equal("38.1", f.Label_Del_H_Target.Text)
                      Gb_English_Unit = b_Was
                      Gi_Inbound_RW(IB_DEL_H_TARGET) = 0
                  End Sub)
    End Sub

    ''' <summary>
    ''' Accept on the Alerts tab stores the flow tolerance in tenths, so "4.6" keeps its tenths.
    ''' </summary>
    <Fact>
    Public Sub AlertsAccept_StoresTheFlowToleranceInTenths()
        With_Form(Sub(f)
                      Dim aProfile = CType(Gs_Run_Profile.Clone(), String())
                      Dim sDefault = Gs_Default_Profile
                      ' Accept writes the default profile, so it goes to a temp file that is
                      ' deleted in Finally.
                      Gs_Default_Profile = IO.Path.GetTempFileName()
                      Try
                          ' Alarms are disabled, so the accept does not stop on a limit check.
                          f.RadioButton_AL_Disabled.Checked = True
                          f.TextBox_Flow_Tol.Text = "4.6"
                          Click(f.Button_Accept)
                          ' The tolerance is the first comma-separated field of the flow alarm
                          ' entry: 4.6 × 10 = 46, so the tenth is kept.
                          Assert.StartsWith("46,0,", Gs_Run_Profile(PRO_ALARM_FLOW))
                      Finally
                          IO.File.Delete(Gs_Default_Profile)
                          Gs_Default_Profile = sDefault
                          aProfile.CopyTo(Gs_Run_Profile, 0)
                      End Try
                  End Sub)
    End Sub

    ''' <summary>
    ''' Register 86 holds the method in its thousands (1 = M5, 2 = 201a) and the base temperature
    ''' in its low three digits, which do not change the method the Monitor tab shows.
    ''' </summary>
    <Fact>
    Public Sub ModeLabel_ShowsTheMethodWhateverTheBaseTemperature()
        With_Form(Sub(f)
                      Gb_Connected = True
                      ' 1500 means thousands digit 1, M5, with base temperature 500. 2750 means 2,
                      ' 201a, with 750.
                      Gi_Inbound(IB_CONSOLE_MODE_N_B_TEMP) = 1500
                      ' Task_Group_7 updates Label_Mode from the register. Connected is set for
                      ' this and cleared after.
                      f.Task_Group_7()
                      Assert.EndsWith(".M5", f.Label_Mode.Text)
                      Gi_Inbound(IB_CONSOLE_MODE_N_B_TEMP) = 2750
                      f.Task_Group_7()
                      Assert.EndsWith(".201a", f.Label_Mode.Text)
                      Gb_Connected = False : Gi_Inbound(IB_CONSOLE_MODE_N_B_TEMP) = 0
                  End Sub)
    End Sub

End Class
