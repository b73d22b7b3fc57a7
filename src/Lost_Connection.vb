''' <summary>
''' Keeps a waiting window up while communication is lost. On load it marks lost-comm mode and tries
''' one reconnect. Each timer tick then retries on a countdown, animates the dots, periodically asks
''' for the inbound buffer to be cleared and shows the debug values. The window closes once the
''' shared date-time string differs from the value captured when this form was created, and it
''' clears the lost-connection flags first.
''' </summary>
Public Class Lost_Connection

    Const iDelay_Val As Integer = 100
    Dim iDelay As Integer = iDelay_Val
    Dim Gs_RTC_Old As String = Gs_DT_String
    Const DELAY_RETRY As Integer = 20
    Dim iRetry_Delay = 0
    Dim iDots As Integer = 1




    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Set by the End button, so the whole program stops on the tick after the click.
        If Gb_End = True Then
            End
        End If

        Dim sDots As String = ""

        Gb_Lost_Connection_Active = True

        ' A new date-time string is taken as proof that data is flowing again.
        If Gs_RTC_Old <> Gs_DT_String Then

            Gb_Lost_Comm_Active = False
            Gb_Not_Connected = False
            Gb_Lost_Connection_Active = False
            Me.Dispose()
            Exit Sub

        End If

        If Me.Focused = False Then
            Me.Focus()
        End If
        Application.DoEvents()

        ' With DELAY_RETRY at 20, this countdown fires a reconnect once every 21 ticks.
        If iRetry_Delay > 0 Then
            iRetry_Delay -= 1
        Else

            iRetry_Delay = DELAY_RETRY

            Comm_Reconnect()

        End If

        For n As Integer = 1 To iDots
            sDots &= "."
        Next

        Label_Dots.Text = sDots
        iDots += 1
        If iDots > 5 Then
            iDots = 1
        End If

        Static iClear_IN_Buff As Integer = 0
        iClear_IN_Buff += 1
        ' The counter runs 1 to 9, so the clear is requested on every ninth tick.
        If iClear_IN_Buff > 8 Then
            iClear_IN_Buff = 0
            Gb_Clear_Inbound_Buffer = True

        End If

        Label_Comm_Debug_1.Text = Gi_Comm_Debug_1
        Label_Comm_Debug_2.Text = Gi_Comm_Debug_2
        Label_Comm_Debug_3.Text = Gi_Comm_Debug_3
        Label_Comm_Debug_4.Text = Gi_Comm_Debug_4
        Label_Comm_Debug_5.Text = Gi_Comm_Debug_5
        Label_Comm_Debug_6.Text = Gi_Comm_Debug_6
        Label_Comm_Debug_7.Text = Gi_Comm_Debug_7
        Label_Comm_Debug_8.Text = Gi_Comm_Debug_8
        Label_Comm_Debug_9.Text = Gi_Comm_Debug_9
        Label_Comm_Debug_10.Text = Gi_Comm_Debug_10
        Label_Comm_Debug_11.Text = Gi_Comm_Debug_11
        Label_Comm_Debug_12.Text = Gi_Comm_Debug_12

    End Sub

    Private Sub Lost_Connection_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Gb_Lost_Comm_Active = True  'System is in Lost connection Mode and searching the network
        iDelay = iDelay_Val
        iRetry_Delay = DELAY_RETRY

        Comm_Reconnect()

        iRetry_Delay = DELAY_RETRY

    End Sub

    Private Sub Button_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_End.Click
        Gb_End = True
    End Sub

    Private Sub PictureBox_Connection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_Connection.Click
        WelteTra.Clear_Input_Buffer()
    End Sub
End Class
