Public Class Text_View

    Private Sub Text_View_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Read only at load; later changes to the shared text stay unshown.
        TextBox_View.Text = Gs_Text_View
    End Sub

    Private Sub Button_Close_Profile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Close_Profile.Click
        ' Close, not Dispose: a modal dialog that disposes itself leaves its owner disabled under Mono.
        Me.Close()
    End Sub
End Class
