''' <summary>
''' Modeless error notice: ErrorScreen (in _Public) sets Label_Message and shows it.
''' </summary>
Public Class Error_Screen

    Private Sub Button_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Close.Click
        Me.Dispose()
    End Sub
End Class
