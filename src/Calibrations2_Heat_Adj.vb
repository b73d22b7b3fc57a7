' Handles the heater-adjustment and external-input calibration page of the Calibrations2 form.
' Three save buttons each parse the eight Delta and eight Max power text boxes of the probe, the
' oven or the filter into shared Gi_ arrays. Each accepts the result only if both columns are
' strictly increasing. Validate_Page stores the flow and moisture calibration points and
' test-parses every heater field, stopping at the first bad one. Every edit, and every capture of
' a live ADC reading into a calibration field, sets bChanged through NotSaved. The timer refreshes
' live readings, switches the external inputs between voltage and current fields by relay state,
' and shows Label_Msg while edits are pending or while it reads SAVED.
Partial Public Class Calibrations2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the filter's stored Delta and Max power tables, slots 1 to 8, into their text boxes,
    ''' with each integer implicitly converted to text. Each assignment that changes a box raises
    ''' TextChanged, so NotSaved sets bChanged unless the timer's iChange_Delay countdown clears it
    ''' on a later tick.
    ''' </summary>
    Public Sub Heater_Load_Filter() Handles Button_Load_Filter.Click
        TextBox_Filter_Dif_1.Text = Gi_Filter_Dif(1)
        TextBox_Filter_Dif_2.Text = Gi_Filter_Dif(2)
        TextBox_Filter_Dif_3.Text = Gi_Filter_Dif(3)
        TextBox_Filter_Dif_4.Text = Gi_Filter_Dif(4)
        TextBox_Filter_Dif_5.Text = Gi_Filter_Dif(5)
        TextBox_Filter_Dif_6.Text = Gi_Filter_Dif(6)
        TextBox_Filter_Dif_7.Text = Gi_Filter_Dif(7)
        TextBox_Filter_Dif_8.Text = Gi_Filter_Dif(8)

        TextBox_Filter_Pwr_1.Text = Gi_Filter_Pwr(1)
        TextBox_Filter_Pwr_2.Text = Gi_Filter_Pwr(2)
        TextBox_Filter_Pwr_3.Text = Gi_Filter_Pwr(3)
        TextBox_Filter_Pwr_4.Text = Gi_Filter_Pwr(4)
        TextBox_Filter_Pwr_5.Text = Gi_Filter_Pwr(5)
        TextBox_Filter_Pwr_6.Text = Gi_Filter_Pwr(6)
        TextBox_Filter_Pwr_7.Text = Gi_Filter_Pwr(7)
        TextBox_Filter_Pwr_8.Text = Gi_Filter_Pwr(8)

    End Sub

    ''' <summary>
    ''' Returns True only when all sixteen probe fields parse and both columns are strictly
    ''' increasing. Values are written into Gi_Probe_Dif and Gi_Probe_Pwr as they are parsed. On a
    ''' parse failure, the slots before the bad field already hold their new values. On an ordering
    ''' failure, the arrays keep the rejected table.
    ''' </summary>
    Public Function Validate_Heater_Probe() As Boolean Handles Button_Save_Probe.Click

        Dim b_Success As Boolean
        Dim i_Last, i_Iter As Integer

        ' LOADS Probe's Heater Data and Validates it

        Try
            ' Besides throwing on non-numeric text, CInt rounds a decimal entry to the nearest
            ' even integer, so 12.5 is stored as 12 and 13.5 as 14.
            Gi_Probe_Dif(1) = CInt(TextBox_Probe_Dif_1.Text)
            Gi_Probe_Dif(2) = CInt(TextBox_Probe_Dif_2.Text)
            Gi_Probe_Dif(3) = CInt(TextBox_Probe_Dif_3.Text)
            Gi_Probe_Dif(4) = CInt(TextBox_Probe_Dif_4.Text)
            Gi_Probe_Dif(5) = CInt(TextBox_Probe_Dif_5.Text)
            Gi_Probe_Dif(6) = CInt(TextBox_Probe_Dif_6.Text)
            Gi_Probe_Dif(7) = CInt(TextBox_Probe_Dif_7.Text)
            Gi_Probe_Dif(8) = CInt(TextBox_Probe_Dif_8.Text)

            Gi_Probe_Pwr(1) = CInt(TextBox_Probe_Pwr_1.Text)
            Gi_Probe_Pwr(2) = CInt(TextBox_Probe_Pwr_2.Text)
            Gi_Probe_Pwr(3) = CInt(TextBox_Probe_Pwr_3.Text)
            Gi_Probe_Pwr(4) = CInt(TextBox_Probe_Pwr_4.Text)
            Gi_Probe_Pwr(5) = CInt(TextBox_Probe_Pwr_5.Text)
            Gi_Probe_Pwr(6) = CInt(TextBox_Probe_Pwr_6.Text)
            Gi_Probe_Pwr(7) = CInt(TextBox_Probe_Pwr_7.Text)
            Gi_Probe_Pwr(8) = CInt(TextBox_Probe_Pwr_8.Text)

        Catch ex As Exception
            MsgBox("Error: one of the field is not a number.")
            Return (False)
        End Try

        ' DIF: must be monotic increasing

        b_Success = True
        ' Each value must exceed the one before it, and equal neighbours fail. For example 5, 10,
        ' 10 stops at slot 3 because 10 >= 10, leaving b_Success False.
        i_Last = Gi_Probe_Dif(1)
        For i_Iter = 2 To 8
            If i_Last >= Gi_Probe_Dif(i_Iter) Then
                b_Success = False
                Exit For
            End If
            i_Last = Gi_Probe_Dif(i_Iter)
        Next

        If Not b_Success Then
            MsgBox("Error: The fields in the Heat Adj./Probe/Delta MUST be increasing with respect to the previous value.")
            Return (False)
        End If

        ' b_Success is still True here, because a False from the Delta loop has already returned.
        ' The same strict rule now applies to the power column, starting again from slot 1.
        i_Last = Gi_Probe_Pwr(1)
        For i_Iter = 2 To 8
            If i_Last >= Gi_Probe_Pwr(i_Iter) Then
                b_Success = False
                Exit For
            End If
            i_Last = Gi_Probe_Pwr(i_Iter)
        Next

        If Not b_Success Then
            MsgBox("Error: The fields in the Heat Adj./Probe/Max_Pwr_% MUST be increasing with respect to the previous value.")
            Return (False)
        End If

        ' Reached only when both loops finished without breaking, so the value returned here is
        ' always True.
        Return (b_Success)

    End Function

    ''' <summary>
    ''' Applies the same parse-then-check sequence as the probe handler to the oven's sixteen fields
    ''' and the Gi_Oven_Dif and Gi_Oven_Pwr arrays. Failures leave the arrays partly or wholly
    ''' updated in the same way.
    ''' </summary>
    Public Function Validate_Heater_Oven() As Boolean Handles Button_Save_Oven.Click

        Dim b_Success As Boolean
        Dim i_Last, i_Iter As Integer

        ' Load Oven's Heater Data

        Try
            Gi_Oven_Dif(1) = CInt(TextBox_Oven_Dif_1.Text)
            Gi_Oven_Dif(2) = CInt(TextBox_Oven_Dif_2.Text)
            Gi_Oven_Dif(3) = CInt(TextBox_Oven_Dif_3.Text)
            Gi_Oven_Dif(4) = CInt(TextBox_Oven_Dif_4.Text)
            Gi_Oven_Dif(5) = CInt(TextBox_Oven_Dif_5.Text)
            Gi_Oven_Dif(6) = CInt(TextBox_Oven_Dif_6.Text)
            Gi_Oven_Dif(7) = CInt(TextBox_Oven_Dif_7.Text)
            Gi_Oven_Dif(8) = CInt(TextBox_Oven_Dif_8.Text)

            Gi_Oven_Pwr(1) = CInt(TextBox_Oven_Pwr_1.Text)
            Gi_Oven_Pwr(2) = CInt(TextBox_Oven_Pwr_2.Text)
            Gi_Oven_Pwr(3) = CInt(TextBox_Oven_Pwr_3.Text)
            Gi_Oven_Pwr(4) = CInt(TextBox_Oven_Pwr_4.Text)
            Gi_Oven_Pwr(5) = CInt(TextBox_Oven_Pwr_5.Text)
            Gi_Oven_Pwr(6) = CInt(TextBox_Oven_Pwr_6.Text)
            Gi_Oven_Pwr(7) = CInt(TextBox_Oven_Pwr_7.Text)
            Gi_Oven_Pwr(8) = CInt(TextBox_Oven_Pwr_8.Text)

            ' Hides the pending-changes message once every field has parsed. The timer shows it
            ' again on its next tick if bChanged is still True or the label reads SAVED.
            Label_Msg.Visible = False

        Catch ex As Exception
            MsgBox("Error: one of the field is not a number.")
            Return (False)
        End Try

        ' DIF: must be monotic increasing

        b_Success = True
        ' The first pair where the earlier value is not smaller ends the loop, so only one
        ' ordering message is shown per save.
        i_Last = Gi_Oven_Dif(1)
        For i_Iter = 2 To 8
            If i_Last >= Gi_Oven_Dif(i_Iter) Then
                b_Success = False
                Exit For
            End If
            i_Last = Gi_Oven_Dif(i_Iter)
        Next

        If Not b_Success Then
            MsgBox("Error: The fields in the Heat Adj./Oven/Delta MUST be increasing with respect to the previous value.")
            Return (False)
        End If

        i_Last = Gi_Oven_Pwr(1)
        For i_Iter = 2 To 8
            If i_Last >= Gi_Oven_Pwr(i_Iter) Then
                b_Success = False
                Exit For
            End If
            i_Last = Gi_Oven_Pwr(i_Iter)
        Next

        If Not b_Success Then
            MsgBox("Error: The fields in the Heat Adj./Oven/Max_Pwr_% MUST be increasing with respect to the previous value.")
            Return (False)
        End If

        Return (b_Success)

    End Function

    ''' <summary>
    ''' Filter counterpart of the probe and oven save handlers. The arrays it fills are the ones
    ''' Heater_Load_Filter reads back into the text boxes.
    ''' </summary>
    Public Function Validate_Heater_Filter() As Boolean Handles Button_Save_Filter.Click

        Dim b_Success As Boolean
        Dim i_Last, i_Iter As Integer

        ' LOADS and Validates Filter's Heater Data

        Try
            ' Parsing stops at the first field that fails, so the filter slots parsed before it
            ' keep their new values.
            Gi_Filter_Dif(1) = CInt(TextBox_Filter_Dif_1.Text)
            Gi_Filter_Dif(2) = CInt(TextBox_Filter_Dif_2.Text)
            Gi_Filter_Dif(3) = CInt(TextBox_Filter_Dif_3.Text)
            Gi_Filter_Dif(4) = CInt(TextBox_Filter_Dif_4.Text)
            Gi_Filter_Dif(5) = CInt(TextBox_Filter_Dif_5.Text)
            Gi_Filter_Dif(6) = CInt(TextBox_Filter_Dif_6.Text)
            Gi_Filter_Dif(7) = CInt(TextBox_Filter_Dif_7.Text)
            Gi_Filter_Dif(8) = CInt(TextBox_Filter_Dif_8.Text)

            Gi_Filter_Pwr(1) = CInt(TextBox_Filter_Pwr_1.Text)
            Gi_Filter_Pwr(2) = CInt(TextBox_Filter_Pwr_2.Text)
            Gi_Filter_Pwr(3) = CInt(TextBox_Filter_Pwr_3.Text)
            Gi_Filter_Pwr(4) = CInt(TextBox_Filter_Pwr_4.Text)
            Gi_Filter_Pwr(5) = CInt(TextBox_Filter_Pwr_5.Text)
            Gi_Filter_Pwr(6) = CInt(TextBox_Filter_Pwr_6.Text)
            Gi_Filter_Pwr(7) = CInt(TextBox_Filter_Pwr_7.Text)
            Gi_Filter_Pwr(8) = CInt(TextBox_Filter_Pwr_8.Text)

            Label_Msg.Visible = False

        Catch ex As Exception
            MsgBox("Error: one of the field is not a number.")
            Return (False)
        End Try

        ' DIF: must be monotic increasing

        b_Success = True
        i_Last = Gi_Filter_Dif(1)
        For i_Iter = 2 To 8
            If i_Last >= Gi_Filter_Dif(i_Iter) Then
                b_Success = False
                Exit For
            End If
            i_Last = Gi_Filter_Dif(i_Iter)
        Next

        If Not b_Success Then
            MsgBox("Error: The fields in the Heat Adj./Filter/Delta MUST be increasing with respect to the previous value.")
            Return (False)
        End If

        ' A single violation anywhere in slots 1 to 8, such as 40, 60, 55, rejects the whole power
        ' column.
        i_Last = Gi_Filter_Pwr(1)
        For i_Iter = 2 To 8
            If i_Last >= Gi_Filter_Pwr(i_Iter) Then
                b_Success = False
                Exit For
            End If
            i_Last = Gi_Filter_Pwr(i_Iter)
        Next

        If Not b_Success Then
            MsgBox("Error: The fields in the Heat Adj./Filter/Max_Pwr_% MUST be increasing with respect to the previous value.")
            Return (False)
        End If

        Return (b_Success)

    End Function

    ''' <summary>
    ''' Checks the page in a fixed order and returns False after one message box at the first
    ''' problem. The flow and moisture points are stored into their Gi_Ext_ globals. The forty-eight
    ''' heater fields are only test-parsed into the local i_Max, so storing them and checking their
    ''' order are left to the three save handlers.
    ''' </summary>
    Public Function Validate_Page() As Boolean

        Dim i_Max, i_Indx As Integer

        ' Fill out the External Inputs Fields

        Try
            ' Flow points are stored one at a time, so a failure on the third field leaves the
            ' first two already updated in the globals.
            Gi_Ext_Flow_0V_ = CInt(TextBox_Flow_Voltage_1.Text)
            Gi_Ext_Flow_10V_ = CInt(TextBox_Flow_Voltage_10.Text)
            Gi_Ext_Flow_4mA_ = CInt(TextBox_Flow_Current_4.Text)
            Gi_Ext_Flow_20mA_ = CInt(TextBox_Flow_Current_20.Text)

        Catch ex As Exception
            MsgBox("Error: One of the field in the External Inputs/Flow Rate section is not a valid number.")
            Return (False)
        End Try

        Try
            ' The moisture section is checked only after every flow field has parsed, and it has
            ' its own message naming its section.
            Gi_Ext_Mac_0V_ = CInt(TextBox_MAC_Voltage_1.Text)
            Gi_Ext_Mac_10V_ = CInt(TextBox_MAC_Voltage_10.Text)
            Gi_Ext_Mac_4mA_ = CInt(TextBox_MAC_Current_4.Text)
            Gi_Ext_Mac_20mA_ = CInt(TextBox_MAC_Current_20.Text)

        Catch ex As Exception
            MsgBox("Error: One of the field in the External Inputs/Moisture section is not a valid number.")
            Return (False)
        End Try

        ' Builds indexable collections of the heater text boxes from their name prefixes. The loop
        ' below reads each collection with indexes 1 to 8.
        Probe_Dif = ControlArrayUtils.getControlArray(Me, "TextBox_Probe_Dif_", "")
        Probe_Pwr = ControlArrayUtils.getControlArray(Me, "TextBox_Probe_Pwr_", "")

        Oven_Dif = ControlArrayUtils.getControlArray(Me, "TextBox_Oven_Dif_", "")
        Oven_Pwr = ControlArrayUtils.getControlArray(Me, "TextBox_Oven_Pwr_", "")

        Filter_Dif = ControlArrayUtils.getControlArray(Me, "TextBox_Filter_Dif_", "")
        Filter_Pwr = ControlArrayUtils.getControlArray(Me, "TextBox_Filter_Pwr_", "")

        ' Fill out the Heatings Fields

        For i_Indx = 1 To 8

            Try
                ' CInt converts the whole text to Integer and throws when it is empty or not a
                ' number, so the Catch covers failures of that conversion.
                i_Max = CInt(Probe_Dif(i_Indx).Text)
            Catch ex As Exception
                ' The item number shown is i_Indx, 1 to 8. Within a row, the column order Probe
                ' Delta, Probe power, Oven Delta, Oven power, Filter Delta, Filter power decides
                ' which error is reported first.
                MsgBox("Error: Probe - [Delta (°C)]" & ControlChars.NewLine & "      Item #" & CInt(Val(i_Indx)) & "is not a valid number.")
                Return (False)
            End Try

            Try
                i_Max = CInt(Probe_Pwr(i_Indx).Text)
            Catch ex As Exception
                MsgBox("Error: Probe - [Max % Pwr]" & ControlChars.NewLine & "      Item #" & CInt(Val(i_Indx)) & "is not a valid number.")
                Return (False)
            End Try

            Try
                i_Max = CInt(Oven_Dif(i_Indx).Text)
            Catch ex As Exception
                MsgBox("Error: Oven - [Delta (°C)]" & ControlChars.NewLine & "      Item #" & CInt(Val(i_Indx)) & "is not a valid number.")
                Return (False)
            End Try

            Try
                i_Max = CInt(Oven_Pwr(i_Indx).Text)
            Catch ex As Exception
                MsgBox("Error: Oven - [Max % Pwr]" & ControlChars.NewLine & "      Item #" & CInt(Val(i_Indx)) & "is not a valid number.")
                Return (False)
            End Try

            Try
                i_Max = CInt(Filter_Dif(i_Indx).Text)
            Catch ex As Exception
                MsgBox("Error: Filter - [Delta (°C)]" & ControlChars.NewLine & "      Item #" & CInt(Val(i_Indx)) & "is not a valid number.")
                Return (False)
            End Try

            Try
                i_Max = CInt(Filter_Pwr(i_Indx).Text)
            Catch ex As Exception
                MsgBox("Error: Filter - [Max % Pwr]" & ControlChars.NewLine & "      Item #" & CInt(Val(i_Indx)) & "is not a valid number.")
                Return (False)
            End Try

        Next

        ' Every field parsed. The strictly increasing rule is not checked here.
        Return True

    End Function

    Private Sub Button_Return_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Return.Click

        ' Close, not Dispose: a modal dialog that disposes itself leaves its owner disabled under Mono.
        Close()

    End Sub

    ''' <summary>
    ''' Shared handler for every editable field on the page, also called directly by the capture
    ''' buttons below. It only raises bChanged, which the timer turns into a visible Label_Msg.
    ''' </summary>
    Public Sub NotSaved() Handles TextBox_Probe_Dif_1.TextChanged, TextBox_Probe_Dif_2.TextChanged, TextBox_Probe_Dif_3.TextChanged, TextBox_Probe_Dif_4.TextChanged, TextBox_Probe_Dif_5.TextChanged, TextBox_Probe_Dif_6.TextChanged, TextBox_Probe_Dif_7.TextChanged, TextBox_Probe_Dif_8.TextChanged, _
            TextBox_Probe_Pwr_1.TextChanged, TextBox_Probe_Pwr_2.TextChanged, TextBox_Probe_Pwr_3.TextChanged, TextBox_Probe_Pwr_4.TextChanged, TextBox_Probe_Pwr_5.TextChanged, TextBox_Probe_Pwr_6.TextChanged, TextBox_Probe_Pwr_7.TextChanged, TextBox_Probe_Pwr_8.TextChanged, _
            TextBox_Oven_Dif_1.TextChanged, TextBox_Oven_Dif_2.TextChanged, TextBox_Oven_Dif_3.TextChanged, TextBox_Oven_Dif_4.TextChanged, TextBox_Oven_Dif_5.TextChanged, TextBox_Oven_Dif_6.TextChanged, TextBox_Oven_Dif_7.TextChanged, TextBox_Oven_Dif_8.TextChanged, _
            TextBox_Oven_Pwr_1.TextChanged, TextBox_Oven_Pwr_2.TextChanged, TextBox_Oven_Pwr_3.TextChanged, TextBox_Oven_Pwr_4.TextChanged, TextBox_Oven_Pwr_5.TextChanged, TextBox_Oven_Pwr_6.TextChanged, TextBox_Oven_Pwr_7.TextChanged, TextBox_Oven_Pwr_8.TextChanged, _
            TextBox_Filter_Dif_1.TextChanged, TextBox_Filter_Dif_2.TextChanged, TextBox_Filter_Dif_3.TextChanged, TextBox_Filter_Dif_4.TextChanged, TextBox_Filter_Dif_5.TextChanged, TextBox_Filter_Dif_6.TextChanged, TextBox_Filter_Dif_7.TextChanged, TextBox_Filter_Dif_8.TextChanged, _
            TextBox_Filter_Pwr_1.TextChanged, TextBox_Filter_Pwr_2.TextChanged, TextBox_Filter_Pwr_3.TextChanged, TextBox_Filter_Pwr_4.TextChanged, TextBox_Filter_Pwr_5.TextChanged, TextBox_Filter_Pwr_6.TextChanged, TextBox_Filter_Pwr_7.TextChanged, TextBox_Filter_Pwr_8.TextChanged, _
            TextBox_Flow_Voltage_1.TextChanged, TextBox_Flow_Voltage_10.TextChanged, TextBox_Flow_Current_4.TextChanged, TextBox_Flow_Current_20.TextChanged, _
            TextBox_MAC_Voltage_1.TextChanged, TextBox_MAC_Voltage_10.TextChanged, TextBox_MAC_Current_4.TextChanged, TextBox_MAC_Current_20.TextChanged

        bChanged = True

    End Sub

    ''' <summary>
    ''' Runs the page's periodic refresh in order: exit check, change-flag suppression, live ADC
    ''' readings, status fields, then enabling of the voltage or current calibration controls.
    ''' </summary>
    Private Sub Timer_Cal2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_Cal2.Tick

        ' End stops the whole application at once as soon as Gb_End is set.
        If Gb_End Then
            End
        End If

        ' While iChange_Delay is positive, each tick discards bChanged and counts down by one, so
        ' text changes made in that window do not mark the page unsaved. With iChange_Delay = 3,
        ' the flag is cleared on three consecutive ticks.
        If iChange_Delay > 0 Then
            bChanged = False
            iChange_Delay -= 1
        End If

        ' EXTERNAL

        TextBox_ADC1.Text = Gi_Ext_ADC_1
        ' The capture buttons copy from these text boxes, so a capture takes the value displayed
        ' at the last tick rather than a fresh reading.
        TextBox_ADC2.Text = Gi_Ext_ADC_2

        ' The screen's mode is the one the console reports for its flow input relay.
        If Gb_Ext_Input_Relay_1 Then
            Gb_Ext_Flow_Relay_Energized = True
        Else
            Gb_Ext_Flow_Relay_Energized = False
        End If

        If Gb_Water Then
            ' The status fields are rewritten on every tick, so they follow the shared flags with
            ' at most one tick of delay.
            TextBox_Water.Text = "True"
        Else
            TextBox_Water.Text = "False"
        End If

        If Gb_External_Paused Then
            TextBox_Remote_Paused.Text = "True"
        Else
            TextBox_Remote_Paused.Text = "False"
        End If

        If Gb_Not_Connected Then
            ' Re-evaluated every tick, so the relay button becomes usable again as soon as
            ' Gb_Not_Connected clears.
            Button_Relay_Change.Enabled = False
        Else
            Button_Relay_Change.Enabled = True

        End If

        ' Flow Rate Change between Voltage and Current

        If Gb_Ext_Flow_Relay_Energized Then

            ' An energized relay selects current mode. Only the 4 mA and 20 mA buttons and fields
            ' stay enabled, for flow and moisture together, and the 0 V and 10 V controls are
            ' greyed out.
            Label_Ext_Input_Type.Text = "Current"

            Button_Flow_1.Enabled = False
            Button_Flow_10.Enabled = False
            TextBox_Flow_Voltage_1.Enabled = False
            TextBox_Flow_Voltage_10.Enabled = False
            Label_Flow_Voltage.ForeColor = oDisabled_Color

            Button_Flow_4.Enabled = True
            Button_Flow_20.Enabled = True
            TextBox_Flow_Current_4.Enabled = True
            TextBox_Flow_Current_20.Enabled = True
            Label_Flow_Current.ForeColor = oEnabled_Color

            Button_MAC_1.Enabled = False
            Button_MAC_10.Enabled = False
            TextBox_MAC_Voltage_1.Enabled = False
            TextBox_MAC_Voltage_10.Enabled = False
            Label_MAC_Voltage.ForeColor = oDisabled_Color

            Button_MAC_4.Enabled = True
            Button_MAC_20.Enabled = True
            TextBox_MAC_Current_4.Enabled = True
            TextBox_MAC_Current_20.Enabled = True
            Label_MAC_Current.ForeColor = oEnabled_Color

        Else

            ' A de-energized relay selects voltage mode, enabling exactly the controls the branch
            ' above disables and the reverse.
            Label_Ext_Input_Type.Text = "Voltage"

            Button_Flow_1.Enabled = True
            Button_Flow_10.Enabled = True
            TextBox_Flow_Voltage_1.Enabled = True
            TextBox_Flow_Voltage_10.Enabled = True
            Label_Flow_Voltage.ForeColor = oEnabled_Color

            Button_Flow_4.Enabled = False
            Button_Flow_20.Enabled = False
            TextBox_Flow_Current_4.Enabled = False
            TextBox_Flow_Current_20.Enabled = False
            Label_Flow_Current.ForeColor = oDisabled_Color

            Button_MAC_1.Enabled = True
            Button_MAC_10.Enabled = True
            TextBox_MAC_Voltage_1.Enabled = True
            TextBox_MAC_Voltage_10.Enabled = True
            Label_MAC_Voltage.ForeColor = oEnabled_Color

            Button_MAC_4.Enabled = False
            Button_MAC_20.Enabled = False
            TextBox_MAC_Current_4.Enabled = False
            TextBox_MAC_Current_20.Enabled = False
            Label_MAC_Current.ForeColor = oDisabled_Color

        End If

        ' The label stays visible while unsaved edits exist or while its text is SAVED, so a save
        ' confirmation remains on screen even when bChanged is False.
        If bChanged Or Label_Msg.Text = "SAVED" Then
            Label_Msg.Visible = True
        Else

            Label_Msg.Visible = False
        End If

    End Sub
    Private Sub Button_Flow_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Flow_1.Click

        ' Captures the displayed ADC1 reading as the flow 0 V point, which Validate_Page later
        ' stores in Gi_Ext_Flow_0V_. NotSaved is called directly because assigning identical text
        ' raises no TextChanged.
        TextBox_Flow_Voltage_1.Text = TextBox_ADC1.Text

        NotSaved()

    End Sub
    Private Sub Button_Flow_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Flow_10.Click

        ' Same capture for the flow 10 V point. It is only reachable in voltage mode, since the
        ' timer disables this button otherwise.
        TextBox_Flow_Voltage_10.Text = TextBox_ADC1.Text

        NotSaved()

    End Sub
    Private Sub Button_Flow_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Flow_4.Click
        ' In current mode the same ADC1 reading becomes the 4 mA point, and the timer keeps this
        ' button disabled in voltage mode.
        TextBox_Flow_Current_4.Text = TextBox_ADC1.Text
        NotSaved()
    End Sub
    Private Sub Button_Flow_20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Flow_20.Click
        ' The 20 mA point is taken the same way, so both current points come from successive
        ' displayed ADC1 values.
        TextBox_Flow_Current_20.Text = TextBox_ADC1.Text
        NotSaved()
    End Sub
    ' The moisture (MAC) points are taken from ADC2 the same way.
    Private Sub Button_MAC_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_MAC_1.Click
        ' Validate_Page stores this field in Gi_Ext_Mac_0V_.
        TextBox_MAC_Voltage_1.Text = TextBox_ADC2.Text
        NotSaved()
    End Sub
    Private Sub Button_MAC_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_MAC_10.Click
        TextBox_MAC_Voltage_10.Text = TextBox_ADC2.Text
        NotSaved()
    End Sub
    Private Sub Button_MAC_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_MAC_4.Click
        ' Enabled only in current mode, like its flow counterpart.
        TextBox_MAC_Current_4.Text = TextBox_ADC2.Text
        NotSaved()
    End Sub
    Private Sub Button_MAC_20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_MAC_20.Click
        TextBox_MAC_Current_20.Text = TextBox_ADC2.Text
        NotSaved()
    End Sub


End Class
