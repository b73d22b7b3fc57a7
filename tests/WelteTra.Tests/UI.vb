Imports System.IO
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test helper: runs a test body on its own STA thread, as the program's UI thread is, from the
''' program's working folder run/ (the settings and language files live there). Each thread gets
''' its own default form instances (My.Forms).
''' </summary>
Public Module UI
    Public ReadOnly RunFolder As String = FindRunFolder()

    Private Function FindRunFolder() As String
        Dim d As New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        Do Until d Is Nothing OrElse Directory.Exists(Path.Combine(d.FullName, "run"))
            d = d.Parent
        Loop
        Return Path.Combine(d.FullName, "run")
    End Function

    Public Sub Run(ByVal body As Action)
        Dim err As Exception = Nothing
        Dim t As New Thread(Sub()
                                Try
                                    Environment.CurrentDirectory = RunFolder
                                    ' Mono starts a form's designer timer only if its thread has a window already.
                                    Dim hWindow As IntPtr = (New Control).Handle
                                    body()
                                Catch ex As Exception
                                    err = ex
                                End Try
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        t.Join()
        If err IsNot Nothing Then Throw New Exception(err.ToString(), err)
    End Sub

    ''' <summary>Lets the forms' timers run until cond holds or ms have passed; returns cond.</summary>
    Public Function WaitFor(ByVal cond As Func(Of Boolean), Optional ByVal ms As Integer = 5000) As Boolean
        Dim t0 = Environment.TickCount
        Do Until cond() OrElse Environment.TickCount - t0 > ms
            Application.DoEvents() : Thread.Sleep(10)
        Loop
        Return cond()
    End Function

    ''' <summary>Runs body while a timer closes every modal box it opens; returns how many it closed.</summary>
    Public Function Boxes_Closed(ByVal body As Action) As Integer
        Dim iClosed As Integer = 0
        Dim t As New System.Windows.Forms.Timer With {.Interval = 150}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f.Modal Then f.Close() : iClosed += 1
                               Next
                           End Sub
        t.Start()
        Try
            body()
        Finally
            t.Stop()
        End Try
        Return iClosed
    End Function
End Module
