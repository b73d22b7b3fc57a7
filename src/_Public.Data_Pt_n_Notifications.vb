' Writes the run data file, works out stack gas velocity, formats times and strings, and sends
' email or text notifications. Save_Data_Pt must first be called with "New", which overwrites the
' file with a console header, the pre-audit text and two CSV header rows. Each later call appends
' one row built from the module-wide readings (Gi_Old_Port, Gs_DT_String_, the Gd_TC_*_A values
' and others) that other code sets beforehand. Read_Gs_Notification_File must run before
' Send_Email or Send_Text, because both take their server settings and targets only from the
' Gs_Ext_Notification array it fills.
Option Explicit On
Imports System.IO
Imports System.Net
Imports System.Net.Mail

Partial Module _Public

    Public Const d_KELVIN As Double = 273.15
    ''' <summary>
    ''' Text file that Read_Gs_Notification_File loads; if it is absent, all notification settings
    ''' are cleared.
    ''' </summary>
    Public Const Gs_Ext_Notification_File As String = "C:\Apex_5\XC5000_Ext_Notification.txt"
    ''' <summary>
    ''' Its contents are copied whole into the data file header when Save_Data_Pt starts a new file.
    ''' </summary>
    Public Const Gs_Pre_Audit As String = "C:\Apex_5\XC5000_Run_Pre_Con_Audit.txt"

    ''' <summary>
    ''' Copied into the Port and Point columns of each data row; Save_Data_Pt never sets them, so
    ''' callers must set them before logging.
    ''' </summary>
    Public Gi_Old_Port As Integer
    Public Gi_Old_Point As Integer
    ''' <summary>
    ''' Put first in each data row; it must supply both the Date and Time columns.
    ''' </summary>
    Public Gs_DT_String_ As String

    Public Const KP_CONST_METRIC As Double = 34.96

    ''' <summary>
    ''' Save_Data_Pt uses these as indices into Gi_Calibration_Val_, and Clean_String uses
    ''' PRO_ALARM_TC_DGM as its highest kept character code.
    ''' </summary>
    Public Const PRO_ALARM_DELTA_H As Integer = 118
    Public Const PRO_ALARM_TC_STACK As Integer = 119
    Public Const PRO_ALARM_TC_PROBE As Integer = 120
    Public Const PRO_ALARM_TC_HOTBOX As Integer = 121
    Public Const PRO_ALARM_TC_DGM As Integer = 125

    ''' <summary>
    ''' Only Stack_Velocity reads Gd_TC_Stack; the _A readings below feed the data rows and Cal_Iso,
    ''' all in degrees C.
    ''' </summary>
    Public Gd_TC_Stack As Double
    Public Gd_TC_Stack_A As Double
    Public Gd_TC_Probe_A As Double
    Public Gd_TC_Oven_A As Double
    Public Gd_TC_Filter_A As Double
    Public Gd_TC_Exit_A As Double
    Public Gd_TC_AUX_A As Double
    Public Gd_TC_DGM_A As Double

    ''' <summary>
    ''' Written as is into the Vol column, with no unit conversion in either unit mode.
    ''' </summary>
    Public Gs_DGM_Display As String
    Public Gs_Console_Serial_Number As String
    Public Gs_DGM_Serial_Number As String

    ''' <summary>
    ''' sStr = "New" truncates the file and writes the header; any other value appends one row with
    ''' sStr quoted in the NOTE column. With b_With_Data False the row holds only the time, the
    ''' block type and dashes. Any exception is swallowed.
    ''' </summary>
    Public Sub Save_Data_Pt(ByVal sBlock_Type As String,
                        ByVal sStr As String,
                        ByVal b_With_Data As Boolean)
        Dim iTemp As Double
        Dim sTemp As String = ""
        Dim sr As StreamWriter

        ' A blank file name falls back to the default path, and that path is kept for later calls.
        If Trim(Gs_Data_File) = "" Then Gs_Data_File = "C:\Apex_5\Text_Run_Data.txt"

        Try
            If sStr = "New" Then 'create new file
                sr = New StreamWriter(Gs_Data_File, False)
                sr.Write("File Created: " & Get_Proper_Date_Time_String() & sNEWLINE)

                sr.Write(" " & sNEWLINE)
                sr.Write("CONSOLE Data:" & sNEWLINE)
                sr.Write("-----------------------------------------------------------------------------------" & sNEWLINE)
                sr.Write("Console Serial Number: " & Trim(Gs_Console_Serial_Number) & sNEWLINE)
                sr.Write("Console User Assigned Name: " & Gs_User_Assigned_Console_Name & sNEWLINE)
                sr.Write(" " & sNEWLINE)
                sr.Write("DGM Serial Number: " & Trim(Gs_DGM_Serial_Number) & sNEWLINE)

                ' Two calibration entries are joined into one value, the first times
                ' iSAVED_LARGEST_NEGATIVE plus the second; the result is then divided by 100000
                ' for display.
                iTemp = Gi_Calibration_Val_(PRO_ALARM_DELTA_H) * iSAVED_LARGEST_NEGATIVE + Gi_Calibration_Val_(PRO_ALARM_TC_STACK)
                sr.Write("DGM Gamma: " & iTemp / 100000 & sNEWLINE)

                iTemp = Gi_Calibration_Val_(PRO_ALARM_TC_PROBE) * iSAVED_LARGEST_NEGATIVE + Gi_Calibration_Val_(PRO_ALARM_TC_HOTBOX)
                sr.Write("DGM " & "cm3" & "/" & "pause" & ": " & iTemp / 100000 & sNEWLINE)

                sr.Write(" " & sNEWLINE)

                ' The standard conditions follow PRO_UNIT_TYPE, while the column units below
                ' follow Gb_English_Unit, so the two can differ in one file.
                If Gs_Run_Profile(PRO_UNIT_TYPE) = "M" Then
                    sr.Write("Standard Pressure " & "(" & "mmHg" & ")" & ": " & Gs_Run_Profile(PRO_STANDARD_PRESSURE) & sNEWLINE)
                    sr.Write("Standard Temperature " & "(" & "C" & ")" & ": " & Gs_Run_Profile(PRO_STANDARD_TEMPERATURE) & sNEWLINE)
                Else
                    sr.Write("Standard Pressure " & "(" & "inHg" & ")" & ": " & Format4Two(Conv_mm2in(Gs_Run_Profile(PRO_STANDARD_PRESSURE))) & sNEWLINE)
                    sr.Write("Standard Temperature " & "(" & "F" & ")" & ": " & Conv_C2F(Gs_Run_Profile(PRO_STANDARD_TEMPERATURE)) & sNEWLINE)
                End If

                sr.Write("===================================================================================" & sNEWLINE)
                sr.Write("END OF CONSOLE Data:" & sNEWLINE)

                sr.Write(" " & sNEWLINE)
                sr.Write("START OF Pre-Console_Audit Data:" & sNEWLINE)
                sr.Write("-----------------------------------------------------------------------------------" & sNEWLINE)
                sr.Write(Get_Pre_Audit_File(Gs_Pre_Audit) & sNEWLINE)
                sr.Write("===================================================================================" & sNEWLINE)
                sr.Write("END OF Pre-Console_Audit Data:" & sNEWLINE)

                sr.Write(" " & sNEWLINE)

                sr.Write(" " & sNEWLINE)
                ' Twenty column names; the data rows must keep this order.
                sTemp = "Date" & "," & "Time" & "," & "Data_Type" & "," & "Port" & "," & "Point" & "," & "Vol" & "," &
                    "Stack" & "," & "Probe" & "," & "Filter" & "," & "Oven" & "," & "Exit" & "," &
                    "Aux" & "," & "DGM" & "," & "Del_P" & "," & "Del_H" & "," & "Del_H_Target" & "," &
                    "Vac" & "," & "Baro" & "," & "NOTE" & "," & "Iso"

                sr.Write(sTemp & sNEWLINE)
                ' The units row has five blank cells for Date, Time, Data_Type, Port and Point, so
                ' each unit lines up under its data column.
                If Gb_English_Unit Then
                    sTemp = " ," &
                        " " & "," & " " & "," & " " & "," & " " & "," &
                        "(CF)" & "," & "(F)" & "," & "(F)" & "," & "(F)" & "," & "(F)" & "," & "(F)" & "," &
                        "(F)" & "," & "(F)" & "," & "(in.)" & "," & "(in.)" & "," & "(in.)" & "," &
                        "(in.)" & "," & "(in.)" & "," & "%" & ","
                Else
                    sTemp = " ," &
                        " " & "," & " " & "," & " " & "," & " " & "," &
                        "(m3)" & "," & "(C)" & "," & "(C)" & "," & "(C)" & "," & "(C)" & "," & "(C)" & "," &
                        "(C)" & "," & "(C)" & "," & "(mm)" & "," & "(mm)" & "," & "(mm)" & "," &
                        "(mm)" & "," & "(mm)" & "," & "%" & ","
                End If

                sr.Write(sTemp & sNEWLINE)

            Else
                'go to the end and write
                sr = New StreamWriter(Gs_Data_File, True)

                If b_With_Data Then

                    If Gb_English_Unit Then
                        ' Gs_DT_String_ must fill both the Date and Time columns, because the
                        ' header has two columns there and this row gives one field. Temperatures
                        ' are converted to F and rounded half up, so 21.5 C is 70.7 F and prints
                        ' 71. Gi_Inbound_RW(IB_DEL_H_TARGET) is in tenths and is rounded to whole mm before
                        ' conversion, so 253 becomes 26 mm.
                        sTemp = Gs_DT_String_ & "," &
                            sBlock_Type & "," &
                            CStr(Gi_Old_Port) & "," &
                            CStr(Gi_Old_Point) & "," &
                            Gs_DGM_Display & "," &
                            CStr(Int(Conv_C2F(Gd_TC_Stack_A) + 0.5)) & "," &
                            CStr(Int(Conv_C2F(Gd_TC_Probe_A) + 0.5)) & "," &
                            CStr(Int(Conv_C2F(Gd_TC_Filter_A) + 0.5)) & "," &
                            CStr(Int(Conv_C2F(Gd_TC_Oven_A) + 0.5)) & "," &
                            CStr(Int(Conv_C2F(Gd_TC_Exit_A) + 0.5)) & "," &
                            CStr(Int(Conv_C2F(Gd_TC_AUX_A) + 0.5)) & "," &
                            CStr(Int(Conv_C2F(Gd_TC_DGM_A) + 0.5)) & "," &
                            Format4Two(Conv_mm2in(Gd_Delta_P_A)) & "," &
                            Format4Two(Conv_mm2in(Gd_Delta_H_A)) & "," &
                            Format4Two(Conv_mm2in(CInt((Gi_Inbound_RW(IB_DEL_H_TARGET) / 10) + 0.5))) & "," &
                            Format4One(Conv_mm2in(Gd_Vac_A)) & "," &
                            Format4Two(Conv_mm2in(Gd_Baro_A)) & "," & _
                            """" & sStr & """" & "," & _
                            Cal_Iso("")

                    Else
                        ' Metric rows keep readings in C and mm. Temperatures are rounded half up,
                        ' but Vac and Baro are cut down by Int, so 12.9 prints as 12.
                        sTemp = Gs_DT_String_ & "," &
                            sBlock_Type & "," &
                            CStr(Gi_Old_Port) & "," &
                            CStr(Gi_Old_Point) & "," &
                            Gs_DGM_Display & "," &
                            CStr(Int(Gd_TC_Stack_A + 0.5)) & "," &
                            CStr(Int(Gd_TC_Probe_A + 0.5)) & "," &
                            CStr(Int(Gd_TC_Filter_A + 0.5)) & "," &
                            CStr(Int(Gd_TC_Oven_A + 0.5)) & "," &
                            CStr(Int(Gd_TC_Exit_A + 0.5)) & "," &
                            CStr(Int(Gd_TC_AUX_A + 0.5)) & "," &
                            CStr(Int(Gd_TC_DGM_A + 0.5)) & "," &
                            Format4One(Gd_Delta_P_A) & "," &
                            Format4One(Gd_Delta_H_A) & "," &
                            Format4One(Gi_Inbound_RW(IB_DEL_H_TARGET) / 10) & "," &
                            CStr(Int(Gd_Vac_A)) & "," &
                            CStr(Int(Gd_Baro_A)) & "," & _
                            """" & sStr & """" & "," & _
                            Cal_Iso("")

                    End If

                Else

                    ' Fifteen dashes fill Port through Baro, so the quoted note stays in the NOTE
                    ' column. No Iso cell is written.
                    sTemp = Gs_DT_String_ & "," &
                            sBlock_Type & "," &
                            "-,-,-,-,-,-,-,-,-,-,-,-,-,-,-,""" & sStr & """"

                End If

                sr.Write(sTemp & sNEWLINE)
            End If

            sr.Close()

        Catch ex As Exception

        End Try

    End Sub

    Public Function Stack_Velocity() As Double
        'This function calculates the velocity of the stack flow
        'Inputs: - Gd_Delta_P: differential pressure
        '        - Gd_Baro: barometric pressure
        '        - Gd_TC_Stack: stack temperature
        'Outputs: the velocity of the stack, -1 or -2 on error
        'Assumes Gs_Run_Profile is current

        ' variables for function
        Dim Temp As Double = Gd_Delta_P
        Dim d_Velocity As Double
        Dim d_Stack_TempBeg As Double
        Dim d_Kp As Double
        Dim d_Denom As Double

        ' Readings under 0.6 count as no flow and give 0, but the formula below still uses
        ' Gd_Delta_P itself and not Temp.
        If (Temp < 0.6) Then
            Temp = 0.0
        End If

        Try

            If (Temp = 0) Then
                Return 0.0
            ElseIf (Temp > 0) Then
                ' The formula needs absolute temperature, so C is shifted to kelvin.
                d_Stack_TempBeg = Gd_TC_Stack + d_KELVIN

                'grab Kp constant for calculations
                d_Kp = Gs_Run_Profile(PRO_CP)

                'calculate denominator
                d_Denom = (Gs_Run_Profile(PRO_STACK_GAS_MOL_WEIGHT_DRY) *
                        (1.0 - Gs_Run_Profile(PRO_NOZZLE_BWS))) + (18.0 * Gs_Run_Profile(PRO_NOZZLE_BWS))

                ' The denominator uses the wet molecular weight, dry weight times dry fraction
                ' plus 18 times moisture fraction; for example 29 dry with 0.1 moisture gives 26.1
                ' + 1.8 = 27.9.
                d_Velocity = (d_Stack_TempBeg * Gd_Delta_P) / (Gd_Baro * d_Denom)

                d_Velocity = d_Velocity ^ 0.5

                ' Velocity = KP_CONST_METRIC × Cp from the profile × sqrt(Ts × ΔP / (Baro × Md)).
                d_Velocity = KP_CONST_METRIC * d_Kp * d_Velocity

                'exit if barometric pressure or the denominator is 0
                If (Gd_Baro * d_Denom = 0) Then
                    Return -1
                End If

                Return d_Velocity

            End If

        Catch ex As Exception
            Return -2.0

        End Try

        ' Reached only when Temp is neither zero nor positive, such as a NaN reading.
        Return -2.0

    End Function

    ''' <summary>
    ''' "Init" resets the count and returns at once. Any other call measures the DGM volume since
    ''' the previous call through the static dOld_DGM, which "Init" does not reset. Every path
    ''' returns an empty string, so the Iso column of each row is blank.
    ''' </summary>
    Public Function Cal_Iso(ByVal sUnit As String) As String
        Static iCount As Integer = 0
        Static dOld_DGM As Double

        If sUnit = "Init" Then
            iCount = 0
            Return ""
        End If

        Static iVol As Double
        Dim dKm3 As Double
        Dim dTsMSA_3 As Double
        Dim dTS As Double
        Dim dMd As Double
        Dim dAs As Double
        Dim dVs As Double
        Dim dCp As Double
        Dim dDs As Double
        Dim dPmsa As Double
        Dim dPs_3 As Double
        Dim dIso As Double

        ' The volume change is taken before dOld_DGM moves on, so the next call measures from this
        ' reading. The first call ever measures from zero.
        iVol = Gd_DGM_in_Litre - dOld_DGM
        dOld_DGM = Gd_DGM_in_Litre

        dKm3 = 0.386 * iVol * ((Gs_Run_Profile(PRO_STACK_ABSOLUTE_PRESSURE) + Gd_Delta_H_A / 13.6) / (Gd_TC_Stack_A + d_KELVIN))

        dTsMSA_3 = (Gd_TC_Stack_A + d_KELVIN)
        dTS = Gs_Run_Profile(PRO_CP)
        dMd = Gs_Run_Profile(PRO_STACK_GAS_MOL_WEIGHT_DRY) * (1 - Gs_Run_Profile(PRO_NOZZLE_BWS)) + 18 * Gs_Run_Profile(PRO_NOZZLE_BWS)

        ' Same velocity formula as Stack_Velocity, but from the _A readings that the data rows
        ' log.
        dPmsa = (dTsMSA_3 * Gd_Delta_P_A) / (Gd_Baro_A * dMd)
        dPmsa = dPmsa ^ 0.5
        dVs = KP_CONST_METRIC * dTS * dPmsa

        dAs = 549600000.0
        dCp = 1
        dDs = Gs_Run_Profile(PRO_NOZZLE_USED)
        dPs_3 = Gs_Run_Profile(PRO_NOZZLE_BWS)

        dIso = dAs * dTsMSA_3 * dKm3
        dIso = dIso / (dCp * dVs * dDs * dDs * (100 - dPs_3))

        Return ""

    End Function

    ''' <summary>
    ''' Returns the 1-based iMember comma field. Blank input gives "0". A blank last field also
    ''' gives "0", but a blank middle field gives "". For example "5,7,9" member 2 gives "7". Asking
    ''' past the end keeps returning the last field: "5,7" member 4 gives "7", because InStr returns
    ''' 0 once no comma is left and Right then keeps the whole string.
    ''' </summary>
    Public Function Get_Member(ByVal sTemp As String, iMember As Integer) As String
        Dim iTemp As Integer
        If Trim(sTemp) = "" Then Return "0"

        If iMember > 1 Then
            For k = 1 To iMember - 1
                iTemp = InStr(sTemp, ",")
                sTemp = Right(sTemp, Len(sTemp) - iTemp)
            Next
        End If

        iTemp = InStr(sTemp, ",")

        If iTemp > 0 Then
            Return Mid(sTemp, 1, iTemp - 1)
        Else
            If Trim(sTemp) = "" Then sTemp = "0"
            Return sTemp
        End If

    End Function

    ''' <summary>
    ''' Both values are padded with zeros to three digits but never cut down, so 250 and 95 give
    ''' "H250,095". The result replaces any message still waiting in that queue slot.
    ''' </summary>
    Public Sub Set_Set_Temperatures(ByVal i_Probe, ByVal i_Filter)

        Dim s_Temp As String
        Dim s_Ans As String

        s_Temp = CStr(i_Probe)
        Do While Len(s_Temp) < 3
            s_Temp = "0" & s_Temp
        Loop

        s_Ans = CStr(i_Filter)
        Do While Len(s_Ans) < 3
            s_Ans = "0" & s_Ans
        Loop

        s_Ans = "H" & s_Temp & "," & s_Ans

        Gs_TX_Queue(Gi_Q_SET_TEMPERATURE) = s_Ans

    End Sub

    Public Sub Job_TX_Job_Init_2_Console()
        Gb_Init_Test_Run_On_Console = True
    End Sub

    ''' <summary>
    ''' Replaces the words anywhere inside the string and is case sensitive. Put_Back_APED reverses
    ''' a value only when it is exactly one letter, so only whole-value words survive the round
    ''' trip.
    ''' </summary>
    Public Function Replace_APED(ByVal sTemp As String) As String

        sTemp = sTemp.Replace("Alert", "A")
        sTemp = sTemp.Replace("Pause Test", "P")
        sTemp = sTemp.Replace("End Test", "E")
        sTemp = sTemp.Replace("DISABLE", "D")

        Return sTemp

    End Function

    Public Function Put_Back_APED(ByVal sTemp As String) As String

        If sTemp = "A" Then
            Return "Alert"
        ElseIf sTemp = "P" Then
            Return "Pause Test"
        ElseIf sTemp = "E" Then
            Return "End Test"
        ElseIf sTemp = "D" Then
            Return "DISABLE"
        End If

        Return sTemp

    End Function

    ''' <summary>
    ''' The file is read as 60 lines: 6 server settings into row 0, 12 address entries into row 1
    ''' and 42 text entries into row 2. A short file leaves the later entries as Nothing, because
    ''' ReadLine returns Nothing at end of file.
    ''' </summary>
    Public Sub Read_Gs_Notification_File()
        Dim sr_Notification_File As StreamReader

        If Not Is_File_Exist(Gs_Ext_Notification_File) Then                                ' test to see if Notification file is there
            'if not then clear the notification info

            For k = 0 To 5
                Gs_Ext_Notification(0, k) = ""
            Next
            For k = 0 To 11
                Gs_Ext_Notification(1, k) = ""
            Next

            For k = 0 To 41
                Gs_Ext_Notification(2, k) = ""
            Next

            Exit Sub

        End If

        ' if it is there, then lets read it into the array
        sr_Notification_File = New StreamReader(Gs_Ext_Notification_File)

        For k = 0 To 5
            Gs_Ext_Notification(0, k) = sr_Notification_File.ReadLine
        Next
        For k = 0 To 11
            Gs_Ext_Notification(1, k) = sr_Notification_File.ReadLine
        Next
        For k = 0 To 41
            Gs_Ext_Notification(2, k) = sr_Notification_File.ReadLine
        Next
        sr_Notification_File.Close()

    End Sub

    Public Sub Send_Email(ByVal iIndex As Integer)

        Dim sTargetEmail As String

        ' Row 0 holds host, port, sender, subject, user name and password, in that order;
        ' Send_Text reads the same layout.
        Dim sEmail As String = Trim(Gs_Ext_Notification(0, 0))
        Dim sPort As String = Trim(Gs_Ext_Notification(0, 1))
        Dim sFrom As String = Trim(Gs_Ext_Notification(0, 2))
        Dim sSubject As String = Trim(Gs_Ext_Notification(0, 3))
        Dim sUser As String = Trim(Gs_Ext_Notification(0, 4))
        Dim sPass As String = Trim(Gs_Ext_Notification(0, 5))

        Try ' get the target Email
            ' Address n is stored at column 2(n-1) of row 1, its enable flag after it.
            sTargetEmail = Gs_Ext_Notification(1, 2 * (iIndex - 1))
        Catch
            ' An iIndex that falls outside row 1 raises an error here, and nothing is sent.
            Exit Sub
        End Try

        Dim Mail_Client As New SmtpClient
        Dim msg As New Object

        With Mail_Client
            .Host = sEmail
            ' The port is stored as text and converted to the Integer property implicitly, so a
            ' non-numeric entry throws here.
            .Port = sPort
            .UseDefaultCredentials = False
            .Credentials = New System.Net.NetworkCredential(sUser, sPass)
        End With

        ' The message body is the current date and time. SendAsync returns before delivery, and
        ' completion or failure is not observed here.
        Mail_Client.SendAsync(sFrom, Trim(sTargetEmail), sSubject, Get_Proper_Date_Time_String, msg)

    End Sub

    ''' <summary>
    ''' sTargetEmail holds row 0 entry 0 and is used as the SMTP host, as in Send_Email; the
    ''' recipient is built from row 2.
    ''' </summary>
    Public Sub Send_Text(ByVal iIndex As Integer)
        Dim sTargetEmail As String
        sTargetEmail = Trim(Gs_Ext_Notification(0, 0))

        Dim sPort As String = Trim(Gs_Ext_Notification(0, 1))
        Dim sFrom As String = Trim(Gs_Ext_Notification(0, 2))
        Dim sSubject As String = Trim(Gs_Ext_Notification(0, 3))
        Dim sUser As String = Trim(Gs_Ext_Notification(0, 4))
        Dim sPass As String = Trim(Gs_Ext_Notification(0, 5))
        Dim sServer As String = ""

        iIndex = iIndex - 1
        ' iIndex is 0-based from here, so caller slot 1 reads its phone text from entry 0 and slot
        ' 2 from entry 7.
        Dim sMsg As String = Gs_Ext_Notification(2, iIndex * 7)

        'lets map out which provider is selected
        Try
            ' Each alert slot owns 7 entries in row 2, with provider flags at offsets 1 to 5, so
            ' iIndex 2 reads entries 15 to 19. When several flags are set the last one wins. A flag
            ' that cannot convert to Boolean exits without sending.
            If Gs_Ext_Notification(2, 1 + iIndex * 7) Then sServer = "@vtext.com"
            If Gs_Ext_Notification(2, 2 + iIndex * 7) Then sServer = "@txt.att.net"
            If Gs_Ext_Notification(2, 3 + iIndex * 7) Then sServer = "@messaging.sprintpcs.com"
            If Gs_Ext_Notification(2, 4 + iIndex * 7) Then sServer = "@messaging.nextel.com"
            If Gs_Ext_Notification(2, 5 + iIndex * 7) Then sServer = "@tmomail.net"

        Catch
            Exit Sub
        End Try

        ' No provider flag set means no recipient domain, so nothing is sent.
        If sServer = "" Then Exit Sub 'Aborting due to problem

        ' The number is the digits of the slot's first entry, joined to the provider domain.
        sServer = Numbers_Only(sMsg) & sServer

        'now that we have a target lets send it

        'set up the SMTP client
        Dim Mail_Client As New SmtpClient
        Dim msg As New Object

        With Mail_Client
            .Host = sTargetEmail
            .Port = sPort
            .UseDefaultCredentials = False
            .Credentials = New System.Net.NetworkCredential(sUser, sPass)
        End With

        Mail_Client.SendAsync(sFrom, sServer, sSubject, Get_Proper_Date_Time_String, msg)

    End Sub

    ''' <summary>
    ''' Keeps, in order, each character for which Is_a_Number is true.
    ''' </summary>
    Public Function Numbers_Only(ByVal sTemp As Object) As String

        Dim sTempStr As String = ""

        For k = 1 To Len(sTemp)
            If Is_a_Number(Mid(sTemp, k, 1)) Then sTempStr = sTempStr & Mid(sTemp, k, 1)
        Next

        Return sTempStr

    End Function

    ''' <summary>
    ''' Returns the text after the first "(" up to the next ")". With no ")" it returns the rest of
    ''' the string, and with no "(" it returns "". A later "(" is kept, so "a(b(c)d)" gives "b(c".
    ''' </summary>
    Public Function Get_Str_Inside_Paren(ByVal sTemp As Object) As String

        Dim sTempStr As String = ""
        Dim bOpenerFound As Boolean = False

        For k = 1 To Len(sTemp)

            If bOpenerFound Then
                If Mid(sTemp, k, 1) = ")" Then Exit For
                sTempStr = sTempStr & Mid(sTemp, k, 1)
            End If

            If Mid(sTemp, k, 1) = "(" Then bOpenerFound = True

        Next


        Return sTempStr

    End Function

    ''' <summary>
    ''' Fields end with a tab followed by a comma, and iNum is 0-based. The loop takes iNum + 1
    ''' fields off the front, and tabs are then stripped from the last one, since Trim removes only
    ''' spaces. With "A&lt;tab&gt;,B&lt;tab&gt;," and iNum 1, it returns "B". A field with no
    ''' separator after it comes back empty.
    ''' </summary>
    Public Function Get_CSV_Member(ByVal sStr As String, ByVal iNum As Integer) As String
        Dim sTempStr1 As String = ""
        Dim sTempStr As String = ""

        Try
            For k = 0 To iNum
                sTempStr1 = Trim(Left(sStr, InStr(sStr, Chr(9) & ",")))
                sStr = Right(sStr, Len(sStr) - InStr(sStr, Chr(9) & ",") - 1)
            Next
        Catch ex As Exception

        End Try

        For k = 1 To Len(sTempStr1)
            If Not Mid(sTempStr1, k, 1) = Chr(9) Then
                sTempStr = sTempStr & Mid(sTempStr1, k, 1)
            End If
        Next

        Return sTempStr

    End Function

    Public Sub Main_Focus()

        ' Sets the shared focus selector; the code that reads it acts on the value.
        Gi_Main_Focus = 5

    End Sub

    ''' <summary>
    ''' Example: 3725 gives "1h  2m  05s" (3725 − 3600 = 125, then 2 minutes, then 5 s), and 45
    ''' gives "45 sec". Seconds are padded only when minutes or hours are shown. A fractional
    ''' remainder is rounded by the implicit conversion to Integer.
    ''' </summary>
    Public Function Conv_Sec_2_HHMMSS(ByVal iTemp As Object) As Object
        Dim dTemp As Double
        Dim iHr As Integer
        Dim iMin As Integer
        Dim iSec As Integer
        Dim sTemp As String = ""

        dTemp = iTemp

        Try

            iHr = Int(dTemp / 3600)
            If iHr > 0 Then dTemp = dTemp - (3600 * iHr)
            iMin = Int(dTemp / 60)
            If iMin > 0 Then dTemp = dTemp - (60 * iMin)
            iSec = dTemp

            If iHr > 0 Then sTemp = sTemp & CStr(iHr) & "h  "
            If iMin > 0 Or iHr > 0 Then
                sTemp = sTemp & CStr(iMin) & "m  "

                If iSec < 10 Then sTemp = sTemp & "0"

                sTemp = sTemp & CStr(iSec) & "s"
            Else

                sTemp = sTemp & CStr(iSec) & " sec"
            End If
        Catch ex As Exception
            sTemp = ""
        End Try

        Return sTemp

    End Function

    Public Function Clean_String(ByVal sTemp As Object, ByVal sTarget As Object, ByVal sSub As Object) As String
        Dim sTemp1 As String
        Dim sTemp2 As String = ""

        For k = 1 To Len(sTemp)

            sTemp1 = Mid(sTemp, k, 1)

            ' Drops control characters except LF and CR, and every code above PRO_ALARM_TC_DGM, so
            ' "~" (126) and all non-ASCII characters are removed. The target check runs one
            ' character at a time, so a target longer than one character never matches.
            If (AscW(sTemp1) < 32) Or (AscW(sTemp1) > PRO_ALARM_TC_DGM) Then
                If (AscW(sTemp1) = 10) Or (AscW(sTemp1) = 13) Then
                Else
                    sTemp1 = ""
                End If
            End If
            If sTemp1 = sTarget Then sTemp1 = sSub 'if it is the target, convert to substitute (typically "") 

            sTemp2 = sTemp2 & sTemp1

        Next

        Return sTemp2

    End Function

    ''' <summary>
    ''' The console clock (Gi_Inbound 45 = YYMM, 46 = DDHH, 47 = MMSS) as "date time", with no space
    ''' in the date (Get_Display_DT splits at the first one): mm/dd/yy, or dd/mm/yy with Gb_dd_mm_yy,
    ''' then h:mm:ss AM/PM, or hh:mm:ss with Gb_Military_Time_Format. Until the console has sent its
    ''' clock (month 0) the PC clock stands in.
    ''' </summary>
    Public Function Get_Proper_Date_Time_String() As String
        Dim dNow As Date = Now
        Dim iYY As Integer = dNow.Year Mod 100, iMo As Integer = dNow.Month, iDD As Integer = dNow.Day
        Dim iHH As Integer = dNow.Hour, iMi As Integer = dNow.Minute, iSS As Integer = dNow.Second

        If Gi_Inbound(IB_RTC_YYMM) Mod 100 <> 0 Then
            ' Each register packs two fields as value × 100 + value, so MMSS 507 gives minute 5
            ' and second 7.
            iYY = Int(Gi_Inbound(IB_RTC_YYMM) / 100) : iMo = Gi_Inbound(IB_RTC_YYMM) Mod 100
            iDD = Int(Gi_Inbound(IB_RTC_DDHH) / 100) : iHH = Gi_Inbound(IB_RTC_DDHH) Mod 100
            iMi = Int(Gi_Inbound(IB_RTC_MMSS) / 100) : iSS = Gi_Inbound(IB_RTC_MMSS) Mod 100
        End If

        Dim sDate As String = Format(iMo, "00") & "/" & Format(iDD, "00")
        If Gb_dd_mm_yy Then sDate = Format(iDD, "00") & "/" & Format(iMo, "00")
        Dim sTime As String = ":" & Format(iMi, "00") & ":" & Format(iSS, "00")
        If Gb_Military_Time_Format Then
            sTime = Format(iHH, "00") & sTime
        Else
            ' Maps 0 to 23 hours onto 1 to 12: hour 0 gives (11 mod 12) + 1 = 12 AM, and hour 13
            ' gives (24 mod 12) + 1 = 1 PM.
            sTime = CStr((iHH + 11) Mod 12 + 1) & sTime & IIf(iHH < 12, " AM", " PM")
        End If

        Return sDate & "/" & Format(iYY, "00") & " " & sTime
    End Function

End Module
