''' <summary>
''' Copies thirteen communication debug globals into labels on each timer tick, and turns a label
''' red when the tenth value stops changing, counting those color changes.
''' </summary>
Public Class Inbound_Stats

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Static locals keep their values between ticks, so the previous count, the run of
        ' unchanged ticks and the last color persist.
        Static Track_Count As Integer = 0
        Static Track_Times As Integer = 0
        Static Initial_Color As Object = Label_Count_Normal.BackColor
        Static Err_Series As Integer = 1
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
        Label_Comm_Debug_13.Text = Gi_Comm_Debug_13
        If Track_Count = Gi_Comm_Debug_10 Then
            Track_Times = Track_Times + 1
        Else
            Track_Times = 0
        End If
        Track_Count = Gi_Comm_Debug_10
        ' Red shows once the value has matched the previous tick five ticks running; any change
        ' restores pale yellow.
        If Track_Times > 4 Then
            Label_Count_Normal.BackColor = Color.Red
        Else
            Label_Count_Normal.BackColor = Color.FromArgb(255, 255, 128)
        End If
        If CType(Initial_Color, Color) <> Label_Count_Normal.BackColor Then
            Initial_Color = Label_Count_Normal.BackColor
            Err_Series = Err_Series + 1
            ' Err_Series starts at 1, so color changes 1, 3 and 5 show 1, 2 and 3.
            If Err_Series Mod 2 = 0 Then
                Label_Err_Count.Text = CInt(Val(Err_Series / 2))
            End If
        End If
    End Sub

    Private Sub Button_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_End.Click
        Me.Dispose()
    End Sub
End Class
