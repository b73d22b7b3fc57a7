' Edits a console's alarm settings and writes them into the run profile. Each alarm's text boxes
' and action combo box are written into one Gs_Run_Profile entry as five comma-separated fields:
' low, high, delay, reset, action. Every edit handler sets the shared b_Changed flag. Saving
' validates the screen, rebuilds all alarm entries, clears the flag and saves the profile. Cancel
' reloads the screen and clears the flag. Other buttons put one-letter commands into their own
' Gs_TX_Queue slots or open modal tool dialogs, and several test buttons pump messages until their
' queue slot is emptied.
Imports System.IO.Ports

Partial Public Class WelteTra
    Inherits System.Windows.Forms.Form

    '*****************   Alarms   *****************************
    'Start of "Alarms" Buttons
#Region " Alarms_Disable "

#Region " Estop_Enable_Disable buttons "


    ''' <summary>
    ''' Sets every per-alarm action to DISABLE on screen only, leaving the master radio buttons and
    ''' the audible check box alone. Setting Text selects the matching list item when there is one,
    ''' which raises SelectedIndexChanged and so marks the screen changed. Nothing reaches the
    ''' profile until Accept runs.
    ''' </summary>
    Private Sub Button_Disable_All_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Disable_All.Click
        ComboBox_Flow_Action.Text = "DISABLE"

        ComboBox_Vac_Action.Text = "DISABLE"

        ComboBox_Delta_P_Action.Text = "DISABLE"

        ComboBox_Delta_H_Action.Text = "DISABLE"

        ComboBox_Stack_Action.Text = "DISABLE"

        ComboBox_Probe_Action.Text = "DISABLE"

        ComboBox_Hotbox_Action.Text = "DISABLE"

        ComboBox_Filter_Action.Text = "DISABLE"

        ComboBox_Impinger_Action.Text = "DISABLE"

        ComboBox_SampleLine_Action.Text = "DISABLE"

        ComboBox_DGM_Action.Text = "DISABLE"

        ComboBox_Internal_Action.Text = "DISABLE"

        ComboBox_Water_Action.Text = "DISABLE"

    End Sub

    ''' <summary>
    ''' Checking one radio button unchecks the other in the pair, so both handlers run and each
    ''' repaints only itself. The result is yellow for Disabled or light green for Enabled, with the
    ''' other back to transparent.
    ''' </summary>
    Private Sub RadioButton_AL_Disabled_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_AL_Disabled.CheckedChanged
        If (RadioButton_AL_Disabled.Checked = True) Then
            RadioButton_AL_Disabled.BackColor = System.Drawing.Color.Yellow
        Else
            RadioButton_AL_Disabled.BackColor = System.Drawing.Color.Transparent
        End If
        b_Changed = True
    End Sub

    Private Sub RadioButton_AL_Enabled_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_AL_Enabled.CheckedChanged
        If (RadioButton_AL_Enabled.Checked = True) Then
            RadioButton_AL_Enabled.BackColor = System.Drawing.Color.LightGreen
        Else
            RadioButton_AL_Enabled.BackColor = System.Drawing.Color.Transparent
        End If
        b_Changed = True
    End Sub

#End Region

#End Region

#Region " Setup Alarms "

    ''' <summary>
    ''' Copies the alarm screen into the Gs_Run_Profile alarm entries and returns False, writing
    ''' nothing, when validation fails. Pressure-type fields are scaled by ten and temperature
    ''' fields pass through as typed. Every entry written here has exactly five fields, so readers
    ''' can split each one the same way.
    ''' </summary>
    Public Function Update_Alarms_Values_2_Profile() As Boolean

        If (Not Validate_Alarm_Screen()) Then Return False
        ' The flag is cleared only after validation passes. A rejected screen keeps its unsaved
        ' mark.
        b_Changed = False
        ' Flow keeps a tolerance, not a limit pair. The tolerance goes in the first field and the
        ' second is fixed at 0. Val gives 0 for text that is not a number, and CInt rounds half to
        ' even after the scaling, so "4.6" is stored as 46.
        Gs_Run_Profile(PRO_ALARM_FLOW) = CInt(Val(TextBox_Flow_Tol.Text) * 10) & ",0," & TextBox_Flow_Delay.Text & "," _
                & TextBox_Flow_Reset.Text & "," & ComboBox_Flow_Action.Text

        ' Vacuum has only a high limit, so the low field is fixed at 0. CDbl throws on text that
        ' is not a number, unlike Val, so this line depends on what Validate_Alarm_Screen accepts.
        ' For example, a high of "2.5" gives "0,25,<delay>,<reset>,<action>".
        Gs_Run_Profile(PRO_ALARM_VAC) = "0," & CDbl(TextBox_Vac_Hi.Text) * 10 & "," & TextBox_Vac_Delay.Text & "," _
                & TextBox_Vac_Reset.Text & "," & ComboBox_Vac_Action.Text

        ' Both pressure limits are scaled by ten without rounding. A low of "0.3" and a high of
        ' "1.2" are written as 3 and 12.
        Gs_Run_Profile(PRO_ALARM_DELTA_P) = CDbl(TextBox_Delta_P_Lo.Text) * 10 & "," & CDbl(TextBox_Delta_P_Hi.Text) * 10 & "," _
                & TextBox_Delta_P_Delay.Text & "," & TextBox_Delta_P_Reset.Text & "," & ComboBox_Delta_P_Action.Text

        Gs_Run_Profile(PRO_ALARM_DELTA_H) = CDbl(TextBox_Delta_H_Lo.Text) * 10 & "," & CDbl(TextBox_Delta_H_Hi.Text) * 10 & "," _
                & TextBox_Delta_H_Delay.Text & "," & TextBox_Delta_H_Reset.Text & "," & ComboBox_Delta_H_Action.Text

        ' Temperature limits, delays and resets are copied as raw text with no conversion. These
        ' entries therefore keep whatever unit the screen shows, and PRO_ALARMS_TC_UNIT below
        ' records which unit that is.
        Gs_Run_Profile(PRO_ALARM_TC_STACK) = TextBox_Stack_Lo.Text & "," & TextBox_Stack_Hi.Text & "," & TextBox_Stack_Delay.Text & "," _
                & TextBox_Stack_Reset.Text & "," & ComboBox_Stack_Action.Text

        Gs_Run_Profile(PRO_ALARM_TC_PROBE) = TextBox_Probe_Lo.Text & "," & TextBox_Probe_Hi.Text & "," & TextBox_Probe_Delay.Text & "," _
                & TextBox_Probe_Reset.Text & "," & ComboBox_Probe_Action.Text

        Gs_Run_Profile(PRO_ALARM_TC_HOTBOX) = TextBox_Hotbox_Lo.Text & "," & TextBox_Hotbox_Hi.Text & "," & TextBox_Hotbox_Delay.Text & "," _
                & TextBox_Hotbox_Reset.Text & "," & ComboBox_Hotbox_Action.Text

        Gs_Run_Profile(PRO_ALARM_TC_FILTER) = TextBox_Filter_Lo.Text & "," & TextBox_Filter_Hi.Text & "," & TextBox_Filter_Delay.Text & "," _
                & TextBox_Filter_Reset.Text & "," & ComboBox_Filter_Action.Text

        Gs_Run_Profile(PRO_ALARM_TC_IMPINGER) = TextBox_Impinger_Lo.Text & "," & TextBox_Impinger_Hi.Text & "," & TextBox_Impinger_Delay.Text & "," _
                & TextBox_Impinger_Reset.Text & "," & ComboBox_Impinger_Action.Text

        Gs_Run_Profile(PRO_ALARM_TC_SAMPLELINE) = TextBox_SampleLine_Lo.Text & "," & TextBox_SampleLine_Hi.Text & "," _
                & TextBox_SampleLine_Delay.Text & "," & TextBox_SampleLine_Reset.Text & "," & ComboBox_SampleLine_Action.Text

        Gs_Run_Profile(PRO_ALARM_TC_DGM) = TextBox_DGM_Lo.Text & "," & TextBox_DGM_Hi.Text & "," & TextBox_DGM_Delay.Text & "," _
                & TextBox_DGM_Reset.Text & "," & ComboBox_DGM_Action.Text

        Gs_Run_Profile(PRO_ALARM_INTERNAL) = TextBox_Internal_Lo.Text & "," & TextBox_Internal_Hi.Text & "," & TextBox_Internal_Delay.Text & "," _
                & TextBox_Internal_Reset.Text & "," & ComboBox_Internal_Action.Text

        ' The water alarm takes no limits, delay or reset from the screen. Only its action combo
        ' box is stored, after four zero fields.
        Gs_Run_Profile(PRO_ALARM_WATER) = "0,0,0,0," & ComboBox_Water_Action.Text

        ' The master switch reuses the five-field layout with only the action field meaningful. If
        ' neither radio button is checked, it is written as DISABLE.
        If (RadioButton_AL_Enabled.Checked = True) Then
            Gs_Run_Profile(PRO_ALARMS_MASTER) = "0,0,0,0,Alert"
        Else
            Gs_Run_Profile(PRO_ALARMS_MASTER) = "0,0,0,0,DISABLE"
        End If
        ' These four slots are filled with zeros so the entries stay five fields wide.
        Gs_Run_Profile(PRO_ALARMS_TBD_1) = "0,0,0,0,0"
        Gs_Run_Profile(PRO_ALARMS_TBD_2) = "0,0,0,0,0"
        Gs_Run_Profile(PRO_ALARMS_TBD_3) = "0,0,0,0,0"
        Gs_Run_Profile(PRO_ALARMS_TBD_4) = "0,0,0,0,0"  'Returned
        ' English units give all zeros. In metric, the first field becomes 1. The second field
        ' becomes 1 only when the stored metric pressure-type setting, trimmed, is exactly "True",
        ' and the comparison is case-sensitive.
        If (Gb_English_Unit = True) Then
            Gs_Run_Profile(PRO_ALARMS_TC_UNIT) = "0,0,0,0,0"
        Else
            If (Trim(Gs_Run_Profile(PRO_UNIT_IN_METRIC_P_TYPE)) = "True") Then
                Gs_Run_Profile(PRO_ALARMS_TC_UNIT) = "1,1,0,0,0"
            Else
                Gs_Run_Profile(PRO_ALARMS_TC_UNIT) = "1,0,0,0,0"
            End If
        End If
        ' The audible switch uses the same Alert/DISABLE action field as the master switch.
        If (CheckBox_Enable_Audible.Checked = True) Then
            Gs_Run_Profile(PRO_ALARMS_AUDIBLE_ENABLE) = "0,0,0,0,Alert"
        Else
            Gs_Run_Profile(PRO_ALARMS_AUDIBLE_ENABLE) = "0,0,0,0,DISABLE"
        End If
        Return True
    End Function

    Public Sub Save_Current_Alarms_Values()

        ' The profile is saved under Gs_Default_Profile only when the update succeeded. After a
        ' failed validation, neither the in-memory profile nor the saved one changes.
        If (Update_Alarms_Values_2_Profile()) Then Call Run_Profile_Save(Gs_Default_Profile, "c")

    End Sub

    Private Sub Button_Accept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Accept.Click
        Call Save_Current_Alarms_Values()
    End Sub

    ''' <summary>
    ''' Each handler from here on only marks the screen as edited, so Cancel and the save path can
    ''' tell unsaved edits apart. There is one handler per text box and action combo box.
    ''' </summary>
    Private Sub TextBox_Flow_Tol_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Flow_Tol.TextChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_Flow_Delay_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Flow_Delay.TextChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_Flow_Reset_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Flow_Reset.TextChanged
        b_Changed = True
    End Sub

    Private Sub ComboBox_Flow_Action_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Flow_Action.SelectedIndexChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_Vac_Hi_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Vac_Hi.TextChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_Vac_Delay_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Vac_Delay.TextChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_Vac_Reset_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Vac_Reset.TextChanged
        b_Changed = True
    End Sub

    Private Sub ComboBox_Vac_Action_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Vac_Action.SelectedIndexChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_Delta_P_Lo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Delta_P_Lo.TextChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_Delta_P_Hi_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Delta_P_Hi.TextChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_Delta_P_Delay_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Delta_P_Delay.TextChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_Delta_P_Reset_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Delta_P_Reset.TextChanged
        b_Changed = True
    End Sub

    Private Sub ComboBox_Delta_P_Action_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Delta_P_Action.SelectedIndexChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_Delta_H_Lo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Delta_H_Lo.TextChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_Delta_H_Hi_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Delta_H_Hi.TextChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_Delta_H_Delay_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Delta_H_Delay.TextChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_Delta_H_Reset_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Delta_H_Reset.TextChanged
        b_Changed = True
    End Sub

    Private Sub ComboBox_Delta_H_Action_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Delta_H_Action.SelectedIndexChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_Stack_Lo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Stack_Lo.TextChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_Stack_Hi_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Stack_Hi.TextChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_Stack_Delay_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Stack_Delay.TextChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_Stack_Reset_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Stack_Reset.TextChanged
        b_Changed = True
    End Sub

    Private Sub ComboBox_Stack_Action_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Stack_Action.SelectedIndexChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_Probe_Lo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Probe_Lo.TextChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_Probe_Hi_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Probe_Hi.TextChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_Probe_Delay_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Probe_Delay.TextChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_Probe_Reset_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Probe_Reset.TextChanged
        b_Changed = True
    End Sub

    Private Sub ComboBox_Probe_Action_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Probe_Action.SelectedIndexChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_Hotbox_Lo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Hotbox_Lo.TextChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_Hotbox_Hi_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Hotbox_Hi.TextChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_Hotbox_Delay_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Hotbox_Delay.TextChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_Hotbox_Reset_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Hotbox_Reset.TextChanged
        b_Changed = True
    End Sub

    Private Sub ComboBox_Hotbox_Action_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Hotbox_Action.SelectedIndexChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_Filter_Lo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Filter_Lo.TextChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_Filter_Hi_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Filter_Hi.TextChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_Filter_Delay_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Filter_Delay.TextChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_Filter_Reset_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Filter_Reset.TextChanged
        b_Changed = True
    End Sub

    Private Sub ComboBox_Filter_Action_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Filter_Action.SelectedIndexChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_Impinger_Lo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Impinger_Lo.TextChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_Impinger_Hi_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Impinger_Hi.TextChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_Impinger_Delay_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Impinger_Delay.TextChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_Impinger_Reset_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Impinger_Reset.TextChanged
        b_Changed = True
    End Sub

    Private Sub ComboBox_Impinger_Action_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Impinger_Action.SelectedIndexChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_SampleLine_Lo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_SampleLine_Lo.TextChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_SampleLine_Hi_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_SampleLine_Hi.TextChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_SampleLine_Delay_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_SampleLine_Delay.TextChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_SampleLine_Reset_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_SampleLine_Reset.TextChanged
        b_Changed = True
    End Sub

    Private Sub ComboBox_SampleLine_Action_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_SampleLine_Action.SelectedIndexChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_DGM_Lo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_DGM_Lo.TextChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_DGM_Hi_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_DGM_Hi.TextChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_DGM_Delay_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_DGM_Delay.TextChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_DGM_Reset_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_DGM_Reset.TextChanged
        b_Changed = True
    End Sub

    Private Sub ComboBox_DGM_Action_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_DGM_Action.SelectedIndexChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_Internal_Lo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Internal_Lo.TextChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_Internal_Hi_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Internal_Hi.TextChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_Internal_Delay_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Internal_Delay.TextChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_Internal_Reset_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Internal_Reset.TextChanged
        b_Changed = True
    End Sub

    Private Sub ComboBox_Internal_Action_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Internal_Action.SelectedIndexChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_Returned_Reset_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Returned_Reset.TextChanged
        b_Changed = True
    End Sub

    ''' <summary>
    ''' Despite its name, this handler is wired to the water action combo box.
    ''' </summary>
    Private Sub ComboBox_Returned_Action_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Water_Action.SelectedIndexChanged
        b_Changed = True
    End Sub

    Private Sub TextBox_Alarms_Delay_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        b_Changed = True
    End Sub


