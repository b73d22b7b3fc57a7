' Runs the project and alarm screen of the form: starting a sample run, toggling the DGM unit
' flag, saving and loading project profiles as ._5K_Proj.txt files, and filling the alarm controls
' from Gs_Run_Profile. A load runs in a fixed order: the file dialog, setup mode, clearing the
' PC-side values, Run_Profile_Get filling Gs_Run_Profile, Do_Alarms_Screen showing it, restoring
' the progress flags and the unit flag, and finally saving to the default profile. State is shared
' through module-level globals such as Gb_Busy_Msg_Active, which the save, load and sample
' handlers check before they act. Gs_Working_Path_Name is updated by both file dialogs, so each
' opens in the last folder used.
Imports System.Threading

Partial Public Class WelteTra
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Assigned to i_Update_Delay twice during a project load, once before the file is read and
    ''' once after.
    ''' </summary>
    Private Const iUPDATE_DELAY As Integer = 40

    Private a As String
    Private z As Integer

    ''' <summary>
    ''' Prepares the form, optionally waits for the console, then starts the test only if
    ''' Ready_2_Sample passes.
    ''' </summary>
    Private Sub Button_Sample_Data_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Sample_Data.Click

        Dim i_Last_RW_Count As Integer

        ' Ignored while a busy message is showing.
        If Gb_Busy_Msg_Active Then Exit Sub

        Gi_Auto_Set_Mode_Delay = Gi_AUTO_SET_MODE_CLEAR

        TabControl1.SelectedIndex = 1
        Button_Post_Leak_Test.Enabled = True

        ' Cleared here and set back to True only at the end of a project load.
        Gb_OK_While_Updating = False

        ' The DGM flag starts each run equal to the project unit; Button_DGM_Change_Units then
        ' flips only the DGM flag.
        If Gb_English_Unit Then
            Gb_DGM_English_Unit = True
        Else
            Gb_DGM_English_Unit = False
        End If

        ' Runs only in setup mode and past the first position; because of Or, point 2 on port 1
        ' qualifies, as does point 1 on port 2.
        If Gi_Console_Mode = Gi_MODE_SETUP Then
            If Gi_Current_Point > 1 Or Gi_Current_Port > 1 Then  'delay a tick
                ' Takes the current value and spins until it changes; DoEvents keeps the form
                ' processing messages meanwhile, and the job init is sent only after the change.
                i_Last_RW_Count = Gi_Inbound_RW(IB_MEM_SLOT_N_MUX_BLOCK_NUM)

                Do While i_Last_RW_Count = Gi_Inbound_RW(IB_MEM_SLOT_N_MUX_BLOCK_NUM)
                    Application.DoEvents()
                Loop

                Job_TX_Job_Init_2_Console()
                Application.DoEvents()
                Thread.Sleep(100)
            End If
        End If
        Application.DoEvents()
        Thread.Sleep(200)
        Application.DoEvents()
        ' If the gate fails, the tab switch and Post Leak Test enabling above have already
        ' happened and stay as they are.
        If Ready_2_Sample() Then
            Application.DoEvents()
            Thread.Sleep(100)

            ' Alarm values are saved before the test starts, so the run uses the limits shown on
            ' screen.
            Save_Current_Alarms_Values()

            delay.T100ms(3)

            ' Manual mode is turned off and hidden for the duration of the run.
            CheckBox_Enable_Manual.Checked = False
            CheckBox_Enable_Manual.Visible = False

            Do_Start_Of_Test()

        End If

    End Sub

    ''' <summary>
    ''' Changes only Gb_DGM_English_Unit; Gb_English_Unit and the profile unit stay as they are, and
    ''' the next Sample Data click copies the project unit back.
    ''' </summary>
    Private Sub Button_DGM_Change_Units_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DGM_Change_Units.Click

        If Gb_DGM_English_Unit Then
            Gb_DGM_English_Unit = False
        Else
            Gb_DGM_English_Unit = True
        End If

    End Sub

    Private Sub Button_Save_Project_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Save_Project.Click

        Dim sFileName As String

        ' Update_Loc runs before the busy check, so it runs even when the save is then skipped.
        Update_Loc()

        If Gb_Busy_Msg_Active Then Exit Sub

        dlgSaveFile.AddExtension = True

        ' The extension carries its own leading dot and two parts, matching the filter pattern.
        dlgSaveFile.DefaultExt = "._5K_Proj.txt"
        dlgSaveFile.FileName = ""
        dlgSaveFile.InitialDirectory = Gs_Working_Path_Name
        dlgSaveFile.Filter = "Profiles (*._5K_Proj.txt)|*._5K_Proj.txt"

        If dlgSaveFile.ShowDialog() = DialogResult.OK Then
            sFileName = dlgSaveFile.FileName
            ' Remembers the chosen folder for both the save and the load dialog.
            Gs_Working_Path_Name = GetPathName(sFileName)

            Run_Profile_Save(sFileName, "a")
        Else
            ' Cancel writes nothing and leaves Gs_Working_Path_Name unchanged.
            Exit Sub
        End If
    End Sub

    Private Sub Button_Load_Project_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Load_Project.Click

        Dim sFileName As String

        Update_Loc()

        If Gb_Busy_Msg_Active Then Exit Sub

        dlgOpenFile.AddExtension = True
        dlgOpenFile.DefaultExt = "._5K_Proj.txt"
        dlgOpenFile.FileName = ""
        dlgOpenFile.InitialDirectory = Gs_Working_Path_Name
        dlgOpenFile.Filter = "Profiles (*._5K_Proj.txt)|*._5K_Proj.txt"

        If dlgOpenFile.ShowDialog() = DialogResult.OK Then
            ' These steps run only after OK; a cancelled dialog leaves the mode and the current
            ' project untouched.
            Gb_Onetime_Auto_Switch = False
            i_Update_Delay = iUPDATE_DELAY
            ' The console is put in setup mode before the old project is cleared and the new one
            ' read.
            Set_Oper_Mode_With_Retries(Gi_MODE_SETUP)

            Gs_Busy_Msg = "Please Wait"
            Clear_Current_PCs_Side_Stuff()
            b_Clear_Old_Project = True
            Application.DoEvents()

            sFileName = dlgOpenFile.FileName
            Gs_Working_Path_Name = GetPathName(sFileName)

            ' Fills Gs_Run_Profile from the file; every step after this reads its values from that
            ' array.
            Run_Profile_Get(sFileName)
            Gb_Profile_Was_Loaded = True

            Button_Job_Info.Enabled = True

            ' CStr(False) stores the text "False", so a loaded project never starts with the
            ' sample-data box ticked.
            Gs_Run_Profile(PRO_CHECKBOX_SAMPLE_DATA) = CStr(False)

            Clear_Check_Boxes()

            ' Runs before Gb_English_Unit is set from PRO_UNIT_TYPE below, so the unit labels use
            ' the flag value in effect at this point.
            Do_Alarms_Screen()

            ' The progress value is a count of completed steps, each flag needing a threshold: a
            ' value of 3 sets Job Info, Pre Console Audit and Other Pre Test Data only. A
            ' non-numeric value is replaced with "1", so the CDbl calls below cannot fail. These
            ' lines only ever set flags to True.
            Try
                If CDbl(Gs_Run_Profile(PRO_NO_CONNECTION_PROGRESS)) >= 1 Then Gb_CheckBox_Job_Info = True
            Catch ex As Exception
                Gs_Run_Profile(PRO_NO_CONNECTION_PROGRESS) = CStr(1)
                Gb_CheckBox_Job_Info = True
            End Try
            If CDbl(Gs_Run_Profile(PRO_NO_CONNECTION_PROGRESS)) >= 2 Then Gb_CheckBox_Pre_Console_Audit = True
            If CDbl(Gs_Run_Profile(PRO_NO_CONNECTION_PROGRESS)) >= 3 Then Gb_CheckBox_Other_Pre_Test_Data = True
            If CDbl(Gs_Run_Profile(PRO_NO_CONNECTION_PROGRESS)) >= 4 Then Gb_CheckBox_Method_1 = True
            If CDbl(Gs_Run_Profile(PRO_NO_CONNECTION_PROGRESS)) >= 5 Then Gb_CheckBox_Method_2 = True
            If CDbl(Gs_Run_Profile(PRO_NO_CONNECTION_PROGRESS)) >= 6 Then Gb_CheckBox_Nozzle_Size_Selection = True
            If CDbl(Gs_Run_Profile(PRO_NO_CONNECTION_PROGRESS)) >= 7 Then Gb_CheckBox_K_Factor_Calculation = True

            ' Run a second time after the profile and the alarm screen are loaded.
            Clear_Current_PCs_Side_Stuff()

            ' Only the exact value "M" selects metric; any other value selects English units.
            If Gs_Run_Profile(PRO_UNIT_TYPE) = "M" Then
                Gb_English_Unit = False
            Else
                Gb_English_Unit = True
            End If

            i_Update_Delay = iUPDATE_DELAY
            Gb_OK_While_Updating = True

            ' The console is told to drop a manual Delta H target only when connected; any
            ' exception from this is ignored, and the two pauses with DoEvents give the queued
            ' command time to go out.
            If Gb_Connected Then
                Try

                    Clear_Manual_Del_H_Target()
                    Application.DoEvents()
                    Thread.Sleep(150)
                    Application.DoEvents()
                    Thread.Sleep(150)

                Catch ex As Exception

                End Try
            End If

            ' The loaded project is written to Gs_Default_Profile, so it becomes the default
            ' project.
            Run_Profile_Save(Gs_Default_Profile, "z")
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Each alarm entry in Gs_Run_Profile is a packed string read with Get_Member by member index.
    ''' Flow, vacuum, Delta P and Delta H limits are stored in tenths: a stored "25" shows as 2.5,
    ''' while temperature limits are shown as stored. Each inner Try leaves only its own boxes
    ''' unfilled; any failure in the unguarded lines, such as the labels, audible checkbox, master
    ''' radios or water action, ends the method silently through the outer Catch.
    ''' </summary>
    Public Sub Do_Alarms_Screen()

        Try
            TextBox_Flow_Tol.MaxLength = 3
            Try
                ' Only the LO member is used for flow, shown as the tolerance, and its action text
                ' is shown without Put_Back_APED, unlike the other alarms.
                TextBox_Flow_Tol.Text = Format4One(CDbl(Get_Member(Gs_Run_Profile(PRO_ALARM_FLOW), ALARM_MEMBER_LO)) / 10)
                TextBox_Flow_Delay.Text = Get_Member(Gs_Run_Profile(PRO_ALARM_FLOW), ALARM_MEMBER_DELAY)
                TextBox_Flow_Reset.Text = Get_Member(Gs_Run_Profile(PRO_ALARM_FLOW), ALARM_MEMBER_RESET)
                ComboBox_Flow_Action.Text = Get_Member(Gs_Run_Profile(PRO_ALARM_FLOW), ALARM_MEMBER_ACTION)
            Catch ex As Exception
            End Try

            ' English units win; otherwise the metric pressure type "True", after trimming, picks
            ' KPa and anything else picks cm.
            If Gb_English_Unit Then
                Label_Hi_Vac.Text = "(in-Hg)"
            ElseIf Trim(Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE)) = "True" Then
                Label_Hi_Vac.Text = "(KPa-Hg)"
            Else
                Label_Hi_Vac.Text = "(cm-Hg)"
            End If

            Try
                ' Vacuum uses CStr instead of Format4One, so a stored "150" shows as "15" with no
                ' fixed decimal places.
                TextBox_Vac_Hi.Text = CStr(CDbl(Get_Member(Gs_Run_Profile(PRO_ALARM_VAC), ALARM_MEMBER_HI)) / 10)
                TextBox_Vac_Delay.Text = Get_Member(Gs_Run_Profile(PRO_ALARM_VAC), ALARM_MEMBER_DELAY)
                TextBox_Vac_Reset.Text = Get_Member(Gs_Run_Profile(PRO_ALARM_VAC), ALARM_MEMBER_RESET)
                ComboBox_Vac_Action.Text = Put_Back_APED(Get_Member(Gs_Run_Profile(PRO_ALARM_VAC), ALARM_MEMBER_ACTION))
            Catch ex As Exception
            End Try

            If Gb_English_Unit Then
                Label__Delta_P.Text = "(in-H2O)"
            ElseIf Trim(Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE)) = "True" Then
                Label__Delta_P.Text = "(Pa-H2O)"
            Else
                Label__Delta_P.Text = "(mm-H2O)"
            End If

            Try
                TextBox_Delta_P_Lo.Text = Format4One(CDbl(Get_Member(Gs_Run_Profile(PRO_ALARM_DELTA_P), ALARM_MEMBER_LO)) / 10)
                TextBox_Delta_P_Hi.Text = Format4One(CDbl(Get_Member(Gs_Run_Profile(PRO_ALARM_DELTA_P), ALARM_MEMBER_HI)) / 10)
                TextBox_Delta_P_Delay.Text = Get_Member(Gs_Run_Profile(PRO_ALARM_DELTA_P), ALARM_MEMBER_DELAY)
                TextBox_Delta_P_Reset.Text = Get_Member(Gs_Run_Profile(PRO_ALARM_DELTA_P), ALARM_MEMBER_RESET)
                ComboBox_Delta_P_Action.Text = Put_Back_APED(Get_Member(Gs_Run_Profile(PRO_ALARM_DELTA_P), ALARM_MEMBER_ACTION))
            Catch ex As Exception
            End Try

            If Gb_English_Unit Then
                Label__Delta_H.Text = "(in-H2O)"
            ElseIf Trim(Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE)) = "True" Then
                Label__Delta_H.Text = "(Pa-H2O)"
            Else
                Label__Delta_H.Text = "(mm-H2O)"
            End If

            Try
                TextBox_Delta_H_Lo.Text = Format4One(CDbl(Get_Member(Gs_Run_Profile(PRO_ALARM_DELTA_H), ALARM_MEMBER_LO)) / 10)
                TextBox_Delta_H_Hi.Text = Format4One(CDbl(Get_Member(Gs_Run_Profile(PRO_ALARM_DELTA_H), ALARM_MEMBER_HI)) / 10)
                TextBox_Delta_H_Delay.Text = Get_Member(Gs_Run_Profile(PRO_ALARM_DELTA_H), ALARM_MEMBER_DELAY)
                TextBox_Delta_H_Reset.Text = Get_Member(Gs_Run_Profile(PRO_ALARM_DELTA_H), ALARM_MEMBER_RESET)
                ComboBox_Delta_H_Action.Text = Put_Back_APED(Get_Member(Gs_Run_Profile(PRO_ALARM_DELTA_H), ALARM_MEMBER_ACTION))
            Catch ex As Exception
            End Try

            ' Each temperature entry from 119 to 126 has its own Try. A malformed entry leaves its
            ' own boxes unfilled and the rest still load. Entries 115 to 118 above also have their
            ' own Try, so a failure there does not skip the entries after it.
            Try
                TextBox_Stack_Lo.Text = Get_Member(Gs_Run_Profile(PRO_ALARM_TC_STACK), ALARM_MEMBER_LO)
                TextBox_Stack_Hi.Text = Get_Member(Gs_Run_Profile(PRO_ALARM_TC_STACK), ALARM_MEMBER_HI)
                TextBox_Stack_Delay.Text = Get_Member(Gs_Run_Profile(PRO_ALARM_TC_STACK), ALARM_MEMBER_DELAY)
                TextBox_Stack_Reset.Text = Get_Member(Gs_Run_Profile(PRO_ALARM_TC_STACK), ALARM_MEMBER_RESET)
                ComboBox_Stack_Action.Text = Put_Back_APED(Get_Member(Gs_Run_Profile(PRO_ALARM_TC_STACK), ALARM_MEMBER_ACTION))
            Catch ex As Exception
            End Try

            Try
                TextBox_Probe_Lo.Text = Get_Member(Gs_Run_Profile(PRO_ALARM_TC_PROBE), ALARM_MEMBER_LO)
                TextBox_Probe_Hi.Text = Get_Member(Gs_Run_Profile(PRO_ALARM_TC_PROBE), ALARM_MEMBER_HI)
                TextBox_Probe_Delay.Text = Get_Member(Gs_Run_Profile(PRO_ALARM_TC_PROBE), ALARM_MEMBER_DELAY)
                TextBox_Probe_Reset.Text = Get_Member(Gs_Run_Profile(PRO_ALARM_TC_PROBE), ALARM_MEMBER_RESET)
                ComboBox_Probe_Action.Text = Put_Back_APED(Get_Member(Gs_Run_Profile(PRO_ALARM_TC_PROBE), ALARM_MEMBER_ACTION))
            Catch ex As Exception
            End Try

            Try
                TextBox_Hotbox_Lo.Text = Get_Member(Gs_Run_Profile(PRO_ALARM_TC_HOTBOX), ALARM_MEMBER_LO)
                TextBox_Hotbox_Hi.Text = Get_Member(Gs_Run_Profile(PRO_ALARM_TC_HOTBOX), ALARM_MEMBER_HI)
                TextBox_Hotbox_Delay.Text = Get_Member(Gs_Run_Profile(PRO_ALARM_TC_HOTBOX), ALARM_MEMBER_DELAY)
                TextBox_Hotbox_Reset.Text = Get_Member(Gs_Run_Profile(PRO_ALARM_TC_HOTBOX), ALARM_MEMBER_RESET)
                ComboBox_Hotbox_Action.Text = Put_Back_APED(Get_Member(Gs_Run_Profile(PRO_ALARM_TC_HOTBOX), ALARM_MEMBER_ACTION))
            Catch ex As Exception
            End Try

            Try
                TextBox_Filter_Lo.Text = Get_Member(Gs_Run_Profile(PRO_ALARM_TC_FILTER), ALARM_MEMBER_LO)
                TextBox_Filter_Hi.Text = Get_Member(Gs_Run_Profile(PRO_ALARM_TC_FILTER), ALARM_MEMBER_HI)
                TextBox_Filter_Delay.Text = Get_Member(Gs_Run_Profile(PRO_ALARM_TC_FILTER), ALARM_MEMBER_DELAY)
                TextBox_Filter_Reset.Text = Get_Member(Gs_Run_Profile(PRO_ALARM_TC_FILTER), ALARM_MEMBER_RESET)
                ComboBox_Filter_Action.Text = Put_Back_APED(Get_Member(Gs_Run_Profile(PRO_ALARM_TC_FILTER), ALARM_MEMBER_ACTION))
            Catch ex As Exception
            End Try

            Try
                TextBox_Impinger_Lo.Text = Get_Member(Gs_Run_Profile(PRO_ALARM_TC_IMPINGER), ALARM_MEMBER_LO)
                TextBox_Impinger_Hi.Text = Get_Member(Gs_Run_Profile(PRO_ALARM_TC_IMPINGER), ALARM_MEMBER_HI)
                TextBox_Impinger_Delay.Text = Get_Member(Gs_Run_Profile(PRO_ALARM_TC_IMPINGER), ALARM_MEMBER_DELAY)
                TextBox_Impinger_Reset.Text = Get_Member(Gs_Run_Profile(PRO_ALARM_TC_IMPINGER), ALARM_MEMBER_RESET)
                ComboBox_Impinger_Action.Text = Put_Back_APED(Get_Member(Gs_Run_Profile(PRO_ALARM_TC_IMPINGER), ALARM_MEMBER_ACTION))
            Catch ex As Exception
            End Try

            Try
                TextBox_SampleLine_Lo.Text = Get_Member(Gs_Run_Profile(PRO_ALARM_TC_SAMPLELINE), ALARM_MEMBER_LO)
                TextBox_SampleLine_Hi.Text = Get_Member(Gs_Run_Profile(PRO_ALARM_TC_SAMPLELINE), ALARM_MEMBER_HI)
                TextBox_SampleLine_Delay.Text = Get_Member(Gs_Run_Profile(PRO_ALARM_TC_SAMPLELINE), ALARM_MEMBER_DELAY)
                TextBox_SampleLine_Reset.Text = Get_Member(Gs_Run_Profile(PRO_ALARM_TC_SAMPLELINE), ALARM_MEMBER_RESET)
                ComboBox_SampleLine_Action.Text = Put_Back_APED(Get_Member(Gs_Run_Profile(PRO_ALARM_TC_SAMPLELINE), ALARM_MEMBER_ACTION))
            Catch ex As Exception
            End Try

            Try
                TextBox_DGM_Lo.Text = Get_Member(Gs_Run_Profile(PRO_ALARM_TC_DGM), ALARM_MEMBER_LO)
                TextBox_DGM_Hi.Text = Get_Member(Gs_Run_Profile(PRO_ALARM_TC_DGM), ALARM_MEMBER_HI)
                TextBox_DGM_Delay.Text = Get_Member(Gs_Run_Profile(PRO_ALARM_TC_DGM), ALARM_MEMBER_DELAY)
                TextBox_DGM_Reset.Text = Get_Member(Gs_Run_Profile(PRO_ALARM_TC_DGM), ALARM_MEMBER_RESET)
                ComboBox_DGM_Action.Text = Put_Back_APED(Get_Member(Gs_Run_Profile(PRO_ALARM_TC_DGM), ALARM_MEMBER_ACTION))
            Catch ex As Exception
            End Try

            Try
                TextBox_Internal_Lo.Text = Get_Member(Gs_Run_Profile(PRO_ALARM_INTERNAL), ALARM_MEMBER_LO)
                TextBox_Internal_Hi.Text = Get_Member(Gs_Run_Profile(PRO_ALARM_INTERNAL), ALARM_MEMBER_HI)
                TextBox_Internal_Delay.Text = Get_Member(Gs_Run_Profile(PRO_ALARM_INTERNAL), ALARM_MEMBER_DELAY)
                TextBox_Internal_Reset.Text = Get_Member(Gs_Run_Profile(PRO_ALARM_INTERNAL), ALARM_MEMBER_RESET)
                ComboBox_Internal_Action.Text = Put_Back_APED(Get_Member(Gs_Run_Profile(PRO_ALARM_INTERNAL), ALARM_MEMBER_ACTION))
            Catch ex As Exception
            End Try

            ' Only the exact text "DISABLE" unchecks the box; any other value, including an
            ' unexpected one, enables the audible alarm.
            If Get_Member(Gs_Run_Profile(PRO_ALARMS_AUDIBLE_ENABLE), ALARM_MEMBER_ACTION) = "DISABLE" Then
                CheckBox_Enable_Audible.Checked = False
            Else
                CheckBox_Enable_Audible.Checked = True
            End If

            ' Both radio buttons are set explicitly, so the pair never shows both checked or both
            ' clear.
            If Get_Member(Gs_Run_Profile(PRO_ALARMS_MASTER), ALARM_MEMBER_ACTION) = "DISABLE" Then
                RadioButton_AL_Enabled.Checked = False
                RadioButton_AL_Disabled.Checked = True
            Else
                RadioButton_AL_Enabled.Checked = True
                RadioButton_AL_Disabled.Checked = False
            End If

            ' Outside any inner Try, so a bad water entry ends the method through the outer Catch.
            ComboBox_Water_Action.Text = Put_Back_APED(Get_Member(Gs_Run_Profile(PRO_ALARM_WATER), ALARM_MEMBER_ACTION))
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' The gate before Sample Data starts a test: the console connected and in setup mode, and
    ''' valid alarm limits, which the run takes (the Alerts tab is shown when they are not).
    ''' </summary>
    Public Function Ready_2_Sample() As Boolean
        ' Either a missing connection or any mode other than setup stops the start, before the
        ' alarm limits are looked at.
        If Not Gb_Connected Or Gi_Console_Mode <> Gi_MODE_SETUP Then
            MsgBox("The console must be connected and in setup mode to start sampling.")
            Return False
        End If
        If Not Validate_Alarm_Screen() Then
            ' Moves the user to the alert tab so the invalid limits are in view.
            TabControl1.SelectedIndex = TAB_CONTL_ALERT
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Clears the run values the PC keeps (sums and 201a readings, notes, port and point labels)
    ''' around a project load; the console is not told.
    ''' </summary>
    Public Sub Clear_Current_PCs_Side_Stuff()
        Clear_Sums()
        TextBox_Notes.Text = ""
        Label_Current_Port.Text = ""
        Label_Current_Point.Text = ""
        Label_Next_Port.Text = ""
        Label_Next_Point.Text = ""
    End Sub

    ''' <summary>
    ''' Cancels a manual Delta H target: "h0000" tells the console, and the 201a resend is dropped.
    ''' </summary>
    Public Sub Clear_Manual_Del_H_Target()
        ' Writes into this command's fixed queue slot, replacing any pending manual Delta H
        ' command rather than adding a second one.
        Gs_TX_Queue(Gi_Q_CMD_SET_MANUAL_DEL_H_TARGET) = Gc_CMD_SET_MANUAL_DEL_H_TARGET & "0000"
        ' Zero stops any pending resend of the new Delta H value to the console.
        Gi_Update_New_Del_H_2_Console = 0
        Label_User_Selected1.Visible = False
        Label_User_Selected2.Visible = False
    End Sub

End Class
