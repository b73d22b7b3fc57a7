''' <summary>
''' Blocks until the shared 100 ms counter advances past the requested duration, processing window
''' messages while waiting.
''' </summary>
Public Class Delay
    Dim l_Temp As Long

    Public Sub T100ms(ByVal iDuration As Integer)
        ' With the counter at 10 and a duration of 3, the wait ends when the counter reaches 14.
        l_Temp = _Public.Gl_100ms_Counter + iDuration + 1L

        Do While l_Temp > _Public.Gl_100ms_Counter
            System.Windows.Forms.Application.DoEvents()
        Loop

    End Sub
End Class
