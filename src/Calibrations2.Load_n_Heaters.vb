' Copies shared calibration values into the form's text boxes and sends edited relay and heater
' settings back to the console. Two handlers run on form Load: one fills the external flow and MAC
' input ranges and shows a read-only label outside setup mode, the other fills the probe and oven
' heater tables and calls Heater_Load_Filter. The button clicks are ignored whenever B_Delay(0)
' returns True. Exit uploads only after Validate_Page passes and Wait_4_Tx returns True.
Partial Public Class Calibrations2
    Inherits System.Windows.Forms.Form

    Private Sub Calibrations2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Gd_DGM_Index_Multiplier_Temp = Gd_DGM_Index_Multiplier

        iChange_Delay = 5

        TextBox_Flow_Voltage_1.Text = Gi_Ext_Flow_0V_
        TextBox_Flow_Voltage_10.Text = Gi_Ext_Flow_10V_
        TextBox_Flow_Current_4.Text = Gi_Ext_Flow_4mA_
        TextBox_Flow_Current_20.Text = Gi_Ext_Flow_20mA_
        TextBox_MAC_Voltage_1.Text = Gi_Ext_Mac_0V_
        TextBox_MAC_Voltage_10.Text = Gi_Ext_Mac_10V_
        TextBox_MAC_Current_4.Text = Gi_Ext_Mac_4mA_
        TextBox_MAC_Current_20.Text = Gi_Ext_Mac_20mA_

        ' In setup mode the method stops here, so the read-only label is shown only in other
        ' modes.
        If Gi_Console_Mode = Gi_MODE_SETUP Then Exit Sub

        Label_Read_ONLY.BackColor = Go_Read_ONLY_Back_Color
        Label_Read_ONLY.Visible = True
    End Sub

    Private Sub Button_Relay_Change_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Relay_Change.Click
        ' When B_Delay(0) returns True the click is dropped and nothing is queued.
        If B_Delay(0) Then
            Exit Sub
        End If

        Button_Relay_Change.Enabled = False
        Me.Refresh()

        ' Asks the console to switch both input relays to the other mode; the timer shows the mode
        ' once the console reports its relays.
        If Label_Ext_Input_Type.Text = "Voltage" Then
            ' This writes to a single queue slot, so a second click before transmission replaces
            ' the pending command rather than adding another.
            Gs_TX_Queue(Gi_Q_CMD_SET_RELAYS) = Gc_CMD_SET_RELAYS & "11"
        Else            '4 to 20 mA
            Gs_TX_Queue(Gi_Q_CMD_SET_RELAYS) = Gc_CMD_SET_RELAYS & "00"
        End If

        Button_Relay_Change.Enabled = True
    End Sub

    Private Sub Button_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Exit.Click
        If B_Delay(0) Then
            Exit Sub
        End If

        ' On a failed validation nothing is uploaded and bChanged keeps its value.
        If Not Validate_Page() Then
            Exit Sub
        End If

        ' If Wait_4_Tx returns False, nothing is uploaded and both change flags stay as they were.
        If Wait_4_Tx() Then
            Upload_Heaters_2_Console()

            Gb_Calibaration_Changed = True
            bChanged = False
        End If
    End Sub

    ''' <summary>
    ''' Handles the same Load event as Calibrations2_Load, so the setup-mode Exit Sub there does not
    ''' stop this fill.
    ''' </summary>
    Private Sub Heaters_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Heater_Load_Probe()
        Heater_Load_Oven()
        Heater_Load_Filter()
    End Sub

    ''' <summary>
    ''' Also runs on Button_Load_Probe clicks, overwriting any unsaved edits with the global values;
    ''' only indices 1 to 8 are used.
    ''' </summary>
    Public Sub Heater_Load_Probe() Handles Button_Load_Probe.Click
        TextBox_Probe_Dif_1.Text = Gi_Probe_Dif(1)
        TextBox_Probe_Dif_2.Text = Gi_Probe_Dif(2)
        TextBox_Probe_Dif_3.Text = Gi_Probe_Dif(3)
        TextBox_Probe_Dif_4.Text = Gi_Probe_Dif(4)
        TextBox_Probe_Dif_5.Text = Gi_Probe_Dif(5)
        TextBox_Probe_Dif_6.Text = Gi_Probe_Dif(6)
        TextBox_Probe_Dif_7.Text = Gi_Probe_Dif(7)
        TextBox_Probe_Dif_8.Text = Gi_Probe_Dif(8)

        TextBox_Probe_Pwr_1.Text = Gi_Probe_Pwr(1)
        TextBox_Probe_Pwr_2.Text = Gi_Probe_Pwr(2)
        TextBox_Probe_Pwr_3.Text = Gi_Probe_Pwr(3)
        TextBox_Probe_Pwr_4.Text = Gi_Probe_Pwr(4)
        TextBox_Probe_Pwr_5.Text = Gi_Probe_Pwr(5)
        TextBox_Probe_Pwr_6.Text = Gi_Probe_Pwr(6)
        TextBox_Probe_Pwr_7.Text = Gi_Probe_Pwr(7)
        TextBox_Probe_Pwr_8.Text = Gi_Probe_Pwr(8)
    End Sub

    ''' <summary>
    ''' Same as the probe loader, for the oven arrays and Button_Load_Oven.
    ''' </summary>
    Public Sub Heater_Load_Oven() Handles Button_Load_Oven.Click
        TextBox_Oven_Dif_1.Text = Gi_Oven_Dif(1)
        TextBox_Oven_Dif_2.Text = Gi_Oven_Dif(2)
        TextBox_Oven_Dif_3.Text = Gi_Oven_Dif(3)
        TextBox_Oven_Dif_4.Text = Gi_Oven_Dif(4)
        TextBox_Oven_Dif_5.Text = Gi_Oven_Dif(5)
        TextBox_Oven_Dif_6.Text = Gi_Oven_Dif(6)
        TextBox_Oven_Dif_7.Text = Gi_Oven_Dif(7)
        TextBox_Oven_Dif_8.Text = Gi_Oven_Dif(8)

        TextBox_Oven_Pwr_1.Text = Gi_Oven_Pwr(1)
        TextBox_Oven_Pwr_2.Text = Gi_Oven_Pwr(2)
        TextBox_Oven_Pwr_3.Text = Gi_Oven_Pwr(3)
        TextBox_Oven_Pwr_4.Text = Gi_Oven_Pwr(4)
        TextBox_Oven_Pwr_5.Text = Gi_Oven_Pwr(5)
        TextBox_Oven_Pwr_6.Text = Gi_Oven_Pwr(6)
        TextBox_Oven_Pwr_7.Text = Gi_Oven_Pwr(7)
        TextBox_Oven_Pwr_8.Text = Gi_Oven_Pwr(8)
    End Sub

End Class
