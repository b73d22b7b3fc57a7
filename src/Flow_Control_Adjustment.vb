''' <summary>
''' Lets the user choose one of three flow-control modes and an offset, encodes them as a four-digit
''' "f" command in the shared transmit queue, and waits until the value read back matches. Load and
''' Timer1_Tick decode the shared inbound word Gi_Inbound_RW(IB_FC_PERCENT_OFFSET) the same way: the
''' thousands part selects the mode (1000, 2000 or 3000), and the remaining three digits hold the
''' offset times ten plus 500. Button_Set_Click performs the reverse encoding. Its wait loop relies
''' on Timer1_Tick both to refresh Label_Current and to count down i_TX_Timeout. The three
''' CheckedChanged handlers keep at most one mode checked.
''' </summary>
Public Class Flow_Control_Adjustment

    Dim i_Flow_Control_Type As Integer = 0
    Dim i_Flow_Control_Value As Integer = 0
    ''' <summary>
    ''' Ticks left before Button_Set_Click re-queues the command; it is set there and decremented
    ''' only by Timer1_Tick.
    ''' </summary>
    Dim i_TX_Timeout As Integer = 0
    
    Private Sub Button_Set_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Set.Click
        Dim d_New_Val As Double
        Dim s_Check As String = TextBox_Set_Val.Text
        Dim i_Sent_Cnt As Integer = 0

        TextBox_Set_Val.Text = Trim(TextBox_Set_Val.Text)

        Try
            ' The implicit String-to-Double conversion throws on non-numeric text, which sends
            ' control to the Catch.
            d_New_Val = TextBox_Set_Val.Text
        Catch ex As Exception
            If CheckBox_Manual.Checked Then 'warning for manual mode only
                MsgBox("New Value: is not a number. ")
                Exit Sub
            Else 'auto mode provide a default 0 value
                TextBox_Set_Val.Text = 0
                d_New_Val = TextBox_Set_Val.Text
            End If
        End Try

        If CheckBox_Manual.Checked = True Then 'check for input value range in the manual mode only
            If CheckBox_Manual.Checked = True Then
                If (d_New_Val > 49.9) Or (d_New_Val < -49.9) Then
                    MsgBox("New Value: is out of range. ")
                    Exit Sub
                End If
            End If
        End If

        ' Worked example: Manual with 12.3 gives 123, then 623, then 2623, sent as "f2623"; -49.9
        ' gives 1, then 2001.
        d_New_Val = d_New_Val * 10
        d_New_Val = d_New_Val + 500

        If CheckBox_No_Adjustment.Checked Then d_New_Val = d_New_Val + 3000
        If CheckBox_Manual.Checked Then d_New_Val = d_New_Val + 2000
        If CheckBox_Auto.Checked Then d_New_Val = d_New_Val + 1000

        s_Check = Int(d_New_Val)
        ' Shown as the timer shows the console's value for this code, so the wait below can match it.
        TextBox_Set_Val.Text = Format4One(((Int(d_New_Val) Mod 1000) - 500) / 10)
        ' Pads with leading zeros to four digits, so a value of 1 (no mode checked, -49.9 entered)
        ' becomes "0001".
        Do Until Len(s_Check) >= 4 '4 numbers
            s_Check = "0" & s_Check
        Loop
        Gs_TX_Queue(Gi_Q_FLOW_CONTROL_TYPE) = "f" & s_Check 'seems to reject if number less than 4 characters
        i_Sent_Cnt = 0
        i_TX_Timeout = 5

        Enabled = False
        ' The wait ends when the value the timer decodes matches the entered value, both in
        ' Format4One text. The form stays disabled so input cannot change the request while
        ' DoEvents runs.
        Do Until Label_Current.Text = TextBox_Set_Val.Text
            System.Windows.Forms.Application.DoEvents()

            ' When Timer1_Tick has counted i_TX_Timeout down to zero without a match, the command
            ' is re-queued with a three-tick window. After the sixth re-queue the loop gives up,
            ' and the form is re-enabled even though the value never matched.
            If i_TX_Timeout = 0 Then
                i_TX_Timeout = 3
                Gs_TX_Queue(Gi_Q_FLOW_CONTROL_TYPE) = "f" & s_Check
                i_Sent_Cnt = i_Sent_Cnt + 1
                If i_Sent_Cnt > 5 Then Exit Do
            End If

        Loop
        Enabled = True

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim i_New_Value As Integer = Gi_Inbound_RW(IB_FC_PERCENT_OFFSET)

        If i_TX_Timeout > 0 Then i_TX_Timeout = i_TX_Timeout - 1

        ' Int floors the Double quotient, so 2623 gives type 2000 and value 623, which is shown as
        ' 12.3.
        i_Flow_Control_Type = 1000 * Int(i_New_Value / 1000)
        i_Flow_Control_Value = i_New_Value Mod 1000

        i_Flow_Control_Value = i_Flow_Control_Value - 500
        Label_Current.Text = Format4One(i_Flow_Control_Value / 10)

        ' Value entry is available only in manual mode, and this is re-checked on every tick.
        If CheckBox_Manual.Checked Then
            Panel1.Enabled = True
        Else
            Panel1.Enabled = False
        End If

    End Sub

    Private Sub Button_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Exit.Click
        ' Close, not Dispose: a modal dialog that disposes itself leaves its owner disabled under Mono.
        Close()
    End Sub

    Private Sub CheckBox_Manual_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Manual.CheckedChanged
        Refresh()
        If CheckBox_Manual.Checked = True Then
            ' This acts only when the box becomes checked, so the False assignments re-enter the
            ' other handlers without cascading. Unchecking the only checked box leaves no mode
            ' selected.
            CheckBox_Auto.Checked = False
            CheckBox_No_Adjustment.Checked = False
        End If
    End Sub

    Private Sub CheckBox_Auto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Auto.CheckedChanged
        Refresh()
        If CheckBox_Auto.Checked = True Then
            CheckBox_Manual.Checked = False
            CheckBox_No_Adjustment.Checked = False
        End If
    End Sub

    Private Sub CheckBox_No_Adjustment_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_No_Adjustment.CheckedChanged
        Refresh()
        If CheckBox_No_Adjustment.Checked = True Then
            CheckBox_Auto.Checked = False
            CheckBox_Manual.Checked = False
        End If
    End Sub

    Private Sub Flow_Control_Adjustment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i_New_Value As Integer = Gi_Inbound_RW(IB_FC_PERCENT_OFFSET)

        i_Flow_Control_Type = 1000 * Int(i_New_Value / 1000)

        ' There is no Case Else, so any other type leaves all three check boxes as they were.
        Select Case i_Flow_Control_Type
            Case 3000
                CheckBox_No_Adjustment.Checked = True : CheckBox_Manual.Checked = False : CheckBox_Auto.Checked = False
            Case 2000
                CheckBox_No_Adjustment.Checked = False : CheckBox_Manual.Checked = True : CheckBox_Auto.Checked = False
            Case 1000
                CheckBox_No_Adjustment.Checked = False : CheckBox_Manual.Checked = False : CheckBox_Auto.Checked = True
        End Select
        ' Seeds the entry box with the current offset, so pressing Set without editing resends the
        ' same value.
        TextBox_Set_Val.Text = Format4One(((i_New_Value Mod 1000) - 500) / 10)

    End Sub
End Class
