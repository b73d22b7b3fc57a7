' Drives the main form's periodic status display, its job-flow buttons and the fixed-width tokens
' sent to the console. Timer_100ms_Tick counts down shared timeout counters on every tick, ends
' the program if a connection attempt runs out, and refreshes the upload and reconnect text. The
' display methods read globals such as Gi_Console_Mode, Gi_Current_Port and Gs_Run_Profile and
' only restyle labels. Mode changes go out through Set_Oper_Mode_With_Retries or by writing a
' command string into a fixed Gs_TX_Queue slot. Nearly all button handlers return at once while
' Gb_Busy_Msg_Active is set, then open a modal dialog that blocks until it is closed.
Imports System.IO                                       ' Need to Read / Write files.
Imports System.Threading
Imports System.Math
Imports System.Drawing
Imports System.Drawing.Color
Imports System.Windows




Partial Public Class WelteTra
    Inherits System.Windows.Forms.Form


    Public Sub Range_Err_N_Manual_Del_H()
        ' Flipped at the start of every call, so an error label alternates red and blue on
        ' successive calls and blinks at the rate this method is called.
        Static b_Flag_Blink_RED As Boolean = True
        Dim cCOL As Drawing.Color

        If b_Flag_Blink_RED Then
            b_Flag_Blink_RED = False
        Else
            b_Flag_Blink_RED = True
        End If

        ' Only sampling or paused shows the fast progress bar and can flag a Delta H target error;
        ' every other mode forces the labels back to blue.
        If Gi_Console_Mode = Gi_MODE_SAMPLING Or Gi_Console_Mode = Gi_MODE_PAUSED Then
            ProgressBar_Fast_ISO.Visible = True
            ' The Adjust label shows while the inbound manual Delta H target value is 0 and hides
            ' when it is nonzero.
            If Gi_Inbound(IB_MANUAL_DEL_H_TARGET) = 0 Then      ' manual adj pos DH 
                Label_Adjust.Visible = True
            Else
                Label_Adjust.Visible = False
            End If

            ' The profile's method string is compared exactly, so only the literal "B - Method
            ' 201a" hides the flow-control adjust button.
            If Gs_Run_Profile(PRO_EPA_METHOD) = "B - Method 201a" Then
                Button_Flow_Control_Adjust.Visible = False
            Else
                Button_Flow_Control_Adjust.Visible = True
            End If

            'Delta H target
            If Gi_Inbound_RW(IB_DEL_H_TARGET) / 10 > 130 And Gb_Connected = True And Gi_Inbound(IB_MANUAL_DEL_H_TARGET) = 0 Then  ' enough switch to Auto mode
                ' The raw value is in tenths and "/" is floating division: 1305 gives 130.5, which
                ' is over 130 and blinks; 1300 gives 130 and does not. All three conditions must
                ' hold.
                Label_Del_H_Target_Error.Visible = True
                If b_Flag_Blink_RED Then
                    Label_Del_H_Target_.ForeColor = Color.Red
                    Label_Del_H_Target.ForeColor = Color.Red
                Else
                    Label_Del_H_Target_.ForeColor = Color.Blue
                    Label_Del_H_Target.ForeColor = Color.Blue
                End If
            Else
                Label_Del_H_Target_Error.Visible = False
                Label_Del_H_Target_.ForeColor = Color.Blue
                Label_Del_H_Target.ForeColor = Color.Blue
            End If

        Else
            Label_Del_H_Target_Error.Visible = False
            Label_Del_H_Target_.ForeColor = Color.Blue
            Label_Del_H_Target.ForeColor = Color.Blue

            ProgressBar_Fast_ISO.Visible = False
            ' Outside sampling and paused, Adjust hides when manual is active or the mode is init,
            ' setup or done, and shows otherwise.
            If Gi_Inbound(IB_MANUAL_DEL_H_TARGET) > CONST_0__OFF Or _
                Gi_Console_Mode = CONST_0_MODE_INIT Or _
                Gi_Console_Mode = CONST_1_MODE_SETUP Or _
                Gi_Console_Mode = CONST_4_MODE_DONE Then
                Label_Adjust.Visible = False
            Else
                Label_Adjust.Visible = True
            End If

            Button_Flow_Control_Adjust.Visible = False
        End If


    End Sub           ' Range_Err_N_Manual_Del_H

    Public Sub Display_Stat()
        Dim iLoop As Integer
        Dim sDots As String
        ' Shared by the upload and the sampling animations, which wrap at different limits; coming
        ' from sampling with iDots = 5, one upload frame shows five dashes and then the counter
        ' drops back to 1.
        Static iDots As Integer = 1

        ' A save in progress takes the status label over whatever the console mode is. Frames
        ' cycle "-Uploading-" through "----Uploading----".
        If Gb_Still_Saving_2_Console Then
            sDots = ""
            For iLoop = 1 To iDots
                sDots &= "-"
            Next
            Label_Run_Pause.Text = sDots & "Uploading" & sDots
            iDots += 1
            If iDots > 4 Then iDots = 1
        Else
            ' Only mode values 0 to 4 set a text; any other value leaves the label as it was.
            Select Case Gi_Console_Mode
                Case 0
                    Label_Run_Pause.Text = "?"
                Case 1
                    Label_Run_Pause.Text = "! Setup !"
                Case 3
                    sDots = ""
                    For iLoop = 1 To iDots
                        sDots &= "."
                    Next
                    Label_Run_Pause.Text = sDots & "Sampling" & sDots
                    iDots += 1
                    ' Sampling cycles from one to six dots, e.g. iDots = 3 gives "...Sampling...".
                    If iDots > 6 Then iDots = 1
                Case 2
                    Label_Run_Pause.Text = "PAUSED"
                Case 4
                    Label_Run_Pause.Text = "-- DONE --"
            End Select
        End If

    End Sub

    Public Sub Request_Calibration_String()
        ' Puts the single-letter request into its own queue slot; a second call before the slot is
        ' sent just writes the same "G" again.
        Gs_TX_Queue(Gi_Q_GET_CAL_STRING) = "G"
    End Sub

    Public Sub Update_Port_Point_Display()
        ' Toggled before the test and starting True, so the first call runs and then every second
        ' call is skipped.
        Static b_Skip As Boolean = True
        Dim cCOL As Drawing.Color

        b_Skip = Not b_Skip
        If Not b_Skip Then
            ' With no current port the current port and point labels keep their last text.
            If Gi_Current_Port <> 0 Then
                Label_Current_Port.Text = CStr(Gi_Current_Port)
                Label_Current_Point.Text = CStr(Gi_Current_Point)
            End If

            ' Ports differ while a move to the next port is due; if the next port is past
            ' Gi_Ports_Max the yellow moves from the next port to the current point.
            If Gi_Current_Port <> Gi_Port_Next Then
                Label_Current_Port.BackColor = Color.Yellow
                Label_Next_Port.BackColor = Color.Yellow
                If Gi_Port_Next > Gi_Ports_Max Then
                    Label_Next_Port.BackColor = Color.Transparent
                    Label_Current_Point.BackColor = Color.Yellow
                Else
                    Label_Current_Point.BackColor = Color.Transparent
                End If
            Else
                Label_Current_Port.BackColor = Color.Transparent
                Label_Next_Port.BackColor = Color.Transparent
            End If

            If Gi_Current_Port = 0 Then
                Label_Current_PT_Time_Remd.Text = ""
                Label_Next_Port.Text = ""
                Label_Next_Point.Text = ""
            Else
                If Gi_Port_Next > Gi_Ports_Max Then
                    Label_Next_Port.Text = ""
                    Label_Next_Point.Text = ""
                    Label_Next_.Text = ""
                Else
                    Label_Next_Port.Text = CStr(Gi_Port_Next)
                    Label_Next_Point.Text = CStr(Gi_Point_Next)
                    Label_Next_.Text = "Next"
                End If
            End If

            ' The next-position labels show only when a next port exists (nonzero) and the run is
            ' not done.
            If Gi_Console_Mode <> Gi_MODE_DONE Then
                If Gi_Port_Next = 0 Then
                    Label_Next_.Visible = False
                    Label_Next_Port.Visible = False
                    Label_Next_Point.Visible = False
                Else
                    Label_Next_.Visible = True
                    Label_Next_Port.Visible = True
                    Label_Next_Point.Visible = True
                End If
            Else
                Label_Next_.Visible = False
                Label_Next_Port.Visible = False
                Label_Next_Point.Visible = False
            End If
        End If

    End Sub

    Public Sub Do_Job_Info()
        ' ShowDialog blocks here, so callers that set a flag around Do_Job_Info have it set only
        ' while the dialog is open.
        Dim Job_Info As New Job_Info
        Job_Info.StartPosition = FormStartPosition.CenterScreen
        Job_Info.ShowDialog()
    End Sub

    Private Sub Button_Job_Info_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Job_Info.Click
        If Gb_Busy_Msg_Active Then Exit Sub

        Do_Job_Info()
    End Sub

    Private Sub Button_Pre_Console_Audit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Pre_Console_Audit.Click
        If Gb_Busy_Msg_Active Then Exit Sub

        ' The manual-enable box is unchecked before the audit dialog opens, and the same happens
        ' before the other-data dialog.
        CheckBox_Enable_Manual.Checked = False
        Dim Pre_Console_Audit As New Pre_Console_Audit
        Pre_Console_Audit.StartPosition = FormStartPosition.CenterScreen
        Pre_Console_Audit.ShowDialog()
    End Sub

    Private Sub Button_Other_Pre_Test_Data_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Other_Pre_Test_Data.Click
        If Gb_Busy_Msg_Active Then Exit Sub

        CheckBox_Enable_Manual.Checked = False
        Dim Other_Data As New Other_Data
        Other_Data.StartPosition = FormStartPosition.CenterScreen
        Other_Data.ShowDialog()
    End Sub

    Private Sub Button_Method_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Method_1.Click
        If Gb_Busy_Msg_Active Then Exit Sub

        Dim Method_1 As New Method_1
        Method_1.StartPosition = FormStartPosition.CenterScreen
        Method_1.ShowDialog()
    End Sub

    Private Sub Button_Method_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Method_2.Click
        If Gb_Busy_Msg_Active Then Exit Sub

        ' The new-static-pressure flag is raised only when the Method 2 step is not yet checked,
        ' so reopening a finished step leaves the flag alone.
        If Not CheckBox_Method_2.Checked Then Gb_New_Static_Stack_Pressure = True
        Dim Method_2 As New Method_2
        Method_2.StartPosition = FormStartPosition.CenterScreen
        Method_2.ShowDialog()
    End Sub

    Private Sub Button_Nozzle_Size_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Nozzle_Size.Click
        If Gb_Busy_Msg_Active Then Exit Sub

        ' Method 5 opens the nozzle-size dialog; any other method string opens the 201a Delta H
        ' target dialog.
        If Gs_Run_Profile(PRO_EPA_METHOD) = "A - Method 5" Then
            Dim Nozzle_Size As New Nozzle_Size
            Nozzle_Size.StartPosition = FormStartPosition.CenterScreen
            Nozzle_Size.ShowDialog()
        Else
            Dim Delta_H_Target_201a As New Delta_H_Target_201a
            Delta_H_Target_201a.StartPosition = FormStartPosition.CenterScreen
            Delta_H_Target_201a.ShowDialog()
        End If
    End Sub

    Private Sub Button_K_Factor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_K_Factor.Click
        If Gb_Busy_Msg_Active Then Exit Sub

        ' Method 5 first stores the alarm values into the profile and arms the one-time auto
        ' switch, then opens K-factor calibration; other methods get the 201a nozzle dialog.
        If Gs_Run_Profile(PRO_EPA_METHOD) = "A - Method 5" Then
            Update_Alarms_Values_2_Profile()
            Gb_Onetime_Auto_Switch = True
            Dim K_Factor_Cal As New K_Factor_Cal
            K_Factor_Cal.StartPosition = FormStartPosition.CenterScreen
            K_Factor_Cal.ShowDialog()
        Else
            Dim Nozzle_Size_201a As New Nozzle_Size_201a
            Nozzle_Size_201a.StartPosition = FormStartPosition.CenterScreen
            Nozzle_Size_201a.ShowDialog()
        End If
    End Sub

    Public Sub Set_Console_Oper_Mode(ByVal cTemp As Object)
        ' & turns any argument into text, so passing 3 queues "J3" in the job-active slot.
        Gs_TX_Queue(Gi_Q_JOB_ACTIVE) = "J" & cTemp
    End Sub

    Public Sub Send_Pause(ByVal iTemp As Integer)
        ' Resets the auto-set delay before each request. 0 asks for sampling and any other value
        ' asks for paused.
        Gi_Auto_Set_Mode_Delay = 0
        If iTemp = 0 Then
            Set_Oper_Mode_With_Retries(Gi_MODE_SAMPLING)
        Else
            Set_Oper_Mode_With_Retries(Gi_MODE_PAUSED)
        End If
    End Sub

    Public Sub Do_Run()
        Send_Pause(0)
        Button_Pause.Text = Gs_Lang(48, Gi_Lang)
        Button_Pause.BackColor = Color.LemonChiffon
    End Sub

    Public Sub Do_Pause()
        Send_Pause(1)
        Button_Pause.Text = Gs_Lang(53, Gi_Lang)
        Button_Pause.BackColor = Color.PaleGreen
    End Sub

    Public Sub Do_Button_Pause_Click()
        ' Only a paused console resumes; every other mode, including setup or done, sends a pause
        ' request.
        If Gi_Console_Mode = Gi_MODE_PAUSED Then
            Do_Run()
        Else
            Do_Pause()
        End If
    End Sub

    Private Sub Button_Pause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Pause.Click
        Panel_Buttons_Main_Grayout()
        Do_Button_Pause_Click()
    End Sub

    Public Function Number_Str_Add(ByVal iAdd As Integer) As String
        Dim sTemp As String

        ' Gives a two-character address: 7 gives "07", 42 gives "42". Anything over 99 gives "00".
        If iAdd > 99 Then
            Number_Str_Add = "00"
        Else
            Try
                sTemp = CStr(iAdd)
                If Len(sTemp) = 1 Then sTemp = "0" & sTemp
            Catch ex As Exception
                Number_Str_Add = "00"
                Exit Function
            End Try
            Number_Str_Add = sTemp
        End If
    End Function

    Public Function Number_String_Boolean(ByVal iAddress As Integer, ByVal b_Value As Boolean) As String
        If b_Value Then
            ' Address 5 with True gives "B051 ". The trailing space separates the tokens.
            Return "B" & Number_Str_Add(iAddress) & "1 "
        Else
            Return "B" & Number_Str_Add(iAddress) & "0 "
        End If
    End Function

    Public Function Number_String_Int(ByVal iAddress As Integer, ByVal iValue As Integer) As String
        Dim sTemp As String

        If iValue > 9999 Or iValue < 0 Then
            Return "I000000 "
        Else
            ' The value is zero-padded to four digits: address 12, value 37 gives "I120037 ". The
            ' fixed zero token is returned outside 0..9999.
            sTemp = CStr(iValue)
            While Len(sTemp) < 4
                sTemp = "0" & sTemp
            End While
            Return "I" & Number_Str_Add(iAddress) & sTemp & " "
        End If
    End Function

    Public Function Number_String_Long(ByVal iAddress As Integer, ByVal lValue As Long) As String
        Dim sTemp As String

        If lValue > 999999999 Or lValue < 0 Then
            Return "I000000 "
        Else
            ' Nine zero-padded digits behind "L": address 3, value 12345 gives "L03000012345 ".
            sTemp = CStr(lValue)
            While Len(sTemp) < 9
                sTemp = "0" & sTemp
            End While
            Return "L" & Number_Str_Add(iAddress) & sTemp & " "
        End If
    End Function

    Public Function Number_String_Float(ByVal iAddress As Integer, ByVal fValue As Double) As String
        Dim iExp As Integer = 0
        Dim sSign As String
        Dim sTemp As String = ""

        ' The sign is taken off first so that the scaling below works on a positive value and the
        ' sign goes at the end.
        sSign = "+"
        If fValue < 0 Then
            fValue = -fValue
            sSign = "-"
        End If

        If fValue = 0 Then
            ' Zero is the eight-digit mantissa, exponent 0 and "+": nine zeros and a plus sign.
            Return "F" & Number_Str_Add(iAddress) & "000000000+ "
        Else
            ' Multiplies by ten until the value prints as a whole number, counting the decimal
            ' places in iExp. For 12.5, "12.5" differs from "12" (Round rounds half to even); at
            ' 125 both print "125", so iExp = 1.
            While CStr(fValue) <> CStr(Math.Round(fValue))
                fValue *= 10
                iExp += 1
            End While

            sTemp = CStr(fValue)
            While Len(sTemp) < 8
                sTemp = "0" & sTemp
            End While

            ' 12.5 at address 4 gives "F04000001251+ ": mantissa 00000125, exponent 1, sign +. For
            ' -0.5 the result is mantissa 00000005, exponent 1 and "-".
            sTemp = "F" & Number_Str_Add(iAddress) & sTemp & CStr(iExp) & sSign & " "
            Return sTemp
        End If
    End Function

    Public Sub Clear_Check_Boxes()
        ' Resets all eleven checklist flags. Button_Same_Test_Click resets only the four run
        ' steps.
        Gb_CheckBox_Job_Info = False
        Gb_CheckBox_Pre_Console_Audit = False
        Gb_CheckBox_Method_1 = False
        Gb_CheckBox_Method_2 = False
        Gb_CheckBox_Other_Pre_Test_Data = False
        Gb_CheckBox_Nozzle_Size_Selection = False
        Gb_CheckBox_K_Factor_Calculation = False
        Gb_CheckBox_Pre_Leak_Test = False
        Gb_CheckBox_Sample_Data = False
        Gb_CheckBox_Post_Leak_Test = False
        Gb_CheckBox_Post_Console_Audit = False
    End Sub

    Public Sub New_Project()
        Dim iLoop As Integer
        ' The unit setting is saved and written back, so it survives the clearing whichever index
        ' it has.
        Dim sTemp As String = Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE)

        ' Blanks profile entries 1 to 173 except 114 to 135, which keep their values;
        ' Default_Profile then fills in the defaults.
        For iLoop = 1 To 173
            If iLoop < 114 Or iLoop > 135 Then Gs_Run_Profile(iLoop) = ""
        Next

        Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE) = sTemp
        Default_Profile()
    End Sub

    ''' <summary>
    ''' The profile and the checklist are cleared (and, when connected, the console's project and
    ''' test data too), then Job_Info opens as for a new project.
    ''' </summary>
    Private Sub Button_New_Project_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_New_Project.Click
        If Gb_Busy_Msg_Active Then Exit Sub

        ' While this text is set, the timer turns monitor-screen updates off.
        Gs_Busy_Msg = "New Project"
        New_Project()
        Clear_Check_Boxes()
        Clear_Current_PCs_Side_Stuff()
        ' New_Project_x waits for the console to take the setup mode, so only when connected.
        If Gb_Connected Then
            New_Project_x(True)
            Console_2Clear_Project("")
        End If
        Gs_Busy_Msg = ""
        Gb_Job_Info_New_Project_Flag = True
        Do_Job_Info()
        Gb_Job_Info_New_Project_Flag = False
    End Sub

    ''' <summary>
    ''' The next run takes the current project: the steps of the last run (leak tests, sampling,
    ''' post audit) and the PC's run values are cleared, and the console goes back to setup.
    ''' </summary>
    Private Sub Button_Same_Test_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Same_Test.Click
        If Gb_Busy_Msg_Active Then Exit Sub

        Gb_CheckBox_Pre_Leak_Test = False
        Gb_CheckBox_Sample_Data = False
        Gb_CheckBox_Post_Leak_Test = False
        Gb_CheckBox_Post_Console_Audit = False
        Gb_Do_Postleak = False
        Clear_Current_PCs_Side_Stuff()
        ' Unlike a new project, the profile and the pre-test checklist items are kept; only the
        ' run steps and PC-side values go.
        Set_Oper_Mode_With_Retries(Gi_MODE_SETUP)
    End Sub

    Private Sub Button_Pre_Leak_Tests_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Pre_Leak_Tests.Click
        ' In setup, once the position has moved past port 1 or point 1, the job init is sent
        ' again. This check comes before the busy guard, so it runs even when the dialog is then
        ' refused.
        If Gi_Console_Mode = Gi_MODE_SETUP Then
            If Gi_Current_Point > 1 Or Gi_Current_Port > 1 Then Job_TX_Job_Init_2_Console()
        End If

        If Gb_Busy_Msg_Active Then Exit Sub

        Dim Leak_Test As New Leak_Test
        Leak_Test.StartPosition = FormStartPosition.CenterScreen
        Leak_Test.ShowDialog()
    End Sub

    ''' <summary>
    ''' The Monitor tab's leak test: a post-leak test once the run is done, a pre-leak test before.
    ''' </summary>
    Private Sub Button_Leak_Test_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Leak_Test.Click
        If Gb_Busy_Msg_Active Then Exit Sub

        ' The flag is set before Leak_Test opens, so the dialog starts with the right pre or post
        ' choice.
        Gb_Do_Postleak = (Gi_Console_Mode = Gi_MODE_DONE)
        Dim Leak_Test As New Leak_Test
        Leak_Test.StartPosition = FormStartPosition.CenterScreen
        Leak_Test.ShowDialog()
    End Sub

    Public Sub Upload_Firmware()
        ' Tab 0 is the main page, where the timer turns monitor updates off during the upload.
        TabControl1.SelectedIndex = 0
        dlgOpenFile.AddExtension = True
        dlgOpenFile.DefaultExt = ".hex"
        dlgOpenFile.FileName = ""
        dlgOpenFile.InitialDirectory = Gs_Working_Path_Name
        dlgOpenFile.Filter = "Profiles (*.hex)|*.HEX"

        ' Nothing is changed if the file dialog is cancelled.
        If dlgOpenFile.ShowDialog() = DialogResult.OK Then
            Gs_Firmware_File = dlgOpenFile.FileName
            Check_4_Connection_B4_Upload()
            Panel_Rt_Buttons.Enabled = False
            Label_Uploading_Firmware.Visible = True
            TextBox_Upload.Visible = True
            ' Disconnection checking stays off for the whole synchronous upload call and comes
            ' back on when it returns.
            Gb_No_Disconnection_Checking = True
            Gb_Firmware_Upload_Status = True

            Dim FW_Upload As New Firmware_Upload
            FW_Upload.Upload_Firmware()
            Gb_No_Disconnection_Checking = False

            Label_Uploading_Firmware.Visible = False
            TextBox_Upload.Visible = False
            Panel_Job_Progress.Enabled = True
            Panel_Rt_Buttons.Enabled = True
        End If
    End Sub

    Public Sub Update_K_Factor()
        ' The K-type label is rewritten only for Method 5; other methods leave it as it is.
        If Gs_Run_Profile(PRO_EPA_METHOD) = "A - Method 5" Then
            If Gb_K_Factor_Dynamic Then
                Label_K_Type.Text = "K-Factor (Dynamic):"
            Else
                Label_K_Type.Text = "K-Factor (Static):"
            End If
        End If
    End Sub

    Public Sub New_K_Factor()
        ' CDbl throws InvalidCastException if the label text is not a number.
        d_K_Factor = CDbl(Label_K_Factor.Text)
    End Sub

    Private Sub Timer_100ms_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_100ms.Tick
        ' Static, so the count carries over between ticks and between separate saves.
        Static i_Cntr As Integer

        Gl_100ms_Counter += 1
        ' Each countdown stops at zero. The code that loads a counter then waits for zero, e.g. 50
        ' ticks is 5 s.
        If i_Wait_4_LF_Timeout > 0 Then i_Wait_4_LF_Timeout -= 1

        If i_Panel_Buttons_Main_Grayout > CONST_0__OFF Then i_Panel_Buttons_Main_Grayout -= 1

        If i_TX_File_Name_Timeout > CONST_0__OFF Then
            i_TX_File_Name_Timeout -= 1
        End If
        ' Exit waits on this one (5 s) while a save to the console finishes.
        If i_Get_Out_Counter > CONST_0__OFF Then i_Get_Out_Counter -= 1
        ' B_Delay holds a pressed button off for this many ticks.
        If Gi_Button_Delay > CONST_0__OFF Then Gi_Button_Delay -= 1

        ' Counted down only while a connection attempt is active; reaching zero ends the whole
        ' process right after the message.
        If b_Trying_To_Connect Then
            If i_Connect_Timeout > CONST_0__OFF Then
                i_Connect_Timeout -= 1
                If i_Connect_Timeout = 0 Then
                    MsgBox("(1)Unable to connect to the console.  Program will now END.")
                    End
                End If
            End If
        End If

        ' The upload status text is shown only while no reconnect display is running.
        If Gb_Firmware_Upload_Status And Gs_FW_Uploaded_Re_Connect_Flag = "" Then TextBox_Upload.Text = Gs_Firmware_Upload_Status

        ' Monitor updates are off while saving, while a new project is being made, and on the main
        ' tab.
        If Gb_Still_Saving_2_Console Or _
            Gs_Busy_Msg = "New Project" Or _
            TabControl1.SelectedIndex = CONST_0__OFF Then       ' on Main page.
            b_Monitor_Scr_Update = False
        Else
            b_Monitor_Scr_Update = True
        End If


        ' * * * * * * * * * * * * * * * * * * * * *
        ' * * * * START TIMER BASED STUFF * * * * *
        ' * * * * * * * * * * * * * * * * * * * * *

        '     * * * * * FAST FUNCTIONS    * * * * *
        If Gb_Still_Saving_2_Console Then
            ' Display_Stat runs every third tick while saving (i_Cntr 0, 1, 2, then call and
            ' reset), so the uploading animation moves every 300 ms.
            If i_Cntr > 1 Then
                Display_Stat()
                i_Cntr = CONST_0__OFF
            Else : i_Cntr += 1
            End If
        End If


        ' The flag holds a Label_Now text; the reconnect display lasts only while Label_Now still
        ' shows that same text.
        If Gs_FW_Uploaded_Re_Connect_Flag <> "" = True Then
            If Gs_FW_Uploaded_Re_Connect_Flag = Label_Now.Text Then
                If Not Label_Uploading_Firmware.Visible = True Then Label_Uploading_Firmware.Visible = True
                If Not TextBox_Upload.Visible = True Then TextBox_Upload.Visible = True
                Label_Uploading_Firmware.Text = "Reconnecting to console..."
                ' One dot is added per tick, and the line drops back to a single dot once it is
                ' longer than iUPDATE_DELAY.
                TextBox_Upload.Text += "."

                If Len(TextBox_Upload.Text) > iUPDATE_DELAY Then TextBox_Upload.Text = "."
            Else
                ' Once Label_Now changes, the flag is cleared and both upload controls are hidden.
                Gs_FW_Uploaded_Re_Connect_Flag = ""
                Label_Uploading_Firmware.Visible = False
                TextBox_Upload.Visible = False
            End If
        End If

        ' Update_method_buttons runs on every tick while this flag is set; the flag is not cleared
        ' here.
        If Gb_Flag_Update_method_buttons Then
            Update_method_buttons()

        End If

    End Sub

    Private Sub Button_Start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Start.Click

        ' The buttons are grayed out before the confirmation, so a cancelled END still grays them.
        Panel_Buttons_Main_Grayout()
        Gi_Auto_Set_Mode_Delay = 0
        ' The button text marks the state: the start text starts a test, and any other text means
        ' a test is running and may be ended.
        If Button_Start.Text = Gs_Lang(47, Gi_Lang) Then
            Do_Start_Of_Test()
        Else
            If MsgBoxResult.No = MsgBox("Please confirm that you want to END the current test.", MsgBoxStyle.YesNo) Then Exit Sub

            Button_Start.Text = Gs_Lang(47, Gi_Lang)
            Set_Oper_Mode_With_Retries(CONST_4_MODE_DONE)
            ' Both LED flags are cleared once the done mode has been requested.
            Gb_LED_Sampling = False
            Gb_LED_Pause = False

        End If

    End Sub

    Private Sub Label_Pump_ON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Pump_ON.Click
        ' Clicking either pump label selects its radio button, which gives a larger click target.
        RadioButton_ON.Checked = True

    End Sub

    Private Sub Label_Pump_OFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Pump_OFF.Click
        RadioButton_OFF.Checked = True

    End Sub

    Private Sub Button_Config_Util_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Config_Util.Click
        If Gb_Busy_Msg_Active Then Exit Sub

        Gb_Onetime_Auto_Switch = False
        Dim Config As New Config
        Config.StartPosition = FormStartPosition.CenterScreen
        Config.ShowDialog()
    End Sub
    Public Sub Do_Exit()
        ' The exit confirmation is skipped in console debug mode.
        If Gb_Console_Debug_Mode = False Then
            If MsgBoxResult.No = MsgBox("Are you sure that you want to exit program?", MsgBoxStyle.YesNo) Then Exit Sub
        End If

        ' DoEvents keeps the message loop and Timer_100ms running while waiting, and that timer is
        ' what counts i_Get_Out_Counter down.
        While Gb_Busy_Msg_Active
            Application.DoEvents()
        End While

        i_Get_Out_Counter = FAST_RANGE_ERR_N_MANUAL_DEL_H
        While Gb_Still_Saving_2_Console = True And i_Get_Out_Counter <> CONST_0__OFF
            Application.DoEvents()
        End While
        Gs_Busy_Msg = ""
        ' Only the end flag is set here; the form is not closed in this method.
        Gb_Prog_End = True
    End Sub

    Private Sub Button_Bypass__Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Bypass_STOP.Click

        TrackBar_Bypass.Value = CONST_0__OFF
        ' The trackbar value is in tenths: 25 is shown as 2.5.
        Label_By_Pass.Text = Format4One(TrackBar_Bypass.Value / 10)

    End Sub
    Private Sub Button_Bypass_U_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Bypass_U.Click

        ' Setting TrackBar.Value outside Minimum..Maximum throws ArgumentOutOfRangeException; it
        ' is swallowed, so the value stays at its limit and the label is refreshed anyway.
        Try
            TrackBar_Bypass.Value += CONST_1_YES
        Catch ex As Exception
        End Try

        Label_By_Pass.Text = Format4One(TrackBar_Bypass.Value / 10)

    End Sub
    Private Sub Button_Bypass_UU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Bypass_UU.Click

        Try
            ' Moves by 10 raw steps, which is 1.0 on the displayed scale. The same clamping
            ' applies.
            TrackBar_Bypass.Value += 10
        Catch ex As Exception
        End Try

        Label_By_Pass.Text = Format4One(TrackBar_Bypass.Value / 10)

    End Sub
    Private Sub Button_Bypass_D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Bypass_D.Click

        Try
            TrackBar_Bypass.Value -= CONST_1_YES
        Catch ex As Exception
        End Try

        Label_By_Pass.Text = Format4One(TrackBar_Bypass.Value / 10)

    End Sub
    Private Sub Button_Bypass_DD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Bypass_DD.Click

        Try
            TrackBar_Bypass.Value -= 10
        Catch ex As Exception
        End Try

        Label_By_Pass.Text = Format4One(TrackBar_Bypass.Value / 10)

    End Sub

    Private Sub Button_Main__Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Main_STOP.Click

        TrackBar_Main.Value = CONST_0__OFF
        Label_Main_Valve.Text = Format4One(TrackBar_Main.Value / 10)

    End Sub
    Private Sub Button_Main_U_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Main_U.Click

        Try
            ' The main valve buttons mirror the bypass buttons: single steps, steps of 10, and a
            ' stop button that sets 0.
            TrackBar_Main.Value += CONST_1_YES
        Catch ex As Exception
        End Try

        Label_Main_Valve.Text = Format4One(TrackBar_Main.Value / 10)

    End Sub
    Private Sub Button_Main_UU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Main_UU.Click

        Try
            TrackBar_Main.Value += 10
        Catch ex As Exception
        End Try

        Label_Main_Valve.Text = Format4One(TrackBar_Main.Value / 10)

    End Sub
    Private Sub Button_Main_D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Main_D.Click

        Try
            TrackBar_Main.Value -= CONST_1_YES
        Catch ex As Exception
        End Try

        Label_Main_Valve.Text = Format4One(TrackBar_Main.Value / 10)

    End Sub
    Private Sub Button_Main_DD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Main_DD.Click

        Try
            TrackBar_Main.Value -= 10
        Catch ex As Exception
        End Try

        Label_Main_Valve.Text = Format4One(TrackBar_Main.Value / 10)

    End Sub

    Private Sub Label_Stack_Velocity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Stack_Velocity.Click
        ' Both velocity labels flip the same unit flag, so clicking either one switches the unit.
        If b_Velocity_Big_Unit Then
            b_Velocity_Big_Unit = False
        Else : b_Velocity_Big_Unit = True
        End If
    End Sub

    Private Sub Label_Stack_Velocity_Unit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Stack_Velocity_Unit.Click
        If b_Velocity_Big_Unit Then
            b_Velocity_Big_Unit = False
        Else : b_Velocity_Big_Unit = True
        End If
    End Sub

    Sub Main_Language()
    End Sub

    Private Sub Label_Version_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Version.Click

    End Sub

    Private Sub Label_Current_Traverse_Pt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Current_Traverse_Pt.Click
        ' Steps the language index used by Gs_Lang, going back to CONST_1_YES after L_SUPPORTED.
        Gi_Lang += CONST_1_YES

        If Gi_Lang > L_SUPPORTED Then Gi_Lang = CONST_1_YES

    End Sub
End Class
