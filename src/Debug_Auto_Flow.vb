''' <summary>
''' On each timer tick, copies Gi_Inbound entries 83, 84, 86 and 85 into Label_1, Label_2, Label_3
''' and Label_5.
''' </summary>
Public Class Debug_Auto_Flow
	Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
		Dim i As Integer

		i = 82

		Label_1.Text = Gi_Inbound(i + 1)
		Label_2.Text = Gi_Inbound(i + 2)
		Label_3.Text = Gi_Inbound(i + 4)
		Label_5.Text = Gi_Inbound(i + 3)

	End Sub
End Class