#Region "alarms Audible CheckBox"

    ''' <summary>
    ''' Toggling the audible check box counts as an edit, just like the limit fields.
    ''' </summary>
    Private Sub CheckBox_Enable_Audible_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Enable_Audible.CheckedChanged
        b_Changed = True
    End Sub

    Private Sub Button_Debug_Clr_Alarm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call Do_Alarms_Screen()
    End Sub

#End Region

#End Region

#Region " Alarm_Notification "

    ''' <summary>
    ''' ShowDialog is modal, so this handler does not return until the notification form is closed.
    ''' </summary>
    Private Sub Button_Notification_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Notification.Click
        Dim form As New Alamr_Notification
        form.StartPosition = FormStartPosition.CenterScreen
        form.ShowDialog() 'show the dialog
    End Sub

#End Region

#Region "Button Press for Alarms Cancel "

    Private Sub Button_Al_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Al_Cancel.Click
        ' The screen is reloaded first and the flag is cleared afterwards. If repopulating the
        ' controls raises their change handlers, the flag they set is then wiped, and the screen
        ' reads as unedited.
        Call Do_Alarms_Screen()
        b_Changed = False
    End Sub

#End Region

    ''' <summary>
    ''' The leak test opens only while no busy message is active. Gb_Do_Postleak is set before the
    ''' form is created, so it is already True when Leak_Test starts.
    ''' </summary>
    Private Sub Button_Post_Leak_Test_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Post_Leak_Test.Click
        If (Not Gb_Busy_Msg_Active) Then
            Gb_Do_Postleak = True
            Dim form As New Leak_Test
            form.StartPosition = FormStartPosition.CenterScreen
            form.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Opens the console audit dialog modally and blocks until it closes.
    ''' </summary>
    Private Sub Button_Post_Console_Audit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim form As New Pre_Console_Audit
        form.StartPosition = FormStartPosition.CenterScreen
        form.ShowDialog()
    End Sub

    ''' <summary>
    ''' Firmware upload is entirely handled by Upload_Firmware.
    ''' </summary>
    Private Sub Button_Upload_Firmware_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call Upload_Firmware()
    End Sub

    ''' <summary>
    ''' Opening the debug screen is delegated to Start_Debug_Screen.
    ''' </summary>
    Private Sub Button_Debug_Scrn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Debug.Click
        Call Start_Debug_Screen()
    End Sub

    ''' <summary>
    ''' Asks the console to clear its alarm ("Q", which reloads the alarms).
    ''' </summary>
    Private Sub Button_Clr_Alarm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Clr_Alarm.Click, Button_Clr_Alarm_.Click
        ' Assigning the slot replaces anything still waiting there. Several clicks before the
        ' command goes out leave a single queued reload.
        Gs_TX_Queue(Gi_Q_CMD_ALARM_RELOAD) = Gc_CMD_ALARM_RELOAD
    End Sub

    ''' <summary>
    ''' Shows the console statistics gathered from the inbound blocks.
    ''' </summary>
    Private Sub Button_Statistics_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Statistics.Click
        ' The statistics text is built before the dialog is created, so Gs_Text_View already holds
        ' it when Text_View opens.
        Gs_Text_View = Debug.Debug_Stats()
        Dim form As New Text_View
        form.StartPosition = FormStartPosition.CenterScreen
        form.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens the flow control adjustment dialog modally.
    ''' </summary>
    Private Sub Button_Flow_Control_Adjust_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Flow_Control_Adjust.Click
        Dim form As New Flow_Control_Adjustment
        form.StartPosition = FormStartPosition.CenterScreen
        form.ShowDialog()
    End Sub

    Private Sub Button_Debug_Auto_Flow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Debug_Auto_Flow.Click
        Dim form As New Debug_Auto_Flow
        form.StartPosition = FormStartPosition.CenterScreen
        ' Show is not modal, so this returns at once and further clicks can open more debug
        ' windows alongside the main form.
        form.Show()
    End Sub

    ''' <summary>
    ''' Save Values 2 File: keeps the inbound stream until Timer_Fanboy has 400 characters.
    ''' </summary>
    Private Sub Button_Debug2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Debug2.Click
        ' Setting the flag only starts the capture. The stream is kept from this point on, not
        ' from earlier data.
        Gb_Save_Data_Stream = True
    End Sub

    ''' <summary>
    ''' Sends a simulated Delta P value to the console as "k" plus at least three digits in
    ''' hundredths of an inch.
    ''' </summary>
    Private Sub Button_Sim_Del_P_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Sim_Del_P.Click
        Dim d_Value As Double
        Dim s_Value As String
        Try
            d_Value = CDbl(TextBox_Sim_Del_P_Val.Text)
            ' Metric entries are treated as mm and converted with Conv_mm2in before scaling, so
            ' the console always receives the English value.
            If (Not Gb_English_Unit) Then d_Value = Conv_mm2in(d_Value)
            ' Rounds half up to hundredths. For example, 1.234 becomes 123.4 + 0.5 = 123.9, which
            ' truncates to 123. An entry of 0.05 gives 5.5, which truncates to 5.
            s_Value = CStr(Int(d_Value * 100 + 0.5))
            ' Left-pads to at least three digits, so 5 becomes "005" and the command is "k005".
            ' Values of 1000 or more keep their extra digits.
            Do While (Len(s_Value) < 3)
                s_Value = "0" & s_Value
            Loop
            Gs_TX_Queue(Gi_Q_CMD_SIM_DEL_P) = "k" & s_Value
            ' The white background is set only after a successful conversion, clearing any earlier
            ' highlight on the box.
            TextBox_Sim_Del_P_Val.BackColor = System.Drawing.Color.White
        Catch ex As Exception
            ' A non-numeric entry queues nothing and leaves the previous simulated value in place.
            MsgBox("Value for the Delta_P is NOT a number", MsgBoxStyle.OkOnly)
        End Try
    End Sub

    Private Sub Button_Force_Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The connection check runs before the reset, in this order.
        Call Check_4_Connection_B4_Upload()
        Call Console_Reset()
    End Sub

    Private Sub Button_Test_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Queues "s" followed by the current date and time. CStr formats that date in the current
        ' culture.
        Gs_TX_Queue(Gi_Q_CMD_SAVE_SUB_BLOCK_TO_SD) = "s" & CStr(Now)
        ' Waits until the slot has been emptied, pumping messages with DoEvents so timers and port
        ' events can run meanwhile. There is no timeout, so the handler stays here until the slot
        ' is cleared.
        Do While (Len(Gs_TX_Queue(Gi_Q_CMD_SAVE_SUB_BLOCK_TO_SD)) > 0)
            Application.DoEvents()
        Loop
    End Sub

    Private Sub Button_Test_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The buffer is emptied and large-block mode is raised before the request is queued, so
        ' both are in place when the reply begins to arrive.
        Gs_Large_Block = ""
        Gb_Large_Block_Mode = True
        ' Sends "t" plus the Format4Long form of 100, then " 100".
        Gs_TX_Queue(Gi_Q_CMD_READ_FROM_SD) = "t" & Format4Long(100L) & " 100"
        Do While (Len(Gs_TX_Queue(Gi_Q_CMD_READ_FROM_SD)) > 0)
            Application.DoEvents()
        Loop
        ' The first loop waits for the request to leave the queue. This loop then waits for the
        ' end-of-block flag, again with no timeout.
        Do While (Not Gb_EOB_Large_Block)
            Application.DoEvents()
        Loop
        ' Large-block mode is dropped before parsing so data arriving afterwards is not added to
        ' the buffer Parse_SD_Blocks reads.
        Gb_Large_Block_Mode = False
        Call Parse_SD_Blocks()
    End Sub

    Private Sub Button_Get_100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Calls Read_SD_Blocks with the fixed arguments 101 and 10, whatever the button's name
        ' suggests.
        Call Read_SD_Blocks(101, 10)
    End Sub

    Private Sub Button_Test_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Queues the one-letter "S" command and waits, pumping messages, until its slot is
        ' emptied.
        Gs_TX_Queue(Gi_Q_CMD_SAVE_DATA_NOW) = "S"
        Do While (Len(Gs_TX_Queue(Gi_Q_CMD_SAVE_DATA_NOW)) > 0)
            Application.DoEvents()
        Loop
    End Sub

    Private Sub Label_Console_Mode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Clicking the console mode label runs Get_Test_Run_Profile.
        Call Get_Test_Run_Profile()
    End Sub

    Private Sub Button_Export_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Export.Click
        ' Exporting is delegated to Export_2_File.
        Call Export_2_File()
    End Sub

End Class
