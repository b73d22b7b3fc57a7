' Shows an animated busy message that reads and writes shared state in _Public. The Load handler
' takes the message from _Public.Gs_Busy_Msg and places the form. Each timer tick rebuilds the
' label, keeps focus and moves the form every fourth tick. The form disposes itself once
' _Public.Gb_Busy_Msg_Active turns False, so the caller ends it by clearing that flag. For
' "Connecting", a countdown runs, and after it reaches zero a label click aborts and ends the
' program.
Option Explicit On

Public Class Busy_Msg
    ''' <summary>
    ''' iProgress cycles from 1 to 6 and sets how many dots pad each side of the message.
    ''' </summary>
    Private iProgress As Integer = 1S, sThe_Message As String
    'Following constant values are switch for monitoring screen.
    Private Const iBUSY_OFFSET_MONITOR_SCREEN_X As Integer = 189S, iBUSY_OFFSET_MONITOR_SCREEN_Y As Integer = -77S
    ''' <summary>
    ''' Latched True at load from the shared switch, so the offset placement persists after the
    ''' shared flag clears.
    ''' </summary>
    Private b_Onetime_Auto_Switch As Boolean = False

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Static, so the tick count survives between calls and drives periodic repositioning.
        Static sekundnuy_Counter As Integer = 0
        Dim k As Integer, sMsg As String = "", sLine As String = "", sBusy_Connecting_Counter As String = ""

        _Public.Gi_Delay_Clearing_Project = 2

        For k = 1 To iProgress
            sMsg = sMsg & "."
        Next

        If _Public.Gs_Busy_Msg = "Connecting" Then
            If _Public.Gi_Display_Connecting_Counter > 0S Then
                _Public.Gi_Display_Connecting_Counter -= 1S
                ' Shows the counter in whole twentieths, e.g. 45 gives 45/20 = 2.25, so the suffix
                ' is "-2".
                sBusy_Connecting_Counter = "-" & Int(Val(_Public.Gi_Display_Connecting_Counter / 20S))
            End If
        End If

        ' A zero countdown turns the label into the abort prompt that Label_Msg_Click checks for.
        If (_Public.Gs_Busy_Msg = "Connecting") And (_Public.Gi_Display_Connecting_Counter = 0S) Then
            Label_Msg.Text = sMsg & "Click Here to Abort" & sMsg
        Else
            Label_Msg.Text = sMsg & sThe_Message & sBusy_Connecting_Counter & sMsg
        End If

        iProgress += 1S
        If iProgress > 6S Then
            iProgress = 1S
        End If
        If Not Me.Focused Then
            Me.Focus()
        End If

        If _Public.Gb_Busy_Msg_Active = False Then
            If _Public.Gs_Busy_Msg = "Connecting" Then
                If _Public.Gb_English_Unit = True Then
                    _Public.Gb_DGM_English_Unit = True
                Else
                    _Public.Gb_DGM_English_Unit = False
                End If
            End If

            _Public.Gs_Busy_Msg = ""
            Me.Dispose()
        Else
            _Public.Gi_Main_Focus = 8S
        End If

        sekundnuy_Counter += 1
        ' Repositions only every fourth tick, following any change in the parent location.
        If sekundnuy_Counter > 3 Then
            sekundnuy_Counter = 0
            If _Public.Gb_Onetime_Auto_Switch = True Or b_Onetime_Auto_Switch = True Then
                Me.Left = _Public.Gi_Parent_Screen_Loc_Busy_X + iBUSY_OFFSET_MONITOR_SCREEN_X
                Me.Top = _Public.Gi_Parent_Screen_Loc_Busy_Y + iBUSY_OFFSET_MONITOR_SCREEN_Y
            Else
                Me.Left = _Public.Gi_Parent_Screen_Loc_Busy_X
                Me.Top = _Public.Gi_Parent_Screen_Loc_Busy_Y
            End If
        End If
    End Sub

    Private Sub Busy_Saving_2_Console_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sThe_Message = _Public.Gs_Busy_Msg
        Label_Msg.Text = sThe_Message

        Me.Refresh()
        If Not Me.Focused Then
            Me.Focus()
        End If

        ' Lets the refresh paint before the form is placed.
        System.Windows.Forms.Application.DoEvents()

        If _Public.Gb_Onetime_Auto_Switch = True Then
            b_Onetime_Auto_Switch = True
            Me.Left = _Public.Gi_Parent_Screen_Loc_Busy_X + iBUSY_OFFSET_MONITOR_SCREEN_X
            Me.Top = _Public.Gi_Parent_Screen_Loc_Busy_Y + iBUSY_OFFSET_MONITOR_SCREEN_Y
        Else
            Me.Left = _Public.Gi_Parent_Screen_Loc_Busy_X
            Me.Top = _Public.Gi_Parent_Screen_Loc_Busy_Y
        End If
    End Sub

    Private Sub Label_Msg_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_Msg.Click
        Dim ex As Exception

        ' Acts only while the abort prompt is displayed.
        If Not ((_Public.Gs_Busy_Msg = "Connecting") And (_Public.Gi_Display_Connecting_Counter = 0S)) Then
            Exit Sub
        End If

        _Public.Gb_Busy_Msg_Active = False

        ' Errors from the abort call are ignored, so the End statement always stops the
        ' application.
        Try
            _Public.moComm.TCP_Init("Abort")
        Catch ex
        End Try
        End
    End Sub
End Class
