Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

''' <summary>
''' Config / Utilities and the small screens: each job through the program's own handlers. Modal
''' dialogs are closed from a timer, files the jobs write are put back afterwards.
''' </summary>
Public Class ConfigAndScreensTests

    ''' <summary>Runs act on the first modal dialog of type T once one shows.</summary>
    Private Shared Sub OnDialog(Of T As Form)(ByVal act As Action(Of T))
        Dim tm As New System.Windows.Forms.Timer With {.Interval = 50}
        ' The timer ticks on the UI thread, so it still fires while a later ShowDialog call runs
        ' its own message loop; this is how a test can reach a modal dialog that blocks the
        ' PerformClick that opened it.
        AddHandler tm.Tick, Sub()
                                Dim f = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Modal)
                                If f Is Nothing OrElse Not f.Visible Then Return
                                ' The timer is disposed before act runs, so the act runs once and
                                ' a second tick cannot start it again while the dialog is closing.
                                tm.Dispose()
                                act(f)
                            End Sub
        tm.Start()
    End Sub

    <Fact>
    Public Sub ConfigFromMainFormSavesTheConsoleAddress()
        UI.Run(Sub()
                   Dim sIP As String = "", sPort As String = ""
                   ' The first "*_Config.txt" file in the working folder is the settings file.
                   ' KeepFile puts its text back after the job, because Save writes the new port
                   ' into it.
                   Dim sSettings As String = Directory.GetFiles(".", "*_Config.txt")(0)
                   KeepFile(sSettings,
                       Sub()
                           Dim f = Global.WelteTra.My.Forms.WelteTra
                           f.Show()
                           ' The address globals are read before the dialog opens so the test can
                           ' check that Config shows them, and so they can be put back at the end.
                           sIP = Gs_CFG_Target_IP : sPort = Gs_CFG_Target_Port
                           Dim sShown As String = ""
                           ' The handler must be set up before the click, because
                           ' Button_Config_Util does not return until the dialog is closed.
                           OnDialog(Of Config)(Sub(c)
                                                   sShown = c.TextBox_IP.Text & ":" & c.TextBox_Port.Text
                                                   c.TextBox_Port.Text = "5099"
                                                   c.Button_Save_Comm.PerformClick()
                                                   c.Button_Exit.PerformClick()
                                               End Sub)
                           f.Button_Config_Util.PerformClick()
                           ' After the dialog closes, the main form must be enabled again, or the
                           ' program would stay locked.
                           Assert.True(f.Enabled)
                           Assert.Equal(sIP & ":" & sPort, sShown)
                           Assert.Equal("5099", Gs_CFG_Target_Port)
                           Assert.Contains("5099", File.ReadAllText(sSettings))
                           f.Close()
                       End Sub)
                   ' Save changed Gs_CFG_Target_Port in memory as well as in the file, so the
                   ' globals are reset here as well.
                   Gs_CFG_Target_IP = sIP : Gs_CFG_Target_Port = sPort
               End Sub)
    End Sub

    <Fact>
    Public Sub ConfigFirmwareButtonHandsTheUploadToTheMainForm()
        UI.Run(Sub()
                   Dim c As New Config
                   c.Show()
                   ' The click sets Gb_Uploading_Launch and disposes Config. The flag is cleared
                   ' before the asserts, so a failed assert cannot leave it set for later tests.
                   c.Button_Upload_Firmware.PerformClick()
                   Dim b = Gb_Uploading_Launch
                   Gb_Uploading_Launch = False
                   Assert.True(b)
                   Assert.True(c.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Public Sub ConfigSetsTheConsoleClockFromThePC()
        UI.Run(Sub()
                   Dim c As New Config
                   c.Show()
                   Dim sMsg As String = ""
                   ' Setting the clock shows a Msg_Screen modally. Its text is kept and the screen
                   ' is closed from the timer, so the click can return.
                   OnDialog(Of Msg_Screen)(Sub(m)
                                               sMsg = m.Label_Msg.Text
                                               m.Button_Close.PerformClick()
                                           End Sub)
                   c.Button_Set_Clock.PerformClick()
                   ' The command waits in its own queue slot. Clearing the slot stops a later test
                   ' or timer from sending it.
                   Dim sCmd = Gs_TX_Queue(Gi_Q_SET_RTC)
                   Gs_TX_Queue(Gi_Q_SET_RTC) = ""
                   c.Dispose()
                   Assert.Contains("PC Clock", sMsg)
                   ' The command is "c" followed by the PC time as yyMMddHHmmss. For example,
                   ' "c260105130509" is 2026-01-05 13:05:09. It must lie within 0 to 5 seconds
                   ' before Now.
                   Dim dSent = Date.ParseExact(Mid(sCmd, 2), "yyMMddHHmmss", Globalization.CultureInfo.InvariantCulture)
                   Assert.Equal("c", Left(sCmd, 1))
                   Assert.InRange((Now - dSent).TotalSeconds, 0, 5)
               End Sub)
    End Sub

    <Fact>
    Public Sub AlarmLimitErrorShowsErrorScreenWithItsMessage()
        UI.Run(Sub()
                   Dim bEng = Gb_English_Unit
                   Dim f = Global.WelteTra.My.Forms.WelteTra
                   f.Show()
                   ' With English units the high vacuum limit is 25 in., so the 30 typed below
                   ' must fail.
                   Gb_English_Unit = True
                   f.RadioButton_AL_Disabled.Checked = False
                   f.ComboBox_Vac_Action.Text = "Alert"
                   f.TextBox_Vac_Hi.Text = "30"
                   Dim bValid = f.Validate_Alarm_Screen()
                   Gb_English_Unit = bEng
                   ' Validate_Alarm_Screen returned while the error screen is still open, so it is
                   ' shown modelessly. Single also checks that exactly one was opened.
                   Dim es = Application.OpenForms.OfType(Of Error_Screen)().Single()
                   Assert.False(bValid)
                   Assert.Equal("High Vacuum Level: must be less than 25 in.", es.Label_Message.Text)
                   es.Button_Close.PerformClick()
                   Assert.True(es.IsDisposed)
                   f.Close()
               End Sub)
    End Sub

    ''' <summary>The sample line alarm is checked when its own action box is on, whatever the impinger's.</summary>
    <Fact>
    Public Sub SampleLineAlarmFollowsItsOwnActionBox()
        UI.Run(Sub()
                   Dim f = Global.WelteTra.My.Forms.WelteTra, bEng = Gb_English_Unit
                   f.Show()
                   Gb_English_Unit = True
                   f.RadioButton_AL_Disabled.Checked = False
                   ' Disable All sets every action box to off, so only the boxes switched on below
                   ' are checked.
                   f.TabControl1.SelectedTab = f.Alerts : f.Button_Disable_All.PerformClick()
                   ' "x" is invalid, but the sample line's action is still off here, so the first
                   ' validation must ignore it and pass on the impinger's good values.
                   f.TextBox_SampleLine_Lo.Text = "x"
                   f.ComboBox_Impinger_Action.Text = "Alert"
                   f.TextBox_Impinger_Lo.Text = "40" : f.TextBox_Impinger_Hi.Text = "60" : f.TextBox_Impinger_Delay.Text = "0" : f.TextBox_Impinger_Reset.Text = "0"
                   Dim bImpinger = f.Validate_Alarm_Screen()
                   ' Now the impinger is off and the sample line's action is on, so the same "x"
                   ' must make validation fail.
                   f.ComboBox_Impinger_Action.Text = "DISABLE" : f.ComboBox_SampleLine_Action.Text = "Alert"
                   Dim bLine = f.Validate_Alarm_Screen()
                   Gb_English_Unit = bEng
                   Dim es = Application.OpenForms.OfType(Of Error_Screen)().ToList()
                   ' Each failed validation opens its own Error_Screen. The last one belongs to
                   ' the sample-line check.
                   Dim sMsg = es.Select(Function(e) e.Label_Message.Text).LastOrDefault()
                   es.ForEach(Sub(e) e.Close())
                   f.Close()
                   Assert.Equal({True, False}, {bImpinger, bLine})
                   Assert.Equal("Thermocouples SAMPLE_LINE_LO: must be a whole number (no decimal).", sMsg)
               End Sub)
    End Sub

    ''' <summary>
    ''' The console clock comes back as "date time" in the set formats, and Get_Display_DT (the
    ''' metric clock label) turns it round at the space.
    ''' </summary>
    <Fact>
    Public Sub DateTimeStringFollowsTheConsoleClockAndFormats()
        Dim iOld = {Gi_Inbound(IB_RTC_YYMM), Gi_Inbound(IB_RTC_DDHH), Gi_Inbound(IB_RTC_MMSS)}
        Dim bEng = Gb_English_Unit
        Try
            ' Each word packs two decimal pairs. 1103 is year 11, month 03; 2115 is day 21, hour
            ' 15; 315 is minute 03, second 15. Together they give 03/21/11 3:03:15 PM.
            Gi_Inbound(IB_RTC_YYMM) = 1103 : Gi_Inbound(IB_RTC_DDHH) = 2115 : Gi_Inbound(IB_RTC_MMSS) = 315
            Gb_English_Unit = False
            Assert.Equal("03/21/11 3:03:15 PM", Get_Proper_Date_Time_String())
            Assert.Equal("3:03:15 PM - 03/21/11", Trim(Get_Display_DT()))
            Gb_dd_mm_yy = True : Gb_Military_Time_Format = True
            ' Hour 00 with the 24-hour and day-first settings gives "00:03:15" after "21/03/11",
            ' not a 12 AM form.
            Gi_Inbound(IB_RTC_DDHH) = 2100
            Assert.Equal("21/03/11 00:03:15", Get_Proper_Date_Time_String())
        Finally
            ' These format flags and inbound words are shared globals, so they are put back even
            ' if an assert fails.
            Gb_dd_mm_yy = False : Gb_Military_Time_Format = False : Gb_English_Unit = bEng
            Gi_Inbound(IB_RTC_YYMM) = iOld(0) : Gi_Inbound(IB_RTC_DDHH) = iOld(1) : Gi_Inbound(IB_RTC_MMSS) = iOld(2)
        End Try
    End Sub

    ''' <summary>
    ''' Editing the screen enables Accept, Accept saves the settings file, and a row's test button
    ''' mails its address through the saved server, port and login (a receiver on 127.0.0.1 here).
    ''' </summary>
    <Fact>
    Public Sub NotificationScreenSavesAndSendsATestEmail()
        ' Port 0 lets the system pick a free port. The test later reads it from LocalEndpoint for
        ' the mail server setting.
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim sLog As New System.Text.StringBuilder
        ' The receiver runs on its own thread because AcceptTcpClient and ReadLine block while the
        ' UI thread sends the mail.
        Dim th As New Thread(Sub() SmtpSession(l, sLog))
        th.Start()
        UI.Run(Sub()
                   KeepFile(Gs_Ext_Notification_File,
                       Sub()
                           Dim a As New Alamr_Notification
                           a.Show()
                           ' The condition is never true, so this only lets 700 ms of UI messages
                           ' run while the screen finishes loading, before the boxes are edited.
                           WaitFor(Function() False, 700)
                           a.TextBox_Mail_Server_Add.Text = "127.0.0.1"
                           a.TextBox_Port.Text = CStr(CType(l.LocalEndpoint, IPEndPoint).Port)
                           a.TextBox_From.Text = "program@example.test"
                           a.TextBox_User_Name.Text = "tester"
                           a.TextBox_Email_2.Text = "row2@example.test"
                           ' Accept becomes enabled only after an edit, so this waits for the
                           ' edits to be noticed.
                           Assert.True(WaitFor(Function() a.Button_Accept.Enabled))
                           a.Button_Accept.PerformClick()
                           Assert.Contains("row2@example.test", File.ReadAllText(Gs_Ext_Notification_File))
                           a.Button_E2.PerformClick()
                           ' The receiver thread ends only on QUIT or a closed connection, so
                           ' waiting for it means the whole session has been logged.
                           Assert.True(WaitFor(Function() Not th.IsAlive, 10000))
                           a.Dispose()
                       End Sub)
                   ' KeepFile has put the notification file back. Reading it again brings the
                   ' globals back in line with that file.
                   Read_Gs_Notification_File()
               End Sub)
        l.Stop()
        Dim s = sLog.ToString()
        Assert.Contains("RCPT TO:<row2@example.test>", s)
        ' AUTH LOGIN sends the user name in Base64, so the logged line for "tester" is its Base64
        ' form.
        Assert.Contains(Convert.ToBase64String(Text.Encoding.ASCII.GetBytes("tester")), s)
    End Sub

    ''' <summary>A plain SMTP receiver for one session, with AUTH LOGIN, that logs every line.</summary>
    Private Shared Sub SmtpSession(ByVal l As TcpListener, ByVal sLog As System.Text.StringBuilder)
        Using c = l.AcceptTcpClient()
            Dim r As New StreamReader(c.GetStream())
            Dim w As New StreamWriter(c.GetStream()) With {.NewLine = vbCrLf, .AutoFlush = True}
            w.WriteLine("220 ready")
            ' bData is True between DATA and the lone "." line. Message lines in that span get no
            ' reply.
            Dim sLine = r.ReadLine(), bData = False
            Do Until sLine Is Nothing
                sLog.AppendLine(sLine)
                If bData Then
                    If sLine = "." Then bData = False : w.WriteLine("250 ok")
                ElseIf sLine.StartsWith("EHLO") Then
                    ' The "250-" line continues the EHLO reply and the "250 " line ends it, so the
                    ' client sees that AUTH LOGIN is offered.
                    w.WriteLine("250-here") : w.WriteLine("250 AUTH LOGIN")
                ElseIf sLine.StartsWith("AUTH") Then
                    ' After AUTH, the client sends two more lines, the user name and then the
                    ' password. Each is read and logged here, outside the main loop.
                    w.WriteLine("334 VXNlcm5hbWU6") : sLog.AppendLine(r.ReadLine())
                    w.WriteLine("334 UGFzc3dvcmQ6") : sLog.AppendLine(r.ReadLine())
                    w.WriteLine("235 ok")
                ElseIf sLine = "DATA" Then
                    bData = True : w.WriteLine("354 go")
                ElseIf sLine = "QUIT" Then
                    w.WriteLine("221 bye") : Exit Do
                Else
                    w.WriteLine("250 ok")
                End If
                ' ReadLine gives Nothing when the client closes the connection, which also ends
                ' the session.
                sLine = r.ReadLine()
            Loop
        End Using
    End Sub

    ''' <summary>Save to SDRAM queues its sector in slot 18 and waits until that slot is sent.</summary>
    <Fact>
    Public Sub DebugSaveWaitsForItsOwnSlot()
        UI.Run(Sub() KeepFile(Debug.sTX_FILE_NAME, Sub()
                   Dim d As New Debug
                   d.Show()
                   Dim sSent As String = ""
                   ' The timer fires 200 ms after the click starts, while Save is waiting for its
                   ' slot. It takes the queued text and empties the slot, which is what lets the
                   ' wait end.
                   Dim tm As New System.Windows.Forms.Timer With {.Interval = 200}
                   AddHandler tm.Tick, Sub()
                                           tm.Dispose()
                                           sSent = Gs_TX_Queue(Gi_Q_CMD_SAVE_UPLOAD_508) : Gs_TX_Queue(Gi_Q_CMD_SAVE_UPLOAD_508) = ""
                                       End Sub
                   tm.Start()
                   d.Button_Save.PerformClick()
                   d.Dispose()
                   ' The text is a 12-character header, "U00000401 D ", followed by 508 characters
                   ' of sector data.
                   Assert.StartsWith("U00000401 D YYY", sSent)
                   Assert.Equal(12 + 508, Len(sSent))
               End Sub))
    End Sub

    ''' <summary>
    ''' A hex file goes to the console stand-in as the main form's upload runs it: boot request, then
    ''' each 64-byte block acknowledged, block 1 too when a record runs into it, and a record after
    ''' segment 1000h at &H10000. ID locations at &H200000 are left out, as config is.
    ''' </summary>
    <Fact>
    Public Sub FirmwareUploadsToTheStandIn()
        ' The server is given port 0 and reports the port it got through oServer.Port, which the
        ' program is pointed at below.
        Dim oServer As New ConsoleStandIn.StandInServer(0)
        oServer.Start()
        Dim sHex = Path.GetTempFileName()
        ' The records are as follows. Data at 0, then 16 bytes at 38h that run past 63 into block
        ' 1. An extended segment record of 1000h, so the next data, AABBh, lands at 10000h. An
        ' extended linear record of 0020h, which puts the 8 bytes at 200000h, where they are left
        ' out. Then the end record.
        File.WriteAllLines(sHex, {":10000000000102030405060708090A0B0C0D0E0F78", ":10003800101112131415161718191A1B1C1D1E1F40", ":020000021000EC", ":02000000AABB99", ":020000040020DA", ":080000000102030405060708D4", ":00000001FF"})
        UI.Run(Sub()
                   Dim f = Global.WelteTra.My.Forms.WelteTra
                   f.Show()
                   Dim sIP = Gs_CFG_Target_IP, sPort = Gs_CFG_Target_Port
                   Gs_CFG_Target_IP = "127.0.0.1" : Gs_CFG_Target_Port = CStr(oServer.Port)
                   Comm_Config("") : moComm.TCP_Init("Init")
                   WaitFor(Function() Gs_TCP_Inbound <> "")
                   Gs_Firmware_File = sHex
                   Gb_Not_Connected = False : Gb_No_Disconnection_Checking = True
                   ' Any modal form that shows during the upload is closed, so Upload_Firmware can
                   ' return.
                   OnDialog(Of Form)(Sub(m) m.Close())
                   Dim FW_Upload As New Firmware_Upload
                   FW_Upload.Upload_Firmware()
                   Dim sStatus = Gs_Firmware_Upload_Status
                   moComm.SocketDispost()
                   ' The connection flags, status, reconnect flag and address are shared globals.
                   ' They are reset before the asserts so a failure cannot leave them set.
                   Gb_Not_Connected = True : Gb_No_Disconnection_Checking = False
                   Gs_FW_Uploaded_Re_Connect_Flag = "" : Gs_Firmware_Upload_Status = ""
                   Gs_CFG_Target_IP = sIP : Gs_CFG_Target_Port = sPort
                   f.Close()
                   Assert.StartsWith("Good!", sStatus)
               End Sub)
        ' Block 1 (address 0, 0, 64; 64 bytes) starts with the record's bytes past address 63.
        Assert.Contains(oServer.Packets, Function(p) Left(p, 5) = ChrW(0) & ChrW(0) & "@@" & ChrW(&H18))
        ' The first three characters, 1, 0 and 0, are address 10000h, which follows from segment
        ' 1000h times 16. "@" is 64, the block length, and AAh is the first data byte.
        Assert.Contains(oServer.Packets, Function(p) Left(p, 5) = ChrW(1) & ChrW(0) & ChrW(0) & "@" & ChrW(&HAA))
        oServer.Stop()
        File.Delete(sHex)
    End Sub
    ''' <summary>
    ''' Flow control on the console stand-in: a manual value of two decimals is sent as the console
    ''' takes it, and the screen shows it as the console echoes it back.
    ''' </summary>
    <Fact>
    Public Sub FlowControlSetsAManualValueOnTheStandIn()
        UI.Run(Sub()
                   On_Stand_In(Sub(f)
                                   Dim fc As New Flow_Control_Adjustment
                                   fc.Show()
                                   ' Manual mode enables Panel1 only after the console answers, so
                                   ' the test waits for it.
                                   fc.CheckBox_Manual.Checked = True
                                   Assert.True(WaitFor(Function() fc.Panel1.Enabled))
                                   fc.TextBox_Set_Val.Text = "12.36"
                                   fc.Button_Set.PerformClick()
                                   ' 12.36 comes back as 12.3, which means the second decimal is
                                   ' cut rather than rounded, in both the box and the
                                   ' current-value label.
                                   Assert.Equal({"12.3", "12.3"}, {fc.TextBox_Set_Val.Text, fc.Label_Current.Text})
                                   fc.Dispose()
                               End Sub)
               End Sub)
    End Sub
End Class
