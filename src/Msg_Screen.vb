Public Class Msg_Screen

    Private Sub Msg_Screen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Gs_Msg_Screen_Text must be set before showing; it's read once here.
        Label_Msg.Text = Gs_Msg_Screen_Text
    End Sub

    Private Sub Button_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Close.Click
        ' Reset the shared delay before closing.
        Gi_Button_Delay = 0
        ' Close, not Dispose: a modal dialog that disposes itself leaves its owner disabled under Mono.
        Me.Close()
    End Sub
End Class
