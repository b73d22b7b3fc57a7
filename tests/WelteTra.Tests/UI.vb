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

    ''' <summary>Runs body, then puts the file back as it was (or removes it).</summary>
    Public Sub KeepFile(ByVal sName As String, ByVal body As Action)
        Dim old As Byte() = If(File.Exists(sName), File.ReadAllBytes(sName), Nothing)
        Try
            body()
        Finally
            If old Is Nothing Then File.Delete(sName) Else File.WriteAllBytes(sName, old)
        End Try
    End Sub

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

    ''' <summary>
    ''' Runs body with the main form shown and connected, as Connect connects it, to a console
    ''' stand-in of its own (profile saves go to a scratch file), or as connect connects it; then drops
    ''' the link and puts back the globals the link sets.
    ''' </summary>
    Public Sub On_Stand_In(ByVal body As Action(Of Global.WelteTra.WelteTra), Optional ByVal connect As Action(Of Global.WelteTra.WelteTra) = Nothing)
        Dim oServer As New ConsoleStandIn.StandInServer(0)
        Dim sPort As String = Gs_CFG_Target_Port, sDefault As String = Gs_Default_Profile
        Dim aProfile() As String = CType(Gs_Run_Profile.Clone(), String())
        Dim bEnglish As Boolean = Gb_English_Unit
        Dim f = Global.WelteTra.My.Forms.WelteTra
        oServer.Start()
        Try
            f.Show()
            Gs_CFG_Target_Port = CStr(oServer.Port) : Gs_Default_Profile = Path.GetTempFileName()
            i_Inbound_Counter = 0 : Gb_Connected = False
            If connect Is Nothing Then f.Connect_2_Console() Else connect(f)
            Assert.True(WaitFor(Function() Gb_Connected And Gs_Cal_String <> "" And Not Gb_Busy_Msg_Active And Gi_Console_Mode = Gi_MODE_SETUP, 30000))
            body(f)
        Finally
            f.Close()
            oServer.Stop()
            moComm.SocketDispost()
            File.Delete(Gs_Default_Profile)
            Gs_CFG_Target_Port = sPort : Gs_Default_Profile = sDefault
            Array.Copy(aProfile, Gs_Run_Profile, aProfile.Length) : Gb_English_Unit = bEnglish
            Gs_Cal_String = "" : Gi_Main_Version = 0 : Gs_facilitator_What2Do = "INIT"
            Gb_Not_Connected = True : Gb_Connected = False : b_Trying_To_Connect = False
            Gb_Busy_Msg_Active = False : Gs_Busy_Msg = "" : Gi_Mode_To_Get_To_Active = 0
            Gi_Console_Mode = Gi_MODE_DONT_KNOW : Gs_Console_Mode = Nothing : i_Inbound_Counter = 0
        End Try
    End Sub
End Module
